Imports System.IO
Imports BusinessLogicLayer

' The program's jobs J8 to J13 through its forms, handlers and the layers they call.
Public Class ToolTests

    <Fact>
    Public Sub WatchlistAddWatchAndView()
        Dim iPKey As Integer = DataAccessTests.AddTitle("To Watch", "Hal Ives", "Watch Vol", "Watch Col")
        Dim f As frmEntertainmentMgr = ProgramTests.NewMainForm()
        Call New GUIPopulator(f).InitializeFormMain(f)
        f.srchVolume.Text = "Watch Vol"
        f.srchCollection.Text = "Watch Col"
        Call New GUIPopulator(f).FillPreview(f, iPKey.ToString)
        ' Add is enabled for a title that is not yet on the watchlist.
        Assert.True(f.btnWatchlistAdd.Enabled)
        f.mnuWatchlistAdd.PerformClick()
        ' After two clicks the grid still holds a single unwatched entry dated "--", and Add is
        ' disabled after the first click.
        f.mnuWatchlistAdd.PerformClick()
        Assert.False(f.btnWatchlistAdd.Enabled)
        Assert.Equal("--", CType(f.gridWatchlist.DataSource, DataTable).Rows.Cast(Of DataRow).Single()("DateWatched"))
        ' WatchlistToday records the given day as watched. Refreshing the preview shows it as day,
        ' short month and year, and Add is enabled again.
        Call New BLMain(BLMain.eInitMode.OpenToReadOnly).WatchlistToday(iPKey.ToString, New DateTime(2026, 12, 1))
        Call New GUIPopulator(f).FillPreview(f, iPKey.ToString)
        Assert.Equal("01-Dec-2026", CType(f.gridWatchlist.DataSource, DataTable).Rows(0)("DateWatched"))
        Assert.True(f.btnWatchlistAdd.Enabled)
        ' A second watched day is recorded as well, so the title now has two rows with a date.
        Call New BLMain(BLMain.eInitMode.InitForAdd).WatchlistToday(iPKey.ToString, New DateTime(2026, 12, 5))
        Assert.Equal(2, DataAccessTests.Query("SELECT COUNT(*) AS N FROM WatchlistMain WHERE EntertainmentMainPKey = @p0 AND DateWatched IS NOT NULL", iPKey)("N"))
        ' The calendar closed without a day picked records nothing.
        Assert.Single(DialogCloser.Run(Sub() ProgramTests.Raise(f.btnWatchlistToday, "OnClick", EventArgs.Empty)))
        Assert.Equal(2, DataAccessTests.Query("SELECT COUNT(*) AS N FROM WatchlistMain WHERE EntertainmentMainPKey = @p0 AND DateWatched IS NOT NULL", iPKey)("N"))
        Dim iShown As Integer
        ' The second argument runs on the dialog before it is closed. Here it counts the rows
        ' whose third column reads "title / director", and both watched rows are listed.
        DialogCloser.Run(Sub() f.mnuViewWatchlist.PerformClick(), Sub(d) iShown = CType(d, frmWatchlist).grdWatchlist.Rows.Cast(Of DataGridViewRow).Count(Function(r) r.Cells(2).Value.ToString = "To Watch / Hal Ives"))
        Assert.Equal(2, iShown)
    End Sub

    <Fact>
    Public Sub ExcelExportWritesTheResults()
        Dim dt As New DataTable
        dt.Columns.Add("Title") : dt.Columns.Add("Year", GetType(Integer))
        dt.Rows.Add("Heat", 1995) : dt.Rows.Add("Ran", 1985)
        Dim sPath As String = Path.Combine(Path.GetTempPath(), "export.xlsx")
        ' WriteXLS writes tab-separated text: a header line of column names, then one line per
        ' row.
        Call New DLWriter("Tests").WriteXLS(sPath, dt, eEntertainmentType.Muvee)
        Assert.Equal({"Title" & vbTab & "Year", "Heat" & vbTab & "1995", "Ran" & vbTab & "1985"}, File.ReadAllLines(sPath))
        ' The save dialog cancelled: nothing is exported.
        Dim fMain As frmEntertainmentMgr = ProgramTests.NewMainForm()
        ' The menu opens exactly one dialog, the save dialog, which DialogCloser closes as a
        ' cancel.
        Assert.Single(DialogCloser.Run(Sub() fMain.mnuExpMSExcel.PerformClick()))
    End Sub

    <Fact>
    Public Sub CsvWrittenIsReadBack()
        Dim dt As New DataTable
        dt.Columns.Add("Title") : dt.Columns.Add("Year")
        ' A value that holds a comma checks that quoting survives the round trip.
        dt.Rows.Add("Lock, Stock", "1998") : dt.Rows.Add("Snatch", "2000")
        Dim sFolder As String = Path.Combine(Path.GetTempPath(), "csvtest")
        ' Given "titles.txt", WriteCSV writes "titles.csv" in the folder, which is the path read
        ' back below.
        Call New DLWriter("Tests").WriteCSV(dt, sFolder, "titles.txt")
        Dim dtBack As DataTable = Nothing
        ' ReadCSV fills dtBack through its ByRef argument and takes the column names from the
        ' header line.
        Call New DLReader("Tests").ReadCSV(Path.Combine(sFolder, "titles.csv"), dtBack)
        Assert.Equal(2, dtBack.Rows.Count)
        Assert.Equal("Lock, Stock", dtBack.Rows(0)("Title"))
        Assert.Equal("2000", dtBack.Rows(1)("Year"))
    End Sub

    <Fact>
    Public Sub SettingsDialogKeepsTheRanges()
        Dim fMain As frmEntertainmentMgr = ProgramTests.NewMainForm()
        fMain.sSearchSQL = "SELECT * FROM WatchlistDetailsView WHERE Title = 'x'"
        Dim f As frmSettings = Nothing
        ' Building frmSettings opens no dialog, so no captions are collected.
        Dim lstShown As List(Of String) = DialogCloser.Run(Sub() f = New frmSettings(fMain))
        Assert.Equal("", String.Join("|", lstShown))
        ' The stored search SQL is shown with WHERE starting a new line.
        Assert.Matches("[\r\n]WHERE", f.rtbSearchSQL.Text)
        ' These are the same Shared settings the main form loaded.
        f.dtSettingsMain = frmEntertainmentMgr.dtSettingsMain
        Call New GUIPopulator(f).InitializeFormSettings(f)
        ' The minimum, default and maximum for discs and release year, and the runtime default,
        ' come from those settings.
        Assert.Equal({1D, 1D, 10D}, {f.numNDiscsMin.Value, f.numNDiscsDef.Value, f.numNDiscsMax.Value})
        Assert.Equal({1900D, 2000D, 2100D}, {f.numRelYrMin.Value, f.numRelYrDef.Value, f.numRelYrMax.Value})
        Assert.Equal(90D, f.numRuntimeDef.Value)
        ' Raising the minimum to 15 pushes the default and the maximum up to 15, so minimum ≤
        ' default ≤ maximum still holds.
        f.numNDiscsMin.Value = 15
        Assert.Equal({15D, 15D}, {f.numNDiscsDef.Value, f.numNDiscsMax.Value})
        Dim sError As String = ""
        Assert.True(New GUIPopulator(f).ValidateSettings(f, sError))
        f.numRuntimeMin.Value = 100
        ' The default's Minimum is lowered first, so 50 can be set below the runtime minimum of
        ' 100 and the validator, not the control, must catch it.
        f.numRuntimeDef.Minimum = 0
        f.numRuntimeDef.Value = 50
        Assert.False(New GUIPopulator(f).ValidateSettings(f, sError))
        Assert.Contains("Default value of Runtime", sError)
        ' Save with errors keeps the dialog open for them to be corrected.
        lstShown = DialogCloser.Run(Sub() ProgramTests.Raise(f.btnSave, "OnClick", EventArgs.Empty))
        ' Saving with an invalid setting shows one message and leaves the form open.
        Assert.Contains("Please correct the data", lstShown.Single())
        Assert.False(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub EditCutThenPasteOnTheKeyword()
        Dim f As frmEntertainmentMgr = ProgramTests.NewMainForm()
        f.srchKeyword.Text = "Godfather"
        ' Cutting the first three characters of "Godfather" leaves "father" and puts "God" on the
        ' clipboard.
        f.srchKeyword.SelectionStart = 0 : f.srchKeyword.SelectionLength = 3
        Call New GUIPopulator(f).EditUtility(f, eClipboardOperation.Cut)
        Assert.Equal("father", f.srchKeyword.Text)
        ' With the caret at the end (6), Paste appends the clipboard text, giving "fatherGod".
        f.srchKeyword.SelectionStart = 6 : f.srchKeyword.SelectionLength = 0
        Call New GUIPopulator(f).EditUtility(f, eClipboardOperation.Paste)
        Assert.Equal("fatherGod", f.srchKeyword.Text)
    End Sub

    <Fact>
    Public Sub ErrorViewerShowsDetailsOnRequest()
        Dim fViewer As New frmErrorViewer(New InvalidOperationException("Viewed"), "Tests", "Tests", "")
        fViewer.Show()
        ' The viewer opens collapsed, and Details makes it taller.
        Dim iCollapsed As Integer = fViewer.Height
        ProgramTests.Raise(fViewer.btnDetails, "OnClick", EventArgs.Empty)
        Assert.True(fViewer.Height > iCollapsed)
        fViewer.Dispose()
    End Sub

End Class

' J11 the details form for a new movie or series, its link boxes, and for the selected title.
Public Class DetailsFormTests

    <Fact>
    Public Sub NewMovieAndSeriesForms()
        ' This title is added so the volume list has a known entry.
        DataAccessTests.AddTitle("Details Lookup", "Ida Jones", "Details Vol", "Details Col")
        ' For a new movie the TV series panel is disabled, and the number boxes start at the
        ' settings' defaults: years 1900 to 2100 with 2000 as default, 1 disc, 90 minutes.
        Dim f As New frmDetails With {.iEntertainmentType = eEntertainmentType.Muvee}
        f.Show()
        Assert.Equal({1900D, 2000D, 2100D}, {f.numReleaseYear.Minimum, f.numReleaseYear.Value, f.numReleaseYear.Maximum})
        Assert.Equal({1D, 90D}, {f.numNDiscs.Value, f.numRuntime.Value})
        Assert.Contains("Details Vol", f.cmbVolume.Items.Cast(Of DataRowView).Select(Function(r) r("Volume").ToString))
        ' No volume is preselected for a new title.
        Assert.Equal(-1, f.cmbVolume.SelectedIndex)
        Assert.False(f.pnlTVSeries.Enabled)
        f.txtTitle.Text = "Brand New"
        ' The caption follows the title as it is typed.
        Assert.Equal("Details: Brand New", f.Text)
        f.tabctrlDetails.SelectedTab = f.tabMuveeInfo
        ' A well-formed address shows an enabled link, and text that is not one shows it disabled;
        ' the clear button hides it.
        f.txtLinkIMDb.Text = "http://www.imdb.com/title/tt0000001/"
        Assert.True(f.lnkIMDb.Visible AndAlso f.lnkIMDb.Enabled)
        f.txtLinkWiki.Text = "not an address"
        Assert.True(f.lnkWiki.Visible)
        Assert.False(f.lnkWiki.Enabled)
        f.btnClearLinkWiki.PerformClick()
        Assert.False(f.lnkWiki.Visible)
        f.btnDiscard.PerformClick()
        Dim fSeries As New frmDetails With {.iEntertainmentType = eEntertainmentType.TVSeries}
        fSeries.Show()
        ' For a TV series the panel is enabled and the instruction text changes.
        Assert.True(fSeries.pnlTVSeries.Enabled)
        Assert.Equal("Enter details of TV Series", fSeries.lblInstruction.Text)
        fSeries.Close()
    End Sub

    <Fact>
    Public Sub EditFormShowsTheSelectedTitle()
        Dim iPKey As Integer = DataAccessTests.AddTitle("Edited Title", "Kim Lee", "Edit Vol", "Edit Col", 1984)
        ' Edit mode with a primary key loads that title's stored values, including the rating and
        ' plot that AddTitle stored.
        Dim f As New frmDetails With {.iActionMode = eActionModes.mEdit, .sMuveeDetailsPKey = iPKey.ToString}
        f.Show()
        Assert.Equal("Edited Title", f.txtTitle.Text)
        Assert.Equal("Kim Lee", f.txtDirector.Text)
        Assert.Equal(1984D, f.numReleaseYear.Value)
        Assert.Equal("7.5", f.mskRatingImdb.Text)
        Assert.Equal("Edit Vol", f.cmbVolume.Text)
        Assert.Equal("Plot of Edited Title", f.txtPlot.Text)
        f.Close()
    End Sub

End Class
