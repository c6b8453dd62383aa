Public Class datossele

    Private Sub datossele_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the focused list row in this form's fields. FocusedItem must be set and have
        ' subitems 1 to 5.
        numeroa.Text = carnetingresados.listacarnet.FocusedItem.Text
        carnet.Text = carnetingresados.listacarnet.FocusedItem.SubItems(1).Text
        nombre.Text = carnetingresados.listacarnet.FocusedItem.SubItems(2).Text
        sexo.Text = carnetingresados.listacarnet.FocusedItem.SubItems(3).Text
        edad.Text = carnetingresados.listacarnet.FocusedItem.SubItems(4).Text
        fecha.Text = carnetingresados.listacarnet.FocusedItem.SubItems(5).Text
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
