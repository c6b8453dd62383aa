''' <summary>
''' Checks the main window of the card program through its buttons, its tray icon and a full run of
''' the application. The first start installs the data folder once, copying default.jpg and writing
''' an empty carnets.txt and a 000 counter, and shows one message; a later start installs nothing
''' again. Each of the three buttons shows its form and hides the main window. A full run through
''' MyApplication, ended by salira or through the tray menu, must dispose the window and its tray
''' icon and leave no Office2007Form open. Closing the window only hides it to the tray.
''' </summary>
Public Class PrincipalTests
    <Fact>
    Public Sub FirstStartFromAnotherFolderAfterAFailedOneInstallsOnceAndTheMainWindowOpensEachForm()
        Ui.Run(Sub()
                   ' The install folder already exists but holds none of its files, as after a
                   ' start that stopped partway, and installing still happens.
                   Directory.CreateDirectory(Installed(""))
                   Using dialogs As New Dialogs()
                       Forms.Principal.Show()
                       Assert.Equal({"Se Instalo la aplicacion para su correcta funcionalidad"}, dialogs.Messages)
                       Assert.Equal(File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "default.jpg")), File.ReadAllBytes(Installed("imagenes\default.jpg")))
                       Assert.Equal("", File.ReadAllText(Installed("carnets.txt")))
                       Assert.Equal("000", File.ReadAllText(Installed("ingresados.txt")))
                       ' A new main window starts against the installed files and gives no second
                       ' install message.
                       Forms.Principal = Nothing
                       Forms.Principal.Show()
                       Assert.Single(dialogs.Messages)
                   End Using
                   Dim main As carnetfacilcreador.Principal = Forms.Principal
                   main.nuevo.PerformClick()
                   Assert.True(Forms.inicio.Visible)
                   Assert.False(main.Visible)
                   main.Show()
                   main.existente.PerformClick()
                   Assert.True(Forms.revisarcarnet.Visible)
                   Assert.False(main.Visible)
                   main.Show()
                   main.revisar.PerformClick()
                   Assert.True(Forms.carnetingresados.Visible)
                   Assert.False(main.Visible)
               End Sub)
    End Sub

    ''' <summary>Runs the program as its own start does; in its loop, opens Nuevo Carnet, shows the
    ''' main window again and ends the program with salir.</summary>
    Private Shared Sub Salir(ByVal salir As Action(Of carnetfacilcreador.Principal))
        Ui.Run(Sub()
                   Dim main As carnetfacilcreador.Principal = Start()
                   Dim trayIconGone As Boolean
                   AddHandler main.notificaciones.Disposed, Sub() trayIconGone = True
                   ' The timer ticks inside the application's message loop. Stopping it first
                   ' keeps it to a single tick.
                   Using timer As New Timer With {.Interval = 100, .Enabled = True}
                       AddHandler timer.Tick, Sub()
                                                  timer.Stop()
                                                  main.nuevo.PerformClick()
                                                  main.Show()
                                                  salir(main)
                                              End Sub
                       ' Run returns once salir has ended the application loop, so the checks
                       ' below see the end of the program.
                       Dim program As New carnetfacilcreador.My.MyApplication()
                       program.Run(New String() {})
                   End Using
                   Assert.True(main.IsDisposed)
                   Assert.True(trayIconGone)
                   ' No Office2007Form is left in OpenForms, including the inicio that nuevo
                   ' opened.
                   Assert.Empty(Application.OpenForms.OfType(Of DevComponents.DotNetBar.Office2007Form)())
               End Sub)
    End Sub

    <Fact>
    Public Sub SalirEndsTheProgramFromTheWindowAndFromTheTrayMenu()
        Salir(Sub(main) main.salira.PerformClick())
        Salir(Sub(main)
                  ' Close only hides the window to the tray, so the tray menu's Salir is what ends
                  ' the program.
                  main.Close()
                  main.SalirToolStripMenuItem.PerformClick()
              End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowHidesItToTheTrayAndAbrirRestoresIt()
        Ui.Run(Sub()
                   Dim main As carnetfacilcreador.Principal = Start()
                   main.Close()
                   Assert.False(main.IsDisposed)
                   Assert.True(main.notificaciones.Visible)
                   ' Hiding to the tray turns off ShowInTaskbar, which recreates the window's
                   ' handle.
                   Assert.False(main.ShowInTaskbar)
                   main.AbrirToolStripMenuItem.PerformClick()
                   Assert.False(main.notificaciones.Visible)
                   Assert.True(main.ShowInTaskbar)
               End Sub)
    End Sub
End Class
