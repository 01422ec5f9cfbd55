<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmLogin
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents picLogo As System.Windows.Forms.PictureBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmLogin))
        Me.picLogo = New System.Windows.Forms.PictureBox
        Me.grpRequestAccess = New System.Windows.Forms.GroupBox
        Me.progPasswordStrength = New System.Windows.Forms.ProgressBar
        Me.picNewSecQuesClear = New System.Windows.Forms.PictureBox
        Me.picNewPasswordMismatch = New System.Windows.Forms.PictureBox
        Me.picExistingUser = New System.Windows.Forms.PictureBox
        Me.cmbNewSecQues = New System.Windows.Forms.ComboBox
        Me.btnCancelRequest = New System.Windows.Forms.Button
        Me.btnRequestAccess = New System.Windows.Forms.Button
        Me.txtNewSecAns = New System.Windows.Forms.TextBox
        Me.lblNewSecAns = New System.Windows.Forms.Label
        Me.txtNewPasswordRetype = New System.Windows.Forms.TextBox
        Me.txtNewPassword = New System.Windows.Forms.TextBox
        Me.lblNewPasswordRetype = New System.Windows.Forms.Label
        Me.lblNewSecQues = New System.Windows.Forms.Label
        Me.lblNewPassword = New System.Windows.Forms.Label
        Me.lblNewUserName = New System.Windows.Forms.Label
        Me.txtNewUserName = New System.Windows.Forms.TextBox
        Me.grpPasswordRetrieval = New System.Windows.Forms.GroupBox
        Me.cmbResetSecQues = New System.Windows.Forms.ComboBox
        Me.btnCancelRetrieval = New System.Windows.Forms.Button
        Me.btnRetrievePassword = New System.Windows.Forms.Button
        Me.txtResetSecAns = New System.Windows.Forms.TextBox
        Me.lblResetSecAns = New System.Windows.Forms.Label
        Me.lblResetSecQues = New System.Windows.Forms.Label
        Me.lblResetUserName = New System.Windows.Forms.Label
        Me.txtResetUserName = New System.Windows.Forms.TextBox
        Me.pnlLogin = New System.Windows.Forms.Panel
        Me.lnkRequestAccess = New System.Windows.Forms.LinkLabel
        Me.btnCancel = New System.Windows.Forms.Button
        Me.lnkForgotPassword = New System.Windows.Forms.LinkLabel
        Me.btnOK = New System.Windows.Forms.Button
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.txtUserName = New System.Windows.Forms.TextBox
        Me.lblPassword = New System.Windows.Forms.Label
        Me.lblUserName = New System.Windows.Forms.Label
        Me.tooltipLogin = New System.Windows.Forms.ToolTip(Me.components)
        Me.grpChngDefPswd = New System.Windows.Forms.GroupBox
        Me.progChngDefPswdStrength = New System.Windows.Forms.ProgressBar
        Me.picChngDefPswdMismatch = New System.Windows.Forms.PictureBox
        Me.btnChngDefPswdCancel = New System.Windows.Forms.Button
        Me.btnChngDefPswdOK = New System.Windows.Forms.Button
        Me.txtChngDefPswdRetype = New System.Windows.Forms.TextBox
        Me.txtChngDefPswd = New System.Windows.Forms.TextBox
        Me.lblChngDefPswdRetype = New System.Windows.Forms.Label
        Me.lblChngDefPswd = New System.Windows.Forms.Label
        Me.tmrAnimateControl = New System.Windows.Forms.Timer(Me.components)
        Me.tmrTransparency = New System.Windows.Forms.Timer(Me.components)
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRequestAccess.SuspendLayout()
        CType(Me.picNewSecQuesClear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picNewPasswordMismatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExistingUser, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpPasswordRetrieval.SuspendLayout()
        Me.pnlLogin.SuspendLayout()
        Me.grpChngDefPswd.SuspendLayout()
        CType(Me.picChngDefPswdMismatch, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'picLogo
        '
        Me.picLogo.Image = CType(resources.GetObject("picLogo.Image"), System.Drawing.Image)
        Me.picLogo.Location = New System.Drawing.Point(0, 0)
        Me.picLogo.Name = "picLogo"
        Me.picLogo.Size = New System.Drawing.Size(165, 193)
        Me.picLogo.TabIndex = 0
        Me.picLogo.TabStop = False
        '
        'grpRequestAccess
        '
        Me.grpRequestAccess.BackColor = System.Drawing.Color.White
        Me.grpRequestAccess.Controls.Add(Me.progPasswordStrength)
        Me.grpRequestAccess.Controls.Add(Me.picNewSecQuesClear)
        Me.grpRequestAccess.Controls.Add(Me.picNewPasswordMismatch)
        Me.grpRequestAccess.Controls.Add(Me.picExistingUser)
        Me.grpRequestAccess.Controls.Add(Me.cmbNewSecQues)
        Me.grpRequestAccess.Controls.Add(Me.btnCancelRequest)
        Me.grpRequestAccess.Controls.Add(Me.btnRequestAccess)
        Me.grpRequestAccess.Controls.Add(Me.txtNewSecAns)
        Me.grpRequestAccess.Controls.Add(Me.lblNewSecAns)
        Me.grpRequestAccess.Controls.Add(Me.txtNewPasswordRetype)
        Me.grpRequestAccess.Controls.Add(Me.txtNewPassword)
        Me.grpRequestAccess.Controls.Add(Me.lblNewPasswordRetype)
        Me.grpRequestAccess.Controls.Add(Me.lblNewSecQues)
        Me.grpRequestAccess.Controls.Add(Me.lblNewPassword)
        Me.grpRequestAccess.Controls.Add(Me.lblNewUserName)
        Me.grpRequestAccess.Controls.Add(Me.txtNewUserName)
        Me.grpRequestAccess.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpRequestAccess.Location = New System.Drawing.Point(16, 204)
        Me.grpRequestAccess.Name = "grpRequestAccess"
        Me.grpRequestAccess.Size = New System.Drawing.Size(392, 206)
        Me.grpRequestAccess.TabIndex = 9
        Me.grpRequestAccess.TabStop = False
        Me.grpRequestAccess.Text = " .: Sing Up :. "
        '
        'progPasswordStrength
        '
        Me.progPasswordStrength.BackColor = System.Drawing.Color.White
        Me.progPasswordStrength.Location = New System.Drawing.Point(195, 53)
        Me.progPasswordStrength.Name = "progPasswordStrength"
        Me.progPasswordStrength.Size = New System.Drawing.Size(163, 10)
        Me.progPasswordStrength.TabIndex = 14
        Me.tooltipLogin.SetToolTip(Me.progPasswordStrength, "Password Strength..")
        Me.progPasswordStrength.Value = 50
        '
        'picNewSecQuesClear
        '
        Me.picNewSecQuesClear.Image = CType(resources.GetObject("picNewSecQuesClear.Image"), System.Drawing.Image)
        Me.picNewSecQuesClear.Location = New System.Drawing.Point(361, 122)
        Me.picNewSecQuesClear.Name = "picNewSecQuesClear"
        Me.picNewSecQuesClear.Size = New System.Drawing.Size(20, 20)
        Me.picNewSecQuesClear.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picNewSecQuesClear.TabIndex = 13
        Me.picNewSecQuesClear.TabStop = False
        '
        'picNewPasswordMismatch
        '
        Me.picNewPasswordMismatch.Image = CType(resources.GetObject("picNewPasswordMismatch.Image"), System.Drawing.Image)
        Me.picNewPasswordMismatch.Location = New System.Drawing.Point(361, 85)
        Me.picNewPasswordMismatch.Name = "picNewPasswordMismatch"
        Me.picNewPasswordMismatch.Size = New System.Drawing.Size(20, 20)
        Me.picNewPasswordMismatch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picNewPasswordMismatch.TabIndex = 13
        Me.picNewPasswordMismatch.TabStop = False
        Me.picNewPasswordMismatch.Visible = False
        '
        'picExistingUser
        '
        Me.picExistingUser.Image = CType(resources.GetObject("picExistingUser.Image"), System.Drawing.Image)
        Me.picExistingUser.Location = New System.Drawing.Point(361, 27)
        Me.picExistingUser.Name = "picExistingUser"
        Me.picExistingUser.Size = New System.Drawing.Size(20, 20)
        Me.picExistingUser.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picExistingUser.TabIndex = 12
        Me.picExistingUser.TabStop = False
        Me.picExistingUser.Visible = False
        '
        'cmbNewSecQues
        '
        Me.cmbNewSecQues.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbNewSecQues.FormattingEnabled = True
        Me.cmbNewSecQues.Location = New System.Drawing.Point(88, 121)
        Me.cmbNewSecQues.MaxLength = 100
        Me.cmbNewSecQues.Name = "cmbNewSecQues"
        Me.cmbNewSecQues.Size = New System.Drawing.Size(270, 21)
        Me.cmbNewSecQues.TabIndex = 18
        '
        'btnCancelRequest
        '
        Me.btnCancelRequest.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCancelRequest.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancelRequest.ForeColor = System.Drawing.Color.Red
        Me.btnCancelRequest.Location = New System.Drawing.Point(277, 174)
        Me.btnCancelRequest.Name = "btnCancelRequest"
        Me.btnCancelRequest.Size = New System.Drawing.Size(94, 23)
        Me.btnCancelRequest.TabIndex = 22
        Me.btnCancelRequest.Text = "&Cancel"
        Me.btnCancelRequest.UseVisualStyleBackColor = False
        '
        'btnRequestAccess
        '
        Me.btnRequestAccess.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRequestAccess.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnRequestAccess.Location = New System.Drawing.Point(142, 174)
        Me.btnRequestAccess.Name = "btnRequestAccess"
        Me.btnRequestAccess.Size = New System.Drawing.Size(129, 23)
        Me.btnRequestAccess.TabIndex = 21
        Me.btnRequestAccess.Text = "&Request Access"
        Me.btnRequestAccess.UseVisualStyleBackColor = False
        '
        'txtNewSecAns
        '
        Me.txtNewSecAns.Location = New System.Drawing.Point(88, 144)
        Me.txtNewSecAns.MaxLength = 100
        Me.txtNewSecAns.Name = "txtNewSecAns"
        Me.txtNewSecAns.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txtNewSecAns.Size = New System.Drawing.Size(270, 20)
        Me.txtNewSecAns.TabIndex = 20
        '
        'lblNewSecAns
        '
        Me.lblNewSecAns.AutoSize = True
        Me.lblNewSecAns.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewSecAns.Location = New System.Drawing.Point(15, 148)
        Me.lblNewSecAns.Name = "lblNewSecAns"
        Me.lblNewSecAns.Size = New System.Drawing.Size(67, 13)
        Me.lblNewSecAns.TabIndex = 19
        Me.lblNewSecAns.Text = "Sec. &Answer"
        Me.lblNewSecAns.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNewPasswordRetype
        '
        Me.txtNewPasswordRetype.Location = New System.Drawing.Point(88, 85)
        Me.txtNewPasswordRetype.MaxLength = 20
        Me.txtNewPasswordRetype.Name = "txtNewPasswordRetype"
        Me.txtNewPasswordRetype.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txtNewPasswordRetype.Size = New System.Drawing.Size(270, 20)
        Me.txtNewPasswordRetype.TabIndex = 16
        '
        'txtNewPassword
        '
        Me.txtNewPassword.Location = New System.Drawing.Point(88, 62)
        Me.txtNewPassword.MaxLength = 20
        Me.txtNewPassword.Name = "txtNewPassword"
        Me.txtNewPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txtNewPassword.Size = New System.Drawing.Size(270, 20)
        Me.txtNewPassword.TabIndex = 13
        '
        'lblNewPasswordRetype
        '
        Me.lblNewPasswordRetype.AutoSize = True
        Me.lblNewPasswordRetype.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewPasswordRetype.Location = New System.Drawing.Point(38, 89)
        Me.lblNewPasswordRetype.Name = "lblNewPasswordRetype"
        Me.lblNewPasswordRetype.Size = New System.Drawing.Size(44, 13)
        Me.lblNewPasswordRetype.TabIndex = 15
        Me.lblNewPasswordRetype.Text = "&Re-type"
        Me.lblNewPasswordRetype.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNewSecQues
        '
        Me.lblNewSecQues.AutoSize = True
        Me.lblNewSecQues.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewSecQues.Location = New System.Drawing.Point(8, 126)
        Me.lblNewSecQues.Name = "lblNewSecQues"
        Me.lblNewSecQues.Size = New System.Drawing.Size(74, 13)
        Me.lblNewSecQues.TabIndex = 17
        Me.lblNewSecQues.Text = "Sec. &Question"
        Me.lblNewSecQues.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNewPassword
        '
        Me.lblNewPassword.AutoSize = True
        Me.lblNewPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewPassword.Location = New System.Drawing.Point(29, 67)
        Me.lblNewPassword.Name = "lblNewPassword"
        Me.lblNewPassword.Size = New System.Drawing.Size(53, 13)
        Me.lblNewPassword.TabIndex = 12
        Me.lblNewPassword.Text = "&Password"
        Me.lblNewPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblNewUserName
        '
        Me.lblNewUserName.AutoSize = True
        Me.lblNewUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNewUserName.Location = New System.Drawing.Point(24, 31)
        Me.lblNewUserName.Name = "lblNewUserName"
        Me.lblNewUserName.Size = New System.Drawing.Size(58, 13)
        Me.lblNewUserName.TabIndex = 10
        Me.lblNewUserName.Text = "&User name"
        Me.lblNewUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtNewUserName
        '
        Me.txtNewUserName.Location = New System.Drawing.Point(88, 27)
        Me.txtNewUserName.MaxLength = 50
        Me.txtNewUserName.Name = "txtNewUserName"
        Me.txtNewUserName.Size = New System.Drawing.Size(270, 20)
        Me.txtNewUserName.TabIndex = 11
        '
        'grpPasswordRetrieval
        '
        Me.grpPasswordRetrieval.BackColor = System.Drawing.Color.White
        Me.grpPasswordRetrieval.Controls.Add(Me.cmbResetSecQues)
        Me.grpPasswordRetrieval.Controls.Add(Me.btnCancelRetrieval)
        Me.grpPasswordRetrieval.Controls.Add(Me.btnRetrievePassword)
        Me.grpPasswordRetrieval.Controls.Add(Me.txtResetSecAns)
        Me.grpPasswordRetrieval.Controls.Add(Me.lblResetSecAns)
        Me.grpPasswordRetrieval.Controls.Add(Me.lblResetSecQues)
        Me.grpPasswordRetrieval.Controls.Add(Me.lblResetUserName)
        Me.grpPasswordRetrieval.Controls.Add(Me.txtResetUserName)
        Me.grpPasswordRetrieval.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPasswordRetrieval.Location = New System.Drawing.Point(429, 24)
        Me.grpPasswordRetrieval.Name = "grpPasswordRetrieval"
        Me.grpPasswordRetrieval.Size = New System.Drawing.Size(340, 157)
        Me.grpPasswordRetrieval.TabIndex = 23
        Me.grpPasswordRetrieval.TabStop = False
        Me.grpPasswordRetrieval.Text = " .: Password Retrieval :. "
        '
        'cmbResetSecQues
        '
        Me.cmbResetSecQues.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbResetSecQues.FormattingEnabled = True
        Me.cmbResetSecQues.Location = New System.Drawing.Point(89, 70)
        Me.cmbResetSecQues.MaxLength = 100
        Me.cmbResetSecQues.Name = "cmbResetSecQues"
        Me.cmbResetSecQues.Size = New System.Drawing.Size(236, 21)
        Me.cmbResetSecQues.TabIndex = 27
        '
        'btnCancelRetrieval
        '
        Me.btnCancelRetrieval.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCancelRetrieval.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancelRetrieval.ForeColor = System.Drawing.Color.Red
        Me.btnCancelRetrieval.Location = New System.Drawing.Point(219, 122)
        Me.btnCancelRetrieval.Name = "btnCancelRetrieval"
        Me.btnCancelRetrieval.Size = New System.Drawing.Size(94, 23)
        Me.btnCancelRetrieval.TabIndex = 31
        Me.btnCancelRetrieval.Text = "&Cancel"
        Me.btnCancelRetrieval.UseVisualStyleBackColor = False
        '
        'btnRetrievePassword
        '
        Me.btnRetrievePassword.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnRetrievePassword.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnRetrievePassword.Location = New System.Drawing.Point(116, 122)
        Me.btnRetrievePassword.Name = "btnRetrievePassword"
        Me.btnRetrievePassword.Size = New System.Drawing.Size(94, 23)
        Me.btnRetrievePassword.TabIndex = 30
        Me.btnRetrievePassword.Text = "&Retrieve"
        Me.btnRetrievePassword.UseVisualStyleBackColor = False
        '
        'txtResetSecAns
        '
        Me.txtResetSecAns.Location = New System.Drawing.Point(89, 94)
        Me.txtResetSecAns.MaxLength = 100
        Me.txtResetSecAns.Name = "txtResetSecAns"
        Me.txtResetSecAns.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txtResetSecAns.Size = New System.Drawing.Size(236, 20)
        Me.txtResetSecAns.TabIndex = 29
        '
        'lblResetSecAns
        '
        Me.lblResetSecAns.AutoSize = True
        Me.lblResetSecAns.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResetSecAns.Location = New System.Drawing.Point(16, 98)
        Me.lblResetSecAns.Name = "lblResetSecAns"
        Me.lblResetSecAns.Size = New System.Drawing.Size(67, 13)
        Me.lblResetSecAns.TabIndex = 28
        Me.lblResetSecAns.Text = "Sec. &Answer"
        Me.lblResetSecAns.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResetSecQues
        '
        Me.lblResetSecQues.AutoSize = True
        Me.lblResetSecQues.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResetSecQues.Location = New System.Drawing.Point(9, 76)
        Me.lblResetSecQues.Name = "lblResetSecQues"
        Me.lblResetSecQues.Size = New System.Drawing.Size(74, 13)
        Me.lblResetSecQues.TabIndex = 26
        Me.lblResetSecQues.Text = "Sec. &Question"
        Me.lblResetSecQues.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblResetUserName
        '
        Me.lblResetUserName.AutoSize = True
        Me.lblResetUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblResetUserName.Location = New System.Drawing.Point(25, 40)
        Me.lblResetUserName.Name = "lblResetUserName"
        Me.lblResetUserName.Size = New System.Drawing.Size(58, 13)
        Me.lblResetUserName.TabIndex = 24
        Me.lblResetUserName.Text = "&User name"
        Me.lblResetUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtResetUserName
        '
        Me.txtResetUserName.Location = New System.Drawing.Point(89, 36)
        Me.txtResetUserName.MaxLength = 50
        Me.txtResetUserName.Name = "txtResetUserName"
        Me.txtResetUserName.Size = New System.Drawing.Size(236, 20)
        Me.txtResetUserName.TabIndex = 25
        '
        'pnlLogin
        '
        Me.pnlLogin.Controls.Add(Me.lnkRequestAccess)
        Me.pnlLogin.Controls.Add(Me.btnCancel)
        Me.pnlLogin.Controls.Add(Me.lnkForgotPassword)
        Me.pnlLogin.Controls.Add(Me.btnOK)
        Me.pnlLogin.Controls.Add(Me.txtPassword)
        Me.pnlLogin.Controls.Add(Me.txtUserName)
        Me.pnlLogin.Controls.Add(Me.lblPassword)
        Me.pnlLogin.Controls.Add(Me.lblUserName)
        Me.pnlLogin.Location = New System.Drawing.Point(170, 16)
        Me.pnlLogin.Name = "pnlLogin"
        Me.pnlLogin.Size = New System.Drawing.Size(253, 165)
        Me.pnlLogin.TabIndex = 0
        '
        'lnkRequestAccess
        '
        Me.lnkRequestAccess.AutoSize = True
        Me.lnkRequestAccess.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkRequestAccess.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkRequestAccess.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkRequestAccess.Location = New System.Drawing.Point(9, 107)
        Me.lnkRequestAccess.Name = "lnkRequestAccess"
        Me.lnkRequestAccess.Size = New System.Drawing.Size(89, 14)
        Me.lnkRequestAccess.TabIndex = 35
        Me.lnkRequestAccess.TabStop = True
        Me.lnkRequestAccess.Text = "Request Access.."
        Me.tooltipLogin.SetToolTip(Me.lnkRequestAccess, "Click to request access")
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnCancel.ForeColor = System.Drawing.Color.Red
        Me.btnCancel.Location = New System.Drawing.Point(144, 131)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(94, 23)
        Me.btnCancel.TabIndex = 6
        Me.btnCancel.Text = "&Cancel"
        Me.tooltipLogin.SetToolTip(Me.btnCancel, "Click to exit application")
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'lnkForgotPassword
        '
        Me.lnkForgotPassword.AutoSize = True
        Me.lnkForgotPassword.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lnkForgotPassword.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lnkForgotPassword.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.lnkForgotPassword.Location = New System.Drawing.Point(143, 107)
        Me.lnkForgotPassword.Name = "lnkForgotPassword"
        Me.lnkForgotPassword.Size = New System.Drawing.Size(95, 14)
        Me.lnkForgotPassword.TabIndex = 36
        Me.lnkForgotPassword.TabStop = True
        Me.lnkForgotPassword.Text = "Forgot Password?"
        Me.tooltipLogin.SetToolTip(Me.lnkForgotPassword, "Click to retrieve password")
        '
        'btnOK
        '
        Me.btnOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnOK.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold)
        Me.btnOK.Location = New System.Drawing.Point(41, 131)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(94, 23)
        Me.btnOK.TabIndex = 5
        Me.btnOK.Text = "&OK"
        Me.tooltipLogin.SetToolTip(Me.btnOK, "Click to login")
        Me.btnOK.UseVisualStyleBackColor = False
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(5, 85)
        Me.txtPassword.MaxLength = 20
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txtPassword.Size = New System.Drawing.Size(236, 20)
        Me.txtPassword.TabIndex = 4
        Me.txtPassword.Text = "PASSWORD_PLACEHOLDER"
        Me.tooltipLogin.SetToolTip(Me.txtPassword, "Enter Passwod")
        Me.txtPassword.UseSystemPasswordChar = True
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(5, 44)
        Me.txtUserName.MaxLength = 50
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(236, 20)
        Me.txtUserName.TabIndex = 2
        Me.tooltipLogin.SetToolTip(Me.txtUserName, "Enter User Name")
        '
        'lblPassword
        '
        Me.lblPassword.AutoSize = True
        Me.lblPassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPassword.Location = New System.Drawing.Point(3, 69)
        Me.lblPassword.Name = "lblPassword"
        Me.lblPassword.Size = New System.Drawing.Size(61, 13)
        Me.lblPassword.TabIndex = 3
        Me.lblPassword.Text = "&Password"
        Me.lblPassword.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUserName.Location = New System.Drawing.Point(3, 28)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(67, 13)
        Me.lblUserName.TabIndex = 1
        Me.lblUserName.Text = "&User name"
        Me.lblUserName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tooltipLogin
        '
        Me.tooltipLogin.ForeColor = System.Drawing.Color.Blue
        Me.tooltipLogin.IsBalloon = True
        Me.tooltipLogin.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tooltipLogin.ToolTipTitle = "Info:"
        '
        'grpChngDefPswd
        '
        Me.grpChngDefPswd.BackColor = System.Drawing.Color.Transparent
        Me.grpChngDefPswd.Controls.Add(Me.progChngDefPswdStrength)
        Me.grpChngDefPswd.Controls.Add(Me.picChngDefPswdMismatch)
        Me.grpChngDefPswd.Controls.Add(Me.btnChngDefPswdCancel)
        Me.grpChngDefPswd.Controls.Add(Me.btnChngDefPswdOK)
        Me.grpChngDefPswd.Controls.Add(Me.txtChngDefPswdRetype)
        Me.grpChngDefPswd.Controls.Add(Me.txtChngDefPswd)
        Me.grpChngDefPswd.Controls.Add(Me.lblChngDefPswdRetype)
        Me.grpChngDefPswd.Controls.Add(Me.lblChngDefPswd)
        Me.grpChngDefPswd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpChngDefPswd.Location = New System.Drawing.Point(510, 244)
        Me.grpChngDefPswd.Name = "grpChngDefPswd"
        Me.grpChngDefPswd.Size = New System.Drawing.Size(257, 157)
        Me.grpChngDefPswd.TabIndex = 32
        Me.grpChngDefPswd.TabStop = False
        Me.grpChngDefPswd.Text = " .: Change Default Password :. "
        '
        'progChngDefPswdStrength
        '
        Me.progChngDefPswdStrength.BackColor = System.Drawing.Color.White
        Me.progChngDefPswdStrength.Location = New System.Drawing.Point(123, 53)
        Me.progChngDefPswdStrength.Name = "progChngDefPswdStrength"
        Me.progChngDefPswdStrength.Size = New System.Drawing.Size(104, 10)
        Me.progChngDefPswdStrength.TabIndex = 35
        Me.progChngDefPswdStrength.Value = 50
        '
        'picChngDefPswdMismatch
        '
        Me.picChngDefPswdMismatch.Image = CType(resources.GetObject("picChngDefPswdMismatch.Image"), System.Drawing.Image)
        Me.picChngDefPswdMismatch.Location = New System.Drawing.Point(230, 85)
        Me.picChngDefPswdMismatch.Name = "picChngDefPswdMismatch"
        Me.picChngDefPswdMismatch.Size = New System.Drawing.Size(20, 20)
        Me.picChngDefPswdMismatch.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picChngDefPswdMismatch.TabIndex = 13
        Me.picChngDefPswdMismatch.TabStop = False
        Me.picChngDefPswdMismatch.Visible = False
        '
        'btnChngDefPswdCancel
        '
        Me.btnChngDefPswdCancel.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnChngDefPswdCancel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnChngDefPswdCancel.ForeColor = System.Drawing.Color.Red
        Me.btnChngDefPswdCancel.Location = New System.Drawing.Point(179, 117)
        Me.btnChngDefPswdCancel.Name = "btnChngDefPswdCancel"
        Me.btnChngDefPswdCancel.Size = New System.Drawing.Size(69, 23)
        Me.btnChngDefPswdCancel.TabIndex = 39
        Me.btnChngDefPswdCancel.Text = "&Cancel"
        Me.btnChngDefPswdCancel.UseVisualStyleBackColor = False
        '
        'btnChngDefPswdOK
        '
        Me.btnChngDefPswdOK.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnChngDefPswdOK.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnChngDefPswdOK.Location = New System.Drawing.Point(85, 117)
        Me.btnChngDefPswdOK.Name = "btnChngDefPswdOK"
        Me.btnChngDefPswdOK.Size = New System.Drawing.Size(88, 23)
        Me.btnChngDefPswdOK.TabIndex = 38
        Me.btnChngDefPswdOK.Text = "Chan&ge"
        Me.btnChngDefPswdOK.UseVisualStyleBackColor = False
        '
        'txtChngDefPswdRetype
        '
        Me.txtChngDefPswdRetype.Location = New System.Drawing.Point(64, 85)
        Me.txtChngDefPswdRetype.MaxLength = 20
        Me.txtChngDefPswdRetype.Name = "txtChngDefPswdRetype"
        Me.txtChngDefPswdRetype.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txtChngDefPswdRetype.Size = New System.Drawing.Size(163, 20)
        Me.txtChngDefPswdRetype.TabIndex = 37
        '
        'txtChngDefPswd
        '
        Me.txtChngDefPswd.Location = New System.Drawing.Point(64, 62)
        Me.txtChngDefPswd.MaxLength = 20
        Me.txtChngDefPswd.Name = "txtChngDefPswd"
        Me.txtChngDefPswd.PasswordChar = Global.Microsoft.VisualBasic.ChrW(8226)
        Me.txtChngDefPswd.Size = New System.Drawing.Size(163, 20)
        Me.txtChngDefPswd.TabIndex = 34
        '
        'lblChngDefPswdRetype
        '
        Me.lblChngDefPswdRetype.AutoSize = True
        Me.lblChngDefPswdRetype.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChngDefPswdRetype.Location = New System.Drawing.Point(18, 89)
        Me.lblChngDefPswdRetype.Name = "lblChngDefPswdRetype"
        Me.lblChngDefPswdRetype.Size = New System.Drawing.Size(44, 13)
        Me.lblChngDefPswdRetype.TabIndex = 36
        Me.lblChngDefPswdRetype.Text = "&Re-type"
        Me.lblChngDefPswdRetype.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblChngDefPswd
        '
        Me.lblChngDefPswd.AutoSize = True
        Me.lblChngDefPswd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChngDefPswd.Location = New System.Drawing.Point(9, 67)
        Me.lblChngDefPswd.Name = "lblChngDefPswd"
        Me.lblChngDefPswd.Size = New System.Drawing.Size(53, 13)
        Me.lblChngDefPswd.TabIndex = 33
        Me.lblChngDefPswd.Text = "&Password"
        Me.lblChngDefPswd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tmrAnimateControl
        '
        '
        'tmrTransparency
        '
        '
        'frmLogin
        '
        Me.AcceptButton = Me.btnOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(430, 193)
        Me.ControlBox = False
        Me.Controls.Add(Me.grpChngDefPswd)
        Me.Controls.Add(Me.pnlLogin)
        Me.Controls.Add(Me.grpPasswordRetrieval)
        Me.Controls.Add(Me.grpRequestAccess)
        Me.Controls.Add(Me.picLogo)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmLogin"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " .:: Login.. ::."
        Me.TopMost = True
        CType(Me.picLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRequestAccess.ResumeLayout(False)
        Me.grpRequestAccess.PerformLayout()
        CType(Me.picNewSecQuesClear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picNewPasswordMismatch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExistingUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpPasswordRetrieval.ResumeLayout(False)
        Me.grpPasswordRetrieval.PerformLayout()
        Me.pnlLogin.ResumeLayout(False)
        Me.pnlLogin.PerformLayout()
        Me.grpChngDefPswd.ResumeLayout(False)
        Me.grpChngDefPswd.PerformLayout()
        CType(Me.picChngDefPswdMismatch, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpRequestAccess As System.Windows.Forms.GroupBox
    Friend WithEvents lblNewSecAns As System.Windows.Forms.Label
    Friend WithEvents lblNewPasswordRetype As System.Windows.Forms.Label
    Friend WithEvents lblNewSecQues As System.Windows.Forms.Label
    Friend WithEvents lblNewPassword As System.Windows.Forms.Label
    Friend WithEvents lblNewUserName As System.Windows.Forms.Label
    Friend WithEvents btnCancelRequest As System.Windows.Forms.Button
    Friend WithEvents grpPasswordRetrieval As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancelRetrieval As System.Windows.Forms.Button
    Friend WithEvents lblResetSecAns As System.Windows.Forms.Label
    Friend WithEvents lblResetSecQues As System.Windows.Forms.Label
    Friend WithEvents lblResetUserName As System.Windows.Forms.Label
    Friend WithEvents pnlLogin As System.Windows.Forms.Panel
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents tooltipLogin As System.Windows.Forms.ToolTip
    Friend WithEvents picNewSecQuesClear As System.Windows.Forms.PictureBox
    Friend WithEvents grpChngDefPswd As System.Windows.Forms.GroupBox
    Friend WithEvents btnChngDefPswdCancel As System.Windows.Forms.Button
    Friend WithEvents lblChngDefPswdRetype As System.Windows.Forms.Label
    Friend WithEvents lblChngDefPswd As System.Windows.Forms.Label
    Friend WithEvents tmrAnimateControl As System.Windows.Forms.Timer
    Friend WithEvents lnkRequestAccess As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkForgotPassword As System.Windows.Forms.LinkLabel
    Friend WithEvents tmrTransparency As System.Windows.Forms.Timer
    Friend WithEvents txtNewSecAns As System.Windows.Forms.TextBox
    Friend WithEvents txtNewPasswordRetype As System.Windows.Forms.TextBox
    Friend WithEvents txtNewUserName As System.Windows.Forms.TextBox
    Friend WithEvents btnRequestAccess As System.Windows.Forms.Button
    Friend WithEvents btnRetrievePassword As System.Windows.Forms.Button
    Friend WithEvents txtResetSecAns As System.Windows.Forms.TextBox
    Friend WithEvents txtResetUserName As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents cmbNewSecQues As System.Windows.Forms.ComboBox
    Friend WithEvents cmbResetSecQues As System.Windows.Forms.ComboBox
    Friend WithEvents txtNewPassword As System.Windows.Forms.TextBox
    Friend WithEvents btnChngDefPswdOK As System.Windows.Forms.Button
    Friend WithEvents txtChngDefPswdRetype As System.Windows.Forms.TextBox
    Friend WithEvents txtChngDefPswd As System.Windows.Forms.TextBox
    Friend WithEvents picNewPasswordMismatch As System.Windows.Forms.PictureBox
    Friend WithEvents picExistingUser As System.Windows.Forms.PictureBox
    Friend WithEvents progPasswordStrength As System.Windows.Forms.ProgressBar
    Friend WithEvents progChngDefPswdStrength As System.Windows.Forms.ProgressBar
    Friend WithEvents picChngDefPswdMismatch As System.Windows.Forms.PictureBox

End Class
