<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class inicio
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(inicio))
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX
        Me.miedad = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX
        Me.mifecha = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
        Me.miapellido = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX
        Me.btngenerar = New DevComponents.DotNetBar.ButtonX
        Me.btngenerar1 = New DevComponents.DotNetBar.ButtonItem
        Me.btngenerar2 = New DevComponents.DotNetBar.ButtonItem
        Me.minombre = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.migenero = New DevComponents.DotNetBar.Controls.ComboBoxEx
        Me.ComboItem3 = New DevComponents.Editors.ComboItem
        Me.ComboItem4 = New DevComponents.Editors.ComboItem
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.cargarinfo = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ReflectionImage1 = New DevComponents.DotNetBar.Controls.ReflectionImage
        Me.ReflectionLabel3 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.ReflectionImage2 = New DevComponents.DotNetBar.Controls.ReflectionImage
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.cerrarya = New DevComponents.DotNetBar.ButtonX
        Me.GroupPanel2.SuspendLayout()
        Me.GroupPanel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'ButtonX1
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(378, 0)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(75, 23)
        Me.ButtonX1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1, Me.ButtonItem2})
        Me.ButtonX1.TabIndex = 1
        Me.ButtonX1.Text = "Opciones"
        'ButtonItem1
        Me.ButtonItem1.GlobalItem = False
        Me.ButtonItem1.Image = CType(resources.GetObject("ButtonItem1.Image"), System.Drawing.Image)
        Me.ButtonItem1.ImagePaddingHorizontal = 8
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "Ingresados..."
        'ButtonItem2
        Me.ButtonItem2.GlobalItem = False
        Me.ButtonItem2.Image = CType(resources.GetObject("ButtonItem2.Image"), System.Drawing.Image)
        Me.ButtonItem2.ImagePaddingHorizontal = 8
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "Limpiar."
        'GroupPanel2
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.LabelX6)
        Me.GroupPanel2.Controls.Add(Me.miedad)
        Me.GroupPanel2.Controls.Add(Me.LabelX7)
        Me.GroupPanel2.Controls.Add(Me.mifecha)
        Me.GroupPanel2.Controls.Add(Me.miapellido)
        Me.GroupPanel2.Controls.Add(Me.LabelX8)
        Me.GroupPanel2.Controls.Add(Me.LabelX9)
        Me.GroupPanel2.Controls.Add(Me.LabelX10)
        Me.GroupPanel2.Controls.Add(Me.LabelX11)
        Me.GroupPanel2.Controls.Add(Me.btngenerar)
        Me.GroupPanel2.Controls.Add(Me.minombre)
        Me.GroupPanel2.Controls.Add(Me.migenero)
        Me.GroupPanel2.Controls.Add(Me.GroupPanel1)
        Me.GroupPanel2.Location = New System.Drawing.Point(10, 60)
        Me.GroupPanel2.Name = "GroupPanel2"
        Me.GroupPanel2.Size = New System.Drawing.Size(445, 329)
        Me.GroupPanel2.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.GroupPanel2.Style.BackColorGradientAngle = 90
        Me.GroupPanel2.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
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
        Me.GroupPanel2.TabIndex = 2
        'LabelX6
        Me.LabelX6.BackColor = System.Drawing.Color.Transparent
        Me.LabelX6.Location = New System.Drawing.Point(127, 159)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(35, 17)
        Me.LabelX6.TabIndex = 37
        Me.LabelX6.Text = "Años."
        'miedad
        Me.miedad.Border.Class = "TextBoxBorder"
        Me.miedad.Location = New System.Drawing.Point(68, 156)
        Me.miedad.Name = "miedad"
        Me.miedad.Size = New System.Drawing.Size(53, 20)
        Me.miedad.TabIndex = 3
        Me.miedad.Text = "0"
        'LabelX7
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.Location = New System.Drawing.Point(14, 153)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(48, 23)
        Me.LabelX7.TabIndex = 35
        Me.LabelX7.Text = "Edad:"
        'mifecha
        Me.mifecha.BackgroundStyle.Class = "TextBoxBorder"
        Me.mifecha.ButtonClear.Visible = True
        Me.mifecha.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludeLiterals
        Me.mifecha.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Default
        Me.mifecha.Location = New System.Drawing.Point(68, 201)
        Me.mifecha.Mask = "00/00/0000"
        Me.mifecha.Name = "mifecha"
        Me.mifecha.Size = New System.Drawing.Size(127, 20)
        Me.mifecha.TabIndex = 4
        Me.mifecha.Text = ""
        Me.mifecha.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.mifecha.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludeLiterals
        Me.mifecha.ValidatingType = GetType(Date)
        'miapellido
        Me.miapellido.Border.Class = "TextBoxBorder"
        Me.miapellido.Location = New System.Drawing.Point(68, 66)
        Me.miapellido.Name = "miapellido"
        Me.miapellido.Size = New System.Drawing.Size(215, 20)
        Me.miapellido.TabIndex = 1
        'LabelX8
        Me.LabelX8.BackColor = System.Drawing.Color.Transparent
        Me.LabelX8.Location = New System.Drawing.Point(14, 191)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(75, 36)
        Me.LabelX8.TabIndex = 6
        Me.LabelX8.Text = "Fecha" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ingreso:"
        'LabelX9
        Me.LabelX9.BackColor = System.Drawing.Color.Transparent
        Me.LabelX9.Location = New System.Drawing.Point(14, 107)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(56, 23)
        Me.LabelX9.TabIndex = 5
        Me.LabelX9.Text = "Genero:"
        'LabelX10
        Me.LabelX10.BackColor = System.Drawing.Color.Transparent
        Me.LabelX10.Location = New System.Drawing.Point(14, 63)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(56, 23)
        Me.LabelX10.TabIndex = 4
        Me.LabelX10.Text = "Apellidos:"
        'LabelX11
        Me.LabelX11.BackColor = System.Drawing.Color.Transparent
        Me.LabelX11.Location = New System.Drawing.Point(14, 13)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(48, 23)
        Me.LabelX11.TabIndex = 3
        Me.LabelX11.Text = "Nombres:"
        'btngenerar
        Me.btngenerar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btngenerar.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btngenerar.Location = New System.Drawing.Point(82, 287)
        Me.btngenerar.Name = "btngenerar"
        Me.btngenerar.Size = New System.Drawing.Size(283, 33)
        Me.btngenerar.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.btngenerar1, Me.btngenerar2})
        Me.btngenerar.TabIndex = 5
        Me.btngenerar.Text = "Generar Carnet:"
        'btngenerar1
        Me.btngenerar1.GlobalItem = False
        Me.btngenerar1.Image = CType(resources.GetObject("btngenerar1.Image"), System.Drawing.Image)
        Me.btngenerar1.ImagePaddingHorizontal = 8
        Me.btngenerar1.Name = "btngenerar1"
        Me.btngenerar1.Text = "Generar Aleatoriamente"
        'btngenerar2
        Me.btngenerar2.GlobalItem = False
        Me.btngenerar2.Image = CType(resources.GetObject("btngenerar2.Image"), System.Drawing.Image)
        Me.btngenerar2.ImagePaddingHorizontal = 8
        Me.btngenerar2.Name = "btngenerar2"
        Me.btngenerar2.Text = "Generar Por medio de registro"
        'minombre
        Me.minombre.Border.Class = "TextBoxBorder"
        Me.minombre.Location = New System.Drawing.Point(68, 16)
        Me.minombre.Name = "minombre"
        Me.minombre.Size = New System.Drawing.Size(215, 20)
        Me.minombre.TabIndex = 0
        'migenero
        Me.migenero.DisplayMember = "Text"
        Me.migenero.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.migenero.FormattingEnabled = True
        Me.migenero.ItemHeight = 14
        Me.migenero.Items.AddRange(New Object() {Me.ComboItem3, Me.ComboItem4})
        Me.migenero.Location = New System.Drawing.Point(68, 107)
        Me.migenero.Name = "migenero"
        Me.migenero.Size = New System.Drawing.Size(127, 20)
        Me.migenero.TabIndex = 2
        Me.migenero.Text = "HOMBRE"
        'ComboItem3
        Me.ComboItem3.Text = "HOMBRE"
        'ComboItem4
        Me.ComboItem4.Text = "MUJER"
        'GroupPanel1
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.cargarinfo)
        Me.GroupPanel1.Controls.Add(Me.PictureBox1)
        Me.GroupPanel1.Location = New System.Drawing.Point(289, 3)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(147, 152)
        Me.GroupPanel1.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.GroupPanel1.Style.BackColorGradientAngle = 90
        Me.GroupPanel1.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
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
        Me.GroupPanel1.TabIndex = 39
        Me.GroupPanel1.Text = "Imagen"
        'cargarinfo
        Me.cargarinfo.AutoSize = True
        Me.cargarinfo.BackColor = System.Drawing.Color.Transparent
        Me.cargarinfo.Location = New System.Drawing.Point(30, 39)
        Me.cargarinfo.Name = "cargarinfo"
        Me.cargarinfo.Size = New System.Drawing.Size(79, 26)
        Me.cargarinfo.TabIndex = 39
        Me.cargarinfo.Text = "Cargar Imagen " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click aqui"
        'PictureBox1
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Location = New System.Drawing.Point(7, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(128, 128)
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        'ReflectionImage1
        Me.ReflectionImage1.Image = CType(resources.GetObject("ReflectionImage1.Image"), System.Drawing.Image)
        Me.ReflectionImage1.Location = New System.Drawing.Point(326, 0)
        Me.ReflectionImage1.Name = "ReflectionImage1"
        Me.ReflectionImage1.Size = New System.Drawing.Size(76, 66)
        Me.ReflectionImage1.TabIndex = 32
        'ReflectionLabel3
        Me.ReflectionLabel3.Location = New System.Drawing.Point(79, 30)
        Me.ReflectionLabel3.Name = "ReflectionLabel3"
        Me.ReflectionLabel3.Size = New System.Drawing.Size(129, 24)
        Me.ReflectionLabel3.TabIndex = 31
        Me.ReflectionLabel3.Text = "<b><font size=""+3""><i><font color=""#84A2C6"">Ingreso de</font></i><font color=""#B02" & _
            "B2C""><font color=""#5C83B4"">Datos:</font></font></font></b>"
        'ReflectionImage2
        Me.ReflectionImage2.Image = CType(resources.GetObject("ReflectionImage2.Image"), System.Drawing.Image)
        Me.ReflectionImage2.Location = New System.Drawing.Point(12, -6)
        Me.ReflectionImage2.Name = "ReflectionImage2"
        Me.ReflectionImage2.Size = New System.Drawing.Size(68, 105)
        Me.ReflectionImage2.TabIndex = 33
        'cerrarya
        Me.cerrarya.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cerrarya.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cerrarya.Image = CType(resources.GetObject("cerrarya.Image"), System.Drawing.Image)
        Me.cerrarya.Location = New System.Drawing.Point(257, 26)
        Me.cerrarya.Name = "cerrarya"
        Me.cerrarya.Size = New System.Drawing.Size(78, 34)
        Me.cerrarya.TabIndex = 50
        Me.cerrarya.Text = "Cerrar"
        'inicio
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 396)
        Me.Controls.Add(Me.cerrarya)
        Me.Controls.Add(Me.ReflectionLabel3)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.ReflectionImage1)
        Me.Controls.Add(Me.ReflectionImage2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "inicio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Crear un nuevo carnet..."
        Me.GroupPanel2.ResumeLayout(False)
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents miedad As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents mifecha As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents miapellido As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btngenerar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents minombre As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents migenero As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ReflectionImage1 As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents ReflectionLabel3 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ReflectionImage2 As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents btngenerar1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btngenerar2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents cargarinfo As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents cerrarya As DevComponents.DotNetBar.ButtonX
End Class
