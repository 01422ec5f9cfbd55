Option Explicit On

Imports System.Data.SqlClient
Imports System.IO
Imports UniversalLayer.ULConverter
Imports UniversalLayer.ULMain
Imports BusinessLogicLayer.BLMain
Imports UniversalLayer.ULDataHandler


''' <summary>
''' DLReader runs all its reads on one SqlConnection per instance, which the constructor opens.
''' Every query method funnels through the ExecuteSQL overload that fills a DataTable through a
''' SqlDataAdapter. The lookup Fetch methods skip rows whose Status is 'd' and hand their result
''' back through a ByRef DataTable.
''' </summary>
Public Class DLReader

    ''' <summary>
    ''' The connection shared by all queries of this instance. DLConnector.CreateConnection takes it
    ''' ByRef, assigns a new SqlConnection to it and opens it.
    ''' </summary>
    Dim con As SqlConnection
    Public Sub New(ByVal sMSG As String)
        Dim oDLConnector As DLConnector
        Try
            oDLConnector = New DLConnector
            ' An empty connection string is passed, so DLConnector's IsEmpty check decides whether
            ' the configured setting whose name ends in constrMovieMgr is used instead; the
            ' connection is open when the constructor returns.
            oDLConnector.CreateConnection(con, sMSG, "")

        Finally
            oDLConnector = Nothing
        End Try
    End Sub

    Public Function ParseXML(ByVal sPath As String) As DataSet
        Dim ds As New DataSet
        Return ds
    End Function

    ''' <summary>
    ''' Returns the value the table's next identity insert would get, computed as IDENT_CURRENT plus
    ''' IDENT_INCR; a current value of 41 with an increment of 1 gives 42. When IDENT_CURRENT is
    ''' NULL, the WHERE clause yields no row and the method returns 0.
    ''' </summary>
    Public Function FetchNextIdentity(ByVal sTableName As String) As Int32
        Dim dt As DataTable
        Try
            dt = New DataTable
            ' Doubling single quotes keeps the name inside the quoted literals, so a'b becomes
            ' a''b.
            Dim sSafeTableName As String = Strings.Replace(sTableName, "'", "''")
            ExecuteSQL("SELECT IDENT_CURRENT('" & sSafeTableName & "') + IDENT_INCR('" & sSafeTableName & "') AS NextIdentity WHERE IDENT_CURRENT('" & sSafeTableName & "') IS NOT NULL", dt, sTableName & "_Identity")
            If dt.Rows.Count = 1 Then
                ' IDENT_CURRENT returns a numeric value, so the sum is narrowed to Int32 by
                ' implicit conversion on return.
                Return dt.Rows(0).Item("NextIdentity")
            Else
                Return 0
            End If

        Finally
            dt = Nothing
        End Try
    End Function

    ''' <summary>
    ''' The next serial is one more than the highest SerialNo in the type's details view, and
    ''' COALESCE makes an empty view give 1. The view name is the enum member's name with "TV"
    ''' removed plus DetailsView, so a member named TVSeries would read SeriesDetailsView.
    ''' </summary>
    Public Function FetchNextSerial(ByVal iEntertainmentType As UniversalLayer.eEntertainmentType) As Int32

        ' Replace removes every occurrence of "TV" in the name, not only a leading one.
        Dim drSerialNo As DataRow = ExecuteSQL("SELECT COALESCE(MAX(SerialNo), 0) + 1 AS SerialNo FROM " & iEntertainmentType.ToString.Replace("TV", "") & "DetailsView")
        Return drSerialNo.Item("SerialNo")

    End Function

    ''' <summary>
    ''' Only the first row of the result is returned, and a query with no rows makes Rows(0) throw.
    ''' This overload suits aggregate queries such as FetchNextSerial's, which yield exactly one
    ''' row.
    ''' </summary>
    Public Function ExecuteSQL(ByVal sSQL As String) As DataRow

        Dim dtResult As New DataTable
        Try
            ExecuteSQL(sSQL, dtResult, "Results")
            Return dtResult.Rows(0)
        Finally
            dtResult = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Fills a fresh DataSet under sTableName and then points dtTarget at that DataSet's table. The
    ''' caller therefore receives a new DataTable object rather than rows added to the one it passed
    ''' in. Fill leaves an already open connection open.
    ''' </summary>
    Public Sub ExecuteSQL(ByVal sSQL As String, ByRef dtTarget As DataTable, Optional ByVal sTableName As String = "Target")
        Dim da As SqlDataAdapter
        Dim ds As DataSet
        Try
            da = New SqlDataAdapter(sSQL, con)
            ds = New DataSet
            da.Fill(ds, sTableName)

            If IsEmpty(dtTarget) Then dtTarget = New DataTable
            ' The table is looked up by the same name given to Fill, so the two must match.
            dtTarget = ds.Tables(sTableName)

        Finally
            da = Nothing
            ds = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Maps a display category to its column name case-insensitively and also writes the result
    ''' back through the ByRef argument. "alternate title" becomes ALTERNATETITLE, "Discs" becomes
    ''' nDiscs and "Number" becomes SerialNo; any other value comes back unchanged, with its
    ''' original casing.
    ''' </summary>
    Public Function FormatDBAttribute(ByRef sCategory As String) As String
        Select Case sCategory.ToUpper
            Case "Alternate Title".ToUpper
                sCategory = "Alternate Title".Replace(" ", "").ToUpper
            Case "Discs".ToUpper
                sCategory = "nDiscs"
            Case "Number".ToUpper
                sCategory = "SerialNo"
            Case Else
                sCategory = sCategory
        End Select
        Return sCategory
    End Function

    Public Sub ExecuteView(ByVal sViewName As String, ByRef dtTarget As DataTable, Optional ByVal sCondition As String = "")

    End Sub

    Public Sub ExecuteSP(ByVal sStoreProcName As String, ByRef dtTarget As DataTable, ByVal sParam() As String)

        Dim da As New SqlDataAdapter("exec sp_SearchMuvee 'title','cast',''", con)
        Dim dt As New DataTable
        da.Fill(dt)

    End Sub

    ''' <summary>
    ''' The file's first line gives the column names, and each later line becomes one row with its
    ''' cells assigned left to right. Because plain commas always split cells, the token `_` is
    ''' turned back into a comma. A line with more cells than the header throws once its index
    ''' passes the last column; a line with fewer leaves the remaining fields null.
    ''' </summary>
    Public Sub ReadCSV(ByVal sFullFilePath As String, ByRef dtTableCSV As DataTable, Optional ByVal sTableName As String = "CSV")
        Dim sr As StreamReader = New StreamReader(sFullFilePath)
        ' The table is created and named before anything is read, so an empty file still gives an
        ' empty table named sTableName.
        dtTableCSV = New DataTable
        dtTableCSV.TableName = sTableName

        Try
            Dim sLine As String = sr.ReadLine
            ' Exit Sub inside the Try still runs the Finally block, so the reader is closed for an
            ' empty file too.
            If sLine Is Nothing Then Exit Sub
            ' Header cells are not trimmed, so surrounding spaces stay part of a column name, and
            ' a repeated header name makes Columns.Add throw.
            For Each sCell As String In sLine.Split(",")
                dtTableCSV.Columns.Add(sCell)
            Next

            Do While Not sr.EndOfStream
                Dim drNew As DataRow = dtTableCSV.NewRow
                Dim iColumnIndex As Int32 = 0
                For Each sCell As String In sr.ReadLine.Split(",")
                    ' A cell written as a`_`b is stored as a,b.
                    drNew(dtTableCSV.Columns(iColumnIndex)) = sCell.Replace("`_`", ",")
                    iColumnIndex += 1
                Next
                dtTableCSV.Rows.Add(drNew)
                drNew = Nothing
            Loop
        Finally
            sr.Close()
            sr = Nothing
        End Try

    End Sub

    Public Sub ReadXML(ByVal sXMLPath As String, ByRef dtTableXML As DataTable)

    End Sub

    Public Sub ReadXLS(ByVal sXLSPath As String, ByRef dtTableXLS As DataTable)

    End Sub

    ''' <summary>
    ''' Builds one of three queries over MuveeDetailsView. A category found in DLMain's
    ''' sFieldsBinary returns its distinct values mapped by CASE from the BoolText spelling to the
    ''' FullText spelling of true and false. Otherwise, with a keyword, it returns distinct values
    ''' that begin with the keyword. With neither, WHERE (0=1) returns no rows but still gives a
    ''' table with the category column.
    ''' </summary>
    Public Sub FetchKeyword(ByRef dtKeywords As DataTable, Optional ByVal sCategory As String = "Title", Optional ByVal sKeyword As String = "")
        Dim oDLMain As New DLMain
        Dim sSQL As String
        Try

            ' InStr returns a 1-based position, so > 0 means sCategory occurs anywhere inside the
            ' sFieldsBinary string. And evaluates both operands.
            If InStr(oDLMain.sFieldsBinary, sCategory) > 0 And Not IsEmpty(sCategory) Then
                sSQL = "SELECT DISTINCT CASE " & sCategory & _
                                                    " WHEN '" & ConvertBoolToString(True, eBooleanStyle.BoolText) & "' THEN '" & ConvertBoolToString(True, eBooleanStyle.FullText) & "'" & _
                                                    " WHEN '" & ConvertBoolToString(False, eBooleanStyle.BoolText) & "' THEN '" & ConvertBoolToString(False, eBooleanStyle.FullText) & "'" & _
                                                    " END AS " & sCategory & _
                                                    " FROM MuveeDetailsView WHERE Status<>'d' ORDER BY 1 DESC"

            ElseIf Not IsEmpty(sKeyword) Then
                ' The keyword's quotes are doubled and a % is appended, so "Star" matches every
                ' value that begins with Star. ORDER BY 1 sorts on the single selected column.
                sSQL = "SELECT DISTINCT " & IIf(Not IsEmpty(sCategory), sCategory, "1").ToString & " AS " & sCategory & " FROM MuveeDetailsView WHERE " & sCategory & " like '" & Strings.Replace(sKeyword, "'", "''") & "%' AND Status<>'d' ORDER BY 1"
            Else
                sSQL = "SELECT DISTINCT " & IIf(Not IsEmpty(sCategory), sCategory, "1").ToString & " AS " & sCategory & " FROM MuveeDetailsView WHERE (0=1)"
            End If

            ExecuteSQL(sSQL, dtKeywords, "Keyword" & sCategory)

        Finally
            sSQL = Nothing
            oDLMain = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Each lookup Fetch method from here to FetchSeriesParent follows one pattern. The condition
    ''' is trimmed, replaced by (1=1) when IsEmpty rejects it so the WHERE still parses, and passed
    ''' to CleanSQL. It is then appended after Status&lt;&gt;'d' with AND, and the rows are sorted
    ''' by the name column. Passing Nothing explicitly makes Trim throw before the default applies.
    ''' </summary>
    Public Sub FetchPeople(ByRef dtPeople As DataTable, Optional ByVal sCondition As String = "")

        sCondition = sCondition.Trim

        Dim oDLMain As New DLMain
        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"

            CleanSQL(sCondition)
            Dim sSQL As String = "SELECT PKey, Name FROM PeopleMain WHERE Status<>'d' and " & sCondition & " ORDER BY Name ASC"
            ExecuteSQL(sSQL, dtPeople, "People")

        Finally
            oDLMain = Nothing
        End Try
    End Sub

    Public Sub FetchVolumes(ByRef dtVolume As DataTable, Optional ByVal sCondition As String = "")

        sCondition = sCondition.Trim

        Dim oDLMain As New DLMain
        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"

            CleanSQL(sCondition)

            Dim sSQL As String = "SELECT PKey, Volume, Description FROM VolumeMain WHERE Status<>'d' and " & sCondition & " ORDER BY Volume ASC"
            ExecuteSQL(sSQL, dtVolume, "Volume")

        Finally
            oDLMain = Nothing
        End Try
    End Sub


    Public Sub FetchCollections(ByRef dtCollection As DataTable, Optional ByVal sCondition As String = "")

        sCondition = sCondition.Trim

        Dim oDLMain As New DLMain
        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"

            CleanSQL(sCondition)

            Dim sSQL As String = "SELECT PKey, Collection, Description FROM CollectionMain WHERE Status<>'d' and " & sCondition & " ORDER BY Collection ASC"
            ExecuteSQL(sSQL, dtCollection, "Collection")

        Finally
            oDLMain = Nothing
        End Try
    End Sub


    Public Sub FetchConditions(ByRef dtCondition As DataTable, Optional ByVal sCondition As String = "")

        sCondition = sCondition.Trim

        Dim oDLMain As New DLMain
        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"

            CleanSQL(sCondition)

            Dim sSQL As String = "SELECT PKey, Condition, Description FROM CondMain WHERE Status<>'d' and " & sCondition & " ORDER BY Condition ASC"
            ExecuteSQL(sSQL, dtCondition, "Condition")

        Finally
            oDLMain = Nothing
        End Try
    End Sub

    Public Sub FetchMedia(ByRef dtMedia As DataTable, Optional ByVal sCondition As String = "")

        sCondition = sCondition.Trim

        Dim oDLMain As New DLMain
        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"

            CleanSQL(sCondition)

            Dim sSQL As String = "SELECT PKey, Medium, Description FROM MediumMain WHERE Status<>'d' and " & sCondition & " ORDER BY Medium ASC"
            ExecuteSQL(sSQL, dtMedia, "Medium")

        Finally
            oDLMain = Nothing
        End Try
    End Sub

    Public Sub FetchDvdRegions(ByRef dtRegion As DataTable, Optional ByVal sCondition As String = "")

        sCondition = sCondition.Trim

        Dim oDLMain As New DLMain
        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"

            CleanSQL(sCondition)

            Dim sSQL As String = "SELECT PKey, Region, Description FROM RegionMain WHERE Status<>'d' and " & sCondition & " ORDER BY Region ASC"
            ExecuteSQL(sSQL, dtRegion, "Region")

        Finally
            oDLMain = Nothing
        End Try
    End Sub

    Public Sub FetchDvdLayers(ByRef dtLayer As DataTable, Optional ByVal sCondition As String = "")

        sCondition = sCondition.Trim

        Dim oDLMain As New DLMain
        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"

            CleanSQL(sCondition)

            Dim sSQL As String = "SELECT PKey, Layer, Description FROM LayerMain WHERE Status<>'d' and " & sCondition & " ORDER BY Layer ASC"
            ExecuteSQL(sSQL, dtLayer, "Layer")

        Finally
            oDLMain = Nothing
        End Try
    End Sub

    Public Sub FetchColours(ByRef dtColour As DataTable, Optional ByVal sCondition As String = "")

        sCondition = sCondition.Trim

        Dim oDLMain As New DLMain
        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"

            CleanSQL(sCondition)

            Dim sSQL As String = "SELECT PKey, Colour, Description FROM ColourMain WHERE Status<>'d' and " & sCondition & " ORDER BY Colour ASC"
            ExecuteSQL(sSQL, dtColour, "Colour")

        Finally
            oDLMain = Nothing
        End Try
    End Sub

    Public Sub FetchVCodecs(ByRef dtVCodec As DataTable, Optional ByVal sCondition As String = "")

        sCondition = sCondition.Trim

        Dim oDLMain As New DLMain
        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"

            CleanSQL(sCondition)

            Dim sSQL As String = "SELECT PKey, VCodec, Description FROM VCodecMain WHERE Status<>'d' and " & sCondition & " ORDER BY VCodec ASC"
            ExecuteSQL(sSQL, dtVCodec, "Colour")

        Finally
            oDLMain = Nothing
        End Try
    End Sub

    Public Sub FetchACodecs(ByRef dtACodec As DataTable, Optional ByVal sCondition As String = "")

        sCondition = sCondition.Trim

        Dim oDLMain As New DLMain
        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"

            CleanSQL(sCondition)

            Dim sSQL As String = "SELECT PKey, ACodec, Description FROM ACodecMain WHERE Status<>'d' and " & sCondition & " ORDER BY ACodec ASC"
            ExecuteSQL(sSQL, dtACodec, "Colour")

        Finally
            oDLMain = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Reads from SeriesDetailsView rather than a Main table and returns each series' own key
    ''' alongside SeriesParentPKey, ordered by SeriesTitle.
    ''' </summary>
    Public Sub FetchSeriesParent(ByRef dtSeriesParent As DataTable, Optional ByVal sCondition As String = "")

        sCondition = sCondition.Trim

        Dim oDLMain As New DLMain
        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"

            CleanSQL(sCondition)

            Dim sSQL As String = "SELECT PKey, SeriesParentPKey, SeriesID, SeriesTitle FROM SeriesDetailsView WHERE Status<>'d' and " & sCondition & " ORDER BY SeriesTitle ASC"
            ExecuteSQL(sSQL, dtSeriesParent, "SeriesParent")

        Finally
            oDLMain = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtWatchlist and also returns the SQL it ran. With sPreviewPKey set, rows are limited
    ''' to one entertainment entry; the key is inserted without quotes, so it must be a numeric
    ''' string. Dates use CONVERT style 106 (dd mon yyyy) and NULLs become --. In DateWatched the
    ''' spaces become hyphens, giving dd-mon-yyyy.
    ''' </summary>
    Public Function FetchWatchlist(ByRef dtWatchlist As DataTable, Optional ByVal sPreviewPKey As String = "", Optional ByVal sCondition As String = "", Optional ByVal sSort As String = "DateAdded DESC") As String
        sCondition = sCondition.Trim

        Dim oDLMain As New DLMain
        Dim sSQL As String
        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"
            If IsEmpty(sSort) Then sSort = "DateAdded DESC"
            ' The leading space keeps ORDER BY apart from the condition it is appended to.
            sSort = " " & "ORDER  BY " & sSort

            CleanSQL(sCondition)

            If Not String.IsNullOrEmpty(sPreviewPKey) Then
                sSQL = "SELECT PKey, EntertainmentMainPKey, REPLACE(COALESCE(CONVERT(varchar,WatchlistMain.DateAdded,106),'--'),' ',' ') as DateAdded, REPLACE(COALESCE(CONVERT(varchar,WatchlistMain.DateWatched,106),'--'),' ','-') as DateWatched FROM WatchlistMain WHERE EntertainmentMainPKey=" + sPreviewPKey + " AND " + sCondition + sSort
            Else
                sSQL = "SELECT PKey, EntertainmentMainPKey, REPLACE(COALESCE(CONVERT(varchar,WatchlistMain.DateAdded,106),'--'),' ',' ') as DateAdded, REPLACE(COALESCE(CONVERT(varchar,WatchlistMain.DateWatched,106),'--'),' ','-') as DateWatched FROM WatchlistMain WHERE " + sCondition + sSort
            End If

            ExecuteSQL(sSQL, dtWatchlist, "Watchlist")
            ' Return inside Try still runs the Finally block, but clearing sSQL there does not
            ' change the string already being returned.
            Return sSQL

        Finally
            sSQL = Nothing
            sCondition = Nothing
            oDLMain = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Three overloads read UserDetailsView: rows matching a condition, rows for one user name, or
    ''' rows for one PKey. Each turns an empty condition into (1=1) and an empty sort into UserName
    ''' ASC, except the PKey overload, which falls back to PKey ASC. All three fill a table named
    ''' UserDetails_UserName.
    ''' </summary>
    Public Sub FetchUserDetails(ByRef dtUserDetails As DataTable, ByVal sCondition As String, Optional ByVal sSort As String = "UserName ASC")

        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"
            If IsEmpty(sSort) Then sSort = "UserName ASC"

            If IsEmpty(dtUserDetails) Then dtUserDetails = New DataTable
            ExecuteSQL("SELECT * FROM UserDetailsView WHERE " & sCondition & " ORDER BY " & sSort, dtUserDetails, "UserDetails_UserName")

        Finally
            sCondition = Nothing
            sSort = Nothing
        End Try
    End Sub

    Public Sub FetchUserDetails(ByVal sUserName As String, ByRef dtUserDetails As DataTable, ByVal sCondition As String, Optional ByVal sSort As String = "UserName ASC")

        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"
            If IsEmpty(sSort) Then sSort = "UserName ASC"

            If IsEmpty(dtUserDetails) Then dtUserDetails = New DataTable
            ' Doubling quotes keeps a user name that contains ' inside its string literal.
            ExecuteSQL("SELECT * FROM UserDetailsView WHERE UserName = '" & Strings.Replace(sUserName, "'", "''") & "' AND " & sCondition & " ORDER BY " & sSort, dtUserDetails, "UserDetails_UserName")

        Finally
            sUserName = Nothing
            sCondition = Nothing
            sSort = Nothing
        End Try
    End Sub

    Public Sub FetchUserDetails(ByVal pkUserMainPKey As Int32, ByRef dtUserDetails As DataTable, ByVal sCondition As String, Optional ByVal sSort As String = "UserName ASC")

        Try
            If IsEmpty(sCondition) Then sCondition = "(1=1)"
            If IsEmpty(sSort) Then sSort = "PKey ASC"

            If IsEmpty(dtUserDetails) Then dtUserDetails = New DataTable
            ' The integer key is written inside quotes, so the comparison relies on SQL Server
            ' converting that literal to the column's type.
            ExecuteSQL("SELECT * FROM UserDetailsView WHERE PKey = '" & pkUserMainPKey & "' AND " & sCondition & " ORDER BY " & sSort, dtUserDetails, "UserDetails_UserName")

        Finally
            pkUserMainPKey = Nothing
            sCondition = Nothing
            sSort = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Returns an empty, unnamed table when the file does not exist, and otherwise the parsed CSV
    ''' named Watchlist. Setting dtTable to Nothing in Finally does not affect the reference already
    ''' returned.
    ''' </summary>
    Private Function ReadWatchlistCSV(ByVal sCSVFullPath As String) As DataTable
        Dim dtTable As DataTable
        Try
            dtTable = New DataTable
            If (IsFileExists(sCSVFullPath)) Then ReadCSV(sCSVFullPath, dtTable, "Watchlist")
            Return dtTable

        Finally
            sCSVFullPath = Nothing
            dtTable = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Public form of the private function above; it delivers the table through the ByRef argument.
    ''' </summary>
    Public Sub ReadWatchlistCSV(ByVal sCSVFullPath As String, ByRef dtCSV As DataTable)
        dtCSV = ReadWatchlistCSV(sCSVFullPath)
    End Sub

    Public Function ReadFileFromDB(ByVal sCSVFullPath As String) As DataTable
        Dim dtOutput As DataTable
        Return dtOutput
    End Function

End Class
