Partial Class frmEntertainmentMgr
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuStripMain As MenuStrip
    'Actions
    Friend WithEvents mnuFile As ToolStripMenuItem
    Friend WithEvents mnuNew As ToolStripMenuItem
    Friend WithEvents sepFile0 As ToolStripSeparator
    Friend WithEvents mnuUpdate As ToolStripMenuItem
    Friend WithEvents mnuSave As ToolStripMenuItem
    Friend WithEvents mnuDelete As ToolStripMenuItem
    Friend WithEvents sepFile1 As ToolStripSeparator
    Friend WithEvents mnuExit As ToolStripMenuItem

    Friend WithEvents mnuEdit As ToolStripMenuItem
    Friend WithEvents mnuUndo As ToolStripMenuItem
    Friend WithEvents mnuRedo As ToolStripMenuItem
    Friend WithEvents sepEdit0 As ToolStripSeparator
    Friend WithEvents mnuCut As ToolStripMenuItem
    Friend WithEvents mnuCopy As ToolStripMenuItem
    Friend WithEvents mnuPaste As ToolStripMenuItem
    'Views
    Friend WithEvents mnuView As ToolStripMenuItem
    Friend WithEvents mnuLoans As ToolStripMenuItem
    Friend WithEvents mnuPeople As ToolStripMenuItem

    Friend WithEvents mnuTools As ToolStripMenuItem
    Friend WithEvents mnuOptions As ToolStripMenuItem
    Friend WithEvents mnuPosters As ToolStripMenuItem

    Friend WithEvents mnuDebug As ToolStripMenuItem

    'Help
    Friend WithEvents mnuHelp As ToolStripMenuItem
    Friend WithEvents mnuAuthor As ToolStripMenuItem
    Friend WithEvents mnuGoogle As ToolStripMenuItem
    Friend WithEvents mnuFacebook As ToolStripMenuItem
    Friend WithEvents mnuTwitter As ToolStripMenuItem
    Friend WithEvents sepAuthor0 As ToolStripSeparator
    Friend WithEvents mnuCorporate As ToolStripMenuItem
    Friend WithEvents mnuGMail As ToolStripMenuItem
    Friend WithEvents sepHelp0 As ToolStripSeparator
    Friend WithEvents mnuAbout As ToolStripMenuItem

    Friend WithEvents statusMain As StatusStrip
    Friend WithEvents statusAppName As ToolStripStatusLabel
    Friend WithEvents statusNow As ToolStripStatusLabel
    Friend WithEvents tabctrlMain As TabControl
    Friend WithEvents tabCast As TabPage
    Friend WithEvents tabVolume As TabPage
    Friend WithEvents grpCollection As GroupBox
    Friend WithEvents grpVolume As GroupBox
    Friend WithEvents tabNotes As TabPage
    Friend WithEvents txtNotes As TextBox
    Friend WithEvents pnlDetails As Panel
    Friend WithEvents picSeenUnseen As PictureBox
    Friend WithEvents lblAltTitle As Label
    Friend WithEvents picRatingIMDb As PictureBox
    Friend WithEvents lblRatingIMDb As Label
    Friend WithEvents picRatingCustom As PictureBox
    Friend WithEvents lblRateCustom As Label
    Friend WithEvents lblRateIMDb As Label
    Friend WithEvents lblRatingCustom As Label
    Friend WithEvents lblDirector As Label
    Friend WithEvents txtCountry As TextBox
    Friend WithEvents lblCountry As Label
    Friend WithEvents txtStudio As TextBox
    Friend WithEvents lblStudio As Label
    Friend WithEvents txtGenre As TextBox
    Friend WithEvents txtDvdLayer As TextBox
    Friend WithEvents lblDvdLayer As Label
    Friend WithEvents txtDvdRegion As TextBox
    Friend WithEvents lblDvdRegion As Label
    Friend WithEvents txtColour As TextBox
    Friend WithEvents lblColour As Label
    Friend WithEvents txtClassification As TextBox
    Friend WithEvents lblClassification As Label
    Friend WithEvents txtCondition As TextBox
End Class
