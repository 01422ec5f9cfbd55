Imports System.IO
Imports System.Data.SqlClient

' J18 DataAccessLayer and J17 SLMain, through the SQL Server stand-in on a fresh database.
Public Class DataAccessTests

    Friend Shared Function AddTitle(ByVal sTitle As String, ByVal sDirector As String, ByVal sVolume As String, ByVal sCollection As String, _
                                    Optional ByVal iYear As Integer = 2000, Optional ByVal sIMDbCode As String = "", Optional ByVal iType As Integer = 0) As Integer
        Dim oWriter As New DLWriter("Tests")
        Dim oReader As New DLReader("Tests")
        For Each sTable As String In {"Volume", "Collection"}
            Dim sName As String = If(sTable = "Volume", sVolume, sCollection)
            If oReader.ExecuteSQL("SELECT COUNT(*) AS N FROM " & sTable & "Main WHERE " & sTable & " = '" & sName & "'")("N") = 0 Then
                oWriter.ExecuteTransactSQL("INSERT INTO " & sTable & "Main (" & sTable & ", Description) VALUES ('" & sName & "', '')", DLWriter.eTransactSQL.Insert)
            End If
        Next
        oWriter.ExecuteTransactSQL("INSERT INTO EntertainmentMain (EntertainmentType, SerialNo, Title, Director, Year, RunTime, IMDbCode, IMDbRating, CustomRating, IMDbLink, Seen, Plot, VolumeMainPKey, CollectionMainPKey) " & _
            "SELECT " & iType & ", COALESCE(MAX(SerialNo), 0) + 1, '" & sTitle & "', '" & sDirector & "', " & iYear & ", 100, '" & sIMDbCode & "', 7.5, 7, 'http://www.imdb.com/title/" & sIMDbCode & "', 0, 'Plot of " & sTitle & "', " & _
            "(SELECT PKey FROM VolumeMain WHERE Volume = '" & sVolume & "'), (SELECT PKey FROM CollectionMain WHERE Collection = '" & sCollection & "') FROM EntertainmentMain", DLWriter.eTransactSQL.Insert)
        Return oReader.ExecuteSQL("SELECT MAX(PKey) AS PKey FROM EntertainmentMain")("PKey")
    End Function

    <Fact>
    Public Sub SettingsComeFromTheDatabase()
        Dim oSettings As New DLSettings(Nothing)
        Dim dtAll As DataTable = oSettings.FetchAllSettings()
        Assert.True(dtAll.Rows.Count > 30)
        Assert.Equal("jpg", DLSettings.FetchOneSetting(dtAll, "Poster", "Extension"))
        Assert.Equal("2", oSettings.FetchSettings("PswdMgmt", "EncryptionLevel", "", DLSettings.eSettingsReturnType.Value))
        Assert.Null(DLSettings.FetchOneSetting(dtAll, "Poster", "Missing"))
    End Sub

    <Fact>
    Public Sub StandInAnswersAsSqlServer()
        Dim oReader As New DLReader("Tests")
        Dim oWriter As New DLWriter("Tests")
        oWriter.ExecuteTransactSQL("CREATE TABLE TypesCheck (PKey int, Name nvarchar(20), Flag bit, Score float, Added datetime)", DLWriter.eTransactSQL.Insert)
        Dim con As SqlConnection = Nothing
        Call New DLConnector().CreateConnection(con, "Tests", "")
        Dim cmd As New SqlCommand("INSERT INTO TypesCheck VALUES (@PKey, @Name, @Flag, @Score, @Added)", con)
        cmd.Parameters.AddWithValue("@PKey", 1) : cmd.Parameters.AddWithValue("@Name", "O'Neil") : cmd.Parameters.AddWithValue("@Flag", True)
        cmd.Parameters.AddWithValue("@Score", 7.5) : cmd.Parameters.AddWithValue("@Added", New DateTime(2026, 12, 14, 10, 30, 0))
        Assert.Equal(1, cmd.ExecuteNonQuery())
        Dim dt As New DataTable
        oReader.ExecuteSQL("SELECT *, CONVERT(varchar, Added, 106) AS D106, CONVERT(varchar, Added, 110) AS D110, SOUNDEX(Name) AS S FROM TypesCheck WHERE Name = 'o''neil'", dt)
        Assert.Equal(GetType(Integer), dt.Columns("PKey").DataType)
        Assert.Equal(GetType(Boolean), dt.Columns("Flag").DataType)
        Assert.Equal(GetType(Double), dt.Columns("Score").DataType)
        Assert.Equal(New DateTime(2026, 12, 14, 10, 30, 0), dt.Rows(0)("Added"))
        Assert.Equal("14 Dec 2026", dt.Rows(0)("D106"))
        Assert.Equal("12-14-2026", dt.Rows(0)("D110"))
        Assert.Equal("O540", dt.Rows(0)("S"))
        Assert.Equal(1, oWriter.ExecuteTransactSQL("UPDATE TypesCheck SET Score = 8 WHERE PKey = 1", DLWriter.eTransactSQL.Update))
        Assert.Throws(Of SqlException)(Sub() oWriter.ExecuteTransactSQL("UPDATE NoSuchTable SET X = 1", DLWriter.eTransactSQL.Update))
    End Sub

    <Fact>
    Public Sub LookupListsKeywordsAndSerials()
        AddTitle("Lookup One", "Ann Lee", "Lookup Volume", "Lookup Collection")
        Dim oReader As New DLReader("Tests")
        Dim dt As New DataTable
        oReader.FetchVolumes(dt)
        Assert.Single(dt.Select("Volume = 'Lookup Volume'"))
        dt = New DataTable
        oReader.FetchKeyword(dt, "Title", "Lookup")
        Assert.Equal("Lookup One", dt.Rows(0)("Title"))
        dt = New DataTable
        oReader.FetchKeyword(dt, "Seen")
        Assert.Equal("No", dt.Rows(0)("Seen"))
        Dim iSerial As Integer = oReader.FetchNextSerial(eEntertainmentType.Muvee)
        Assert.Equal(oReader.ExecuteSQL("SELECT MAX(SerialNo) AS S FROM MuveeDetailsView")("S") + 1, iSerial)
        Assert.Equal(oReader.ExecuteSQL("SELECT MAX(PKey) AS P FROM EntertainmentMain")("P") + 1, oReader.FetchNextIdentity("EntertainmentMain"))
        oReader.FetchPeople(dt)
        Assert.Equal(0, dt.Rows.Count)
        oReader.FetchUserDetails("ADMIN", dt, "")
        Assert.Equal("Admin", dt.Rows(0)("ApprovalState"))
    End Sub

    <Fact>
    Public Sub WatchlistAddsOnceWhilePending()
        Dim iPKey As Integer = AddTitle("Watch Me", "Bo Ray", "Watch Volume", "Watch Collection")
        Dim oWriter As New DLWriter("Tests")
        oWriter.WatchlistAdd(iPKey.ToString)
        oWriter.WatchlistAdd(iPKey.ToString)
        Dim dt As New DataTable
        Dim sSQL As String = New DLReader("Tests").FetchWatchlist(dt, iPKey.ToString)
        Assert.Contains("WatchlistMain", sSQL)
        Assert.Equal(1, dt.Rows.Count)
        Assert.Equal("--", dt.Rows(0)("DateWatched"))
        Assert.Equal(Today.ToString("dd MMM yyyy", Globalization.CultureInfo.InvariantCulture), dt.Rows(0)("DateAdded"))
    End Sub

    <Fact>
    Public Sub WatchlistCsvChangesOnlyDifferingRatings()
        AddTitle("Rated Same", "Cy Dee", "Csv Volume", "Csv Collection", 2001, "tt0000001")
        AddTitle("Rated New", "Cy Dee", "Csv Volume", "Csv Collection", 2002, "tt0000002")
        Dim sPath As String = Path.GetTempFileName()
        File.WriteAllText(sPath, DLMain.sWatchlistColumns & vbLf & "tt0000001,5,7.5,10" & vbLf & "tt0000002,9,8.1,10" & vbLf)
        Dim lstShown As List(Of String) = DialogCloser.Run(Sub() Call New DLWriter("Tests").WatchlistUpdateToDB(sPath))
        Assert.Contains("2 records updated successfully..", lstShown(0))
        Dim oReader As New DLReader("Tests")
        Assert.Equal(7.0, oReader.ExecuteSQL("SELECT CustomRating FROM EntertainmentMain WHERE IMDbCode = 'tt0000001'")("CustomRating"))
        Assert.Equal(9.0, oReader.ExecuteSQL("SELECT CustomRating FROM EntertainmentMain WHERE IMDbCode = 'tt0000002'")("CustomRating"))
        Assert.Equal(8.1, oReader.ExecuteSQL("SELECT IMDbRating FROM EntertainmentMain WHERE IMDbCode = 'tt0000002'")("IMDbRating"))
    End Sub

    <Fact>
    Public Sub ErrorLogRowAndLoginCount()
        Dim oWriter As New DLWriter("Tests")
        Dim oReader As New DLReader("Tests")
        Dim iBefore As Integer = oReader.ExecuteSQL("SELECT COUNT(*) AS N FROM ErrorLogMain")("N")
        Try
            Throw New InvalidOperationException("It's broken")
        Catch ex As Exception
            oWriter.LogErrorToDB(ex, "Tests.Initiator", "Tests.Source", "notes")
        End Try
        Assert.Equal(iBefore + 1, oReader.ExecuteSQL("SELECT COUNT(*) AS N FROM ErrorLogMain")("N"))
        Assert.Equal("It's broken", oReader.ExecuteSQL("SELECT ErrMessage FROM ErrorLogMain ORDER BY PKey DESC")("ErrMessage"))
        Dim iCount As Integer = oReader.ExecuteSQL("SELECT LoginCount FROM UserMain WHERE PKey = 1")("LoginCount")
        oWriter.IncrementLoginCount(1)
        Assert.Equal(iCount + 1, oReader.ExecuteSQL("SELECT LoginCount FROM UserMain WHERE PKey = 1")("LoginCount"))
    End Sub

    <Fact>
    Public Sub DLMainHelpers()
        Dim oMain As New DLMain
        Dim sList As String = "a;b,c"
        Dim arrReplacements(,) As String = {{";", ","}}
        oMain.CreateCSVList(sList, arrReplacements)
        Assert.Equal("'a','b','c'", sList)
        Assert.Equal("MuveeDetailsView", DLMain.FetchDBViewName(eEntertainmentType.Muvee))
        Assert.Equal("SeriesDetailsView", DLMain.FetchDBViewName(eEntertainmentType.TVSeries))
        Assert.Equal(IO.Path.Combine("img", "DefaultPoster.jpg"), DLMain.CreatePosterPath(Nothing, "NoSuchPoster"))
        Assert.Equal(Today.AddDays(-1), oMain.FormatRelativeDates(DLMain.eRelativeDate.Yesterday).Date)
    End Sub

    <Fact>
    Public Sub ReadCsvRestoresEncodedCommas()
        Dim sPath As String = Path.GetTempFileName()
        File.WriteAllText(sPath, "Title,Year" & vbLf & "Lock`_` Stock,1998" & vbLf)
        Dim dt As DataTable = Nothing
        Call New DLReader("Tests").ReadCSV(sPath, dt)
        Assert.Equal("Lock, Stock", dt.Rows(0)("Title"))
    End Sub

    <Fact>
    Public Sub EncryptorRoundTripsWithTheSettingsKey()
        Dim oMain As New SecurityManagementLayer.SLMain
        Assert.Equal("DmVX0fSdcxnzV3jU9upMKMBNJIDQTBTZ+43vrhaccJA=", oMain.Encryptor("Admin#2026"))
        Assert.Equal("Admin#2026", oMain.Decryptor(oMain.Encryptor("Admin#2026")))
    End Sub

End Class
