' Stand-in for DevComponents DotNetBar (a commercial library no registry serves): the forms' base, a
' button that drops its sub-items down as a menu from its arrow part, and the items of that menu.
Namespace DevComponents.DotNetBar

    ''' <summary>A form that Application.Exit closes as on Windows, where Exit raises no Closing event: Mono
    ''' raises it while Exit holds the lock on Application.OpenForms, so it is not raised then. Mono also
    ''' drops a form from OpenForms, the forms Exit closes, when its handle is recreated (as ShowInTaskbar
    ''' does), so the form is put back there, where Windows keeps it. And Mono's NotifyIcon does not join the
    ''' container it is given, so the form disposes its tray icons itself; left to the finalizer, a tray
    ''' icon still shown crashes the end of the program.</summary>
    Public Class Office2007Form
        Inherits Form

        Protected Overrides Sub OnClosing(ByVal e As ComponentModel.CancelEventArgs)
            If Not Threading.Monitor.IsEntered(Application.OpenForms) Then MyBase.OnClosing(e)
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            If RecreatingHandle Then GetType(Application).GetMethod("AddForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).Invoke(Nothing, {Me})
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

    ''' <summary>A button; with sub-items, a split button: a click on the drop-down arrow part at its right
    ''' edge drops the sub-items down as a menu (choosing one raises its Click), a click elsewhere raises
    ''' Click.</summary>
    Public Class ButtonX
        Inherits Button
        Private ReadOnly menu As New ContextMenuStrip()
        Private pressedOnArrow As Boolean
        Public Property ColorTable As eButtonColor
        Public ReadOnly Property SubItems As New List(Of BaseItem)

        Public Sub New()
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub

        Private ReadOnly Property ArrowPart As Rectangle
            Get
                Return New Rectangle(Width - 16, 0, 16, Height)
            End Get
        End Property

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            pressedOnArrow = SubItems.Count > 0 AndAlso ArrowPart.Contains(e.Location)
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e)
            pressedOnArrow = False
        End Sub

        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If Not pressedOnArrow Then
                MyBase.OnClick(e)
                Return
            End If
            menu.Items.Clear()
            For Each item As BaseItem In SubItems
                Dim chosen As BaseItem = item
                menu.Items.Add(item.Text, item.Image, Sub() chosen.PerformClick())
            Next
            menu.Show(Me, New Point(0, Height))
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If SubItems.Count = 0 Then Return
            Dim part As Rectangle = ArrowPart
            Dim x As Integer = part.Left + part.Width \ 2
            Dim y As Integer = part.Top + part.Height \ 2
            e.Graphics.DrawLine(SystemPens.ControlDark, part.Left, part.Top + 4, part.Left, part.Bottom - 5)
            Using brush As New SolidBrush(ForeColor)
                e.Graphics.FillPolygon(brush, {New Point(x - 4, y - 2), New Point(x + 4, y - 2), New Point(x, y + 2)})
            End Using
        End Sub
    End Class

    Public Class LabelX
        Inherits Label
    End Class

End Namespace
