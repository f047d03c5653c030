<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class rbSpinner
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.numUpDown = New System.Windows.Forms.NumericUpDown()
        Me.lblSpinner = New System.Windows.Forms.Label()
        CType(Me.numUpDown, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'numUpDown
        '
        Me.numUpDown.Location = New System.Drawing.Point(1, 0)
        Me.numUpDown.Maximum = New Decimal(New Integer() {365, 0, 0, 0})
        Me.numUpDown.Name = "numUpDown"
        Me.numUpDown.Size = New System.Drawing.Size(89, 20)
        Me.numUpDown.TabIndex = 3
        '
        'lblSpinner
        '
        Me.lblSpinner.BackColor = System.Drawing.Color.White
        Me.lblSpinner.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSpinner.Location = New System.Drawing.Point(2, 1)
        Me.lblSpinner.Name = "lblSpinner"
        Me.lblSpinner.Size = New System.Drawing.Size(72, 18)
        Me.lblSpinner.TabIndex = 4
        '
        'rbSpinner
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Transparent
        Me.Controls.Add(Me.lblSpinner)
        Me.Controls.Add(Me.numUpDown)
        Me.Name = "rbSpinner"
        Me.Size = New System.Drawing.Size(91, 21)
        CType(Me.numUpDown, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents numUpDown As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblSpinner As System.Windows.Forms.Label

End Class
