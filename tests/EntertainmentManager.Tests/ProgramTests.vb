Imports System.Reflection
Imports BusinessLogicLayer
Imports SecurityManagementLayer

' The program's jobs (J1 to J7) through its own forms, handlers and GUIPopulator.
Public Class ProgramTests

    ' The main form without its constructor (which shows the splash and the login modally): the
    ' Form is initialized, then the form's own InitializeComponent, as the program would.
    Friend Shared Function NewMainForm() As frmEntertainmentMgr
        ' GetUninitializedObject allocates the form without running any constructor, so every
        ' field starts at its default and the lines below set only what the tests read.
        Dim f As frmEntertainmentMgr = CType(Runtime.Serialization.FormatterServices.GetUninitializedObject(GetType(frmEntertainmentMgr)), frmEntertainmentMgr)
        ' Form's parameterless constructor is run on the existing object, so the base form is set
        ' up before InitializeComponent adds the controls and wires their handlers.
        GetType(Form).GetConstructor(Type.EmptyTypes).Invoke(f, Nothing)
        GetType(frmEntertainmentMgr).GetMethod("InitializeComponent", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
        ' The constructor would have set this field; here it gets a BLDisposer built over
        ' IntPtr.Zero.
        GetType(frmEntertainmentMgr).GetField("_BLDisposer", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, New BLDisposer(IntPtr.Zero))
        ' The SQL strings that the handlers read and build on start as non-null strings.
        f.sSearchSQL = "" : f.sSuggestionSQL = " " : f.sWatchlistSQL = " "
        ' dtSettingsMain is Shared, so loading it here also serves every other form these tests
        ' build, frmSettings included.
        frmEntertainmentMgr.dtSettingsMain = New DLSettings(Nothing).FetchAllSettings()
        Return f
    End Function

    ' Raises a control's event as Windows Forms does, through its protected On... method.
    Friend Shared Sub Raise(ByVal oControl As Control, ByVal sMethod As String, ByVal e As EventArgs)
        ' sMethod names a protected method declared on Control, such as "OnClick". Invoke
        ' dispatches virtually, so an override in the control's own type runs and every attached
        ' handler fires.
        GetType(Control).GetMethod(sMethod, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(oControl, {e})
    End Sub

    Friend Shared Function Titles(ByVal f As frmEntertainmentMgr) As List(Of String)
        ' The titles are sorted so that assertions do not depend on the row order the query
        ' returns.
        Return f.dtSearch.Rows.Cast(Of DataRow).Select(Function(r) r("Title").ToString).OrderBy(Function(s) s).ToList()
    End Function

    <Fact>
    Public Sub MainWindowListsComeFromTheDatabase()
        ' The tests share one database and run one at a time, so each test adds titles under names
        ' that no other test uses.
        DataAccessTests.AddTitle("Start Title", "Ann Lee", "Start Volume", "Start Collection")
        Dim f As frmEntertainmentMgr = NewMainForm()
        ' InitializeFormMain fills the search lists and sets their defaults: category Title,
        ' comparator "as", and 17 categories.
        Call New GUIPopulator(f).InitializeFormMain(f)
        Assert.Equal("Title", f.srchCategory.Text)
        Assert.Equal("as", f.srchComparator.Text)
        Assert.Equal(17, f.srchCategory.Items.Count)
        Assert.Contains("not like", f.srchComparator.Items.Cast(Of Object).Select(Function(o) o.ToString))
        Assert.True(f.srchVolume.Items.Count >= 1)
        ' Setting the volume and then the collection runs the search through the form's handlers.
        ' dtSearch then holds only titles in both, here the one just added, and the status bar
        ' counts them.
        f.srchVolume.Text = "Start Volume"
        f.srchCollection.Text = "Start Collection"
        Assert.Equal({"Start Title"}, Titles(f))
        Assert.Equal("Showing 1 results..", f.statusCount.Text)
    End Sub

    <Fact>
    Public Sub LoginOutcomesAsTheLoginDialogSeesThem()
        Dim oValidations As New SLValidations
        Dim dt As New DataTable
        Assert.True(oValidations.IsExistingUser("admin"))
        ' On success ValidateCredentials fills dt with the user's row, and the login dialog acts
        ' on its ApprovalState.
        Assert.True(oValidations.ValidateCredentials(dt, "admin", "Admin#2026"))
        Assert.Equal("Admin", dt.Rows(0)("ApprovalState"))
        dt = New DataTable
        ' A wrong password returns False but still loads the user's row, so dt has one row.
        Assert.False(oValidations.ValidateCredentials(dt, "admin", "Wrong#2026"))
        Assert.Equal(1, dt.Rows.Count)
        Assert.False(oValidations.IsExistingUser("nobody"))
        ' The user is created as "Approvedone" and validated as "approvedone", so the lookup
        ' ignores case; the state is set to Approved directly in the table.
        Assert.True(oValidations.CreateNewUser("Approvedone", "Approved#1", "Q", "A"))
        DataAccessTests.Query("UPDATE UserMain SET ApprovalState = @p0 WHERE UserName = @p1", "Approved", "Approvedone")
        dt = New DataTable
        Assert.True(oValidations.ValidateCredentials(dt, "approvedone", "Approved#1"))
        Assert.Equal("Approved", dt.Rows(0)("ApprovalState"))
    End Sub

    <Fact>
    Public Sub RequestAccessStoresAPendingUser()
        Dim oValidations As New SLValidations
        ' A new user is stored with ApprovalState Pending.
        Assert.True(oValidations.CreateNewUser("Newcomer", "Strong#Pass1", "In which city were you born?", "Paris"))
        Dim dt As New DataTable
        Assert.True(oValidations.ValidateCredentials(dt, "Newcomer", "Strong#Pass1"))
        Assert.Equal("Pending", dt.Rows(0)("ApprovalState"))
        Assert.True(oValidations.IsExistingUser("newcomer"))
        ' These are rejected in turn: a password without a symbol, a six-character password, a
        ' user name with a digit, and an empty answer. A rejected user is not stored.
        Assert.False(oValidations.CreateNewUser("Nosymbol", "Strong1Pass", "Q", "A"))
        Assert.False(oValidations.CreateNewUser("Tooshort", "S#1abc", "Q", "A"))
        Assert.False(oValidations.CreateNewUser("Digit9", "Strong#Pass1", "Q", "A"))
        Assert.False(oValidations.CreateNewUser("Noanswer", "Strong#Pass1", "Q", ""))
        Assert.False(oValidations.IsExistingUser("Nosymbol"))
    End Sub

    <Fact>
    Public Sub ForgottenPasswordIsResetToTheDefault()
        Dim oValidations As New SLValidations
        Assert.True(oValidations.CreateNewUser("Forgetful", "First#Pass1", "In which city were you born?", "Rome"))
        Dim bReset As Boolean
        ' A wrong answer makes ResetPassword show a message box. DialogCloser closes it and
        ' returns its caption and text, so the test can check the wording.
        Dim lstShown As List(Of String) = DialogCloser.Run(Sub() bReset = oValidations.ResetPassword("Forgetful", "In which city were you born?", "Oslo"))
        Assert.False(bReset)
        Assert.Contains("Security details are incorrect", lstShown(0))
        ' A failed reset leaves the old password working.
        Assert.True(oValidations.ValidateCredentials(New DataTable, "Forgetful", "First#Pass1"))
        lstShown = DialogCloser.Run(Sub() bReset = oValidations.ResetPassword("Forgetful", "In which city were you born?", "Rome"))
        Assert.True(bReset)
        ' After the right answer, the password becomes the default one checked here.
        Assert.True(oValidations.ValidateCredentials(New DataTable, "Forgetful", "Welcome#2026"))
    End Sub

    <Fact>
    Public Sub SearchComparatorsAndFilters()
        ' The five titles differ by director, volume, collection and year, so each filter excludes
        ' at least one of them.
        DataAccessTests.AddTitle("Searchable Alpha", "Dee Vine", "Search Vol", "Search Col", 1990)
        DataAccessTests.AddTitle("Searchable Beta", "Dee Vine", "Search Vol", "Search Col", 2010)
        DataAccessTests.AddTitle("Other Gamma", "Eli Fox", "Search Vol", "Search Col", 2020)
        DataAccessTests.AddTitle("Searchable Delta", "Eli Fox", "Other Vol", "Search Col", 2015)
        DataAccessTests.AddTitle("Searchable Epsilon", "Eli Fox", "Search Vol", "Other Col", 2015)
        Dim f As frmEntertainmentMgr = NewMainForm()
        Call New GUIPopulator(f).InitializeFormMain(f)
        f.srchVolume.Text = "Search Vol"
        f.srchCollection.Text = "Search Col"
        ' With comparator "as" the keyword matches inside the title, so "chable" hits all four
        ' Searchable titles. Delta is in another volume and Epsilon in another collection, which
        ' leaves Alpha and Beta.
        f.srchKeyword.Text = "chable"
        Assert.Equal({"Searchable Alpha", "Searchable Beta"}, Titles(f))
        ' The query is built on WatchlistDetailsView and carries no "Title <> 0" condition.
        Assert.Contains("WatchlistDetailsView", f.sSearchSQL)
        Assert.DoesNotContain("Title <> 0", f.sSearchSQL)
        ' "in" takes a quoted, comma-separated list; both listed titles are in the selected volume
        ' and collection.
        f.srchComparator.Text = "in"
        f.srchKeyword.Text = "'Searchable Alpha', 'Other Gamma'"
        Assert.Equal({"Other Gamma", "Searchable Alpha"}, Titles(f))
        ' "sounds" matches by sound, so the misspelling "Surchable" still finds the Searchable
        ' titles within the filters.
        f.srchComparator.Text = "sounds"
        f.srchKeyword.Text = "Surchable"
        Assert.Equal({"Searchable Alpha", "Searchable Beta"}, Titles(f))
        ' Switching the category to Year swaps the comparator list for six entries.
        f.srchCategory.Text = "Year"
        Assert.Equal(6, f.srchComparator.Items.Count)
        f.srchComparator.Text = ">"
        f.srchKeyword.Text = "2000"
        ' With Year > 2000 inside Search Vol and Search Col, Beta (2010) and Gamma (2020) pass and
        ' Alpha (1990) does not.
        Assert.Equal({"Other Gamma", "Searchable Beta"}, Titles(f))
        ' No volume or collection to select: every volume and collection.
        f.srchVolume.ComboBox.DataSource = Nothing
        f.srchCollection.ComboBox.DataSource = Nothing
        ' SearchResults is run directly to rebuild dtSearch with the emptied lists, so titles from
        ' the other volume and collection now appear.
        Call New GUIPopulator(f).SearchResults(f)
        Assert.Contains("Searchable Delta", Titles(f))
        Assert.Contains("Searchable Epsilon", Titles(f))
        ' Checking the TV series toggle updates the search mode shown on the status bar.
        f.mnuToggleTVSeries.Checked = True
        Assert.Equal("Search Mode: TV Series", f.statusSearchMode.Text)
    End Sub

    <Fact>
    Public Sub SuggestionsHoldTheMatchingValues()
        DataAccessTests.AddTitle("Suggested One", "Fay Gee", "Suggest Vol", "Suggest Col")
        DataAccessTests.AddTitle("Suggested Two", "Fay Gee", "Suggest Vol", "Suggest Col")
        Dim f As frmEntertainmentMgr = NewMainForm()
        Call New GUIPopulator(f).InitializeFormMain(f)
        ' The form is shown so that the suggestion list's Visible can report True; a control on a
        ' hidden form reports False.
        f.Show()
        f.srchVolume.Text = "Suggest Vol"
        f.srchCollection.Text = "Suggest Col"
        f.srchKeyword.Text = "Suggeste"
        ' A key typed into the box: KeyPress before the text holds it, KeyUp after.
        Raise(f.srchKeyword.TextBox, "OnKeyPress", New KeyPressEventArgs("d"c))
        f.srchKeyword.Text &= "d"
        Raise(f.srchKeyword.TextBox, "OnKeyUp", New KeyEventArgs(Keys.D))
        ' KeyUp shows the suggestion list, bound to a DataTable of distinct titles that match the
        ' keyword, built through sSuggestionSQL.
        Assert.True(f.lstSuggestions.Visible)
        Dim dt As DataTable = CType(f.lstSuggestions.DataSource, DataTable)
        Assert.Equal({"Suggested One", "Suggested Two"}, dt.Rows.Cast(Of DataRow).Select(Function(r) r("Title").ToString).ToArray())
        Assert.Contains("SELECT DISTINCT Title", f.sSuggestionSQL)
        ' A click on the list with nothing selected leaves the keyword as it is.
        f.lstSuggestions.ClearSelected()
        Raise(f.lstSuggestions, "OnClick", EventArgs.Empty)
        ' The keyword is still the typed "Suggested", which is "Suggeste" plus the raised "d".
        Assert.Equal("Suggested", f.srchKeyword.Text)
        ' One notch down on the wheel (delta -120) over the list must open no dialog.
        Assert.Empty(DialogCloser.Run(Sub() Raise(f.lstSuggestions, "OnMouseWheel", New MouseEventArgs(MouseButtons.None, 0, 0, 0, -120))))
        ' The form is disposed because Show created its window.
        f.Dispose()
    End Sub

    <Fact>
    Public Sub SelectingATitleFillsThePreview()
        ' AddTitle returns the new primary key; the year and id are given so the preview has them
        ' to show.
        Dim iPKey As Integer = DataAccessTests.AddTitle("Previewed", "Gil Hart", "Preview Vol", "Preview Col", 1999, "tt0000099")
        DataAccessTests.AddTitle("Previewed Too", "Gil Hart", "Preview Vol", "Preview Col")
        DataAccessTests.AddTitle("Not Previewed", "Hal Gilt", "Preview Vol", "Preview Col")
        ' The title is put on the watchlist before the form loads.
        Call New DLWriter("Tests").WatchlistAdd(iPKey.ToString)
        Dim f As frmEntertainmentMgr = NewMainForm()
        Call New GUIPopulator(f).InitializeFormMain(f)
        f.srchVolume.Text = "Preview Vol"
        f.srchCollection.Text = "Preview Col"
        Call New GUIPopulator(f).FillPreview(f, iPKey.ToString)
        Assert.Equal(iPKey.ToString, f.txtPreviewPKey.Text)
        Assert.Equal("Previewed", f.txtTitle.Text)
        Assert.Equal("Gil Hart", f.txtDirector.Text)
        Assert.Equal("Preview Vol", f.lblVolume.Text)
        ' The link text is the title address built from the stored id.
        Assert.Equal("http://www.imdb.com/title/tt0000099", f.lnkIMDb.Text)
        ' The new-row placeholder is not counted, so exactly one watchlist entry shows.
        Assert.Equal(1, f.gridWatchlist.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        ' Add stays disabled while the title has an unwatched watchlist entry, which ToolTests
        ' also checks.
        Assert.False(f.btnWatchlistAdd.Enabled)
        ' A click on the director label switches the category to Director and searches for the
        ' previewed director within the selected volume and collection. The other director's title
        ' drops out.
        Raise(f.lblDirector, "OnClick", EventArgs.Empty)
        Assert.Equal("Director", f.srchCategory.Text)
        Assert.Equal({"Previewed", "Previewed Too"}, Titles(f))
        ' A Nothing key empties the preview.
        Call New GUIPopulator(f).FillPreview(f, Nothing)
        Assert.Equal("", f.txtTitle.Text)
        ' Clear Filters selects the first volume and collection, and its first title is previewed.
        DataAccessTests.AddTitle("Cleared", "Ian Jay", "0 Clear Vol", "0 Clear Col")
        Call New GUIPopulator(f).InitializeFormMain(f)
        f.btnClearFilters.PerformClick()
        Assert.Equal("Cleared", f.txtTitle.Text)
    End Sub

End Class
