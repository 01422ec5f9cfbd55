<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSettings))
        Me.tabctrlSettings = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.tabClipboard = New System.Windows.Forms.TabPage()
        Me.grpClipboardCols = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chklstClipboardCols = New System.Windows.Forms.CheckedListBox()
        Me.tabSuggestions = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.tabRangeDefaults = New System.Windows.Forms.TabPage()
        Me.grpRangeRuntime = New System.Windows.Forms.GroupBox()
        Me.lblRuntimeMax = New System.Windows.Forms.Label()
        Me.lblRuntimeDef = New System.Windows.Forms.Label()
        Me.lblRuntimeMin = New System.Windows.Forms.Label()
        Me.numRuntimeMax = New System.Windows.Forms.NumericUpDown()
        Me.numRuntimeDef = New System.Windows.Forms.NumericUpDown()
        Me.numRuntimeMin = New System.Windows.Forms.NumericUpDown()
        Me.grpRangeRelYr = New System.Windows.Forms.GroupBox()
        Me.lblRelYrMax = New System.Windows.Forms.Label()
        Me.lblRelYrDef = New System.Windows.Forms.Label()
        Me.lblRelYrMin = New System.Windows.Forms.Label()
        Me.numRelYrMax = New System.Windows.Forms.NumericUpDown()
        Me.numRelYrDef = New System.Windows.Forms.NumericUpDown()
        Me.numRelYrMin = New System.Windows.Forms.NumericUpDown()
        Me.grpRangeWatchlistCalendar = New System.Windows.Forms.GroupBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NumericUpDown7 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown8 = New System.Windows.Forms.NumericUpDown()
        Me.NumericUpDown9 = New System.Windows.Forms.NumericUpDown()
        Me.grpRangeTVEpisode = New System.Windows.Forms.GroupBox()
        Me.lblTVEpsMax = New System.Windows.Forms.Label()
        Me.lblTVEpsDef = New System.Windows.Forms.Label()
        Me.lblTVEpsMin = New System.Windows.Forms.Label()
        Me.numTVEpsMax = New System.Windows.Forms.NumericUpDown()
        Me.numTVEpsDef = New System.Windows.Forms.NumericUpDown()
        Me.numTVEpsMin = New System.Windows.Forms.NumericUpDown()
        Me.grpRangeTVSeasons = New System.Windows.Forms.GroupBox()
        Me.lblTVSnsMax = New System.Windows.Forms.Label()
        Me.lblTVSnsDef = New System.Windows.Forms.Label()
        Me.lblTVSnsMin = New System.Windows.Forms.Label()
        Me.numTVSnsMax = New System.Windows.Forms.NumericUpDown()
        Me.numTVSnsDef = New System.Windows.Forms.NumericUpDown()
        Me.numTVSnsMin = New System.Windows.Forms.NumericUpDown()
        Me.grpRangeNDiscs = New System.Windows.Forms.GroupBox()
        Me.lblNDiscsMax = New System.Windows.Forms.Label()
        Me.lblNDiscsDef = New System.Windows.Forms.Label()
        Me.lblNDiscsMin = New System.Windows.Forms.Label()
        Me.numNDiscsMax = New System.Windows.Forms.NumericUpDown()
        Me.numNDiscsDef = New System.Windows.Forms.NumericUpDown()
        Me.numNDiscsMin = New System.Windows.Forms.NumericUpDown()
        Me.tabSQLs = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.tabSearchSQL = New System.Windows.Forms.TabPage()
        Me.btnFormatSearchSQL = New System.Windows.Forms.Button()
        Me.rtbSearchSQL = New System.Windows.Forms.RichTextBox()
        Me.tabSuggestionSQL = New System.Windows.Forms.TabPage()
        Me.btnFormatSuggestionSQL = New System.Windows.Forms.Button()
        Me.rtbSuggestionSQL = New System.Windows.Forms.RichTextBox()
        Me.tabWatchlistSQL = New System.Windows.Forms.TabPage()
        Me.btnFormatWatchlistSQL = New System.Windows.Forms.Button()
        Me.rtbWatchlistSQL = New System.Windows.Forms.RichTextBox()
        Me.tabUsers = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tabSearch = New System.Windows.Forms.TabPage()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.tabCustom = New System.Windows.Forms.TabPage()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnDiscard = New System.Windows.Forms.Button()
        Me.tooltipSettings = New System.Windows.Forms.ToolTip(Me.components)
        Me.tabctrlSettings.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.tabClipboard.SuspendLayout()
        Me.grpClipboardCols.SuspendLayout()
        Me.tabSuggestions.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.tabRangeDefaults.SuspendLayout()
        Me.grpRangeRuntime.SuspendLayout()
        CType(Me.numRuntimeMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRuntimeDef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRuntimeMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRangeRelYr.SuspendLayout()
        CType(Me.numRelYrMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRelYrDef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numRelYrMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRangeWatchlistCalendar.SuspendLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRangeTVEpisode.SuspendLayout()
        CType(Me.numTVEpsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTVEpsDef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTVEpsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRangeTVSeasons.SuspendLayout()
        CType(Me.numTVSnsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTVSnsDef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTVSnsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRangeNDiscs.SuspendLayout()
        CType(Me.numNDiscsMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNDiscsDef, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numNDiscsMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSQLs.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.tabSearchSQL.SuspendLayout()
        Me.tabSuggestionSQL.SuspendLayout()
        Me.tabWatchlistSQL.SuspendLayout()
        Me.tabUsers.SuspendLayout()
        Me.tabSearch.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabctrlSettings
        '
        Me.tabctrlSettings.Controls.Add(Me.TabPage1)
        Me.tabctrlSettings.Controls.Add(Me.tabClipboard)
        Me.tabctrlSettings.Controls.Add(Me.tabSuggestions)
        Me.tabctrlSettings.Controls.Add(Me.tabRangeDefaults)
        Me.tabctrlSettings.Controls.Add(Me.tabSQLs)
        Me.tabctrlSettings.Controls.Add(Me.tabUsers)
        Me.tabctrlSettings.Controls.Add(Me.tabSearch)
        Me.tabctrlSettings.Controls.Add(Me.tabCustom)
        Me.tabctrlSettings.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabctrlSettings.HotTrack = True
        Me.tabctrlSettings.Location = New System.Drawing.Point(3, 3)
        Me.tabctrlSettings.Name = "tabctrlSettings"
        Me.tabctrlSettings.SelectedIndex = 0
        Me.tabctrlSettings.Size = New System.Drawing.Size(688, 366)
        Me.tabctrlSettings.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 23)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(680, 339)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "TabPage1"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(271, 158)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(139, 54)
        Me.Button1.TabIndex = 5
        Me.Button1.Text = "Restore defaults/revert changes for each set"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'tabClipboard
        '
        Me.tabClipboard.Controls.Add(Me.grpClipboardCols)
        Me.tabClipboard.Location = New System.Drawing.Point(4, 23)
        Me.tabClipboard.Name = "tabClipboard"
        Me.tabClipboard.Padding = New System.Windows.Forms.Padding(3)
        Me.tabClipboard.Size = New System.Drawing.Size(680, 339)
        Me.tabClipboard.TabIndex = 1
        Me.tabClipboard.Text = "Clipboard"
        Me.tabClipboard.UseVisualStyleBackColor = True
        '
        'grpClipboardCols
        '
        Me.grpClipboardCols.Controls.Add(Me.Label1)
        Me.grpClipboardCols.Controls.Add(Me.chklstClipboardCols)
        Me.grpClipboardCols.Location = New System.Drawing.Point(6, 6)
        Me.grpClipboardCols.Name = "grpClipboardCols"
        Me.grpClipboardCols.Size = New System.Drawing.Size(353, 327)
        Me.grpClipboardCols.TabIndex = 2
        Me.grpClipboardCols.TabStop = False
        Me.grpClipboardCols.Text = " Select values to copy to clipboard.. "
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(147, 166)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(39, 14)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Label1"
        '
        'chklstClipboardCols
        '
        Me.chklstClipboardCols.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chklstClipboardCols.FormattingEnabled = True
        Me.chklstClipboardCols.Location = New System.Drawing.Point(18, 38)
        Me.chklstClipboardCols.Name = "chklstClipboardCols"
        Me.chklstClipboardCols.Size = New System.Drawing.Size(318, 244)
        Me.chklstClipboardCols.TabIndex = 1
        '
        'tabSuggestions
        '
        Me.tabSuggestions.Controls.Add(Me.Panel1)
        Me.tabSuggestions.Location = New System.Drawing.Point(4, 23)
        Me.tabSuggestions.Name = "tabSuggestions"
        Me.tabSuggestions.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSuggestions.Size = New System.Drawing.Size(680, 339)
        Me.tabSuggestions.TabIndex = 2
        Me.tabSuggestions.Text = "Search Suggestions"
        Me.tabSuggestions.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.CheckBox2)
        Me.Panel1.Location = New System.Drawing.Point(300, 69)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(412, 210)
        Me.Panel1.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(137, 40)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 22)
        Me.TextBox1.TabIndex = 1
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(24, 25)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(80, 18)
        Me.CheckBox2.TabIndex = 0
        Me.CheckBox2.Text = "CheckBox2"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'tabRangeDefaults
        '
        Me.tabRangeDefaults.Controls.Add(Me.grpRangeRuntime)
        Me.tabRangeDefaults.Controls.Add(Me.grpRangeRelYr)
        Me.tabRangeDefaults.Controls.Add(Me.grpRangeWatchlistCalendar)
        Me.tabRangeDefaults.Controls.Add(Me.grpRangeTVEpisode)
        Me.tabRangeDefaults.Controls.Add(Me.grpRangeTVSeasons)
        Me.tabRangeDefaults.Controls.Add(Me.grpRangeNDiscs)
        Me.tabRangeDefaults.Location = New System.Drawing.Point(4, 23)
        Me.tabRangeDefaults.Name = "tabRangeDefaults"
        Me.tabRangeDefaults.Padding = New System.Windows.Forms.Padding(3)
        Me.tabRangeDefaults.Size = New System.Drawing.Size(680, 339)
        Me.tabRangeDefaults.TabIndex = 3
        Me.tabRangeDefaults.Text = "Range & Defaults"
        Me.tabRangeDefaults.UseVisualStyleBackColor = True
        '
        'grpRangeRuntime
        '
        Me.grpRangeRuntime.Controls.Add(Me.lblRuntimeMax)
        Me.grpRangeRuntime.Controls.Add(Me.lblRuntimeDef)
        Me.grpRangeRuntime.Controls.Add(Me.lblRuntimeMin)
        Me.grpRangeRuntime.Controls.Add(Me.numRuntimeMax)
        Me.grpRangeRuntime.Controls.Add(Me.numRuntimeDef)
        Me.grpRangeRuntime.Controls.Add(Me.numRuntimeMin)
        Me.grpRangeRuntime.Location = New System.Drawing.Point(15, 226)
        Me.grpRangeRuntime.Name = "grpRangeRuntime"
        Me.grpRangeRuntime.Size = New System.Drawing.Size(322, 104)
        Me.grpRangeRuntime.TabIndex = 2
        Me.grpRangeRuntime.TabStop = False
        Me.grpRangeRuntime.Text = " -: Runtime :- "
        '
        'lblRuntimeMax
        '
        Me.lblRuntimeMax.AutoSize = True
        Me.lblRuntimeMax.Location = New System.Drawing.Point(145, 76)
        Me.lblRuntimeMax.Name = "lblRuntimeMax"
        Me.lblRuntimeMax.Size = New System.Drawing.Size(58, 14)
        Me.lblRuntimeMax.TabIndex = 5
        Me.lblRuntimeMax.Text = "Maximum"
        Me.lblRuntimeMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRuntimeDef
        '
        Me.lblRuntimeDef.AutoSize = True
        Me.lblRuntimeDef.Location = New System.Drawing.Point(159, 48)
        Me.lblRuntimeDef.Name = "lblRuntimeDef"
        Me.lblRuntimeDef.Size = New System.Drawing.Size(44, 14)
        Me.lblRuntimeDef.TabIndex = 4
        Me.lblRuntimeDef.Text = "Default"
        Me.lblRuntimeDef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRuntimeMin
        '
        Me.lblRuntimeMin.AutoSize = True
        Me.lblRuntimeMin.Location = New System.Drawing.Point(148, 20)
        Me.lblRuntimeMin.Name = "lblRuntimeMin"
        Me.lblRuntimeMin.Size = New System.Drawing.Size(55, 14)
        Me.lblRuntimeMin.TabIndex = 3
        Me.lblRuntimeMin.Text = "Minimum"
        Me.lblRuntimeMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numRuntimeMax
        '
        Me.numRuntimeMax.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRuntimeMax.Location = New System.Drawing.Point(209, 72)
        Me.numRuntimeMax.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numRuntimeMax.Name = "numRuntimeMax"
        Me.numRuntimeMax.Size = New System.Drawing.Size(60, 21)
        Me.numRuntimeMax.TabIndex = 2
        Me.numRuntimeMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tooltipSettings.SetToolTip(Me.numRuntimeMax, "Minimum: 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum: 500" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relation: Mi" & _
                "n <= Def <= Max")
        '
        'numRuntimeDef
        '
        Me.numRuntimeDef.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold)
        Me.numRuntimeDef.Location = New System.Drawing.Point(209, 44)
        Me.numRuntimeDef.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numRuntimeDef.Name = "numRuntimeDef"
        Me.numRuntimeDef.Size = New System.Drawing.Size(60, 21)
        Me.numRuntimeDef.TabIndex = 1
        Me.numRuntimeDef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tooltipSettings.SetToolTip(Me.numRuntimeDef, "Minimum: 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum: 500" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relation: Mi" & _
                "n <= Def <= Max")
        '
        'numRuntimeMin
        '
        Me.numRuntimeMin.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold)
        Me.numRuntimeMin.Location = New System.Drawing.Point(209, 16)
        Me.numRuntimeMin.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.numRuntimeMin.Name = "numRuntimeMin"
        Me.numRuntimeMin.Size = New System.Drawing.Size(60, 21)
        Me.numRuntimeMin.TabIndex = 0
        Me.numRuntimeMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tooltipSettings.SetToolTip(Me.numRuntimeMin, "Minimum: 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum: 500" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relation: Mi" & _
                "n <= Def <= Max")
        '
        'grpRangeRelYr
        '
        Me.grpRangeRelYr.Controls.Add(Me.lblRelYrMax)
        Me.grpRangeRelYr.Controls.Add(Me.lblRelYrDef)
        Me.grpRangeRelYr.Controls.Add(Me.lblRelYrMin)
        Me.grpRangeRelYr.Controls.Add(Me.numRelYrMax)
        Me.grpRangeRelYr.Controls.Add(Me.numRelYrDef)
        Me.grpRangeRelYr.Controls.Add(Me.numRelYrMin)
        Me.grpRangeRelYr.Location = New System.Drawing.Point(15, 116)
        Me.grpRangeRelYr.Name = "grpRangeRelYr"
        Me.grpRangeRelYr.Size = New System.Drawing.Size(318, 104)
        Me.grpRangeRelYr.TabIndex = 1
        Me.grpRangeRelYr.TabStop = False
        Me.grpRangeRelYr.Text = " -: Release Year :- "
        '
        'lblRelYrMax
        '
        Me.lblRelYrMax.AutoSize = True
        Me.lblRelYrMax.Location = New System.Drawing.Point(145, 76)
        Me.lblRelYrMax.Name = "lblRelYrMax"
        Me.lblRelYrMax.Size = New System.Drawing.Size(58, 14)
        Me.lblRelYrMax.TabIndex = 5
        Me.lblRelYrMax.Text = "Maximum"
        Me.lblRelYrMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRelYrDef
        '
        Me.lblRelYrDef.AutoSize = True
        Me.lblRelYrDef.Location = New System.Drawing.Point(159, 48)
        Me.lblRelYrDef.Name = "lblRelYrDef"
        Me.lblRelYrDef.Size = New System.Drawing.Size(44, 14)
        Me.lblRelYrDef.TabIndex = 4
        Me.lblRelYrDef.Text = "Default"
        Me.lblRelYrDef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblRelYrMin
        '
        Me.lblRelYrMin.AutoSize = True
        Me.lblRelYrMin.Location = New System.Drawing.Point(148, 20)
        Me.lblRelYrMin.Name = "lblRelYrMin"
        Me.lblRelYrMin.Size = New System.Drawing.Size(55, 14)
        Me.lblRelYrMin.TabIndex = 3
        Me.lblRelYrMin.Text = "Minimum"
        Me.lblRelYrMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numRelYrMax
        '
        Me.numRelYrMax.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numRelYrMax.Location = New System.Drawing.Point(209, 72)
        Me.numRelYrMax.Maximum = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.numRelYrMax.Minimum = New Decimal(New Integer() {1800, 0, 0, 0})
        Me.numRelYrMax.Name = "numRelYrMax"
        Me.numRelYrMax.Size = New System.Drawing.Size(60, 21)
        Me.numRelYrMax.TabIndex = 2
        Me.numRelYrMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tooltipSettings.SetToolTip(Me.numRelYrMax, "Minimum: 1800" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum: 2100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relation: " & _
                "Min <= Def <= Max")
        Me.numRelYrMax.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'numRelYrDef
        '
        Me.numRelYrDef.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold)
        Me.numRelYrDef.Location = New System.Drawing.Point(209, 44)
        Me.numRelYrDef.Maximum = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.numRelYrDef.Minimum = New Decimal(New Integer() {1800, 0, 0, 0})
        Me.numRelYrDef.Name = "numRelYrDef"
        Me.numRelYrDef.Size = New System.Drawing.Size(60, 21)
        Me.numRelYrDef.TabIndex = 1
        Me.numRelYrDef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tooltipSettings.SetToolTip(Me.numRelYrDef, "Minimum: 1800" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum: 2100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relation: " & _
                "Min <= Def <= Max")
        Me.numRelYrDef.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'numRelYrMin
        '
        Me.numRelYrMin.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold)
        Me.numRelYrMin.Location = New System.Drawing.Point(209, 16)
        Me.numRelYrMin.Maximum = New Decimal(New Integer() {2100, 0, 0, 0})
        Me.numRelYrMin.Minimum = New Decimal(New Integer() {1800, 0, 0, 0})
        Me.numRelYrMin.Name = "numRelYrMin"
        Me.numRelYrMin.Size = New System.Drawing.Size(60, 21)
        Me.numRelYrMin.TabIndex = 0
        Me.numRelYrMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tooltipSettings.SetToolTip(Me.numRelYrMin, "Minimum: 1800" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum: 2100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relation: " & _
                "Min <= Def <= Max")
        Me.numRelYrMin.Value = New Decimal(New Integer() {1900, 0, 0, 0})
        '
        'grpRangeWatchlistCalendar
        '
        Me.grpRangeWatchlistCalendar.Controls.Add(Me.Label9)
        Me.grpRangeWatchlistCalendar.Controls.Add(Me.Label10)
        Me.grpRangeWatchlistCalendar.Controls.Add(Me.Label11)
        Me.grpRangeWatchlistCalendar.Controls.Add(Me.NumericUpDown7)
        Me.grpRangeWatchlistCalendar.Controls.Add(Me.NumericUpDown8)
        Me.grpRangeWatchlistCalendar.Controls.Add(Me.NumericUpDown9)
        Me.grpRangeWatchlistCalendar.Enabled = False
        Me.grpRangeWatchlistCalendar.Location = New System.Drawing.Point(349, 226)
        Me.grpRangeWatchlistCalendar.Name = "grpRangeWatchlistCalendar"
        Me.grpRangeWatchlistCalendar.Size = New System.Drawing.Size(318, 104)
        Me.grpRangeWatchlistCalendar.TabIndex = 0
        Me.grpRangeWatchlistCalendar.TabStop = False
        Me.grpRangeWatchlistCalendar.Text = " -: Watchlist Calendar :- "
        Me.grpRangeWatchlistCalendar.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(145, 76)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(58, 14)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Maximum"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(159, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(44, 14)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "Default"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(148, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(55, 14)
        Me.Label11.TabIndex = 3
        Me.Label11.Text = "Minimum"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'NumericUpDown7
        '
        Me.NumericUpDown7.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown7.Location = New System.Drawing.Point(209, 72)
        Me.NumericUpDown7.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown7.Name = "NumericUpDown7"
        Me.NumericUpDown7.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDown7.TabIndex = 2
        Me.NumericUpDown7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown8
        '
        Me.NumericUpDown8.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown8.Location = New System.Drawing.Point(209, 44)
        Me.NumericUpDown8.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown8.Name = "NumericUpDown8"
        Me.NumericUpDown8.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDown8.TabIndex = 1
        Me.NumericUpDown8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDown9
        '
        Me.NumericUpDown9.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold)
        Me.NumericUpDown9.Location = New System.Drawing.Point(209, 16)
        Me.NumericUpDown9.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.NumericUpDown9.Name = "NumericUpDown9"
        Me.NumericUpDown9.Size = New System.Drawing.Size(60, 21)
        Me.NumericUpDown9.TabIndex = 0
        Me.NumericUpDown9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpRangeTVEpisode
        '
        Me.grpRangeTVEpisode.Controls.Add(Me.lblTVEpsMax)
        Me.grpRangeTVEpisode.Controls.Add(Me.lblTVEpsDef)
        Me.grpRangeTVEpisode.Controls.Add(Me.lblTVEpsMin)
        Me.grpRangeTVEpisode.Controls.Add(Me.numTVEpsMax)
        Me.grpRangeTVEpisode.Controls.Add(Me.numTVEpsDef)
        Me.grpRangeTVEpisode.Controls.Add(Me.numTVEpsMin)
        Me.grpRangeTVEpisode.Location = New System.Drawing.Point(349, 116)
        Me.grpRangeTVEpisode.Name = "grpRangeTVEpisode"
        Me.grpRangeTVEpisode.Size = New System.Drawing.Size(318, 104)
        Me.grpRangeTVEpisode.TabIndex = 0
        Me.grpRangeTVEpisode.TabStop = False
        Me.grpRangeTVEpisode.Text = " -: TV Series :: Episodes :- "
        '
        'lblTVEpsMax
        '
        Me.lblTVEpsMax.AutoSize = True
        Me.lblTVEpsMax.Location = New System.Drawing.Point(145, 76)
        Me.lblTVEpsMax.Name = "lblTVEpsMax"
        Me.lblTVEpsMax.Size = New System.Drawing.Size(58, 14)
        Me.lblTVEpsMax.TabIndex = 5
        Me.lblTVEpsMax.Text = "Maximum"
        Me.lblTVEpsMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTVEpsDef
        '
        Me.lblTVEpsDef.AutoSize = True
        Me.lblTVEpsDef.Location = New System.Drawing.Point(159, 48)
        Me.lblTVEpsDef.Name = "lblTVEpsDef"
        Me.lblTVEpsDef.Size = New System.Drawing.Size(44, 14)
        Me.lblTVEpsDef.TabIndex = 4
        Me.lblTVEpsDef.Text = "Default"
        Me.lblTVEpsDef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTVEpsMin
        '
        Me.lblTVEpsMin.AutoSize = True
        Me.lblTVEpsMin.Location = New System.Drawing.Point(148, 20)
        Me.lblTVEpsMin.Name = "lblTVEpsMin"
        Me.lblTVEpsMin.Size = New System.Drawing.Size(55, 14)
        Me.lblTVEpsMin.TabIndex = 3
        Me.lblTVEpsMin.Text = "Minimum"
        Me.lblTVEpsMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numTVEpsMax
        '
        Me.numTVEpsMax.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTVEpsMax.Location = New System.Drawing.Point(209, 72)
        Me.numTVEpsMax.Name = "numTVEpsMax"
        Me.numTVEpsMax.Size = New System.Drawing.Size(60, 21)
        Me.numTVEpsMax.TabIndex = 2
        Me.numTVEpsMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numTVEpsDef
        '
        Me.numTVEpsDef.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold)
        Me.numTVEpsDef.Location = New System.Drawing.Point(209, 44)
        Me.numTVEpsDef.Name = "numTVEpsDef"
        Me.numTVEpsDef.Size = New System.Drawing.Size(60, 21)
        Me.numTVEpsDef.TabIndex = 1
        Me.numTVEpsDef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numTVEpsMin
        '
        Me.numTVEpsMin.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold)
        Me.numTVEpsMin.Location = New System.Drawing.Point(209, 16)
        Me.numTVEpsMin.Name = "numTVEpsMin"
        Me.numTVEpsMin.Size = New System.Drawing.Size(60, 21)
        Me.numTVEpsMin.TabIndex = 0
        Me.numTVEpsMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpRangeTVSeasons
        '
        Me.grpRangeTVSeasons.Controls.Add(Me.lblTVSnsMax)
        Me.grpRangeTVSeasons.Controls.Add(Me.lblTVSnsDef)
        Me.grpRangeTVSeasons.Controls.Add(Me.lblTVSnsMin)
        Me.grpRangeTVSeasons.Controls.Add(Me.numTVSnsMax)
        Me.grpRangeTVSeasons.Controls.Add(Me.numTVSnsDef)
        Me.grpRangeTVSeasons.Controls.Add(Me.numTVSnsMin)
        Me.grpRangeTVSeasons.Location = New System.Drawing.Point(349, 6)
        Me.grpRangeTVSeasons.Name = "grpRangeTVSeasons"
        Me.grpRangeTVSeasons.Size = New System.Drawing.Size(318, 104)
        Me.grpRangeTVSeasons.TabIndex = 0
        Me.grpRangeTVSeasons.TabStop = False
        Me.grpRangeTVSeasons.Text = " -: TV Series :: Seasons :- "
        '
        'lblTVSnsMax
        '
        Me.lblTVSnsMax.AutoSize = True
        Me.lblTVSnsMax.Location = New System.Drawing.Point(145, 76)
        Me.lblTVSnsMax.Name = "lblTVSnsMax"
        Me.lblTVSnsMax.Size = New System.Drawing.Size(58, 14)
        Me.lblTVSnsMax.TabIndex = 5
        Me.lblTVSnsMax.Text = "Maximum"
        Me.lblTVSnsMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTVSnsDef
        '
        Me.lblTVSnsDef.AutoSize = True
        Me.lblTVSnsDef.Location = New System.Drawing.Point(159, 48)
        Me.lblTVSnsDef.Name = "lblTVSnsDef"
        Me.lblTVSnsDef.Size = New System.Drawing.Size(44, 14)
        Me.lblTVSnsDef.TabIndex = 4
        Me.lblTVSnsDef.Text = "Default"
        Me.lblTVSnsDef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTVSnsMin
        '
        Me.lblTVSnsMin.AutoSize = True
        Me.lblTVSnsMin.Location = New System.Drawing.Point(148, 20)
        Me.lblTVSnsMin.Name = "lblTVSnsMin"
        Me.lblTVSnsMin.Size = New System.Drawing.Size(55, 14)
        Me.lblTVSnsMin.TabIndex = 3
        Me.lblTVSnsMin.Text = "Minimum"
        Me.lblTVSnsMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numTVSnsMax
        '
        Me.numTVSnsMax.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numTVSnsMax.Location = New System.Drawing.Point(209, 72)
        Me.numTVSnsMax.Name = "numTVSnsMax"
        Me.numTVSnsMax.Size = New System.Drawing.Size(60, 21)
        Me.numTVSnsMax.TabIndex = 2
        Me.numTVSnsMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numTVSnsDef
        '
        Me.numTVSnsDef.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold)
        Me.numTVSnsDef.Location = New System.Drawing.Point(209, 44)
        Me.numTVSnsDef.Name = "numTVSnsDef"
        Me.numTVSnsDef.Size = New System.Drawing.Size(60, 21)
        Me.numTVSnsDef.TabIndex = 1
        Me.numTVSnsDef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'numTVSnsMin
        '
        Me.numTVSnsMin.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold)
        Me.numTVSnsMin.Location = New System.Drawing.Point(209, 16)
        Me.numTVSnsMin.Name = "numTVSnsMin"
        Me.numTVSnsMin.Size = New System.Drawing.Size(60, 21)
        Me.numTVSnsMin.TabIndex = 0
        Me.numTVSnsMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpRangeNDiscs
        '
        Me.grpRangeNDiscs.Controls.Add(Me.lblNDiscsMax)
        Me.grpRangeNDiscs.Controls.Add(Me.lblNDiscsDef)
        Me.grpRangeNDiscs.Controls.Add(Me.lblNDiscsMin)
        Me.grpRangeNDiscs.Controls.Add(Me.numNDiscsMax)
        Me.grpRangeNDiscs.Controls.Add(Me.numNDiscsDef)
        Me.grpRangeNDiscs.Controls.Add(Me.numNDiscsMin)
        Me.grpRangeNDiscs.Location = New System.Drawing.Point(15, 6)
        Me.grpRangeNDiscs.Name = "grpRangeNDiscs"
        Me.grpRangeNDiscs.Size = New System.Drawing.Size(318, 104)
        Me.grpRangeNDiscs.TabIndex = 0
        Me.grpRangeNDiscs.TabStop = False
        Me.grpRangeNDiscs.Text = " -: No. of Discs :- "
        '
        'lblNDiscsMax
        '
        Me.lblNDiscsMax.AutoSize = True
        Me.lblNDiscsMax.Location = New System.Drawing.Point(145, 76)
        Me.lblNDiscsMax.Name = "lblNDiscsMax"
        Me.lblNDiscsMax.Size = New System.Drawing.Size(58, 14)
        Me.lblNDiscsMax.TabIndex = 5
        Me.lblNDiscsMax.Text = "Maximum"
        Me.lblNDiscsMax.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNDiscsDef
        '
        Me.lblNDiscsDef.AutoSize = True
        Me.lblNDiscsDef.Location = New System.Drawing.Point(159, 48)
        Me.lblNDiscsDef.Name = "lblNDiscsDef"
        Me.lblNDiscsDef.Size = New System.Drawing.Size(44, 14)
        Me.lblNDiscsDef.TabIndex = 4
        Me.lblNDiscsDef.Text = "Default"
        Me.lblNDiscsDef.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblNDiscsMin
        '
        Me.lblNDiscsMin.AutoSize = True
        Me.lblNDiscsMin.Location = New System.Drawing.Point(148, 20)
        Me.lblNDiscsMin.Name = "lblNDiscsMin"
        Me.lblNDiscsMin.Size = New System.Drawing.Size(55, 14)
        Me.lblNDiscsMin.TabIndex = 3
        Me.lblNDiscsMin.Text = "Minimum"
        Me.lblNDiscsMin.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'numNDiscsMax
        '
        Me.numNDiscsMax.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.numNDiscsMax.Location = New System.Drawing.Point(209, 72)
        Me.numNDiscsMax.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numNDiscsMax.Name = "numNDiscsMax"
        Me.numNDiscsMax.Size = New System.Drawing.Size(60, 21)
        Me.numNDiscsMax.TabIndex = 2
        Me.numNDiscsMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tooltipSettings.SetToolTip(Me.numNDiscsMax, "Minimum: 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum: 20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relation: " & _
                "Min <= Def <= Max")
        '
        'numNDiscsDef
        '
        Me.numNDiscsDef.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold)
        Me.numNDiscsDef.Location = New System.Drawing.Point(209, 44)
        Me.numNDiscsDef.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numNDiscsDef.Name = "numNDiscsDef"
        Me.numNDiscsDef.Size = New System.Drawing.Size(60, 21)
        Me.numNDiscsDef.TabIndex = 1
        Me.numNDiscsDef.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tooltipSettings.SetToolTip(Me.numNDiscsDef, "Minimum: 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum: 20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relation: " & _
                "Min <= Def <= Max")
        '
        'numNDiscsMin
        '
        Me.numNDiscsMin.Font = New System.Drawing.Font("Georgia", 9.0!, System.Drawing.FontStyle.Bold)
        Me.numNDiscsMin.Location = New System.Drawing.Point(209, 16)
        Me.numNDiscsMin.Maximum = New Decimal(New Integer() {20, 0, 0, 0})
        Me.numNDiscsMin.Name = "numNDiscsMin"
        Me.numNDiscsMin.Size = New System.Drawing.Size(60, 21)
        Me.numNDiscsMin.TabIndex = 0
        Me.numNDiscsMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tooltipSettings.SetToolTip(Me.numNDiscsMin, "Minimum: 0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Maximum: 20" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Relation: " & _
                "Min <= Def <= Max")
        '
        'tabSQLs
        '
        Me.tabSQLs.Controls.Add(Me.TabControl2)
        Me.tabSQLs.Location = New System.Drawing.Point(4, 23)
        Me.tabSQLs.Name = "tabSQLs"
        Me.tabSQLs.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSQLs.Size = New System.Drawing.Size(680, 339)
        Me.tabSQLs.TabIndex = 4
        Me.tabSQLs.Text = "SQLs"
        Me.tabSQLs.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.tabSearchSQL)
        Me.TabControl2.Controls.Add(Me.tabSuggestionSQL)
        Me.TabControl2.Controls.Add(Me.tabWatchlistSQL)
        Me.TabControl2.Location = New System.Drawing.Point(6, 6)
        Me.TabControl2.Multiline = True
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(668, 327)
        Me.TabControl2.TabIndex = 3
        '
        'tabSearchSQL
        '
        Me.tabSearchSQL.Controls.Add(Me.btnFormatSearchSQL)
        Me.tabSearchSQL.Controls.Add(Me.rtbSearchSQL)
        Me.tabSearchSQL.Location = New System.Drawing.Point(4, 23)
        Me.tabSearchSQL.Name = "tabSearchSQL"
        Me.tabSearchSQL.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSearchSQL.Size = New System.Drawing.Size(660, 300)
        Me.tabSearchSQL.TabIndex = 0
        Me.tabSearchSQL.Text = "Search SQL"
        Me.tabSearchSQL.UseVisualStyleBackColor = True
        '
        'btnFormatSearchSQL
        '
        Me.btnFormatSearchSQL.ForeColor = System.Drawing.Color.Blue
        Me.btnFormatSearchSQL.Location = New System.Drawing.Point(6, 271)
        Me.btnFormatSearchSQL.Name = "btnFormatSearchSQL"
        Me.btnFormatSearchSQL.Size = New System.Drawing.Size(135, 23)
        Me.btnFormatSearchSQL.TabIndex = 3
        Me.btnFormatSearchSQL.Text = "&Format SQL"
        Me.btnFormatSearchSQL.UseVisualStyleBackColor = True
        '
        'rtbSearchSQL
        '
        Me.rtbSearchSQL.BackColor = System.Drawing.Color.White
        Me.rtbSearchSQL.Location = New System.Drawing.Point(6, 6)
        Me.rtbSearchSQL.Name = "rtbSearchSQL"
        Me.rtbSearchSQL.ReadOnly = True
        Me.rtbSearchSQL.Size = New System.Drawing.Size(648, 259)
        Me.rtbSearchSQL.TabIndex = 1
        Me.rtbSearchSQL.Text = ""
        '
        'tabSuggestionSQL
        '
        Me.tabSuggestionSQL.Controls.Add(Me.btnFormatSuggestionSQL)
        Me.tabSuggestionSQL.Controls.Add(Me.rtbSuggestionSQL)
        Me.tabSuggestionSQL.Location = New System.Drawing.Point(4, 23)
        Me.tabSuggestionSQL.Name = "tabSuggestionSQL"
        Me.tabSuggestionSQL.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSuggestionSQL.Size = New System.Drawing.Size(660, 300)
        Me.tabSuggestionSQL.TabIndex = 1
        Me.tabSuggestionSQL.Text = "Suggestion SQL"
        Me.tabSuggestionSQL.UseVisualStyleBackColor = True
        '
        'btnFormatSuggestionSQL
        '
        Me.btnFormatSuggestionSQL.ForeColor = System.Drawing.Color.Blue
        Me.btnFormatSuggestionSQL.Location = New System.Drawing.Point(6, 271)
        Me.btnFormatSuggestionSQL.Name = "btnFormatSuggestionSQL"
        Me.btnFormatSuggestionSQL.Size = New System.Drawing.Size(135, 23)
        Me.btnFormatSuggestionSQL.TabIndex = 4
        Me.btnFormatSuggestionSQL.Text = "&Format SQL"
        Me.btnFormatSuggestionSQL.UseVisualStyleBackColor = True
        '
        'rtbSuggestionSQL
        '
        Me.rtbSuggestionSQL.BackColor = System.Drawing.Color.White
        Me.rtbSuggestionSQL.Location = New System.Drawing.Point(6, 6)
        Me.rtbSuggestionSQL.Name = "rtbSuggestionSQL"
        Me.rtbSuggestionSQL.ReadOnly = True
        Me.rtbSuggestionSQL.Size = New System.Drawing.Size(648, 259)
        Me.rtbSuggestionSQL.TabIndex = 2
        Me.rtbSuggestionSQL.Text = ""
        '
        'tabWatchlistSQL
        '
        Me.tabWatchlistSQL.Controls.Add(Me.btnFormatWatchlistSQL)
        Me.tabWatchlistSQL.Controls.Add(Me.rtbWatchlistSQL)
        Me.tabWatchlistSQL.Location = New System.Drawing.Point(4, 23)
        Me.tabWatchlistSQL.Name = "tabWatchlistSQL"
        Me.tabWatchlistSQL.Padding = New System.Windows.Forms.Padding(3)
        Me.tabWatchlistSQL.Size = New System.Drawing.Size(660, 300)
        Me.tabWatchlistSQL.TabIndex = 2
        Me.tabWatchlistSQL.Text = "Watchlist SQL"
        Me.tabWatchlistSQL.UseVisualStyleBackColor = True
        '
        'btnFormatWatchlistSQL
        '
        Me.btnFormatWatchlistSQL.ForeColor = System.Drawing.Color.Blue
        Me.btnFormatWatchlistSQL.Location = New System.Drawing.Point(6, 271)
        Me.btnFormatWatchlistSQL.Name = "btnFormatWatchlistSQL"
        Me.btnFormatWatchlistSQL.Size = New System.Drawing.Size(135, 23)
        Me.btnFormatWatchlistSQL.TabIndex = 4
        Me.btnFormatWatchlistSQL.Text = "&Format SQL"
        Me.btnFormatWatchlistSQL.UseVisualStyleBackColor = True
        '
        'rtbWatchlistSQL
        '
        Me.rtbWatchlistSQL.BackColor = System.Drawing.Color.White
        Me.rtbWatchlistSQL.Location = New System.Drawing.Point(6, 6)
        Me.rtbWatchlistSQL.Name = "rtbWatchlistSQL"
        Me.rtbWatchlistSQL.ReadOnly = True
        Me.rtbWatchlistSQL.Size = New System.Drawing.Size(648, 259)
        Me.rtbWatchlistSQL.TabIndex = 3
        Me.rtbWatchlistSQL.Text = ""
        '
        'tabUsers
        '
        Me.tabUsers.Controls.Add(Me.Label2)
        Me.tabUsers.Location = New System.Drawing.Point(4, 23)
        Me.tabUsers.Name = "tabUsers"
        Me.tabUsers.Padding = New System.Windows.Forms.Padding(3)
        Me.tabUsers.Size = New System.Drawing.Size(680, 339)
        Me.tabUsers.TabIndex = 5
        Me.tabUsers.Text = "Users"
        Me.tabUsers.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(254, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(276, 14)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Default user in login, admin users, read-only users etc."
        '
        'tabSearch
        '
        Me.tabSearch.Controls.Add(Me.RadioButton1)
        Me.tabSearch.Location = New System.Drawing.Point(4, 23)
        Me.tabSearch.Name = "tabSearch"
        Me.tabSearch.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSearch.Size = New System.Drawing.Size(680, 339)
        Me.tabSearch.TabIndex = 6
        Me.tabSearch.Text = "Search"
        Me.tabSearch.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(219, 148)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(142, 18)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Search by View/SP etc.."
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'tabCustom
        '
        Me.tabCustom.Location = New System.Drawing.Point(4, 23)
        Me.tabCustom.Name = "tabCustom"
        Me.tabCustom.Padding = New System.Windows.Forms.Padding(3)
        Me.tabCustom.Size = New System.Drawing.Size(680, 339)
        Me.tabCustom.TabIndex = 7
        Me.tabCustom.Text = "Custom"
        Me.tabCustom.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnSave.Font = New System.Drawing.Font("Calibri", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btnSave.Location = New System.Drawing.Point(494, 375)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(86, 25)
        Me.btnSave.TabIndex = 1
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'btnDiscard
        '
        Me.btnDiscard.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnDiscard.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold)
        Me.btnDiscard.ForeColor = System.Drawing.Color.Red
        Me.btnDiscard.Location = New System.Drawing.Point(586, 375)
        Me.btnDiscard.Name = "btnDiscard"
        Me.btnDiscard.Size = New System.Drawing.Size(86, 25)
        Me.btnDiscard.TabIndex = 2
        Me.btnDiscard.Text = "&Discard"
        Me.btnDiscard.UseVisualStyleBackColor = True
        '
        'tooltipSettings
        '
        Me.tooltipSettings.ForeColor = System.Drawing.Color.Blue
        Me.tooltipSettings.IsBalloon = True
        Me.tooltipSettings.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.tooltipSettings.ToolTipTitle = "Info:"
        '
        'frmSettings
        '
        Me.AcceptButton = Me.btnSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(693, 407)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnDiscard)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.tabctrlSettings)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSettings"
        Me.ShowInTaskbar = False
        Me.Text = " .:: Settings ::. "
        Me.tabctrlSettings.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.tabClipboard.ResumeLayout(False)
        Me.grpClipboardCols.ResumeLayout(False)
        Me.grpClipboardCols.PerformLayout()
        Me.tabSuggestions.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.tabRangeDefaults.ResumeLayout(False)
        Me.grpRangeRuntime.ResumeLayout(False)
        Me.grpRangeRuntime.PerformLayout()
        CType(Me.numRuntimeMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRuntimeDef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRuntimeMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRangeRelYr.ResumeLayout(False)
        Me.grpRangeRelYr.PerformLayout()
        CType(Me.numRelYrMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRelYrDef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numRelYrMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRangeWatchlistCalendar.ResumeLayout(False)
        Me.grpRangeWatchlistCalendar.PerformLayout()
        CType(Me.NumericUpDown7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRangeTVEpisode.ResumeLayout(False)
        Me.grpRangeTVEpisode.PerformLayout()
        CType(Me.numTVEpsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTVEpsDef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTVEpsMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRangeTVSeasons.ResumeLayout(False)
        Me.grpRangeTVSeasons.PerformLayout()
        CType(Me.numTVSnsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTVSnsDef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTVSnsMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRangeNDiscs.ResumeLayout(False)
        Me.grpRangeNDiscs.PerformLayout()
        CType(Me.numNDiscsMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNDiscsDef, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numNDiscsMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSQLs.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.tabSearchSQL.ResumeLayout(False)
        Me.tabSuggestionSQL.ResumeLayout(False)
        Me.tabWatchlistSQL.ResumeLayout(False)
        Me.tabUsers.ResumeLayout(False)
        Me.tabUsers.PerformLayout()
        Me.tabSearch.ResumeLayout(False)
        Me.tabSearch.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tabctrlSettings As System.Windows.Forms.TabControl

    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage

    Friend WithEvents tabClipboard As System.Windows.Forms.TabPage

    Friend WithEvents btnSave As System.Windows.Forms.Button

    Friend WithEvents tabSuggestions As System.Windows.Forms.TabPage

    Friend WithEvents Panel1 As System.Windows.Forms.Panel

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox

    Friend WithEvents tabRangeDefaults As System.Windows.Forms.TabPage

    Friend WithEvents grpClipboardCols As System.Windows.Forms.GroupBox

    Friend WithEvents Label1 As System.Windows.Forms.Label

    Friend WithEvents chklstClipboardCols As System.Windows.Forms.CheckedListBox

    Friend WithEvents grpRangeNDiscs As System.Windows.Forms.GroupBox

    Friend WithEvents numNDiscsMin As System.Windows.Forms.NumericUpDown

    Friend WithEvents numNDiscsMax As System.Windows.Forms.NumericUpDown

    Friend WithEvents numNDiscsDef As System.Windows.Forms.NumericUpDown

    Friend WithEvents lblNDiscsMax As System.Windows.Forms.Label

    Friend WithEvents lblNDiscsDef As System.Windows.Forms.Label

    Friend WithEvents lblNDiscsMin As System.Windows.Forms.Label

    Friend WithEvents grpRangeRuntime As System.Windows.Forms.GroupBox

    Friend WithEvents lblRuntimeMax As System.Windows.Forms.Label

    Friend WithEvents lblRuntimeDef As System.Windows.Forms.Label

    Friend WithEvents lblRuntimeMin As System.Windows.Forms.Label

    Friend WithEvents numRuntimeMax As System.Windows.Forms.NumericUpDown

    Friend WithEvents numRuntimeDef As System.Windows.Forms.NumericUpDown

    Friend WithEvents numRuntimeMin As System.Windows.Forms.NumericUpDown

    Friend WithEvents grpRangeRelYr As System.Windows.Forms.GroupBox

    Friend WithEvents lblRelYrMax As System.Windows.Forms.Label

    Friend WithEvents lblRelYrDef As System.Windows.Forms.Label

    Friend WithEvents lblRelYrMin As System.Windows.Forms.Label

    Friend WithEvents numRelYrMax As System.Windows.Forms.NumericUpDown

    Friend WithEvents numRelYrDef As System.Windows.Forms.NumericUpDown

    Friend WithEvents numRelYrMin As System.Windows.Forms.NumericUpDown

    Friend WithEvents tabSQLs As System.Windows.Forms.TabPage

    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl

    Friend WithEvents tabSearchSQL As System.Windows.Forms.TabPage

    Friend WithEvents tabSuggestionSQL As System.Windows.Forms.TabPage

    Friend WithEvents tabWatchlistSQL As System.Windows.Forms.TabPage

    Friend WithEvents Button1 As System.Windows.Forms.Button

    Friend WithEvents rtbSearchSQL As System.Windows.Forms.RichTextBox

    Friend WithEvents rtbSuggestionSQL As System.Windows.Forms.RichTextBox

    Friend WithEvents rtbWatchlistSQL As System.Windows.Forms.RichTextBox

    Friend WithEvents btnDiscard As System.Windows.Forms.Button

    Friend WithEvents btnFormatSearchSQL As System.Windows.Forms.Button

    Friend WithEvents btnFormatSuggestionSQL As System.Windows.Forms.Button

    Friend WithEvents btnFormatWatchlistSQL As System.Windows.Forms.Button

    Friend WithEvents tooltipSettings As System.Windows.Forms.ToolTip
    Friend WithEvents tabUsers As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tabSearch As System.Windows.Forms.TabPage
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents grpRangeWatchlistCalendar As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown7 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown8 As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDown9 As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpRangeTVEpisode As System.Windows.Forms.GroupBox
    Friend WithEvents lblTVEpsMax As System.Windows.Forms.Label
    Friend WithEvents lblTVEpsDef As System.Windows.Forms.Label
    Friend WithEvents lblTVEpsMin As System.Windows.Forms.Label
    Friend WithEvents numTVEpsMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTVEpsDef As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTVEpsMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpRangeTVSeasons As System.Windows.Forms.GroupBox
    Friend WithEvents lblTVSnsMax As System.Windows.Forms.Label
    Friend WithEvents lblTVSnsDef As System.Windows.Forms.Label
    Friend WithEvents lblTVSnsMin As System.Windows.Forms.Label
    Friend WithEvents numTVSnsMax As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTVSnsDef As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTVSnsMin As System.Windows.Forms.NumericUpDown
    Friend WithEvents tabCustom As System.Windows.Forms.TabPage
End Class
