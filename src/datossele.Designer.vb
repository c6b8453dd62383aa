<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class datossele
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form esta reemplazando a Dispose para limpiar la lista de componentes.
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

    Friend WithEvents carnet As System.Windows.Forms.TextBox

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(datossele))
        Me.carnet = New System.Windows.Forms.TextBox
        Me.nombre = New System.Windows.Forms.TextBox
        Me.edad = New System.Windows.Forms.TextBox
        Me.fecha = New System.Windows.Forms.TextBox
        Me.a1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.sexote = New System.Windows.Forms.Label
        Me.edadte = New System.Windows.Forms.Label
        Me.fechare = New System.Windows.Forms.Label
        Me.ReflectionLabel3 = New DevComponents.DotNetBar.Controls.ReflectionLabel
        Me.GroupPanel1 = New DevComponents.DotNetBar.Controls.GroupPanel
        Me.sexo = New System.Windows.Forms.TextBox
        Me.numeroa = New DevComponents.DotNetBar.LabelX
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.cerrar = New DevComponents.DotNetBar.ButtonX
        Me.GroupPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'carnet
        '
        Me.carnet.Location = New System.Drawing.Point(61, 39)
        Me.carnet.Name = "carnet"
        Me.carnet.Size = New System.Drawing.Size(195, 20)
        Me.carnet.TabIndex = 0
        '
        'nombre
        '
        Me.nombre.Location = New System.Drawing.Point(61, 96)
        Me.nombre.Name = "nombre"
        Me.nombre.Size = New System.Drawing.Size(195, 20)
        Me.nombre.TabIndex = 1
        '
        'edad
        '
        Me.edad.Location = New System.Drawing.Point(61, 182)
        Me.edad.Name = "edad"
        Me.edad.Size = New System.Drawing.Size(44, 20)
        Me.edad.TabIndex = 3
        '
        'fecha
        '
        Me.fecha.Location = New System.Drawing.Point(61, 224)
        Me.fecha.Name = "fecha"
        Me.fecha.Size = New System.Drawing.Size(100, 20)
        Me.fecha.TabIndex = 4
        '
        'a1
        '
        Me.a1.AutoSize = True
        Me.a1.BackColor = System.Drawing.Color.Transparent
        Me.a1.Location = New System.Drawing.Point(10, 42)
        Me.a1.Name = "a1"
        Me.a1.Size = New System.Drawing.Size(41, 13)
        Me.a1.TabIndex = 5
        Me.a1.Text = "Carnet:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(10, 98)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Nombre:"
        '
        'sexote
        '
        Me.sexote.AutoSize = True
        Me.sexote.BackColor = System.Drawing.Color.Transparent
        Me.sexote.Location = New System.Drawing.Point(11, 142)
        Me.sexote.Name = "sexote"
        Me.sexote.Size = New System.Drawing.Size(34, 13)
        Me.sexote.TabIndex = 7
        Me.sexote.Text = "Sexo:"
        '
        'edadte
        '
        Me.edadte.AutoSize = True
        Me.edadte.BackColor = System.Drawing.Color.Transparent
        Me.edadte.Location = New System.Drawing.Point(10, 185)
        Me.edadte.Name = "edadte"
        Me.edadte.Size = New System.Drawing.Size(35, 13)
        Me.edadte.TabIndex = 8
        Me.edadte.Text = "Edad:"
        '
        'fechare
        '
        Me.fechare.AutoSize = True
        Me.fechare.BackColor = System.Drawing.Color.Transparent
        Me.fechare.Location = New System.Drawing.Point(10, 227)
        Me.fechare.Name = "fechare"
        Me.fechare.Size = New System.Drawing.Size(45, 13)
        Me.fechare.TabIndex = 9
        Me.fechare.Text = "Ingreso:"
        '
        'ReflectionLabel3
        '
        Me.ReflectionLabel3.Location = New System.Drawing.Point(73, -1)
        Me.ReflectionLabel3.Name = "ReflectionLabel3"
        Me.ReflectionLabel3.Size = New System.Drawing.Size(224, 41)
        Me.ReflectionLabel3.TabIndex = 10
        Me.ReflectionLabel3.Text = "<b><font size=""+16""><i><font color=""#84A2C6"">Tus Datos</font></i><font color=""#B02" & _
            "B2C""><font color=""#5C83B4"">Son:</font></font></font></b>"
        '
        'GroupPanel1
        '
        Me.GroupPanel1.CanvasColor = System.Drawing.SystemColors.Control
        Me.GroupPanel1.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.GroupPanel1.Controls.Add(Me.sexo)
        Me.GroupPanel1.Controls.Add(Me.numeroa)
        Me.GroupPanel1.Controls.Add(Me.LabelX1)
        Me.GroupPanel1.Controls.Add(Me.fechare)
        Me.GroupPanel1.Controls.Add(Me.edadte)
        Me.GroupPanel1.Controls.Add(Me.sexote)
        Me.GroupPanel1.Controls.Add(Me.Label1)
        Me.GroupPanel1.Controls.Add(Me.a1)
        Me.GroupPanel1.Controls.Add(Me.fecha)
        Me.GroupPanel1.Controls.Add(Me.edad)
        Me.GroupPanel1.Controls.Add(Me.nombre)
        Me.GroupPanel1.Controls.Add(Me.carnet)
        Me.GroupPanel1.Location = New System.Drawing.Point(9, 46)
        Me.GroupPanel1.Name = "GroupPanel1"
        Me.GroupPanel1.Size = New System.Drawing.Size(338, 291)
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
        Me.GroupPanel1.TabIndex = 11
        '
        'sexo
        '
        Me.sexo.Location = New System.Drawing.Point(61, 139)
        Me.sexo.Name = "sexo"
        Me.sexo.Size = New System.Drawing.Size(130, 20)
        Me.sexo.TabIndex = 13
        '
        'numeroa
        '
        Me.numeroa.BackColor = System.Drawing.Color.Transparent
        Me.numeroa.Location = New System.Drawing.Point(167, 3)
        Me.numeroa.Name = "numeroa"
        Me.numeroa.Size = New System.Drawing.Size(75, 23)
        Me.numeroa.TabIndex = 12
        Me.numeroa.Text = "LabelX2"
        '
        'LabelX1
        '
        Me.LabelX1.BackColor = System.Drawing.Color.Transparent
        Me.LabelX1.Location = New System.Drawing.Point(73, 3)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(88, 23)
        Me.LabelX1.TabIndex = 11
        Me.LabelX1.Text = "Alumno Numero:"
        '
        'cerrar
        '
        Me.cerrar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.cerrar.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.cerrar.Image = CType(resources.GetObject("cerrar.Image"), System.Drawing.Image)
        Me.cerrar.Location = New System.Drawing.Point(269, 339)
        Me.cerrar.Name = "cerrar"
        Me.cerrar.Size = New System.Drawing.Size(78, 34)
        Me.cerrar.TabIndex = 12
        Me.cerrar.Text = "Cerrar"
        '
        'datossele
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(357, 367)
        Me.Controls.Add(Me.GroupPanel1)
        Me.Controls.Add(Me.ReflectionLabel3)
        Me.Controls.Add(Me.cerrar)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "datossele"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Datos Seleccionados..."
        Me.GroupPanel1.ResumeLayout(False)
        Me.GroupPanel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents nombre As System.Windows.Forms.TextBox
    Friend WithEvents edad As System.Windows.Forms.TextBox
    Friend WithEvents fecha As System.Windows.Forms.TextBox
    Friend WithEvents a1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sexote As System.Windows.Forms.Label
    Friend WithEvents edadte As System.Windows.Forms.Label
    Friend WithEvents fechare As System.Windows.Forms.Label
    Friend WithEvents ReflectionLabel3 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents GroupPanel1 As DevComponents.DotNetBar.Controls.GroupPanel
    Friend WithEvents numeroa As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents sexo As System.Windows.Forms.TextBox
    Friend WithEvents cerrar As DevComponents.DotNetBar.ButtonX
End Class
