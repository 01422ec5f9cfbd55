' Handles the main form's menu clicks, search-bar events, clock timer and rating labels. Most
' handlers either build a fresh, single-use GUIPopulator over this form and hand the work to it,
' or open a modal child form and dispose it once it closes. Almost every handler sends exceptions
' to BLException.ThrowBLException with a fully qualified location string, and the modal-dialog
' handlers call _BLDisposer.Dispose in their Finally blocks. The search bar works as a chain:
' changing the category clears the keyword, refills the comparator list for that category and
' reruns the search, while keystrokes in the keyword box refresh the suggestions. Several handlers
' read form-level state kept elsewhere in this class, such as the stored SQL strings, sCategory,
' sCondition, dtSettingsMain and iEntertainmentType.
Imports System.Data.SqlClient
Imports BusinessLogicLayer
Imports UniversalLayer
Imports System.Text.Encoding
Imports System.Drawing.Image
Imports System.Drawing.Drawing2D
Imports System.Net.Mail
Imports System.Resources

Partial Public NotInheritable Class frmEntertainmentMgr
    Inherits System.Windows.Forms.Form

#Region " Fields "

#End Region

#Region " Methods "

    ''' <summary>
    ''' Shows the preview picture in a separate modal frmPoster. Image is a reference type, so the
    ''' poster form displays the same Image object rather than a copy of the pixels.
    ''' </summary>
    Private Sub picPosterPreview_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picPosterPreview.Click
        Dim frmPoster_D As frmPoster
        Try
            frmPoster_D = New frmPoster
            With frmPoster_D
                .picPoster.Image = picPosterPreview.Image
                .StartPosition = FormStartPosition.Manual
                .Left = MousePosition.X : .Top = MousePosition.Y
                ' This assignment comes after Left and Top and wins over them. The dialog
                ' therefore opens centred on the screen, not at the mouse.
                .StartPosition = FormStartPosition.CenterScreen
                .ShowDialog(Me)
                ' A form shown with ShowDialog is not disposed when it closes, so it is disposed
                ' here explicitly once the dialog returns.
                .Dispose()
            End With
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.picPosterPreview_Click", True)
        Finally
            frmPoster_D = Nothing
            ' This runs whether the dialog opened normally or threw, so the business-layer
            ' disposer is released on both paths.
            _BLDisposer.Dispose()
        End Try
    End Sub

    Private Sub mnuPosters_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuPosters.Click
    End Sub

    Private Sub mnuApprovalsAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuApprovalsAll.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    Private Sub mnuApprovalsPending_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuApprovalsPending.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    Private Sub mnuApprovalsRejected_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuApprovalsRejected.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    Private Sub mnuUserMgmtAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuUserMgmtAll.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    Private Sub mnuUserMgmtAdmin_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuUserMgmtAdmin.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    Private Sub mnuUserMgmtDebugger_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuUserMgmtDebugger.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    Private Sub mnuUserMgmtOthers_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuUserMgmtOthers.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    Private Sub mnuUserMgmtAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuUserMgmtAdd.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    Private Sub mnuUserMgmtRemove_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuUserMgmtRemove.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    Private Sub mnuUserMgmtReset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuUserMgmtReset.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    Private Sub mnuRoleMgmtAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRoleMgmtAll.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    Private Sub mnuRoleMgmtReadOnly_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRoleMgmtReadOnly.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    Private Sub mnuRoleMgmtReadWrite_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRoleMgmtReadWrite.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    Private Sub mnuShowDebug_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuShowDebug.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    Private Sub mnuShowError_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuShowError.Click
        MessageBox.Show("UNDER Construction")
    End Sub

    ''' <summary>
    ''' Puts the stored search SQL on the clipboard so it can be pasted elsewhere.
    ''' </summary>
    Private Sub mnuCopySearchSQL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCopySearchSQL.Click
        Dim GUI As GUIPopulator
        Try
            GUI = New GUIPopulator(Me)
            ' Clipboard.SetText throws when the text is Nothing or empty. If no search SQL has
            ' been built yet, control goes to the Catch block and FormatSQL is skipped.
            My.Computer.Clipboard.SetText(sSearchSQL)
            ' The clipboard is already filled before this call, so a failure inside FormatSQL does
            ' not undo the copy.
            GUI.FormatSQL("")
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuCopySearchSQL_Click", True)
        Finally
            GUI = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Same steps as the search-SQL copy, but uses the stored suggestion query.
    ''' </summary>
    Private Sub mnuCopySuggestionSQL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCopySuggestionSQL.Click
        Dim GUI As GUIPopulator
        Try
            GUI = New GUIPopulator(Me)
            My.Computer.Clipboard.SetText(sSuggestionSQL)
            GUI.FormatSQL("")
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuCopySuggestionSQL_Click", True)
        Finally
            GUI = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Same steps again, this time for the stored watchlist query.
    ''' </summary>
    Private Sub mnuCopyWatchlistSQL_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCopyWatchlistSQL.Click
        Dim GUI As GUIPopulator
        Try
            GUI = New GUIPopulator(Me)
            My.Computer.Clipboard.SetText(sWatchlistSQL)
            GUI.FormatSQL("")
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuCopyWatchlistSQL_Click", True)
        Finally
            GUI = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Asks whether the new entry is a film or a TV series, then hands off to the matching creation
    ''' handler with the original sender and event arguments.
    ''' </summary>
    Private Sub mnuNew_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuNew.Click
        Dim frmDialog As New frmOptionNew

        With frmDialog
            ' Manual start position makes the dialog honour the Left and Top values, so it opens
            ' at the mouse pointer.
            .StartPosition = FormStartPosition.Manual
            .Left = MousePosition.X : .Top = MousePosition.Y

            .ShowDialog(Me)

            ' The choice is read from the radio buttons after the dialog closes, not from its
            ' DialogResult. Select Case True takes the first case that is True. If neither button
            ' is checked, nothing is created. The radio buttons must be read before the Dispose
            ' call below.
            Select Case True
                Case .radMuvee.Checked : mnuNewMuvee_Click(sender, e)
                Case .radTVSeries.Checked : mnuNewTVSeries_Click(sender, e)
            End Select

            .Dispose()
        End With
    End Sub

    ''' <summary>
    ''' Opens frmDetails in edit mode for the first selected grid row, passing that row's primary
    ''' key and the form's current entertainment type.
    ''' </summary>
    Private Sub mnuUpdate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuUpdate.Click
        Dim PKey As String
        Dim f As frmDetails

        Try
            ' And does not short-circuit, so both counts are always evaluated. A selected row
            ' already implies at least one row exists.
            If grdMuvee.SelectedRows.Count > 0 And grdMuvee.Rows.Count > 0 Then
                ' If the colPKey cell holds Nothing, ToString throws. The outer Catch handles that
                ' case, and no dialog opens.
                PKey = grdMuvee.SelectedRows(0).Cells("colPKey").Value.ToString()

                ' The inner Try covers only the dialog, so _BLDisposer.Dispose runs after any edit
                ' session, even a failed one. Errors from reading the key are left to the outer
                ' Try.
                Try
                    f = New frmDetails With {.iActionMode = eActionModes.mEdit, .sMuveeDetailsPKey = PKey, .iEntertainmentType = iEntertainmentType}
                    f.ShowDialog(Me)
                    f.Dispose()
                Catch ex As Exception
                    BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuUpdate_Click", True)
                Finally
                    f = Nothing
                    _BLDisposer.Dispose()
                End Try

            End If
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuUpdate_Click", True)
        Finally
            PKey = Nothing
        End Try
    End Sub

    Private Sub mnuClipboardCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuClipboardCopy.Click
        Dim sPKey As String
        Try
            If grdMuvee.Rows.Count > 0 Then
                If grdMuvee.SelectedRows.Count > 0 Then
                    If grdMuvee.SelectedRows(0).Selected Then
                        sPKey = grdMuvee.SelectedRows(0).Cells("colPKey").Value.ToString()
                        sPKey = Nothing
                    End If
                End If
            End If
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuClipboardCopy_Click", True)
        Finally
            sPKey = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Reuses the button handler, so the menu item and the button add to the watchlist in the same
    ''' way.
    ''' </summary>
    Private Sub mnuWatchlistAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuWatchlistAdd.Click
        btnWatchlistAdd_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Hands this form to a throwaway GUIPopulator that runs a search for the current selection.
    ''' </summary>
    Private Sub mnuSearchSelected_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSearchSelected.Click
        Call New GUIPopulator(Me).SearchSelected(Me)
    End Sub

    ''' <summary>
    ''' Lets the user pick a CSV watchlist file and, if the chosen path exists, passes it to the
    ''' data layer to be written to the database. This handler has only a Finally block, so its
    ''' exceptions are not sent to BLException.
    ''' </summary>
    Private Sub mnuImportIMDbWatchlist_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuImportIMDbWatchlist.Click
        Dim OFD As OpenFileDialog
        Dim sPath, sFilter, sHistory As String
        Dim dtWatchlist As DataTable

        sPath = ""
        Try
            OFD = New OpenFileDialog
            dtWatchlist = New DataTable

            ' When sHistory is empty, the dialog starts in the files folder under the
            ' application's startup directory.
            OFD.InitialDirectory = IIf(Not IsEmpty(sHistory), sHistory, IO.Path.Combine(Application.StartupPath, "files")).ToString
            OFD.DefaultExt = IIf(Not IsEmpty(sFilter), sFilter, "csv").ToString
            OFD.Filter = "Comma-separated value (*.csv)|*." & IIf(Not IsEmpty(sFilter), sFilter, "csv").ToString
            OFD.FileName = "WATCHLIST"
            OFD.Multiselect = False
            OFD.CheckFileExists = True

            ' The dialog result is not checked. On cancel, FileName keeps the preset WATCHLIST, so
            ' the IsFileExists test below decides whether an import happens.
            OFD.ShowDialog(Me)

            If IsEmpty(sPath) Then sPath = OFD.FileName
            If IsFileExists(sPath) Then
                ' The DLWriter is given this form's name as a string and used for this one call
                ' only.
                Call New DataAccessLayer.DLWriter("frmEntertainmentMgr").WatchlistUpdateToDB(sPath)
            End If

        Finally
            OFD = Nothing
            sHistory = Nothing : sFilter = Nothing : sPath = Nothing
            dtWatchlist = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' End stops the whole process at once. FormClosing handlers and pending Finally blocks do not
    ''' run after it. The tab and spaces only widen the message box text.
    ''' </summary>
    Private Sub mnuExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuExit.Click
        Try
            If MessageBox.Show("Do you really want to exit?" & vbTab & "    ", "Confirm Exit..", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = System.Windows.Forms.DialogResult.Yes Then End
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuExit_Click", True)
        End Try
    End Sub

    Private Sub mnuUndo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuUndo.Click

    End Sub

    Private Sub mnuRedo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuRedo.Click

    End Sub

    ''' <summary>
    ''' Cut, Copy and Paste all share GUIPopulator.EditUtility, which gets this form and an
    ''' eClipboardOperation value that selects the action.
    ''' </summary>
    Private Sub mnuCut_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCut.Click
        Dim GUI As GUIPopulator
        Try
            GUI = New GUIPopulator(Me)
            GUI.EditUtility(Me, eClipboardOperation.Cut)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuCut_Click", True)
        Finally
            GUI = Nothing
        End Try

    End Sub

    Private Sub mnuCopy_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCopy.Click
        Dim GUI As GUIPopulator
        Try
            GUI = New GUIPopulator(Me)
            GUI.EditUtility(Me, eClipboardOperation.Copy)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuCopy_Click", True)
        Finally
            GUI = Nothing
        End Try
    End Sub

    Private Sub mnuPaste_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuPaste.Click
        Dim GUI As GUIPopulator
        Try
            GUI = New GUIPopulator(Me)
            GUI.EditUtility(Me, eClipboardOperation.Paste)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuPaste_Click", True)
        Finally
            GUI = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Focus comes before clearing the text. If the box gains focus here, srchKeyword_GotFocus
    ''' still sees the old, non-empty keyword and calls DisplaySuggestedResults before the text is
    ''' emptied.
    ''' </summary>
    Private Sub mnuClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuClear.Click
        Try
            srchKeyword.Focus()
            srchKeyword.Text = ""
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuClear_Click", True)
        End Try
    End Sub

    ''' <summary>
    ''' Focusing first makes the selection visible and ready to be typed over.
    ''' </summary>
    Private Sub mnuSelectAll_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuSelectAll.Click
        Try
            srchKeyword.Focus()
            srchKeyword.SelectAll()
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuSelectAll_Click", True)
        End Try
    End Sub

    Private Sub mnuAllowSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAllowSearch.Click
        Try
            ' The search strip's enabled state follows the menu item's Checked state, so the two
            ' always match after a click.
            mnuStripSearch.Enabled = mnuAllowSearch.Checked
            ' The tooltip says what the next click does.
            mnuAllowSearch.ToolTipText = "Click to " & IIf(mnuAllowSearch.Checked, "disable", "enable").ToString & " Searchbar.."

        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuAllowSearch_Click", True)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the people form as a modal dialog, then disposes it and releases the business-layer
    ''' disposer.
    ''' </summary>
    Private Sub mnuPeople_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuPeople.Click
        Dim f As frmPeople
        Try
            f = New frmPeople
            f.ShowDialog(Me)
            f.Dispose()
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuPeople_Click", True)
        Finally
            f = Nothing
            _BLDisposer.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Opens the settings form modally with this form as owner.
    ''' </summary>
    Private Sub mnuOptions_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuOptions.Click
        Dim f As frmSettings
        Try
            f = New frmSettings(Me)
            ' DataTable is a reference type, so the settings form works on the same dtSettingsMain
            ' object as this form. Changes it makes to that table are seen here after the dialog
            ' closes.
            f.dtSettingsMain = dtSettingsMain
            f.ShowDialog(Me)
            f.Dispose()
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuOptions_Click", True)
        Finally
            f = Nothing
            _BLDisposer.Dispose()
        End Try

        Try

        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuOptions_Click", True)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Shows the About form modally, using the same dispose-and-release steps as the other dialogs.
    ''' </summary>
    Private Sub mnuAbout_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAbout.Click
        Dim f As frmAbout
        Try
            f = New frmAbout
            f.ShowDialog(Me)
            f.Dispose()
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuAbout_Click", True)
        Finally
            f = Nothing
            _BLDisposer.Dispose()
        End Try
    End Sub

    Private Sub mnuAuthor_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuAuthor.Click
    End Sub

    ''' <summary>
    ''' Process.Start with a web address or mailto target passes it to the shell, which opens the
    ''' default browser or mail client. If no handler is registered, an exception is raised and sent
    ''' to BLException.
    ''' </summary>
    Private Sub mnuIMDbWatchlist_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuIMDbWatchlist.Click
        Try
            Process.Start("http://www.imdb.com/user/ur00000000/watchlist")
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuIMDbWatchlist_Click", True)
        End Try
    End Sub

    Private Sub mnuGoogle_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuGoogle.Click
        Try
            ' The second argument is the process arguments string. Passing an empty string adds no
            ' arguments.
            Process.Start("https://plus.google.com/000000000000000000000/", "")
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuGoogle_Click", True)
        End Try
    End Sub

    Private Sub mnuFacebook_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuFacebook.Click
        Try
            Process.Start("https://www.facebook.com/jdoe.sample", "")
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuFacebook_Click", True)
        End Try
    End Sub

    Private Sub mnuTwitter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuTwitter.Click
        Try
            Process.Start("https://twitter.com/jdoe_sample", "")
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuTwitter_Click", True)
        End Try
    End Sub

    Private Sub mnuCorporate_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuCorporate.Click
        Try
            Process.Start("mailto:jdoe@corp.example", "")
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuCorporate_Click", True)
        End Try
    End Sub

    Private Sub mnuGMail_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mnuGMail.Click
        Try
            Process.Start("mailto:jdoe.sample@gmail.com", "")
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.mnuGMail_Click", True)
        End Try
    End Sub

    ''' <summary>
    ''' Rewrites the status-bar clock on every tick. How often that happens depends on the timer's
    ''' interval. HH is the 24-hour hour, so a quarter past three in the afternoon shows as
    ''' 15:15:00.
    ''' </summary>
    Private Sub tmrNow_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmrNow.Tick
        Try
            statusNow.Text = "Today: " & Format(Now, "dd-MM-yyyy HH:mm:ss")
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.tmrNow_Tick", True)
        End Try
    End Sub

    ''' <summary>
    ''' Picks the rating picture by name from the img folder under the startup path. A number below
    ''' 10 gets a leading zero, so "7" gives Rate07.png while "10" gives Rate10.png. Blank or
    ''' non-numeric text falls back to "00".
    ''' </summary>
    Private Sub lblRatingIMDb_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lblRatingIMDb.TextChanged
        Dim GUI As GUIPopulator
        Dim sQuery, sRate As String
        Try
            GUI = New GUIPopulator(Me)
            If IsEmpty(lblRateIMDb.Text) Or Not IsNumeric(lblRatingIMDb.Text) Then
                sRate = "00"
            Else : sRate = IIf(CInt(lblRatingIMDb.Text) < 10, "0", "").ToString & lblRatingIMDb.Text
            End If

            ' PictureBox loads ImageLocation from disk. If no file matches the built name, the box
            ' shows its error image instead of throwing here.
            picRatingIMDb.ImageLocation = IO.Path.Combine(Application.StartupPath, "img", "Rate" & sQuery & sRate & ".png")

        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.lblRatingIMDb_TextChanged", True)
        Finally
            sRate = Nothing : sQuery = Nothing : GUI = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Uses the same zero-padding and "00" fallback as the IMDb rating, based on the custom rating
    ''' text. For example, "9" loads Rate09.png.
    ''' </summary>
    Private Sub lblRatingCustom_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles lblRatingCustom.TextChanged
        Dim GUI As GUIPopulator
        Dim sQuery, sRate As String
        Try
            GUI = New GUIPopulator(Me)
            If IsEmpty(lblRatingCustom.Text) Or Not IsNumeric(lblRatingCustom.Text) Then
                sRate = "00"
            Else : sRate = IIf(CInt(lblRatingCustom.Text) < 10, "0", "").ToString & lblRatingCustom.Text
            End If

            picRatingCustom.ImageLocation = IO.Path.Combine(Application.StartupPath, "img", "Rate" & sQuery & sRate & ".png")

        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.lblRatingCustom_TextChanged", True)
        Finally
            GUI = Nothing : sQuery = Nothing : sRate = Nothing
        End Try

    End Sub

    Private Sub srchCategory_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Resets the search for a new category. The keyword is cleared first so the new search does
    ''' not use a term meant for the old category.
    ''' </summary>
    Private Sub srchCategory_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles srchCategory.SelectedIndexChanged
        Dim GUI As GUIPopulator
        Try
            GUI = New GUIPopulator(Me)
            srchKeyword.Text = ""
            ' The category text is passed with its spaces removed, so a category shown as "Two
            ' Words" filters the comparator items as "TwoWords". If refilling changes the
            ' comparator's selected index, srchComparator_SelectedIndexChanged also runs its own
            ' search.
            GUI.FillComboBox(srchComparator.ComboBox, eModules.Comparator _
                             , False _
                             , srchCategory.Text.Replace(" ", "") _
                             , Nothing)

            GUI.SearchResults(Me)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.srchCategory_SelectedIndexChanged", True)
        Finally
            GUI = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Reruns the search whenever a different comparator is picked, keeping the results in step
    ''' with the search bar.
    ''' </summary>
    Private Sub srchComparator_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles srchComparator.SelectedIndexChanged
        Dim GUI As GUIPopulator
        Try
            GUI = New GUIPopulator(Me)
            GUI.SearchResults(Me)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.srchComparator_SelectedIndexChanged", True)
        Finally
            GUI = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Shows the suggestion list again when the keyword box gains focus, but only if it already
    ''' holds text.
    ''' </summary>
    Private Sub srchKeyword_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles srchKeyword.GotFocus
        Dim GUI As GUIPopulator
        Dim IsReset As String

        Try
            GUI = New GUIPopulator(Me)
            If Not IsEmpty(srchKeyword.Text) Then
                ' IsReset holds Nothing here, so comparing it with "1" gives False, and
                ' DisplaySuggestedResults receives False.
                GUI.DisplaySuggestedResults(Me, Equals(IsReset, "1"))
            End If
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.srchKeyword_GotFocus", True)
        Finally
            GUI = Nothing : IsReset = Nothing
        End Try
    End Sub

    Private Sub srchKeyword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles srchKeyword.KeyDown

    End Sub

    ''' <summary>
    ''' KeyPress fires before the typed character reaches Text, so the suggestions shown here
    ''' reflect the text before this key. KeyUp then refills the suggestions with the updated text.
    ''' </summary>
    Private Sub srchKeyword_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles srchKeyword.KeyPress
        Dim GUI As GUIPopulator
        Dim IsReset As Boolean

        Try
            GUI = New GUIPopulator(Me)
            IsReset = False
            ' The event arguments go to ULMain.IsKeyAllowed under the alphanumeric rule. Nothing
            ' here reads a result, so any rejection of the key has to happen through e.
            If True Then ULMain.IsKeyAllowed(e, eKeypressValidation.AlphaNumeric)
            ' IsReset was just set to False, so True is passed to DisplaySuggestedResults on every
            ' keystroke.
            If True Then GUI.DisplaySuggestedResults(Me, Not IsReset)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.srchKeyword_KeyPress", True)
        Finally
            GUI = Nothing : IsReset = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Runs after the key has changed the text. It rebuilds the suggestions from the form-level
    ''' sCategory and sCondition values, which are set elsewhere in this class.
    ''' </summary>
    Private Sub srchKeyword_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles srchKeyword.KeyUp
        Dim GUI As GUIPopulator
        Try
            GUI = New GUIPopulator(Me)
            GUI.FillSuggestions(Me, sCategory, sCondition)
        Catch ex As Exception
            BLException.ThrowBLException(ex, "EntertainmentManager.frmEntertainmentMgr.srchKeyword_KeyUp", True)
        Finally
            GUI = Nothing
        End Try

    End Sub

    Private Sub srchKeyword_Click(ByVal sender As Object, ByVal e As EventArgs) Handles srchKeyword.Click

    End Sub

#End Region

End Class
