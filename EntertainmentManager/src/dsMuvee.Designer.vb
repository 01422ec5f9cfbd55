'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsMuvee"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Public Class dsMuvee
    Inherits Global.System.Data.DataSet
    
    Private tableMuveeDetailsView As MuveeDetailsViewDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("MuveeDetailsView")) Is Nothing) Then
                MyBase.Tables.Add(New MuveeDetailsViewDataTable(ds.Tables("MuveeDetailsView")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MuveeDetailsView() As MuveeDetailsViewDataTable
        Get
            Return Me.tableMuveeDetailsView
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsMuvee = CType(MyBase.Clone,dsMuvee)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("MuveeDetailsView")) Is Nothing) Then
                MyBase.Tables.Add(New MuveeDetailsViewDataTable(ds.Tables("MuveeDetailsView")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableMuveeDetailsView = CType(MyBase.Tables("MuveeDetailsView"),MuveeDetailsViewDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMuveeDetailsView) Is Nothing) Then
                Me.tableMuveeDetailsView.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "dsMuvee"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsMuvee.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableMuveeDetailsView = New MuveeDetailsViewDataTable()
        MyBase.Tables.Add(Me.tableMuveeDetailsView)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMuveeDetailsView() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsMuvee = New dsMuvee()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
    Public Delegate Sub MuveeDetailsViewRowChangeEventHandler(ByVal sender As Object, ByVal e As MuveeDetailsViewRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class MuveeDetailsViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnPKey As Global.System.Data.DataColumn
        
        Private columnStagePKey As Global.System.Data.DataColumn
        
        Private columnSerialNo As Global.System.Data.DataColumn
        
        Private columntmpLoaned As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnAlternateTitle As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columntmpSeen As Global.System.Data.DataColumn
        
        Private columnSeen As Global.System.Data.DataColumn
        
        Private columnRating As Global.System.Data.DataColumn
        
        Private columnMyRating As Global.System.Data.DataColumn
        
        Private columntmpDirector As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnVolume As Global.System.Data.DataColumn
        
        Private columnGenre As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnStudio As Global.System.Data.DataColumn
        
        Private columnCollection As Global.System.Data.DataColumn
        
        Private columnCast As Global.System.Data.DataColumn
        
        Private columnPlot As Global.System.Data.DataColumn
        
        Private columnNotes As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnPoster As Global.System.Data.DataColumn
        
        Private columnPosterLocation As Global.System.Data.DataColumn
        
        Private columnClassification As Global.System.Data.DataColumn
        
        Private columnnDiscs As Global.System.Data.DataColumn
        
        Private columnRunTime As Global.System.Data.DataColumn
        
        Private columnLayer As Global.System.Data.DataColumn
        
        Private columnColour As Global.System.Data.DataColumn
        
        Private columnRegion As Global.System.Data.DataColumn
        
        Private columnMedium As Global.System.Data.DataColumn
        
        Private columnVCodec As Global.System.Data.DataColumn
        
        Private columnACodec As Global.System.Data.DataColumn
        
        Private columnCondition As Global.System.Data.DataColumn
        
        Private columnIMDbLink As Global.System.Data.DataColumn
        
        Private columnIMDbTrailerLink As Global.System.Data.DataColumn
        
        Private columnOfficialSite As Global.System.Data.DataColumn
        
        Private columnWikipediaLink As Global.System.Data.DataColumn
        
        Private columnMyReviews As Global.System.Data.DataColumn
        
        Private columnStatus As Global.System.Data.DataColumn
        
        Private columnVolumeMainPKey As Global.System.Data.DataColumn
        
        Private columnCollectionMainPKey As Global.System.Data.DataColumn
        
        Private columnLayerMainPKey As Global.System.Data.DataColumn
        
        Private columnColourMainPKey As Global.System.Data.DataColumn
        
        Private columnRegionMainPKey As Global.System.Data.DataColumn
        
        Private columnMediumMainPKey As Global.System.Data.DataColumn
        
        Private columnVCodecMainPKey As Global.System.Data.DataColumn
        
        Private columnACodecMainPKey As Global.System.Data.DataColumn
        
        Private columnCondMainPKey As Global.System.Data.DataColumn
        
        Private columnRelDirectorPKey As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MuveeDetailsView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StagePKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStagePKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SerialNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSerialNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmpLoanedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmpLoaned
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlternateTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlternateTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmpSeenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmpSeen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SeenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRating
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MyRatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMyRating
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmpDirectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmpDirector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DirectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VolumeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVolume
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GenreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGenre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CollectionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CastColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCast
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PlotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NotesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PosterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoster
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PosterLocationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPosterLocation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClassificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClassification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nDiscsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnDiscs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RunTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRunTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LayerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColourColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColour
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MediumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMedium
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VCodecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCodec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACodecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACodec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ConditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMDbLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMDbLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMDbTrailerLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMDbTrailerLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OfficialSiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfficialSite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WikipediaLinkColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWikipediaLink
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MyReviewsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMyReviews
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StatusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStatus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VolumeMainPKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVolumeMainPKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CollectionMainPKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCollectionMainPKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LayerMainPKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLayerMainPKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColourMainPKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColourMainPKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RegionMainPKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRegionMainPKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MediumMainPKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMediumMainPKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VCodecMainPKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVCodecMainPKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ACodecMainPKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnACodecMainPKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CondMainPKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCondMainPKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RelDirectorPKeyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRelDirectorPKey
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MuveeDetailsViewRow
            Get
                Return CType(Me.Rows(index),MuveeDetailsViewRow)
            End Get
        End Property
        
        Public Event MuveeDetailsViewRowChanging As MuveeDetailsViewRowChangeEventHandler
        
        Public Event MuveeDetailsViewRowChanged As MuveeDetailsViewRowChangeEventHandler
        
        Public Event MuveeDetailsViewRowDeleting As MuveeDetailsViewRowChangeEventHandler
        
        Public Event MuveeDetailsViewRowDeleted As MuveeDetailsViewRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMuveeDetailsViewRow(ByVal row As MuveeDetailsViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMuveeDetailsViewRow( _
                    ByVal PKey As Integer,  _
                    ByVal StagePKey As Integer,  _
                    ByVal SerialNo As Integer,  _
                    ByVal tmpLoaned As Boolean,  _
                    ByVal Title As String,  _
                    ByVal AlternateTitle As String,  _
                    ByVal ID As String,  _
                    ByVal tmpSeen As String,  _
                    ByVal Seen As Integer,  _
                    ByVal Rating As Double,  _
                    ByVal MyRating As Double,  _
                    ByVal tmpDirector As String,  _
                    ByVal Director As String,  _
                    ByVal Volume As String,  _
                    ByVal Genre As String,  _
                    ByVal Year As Integer,  _
                    ByVal Studio As String,  _
                    ByVal Collection As String,  _
                    ByVal Cast As String,  _
                    ByVal Plot As String,  _
                    ByVal Notes As String,  _
                    ByVal Country As String,  _
                    ByVal Poster As String,  _
                    ByVal PosterLocation As String,  _
                    ByVal Classification As String,  _
                    ByVal nDiscs As Integer,  _
                    ByVal RunTime As Integer,  _
                    ByVal Layer As String,  _
                    ByVal Colour As String,  _
                    ByVal _Region As String,  _
                    ByVal Medium As String,  _
                    ByVal VCodec As String,  _
                    ByVal ACodec As String,  _
                    ByVal Condition As String,  _
                    ByVal IMDbLink As String,  _
                    ByVal IMDbTrailerLink As String,  _
                    ByVal OfficialSite As String,  _
                    ByVal WikipediaLink As String,  _
                    ByVal MyReviews As String,  _
                    ByVal Status As String,  _
                    ByVal VolumeMainPKey As Integer,  _
                    ByVal CollectionMainPKey As Integer,  _
                    ByVal LayerMainPKey As Integer,  _
                    ByVal ColourMainPKey As Integer,  _
                    ByVal RegionMainPKey As Integer,  _
                    ByVal MediumMainPKey As Integer,  _
                    ByVal VCodecMainPKey As Integer,  _
                    ByVal ACodecMainPKey As Integer,  _
                    ByVal CondMainPKey As Integer,  _
                    ByVal RelDirectorPKey As Integer) As MuveeDetailsViewRow
            Dim rowMuveeDetailsViewRow As MuveeDetailsViewRow = CType(Me.NewRow,MuveeDetailsViewRow)
            Dim columnValuesArray() As Object = New Object() {PKey, StagePKey, SerialNo, tmpLoaned, Title, AlternateTitle, ID, tmpSeen, Seen, Rating, MyRating, tmpDirector, Director, Volume, Genre, Year, Studio, Collection, Cast, Plot, Notes, Country, Poster, PosterLocation, Classification, nDiscs, RunTime, Layer, Colour, _Region, Medium, VCodec, ACodec, Condition, IMDbLink, IMDbTrailerLink, OfficialSite, WikipediaLink, MyReviews, Status, VolumeMainPKey, CollectionMainPKey, LayerMainPKey, ColourMainPKey, RegionMainPKey, MediumMainPKey, VCodecMainPKey, ACodecMainPKey, CondMainPKey, RelDirectorPKey}
            rowMuveeDetailsViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMuveeDetailsViewRow)
            Return rowMuveeDetailsViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MuveeDetailsViewDataTable = CType(MyBase.Clone,MuveeDetailsViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MuveeDetailsViewDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPKey = MyBase.Columns("PKey")
            Me.columnStagePKey = MyBase.Columns("StagePKey")
            Me.columnSerialNo = MyBase.Columns("SerialNo")
            Me.columntmpLoaned = MyBase.Columns("tmpLoaned")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnAlternateTitle = MyBase.Columns("AlternateTitle")
            Me.columnID = MyBase.Columns("ID")
            Me.columntmpSeen = MyBase.Columns("tmpSeen")
            Me.columnSeen = MyBase.Columns("Seen")
            Me.columnRating = MyBase.Columns("Rating")
            Me.columnMyRating = MyBase.Columns("MyRating")
            Me.columntmpDirector = MyBase.Columns("tmpDirector")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnVolume = MyBase.Columns("Volume")
            Me.columnGenre = MyBase.Columns("Genre")
            Me.columnYear = MyBase.Columns("Year")
            Me.columnStudio = MyBase.Columns("Studio")
            Me.columnCollection = MyBase.Columns("Collection")
            Me.columnCast = MyBase.Columns("Cast")
            Me.columnPlot = MyBase.Columns("Plot")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnPoster = MyBase.Columns("Poster")
            Me.columnPosterLocation = MyBase.Columns("PosterLocation")
            Me.columnClassification = MyBase.Columns("Classification")
            Me.columnnDiscs = MyBase.Columns("nDiscs")
            Me.columnRunTime = MyBase.Columns("RunTime")
            Me.columnLayer = MyBase.Columns("Layer")
            Me.columnColour = MyBase.Columns("Colour")
            Me.columnRegion = MyBase.Columns("Region")
            Me.columnMedium = MyBase.Columns("Medium")
            Me.columnVCodec = MyBase.Columns("VCodec")
            Me.columnACodec = MyBase.Columns("ACodec")
            Me.columnCondition = MyBase.Columns("Condition")
            Me.columnIMDbLink = MyBase.Columns("IMDbLink")
            Me.columnIMDbTrailerLink = MyBase.Columns("IMDbTrailerLink")
            Me.columnOfficialSite = MyBase.Columns("OfficialSite")
            Me.columnWikipediaLink = MyBase.Columns("WikipediaLink")
            Me.columnMyReviews = MyBase.Columns("MyReviews")
            Me.columnStatus = MyBase.Columns("Status")
            Me.columnVolumeMainPKey = MyBase.Columns("VolumeMainPKey")
            Me.columnCollectionMainPKey = MyBase.Columns("CollectionMainPKey")
            Me.columnLayerMainPKey = MyBase.Columns("LayerMainPKey")
            Me.columnColourMainPKey = MyBase.Columns("ColourMainPKey")
            Me.columnRegionMainPKey = MyBase.Columns("RegionMainPKey")
            Me.columnMediumMainPKey = MyBase.Columns("MediumMainPKey")
            Me.columnVCodecMainPKey = MyBase.Columns("VCodecMainPKey")
            Me.columnACodecMainPKey = MyBase.Columns("ACodecMainPKey")
            Me.columnCondMainPKey = MyBase.Columns("CondMainPKey")
            Me.columnRelDirectorPKey = MyBase.Columns("RelDirectorPKey")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPKey = New Global.System.Data.DataColumn("PKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKey)
            Me.columnStagePKey = New Global.System.Data.DataColumn("StagePKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStagePKey)
            Me.columnSerialNo = New Global.System.Data.DataColumn("SerialNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNo)
            Me.columntmpLoaned = New Global.System.Data.DataColumn("tmpLoaned", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmpLoaned)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnAlternateTitle = New Global.System.Data.DataColumn("AlternateTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlternateTitle)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columntmpSeen = New Global.System.Data.DataColumn("tmpSeen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmpSeen)
            Me.columnSeen = New Global.System.Data.DataColumn("Seen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeen)
            Me.columnRating = New Global.System.Data.DataColumn("Rating", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRating)
            Me.columnMyRating = New Global.System.Data.DataColumn("MyRating", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMyRating)
            Me.columntmpDirector = New Global.System.Data.DataColumn("tmpDirector", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmpDirector)
            Me.columnDirector = New Global.System.Data.DataColumn("Director", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDirector)
            Me.columnVolume = New Global.System.Data.DataColumn("Volume", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolume)
            Me.columnGenre = New Global.System.Data.DataColumn("Genre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGenre)
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnStudio = New Global.System.Data.DataColumn("Studio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudio)
            Me.columnCollection = New Global.System.Data.DataColumn("Collection", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollection)
            Me.columnCast = New Global.System.Data.DataColumn("Cast", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCast)
            Me.columnPlot = New Global.System.Data.DataColumn("Plot", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlot)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnPoster = New Global.System.Data.DataColumn("Poster", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoster)
            Me.columnPosterLocation = New Global.System.Data.DataColumn("PosterLocation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPosterLocation)
            Me.columnClassification = New Global.System.Data.DataColumn("Classification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassification)
            Me.columnnDiscs = New Global.System.Data.DataColumn("nDiscs", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnDiscs)
            Me.columnRunTime = New Global.System.Data.DataColumn("RunTime", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRunTime)
            Me.columnLayer = New Global.System.Data.DataColumn("Layer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayer)
            Me.columnColour = New Global.System.Data.DataColumn("Colour", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColour)
            Me.columnRegion = New Global.System.Data.DataColumn("Region", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnRegion.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "RegionColumn")
            Me.columnRegion.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnRegion")
            Me.columnRegion.ExtendedProperties.Add("Generator_UserColumnName", "Region")
            MyBase.Columns.Add(Me.columnRegion)
            Me.columnMedium = New Global.System.Data.DataColumn("Medium", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMedium)
            Me.columnVCodec = New Global.System.Data.DataColumn("VCodec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCodec)
            Me.columnACodec = New Global.System.Data.DataColumn("ACodec", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACodec)
            Me.columnCondition = New Global.System.Data.DataColumn("Condition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCondition)
            Me.columnIMDbLink = New Global.System.Data.DataColumn("IMDbLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMDbLink)
            Me.columnIMDbTrailerLink = New Global.System.Data.DataColumn("IMDbTrailerLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMDbTrailerLink)
            Me.columnOfficialSite = New Global.System.Data.DataColumn("OfficialSite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOfficialSite)
            Me.columnWikipediaLink = New Global.System.Data.DataColumn("WikipediaLink", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWikipediaLink)
            Me.columnMyReviews = New Global.System.Data.DataColumn("MyReviews", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMyReviews)
            Me.columnStatus = New Global.System.Data.DataColumn("Status", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStatus)
            Me.columnVolumeMainPKey = New Global.System.Data.DataColumn("VolumeMainPKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolumeMainPKey)
            Me.columnCollectionMainPKey = New Global.System.Data.DataColumn("CollectionMainPKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCollectionMainPKey)
            Me.columnLayerMainPKey = New Global.System.Data.DataColumn("LayerMainPKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLayerMainPKey)
            Me.columnColourMainPKey = New Global.System.Data.DataColumn("ColourMainPKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColourMainPKey)
            Me.columnRegionMainPKey = New Global.System.Data.DataColumn("RegionMainPKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRegionMainPKey)
            Me.columnMediumMainPKey = New Global.System.Data.DataColumn("MediumMainPKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMediumMainPKey)
            Me.columnVCodecMainPKey = New Global.System.Data.DataColumn("VCodecMainPKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVCodecMainPKey)
            Me.columnACodecMainPKey = New Global.System.Data.DataColumn("ACodecMainPKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnACodecMainPKey)
            Me.columnCondMainPKey = New Global.System.Data.DataColumn("CondMainPKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCondMainPKey)
            Me.columnRelDirectorPKey = New Global.System.Data.DataColumn("RelDirectorPKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRelDirectorPKey)
            Me.columnPKey.AllowDBNull = false
            Me.columnSerialNo.AllowDBNull = false
            Me.columnTitle.MaxLength = 500
            Me.columnAlternateTitle.MaxLength = 500
            Me.columnID.MaxLength = 20
            Me.columntmpSeen.ReadOnly = true
            Me.columntmpSeen.MaxLength = 1
            Me.columnSeen.ReadOnly = true
            Me.columntmpDirector.MaxLength = 500
            Me.columnDirector.ReadOnly = true
            Me.columnDirector.MaxLength = 200
            Me.columnVolume.ReadOnly = true
            Me.columnVolume.MaxLength = 50
            Me.columnGenre.MaxLength = 200
            Me.columnStudio.MaxLength = 200
            Me.columnCollection.ReadOnly = true
            Me.columnCollection.MaxLength = 50
            Me.columnCast.MaxLength = 2147483647
            Me.columnPlot.MaxLength = 2147483647
            Me.columnNotes.MaxLength = 2147483647
            Me.columnCountry.MaxLength = 200
            Me.columnPoster.MaxLength = 100
            Me.columnPosterLocation.MaxLength = 255
            Me.columnClassification.MaxLength = 200
            Me.columnLayer.ReadOnly = true
            Me.columnLayer.MaxLength = 50
            Me.columnColour.ReadOnly = true
            Me.columnColour.MaxLength = 50
            Me.columnRegion.ReadOnly = true
            Me.columnRegion.MaxLength = 50
            Me.columnMedium.ReadOnly = true
            Me.columnMedium.MaxLength = 50
            Me.columnVCodec.ReadOnly = true
            Me.columnVCodec.MaxLength = 50
            Me.columnACodec.ReadOnly = true
            Me.columnACodec.MaxLength = 1
            Me.columnCondition.ReadOnly = true
            Me.columnCondition.MaxLength = 50
            Me.columnIMDbLink.ReadOnly = true
            Me.columnIMDbLink.MaxLength = 100
            Me.columnIMDbTrailerLink.ReadOnly = true
            Me.columnIMDbTrailerLink.MaxLength = 100
            Me.columnOfficialSite.ReadOnly = true
            Me.columnOfficialSite.MaxLength = 500
            Me.columnWikipediaLink.ReadOnly = true
            Me.columnWikipediaLink.MaxLength = 500
            Me.columnMyReviews.MaxLength = 2147483647
            Me.columnStatus.MaxLength = 1
            Me.columnACodecMainPKey.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMuveeDetailsViewRow() As MuveeDetailsViewRow
            Return CType(Me.NewRow,MuveeDetailsViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MuveeDetailsViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MuveeDetailsViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MuveeDetailsViewRowChanged(Me, New MuveeDetailsViewRowChangeEvent(CType(e.Row,MuveeDetailsViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MuveeDetailsViewRowChanging(Me, New MuveeDetailsViewRowChangeEvent(CType(e.Row,MuveeDetailsViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MuveeDetailsViewRowDeleted(Me, New MuveeDetailsViewRowChangeEvent(CType(e.Row,MuveeDetailsViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MuveeDetailsViewRowDeleting(Me, New MuveeDetailsViewRowChangeEvent(CType(e.Row,MuveeDetailsViewRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMuveeDetailsViewRow(ByVal row As MuveeDetailsViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsMuvee = New dsMuvee()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MuveeDetailsViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MuveeDetailsViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableMuveeDetailsView As MuveeDetailsViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMuveeDetailsView = CType(Me.Table,MuveeDetailsViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PKey() As Integer
            Get
                Return CType(Me(Me.tableMuveeDetailsView.PKeyColumn),Integer)
            End Get
            Set
                Me(Me.tableMuveeDetailsView.PKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StagePKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.StagePKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StagePKey' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.StagePKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNo() As Integer
            Get
                Return CType(Me(Me.tableMuveeDetailsView.SerialNoColumn),Integer)
            End Get
            Set
                Me(Me.tableMuveeDetailsView.SerialNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmpLoaned() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.tmpLoanedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tmpLoaned' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.tmpLoanedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlternateTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.AlternateTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlternateTitle' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.AlternateTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmpSeen() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.tmpSeenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tmpSeen' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.tmpSeenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Seen() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.SeenColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seen' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.SeenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rating() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.RatingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rating' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.RatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MyRating() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.MyRatingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MyRating' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.MyRatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmpDirector() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.tmpDirectorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tmpDirector' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.tmpDirectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Director() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.DirectorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Director' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.DirectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Volume() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.VolumeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Volume' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.VolumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Genre() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.GenreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Genre' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.GenreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.YearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Year' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Studio() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.StudioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Studio' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.StudioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Collection() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.CollectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Collection' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.CollectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cast() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.CastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cast' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.CastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Plot() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.PlotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plot' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.PlotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poster() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.PosterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poster' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.PosterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PosterLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.PosterLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosterLocation' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.PosterLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Classification() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.ClassificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Classification' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.ClassificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nDiscs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.nDiscsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscs' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.nDiscsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RunTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.RunTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunTime' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.RunTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Layer() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.LayerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Layer' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.LayerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Region() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.RegionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Region' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.RegionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Medium() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.MediumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medium' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.MediumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VCodec() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.VCodecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VCodec' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.VCodecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACodec() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.ACodecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACodec' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.ACodecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Condition() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.ConditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Condition' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.ConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMDbLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.IMDbLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMDbLink' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.IMDbLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMDbTrailerLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.IMDbTrailerLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMDbTrailerLink' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.IMDbTrailerLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OfficialSite() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.OfficialSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OfficialSite' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.OfficialSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WikipediaLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.WikipediaLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WikipediaLink' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.WikipediaLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MyReviews() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.MyReviewsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MyReviews' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.MyReviewsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VolumeMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.VolumeMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VolumeMainPKey' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.VolumeMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CollectionMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.CollectionMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectionMainPKey' in table 'MuveeDetailsView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.CollectionMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LayerMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.LayerMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LayerMainPKey' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.LayerMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColourMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.ColourMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColourMainPKey' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.ColourMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegionMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.RegionMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegionMainPKey' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.RegionMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MediumMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.MediumMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MediumMainPKey' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.MediumMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VCodecMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.VCodecMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VCodecMainPKey' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.VCodecMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACodecMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.ACodecMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACodecMainPKey' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.ACodecMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CondMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.CondMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CondMainPKey' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.CondMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RelDirectorPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMuveeDetailsView.RelDirectorPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RelDirectorPKey' in table 'MuveeDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMuveeDetailsView.RelDirectorPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStagePKeyNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.StagePKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStagePKeyNull()
            Me(Me.tableMuveeDetailsView.StagePKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmpLoanedNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.tmpLoanedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmpLoanedNull()
            Me(Me.tableMuveeDetailsView.tmpLoanedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableMuveeDetailsView.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlternateTitleNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.AlternateTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlternateTitleNull()
            Me(Me.tableMuveeDetailsView.AlternateTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableMuveeDetailsView.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmpSeenNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.tmpSeenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmpSeenNull()
            Me(Me.tableMuveeDetailsView.tmpSeenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeenNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.SeenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeenNull()
            Me(Me.tableMuveeDetailsView.SeenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRatingNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.RatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRatingNull()
            Me(Me.tableMuveeDetailsView.RatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMyRatingNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.MyRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMyRatingNull()
            Me(Me.tableMuveeDetailsView.MyRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmpDirectorNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.tmpDirectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmpDirectorNull()
            Me(Me.tableMuveeDetailsView.tmpDirectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDirectorNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.DirectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDirectorNull()
            Me(Me.tableMuveeDetailsView.DirectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVolumeNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.VolumeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVolumeNull()
            Me(Me.tableMuveeDetailsView.VolumeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGenreNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.GenreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGenreNull()
            Me(Me.tableMuveeDetailsView.GenreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYearNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYearNull()
            Me(Me.tableMuveeDetailsView.YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudioNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.StudioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudioNull()
            Me(Me.tableMuveeDetailsView.StudioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCollectionNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.CollectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCollectionNull()
            Me(Me.tableMuveeDetailsView.CollectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCastNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.CastColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCastNull()
            Me(Me.tableMuveeDetailsView.CastColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPlotNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.PlotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPlotNull()
            Me(Me.tableMuveeDetailsView.PlotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNotesNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.NotesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNotesNull()
            Me(Me.tableMuveeDetailsView.NotesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNull()
            Me(Me.tableMuveeDetailsView.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPosterNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.PosterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPosterNull()
            Me(Me.tableMuveeDetailsView.PosterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPosterLocationNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.PosterLocationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPosterLocationNull()
            Me(Me.tableMuveeDetailsView.PosterLocationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClassificationNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.ClassificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClassificationNull()
            Me(Me.tableMuveeDetailsView.ClassificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnDiscsNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.nDiscsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnDiscsNull()
            Me(Me.tableMuveeDetailsView.nDiscsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRunTimeNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.RunTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRunTimeNull()
            Me(Me.tableMuveeDetailsView.RunTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLayerNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.LayerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLayerNull()
            Me(Me.tableMuveeDetailsView.LayerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.ColourColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourNull()
            Me(Me.tableMuveeDetailsView.ColourColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_RegionNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.RegionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_RegionNull()
            Me(Me.tableMuveeDetailsView.RegionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMediumNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.MediumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMediumNull()
            Me(Me.tableMuveeDetailsView.MediumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVCodecNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.VCodecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVCodecNull()
            Me(Me.tableMuveeDetailsView.VCodecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACodecNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.ACodecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACodecNull()
            Me(Me.tableMuveeDetailsView.ACodecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConditionNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.ConditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConditionNull()
            Me(Me.tableMuveeDetailsView.ConditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMDbLinkNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.IMDbLinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMDbLinkNull()
            Me(Me.tableMuveeDetailsView.IMDbLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMDbTrailerLinkNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.IMDbTrailerLinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMDbTrailerLinkNull()
            Me(Me.tableMuveeDetailsView.IMDbTrailerLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOfficialSiteNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.OfficialSiteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOfficialSiteNull()
            Me(Me.tableMuveeDetailsView.OfficialSiteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWikipediaLinkNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.WikipediaLinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWikipediaLinkNull()
            Me(Me.tableMuveeDetailsView.WikipediaLinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMyReviewsNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.MyReviewsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMyReviewsNull()
            Me(Me.tableMuveeDetailsView.MyReviewsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableMuveeDetailsView.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVolumeMainPKeyNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.VolumeMainPKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVolumeMainPKeyNull()
            Me(Me.tableMuveeDetailsView.VolumeMainPKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCollectionMainPKeyNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.CollectionMainPKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCollectionMainPKeyNull()
            Me(Me.tableMuveeDetailsView.CollectionMainPKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLayerMainPKeyNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.LayerMainPKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLayerMainPKeyNull()
            Me(Me.tableMuveeDetailsView.LayerMainPKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColourMainPKeyNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.ColourMainPKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColourMainPKeyNull()
            Me(Me.tableMuveeDetailsView.ColourMainPKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegionMainPKeyNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.RegionMainPKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegionMainPKeyNull()
            Me(Me.tableMuveeDetailsView.RegionMainPKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMediumMainPKeyNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.MediumMainPKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMediumMainPKeyNull()
            Me(Me.tableMuveeDetailsView.MediumMainPKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVCodecMainPKeyNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.VCodecMainPKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVCodecMainPKeyNull()
            Me(Me.tableMuveeDetailsView.VCodecMainPKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACodecMainPKeyNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.ACodecMainPKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACodecMainPKeyNull()
            Me(Me.tableMuveeDetailsView.ACodecMainPKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCondMainPKeyNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.CondMainPKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCondMainPKeyNull()
            Me(Me.tableMuveeDetailsView.CondMainPKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRelDirectorPKeyNull() As Boolean
            Return Me.IsNull(Me.tableMuveeDetailsView.RelDirectorPKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRelDirectorPKeyNull()
            Me(Me.tableMuveeDetailsView.RelDirectorPKeyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MuveeDetailsViewRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MuveeDetailsViewRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MuveeDetailsViewRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MuveeDetailsViewRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
