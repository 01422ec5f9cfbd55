Imports BusinessLogicLayer
Imports UniversalLayer

Partial Public NotInheritable Class frmEntertainmentMgr
    Inherits System.Windows.Forms.Form

#Region " Properties "
    ''' <summary>Stores the name of the table that holds suggested videos for each user.</summary> 
    Public Shared tblSuggestions As String
    ''' <summary>Stores the name of the table that holds watched videos for each user.</summary> 
    Public Shared tblWatchlist As String
    ''' <summary>Stores the time the form was launched. 
    ''' A DateAdd function can be used to insert days to retrieve "Today's" date + X days</summary> 
    Public Shared tAppLaunchTime As Date = Now
    ''' <summary>Stores the user defined settings and software defaults as DataTable. UserId column stores UserId
    '''  (like Me.tOptionsMain(dbMoviesMgr.ColId), currentRow(dbMoviesMgr.ColId)). 
    ''' Default contains rows with UserId = 0.</summary>
    ''' <remarks>
    ''' <para>For options which do not exist in the new version (ofter overwriting the old program) 
    ''' the default option is read from this global database table and stored into the user's
    '''  records, this variable is never updated on a per-user basis.</para>
    ''' <para>To store a value: You can also store an empty string, but not a null.</para>
    ''' <para>To read: <code>strVariableName = dtSettingsMain.rows(0).item("settingValue").toString()</code></para>
    ''' </remarks>
    Public Shared dtSettingsMain As DataTable
    ''' <summary>
    ''' See initialForm.sConnectionString for details.
    ''' </summary>
    ''' <remarks>
    ''' Connection string to the access database:
    '''   -Jet 4.0 OLE DB provider
    '''   -Password protected
    '''   -Uses My.Settings to read the encrypted psswd
    ''' </remarks>
    Public Shared sConnectionString As String = My.Settings.constrMovieMgr
    ''' <summary>
    ''' Stores the path of the software (taken from initialForm.sApplicationPath).
    ''' Sample path: C:\Path\To\My\Software
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared sApplicationPath As String = _
            System.Windows.Forms.Application.StartupPath.TrimEnd("\"c)
    Private Shared sTablePrefixDB As String
    ''' <summary>
    ''' Stores the application path (to be used for checking filelists)
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared sCorePath As String

    ''' <summary>
    ''' Stores the path on the network, not sure if i actually use this. Probably for RecentFiles
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared sCoreRoot As String

    ' form-wide variables for BindingSource and BindingContext pointers
    '''<summary>Search results table which is selected with a mouseclick and displayed on the Properties page.</summary>
    Private WithEvents MuveeDetailsViewBindingSource As BindingSource
    Private WithEvents tmrNow As System.Windows.Forms.Timer
    '''<summary>Search results table from the DB.</summary>
    Private WithEvents DsSearchBindingSource As BindingSource
    Private WithEvents MuveeDetailsViewTableAdapter As dsSearchTableAdapters.MuveeDetailsViewTableAdapter
#End Region


#Region " Form Handlers "
    ''' <summary>Initialize the instance of the Entertainment Manager form.</summary>
    ''' <remarks>
    ''' <item>InitializeComponent() reads the layout of the form, 
    ''' you can move around elements in the rectangular black spaces (in Design mode),
    ''' bracing yourself that it will be undone after each compile. 
    ''' "Don't Blink and Try to Undo".</item>
    ''' </remarks>
    Public Sub New()
        Dim frmSplash As frmSplash
        Try
            ' The splash is shown modally before InitializeComponent, so its loading work finishes
            ' before any control of this form exists. ShowDialog(Me) can use this form as owner
            ' because the _BLDisposer field initializer has already created the window handle.
            frmSplash = New frmSplash(Me.dtSettingsMain)
            frmSplash.ShowDialog(Me)

        Catch ex As Exception
            MessageBox.Show( _
                "Error: " & ex.Message & vbCrLf & vbCrLf & _
                "Details:" & vbCrLf & ex.ToString, _
                "Error: frmEntertainmentMgr.New", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            ' A splash failure is reported with False as the last argument, and construction
            ' continues to InitializeComponent. A failure while filling suggested results below
            ' passes True and is followed by End.
            BLException.ThrowBLException(ex, _
                "EntertainmentManager.frmEntertainmentMgr.New", False)
        Finally
            If frmSplash IsNot Nothing Then frmSplash.Dispose()
            frmSplash = Nothing
            ' This runs whether or not the splash succeeded, so the disposer is released here on
            ' both paths.
            _BLDisposer.Dispose()
        End Try

        InitializeComponent()

        Dim objGUI As GUIPopulator
        Try
            ' This must come after InitializeComponent, because the populator fills controls that
            ' only exist from that point on.
            objGUI = New GUIPopulator(Me)
            objGUI.DisplaySuggestedResults(Me, False)

        Catch ex As Exception
            MessageBox.Show( _
                "Error: " & ex.Message & vbCrLf & vbCrLf & _
                "Details:" & vbCrLf & ex.ToString, _
                "Error: frmEntertainmentMgr.New", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            ' The End after this call stops the process, so the main window is never shown without
            ' its suggested results.
            BLException.ThrowBLException(ex, _
                "EntertainmentManager.frmEntertainmentMgr.New", True)
            End
        Finally
            objGUI = Nothing
        End Try

    End Sub ' (function) New()

    Dim bShowSearchbar As Boolean = True
    ''' <summary>
    ''' Field initializers run before the constructor body, so reading Me.Handle here creates the
    ''' window handle before InitializeComponent and before the splash is shown. The same
    ''' _BLDisposer is disposed after the splash and again when the form closes.
    ''' </summary>
    Dim _BLDisposer As New BLDisposer(Me.Handle)
    ''' <summary>
    ''' This is Shared, so all instances of this form read and write one options table.
    ''' </summary>
    Public Shared tOptionsMain As DataTable

    Friend sSearchSQL As String = ""
    ''' <summary>
    ''' The suggestion and watchlist SQL start as a single space, while the search SQL starts empty.
    ''' Code that tests these for emptiness sees the two kinds differently.
    ''' </summary>
    Friend sSuggestionSQL As String = " "
    Friend sWatchlistSQL As String = " "

    Private WithEvents DsWatchlistBindingSource As BindingSource
    Private WithEvents dsWatchlist As dsWatchlist

    ''' <summary>
    ''' This releases the business-layer disposer that was created with the form's handle before the
    ''' form is torn down.
    ''' </summary>
    Private Sub frmEntMgr_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        System.Windows.Forms.MessageBox.Show("Write SETTINGS to DB in frmEntertainmentMgr.frmEntMgr_FormClosing(sender, e)", "TIP")

        _BLDisposer.Dispose()
        GC.Collect()

    End Sub

    Private Sub frmEntMgr_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim objGUI As GUIPopulator
        Try
            ' Load form (and pass default connection string)
            objGUI = New GUIPopulator(Me)
            ' InitializeFormMain runs first. The clock timer and the status text are only set up
            ' once initialization has succeeded.
            objGUI.InitializeFormMain(Me)
            ' The timer stays disabled until this point, so it never ticks while the form is still
            ' loading.
            Me.tmrNow.Enabled = True
            Me.statusAppName.Text = System.Windows.Forms.Application.ProductName
            Me.srchKeyword.Focus()

        Catch ex As Exception
            ' In Load the error is passed on before the message box, the reverse of the order in
            ' New. Both handlers end with End.
            BLException.ThrowBLException(ex, _
                "EntertainmentManager.frmEntertainmentMgr.frmEntMgr_Load", True)
            MessageBox.Show( _
                "Error: " & ex.Message & vbCrLf & vbCrLf & _
                "Details:" & vbCrLf & ex.ToString, _
                "Error: frmEntertainmentMgr.frmEntMgr_Load", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            End
        Finally
            objGUI = Nothing
        End Try
    End Sub

    Private Sub frmEntMgr_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Try
            ' Any resize other than minimizing forces the window back to maximized, so restoring
            ' from the taskbar also maximizes it. Setting the same state again raises no further
            ' Resize, so this does not recurse.
            If Me.WindowState <> FormWindowState.Minimized Then
                Me.WindowState = FormWindowState.Maximized
            End If
        Catch ex As Exception
            BLException.ThrowBLException(ex, _
                "EntertainmentManager.frmEntertainmentMgr.frmEntMgr_Resize", True)
            Exit Sub
        End Try
    End Sub
#End Region

#Region "DB Filters and Binds"

#End Region

End Class ' /frmEntertainmentMgr
