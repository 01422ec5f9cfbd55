' Writes to the database, to files and to Excel on behalf of the application. Every SQL write goes
' through the connection field con, which is set up once in the constructor. ExecuteTransactSQL is
' the shared way to run a SQL string, and the logging, watchlist, login and user-flag methods
' build their SQL and pass it there. ResetUser and RegisterUser run their own parameterized
' commands on the same connection. The export methods turn a DataTable into a CSV text file or
' into an Excel workbook that is then shown to the user.
Imports System.IO
Imports System.Data
Imports UniversalLayer
Imports BusinessLogicLayer
Public Class DLWriter

    ''' <summary>
    ''' Picks which adapter command slot ExecuteTransactSQL fills, and its name also forms the
    ''' wording and title of the confirmation box.
    ''' </summary>
    Enum eTransactSQL
        [Delete]
        Update
        Insert
    End Enum

    ''' <summary>
    ''' Shared by every command in this class, so it must be open before any write method runs,
    ''' because ExecuteNonQuery fails on a closed connection.
    ''' </summary>
    Dim con As SqlClient.SqlConnection
    ''' <summary>
    ''' Hands con to DLConnector.CreateConnection and passes on the caller's sMSG; the connector is
    ''' only needed for this call and is dropped in Finally.
    ''' </summary>
    Public Sub New(ByVal sMSG As String)
        Dim oDLConnector As DLConnector

        Try
            oDLConnector = New DLConnector

            With oDLConnector
                .CreateConnection(Me.con, sMSG, "")
            End With
        Finally
            oDLConnector = Nothing
        End Try
    End Sub

    Public Sub AddNew(ByVal oMuvee As DLEntertainment)
        MsgBox("yet to add AddNew code")
    End Sub

    Public Sub Save(ByVal oMuvee As DLEntertainment)
        MsgBox("yet to add Save code")
    End Sub

    ''' <summary>
    ''' Runs sSQL as a non-query on con and returns the affected row count; an enum value outside
    ''' the three cases runs nothing and returns 0.
    ''' </summary>
    Public Function ExecuteTransactSQL(ByVal sSQL As String, ByVal iTransactSQL As eTransactSQL, Optional ByVal bConfirmation As Boolean = False) As Integer
        Dim da As SqlClient.SqlDataAdapter
        da = New SqlClient.SqlDataAdapter
        Dim iAffectedRows As Integer

        Select Case iTransactSQL
            Case eTransactSQL.Insert
                da.InsertCommand = New SqlClient.SqlCommand(sSQL, Me.con)
                iAffectedRows = da.InsertCommand.ExecuteNonQuery
            Case eTransactSQL.Update
                da.UpdateCommand = New SqlClient.SqlCommand(sSQL, Me.con)
                iAffectedRows = da.UpdateCommand.ExecuteNonQuery
            Case eTransactSQL.Delete
                da.DeleteCommand = New SqlClient.SqlCommand(sSQL, Me.con)
                iAffectedRows = da.DeleteCommand.ExecuteNonQuery
        End Select

        ' With confirmation on, an Insert of 3 rows shows "Inserted 3 rows" under the title
        ' "INSERT complete.."; a count of 0 or 1 takes the singular "row".
        If bConfirmation Then MsgBox(iTransactSQL.ToString + "ed " + iAffectedRows.ToString + " row" + IIf(iAffectedRows > 1, "s", "").ToString, , iTransactSQL.ToString.ToUpper + " complete..")
        Return iAffectedRows
    End Function

    Public Sub WriteCSV(ByVal dtCSV As DataTable, ByVal sParentDirectory As String, ByVal sFileName As String)
        'http://support.microsoft.com/default.aspx?scid=kb;en-us;305125&spid=3702&did=90&pla=listsub&gssnb=1 - Creating in CSV
        Dim oDLMain As DLMain
        Dim tw As StreamWriter
        Dim sFilePath As String
        Try
            oDLMain = New DLMain
            ' The given extension is always replaced, so "report.txt" under "C:\out" becomes
            ' "C:\out\report.csv".
            sFilePath = System.IO.Path.Combine(sParentDirectory, System.IO.Path.GetFileNameWithoutExtension(sFileName) + ".csv")

            ' Creates the folder only when IsDirectoryExists reports it missing, so CreateText has
            ' a place to write.
            If Not IsDirectoryExists(sParentDirectory, False) Then Directory.CreateDirectory(sParentDirectory)
            ' CreateText overwrites any existing file at that path.
            tw = System.IO.File.CreateText(sFilePath)
            ' DLMain.ConvertToCSV builds the whole CSV text, and it is written in one WriteLine,
            ' so the file ends with a line break.
            tw.WriteLine(oDLMain.ConvertToCSV(dtCSV))
        Finally
            ' Closing in Finally releases the file even when the conversion throws; tw stays
            ' Nothing if an earlier step failed.
            If tw IsNot Nothing Then tw.Close()
            tw = Nothing
            sFilePath = Nothing
        End Try
    End Sub

    Public Sub WriteXML(ByVal sPath As String, ByRef dtTableXML As DataTable)
        Try
            If Not IsEmpty(dtTableXML) Then
            End If
        Finally
        End Try
    End Sub

    Public Sub WriteDOC(ByVal sPath As String, ByRef dtTableDOC As DataTable)

    End Sub

    Public Sub WritePDF(ByVal sPath As String, ByRef dtTablePDF As DataTable)

    End Sub

    ''' <summary>
    ''' The sheet takes the enum name of iEntertainmentType; only .xls and .xlsx paths in any letter
    ''' case get data and a saved file.
    ''' </summary>
    Public Sub WriteXLS(ByVal sFilePath As String, ByRef dtTableXLS As DataTable, ByVal iEntertainmentType As eEntertainmentType)
        Dim sFileExtension As String = System.IO.Path.GetExtension(sFilePath)
        Dim exApp As Microsoft.Office.Interop.Excel.Application
        Dim exWorkBook As Microsoft.Office.Interop.Excel.Workbook 'Represents a single workbook.
        Dim exWorkSheet As Microsoft.Office.Interop.Excel.Worksheet 'lets you control all aspects of a worksheet

        exApp = New Microsoft.Office.Interop.Excel.Application
        Try
        exWorkBook = exApp.Workbooks.Add
        exWorkSheet = exWorkBook.ActiveSheet
        exWorkSheet.Name = iEntertainmentType.ToString

        ' For any other extension the workbook is filled and saved with nothing, Visible stays
        ' False, and Finally quits Excel.
        Select Case sFileExtension.ToUpper
            Case ".XLS", ".XLSX"
                Dim dcColumn As DataColumn
                Dim drRow As DataRow
                Dim dcAdditionalColumn As DataColumn
                Dim iMasterColumnCount As Integer
                Dim iMasterRowCount As Integer
                For Each dcColumn In dtTableXLS.Columns
                    iMasterColumnCount += 1
                    ' Headers fill row 1; with 2 columns and 3 rows, the headers go to A1:B1 and
                    ' the data to rows 2 to 4.
                    exApp.Cells(1, iMasterColumnCount) = dcColumn.ColumnName
                Next 'dcColumn
                For Each drRow In dtTableXLS.Rows
                    iMasterRowCount += 1 'starting row value is 0
                    iMasterColumnCount = 0
                    For Each dcAdditionalColumn In dtTableXLS.Columns
                        iMasterColumnCount += 1
                        'starting column value is 0
                        exApp.Cells(iMasterRowCount + 1, iMasterColumnCount) = drRow(dcAdditionalColumn.ColumnName)
                        '+ 1 in each row.index to ensure heading are just before this
                    Next 'dcAdditionalColumn
                Next 'drRow

                exWorkSheet.Columns.AutoFit()

                ' After the save the same file is opened again, and making Excel visible keeps it
                ' running for the user.
                exWorkBook.SaveAs(sFilePath)
                exApp.Workbooks.Open(sFilePath)

                ' The saved workbook is left open in Excel for the user.
                exApp.Visible = True
        End Select
        Finally
                ' Excel is quit only when it was never shown; the COM references are always
                ' released, so no hidden instance is left behind.
                If Not exApp.Visible Then exApp.Quit()

                BLDisposer.ReleaseObject(exApp)
                BLDisposer.ReleaseObject(exWorkBook)
                BLDisposer.ReleaseObject(exWorkSheet)
        End Try

    End Sub

    Public Sub LogErrorToDB(ByVal ex As Exception, ByVal sInitiatorMethod As String, ByVal sExceptionSource As String, ByVal sNotesComments As String)
        Dim sSQL As String

        Try
            sSQL = "INSERT INTO ErrorLogMain ("
            sSQL += "ErrInitiator, ErrSource, ErrMessage, ErrTargetSite, ErrDescription, ErrStackTrace, ErrComments"
            ' Each value goes through ULConverter.CleanSQL before it is embedded; the comments are
            ' cut to their first 1000 characters, and ErrDescription takes ex.ToString, which
            ' holds the message and the stack trace.
            sSQL += ") VALUES ('" + ULConverter.CleanSQL(sInitiatorMethod) + "', '" + ULConverter.CleanSQL(sExceptionSource) + "', '" + ULConverter.CleanSQL(ex.Message) + "', '" + ULConverter.CleanSQL(ex.TargetSite.ToString) + "', '" + ULConverter.CleanSQL(ex.ToString) + "', '" + ULConverter.CleanSQL(ex.StackTrace) + "', '" + ULConverter.CleanSQL(Strings.Left(sNotesComments, 1000)) + "')"
            ' Runs without confirmation, so logging shows no message box.
            ExecuteTransactSQL(sSQL, eTransactSQL.Insert)

        Finally
            sSQL = Nothing
        End Try
    End Sub

    Public Sub WatchlistAdd(ByVal sEntertainmentMainPKey As String)
        Dim sSQL As String
        Dim dtWatchlistedMuvee As New DataTable
        Dim oDLReader As DLReader

        oDLReader = New DLReader("DLWriter")
        Try
            ' Looks for an existing watchlist entry for this key with Seen = 2; doubled single
            ' quotes keep the key inside the string literal.
            oDLReader.ExecuteSQL("SELECT * FROM WatchlistView WHERE EntertainmentMainPKey = '" + Replace(sEntertainmentMainPKey, "'", "''") + "' AND Seen = 2 ORDER BY DateAdded DESC", dtWatchlistedMuvee, "Target")
            If dtWatchlistedMuvee.Rows.Count = 0 Then
                ' Style 110 of convert stores DateAdded as an mm-dd-yyyy text with no time part.
                sSQL = "INSERT INTO WatchlistMain(EntertainmentMainPKey, DateAdded) VALUES('" + Replace(sEntertainmentMainPKey, "'", "''") + "', convert(varchar,current_timestamp,110))"
            End If

            ' When a row was found, sSQL stays Nothing and the insert runs only if IsEmpty reports
            ' it set.
            If Not IsEmpty(sSQL) Then
                ExecuteTransactSQL(sSQL, eTransactSQL.Insert)
            End If

        Finally
            sSQL = Nothing
            oDLReader = Nothing
            dtWatchlistedMuvee = Nothing
        End Try

    End Sub

    Public Sub WatchlistUpdateToDB(ByVal sCSVFullPath As String)
        Dim oDLMain As DLMain
        Dim oDLReader As DLReader
        Dim sSQL As String
        Dim dtEntireDB As New DataTable
        Dim iRowCount As Integer

        Try
            oDLMain = New DLMain
            oDLReader = New DLReader("DLWriter")
            ' DLReader fills dtEntireDB from the CSV; the loop below needs its rating, own-rating
            ' and code columns under the names used there.
            oDLReader.ReadWatchlistCSV(sCSVFullPath, dtEntireDB)

            For Each drMovie As DataRow In dtEntireDB.Rows
                ' Only rows whose code matches and whose stored rating differs from the CSV are
                ' changed, so rerunning the same file changes nothing.
                sSQL = "UPDATE EntertainmentMain SET" + " IMDbRating='" + drMovie.Item("IMDb Rating").ToString.Replace("'", "''") + "', CustomRating='" + drMovie.Item("You rated").ToString.Replace("'", "''") + "' WHERE IMDbCode='" + drMovie.Item("const").ToString.Replace("'", "''") + "' AND IMDbRating <> '" + drMovie.Item("IMDb Rating").ToString.Replace("'", "''") + "'"
                ExecuteTransactSQL(sSQL, eTransactSQL.Update)
                iRowCount += 1
                sSQL = Nothing
            Next 'drMovie
            ' iRowCount counts CSV rows sent, not rows changed, because the return of
            ' ExecuteTransactSQL is not kept; 50 CSV rows with 3 changes still report 50.
            MsgBox(CStr(iRowCount) + " records updated successfully..", , "IMD Watchlist update")
        Finally
            oDLMain = Nothing
            oDLReader = Nothing
            sSQL = Nothing
            dtEntireDB = Nothing
        End Try
    End Sub

    Public Sub WriteFileToDB(ByVal sFullFilePath As String)
        Dim fsExportFile As IO.FileStream       ' Reads a sequence of bytes or a block of bytes from a stream.
        Dim bytesRead As Integer
        Dim bExportData() As Byte   ' Hold the read binary data return.
        Dim DataLength As Long    ' For storing the file length.
        Dim fiFileInfo As System.IO.FileInfo  'Provides instance methods / properties for creating, copying, deleting moving, opening files, apart from supporting creation of filestreams etc

        Try
            fiFileInfo = New System.IO.FileInfo(sFullFilePath)
            DataLength = fiFileInfo.Length
            fsExportFile = New IO.FileStream(sFullFilePath, IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.Read)
            ReDim bExportData(CInt(DataLength) - 1)   ' Declare given size of bytes to the buffer.
            bytesRead = fsExportFile.Read(bExportData, 0, CInt(DataLength))    ' Transfer file stream into buffer.

        Finally
            If fsExportFile IsNot Nothing Then fsExportFile.Close()
            fiFileInfo = Nothing
            DataLength = Nothing
            fsExportFile = Nothing
            bExportData = Nothing
            bytesRead = Nothing
        End Try
    End Sub

    Public Sub IncrementLoginCount(ByVal pkUserMainPKey As Integer)
        ' The increment happens in SQL, so the count is read and raised in one statement.
        ExecuteTransactSQL("UPDATE UserMain SET LoginCount = LoginCount + 1 WHERE PKey = '" + CStr(pkUserMainPKey) + "'", eTransactSQL.Update)
    End Sub

    Public Function ResetUser(ByVal sDefaultPswd As String, ByVal dtPasswordRetrieval As DataTable) As Integer
        Dim iAffectedRows As Integer
        Dim cmd As SqlClient.SqlCommand

        Try
            cmd = New SqlClient.SqlCommand("UPDATE UserMain SET UserPassword = @UserPassword WHERE PKey = @PKey", Me.con)
            cmd.Parameters.AddWithValue("@UserPassword", sDefaultPswd)
            ' Only the first row's PKey is used; an empty table throws before any update runs.
            cmd.Parameters.AddWithValue("@PKey", CInt(dtPasswordRetrieval.Rows(0)("PKey")))
            iAffectedRows = cmd.ExecuteNonQuery()
            ' Finally clears the local after Return has taken its value, so the caller still gets
            ' the row count.
            Return iAffectedRows
        Finally
            iAffectedRows = Nothing
        End Try
    End Function

    Public Sub CancelDefaultPasswordChange(ByVal sUserName As String)
        Dim oDLReader As DLReader
        Dim oDLSettings As DLSettings
        Dim dtUserDetails As New DataTable
        oDLReader = New DLReader("DLWriter")
        Dim iNeedsPswdChange As Integer
        Dim oDTAllowedSkips As DataTable = Nothing
        oDLSettings = New DLSettings(oDTAllowedSkips)
        ' The allowed number of skips is read before the Try, and CInt throws if the setting is
        ' not numeric.
        iNeedsPswdChange = CInt(oDLSettings.FetchOneSetting("UserMgmt", "AllowedChngDefSkips", ""))
        Try
            ' Users whose NeedsPswdChng already equals the limit are filtered out; with a limit of
            ' 3 the counter goes 0, 1, 2, 3, and then no more skips are recorded.
            oDLReader.FetchUserDetails(sUserName, dtUserDetails, "NeedsPswdChng <> " + iNeedsPswdChange.ToString, "UserName ASC")
            If dtUserDetails.Rows.Count Then
                ' The first matching user is raised by one, and deleted users, with status 'd',
                ' are left unchanged.
                ExecuteTransactSQL("UPDATE UserMain SET NeedsPswdChng = NeedsPswdChng + 1 WHERE PKey ='" + CStr(dtUserDetails.Rows.Item(0).Item("PKey")) + "' AND Status <> 'd'", eTransactSQL.Update)
            End If
        Finally
            dtUserDetails = Nothing
            oDLReader = Nothing
            oDLSettings = Nothing
            iNeedsPswdChange = Nothing
        End Try

    End Sub

    Public Sub ChangeDefaultPassword(ByVal sUserName As String)
        Dim oDLReader As DLReader
        Dim dtUserDetails As New DataTable

        oDLReader = New DLReader("DLWriter")
        Try
            oDLReader.FetchUserDetails(sUserName, dtUserDetails, "", "UserName ASC")
            ' Sets the skip counter back to 0; the first row is assumed to exist, so an unknown
            ' user name throws here.
            ExecuteTransactSQL("UPDATE UserMain SET NeedsPswdChng = 0 WHERE PKey ='" + CStr(dtUserDetails.Rows.Item(0).Item("PKey")) + "' AND Status <> 'd'", eTransactSQL.Update)
        Finally
            oDLReader = Nothing
        End Try
    End Sub

    Public Sub RegisterUser(ByVal sUserName As String, ByVal sPassword As String, ByVal sSecQues As String, ByVal sSecAns As String)
        Dim sSQL As String
        Dim cmd As SqlClient.SqlCommand
        Try
            sSQL = "INSERT INTO UserMain (UserName, UserPassword, SecQues, SecAns, ApprovalState) VALUES (@UserName, @UserPassword, @SecQues, @SecAns, @ApprovalState)"
            cmd = New SqlClient.SqlCommand(sSQL, Me.con)
            cmd.Parameters.AddWithValue("@UserName", sUserName)
            cmd.Parameters.AddWithValue("@UserPassword", sPassword)
            cmd.Parameters.AddWithValue("@SecQues", sSecQues)
            cmd.Parameters.AddWithValue("@SecAns", sSecAns)
            ' The approval state is stored as the enum name, so new users start as "Pending".
            cmd.Parameters.AddWithValue("@ApprovalState", eApprovalType.Pending.ToString)
            cmd.ExecuteNonQuery()
        Finally
            sSQL = Nothing
        End Try
    End Sub

End Class
