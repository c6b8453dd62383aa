''' <summary>
''' Looks up a card code in a comma-separated file and shows the matching record on the form. Each
''' change to the masked box `caja` calls `cargar`, which reads `carnets.txt` under `ruta` line by
''' line and fills the labels and picture from any line whose code field equals the typed text. On
''' load, `informacion` sets the help tooltips once. The menu buttons show another form and hide
''' this one, so its fields keep their values, while `cerrarya` closes it and returns to
''' `Principal`.
''' </summary>
Public Class revisarcarnet
    ''' <summary>
    ''' This is read once, when the form instance is created, and file names are appended to it
    ''' directly, so it must already end with a directory separator.
    ''' </summary>
    Dim ruta As String = Principal.rutainstalacion
    Dim miarreglo() As String
    Public carnetcomproba As String


    Private Sub revisarcarnet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        informacion()



    End Sub


    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If (caja.Text = Nothing) Then
        Else


            cargar()
        End If
    End Sub

    Private Sub nuevo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' The whole file is reread on every call.
    ''' </summary>
    Public Sub cargar()
        Using dataout As New System.IO.StreamReader(ruta + "carnets.txt")
            Dim line As String = dataout.ReadLine()
            While line IsNot Nothing
                miarreglo = Split(line, ",")

                ' Field 4 holds the card code. Fields 0 to 3 are name, sex, age and entry date,
                ' and field 5 is the image file name; a blank or shorter line is skipped. Every
                ' matching line overwrites the labels, so the last match in the file is what stays
                ' shown. With no match, the previous values remain.
                If (miarreglo.Length > 5 AndAlso miarreglo(4) = caja.Text) Then
                    carnet.Text = miarreglo(4)
                    nombre.Text = miarreglo(0)
                    genero.Text = miarreglo(1)
                    edad.Text = miarreglo(2)
                    fechaingreso.Text = miarreglo(3)
                    ' The old bitmap is disposed only after the new one is assigned, so the
                    ' picture box never holds a disposed image.
                    Dim anterior As Image = imagencarga.Image
                    imagencarga.Image = Bitmap.FromFile(inicio.rutaimagenes & miarreglo(5))
                    If anterior IsNot Nothing Then anterior.Dispose()
                    imagencarga.SizeMode = PictureBoxSizeMode.StretchImage


                End If

                line = dataout.ReadLine()
            End While
        End Using

    End Sub



    ''' <summary>
    ''' Only the text labels are cleared; the picture from the last match stays.
    ''' </summary>
    Public Sub limpiar()
        carnet.Text = ""
        nombre.Text = ""
        genero.Text = ""
        edad.Text = ""
        fechaingreso.Text = ""
    End Sub

    Private Sub panel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles panel.Click

    End Sub

    Private Sub nombre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nombre.Click

    End Sub


    Private Sub caja_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles caja.MaskInputRejected

    End Sub

    ''' <summary>
    ''' The `carnet` label is overwritten with the typed text before the lookup, so it shows even a
    ''' partial code that matches nothing, while the other labels keep older values.
    ''' </summary>
    Private Sub caja_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles caja.TextChanged
        If (caja.Text = Nothing) Then
        Else


            carnet.Text = caja.Text
            cargar()
        End If

    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        carnetingresados.Show()
        Me.Hide()
    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        inicio.Show()
        Me.Hide()
    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click

        Principal.Show()
        Me.Hide()

    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Sub informacion()
        ToolTip1.SetToolTip(caja, "Ingresa tu carnet de 13 digitos en formato aa00000000000.")
        ToolTip1.SetToolTip(opcion, "Selecciona una opcion a realizar, Crear o revisar carnets.")
        ToolTip1.ToolTipTitle = "Informacíon"
        ToolTip1.BackColor = System.Drawing.Color.SkyBlue
        ToolTip1.ForeColor = System.Drawing.Color.Black
        ToolTip1.ToolTipIcon = ToolTipIcon.Info
        ToolTip1.Active = True

    End Sub

    ''' <summary>
    ''' `Close` runs before `Principal.Show`, so this instance is disposed rather than hidden as the
    ''' menu buttons leave it.
    ''' </summary>
    Private Sub cerrarya_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cerrarya.Click
        Me.Close()
        Principal.Show()
    End Sub
End Class
