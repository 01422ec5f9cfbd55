' Declares the designer-generated half of a details form: the control fields, the disposal
' override and the per-record state the form carries. Controls are held in WithEvents fields, so
' any procedure of the class can bind their events with Handles clauses. Dispose releases the
' designer's component container before handing off to the base Form. The remaining fields hold
' the action mode, the entertainment type, a seen flag, a poster string, a key string and a
' settings table.
Imports BusinessLogicLayer
Imports UniversalLayer

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Friend NotInheritable Class frmDetails
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The disposing flag is False when the runtime finalizes the form, and managed objects
        ' must not be touched then. The Nothing check covers forms for which the designer created
        ' no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' This runs whether or not disposing is True, so the base Form always gets the chance to
        ' release its window handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a different control to one moves any
    ''' Handles-bound procedures over to the new instance.
    ''' </summary>
    Friend WithEvents cmbMedium As System.Windows.Forms.ComboBox
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents lblCollection As System.Windows.Forms.Label
    Friend WithEvents lblVolume As System.Windows.Forms.Label
    Friend WithEvents lblCondition As System.Windows.Forms.Label
    Friend WithEvents lblVCodec As System.Windows.Forms.Label
    Friend WithEvents lblMedium As System.Windows.Forms.Label
    Friend WithEvents lblDvdLayer As System.Windows.Forms.Label
    Friend WithEvents lblDvdRegion As System.Windows.Forms.Label
    Friend WithEvents lblColour As System.Windows.Forms.Label
    Friend WithEvents cmbVCodec As System.Windows.Forms.ComboBox
    Friend WithEvents cmbCollection As System.Windows.Forms.ComboBox
    Friend WithEvents cmbVolume As System.Windows.Forms.ComboBox
    Friend WithEvents btnClearVolume As System.Windows.Forms.Button
    Friend WithEvents btnAddVolume As System.Windows.Forms.Button
    Friend WithEvents btnClearCollection As System.Windows.Forms.Button
    Friend WithEvents btnAddCollection As System.Windows.Forms.Button
    Friend WithEvents lblNDiscs As System.Windows.Forms.Label
    Friend WithEvents numNDiscs As System.Windows.Forms.NumericUpDown
    Friend WithEvents browsePoster As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents txtLinkWiki As System.Windows.Forms.TextBox
    Friend WithEvents lblLinkWiki As System.Windows.Forms.Label
    Friend WithEvents btnClearStudio As System.Windows.Forms.Button
    Friend WithEvents btnClearClassification As System.Windows.Forms.Button
    Friend WithEvents btnClearLinkTrailer As System.Windows.Forms.Button
    Friend WithEvents btnClearLinkOfficial As System.Windows.Forms.Button
    Friend WithEvents btnClearLinkIMDb As System.Windows.Forms.Button
    Friend WithEvents btnClearLinkWiki As System.Windows.Forms.Button
    Friend WithEvents btnClearCondition As System.Windows.Forms.Button
    Friend WithEvents btnClearColour As System.Windows.Forms.Button
    Friend WithEvents btnClearVCodec As System.Windows.Forms.Button
    Friend WithEvents btnClearDvdRegion As System.Windows.Forms.Button
    Friend WithEvents btnClearDvdLayer As System.Windows.Forms.Button
    Friend WithEvents btnClearMedium As System.Windows.Forms.Button
    Friend WithEvents btnClearPlot As System.Windows.Forms.Button
    Friend WithEvents btnClearCast As System.Windows.Forms.Button
    Friend WithEvents btnClearNotes As System.Windows.Forms.Button
    Friend WithEvents lnkOfficial As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkIMDb As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkTrailer As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkWiki As System.Windows.Forms.LinkLabel
    Friend WithEvents txtLinkTrailer As System.Windows.Forms.TextBox
    Friend WithEvents btnReset As System.Windows.Forms.Button
    Friend WithEvents cmbDirector As System.Windows.Forms.ComboBox
    Friend WithEvents chkCopyTitle As System.Windows.Forms.CheckBox
    Friend WithEvents pnlTVSeries As System.Windows.Forms.Panel
    Friend WithEvents numEpisode As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSeason As System.Windows.Forms.NumericUpDown
    Friend WithEvents radEpisode As System.Windows.Forms.RadioButton
    Friend WithEvents radSeason As System.Windows.Forms.RadioButton
    Friend WithEvents cmbSeriesParent As System.Windows.Forms.ComboBox
    Friend WithEvents lblSeriesParent As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' The validator and the disposer are made with the form; they are not WithEvents, so no
    ''' Handles clause can bind to their events.
    ''' </summary>
    Private _BLRegex As New BLRegex
    ''' <summary>
    ''' Declared without New, unlike its neighbours, so it stays Nothing until something assigns it.
    ''' </summary>
    Private _BLException As BLException
    ''' <summary>
    ''' Field initializers run during construction, and reading Me.Handle creates the window handle
    ''' if it does not exist yet. So the handle exists from the moment the form is built, and the
    ''' disposer receives it then.
    ''' </summary>
    Private _BLDisposer As New BLDisposer(Me.Handle)

    ''' <summary>
    ''' Friend access lets any code in the same assembly set these before or after the form is
    ''' shown.
    ''' </summary>
    Friend iActionMode As eActionModes
    Friend iEntertainmentType As eEntertainmentType

    ''' <summary>
    ''' Public fields raise no change notification, so controls do not update on their own when
    ''' callers write to them.
    ''' </summary>
    Public bSeen As Boolean

    Public sPoster As String
    Public sMuveeDetailsPKey As String

    ''' <summary>
    ''' Holds Nothing until assigned, so any code reading it must run after it is filled.
    ''' </summary>
    Private dtSettingsMain As DataTable

End Class
