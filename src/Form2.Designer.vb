<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.BMostrar = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.RBStretch = New System.Windows.Forms.RadioButton()
        Me.RBZoom = New System.Windows.Forms.RadioButton()
        Me.BImprimir = New System.Windows.Forms.Button()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.SuspendLayout()
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(12, 226)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(223, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'BMostrar
        '
        Me.BMostrar.Location = New System.Drawing.Point(241, 195)
        Me.BMostrar.Name = "BMostrar"
        Me.BMostrar.Size = New System.Drawing.Size(75, 23)
        Me.BMostrar.TabIndex = 1
        Me.BMostrar.Text = "Mostrar"
        Me.BMostrar.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'RBStretch
        '
        Me.RBStretch.AutoSize = True
        Me.RBStretch.Location = New System.Drawing.Point(257, 148)
        Me.RBStretch.Name = "RBStretch"
        Me.RBStretch.Size = New System.Drawing.Size(59, 17)
        Me.RBStretch.TabIndex = 2
        Me.RBStretch.TabStop = True
        Me.RBStretch.Text = "Stretch"
        Me.RBStretch.UseVisualStyleBackColor = True
        '
        'RBZoom
        '
        Me.RBZoom.AutoSize = True
        Me.RBZoom.Location = New System.Drawing.Point(257, 171)
        Me.RBZoom.Name = "RBZoom"
        Me.RBZoom.Size = New System.Drawing.Size(52, 17)
        Me.RBZoom.TabIndex = 2
        Me.RBZoom.TabStop = True
        Me.RBZoom.Text = "Zoom"
        Me.RBZoom.UseVisualStyleBackColor = True
        '
        'BImprimir
        '
        Me.BImprimir.Location = New System.Drawing.Point(241, 224)
        Me.BImprimir.Name = "BImprimir"
        Me.BImprimir.Size = New System.Drawing.Size(75, 23)
        Me.BImprimir.TabIndex = 1
        Me.BImprimir.Text = "Imprimir"
        Me.BImprimir.UseVisualStyleBackColor = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(328, 261)
        Me.Controls.Add(Me.RBZoom)
        Me.Controls.Add(Me.RBStretch)
        Me.Controls.Add(Me.BImprimir)
        Me.Controls.Add(Me.BMostrar)
        Me.Controls.Add(Me.ComboBox1)
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents BMostrar As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents RBStretch As System.Windows.Forms.RadioButton
    Friend WithEvents RBZoom As System.Windows.Forms.RadioButton
    Friend WithEvents BImprimir As System.Windows.Forms.Button
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog

End Class
