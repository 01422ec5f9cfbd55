' Routes the main form's search filters, result grid, context menu, preview buttons, watchlist and
' suggestion list to GUIPopulator, BLMain and the data-access reader and writer. Each filter
' change or search request builds a fresh GUIPopulator over the form and calls SearchResults.
' Selecting a grid row then passes that row's colPKey value to FillPreview, and txtPreviewPKey is
' later the key the watchlist actions use. The movie and TV-series menu items share the form's
' iEntertainmentType and uncheck each other. Each handler with a Try block reports failures
' through BLException.ThrowBLException, naming itself.
Imports System.Data
Imports BusinessLogicLayer
Imports UniversalLayer

Partial Public NotInheritable Class frmEntertainmentMgr
    Inherits System.Windows.Forms.Form

#Region "Search Processing"

    ''' <summary>
    ''' Any change to the keyword text reruns the whole search, including changes made in code by
    ''' btnVolume_Click, btnCollection_Click, btnClearFilters_Click, lblDirector_Click and
    ''' lstSuggestions_Click. A new GUIPopulator is built for each event, so no populator state
    ''' carries over from one search to the next.
    ''' </summary>
    Private Sub srchKeyword_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles srchKeyword.TextChanged
        Dim gp As GUIPopulator
        Try
            gp = New GUIPopulator(Me)
            gp.SearchResults(Me)
        Catch ex As Exception
            ' The qualified handler name is the only thing that tells one failure report from
            ' another in this form, so it must be kept in step if the handler is renamed.
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.srchKeyword_TextChanged", True)
        Finally
            ' This runs whether or not SearchResults threw, so the local reference is always
            ' cleared before the handler returns.
            gp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Fires for user picks and for SelectedIndex or Text assignments in code that change the
    ''' index. One preview-button click can therefore start more than one search.
    ''' </summary>
    Private Sub srchCollection_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles srchCollection.SelectedIndexChanged
        Dim gp As GUIPopulator
        Try
            gp = New GUIPopulator(Me)
            gp.SearchResults(Me)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.srchCollection_SelectedIndexChanged", True)
        Finally
            gp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' This is the same search refresh, triggered when the volume filter changes. btnVolume_Click
    ''' and btnClearFilters_Click set this index in code and can raise it.
    ''' </summary>
    Private Sub srchVolume_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles srchVolume.SelectedIndexChanged
        Dim gp As GUIPopulator
        Try
            gp = New GUIPopulator(Me)
            gp.SearchResults(Me)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.srchVolume_SelectedIndexChanged", True)
        Finally
            gp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' This is the same search refresh as the other filters, for the loaned-to control's click.
    ''' </summary>
    Private Sub srchLoanedTo_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim gp As GUIPopulator
        Try
            gp = New GUIPopulator(Me)
            gp.SearchResults(Me)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.srchLoanedTo_Click", True)
        Finally
            gp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' This is the same search refresh, for a change of the loaned-to selection.
    ''' </summary>
    Private Sub srchLoanedTo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim gp As GUIPopulator
        Try
            gp = New GUIPopulator(Me)
            gp.SearchResults(Me)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.srchLoanedTo_SelectedIndexChanged", True)
        Finally
            gp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Process.Start hands the label's text to the shell, which opens it with the default handler.
    ''' The text must therefore be a full URL or path. An empty or unusable target throws, and the
    ''' error goes to the Catch.
    ''' </summary>
    Private Sub lnkIMDb_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkIMDb.LinkClicked
        Try
            Process.Start(lnkIMDb.Text)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.lnkIMDb_LinkClicked", True)
        End Try
    End Sub

    ''' <summary>
    ''' This works like lnkIMDb_LinkClicked: the visible link text is itself the target that gets
    ''' launched.
    ''' </summary>
    Private Sub lnkOfficial_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkOfficial.LinkClicked
        Try
            Process.Start(lnkOfficial.Text)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.lnkOfficial_LinkClicked", True)
        End Try
    End Sub
    ''' <summary>
    ''' This works like lnkIMDb_LinkClicked: the shell opens the label text as is.
    ''' </summary>
    Private Sub lnkWiki_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWiki.LinkClicked
        Try
            Process.Start(lnkWiki.Text)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.lnkWiki_LinkClicked", True)
        End Try
    End Sub
    ''' <summary>
    ''' This works like lnkIMDb_LinkClicked: the shell opens the label text as is.
    ''' </summary>
    Private Sub lnkTrailer_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkTrailer.LinkClicked
        Try
            Process.Start(lnkTrailer.Text)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.lnkTrailer_LinkClicked", True)
        End Try
    End Sub

#End Region

#Region "grdMuvee Section"

    ''' <summary>
    ''' A double-click on any cell opens the update path. The mouse event arguments are passed
    ''' through as plain EventArgs.
    ''' </summary>
    Private Sub grdMuvee_CellMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles grdMuvee.CellMouseDoubleClick
        mnuUpdate_Click(sender, e)
    End Sub

    Private Sub grdMuvee_CellMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles grdMuvee.CellMouseDown
        ' Ctrl+left-click acts like a double-click. The test is for equality with Keys.Control, so
        ' with Ctrl+Shift held, ModifierKeys is Control Or Shift, which fails the test and falls
        ' to the Else branch.
        If Control.ModifierKeys = Keys.Control And Control.MouseButtons = Windows.Forms.MouseButtons.Left Then
            mnuUpdate_Click(sender, e)
        Else
            Dim gp As GUIPopulator
            Dim sKey As String
            Try
                gp = New GUIPopulator(Me)
                ' A RowIndex of -1 is the column header row, so header clicks are ignored in both
                ' branches. A plain left click acts only in the IMDb link column.
                If e.RowIndex >= 0 And e.Button = Windows.Forms.MouseButtons.Left Then
                    ' The clicked column is compared with the column index of the colIMDbLink cell
                    ' in the same row, so the grid's column order can change without breaking
                    ' this.
                    If e.ColumnIndex = grdMuvee.Rows(e.RowIndex).Cells("colIMDbLink").ColumnIndex Then
                        ' The cell value is launched as a link. An empty link cell makes this line
                        ' throw, and the error is reported through the Catch below.
                        Process.Start(grdMuvee.Rows(e.RowIndex).Cells("colIMDbLink").Value.ToString)
                    End If
                ElseIf e.RowIndex >= 0 And e.Button = Windows.Forms.MouseButtons.Right Then
                    'select the row that was right clicked
                    grdMuvee.Rows(e.RowIndex).Selected = True
                    'and update the wording in the context menu
                    If grdMuvee.Rows(e.RowIndex).Cells("colSeen").Value.ToString = "1" Then
                        ' Selecting the row first also raises grdMuvee_SelectionChanged, so the
                        ' preview can switch before the menu opens. A colSeen of "1" turns the
                        ' item into the undo action. The ampersand sets the item's access key, so
                        ' this one shows as "Unseen" with the s underlined.
                        cmnuSeenUnseen.Text = "Un&seen"
                    Else
                        cmnuSeenUnseen.Text = "&Seen"
                    End If
                End If
            Catch ex As Exception
                BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.grdMuvee_CellMouseDown", True)
            Finally
                sKey = Nothing
                gp = Nothing
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Loads the preview for the first selected row. This handler runs on every selection change,
    ''' including rows selected in code by the right-click branch above.
    ''' </summary>
    Private Sub grdMuvee_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles grdMuvee.SelectionChanged
        Dim gp As GUIPopulator
        Dim sKey As String
        Try
            ' No preview is loaded while any filter is unset.
            If srchCategory.Text.Length = 0 OrElse srchComparator.Text.Length = 0 OrElse _
                srchVolume.SelectedIndex = -1 OrElse _
                srchCollection.SelectedIndex = -1 Then
                Exit Sub
            End If
            gp = New GUIPopulator(Me)
            If grdMuvee.Rows.Count > 0 Then
                If grdMuvee.SelectedRows.Count > 0 Then
                    ' SelectedRows(0) can be read only after the count check above. The extra
                    ' Selected test is the last check before the key cell is read.
                    If grdMuvee.SelectedRows(0).Selected Then
                        Try
                            ' CStr throws on a DBNull key cell. The inner Catch turns that into a
                            ' silent exit, so a keyless row leaves the current preview as it was
                            ' rather than reporting an error.
                            sKey = CStr(grdMuvee.SelectedRows(0).Cells("colPKey").Value)
                        Catch ex As Exception
                            sKey = Nothing
                            Exit Sub
                        End Try
                        ' An empty key also skips FillPreview, so only rows with a real key
                        ' replace the preview.
                        If Not ULMain.IsEmpty(sKey) Then
                            gp.FillPreview(Me, sKey)
                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.grdMuvee_SelectionChanged", True)
        Finally
            sKey = Nothing
            gp = Nothing
        End Try
    End Sub

#End Region

#Region "Context Menu Strip Section"

    ''' <summary>
    ''' Each context-menu item calls its main-menu or button handler, so the behaviour lives in one
    ''' place and both entry points stay the same.
    ''' </summary>
    Private Sub cmnuNew_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuNew.Click
        mnuNew_Click(sender, e)
    End Sub

    Private Sub cmnuUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuUpdate.Click
        mnuUpdate_Click(sender, e)
    End Sub

    Private Sub cmnuClipboardCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuClipboardCopy.Click
        mnuClipboardCopy_Click(sender, e)
    End Sub

    Private Sub cmnuWatchlistAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmnuWatchlistAdd.Click
        btnWatchlistAdd_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Reloads the preview for the first selected row through FillPreview.
    ''' </summary>
    Private Sub cmnuSeenUnseen_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim gp As GUIPopulator
        Dim sKey As String
        Dim sValue, sSQL As String
        Try
            gp = New GUIPopulator(Me)
            If grdMuvee.Rows.Count > 0 Then
                If grdMuvee.SelectedRows.Count > 0 Then
                    If grdMuvee.SelectedRows(0).Selected Then
                        ' Unlike grdMuvee_SelectionChanged, a missing key is not handled locally
                        ' here. Value.ToString on an empty cell throws, and the error goes to the
                        ' outer Catch.
                        sKey = grdMuvee.SelectedRows(0).Cells("colPKey").Value.ToString
                        sSQL = "SELECT tmpSeen AS Seen " & _
                               "FROM EntertainmentMain " & _
                               "WHERE PKey='" & sKey & "'"
                        ' The preview is refreshed for the same key that was read from the grid.
                        gp.FillPreview(Me, sKey)
                    End If
                End If
            End If
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.cmnuSeenUnseen_Click", True)
        Finally
            sSQL = Nothing
            sValue = Nothing
            sKey = Nothing
            gp = Nothing
        End Try
    End Sub

    Private Sub cmnuChangePoster_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        MessageBox.Show("Add Code HERE")
    End Sub

#End Region

#Region "Preview Tab Processing"

    ''' <summary>
    ''' Jumps from the preview to the search results for the previewed volume. The keyword is
    ''' cleared and the collection filter goes to its first entry before the volume is set. If
    ''' lblVolume.Text matches a list item, setting Text changes the index and
    ''' srchVolume_SelectedIndexChanged reruns the search.
    ''' </summary>
    Private Sub btnVolume_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnVolume.Click
        Try
            srchKeyword.Text = ""
            srchKeyword.Text = ""
            srchCollection.SelectedIndex = 0
            srchVolume.Text = lblVolume.Text
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.btnVolume_Click", True)
        End Try
    End Sub

    ''' <summary>
    ''' This mirrors btnVolume_Click. Here the volume is reset to its first entry and the collection
    ''' filter takes the previewed collection label.
    ''' </summary>
    Private Sub btnCollection_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCollection.Click
        Try
            srchKeyword.Text = ""
            srchKeyword.Text = ""
            srchVolume.SelectedIndex = 0
            srchCollection.Text = lblCollection.Text
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.btnCollection_Click", True)
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Opens the details form modally, preset to the movie type. ShowDialog blocks until the form
    ''' closes. A form shown with ShowDialog is not disposed on close, so it is disposed explicitly.
    ''' </summary>
    Private Sub mnuNewMuvee_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNewMuvee.Click
        Dim f As frmDetails
        Try
            f = New frmDetails With {.iEntertainmentType = eEntertainmentType.Muvee}
            f.ShowDialog(Me)
            f.Dispose()
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuNewMuvee_Click", True)
        Finally
            f = Nothing
            ' Runs after every attempt, whether the dialog closed normally or threw.
            _BLDisposer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' This matches mnuNewMuvee_Click, except that the details form is preset to the TV-series
    ''' type.
    ''' </summary>
    Private Sub mnuNewTVSeries_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNewTVSeries.Click
        Dim f As frmDetails
        Try
            f = New frmDetails With {.iEntertainmentType = eEntertainmentType.TVSeries}
            f.ShowDialog(Me)
            f.Dispose()
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuNewTVSeries_Click", True)
        Finally
            f = Nothing
            _BLDisposer.Dispose()
        End Try
    End Sub

    Private Sub mnuNewSeason_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNewSeason.Click
        MessageBox.Show("Under Construction", "mnuNewSeason_Click")
    End Sub

    Private Sub mnuNewEpisode_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuNewEpisode.Click
        MessageBox.Show("Under Construction", "mnuNewEpisode_Click")
    End Sub

    Private Sub lblDirector_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblDirector.Click
        Try
            ' Category changes to Director first, as that change clears the keyword; setting the
            ' keyword then fires srchKeyword_TextChanged and searches for the director.
            srchCategory.Text = "Director"
            srchKeyword.Text = txtDirector.Text
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.lblDirector_Click", True)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same search as the filter handlers, on demand.
    ''' </summary>
    Private Sub btnSearchMuvee_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSearchMuvee.Click
        Dim gp As GUIPopulator
        Try
            gp = New GUIPopulator(Me)
            gp.SearchResults(Me)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.btnSearchMuvee_Click", True)
        Finally
            gp = Nothing
        End Try
    End Sub

    Private Sub btnClearFilters_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClearFilters.Click
        Try
            ' Category, comparator, volume and collection go back to their first entries, while
            ' loaned is left unselected.
            srchCategory.SelectedIndex = 0
            srchComparator.SelectedIndex = 0
            srchVolume.SelectedIndex = 0
            srchCollection.SelectedIndex = 0
            srchLoaned.SelectedIndex = -1
            ' The keyword is cleared last. A ComboBox raises SelectedIndexChanged only when the
            ' index actually changes, so only the filters that were not already at their defaults
            ' start their own searches.
            srchKeyword.Text = ""
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.btnClearFilters_Click", True)
        End Try

    End Sub

    ''' <summary>
    ''' Checking movies sets the type and captions, then unchecks TV series. That control's own
    ''' CheckStateChanged then finds Checked False and does nothing, so only one search runs.
    ''' Unchecking movies directly leaves both items unchecked, and no search runs.
    ''' </summary>
    Private Sub mnuToggleMuvees_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuToggleMuvees.CheckStateChanged
        Dim gp As GUIPopulator
        Try
            gp = New GUIPopulator(Me)
            If mnuToggleMuvees.Checked Then
                If mnuToggleMuvees.Checked Then
                    ' The type is stored on the form before SearchResults is called.
                    iEntertainmentType = eEntertainmentType.Muvee
                    grpIMDb.Text = ".: Movie @ IMDb :."
                    grpWiki.Text = ".: Movie @ Wiki :."
                    mnuToggleTVSeries.Checked = False
                    gp.SearchResults(Me)
                End If
            End If
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuToggleMuvees_CheckStateChanged", True)
        Finally
            gp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Flipping Checked in code raises CheckStateChanged, so all the work happens in
    ''' mnuToggleMuvees_CheckStateChanged. Clicking an item that is already checked unchecks it.
    ''' </summary>
    Private Sub mnuToggleMuvees_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuToggleMuvees.Click
        Try
            mnuToggleMuvees.Checked = Not mnuToggleMuvees.Checked
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuToggleMuvees_Click", True)
        End Try
    End Sub

    ''' <summary>
    ''' Trace for a click on TV series while movies is checked. mnuToggleTVSeries_Click sets Checked
    ''' to True, which runs this handler, and the type becomes TVSeries. Setting
    ''' mnuToggleMuvees.Checked to False raises that item's handler, which skips its body.
    ''' SearchResults then runs once.
    ''' </summary>
    Private Sub mnuToggleTVSeries_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuToggleTVSeries.CheckStateChanged
        Dim gp As GUIPopulator
        Try
            gp = New GUIPopulator(Me)
            If mnuToggleTVSeries.Checked Then
                iEntertainmentType = eEntertainmentType.TVSeries
                grpIMDb.Text = ".: TV Series @ IMDb :."
                grpWiki.Text = ".: TV Series @ Wiki :."
                mnuToggleMuvees.Checked = False
                gp.SearchResults(Me)
            End If
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuToggleTVSeries_CheckStateChanged", True)
        Finally
            gp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' This works like mnuToggleMuvees_Click: the flip raises mnuToggleTVSeries_CheckStateChanged,
    ''' which does the work.
    ''' </summary>
    Private Sub mnuToggleTVSeries_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuToggleTVSeries.Click
        Try
            mnuToggleTVSeries.Checked = Not mnuToggleTVSeries.Checked
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuToggleTVSeries_Click", True)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the minutes from tAppLaunchTime to now. For example, a launch 90 minutes ago shows
    ''' "Running for 90mins..".
    ''' </summary>
    Private Sub statusNow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles statusNow.Click
        Try
            MessageBox.Show("Running for " & CStr(DateDiff(DateInterval.Minute, tAppLaunchTime, Now)) & "mins..", "Duration")
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.statusNow_Click", True)
        End Try
    End Sub

#Region "Watchlist"

    ''' <summary>
    ''' Adds the currently previewed item, identified by txtPreviewPKey, to the watchlist, then
    ''' redraws the preview's watchlist section. A preview must be loaded first for the key to mean
    ''' anything.
    ''' </summary>
    Private Sub btnWatchlistAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWatchlistAdd.Click
        Dim gp As GUIPopulator
        Try
            gp = New GUIPopulator(Me)
            ' Call New runs the writer method on a temporary instance in one statement, and the
            ' writer is not kept.
            Call New DataAccessLayer.DLWriter("frmEntertainmentMgr").WatchlistAdd(txtPreviewPKey.Text)
            gp.FillPreviewWatchlist(Me, txtPreviewPKey.Text)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.btnWatchlistAdd_Click", True)
        Finally
            gp = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Records a watch date for the previewed item, with the day picked in a calendar dialog. The
    ''' preview's watchlist section is refreshed afterwards.
    ''' </summary>
    Private Sub btnWatchlistToday_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnWatchlistToday.Click
        Dim gp As GUIPopulator
        Try
            Dim dt As DateTime
            Dim oBLMain As BLMain
            'check if seen today
            Dim f As New frmCalendar
            f.ShowDialog(Me)
            ' The picked date is copied out before the form is disposed.
            dt = f.dateSelected
            f.Dispose()
            ' Closing the calendar without picking a day records nothing.
            If f.DialogResult <> DialogResult.OK Then Exit Sub
            Try
                ' Picking today records the current time. For example, today chosen at 21:15 is
                ' stored as today 21:15. Any other day is stored exactly as the calendar returned
                ' it.
                If dt.Date = Today.Date Then
                    dt = Now
                End If
                ' A BLMain is created for this one call. The inner Finally drops it even if
                ' WatchlistToday throws, and the error still goes to the outer Catch.
                oBLMain = New BLMain(BusinessLogicLayer.BLMain.eInitMode.OpenToReadOnly)
                oBLMain.WatchlistToday(txtPreviewPKey.Text, dt)
            Finally
                oBLMain = Nothing
            End Try
            ' The watchlist preview is refreshed only after the date was recorded, so it shows the
            ' new entry.
            gp = New GUIPopulator(Me)
            gp.FillPreviewWatchlist(Me, txtPreviewPKey.Text)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.btnWatchlistToday_Click", True)
        Finally
            gp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Opens the watchlist dialog bound to the watchlist (WatchlistView), with single full-row selection.
    ''' </summary>
    Private Sub mnuViewWatchlist_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuViewWatchlist.Click
        Dim f As frmWatchlist
        Dim gp As GUIPopulator
        Dim dt As DataTable
        Dim sSQL As String
        Try
            f = New frmWatchlist
            gp = New GUIPopulator(f)
            dt = New DataTable
            ' DateAdded DESC puts the most recently added entries first, so row 0, selected below,
            ' is the newest.
            sSQL = "SELECT * FROM WatchlistView ORDER BY DateAdded DESC"
            ' ExecuteSQL fills dt under the table name "Watchlist". The grid is then bound to dt
            ' directly.
            Call New DataAccessLayer.DLReader("frmEntertainmentMgr").ExecuteSQL(sSQL, dt, "Watchlist")

            ' The DataSource is cleared before Rows.Clear because a data-bound DataGridView throws
            ' when its rows are cleared directly.
            f.grdWatchlist.DataSource = Nothing
            f.grdWatchlist.Rows.Clear()

            f.grdWatchlist.DataSource = dt
            f.grdWatchlist.SelectionMode = DataGridViewSelectionMode.FullRowSelect
            f.grdWatchlist.MultiSelect = False
            ' Row 0 is selected only when the query returned rows. Indexing an empty grid would
            ' throw.
            If f.grdWatchlist.RowCount > 0 Then
                f.grdWatchlist.Rows(0).Selected = True
            End If
            ' An empty watchlist leaves the grid disabled, so the dialog opens with nothing to
            ' select.
            f.grdWatchlist.Enabled = f.grdWatchlist.RowCount <> 0
            ' CenterParent takes effect because ShowDialog is given this form as owner.
            f.StartPosition = FormStartPosition.CenterParent
            f.ShowDialog(Me)
            f.Dispose()
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuViewWatchlist_Click", True)
        Finally
            f = Nothing
            ' This runs whether the dialog opened or the query failed.
            _BLDisposer.Dispose()
            dt = Nothing
            sSQL = Nothing
        End Try
    End Sub

#End Region

#Region "Suggestion Listbox"

    ''' <summary>
    ''' Each timer tick advances the fade one step. The counter is incremented before
    ''' SetControlTransparency, so the first tick passes 1. On the tick where the counter equals
    ''' iTimerMax, the timer stops and the list is hidden. For example, with iTimerMax at 10, the
    ''' tenth tick hides it.
    ''' </summary>
    Private Sub tmrSuggestion_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles tmrSuggestion.Tick
        iTimerCounter += 1
        Dim gp As GUIPopulator
        Try
            gp = New GUIPopulator(Me)
            ' The current step and the maximum are passed together, so the populator can scale the
            ' transparency to the fade's progress.
            gp.SetControlTransparency(lstSuggestions, iTimerCounter, iTimerMax)
            If iTimerCounter = iTimerMax Then
                tmrSuggestion.Enabled = False
                lstSuggestions.Visible = False
            End If
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.tmrSuggestion_Tick", True)
        Finally
            gp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Copies the clicked suggestion into the keyword box. That raises srchKeyword_TextChanged,
    ''' which reruns the search before the suggestion display is updated.
    ''' </summary>
    Private Sub lstSuggestions_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSuggestions.Click
        Dim gp As GUIPopulator
        ' Both checks are needed, because SelectedValue is Nothing when the list is empty or
        ' nothing is selected. AndAlso skips the second check when the list is empty.
        If lstSuggestions.Items.Count > 0 AndAlso lstSuggestions.SelectedValue IsNot Nothing Then
            srchKeyword.Text = lstSuggestions.SelectedValue.ToString
        End If
        Try
            gp = New GUIPopulator(Me)
            If lstSuggestions.Visible Then
                gp.DisplaySuggestedResults(Me, False)
            End If
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.lstSuggestions_Click", True)
        Finally
            gp = Nothing
        End Try
    End Sub

    Private Sub lstSuggestions_DragOver(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lstSuggestions.DragOver

    End Sub

    ''' <summary>
    ''' When focus enters the list, the suggested results are redrawn through the populator.
    ''' </summary>
    Private Sub lstSuggestions_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSuggestions.GotFocus
        Dim gp As GUIPopulator
        Dim sSeen As String
        Try
            gp = New GUIPopulator(Me)
            gp.DisplaySuggestedResults(Me, Equals(sSeen, "1"))
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.lstSuggestions_GotFocus", True)
        Finally
            gp = Nothing
            sSeen = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Leaving the list redraws the suggestions with False, the same flag lstSuggestions_Click
    ''' uses. The Visible check skips this once the fade timer has hidden the list.
    ''' </summary>
    Private Sub lstSuggestions_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSuggestions.LostFocus
        Dim gp As GUIPopulator
        Try
            gp = New GUIPopulator(Me)
            If lstSuggestions.Visible Then
                gp.DisplaySuggestedResults(Me, False)
            End If
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.lstSuggestions_LostFocus", True)
        Finally
            gp = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Hovering redraws the suggestions with True, the opposite flag to the click and lost-focus
    ''' handlers.
    ''' </summary>
    Private Sub lstSuggestions_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSuggestions.MouseHover
        Dim gp As GUIPopulator
        Try
            gp = New GUIPopulator(Me)
            gp.DisplaySuggestedResults(Me, True)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.lstSuggestions_MouseHover", True)
        Finally
            gp = Nothing
        End Try
    End Sub

    Private Sub lstSuggestions_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSuggestions.MouseMove

    End Sub

    Private Sub lstSuggestions_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lstSuggestions.MouseWheel
    End Sub

    Private Sub lstSuggestions_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSuggestions.SelectedIndexChanged

    End Sub

#End Region

End Class
