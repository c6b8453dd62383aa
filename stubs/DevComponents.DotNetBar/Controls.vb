' Stand-in for DevComponents DotNetBar (a commercial library no registry serves): the DotNetBar
' controls the forms use, each the matching Windows Forms control with the style members set on it.
Imports System.Text.RegularExpressions

Namespace DevComponents.DotNetBar.Controls

    Public Class TextBoxX
        Inherits TextBox
        Public ReadOnly Property Border As New ElementStyle()
    End Class

    Public Class ListViewEx
        Inherits ListView
        Public ReadOnly Property Border As New ElementStyle()
    End Class

    Public Class MaskedTextBoxAdv
        Inherits MaskedTextBox
        Public ReadOnly Property BackgroundStyle As New ElementStyle()
        Public ReadOnly Property ButtonClear As New InputButtonSettings()
    End Class

    ''' <summary>A container that shows its Text as a title.</summary>
    Public Class GroupPanel
        Inherits GroupBox
        Public Property CanvasColor As Color
        Public Property ColorSchemeStyle As eDotNetBarStyle
        Public ReadOnly Property Style As New ElementStyle()
    End Class

    ''' <summary>Shows its text without the &lt;b&gt;&lt;font ...&gt; markup.</summary>
    Public Class ReflectionLabel
        Inherits Label

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(ByVal value As String)
                MyBase.Text = Regex.Replace(If(value, ""), "<[^>]*>", "")
            End Set
        End Property
    End Class

    Public Class ReflectionImage
        Inherits PictureBox

        Public Sub New()
            SizeMode = PictureBoxSizeMode.Zoom
        End Sub
    End Class

    ''' <summary>Draws each item's text, for the owner-drawn mode the designer sets.</summary>
    Public Class ComboBoxEx
        Inherits ComboBox

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index >= 0 Then
                TextRenderer.DrawText(e.Graphics, GetItemText(Items(e.Index)), e.Font, e.Bounds, e.ForeColor, TextFormatFlags.Left)
            End If
            e.DrawFocusRectangle()
            MyBase.OnDrawItem(e)
        End Sub
    End Class

End Namespace

Namespace DevComponents.Editors

    Public Class ComboItem
        ''' <summary>Empty rather than Nothing, so a combo box can search the item before its text is set.</summary>
        Public Property Text As String = ""

        Public Overrides Function ToString() As String
            Return Text
        End Function
    End Class

End Namespace
