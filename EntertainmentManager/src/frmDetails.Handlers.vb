' Event handlers for the details form of one collection entry: on load the controls are filled
' through GUIPopulator, and after that most handlers keep related controls in step with each
' other. Clear buttons empty a text box or reset a combo's selection, each link text box shows and
' enables its link label through the URL check in _BLRegex, the IMDb rating text drives a slider
' scaled by ten, and the TV radio buttons switch the series fields on or off. The seen checkbox
' flips the shared bSeen field, and save hands the form to the shared _BLDisposer. Caught errors
' go to BLException.ThrowBLException together with the handler's qualified name, so a failing
' handler reports its error instead of crashing the form.
Imports BusinessLogicLayer, UniversalLayer

Partial Friend NotInheritable Class frmDetails
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#End Region

#Region "Form Routines"

#Region "Form Load / Unload"

    ''' <summary>
    ''' Fills the form's controls when it first opens. If population fails, the error is reported
    ''' and the form closes at once, so the user never sees a half-filled form.
    ''' </summary>
    Private Sub frmDetails_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The populator is only needed during load and is released in Finally whether population
        ' succeeded or not.
        Dim objGUI As GUIPopulator

        Try
            ' create the loader
            objGUI = New GUIPopulator(Me)

            ' populate controls
            objGUI.InitializeFormDetails(Me)             ' initialize in new record mode


        Catch _Ex As Exception
            BLException.ThrowBLException(_Ex, "EntertainmentManager.frmDetails.frmDetails_Load", True)
            Me.Close()
        Finally
            objGUI = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' Only repaints the form; it reloads no data.
    ''' </summary>
    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Refresh()
    End Sub

    ''' <summary>
    ''' Closes the form without reading any of the entered values.
    ''' </summary>
    Private Sub btnDiscard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDiscard.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens a fresh BLMain connection, then hands this form to the shared disposer before closing
    ''' and disposing it. The disposer runs while the form and its controls still exist, and Close
    ''' comes before Dispose.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click

        ' Released in Finally on both the success path and the error path.
        Dim objBLMain As BLMain

        Try
            ' connect to the db, this is just makeshift as we disposed of the blmain object in main form
            objBLMain = New BLMain(BLMain.eInitMode.Normal)

            ' finally clean up controls and memory
            _BLDisposer.component = Me
            _BLDisposer.Dispose()

            ' close the form
            Me.Close()
            Me.Dispose()
        Catch _Ex As Exception
            BLException.ThrowBLException(_Ex, "EntertainmentManager.frmDetails.btnSave_Click", True)
        Finally
            objBLMain = Nothing
        End Try

    End Sub

    Private Sub frmDetails_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)


    End Sub

#End Region

#Region "Action Buttons"

    ''' <summary>
    ''' The icon is chosen from bSeen as it stands before the flip below. For example, with bSeen
    ''' False the unseen image loads and then bSeen becomes True. Image paths are built under the
    ''' "img" folder of the application's startup directory.
    ''' </summary>
    Private Sub chkSeen_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkSeen.CheckedChanged

        ' change the icon based on radio button
        If bSeen Then
            Me.picEye.ImageLocation = IO.Path.Combine(Application.StartupPath, "img", "seen.png")
        Else
            Me.picEye.ImageLocation = IO.Path.Combine(Application.StartupPath, "img", "unseen.png")
        End If

        ' alter bSeen
        bSeen = Not bSeen

    End Sub

#End Region

#Region "Poster"

    ''' <summary>
    ''' A left click shows the poster enlarged; a right click lets the user pick a new image file.
    ''' Any other button does nothing.
    ''' </summary>
    Private Sub picPoster_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles picPoster.MouseDown

        Select Case e.Button

            Case MouseButtons.Left

                Dim frm As frmPoster

                Try
                    ' The preview form shares the same Image object as this form's picture box,
                    ' and it is disposed as soon as its modal dialog returns.
                    frm = New frmPoster()

                    frm.picPoster.Image = Me.picPoster.Image
                    frm.StartPosition = FormStartPosition.CenterScreen
                    frm.ShowDialog(Me)
                    frm.Dispose()
                Catch _Ex As Exception
                    BLException.ThrowBLException(_Ex, "EntertainmentManager.frmDetails.picPoster_MouseDown", True)
                Finally
                    frm = Nothing
                End Try

            Case MouseButtons.Right

                ' sDefaultDir only gets a value when the folder browser returns OK. Otherwise it
                ' stays unset and the file dialog below falls back to the startup path.
                Dim sPath As String = ""
                Dim sExt, sDefaultDir As String

                Try
                    If Me.browsePoster.ShowDialog(Me) = DialogResult.OK Then sDefaultDir = Me.browsePoster.SelectedPath

                    ' set up poster selection dialogue
                    Me.openPoster.DefaultExt = IIf(Not ULMain.IsEmpty(sExt), sExt, "jpg").ToString
                    Me.openPoster.Multiselect = False
                    ' The suggested file name is the title with spaces turned into underscores.
                    ' For example, "Star Wars" becomes "Star_Wars".
                    Me.openPoster.FileName = Me.txtTitle.Text.Replace(Chr(32), "_")
                    Me.openPoster.CheckFileExists = True
                    ' Uses the chosen folder only when it is non-empty and exists. In every other
                    ' case the dialog opens in the application's startup directory.
                    Me.openPoster.InitialDirectory = IIf(Not ULMain.IsEmpty(sDefaultDir) And ULMain.IsDirectoryExists(sDefaultDir, False), sDefaultDir, Application.StartupPath).ToString
                    ' When sExt is empty, both the default extension and the filter fall back to
                    ' jpg.
                    Me.openPoster.Filter = "Image files (*.jpg)|*." & IIf(Not ULMain.IsEmpty(sExt), sExt, "jpg").ToString
                    ' The dialog result is not checked. The existence test on the returned name
                    ' decides whether the poster changes.
                    Me.openPoster.ShowDialog(Me)
                    sPath = Me.openPoster.FileName

                    ' check to see if file exists, if so read it in
                    If ULMain.IsFileExists(sPath) Then Me.picPoster.ImageLocation = sPath
                Catch _Ex As Exception
                    BLException.ThrowBLException(_Ex, "EntertainmentManager.frmDetails.picPoster_MouseDown", True)
                Finally
                    ' The local strings are cleared in Finally whether or not the pick succeeded.
                    sPath = Nothing
                    sDefaultDir = Nothing
                    sExt = Nothing
                End Try

        End Select

    End Sub

#End Region

#Region "Rating IMDb"

    Private Sub sliderRatingIMDb_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles sliderRatingIMDb.MouseUp

    End Sub

    Private Sub sliderRatingIMDb_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles sliderRatingIMDb.MouseWheel

    End Sub

    Private Sub sliderRatingIMDb_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles sliderRatingIMDb.Scroll
    End Sub

#End Region

#Region "Rating Custom"

    ''' <summary>
    ''' Gives the slider focus on hover, so mouse-wheel input reaches it without a click first.
    ''' </summary>
    Private Sub sliderRatingCustom_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles sliderRatingCustom.MouseHover
        Me.sliderRatingCustom.Focus()
    End Sub

    Private Sub sliderRatingCustom_Scroll(ByVal sender As Object, ByVal e As System.EventArgs) Handles sliderRatingCustom.Scroll

    End Sub

    ''' <summary>
    ''' Keeps the label showing the slider's current whole-number value.
    ''' </summary>
    Private Sub sliderRatingCustom_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles sliderRatingCustom.ValueChanged
        Me.lblRatingCustom.Text = Me.sliderRatingCustom.Value.ToString
    End Sub

    ''' <summary>
    ''' Maps the typed IMDb rating onto a slider that counts tenths. For example, "7.5" becomes 75,
    ''' and any non-numeric text gives 0. CInt rounds half to even, so 7.25 becomes 72.
    ''' </summary>
    Private Sub mskRatingImdb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mskRatingImdb.TextChanged

        Dim value As String = Me.mskRatingImdb.Text

        Try
            ' set the value of the slider
            Me.sliderRatingIMDb.Value = CInt(CDbl(IIf(Not IsNumeric(value), 0, value)) * 10)
        Catch _Ex As ArgumentOutOfRangeException
            ' Triggered when the scaled value falls outside the slider's range. Resetting the text
            ' fires this handler again, and that second run sets the slider to 0.
            Me.mskRatingImdb.Text = "0.0"
        Catch _Ex As Exception
            BLException.ThrowBLException(_Ex, "EntertainmentManager.frmDetails.mskRatingImdb_TextChanged", True)
        End Try

    End Sub

#End Region

#Region "Title"

    ''' <summary>
    ''' The window caption follows the title as it is typed. For example, the title "Alien" gives
    ''' the caption "Details: Alien".
    ''' </summary>
    Private Sub txtTitle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTitle.TextChanged
        Me.Text = "Details: " & Me.txtTitle.Text
    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking and copies the title once each time. The alternative
    ''' title is not kept in sync afterwards.
    ''' </summary>
    Private Sub chkCopyTitle_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkCopyTitle.CheckedChanged
        Me.txtAltTitle.Text = Me.txtTitle.Text
    End Sub

#End Region

#End Region

#Region "Links"

        Private Sub lblRatingCustom_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblRatingCustom.Click

        End Sub

        Private Sub lnkOfficial_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkOfficial.LinkClicked
            ' Passes the text box content to the shell. The link can only be clicked while it is
            ' enabled, which the URL check in txtLinkOfficial_TextChanged decides.
            System.Diagnostics.Process.Start(Me.txtLinkOfficial.Text)
        End Sub

        Private Sub lnkIMDb_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkIMDb.LinkClicked
            ' Opens the IMDb text box content; the link is enabled only while that text passes the
            ' URL check.
            System.Diagnostics.Process.Start(Me.txtLinkIMDb.Text)
        End Sub

        Private Sub lnkWiki_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkWiki.LinkClicked
            ' Opens the wiki text box content; the link is enabled only while that text passes the
            ' URL check.
            System.Diagnostics.Process.Start(Me.txtLinkWiki.Text)
        End Sub

        Private Sub lnkTrailer_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkTrailer.LinkClicked
            ' Opens the trailer text box content; the link is enabled only while that text passes
            ' the URL check.
            System.Diagnostics.Process.Start(Me.txtLinkTrailer.Text)
        End Sub

#End Region

#Region "Buttons"

        ' buttons
        Private Sub btnBrowseDirector_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseDirector.Click
            ' The same selector form is shown modally for director, country and genre, and nothing
            ' is read back from it here.
            frmMultiSelector.ShowDialog(Me)
        End Sub

        Private Sub btnBrowseCountry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseCountry.Click
            frmMultiSelector.ShowDialog(Me)
        End Sub

        Private Sub btnBrowseGenre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowseGenre.Click
            frmMultiSelector.ShowDialog(Me)
        End Sub

        Private Sub cmbDirector_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        End Sub

        Private Sub btnClearDirector_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearDirector.Click
            ' Clearing the director resets both the text box and the combo selection. The country,
            ' genre and other clear buttons below only empty their text boxes.
            Me.txtDirector.Text = ""
            Me.cmbDirector.SelectedIndex = -1
        End Sub

        Private Sub btnClearCountry_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearCountry.Click
            Me.txtCountry.Text = ""
        End Sub

        Private Sub btnClearGenre_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearGenre.Click
            Me.txtGenre.Text = ""
        End Sub

        Private Sub btnClearClassification_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearClassification.Click
            Me.txtClassification.Text = ""
        End Sub

        Private Sub btnClearStudio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearStudio.Click
            Me.txtStudio.Text = ""
        End Sub

        Private Sub btnClearLinkOfficial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLinkOfficial.Click
            Me.txtLinkOfficial.Text = ""
        End Sub

        Private Sub btnClearLinkIMDb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLinkIMDb.Click
            Me.txtLinkIMDb.Text = ""
        End Sub

        Private Sub btnClearLinkWiki_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLinkWiki.Click
            Me.txtLinkWiki.Text = ""
        End Sub

        Private Sub btnClearLinkTrailer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearLinkTrailer.Click
            Me.txtLinkTrailer.Text = ""
        End Sub

        ' links
        Private Sub txtLinkOfficial_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLinkOfficial.TextChanged

            ' Every time this text changes, the link label's visibility and enabled state are
            ' worked out again.
            Dim sValue As String = Me.txtLinkOfficial.Text

            Try
                ' check to see if the url textbox contains anything
                Me.lnkOfficial.Visible = Not sValue.Trim.Equals("") ' textbox empty

                ' if visible, check for valid url
                If Me.lnkOfficial.Visible Then Me.lnkOfficial.Enabled = Me._BLRegex.RegexValidator(BLRegex.eFormat.ValidUrl, sValue) ' valid url

            Catch _Ex As Exception
                BLException.ThrowBLException(_Ex, "EntertainmentManager.frmDetails.txtLinkOfficial_TextChanged", True)
            Finally
                sValue = Nothing
            End Try

        End Sub

        Private Sub txtLinkIMDb_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLinkIMDb.TextChanged

            Dim sValue As String = Me.txtLinkIMDb.Text

            Try
                ' Same rule as the official link: the label is hidden when the trimmed text is
                ' empty.
                Me.lnkIMDb.Visible = Not sValue.Trim.Equals("")         ' textbox empty

                ' The link is enabled only when the text passes the ValidUrl check.
                If Me.lnkIMDb.Visible Then Me.lnkIMDb.Enabled = Me._BLRegex.RegexValidator(BLRegex.eFormat.ValidUrl, sValue)     ' valid url
            Catch _Ex As Exception
                BLException.ThrowBLException(_Ex, "EntertainmentManager.frmDetails.txtLinkIMDb_TextChanged", True)
            Finally
                sValue = Nothing
            End Try

        End Sub

        Private Sub txtLinkWiki_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLinkWiki.TextChanged

            Dim sValue As String = Me.txtLinkWiki.Text

            Try
                ' Hidden when the trimmed text is empty, and otherwise enabled only for text that
                ' passes the URL check.
                Me.lnkWiki.Visible = Not sValue.Trim.Equals("")         ' textbox empty
                If Me.lnkWiki.Visible Then Me.lnkWiki.Enabled = Me._BLRegex.RegexValidator(BLRegex.eFormat.ValidUrl, sValue)     ' valid url
            Catch _Ex As Exception
                BLException.ThrowBLException(_Ex, "EntertainmentManager.frmDetails.txtLinkWiki_TextChanged", True)
            Finally
                sValue = Nothing
            End Try

        End Sub

        Private Sub txtLinkTrailer_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLinkTrailer.TextChanged

            Dim sValue As String = Me.txtLinkTrailer.Text

            Try
                ' check to see if the url textbox contains anything
                Me.lnkTrailer.Visible = Not Me.txtLinkTrailer.Text.Trim.Equals("") ' textbox empty

                ' if visible, check for valid url
                If Me.lnkTrailer.Visible Then Me.lnkTrailer.Enabled = Me._BLRegex.RegexValidator(BLRegex.eFormat.ValidUrl, sValue) ' valid url
            Catch _Ex As Exception
                BLException.ThrowBLException(_Ex, "EntertainmentManager.frmDetails.txtLinkTrailer_TextChanged", True)
            Finally
                sValue = Nothing
            End Try

        End Sub

#Region "Technical"

        Private Sub btnClearMedium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearMedium.Click
            ' A SelectedIndex of -1 leaves the combo with no selection. The other technical clear
            ' buttons work the same way on their own combos.
            Me.cmbMedium.SelectedIndex = -1
        End Sub

        Private Sub btnClearCondition_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearCondition.Click
            Me.cmbCondition.SelectedIndex = -1
        End Sub

        Private Sub btnClearDvdRegion_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearDvdRegion.Click
            Me.cmbDvdRegion.SelectedIndex = -1
        End Sub

        Private Sub btnClearDvdLayer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearDvdLayer.Click
            Me.cmbDvdLayer.SelectedIndex = -1
        End Sub

        Private Sub btnClearVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearVolume.Click
            Me.cmbVolume.SelectedIndex = -1
        End Sub

        Private Sub btnClearCollection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearCollection.Click
            Me.cmbCollection.SelectedIndex = -1
        End Sub

        Private Sub btnClearColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearColour.Click
            Me.cmbColour.SelectedIndex = -1
        End Sub

        Private Sub btnClearVCodec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearVCodec.Click
            Me.cmbVCodec.SelectedIndex = -1
        End Sub

        Private Sub btnAddVolume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End Sub

        Private Sub btnAddCollection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End Sub

        ' text boxes
        Private Sub btnClearPlot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearPlot.Click
            ' The plot, cast and notes clear buttons each empty only their own text box.
            Me.txtPlot.Text = ""
        End Sub

        Private Sub btnClearCast_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearCast.Click
            Me.txtCast.Text = ""
        End Sub

        Private Sub btnClearNotes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClearNotes.Click
            Me.txtNotes.Text = ""
        End Sub

#End Region

#Region "TV Series / Season"

        ''' <summary>
        ''' Fires on both checking and unchecking, and does not read Checked before applying the
        ''' whole-series layout: the parent series, season and episode inputs are switched off.
        ''' </summary>
        Private Sub radSeason_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radSeason.CheckedChanged
            Me.lblInstruction.Text = "Enter details of TV Series"
            Me.cmbSeriesParent.Enabled = False
            Me.numSeason.Enabled = False
            Me.numEpisode.Enabled = False
        End Sub

        ''' <summary>
        ''' Also fires on both checking and unchecking and does not read Checked. It applies the
        ''' episode layout, showing a two-line instruction split by CR+LF and enabling the parent
        ''' series, season and episode inputs.
        ''' </summary>
        Private Sub radEpisode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radEpisode.CheckedChanged
            Me.lblInstruction.Text = "Enter details of TV Series" & Chr(13) & Chr(10) & "(Episode)"
            Me.cmbSeriesParent.Enabled = True
            Me.numSeason.Enabled = True
            Me.numEpisode.Enabled = True
        End Sub

#End Region

#End Region

End Class
