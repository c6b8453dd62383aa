Public Class carnetingresados
    Private lv As ListView
    ''' <summary>
    ''' This is read once when the form is created. It is joined straight to "carnets.txt", so it
    ''' must end with a path separator.
    ''' </summary>
    Private ruta As String = Principal.rutainstalacion
    Private separador As String
    Public carnet As String
    Public nombre As String
    Public sexo As String
    Public edad As String
    Public fechaingreso As String
    Private Sub carnetingresados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        informacion()
        'listacarnet
        With listacarnet
            ' Column order must match the subitem positions used in cargar and in the double-click
            ' handler.
            .Columns.Add("Nª", 50, HorizontalAlignment.Center)
            .Columns.Add("Carnet", 150, HorizontalAlignment.Center)
            .Columns.Add("Nombre:", 300, HorizontalAlignment.Center)
            .Columns.Add("Sexo", 125, HorizontalAlignment.Center)
            .Columns.Add("Edad", 50, HorizontalAlignment.Center)
            .Columns.Add("Fecha de Ingreso", 100, HorizontalAlignment.Center)
        End With
        ' cargar appends without clearing the list, so calling it again repeats every row.
        cargar()
    End Sub
    Public Sub cargar()
        Dim lector As IO.StreamReader 'lector del archivo

        Dim carnetgeneral As String 'linea general que contiene todo los datos concatenados
        Dim datos() As String 'contendra la informacion del carnet
        Dim itemList As ListViewItem
        Dim Numero As Integer 'numerador
        Try
            lector = New IO.StreamReader(ruta & "carnets.txt")
            Numero = 0 'la variable se inicia en 0
            itemList = New ListViewItem
            carnetgeneral = lector.ReadLine 'leemos la linea actual
            Do While carnetgeneral IsNot Nothing 'si la linea actual no esta vacia, entramos en el ciclo
                ' Each line needs at least five comma-separated fields and no commas inside a
                ' value. A shorter line raises an error that stops loading, and rows already added
                ' stay.
                datos = Split(carnetgeneral, ",") 'separa la linea actual en vectores
                With listacarnet
                    ' Row numbers start at 1, so the first line shows 1.
                    itemList = .Items.Add(1 + Numero)
                    ' Field 4 is the card number, shown second; fields 0 to 3 follow in column
                    ' order.
                    itemList.SubItems.Add(datos(4))
                    itemList.SubItems.Add(datos(0))
                    itemList.SubItems.Add(datos(1))
                    itemList.SubItems.Add(datos(2))
                    itemList.SubItems.Add(datos(3))
                End With
                carnetgeneral = lector.ReadLine 'continuamos con la proxima linea
                Numero = Numero + 1 'incrementamos el contador por 1
            Loop
            lector.Close()
        Catch ex As Exception
            If lector IsNot Nothing Then lector.Close()
            MsgBox("No se pudo cargar la lista de los carnet debido a un error inesperado", MsgBoxStyle.Critical, "Error al cargar carnets")
        End Try
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub cajabusca_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cajabusca.TextChanged
        ' Only the first match is marked, and the rows an earlier search marked are reset. The
        ' search also checks subitems and matches text that starts with the typed value.
        For Each fila As ListViewItem In listacarnet.Items
            fila.Selected = False
            fila.ForeColor = listacarnet.ForeColor
        Next
        Dim encontrado As ListViewItem = listacarnet.FindItemWithText(cajabusca.Text)
        If Not encontrado Is Nothing Then
            encontrado.Selected = True
            encontrado.ForeColor = Color.Red
            encontrado.EnsureVisible()

        End If
    End Sub

    Private Sub listacarnet_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles listacarnet.Click

    End Sub

    Private Sub listacarnet_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles listacarnet.MouseDoubleClick
        If listacarnet.SelectedItems.Count > 0 Then
            With datossele
                .numeroa.Text = listacarnet.FocusedItem.Text
                .carnet.Text = listacarnet.FocusedItem.SubItems.Item(1).Text
                .nombre.Text = listacarnet.FocusedItem.SubItems.Item(2).Text
                .sexo.Text = listacarnet.FocusedItem.SubItems.Item(3).Text
                .edad.Text = listacarnet.FocusedItem.SubItems.Item(4).Text
                .fecha.Text = listacarnet.FocusedItem.SubItems.Item(5).Text
                .ShowDialog()
            End With
        End If
    End Sub

    Private Sub ButtonX1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub listacarnet_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles listacarnet.SelectedIndexChanged

    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Principal is the main form and the application ends when it closes, so it is shown again
        ' before this window closes.
        Principal.Show()
        Me.Close()
    End Sub

    Private Sub carnetingresados_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

    End Sub
    Public Sub informacion()
        ToolTip1.SetToolTip(cajabusca, "Busqueda sencilla de un alumno.")
        ToolTip1.SetToolTip(listacarnet, "Alumnos ingresados en la base de datos, doble click sobre el carnet para ver detalladamente")
        ToolTip1.ToolTipTitle = "Informacíon"
        ToolTip1.BackColor = Color.SkyBlue 'Using BackColor Method'
        ToolTip1.ForeColor = Color.Black 'Using ForColor Method'
        ToolTip1.ToolTipIcon = ToolTipIcon.Info 'Setting icon for tool tip box of Info'
        ToolTip1.Active = True 'Activating the tooltip control'
    End Sub
End Class
