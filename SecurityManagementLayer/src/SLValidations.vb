Imports DataAccessLayer
Imports UniversalLayer

Public Class SLValidations
  ''' <summary>
  ''' This settings snapshot is loaded once by the constructor; IsPasswordStrong and ResetPassword
  ''' read the threshold and the default password from it.
  ''' </summary>
  Dim dtSettingsMain As DataTable

  Public Sub New()
    Dim oDLSettings As DLSettings

    Try
      Dim odt As DataTable = Nothing
      oDLSettings = New DLSettings(odt)
      dtSettingsMain = oDLSettings.FetchAllSettings
    Finally
      oDLSettings = Nothing
    End Try

  End Sub

  ''' <summary>
  ''' Scores on length alone: 0 for six characters or fewer and 0.85 for seven or more, so "abc1234"
  ''' scores 0.85 and "abc123" scores 0. A Nothing password raises NullReferenceException at the
  ''' Length check.
  ''' </summary>
  Private Function CalculatePasswordStrength(ByVal sPassword As String) As Double
    Dim dPswdStrength As Double

    Try
      dPswdStrength = 0
      If sPassword.Length > 6 Then dPswdStrength = 0.85
      Return Math.Round(dPswdStrength, 2)
    Finally
    End Try

  End Function

  ''' <summary>
  ''' The computed score is returned through dPswdStrength even when the result is False, and the
  ''' password passes only if that score reaches UserMgmt PasswordStrengthThreshold; with a
  ''' threshold of 0.8, any seven-character password passes.
  ''' </summary>
  Private Function IsPasswordStrong(ByVal sPassword As String, ByRef dPswdStrength As Double) As Boolean
    Dim oDLSettings As DLSettings
    Dim dPasswordStrengthThreshold As Double

    Try
      Dim odt As DataTable = Nothing
      oDLSettings = New DLSettings(odt)
      dPswdStrength = CalculatePasswordStrength(sPassword)
      dPasswordStrengthThreshold = CDbl(DLSettings.FetchOneSetting(dtSettingsMain, "UserMgmt", "PasswordStrengthThreshold", ""))
      Return (dPswdStrength >= dPasswordStrengthThreshold)
    Finally
      oDLSettings = Nothing
      dPasswordStrengthThreshold = 0
    End Try

  End Function

  ''' <summary>
  ''' When the caller supplies a table that ULMain.IsEmpty accepts and that has rows, the name is
  ''' looked up in that table in memory and the database is not queried. Otherwise UserDetailsView
  ''' is queried into a fresh table, and any returned row counts as a match.
  ''' </summary>
  Public Function IsExistingUser(ByVal sUserName As String, Optional ByVal dtUserDetails As DataTable = Nothing) As Boolean
    Dim oDLMain As DLMain
    Dim oDLReader As DLReader

    Try
      oDLMain = New DLMain()
      oDLReader = New DLReader("BLMain")
      If (ULMain.IsEmpty(dtUserDetails) OrElse (dtUserDetails.Rows.Count = 0)) Then
        'querying DB
        dtUserDetails = Nothing
        dtUserDetails = New DataTable
        ' CleanSQL is applied to the name before it goes inside the quoted literal, both here and
        ' in the in-memory filter below.
        oDLReader.ExecuteSQL("SELECT * FROM UserDetailsView WHERE UserName = '" & ULConverter.CleanSQL(sUserName) & "'", dtUserDetails, "Login")
        Return (dtUserDetails.Rows.Count <> 0)
      Else
        'query the supplied DT
        Return (dtUserDetails.Select("UserName = '" & ULConverter.CleanSQL(sUserName) & "'").Length <> 0)
      End If
    Finally
      oDLMain = Nothing
      oDLReader = Nothing
      ' dtUserDetails is passed ByVal, so clearing it affects only this method's copy and not the
      ' caller's table.
      dtUserDetails = Nothing
    End Try

  End Function

  ''' <summary>
  ''' Fills the caller's dtLogin with the rows for the user name, then encrypts the typed password
  ''' with SLMain.Encryptor and looks for a row whose UserPassword equals it. This means the stored
  ''' and typed passwords must have gone through the same EncryptionLevel.
  ''' </summary>
  Public Function ValidateCredentials(ByRef dtLogin As DataTable, ByVal sUserName As String, ByVal sPassword As String) As Boolean
    Dim oSLMain As SLMain
    Dim oDLMain As DLMain
    Dim oDLReader As DLReader

    Try
      oDLMain = New DLMain()
      oSLMain = New SLMain()
      oDLReader = New DLReader("BLMain")
      oDLReader.ExecuteSQL("SELECT * FROM UserDetailsView WHERE UserName = '" & ULConverter.CleanSQL(sUserName) & "'", dtLogin, "LoginAuthentication")
      Return (dtLogin.Select("UserPassword = '" & ULConverter.CleanSQL(oSLMain.Encryptor(sPassword)) & "'").Length <> 0)
    Finally
      oDLMain = Nothing
      oDLReader = Nothing
      oSLMain = Nothing
    End Try

  End Function

  Public Sub ChangeDefaultPasswordCancelled(ByVal sUserName As String)
    Dim oDLWriter As DLWriter

    Try
      oDLWriter = New DLWriter("BLMain")
      oDLWriter.CancelDefaultPasswordChange(sUserName)
    Finally
      oDLWriter = Nothing
    End Try

  End Sub

  Public Sub ChangeDefaultPassword(ByVal sUserName As String)
    Dim oDLWriter As DLWriter

    Try
      oDLWriter = New DLWriter("BLMain")
      oDLWriter.ChangeDefaultPassword(sUserName)
    Finally
      oDLWriter = Nothing
    End Try

  End Sub

  Private Function ValidateRetrieval(ByRef dtPasswordRetrieval As DataTable, _
                                     ByVal sUserName As String, ByVal sSecQues As String, ByVal sSecAns As String) As Integer
    '0 : No records found
    '1 : Single[/Exact] record found
    '2 : User found, Security details incorrect
    '3 : Duplicates identified - more than one record found
    '4 : Miscellaneous error
    Dim oDLMain As DLMain
    Dim oDLReader As DLReader
    Dim oSLMain As SLMain
    Dim iResultCtr As Integer

    Try
      oDLMain = New DLMain()
      oDLReader = New DLReader("BLMain")
      oSLMain = New SLMain()
      ' Only PKey, SecQues and SecAns are fetched; ResetPassword later hands this same table to
      ' ResetUser.
      oDLReader.ExecuteSQL("SELECT PKey, SecQues, SecAns FROM UserDetailsView WHERE UserName = '" & ULConverter.CleanSQL(sUserName) & "'", dtPasswordRetrieval, "PasswordRetrieval")
      iResultCtr = dtPasswordRetrieval.Rows.Count
      ' Case order matters: a count of 1 is caught by Case 1, so Case Is >= 1 is reached only for
      ' two or more rows, which are reported as duplicates (3).
      Select Case iResultCtr
        Case 0
          Return 0
        Case 1
          ' The single row must match both the question and the answer; DataTable.Select compares
          ' strings case-insensitively unless the table's CaseSensitive property is set.
          If (dtPasswordRetrieval.Select("SecQues = '" & ULConverter.CleanSQL(sSecQues) & "' AND SecAns = '" & ULConverter.CleanSQL(sSecAns) & "'").Length = 0) Then
            Return 2
          Else
            Return 1
          End If
        Case Is >= 1
          Return 3
        Case Else
          Return 4
      End Select
    Finally
      oDLReader = Nothing
      oDLMain = Nothing
      oSLMain = Nothing
      iResultCtr = 0
    End Try

  End Function

  ''' <summary>
  ''' Only result 1 from ValidateRetrieval resets the account, by storing the encrypted default
  ''' password, showing it in a message box and copying the plain text to the clipboard. Results 0,
  ''' 2 and 3 each choose a message, and any other result keeps the generic message set before the
  ''' Select.
  ''' </summary>
  Public Function ResetPassword(ByVal sUserName As String, ByVal sSecQues As String, ByVal sSecAns As String) As Boolean
    Dim oDLSettings As DLSettings
    Dim oDLWriter As DLWriter
    Dim sDefaultPassword, sMessage As String
    Dim iResult As Integer
    Dim dtPasswordRetrieval As DataTable
    Dim odt As DataTable

    Try
      odt = Nothing
      oDLSettings = New DLSettings(odt)
      oDLWriter = New DLWriter("BLMain")
      sMessage = "User not identified!!" & vbNewLine & "Please correct or request for access.."
      dtPasswordRetrieval = New DataTable
      Select Case ValidateRetrieval(dtPasswordRetrieval, sUserName, sSecQues, sSecAns)
        Case 0
          sMessage = "User not found!" & vbNewLine & "Please request for access.."
        Case 2
          sMessage = "User found!" & vbNewLine & "Security details are incorrect.."
        Case 3
          sMessage = "Multiple records found for the same User Name!!"
        Case 1
          sDefaultPassword = CStr(DLSettings.FetchOneSetting(dtSettingsMain, "UserMgmt", "DefaultPassword", ""))
          ' The encrypted form is what gets stored, while the plain default is what the user sees
          ' and receives on the clipboard.
          iResult = oDLWriter.ResetUser(New SLMain().Encryptor(sDefaultPassword), dtPasswordRetrieval)
          sMessage = "Your password has been reset (without the quotes) and the same has also been copied to your clipboard..:" & vbNewLine & "'" & sDefaultPassword & "'" & _
                      CStr(IIf(False, vbNewLine & vbNewLine & iResult.ToString & "row(s) updated.", ""))
          MsgBox(sMessage, MsgBoxStyle.Information, "Password Reset successful..")
          ' My.Computer.Clipboard needs the calling thread to be a single-threaded apartment
          ' thread, as a normal Windows Forms UI thread is.
          My.Computer.Clipboard.SetText(sDefaultPassword)
          Return True
      End Select
      ' Every path other than Case 1 ends here and returns False after showing the message chosen
      ' above.
      MsgBox("An error occurred while reseting password." & vbNewLine & sMessage, MsgBoxStyle.Exclamation, "Error : Reset Password")
      Return False

    Finally
      oDLSettings = Nothing
      oDLWriter = Nothing
      sDefaultPassword = Nothing
      dtPasswordRetrieval = Nothing
      iResult = 0
      sMessage = Nothing
    End Try

  End Function

  ''' <summary>
  ''' Registers the user only after ValidateNewUser passes, storing the password in Encryptor's
  ''' form; the security question and answer are passed through as given.
  ''' </summary>
  Public Function CreateNewUser(ByVal sUserName As String, ByVal sPassword As String, ByVal sSecQues As String, ByVal sSecAns As String) As Boolean
    Dim oDLWriter As DLWriter

    Try
      If (ValidateNewUser(sUserName, sPassword, sSecQues, sSecAns)) Then
        oDLWriter = New DLWriter("BLMain")
        oDLWriter.RegisterUser(sUserName, New SLMain().Encryptor(sPassword), sSecQues, sSecAns)
        Return True
      End If
      Return False
    Finally
      oDLWriter = Nothing
    End Try

  End Function

  Private Function ValidateNewUser(ByVal sUserName As String, ByVal sPassword As String, ByVal sSecQues As String, ByVal sSecAns As String) As Boolean
    ' AndAlso stops at the first failing check, so a bad user name skips the password and answer
    ' checks; sSecQues is not examined here.
    Return (ValidateNewUserName(sUserName) AndAlso ValidateNewPassword(sPassword) AndAlso ValidateNewSecAns(sSecAns))
  End Function

  Private Function ValidateNewUserName(ByVal sUserName As String) As Boolean
    Return ULMain.CheckValidCharacters(sUserName, ULMain.eCharacterType.AlphaOnly)
  End Function

  Private Function ValidateNewPassword(ByVal sPassword As String) As Boolean
    ' Requires more than six characters, the same cut-off CalculatePasswordStrength uses and the
    ' seven-fragment minimum of SLMain.GenerateNewPassword. It also needs all four
    ' CheckValidCharacters tests to return True: lower case, upper case, numeral and special
    ' character.
    Return (sPassword.Length > 6 AndAlso _
            ULMain.CheckValidCharacters(sPassword, ULMain.eCharacterType.LCaseAlpha) AndAlso _
            ULMain.CheckValidCharacters(sPassword, ULMain.eCharacterType.UCaseAlpha) AndAlso _
            ULMain.CheckValidCharacters(sPassword, ULMain.eCharacterType.Numeral) AndAlso _
            ULMain.CheckValidCharacters(sPassword, ULMain.eCharacterType.SpChar))
  End Function

  ''' <summary>
  ''' This public entry applies the same rules and is used by SLMain.FetchNewPassword to accept or
  ''' reject each generated candidate.
  ''' </summary>
  Public Function ValidatePassword(ByVal sPassword As String) As Boolean
    Return ValidateNewPassword(sPassword)
  End Function

  Private Function ValidateNewSecAns(ByVal sSecAns As String) As Boolean
    Return Not ULMain.IsEmpty(sSecAns)
  End Function

  ''' <summary>
  ''' True only when the extra condition holds and ULMain.IsEmpty reports neither the user name nor
  ''' the password as empty.
  ''' </summary>
  Public Function EvaluateLoginConditions(ByVal bAddtnTrueCond As Boolean, ByVal sUserName As String, ByVal sPassword As String) As Boolean
    Dim bResult As Boolean

    Try
      bResult = (bAddtnTrueCond AndAlso _
                 Not ULMain.IsEmpty(sUserName) AndAlso _
                 Not ULMain.IsEmpty(sPassword))
      Return bResult
    Finally
      bResult = False
    End Try

  End Function

  Public Function EvaluateAccessReqConditions(ByVal bAddtnTrueCond As Boolean, ByVal sUserName As String, ByVal sPassword As String, _
                                              ByVal bPasswordMatched As Boolean, ByVal iSecQuesIndex As Integer, ByVal sSecAnswer As String, _
                                              ByRef bExistingUser As Boolean, ByRef dPswdStrength As Double) As Boolean
    Dim bValidity As Boolean
    Dim bResult As Boolean

    Try
      ' Both calls run before the AndAlso chain, so the database lookup always happens and both
      ' ByRef outputs are always set, even when bAddtnTrueCond is False or the name is empty.
      bExistingUser = IsExistingUser(sUserName)
      bValidity = IsPasswordStrong(sPassword, dPswdStrength)
      ' Registration needs a user name that doesn't exist yet, a matching confirmation, a password
      ' that meets the strength threshold, a question index other than -1 and a non-empty answer.
      bResult = (bAddtnTrueCond AndAlso _
                 Not ULMain.IsEmpty(sUserName) AndAlso _
                 Not bExistingUser AndAlso _
                 Not ULMain.IsEmpty(sPassword) AndAlso _
                 bPasswordMatched AndAlso _
                 bValidity AndAlso _
                 iSecQuesIndex <> -1 AndAlso _
                 Not ULMain.IsEmpty(sSecAnswer))
      Return bResult
    Finally
      bValidity = False
      bResult = False
    End Try

  End Function

  Public Function EvaluatePswdRetrievalConditions(ByVal bAddtnTrueCond As Boolean, ByVal sUserName As String, ByVal iSecQuesIndex As Integer, ByVal sSecAnswer As String) As Boolean
    Dim bValidity As Boolean
    Dim bResult As Boolean

    Try
      ' The user is looked up before the chain, so the database is queried even when the other
      ' conditions already fail.
      bValidity = IsExistingUser(sUserName)
      bResult = (bAddtnTrueCond AndAlso _
                 Not ULMain.IsEmpty(sUserName) AndAlso _
                 bValidity AndAlso _
                 iSecQuesIndex <> -1 AndAlso _
                 Not ULMain.IsEmpty(sSecAnswer))
      Return bResult
    Finally
      bValidity = False
      bResult = False
    End Try

  End Function

  Public Function EvaluateDefaultPswdChangeConditions(ByVal bAddtnTrueCond As Boolean, ByVal sPassword As String, ByVal bPasswordMatched As Boolean, _
                                                      ByRef dPswdStrength As Double) As Boolean
    Dim bValidity As Boolean
    Dim bResult As Boolean

    Try
      ' This runs first so that dPswdStrength is returned to the caller for any input, not only
      ' when the other conditions hold.
      bValidity = IsPasswordStrong(sPassword, dPswdStrength)
      bResult = (bAddtnTrueCond AndAlso _
                 Not ULMain.IsEmpty(sPassword) AndAlso _
                 bPasswordMatched AndAlso _
                 bValidity)
      Return bResult
    Finally
      bValidity = False
      bResult = False
    End Try

  End Function

End Class
