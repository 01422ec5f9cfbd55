' Lets a user sign in, retrieve a forgotten password, request a new account or change a default
' password, each through its own group of controls on one form. Input handlers pass the form and
' an eAccessType to GUIPopulator.AllowAccess, so the matching group is re-checked on every edit.
' Action buttons call SecurityManagementLayer.SLValidations for the real checks. Switching groups
' resizes the form: a handler stores the current size in index 0 and the target size in index 1 of
' dHeight and dWidth, then calls GUIPopulator.AnimateResize, and tmrAnimateControl_Tick steps the
' size toward the target. Errors go to BusinessLogicLayer.BLException.ThrowBLException with the
' handler's name, and several failure paths end the process with End.
Imports UniversalLayer

#Const DEBUGMODE = 1
Friend NotInheritable Class frmLogin
    ''' <summary>
    ''' Passed to IsExistingUser both when logging in and when requesting access.
    ''' </summary>
    Private dtUserDetails As DataTable
    ''' <summary>
    ''' iTickTransitions is the number of ticks both timers take to finish a transition; every
    ''' resize and fade reads it.
    ''' </summary>
    Friend iAnimationDuration As Integer, iTransparencyDuration As Integer, iTickTransitions As Integer
    ''' <summary>
    ''' Chooses the fade direction in tmrTransparency_Tick; it starts as Loading, so the first fade
    ''' is a fade-in.
    ''' </summary>
    Private iFormEvents As eFormEvents = eFormEvents.Loading
    ''' <summary>
    ''' When True, opening the retrieval or request group disables the login panel; the two cancel
    ''' buttons always enable it again.
    ''' </summary>
    Friend bDisableLoginControls As Boolean
    ''' <summary>
    ''' Each array has two elements: index 0 holds the size at the start of a resize and index 1
    ''' holds its target size.
    ''' </summary>
    Friend dHeight(1), dWidth(1) As Integer

    ''' <summary>
    ''' Tells GUIPopulator.AllowAccess which group of controls to re-check: the sign-in fields, the
    ''' new-account fields, the password retrieval fields or the default-password fields.
    ''' </summary>
    Friend Enum eAccessType
        Login
        Request
        Retrieve
        ChangeDefault
    End Enum

    ''' <summary>
    ''' The values are explicit, so Loading is 1 and Closing is 0.
    ''' </summary>
    Friend Enum eFormEvents
        Loading = 1
        Closing = 0
    End Enum
    Friend dtSettingsMain As DataTable


    ''' <summary>
    ''' Sets start and target to the designer size, so a resize run before any handler sets a target
    ''' has no distance to cover.
    ''' </summary>
    Public Sub New()
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

        Try
            dHeight(0) = Me.Height
            dHeight(1) = Me.Height
            dWidth(0) = Me.Width
            dWidth(1) = Me.Width
        Finally
        End Try

    End Sub

    ''' <summary>
    ''' Lets GUIPopulator set the form up first, then centers it and keeps it above other windows.
    ''' </summary>
    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim oPopulator As GUIPopulator
        Try
            oPopulator = New GUIPopulator
            oPopulator.InitializeFormLogin(Me)
            Me.StartPosition = FormStartPosition.CenterScreen
            Me.TopMost = True
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.frmLogin_Load", True)
        Finally
            oPopulator = Nothing
        End Try
    End Sub


    ''' <summary>
    ''' Runs on every keystroke, so the Login group is re-checked as the user name is typed.
    ''' </summary>
    Private Sub txtUserName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUserName.TextChanged
        Try
            GUIPopulator.AllowAccess(Me, eAccessType.Login, True)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.txtUserName_TextChanged", True)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Same re-check as for the user name, so a change in either field updates the Login group.
    ''' </summary>
    Private Sub txtPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPassword.TextChanged
        Try
            GUIPopulator.AllowAccess(Me, eAccessType.Login, True)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.txtPassword_TextChanged", True)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Checks that the user exists, then validates the password and reads the approval state, and
    ''' acts on that state before it looks at whether the password matched.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Dim oBL As SecurityManagementLayer.SLValidations, dtTemp As DataTable, bValidated As Boolean
        Dim sApprovalType As String, sApprovalComments As String
        Dim sMessageBoxString As String

        Try
            oBL = New SecurityManagementLayer.SLValidations
            dtTemp = New DataTable
            ' An unknown user name gets an error box and the handler returns early, before the
            ' password is checked.
            If Not oBL.IsExistingUser(txtUserName.Text, dtUserDetails) Then
                MessageBox.Show("User does not exists..     ", "Invalid user", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' dtTemp is filled by ValidateCredentials; the Boolean result is kept and checked only
            ' in the Approved and Admin branch below.
            bValidated = oBL.ValidateCredentials(dtTemp, txtUserName.Text, txtPassword.Text)
            ' Assumes ValidateCredentials put at least one row with ApprovalState and Comments
            ' columns into dtTemp; an empty table throws here, and the Catch passes that to
            ' ThrowBLException.
            sApprovalType = dtTemp.Rows(0).Item("ApprovalState").ToString
            sApprovalComments = dtTemp.Rows(0).Item("Comments").ToString
            ' Both sides are upper-cased, so the stored approval state matches the eApprovalType
            ' names regardless of case. For Pending, Revoked and Rejected users, only the approval
            ' message is shown, whether or not the password was correct.
            Select Case sApprovalType.ToUpper
                ' The pending message lower-cases the stored state so it reads as a word in the
                ' sentence, for example "still pending".
                Case eApprovalType.Pending.ToString.ToUpper
                    MessageBox.Show("Your request is still " & sApprovalType.ToLower & " with the administrator!" & vbTab & vbCrLf & "Please try again later..", "Access", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Case eApprovalType.Revoked.ToString.ToUpper
                    MessageBox.Show("Your access has been " & sApprovalType & " with comments:" & vbCrLf & sApprovalComments, "Access", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Case eApprovalType.Rejected.ToString.ToUpper
                    MessageBox.Show("Your access has been " & sApprovalType & " with comments:" & vbCrLf & sApprovalComments, "Access", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                ' Approved and Admin share this branch. A state that matches none of the listed
                ' names falls through the Select with no message and leaves the form open.
                Case eApprovalType.Approved.ToString.ToUpper, eApprovalType.Admin.ToString.ToUpper
                    ' A wrong password for an approved or admin user shows the exit message, and
                    ' End stops the process at once.
                    If bValidated = False Then
                        bValidated = False
                        Const bExists As Boolean = False
                        If Not bExists Then
                            sMessageBoxString = "You have exceeded the permissible number of unsuccessful hits." & vbCrLf & "Program will now exit.."
                            MessageBox.Show(sMessageBoxString, "Login error..", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                            End
                        End If
                        Dim dResult As DialogResult = MessageBox.Show(sMessageBoxString, "Login error..", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                        Select Case dResult
                            Case Windows.Forms.DialogResult.Cancel
                                End
                            Case Windows.Forms.DialogResult.Retry
                                txtPassword.Text = ""
                        End Select
                        ' The NeedsPswdChng value is compared as text; "0" closes the form, and
                        ' any other value hides the login panel and shows the
                        ' change-default-password group at 24, 166.
                        If CStr(dtTemp.Rows(0).Item("NeedsPswdChng")) = "0" Then
                            Me.CloseMe()
                        Else
                            pnlLogin.Visible = False
                            grpChngDefPswd.Visible = True
                            grpChngDefPswd.Top = 24
                            grpChngDefPswd.Left = 166
                        End If
                    Else
                        ' The Admin check is also case-insensitive, so a stored "admin" gets the
                        ' welcome box before the form closes.
                        If sApprovalType.ToUpper = eApprovalType.Admin.ToString.ToUpper Then
                            MessageBox.Show("WELCOME Administrator..", "Hello!")
                        End If
                        Me.CloseMe()
                    End If
            End Select
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.btnOK_Click", True)
        Finally
            oBL = Nothing
            sMessageBoxString = Nothing
            dtTemp = Nothing
            bValidated = False
            sApprovalType = Nothing
            sApprovalComments = Nothing

        End Try
    End Sub


    ''' <summary>
    ''' End stops the program at once and does not raise the form's closing events.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        End
    End Sub



    ''' <summary>
    ''' Widens the form to 785 by 223 so the retrieval group can show, starting from whatever size
    ''' the form has now.
    ''' </summary>
    Private Sub lnkForgotPassword_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkForgotPassword.LinkClicked
        Dim oPopulator As GUIPopulator
        Try
            oPopulator = New GUIPopulator
            pnlLogin.Enabled = Not bDisableLoginControls
            dHeight(0) = Me.Height : dHeight(1) = 223
            dWidth(0) = Me.Width : dWidth(1) = 785
            oPopulator.AnimateResize(Me)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.lnkForgotPassword_LinkClicked", True)
        Finally
            oPopulator = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' This handler and the next two re-check the Retrieve group whenever the user name, the
    ''' question or the answer changes.
    ''' </summary>
    Private Sub txtResetUserName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResetUserName.TextChanged
        Try
            GUIPopulator.AllowAccess(Me, eAccessType.Retrieve, True)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.txtResetUserName_TextChanged", True)
        End Try
    End Sub


    Private Sub cmbResetSecQues_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbResetSecQues.SelectedIndexChanged
        Try
            GUIPopulator.AllowAccess(Me, eAccessType.Retrieve, True)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.cmbResetSecQues_SelectedIndexChanged", True)
        End Try
    End Sub

    Private Sub txtResetSecAns_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtResetSecAns.TextChanged
        Try
            GUIPopulator.AllowAccess(Me, eAccessType.Retrieve, True)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.txtResetSecAns_TextChanged", True)
        End Try
    End Sub


    ''' <summary>
    ''' Sends the typed user name, the chosen question text and the answer to ResetPassword, and
    ''' acts on its Boolean result.
    ''' </summary>
    Private Sub btnRetrievePassword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRetrievePassword.Click
        Dim oBL As SecurityManagementLayer.SLValidations
        Dim oPopulator As GUIPopulator
        Dim bRetrieveStatus As Boolean = False
        Dim sMessageBoxString As String
        Try
            oPopulator = New GUIPopulator
            oBL = New SecurityManagementLayer.SLValidations
            bRetrieveStatus = oBL.ResetPassword(txtResetUserName.Text, _
                                            cmbResetSecQues.Text, _
                                            txtResetSecAns.Text)
            ' A failed reset shows the exit message and ends the process.
            If Not bRetrieveStatus Then
                bRetrieveStatus = False
                Const bExists As Boolean = False
                If Not bExists Then
                    sMessageBoxString = "You have exceeded the permissible number of unsuccessful hits." & vbCrLf & "Program will now exit.."
                    MessageBox.Show(sMessageBoxString, "Login error..", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End
                End If
                Dim dResult As DialogResult = MessageBox.Show(sMessageBoxString, "Security error..", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Select Case dResult
                    Case Windows.Forms.DialogResult.Abort
                        End
                    Case Windows.Forms.DialogResult.Retry
                        txtResetSecAns.Text = ""
                    Case Windows.Forms.DialogResult.Ignore
                        dHeight(0) = Me.Height : dHeight(1) = 223
                        dWidth(0) = Me.Width : dWidth(1) = 436
                        oPopulator.AnimateResize(Me)
                        oPopulator = Nothing
                End Select
            Else
                ' On success the form shrinks back to 436 by 223 before the message tells the user
                ' to sign in and change the default password.
                dHeight(0) = Me.Height : dHeight(1) = 223
                dWidth(0) = Me.Width : dWidth(1) = 436
                oPopulator.AnimateResize(Me)
                oPopulator = Nothing
                sMessageBoxString = "Enter your credentials to login.." & vbCrLf & "Remember to change the default password!"
                MessageBox.Show(sMessageBoxString, "Login")
            End If
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.btnRetrievePassword_Click", True)
        Finally
            sMessageBoxString = Nothing
            oBL = Nothing
            oPopulator = Nothing
            bRetrieveStatus = False
        End Try
    End Sub


    ''' <summary>
    ''' Restores the login panel and the 436 by 223 size, whichever group was open.
    ''' </summary>
    Private Sub btnCancelRetrieval_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelRetrieval.Click
        Dim oPopulator As GUIPopulator
        Try
            oPopulator = New GUIPopulator
            pnlLogin.Enabled = True
            dHeight(0) = Me.Height : dHeight(1) = 223
            dWidth(0) = Me.Width : dWidth(1) = 436
            oPopulator.AnimateResize(Me)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.btnCancelRetrieval_Click", True)
        Finally
            oPopulator = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Grows the form to 436 by 447 to show the new-account group below the login panel.
    ''' </summary>
    Private Sub lnkRequestAccess_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkRequestAccess.LinkClicked
        Dim oPopulator As GUIPopulator
        Try
            oPopulator = New GUIPopulator
            pnlLogin.Enabled = Not bDisableLoginControls
            dHeight(0) = Me.Height : dHeight(1) = 447
            dWidth(0) = Me.Width : dWidth(1) = 436
            oPopulator.AnimateResize(Me)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.lnkRequestAccess_LinkClicked", True)
        Finally
            oPopulator = Nothing
        End Try
    End Sub


    ''' <summary>
    ''' Re-checks the Request group when the user name field loses focus, as well as on each change.
    ''' </summary>
    Private Sub txtNewUserName_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNewUserName.LostFocus
        Try
            GUIPopulator.AllowAccess(Me, eAccessType.Request, True)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.txtNewUserName_LostFocus", True)
        Finally
        End Try
    End Sub

    Private Sub txtNewUserName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNewUserName.TextChanged
        Try
            GUIPopulator.AllowAccess(Me, eAccessType.Request, True)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.txtNewUserName_TextChanged", True)
        Finally
        End Try
    End Sub

    Private Sub txtNewPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNewPassword.TextChanged
        Try
            GUIPopulator.AllowAccess(Me, eAccessType.Request, True)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.txtNewPassword_TextChanged", True)
        Finally
        End Try
    End Sub

    Private Sub txtNewPasswordRetype_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNewPasswordRetype.TextChanged
        Try
            GUIPopulator.AllowAccess(Me, eAccessType.Request, True)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.txtNewPasswordRetype_TextChanged", True)
        Finally
        End Try
    End Sub


    ''' <summary>
    ''' SelectedIndex -1 means no question is chosen, so the clear icon shows only while a question
    ''' is selected.
    ''' </summary>
    Private Sub cmbNewSecQues_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbNewSecQues.SelectedIndexChanged
        Try
            picNewSecQuesClear.Visible = Not (cmbNewSecQues.SelectedIndex = -1)
            GUIPopulator.AllowAccess(Me, eAccessType.Request, True)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.cmbNewSecQues_SelectedIndexChanged", True)
        End Try
    End Sub

    Private Sub txtNewSecAns_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtNewSecAns.TextChanged
        Try
            GUIPopulator.AllowAccess(Me, eAccessType.Request, True)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.txtNewSecAns_TextChanged", True)
        Finally
        End Try
    End Sub


    ''' <summary>
    ''' Setting SelectedIndex to -1 raises SelectedIndexChanged, which hides the clear icon if a
    ''' question was selected; clearing the answer raises its TextChanged as well, and the last call
    ''' re-checks the group after both changes.
    ''' </summary>
    Private Sub picNewSecQuesClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picNewSecQuesClear.Click
        Try
            cmbNewSecQues.SelectedIndex = -1
            txtNewSecAns.Text = ""
            GUIPopulator.AllowAccess(Me, eAccessType.Request, True)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.picNewSecQuesClear_Click", True)
        End Try
    End Sub


    ''' <summary>
    ''' Registers a new account only when the name is free: AndAlso skips CreateNewUser when
    ''' IsExistingUser returns True.
    ''' </summary>
    Private Sub btnRequestAccess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRequestAccess.Click
        Dim oBL As SecurityManagementLayer.SLValidations
        Dim oPopulator As GUIPopulator
        Dim bValidated As Boolean = False
        Dim sMessageBoxString As String
        Dim dResult As DialogResult
        Try
            oBL = New SecurityManagementLayer.SLValidations
            oPopulator = New GUIPopulator
            ' bValidated is False if the name already exists or if CreateNewUser returns False;
            ' the two cases are not told apart.
            bValidated = Not oBL.IsExistingUser(txtNewUserName.Text, dtUserDetails) AndAlso _
                         oBL.CreateNewUser(txtNewUserName.Text, txtNewPassword.Text, _
                                            cmbNewSecQues.Text, txtNewSecAns.Text)
            ' Either failure shows the registration exit message and ends the process.
            If Not bValidated Then
                bValidated = False
                Const bExists As Boolean = False
                If Not bExists Then
                    sMessageBoxString = "You have exceeded the permissible number of unsuccessful hits." & vbCrLf & "Program will now exit.."
                    MessageBox.Show(sMessageBoxString, "Registration error..", MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                    End
                End If
                dResult = MessageBox.Show(sMessageBoxString, "Login error..", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Select Case dResult
                    Case Windows.Forms.DialogResult.Abort
                        End
                    Case Windows.Forms.DialogResult.Retry
                    Case Windows.Forms.DialogResult.Ignore
                        dHeight(0) = Me.Height : dHeight(1) = 223
                        dWidth(0) = Me.Width : dWidth(1) = 436
                        oPopulator.AnimateResize(Me)
                        oPopulator = Nothing
                End Select
            Else
                ' On success the form shrinks to 436 by 223 and the user is told the request now
                ' waits for administrator approval.
                dHeight(0) = Me.Height : dHeight(1) = 223
                dWidth(0) = Me.Width : dWidth(1) = 436
                oPopulator.AnimateResize(Me)
                oPopulator = Nothing
                sMessageBoxString = "Your registration is pending for approval with administrator." & vbCrLf & "Once approved, enter your credentials to login.."
                MessageBox.Show(sMessageBoxString, "Login")
            End If
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.btnRequestAccess_Click", True)
        Finally
            oBL = Nothing
            oPopulator = Nothing
            sMessageBoxString = Nothing
            bValidated = False
        End Try
    End Sub


    ''' <summary>
    ''' Restores the login panel and the 436 by 223 size, the same as cancelling a retrieval.
    ''' </summary>
    Private Sub btnCancelRequest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancelRequest.Click
        Dim oPopulator As GUIPopulator
        Try
            oPopulator = New GUIPopulator
            pnlLogin.Enabled = True
            dHeight(0) = Me.Height : dHeight(1) = 223
            dWidth(0) = Me.Width : dWidth(1) = 436
            oPopulator.AnimateResize(Me)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.btnCancelRequest_Click", True)
        Finally
            oPopulator = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' This handler and the next re-check the ChangeDefault group when either the new password or
    ''' its retype changes.
    ''' </summary>
    Private Sub txtChngDefPswd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChngDefPswd.TextChanged
        Try
            GUIPopulator.AllowAccess(Me, eAccessType.ChangeDefault, True)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.txtChngDefPswd_TextChanged", True)
        Finally
        End Try
    End Sub

    Private Sub txtChngDefPswdRetype_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtChngDefPswdRetype.TextChanged
        Try
            GUIPopulator.AllowAccess(Me, eAccessType.ChangeDefault, True)
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.txtChngDefPswdRetype_TextChanged", True)
        Finally
        End Try
    End Sub


    ''' <summary>
    ''' Passes only the user name from the login box. This handler has no Catch, so an exception
    ''' from ChangeDefaultPassword is not sent to ThrowBLException.
    ''' </summary>
    Private Sub btnChngDefPswdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChngDefPswdOK.Click
        Dim oBL As SecurityManagementLayer.SLValidations
        Try
            oBL = New SecurityManagementLayer.SLValidations
            oBL.ChangeDefaultPassword(txtUserName.Text)
        Finally
            oBL = Nothing
        End Try
    End Sub

    Private Sub btnChngDefPswdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnChngDefPswdCancel.Click
        Dim oBL As SecurityManagementLayer.SLValidations, sMessageBoxString As String, dtTemp As DataTable, iNeedsPswdChng As Integer, sUserName As String
        Try
            oBL = New SecurityManagementLayer.SLValidations
            dtTemp = New DataTable
            sUserName = txtUserName.Text
            If dtTemp.Select("NeedsPswdChng = " & iNeedsPswdChng.ToString).Length = 0 Then
                sMessageBoxString = "You have exceeded maximum number of allowed skips.." & vbCrLf & _
                            "You MUST change the default password!" & vbCrLf & vbCrLf & _
                            "Click 'Retry' to change default password or 'Cancel' to exit.."
                ' Retry closes the box and leaves the change-password group on screen; Cancel ends
                ' the process.
                Select Case MessageBox.Show(sMessageBoxString, "Confirmation..", MessageBoxButtons.RetryCancel)
                    Case Windows.Forms.DialogResult.Retry
                    Case Windows.Forms.DialogResult.Cancel
                        End
                End Select
            Else
                sMessageBoxString = "Please change the default password at next login.." & _
                                    vbCrLf & "(" & (iNeedsPswdChng - CInt(dtTemp.Rows(0).Item("NeedsPswdChng"))).ToString & "attempts remaining)"
                MessageBox.Show(sMessageBoxString)
                ' Records the skip for the user name that was read from the login box when the
                ' handler started.
                oBL.ChangeDefaultPasswordCancelled(sUserName)
            End If

        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.btnChngDefPswdCancel_Click", True)
        Finally
            oBL = Nothing
            sMessageBoxString = Nothing
            dtTemp = Nothing
            sUserName = Nothing
            iNeedsPswdChng = Nothing

        End Try
    End Sub


    ''' <summary>
    ''' Steps the form size from dHeight(0) and dWidth(0) toward dHeight(1) and dWidth(1) once per
    ''' tick until iTickTransitions ticks have passed.
    ''' </summary>
    Private Sub tmrAnimateControl_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAnimateControl.Tick
        ' Static keeps the count between ticks; it is set back to 0 when a resize finishes, so the
        ' next resize starts again at tick 1.
        Static iCurrentTick As Integer = 0
        Dim oPopulator As GUIPopulator
        Try
            iCurrentTick += 1
            oPopulator = New GUIPopulator
            ' When the count reaches iTickTransitions, the timer stops and the size is set to the
            ' exact target. This removes rounding drift or any distance left over. If
            ' iTickTransitions is 0 or less, this happens on the first tick.
            If iCurrentTick >= iTickTransitions Then
                iCurrentTick = 0
                tmrAnimateControl.Enabled = False
                Me.Height = dHeight(1)
                Me.Width = dWidth(1)
                Me.StartPosition = FormStartPosition.CenterScreen
                ' Or checks both dimensions. The control box is shown after the form grows in
                ' either direction and hidden after it shrinks; an equal size leaves it as it is.
                If dHeight(0) < dHeight(1) Or dWidth(0) < dWidth(1) Then
                    Me.ControlBox = True
                ElseIf dHeight(0) > dHeight(1) Or dWidth(0) > dWidth(1) Then
                    Me.ControlBox = False
                End If
            ElseIf iCurrentTick > 0 Then
                ' On the first tick only, before any size change, both the request group and the
                ' retrieval group are reset, whichever group is opening.
                If iCurrentTick = 1 Then
                    oPopulator.ResetAccessRequest(Me)
                End If
                If iCurrentTick = 1 Then
                    oPopulator.ResetPasswordRetrieval(Me)
                End If
                ' Each tick adds one fiftieth of the full change, rounded by CInt. For example,
                ' 436 to 785 wide gives 349 / 50 = 6.98, so 7 per tick, and 785 back to 436 gives
                ' -7. From 223 to 447 high gives 4.48, so 4 per tick.
                Me.Height += CInt((dHeight(1) - dHeight(0)) / 50)
                Me.Width += CInt((dWidth(1) - dWidth(0)) / 50)
            End If
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.tmrAnimateControl_Tick", True)
        Finally
            oPopulator = Nothing
        End Try
    End Sub


    ''' <summary>
    ''' Fades the form in or out over iTickTransitions ticks, based on iFormEvents.
    ''' </summary>
    Private Sub tmrTransparency_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrTransparency.Tick
        Static iCurrentTick As Integer = 0
        ' A Static initializer runs only once, on the first tick ever, so later changes to
        ' iTickTransitions do not change the step. With 20 ticks the step is 5, which is 0.05
        ' opacity per tick. With 0 ticks, 100 / 0 is Double infinity and CInt throws
        ' OverflowException.
        Static iSteps As Integer = CInt(100 / iTickTransitions)
        Try
            iCurrentTick += 1
            Select Case iFormEvents
                Case eFormEvents.Loading
                    ' Tick 1 sets opacity to 0 and then adds the first step in the same tick, so
                    ' with a step of 5 the form ends tick 1 at 0.05.
                    If iCurrentTick = 1 Then Me.Opacity = 0
                    ' The last tick sets full opacity exactly, so a rounded step such as 3 for 30
                    ' ticks still ends at 1.
                    If iCurrentTick >= iTickTransitions Then
                        Me.Opacity = 1
                        tmrTransparency.Enabled = False
                    ElseIf iCurrentTick > 0 Then
                        Me.Opacity += iSteps / 100
                    End If
                ' Closing runs the mirror image of Loading: it starts from full opacity, lowers it
                ' each tick, and closes the form once it reaches 0.
                Case eFormEvents.Closing
                    If iCurrentTick = 1 Then Me.Opacity = 1
                    If iCurrentTick >= iTickTransitions Then
                        Me.Opacity = 0
                        tmrTransparency.Enabled = False
                        Me.Close()
                    ElseIf iCurrentTick > 0 Then
                        Me.Opacity -= iSteps / 100
                    End If
            End Select
        Catch ex As Exception
            BusinessLogicLayer.BLException.ThrowBLException(ex, "EntertainmentManager.frmLogin.tmrTransparency_Tick", True)
        End Try

    End Sub

    ''' <summary>
    ''' Used by btnOK_Click after a successful login, or when no default-password change is needed.
    ''' </summary>
    Private Sub CloseMe()
        Me.Close()
    End Sub

End Class
