<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Principal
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Principal))
        Me.nuevo = New DevComponents.DotNetBar.ButtonX()
        Me.existente = New DevComponents.DotNetBar.ButtonX()
        Me.ReflectionLabel3 = New DevComponents.DotNetBar.Controls.ReflectionLabel()
        Me.ReflectionImage1 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.ReflectionImage2 = New DevComponents.DotNetBar.Controls.ReflectionImage()
        Me.salira = New DevComponents.DotNetBar.ButtonX()
        Me.revisar = New DevComponents.DotNetBar.ButtonX()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.notificaciones = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.AbrirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'nuevo
        '
        Me.nuevo.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.nuevo.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.nuevo.Image = CType(resources.GetObject("nuevo.Image"), System.Drawing.Image)
        Me.nuevo.Location = New System.Drawing.Point(350, 183)
        Me.nuevo.Name = "nuevo"
        Me.nuevo.Size = New System.Drawing.Size(151, 52)
        Me.nuevo.TabIndex = 2
        Me.nuevo.Text = "Nuevo Carnet."
        '
        'existente
        '
        Me.existente.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.existente.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.existente.Image = CType(resources.GetObject("existente.Image"), System.Drawing.Image)
        Me.existente.Location = New System.Drawing.Point(97, 183)
        Me.existente.Name = "existente"
        Me.existente.Size = New System.Drawing.Size(136, 52)
        Me.existente.TabIndex = 1
        Me.existente.Text = "Carnet Existente"
        '
        'ReflectionLabel3
        '
        Me.ReflectionLabel3.Location = New System.Drawing.Point(159, 0)
        Me.ReflectionLabel3.Name = "ReflectionLabel3"
        Me.ReflectionLabel3.Size = New System.Drawing.Size(321, 66)
        Me.ReflectionLabel3.TabIndex = 5
        Me.ReflectionLabel3.Text = "<b><font size=""+16""><i><font color=""#84A2C6"">Carnet</font></i><font color=""#B02" & _
            "B2C""><font color=""#5C83B4"">Facil Creador</font></font></font></b>"
        '
        'ReflectionImage1
        '
        Me.ReflectionImage1.Image = CType(resources.GetObject("ReflectionImage1.Image"), System.Drawing.Image)
        Me.ReflectionImage1.Location = New System.Drawing.Point(239, 84)
        Me.ReflectionImage1.Name = "ReflectionImage1"
        Me.ReflectionImage1.Size = New System.Drawing.Size(105, 151)
        Me.ReflectionImage1.TabIndex = 0
        '
        'ReflectionImage2
        '
        Me.ReflectionImage2.Image = CType(resources.GetObject("ReflectionImage2.Image"), System.Drawing.Image)
        Me.ReflectionImage2.Location = New System.Drawing.Point(97, 0)
        Me.ReflectionImage2.Name = "ReflectionImage2"
        Me.ReflectionImage2.Size = New System.Drawing.Size(68, 105)
        Me.ReflectionImage2.TabIndex = 4
        '
        'salira
        '
        Me.salira.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.salira.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.salira.Image = CType(resources.GetObject("salira.Image"), System.Drawing.Image)
        Me.salira.Location = New System.Drawing.Point(545, 325)
        Me.salira.Name = "salira"
        Me.salira.Size = New System.Drawing.Size(68, 29)
        Me.salira.TabIndex = 3
        Me.salira.Text = "Salir"
        '
        'revisar
        '
        Me.revisar.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.revisar.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.revisar.Image = CType(resources.GetObject("revisar.Image"), System.Drawing.Image)
        Me.revisar.Location = New System.Drawing.Point(216, 256)
        Me.revisar.Name = "revisar"
        Me.revisar.Size = New System.Drawing.Size(151, 52)
        Me.revisar.TabIndex = 6
        Me.revisar.Text = "Revisar Usuarios."
        '
        'notificaciones
        '
        Me.notificaciones.BalloonTipTitle = "Carnet Facil Creador Minimizado"
        Me.notificaciones.ContextMenuStrip = Me.ContextMenuStrip1
        Me.notificaciones.Icon = CType(resources.GetObject("notificaciones.Icon"), System.Drawing.Icon)
        Me.notificaciones.Text = "NotifyIcon1"
        Me.notificaciones.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AbrirToolStripMenuItem, Me.SalirToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(109, 48)
        '
        'AbrirToolStripMenuItem
        '
        Me.AbrirToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.AbrirToolStripMenuItem.Image = CType(resources.GetObject("AbrirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AbrirToolStripMenuItem.Name = "AbrirToolStripMenuItem"
        Me.AbrirToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.AbrirToolStripMenuItem.Text = "Abrir"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.BackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(217, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.SalirToolStripMenuItem.Image = CType(resources.GetObject("SalirToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(108, 22)
        Me.SalirToolStripMenuItem.Text = "Salir"
        '
        'Principal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(610, 350)
        Me.Controls.Add(Me.revisar)
        Me.Controls.Add(Me.salira)
        Me.Controls.Add(Me.ReflectionLabel3)
        Me.Controls.Add(Me.ReflectionImage1)
        Me.Controls.Add(Me.ReflectionImage2)
        Me.Controls.Add(Me.existente)
        Me.Controls.Add(Me.nuevo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Principal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carnet Facil Creador By Altaza"
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents nuevo As DevComponents.DotNetBar.ButtonX
    Friend WithEvents existente As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ReflectionLabel3 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ReflectionImage1 As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents ReflectionImage2 As DevComponents.DotNetBar.Controls.ReflectionImage
    Friend WithEvents salira As DevComponents.DotNetBar.ButtonX
    Friend WithEvents revisar As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents notificaciones As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents AbrirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SalirToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
