' Collects a person's name, surname, gender, age and entry date for an ID card, builds the card
' code from them and stores the chosen photo under that code before opening the mostrardatos
' dialog. Each generation button sets tipocodigo and calls generarcodigo, which validates the
' fields, reads the stored card count through verncarnets, composes codigo and then calls
' guardarimagen, which needs codigo to be set first. The photo picked in cargarimagen is carried
' in imagenrutainicial, and cargarinfo's visibility serves as the flag for whether a photo was
' chosen. The results stay in public fields such as codigo and laimagenes.
Imports System.IO

Public Class inicio
    Public nombre, apellido, genero, codigo, tipocodigo, imagenrutainicial, imagendefaultono, laimagenes As String
    Public fecha As Date = Date.Now.Date
    ''' <summary>
    ''' The folder holds default.jpg and the copies of chosen photos, each saved as the card code
    ''' plus ".jpg".
    ''' </summary>
    Public rutaimagenes = Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles) & "\carnetfacilcreador\imagenes\"
    ''' <summary>
    ''' contadorcarnets is filled by verncarnets, and codigoaleonormal is the three-digit numeric
    ''' part of the code.
    ''' </summary>
    Public contadorcarnets, codigoaleonormal As Integer
    ''' <summary>
    ''' paranio is the current year, read once when the form is created and appended to every code.
    ''' </summary>
    Public edad As Integer, paranio As Integer = Now.Year
    Private unaletranombre As String
    Private unaletraapellido As String
    Private generoes As Integer
    Private sumanumerocarnet As Integer
    Private Sub inicio_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call informacion()

        migenero.DropDownStyle = ComboBoxStyle.DropDownList
        mifecha.Text = fecha
        migenero.Text = "HOMBRE"
        Try
            PictureBox1.Image = Image.FromFile(rutaimagenes + "default.jpg")
            PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
        Catch ex As Exception
            MsgBox("No se pudo cargar la imagen por default porfavor reinstale la aplicacion", MsgBoxStyle.Critical, "Error al cargar imagen")
        End Try
    End Sub
    Sub verncarnets()
        Try
            ' Only the first line is read, and it is taken as the number of cards already stored.
            ' A missing file or a non-numeric line lands in the Catch, which leaves
            ' contadorcarnets at its previous value (0 before the first successful read).
            Using sr As New StreamReader(Principal.rutainstalacion & "ingresados.txt")
                contadorcarnets = sr.ReadLine
            End Using
        Catch ex As Exception
            MsgBox("No se puede acceder al registro de usuarios", MsgBoxStyle.Critical, "Informacion sobre cargado de datos.")
        End Try
    End Sub

    Private Sub btngenerar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngenerar.Click
        MsgBox("selecciona una opcion de generacion e codigo, de la lista porfavor", MsgBoxStyle.OkOnly, "Informacion de generado...")
    End Sub
    Sub generarcodigo()
        ' Only the first empty field is marked orange per attempt, and no code is built until all
        ' of them pass. An empty date stops generation without any mark.
        If minombre.Text = Nothing Then
            minombre.BackColor = Color.Orange
        ElseIf miapellido.Text = Nothing Then
            miapellido.BackColor = Color.Orange
        ElseIf miedad.Text = 0 Then
            miedad.BackColor = Color.Orange
        ElseIf mifecha.Text = Nothing Then

        Else
            If migenero.Text = "HOMBRE" Then
                ' generoes is an Integer, so "01" becomes 1 and Format(…, "00") restores the
                ' leading zero.
                generoes = "01"
            ElseIf migenero.Text = "MUJER" Then
                generoes = "02"
            End If
            ' The count is read again on every generation, so the "normal" number follows what the
            ' file holds at that moment.
            Call verncarnets()
            unaletranombre = Microsoft.VisualBasic.Left(Me.minombre.Text, 1)
            unaletraapellido = Microsoft.VisualBasic.Left(Me.miapellido.Text, 1)
            nombre = minombre.Text
            apellido = miapellido.Text
            genero = migenero.Text
            edad = miedad.Text
            fecha = mifecha.Text
            If tipocodigo = "aleatorio" Then
                Dim xal As New Random
                ' Next(1, 1000) returns 1 to 999, which always fills the "000" format.
                codigoaleonormal = xal.Next(1, 1000)
            Else
                codigoaleonormal = contadorcarnets + 1
            End If
            ' Example: ANA PEREZ, MUJER, age 30, "normal" mode with a stored count of 41 gives
            ' "AP" & "02" & "042" & "30", followed by the current year.
            codigo = unaletranombre & unaletraapellido & Format(generoes, "00") & Format(codigoaleonormal, "000") & edad & paranio
            codigo = codigo.ToUpper()
            ' This must run after codigo is set, because a chosen photo is copied to a file named
            ' after the code.
            Call guardarimagen()
            mostrardatos.ShowDialog()
        End If
    End Sub

    Private Sub minombre_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minombre.TextChanged
        ' An over-long name only shows the message. The text is not cut, and the button caption is
        ' not updated.
        If Len(minombre.Text) > 40 Then
            MsgBox("Nombre demasiado largo", MsgBoxStyle.OkOnly, "Informacion de nombre")
        Else
            btngenerar.Text = "Generar Carnet para: " & minombre.Text
            minombre.CharacterCasing = CharacterCasing.Upper
        End If

    End Sub

    Private Sub miedad_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miedad.TextChanged
        If IsNumeric(miedad.Text) Then
            ' Ages above 150 are replaced by 100, and any non-numeric text, including an empty
            ' box, becomes 0.
            If miedad.Text > 150 Then
                miedad.Text = 100
            End If
        Else
            miedad.Text = 0
        End If
    End Sub

    Private Sub miapellido_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles miapellido.TextChanged
        miapellido.CharacterCasing = CharacterCasing.Upper
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        ' The photo and the cargarinfo flag are not reset, so a photo that was already chosen
        ' carries over to the next card.
        minombre.Text = ""
        miapellido.Text = ""
        migenero.Text = "HOMBRE"
        miedad.Text = 0
        btngenerar.Text = "Generar Carnet:"
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        carnetingresados.Show()
        Me.Hide()
    End Sub

    Private Sub migenero_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles migenero.SelectedIndexChanged

    End Sub

    Private Sub GroupPanel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupPanel2.Click

    End Sub

    Private Sub btngenerar1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngenerar1.Click
        tipocodigo = "aleatorio"
        Call generarcodigo()
    End Sub

    Private Sub btngenerar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btngenerar2.Click
        tipocodigo = "normal"
        Call generarcodigo()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Call cargarimagen()
    End Sub

    Private Sub cargarinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cargarinfo.Click
        Call cargarimagen()
    End Sub
    Sub cargarimagen()
        Dim dlg As New OpenFileDialog()
        With dlg
            .CheckFileExists = True
            .ShowReadOnly = False
            .Filter = "Bitmap Archivos (*)|*.bmp;*.gif;*.jpg"
            .FilterIndex = 2
            ' If the user clicked OK in the dialog, load the selected image.
            If (.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                ' The previous image is disposed only after the new one is assigned. This releases
                ' its resources and the file lock that Image.FromFile holds, including the lock on
                ' default.jpg.
                Dim anterior As Image = PictureBox1.Image
                PictureBox1.Image = Image.FromFile(.FileName)
                If anterior IsNot Nothing Then anterior.Dispose()
                PictureBox1.SizeMode = PictureBoxSizeMode.StretchImage
                imagenrutainicial = dlg.FileName
                ' Hiding cargarinfo marks that a photo was chosen, and guardarimagen reads that
                ' mark.
                cargarinfo.Visible = False
            End If
        End With
    End Sub
    Sub guardarimagen()
        Dim codigorutaimage As String
        ' If cargarinfo is still visible, no photo was chosen and the shared default.jpg path is
        ' used. Otherwise the chosen photo is copied and overwrites any earlier file with the same
        ' code.
        If cargarinfo.Visible = True Then
            codigorutaimage = rutaimagenes + "default.jpg"
            imagendefaultono = "si"
        Else
            My.Computer.FileSystem.CopyFile(imagenrutainicial, rutaimagenes + codigo + ".jpg", True)
            imagendefaultono = "no"
            codigorutaimage = rutaimagenes + codigo + ".jpg"
        End If
        ' laimagenes is the photo path for this card, and imagendefaultono records "si" or "no"
        ' for whether it is the default image.
        laimagenes = codigorutaimage
    End Sub

    Private Sub GroupPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupPanel1.Click

    End Sub

    Private Sub inicio_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub
    Sub informacion()
        ToolTip1.SetToolTip(minombre, "Ingresa tus nombres, tiene un limite de caracteres.")
        ToolTip1.SetToolTip(miapellido, "Escribe tus apellidos completos")
        ToolTip1.SetToolTip(migenero, "Selecciona tu sexo, si eres gay sorry")
        ToolTip1.SetToolTip(miedad, "Escribe tu edad, en formato numerico 0-150 xd")
        ToolTip1.SetToolTip(mifecha, "La fecha de tu ingreso al sistema, por default la del sistema")
        ToolTip1.SetToolTip(PictureBox1, "Click aqui para seleccionar tu foto")
        ToolTip1.SetToolTip(LabelX10, "Elije una opcion a ejecutar porfavor.")

        ToolTip1.ToolTipTitle = "Informacíon"
        ToolTip1.BackColor = Color.SkyBlue
        ToolTip1.ForeColor = Color.Black
        ToolTip1.ToolTipIcon = ToolTipIcon.Info
        ToolTip1.Active = True
    End Sub

    Private Sub cerrarya_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cerrarya.Click
        Principal.Show()
        ' Principal is shown before this form closes.
        Me.Close()
    End Sub
End Class
