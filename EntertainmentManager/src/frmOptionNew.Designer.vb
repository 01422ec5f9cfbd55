<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOptionNew
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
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
        Me.radMuvee = New System.Windows.Forms.RadioButton()
        Me.radTVSeries = New System.Windows.Forms.RadioButton()
        Me.SuspendLayout()
        '
        'radMuvee
        '
        Me.radMuvee.AutoSize = True
        Me.radMuvee.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.radMuvee.Location = New System.Drawing.Point(52, 59)
        Me.radMuvee.Name = "radMuvee"
        Me.radMuvee.Size = New System.Drawing.Size(68, 20)
        Me.radMuvee.TabIndex = 0
        Me.radMuvee.TabStop = True
        Me.radMuvee.Text = "Muvee"
        Me.radMuvee.UseVisualStyleBackColor = True
        '
        'radTVSeries
        '
        Me.radTVSeries.AutoSize = True
        Me.radTVSeries.Font = New System.Drawing.Font("Arial", 10.25!)
        Me.radTVSeries.Location = New System.Drawing.Point(141, 59)
        Me.radTVSeries.Name = "radTVSeries"
        Me.radTVSeries.Size = New System.Drawing.Size(88, 20)
        Me.radTVSeries.TabIndex = 1
        Me.radTVSeries.TabStop = True
        Me.radTVSeries.Text = "TV Series"
        Me.radTVSeries.UseVisualStyleBackColor = True
        '
        'frmOptionNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(290, 90)
        Me.Controls.Add(Me.radTVSeries)
        Me.Controls.Add(Me.radMuvee)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frmOptionNew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "frmOptionNew"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents radMuvee As System.Windows.Forms.RadioButton
    Friend WithEvents radTVSeries As System.Windows.Forms.RadioButton
End Class
