<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErrorViewer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmErrorViewer))
        Me.picExIcon = New System.Windows.Forms.PictureBox()
        Me.btnDetails = New System.Windows.Forms.Button()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.btnQuit = New System.Windows.Forms.Button()
        Me.txtExDetails = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblExMessage = New System.Windows.Forms.Label()
        Me.lblMethodName = New System.Windows.Forms.Label()
        Me.btnCopyClipboard = New System.Windows.Forms.Button()
        CType(Me.picExIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picExIcon
        '
        Me.picExIcon.Image = CType(resources.GetObject("picExIcon.Image"), System.Drawing.Image)
        Me.picExIcon.Location = New System.Drawing.Point(12, 12)
        Me.picExIcon.Name = "picExIcon"
        Me.picExIcon.Size = New System.Drawing.Size(75, 75)
        Me.picExIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picExIcon.TabIndex = 0
        Me.picExIcon.TabStop = False
        '
        'btnDetails
        '
        Me.btnDetails.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDetails.Location = New System.Drawing.Point(12, 133)
        Me.btnDetails.Name = "btnDetails"
        Me.btnDetails.Size = New System.Drawing.Size(100, 23)
        Me.btnDetails.TabIndex = 3
        Me.btnDetails.Text = "&Details"
        Me.btnDetails.UseVisualStyleBackColor = True
        '
        'btnContinue
        '
        Me.btnContinue.Location = New System.Drawing.Point(251, 133)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(100, 23)
        Me.btnContinue.TabIndex = 4
        Me.btnContinue.Text = "&Continue"
        Me.btnContinue.UseVisualStyleBackColor = True
        '
        'btnQuit
        '
        Me.btnQuit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuit.ForeColor = System.Drawing.Color.Red
        Me.btnQuit.Location = New System.Drawing.Point(357, 133)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(100, 23)
        Me.btnQuit.TabIndex = 5
        Me.btnQuit.Text = "&Quit"
        Me.btnQuit.UseVisualStyleBackColor = True
        '
        'txtExDetails
        '
        Me.txtExDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.txtExDetails.Location = New System.Drawing.Point(12, 162)
        Me.txtExDetails.Multiline = True
        Me.txtExDetails.Name = "txtExDetails"
        Me.txtExDetails.ReadOnly = True
        Me.txtExDetails.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtExDetails.Size = New System.Drawing.Size(445, 148)
        Me.txtExDetails.TabIndex = 6
        Me.txtExDetails.Text = resources.GetString("txtExDetails.Text")
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(93, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(364, 75)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = resources.GetString("Label1.Text")
        '
        'lblExMessage
        '
        Me.lblExMessage.Location = New System.Drawing.Point(12, 96)
        Me.lblExMessage.Name = "lblExMessage"
        Me.lblExMessage.Size = New System.Drawing.Size(445, 13)
        Me.lblExMessage.TabIndex = 8
        Me.lblExMessage.Text = "Error Message"
        '
        'lblMethodName
        '
        Me.lblMethodName.Location = New System.Drawing.Point(12, 114)
        Me.lblMethodName.Name = "lblMethodName"
        Me.lblMethodName.Size = New System.Drawing.Size(445, 13)
        Me.lblMethodName.TabIndex = 8
        Me.lblMethodName.Text = "Method Name"
        '
        'btnCopyClipboard
        '
        Me.btnCopyClipboard.Location = New System.Drawing.Point(118, 133)
        Me.btnCopyClipboard.Name = "btnCopyClipboard"
        Me.btnCopyClipboard.Size = New System.Drawing.Size(93, 23)
        Me.btnCopyClipboard.TabIndex = 10
        Me.btnCopyClipboard.Text = "To clipboard.."
        Me.btnCopyClipboard.UseVisualStyleBackColor = True
        '
        'frmErrorViewer
        '
        Me.AcceptButton = Me.btnDetails
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnQuit
        Me.ClientSize = New System.Drawing.Size(469, 322)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCopyClipboard)
        Me.Controls.Add(Me.lblMethodName)
        Me.Controls.Add(Me.lblExMessage)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtExDetails)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.btnDetails)
        Me.Controls.Add(Me.picExIcon)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmErrorViewer"
        Me.Text = "frmExceptionViewer"
        CType(Me.picExIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents picExIcon As System.Windows.Forms.PictureBox
    Friend WithEvents btnDetails As System.Windows.Forms.Button
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents txtExDetails As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblExMessage As System.Windows.Forms.Label
    Friend WithEvents lblMethodName As System.Windows.Forms.Label
    Friend WithEvents btnCopyClipboard As System.Windows.Forms.Button

End Class
