<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class revisarcarnet
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(revisarcarnet))
        Me.caja = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.panel = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.carnet = New DevComponents.DotNetBar.LabelX()
        Me.fechaingreso = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.edad = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.genero = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.nombre = New DevComponents.DotNetBar.LabelX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.GroupPanel2 = New DevComponents.DotNetBar.Controls.GroupPanel()
        Me.imagencarga = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.opcion = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ReflectionImage2 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.cerrarya = New DevComponents.DotNetBar.ButtonX()
        Me.panel.SuspendLayout()
        Me.GroupPanel2.SuspendLayout()
        CType(Me.imagencarga, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'caja
        '
        '
        '
        '
        Me.caja.BackgroundStyle.Class = "TextBoxBorder"
        Me.caja.ButtonClear.Visible = True
        Me.caja.CutCopyMaskFormat = System.Windows.Forms.MaskFormat.IncludeLiterals
        Me.caja.InsertKeyMode = System.Windows.Forms.InsertKeyMode.[Default]
        Me.caja.Location = New System.Drawing.Point(202, 3)
        Me.caja.Mask = "aa00000000000"
        Me.caja.Name = "caja"
        Me.caja.Size = New System.Drawing.Size(104, 20)
        Me.caja.TabIndex = 0
        Me.caja.Text = "AA00000000000"
        Me.caja.TextAlign = System.Windows.Forms.HorizontalAlignment.Left
        Me.caja.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludeLiterals
        '
        'panel
        '
        Me.panel.CanvasColor = System.Drawing.SystemColors.Control
        Me.panel.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.panel.Controls.Add(Me.LabelX7)
        Me.panel.Controls.Add(Me.carnet)
        Me.panel.Controls.Add(Me.fechaingreso)
        Me.panel.Controls.Add(Me.LabelX2)
        Me.panel.Controls.Add(Me.edad)
        Me.panel.Controls.Add(Me.LabelX5)
        Me.panel.Controls.Add(Me.genero)
        Me.panel.Controls.Add(Me.LabelX3)
        Me.panel.Controls.Add(Me.nombre)
        Me.panel.Controls.Add(Me.LabelX1)
        Me.panel.Location = New System.Drawing.Point(12, 78)
        Me.panel.Name = "panel"
        Me.panel.Size = New System.Drawing.Size(491, 266)
        '
        '
        '
        Me.panel.Style.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.panel.Style.BackColorGradientAngle = 90
        Me.panel.Style.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.panel.Style.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panel.Style.BorderBottomWidth = 1
        Me.panel.Style.BorderColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.panel.Style.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panel.Style.BorderLeftWidth = 1
        Me.panel.Style.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panel.Style.BorderRightWidth = 1
        Me.panel.Style.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.panel.Style.BorderTopWidth = 1
        Me.panel.Style.CornerDiameter = 4
        Me.panel.Style.CornerType = DevComponents.DotNetBar.eCornerType.Rounded
        Me.panel.Style.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.panel.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.panel.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.panel.TabIndex = 1
        Me.panel.Text = "Datos de carnet."
        '
        'LabelX7
        '
        Me.LabelX7.BackColor = System.Drawing.Color.Transparent
        Me.LabelX7.Location = New System.Drawing.Point(10, 219)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(95, 23)
        Me.LabelX7.TabIndex = 9
        Me.LabelX7.Text = "Fecha de ingreso:"
        '
        'carnet
        '
        Me.carnet.BackColor = System.Drawing.Color.Transparent
        Me.carnet.Location = New System.Drawing.Point(111, 13)
        Me.carnet.Name = "carnet"
        Me.carnet.Size = New System.Drawing.Size(136, 23)
        Me.carnet.TabIndex = 0
        Me.carnet.Text = "AA00000000000"
        '
        'fechaingreso
        '
        Me.fechaingreso.BackColor = System.Drawing.Color.Transparent
        Me.fechaingreso.Location = New System.Drawing.Point(111, 219)
        Me.fechaingreso.Name = "fechaingreso"
        Me.fechaingreso.Size = New System.Drawing.Size(166, 23)
        Me.fechaingreso.TabIndex = 4
        Me.fechaingreso.Text = "No hay fecha"
        '
        'LabelX2
        '
        Me.LabelX2.BackColor = System.Drawing.Color.Transparent
        Me.LabelX2.Location = New System.Drawing.Point(10, 13)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(91, 23)
        Me.LabelX2.TabIndex = 6
        Me.LabelX2.Text = "Datos de carnet:"
        '
        'edad
        '
        Me.edad.BackColor = System.Drawing.Color.Transparent
        Me.edad.Location = New System.Drawing.Point(111, 174)
        Me.edad.Name = "edad"
        Me.edad.Size = New System.Drawing.Size(75, 23)
        Me.edad.TabIndex = 3
        Me.edad.Text = "0"
        '
        'LabelX5
        '
        Me.LabelX5.BackColor = System.Drawing.Color.Transparent
        Me.LabelX5.Location = New System.Drawing.Point(10, 174)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(75, 23)
        Me.LabelX5.TabIndex = 4
        Me.LabelX5.Text = "Edad:"
        '
        'genero
        '
        Me.genero.BackColor = System.Drawing.Color.Transparent
        Me.genero.Location = New System.Drawing.Point(111, 127)
        Me.genero.Name = "genero"
        Me.genero.Size = New System.Drawing.Size(136, 23)
        Me.genero.TabIndex = 2
        Me.genero.Text = "Indefinido"
        '
        'LabelX3
        '
        Me.LabelX3.BackColor = System.Drawing.Color.Transparent
        Me.LabelX3.Location = New System.Drawing.Point(10, 127)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(75, 23)
        Me.LabelX3.TabIndex = 2
        Me.LabelX3.Text = "Sexo:"
        '
        'nombre
        '
        Me.nombre.BackColor = System.Drawing.Color.Transparent
        Me.nombre.Location = New System.Drawing.Point(107, 77)
        Me.nombre.Name = "nombre"
        Me.nombre.Size = New System.Drawing.Size(372, 25)
        Me.nombre.TabIndex = 1
        Me.nombre.Text = "Desconocido"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.Location = New System.Drawing.Point(6, 77)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(95, 23)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Nombre Completo:"
        '
        'GroupPanel2
        '
        Me.GroupPanel2.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel2.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel2.Controls.Add(Me.imagencarga)
        Me.GroupPanel2.Location = New System.Drawing.Point(356, 27)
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
        Me.GroupPanel2.Style.TextColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.ItemText
        Me.GroupPanel2.Style.TextLineAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Near
        Me.GroupPanel2.TabIndex = 48
        Me.GroupPanel2.Text = "Imagen"
        '
        'imagencarga
        '
        Me.imagencarga.BackColor = System.Drawing.Color.Transparent
        Me.imagencarga.Location = New System.Drawing.Point(7, 1)
        Me.imagencarga.Name = "imagencarga"
        Me.imagencarga.Size = New System.Drawing.Size(128, 128)
        Me.imagencarga.TabIndex = 38
        Me.imagencarga.TabStop = False
        '
        'ToolTip1
        '
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(78, 3)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(123, 23)
        Me.LabelX4.TabIndex = 5
        Me.LabelX4.Text = "Escribe Tu Carnet Aqui:"
        '
        'opcion
        '
        Me.opcion.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.opcion.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.opcion.Location = New System.Drawing.Point(312, 3)
        Me.opcion.Name = "opcion"
        Me.opcion.Size = New System.Drawing.Size(75, 23)
        Me.opcion.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1, Me.ButtonItem2, Me.ButtonItem3})
        Me.opcion.TabIndex = 1
        Me.opcion.Text = "Opciones."
        '
        'ButtonItem1
        '
        Me.ButtonItem1.GlobalItem = False
        Me.ButtonItem1.Image = CType(resources.GetObject("ButtonItem1.Image"), System.Drawing.Image)
        Me.ButtonItem1.ImagePaddingHorizontal = 8
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.Text = "Revisar ingresados..."
        '
        'ButtonItem2
        '
        Me.ButtonItem2.GlobalItem = False
        Me.ButtonItem2.Image = CType(resources.GetObject("ButtonItem2.Image"), System.Drawing.Image)
        Me.ButtonItem2.ImagePaddingHorizontal = 8
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Text = "Crear un nuevo carnet"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.GlobalItem = False
        Me.ButtonItem3.Image = CType(resources.GetObject("ButtonItem3.Image"), System.Drawing.Image)
        Me.ButtonItem3.ImagePaddingHorizontal = 8
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Text = "Cerrar"
        '
        'ReflectionImage2
        '
        Me.ReflectionImage2.Image = CType(resources.GetObject("ReflectionImage2.Image"), System.Drawing.Image)
        Me.ReflectionImage2.Location = New System.Drawing.Point(14, -3)
        Me.ReflectionImage2.Name = "ReflectionImage2"
        Me.ReflectionImage2.Size = New System.Drawing.Size(68, 105)
        Me.ReflectionImage2.TabIndex = 6
        '
        'cerrarya
        '
        Me.cerrarya.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cerrarya.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.cerrarya.Image = CType(resources.GetObject("cerrarya.Image"), System.Drawing.Image)
        Me.cerrarya.Location = New System.Drawing.Point(424, 344)
        Me.cerrarya.Name = "cerrarya"
        Me.cerrarya.Size = New System.Drawing.Size(78, 34)
        Me.cerrarya.TabIndex = 49
        Me.cerrarya.Text = "Cerrar"
        '
        'revisarcarnet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(515, 376)
        Me.Controls.Add(Me.cerrarya)
        Me.Controls.Add(Me.GroupPanel2)
        Me.Controls.Add(Me.opcion)
        Me.Controls.Add(Me.caja)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.panel)
        Me.Controls.Add(Me.ReflectionImage2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "revisarcarnet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Revisar Carnet en la base de datos..."
        Me.panel.ResumeLayout(False)
        Me.GroupPanel2.ResumeLayout(False)
        CType(Me.imagencarga, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents caja As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents panel As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents edad As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents genero As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents nombre As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents carnet As DevComponents.DotNetBar.LabelX
    Friend WithEvents fechaingreso As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents opcion As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ReflectionImage2 As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents GroupPanel2 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents imagencarga As System.Windows.Forms.PictureBox
    Friend WithEvents cerrarya As DevComponents.DotNetBar.ButtonX
End Class
