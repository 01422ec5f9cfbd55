Imports UniversalLayer
Imports BusinessLogicLayer

''' <summary>
''' Fills and configures the WinForms controls of the main, details, settings, watchlist and login
''' forms, and turns the main form's search bar into SQL. A search builds a WHERE clause from
''' category, comparator, keyword, volume and collection, runs it through DLReader into the main
''' form's dtSearch, and rebinds the grid. It then either selects the first row or clears the
''' preview, and FillPreview reads its row back out of that same dtSearch. The details methods
''' depend on the action mode and entertainment type, which only the frmDetails constructor copies
''' in, and they fill the combos before the fields so that stored keys can select bound items. On
''' the settings form, InitializeFormSettings loads each Minimum/Default/Maximum trio, AdjustRanges
''' keeps it ordered as the user edits, and ValidateSettings checks it before saving.
''' </summary>
Friend NotInheritable Class GUIPopulator

    ''' <summary>
    ''' Only FillComboBox's Category branch reads this field, so that branch needs an instance built
    ''' with the main-form constructor; with any other constructor the field is Nothing.
    ''' </summary>
    Private myFormEntMgr As frmEntertainmentMgr
    Private myFormDetails As frmDetails
    Private myFormSettings As frmSettings
    Private myFormWatchlist As frmWatchlist

    ''' <summary>
    ''' Set only by the frmDetails constructor, as a copy taken at construction time;
    ''' InitializeFormDetails and FillDetailsFields branch on these copies, so later changes on the
    ''' form are not seen.
    ''' </summary>
    Private iActionMode As eActionModes
    Private iEntertainmentType As eEntertainmentType

    ''' <summary>
    ''' Leaves every stored form reference at Nothing; use it only for methods that receive their
    ''' form as an argument and do not touch the stored fields.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Sub New(ByRef frmEntMgr As frmEntertainmentMgr)
        myFormEntMgr = frmEntMgr
    End Sub

    ''' <summary>
    ''' Copies the form's mode and type now, so the form must have them set before this instance is
    ''' created.
    ''' </summary>
    Public Sub New(ByRef frmDetails As frmDetails)
        myFormDetails = frmDetails
        iActionMode = frmDetails.iActionMode
        iEntertainmentType = frmDetails.iEntertainmentType
    End Sub

    Public Sub New(ByRef frmSettings As frmSettings)
        myFormSettings = frmSettings
    End Sub

    ''' <summary>
    ''' Binds the watchlist grid's columns as soon as the instance exists, before any data is
    ''' assigned to that grid.
    ''' </summary>
    Public Sub New(ByRef frmWatchlist As frmWatchlist)
        myFormWatchlist = frmWatchlist
        InitializeGridWatchlist(frmWatchlist)
    End Sub

    Public Sub InitializeControls(ByRef frmForm As Form)
        Select Case frmForm.Name
            Case "frmEntertainmentMgr"
            Case "frmDetails"
            Case "frmSettings"
        End Select
    End Sub

#Region "Initialize Form: Main"
    ''' <summary>
    ''' Fills the search-bar combos, binds the result-grid columns and sets the starting category,
    ''' comparator and calendar layout for the main form.
    ''' </summary>
    Public Sub InitializeFormMain(ByRef myFormMain As frmEntertainmentMgr)
        Try
            With myFormMain
                Select Case "DemoString"
                    Case eEntertainmentType.Muvee.ToString.ToLower
                        .mnuToggleMuvees.Checked = True
                    Case eEntertainmentType.TVSeries.ToString.ToLower
                        .mnuToggleTVSeries.Checked = True
                End Select
                ' The Category branch of FillComboBox reads myFormEntMgr, so this call needs the
                ' instance built with the main form.
                FillComboBox(.srchCategory.ComboBox, eModules.Category)
                ' The True flag makes the value member the same column as the display text, so
                ' SearchByView can read the chosen volume or collection straight from the combo's
                ' Text.
                FillComboBox(.srchVolume.ComboBox, eModules.Volume, True)
                FillComboBox(.srchCollection.ComboBox, eModules.Collection, True)
                InitializeGridSearch(myFormMain)
                ' Locks the keyword box's minimum size to the size of its host item, so the box
                ' cannot shrink below it.
                .srchKeyword.TextBox.MinimumSize = .srchKeyword.Size
                .srchCategory.SelectedItem = "Title"
                ' The value "as" matches the "AS" branch in SearchByView after ToUpper, so the
                ' default search is the loose equal-or-contains match.
                .srchComparator.SelectedItem = "as"
                .calWatchlistToday.Left = 169
                .calWatchlistToday.Top = 45
                ' With Option Strict off, Height / 2 gives a Double that is rounded back to
                ' Integer using banker's rounding; for example, a height of 155 gives 77.5, which
                ' becomes 78.
                .calWatchlistToday.Height /= 2
                .calWatchlistToday.Width /= 2
                .calWatchlistToday.Visible = False
            End With
        Finally
        End Try
    End Sub
#End Region

#Region "Initialize Form: Details"
    ''' <summary>
    ''' Sets each numeric box's limits from the settings-mode BLMain and, for a new entry, its
    ''' default value; it then fills the combos and fields and adjusts the TV-series panel to the
    ''' entertainment type.
    ''' </summary>
    Public Sub InitializeFormDetails(ByRef myFormDetails As frmDetails)
        Dim objBLMain As BLMain
        Dim bRaiseDefault As Boolean
        Try
            objBLMain = New BLMain(BLMain.eInitMode.Settings)
            With myFormDetails
                ' A new entry takes the configured defaults. An edit keeps the current values so
                ' FillDetailsFields can load the stored ones. Any other mode leaves bRaiseDefault
                ' False.
                Select Case iActionMode
                    Case eActionModes.mNew
                        bRaiseDefault = True
                    Case eActionModes.mEdit
                        bRaiseDefault = False
                End Select

                '===Initialize Min, Max, Default values===
                .numReleaseYear.Minimum = objBLMain.iMinimumRelYr
                ' Minimum and Maximum are set before Value because NumericUpDown throws when Value
                ' is set outside those limits; each default must lie inside its range.
                .numReleaseYear.Maximum = objBLMain.iMaximumRelYr
                If bRaiseDefault Then
                    .numReleaseYear.Value = objBLMain.iDefaultRelYr
                End If
                .numNDiscs.Minimum = objBLMain.iMinimumDiscs
                .numNDiscs.Maximum = objBLMain.iMaximumDiscs
                If bRaiseDefault Then
                    .numNDiscs.Value = objBLMain.iDefaultDiscs
                End If
                .numRuntime.Minimum = objBLMain.iMinimumRunTime
                .numRuntime.Maximum = objBLMain.iMaximumRunTime
                If bRaiseDefault Then
                    .numRuntime.Value = objBLMain.iDefaultRunTime
                End If

                ' The combos must be bound before the fields are filled, because the edit path
                ' selects lookup items by SelectedValue against the bound PKey column.
                FillDetailsCombos(myFormDetails)
                FillDetailsFields(myFormDetails)

                ' Movies disable the TV-series panel. TV series start on Season, and Episode is
                ' disabled when there is no parent series to attach an episode to.
                Select Case iEntertainmentType
                    Case eEntertainmentType.Muvee
                        .lblInstruction.Text = "Enter details of Movie"
                        .pnlTVSeries.Enabled = False
                    Case eEntertainmentType.TVSeries
                        .lblInstruction.Text = "Enter details of TV Series"
                        .pnlTVSeries.Enabled = True
                        .radSeason.Checked = True
                        ' cmbSeriesParent is bound through DataSource in FillDetailsCombos, so
                        ' Items.Count here is the number of series rows fetched.
                        If .cmbSeriesParent.Items.Count = 0 Then
                            .radEpisode.Enabled = False
                        End If
                End Select
            End With
        Finally
            objBLMain = Nothing
            bRaiseDefault = False
        End Try
    End Sub

    ''' <summary>
    ''' In new mode, clears every text, flag and lookup; in edit mode, loads the single row whose
    ''' PKey is the form's sMuveeDetailsPKey. The numeric boxes are not reset in new mode, so they
    ''' keep the defaults InitializeFormDetails gave them.
    ''' </summary>
    Public Sub FillDetailsFields(ByRef myFormDetails As frmDetails)
        Try
            With myFormDetails
                If iActionMode = eActionModes.mNew Then
                    .txtTitle.Text = ""
                    .txtAltTitle.Text = ""
                    ' Writes the masked rating box as "0.0" rather than an empty string, matching
                    ' the one-decimal format used when loading.
                    .mskRatingImdb.Text = "0.0"
                    .sliderRatingCustom.Value = 0
                    .chkSeen.Checked = False
                    .txtDirector.Text = ""
                    .txtCountry.Text = ""
                    .txtGenre.Text = ""
                    .txtClassification.Text = ""
                    .txtStudio.Text = ""
                    .txtLinkOfficial.Text = ""
                    .txtLinkIMDb.Text = ""
                    .txtLinkWiki.Text = ""
                    .txtLinkTrailer.Text = ""
                    ' An index of -1 leaves each lookup combo with no selection.
                    .cmbMedium.SelectedIndex = -1
                    .cmbCondition.SelectedIndex = -1
                    .cmbDvdRegion.SelectedIndex = -1
                    .cmbDvdLayer.SelectedIndex = -1
                    .cmbVolume.SelectedIndex = -1
                    .cmbCollection.SelectedIndex = -1
                    .cmbColour.SelectedIndex = -1
                    .cmbVCodec.SelectedIndex = -1
                    .txtPlot.Text = ""
                    .txtCast.Text = ""
                    .txtNotes.Text = ""
                ElseIf iActionMode = eActionModes.mEdit Then
                    '==== Populate field values from DB
                    Dim con As SqlClient.SqlConnection = Nothing
                    Dim dtRecord As New DataTable
                    Call New DataAccessLayer.DLConnector().CreateConnection(con, "GUIPopulator", "")
                    ' The key goes in as a parameter; CInt on a non-numeric sMuveeDetailsPKey
                    ' throws before the query runs.
                    Dim daRecord As New SqlClient.SqlDataAdapter("SELECT * FROM WatchlistDetailsView WHERE PKey = @PKey", con)
                    daRecord.SelectCommand.Parameters.AddWithValue("@PKey", CInt(.sMuveeDetailsPKey))
                    daRecord.Fill(dtRecord)
                    con.Close()
                    ' Edit mode expects the key to exist; when the query returns no row, Rows(0)
                    ' throws and the form stays partly filled.
                    Dim dr As DataRow = dtRecord.Rows(0)
                    .txtTitle.Text = dr("Title").ToString
                    .txtAltTitle.Text = dr("AlternateTitle").ToString
                    ' Empty ratings leave the mask's current text; a stored 7 is shown as "7.0".
                    If Not ULMain.IsEmpty(dr("Rating")) Then .mskRatingImdb.Text = CDbl(dr("Rating")).ToString("0.0")
                    ' The stored rating must lie within the slider's Minimum..Maximum, or the
                    ' assignment throws.
                    If Not ULMain.IsEmpty(dr("MyRating")) Then .sliderRatingCustom.Value = CInt(dr("MyRating"))
                    .chkSeen.Checked = ULConverter.ConvertStringToBool(dr("Seen").ToString)
                    ' Empty numeric columns are skipped, so those boxes keep the limits and values
                    ' set earlier; stored values outside a box's range make the assignment throw.
                    If Not ULMain.IsEmpty(dr("SerialNo")) Then .numNumber.Value = CDec(dr("SerialNo"))
                    If Not ULMain.IsEmpty(dr("Year")) Then .numReleaseYear.Value = CDec(dr("Year"))
                    If Not ULMain.IsEmpty(dr("nDiscs")) Then .numNDiscs.Value = CDec(dr("nDiscs"))
                    If Not ULMain.IsEmpty(dr("RunTime")) Then .numRuntime.Value = CDec(dr("RunTime"))
                    .txtDirector.Text = dr("Director").ToString
                    .txtCountry.Text = dr("Country").ToString
                    .txtGenre.Text = dr("Genre").ToString
                    .txtClassification.Text = dr("Classification").ToString
                    .txtStudio.Text = dr("Studio").ToString
                    .txtLinkOfficial.Text = dr("OfficialSite").ToString
                    .txtLinkIMDb.Text = dr("IMDbLink").ToString
                    .txtLinkWiki.Text = dr("WikipediaLink").ToString
                    .txtLinkTrailer.Text = dr("IMDbTrailerLink").ToString
                    ' Pairs each lookup combo with its foreign-key column. An empty key clears the
                    ' selection; otherwise SelectedValue is matched against the combo's PKey value
                    ' member, which FillDetailsCombos sets by leaving bIsValueMemberSame False.
                    For Each oLookup As Tuple(Of ComboBox, String) In {Tuple.Create(.cmbMedium, "MediumMainPKey"), Tuple.Create(.cmbCondition, "CondMainPKey"), Tuple.Create(.cmbDvdRegion, "RegionMainPKey"), _
                                                                    Tuple.Create(.cmbDvdLayer, "LayerMainPKey"), Tuple.Create(.cmbVolume, "VolumeMainPKey"), Tuple.Create(.cmbCollection, "CollectionMainPKey"), _
                                                                    Tuple.Create(.cmbColour, "ColourMainPKey"), Tuple.Create(.cmbVCodec, "VCodecMainPKey")}
                        If ULMain.IsEmpty(dr(oLookup.Item2)) Then oLookup.Item1.SelectedIndex = -1 Else oLookup.Item1.SelectedValue = CInt(dr(oLookup.Item2))
                    Next
                    .txtPlot.Text = dr("Plot").ToString
                    .txtCast.Text = dr("Cast").ToString
                    .txtNotes.Text = dr("Notes").ToString
                End If
            End With
        Finally
        End Try
    End Sub
#End Region

#Region "Initialize Form: Settings"
    ''' <summary>
    ''' Works on copies of the form's settings table. The second copy holds only Minimum, Default
    ''' and Maximum rows, sorted by Meta and Sort. Each row's Meta chooses which trio of spin boxes
    ''' InitializeRanges loads, and InitializeRanges always reads from the full copy, not from this
    ''' row.
    ''' </summary>
    Public Sub InitializeFormSettings(ByRef myFormSettings As frmSettings)
        Dim dtSettingsMain As New DataTable, dtSettingsMeta As New DataTable
        Try
            ULDataHandler.CopyDataTable(myFormSettings.dtSettingsMain, dtSettingsMain, "", "", "", True, "", False)
            ULDataHandler.CopyDataTable(dtSettingsMain, dtSettingsMeta, "Id IN ('Minimum','Default','Maximum')", "Meta", "Settings_Ranges", True, "Meta ASC, Sort ASC", False)
            Dim sMeta As String
            With myFormSettings
                For Each dr As DataRow In dtSettingsMeta.Rows
                    sMeta = dr("Meta").ToString
                    Select Case sMeta
                        Case eRangeMeta.nDiscs.ToString
                            InitializeRanges(dtSettingsMain, eRangeMeta.nDiscs, .numNDiscsMin, .numNDiscsDef, .numNDiscsMax, .tooltipSettings)
                        Case eRangeMeta.ReleaseYear.ToString
                            InitializeRanges(dtSettingsMain, eRangeMeta.ReleaseYear, .numRelYrMin, .numRelYrDef, .numRelYrMax, .tooltipSettings)
                        Case eRangeMeta.Runtime.ToString
                            InitializeRanges(dtSettingsMain, eRangeMeta.Runtime, .numRuntimeMin, .numRuntimeDef, .numRuntimeMax, .tooltipSettings)
                        Case eRangeMeta.TVSeason.ToString
                            InitializeRanges(dtSettingsMain, eRangeMeta.TVSeason, .numTVSnsMin, .numTVSnsDef, .numTVSnsMax, .tooltipSettings)
                        Case eRangeMeta.TVEpisode.ToString
                            InitializeRanges(dtSettingsMain, eRangeMeta.TVEpisode, .numTVEpsMin, .numTVEpsDef, .numTVEpsMax, .tooltipSettings)
                        Case eRangeMeta.Ratings.ToString
                            MessageBox.Show("SWORK LATER")
                    End Select
                Next
            End With
        Finally
            dtSettingsMain = Nothing
        End Try
   End Sub

    ''' <summary>
    ''' Loads one range's three spin boxes from the settings rows whose Meta matches the enum name,
    ''' then gives all three the same tooltip showing the loaded limits.
    ''' </summary>
    Private Sub InitializeRanges(ByVal dtSettings As DataTable, ByVal iRangeMeta As eRangeMeta, _
     ByRef numMin As NumericUpDown, ByRef numDef As NumericUpDown, ByRef numMax As NumericUpDown, ByRef tooltipSettings As ToolTip)
        Dim sMeta As String, sToolTip As String
        Try
            ' The filter is built from the enum name, so it depends on the Meta values in the
            ' table being spelled exactly like the eRangeMeta members.
            Dim drFilter() As DataRow = dtSettings.Select("Meta='" & iRangeMeta.ToString & "' AND Id IN ('Minimum','Default','Maximum')")

            For iCount As Integer = 0 To drFilter.Length - 1
                Dim dr As DataRow = drFilter(iCount)
                ' The column is named Id in the filter; DataRow falls back to a case-insensitive
                ' column lookup, so "ID" resolves to the same column.
                sMeta = dr("ID").ToString
                Select Case sMeta
                    ' Each stored value must fit the spin box's design-time Minimum..Maximum, or
                    ' setting Value throws.
                    Case eRangeType.Minimum.ToString : numMin.Value = CDec(dr("Value"))
                    Case eRangeType.Default.ToString : numDef.Value = CDec(dr("Value"))
                    Case eRangeType.Maximum.ToString : numMax.Value = CDec(dr("Value"))
                End Select
                dr = Nothing
            Next
            sToolTip = "Minimum: " & numMin.Value.ToString & vbNewLine & _
             "Maximum: " & numMax.Value.ToString & vbNewLine & _
             "Relation: Min <= Def <= Max"
            tooltipSettings.SetToolTip(numMin, sToolTip)
            tooltipSettings.SetToolTip(numDef, sToolTip)
            tooltipSettings.SetToolTip(numMax, sToolTip)
        Finally
            sToolTip = Nothing
        End Try
    End Sub
#End Region

#Region "Initialize Form: Watchlist"
#End Region

#Region "Initialize Grid: Search"
    ''' <summary>
    ''' Binds the result columns to dtSearch column names. It runs at form start and again after
    ''' every search, before the grid's DataSource is set.
    ''' </summary>
    Private Sub InitializeGridSearch(ByRef myFormMain As frmEntertainmentMgr)
        Try
            With myFormMain
                .colPKey.DataPropertyName = "PKey"
                .colSerialNo.DataPropertyName = "SerialNo"
                .colTitle.DataPropertyName = "Title"
                .colSeen.DataPropertyName = "Seen"
                .colIMDbLink.DataPropertyName = "IMDbLink"

                ' One full row at a time, so the selected row maps to a single PKey for the
                ' preview.
                .grdMuvee.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .grdMuvee.MultiSelect = False
                .colPKey.Visible = False
                .colTitle.DefaultCellStyle.WrapMode = DataGridViewTriState.True
                .colPoster.ImageLayout = DataGridViewImageCellLayout.Stretch
                .colSeen.ReadOnly = True
            End With
        Finally
        End Try
    End Sub
#End Region

#Region "Initialize Grid: WatchList"
    ''' <summary>
    ''' Binds the watchlist columns by name and hides the two key columns, which stay in the grid so
    ''' code can still read each row's keys.
    ''' </summary>
    Private Sub InitializeGridWatchlist(ByRef myFormWatchlist As frmWatchlist)
        With myFormWatchlist
            .colPKey.DataPropertyName = "PKey"
            .colEntertainmentPKey.DataPropertyName = "EntertainmentPKey"
            .colTitleDirector.DataPropertyName = "TitleDirector"
            .colRunTime.DataPropertyName = "RunTime"
            .colRating.DataPropertyName = "Rating"
            .colDateAdded.DataPropertyName = "DateAdded"

            .colPKey.Visible = False
            .colEntertainmentPKey.Visible = False
            .colTitleDirector.DefaultCellStyle.WrapMode = DataGridViewTriState.True
        End With
    End Sub
#End Region

#Region "Fill Preview"
    ''' <summary>
    ''' An empty key clears every preview field and the watchlist. Any other key looks up that row
    ''' in the current dtSearch and copies its columns into the preview, then reloads the watchlist
    ''' for it.
    ''' </summary>
    Public Sub FillPreview(ByRef myFormMain As frmEntertainmentMgr, ByVal sEntertainmentMainPKey As String)
        Try
            With myFormMain
                If ULMain.IsEmpty(sEntertainmentMainPKey) Then
                    .tooltipMain.Active = False
                    .txtPreviewPKey.Text = ""
                    .txtTitle.Text = ""
                    .lblAltTitle.Text = ""
                    .lblRatingIMDb.Text = ""
                    .lblRatingCustom.Text = ""
                    .picSeenUnseen.ImageLocation = IO.Path.Combine(Application.StartupPath, "img", "unseen.png")
                    .txtNumber.Text = ""
                    .txtReleaseYear.Text = ""
                    .txtRuntime.Text = ""
                    .txtDirector.Text = ""
                    .txtGenre.Text = ""
                    .txtStudio.Text = ""
                    .txtCountry.Text = ""
                    .txtClassification.Text = ""
                    .txtColour.Text = ""
                    .txtDvdRegion.Text = ""
                    .txtDvdLayer.Text = ""
                    .txtMedium.Text = ""
                    .txtVCodec.Text = ""
                    .txtCondition.Text = ""
                    .lblVolume.Text = ""
                    .lblCollection.Text = ""
                    .txtPlot.Text = ""
                    .txtCast.Text = ""
                    .txtNotes.Text = ""
                    .lnkIMDb.Text = ""
                    .lnkOfficial.Text = ""
                    .lnkWiki.Text = ""
                    .lnkTrailer.Text = ""
                    ' Passes empty strings for condition and sort, so the default "DateWatched
                    ' DESC" sort is not used on this path.
                    FillPreviewWatchlist(myFormMain, "0000", "", "")
                Else
                    myFormMain.tooltipMain.Active = True
                    ' The key must belong to the current search results; if it is missing, Select
                    ' returns an empty array and indexing it throws.
                    Dim dr As DataRow = .dtSearch.Select("PKey = " & CInt(sEntertainmentMainPKey))(0)
                    .txtPreviewPKey.Text = dr("PKey").ToString
                    .txtTitle.Text = dr("Title").ToString
                    .lblAltTitle.Text = dr("AlternateTitle").ToString
                    ' Val reads the leading number and CInt rounds half to even, so "7.5" shows 8,
                    ' "6.5" shows 6, and an empty rating shows 0.
                    .lblRatingIMDb.Text = CInt(Val(dr("Rating").ToString)).ToString
                    .lblRatingCustom.Text = dr("MyRating").ToString
                    .picSeenUnseen.ImageLocation = IO.Path.Combine(Application.StartupPath, "img", IIf(ULConverter.ConvertStringToBool(dr("Seen").ToString), "seen.png", "unseen.png").ToString)
                    ' The poster path is built from the settings table and the row's Poster and
                    ' PosterLocation values; the empty-key branch above does not touch the poster
                    ' image.
                    .picPosterPreview.ImageLocation = DataAccessLayer.DLMain.CreatePosterPath(frmEntertainmentMgr.dtSettingsMain, dr("Poster").ToString, dr("PosterLocation").ToString, DataAccessLayer.DLMain.ePosterParent.Preview)
                    .txtNumber.Text = dr("SerialNo").ToString
                    .txtReleaseYear.Text = dr("Year").ToString
                    .txtRuntime.Text = dr("RunTime").ToString
                    .txtDirector.Text = dr("Director").ToString
                    .txtGenre.Text = dr("Genre").ToString
                    .txtStudio.Text = dr("Studio").ToString
                    .txtCountry.Text = dr("Country").ToString
                    .txtClassification.Text = dr("Classification").ToString
                    .txtColour.Text = dr("Colour").ToString
                    .txtDvdRegion.Text = dr("Region").ToString
                    .txtDvdLayer.Text = dr("Layer").ToString
                    .txtMedium.Text = dr("Medium").ToString
                    .txtVCodec.Text = dr("VCodec").ToString
                    .txtCondition.Text = dr("Condition").ToString
                    .lblVolume.Text = dr("Volume").ToString
                    .lblCollection.Text = dr("Collection").ToString
                    .txtPlot.Text = dr("Plot").ToString
                    .txtCast.Text = dr("Cast").ToString
                    .txtNotes.Text = dr("Notes").ToString
                    .lnkIMDb.Text = dr("IMDbLink").ToString
                    .lnkOfficial.Text = dr("OfficialSite").ToString
                    .lnkWiki.Text = dr("WikipediaLink").ToString
                    .lnkTrailer.Text = dr("IMDbTrailerLink").ToString
                    FillPreviewWatchlist(myFormMain, sEntertainmentMainPKey)
                End If
                ' The Volume and Collection buttons are enabled only when the preview shows a name
                ' to open.
                myFormMain.btnVolume.Enabled = ULMain.IsEmpty(.lblVolume.Text).Equals(False)
                myFormMain.btnCollection.Enabled = ULMain.IsEmpty(.lblCollection.Text).Equals(False)
            End With
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Unbinds and clears the preview's watchlist grid, fetches rows for the entry through
    ''' DLReader, and stores the SQL it returns on the form. It then rebinds the grid as a disabled,
    ''' single-row display.
    ''' </summary>
    Public Sub FillPreviewWatchlist(ByRef myFormMain As frmEntertainmentMgr, ByVal sEntertainmentMainPKey As String, _
     Optional ByVal sCondition As String = "", Optional ByVal sSort As String = "DateWatched DESC")
        Dim dtFill As New DataTable
        Try
            With myFormMain
                ' DataSource must be cleared first, because Rows.Clear throws on a data-bound
                ' grid.
                .gridWatchlist.DataSource = Nothing
                .gridWatchlist.Rows.Clear()
                .sWatchlistSQL = (New DataAccessLayer.DLReader("GUIPopulator")).FetchWatchlist(dtFill, sEntertainmentMainPKey, sCondition, sSort)
                .gridWatchlist.DataSource = dtFill
                .gridWatchlist.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                .gridWatchlist.MultiSelect = False
                .gridWatchlist.Enabled = False
                .colEntertainmentPKey.Visible = False
                ' On this grid, the entertainment-key column takes the fetched table's PKey
                ' column.
                .colEntertainmentPKey.DataPropertyName = "PKey"
                .colDateWatched.DataPropertyName = "DateWatched"
                .colDateAdded.DataPropertyName = "DateAdded"

                ' Add is allowed only when no fetched row has DateWatched equal to "--"; a single
                ' such pending row disables it.
                .btnWatchlistAdd.Enabled = dtFill.Select("DateWatched = '--'").Length.Equals(0)
            End With
        Finally
            sEntertainmentMainPKey = vbNullString
            dtFill = Nothing
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Carries out cut, copy and paste on the search keyword box with Mid, which is 1-based. For
    ''' example, with text "abcdef", start 2 and length 2, Cut stores "cd" and leaves "abef" with
    ''' the caret at 2. Pasting "XY" instead gives "abXYef" with the caret at 4.
    ''' </summary>
    Public Sub EditUtility(ByRef myFormMain As frmEntertainmentMgr, ByVal eClipboardOp As eClipboardOperation)
        Dim sTextAll As String, sTextSel As String, iStart As Integer, iLength As Integer
        Try
            With myFormMain
                sTextAll = .srchKeyword.Text
                sTextSel = .srchKeyword.SelectedText
                iStart = .srchKeyword.SelectionStart
                iLength = .srchKeyword.SelectionLength
                Select Case eClipboardOp
                    Case eClipboardOperation.Redo
                    Case eClipboardOperation.Undo
                    Case eClipboardOperation.Cut
                        ' With no selection, SetText gets an empty string, which the clipboard API
                        ' rejects with an exception.
                        My.Computer.Clipboard.SetText(sTextSel)
                        .srchKeyword.Text = Mid(sTextAll, 1, iStart) & Mid(sTextAll, iStart + iLength + 1)
                        .srchKeyword.SelectionStart = iStart
                    Case eClipboardOperation.Copy
                        My.Computer.Clipboard.SetText(sTextSel)
                    Case eClipboardOperation.Paste
                        .srchKeyword.Text = Mid(sTextAll, 1, iStart) & My.Computer.Clipboard.GetText() & Mid(sTextAll, iStart + iLength + 1)
                        .srchKeyword.SelectionStart = iStart + My.Computer.Clipboard.GetText().Length
                End Select
            End With
        Finally
            sTextAll = Nothing
            sTextSel = Nothing
            iStart = Nothing
            iLength = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Sends each lookup module to its own DLReader fetch. Modules not listed here, such as
    ''' Category and Comparator, leave the table as it was.
    ''' </summary>
    Private Sub FetchComboData(ByRef dtComboData As DataTable, ByVal eModule As eModules, ByVal sSelectedCategory As String, ByVal sSelectedKeyword As String)
        Dim oDLReader As DataAccessLayer.DLReader
        Try
            oDLReader = New DataAccessLayer.DLReader("GUIPopulator")
            Select Case eModule
                Case eModules.Director : oDLReader.FetchPeople(dtComboData)
                Case eModules.SeriesParent : oDLReader.FetchSeriesParent(dtComboData)
                Case eModules.Keyword : oDLReader.FetchKeyword(dtComboData, sSelectedCategory, sSelectedKeyword)
                Case eModules.Volume : oDLReader.FetchVolumes(dtComboData)
                Case eModules.Collection : oDLReader.FetchCollections(dtComboData)
                Case eModules.Condition : oDLReader.FetchConditions(dtComboData)
                Case eModules.Medium : oDLReader.FetchMedia(dtComboData)
                Case eModules.Region : oDLReader.FetchDvdRegions(dtComboData)
                Case eModules.Layer : oDLReader.FetchDvdLayers(dtComboData)
                Case eModules.Colour : oDLReader.FetchColours(dtComboData)
                Case eModules.VCodec : oDLReader.FetchVCodecs(dtComboData)
            End Select
        Finally
            oDLReader = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Fills a combo in one of three ways. Comparators come from fixed arrays chosen by the
    ''' category's field type, categories come from the field list, and every other module is
    ''' fetched and bound through DataSource. The display and value members are chosen from the
    ''' module or the category.
    ''' </summary>
    Public Sub FillComboBox(ByRef cmbComboBox As ComboBox, ByVal eModule As eModules, _
     Optional ByVal bIsValueMemberSame As Boolean = False, Optional ByVal sCategory As String = "Title", Optional ByVal sKeyword As String = Nothing)
        Dim dtComboBox As DataTable, sComparator As String
        Try
            dtComboBox = New DataTable
            With cmbComboBox
                ' Unbinding first lets Items.Clear run, because items cannot be cleared while a
                ' DataSource is set; after this line, DataSource is always Nothing, so the clear
                ' always happens.
                .DataSource = Nothing
                If ULMain.IsEmpty(.DataSource) Then .Items.Clear()
                ' Spaces are removed so a category such as "Release Year" becomes "ReleaseYear"
                ' and matches field and column names.
                sCategory = sCategory.Replace(" ", "")

                Select Case eModule
                    Case eModules.Director
                        FetchComboData(dtComboBox, eModules.Director, "", "")
                        ' DropDown lets the user type a director that is not in the list.
                        cmbComboBox.DropDownStyle = ComboBoxStyle.DropDown
                    Case eModules.Comparator
                        With New DataAccessLayer.DLMain
                            ' Select Case True takes the first field list that contains the
                            ' category; a category in none of them gets the plain string
                            ' comparators.
                            Select Case True
                                Case ULMain.InArray(.sFieldsStringMax, sCategory) : cmbComboBox.Items.AddRange(.arrComparatorsStringMax)
                                Case ULMain.InArray(.sFieldsNumeric, sCategory) : cmbComboBox.Items.AddRange(.arrComparatorsMath)
                                Case ULMain.InArray(.sFieldsBinary, sCategory) : cmbComboBox.Items.AddRange(.arrBinaryComparators)
                                Case Else : cmbComboBox.Items.AddRange(.arrComparatorsString)
                            End Select
                        End With
                        ' SelectedIndex 0 needs at least one item, so the chosen comparator array
                        ' must not be empty.
                        .Sorted = False
                        .SelectedIndex = 0

                    Case eModules.Category
                        sComparator = myFormEntMgr.srchComparator.Text
                        ' sFieldsAll is a comma-separated list; "Title,Director" becomes two
                        ' items, and the first is selected.
                        .Items.AddRange((New DataAccessLayer.DLMain).sFieldsAll.Split(","c))
                        .Sorted = False
                        .SelectedIndex = 0
                    Case Else
                        ' Only the Keyword module filters by the typed keyword; every other module
                        ' fetches its full list.
                        If Not eModule = eModules.Keyword Then sKeyword = Nothing
                        FetchComboData(dtComboBox, eModule, sCategory, sKeyword)
                        FetchComboData(dtComboBox, eModule, sCategory, sKeyword)

                        ' The members are set before the data source, so the first selection already
                        ' shows (and searches with) the display text.
                        If eModule = eModules.SeriesParent Then
                            .DisplayMember = "SeriesTitle"
                            .ValueMember = "PKey"
                            .DataSource = dtComboBox
                        Else
                            ' For modules after Keyword in the enum, the module's name is the
                            ' column name (eModules.Volume becomes "Volume"); for Keyword and
                            ' earlier, the category column is shown instead.
                            .DisplayMember = IIf(eModule > eModules.Keyword, eModule, sCategory).ToString
                            ' With bIsValueMemberSame, SelectedValue is the displayed text itself;
                            ' otherwise it is the row's PKey.
                            .ValueMember = IIf(bIsValueMemberSame, IIf(eModule > eModules.Keyword, eModule, sCategory).ToString, "PKey").ToString
                            .DataSource = dtComboBox
                            Select Case True        '===Set first value of Combobox as selected if it contains values
                                ' Keyword lists are left unselected so that no suggestion is
                                ' chosen for the user; the other lists start on their first row if
                                ' they have any.
                                Case .Items.Count > 0 And Not eModule = eModules.Keyword
                                    .SelectedIndex = 0
                            End Select

                        End If
                End Select
            End With
        Finally
            sCategory = Nothing
            sKeyword = Nothing
            dtComboBox = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Unbinds and refills every lookup combo on the details form, using PKey as each value member
    ''' so stored foreign keys can select items.
    ''' </summary>
    Private Sub FillDetailsCombos(ByRef myFormDetails As frmDetails)
        myFormDetails.cmbSeriesParent.DataSource = Nothing
        FillComboBox(myFormDetails.cmbSeriesParent, eModules.SeriesParent)
        myFormDetails.cmbMedium.DataSource = Nothing
        ' Nothing passed for a Boolean becomes False, so this combo also uses PKey as its value
        ' member.
        FillComboBox(myFormDetails.cmbMedium, eModules.Medium, Nothing)
        myFormDetails.cmbCondition.DataSource = Nothing
        FillComboBox(myFormDetails.cmbCondition, eModules.Condition)
        myFormDetails.cmbDvdRegion.DataSource = Nothing
        FillComboBox(myFormDetails.cmbDvdRegion, eModules.Region)
        myFormDetails.cmbDvdLayer.DataSource = Nothing
        FillComboBox(myFormDetails.cmbDvdLayer, eModules.Layer)
        myFormDetails.cmbVolume.DataSource = Nothing
        FillComboBox(myFormDetails.cmbVolume, eModules.Volume)
        myFormDetails.cmbCollection.DataSource = Nothing
        FillComboBox(myFormDetails.cmbCollection, eModules.Collection)
        myFormDetails.cmbColour.DataSource = Nothing
        FillComboBox(myFormDetails.cmbColour, eModules.Colour)
        myFormDetails.cmbVCodec.DataSource = Nothing
        FillComboBox(myFormDetails.cmbVCodec, eModules.VCodec)
    End Sub

    ''' <summary>
    ''' Lists the distinct values of one column in MuveeDetailsView that meet a given condition,
    ''' sorted ascending, and binds them to the suggestion list with nothing selected. For example,
    ''' "Director" with "Director like 'Sp%'" runs SELECT DISTINCT Director FROM MuveeDetailsView
    ''' WHERE Director like 'Sp%' ORDER BY Director ASC.
    ''' </summary>
    Public Sub FillSuggestions(ByRef myFormMain As frmEntertainmentMgr, ByVal sCategory As String, ByVal sCondition As String)
        Dim dtFillFromView As DataTable, sDataView As String, sSQL As String
        Try
            dtFillFromView = New DataTable
            sDataView = "MuveeDetailsView"
            ' Category and condition are pasted into the SQL as given; sCondition must be a
            ' complete predicate, because an empty one leaves WHERE with nothing after it.
            sSQL = "SELECT DISTINCT " & sCategory & " FROM " & sDataView & " WHERE " & _
             sCondition & " ORDER BY " & sCategory & " ASC"

            Call New DataAccessLayer.DLReader("GUIPopulator").ExecuteSQL(sSQL, dtFillFromView, "Suggestions")
            With myFormMain
                .lstSuggestions.DataSource = dtFillFromView
                .lstSuggestions.ValueMember = sCategory
                .lstSuggestions.DisplayMember = sCategory
                .lstSuggestions.SelectionMode = SelectionMode.One
                .lstSuggestions.SelectedIndex = -1
                ' The executed SQL is kept on the form for later use.
                .sSuggestionSQL = sSQL
            End With
        Finally
            sSQL = Nothing
            sDataView = Nothing
            dtFillFromView = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Resets the form's timer counters, places the suggestion list at a fixed position, and shows
    ''' or hides it together with its timer.
    ''' </summary>
    Public Sub DisplaySuggestedResults(ByRef myFormMain As frmEntertainmentMgr, Optional ByVal bVisible As Boolean = True)
        With myFormMain
            .iTimerCounter = 0
            .iTimerMax = 0
            .iTimerCounter = 0
            .lstSuggestions.Width = 310
            .lstSuggestions.Left = 265
            .lstSuggestions.Top = 46
            .lstSuggestions.Visible = bVisible
            .tmrSuggestion.Enabled = bVisible
        End With
    End Sub

    Public Sub SetControlTransparency(ByRef myControl As Control, ByVal iCounter As Integer, ByVal iMax As Integer)
    End Sub

#Region "Search Functions"
    ''' <summary>
    ''' Searches using the entertainment type currently set on the main form.
    ''' </summary>
    Public Sub SearchResults(ByRef myFormMain As frmEntertainmentMgr)
        SearchByView(myFormMain, myFormMain.iEntertainmentType)
    End Sub

    ''' <summary>
    ''' After a Yes answer, copies the selected text of the focused preview box into the keyword box
    ''' and that box's field name into the category. When no listed box has focus, both stay Nothing
    ''' and the category and keyword are cleared.
    ''' </summary>
    Friend Sub SearchSelected(ByRef myFormMain As frmEntertainmentMgr)
        Dim dResult As DialogResult, sCatg As String = Nothing, sKeyw As String = Nothing
        Try
            With myFormMain
                dResult = MessageBox.Show("Do you want to search this?", "", MessageBoxButtons.YesNo)
                Select Case dResult
                    Case DialogResult.Yes
                        If .txtTitle.Focused Then
                            sCatg = "Title"
                            sKeyw = .txtTitle.SelectedText
                        End If
                        If .txtDirector.Focused Then
                            sCatg = "Director"
                            sKeyw = .txtDirector.SelectedText
                        End If
                        If .txtPlot.Focused Then
                            sCatg = "Plot"
                            sKeyw = .txtPlot.SelectedText
                        End If
                        If .txtCast.Focused Then
                            sCatg = "Cast"
                            sKeyw = .txtCast.SelectedText
                        End If
                        If .txtNotes.Focused Then
                            sCatg = "Notes"
                            sKeyw = .txtNotes.SelectedText
                        End If
                        If .txtRuntime.Focused Then
                            sCatg = "Runtime"
                            sKeyw = .txtRuntime.SelectedText
                        End If
                        If .txtCountry.Focused Then
                            sCatg = "Country"
                            sKeyw = .txtCountry.SelectedText
                        End If
                        If .txtGenre.Focused Then
                            sCatg = "Genre"
                            sKeyw = .txtGenre.SelectedText
                        End If
                        If .txtStudio.Focused Then
                            sCatg = "Studio"
                            sKeyw = .txtStudio.SelectedText
                        End If

                        .srchCategory.Text = sCatg
                        Threading.Thread.Sleep(200)
                        .srchKeyword.Text = sKeyw
                    Case DialogResult.No
                End Select
            End With
        Finally
            sCatg = Nothing
            sKeyw = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Builds a WHERE condition from the search bar and wraps it in a fixed query that joins the
    ''' watchlist view to its volume and collection links. It runs the query into a fresh dtSearch,
    ''' rebinds the grid, and records the category and condition on the form.
    ''' </summary>
    Private Sub SearchByView(ByRef myFormMain As frmEntertainmentMgr, ByVal iEntertainmentType As eEntertainmentType)
        Dim sCategory As String, sKeyword As String, sCondition As String = "", sComparator As String, _
         sSearchSQL As String, sSelectSQL As String, sSearchVolume As String, sSearchCollection As String
        Try
            ' Returns without touching dtSearch when either list is empty (the product of the
            ' counts is zero) or when the category or comparator text is blank.
            If myFormMain.srchCategory.Items.Count * myFormMain.srchComparator.Items.Count = 0 Or _
             ULMain.IsEmpty(myFormMain.srchCategory.Text) Or ULMain.IsEmpty(myFormMain.srchComparator.Text) Then
                Exit Sub
            End If

            myFormMain.dtSearch = Nothing
            myFormMain.dtSearch = New DataTable
            sCategory = myFormMain.srchCategory.Text
            sKeyword = ULConverter.CleanSQL(myFormMain.srchKeyword.Text.Trim)
            sComparator = myFormMain.srchComparator.Text
            sSearchVolume = myFormMain.srchVolume.Text
            sSearchCollection = myFormMain.srchCollection.Text
            If InStr(sKeyword, "'") > 0 Then ULConverter.CleanSQL(sKeyword)

            Try
                'WHERE 
                If ULMain.IsEmpty(sKeyword) Then
                    ' No keyword gives an always-true condition, so every linked entry is
                    ' returned.
                    sCondition = "( 1=1 )"
                Else
                    Select Case sComparator.ToUpper
                        ' Matches exactly, or by substring, or with the words in order and
                        ' anything between them; "star war" also tries '%star%war%'.
                        Case "AS"
                            sCondition = "(" & sCategory & " = '" & sKeyword & "' OR " & sCategory & " like '%" & _
                             sKeyword & "%' OR " & sCategory & " like '%" & sKeyword.Replace(" ", "%") & "%')"
                        Case "=", "<>"
                            sCondition = sCategory & " " & sComparator & " '" & sKeyword & "'"
                        ' Numeric comparators leave the keyword unquoted; a keyword that is not
                        ' numeric is replaced by the always-false "( 0=1 )", so no rows come back.
                        Case ">", "<", ">=", "<="
                            sCondition = sCategory & " " & sComparator & " " & sKeyword
                            If Not IsNumeric(sKeyword) Then sCondition = "( 0=1 )"
                        ' Strips ", the" from the column value before comparing, so "Godfather,
                        ' the" matches "Godfather". The IN list is built from the raw keyword
                        ' text, not from the cleaned sKeyword.
                        Case "IN", "NOT IN"
                            Dim sReplaceHold(0, 1) As String
                            sReplaceHold(0, 0) = ", the" : sReplaceHold(0, 1) = ""
                            sCategory = "REPLACE(" & sCategory & _
                             ", '" & sReplaceHold(0, 0) & "', '" & sReplaceHold(0, 1) & "')"
                            sCondition = sCategory & " " & sComparator & " (" & BuildInList(myFormMain.srchKeyword.Text.Trim) & ")"

                        ' LIKE is a prefix match: "Star" becomes 'Star%'.
                        Case "LIKE", "NOT LIKE"
                            sCondition = sCategory & " " & sComparator & " '" & sKeyword & "%'"
                        ' SOUNDEX compares how the column value and the keyword sound rather than
                        ' how they are spelled.
                        Case "SOUNDS"
                            sCondition = "SOUNDEX(" & sCategory & ") = SOUNDEX('" & sKeyword & "')"
                    End Select
                End If

                ' Volume and collection filters are exact-equality tests on quoted text, added
                ' only when the combo has a value.
                If Not ULMain.IsEmpty(sSearchVolume) Then
                    sCondition = sCondition & " and Volume = " & QuoteSQLText(sSearchVolume)
                End If
                If Not ULMain.IsEmpty(sSearchCollection) Then
                    sCondition = sCondition & " and Collection = " & QuoteSQLText(sSearchCollection)
                End If
                
                ' For categories listed in the Numeric fields setting, zero values are left out,
                ' for example "Year > 2000 and Year <> 0". The test uses the combo text, not
                ' sCategory, which may be wrapped in REPLACE by now.
                Select Case True
                    Case ULMain.InArray(CStr(DataAccessLayer.DLSettings.FetchOneSetting(frmEntertainmentMgr.dtSettingsMain, "Fields", "Numeric")), myFormMain.srchCategory.Text)
                        sCondition = sCondition & " and " & sCategory & " <> 0"
                End Select

                With myFormMain
                    Select Case iEntertainmentType
                        Case eEntertainmentType.Muvee
                            myFormMain.statusSearchMode.Text = "Search Mode: Muvees"
                            sSelectSQL = "SELECT *"
                        Case eEntertainmentType.TVSeries
                            myFormMain.statusSearchMode.Text = "Search Mode: TV Series"
                            sSelectSQL = "SELECT *"
                    End Select

                    ' The inner query keeps rows linked to the chosen volume, or to any volume
                    ' when the box is blank, because '' = '' is true. The outer join then keeps
                    ' rows whose collection matches by LIKE or any collection when blank, and the
                    ' WHERE filters over alias X. Because the joins are inner joins, entries with
                    ' no volume link or no collection link never appear, and DISTINCT A.* removes
                    ' the duplicates caused by multiple volume links.
                    sSearchSQL = "FROM (" & vbNewLine & "	SELECT DISTINCT A.* FROM (" & vbNewLine & "		SELECT WatchlistDetailsView.*" & vbNewLine & _
                     "		FROM WatchlistDetailsView " & vbNewLine & "		INNER JOIN JunctionEntityVolume ON WatchlistDetailsView.PKey = JunctionEntityVolume.EntertainmentPKey" & vbNewLine & _
                     "		INNER JOIN Volume ON JunctionEntityVolume.VolumePKey = Volume.PKey" & vbNewLine & "		WHERE (Volume.Title = " & QuoteSQLText(sSearchVolume) & " OR " & QuoteSQLText(sSearchVolume) & " = '')" & vbNewLine & "	) AS A" & vbNewLine & _
                     "		INNER JOIN JunctionEntityCollection ON A.PKey = JunctionEntityCollection.EntertainmentPKey" & vbNewLine & "		INNER JOIN Collection ON JunctionEntityCollection.CollectionPKey = Collection.PKey" & _
                     "			AND (Collection.Title LIKE " & QuoteSQLText(sSearchCollection) & " OR " & QuoteSQLText(sSearchCollection) & " = '')) AS X WHERE " & sCondition & vbNewLine

                    ' The full SQL is stored on the form before it runs.
                    .sSearchSQL = sSelectSQL & " " & sSearchSQL
                    Call New DataAccessLayer.DLReader("GUIPopulator").ExecuteSQL(.sSearchSQL, .dtSearch, "Search")
                    .statusCount.Text = "Showing " & myFormMain.dtSearch.Rows.Count & " results.."
                    ' The columns are rebound before the new dtSearch is attached, so they map to
                    ' its column names.
                    InitializeGridSearch(myFormMain)
                    FillGridSearch(myFormMain)

                    ' Selects the first result, or clears the preview when the search found
                    ' nothing.
                    If .grdMuvee.RowCount > 0 Then
                        .grdMuvee.Rows(0).Selected = True
                    Else
                        FillPreview(myFormMain, Nothing)
                    End If
                    ' Update is enabled only when the grid has at least one row.
                    .mnuUpdate.Enabled = .grdMuvee.RowCount.Equals(0).Equals(False)
                    ' For IN searches, the stored category is the REPLACE(...) expression, not the
                    ' plain field name.
                    myFormMain.sCategory = sCategory
                    myFormMain.sCondition = sCondition
                End With

            Finally
                sCategory = Nothing
                sKeyword = Nothing
                sComparator = Nothing
                sSearchSQL = Nothing
                sSearchVolume = Nothing
                sSearchCollection = Nothing
                sCondition = Nothing
            End Try
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Wraps a value in single quotes and doubles any quote inside it; Nothing becomes ''. For
    ''' example, O'Brien becomes 'O''Brien'.
    ''' </summary>
    Private Shared Function QuoteSQLText(ByVal sValue As String) As String
        If sValue Is Nothing Then sValue = ""
        Return "'" & sValue.Replace("'", "''") & "'"
    End Function

    ''' <summary>
    ''' Splits on commas and trims each item. It removes one pair of surrounding quotes and
    ''' undoubles inner quotes, then quotes the item again. For example, "Heat, 'Ran', 'O''Neil'"
    ''' becomes 'Heat', 'Ran', 'O''Neil'. An empty list gives a single '' item, and commas inside
    ''' quotes still split.
    ''' </summary>
    Private Shared Function BuildInList(ByVal sList As String) As String
        Dim sItems() As String = sList.Split(","c)
        For iCount As Integer = 0 To sItems.Length - 1
            Dim sItem As String = sItems(iCount).Trim
            If sItem.Length >= 2 AndAlso sItem.StartsWith("'") AndAlso sItem.EndsWith("'") Then
                sItem = sItem.Substring(1, sItem.Length - 2).Replace("''", "'")
            End If
            sItems(iCount) = QuoteSQLText(sItem)
        Next
        Return String.Join(", ", sItems)
    End Function

    ''' <summary>
    ''' Detaches the grid before clearing it, because a bound grid's Rows.Clear throws, then
    ''' attaches the current dtSearch.
    ''' </summary>
    Private Sub FillGridSearch(ByRef myFormMain As frmEntertainmentMgr)
        With myFormMain
            Try
                .grdMuvee.DataSource = Nothing
                .grdMuvee.Rows.Clear()
                .grdMuvee.DataSource = .dtSearch
            Finally
            End Try
        End With
    End Sub

    Private Sub SearchByStoredProc(ByRef myFormMain As frmEntertainmentMgr, ByVal iEntertainmentType As eEntertainmentType)
    End Sub

#End Region

    ''' <summary>
    ''' Puts the text on the clipboard, runs sqlformat.exe from the program folder, and returns
    ''' whatever text is on the clipboard when the formatter exits. With empty input, the clipboard
    ''' is left as it was, so the formatter works on its existing contents.
    ''' </summary>
    Public Function FormatSQL(Optional ByVal sClipboardText As String = "") As String
        Try
            If Not ULMain.IsEmpty(sClipboardText) Then My.Computer.Clipboard.SetText(sClipboardText)
            Threading.Thread.Sleep(200)
            Dim oFormatter As Process = Process.Start(IO.Path.Combine(Application.StartupPath, "sqlformat.exe"))
            ' The formatter is waited for; the window keeps answering, as an X11 clipboard is read
            ' from the program that set it.
            While Not oFormatter.WaitForExit(50)
                Application.DoEvents()
            End While
            Return My.Computer.Clipboard.GetText()
        Finally
        End Try
    End Function

    ''' <summary>
    ''' Sends a changed range box to AssignRanges with that range's min, default and max spin boxes.
    ''' Ratings uses NumericUpDown9, NumericUpDown8 and NumericUpDown7 in that order.
    ''' </summary>
    Public Sub AdjustRanges(ByRef myFormSettings As frmSettings, ByVal iRangeMeta As eRangeMeta, ByVal iRangeType As eRangeType)
        Try
            With myFormSettings
                Select Case iRangeMeta
                    Case eRangeMeta.nDiscs
                        AssignRanges(iRangeType, .numNDiscsMin, .numNDiscsDef, .numNDiscsMax, .tooltipSettings)
                    Case eRangeMeta.ReleaseYear
                        AssignRanges(iRangeType, .numRelYrMin, .numRelYrDef, .numRelYrMax, .tooltipSettings)
                    Case eRangeMeta.Runtime
                        AssignRanges(iRangeType, .numRuntimeMin, .numRuntimeDef, .numRuntimeMax, .tooltipSettings)
                    Case eRangeMeta.TVSeason
                        AssignRanges(iRangeType, .numTVSnsMin, .numTVSnsDef, .numTVSnsMax, .tooltipSettings)
                    Case eRangeMeta.TVEpisode
                        AssignRanges(iRangeType, .numTVEpsMin, .numTVEpsDef, .numTVEpsMax, .tooltipSettings)
                    Case eRangeMeta.Ratings
                        AssignRanges(iRangeType, .NumericUpDown9, .NumericUpDown8, .NumericUpDown7, .tooltipSettings)
                End Select
            End With
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Picks the action from the first three letters of the range type's name. A Min change raises
    ''' the default's lower limit, and a Max change lowers its upper limit. If the bounds then
    ''' cross, the other bound and the default are moved to match, and a Def change only refreshes
    ''' the tooltip.
    ''' </summary>
    Private Sub AssignRanges(ByVal iRangeType As eRangeType, ByRef numMin As NumericUpDown, ByRef numDef As NumericUpDown, _
     ByRef numMax As NumericUpDown, ByRef tooltipSettings As ToolTip)
        Dim sToolTip As String
        Try
            Select Case Left(iRangeType.ToString, 3).ToUpper
                Case "MIN"
                    ' NumericUpDown raises Value when Minimum goes above it. With min 1, default 3
                    ' and max 5, raising min to 4 moves the default to 4 and leaves max at 5.
                    ' Raising min to 8 also sets max and default to 8.
                    numDef.Minimum = numMin.Value
                    If numMin.Value > numMax.Value Then
                        numMax.Value = numMin.Value
                        numDef.Value = numMin.Value
                    End If
                Case "DEF"
                Case "MAX"
                    numDef.Maximum = numMax.Value
                    If numMin.Value > numMax.Value Then
                        numMin.Value = numMax.Value
                        numDef.Value = numMax.Value
                    End If
            End Select

            ' The tooltip is rebuilt after each change so it shows the current limits.
            sToolTip = "Minimum: " & numMin.Value.ToString & vbNewLine & _
             "Maximum: " & numMax.Value.ToString & vbNewLine & _
             "Relation: Min <= Def <= Max"
            tooltipSettings.SetToolTip(numMin, sToolTip)
            tooltipSettings.SetToolTip(numDef, sToolTip)
            tooltipSettings.SetToolTip(numMax, sToolTip)
        Finally
            sToolTip = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Stretches the overlay panel over the whole form and shows or hides it, switching the wait
    ''' cursor with it so input is blocked while it is shown.
    ''' </summary>
    Public Sub HideAllControls(ByRef myFormMain As frmEntertainmentMgr, ByVal bHideControls As Boolean)
        With myFormMain
            .pnlHideControls.Left = 0
            .pnlHideControls.Top = 0
            .pnlHideControls.Width = .Width
            .pnlHideControls.Height = .Height
            .pnlHideControls.Visible = bHideControls
            .pnlHideControls.UseWaitCursor = bHideControls
            If bHideControls Then
                .pnlHideControls.Cursor = Cursors.WaitCursor
            Else
                .pnlHideControls.Cursor = Cursors.Default
            End If
        End With
    End Sub

    ''' <summary>
    ''' Uses Or, not OrElse, so all three checks run and every failing range adds its own message.
    ''' Only discs, release year and runtime are checked, and messages are appended to whatever
    ''' sErrorMessage already holds.
    ''' </summary>
    Public Function ValidateSettings(ByVal f As frmSettings, ByRef sErrorMessage As String) As Boolean
        If Not ValidateRanges(sErrorMessage, "Discs", f.numNDiscsMin.Value, f.numNDiscsDef.Value, f.numNDiscsMax.Value) Or _
         Not ValidateRanges(sErrorMessage, "Release Year", f.numRelYrMin.Value, f.numRelYrDef.Value, f.numRelYrMax.Value) Or _
         Not ValidateRanges(sErrorMessage, "Runtime", f.numRuntimeMin.Value, f.numRuntimeDef.Value, f.numRuntimeMax.Value) Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' A range is valid when min &lt;= default &lt;= max, so equal values pass; 1, 5, 3 fails
    ''' because the default 5 is above the maximum 3.
    ''' </summary>
    Private Function ValidateRanges(ByRef sErrorMessage As String, ByVal sCategory As String, _
                  ByVal iMin As Decimal, ByVal iDef As Decimal, ByVal iMax As Decimal) As Boolean

        Dim bInvalid As Boolean = False
        Try
            If iMin > iDef Or _
                iDef > iMax Then
                AppendMessages(sErrorMessage, "Default value of " & sCategory & " should be between Minimum and Maximum values")
                bInvalid = True
            End If

            Return Not bInvalid
        Finally
            bInvalid = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Each message is followed by a newline, so appended messages appear on separate lines.
    ''' </summary>
    Private Sub AppendMessages(ByRef sFinalMessage As String, ByVal sPartialMessage As String)
        sFinalMessage &= sPartialMessage & vbNewLine
    End Sub

    ''' <summary>
    ''' With the values InitializeFormLogin sets, 500 / 50, the timer ticks every 10 ms; that method
    ''' must run first so both values are set.
    ''' </summary>
    Public Sub AnimateResize(ByRef myFormLogin As frmLogin)
        With myFormLogin
            .tmrAnimateControl.Interval = myFormLogin.iAnimationDuration / myFormLogin.iTickTransitions
            .tmrAnimateControl.Enabled = True
        End With
    End Sub
#Region "Form Login"
    ''' <summary>
    ''' Sets the compact login layout and its default buttons, then binds both security-question
    ''' combos to the SecurityQuestions settings rows sorted by Sort.
    ''' </summary>
    Public Sub InitializeFormLogin(ByRef myFormLogin As frmLogin)
        Dim dtFillCombo As New DataTable
        Try
            With myFormLogin
                .Height = 223 : .Width = 436
                .iAnimationDuration = 500 : .iTickTransitions = 50
                .pnlLogin.Enabled = True
                .txtPassword.PasswordChar = "•"c
                .StartPosition = FormStartPosition.CenterScreen
                .AcceptButton = .btnOK
                .CancelButton = .btnCancel

                ULDataHandler.CopyDataTable(New DataAccessLayer.DLSettings(Nothing).FetchAllSettings(), dtFillCombo, "Meta = 'SecurityQuestions'", "Value", "SecurityQuestions", True, "Sort ASC")
                .cmbNewSecQues.DataSource = dtFillCombo
                .cmbNewSecQues.DisplayMember = "Value"
                .cmbNewSecQues.ValueMember = "Value"
                ' Both combos share one DataTable on the same form, so they share one binding
                ' position and selecting in one moves the other.
                .cmbResetSecQues.DataSource = dtFillCombo
                .cmbResetSecQues.DisplayMember = "Value"
                .cmbResetSecQues.ValueMember = "Value"
            End With
        Finally
            dtFillCombo = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' A height of 447 uncovers the access-request fields. The login panel stays usable unless
    ''' bDisableLoginControls is set, and the fields are reset after the resize when asked.
    ''' </summary>
    Public Sub ShowAccessRequest(ByRef myFormLogin As frmLogin, ByVal bResetFields As Boolean)
        With myFormLogin
            .pnlLogin.Enabled = myFormLogin.bDisableLoginControls.Equals(False)
            .Height = 447 : .Width = 436
            .StartPosition = FormStartPosition.CenterParent
            .AcceptButton = .btnRequestAccess
        End With
        If bResetFields Then ResetAccessRequest(myFormLogin)
    End Sub

    ''' <summary>
    ''' Resets the fields first if asked, then returns to the compact 223 x 436 login size with OK
    ''' as the accept button.
    ''' </summary>
    Public Sub HideAccessRequest(ByRef myFormLogin As frmLogin, ByVal bResetFields As Boolean)
        If bResetFields Then ResetAccessRequest(myFormLogin)
        With myFormLogin
            .Height = 223 : .Width = 436
            .pnlLogin.Enabled = True
            .StartPosition = FormStartPosition.CenterParent
            .AcceptButton = .btnOK
        End With
    End Sub

    ''' <summary>
    ''' Clears every access-request input and leaves the question combo unselected.
    ''' </summary>
    Public Sub ResetAccessRequest(ByRef myFormLogin As frmLogin)
        With myFormLogin
            .txtNewUserName.Text = ""
            .txtNewPassword.Text = ""
            .txtNewPasswordRetype.Text = ""
            .cmbNewSecQues.SelectedIndex = -1
            .txtNewSecAns.Text = ""
        End With
    End Sub

    ''' <summary>
    ''' A width of 785 uncovers the password-retrieval fields beside the login panel, and Retrieve
    ''' becomes the accept button.
    ''' </summary>
    Public Sub ShowPasswordRetrieval(ByRef myFormLogin As frmLogin, ByVal bResetFields As Boolean)
        With myFormLogin
            .pnlLogin.Enabled = myFormLogin.bDisableLoginControls.Equals(False)
            .txtUserName.Text = .txtUserName.Text
            .Height = 223 : .Width = 785
            .StartPosition = FormStartPosition.CenterParent
            .AcceptButton = .btnRetrievePassword
        End With
        If bResetFields Then ResetPasswordRetrieval(myFormLogin)
    End Sub

    ''' <summary>
    ''' Undoes ShowPasswordRetrieval, optionally clearing its fields first.
    ''' </summary>
    Public Sub HidePasswordRetrieval(ByRef myFormLogin As frmLogin, ByVal bResetFields As Boolean)
        If bResetFields Then ResetPasswordRetrieval(myFormLogin)
        With myFormLogin
            .Height = 223 : .Width = 436
            .pnlLogin.Enabled = True
            .StartPosition = FormStartPosition.CenterParent
            .AcceptButton = .btnOK
        End With
    End Sub

    Public Sub ResetPasswordRetrieval(ByRef myFormLogin As frmLogin)
        With myFormLogin
            .txtResetUserName.Text = ""
            .cmbResetSecQues.SelectedIndex = -1
            .txtResetSecAns.Text = ""
        End With
    End Sub
#End Region

    ''' <summary>
    ''' Shows the login form modally, owned by the splash form, and disposes it once it closes.
    ''' </summary>
    Friend Shared Sub DisplayLoginScreen(ByRef frmSplash As frmSplash)
        Dim frmLogin As frmLogin
        Try
            frmLogin = New frmLogin
            frmLogin.ShowDialog(frmSplash)
            frmLogin.Dispose()
        Finally
            frmLogin = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Returns sSplashImgLocation exactly as it was passed in.
    ''' </summary>
    Friend Shared Function FetchRandomSplashImage(ByRef sSplashImgLocation As String, ByVal dtSettingsMain As DataTable) As String
        Dim rand As Random, iRandomImageCount As Integer
        Try
            ' Ticks Mod Integer.MaxValue keeps the seed below Integer.MaxValue, so CInt cannot
            ' overflow.
            rand = New Random(CInt((DateTime.Now.Ticks Mod Integer.MaxValue)))
            ' The upper bound of Next is exclusive, so the result is between 0 and 28.
            iRandomImageCount = rand.Next(0, 29)
            Return sSplashImgLocation
        Finally
            rand = Nothing
            iRandomImageCount = Nothing
        End Try
    End Function


    ''' <summary>
    ''' For a request or a default-password change, checks the entered values with
    ''' SecurityManagementLayer validations, shows or hides the warning icons, and sets the strength
    ''' bar. Retrieve and Login do nothing here.
    ''' </summary>
    Public Shared Sub AllowAccess(ByRef myFormLogin As frmLogin, ByVal iAccessType As frmLogin.eAccessType, ByVal bAddtnTrueCond As Boolean)
        Dim objBLMain As BLMain
        Dim dBandWdth As Double, bPswdMismtch As Boolean, bSecAns As Boolean
        Try
            objBLMain = New BLMain(BLMain.eInitMode.Users)
            With myFormLogin
                Select Case iAccessType
                    Case frmLogin.eAccessType.Retrieve


                    Case frmLogin.eAccessType.Request
                        dBandWdth = 0
                        Try

                            ' bPswdMismtch is True when the two entries are equal, so the mismatch
                            ' icon is shown when it is False.
                            bPswdMismtch = .txtNewPassword.Text.Equals(.txtNewPasswordRetype.Text)
                            Call New SecurityManagementLayer.SLValidations().EvaluateAccessReqConditions(bAddtnTrueCond, .txtNewUserName.Text, .txtNewPassword.Text, bPswdMismtch, .cmbNewSecQues.SelectedIndex, .txtNewSecAns.Text, bSecAns, dBandWdth)
                            .picNewPasswordMismatch.Visible = bPswdMismtch.Equals(False)
                            .picExistingUser.Visible = bSecAns

                            ' dBandWdth is treated as a fraction of the bar's span; on a 0..100
                            ' bar, 0.6 gives 60. A value outside 0..1 would put Value out of range
                            ' and throw.
                            .progPasswordStrength.Value = .progPasswordStrength.Minimum + dBandWdth * (.progPasswordStrength.Maximum - .progPasswordStrength.Minimum)
                        Finally
                            bPswdMismtch = Nothing : bSecAns = Nothing
                            dBandWdth = 0
                        End Try
                    Case frmLogin.eAccessType.Login

                    Case frmLogin.eAccessType.ChangeDefault
                        dBandWdth = 0
                        Try
                            bPswdMismtch = .txtChngDefPswd.Text.Equals(.txtChngDefPswdRetype.Text)
                            Call New SecurityManagementLayer.SLValidations().EvaluateDefaultPswdChangeConditions(bAddtnTrueCond, .txtChngDefPswd.Text, bPswdMismtch, dBandWdth)
                            .picChngDefPswdMismatch.Visible = bPswdMismtch.Equals(False)
                            .progChngDefPswdStrength.Value = .progChngDefPswdStrength.Minimum + dBandWdth * (.progChngDefPswdStrength.Maximum - .progChngDefPswdStrength.Minimum)
                            ' The form's title shows the raw dBandWdth value.
                            .Text = dBandWdth
                        Finally
                            bPswdMismtch = Nothing
                            dBandWdth = 0
                        End Try
                End Select
            End With
        Finally
            objBLMain = Nothing
        End Try
    End Sub
End Class
