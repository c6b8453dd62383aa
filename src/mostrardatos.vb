' Shows the data of a student card built from fields of inicio, saves it to text files under the
' installation folder, and asks before closing an unsaved card. On Load, the tooltips are set
' first, then cargardatosformularioanterior copies the values into the controls and picks the
' photo file name. Every save path goes through guardar. The guardadoactual flag is shared by
' guardar, cargardatosformularioanterior and cerraractual, so each card is written at most once
' and closing can ask about unsaved data.
Imports System.IO
Imports System.ComponentModel

Public Class mostrardatos
    ''' <summary>
    ''' Read once, when the form is created. File names are joined straight onto it, so it must end
    ''' with a folder separator.
    ''' </summary>
    Dim ruta As String = Principal.rutainstalacion
    ''' <summary>
    ''' Photo file name written as the last field of the carnets.txt line. It is chosen in
    ''' cargardatosformularioanterior, which must run before guardar.
    ''' </summary>
    Dim imagenparaguardar As String
    ''' <summary>
    ''' Holds "si" once a save of the card shown has succeeded and "no" otherwise.
    ''' </summary>
    Dim guardadoactual As String = "no"
    Private Sub mostrardatos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        informacionenbotones()
        cargardatosformularioanterior()



    End Sub

    Private Sub micarnet_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles micarnet.TextChanged

    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Application.Exit()
    End Sub
    Public Sub guardar()
        Dim escribir As StreamWriter
        Dim añadirfinal As StreamWriter
        ' A card already saved is not written again.
        If guardadoactual = "si" Then Exit Sub
        Try
            añadirfinal = New StreamWriter(ruta + "carnets.txt", True)
            ' Both files are opened before anything is written. If opening ingresados.txt fails,
            ' the Catch disposes the carnets.txt writer before any line is added to it.
            escribir = New StreamWriter(ruta + "ingresados.txt")
            ' Appends one comma-joined line; the last field is only the photo file name, without
            ' its folder.
            añadirfinal.Write(nomapelli.Text + "," + genero.Text + "," + edad.Text + "," + fecha.Text + "," + micarnet.Text + "," + imagenparaguardar + vbCrLf)
            ' ingresados.txt is overwritten, not appended, and holds only the count that includes
            ' this card, padded to three digits, e.g. 7 becomes "007".
            escribir.Write(Format(inicio.contadorcarnets + 1, "000"))
            escribir.Close()
            añadirfinal.Close()
            escribir = Nothing
            añadirfinal = Nothing
            ' These run only after both writers close without error. After a failure the flag
            ' stays "no", so the user can try again.
            confirmacion.Visible = True
            echo.Visible = True
            guardadoactual = "si"
            MsgBox("Alumno guardado exitosamente", MsgBoxStyle.OkOnly, "Informacion de guardado...")

        Catch ex As Exception
            If escribir IsNot Nothing Then escribir.Dispose()
            If añadirfinal IsNot Nothing Then añadirfinal.Dispose()
            MsgBox("No se pudo guardar el carnet revise su instalacion.", MsgBoxStyle.Critical, "Error al guardar carnet.")
        End Try
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        'Codigo de guardar el carnet..
        guardar()

    End Sub
    Public Sub cargardatosformularioanterior()
        ' Each card shown starts unsaved, as the designer starts the form.
        guardadoactual = "no"
        confirmacion.Visible = False
        echo.Visible = False
        Me.Text = "Hey " + inicio.nombre + " Los datos que escribiste son estos..."
        ' This is the same count plus one that guardar writes to ingresados.txt, so the number
        ' shown matches the number saved.
        estudiantenu.Text = inicio.contadorcarnets + 1
        micarnet.Text = inicio.codigo
        nomapelli.Text = inicio.nombre + " " + inicio.apellido
        genero.Text = inicio.genero
        fecha.Text = inicio.fecha
        edad.Text = inicio.edad
        ' With "si" the shared default.jpg is shown. Otherwise the photo is the file named after
        ' the card code, for example code A12 loads A12.jpg from rutaimagenes.
        If inicio.imagendefaultono = "si" Then
            imagencarga.Image = Image.FromFile(inicio.rutaimagenes + "default.jpg")
            imagencarga.SizeMode = PictureBoxSizeMode.StretchImage
            imagenparaguardar = "default.jpg"
        Else
            imagencarga.Image = Image.FromFile(inicio.rutaimagenes & micarnet.Text & ".jpg")
            imagencarga.SizeMode = PictureBoxSizeMode.StretchImage
            imagenparaguardar = micarnet.Text + ".jpg"
        End If


    End Sub
    Private Sub ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        guardar()


    End Sub

    Private Sub ButtonItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem6.Click
        ' The mail dialog is modal, so guardar runs only after it is closed. If the card was
        ' already saved, guardar writes nothing.
        correo.ShowDialog()



        guardar()


    End Sub

    Private Sub cerraraho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cerraraho.Click
        cerraractual()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub GroupPanel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupPanel1.Click

    End Sub
    Public Sub informacionenbotones()
        ToolTip1.SetToolTip(imagencarga, "Este eres tu segun yo.")
        ToolTip1.SetToolTip(micarnet, "Tu carnet generado es...")
        ToolTip1.SetToolTip(cerraraho, "Cerrar dialogo actual.")
        ToolTip1.ToolTipTitle = "Informacíon"
        ToolTip1.BackColor = Color.SkyBlue
        ToolTip1.ForeColor = Color.Black
        ToolTip1.ToolTipIcon = ToolTipIcon.Info
        ToolTip1.Active = True

    End Sub
    Public Sub cerraractual()

        ' A saved card closes at once. If the user answers Yes, the card is saved but the window
        ' stays open, so it must be closed again. If the user answers No, the window closes
        ' without saving.
        If guardadoactual = "si" Then
            Me.Close()

        Else
            Dim respuesta As DialogResult
            respuesta = MessageBox.Show("Deseas guardar los cambios antes de cerrar esta ventana.", "Informacion de datos generados actualmente!", MessageBoxButtons.YesNo)
            If respuesta = DialogResult.Yes Then
                guardar()
            Else
                Me.Close()
            End If
        End If


    End Sub

    Private Sub mostrardatos_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing

    End Sub
End Class
