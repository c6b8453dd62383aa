<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class carnetingresados
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form  reemplaza a Dispose para limpiar la lista de componentes.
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(carnetingresados))
        Me.cajabusca = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.listacarnet = New DevComponents.DotNetBar.Controls.ListViewEx
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'cajabusca
        '
        '
        '
        '
        Me.cajabusca.Border.Class = "TextBoxBorder"
        Me.cajabusca.Location = New System.Drawing.Point(150, 5)
        Me.cajabusca.Name = "cajabusca"
        Me.cajabusca.Size = New System.Drawing.Size(247, 20)
        Me.cajabusca.TabIndex = 0
        '
        'listacarnet
        '
        '
        '
        '
        Me.listacarnet.Border.Class = "ListViewBorder"
        Me.listacarnet.FullRowSelect = True
        Me.listacarnet.GridLines = True
        Me.listacarnet.Location = New System.Drawing.Point(11, 28)
        Me.listacarnet.Name = "listacarnet"
        Me.listacarnet.Size = New System.Drawing.Size(776, 319)
        Me.listacarnet.TabIndex = 1
        Me.listacarnet.UseCompatibleStateImageBehavior = False
        Me.listacarnet.View = System.Windows.Forms.View.Details
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(11, 2)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(133, 23)
        Me.LabelX1.TabIndex = 2
        Me.LabelX1.Text = "Escribe el texto a buscar:"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX2.Image = CType(resources.GetObject("ButtonX2.Image"), System.Drawing.Image)
        Me.ButtonX2.Location = New System.Drawing.Point(719, 353)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(68, 29)
        Me.ButtonX2.TabIndex = 4
        Me.ButtonX2.Text = "Cerrar"
        '
        'carnetingresados
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(799, 386)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.listacarnet)
        Me.Controls.Add(Me.cajabusca)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "carnetingresados"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Carnet Ingresados en nuestra base de datos..."
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cajabusca As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents listacarnet As DevComponents.DotNetBar.Controls.ListViewEx
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
