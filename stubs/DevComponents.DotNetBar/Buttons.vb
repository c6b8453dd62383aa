' Stand-in for DevComponents DotNetBar (a commercial library no registry serves): a button that drops
' its sub-items down as a menu, and the items of that menu.
Namespace DevComponents.DotNetBar

    ''' <summary>A form that, as on Windows, lets Application.Exit close it: Mono raises Closing there too,
    ''' so a closing whose reason is ApplicationExitCall is not cancelled.</summary>
    Public Class Office2007Form
        Inherits Form

        Protected Overrides Sub OnFormClosing(ByVal e As FormClosingEventArgs)
            If e.CloseReason = CloseReason.ApplicationExitCall Then e.Cancel = False
            MyBase.OnFormClosing(e)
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
