' The layout of the details form (its designer code): each control is made, named and placed.
Partial Friend NotInheritable Class frmDetails

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.cmbMedium = New System.Windows.Forms.ComboBox()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.lblCollection = New System.Windows.Forms.Label()
        Me.lblVolume = New System.Windows.Forms.Label()
        Me.lblCondition = New System.Windows.Forms.Label()
        Me.lblVCodec = New System.Windows.Forms.Label()
        Me.lblMedium = New System.Windows.Forms.Label()
        Me.lblDvdLayer = New System.Windows.Forms.Label()
        Me.lblDvdRegion = New System.Windows.Forms.Label()
        Me.lblColour = New System.Windows.Forms.Label()
        Me.cmbVCodec = New System.Windows.Forms.ComboBox()
        Me.cmbCollection = New System.Windows.Forms.ComboBox()
        Me.cmbVolume = New System.Windows.Forms.ComboBox()
        Me.btnClearVolume = New System.Windows.Forms.Button()
        Me.btnAddVolume = New System.Windows.Forms.Button()
        Me.btnClearCollection = New System.Windows.Forms.Button()
        Me.btnAddCollection = New System.Windows.Forms.Button()
        Me.lblNDiscs = New System.Windows.Forms.Label()
        Me.numNDiscs = New System.Windows.Forms.NumericUpDown()
        Me.browsePoster = New System.Windows.Forms.FolderBrowserDialog()
        Me.txtLinkWiki = New System.Windows.Forms.TextBox()
        Me.lblLinkWiki = New System.Windows.Forms.Label()
        Me.btnClearStudio = New System.Windows.Forms.Button()
        Me.btnClearClassification = New System.Windows.Forms.Button()
        Me.btnClearLinkTrailer = New System.Windows.Forms.Button()
        Me.btnClearLinkOfficial = New System.Windows.Forms.Button()
        Me.btnClearLinkIMDb = New System.Windows.Forms.Button()
        Me.btnClearLinkWiki = New System.Windows.Forms.Button()
        Me.btnClearCondition = New System.Windows.Forms.Button()
        Me.btnClearColour = New System.Windows.Forms.Button()
        Me.btnClearVCodec = New System.Windows.Forms.Button()
        Me.btnClearDvdRegion = New System.Windows.Forms.Button()
        Me.btnClearDvdLayer = New System.Windows.Forms.Button()
        Me.btnClearMedium = New System.Windows.Forms.Button()
        Me.btnClearPlot = New System.Windows.Forms.Button()
        Me.btnClearCast = New System.Windows.Forms.Button()
        Me.btnClearNotes = New System.Windows.Forms.Button()
        Me.lnkOfficial = New System.Windows.Forms.LinkLabel()
        Me.lnkIMDb = New System.Windows.Forms.LinkLabel()
        Me.lnkTrailer = New System.Windows.Forms.LinkLabel()
        Me.lnkWiki = New System.Windows.Forms.LinkLabel()
        Me.txtLinkTrailer = New System.Windows.Forms.TextBox()
        Me.btnReset = New System.Windows.Forms.Button()
        Me.cmbDirector = New System.Windows.Forms.ComboBox()
        Me.chkCopyTitle = New System.Windows.Forms.CheckBox()
        Me.pnlTVSeries = New System.Windows.Forms.Panel()
        Me.numEpisode = New System.Windows.Forms.NumericUpDown()
        Me.numSeason = New System.Windows.Forms.NumericUpDown()
        Me.radEpisode = New System.Windows.Forms.RadioButton()
        Me.radSeason = New System.Windows.Forms.RadioButton()
        Me.cmbSeriesParent = New System.Windows.Forms.ComboBox()
        Me.lblSeriesParent = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnDiscard = New System.Windows.Forms.Button()
        Me.pnlDetails = New System.Windows.Forms.Panel()
        Me.tabctrlDetails = New System.Windows.Forms.TabControl()
        Me.tabMainDetails = New System.Windows.Forms.TabPage()
        Me.tabMuveeInfo = New System.Windows.Forms.TabPage()
        Me.openPoster = New System.Windows.Forms.OpenFileDialog()
        Me.pnlMainDetails = New System.Windows.Forms.Panel()
        Me.tooltipDetails = New System.Windows.Forms.ToolTip(Me.components)
        Me.pnlMuveeInfo = New System.Windows.Forms.Panel()
        Me.picPoster = New System.Windows.Forms.PictureBox()
        Me.txtClassification = New System.Windows.Forms.TextBox()
        Me.lblClassification = New System.Windows.Forms.Label()
        Me.txtCountry = New System.Windows.Forms.TextBox()
        Me.lblCountry = New System.Windows.Forms.Label()
        Me.txtStudio = New System.Windows.Forms.TextBox()
        Me.lblStudio = New System.Windows.Forms.Label()
        Me.txtGenre = New System.Windows.Forms.TextBox()
        Me.lblGenre = New System.Windows.Forms.Label()
        Me.txtDirector = New System.Windows.Forms.TextBox()
        Me.lblDirector = New System.Windows.Forms.Label()
        Me.tabPlot = New System.Windows.Forms.TabPage()
        Me.txtPlot = New System.Windows.Forms.TextBox()
        Me.tabCast = New System.Windows.Forms.TabPage()
        Me.txtCast = New System.Windows.Forms.TextBox()
        Me.tabNotes = New System.Windows.Forms.TabPage()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.pnlEye = New System.Windows.Forms.Panel()
        Me.chkSeen = New System.Windows.Forms.CheckBox()
        Me.picEye = New System.Windows.Forms.PictureBox()
        Me.pnlRating = New System.Windows.Forms.Panel()
        Me.sliderRatingCustom = New System.Windows.Forms.TrackBar()
        Me.lblRateCustom = New System.Windows.Forms.Label()
        Me.lblRateIMDb = New System.Windows.Forms.Label()
        Me.lblRatingCustom = New System.Windows.Forms.Label()
        Me.sliderRatingIMDb = New System.Windows.Forms.TrackBar()
        Me.pnlIdentification = New System.Windows.Forms.Panel()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.lblAltTitle = New System.Windows.Forms.Label()
        Me.txtAltTitle = New System.Windows.Forms.TextBox()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.mskRatingImdb = New System.Windows.Forms.MaskedTextBox()
        Me.lblInstruction = New System.Windows.Forms.Label()
        Me.lblNumber = New System.Windows.Forms.Label()
        Me.numReleaseYear = New System.Windows.Forms.NumericUpDown()
        Me.lblReleaseYear = New System.Windows.Forms.Label()
        Me.numNumber = New System.Windows.Forms.NumericUpDown()
        Me.lblLinkTrailer = New System.Windows.Forms.Label()
        Me.txtLinkIMDb = New System.Windows.Forms.TextBox()
        Me.lblILinkMDb = New System.Windows.Forms.Label()
        Me.txtLinkOfficial = New System.Windows.Forms.TextBox()
        Me.lblLinkOfficial = New System.Windows.Forms.Label()
        Me.numRuntime = New System.Windows.Forms.NumericUpDown()
        Me.lblRumtime = New System.Windows.Forms.Label()
        Me.btnClearGenre = New System.Windows.Forms.Button()
        Me.btnBrowseGenre = New System.Windows.Forms.Button()
        Me.btnClearDirector = New System.Windows.Forms.Button()
        Me.btnBrowseDirector = New System.Windows.Forms.Button()
        Me.btnClearCountry = New System.Windows.Forms.Button()
        Me.btnBrowseCountry = New System.Windows.Forms.Button()
        Me.tabTechInfo = New System.Windows.Forms.TabPage()
        Me.tabLanguages = New System.Windows.Forms.TabPage()
        Me.pnlTechInfo = New System.Windows.Forms.Panel()
        Me.cmbColour = New System.Windows.Forms.ComboBox()
        Me.cmbDvdLayer = New System.Windows.Forms.ComboBox()
        Me.cmbDvdRegion = New System.Windows.Forms.ComboBox()
        Me.cmbCondition = New System.Windows.Forms.ComboBox()
        Me.cmbMedium.Name = "cmbMedium"
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.lblCollection.Name = "lblCollection"
        Me.lblVolume.Name = "lblVolume"
        Me.lblCondition.Name = "lblCondition"
        Me.lblVCodec.Name = "lblVCodec"
        Me.lblMedium.Name = "lblMedium"
        Me.lblDvdLayer.Name = "lblDvdLayer"
        Me.lblDvdRegion.Name = "lblDvdRegion"
        Me.lblColour.Name = "lblColour"
        Me.cmbVCodec.Name = "cmbVCodec"
        Me.cmbCollection.Name = "cmbCollection"
        Me.cmbVolume.Name = "cmbVolume"
        Me.btnClearVolume.Name = "btnClearVolume"
        Me.btnAddVolume.Name = "btnAddVolume"
        Me.btnClearCollection.Name = "btnClearCollection"
        Me.btnAddCollection.Name = "btnAddCollection"
        Me.lblNDiscs.Name = "lblNDiscs"
        Me.numNDiscs.Name = "numNDiscs"
        Me.txtLinkWiki.Name = "txtLinkWiki"
        Me.lblLinkWiki.Name = "lblLinkWiki"
        Me.btnClearStudio.Name = "btnClearStudio"
        Me.btnClearClassification.Name = "btnClearClassification"
        Me.btnClearLinkTrailer.Name = "btnClearLinkTrailer"
        Me.btnClearLinkOfficial.Name = "btnClearLinkOfficial"
        Me.btnClearLinkIMDb.Name = "btnClearLinkIMDb"
        Me.btnClearLinkWiki.Name = "btnClearLinkWiki"
        Me.btnClearCondition.Name = "btnClearCondition"
        Me.btnClearColour.Name = "btnClearColour"
        Me.btnClearVCodec.Name = "btnClearVCodec"
        Me.btnClearDvdRegion.Name = "btnClearDvdRegion"
        Me.btnClearDvdLayer.Name = "btnClearDvdLayer"
        Me.btnClearMedium.Name = "btnClearMedium"
        Me.btnClearPlot.Name = "btnClearPlot"
        Me.btnClearCast.Name = "btnClearCast"
        Me.btnClearNotes.Name = "btnClearNotes"
        Me.lnkOfficial.Name = "lnkOfficial"
        Me.lnkIMDb.Name = "lnkIMDb"
        Me.lnkTrailer.Name = "lnkTrailer"
        Me.lnkWiki.Name = "lnkWiki"
        Me.txtLinkTrailer.Name = "txtLinkTrailer"
        Me.btnReset.Name = "btnReset"
        Me.cmbDirector.Name = "cmbDirector"
        Me.chkCopyTitle.Name = "chkCopyTitle"
        Me.pnlTVSeries.Name = "pnlTVSeries"
        Me.numEpisode.Name = "numEpisode"
        Me.numSeason.Name = "numSeason"
        Me.radEpisode.Name = "radEpisode"
        Me.radSeason.Name = "radSeason"
        Me.cmbSeriesParent.Name = "cmbSeriesParent"
        Me.lblSeriesParent.Name = "lblSeriesParent"
        Me.Button1.Name = "Button1"
        Me.CheckBox1.Name = "CheckBox1"
        Me.TextBox1.Name = "TextBox1"
        Me.btnSave.Name = "btnSave"
        Me.btnDiscard.Name = "btnDiscard"
        Me.pnlDetails.Name = "pnlDetails"
        Me.tabctrlDetails.Name = "tabctrlDetails"
        Me.tabMainDetails.Name = "tabMainDetails"
        Me.tabMuveeInfo.Name = "tabMuveeInfo"
        Me.pnlMainDetails.Name = "pnlMainDetails"
        Me.pnlMuveeInfo.Name = "pnlMuveeInfo"
        Me.picPoster.Name = "picPoster"
        Me.txtClassification.Name = "txtClassification"
        Me.lblClassification.Name = "lblClassification"
        Me.txtCountry.Name = "txtCountry"
        Me.lblCountry.Name = "lblCountry"
        Me.txtStudio.Name = "txtStudio"
        Me.lblStudio.Name = "lblStudio"
        Me.txtGenre.Name = "txtGenre"
        Me.lblGenre.Name = "lblGenre"
        Me.txtDirector.Name = "txtDirector"
        Me.lblDirector.Name = "lblDirector"
        Me.tabPlot.Name = "tabPlot"
        Me.txtPlot.Name = "txtPlot"
        Me.tabCast.Name = "tabCast"
        Me.txtCast.Name = "txtCast"
        Me.tabNotes.Name = "tabNotes"
        Me.txtNotes.Name = "txtNotes"
        Me.pnlEye.Name = "pnlEye"
        Me.chkSeen.Name = "chkSeen"
        Me.picEye.Name = "picEye"
        Me.pnlRating.Name = "pnlRating"
        Me.sliderRatingCustom.Name = "sliderRatingCustom"
        Me.lblRateCustom.Name = "lblRateCustom"
        Me.lblRateIMDb.Name = "lblRateIMDb"
        Me.lblRatingCustom.Name = "lblRatingCustom"
        Me.sliderRatingIMDb.Name = "sliderRatingIMDb"
        Me.pnlIdentification.Name = "pnlIdentification"
        Me.lblTitle.Name = "lblTitle"
        Me.lblAltTitle.Name = "lblAltTitle"
        Me.txtAltTitle.Name = "txtAltTitle"
        Me.txtTitle.Name = "txtTitle"
        Me.mskRatingImdb.Name = "mskRatingImdb"
        Me.lblInstruction.Name = "lblInstruction"
        Me.lblNumber.Name = "lblNumber"
        Me.numReleaseYear.Name = "numReleaseYear"
        Me.lblReleaseYear.Name = "lblReleaseYear"
        Me.numNumber.Name = "numNumber"
        Me.lblLinkTrailer.Name = "lblLinkTrailer"
        Me.txtLinkIMDb.Name = "txtLinkIMDb"
        Me.lblILinkMDb.Name = "lblILinkMDb"
        Me.txtLinkOfficial.Name = "txtLinkOfficial"
        Me.lblLinkOfficial.Name = "lblLinkOfficial"
        Me.numRuntime.Name = "numRuntime"
        Me.lblRumtime.Name = "lblRumtime"
        Me.btnClearGenre.Name = "btnClearGenre"
        Me.btnBrowseGenre.Name = "btnBrowseGenre"
        Me.btnClearDirector.Name = "btnClearDirector"
        Me.btnBrowseDirector.Name = "btnBrowseDirector"
        Me.btnClearCountry.Name = "btnClearCountry"
        Me.btnBrowseCountry.Name = "btnBrowseCountry"
        Me.tabTechInfo.Name = "tabTechInfo"
        Me.tabLanguages.Name = "tabLanguages"
        Me.pnlTechInfo.Name = "pnlTechInfo"
        Me.cmbColour.Name = "cmbColour"
        Me.cmbDvdLayer.Name = "cmbDvdLayer"
        Me.cmbDvdRegion.Name = "cmbDvdRegion"
        Me.cmbCondition.Name = "cmbCondition"
        Me.chkCopyTitle.Text = "Copy"
        Me.radSeason.Text = "Series"
        Me.radEpisode.Text = "Episode"
        Me.chkSeen.Text = "Seen"
        Me.btnSave.Text = "&Save"
        Me.btnDiscard.Text = "&Discard"
        Me.btnReset.Text = "&Reset"
        Me.tabMainDetails.Text = "Main"
        Me.tabMuveeInfo.Text = "Details"
        Me.tabTechInfo.Text = "Technical"
        Me.tabPlot.Text = "Plot"
        Me.tabCast.Text = "Cast"
        Me.tabNotes.Text = "Notes"
        Me.tabLanguages.Text = "Languages"
        Me.lnkOfficial.Text = "Open"
        Me.lnkIMDb.Text = "Open"
        Me.lnkWiki.Text = "Open"
        Me.lnkTrailer.Text = "Open"
        Me.lblRatingCustom.Text = "0"
        Me.btnAddVolume.Text = "+"
        Me.btnAddCollection.Text = "+"
        Me.btnClearVolume.Text = "x"
        Me.btnClearCollection.Text = "x"
        Me.btnClearStudio.Text = "x"
        Me.btnClearClassification.Text = "x"
        Me.btnClearLinkTrailer.Text = "x"
        Me.btnClearLinkOfficial.Text = "x"
        Me.btnClearLinkIMDb.Text = "x"
        Me.btnClearLinkWiki.Text = "x"
        Me.btnClearCondition.Text = "x"
        Me.btnClearColour.Text = "x"
        Me.btnClearVCodec.Text = "x"
        Me.btnClearDvdRegion.Text = "x"
        Me.btnClearDvdLayer.Text = "x"
        Me.btnClearMedium.Text = "x"
        Me.btnClearPlot.Text = "x"
        Me.btnClearCast.Text = "x"
        Me.btnClearNotes.Text = "x"
        Me.btnClearGenre.Text = "x"
        Me.btnBrowseGenre.Text = "..."
        Me.btnClearDirector.Text = "x"
        Me.btnBrowseDirector.Text = "..."
        Me.btnClearCountry.Text = "x"
        Me.btnBrowseCountry.Text = "..."
        Me.lblTitle.Text = "Title"
        Me.lblTitle.SetBounds(8, 11, 100, 20)
        Me.pnlIdentification.Controls.Add(Me.lblTitle)
        Me.txtTitle.SetBounds(112, 8, 240, 24)
        Me.pnlIdentification.Controls.Add(Me.txtTitle)
        Me.chkCopyTitle.SetBounds(358, 8, 60, 24)
        Me.pnlIdentification.Controls.Add(Me.chkCopyTitle)
        Me.lblAltTitle.Text = "Alternate title"
        Me.lblAltTitle.SetBounds(8, 43, 100, 20)
        Me.pnlIdentification.Controls.Add(Me.lblAltTitle)
        Me.txtAltTitle.SetBounds(112, 40, 240, 24)
        Me.pnlIdentification.Controls.Add(Me.txtAltTitle)
        Me.lblNumber.Text = "Number"
        Me.lblNumber.SetBounds(8, 75, 100, 20)
        Me.pnlIdentification.Controls.Add(Me.lblNumber)
        Me.numNumber.SetBounds(112, 72, 120, 24)
        Me.pnlIdentification.Controls.Add(Me.numNumber)
        Me.lblReleaseYear.Text = "Release year"
        Me.lblReleaseYear.SetBounds(8, 107, 100, 20)
        Me.pnlIdentification.Controls.Add(Me.lblReleaseYear)
        Me.numReleaseYear.SetBounds(112, 104, 120, 24)
        Me.pnlIdentification.Controls.Add(Me.numReleaseYear)
        Me.lblRumtime.Text = "Runtime"
        Me.lblRumtime.SetBounds(8, 139, 100, 20)
        Me.pnlIdentification.Controls.Add(Me.lblRumtime)
        Me.numRuntime.SetBounds(112, 136, 120, 24)
        Me.pnlIdentification.Controls.Add(Me.numRuntime)
        Me.lblNDiscs.Text = "Discs"
        Me.lblNDiscs.SetBounds(8, 171, 100, 20)
        Me.pnlIdentification.Controls.Add(Me.lblNDiscs)
        Me.numNDiscs.SetBounds(112, 168, 120, 24)
        Me.pnlIdentification.Controls.Add(Me.numNDiscs)
        Me.lblRateIMDb.Text = "IMDb rating"
        Me.lblRateIMDb.SetBounds(8, 11, 100, 20)
        Me.pnlRating.Controls.Add(Me.lblRateIMDb)
        Me.mskRatingImdb.SetBounds(112, 8, 120, 24)
        Me.pnlRating.Controls.Add(Me.mskRatingImdb)
        Me.sliderRatingIMDb.SetBounds(238, 8, 160, 24)
        Me.pnlRating.Controls.Add(Me.sliderRatingIMDb)
        Me.lblRateCustom.Text = "My rating"
        Me.lblRateCustom.SetBounds(8, 43, 100, 20)
        Me.pnlRating.Controls.Add(Me.lblRateCustom)
        Me.sliderRatingCustom.SetBounds(112, 40, 160, 24)
        Me.pnlRating.Controls.Add(Me.sliderRatingCustom)
        Me.lblRatingCustom.SetBounds(278, 40, 60, 24)
        Me.pnlRating.Controls.Add(Me.lblRatingCustom)
        Me.radSeason.SetBounds(112, 8, 120, 24)
        Me.pnlTVSeries.Controls.Add(Me.radSeason)
        Me.radEpisode.SetBounds(238, 8, 100, 24)
        Me.pnlTVSeries.Controls.Add(Me.radEpisode)
        Me.lblSeriesParent.Text = "Series"
        Me.lblSeriesParent.SetBounds(8, 43, 100, 20)
        Me.pnlTVSeries.Controls.Add(Me.lblSeriesParent)
        Me.cmbSeriesParent.SetBounds(112, 40, 240, 24)
        Me.pnlTVSeries.Controls.Add(Me.cmbSeriesParent)
        Me.numSeason.SetBounds(112, 72, 120, 24)
        Me.pnlTVSeries.Controls.Add(Me.numSeason)
        Me.numEpisode.SetBounds(238, 72, 100, 24)
        Me.pnlTVSeries.Controls.Add(Me.numEpisode)
        Me.lblDirector.Text = "Director"
        Me.lblDirector.SetBounds(8, 11, 100, 20)
        Me.pnlMuveeInfo.Controls.Add(Me.lblDirector)
        Me.txtDirector.SetBounds(112, 8, 240, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.txtDirector)
        Me.btnBrowseDirector.SetBounds(358, 8, 28, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.btnBrowseDirector)
        Me.btnClearDirector.SetBounds(392, 8, 28, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.btnClearDirector)
        Me.cmbDirector.SetBounds(426, 8, 160, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.cmbDirector)
        Me.lblGenre.Text = "Genre"
        Me.lblGenre.SetBounds(8, 43, 100, 20)
        Me.pnlMuveeInfo.Controls.Add(Me.lblGenre)
        Me.txtGenre.SetBounds(112, 40, 240, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.txtGenre)
        Me.btnBrowseGenre.SetBounds(358, 40, 28, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.btnBrowseGenre)
        Me.btnClearGenre.SetBounds(392, 40, 28, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.btnClearGenre)
        Me.lblCountry.Text = "Country"
        Me.lblCountry.SetBounds(8, 75, 100, 20)
        Me.pnlMuveeInfo.Controls.Add(Me.lblCountry)
        Me.txtCountry.SetBounds(112, 72, 240, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.txtCountry)
        Me.btnBrowseCountry.SetBounds(358, 72, 28, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.btnBrowseCountry)
        Me.btnClearCountry.SetBounds(392, 72, 28, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.btnClearCountry)
        Me.lblStudio.Text = "Studio"
        Me.lblStudio.SetBounds(8, 107, 100, 20)
        Me.pnlMuveeInfo.Controls.Add(Me.lblStudio)
        Me.txtStudio.SetBounds(112, 104, 240, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.txtStudio)
        Me.btnClearStudio.SetBounds(358, 104, 28, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.btnClearStudio)
        Me.lblClassification.Text = "Classification"
        Me.lblClassification.SetBounds(8, 139, 100, 20)
        Me.pnlMuveeInfo.Controls.Add(Me.lblClassification)
        Me.txtClassification.SetBounds(112, 136, 240, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.txtClassification)
        Me.btnClearClassification.SetBounds(358, 136, 28, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.btnClearClassification)
        Me.lblLinkOfficial.Text = "Official site"
        Me.lblLinkOfficial.SetBounds(8, 171, 100, 20)
        Me.pnlMuveeInfo.Controls.Add(Me.lblLinkOfficial)
        Me.txtLinkOfficial.SetBounds(112, 168, 240, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.txtLinkOfficial)
        Me.btnClearLinkOfficial.SetBounds(358, 168, 28, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.btnClearLinkOfficial)
        Me.lnkOfficial.SetBounds(392, 168, 60, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.lnkOfficial)
        Me.lblILinkMDb.Text = "IMDb"
        Me.lblILinkMDb.SetBounds(8, 203, 100, 20)
        Me.pnlMuveeInfo.Controls.Add(Me.lblILinkMDb)
        Me.txtLinkIMDb.SetBounds(112, 200, 240, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.txtLinkIMDb)
        Me.btnClearLinkIMDb.SetBounds(358, 200, 28, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.btnClearLinkIMDb)
        Me.lnkIMDb.SetBounds(392, 200, 60, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.lnkIMDb)
        Me.lblLinkWiki.Text = "Wikipedia"
        Me.lblLinkWiki.SetBounds(8, 235, 100, 20)
        Me.pnlMuveeInfo.Controls.Add(Me.lblLinkWiki)
        Me.txtLinkWiki.SetBounds(112, 232, 240, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.txtLinkWiki)
        Me.btnClearLinkWiki.SetBounds(358, 232, 28, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.btnClearLinkWiki)
        Me.lnkWiki.SetBounds(392, 232, 60, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.lnkWiki)
        Me.lblLinkTrailer.Text = "Trailer"
        Me.lblLinkTrailer.SetBounds(8, 267, 100, 20)
        Me.pnlMuveeInfo.Controls.Add(Me.lblLinkTrailer)
        Me.txtLinkTrailer.SetBounds(112, 264, 240, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.txtLinkTrailer)
        Me.btnClearLinkTrailer.SetBounds(358, 264, 28, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.btnClearLinkTrailer)
        Me.lnkTrailer.SetBounds(392, 264, 60, 24)
        Me.pnlMuveeInfo.Controls.Add(Me.lnkTrailer)
        Me.lblMedium.Text = "Medium"
        Me.lblMedium.SetBounds(8, 11, 100, 20)
        Me.pnlTechInfo.Controls.Add(Me.lblMedium)
        Me.cmbMedium.SetBounds(112, 8, 240, 24)
        Me.pnlTechInfo.Controls.Add(Me.cmbMedium)
        Me.btnClearMedium.SetBounds(358, 8, 28, 24)
        Me.pnlTechInfo.Controls.Add(Me.btnClearMedium)
        Me.lblCondition.Text = "Condition"
        Me.lblCondition.SetBounds(8, 43, 100, 20)
        Me.pnlTechInfo.Controls.Add(Me.lblCondition)
        Me.cmbCondition.SetBounds(112, 40, 240, 24)
        Me.pnlTechInfo.Controls.Add(Me.cmbCondition)
        Me.btnClearCondition.SetBounds(358, 40, 28, 24)
        Me.pnlTechInfo.Controls.Add(Me.btnClearCondition)
        Me.lblDvdRegion.Text = "DVD region"
        Me.lblDvdRegion.SetBounds(8, 75, 100, 20)
        Me.pnlTechInfo.Controls.Add(Me.lblDvdRegion)
        Me.cmbDvdRegion.SetBounds(112, 72, 240, 24)
        Me.pnlTechInfo.Controls.Add(Me.cmbDvdRegion)
        Me.btnClearDvdRegion.SetBounds(358, 72, 28, 24)
        Me.pnlTechInfo.Controls.Add(Me.btnClearDvdRegion)
        Me.lblDvdLayer.Text = "DVD layer"
        Me.lblDvdLayer.SetBounds(8, 107, 100, 20)
        Me.pnlTechInfo.Controls.Add(Me.lblDvdLayer)
        Me.cmbDvdLayer.SetBounds(112, 104, 240, 24)
        Me.pnlTechInfo.Controls.Add(Me.cmbDvdLayer)
        Me.btnClearDvdLayer.SetBounds(358, 104, 28, 24)
        Me.pnlTechInfo.Controls.Add(Me.btnClearDvdLayer)
        Me.lblVolume.Text = "Volume"
        Me.lblVolume.SetBounds(8, 139, 100, 20)
        Me.pnlTechInfo.Controls.Add(Me.lblVolume)
        Me.cmbVolume.SetBounds(112, 136, 240, 24)
        Me.pnlTechInfo.Controls.Add(Me.cmbVolume)
        Me.btnClearVolume.SetBounds(358, 136, 28, 24)
        Me.pnlTechInfo.Controls.Add(Me.btnClearVolume)
        Me.btnAddVolume.SetBounds(392, 136, 28, 24)
        Me.pnlTechInfo.Controls.Add(Me.btnAddVolume)
        Me.lblCollection.Text = "Collection"
        Me.lblCollection.SetBounds(8, 171, 100, 20)
        Me.pnlTechInfo.Controls.Add(Me.lblCollection)
        Me.cmbCollection.SetBounds(112, 168, 240, 24)
        Me.pnlTechInfo.Controls.Add(Me.cmbCollection)
        Me.btnClearCollection.SetBounds(358, 168, 28, 24)
        Me.pnlTechInfo.Controls.Add(Me.btnClearCollection)
        Me.btnAddCollection.SetBounds(392, 168, 28, 24)
        Me.pnlTechInfo.Controls.Add(Me.btnAddCollection)
        Me.lblColour.Text = "Colour"
        Me.lblColour.SetBounds(8, 203, 100, 20)
        Me.pnlTechInfo.Controls.Add(Me.lblColour)
        Me.cmbColour.SetBounds(112, 200, 240, 24)
        Me.pnlTechInfo.Controls.Add(Me.cmbColour)
        Me.btnClearColour.SetBounds(358, 200, 28, 24)
        Me.pnlTechInfo.Controls.Add(Me.btnClearColour)
        Me.lblVCodec.Text = "Video codec"
        Me.lblVCodec.SetBounds(8, 235, 100, 20)
        Me.pnlTechInfo.Controls.Add(Me.lblVCodec)
        Me.cmbVCodec.SetBounds(112, 232, 240, 24)
        Me.pnlTechInfo.Controls.Add(Me.cmbVCodec)
        Me.btnClearVCodec.SetBounds(358, 232, 28, 24)
        Me.pnlTechInfo.Controls.Add(Me.btnClearVCodec)
        Me.numReleaseYear.Maximum = 9999
        Me.numRuntime.Maximum = 9999
        Me.numNumber.Maximum = 99999
        Me.sliderRatingIMDb.Maximum = 100
        Me.sliderRatingCustom.Maximum = 10
        Me.mskRatingImdb.Text = "0.0"
        Me.cmbDirector.Visible = False
        Me.lnkOfficial.Visible = False
        Me.lnkIMDb.Visible = False
        Me.lnkWiki.Visible = False
        Me.lnkTrailer.Visible = False
        Me.cmbMedium.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCondition.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDvdRegion.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDvdLayer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVolume.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbCollection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbColour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbVCodec.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSeriesParent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.pnlIdentification.SetBounds(0, 0, 420, 200)
        Me.pnlRating.SetBounds(0, 200, 520, 72)
        Me.chkSeen.SetBounds(8, 4, 60, 24)
        Me.picEye.SetBounds(72, 4, 24, 24)
        Me.pnlEye.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkSeen, Me.picEye})
        Me.pnlEye.SetBounds(0, 272, 420, 32)
        Me.pnlTVSeries.SetBounds(0, 304, 520, 104)
        Me.picPoster.SetBounds(540, 8, 160, 240)
        Me.picPoster.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.picPoster.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlMainDetails.Controls.AddRange(New System.Windows.Forms.Control() {Me.pnlIdentification, Me.pnlRating, Me.pnlEye, Me.pnlTVSeries, Me.picPoster})
        Me.pnlMainDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMainDetails.AutoScroll = True
        Me.tabMainDetails.Controls.Add(Me.pnlMainDetails)
        Me.pnlMuveeInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMuveeInfo.AutoScroll = True
        Me.tabMuveeInfo.Controls.Add(Me.pnlMuveeInfo)
        Me.pnlTechInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlTechInfo.AutoScroll = True
        Me.tabTechInfo.Controls.Add(Me.pnlTechInfo)
        Me.txtPlot.Multiline = True
        Me.txtPlot.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtPlot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClearPlot.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabPlot.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtPlot, Me.btnClearPlot})
        Me.txtCast.Multiline = True
        Me.txtCast.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCast.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClearCast.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabCast.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtCast, Me.btnClearCast})
        Me.txtNotes.Multiline = True
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.btnClearNotes.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabNotes.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtNotes, Me.btnClearNotes})
        Me.CheckedListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabLanguages.Controls.Add(Me.CheckedListBox1)
        Me.tabctrlDetails.TabPages.AddRange(New System.Windows.Forms.TabPage() {Me.tabMainDetails, Me.tabMuveeInfo, Me.tabTechInfo, Me.tabPlot, Me.tabCast, Me.tabNotes, Me.tabLanguages})
        Me.tabctrlDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblInstruction.Dock = System.Windows.Forms.DockStyle.Top
        Me.lblInstruction.Height = 36
        Me.btnSave.SetBounds(8, 6, 90, 26)
        Me.btnDiscard.SetBounds(104, 6, 90, 26)
        Me.btnReset.SetBounds(200, 6, 90, 26)
        Me.pnlDetails.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnlDetails.Height = 38
        Me.pnlDetails.Controls.AddRange(New System.Windows.Forms.Control() {Me.btnSave, Me.btnDiscard, Me.btnReset})
        Me.Button1.Visible = False
        Me.CheckBox1.Visible = False
        Me.TextBox1.Visible = False
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabctrlDetails, Me.lblInstruction, Me.pnlDetails, Me.Button1, Me.CheckBox1, Me.TextBox1})
        Me.AcceptButton = Me.btnSave
        Me.CancelButton = Me.btnDiscard
        Me.ClientSize = New System.Drawing.Size(720, 480)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Name = "frmDetails"
        Me.Text = "Details"
    End Sub

End Class
