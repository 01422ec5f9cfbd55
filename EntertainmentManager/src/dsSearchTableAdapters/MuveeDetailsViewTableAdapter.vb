' Reads rows from the database view dbo.MuveeDetailsView into a typed
' dsSearch.MuveeDetailsViewDataTable and provides no insert, update or delete path. The
' SqlDataAdapter, the SqlConnection and the one-element command array are each built on first
' access through their properties, so construction does no database work. Fill and GetData both
' point the adapter's SelectCommand at command 0 and then let the adapter fill a table. Fill
' writes into a table the caller supplies and honours ClearBeforeFill, while GetData always
' returns a new table. Assigning Connection rebinds every command that already exists, so later
' fills run on the new connection.
Namespace dsSearchTableAdapters
''' <summary>
''' These attributes let designer tools list the class as a data component and treat Fill and
''' GetData as its default fill and select methods.
''' </summary>
<Global.System.ComponentModel.DataObjectAttribute(True)> _
<Global.System.ComponentModel.ToolboxItem(True)> _
<Global.System.ComponentModel.DesignerCategoryAttribute("code")> _
<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
<Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
<Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> _
Public Class MuveeDetailsViewTableAdapter
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' Stays Nothing until the Adapter property first runs InitAdapter; it holds the table mapping,
    ''' and its SelectCommand is reassigned on every Fill or GetData call.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

    ''' <summary>
    ''' Stays Nothing until the Connection getter builds it from settings or the setter supplies
    ''' one.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection

    ''' <summary>
    ''' Holds a single command at index 0, the unfiltered select, built lazily by
    ''' InitCommandCollection.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        ' Defaults to True so that Fill replaces a table's contents; when False, the adapter adds
        ' rows to those already present, refreshing rows whose primary key matches.
        Me.ClearBeforeFill = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter()
            End If
            Return Me._adapter
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
            Me._connection = value
            ' Reading Adapter here may run InitAdapter first; each command the adapter already has
            ' is moved to the new connection so it does not keep using the old one.
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            Dim i As Integer = 0
            ' Reading CommandCollection builds the array if needed; InitCommandCollection reads
            ' Me.Connection, which already returns value, so a freshly built command also ends up
            ' on the new connection.
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitAdapter()
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
        ' DataAdapter.Fill names its first result set "Table"; this mapping routes that result set
        ' to the dataset table MuveeDetailsView.
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "MuveeDetailsView"
        ' Source and dataset column names are identical, so the mappings rename nothing; they must
        ' stay in step with the select list in InitCommandCollection.
        tableMapping.ColumnMappings.Add("PKey", "PKey")
        tableMapping.ColumnMappings.Add("StagePKey", "StagePKey")
        tableMapping.ColumnMappings.Add("SerialNo", "SerialNo")
        tableMapping.ColumnMappings.Add("tmpLoaned", "tmpLoaned")
        tableMapping.ColumnMappings.Add("Title", "Title")
        tableMapping.ColumnMappings.Add("AlternateTitle", "AlternateTitle")
        tableMapping.ColumnMappings.Add("ID", "ID")
        tableMapping.ColumnMappings.Add("tmpSeen", "tmpSeen")
        tableMapping.ColumnMappings.Add("Seen", "Seen")
        tableMapping.ColumnMappings.Add("Rating", "Rating")
        tableMapping.ColumnMappings.Add("MyRating", "MyRating")
        tableMapping.ColumnMappings.Add("tmpDirector", "tmpDirector")
        tableMapping.ColumnMappings.Add("Director", "Director")
        tableMapping.ColumnMappings.Add("Volume", "Volume")
        tableMapping.ColumnMappings.Add("Genre", "Genre")
        tableMapping.ColumnMappings.Add("Year", "Year")
        tableMapping.ColumnMappings.Add("Studio", "Studio")
        tableMapping.ColumnMappings.Add("Collection", "Collection")
        tableMapping.ColumnMappings.Add("Cast", "Cast")
        tableMapping.ColumnMappings.Add("Plot", "Plot")
        tableMapping.ColumnMappings.Add("Notes", "Notes")
        tableMapping.ColumnMappings.Add("Country", "Country")
        tableMapping.ColumnMappings.Add("Poster", "Poster")
        tableMapping.ColumnMappings.Add("PosterLocation", "PosterLocation")
        tableMapping.ColumnMappings.Add("Classification", "Classification")
        tableMapping.ColumnMappings.Add("nDiscs", "nDiscs")
        tableMapping.ColumnMappings.Add("RunTime", "RunTime")
        tableMapping.ColumnMappings.Add("Layer", "Layer")
        tableMapping.ColumnMappings.Add("Colour", "Colour")
        tableMapping.ColumnMappings.Add("Region", "Region")
        tableMapping.ColumnMappings.Add("Medium", "Medium")
        tableMapping.ColumnMappings.Add("VCodec", "VCodec")
        tableMapping.ColumnMappings.Add("ACodec", "ACodec")
        tableMapping.ColumnMappings.Add("Condition", "Condition")
        tableMapping.ColumnMappings.Add("IMDbLink", "IMDbLink")
        tableMapping.ColumnMappings.Add("IMDbTrailerLink", "IMDbTrailerLink")
        tableMapping.ColumnMappings.Add("OfficialSite", "OfficialSite")
        tableMapping.ColumnMappings.Add("WikipediaLink", "WikipediaLink")
        tableMapping.ColumnMappings.Add("MyReviews", "MyReviews")
        tableMapping.ColumnMappings.Add("Status", "Status")
        tableMapping.ColumnMappings.Add("VolumeMainPKey", "VolumeMainPKey")
        tableMapping.ColumnMappings.Add("CollectionMainPKey", "CollectionMainPKey")
        tableMapping.ColumnMappings.Add("LayerMainPKey", "LayerMainPKey")
        tableMapping.ColumnMappings.Add("ColourMainPKey", "ColourMainPKey")
        tableMapping.ColumnMappings.Add("RegionMainPKey", "RegionMainPKey")
        tableMapping.ColumnMappings.Add("MediumMainPKey", "MediumMainPKey")
        tableMapping.ColumnMappings.Add("VCodecMainPKey", "VCodecMainPKey")
        tableMapping.ColumnMappings.Add("ACodecMainPKey", "ACodecMainPKey")
        tableMapping.ColumnMappings.Add("CondMainPKey", "CondMainPKey")
        tableMapping.ColumnMappings.Add("RelDirectorPKey", "RelDirectorPKey")
        ' Registering the mapping is what links the query's result set to the typed table's
        ' columns.
        Me._adapter.TableMappings.Add(tableMapping)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection
        ' The connection string comes from the application setting constrMovieMgr; the connection
        ' is not opened here, since SqlDataAdapter.Fill opens a closed connection itself and
        ' closes it again afterwards.
        Me._connection.ConnectionString = My.MySettings.Default.constrMovieMgr
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub InitCommandCollection()
        ' In Visual Basic the (0) is the upper bound, so the array has exactly one slot.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
        Me._commandCollection(0).Connection = Me.Connection
        ' Selects the view's columns with no WHERE and no ORDER BY, so every row is returned in an
        ' order the server chooses.
        Me._commandCollection(0).CommandText = "SELECT PKey, StagePKey, SerialNo, tmpLoaned, Title, AlternateTitle, ID, tmpSeen, Se"& _ 
"en, Rating, MyRating, tmpDirector, Director, Volume, Genre, Year, Studio, Collecti"& _ 
"on, Cast, Plot, Notes, Country, Poster, PosterLocation, Classification, nDiscs, R"& _ 
"unTime, Layer, Colour, Region, Medium, VCodec, ACodec, Condition, IMDbLink, IMDbT"& _ 
"railerLink, OfficialSite, WikipediaLink, MyReviews, Status, VolumeMainPKey, Collec"& _ 
"tionMainPKey, LayerMainPKey, ColourMainPKey, RegionMainPKey, MediumMainPKey, VCode"& _ 
"cMainPKey, ACodecMainPKey, CondMainPKey, RelDirectorPKey FROM dbo.MuveeDetailsVie"& _ 
"w"
        ' Text means the CommandText is sent as a SQL statement rather than as a stored procedure
        ' name.
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Overloads Overridable Function Fill(ByVal dataTable As dsSearch.MuveeDetailsViewDataTable) As Integer
        ' The select command is assigned on each call, so Fill works whichever method used the
        ' adapter last.
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        If (Me.ClearBeforeFill = True) Then
            ' Example: if the view has 3 rows and the table holds 5 older rows, clearing first
            ' leaves exactly 3 rows; without clearing, the result depends on whether the typed
            ' table has a primary key.
            dataTable.Clear
        End If
        ' SqlDataAdapter.Fill returns the number of rows it added or refreshed, which is 3 in the
        ' example above.
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    <Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
    <Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Overloads Overridable Function GetData() As dsSearch.MuveeDetailsViewDataTable
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        ' A new, empty table is filled, so ClearBeforeFill has no effect on GetData.
        Dim dataTable As dsSearch.MuveeDetailsViewDataTable = New dsSearch.MuveeDetailsViewDataTable
        ' The row count returned by Fill is discarded here; callers can use the returned table's
        ' Rows.Count instead.
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
End Class
End Namespace
