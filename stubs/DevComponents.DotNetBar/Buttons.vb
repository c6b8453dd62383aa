' Stand-in for DevComponents DotNetBar (a commercial library no registry serves): a button that drops
' its sub-items down as a menu, and the items of that menu.
Namespace DevComponents.DotNetBar

    ''' <summary>A form that Application.Exit closes as on Windows, where Exit raises no Closing event: Mono
    ''' raises it while Exit holds the lock on Application.OpenForms, so it is not raised then. Mono also
    ''' drops a form from OpenForms, the forms Exit closes, when its handle is recreated (as ShowInTaskbar
    ''' does), so the form is put back there, where Windows keeps it. And Mono's NotifyIcon does not join the
    ''' container it is given, so the form disposes its tray icons itself; left to the finalizer, a tray
    ''' icon still shown crashes the end of the program.</summary>
    Public Class Office2007Form
        Inherits Form
        Private recreating As Boolean

        Protected Overrides Sub OnClosing(ByVal e As ComponentModel.CancelEventArgs)
            If Not Threading.Monitor.IsEntered(Application.OpenForms) Then MyBase.OnClosing(e)
        End Sub

        Protected Overrides Sub OnHandleDestroyed(ByVal e As EventArgs)
            recreating = RecreatingHandle
            MyBase.OnHandleDestroyed(e)
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            If recreating Then GetType(Application).GetMethod("AddForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, {Me})
            recreating = False
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then
                For Each field As Reflection.FieldInfo In Me.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    If field.FieldType Is GetType(NotifyIcon) Then CType(field.GetValue(Me), NotifyIcon)?.Dispose()
                Next
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class BaseItem
        Public Property Name As String
        Public Property Text As String
        Public Property Image As Image
        Public Property GlobalItem As Boolean
        Public Event Click As EventHandler

        ''' <summary>Raises Click, as choosing the item in its button's menu does.</summary>
        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class ButtonItem
        Inherits BaseItem
        Public Property ImagePaddingHorizontal As Integer
        Public Property HotForeColor As Color
        Public Property PopupAnimation As ePopupAnimation
    End Class

    Public Class ButtonX
        Inherits Button
        Private ReadOnly menu As New ContextMenuStrip()
        Public Property ColorTable As eButtonColor
        Public ReadOnly Property SubItems As New List(Of BaseItem)

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        ''' <summary>Raises Click, then drops the sub-items down; choosing one raises its Click.</summary>
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e)
            If SubItems.Count = 0 OrElse IsDisposed OrElse Not Visible Then Return
            menu.Items.Clear()
            For Each item As BaseItem In SubItems
                Dim chosen As BaseItem = item
                menu.Items.Add(item.Text, item.Image, Sub() chosen.PerformClick())
            Next
            menu.Show(Me, New Point(0, Height))
        End Sub
    End Class

    Public Class LabelX
        Inherits Label
    End Class

End Namespace
