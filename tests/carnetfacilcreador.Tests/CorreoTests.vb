Imports carnetfacilcreador

''' <summary>
''' Mailing a card's code through correo, to the stand-in mail server that tests/run starts; it keeps
''' each message as a file in the folder CORREO_BUZON names. The setting points the program at it.
''' </summary>
Public Class CorreoTests
    Private Shared ReadOnly buzon As String = Environment.GetEnvironmentVariable("CORREO_BUZON")

    ''' <summary>Makes a card for ANA PEREZ and opens correo from its mostrardatos, where answer acts.</summary>
    Private Shared Function Mail(ByVal answer As Action(Of correo), ByVal ParamArray replies() As Object) As List(Of String)
        Assert.True(Directory.Exists(buzon), "start the mail stand-in through tests/run")
        carnetfacilcreador.My.MySettings.Default("servidorcorreo") = "localhost"
        Dim f As inicio = NewCard()
        Fill(f, "ANA", "PEREZ", "HOMBRE", "30")
        ' This handles the first dialog, the card: ButtonItem6 opens correo, which the next
        ' handler answers, and cerraraho then closes the card.
        Dim show As Action(Of Form) = Sub(m)
                                          DirectCast(m, mostrardatos).ButtonItem6.PerformClick()
                                          DirectCast(m, mostrardatos).cerraraho.PerformClick()
                                      End Sub
        Dim send As Action(Of Form) = Sub(m)
                                          answer(DirectCast(m, correo))
                                          m.Close()
                                      End Sub
        ' Dialogs takes its answers in the order the dialogs appear: show for mostrardatos, send
        ' for correo, then the caller's replies for any message boxes after them.
        Using d As New Dialogs(New Object() {show, send}.Concat(replies).ToArray())
            ' Generating by registry opens mostrardatos, so the handlers above run inside this
            ' call.
            f.btngenerar2.PerformClick()
            ' d.Messages is read before the Using block disposes d.
            Return d.Messages
        End Using
    End Function

    Private Shared Function Delivered() As String()
        Return Directory.GetFiles(buzon, "*.eml")
    End Function

    <Fact>
    Public Sub EnviarMailsTheCodeToTheTypedAddressThenTheCardIsSaved()
        ' The folder may already hold messages from earlier runs, so the new one is found as the
        ' difference from this snapshot.
        Ui.Run(Sub()
                   Dim before As String() = Delivered()
                   Dim shownCode As String = Nothing
                   Dim messages As List(Of String) = Mail(Sub(c)
                                                              ' The address field's click handler runs first, and
                                                              ' &= then appends the address to whatever text it
                                                              ' leaves.
                                                              Raise(c.corre, "OnClick", EventArgs.Empty)
                                                              c.corre.Text &= "alumno@example.com"
                                                              ' The code correo shows is noted before sending, to
                                                              ' match it against the card's code and the mail.
                                                              shownCode = c.codes.Text
                                                              c.ButtonX1.PerformClick()
                                                          End Sub)
                   ' Form names and message texts come in one list, in the order they appeared:
                   ' the sent message comes before the saved one.
                   Assert.Equal({"mostrardatos", "correo", "Se envio el codigo exitosamente, revisa tu correo.!", "Alumno guardado exitosamente"}, messages)
                   ' Traced from ANA PEREZ, HOMBRE, 30, first by registry: initials AP, 01 for
                   ' HOMBRE, number 001, age 30, then the year.
                   Dim code As String = $"AP0100130{Date.Now.Year}"
                   Assert.Equal(code, shownCode)
                   ' Single fails unless exactly one new .eml file appeared.
                   Dim message As String = File.ReadAllText(Delivered().Except(before).Single())
                   Assert.Contains("To: alumno@example.com", message)
                   Assert.Contains($"Hola,ANA tu codigo es:{code}", message)
                   ' One line in carnets.txt: the card was saved once.
                   Assert.Single(File.ReadAllLines(Installed("carnets.txt")))
               End Sub)
    End Sub

    <Fact>
    Public Sub AMalformedOrEmptyAddressIsNotValidAndNothingIsSent()
        Ui.Run(Sub()
                   Dim before As String() = Delivered()
                   Dim messages As List(Of String) = Mail(Sub(c)
                                                              ' First an address without an @ sign, then an empty
                                                              ' field; each press gets the same refusal.
                                                              c.corre.Text = "alumno.example.com"
                                                              c.ButtonX1.PerformClick()
                                                              c.corre.Text = ""
                                                              c.ButtonX1.PerformClick()
                                                          End Sub)
                   ' Skip(2) passes over the mostrardatos and correo entries.
                   Assert.Equal({"Tu correo no es valido", "Tu correo no es valido"}, messages.Skip(2).Take(2))
                   ' The file list is the same as before, so neither press delivered a message.
                   Assert.Equal(before, Delivered())
               End Sub)
    End Sub
End Class
