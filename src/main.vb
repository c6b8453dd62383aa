' Requires every variable to be declared, then defines a module that has no members.
Option Explicit On
Module main

End Module
