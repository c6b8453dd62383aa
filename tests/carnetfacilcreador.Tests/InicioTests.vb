Imports System.Drawing
Imports System.Text.RegularExpressions
Imports carnetfacilcreador

Public Class InicioTests
    ''' <summary>Notes the card that mostrardatos shows; then saves it with Guardar Codigo, presses Guardar again and closes it, or just closes it.</summary>
    Private Shared Function Card(ByVal shown As List(Of String), ByVal save As Boolean) As Action(Of Form)
        ' The handler runs when mostrardatos appears. The joined fields end in the photo's width:
        ' 128 for default.jpg, and 20 for the 20x30 photo chosen in a later test.
        Return Sub(m)
                   Dim c As mostrardatos = DirectCast(m, mostrardatos)
                   shown.Add(String.Join("|", c.nomapelli.Text, c.genero.Text, c.edad.Text, c.fecha.Text, c.estudiantenu.Text, c.micarnet.Text, c.imagencarga.Image.Width))
                   If save Then
                       ' ButtonItem5 is Guardar Codigo. The second save with ButtonX3 adds no line
                       ' and no message, as the two-card test shows with one save message per card
                       ' and two lines in carnets.txt.
                       c.ButtonItem5.PerformClick()
                       c.ButtonX3.PerformClick()
                       shown.Add("saved " & c.confirmacion.Visible)
                   End If
                   ' cerraraho can leave the card open, as it does after a Yes to the save prompt,
                   ' so Close makes sure it is gone before the next card.
                   c.cerraraho.PerformClick()
                   If c.Visible Then c.Close()
               End Sub
    End Function

    <Fact>
    Public Sub TwoCardsByRegistryTakeTheNextNumbersAndAreSaved()
        Ui.Run(Sub()
                   Dim f As inicio = NewCard()
                   Dim shown As New List(Of String)
                   ' Each Nothing answers the save box that follows a card, in the order Messages
                   ' lists them.
                   Using d As New Dialogs(Card(shown, True), Nothing, Card(shown, True), Nothing)
                       Fill(f, "ANA", "PEREZ", "MUJER", "30")
                       f.btngenerar2.PerformClick()
                       Fill(f, "LUIS", "GOMEZ", "HOMBRE", "20")
                       f.btngenerar2.PerformClick()
                       Assert.Equal({"mostrardatos", "Alumno guardado exitosamente", "mostrardatos", "Alumno guardado exitosamente"}, d.Messages)
                   End Using
                   ' The date field defaults to today, written by CStr in the current culture, and
                   ' carnets.txt keeps it in that form.
                   Dim today As String = CStr(Date.Now.Date)
                   Dim year As Integer = Date.Now.Year
                   ' Registry numbers run 001 then 002. ANA PEREZ, MUJER (02), 30 gives AP0200130
                   ' and the year; LUIS GOMEZ, HOMBRE (01), 20 gives LG0100220 and the year.
                   ' estudiantenu shows plain 1 and 2.
                   Assert.Equal({$"ANA PEREZ|MUJER|30|{today}|1|AP0200130{year}|128", "saved True",
                                 $"LUIS GOMEZ|HOMBRE|20|{today}|2|LG0100220{year}|128", "saved True"}, shown)
                   ' Each saved line holds name, gender, age, date, code and photo file, and the
                   ' photo is default.jpg when none was chosen.
                   Assert.Equal({$"ANA PEREZ,MUJER,30,{today},AP0200130{year},default.jpg",
                                 $"LUIS GOMEZ,HOMBRE,20,{today},LG0100220{year},default.jpg"}, File.ReadAllLines(Installed("carnets.txt")))
                   ' ingresados.txt holds the last registry number as three digits.
                   Assert.Equal("002", File.ReadAllText(Installed("ingresados.txt")))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheFirstMissingFieldTurnsOrangeAndNothingIsGenerated()
        Ui.Run(Sub()
                   Dim f As inicio = NewCard()
                   Using d As New Dialogs()
                       ' With every field empty, the first check marks minombre orange and leaves
                       ' miapellido as it was.
                       f.btngenerar1.PerformClick()
                       Assert.Equal({Color.Orange, SystemColors.Window}, {f.minombre.BackColor, f.miapellido.BackColor})
                       f.minombre.Text = "ANA"
                       f.btngenerar1.PerformClick()
                       ' Once the name is filled, the mark moves on to the surname, and miedad is
                       ' still untouched.
                       Assert.Equal({Color.Orange, SystemColors.Window}, {f.miapellido.BackColor, f.miedad.BackColor})
                       f.miapellido.Text = "PEREZ"
                       ' The registry button checks the fields the same way, this time stopping at
                       ' the age.
                       f.btngenerar2.PerformClick()
                       Assert.Equal(Color.Orange, f.miedad.BackColor)
                       ' No dialog appears and codigo stays Nothing, because generating stopped at
                       ' the check.
                       Assert.Empty(d.Messages)
                       Assert.Null(f.codigo)
                   End Using
               End Sub)
    End Sub

    <Fact>
    Public Sub AgeAndNameRules()
        Ui.Run(Sub()
                   Dim f As inicio = NewCard()
                   ' A non-numeric age becomes 0, and 151 is brought down to 100.
                   f.miedad.Text = "abc"
                   Assert.Equal("0", f.miedad.Text)
                   f.miedad.Text = "151"
                   Assert.Equal("100", f.miedad.Text)
                   f.minombre.Text = "ANA"
                   ' The generate button's label follows the typed name.
                   Assert.Equal("Generar Carnet para: ANA", f.btngenerar.Text)
                   Using d As New Dialogs()
                       ' A 41-character name is refused with a message, and the label keeps the
                       ' last accepted name.
                       f.minombre.Text = New String("A"c, 41)
                       Assert.Equal({"Nombre demasiado largo"}, d.Messages)
                   End Using
                   Assert.Equal("Generar Carnet para: ANA", f.btngenerar.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ARandomCodeKeepsItsLayoutAndTheCardShowsTheTypedDate()
        Ui.Run(Sub()
                   Dim f As inicio = NewCard()
                   Dim shown As New List(Of String)
                   ' DialogResult.No answers the save prompt that closing the unsaved card brings
                   ' up.
                   Using New Dialogs(Card(shown, False), DialogResult.No)
                       Fill(f, "ANA", "PEREZ", "MUJER", "30")
                       f.mifecha.Text = "05/05/2020"
                       ' btngenerar1 draws a random number where the registry one would go: AP, 02
                       ' for MUJER, three random digits from 001 to 999, 30, then the year.
                       f.btngenerar1.PerformClick()
                   End Using
                   Dim parts As String() = shown.Single().Split("|"c)
                   ' The card shows the typed date, not today's.
                   Assert.Equal("05/05/2020", parts(3))
                   Dim code As Match = Regex.Match(parts(5), $"^AP02(\d\d\d)30{Date.Now.Year}$")
                   Assert.True(code.Success, parts(5))
                   Assert.InRange(CInt(code.Groups(1).Value), 1, 999)
               End Sub)
    End Sub

    <Fact>
    Public Sub AChosenPhotoIsCopiedUnderTheCodeEvenAfterADefaultCardAndAgainForTheSameUnsavedCode()
        Ui.Run(Sub()
                   Dim photo As String = Path.GetFullPath("foto.jpg")
                   Using b As New Bitmap(20, 30)
                       b.Save(photo, Imaging.ImageFormat.Jpeg)
                   End Using
                   Dim f As inicio = NewCard()
                   Dim shown As New List(Of String)
                   ' The answers, in order: ANA's card closed unsaved, the file chooser given the
                   ' photo, LUIS's card closed unsaved, then LUIS's card again, this time saved.
                   Using New Dialogs(Card(shown, False), DialogResult.No, Choose(photo), Card(shown, False), DialogResult.No, Card(shown, True))
                       Fill(f, "ANA", "PEREZ", "MUJER", "30")
                       f.btngenerar1.PerformClick()
                       ' cargarimagen opens the file chooser after ANA's card, which used the
                       ' default photo; cargarinfo is hidden afterwards.
                       f.cargarimagen()
                       Assert.False(f.cargarinfo.Visible)
                       Fill(f, "LUIS", "GOMEZ", "HOMBRE", "20")
                       f.btngenerar2.PerformClick()
                       ' This press comes without saving the first LUIS card, so the registry
                       ' number is not taken. The same code, LG0100120 and the year (HOMBRE 01,
                       ' number 001, age 20), comes back.
                       f.btngenerar2.PerformClick()
                   End Using
                   Dim code As String = $"LG0100120{Date.Now.Year}"
                   ' Both LUIS cards show the same fields, ending in the chosen photo's width of
                   ' 20.
                   Assert.Equal(shown(1), shown(2))
                   Assert.EndsWith($"|{code}|20", shown(2))
                   Assert.Equal("saved True", shown(3))
                   ' Saving copies the photo byte for byte into imagenes under the code's name,
                   ' and the saved line names that file.
                   Assert.Equal(File.ReadAllBytes(photo), File.ReadAllBytes(Installed($"imagenes\{code}.jpg")))
                   Assert.EndsWith($",{code},{code}.jpg", File.ReadAllLines(Installed("carnets.txt")).Single())
               End Sub)
    End Sub

    <Fact>
    Public Sub CerrarAsksToSaveUntilTheCardIsSavedAndTheNextCardStartsUnsaved()
        Ui.Run(Sub()
                   Dim f As inicio = NewCard()
                   Dim openAfterYes As Boolean
                   Dim nextShownSaved As Boolean = True
                   ' The first cerraraho brings up the save prompt, answered Yes, and the card is
                   ' saved and stays open. The second press closes it with no prompt, since
                   ' Messages holds one ask for this card.
                   Dim yesThenClose As Action(Of Form) = Sub(m)
                                                             Dim c As mostrardatos = DirectCast(m, mostrardatos)
                                                             c.cerraraho.PerformClick()
                                                             openAfterYes = c.Visible
                                                             c.cerraraho.PerformClick()
                                                         End Sub
                   Dim noCloses As Action(Of Form) = Sub(m)
                                                         Dim c As mostrardatos = DirectCast(m, mostrardatos)
                                                         ' The next card must show neither confirmacion nor
                                                         ' echo.
                                                         nextShownSaved = c.confirmacion.Visible OrElse c.echo.Visible
                                                         c.cerraraho.PerformClick()
                                                     End Sub
                   Dim ask As String = "Deseas guardar los cambios antes de cerrar esta ventana."
                   Using d As New Dialogs(yesThenClose, DialogResult.Yes, Nothing, noCloses, DialogResult.No)
                       Fill(f, "ANA", "PEREZ", "MUJER", "30")
                       f.btngenerar2.PerformClick()
                       Fill(f, "LUIS", "GOMEZ", "HOMBRE", "20")
                       f.btngenerar2.PerformClick()
                       ' After the Yes, Nothing answers the save box. The second card's ask is
                       ' answered No, and that card closes unsaved.
                       Assert.Equal({"mostrardatos", ask, "Alumno guardado exitosamente", "mostrardatos", ask}, d.Messages)
                   End Using
                   Assert.True(openAfterYes)
                   Assert.False(nextShownSaved)
                   Assert.False(Forms.mostrardatos.Visible)
                   ' Only the card saved by the Yes is in carnets.txt.
                   Assert.Single(File.ReadAllLines(Installed("carnets.txt")))
               End Sub)
    End Sub

    <Fact>
    Public Sub OpcionesAndCerrar()
        Ui.Run(Sub()
                   Dim f As inicio = NewCard()
                   Fill(f, "ANA", "PEREZ", "MUJER", "30")
                   ' ButtonItem2 puts the form back to its defaults: empty names, HOMBRE, age 0
                   ' and the bare label.
                   f.ButtonItem2.PerformClick()
                   Assert.Equal({"", "", "HOMBRE", "0", "Generar Carnet:"}, {f.minombre.Text, f.miapellido.Text, f.migenero.Text, f.miedad.Text, f.btngenerar.Text})
                   ' ButtonItem1 opens the card list and hides this form.
                   f.ButtonItem1.PerformClick()
                   Assert.True(Forms.carnetingresados.Visible)
                   Assert.False(f.Visible)
                   CerrarReturnsToPrincipal(f.cerrarya)
               End Sub)
    End Sub
End Class
