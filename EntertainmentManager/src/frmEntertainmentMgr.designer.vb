Partial NotInheritable Class frmEntertainmentMgr
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEntertainmentMgr))
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.mnuStripMain = New System.Windows.Forms.MenuStrip()
        Me.mnuAdmin = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuApprovals = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuApprovalsAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuApprovalsPending = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuApprovalsRejected = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuUserMgmt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUserMgmtAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuUserMgmtAdmin = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUserMgmtDebugger = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUserMgmtOthers = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuUserMgmtAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUserMgmtRemove = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUserMgmtReset = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRoleMgmt = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRoleMgmtAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRoleMgmtReadOnly = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRoleMgmtReadWrite = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDebug = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowDebug = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShowError = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepDebug1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCopySearchSQL = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCopySuggestionSQL = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCopyWatchlistSQL = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNewMuvee = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNewTVSeries = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNewSeason = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuNewEpisode = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripSeparator()
        Me.PeopleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepFile0 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToggleMuveesTVSeries = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToggleMuvees = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuToggleTVSeries = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClipboardCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSearchSelected = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuWatchlistAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuDelete = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepFile1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExpPDF = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExpXML = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExpCSV = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExpMSWord = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuExpMSExcel = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuImport = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuImportIMDbWatchlist = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepFile2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUndo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRedo = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepEdit0 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCut = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPaste = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuClear = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSelectAll = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuView = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAllowSearch = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViewWatchlist = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripSeparator()
        Me.AllMuveesTVSeriesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripSeparator()
        Me.SeenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnseenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPosters = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuLoans = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPeople = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTools = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOptions = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAuthor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuIMDbWatchlist = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuGoogle = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFacebook = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTwitter = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepAuthor0 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuCorporate = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuGMail = New System.Windows.Forms.ToolStripMenuItem()
        Me.sepHelp0 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.statusMain = New System.Windows.Forms.StatusStrip()
        Me.statusAppName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusSearchMode = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusCount = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statusNow = New System.Windows.Forms.ToolStripStatusLabel()
        Me.tabctrlMain = New System.Windows.Forms.TabControl()
        Me.tabVolume = New System.Windows.Forms.TabPage()
        Me.grpCollection = New System.Windows.Forms.GroupBox()
        Me.lblCollection = New System.Windows.Forms.Label()
        Me.btnCollection = New System.Windows.Forms.Button()
        Me.grpVolume = New System.Windows.Forms.GroupBox()
        Me.lblVolume = New System.Windows.Forms.Label()
        Me.btnVolume = New System.Windows.Forms.Button()
        Me.tabPlot = New System.Windows.Forms.TabPage()
        Me.txtPlot = New System.Windows.Forms.TextBox()
        Me.tabCast = New System.Windows.Forms.TabPage()
        Me.txtCast = New System.Windows.Forms.TextBox()
        Me.tabNotes = New System.Windows.Forms.TabPage()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.tabLinks = New System.Windows.Forms.TabPage()
        Me.grpTrailer = New System.Windows.Forms.GroupBox()
        Me.lnkTrailer = New System.Windows.Forms.LinkLabel()
        Me.grpWiki = New System.Windows.Forms.GroupBox()
        Me.lnkWiki = New System.Windows.Forms.LinkLabel()
        Me.grpOfficial = New System.Windows.Forms.GroupBox()
        Me.lnkOfficial = New System.Windows.Forms.LinkLabel()
        Me.grpIMDb = New System.Windows.Forms.GroupBox()
        Me.lnkIMDb = New System.Windows.Forms.LinkLabel()
        Me.tabLoans = New System.Windows.Forms.TabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.tabWatchlist = New System.Windows.Forms.TabPage()
        Me.btnWatchlistToday = New System.Windows.Forms.Button()
        Me.calWatchlistToday = New System.Windows.Forms.MonthCalendar()
        Me.gridWatchlist = New System.Windows.Forms.DataGridView()
        Me.colEntertainmentPKey = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDateWatched = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colDateAdded = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DsWatchlistBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsWatchlist = New EntertainmentManager.dsWatchlist()
        Me.btnWatchlistAdd = New System.Windows.Forms.Button()
        Me.pnlDetails = New System.Windows.Forms.Panel()
        Me.txtTitle = New System.Windows.Forms.TextBox()
        Me.txtCondition = New System.Windows.Forms.TextBox()
        Me.lblCondition = New System.Windows.Forms.Label()
        Me.txtVCodec = New System.Windows.Forms.TextBox()
        Me.lblVCodec = New System.Windows.Forms.Label()
        Me.txtMedium = New System.Windows.Forms.TextBox()
        Me.lblMedium = New System.Windows.Forms.Label()
        Me.txtDvdLayer = New System.Windows.Forms.TextBox()
        Me.lblDvdLayer = New System.Windows.Forms.Label()
        Me.txtDvdRegion = New System.Windows.Forms.TextBox()
        Me.lblDvdRegion = New System.Windows.Forms.Label()
        Me.txtColour = New System.Windows.Forms.TextBox()
        Me.lblColour = New System.Windows.Forms.Label()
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
        Me.lblRateCustom = New System.Windows.Forms.Label()
        Me.lblRateIMDb = New System.Windows.Forms.Label()
        Me.lblRatingCustom = New System.Windows.Forms.Label()
        Me.lblRatingIMDb = New System.Windows.Forms.Label()
        Me.picRatingCustom = New System.Windows.Forms.PictureBox()
        Me.picRatingIMDb = New System.Windows.Forms.PictureBox()
        Me.picSeenUnseen = New System.Windows.Forms.PictureBox()
        Me.lblAltTitle = New System.Windows.Forms.Label()
        Me.mnuStripSearch = New System.Windows.Forms.ToolStrip()
        Me.btnSearchMuvee = New System.Windows.Forms.ToolStripLabel()
        Me.btnClearFilters = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.lblSrchCategory = New System.Windows.Forms.ToolStripLabel()
        Me.srchCategory = New System.Windows.Forms.ToolStripComboBox()
        Me.srchComparator = New System.Windows.Forms.ToolStripComboBox()
        Me.srchKeyword = New System.Windows.Forms.ToolStripTextBox()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.lblSrchCollection = New System.Windows.Forms.ToolStripLabel()
        Me.srchCollection = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.lblSrchVolume = New System.Windows.Forms.ToolStripLabel()
        Me.srchVolume = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.lblSrchLoaned = New System.Windows.Forms.ToolStripLabel()
        Me.srchLoaned = New System.Windows.Forms.ToolStripComboBox()
        Me.txtNumber = New System.Windows.Forms.TextBox()
        Me.lblNumber = New System.Windows.Forms.Label()
        Me.txtReleaseYear = New System.Windows.Forms.TextBox()
        Me.lblReleaseYear = New System.Windows.Forms.Label()
        Me.txtRuntime = New System.Windows.Forms.TextBox()
        Me.lblRuntime = New System.Windows.Forms.Label()
        Me.picPosterPreview = New System.Windows.Forms.PictureBox()
        Me.tmrNow = New System.Windows.Forms.Timer(Me.components)
        Me.grdMuvee = New System.Windows.Forms.DataGridView()
        Me.colPKey = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSerialNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colTitle = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colSeen = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colPoster = New System.Windows.Forms.DataGridViewImageColumn()
        Me.colIMDbLink = New System.Windows.Forms.DataGridViewLinkColumn()
        Me.cmnuMuvee = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.cmnuNew = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuUpdate = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuClipboardCopy = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuWatchlistAdd = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripSeparator()
        Me.cmnuSeenUnseen = New System.Windows.Forms.ToolStripMenuItem()
        Me.cmnuChangePoster = New System.Windows.Forms.ToolStripMenuItem()
        Me.DsSearchBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsSearch = New EntertainmentManager.dsSearch()
        Me.MuveeDetailsViewBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsMuvee = New EntertainmentManager.dsMuvee()
        Me.txtPreviewPKey = New System.Windows.Forms.TextBox()
        Me.tooltipMain = New System.Windows.Forms.ToolTip(Me.components)
        Me.lstSuggestions = New System.Windows.Forms.ListBox()
        Me.MuveeDetailsViewTableAdapter = New EntertainmentManager.dsSearchTableAdapters.MuveeDetailsViewTableAdapter()
        Me.tmrSuggestion = New System.Windows.Forms.Timer(Me.components)
        Me.pnlHideControls = New System.Windows.Forms.Panel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.mnuStripMain.SuspendLayout()
        Me.statusMain.SuspendLayout()
        Me.tabctrlMain.SuspendLayout()
        Me.tabVolume.SuspendLayout()
        Me.grpCollection.SuspendLayout()
        Me.grpVolume.SuspendLayout()
        Me.tabPlot.SuspendLayout()
        Me.tabCast.SuspendLayout()
        Me.tabNotes.SuspendLayout()
        Me.tabLinks.SuspendLayout()
        Me.grpTrailer.SuspendLayout()
        Me.grpWiki.SuspendLayout()
        Me.grpOfficial.SuspendLayout()
        Me.grpIMDb.SuspendLayout()
        Me.tabLoans.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabWatchlist.SuspendLayout()
        CType(Me.gridWatchlist, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsWatchlistBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsWatchlist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlDetails.SuspendLayout()
        CType(Me.picRatingCustom, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRatingIMDb, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSeenUnseen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuStripSearch.SuspendLayout()
        CType(Me.picPosterPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdMuvee, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmnuMuvee.SuspendLayout()
        CType(Me.DsSearchBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsSearch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MuveeDetailsViewBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsMuvee, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlHideControls.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'mnuStripMain
        '
        Me.mnuStripMain.BackColor = System.Drawing.Color.White
        Me.mnuStripMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAdmin, Me.mnuDebug, Me.mnuFile, Me.mnuEdit, Me.mnuView, Me.mnuPosters, Me.mnuLoans, Me.mnuTools, Me.mnuHelp})
        Me.mnuStripMain.Location = New System.Drawing.Point(0, 0)
        Me.mnuStripMain.Name = "mnuStripMain"
        Me.mnuStripMain.Size = New System.Drawing.Size(1016, 24)
        Me.mnuStripMain.TabIndex = 4
        Me.mnuStripMain.Text = "MenuStrip1"
        '
        'mnuAdmin
        '
        Me.mnuAdmin.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuApprovals, Me.ToolStripSeparator8, Me.mnuUserMgmt, Me.mnuRoleMgmt})
        Me.mnuAdmin.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuAdmin.ForeColor = System.Drawing.Color.Red
        Me.mnuAdmin.Image = CType(resources.GetObject("mnuAdmin.Image"), System.Drawing.Image)
        Me.mnuAdmin.Name = "mnuAdmin"
        Me.mnuAdmin.Size = New System.Drawing.Size(71, 20)
        Me.mnuAdmin.Text = "&Admin"
        '
        'mnuApprovals
        '
        Me.mnuApprovals.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuApprovalsAll, Me.ToolStripMenuItem16, Me.mnuApprovalsPending, Me.mnuApprovalsRejected})
        Me.mnuApprovals.Name = "mnuApprovals"
        Me.mnuApprovals.Size = New System.Drawing.Size(189, 22)
        Me.mnuApprovals.Text = "&Show Approvals"
        '
        'mnuApprovalsAll
        '
        Me.mnuApprovalsAll.Name = "mnuApprovalsAll"
        Me.mnuApprovalsAll.Size = New System.Drawing.Size(128, 22)
        Me.mnuApprovalsAll.Text = "&All"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(125, 6)
        '
        'mnuApprovalsPending
        '
        Me.mnuApprovalsPending.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mnuApprovalsPending.Name = "mnuApprovalsPending"
        Me.mnuApprovalsPending.Size = New System.Drawing.Size(128, 22)
        Me.mnuApprovalsPending.Text = "&Pending"
        '
        'mnuApprovalsRejected
        '
        Me.mnuApprovalsRejected.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mnuApprovalsRejected.Name = "mnuApprovalsRejected"
        Me.mnuApprovalsRejected.Size = New System.Drawing.Size(128, 22)
        Me.mnuApprovalsRejected.Text = "&Rejected"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(186, 6)
        '
        'mnuUserMgmt
        '
        Me.mnuUserMgmt.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUserMgmtAll, Me.ToolStripSeparator6, Me.mnuUserMgmtAdmin, Me.mnuUserMgmtDebugger, Me.mnuUserMgmtOthers, Me.ToolStripMenuItem24, Me.mnuUserMgmtAdd, Me.mnuUserMgmtRemove, Me.mnuUserMgmtReset})
        Me.mnuUserMgmt.Image = CType(resources.GetObject("mnuUserMgmt.Image"), System.Drawing.Image)
        Me.mnuUserMgmt.Name = "mnuUserMgmt"
        Me.mnuUserMgmt.Size = New System.Drawing.Size(189, 22)
        Me.mnuUserMgmt.Text = "&User Management"
        '
        'mnuUserMgmtAll
        '
        Me.mnuUserMgmtAll.Name = "mnuUserMgmtAll"
        Me.mnuUserMgmtAll.Size = New System.Drawing.Size(160, 22)
        Me.mnuUserMgmtAll.Text = "&All"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(157, 6)
        '
        'mnuUserMgmtAdmin
        '
        Me.mnuUserMgmtAdmin.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mnuUserMgmtAdmin.Name = "mnuUserMgmtAdmin"
        Me.mnuUserMgmtAdmin.Size = New System.Drawing.Size(160, 22)
        Me.mnuUserMgmtAdmin.Text = "A&dmins only"
        '
        'mnuUserMgmtDebugger
        '
        Me.mnuUserMgmtDebugger.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mnuUserMgmtDebugger.Name = "mnuUserMgmtDebugger"
        Me.mnuUserMgmtDebugger.Size = New System.Drawing.Size(160, 22)
        Me.mnuUserMgmtDebugger.Text = "&Debuggers only"
        '
        'mnuUserMgmtOthers
        '
        Me.mnuUserMgmtOthers.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mnuUserMgmtOthers.Name = "mnuUserMgmtOthers"
        Me.mnuUserMgmtOthers.Size = New System.Drawing.Size(160, 22)
        Me.mnuUserMgmtOthers.Text = "&Everyone Else"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(157, 6)
        '
        'mnuUserMgmtAdd
        '
        Me.mnuUserMgmtAdd.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mnuUserMgmtAdd.Name = "mnuUserMgmtAdd"
        Me.mnuUserMgmtAdd.Size = New System.Drawing.Size(160, 22)
        Me.mnuUserMgmtAdd.Text = "Add &New User"
        '
        'mnuUserMgmtRemove
        '
        Me.mnuUserMgmtRemove.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mnuUserMgmtRemove.Name = "mnuUserMgmtRemove"
        Me.mnuUserMgmtRemove.Size = New System.Drawing.Size(160, 22)
        Me.mnuUserMgmtRemove.Text = "&Remove User"
        '
        'mnuUserMgmtReset
        '
        Me.mnuUserMgmtReset.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mnuUserMgmtReset.Name = "mnuUserMgmtReset"
        Me.mnuUserMgmtReset.Size = New System.Drawing.Size(160, 22)
        Me.mnuUserMgmtReset.Text = "Reset &User"
        '
        'mnuRoleMgmt
        '
        Me.mnuRoleMgmt.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRoleMgmtAll, Me.ToolStripSeparator7, Me.mnuRoleMgmtReadOnly, Me.mnuRoleMgmtReadWrite})
        Me.mnuRoleMgmt.Name = "mnuRoleMgmt"
        Me.mnuRoleMgmt.Size = New System.Drawing.Size(189, 22)
        Me.mnuRoleMgmt.Text = "&Role Management"
        '
        'mnuRoleMgmtAll
        '
        Me.mnuRoleMgmtAll.Name = "mnuRoleMgmtAll"
        Me.mnuRoleMgmtAll.Size = New System.Drawing.Size(140, 22)
        Me.mnuRoleMgmtAll.Text = "&All"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(137, 6)
        '
        'mnuRoleMgmtReadOnly
        '
        Me.mnuRoleMgmtReadOnly.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mnuRoleMgmtReadOnly.Name = "mnuRoleMgmtReadOnly"
        Me.mnuRoleMgmtReadOnly.Size = New System.Drawing.Size(140, 22)
        Me.mnuRoleMgmtReadOnly.Text = "&Read-Only"
        '
        'mnuRoleMgmtReadWrite
        '
        Me.mnuRoleMgmtReadWrite.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mnuRoleMgmtReadWrite.Name = "mnuRoleMgmtReadWrite"
        Me.mnuRoleMgmtReadWrite.Size = New System.Drawing.Size(140, 22)
        Me.mnuRoleMgmtReadWrite.Text = "Read-&Write"
        '
        'mnuDebug
        '
        Me.mnuDebug.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuShowDebug, Me.mnuShowError, Me.sepDebug1, Me.mnuCopySearchSQL, Me.mnuCopySuggestionSQL, Me.mnuCopyWatchlistSQL})
        Me.mnuDebug.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuDebug.ForeColor = System.Drawing.Color.Red
        Me.mnuDebug.Name = "mnuDebug"
        Me.mnuDebug.Size = New System.Drawing.Size(55, 20)
        Me.mnuDebug.Text = "&Debug"
        '
        'mnuShowDebug
        '
        Me.mnuShowDebug.Name = "mnuShowDebug"
        Me.mnuShowDebug.Size = New System.Drawing.Size(205, 22)
        Me.mnuShowDebug.Text = "&Show &Debug window.."
        '
        'mnuShowError
        '
        Me.mnuShowError.Name = "mnuShowError"
        Me.mnuShowError.Size = New System.Drawing.Size(205, 22)
        Me.mnuShowError.Text = "Show &Error window.."
        '
        'sepDebug1
        '
        Me.sepDebug1.Name = "sepDebug1"
        Me.sepDebug1.Size = New System.Drawing.Size(202, 6)
        '
        'mnuCopySearchSQL
        '
        Me.mnuCopySearchSQL.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mnuCopySearchSQL.ForeColor = System.Drawing.Color.Blue
        Me.mnuCopySearchSQL.Name = "mnuCopySearchSQL"
        Me.mnuCopySearchSQL.Size = New System.Drawing.Size(205, 22)
        Me.mnuCopySearchSQL.Text = "Copy Search S&QL"
        '
        'mnuCopySuggestionSQL
        '
        Me.mnuCopySuggestionSQL.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mnuCopySuggestionSQL.ForeColor = System.Drawing.Color.Blue
        Me.mnuCopySuggestionSQL.Name = "mnuCopySuggestionSQL"
        Me.mnuCopySuggestionSQL.Size = New System.Drawing.Size(205, 22)
        Me.mnuCopySuggestionSQL.Text = "Copy Suggestion SQL"
        '
        'mnuCopyWatchlistSQL
        '
        Me.mnuCopyWatchlistSQL.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.mnuCopyWatchlistSQL.ForeColor = System.Drawing.Color.Blue
        Me.mnuCopyWatchlistSQL.Name = "mnuCopyWatchlistSQL"
        Me.mnuCopyWatchlistSQL.Size = New System.Drawing.Size(205, 22)
        Me.mnuCopyWatchlistSQL.Text = "Copy Watchlist SQL"
        '
        'mnuFile
        '
        Me.mnuFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNew, Me.sepFile0, Me.mnuUpdate, Me.mnuToggleMuveesTVSeries, Me.mnuClipboardCopy, Me.mnuSearchSelected, Me.mnuWatchlistAdd, Me.ToolStripMenuItem7, Me.mnuSave, Me.mnuDelete, Me.sepFile1, Me.PrintToolStripMenuItem, Me.mnuExport, Me.mnuImport, Me.sepFile2, Me.mnuExit})
        Me.mnuFile.Name = "mnuFile"
        Me.mnuFile.Size = New System.Drawing.Size(35, 20)
        Me.mnuFile.Text = "&File"
        '
        'mnuNew
        '
        Me.mnuNew.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNewMuvee, Me.mnuNewTVSeries, Me.ToolStripMenuItem6, Me.PeopleToolStripMenuItem})
        Me.mnuNew.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuNew.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.mnuNew.Image = CType(resources.GetObject("mnuNew.Image"), System.Drawing.Image)
        Me.mnuNew.Name = "mnuNew"
        Me.mnuNew.Size = New System.Drawing.Size(231, 22)
        Me.mnuNew.Text = "&New"
        '
        'mnuNewMuvee
        '
        Me.mnuNewMuvee.Name = "mnuNewMuvee"
        Me.mnuNewMuvee.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.mnuNewMuvee.Size = New System.Drawing.Size(166, 22)
        Me.mnuNewMuvee.Text = "&Muvee"
        '
        'mnuNewTVSeries
        '
        Me.mnuNewTVSeries.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuNewSeason, Me.mnuNewEpisode})
        Me.mnuNewTVSeries.Name = "mnuNewTVSeries"
        Me.mnuNewTVSeries.Size = New System.Drawing.Size(166, 22)
        Me.mnuNewTVSeries.Text = "&TV Series"
        '
        'mnuNewSeason
        '
        Me.mnuNewSeason.Enabled = False
        Me.mnuNewSeason.Name = "mnuNewSeason"
        Me.mnuNewSeason.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuNewSeason.Size = New System.Drawing.Size(166, 22)
        Me.mnuNewSeason.Text = "&Season"
        '
        'mnuNewEpisode
        '
        Me.mnuNewEpisode.Enabled = False
        Me.mnuNewEpisode.Name = "mnuNewEpisode"
        Me.mnuNewEpisode.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.mnuNewEpisode.Size = New System.Drawing.Size(166, 22)
        Me.mnuNewEpisode.Text = "&Episode"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(163, 6)
        '
        'PeopleToolStripMenuItem
        '
        Me.PeopleToolStripMenuItem.Name = "PeopleToolStripMenuItem"
        Me.PeopleToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PeopleToolStripMenuItem.Size = New System.Drawing.Size(166, 22)
        Me.PeopleToolStripMenuItem.Text = "&People"
        '
        'sepFile0
        '
        Me.sepFile0.Name = "sepFile0"
        Me.sepFile0.Size = New System.Drawing.Size(228, 6)
        '
        'mnuUpdate
        '
        Me.mnuUpdate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuUpdate.ForeColor = System.Drawing.Color.Blue
        Me.mnuUpdate.Image = CType(resources.GetObject("mnuUpdate.Image"), System.Drawing.Image)
        Me.mnuUpdate.Name = "mnuUpdate"
        Me.mnuUpdate.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.mnuUpdate.Size = New System.Drawing.Size(231, 22)
        Me.mnuUpdate.Text = "&Update"
        '
        'mnuToggleMuveesTVSeries
        '
        Me.mnuToggleMuveesTVSeries.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuToggleMuvees, Me.mnuToggleTVSeries})
        Me.mnuToggleMuveesTVSeries.Image = CType(resources.GetObject("mnuToggleMuveesTVSeries.Image"), System.Drawing.Image)
        Me.mnuToggleMuveesTVSeries.Name = "mnuToggleMuveesTVSeries"
        Me.mnuToggleMuveesTVSeries.ShortcutKeyDisplayString = ""
        Me.mnuToggleMuveesTVSeries.Size = New System.Drawing.Size(231, 22)
        Me.mnuToggleMuveesTVSeries.Text = "&Toggle Muvee/TV Series"
        '
        'mnuToggleMuvees
        '
        Me.mnuToggleMuvees.Name = "mnuToggleMuvees"
        Me.mnuToggleMuvees.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Tab), System.Windows.Forms.Keys)
        Me.mnuToggleMuvees.Size = New System.Drawing.Size(209, 22)
        Me.mnuToggleMuvees.Text = "Muvees"
        '
        'mnuToggleTVSeries
        '
        Me.mnuToggleTVSeries.Name = "mnuToggleTVSeries"
        Me.mnuToggleTVSeries.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.Tab), System.Windows.Forms.Keys)
        Me.mnuToggleTVSeries.Size = New System.Drawing.Size(209, 22)
        Me.mnuToggleTVSeries.Text = "TV Series"
        '
        'mnuClipboardCopy
        '
        Me.mnuClipboardCopy.Name = "mnuClipboardCopy"
        Me.mnuClipboardCopy.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuClipboardCopy.Size = New System.Drawing.Size(231, 22)
        Me.mnuClipboardCopy.Text = "&Copy to Clipboard"
        '
        'mnuSearchSelected
        '
        Me.mnuSearchSelected.Name = "mnuSearchSelected"
        Me.mnuSearchSelected.ShortcutKeyDisplayString = ""
        Me.mnuSearchSelected.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.mnuSearchSelected.Size = New System.Drawing.Size(231, 22)
        Me.mnuSearchSelected.Text = "Search Selected Text"
        '
        'mnuWatchlistAdd
        '
        Me.mnuWatchlistAdd.Name = "mnuWatchlistAdd"
        Me.mnuWatchlistAdd.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.mnuWatchlistAdd.Size = New System.Drawing.Size(231, 22)
        Me.mnuWatchlistAdd.Text = "Add to Watchlist"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(228, 6)
        '
        'mnuSave
        '
        Me.mnuSave.Enabled = False
        Me.mnuSave.Image = CType(resources.GetObject("mnuSave.Image"), System.Drawing.Image)
        Me.mnuSave.Name = "mnuSave"
        Me.mnuSave.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.mnuSave.Size = New System.Drawing.Size(231, 22)
        Me.mnuSave.Text = "&Save"
        '
        'mnuDelete
        '
        Me.mnuDelete.Image = CType(resources.GetObject("mnuDelete.Image"), System.Drawing.Image)
        Me.mnuDelete.Name = "mnuDelete"
        Me.mnuDelete.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.mnuDelete.Size = New System.Drawing.Size(231, 22)
        Me.mnuDelete.Text = "&Delete"
        '
        'sepFile1
        '
        Me.sepFile1.Name = "sepFile1"
        Me.sepFile1.Size = New System.Drawing.Size(228, 6)
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Enabled = False
        Me.PrintToolStripMenuItem.Image = CType(resources.GetObject("PrintToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(231, 22)
        Me.PrintToolStripMenuItem.Text = "&Print"
        '
        'mnuExport
        '
        Me.mnuExport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuExpPDF, Me.mnuExpXML, Me.mnuExpCSV, Me.mnuExpMSWord, Me.mnuExpMSExcel})
        Me.mnuExport.Name = "mnuExport"
        Me.mnuExport.Size = New System.Drawing.Size(231, 22)
        Me.mnuExport.Text = "&Export to"
        '
        'mnuExpPDF
        '
        Me.mnuExpPDF.Name = "mnuExpPDF"
        Me.mnuExpPDF.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuExpPDF.Size = New System.Drawing.Size(166, 22)
        Me.mnuExpPDF.Text = "&PDF"
        '
        'mnuExpXML
        '
        Me.mnuExpXML.Name = "mnuExpXML"
        Me.mnuExpXML.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuExpXML.Size = New System.Drawing.Size(166, 22)
        Me.mnuExpXML.Text = "&XML"
        '
        'mnuExpCSV
        '
        Me.mnuExpCSV.Name = "mnuExpCSV"
        Me.mnuExpCSV.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuExpCSV.Size = New System.Drawing.Size(166, 22)
        Me.mnuExpCSV.Text = "&CSV"
        '
        'mnuExpMSWord
        '
        Me.mnuExpMSWord.Name = "mnuExpMSWord"
        Me.mnuExpMSWord.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.mnuExpMSWord.Size = New System.Drawing.Size(166, 22)
        Me.mnuExpMSWord.Text = "MS &Word"
        '
        'mnuExpMSExcel
        '
        Me.mnuExpMSExcel.Name = "mnuExpMSExcel"
        Me.mnuExpMSExcel.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.E), System.Windows.Forms.Keys)
        Me.mnuExpMSExcel.Size = New System.Drawing.Size(166, 22)
        Me.mnuExpMSExcel.Text = "MS &Excel"
        '
        'mnuImport
        '
        Me.mnuImport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuImportIMDbWatchlist})
        Me.mnuImport.Name = "mnuImport"
        Me.mnuImport.Size = New System.Drawing.Size(231, 22)
        Me.mnuImport.Text = "&Import from"
        '
        'mnuImportIMDbWatchlist
        '
        Me.mnuImportIMDbWatchlist.Image = CType(resources.GetObject("mnuImportIMDbWatchlist.Image"), System.Drawing.Image)
        Me.mnuImportIMDbWatchlist.Name = "mnuImportIMDbWatchlist"
        Me.mnuImportIMDbWatchlist.Size = New System.Drawing.Size(199, 22)
        Me.mnuImportIMDbWatchlist.Text = "IMDb &Watchlist"
        '
        'sepFile2
        '
        Me.sepFile2.Name = "sepFile2"
        Me.sepFile2.Size = New System.Drawing.Size(228, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.mnuExit.ForeColor = System.Drawing.Color.Red
        Me.mnuExit.Image = CType(resources.GetObject("mnuExit.Image"), System.Drawing.Image)
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Q), System.Windows.Forms.Keys)
        Me.mnuExit.Size = New System.Drawing.Size(231, 22)
        Me.mnuExit.Text = "E&xit"
        '
        'mnuEdit
        '
        Me.mnuEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUndo, Me.mnuRedo, Me.sepEdit0, Me.mnuCut, Me.mnuCopy, Me.mnuPaste, Me.ToolStripMenuItem5, Me.mnuClear, Me.mnuSelectAll})
        Me.mnuEdit.Name = "mnuEdit"
        Me.mnuEdit.Size = New System.Drawing.Size(37, 20)
        Me.mnuEdit.Text = "&Edit"
        '
        'mnuUndo
        '
        Me.mnuUndo.Image = CType(resources.GetObject("mnuUndo.Image"), System.Drawing.Image)
        Me.mnuUndo.Name = "mnuUndo"
        Me.mnuUndo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.mnuUndo.Size = New System.Drawing.Size(180, 22)
        Me.mnuUndo.Text = "&Undo"
        '
        'mnuRedo
        '
        Me.mnuRedo.Image = CType(resources.GetObject("mnuRedo.Image"), System.Drawing.Image)
        Me.mnuRedo.Name = "mnuRedo"
        Me.mnuRedo.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.mnuRedo.Size = New System.Drawing.Size(180, 22)
        Me.mnuRedo.Text = "&Redo"
        '
        'sepEdit0
        '
        Me.sepEdit0.Name = "sepEdit0"
        Me.sepEdit0.Size = New System.Drawing.Size(177, 6)
        '
        'mnuCut
        '
        Me.mnuCut.Image = CType(resources.GetObject("mnuCut.Image"), System.Drawing.Image)
        Me.mnuCut.Name = "mnuCut"
        Me.mnuCut.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.mnuCut.Size = New System.Drawing.Size(180, 22)
        Me.mnuCut.Text = "C&ut"
        '
        'mnuCopy
        '
        Me.mnuCopy.Image = CType(resources.GetObject("mnuCopy.Image"), System.Drawing.Image)
        Me.mnuCopy.Name = "mnuCopy"
        Me.mnuCopy.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.mnuCopy.Size = New System.Drawing.Size(180, 22)
        Me.mnuCopy.Text = "&Copy"
        '
        'mnuPaste
        '
        Me.mnuPaste.Image = CType(resources.GetObject("mnuPaste.Image"), System.Drawing.Image)
        Me.mnuPaste.Name = "mnuPaste"
        Me.mnuPaste.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.mnuPaste.Size = New System.Drawing.Size(180, 22)
        Me.mnuPaste.Text = "&Paste"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(177, 6)
        '
        'mnuClear
        '
        Me.mnuClear.Name = "mnuClear"
        Me.mnuClear.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.mnuClear.Size = New System.Drawing.Size(180, 22)
        Me.mnuClear.Text = "Clear"
        '
        'mnuSelectAll
        '
        Me.mnuSelectAll.Name = "mnuSelectAll"
        Me.mnuSelectAll.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.mnuSelectAll.Size = New System.Drawing.Size(180, 22)
        Me.mnuSelectAll.Text = "Select &All"
        '
        'mnuView
        '
        Me.mnuView.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAllowSearch, Me.mnuViewWatchlist, Me.ToolStripMenuItem9, Me.AllMuveesTVSeriesToolStripMenuItem})
        Me.mnuView.Name = "mnuView"
        Me.mnuView.Size = New System.Drawing.Size(41, 20)
        Me.mnuView.Text = "&View"
        '
        'mnuAllowSearch
        '
        Me.mnuAllowSearch.Checked = True
        Me.mnuAllowSearch.CheckOnClick = True
        Me.mnuAllowSearch.CheckState = System.Windows.Forms.CheckState.Checked
        Me.mnuAllowSearch.Name = "mnuAllowSearch"
        Me.mnuAllowSearch.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuAllowSearch.Size = New System.Drawing.Size(184, 22)
        Me.mnuAllowSearch.Text = "Allow &Search"
        Me.mnuAllowSearch.ToolTipText = "Click to enable/disable Searchbar.."
        '
        'mnuViewWatchlist
        '
        Me.mnuViewWatchlist.Name = "mnuViewWatchlist"
        Me.mnuViewWatchlist.Size = New System.Drawing.Size(184, 22)
        Me.mnuViewWatchlist.Text = "&Watchlist"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(181, 6)
        '
        'AllMuveesTVSeriesToolStripMenuItem
        '
        Me.AllMuveesTVSeriesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllToolStripMenuItem, Me.ToolStripMenuItem8, Me.SeenToolStripMenuItem, Me.UnseenToolStripMenuItem})
        Me.AllMuveesTVSeriesToolStripMenuItem.Name = "AllMuveesTVSeriesToolStripMenuItem"
        Me.AllMuveesTVSeriesToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.AllMuveesTVSeriesToolStripMenuItem.Text = "&View Status"
        '
        'AllToolStripMenuItem
        '
        Me.AllToolStripMenuItem.Checked = True
        Me.AllToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AllToolStripMenuItem.Name = "AllToolStripMenuItem"
        Me.AllToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.AllToolStripMenuItem.Text = "&All"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(118, 6)
        '
        'SeenToolStripMenuItem
        '
        Me.SeenToolStripMenuItem.Name = "SeenToolStripMenuItem"
        Me.SeenToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.SeenToolStripMenuItem.Text = "&Seen"
        '
        'UnseenToolStripMenuItem
        '
        Me.UnseenToolStripMenuItem.Name = "UnseenToolStripMenuItem"
        Me.UnseenToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.UnseenToolStripMenuItem.Text = "&Unseen"
        '
        'mnuPosters
        '
        Me.mnuPosters.Name = "mnuPosters"
        Me.mnuPosters.Size = New System.Drawing.Size(55, 20)
        Me.mnuPosters.Text = "&Posters"
        '
        'mnuLoans
        '
        Me.mnuLoans.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuPeople})
        Me.mnuLoans.Name = "mnuLoans"
        Me.mnuLoans.Size = New System.Drawing.Size(47, 20)
        Me.mnuLoans.Text = "&Loans"
        '
        'mnuPeople
        '
        Me.mnuPeople.Image = CType(resources.GetObject("mnuPeople.Image"), System.Drawing.Image)
        Me.mnuPeople.Name = "mnuPeople"
        Me.mnuPeople.Size = New System.Drawing.Size(117, 22)
        Me.mnuPeople.Text = "&People"
        '
        'mnuTools
        '
        Me.mnuTools.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuOptions})
        Me.mnuTools.Name = "mnuTools"
        Me.mnuTools.Size = New System.Drawing.Size(44, 20)
        Me.mnuTools.Text = "&Tools"
        '
        'mnuOptions
        '
        Me.mnuOptions.Image = CType(resources.GetObject("mnuOptions.Image"), System.Drawing.Image)
        Me.mnuOptions.Name = "mnuOptions"
        Me.mnuOptions.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.mnuOptions.Size = New System.Drawing.Size(162, 22)
        Me.mnuOptions.Text = "&Options"
        '
        'mnuHelp
        '
        Me.mnuHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuAuthor, Me.sepHelp0, Me.mnuAbout})
        Me.mnuHelp.Name = "mnuHelp"
        Me.mnuHelp.Size = New System.Drawing.Size(40, 20)
        Me.mnuHelp.Text = "&Help"
        '
        'mnuAuthor
        '
        Me.mnuAuthor.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuIMDbWatchlist, Me.ToolStripMenuItem1, Me.mnuGoogle, Me.mnuFacebook, Me.mnuTwitter, Me.sepAuthor0, Me.mnuCorporate, Me.mnuGMail})
        Me.mnuAuthor.Image = CType(resources.GetObject("mnuAuthor.Image"), System.Drawing.Image)
        Me.mnuAuthor.Name = "mnuAuthor"
        Me.mnuAuthor.Size = New System.Drawing.Size(133, 22)
        Me.mnuAuthor.Text = "Autho&r"
        '
        'mnuIMDbWatchlist
        '
        Me.mnuIMDbWatchlist.Image = CType(resources.GetObject("mnuIMDbWatchlist.Image"), System.Drawing.Image)
        Me.mnuIMDbWatchlist.Name = "mnuIMDbWatchlist"
        Me.mnuIMDbWatchlist.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.mnuIMDbWatchlist.Size = New System.Drawing.Size(229, 22)
        Me.mnuIMDbWatchlist.Text = "IMDb &Watchlist"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(226, 6)
        '
        'mnuGoogle
        '
        Me.mnuGoogle.Image = CType(resources.GetObject("mnuGoogle.Image"), System.Drawing.Image)
        Me.mnuGoogle.Name = "mnuGoogle"
        Me.mnuGoogle.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.G), System.Windows.Forms.Keys)
        Me.mnuGoogle.Size = New System.Drawing.Size(229, 22)
        Me.mnuGoogle.Text = "Google"
        '
        'mnuFacebook
        '
        Me.mnuFacebook.Image = CType(resources.GetObject("mnuFacebook.Image"), System.Drawing.Image)
        Me.mnuFacebook.Name = "mnuFacebook"
        Me.mnuFacebook.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.mnuFacebook.Size = New System.Drawing.Size(229, 22)
        Me.mnuFacebook.Text = "Facebook"
        '
        'mnuTwitter
        '
        Me.mnuTwitter.Image = CType(resources.GetObject("mnuTwitter.Image"), System.Drawing.Image)
        Me.mnuTwitter.Name = "mnuTwitter"
        Me.mnuTwitter.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.mnuTwitter.Size = New System.Drawing.Size(229, 22)
        Me.mnuTwitter.Text = "Twitter"
        '
        'sepAuthor0
        '
        Me.sepAuthor0.Name = "sepAuthor0"
        Me.sepAuthor0.Size = New System.Drawing.Size(226, 6)
        '
        'mnuCorporate
        '
        Me.mnuCorporate.Image = CType(resources.GetObject("mnuCorporate.Image"), System.Drawing.Image)
        Me.mnuCorporate.Name = "mnuCorporate"
        Me.mnuCorporate.Size = New System.Drawing.Size(229, 22)
        Me.mnuCorporate.Text = "Corporate Mail ID"
        '
        'mnuGMail
        '
        Me.mnuGMail.Image = CType(resources.GetObject("mnuGMail.Image"), System.Drawing.Image)
        Me.mnuGMail.Name = "mnuGMail"
        Me.mnuGMail.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.M), System.Windows.Forms.Keys)
        Me.mnuGMail.Size = New System.Drawing.Size(229, 22)
        Me.mnuGMail.Text = "GMail"
        '
        'sepHelp0
        '
        Me.sepHelp0.Name = "sepHelp0"
        Me.sepHelp0.Size = New System.Drawing.Size(130, 6)
        '
        'mnuAbout
        '
        Me.mnuAbout.Image = CType(resources.GetObject("mnuAbout.Image"), System.Drawing.Image)
        Me.mnuAbout.Name = "mnuAbout"
        Me.mnuAbout.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.mnuAbout.Size = New System.Drawing.Size(133, 22)
        Me.mnuAbout.Text = "&About"
        '
        'statusMain
        '
        Me.statusMain.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.statusAppName, Me.statusSearchMode, Me.statusCount, Me.statusNow})
        Me.statusMain.Location = New System.Drawing.Point(0, 695)
        Me.statusMain.Name = "statusMain"
        Me.statusMain.Size = New System.Drawing.Size(1016, 22)
        Me.statusMain.TabIndex = 6
        Me.statusMain.Text = "StatusStrip1"
        '
        'statusAppName
        '
        Me.statusAppName.AutoSize = False
        Me.statusAppName.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.statusAppName.Name = "statusAppName"
        Me.statusAppName.Size = New System.Drawing.Size(200, 17)
        Me.statusAppName.Text = "Application Name"
        Me.statusAppName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'statusSearchMode
        '
        Me.statusSearchMode.AutoSize = False
        Me.statusSearchMode.Name = "statusSearchMode"
        Me.statusSearchMode.Size = New System.Drawing.Size(150, 17)
        Me.statusSearchMode.Text = "Search Mode"
        Me.statusSearchMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'statusCount
        '
        Me.statusCount.AutoSize = False
        Me.statusCount.Name = "statusCount"
        Me.statusCount.Size = New System.Drawing.Size(150, 17)
        Me.statusCount.Text = "Showing 0 of 0"
        Me.statusCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'statusNow
        '
        Me.statusNow.AutoSize = False
        Me.statusNow.Name = "statusNow"
        Me.statusNow.Size = New System.Drawing.Size(150, 17)
        Me.statusNow.Text = "Now"
        Me.statusNow.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'tabctrlMain
        '
        Me.tabctrlMain.Controls.Add(Me.tabVolume)
        Me.tabctrlMain.Controls.Add(Me.tabPlot)
        Me.tabctrlMain.Controls.Add(Me.tabCast)
        Me.tabctrlMain.Controls.Add(Me.tabNotes)
        Me.tabctrlMain.Controls.Add(Me.tabLinks)
        Me.tabctrlMain.Controls.Add(Me.tabLoans)
        Me.tabctrlMain.Controls.Add(Me.tabWatchlist)
        Me.tabctrlMain.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabctrlMain.Location = New System.Drawing.Point(589, 348)
        Me.tabctrlMain.Name = "tabctrlMain"
        Me.tabctrlMain.SelectedIndex = 0
        Me.tabctrlMain.Size = New System.Drawing.Size(427, 346)
        Me.tabctrlMain.TabIndex = 7
        '
        'tabVolume
        '
        Me.tabVolume.Controls.Add(Me.grpCollection)
        Me.tabVolume.Controls.Add(Me.grpVolume)
        Me.tabVolume.Location = New System.Drawing.Point(4, 23)
        Me.tabVolume.Name = "tabVolume"
        Me.tabVolume.Padding = New System.Windows.Forms.Padding(3)
        Me.tabVolume.Size = New System.Drawing.Size(419, 319)
        Me.tabVolume.TabIndex = 1
        Me.tabVolume.Text = "Volume"
        Me.tabVolume.UseVisualStyleBackColor = True
        '
        'grpCollection
        '
        Me.grpCollection.Controls.Add(Me.lblCollection)
        Me.grpCollection.Controls.Add(Me.btnCollection)
        Me.grpCollection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpCollection.Location = New System.Drawing.Point(6, 164)
        Me.grpCollection.Name = "grpCollection"
        Me.grpCollection.Size = New System.Drawing.Size(407, 150)
        Me.grpCollection.TabIndex = 1
        Me.grpCollection.TabStop = False
        Me.grpCollection.Text = ".: Collection :."
        '
        'lblCollection
        '
        Me.lblCollection.Location = New System.Drawing.Point(31, 44)
        Me.lblCollection.Name = "lblCollection"
        Me.lblCollection.Size = New System.Drawing.Size(344, 15)
        Me.lblCollection.TabIndex = 3
        Me.lblCollection.Text = "Collection"
        Me.lblCollection.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnCollection
        '
        Me.btnCollection.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCollection.Location = New System.Drawing.Point(19, 62)
        Me.btnCollection.Name = "btnCollection"
        Me.btnCollection.Size = New System.Drawing.Size(369, 25)
        Me.btnCollection.TabIndex = 2
        Me.btnCollection.Text = "Show other movies from this collection"
        Me.tooltipMain.SetToolTip(Me.btnCollection, "Show other movies from this collection")
        Me.btnCollection.UseVisualStyleBackColor = True
        '
        'grpVolume
        '
        Me.grpVolume.Controls.Add(Me.lblVolume)
        Me.grpVolume.Controls.Add(Me.btnVolume)
        Me.grpVolume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpVolume.Location = New System.Drawing.Point(6, 5)
        Me.grpVolume.Name = "grpVolume"
        Me.grpVolume.Size = New System.Drawing.Size(407, 150)
        Me.grpVolume.TabIndex = 0
        Me.grpVolume.TabStop = False
        Me.grpVolume.Text = ".: Volume :."
        '
        'lblVolume
        '
        Me.lblVolume.Location = New System.Drawing.Point(31, 44)
        Me.lblVolume.Name = "lblVolume"
        Me.lblVolume.Size = New System.Drawing.Size(344, 15)
        Me.lblVolume.TabIndex = 1
        Me.lblVolume.Text = "000"
        Me.lblVolume.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnVolume
        '
        Me.btnVolume.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVolume.Location = New System.Drawing.Point(19, 62)
        Me.btnVolume.Name = "btnVolume"
        Me.btnVolume.Size = New System.Drawing.Size(369, 25)
        Me.btnVolume.TabIndex = 0
        Me.btnVolume.Text = "Show other movies from this volume"
        Me.tooltipMain.SetToolTip(Me.btnVolume, "Show other movies from this volume")
        Me.btnVolume.UseVisualStyleBackColor = True
        '
        'tabPlot
        '
        Me.tabPlot.Controls.Add(Me.txtPlot)
        Me.tabPlot.Location = New System.Drawing.Point(4, 23)
        Me.tabPlot.Name = "tabPlot"
        Me.tabPlot.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPlot.Size = New System.Drawing.Size(419, 319)
        Me.tabPlot.TabIndex = 3
        Me.tabPlot.Text = "Plot"
        Me.tabPlot.UseVisualStyleBackColor = True
        '
        'txtPlot
        '
        Me.txtPlot.Location = New System.Drawing.Point(4, 3)
        Me.txtPlot.Multiline = True
        Me.txtPlot.Name = "txtPlot"
        Me.txtPlot.ReadOnly = True
        Me.txtPlot.Size = New System.Drawing.Size(410, 314)
        Me.txtPlot.TabIndex = 1
        Me.txtPlot.Text = "Plot"
        Me.tooltipMain.SetToolTip(Me.txtPlot, "Plot")
        '
        'tabCast
        '
        Me.tabCast.Controls.Add(Me.txtCast)
        Me.tabCast.Location = New System.Drawing.Point(4, 23)
        Me.tabCast.Name = "tabCast"
        Me.tabCast.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCast.Size = New System.Drawing.Size(419, 319)
        Me.tabCast.TabIndex = 0
        Me.tabCast.Text = "Cast"
        Me.tabCast.UseVisualStyleBackColor = True
        '
        'txtCast
        '
        Me.txtCast.Location = New System.Drawing.Point(4, 3)
        Me.txtCast.Multiline = True
        Me.txtCast.Name = "txtCast"
        Me.txtCast.ReadOnly = True
        Me.txtCast.Size = New System.Drawing.Size(410, 314)
        Me.txtCast.TabIndex = 1
        Me.txtCast.Text = "Cast"
        Me.tooltipMain.SetToolTip(Me.txtCast, "Cast")
        '
        'tabNotes
        '
        Me.tabNotes.Controls.Add(Me.txtNotes)
        Me.tabNotes.Location = New System.Drawing.Point(4, 23)
        Me.tabNotes.Name = "tabNotes"
        Me.tabNotes.Padding = New System.Windows.Forms.Padding(3)
        Me.tabNotes.Size = New System.Drawing.Size(419, 319)
        Me.tabNotes.TabIndex = 2
        Me.tabNotes.Text = "Notes"
        Me.tabNotes.UseVisualStyleBackColor = True
        '
        'txtNotes
        '
        Me.txtNotes.Location = New System.Drawing.Point(4, 3)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ReadOnly = True
        Me.txtNotes.Size = New System.Drawing.Size(410, 314)
        Me.txtNotes.TabIndex = 0
        Me.txtNotes.Text = "Notes"
        Me.tooltipMain.SetToolTip(Me.txtNotes, "Notes")
        '
        'tabLinks
        '
        Me.tabLinks.Controls.Add(Me.grpTrailer)
        Me.tabLinks.Controls.Add(Me.grpWiki)
        Me.tabLinks.Controls.Add(Me.grpOfficial)
        Me.tabLinks.Controls.Add(Me.grpIMDb)
        Me.tabLinks.Location = New System.Drawing.Point(4, 23)
        Me.tabLinks.Name = "tabLinks"
        Me.tabLinks.Padding = New System.Windows.Forms.Padding(3)
        Me.tabLinks.Size = New System.Drawing.Size(419, 319)
        Me.tabLinks.TabIndex = 4
        Me.tabLinks.Text = "Links"
        Me.tabLinks.UseVisualStyleBackColor = True
        '
        'grpTrailer
        '
        Me.grpTrailer.Controls.Add(Me.lnkTrailer)
        Me.grpTrailer.Location = New System.Drawing.Point(6, 245)
        Me.grpTrailer.Name = "grpTrailer"
        Me.grpTrailer.Size = New System.Drawing.Size(407, 70)
        Me.grpTrailer.TabIndex = 3
        Me.grpTrailer.TabStop = False
        Me.grpTrailer.Text = ".: Trailer @ IMDb :."
        '
        'lnkTrailer
        '
        Me.lnkTrailer.Location = New System.Drawing.Point(17, 30)
        Me.lnkTrailer.Name = "lnkTrailer"
        Me.lnkTrailer.Size = New System.Drawing.Size(373, 15)
        Me.lnkTrailer.TabIndex = 0
        Me.lnkTrailer.TabStop = True
        Me.lnkTrailer.Text = "http://www.imdb.com"
        Me.lnkTrailer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tooltipMain.SetToolTip(Me.lnkTrailer, "Click to view trailer")
        '
        'grpWiki
        '
        Me.grpWiki.Controls.Add(Me.lnkWiki)
        Me.grpWiki.Location = New System.Drawing.Point(6, 165)
        Me.grpWiki.Name = "grpWiki"
        Me.grpWiki.Size = New System.Drawing.Size(407, 70)
        Me.grpWiki.TabIndex = 2
        Me.grpWiki.TabStop = False
        Me.grpWiki.Text = ".: Movie @ Wiki :."
        '
        'lnkWiki
        '
        Me.lnkWiki.Location = New System.Drawing.Point(17, 30)
        Me.lnkWiki.Name = "lnkWiki"
        Me.lnkWiki.Size = New System.Drawing.Size(373, 15)
        Me.lnkWiki.TabIndex = 0
        Me.lnkWiki.TabStop = True
        Me.lnkWiki.Text = "http://www.imdb.com"
        Me.lnkWiki.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tooltipMain.SetToolTip(Me.lnkWiki, "Click to view on Wikipedia")
        '
        'grpOfficial
        '
        Me.grpOfficial.Controls.Add(Me.lnkOfficial)
        Me.grpOfficial.Location = New System.Drawing.Point(6, 85)
        Me.grpOfficial.Name = "grpOfficial"
        Me.grpOfficial.Size = New System.Drawing.Size(407, 70)
        Me.grpOfficial.TabIndex = 1
        Me.grpOfficial.TabStop = False
        Me.grpOfficial.Text = ".: Official Site :."
        '
        'lnkOfficial
        '
        Me.lnkOfficial.Location = New System.Drawing.Point(17, 30)
        Me.lnkOfficial.Name = "lnkOfficial"
        Me.lnkOfficial.Size = New System.Drawing.Size(373, 15)
        Me.lnkOfficial.TabIndex = 0
        Me.lnkOfficial.TabStop = True
        Me.lnkOfficial.Text = "http://www.imdb.com"
        Me.lnkOfficial.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tooltipMain.SetToolTip(Me.lnkOfficial, "Click to view Official Site")
        '
        'grpIMDb
        '
        Me.grpIMDb.Controls.Add(Me.lnkIMDb)
        Me.grpIMDb.Location = New System.Drawing.Point(6, 5)
        Me.grpIMDb.Name = "grpIMDb"
        Me.grpIMDb.Size = New System.Drawing.Size(407, 70)
        Me.grpIMDb.TabIndex = 0
        Me.grpIMDb.TabStop = False
        Me.grpIMDb.Text = ".: Movie @ IMDb :."
        '
        'lnkIMDb
        '
        Me.lnkIMDb.Location = New System.Drawing.Point(17, 30)
        Me.lnkIMDb.Name = "lnkIMDb"
        Me.lnkIMDb.Size = New System.Drawing.Size(373, 15)
        Me.lnkIMDb.TabIndex = 0
        Me.lnkIMDb.TabStop = True
        Me.lnkIMDb.Text = "http://www.imdb.com"
        Me.lnkIMDb.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.tooltipMain.SetToolTip(Me.lnkIMDb, "Click to view on IMDb")
        '
        'tabLoans
        '
        Me.tabLoans.Controls.Add(Me.Label5)
        Me.tabLoans.Controls.Add(Me.Label4)
        Me.tabLoans.Controls.Add(Me.DataGridView2)
        Me.tabLoans.Location = New System.Drawing.Point(4, 23)
        Me.tabLoans.Name = "tabLoans"
        Me.tabLoans.Size = New System.Drawing.Size(419, 319)
        Me.tabLoans.TabIndex = 5
        Me.tabLoans.Text = "Loans"
        Me.tabLoans.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(29, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 14)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "Label5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(29, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 14)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Label4"
        '
        'DataGridView2
        '
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Location = New System.Drawing.Point(4, 149)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.Size = New System.Drawing.Size(451, 168)
        Me.DataGridView2.TabIndex = 0
        '
        'tabWatchlist
        '
        Me.tabWatchlist.Controls.Add(Me.btnWatchlistToday)
        Me.tabWatchlist.Controls.Add(Me.calWatchlistToday)
        Me.tabWatchlist.Controls.Add(Me.gridWatchlist)
        Me.tabWatchlist.Controls.Add(Me.btnWatchlistAdd)
        Me.tabWatchlist.Location = New System.Drawing.Point(4, 23)
        Me.tabWatchlist.Name = "tabWatchlist"
        Me.tabWatchlist.Padding = New System.Windows.Forms.Padding(3)
        Me.tabWatchlist.Size = New System.Drawing.Size(419, 319)
        Me.tabWatchlist.TabIndex = 6
        Me.tabWatchlist.Text = "Watchlist"
        Me.tabWatchlist.UseVisualStyleBackColor = True
        '
        'btnWatchlistToday
        '
        Me.btnWatchlistToday.Location = New System.Drawing.Point(211, 19)
        Me.btnWatchlistToday.Name = "btnWatchlistToday"
        Me.btnWatchlistToday.Size = New System.Drawing.Size(191, 25)
        Me.btnWatchlistToday.TabIndex = 2
        Me.btnWatchlistToday.Text = "Watched Today!!"
        Me.tooltipMain.SetToolTip(Me.btnWatchlistToday, "Marked as Watched")
        Me.btnWatchlistToday.UseVisualStyleBackColor = True
        '
        'calWatchlistToday
        '
        Me.calWatchlistToday.AnnuallyBoldedDates = New Date() {#1/7/2012#}
        Me.calWatchlistToday.BackColor = System.Drawing.Color.Ivory
        Me.calWatchlistToday.FirstDayOfWeek = System.Windows.Forms.Day.Sunday
        Me.calWatchlistToday.Font = New System.Drawing.Font("Georgia", 8.25!, System.Drawing.FontStyle.Bold)
        Me.calWatchlistToday.Location = New System.Drawing.Point(158, 45)
        Me.calWatchlistToday.MaxSelectionCount = 1
        Me.calWatchlistToday.Name = "calWatchlistToday"
        Me.calWatchlistToday.ShowWeekNumbers = True
        Me.calWatchlistToday.TabIndex = 4
        Me.calWatchlistToday.TitleBackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.calWatchlistToday.TitleForeColor = System.Drawing.SystemColors.ButtonFace
        '
        'gridWatchlist
        '
        Me.gridWatchlist.AllowUserToAddRows = False
        Me.gridWatchlist.AllowUserToDeleteRows = False
        Me.gridWatchlist.AllowUserToResizeColumns = False
        Me.gridWatchlist.AutoGenerateColumns = False
        Me.gridWatchlist.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.gridWatchlist.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.Sunken
        Me.gridWatchlist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.gridWatchlist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colEntertainmentPKey, Me.colDateWatched, Me.colDateAdded})
        Me.gridWatchlist.DataSource = Me.DsWatchlistBindingSource
        Me.gridWatchlist.Location = New System.Drawing.Point(6, 50)
        Me.gridWatchlist.MultiSelect = False
        Me.gridWatchlist.Name = "gridWatchlist"
        Me.gridWatchlist.RowHeadersVisible = False
        Me.gridWatchlist.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.gridWatchlist.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.gridWatchlist.Size = New System.Drawing.Size(407, 263)
        Me.gridWatchlist.TabIndex = 1
        '
        'colEntertainmentPKey
        '
        Me.colEntertainmentPKey.HeaderText = "PKey"
        Me.colEntertainmentPKey.Name = "colEntertainmentPKey"
        Me.colEntertainmentPKey.ReadOnly = True
        Me.colEntertainmentPKey.Visible = False
        '
        'colDateWatched
        '
        Me.colDateWatched.HeaderText = "Watched on"
        Me.colDateWatched.Name = "colDateWatched"
        Me.colDateWatched.ReadOnly = True
        Me.colDateWatched.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDateWatched.Width = 202
        '
        'colDateAdded
        '
        Me.colDateAdded.HeaderText = "Added on"
        Me.colDateAdded.Name = "colDateAdded"
        Me.colDateAdded.ReadOnly = True
        Me.colDateAdded.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colDateAdded.Width = 202
        '
        'DsWatchlistBindingSource
        '
        Me.DsWatchlistBindingSource.DataSource = Me.dsWatchlist
        Me.DsWatchlistBindingSource.Position = 0
        '
        'dsWatchlist
        '
        Me.dsWatchlist.DataSetName = "dsWatchlist"
        Me.dsWatchlist.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'btnWatchlistAdd
        '
        Me.btnWatchlistAdd.Location = New System.Drawing.Point(15, 19)
        Me.btnWatchlistAdd.Name = "btnWatchlistAdd"
        Me.btnWatchlistAdd.Size = New System.Drawing.Size(191, 25)
        Me.btnWatchlistAdd.TabIndex = 0
        Me.btnWatchlistAdd.Text = "Add to Watchlist"
        Me.tooltipMain.SetToolTip(Me.btnWatchlistAdd, "Add to Watchlist to view later")
        Me.btnWatchlistAdd.UseVisualStyleBackColor = True
        '
        'pnlDetails
        '
        Me.pnlDetails.Controls.Add(Me.txtTitle)
        Me.pnlDetails.Controls.Add(Me.txtCondition)
        Me.pnlDetails.Controls.Add(Me.lblCondition)
        Me.pnlDetails.Controls.Add(Me.txtVCodec)
        Me.pnlDetails.Controls.Add(Me.lblVCodec)
        Me.pnlDetails.Controls.Add(Me.txtMedium)
        Me.pnlDetails.Controls.Add(Me.lblMedium)
        Me.pnlDetails.Controls.Add(Me.txtDvdLayer)
        Me.pnlDetails.Controls.Add(Me.lblDvdLayer)
        Me.pnlDetails.Controls.Add(Me.txtDvdRegion)
        Me.pnlDetails.Controls.Add(Me.lblDvdRegion)
        Me.pnlDetails.Controls.Add(Me.txtColour)
        Me.pnlDetails.Controls.Add(Me.lblColour)
        Me.pnlDetails.Controls.Add(Me.txtClassification)
        Me.pnlDetails.Controls.Add(Me.lblClassification)
        Me.pnlDetails.Controls.Add(Me.txtCountry)
        Me.pnlDetails.Controls.Add(Me.lblCountry)
        Me.pnlDetails.Controls.Add(Me.txtStudio)
        Me.pnlDetails.Controls.Add(Me.lblStudio)
        Me.pnlDetails.Controls.Add(Me.txtGenre)
        Me.pnlDetails.Controls.Add(Me.lblGenre)
        Me.pnlDetails.Controls.Add(Me.txtDirector)
        Me.pnlDetails.Controls.Add(Me.lblDirector)
        Me.pnlDetails.Controls.Add(Me.lblRateCustom)
        Me.pnlDetails.Controls.Add(Me.lblRateIMDb)
        Me.pnlDetails.Controls.Add(Me.lblRatingCustom)
        Me.pnlDetails.Controls.Add(Me.lblRatingIMDb)
        Me.pnlDetails.Controls.Add(Me.picRatingCustom)
        Me.pnlDetails.Controls.Add(Me.picRatingIMDb)
        Me.pnlDetails.Controls.Add(Me.picSeenUnseen)
        Me.pnlDetails.Controls.Add(Me.lblAltTitle)
        Me.pnlDetails.Location = New System.Drawing.Point(589, 52)
        Me.pnlDetails.Name = "pnlDetails"
        Me.pnlDetails.Size = New System.Drawing.Size(271, 290)
        Me.pnlDetails.TabIndex = 11
        '
        'txtTitle
        '
        Me.txtTitle.BackColor = System.Drawing.SystemColors.Control
        Me.txtTitle.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtTitle.Font = New System.Drawing.Font("Constantia", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTitle.Location = New System.Drawing.Point(8, 3)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(343, 20)
        Me.txtTitle.TabIndex = 42
        Me.txtTitle.Text = "Title"
        Me.tooltipMain.SetToolTip(Me.txtTitle, "Title")
        '
        'txtCondition
        '
        Me.txtCondition.BackColor = System.Drawing.SystemColors.Control
        Me.txtCondition.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCondition.Font = New System.Drawing.Font("Constantia", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCondition.Location = New System.Drawing.Point(88, 270)
        Me.txtCondition.Multiline = True
        Me.txtCondition.Name = "txtCondition"
        Me.txtCondition.ReadOnly = True
        Me.txtCondition.Size = New System.Drawing.Size(174, 15)
        Me.txtCondition.TabIndex = 41
        Me.txtCondition.Text = "Condition"
        Me.tooltipMain.SetToolTip(Me.txtCondition, "Condition")
        '
        'lblCondition
        '
        Me.lblCondition.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCondition.Location = New System.Drawing.Point(-1, 270)
        Me.lblCondition.Name = "lblCondition"
        Me.lblCondition.Size = New System.Drawing.Size(86, 15)
        Me.lblCondition.TabIndex = 40
        Me.lblCondition.Text = "Condition |"
        Me.lblCondition.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVCodec
        '
        Me.txtVCodec.BackColor = System.Drawing.SystemColors.Control
        Me.txtVCodec.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtVCodec.Font = New System.Drawing.Font("Constantia", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVCodec.Location = New System.Drawing.Point(88, 252)
        Me.txtVCodec.Multiline = True
        Me.txtVCodec.Name = "txtVCodec"
        Me.txtVCodec.ReadOnly = True
        Me.txtVCodec.Size = New System.Drawing.Size(174, 15)
        Me.txtVCodec.TabIndex = 39
        Me.txtVCodec.Text = "Video_Codec"
        Me.tooltipMain.SetToolTip(Me.txtVCodec, "Video Codec")
        '
        'lblVCodec
        '
        Me.lblVCodec.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVCodec.Location = New System.Drawing.Point(-1, 252)
        Me.lblVCodec.Name = "lblVCodec"
        Me.lblVCodec.Size = New System.Drawing.Size(86, 15)
        Me.lblVCodec.TabIndex = 38
        Me.lblVCodec.Text = "Video Codec |"
        Me.lblVCodec.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMedium
        '
        Me.txtMedium.BackColor = System.Drawing.SystemColors.Control
        Me.txtMedium.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtMedium.Font = New System.Drawing.Font("Constantia", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMedium.Location = New System.Drawing.Point(88, 234)
        Me.txtMedium.Multiline = True
        Me.txtMedium.Name = "txtMedium"
        Me.txtMedium.ReadOnly = True
        Me.txtMedium.Size = New System.Drawing.Size(174, 15)
        Me.txtMedium.TabIndex = 37
        Me.txtMedium.Text = "Medium"
        Me.tooltipMain.SetToolTip(Me.txtMedium, "Medium")
        '
        'lblMedium
        '
        Me.lblMedium.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMedium.Location = New System.Drawing.Point(-1, 234)
        Me.lblMedium.Name = "lblMedium"
        Me.lblMedium.Size = New System.Drawing.Size(86, 15)
        Me.lblMedium.TabIndex = 36
        Me.lblMedium.Text = "Medium |"
        Me.lblMedium.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDvdLayer
        '
        Me.txtDvdLayer.BackColor = System.Drawing.SystemColors.Control
        Me.txtDvdLayer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDvdLayer.Font = New System.Drawing.Font("Constantia", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDvdLayer.Location = New System.Drawing.Point(88, 216)
        Me.txtDvdLayer.Multiline = True
        Me.txtDvdLayer.Name = "txtDvdLayer"
        Me.txtDvdLayer.ReadOnly = True
        Me.txtDvdLayer.Size = New System.Drawing.Size(174, 15)
        Me.txtDvdLayer.TabIndex = 35
        Me.txtDvdLayer.Text = "DVD_Layer"
        Me.tooltipMain.SetToolTip(Me.txtDvdLayer, "DVD Layer")
        '
        'lblDvdLayer
        '
        Me.lblDvdLayer.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDvdLayer.Location = New System.Drawing.Point(-1, 216)
        Me.lblDvdLayer.Name = "lblDvdLayer"
        Me.lblDvdLayer.Size = New System.Drawing.Size(86, 15)
        Me.lblDvdLayer.TabIndex = 34
        Me.lblDvdLayer.Text = "DVD Layer |"
        Me.lblDvdLayer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDvdRegion
        '
        Me.txtDvdRegion.BackColor = System.Drawing.SystemColors.Control
        Me.txtDvdRegion.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDvdRegion.Font = New System.Drawing.Font("Constantia", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDvdRegion.Location = New System.Drawing.Point(88, 198)
        Me.txtDvdRegion.Multiline = True
        Me.txtDvdRegion.Name = "txtDvdRegion"
        Me.txtDvdRegion.ReadOnly = True
        Me.txtDvdRegion.Size = New System.Drawing.Size(174, 15)
        Me.txtDvdRegion.TabIndex = 33
        Me.txtDvdRegion.Text = "DVD_Region"
        Me.tooltipMain.SetToolTip(Me.txtDvdRegion, "DVD Region")
        '
        'lblDvdRegion
        '
        Me.lblDvdRegion.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDvdRegion.Location = New System.Drawing.Point(-1, 198)
        Me.lblDvdRegion.Name = "lblDvdRegion"
        Me.lblDvdRegion.Size = New System.Drawing.Size(86, 15)
        Me.lblDvdRegion.TabIndex = 32
        Me.lblDvdRegion.Text = "DVD Region |"
        Me.lblDvdRegion.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtColour
        '
        Me.txtColour.BackColor = System.Drawing.SystemColors.Control
        Me.txtColour.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtColour.Font = New System.Drawing.Font("Constantia", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtColour.Location = New System.Drawing.Point(88, 180)
        Me.txtColour.Multiline = True
        Me.txtColour.Name = "txtColour"
        Me.txtColour.ReadOnly = True
        Me.txtColour.Size = New System.Drawing.Size(174, 15)
        Me.txtColour.TabIndex = 31
        Me.txtColour.Text = "Colour"
        Me.tooltipMain.SetToolTip(Me.txtColour, "Colour")
        '
        'lblColour
        '
        Me.lblColour.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColour.Location = New System.Drawing.Point(-1, 180)
        Me.lblColour.Name = "lblColour"
        Me.lblColour.Size = New System.Drawing.Size(86, 15)
        Me.lblColour.TabIndex = 30
        Me.lblColour.Text = "Colour |"
        Me.lblColour.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtClassification
        '
        Me.txtClassification.BackColor = System.Drawing.SystemColors.Control
        Me.txtClassification.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtClassification.Font = New System.Drawing.Font("Constantia", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtClassification.Location = New System.Drawing.Point(88, 162)
        Me.txtClassification.Multiline = True
        Me.txtClassification.Name = "txtClassification"
        Me.txtClassification.ReadOnly = True
        Me.txtClassification.Size = New System.Drawing.Size(174, 15)
        Me.txtClassification.TabIndex = 29
        Me.txtClassification.Text = "Classification"
        Me.tooltipMain.SetToolTip(Me.txtClassification, "Classification")
        '
        'lblClassification
        '
        Me.lblClassification.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClassification.Location = New System.Drawing.Point(-1, 162)
        Me.lblClassification.Name = "lblClassification"
        Me.lblClassification.Size = New System.Drawing.Size(86, 15)
        Me.lblClassification.TabIndex = 28
        Me.lblClassification.Text = "Classification |"
        Me.lblClassification.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtCountry
        '
        Me.txtCountry.BackColor = System.Drawing.SystemColors.Control
        Me.txtCountry.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtCountry.Font = New System.Drawing.Font("Constantia", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCountry.Location = New System.Drawing.Point(88, 144)
        Me.txtCountry.Multiline = True
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.ReadOnly = True
        Me.txtCountry.Size = New System.Drawing.Size(174, 15)
        Me.txtCountry.TabIndex = 27
        Me.txtCountry.Text = "Country_Name"
        Me.tooltipMain.SetToolTip(Me.txtCountry, "Country")
        '
        'lblCountry
        '
        Me.lblCountry.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCountry.Location = New System.Drawing.Point(-1, 144)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(86, 15)
        Me.lblCountry.TabIndex = 26
        Me.lblCountry.Text = "Country |"
        Me.lblCountry.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtStudio
        '
        Me.txtStudio.BackColor = System.Drawing.SystemColors.Control
        Me.txtStudio.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtStudio.Font = New System.Drawing.Font("Constantia", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtStudio.Location = New System.Drawing.Point(88, 126)
        Me.txtStudio.Multiline = True
        Me.txtStudio.Name = "txtStudio"
        Me.txtStudio.ReadOnly = True
        Me.txtStudio.Size = New System.Drawing.Size(174, 15)
        Me.txtStudio.TabIndex = 25
        Me.txtStudio.Text = "Studio_Name"
        Me.tooltipMain.SetToolTip(Me.txtStudio, "Studio Name")
        '
        'lblStudio
        '
        Me.lblStudio.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStudio.Location = New System.Drawing.Point(-1, 126)
        Me.lblStudio.Name = "lblStudio"
        Me.lblStudio.Size = New System.Drawing.Size(86, 15)
        Me.lblStudio.TabIndex = 24
        Me.lblStudio.Text = "Studio |"
        Me.lblStudio.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtGenre
        '
        Me.txtGenre.BackColor = System.Drawing.SystemColors.Control
        Me.txtGenre.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtGenre.Font = New System.Drawing.Font("Constantia", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGenre.Location = New System.Drawing.Point(88, 108)
        Me.txtGenre.Multiline = True
        Me.txtGenre.Name = "txtGenre"
        Me.txtGenre.ReadOnly = True
        Me.txtGenre.Size = New System.Drawing.Size(174, 15)
        Me.txtGenre.TabIndex = 23
        Me.txtGenre.Text = "Genre"
        Me.tooltipMain.SetToolTip(Me.txtGenre, "Genre")
        '
        'lblGenre
        '
        Me.lblGenre.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGenre.Location = New System.Drawing.Point(-1, 108)
        Me.lblGenre.Name = "lblGenre"
        Me.lblGenre.Size = New System.Drawing.Size(86, 15)
        Me.lblGenre.TabIndex = 22
        Me.lblGenre.Text = "Genre |"
        Me.lblGenre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtDirector
        '
        Me.txtDirector.BackColor = System.Drawing.SystemColors.Control
        Me.txtDirector.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtDirector.Font = New System.Drawing.Font("Constantia", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDirector.Location = New System.Drawing.Point(88, 90)
        Me.txtDirector.Multiline = True
        Me.txtDirector.Name = "txtDirector"
        Me.txtDirector.ReadOnly = True
        Me.txtDirector.Size = New System.Drawing.Size(174, 15)
        Me.txtDirector.TabIndex = 21
        Me.txtDirector.Text = "Director_Name"
        Me.tooltipMain.SetToolTip(Me.txtDirector, "Director Name")
        '
        'lblDirector
        '
        Me.lblDirector.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDirector.Location = New System.Drawing.Point(-1, 90)
        Me.lblDirector.Name = "lblDirector"
        Me.lblDirector.Size = New System.Drawing.Size(86, 15)
        Me.lblDirector.TabIndex = 20
        Me.lblDirector.Text = "Director |"
        Me.lblDirector.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.tooltipMain.SetToolTip(Me.lblDirector, "Click to view all records for this director")
        '
        'lblRateCustom
        '
        Me.lblRateCustom.Location = New System.Drawing.Point(7, 63)
        Me.lblRateCustom.Name = "lblRateCustom"
        Me.lblRateCustom.Size = New System.Drawing.Size(57, 13)
        Me.lblRateCustom.TabIndex = 19
        Me.lblRateCustom.Text = "My Rating"
        Me.lblRateCustom.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRateIMDb
        '
        Me.lblRateIMDb.Location = New System.Drawing.Point(7, 46)
        Me.lblRateIMDb.Name = "lblRateIMDb"
        Me.lblRateIMDb.Size = New System.Drawing.Size(57, 12)
        Me.lblRateIMDb.TabIndex = 18
        Me.lblRateIMDb.Text = "IMDb"
        Me.lblRateIMDb.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRatingCustom
        '
        Me.lblRatingCustom.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRatingCustom.Location = New System.Drawing.Point(199, 63)
        Me.lblRatingCustom.Name = "lblRatingCustom"
        Me.lblRatingCustom.Size = New System.Drawing.Size(25, 11)
        Me.lblRatingCustom.TabIndex = 17
        Me.lblRatingCustom.Text = "0"
        Me.lblRatingCustom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblRatingIMDb
        '
        Me.lblRatingIMDb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRatingIMDb.Location = New System.Drawing.Point(199, 46)
        Me.lblRatingIMDb.Name = "lblRatingIMDb"
        Me.lblRatingIMDb.Size = New System.Drawing.Size(25, 11)
        Me.lblRatingIMDb.TabIndex = 16
        Me.lblRatingIMDb.Text = "0"
        Me.lblRatingIMDb.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picRatingCustom
        '
        Me.picRatingCustom.Image = CType(resources.GetObject("picRatingCustom.Image"), System.Drawing.Image)
        Me.picRatingCustom.Location = New System.Drawing.Point(66, 62)
        Me.picRatingCustom.Name = "picRatingCustom"
        Me.picRatingCustom.Size = New System.Drawing.Size(130, 14)
        Me.picRatingCustom.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRatingCustom.TabIndex = 15
        Me.picRatingCustom.TabStop = False
        Me.tooltipMain.SetToolTip(Me.picRatingCustom, "Custom Rating")
        '
        'picRatingIMDb
        '
        Me.picRatingIMDb.Image = CType(resources.GetObject("picRatingIMDb.Image"), System.Drawing.Image)
        Me.picRatingIMDb.Location = New System.Drawing.Point(66, 44)
        Me.picRatingIMDb.Name = "picRatingIMDb"
        Me.picRatingIMDb.Size = New System.Drawing.Size(130, 14)
        Me.picRatingIMDb.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRatingIMDb.TabIndex = 14
        Me.picRatingIMDb.TabStop = False
        Me.tooltipMain.SetToolTip(Me.picRatingIMDb, "IMDb Rating")
        '
        'picSeenUnseen
        '
        Me.picSeenUnseen.Image = CType(resources.GetObject("picSeenUnseen.Image"), System.Drawing.Image)
        Me.picSeenUnseen.Location = New System.Drawing.Point(227, 46)
        Me.picSeenUnseen.Name = "picSeenUnseen"
        Me.picSeenUnseen.Size = New System.Drawing.Size(42, 28)
        Me.picSeenUnseen.TabIndex = 13
        Me.picSeenUnseen.TabStop = False
        Me.tooltipMain.SetToolTip(Me.picSeenUnseen, "Seen/Unseen")
        '
        'lblAltTitle
        '
        Me.lblAltTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAltTitle.Location = New System.Drawing.Point(4, 21)
        Me.lblAltTitle.Name = "lblAltTitle"
        Me.lblAltTitle.Size = New System.Drawing.Size(267, 14)
        Me.lblAltTitle.TabIndex = 12
        Me.lblAltTitle.Text = "Alternate_Title"
        Me.tooltipMain.SetToolTip(Me.lblAltTitle, "Alternate Title")
        '
        'mnuStripSearch
        '
        Me.mnuStripSearch.BackColor = System.Drawing.Color.White
        Me.mnuStripSearch.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSearchMuvee, Me.btnClearFilters, Me.ToolStripSeparator4, Me.lblSrchCategory, Me.srchCategory, Me.srchComparator, Me.srchKeyword, Me.ToolStripSeparator1, Me.lblSrchCollection, Me.srchCollection, Me.ToolStripSeparator2, Me.lblSrchVolume, Me.srchVolume, Me.ToolStripSeparator3, Me.lblSrchLoaned, Me.srchLoaned})
        Me.mnuStripSearch.Location = New System.Drawing.Point(0, 24)
        Me.mnuStripSearch.Name = "mnuStripSearch"
        Me.mnuStripSearch.Size = New System.Drawing.Size(1016, 25)
        Me.mnuStripSearch.TabIndex = 12
        Me.mnuStripSearch.Text = "ToolStrip1"
        '
        'btnSearchMuvee
        '
        Me.btnSearchMuvee.Image = CType(resources.GetObject("btnSearchMuvee.Image"), System.Drawing.Image)
        Me.btnSearchMuvee.Name = "btnSearchMuvee"
        Me.btnSearchMuvee.Size = New System.Drawing.Size(26, 22)
        Me.btnSearchMuvee.Text = " "
        Me.btnSearchMuvee.ToolTipText = "Search muvee"
        '
        'btnClearFilters
        '
        Me.btnClearFilters.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.btnClearFilters.Image = CType(resources.GetObject("btnClearFilters.Image"), System.Drawing.Image)
        Me.btnClearFilters.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnClearFilters.Name = "btnClearFilters"
        Me.btnClearFilters.Size = New System.Drawing.Size(23, 22)
        Me.btnClearFilters.ToolTipText = "Clear search filters"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 25)
        '
        'lblSrchCategory
        '
        Me.lblSrchCategory.Name = "lblSrchCategory"
        Me.lblSrchCategory.Size = New System.Drawing.Size(36, 22)
        Me.lblSrchCategory.Text = "Filters"
        Me.lblSrchCategory.ToolTipText = "Choose filters"
        '
        'srchCategory
        '
        Me.srchCategory.AutoSize = False
        Me.srchCategory.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.srchCategory.DropDownWidth = 150
        Me.srchCategory.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.srchCategory.Items.AddRange(New Object() {"Title", "Alternate Title", "Director", "Rating", "Number", "Plot", "Cast", "Notes", "Runtime", "Country", "Genre", "Studio", "Discs", "IMDbCode"})
        Me.srchCategory.Name = "srchCategory"
        Me.srchCategory.Size = New System.Drawing.Size(100, 21)
        Me.srchCategory.ToolTipText = "Select search category"
        '
        'srchComparator
        '
        Me.srchComparator.AutoSize = False
        Me.srchComparator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.srchComparator.Items.AddRange(New Object() {"as", "=", "<>", ">", "<", ">=", "<=", "in", "not in", "like", "not like", "sounds"})
        Me.srchComparator.Name = "srchComparator"
        Me.srchComparator.Size = New System.Drawing.Size(60, 21)
        Me.srchComparator.ToolTipText = "Select comparator"
        '
        'srchKeyword
        '
        Me.srchKeyword.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.srchKeyword.AutoSize = False
        Me.srchKeyword.Name = "srchKeyword"
        Me.srchKeyword.Size = New System.Drawing.Size(150, 21)
        Me.srchKeyword.ToolTipText = "Enter search text"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'lblSrchCollection
        '
        Me.lblSrchCollection.Name = "lblSrchCollection"
        Me.lblSrchCollection.Size = New System.Drawing.Size(53, 22)
        Me.lblSrchCollection.Text = "Collection"
        '
        'srchCollection
        '
        Me.srchCollection.AutoSize = False
        Me.srchCollection.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.srchCollection.Name = "srchCollection"
        Me.srchCollection.Size = New System.Drawing.Size(121, 21)
        Me.srchCollection.Sorted = True
        Me.srchCollection.ToolTipText = "Choose collection"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'lblSrchVolume
        '
        Me.lblSrchVolume.Name = "lblSrchVolume"
        Me.lblSrchVolume.Size = New System.Drawing.Size(41, 22)
        Me.lblSrchVolume.Text = "Volume"
        '
        'srchVolume
        '
        Me.srchVolume.AutoSize = False
        Me.srchVolume.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.srchVolume.Name = "srchVolume"
        Me.srchVolume.Size = New System.Drawing.Size(50, 21)
        Me.srchVolume.Sorted = True
        Me.srchVolume.ToolTipText = "Choose volume"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'lblSrchLoaned
        '
        Me.lblSrchLoaned.Name = "lblSrchLoaned"
        Me.lblSrchLoaned.Size = New System.Drawing.Size(57, 22)
        Me.lblSrchLoaned.Text = "Loaned To"
        '
        'srchLoaned
        '
        Me.srchLoaned.Name = "srchLoaned"
        Me.srchLoaned.Size = New System.Drawing.Size(100, 25)
        Me.srchLoaned.Sorted = True
        Me.srchLoaned.ToolTipText = "Choose person"
        '
        'txtNumber
        '
        Me.txtNumber.BackColor = System.Drawing.SystemColors.Control
        Me.txtNumber.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtNumber.Font = New System.Drawing.Font("Constantia", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNumber.Location = New System.Drawing.Point(942, 75)
        Me.txtNumber.Multiline = True
        Me.txtNumber.Name = "txtNumber"
        Me.txtNumber.Size = New System.Drawing.Size(62, 15)
        Me.txtNumber.TabIndex = 25
        Me.txtNumber.Text = "000"
        Me.txtNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tooltipMain.SetToolTip(Me.txtNumber, "Number")
        '
        'lblNumber
        '
        Me.lblNumber.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNumber.Location = New System.Drawing.Point(866, 76)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(74, 15)
        Me.lblNumber.TabIndex = 24
        Me.lblNumber.Text = "Number |"
        Me.lblNumber.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtReleaseYear
        '
        Me.txtReleaseYear.BackColor = System.Drawing.SystemColors.Control
        Me.txtReleaseYear.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtReleaseYear.Font = New System.Drawing.Font("Constantia", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtReleaseYear.Location = New System.Drawing.Point(942, 93)
        Me.txtReleaseYear.Multiline = True
        Me.txtReleaseYear.Name = "txtReleaseYear"
        Me.txtReleaseYear.Size = New System.Drawing.Size(62, 15)
        Me.txtReleaseYear.TabIndex = 27
        Me.txtReleaseYear.Text = "2011"
        Me.txtReleaseYear.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tooltipMain.SetToolTip(Me.txtReleaseYear, "Release Year")
        '
        'lblReleaseYear
        '
        Me.lblReleaseYear.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReleaseYear.Location = New System.Drawing.Point(866, 94)
        Me.lblReleaseYear.Name = "lblReleaseYear"
        Me.lblReleaseYear.Size = New System.Drawing.Size(74, 15)
        Me.lblReleaseYear.TabIndex = 26
        Me.lblReleaseYear.Text = "Year |"
        Me.lblReleaseYear.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtRuntime
        '
        Me.txtRuntime.BackColor = System.Drawing.SystemColors.Control
        Me.txtRuntime.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtRuntime.Font = New System.Drawing.Font("Constantia", 10.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtRuntime.Location = New System.Drawing.Point(942, 111)
        Me.txtRuntime.Multiline = True
        Me.txtRuntime.Name = "txtRuntime"
        Me.txtRuntime.Size = New System.Drawing.Size(62, 15)
        Me.txtRuntime.TabIndex = 29
        Me.txtRuntime.Text = "150 mins"
        Me.tooltipMain.SetToolTip(Me.txtRuntime, "Runtime (mins)")
        '
        'lblRuntime
        '
        Me.lblRuntime.Font = New System.Drawing.Font("Constantia", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRuntime.Location = New System.Drawing.Point(866, 112)
        Me.lblRuntime.Name = "lblRuntime"
        Me.lblRuntime.Size = New System.Drawing.Size(74, 15)
        Me.lblRuntime.TabIndex = 28
        Me.lblRuntime.Text = "Runtime |"
        Me.lblRuntime.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'picPosterPreview
        '
        Me.picPosterPreview.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picPosterPreview.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picPosterPreview.Image = CType(resources.GetObject("picPosterPreview.Image"), System.Drawing.Image)
        Me.picPosterPreview.Location = New System.Drawing.Point(857, 138)
        Me.picPosterPreview.Name = "picPosterPreview"
        Me.picPosterPreview.Size = New System.Drawing.Size(153, 196)
        Me.picPosterPreview.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picPosterPreview.TabIndex = 8
        Me.picPosterPreview.TabStop = False
        Me.tooltipMain.SetToolTip(Me.picPosterPreview, "Click for a larger preview")
        '
        'tmrNow
        '
        Me.tmrNow.Interval = 500
        '
        'grdMuvee
        '
        Me.grdMuvee.AllowUserToAddRows = False
        Me.grdMuvee.AllowUserToDeleteRows = False
        Me.grdMuvee.AllowUserToResizeColumns = False
        Me.grdMuvee.AutoGenerateColumns = False
        Me.grdMuvee.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdMuvee.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colPKey, Me.colSerialNo, Me.colTitle, Me.colSeen, Me.colPoster, Me.colIMDbLink})
        Me.grdMuvee.ContextMenuStrip = Me.cmnuMuvee
        Me.grdMuvee.DataSource = Me.DsSearchBindingSource
        Me.grdMuvee.Location = New System.Drawing.Point(0, 52)
        Me.grdMuvee.MultiSelect = False
        Me.grdMuvee.Name = "grdMuvee"
        Me.grdMuvee.ReadOnly = True
        Me.grdMuvee.RowHeadersVisible = False
        Me.grdMuvee.RowTemplate.Height = 50
        Me.grdMuvee.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdMuvee.Size = New System.Drawing.Size(582, 638)
        Me.grdMuvee.TabIndex = 30
        '
        'colPKey
        '
        Me.colPKey.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.colPKey.DataPropertyName = "PKey"
        Me.colPKey.Frozen = True
        Me.colPKey.HeaderText = "PKey"
        Me.colPKey.Name = "colPKey"
        Me.colPKey.ReadOnly = True
        Me.colPKey.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colPKey.Width = 57
        '
        'colSerialNo
        '
        Me.colSerialNo.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCellsExceptHeader
        Me.colSerialNo.DataPropertyName = "SerialNo"
        Me.colSerialNo.Frozen = True
        Me.colSerialNo.HeaderText = "#"
        Me.colSerialNo.Name = "colSerialNo"
        Me.colSerialNo.ReadOnly = True
        Me.colSerialNo.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colSerialNo.Width = 21
        '
        'colTitle
        '
        Me.colTitle.DataPropertyName = "Title"
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.colTitle.DefaultCellStyle = DataGridViewCellStyle13
        Me.colTitle.Frozen = True
        Me.colTitle.HeaderText = "Title"
        Me.colTitle.Name = "colTitle"
        Me.colTitle.ReadOnly = True
        Me.colTitle.Width = 200
        '
        'colSeen
        '
        Me.colSeen.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.colSeen.DataPropertyName = "Seen"
        Me.colSeen.FalseValue = "0"
        Me.colSeen.HeaderText = "Seen"
        Me.colSeen.IndeterminateValue = "2"
        Me.colSeen.Name = "colSeen"
        Me.colSeen.ReadOnly = True
        Me.colSeen.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colSeen.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.colSeen.ThreeState = True
        Me.colSeen.TrueValue = "1"
        Me.colSeen.Width = 35
        '
        'colPoster
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle14.NullValue = Nothing
        DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(2)
        Me.colPoster.DefaultCellStyle = DataGridViewCellStyle14
        Me.colPoster.HeaderText = "Poster"
        Me.colPoster.Image = CType(resources.GetObject("colPoster.Image"), System.Drawing.Image)
        Me.colPoster.ImageLayout = System.Windows.Forms.DataGridViewImageCellLayout.Stretch
        Me.colPoster.Name = "colPoster"
        Me.colPoster.ReadOnly = True
        Me.colPoster.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colPoster.Width = 40
        '
        'colIMDbLink
        '
        Me.colIMDbLink.DataPropertyName = "IMDbLink"
        Me.colIMDbLink.HeaderText = "IMDb Link"
        Me.colIMDbLink.Name = "colIMDbLink"
        Me.colIMDbLink.ReadOnly = True
        Me.colIMDbLink.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.colIMDbLink.Text = ""
        Me.colIMDbLink.Width = 190
        '
        'cmnuMuvee
        '
        Me.cmnuMuvee.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.cmnuNew, Me.cmnuUpdate, Me.ToolStripMenuItem2, Me.cmnuClipboardCopy, Me.cmnuWatchlistAdd, Me.ToolStripMenuItem3, Me.cmnuSeenUnseen, Me.cmnuChangePoster})
        Me.cmnuMuvee.Name = "cmnuMuvee"
        Me.cmnuMuvee.Size = New System.Drawing.Size(232, 148)
        '
        'cmnuNew
        '
        Me.cmnuNew.Name = "cmnuNew"
        Me.cmnuNew.Size = New System.Drawing.Size(231, 22)
        Me.cmnuNew.Text = "&New"
        '
        'cmnuUpdate
        '
        Me.cmnuUpdate.Name = "cmnuUpdate"
        Me.cmnuUpdate.ShortcutKeyDisplayString = "Ctrl+Click"
        Me.cmnuUpdate.Size = New System.Drawing.Size(231, 22)
        Me.cmnuUpdate.Text = "&Update"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(228, 6)
        '
        'cmnuClipboardCopy
        '
        Me.cmnuClipboardCopy.Name = "cmnuClipboardCopy"
        Me.cmnuClipboardCopy.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.cmnuClipboardCopy.Size = New System.Drawing.Size(231, 22)
        Me.cmnuClipboardCopy.Text = "&Copy to Clipboard"
        '
        'cmnuWatchlistAdd
        '
        Me.cmnuWatchlistAdd.Name = "cmnuWatchlistAdd"
        Me.cmnuWatchlistAdd.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.cmnuWatchlistAdd.Size = New System.Drawing.Size(231, 22)
        Me.cmnuWatchlistAdd.Text = "Add to &Watchlist"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(228, 6)
        '
        'cmnuSeenUnseen
        '
        Me.cmnuSeenUnseen.Name = "cmnuSeenUnseen"
        Me.cmnuSeenUnseen.Size = New System.Drawing.Size(231, 22)
        Me.cmnuSeenUnseen.Text = "&Seen/Unseen"
        '
        'cmnuChangePoster
        '
        Me.cmnuChangePoster.Name = "cmnuChangePoster"
        Me.cmnuChangePoster.Size = New System.Drawing.Size(231, 22)
        Me.cmnuChangePoster.Text = "Change &Poster"
        '
        'DsSearchBindingSource
        '
        Me.DsSearchBindingSource.DataSource = Me.dsSearch
        Me.DsSearchBindingSource.Position = 0
        '
        'dsSearch
        '
        Me.dsSearch.DataSetName = "dsSearch"
        Me.dsSearch.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MuveeDetailsViewBindingSource
        '
        Me.MuveeDetailsViewBindingSource.DataMember = "MuveeDetailsView"
        Me.MuveeDetailsViewBindingSource.DataSource = Me.dsMuvee
        '
        'dsMuvee
        '
        Me.dsMuvee.DataSetName = "dsMuvee"
        Me.dsMuvee.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtPreviewPKey
        '
        Me.txtPreviewPKey.Location = New System.Drawing.Point(964, 55)
        Me.txtPreviewPKey.Name = "txtPreviewPKey"
        Me.txtPreviewPKey.ReadOnly = True
        Me.txtPreviewPKey.Size = New System.Drawing.Size(42, 20)
        Me.txtPreviewPKey.TabIndex = 31
        Me.txtPreviewPKey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tooltipMain.SetToolTip(Me.txtPreviewPKey, "PKey (hidden)")
        '
        'tooltipMain
        '
        Me.tooltipMain.ForeColor = System.Drawing.Color.Blue
        Me.tooltipMain.IsBalloon = True
        Me.tooltipMain.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tooltipMain.ToolTipTitle = "Info:"
        '
        'lstSuggestions
        '
        Me.lstSuggestions.FormattingEnabled = True
        Me.lstSuggestions.Location = New System.Drawing.Point(259, 142)
        Me.lstSuggestions.Name = "lstSuggestions"
        Me.lstSuggestions.ScrollAlwaysVisible = True
        Me.lstSuggestions.Size = New System.Drawing.Size(310, 95)
        Me.lstSuggestions.TabIndex = 33
        Me.tooltipMain.SetToolTip(Me.lstSuggestions, "Suggested Results")
        '
        'MuveeDetailsViewTableAdapter
        '
        Me.MuveeDetailsViewTableAdapter.ClearBeforeFill = True
        '
        'pnlHideControls
        '
        Me.pnlHideControls.Controls.Add(Me.PictureBox1)
        Me.pnlHideControls.Location = New System.Drawing.Point(12, 142)
        Me.pnlHideControls.Name = "pnlHideControls"
        Me.pnlHideControls.Size = New System.Drawing.Size(241, 192)
        Me.pnlHideControls.TabIndex = 34
        Me.pnlHideControls.UseWaitCursor = True
        Me.pnlHideControls.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(25, 18)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 150)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 10
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.UseWaitCursor = True
        Me.PictureBox1.Visible = False
        '
        'frmEntertainmentMgr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1016, 717)
        Me.Controls.Add(Me.pnlHideControls)
        Me.Controls.Add(Me.lstSuggestions)
        Me.Controls.Add(Me.txtPreviewPKey)
        Me.Controls.Add(Me.grdMuvee)
        Me.Controls.Add(Me.txtRuntime)
        Me.Controls.Add(Me.lblRuntime)
        Me.Controls.Add(Me.txtReleaseYear)
        Me.Controls.Add(Me.lblReleaseYear)
        Me.Controls.Add(Me.txtNumber)
        Me.Controls.Add(Me.lblNumber)
        Me.Controls.Add(Me.mnuStripSearch)
        Me.Controls.Add(Me.pnlDetails)
        Me.Controls.Add(Me.picPosterPreview)
        Me.Controls.Add(Me.tabctrlMain)
        Me.Controls.Add(Me.statusMain)
        Me.Controls.Add(Me.mnuStripMain)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnuStripMain
        Me.Name = "frmEntertainmentMgr"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultBounds
        Me.Text = " .:: Entertainment Manager ::."
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.mnuStripMain.ResumeLayout(False)
        Me.mnuStripMain.PerformLayout()
        Me.statusMain.ResumeLayout(False)
        Me.statusMain.PerformLayout()
        Me.tabctrlMain.ResumeLayout(False)
        Me.tabVolume.ResumeLayout(False)
        Me.grpCollection.ResumeLayout(False)
        Me.grpVolume.ResumeLayout(False)
        Me.tabPlot.ResumeLayout(False)
        Me.tabPlot.PerformLayout()
        Me.tabCast.ResumeLayout(False)
        Me.tabCast.PerformLayout()
        Me.tabNotes.ResumeLayout(False)
        Me.tabNotes.PerformLayout()
        Me.tabLinks.ResumeLayout(False)
        Me.grpTrailer.ResumeLayout(False)
        Me.grpWiki.ResumeLayout(False)
        Me.grpOfficial.ResumeLayout(False)
        Me.grpIMDb.ResumeLayout(False)
        Me.tabLoans.ResumeLayout(False)
        Me.tabLoans.PerformLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWatchlist.ResumeLayout(False)
        CType(Me.gridWatchlist, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsWatchlistBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsWatchlist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlDetails.ResumeLayout(False)
        Me.pnlDetails.PerformLayout()
        CType(Me.picRatingCustom, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRatingIMDb, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSeenUnseen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuStripSearch.ResumeLayout(False)
        Me.mnuStripSearch.PerformLayout()
        CType(Me.picPosterPreview, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdMuvee, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmnuMuvee.ResumeLayout(False)
        CType(Me.DsSearchBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsSearch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MuveeDetailsViewBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsMuvee, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlHideControls.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
