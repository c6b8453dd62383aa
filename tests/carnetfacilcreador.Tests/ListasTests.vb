Imports System.Drawing
Imports carnetfacilcreador

''' <summary>Checking a card by its code (revisarcarnet) and the list of all cards (carnetingresados, datossele).</summary>
Public Class ListasTests
    Private Shared ReadOnly year As Integer = Date.Now.Year
    ''' <summary>
    ''' Fields in carnets.txt order: name, gender, age, date, code, photo file. The second card
    ''' names its own photo after its code.
    ''' </summary>
    Private Shared ReadOnly first As String = $"ANA PEREZ,MUJER,30,05/05/2020,AP0200130{year},default.jpg"
    Private Shared ReadOnly second As String = $"LUIS GOMEZ,HOMBRE,20,06/06/2021,LG0100220{year},LG0100220{year}.jpg"

    ''' <summary>Starts the program on these lines of carnets.txt, with the second card's 20x30 photo in imagenes.</summary>
    Private Shared Function StartWith(ByVal ParamArray lines() As String) As Principal
        ' Start runs first, and carnets.txt is then overwritten, with CRLF between the lines and
        ' after the last one.
        Dim main As Principal = Start()
        File.WriteAllText(Installed("carnets.txt"), String.Join(vbCrLf, lines) & vbCrLf)
        ' The photo is 20x30, so a height of 30 on screen shows this file was loaded rather than
        ' default.jpg.
        Using photo As New Bitmap(20, 30)
            photo.Save(Installed($"imagenes\LG0100220{year}.jpg"), Imaging.ImageFormat.Jpeg)
        End Using
        Return main
    End Function

    Private Shared Function Row(ByVal item As ListViewItem) As String
        ' The first sub-item is the item's own text, so a row reads from the number column on.
        Return String.Join("|", item.SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text))
    End Function

    <Fact>
    Public Sub ACodeShowsItsCardAndPhotoPastABlankLineAndAnUnknownCodeLeavesIt()
        Ui.Run(Sub()
                   ' The blank line between the two cards is passed over. Typing into caja looks
                   ' the code up with no button press.
                   StartWith(first, "", second).existente.PerformClick()
                   Dim f As revisarcarnet = Forms.revisarcarnet
                   f.caja.Text = $"LG0100220{year}"
                   Dim shown As Func(Of String) = Function() String.Join("|", f.nombre.Text, f.genero.Text, f.edad.Text, f.fechaingreso.Text, f.imagencarga.Image.Height)
                   Assert.Equal($"LG0100220{year}", f.carnet.Text)
                   Assert.Equal("LUIS GOMEZ|HOMBRE|20|06/06/2021|30", shown())
                   ' An unknown code leaves the card already shown in place.
                   f.caja.Text = $"ZZ0100220{year}"
                   Assert.Equal("LUIS GOMEZ|HOMBRE|20|06/06/2021|30", shown())
               End Sub)
    End Sub

    <Fact>
    Public Sub RevisarcarnetOpcionesAndCerrar()
        Ui.Run(Sub()
                   Start().existente.PerformClick()
                   Dim f As revisarcarnet = Forms.revisarcarnet
                   Dim opened As New List(Of Boolean)
                   ' Each option hides revisarcarnet, so the form is shown again before the next
                   ' option. There are three options, and each opens another form.
                   For Each item As DevComponents.DotNetBar.BaseItem In f.opcion.SubItems
                       f.Show()
                       item.PerformClick()
                       opened.Add(f.Visible)
                   Next
                   Assert.Equal({False, False, False}, opened)
                   Assert.True(Forms.carnetingresados.Visible AndAlso Forms.inicio.Visible AndAlso Forms.Principal.Visible)
                   CerrarReturnsToPrincipal(f.cerrarya)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheListShowsEveryCardAndADoubleClickShowsOne()
        Ui.Run(Sub()
                   StartWith(first, second).revisar.PerformClick()
                   Dim f As carnetingresados = Forms.carnetingresados
                   ' Rows are numbered from 1 in file order, with the columns number, code, name,
                   ' gender, age, date.
                   Assert.Equal({$"1|AP0200130{year}|ANA PEREZ|MUJER|30|05/05/2020", $"2|LG0100220{year}|LUIS GOMEZ|HOMBRE|20|06/06/2021"},
                                f.listacarnet.Items.Cast(Of ListViewItem)().Select(AddressOf Row))
                   Dim details As String = Nothing
                   Using d As New Dialogs(New Action(Of Form)(Sub(m)
                                                                  Dim s As datossele = DirectCast(m, datossele)
                                                                  ' nombre.ReadOnly is noted too: datossele shows the
                                                                  ' card without letting it be edited.
                                                                  details = String.Join("|", s.numeroa.Text, s.carnet.Text, s.nombre.Text, s.sexo.Text, s.edad.Text, s.fecha.Text, s.nombre.ReadOnly)
                                                                  s.cerrar.PerformClick()
                                                              End Sub))
                       ' The item is selected and focused before the double click, which opens
                       ' datossele for that row.
                       f.listacarnet.Items(1).Selected = True
                       f.listacarnet.Items(1).Focused = True
                       ' A left-button double click, two clicks at (5,5), is passed to the list's
                       ' OnMouseDoubleClick.
                       Raise(f.listacarnet, "OnMouseDoubleClick", New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0))
                       Assert.Equal({"datossele"}, d.Messages)
                   End Using
                   Assert.Equal($"2|LG0100220{year}|LUIS GOMEZ|HOMBRE|20|06/06/2021|True", details)
                   ' The list stays open after datossele closes.
                   Assert.True(f.Visible)
                   CerrarReturnsToPrincipal(f.ButtonX2)
               End Sub)
    End Sub

    <Fact>
    Public Sub SearchMarksOnlyTheFirstMatchingRowRed()
        Ui.Run(Sub()
                   StartWith(first, second).revisar.PerformClick()
                   Dim f As carnetingresados = Forms.carnetingresados
                   ' Each row reads as "Selected IsRed".
                   Dim marked As Func(Of String) = Function() String.Join("|", f.listacarnet.Items.Cast(Of ListViewItem)().Select(Function(i) $"{i.Selected} {i.ForeColor = Color.Red}"))
                   f.cajabusca.Text = "LUIS"
                   ' Typing LUIS marks the second row selected and red.
                   Assert.Equal("False False|True True", marked())
                   f.cajabusca.Text = "ANA"
                   Assert.Equal("True True|False False", marked())
                   ' A new search puts the earlier match back to the list's own colour.
                   Assert.Equal(f.listacarnet.ForeColor, f.listacarnet.Items(1).ForeColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub AShortLineStopsTheListAndKeepsTheRowsBeforeIt()
        Ui.Run(Sub()
                   ' ROTO,HOMBRE has two fields where six are read.
                   Dim main As Principal = StartWith(first, "ROTO,HOMBRE", second)
                   Using d As New Dialogs()
                       main.revisar.PerformClick()
                       ' Reading the list stops with a single message.
                       Assert.Equal({"No se pudo cargar la lista de los carnet debido a un error inesperado"}, d.Messages)
                   End Using
                   Dim rows As ListView.ListViewItemCollection = Forms.carnetingresados.listacarnet.Items
                   ' The row before the short line stays. The card after it, which would be row 3,
                   ' is not listed.
                   Assert.Equal($"1|AP0200130{year}|ANA PEREZ|MUJER|30|05/05/2020", Row(rows(0)))
                   Assert.DoesNotContain(rows.Cast(Of ListViewItem)(), Function(i) i.Text = "3")
               End Sub)
    End Sub
End Class
