<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mostrardatos
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mostrardatos))
        Me.a1 = New DevComponents.DotNetBar.LabelX()
        Me.nomapelli = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.fecha = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.eda = New DevComponents.DotNetBar.LabelX()
        Me.edad = New DevComponents.DotNetBar.LabelX()
        Me.genero = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.estudiantenu = New DevComponents.DotNetBar.LabelX()
        Me.micarnet = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.imagencarga = New System.Windows.Forms.PictureBox()
        Me.echo = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.cerraraho = New DevComponents.DotNetBar.ButtonX()
        Me.confirmacion = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ReflectionImage2 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupPanel1.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        CType(Me.imagencarga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'a1
        '
        Me.a1.BackColor = System.Drawing.Color.Transparent
        Me.a1.Location = New System.Drawing.Point(3, 3)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(110, 29)
        Me.a1.TabIndex = 0
        Me.a1.Text = "Nombre completo:"
        '
        'nomapelli
        '
        Me.nomapelli.BackColor = System.Drawing.Color.Transparent
        Me.nomapelli.Location = New System.Drawing.Point(122, 6)
        Me.nomapelli.Name = "nomapelli"
        Me.nomapelli.Size = New System.Drawing.Size(330, 23)
        Me.nomapelli.TabIndex = 10
        Me.nomapelli.Text = "Juan"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.Location = New System.Drawing.Point(3, 48)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(92, 23)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "Fecha de ingreso:"
        '
        'fecha
        '
        Me.fecha.BackColor = System.Drawing.Color.Transparent
        Me.fecha.Location = New System.Drawing.Point(122, 48)
        Me.fecha.Name = "fecha"
        Me.fecha.Size = New System.Drawing.Size(127, 23)
        Me.fecha.TabIndex = 3
        Me.fecha.Text = "15/09/2010"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.Location = New System.Drawing.Point(3, 95)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(75, 23)
        Me.LabelX5.TabIndex = 4
        Me.LabelX5.Text = "Sexo:"
        '
        'eda
        '
        Me.eda.BackColor = System.Drawing.Color.Transparent
        Me.eda.Location = New System.Drawing.Point(3, 138)
        Me.eda.Name = "eda"
        Me.eda.Size = New System.Drawing.Size(83, 23)
        Me.eda.TabIndex = 5
        Me.eda.Text = "Edad:"
        '
        'edad
        '
        Me.edad.BackColor = System.Drawing.Color.Transparent
        Me.edad.Location = New System.Drawing.Point(122, 138)
        Me.edad.Name = "edad"
        Me.edad.Size = New System.Drawing.Size(44, 23)
        Me.edad.TabIndex = 6
        Me.edad.Text = "000"
        '
        'genero
        '
        Me.genero.BackColor = System.Drawing.Color.Transparent
        Me.genero.Location = New System.Drawing.Point(122, 93)
        Me.genero.Name = "genero"
        Me.genero.Size = New System.Drawing.Size(100, 25)
        Me.genero.TabIndex = 7
        Me.genero.Text = "hombre"
        '
        'LabelX9
        '
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.Location = New System.Drawing.Point(6, 254)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(75, 23)
        Me.LabelX9.TabIndex = 8
        Me.LabelX9.Text = "Tu Carnet es:"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.Location = New System.Drawing.Point(3, 188)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(110, 23)
        Me.LabelX1.TabIndex = 10
        Me.LabelX1.Text = "Estudiante Numero:"
        '
        'estudiantenu
        '
        Me.estudiantenu.BackColor = System.Drawing.Color.Transparent
        Me.estudiantenu.Location = New System.Drawing.Point(122, 188)
        Me.estudiantenu.Name = "estudiantenu"
        Me.estudiantenu.Size = New System.Drawing.Size(28, 23)
        Me.estudiantenu.TabIndex = 11
        Me.estudiantenu.Text = "0"
        '
        'micarnet
        '
        '
        '
        '
        Me.micarnet.Border.Class = "TextBoxBorder"
        Me.micarnet.Location = New System.Drawing.Point(122, 254)
        Me.micarnet.Name = "micarnet"
        Me.micarnet.Size = New System.Drawing.Size(190, 20)
        Me.micarnet.TabIndex = 9
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Image = CType(resources.GetObject("ButtonX3.Image"), System.Drawing.Image)
        Me.ButtonX3.Location = New System.Drawing.Point(261, 1)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(201, 34)
        Me.ButtonX3.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem5, Me.ButtonItem6})
        Me.ButtonX3.TabIndex = 1
        Me.ButtonX3.Text = "Guardar"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.HotForeColor = System.Drawing.Color.White
        Me.ButtonItem5.Image = CType(resources.GetObject("ButtonItem5.Image"), System.Drawing.Image)
        Me.ButtonItem5.ImagePaddingHorizontal = 8
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.PopupAnimation = DevComponents.DotNetBar.ePopupAnimation.Unfold
        Me.ButtonItem5.Text = "Guardar Codigo"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.Image = CType(resources.GetObject("ButtonItem6.Image"), System.Drawing.Image)
        Me.ButtonItem6.ImagePaddingHorizontal = 8
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Text = "Enviar codigo al correo"
        '
        'GroupPanel1
        '
        '
        '
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.GroupPanel2)
        Me.GroupPanel1.Controls.Add(Me.echo)
        Me.GroupPanel1.Controls.Add(Me.cerraraho)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Controls.Add(Me.estudiantenu)
        Me.GroupPanel1.Controls.Add(Me.micarnet)
        Me.GroupPanel1.Controls.Add(Me.eda)
        Me.GroupPanel1.Controls.Add(Me.LabelX9)
        Me.GroupPanel1.Controls.Add(Me.edad)
        Me.GroupPanel1.Controls.Add(Me.nomapelli)
        Me.GroupPanel1.Controls.Add(Me.fecha)
        Me.GroupPanel1.Controls.Add(Me.a1)
        Me.GroupPanel1.Controls.Add(Me.genero)
        Me.GroupPanel1.Controls.Add(Me.LabelX3)
        Me.GroupPanel1.Controls.Add(Me.LabelX5)
        Me.GroupPanel1.Controls.Add(Me.confirmacion)
        Me.GroupPanel1.Location = New System.Drawing.Point(1, 78)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(461, 306)
        '
        '
        '
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel1.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderBottomWidth = 1
        Me.GroupPanel1.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel1.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderLeftWidth = 1
        Me.GroupPanel1.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderRightWidth = 1
        Me.GroupPanel1.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel1.Style.BorderTopWidth = 1
        Me.GroupPanel1.Style.CornerDiameter = 4
        Me.GroupPanel1.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel1.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel1.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel1.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel1.TabIndex = 44
        '
        'GroupPanel2
        '
        '
        '
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.imagencarga)
        Me.GroupPanel2.Location = New System.Drawing.Point(300, 31)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(147, 152)
        '
        '
        '
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.GroupPanel2.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderBottomWidth = 1
        Me.GroupPanel2.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.GroupPanel2.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderLeftWidth = 1
        Me.GroupPanel2.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderRightWidth = 1
        Me.GroupPanel2.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.GroupPanel2.Style.BorderTopWidth = 1
        Me.GroupPanel2.Style.CornerDiameter = 4
        Me.GroupPanel2.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.GroupPanel2.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel2.TabIndex = 47
        Me.GroupPanel2.Text = "Imagen"
        '
        'imagencarga
        '
        Me.imagencarga.BackColor = System.Drawing.Color.Transparent
        Me.imagencarga.Location = New System.Drawing.Point(7, 0)
        Me.imagencarga.Name = "imagencarga"
        Me.imagencarga.Size = New System.Drawing.Size(128, 128)
        Me.imagencarga.TabIndex = 38
        Me.imagencarga.TabStop = False
        '
        'echo
        '
        Me.echo.BackColor = System.Drawing.Color.Transparent
        Me.echo.Image = CType(resources.GetObject("echo.Image"), System.Drawing.Image)
        Me.echo.Location = New System.Drawing.Point(172, 127)
        Me.echo.Name = "echo"
        Me.echo.Size = New System.Drawing.Size(68, 58)
        Me.echo.TabIndex = 46
        Me.echo.Visible = False
        '
        'cerraraho
        '
        Me.cerraraho.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cerraraho.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cerraraho.Image = CType(resources.GetObject("cerraraho.Image"), System.Drawing.Image)
        Me.cerraraho.Location = New System.Drawing.Point(380, 269)
        Me.cerraraho.Name = "cerraraho"
        Me.cerraraho.Size = New System.Drawing.Size(78, 34)
        Me.cerraraho.TabIndex = 5
        Me.cerraraho.Text = "Cerrar"
        '
        'confirmacion
        '
        Me.confirmacion.BackColor = System.Drawing.Color.Transparent
        Me.confirmacion.Location = New System.Drawing.Point(156, 173)
        Me.confirmacion.Name = "confirmacion"
        Me.confirmacion.Size = New System.Drawing.Size(267, 66)
        Me.confirmacion.TabIndex = 45
        Me.confirmacion.Text = "<b><font size=""+16""><i><font color=""#84A2C6"">Carnet</font></i><font color=""#B02" & _
            "B2C""><font color=""#5C83B4"">Guardado</font></font></font></b>"
        Me.confirmacion.Visible = False
        '
        'ReflectionImage2
        '
        Me.ReflectionImage2.Image = CType(resources.GetObject("ReflectionImage2.Image"), System.Drawing.Image)
        Me.ReflectionImage2.Location = New System.Drawing.Point(1, 1)
        Me.ReflectionImage2.Name = "ReflectionImage2"
        Me.ReflectionImage2.Size = New System.Drawing.Size(68, 105)
        Me.ReflectionImage2.TabIndex = 45
        '
        'mostrardatos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 396)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.ReflectionImage2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "mostrardatos"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Mstrar los datos"
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        CType(Me.imagencarga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents a1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents nomapelli As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents fecha As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents eda As DevComponents.DotNetBar.LabelX
    Friend WithEvents edad As DevComponents.DotNetBar.LabelX
    Friend WithEvents genero As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents estudiantenu As DevComponents.DotNetBar.LabelX
    Friend WithEvents micarnet As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents cerraraho As DevComponents.DotNetBar.ButtonX
    Friend WithEvents confirmacion As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ReflectionImage2 As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents echo As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents imagencarga As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
