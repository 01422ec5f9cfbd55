Imports System.IO
Imports System.Data.SqlClient

' J18 DataAccessLayer and J17 SLMain, through the SQL Server stand-in on a fresh database.
Public Class DataAccessTests

    ' Runs a test's own SQL with its values as the parameters @p0, @p1, ..; the first row, if any.
    Friend Shared Function Query(ByVal sSQL As String, ByVal ParamArray arrValues() As Object) As DataRow
        Dim con As SqlConnection = Nothing
        Dim dt As New DataTable
        ' Each call opens its own connection and closes it in Finally, even if the command fails.
        Call New DLConnector().CreateConnection(con, "Tests", "")
        Try
            Dim cmd As New SqlCommand(sSQL, con)
            For i As Integer = 0 To arrValues.Length - 1
                ' The k-th value becomes @pk, so callers number their placeholders by argument
                ' position, starting at @p0.
                cmd.Parameters.AddWithValue("@p" & i, arrValues(i))
            Next
            Call New SqlDataAdapter(cmd).Fill(dt)
        Finally
            con.Close()
        End Try
        ' An INSERT or UPDATE fills no rows, so such calls get Nothing and callers ignore the
        ' result.
        Return If(dt.Rows.Count > 0, dt.Rows(0), Nothing)
    End Function

    Friend Shared Function AddTitle(ByVal sTitle As String, ByVal sDirector As String, ByVal sVolume As String, ByVal sCollection As String, _
                                    Optional ByVal iYear As Integer = 2000, Optional ByVal sIMDbCode As String = "", Optional ByVal iType As Integer = 0) As Integer
        ' Creates the named volume and collection only when absent, so the name lookups in the
        ' insert below find exactly one PKey each instead of NULL or several.
        For Each sTable As String In {"Volume", "Collection"}
            Dim sName As String = If(sTable = "Volume", sVolume, sCollection)
            If Query("SELECT COUNT(*) AS N FROM " & sTable & "Main WHERE " & sTable & " = @p0", sName)("N") = 0 Then
                Query("INSERT INTO " & sTable & "Main (" & sTable & ", Description) VALUES (@p0, '')", sName)
            End If
        Next
        ' SerialNo is one more than the largest in the whole table, e.g. 12 gives 13, and an empty
        ' table gives COALESCE(NULL, 0) + 1 = 1. Runtime is fixed at 100, IMDb rating at 7.5 and
        ' custom rating at 7, which the CSV test compares against.
        Query("INSERT INTO EntertainmentMain (EntertainmentType, SerialNo, Title, Director, Year, RunTime, IMDbCode, IMDbRating, CustomRating, IMDbLink, Seen, Plot, VolumeMainPKey, CollectionMainPKey) " & _
            "SELECT @p0, COALESCE(MAX(SerialNo), 0) + 1, @p1, @p2, @p3, 100, @p4, 7.5, 7, @p5, 0, @p6, " & _
            "(SELECT PKey FROM VolumeMain WHERE Volume = @p7), (SELECT PKey FROM CollectionMain WHERE Collection = @p8) FROM EntertainmentMain", _
            iType, sTitle, sDirector, iYear, sIMDbCode, "http://www.imdb.com/title/" & sIMDbCode, "Plot of " & sTitle, sVolume, sCollection)
        ' MAX(PKey) is taken as the new row's key, which holds while nothing else inserts between
        ' the two queries.
        Return Query("SELECT MAX(PKey) AS PKey FROM EntertainmentMain")("PKey")
    End Function

    <Fact>
    Public Sub SettingsComeFromTheDatabase()
        Dim oSettings As New DLSettings(Nothing)
        Dim dtAll As DataTable = oSettings.FetchAllSettings()
        Assert.True(dtAll.Rows.Count > 30)
        Assert.Equal("jpg", DLSettings.FetchOneSetting(dtAll, "Poster", "Extension"))
        Assert.Equal("2", oSettings.FetchSettings("PswdMgmt", "EncryptionLevel", "", DLSettings.eSettingsReturnType.Value))
        ' A missing ID yields Nothing rather than an exception.
        Assert.Null(DLSettings.FetchOneSetting(dtAll, "Poster", "Missing"))
        Dim arrPoster As DLSettings() = oSettings.FetchSettings("Poster")
        Assert.Equal("img", arrPoster.Single(Function(o) o.cID = "Path").cDefaultValue)
        Assert.True(arrPoster(0).cPKey > 0)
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
        ' The next serial is the view's largest SerialNo plus one, and the next identity is the
        ' largest PKey plus one.
        Assert.Equal(oReader.ExecuteSQL("SELECT MAX(SerialNo) AS S FROM MuveeDetailsView")("S") + 1, iSerial)
        Assert.Equal(oReader.ExecuteSQL("SELECT MAX(PKey) AS P FROM EntertainmentMain")("P") + 1, oReader.FetchNextIdentity("EntertainmentMain"))
        For Each sSeries As String In {"Zeta Lookup Series", "Alpha Lookup Series"}
            ' AddTitle runs first with type 1 and returns the new PKey, which the UPDATE then tags
            ' with its series title.
            Query("UPDATE EntertainmentMain SET SeriesTitle = @p0 WHERE PKey = @p1", sSeries, AddTitle(sSeries, "Ann Lee", "Lookup Volume", "Lookup Collection", 2000, "", 1))
        Next
        dt = New DataTable
        oReader.FetchSeriesParent(dt)
        ' Zeta is added before Alpha, so the expected order shows that FetchSeriesParent sorts by
        ' SeriesTitle.
        Assert.Equal({"Alpha Lookup Series", "Zeta Lookup Series"}, From drRow In dt.Rows.Cast(Of DataRow) Select sTitle = drRow("SeriesTitle").ToString Where sTitle.EndsWith("Lookup Series"))
        Query("INSERT INTO PeopleMain (Name) VALUES (@p0)", "Lookup Person")
        dt = New DataTable
        oReader.FetchPeople(dt)
        Assert.Single(dt.Select("Name = 'Lookup Person'"))
        oReader.FetchUserDetails("ADMIN", dt, "")
        Assert.Equal("Admin", dt.Rows(0)("ApprovalState"))
    End Sub

    <Fact>
    Public Sub WatchlistCsvChangesOnlyDifferingRatings()
        AddTitle("Rated Same", "Cy Dee", "Csv Volume", "Csv Collection", 2001, "tt0000001")
        AddTitle("Rated New", "Cy Dee", "Csv Volume", "Csv Collection", 2002, "tt0000002")
        Dim sPath As String = Path.GetTempFileName()
        ' Both rows carry the same third field as stored for tt0000001 (7.5) but differ for
        ' tt0000002 (8.1). The asserts show the first title keeps CustomRating 7 despite the 5,
        ' while the second takes 9 and 8.1. The message still reports two records.
        File.WriteAllText(sPath, DLMain.sWatchlistColumns & vbLf & "tt0000001,5,7.5,10" & vbLf & "tt0000002,9,8.1,10" & vbLf)
        ' The returned list holds the text of the dialogs shown during the import, and the first
        ' one is the summary.
        Dim lstShown As List(Of String) = DialogCloser.Run(Sub() Call New DLWriter("Tests").WatchlistUpdateToDB(sPath))
        Assert.Contains("2 records updated successfully..", lstShown(0))
        Assert.Equal(7.0, Query("SELECT CustomRating FROM EntertainmentMain WHERE IMDbCode = @p0", "tt0000001")("CustomRating"))
        Assert.Equal(9.0, Query("SELECT CustomRating FROM EntertainmentMain WHERE IMDbCode = @p0", "tt0000002")("CustomRating"))
        Assert.Equal(8.1, Query("SELECT IMDbRating FROM EntertainmentMain WHERE IMDbCode = @p0", "tt0000002")("IMDbRating"))
    End Sub

    <Fact>
    Public Sub ErrorLogRowAndLoginCount()
        Dim oWriter As New DLWriter("Tests")
        Dim oReader As New DLReader("Tests")
        Dim iBefore As Integer = oReader.ExecuteSQL("SELECT COUNT(*) AS N FROM ErrorLogMain")("N")
        Try
            ' Throwing the exception, rather than only constructing it, gives the logged exception
            ' a real stack.
            Throw New InvalidOperationException("It's broken")
        Catch ex As Exception
            oWriter.LogErrorToDB(ex, "Tests.Initiator", "Tests.Source", "notes")
        End Try
        Assert.Equal(iBefore + 1, oReader.ExecuteSQL("SELECT COUNT(*) AS N FROM ErrorLogMain")("N"))
        ' The newest log row comes first by descending PKey, and the apostrophe in the message
        ' checks that quoted text is stored intact.
        Assert.Equal("It's broken", oReader.ExecuteSQL("SELECT ErrMessage FROM ErrorLogMain ORDER BY PKey DESC")("ErrMessage"))
        Dim iCount As Integer = Query("SELECT LoginCount FROM UserMain WHERE PKey = @p0", 1)("LoginCount")
        oWriter.IncrementLoginCount(1)
        Assert.Equal(iCount + 1, Query("SELECT LoginCount FROM UserMain WHERE PKey = @p0", 1)("LoginCount"))
    End Sub

    <Fact>
    Public Sub DLMainHelpers()
        Dim oMain As New DLMain
        Dim sList As String = "a;b,c"
        Dim arrReplacements(,) As String = {{";", ","}}
        ' The list is changed in place: ";" becomes ",", giving "a,b,c", and then each item is
        ' quoted, giving 'a','b','c'.
        oMain.CreateCSVList(sList, arrReplacements)
        Assert.Equal("'a','b','c'", sList)
        Assert.Equal("MuveeDetailsView", DLMain.FetchDBViewName(eEntertainmentType.Muvee))
        Assert.Equal("SeriesDetailsView", DLMain.FetchDBViewName(eEntertainmentType.TVSeries))
        ' With no settings table, the default folder "img" (the default value checked above) is
        ' used, and a missing poster falls back to DefaultPoster.jpg.
        Assert.Equal(IO.Path.Combine("img", "DefaultPoster.jpg"), DLMain.CreatePosterPath(Nothing, "NoSuchPoster"))
        Dim dtSettings As DataTable = New DLSettings(Nothing).FetchAllSettings()
        ' Only the in-memory copy is changed, so the database settings used by the other tests
        ' stay as they are.
        dtSettings.Select("Meta = 'Poster' AND ID = 'Path'")(0)("Value") = "NoSuchFolder"
        Assert.Equal(IO.Path.Combine("NoSuchFolder", "DefaultPoster.jpg"), DLMain.CreatePosterPath(dtSettings, "NoSuchPoster"))
        ' .Date drops the time part, so only the day is compared.
        Assert.Equal(Today.AddDays(-1), oMain.FormatRelativeDates(DLMain.eRelativeDate.Yesterday).Date)
    End Sub

    <Fact>
    Public Sub EncryptorRoundTripsWithTheSettingsKey()
        Dim oMain As New SecurityManagementLayer.SLMain
        ' The same input gives the same cipher text, so a fixed expected string pins the key, and
        ' the next line checks that Decryptor undoes Encryptor.
        Assert.Equal("DmVX0fSdcxnzV3jU9upMKMBNJIDQTBTZ+43vrhaccJA=", oMain.Encryptor("Admin#2026"))
        Assert.Equal("Admin#2026", oMain.Decryptor(oMain.Encryptor("Admin#2026")))
    End Sub

End Class
