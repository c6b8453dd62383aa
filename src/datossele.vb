Public Class datossele

    Private Sub modificar_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Copies this form's values into the focused list row, so the fields must be filled before
        ' the form loads. FocusedItem must be set and have subitems 1 to 5.
        carnetingresados.listacarnet.FocusedItem.Text = numeroa.Text
        carnetingresados.listacarnet.FocusedItem.SubItems(1).Text = carnet.Text
        carnetingresados.listacarnet.FocusedItem.SubItems(2).Text = nombre.Text
        carnetingresados.listacarnet.FocusedItem.SubItems(3).Text = sexo.Text
        carnetingresados.listacarnet.FocusedItem.SubItems(4).Text = edad.Text
        carnetingresados.listacarnet.FocusedItem.SubItems(5).Text = fecha.Text
        'No se permite su edicion
        carnet.ReadOnly = True
        nombre.ReadOnly = True
        sexo.ReadOnly = True
        edad.ReadOnly = True
        fecha.ReadOnly = True
    End Sub

    Private Sub cerrar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cerrar.Click
        ' Cierra la ventana
        carnetingresados.Show()
        Me.Close()
    End Sub
End Class
