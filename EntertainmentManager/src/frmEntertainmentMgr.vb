' Declares the state of a Windows Forms window for browsing a catalogue. It declares the controls
' for record details, a search tool strip, a results grid with typed columns, link, loan and
' watchlist tabs, and file, export, import, admin and debug menus. It also declares two typed
' datasets, two DataTable slots and a few search and timer values. Every control is a Friend
' WithEvents field, so any Handles clause on it stays bound when the field is reassigned, and code
' anywhere in the same assembly can reach it. No method is declared here, so nothing fixes an
' order of calls. The DesignerGenerated attribute marks the class as designer-managed, so visual
' layout edits are expected to rewrite these declarations.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class frmEntertainmentMgr
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Standard holder for non-visual components so they can be disposed together with the form.
    ''' Being Private, it is the one member here that other classes cannot reach.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Declaring a control WithEvents makes VB wrap the field in a property. Assigning a new
    ''' instance detaches Handles-bound handlers from the old object and attaches them to the new
    ''' one, and assigning Nothing leaves them attached to nothing.
    ''' </summary>
    Friend WithEvents lblCondition As System.Windows.Forms.Label
    Friend WithEvents txtVCodec As System.Windows.Forms.TextBox
    Friend WithEvents lblVCodec As System.Windows.Forms.Label
    Friend WithEvents txtMedium As System.Windows.Forms.TextBox
    Friend WithEvents lblMedium As System.Windows.Forms.Label
    ''' <summary>
    ''' The search items below are ToolStripLabel, ToolStripComboBox, ToolStripTextBox and
    ''' ToolStripSeparator objects. Such items cannot sit on a form directly and need a
    ''' ToolStrip-derived host like this one to be shown.
    ''' </summary>
    Friend WithEvents mnuStripSearch As System.Windows.Forms.ToolStrip
    Friend WithEvents lblGenre As System.Windows.Forms.Label
    Friend WithEvents txtDirector As System.Windows.Forms.TextBox
    Friend WithEvents txtNumber As System.Windows.Forms.TextBox
    Friend WithEvents lblNumber As System.Windows.Forms.Label
    Friend WithEvents txtReleaseYear As System.Windows.Forms.TextBox
    Friend WithEvents lblReleaseYear As System.Windows.Forms.Label
    Friend WithEvents txtRuntime As System.Windows.Forms.TextBox
    Friend WithEvents lblRuntime As System.Windows.Forms.Label
    Friend WithEvents txtTitle As System.Windows.Forms.TextBox
    Friend WithEvents lblSrchCategory As System.Windows.Forms.ToolStripLabel
    ''' <summary>
    ''' A ToolStripComboBox wraps an ordinary ComboBox. Item lists and selection are reached through
    ''' its Items, SelectedItem and ComboBox members rather than through the tool strip.
    ''' </summary>
    Friend WithEvents srchCategory As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents srchComparator As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblSrchCollection As System.Windows.Forms.ToolStripLabel
    Friend WithEvents srchCollection As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblSrchVolume As System.Windows.Forms.ToolStripLabel
    Friend WithEvents srchVolume As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lblSrchLoaned As System.Windows.Forms.ToolStripLabel
    Friend WithEvents srchLoaned As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents picPosterPreview As System.Windows.Forms.PictureBox
    Friend WithEvents mnuAllowSearch As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepFile2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuImport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExpPDF As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExpXML As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExpMSWord As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExpMSExcel As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuExpCSV As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Though prefixed like a button, this is a ToolStripLabel. It still raises Click, but it shows
    ''' no pressed state and takes no keyboard focus the way a ToolStripButton would.
    ''' </summary>
    Friend WithEvents btnSearchMuvee As System.Windows.Forms.ToolStripLabel
    Friend WithEvents tabPlot As System.Windows.Forms.TabPage
    Friend WithEvents tabLinks As System.Windows.Forms.TabPage
    Friend WithEvents tabLoans As System.Windows.Forms.TabPage
    Friend WithEvents grdMuvee As System.Windows.Forms.DataGridView
    Friend WithEvents grpWiki As System.Windows.Forms.GroupBox
    Friend WithEvents grpOfficial As System.Windows.Forms.GroupBox
    Friend WithEvents grpIMDb As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents grpTrailer As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A LinkLabel only raises LinkClicked when its link text is clicked. Opening any address is
    ''' left entirely to the handler.
    ''' </summary>
    Friend WithEvents lnkTrailer As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkWiki As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkOfficial As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkIMDb As System.Windows.Forms.LinkLabel
    Friend WithEvents lblCollection As System.Windows.Forms.Label
    Friend WithEvents btnCollection As System.Windows.Forms.Button
    Friend WithEvents lblVolume As System.Windows.Forms.Label
    Friend WithEvents btnVolume As System.Windows.Forms.Button
    ''' <summary>
    ''' Like statusSearchMode, a ToolStripStatusLabel appears only inside a StatusStrip. Its Text is
    ''' the only thing it displays.
    ''' </summary>
    Friend WithEvents statusCount As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' A ContextMenuStrip appears only when a control's ContextMenuStrip property points at it or
    ''' when Show is called. The cmnu items are its candidate entries.
    ''' </summary>
    Friend WithEvents cmnuMuvee As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents cmnuNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuSeenUnseen As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuChangePoster As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtPlot As System.Windows.Forms.TextBox
    Friend WithEvents txtCast As System.Windows.Forms.TextBox
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIMDbWatchlist As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuImportIMDbWatchlist As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents cmnuClipboardCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuClear As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSelectAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cmnuUpdate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNewMuvee As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNewTVSeries As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNewSeason As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuNewEpisode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PeopleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClipboardCopy As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnClearFilters As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuToggleMuveesTVSeries As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToggleMuvees As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuToggleTVSeries As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents statusSearchMode As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tabWatchlist As System.Windows.Forms.TabPage
    Friend WithEvents btnWatchlistAdd As System.Windows.Forms.Button
    Friend WithEvents gridWatchlist As System.Windows.Forms.DataGridView
    Friend WithEvents btnWatchlistToday As System.Windows.Forms.Button
    Friend WithEvents txtPreviewPKey As System.Windows.Forms.TextBox
    Friend WithEvents cmnuWatchlistAdd As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Text box columns store any object as the cell value and display its formatted string. Date
    ''' values typed into these cells stay strings unless the handler converts them.
    ''' </summary>
    Friend WithEvents colEntertainmentPKey As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDateWatched As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colDateAdded As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents mnuViewWatchlist As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AllMuveesTVSeriesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AllToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnseenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents srchKeyword As System.Windows.Forms.ToolStripTextBox
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, only while Enabled is True. Its handler
    ''' may therefore update controls such as lstSuggestions directly without invoking across
    ''' threads.
    ''' </summary>
    Friend WithEvents tmrSuggestion As System.Windows.Forms.Timer
    Friend WithEvents lstSuggestions As System.Windows.Forms.ListBox
    Friend WithEvents mnuCopySearchSQL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCopySuggestionSQL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCopyWatchlistSQL As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuShowDebug As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents sepDebug1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pnlHideControls As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents mnuAdmin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuApprovals As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuApprovalsAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuApprovalsPending As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuApprovalsRejected As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUserMgmt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUserMgmtAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuUserMgmtAdmin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUserMgmtDebugger As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUserMgmtOthers As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRoleMgmt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRoleMgmtAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRoleMgmtReadOnly As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRoleMgmtReadWrite As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem24 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuUserMgmtAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUserMgmtRemove As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuUserMgmtReset As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A MonthCalendar lets the user select a date range, not just one day. Code wanting a single
    ''' date has to read SelectionStart or SelectionEnd.
    ''' </summary>
    Friend WithEvents calWatchlistToday As System.Windows.Forms.MonthCalendar
    ''' <summary>
    ''' The column types fix how cells behave. A check box column holds Boolean, or tri-state values
    ''' when ThreeState is set, and an image column expects an Image or byte data. A link column
    ''' only raises CellContentClick and does not open anything on its own.
    ''' </summary>
    Friend WithEvents colPKey As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSerialNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colTitle As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colSeen As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents colPoster As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents colIMDbLink As System.Windows.Forms.DataGridViewLinkColumn
    ''' <summary>
    ''' One ToolTip component serves many controls. Each control's text is registered with
    ''' SetToolTip, so it is not a property of the controls themselves.
    ''' </summary>
    Friend WithEvents tooltipMain As System.Windows.Forms.ToolTip
    Friend WithEvents mnuSearchSelected As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuWatchlistAdd As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' dsSearch and dsMuvee are typed DataSet classes from the project namespace. Their tables and
    ''' column names are fixed by those classes, not by this form.
    ''' </summary>
    Friend WithEvents dsSearch As EntertainmentManager.dsSearch
    Friend WithEvents dsMuvee As EntertainmentManager.dsMuvee
    Friend WithEvents mnuShowError As System.Windows.Forms.ToolStripMenuItem

    '####################################################################################################
    ' D A T A S E T   P L A C E H O L D E R S
    '
    Friend dtSearch As DataTable
    ''' <summary>
    ''' Like dtSearch above, this DataTable starts as Nothing. Reading its Rows or Columns before
    ''' something assigns a table raises a NullReferenceException.
    ''' </summary>
    Friend dtRecordDetails As DataTable
    '
    ' S E A R C H	F O R M	V A R I A B L E S
    '
    Friend sCategory As String
    ''' <summary>
    ''' Like sCategory, this string starts as Nothing. In VB, Nothing compares equal to an empty
    ''' string with =, but calling a method on it such as Trim throws.
    ''' </summary>
    Friend sCondition As String
    ''' <summary>
    ''' An enum field defaults to the underlying value 0 until assigned, and that value need not
    ''' match any named member of eEntertainmentType.
    ''' </summary>
    Friend iEntertainmentType As UniversalLayer.eEntertainmentType
    ''' <summary>
    ''' Public rather than Friend, so code outside this assembly can also read and change it. It
    ''' starts at 0.
    ''' </summary>
    Public iTimerCounter As Integer       'Game Over Timer current count
    ''' <summary>
    ''' Also Public and 0 by default. It holds whatever limit is assigned, and nothing here keeps it
    ''' at or above iTimerCounter.
    ''' </summary>
    Public iTimerMax As Integer           'Game Over Timer Time Limit (qty of seconds)

    '---- MODULE-LEVEL CONSTANTS

End Class
