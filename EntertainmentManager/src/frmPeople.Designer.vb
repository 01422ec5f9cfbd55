<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPeople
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
        Me.lblPeople = New System.Windows.Forms.Label()
        Me.lblLoanHistory = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblPeople
        '
        Me.lblPeople.AutoSize = True
        Me.lblPeople.Location = New System.Drawing.Point(37, 42)
        Me.lblPeople.Name = "lblPeople"
        Me.lblPeople.Size = New System.Drawing.Size(40, 13)
        Me.lblPeople.TabIndex = 0
        Me.lblPeople.Text = "People"
        '
        'lblLoanHistory
        '
        Me.lblLoanHistory.AutoSize = True
        Me.lblLoanHistory.Location = New System.Drawing.Point(202, 42)
        Me.lblLoanHistory.Name = "lblLoanHistory"
        Me.lblLoanHistory.Size = New System.Drawing.Size(66, 13)
        Me.lblLoanHistory.TabIndex = 1
        Me.lblLoanHistory.Text = "Loan History"
        '
        'frmPeople
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(740, 456)
        Me.Controls.Add(Me.lblLoanHistory)
        Me.Controls.Add(Me.lblPeople)
        Me.Name = "frmPeople"
        Me.Text = "frmPeople"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblPeople As System.Windows.Forms.Label
    Friend WithEvents lblLoanHistory As System.Windows.Forms.Label
End Class
