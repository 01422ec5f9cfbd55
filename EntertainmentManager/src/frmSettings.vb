' Settings dialog that takes the main form's settings table and its three SQL strings, shows the
' SQL formatted in rich text boxes, and hands validation and range logic to GUIPopulator. The
' constructor runs before Load, so the table copy and SQL text are in place when Load asks
' GUIPopulator to set up the name-value controls. Every handler builds its own GUIPopulator around
' this form, so no helper state lasts between events and the form's controls are the shared state.
' Min, Default and Max spinners for five kinds of range each tell AdjustRanges which bound moved.
' Save validates through GUIPopulator and closes unless error text comes back or an exception is
' raised, while Discard closes and disposes.
Imports BusinessLogicLayer.BLException
Imports UniversalLayer
Imports UniversalLayer.ULMain
Imports UniversalLayer.ULDataHandler

Friend NotInheritable Class frmSettings

    ''' <summary>
    ''' Passed to CopyDataTable in the constructor together with the main form's dtSettingsMain;
    ''' nothing else in this form assigns it.
    ''' </summary>
    Public dtSettingsMain As DataTable

    ''' <summary>
    ''' myFormMain is read for its settings table and its sSearchSQL, sSuggestionSQL and
    ''' sWatchlistSQL strings; it is passed ByRef but is not reassigned here.
    ''' </summary>
    Public Sub New(ByRef myFormMain As frmEntertainmentMgr) ' use myFormMain.dtSettingsMain

        ' This call is required by the designer.
        InitializeComponent()

        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for Settings Class
            ' Runs after InitializeComponent, so the controls exist, and before the SQL boxes are
            ' filled; if it throws, the Catch skips the rest and the SQL boxes stay empty.
            CopyDataTable(myFormMain.dtSettingsMain, dtSettingsMain, "", "", "", True, "", False)

            '-- Read SQLs from the main form
            If True Then ' Format option
                ' Each SQL string goes through FormatSQL before it is shown, so the boxes hold
                ' formatted text; the main form's strings are only read, not changed.
                rtbSearchSQL.Text = objGUI.FormatSQL(myFormMain.sSearchSQL)
                rtbSuggestionSQL.Text = objGUI.FormatSQL(myFormMain.sSuggestionSQL)
                rtbWatchlistSQL.Text = objGUI.FormatSQL(myFormMain.sWatchlistSQL)
            Else ' No format
                rtbSearchSQL.Text = myFormMain.sSearchSQL
                rtbSuggestionSQL.Text = myFormMain.sSuggestionSQL
                rtbWatchlistSQL.Text = myFormMain.sWatchlistSQL
            End If

        Catch ex As Exception
            ' Any setup failure goes to ThrowBLException tagged with this method's full name;
            ' every handler in this form passes True the same way.
            ThrowBLException(ex, "EntertainmentManager.frmSettings.New", True)
        Finally
            ' Clearing the local reference in Finally happens whether or not setup failed.
            objGUI = Nothing
        End Try

    End Sub

    Private Sub frmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for Settings Class

            '-- Have GUIPopulator init frmSettings' name-value pair controls
            With objGUI
                ' Runs after the constructor has copied the table and filled the SQL boxes, so
                ' GUIPopulator sees this form in that state.
                .InitializeFormSettings(Me)
            End With

            ' Borders are removed after GUIPopulator has set up the controls, so this setting is
            ' applied last.
            rtbSearchSQL.BorderStyle = BorderStyle.None
            rtbSuggestionSQL.BorderStyle = BorderStyle.None
            rtbWatchlistSQL.BorderStyle = BorderStyle.None

            ' The three format buttons start disabled; the text in each box was already formatted
            ' by the constructor.
            btnFormatSearchSQL.Enabled = False
            btnFormatSuggestionSQL.Enabled = False
            btnFormatWatchlistSQL.Enabled = False

        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.frmSettings_Load", True)
        Finally
            objGUI = Nothing
        End Try

    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim objGUI As GUIPopulator
        ' Starts empty so that an empty string after validation means no error text was reported.
        Dim sErrorMsg As String = "" ' initialize
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator

            '-- Validate
            If objGUI.ValidateSettings(Me, sErrorMsg) Then
                ' On valid data a notice is shown and control falls through to Close below.
                MessageBox.Show("No errors found. Add code to write to DB.", "VALID data..")
            Else
                ' If ValidateSettings returns False with an empty message, no dialog is shown and
                ' the form still closes below; with errors it stays open for them to be corrected.
                If Not IsEmpty(sErrorMsg) Then
                    ' The error text from ValidateSettings is placed under a fixed heading
                    ' followed by a blank line, so the user sees the heading first and then each
                    ' reported problem.
                    sErrorMsg = "Settings could not be saved. Please correct the data and Save again.." & vbNewLine & vbNewLine & sErrorMsg
                    MessageBox.Show(sErrorMsg, "Error in data..")
                    ' Leaving before Close keeps the form open with the user's edits for
                    ' correction; Finally still clears objGUI.
                    Exit Sub
                End If
            End If

            '-- Close form
            Me.Close()

        Catch ex As Exception
            ' Exceptions, including any from Close, go to ThrowBLException; the form is not closed
            ' on this path.
            ThrowBLException(ex, "EntertainmentManager.frmSettings.btnSave_Click", True)
            ' If control returns from ThrowBLException, the box shows ex.Message and the full
            ' ex.ToString text, stack trace included, with an error icon.
            MessageBox.Show("Error: " & ex.Message & vbNewLine & vbNewLine & "Details:" & vbNewLine & ex.ToString(), "Error: EntertainmentManager.frmSettings.btnSave_Click", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
        Finally
            objGUI = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Discard closes without validating, so edits in the controls and in the copied table go away
    ''' with the form.
    ''' </summary>
    Private Sub btnDiscard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDiscard.Click
        Me.Close()
        ' Close does not dispose a form shown with ShowDialog, so Dispose is called here; after it
        ' the instance cannot be shown again.
        Me.Dispose()
    End Sub

    Private Sub btnFormatSearchSQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFormatSearchSQL.Click
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for Settings Class

            ' Formats whatever the box holds now, including the user's edits, and replaces the
            ' text with the result.
            rtbSearchSQL.Text = objGUI.FormatSQL(rtbSearchSQL.Text)

        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.btnFormatSearchSQL_Click", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    Private Sub btnFormatSuggestionSQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFormatSuggestionSQL.Click
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for Settings Class

            ' Same as the search box: the current text, edits included, is formatted and written
            ' back.
            rtbSuggestionSQL.Text = objGUI.FormatSQL(rtbSuggestionSQL.Text)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.btnFormatSuggestionSQL_Click", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    Private Sub btnFormatWatchlistSQL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFormatWatchlistSQL.Click
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for Settings Class

            ' The watchlist box follows the same pattern, reading and writing only its own text.
            rtbWatchlistSQL.Text = objGUI.FormatSQL(rtbWatchlistSQL.Text)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.btnFormatWatchlistSQL_Click", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

#Region " Range & Defaults - Event handlers for Min/Max numericUDs' ValueChanged Events "

    '-: No. of Discs :-

    Private Sub numNDiscsMin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numNDiscsMin.ValueChanged
        ' Each of the fifteen range handlers names one metric and one bound so AdjustRanges knows
        ' which spinner moved; if AdjustRanges sets another spinner's Value, that spinner's
        ' ValueChanged handler runs too and calls AdjustRanges again with its own bound.
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            objGUI.AdjustRanges(Me, eRangeMeta.NDiscs, eRangeType.Minimum)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numNDiscsMin_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    Private Sub numNDiscsDef_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numNDiscsDef.ValueChanged
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            ' The Default spinner is reported as its own bound type, so AdjustRanges can treat it
            ' apart from the Minimum and Maximum limits.
            objGUI.AdjustRanges(Me, eRangeMeta.NDiscs, eRangeType.Default)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numNDiscsDef_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    Private Sub numNDiscsMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numNDiscsMax.ValueChanged
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            ' Mirrors the Minimum handler for the same metric and differs only in the bound it
            ' reports.
            objGUI.AdjustRanges(Me, eRangeMeta.NDiscs, eRangeType.Maximum)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numNDiscsMax_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    '-: Release Year :-

    Private Sub numRelYrMin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRelYrMin.ValueChanged
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            ' Release Year uses the same three-way pattern; a new metric needs its own trio of
            ' handlers wired to its spinners.
            objGUI.AdjustRanges(Me, eRangeMeta.ReleaseYear, eRangeType.Minimum)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numRelYrMin_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    Private Sub numRelYrDef_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRelYrDef.ValueChanged
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            objGUI.AdjustRanges(Me, eRangeMeta.ReleaseYear, eRangeType.Default)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numRelYrDef_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    Private Sub numRelYrMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRelYrMax.ValueChanged
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            objGUI.AdjustRanges(Me, eRangeMeta.ReleaseYear, eRangeType.Maximum)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numRelYrMax_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    '-: Runtime :-

    Private Sub numRuntimeMin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRuntimeMin.ValueChanged
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            ' Runtime handlers pass eRangeMeta.Runtime; a wrong value here would send this
            ' spinner's change to another metric's range.
            objGUI.AdjustRanges(Me, eRangeMeta.Runtime, eRangeType.Minimum)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numRuntimeMin_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    Private Sub numRuntimeDef_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRuntimeDef.ValueChanged
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            objGUI.AdjustRanges(Me, eRangeMeta.Runtime, eRangeType.Default)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numRuntimeDef_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    Private Sub numRuntimeMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numRuntimeMax.ValueChanged
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            objGUI.AdjustRanges(Me, eRangeMeta.Runtime, eRangeType.Maximum)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numRuntimeMax_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    '-: TV Series :: Seasons :-

    Private Sub numTVSnsMin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numTVSnsMin.ValueChanged
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            ' Seasons and episodes of TV series are separate metrics, each with its own Min,
            ' Default and Max spinners.
            objGUI.AdjustRanges(Me, eRangeMeta.TVSeason, eRangeType.Minimum)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numTVSnsMin_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    Private Sub numTVSnsDef_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numTVSnsDef.ValueChanged
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            objGUI.AdjustRanges(Me, eRangeMeta.TVSeason, eRangeType.Default)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numTVSnsDef_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    Private Sub numTVSnsMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numTVSnsMax.ValueChanged
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            objGUI.AdjustRanges(Me, eRangeMeta.TVSeason, eRangeType.Maximum)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numTVSnsMax_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    '-: TV Series :: Episodes :-

    Private Sub numTVEpsMin_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numTVEpsMin.ValueChanged
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            ' Episode handlers pass eRangeMeta.TVEpisode, keeping episode bounds apart from the
            ' season bounds above.
            objGUI.AdjustRanges(Me, eRangeMeta.TVEpisode, eRangeType.Minimum)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numTVEpsMin_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    Private Sub numTVEpsDef_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numTVEpsDef.ValueChanged
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            objGUI.AdjustRanges(Me, eRangeMeta.TVEpisode, eRangeType.Default)
        Catch ex As Exception
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numTVEpsDef_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

    Private Sub numTVEpsMax_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numTVEpsMax.ValueChanged
        Dim objGUI As GUIPopulator
        Try
            objGUI = New GUIPopulator(Me) ' Instantiate GUIPopulator for settings Class
            objGUI.AdjustRanges(Me, eRangeMeta.TVEpisode, eRangeType.Maximum)
        Catch ex As Exception
            ' Errors are tagged with each handler's own name string, so a copied handler needs its
            ' string changed to report the right method.
            ThrowBLException(ex, "EntertainmentManager.frmSettings.numTVEpsMax_ValueChanged", True)
        Finally
            objGUI = Nothing
        End Try
    End Sub

#End Region

End Class
