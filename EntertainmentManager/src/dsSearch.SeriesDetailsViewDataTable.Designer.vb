Option Strict Off
Option Explicit On

Partial Public Class dsSearch
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SeriesDetailsViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As SeriesDetailsViewRow
            Get
                Return CType(Me.Rows(index),SeriesDetailsViewRow)
            End Get
        End Property
        
        Public Event SeriesDetailsViewRowChanging As SeriesDetailsViewRowChangeEventHandler
        
        Public Event SeriesDetailsViewRowChanged As SeriesDetailsViewRowChangeEventHandler
        
        Public Event SeriesDetailsViewRowDeleting As SeriesDetailsViewRowChangeEventHandler
        
        Public Event SeriesDetailsViewRowDeleted As SeriesDetailsViewRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSeriesDetailsViewRow(ByVal row As SeriesDetailsViewRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSeriesDetailsViewRow( _
                    ByVal PKey As Integer,  _
                    ByVal StagePKey As Integer,  _
                    ByVal SerialNo As Integer,  _
                    ByVal tmpSeen As Boolean,  _
                    ByVal tmpLoaned As Boolean,  _
                    ByVal Title As String,  _
                    ByVal AlternateTitle As String,  _
                    ByVal ID As String,  _
                    ByVal Seen As String,  _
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
                    ByVal CondMainPKey As Integer) As SeriesDetailsViewRow
            Dim rowSeriesDetailsViewRow As SeriesDetailsViewRow = CType(Me.NewRow,SeriesDetailsViewRow)
            Dim columnValuesArray() As Object = New Object() {PKey, StagePKey, SerialNo, tmpSeen, tmpLoaned, Title, AlternateTitle, ID, Seen, Rating, MyRating, tmpDirector, Director, Volume, Genre, Year, Studio, Collection, Cast, Plot, Notes, Country, Poster, PosterLocation, Classification, nDiscs, RunTime, Layer, Colour, _Region, Medium, VCodec, ACodec, Condition, IMDbLink, IMDbTrailerLink, OfficialSite, WikipediaLink, MyReviews, Status, VolumeMainPKey, CollectionMainPKey, LayerMainPKey, ColourMainPKey, RegionMainPKey, MediumMainPKey, VCodecMainPKey, ACodecMainPKey, CondMainPKey}
            rowSeriesDetailsViewRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSeriesDetailsViewRow)
            Return rowSeriesDetailsViewRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByPKey(ByVal PKey As Integer) As SeriesDetailsViewRow
            Return CType(Me.Rows.Find(New Object() {PKey}),SeriesDetailsViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SeriesDetailsViewDataTable = CType(MyBase.Clone,SeriesDetailsViewDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SeriesDetailsViewDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPKey = MyBase.Columns("PKey")
            Me.columnStagePKey = MyBase.Columns("StagePKey")
            Me.columnSerialNo = MyBase.Columns("SerialNo")
            Me.columntmpSeen = MyBase.Columns("tmpSeen")
            Me.columntmpLoaned = MyBase.Columns("tmpLoaned")
            Me.columnTitle = MyBase.Columns("Title")
            Me.columnAlternateTitle = MyBase.Columns("AlternateTitle")
            Me.columnID = MyBase.Columns("ID")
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
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPKey = New Global.System.Data.DataColumn("PKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKey)
            Me.columnStagePKey = New Global.System.Data.DataColumn("StagePKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStagePKey)
            Me.columnSerialNo = New Global.System.Data.DataColumn("SerialNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNo)
            Me.columntmpSeen = New Global.System.Data.DataColumn("tmpSeen", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmpSeen)
            Me.columntmpLoaned = New Global.System.Data.DataColumn("tmpLoaned", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmpLoaned)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnAlternateTitle = New Global.System.Data.DataColumn("AlternateTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlternateTitle)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnSeen = New Global.System.Data.DataColumn("Seen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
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
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnPKey}, true))
            Me.columnPKey.AllowDBNull = false
            Me.columnPKey.Unique = true
            Me.columnSerialNo.AllowDBNull = false
            Me.columnTitle.MaxLength = 500
            Me.columnAlternateTitle.MaxLength = 500
            Me.columnID.MaxLength = 20
            Me.columnSeen.ReadOnly = true
            Me.columnSeen.MaxLength = 1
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
        Public Function NewSeriesDetailsViewRow() As SeriesDetailsViewRow
            Return CType(Me.NewRow,SeriesDetailsViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SeriesDetailsViewRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SeriesDetailsViewRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SeriesDetailsViewRowChangedEvent) Is Nothing) Then
                RaiseEvent SeriesDetailsViewRowChanged(Me, New SeriesDetailsViewRowChangeEvent(CType(e.Row,SeriesDetailsViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SeriesDetailsViewRowChangingEvent) Is Nothing) Then
                RaiseEvent SeriesDetailsViewRowChanging(Me, New SeriesDetailsViewRowChangeEvent(CType(e.Row,SeriesDetailsViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SeriesDetailsViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent SeriesDetailsViewRowDeleted(Me, New SeriesDetailsViewRowChangeEvent(CType(e.Row,SeriesDetailsViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SeriesDetailsViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent SeriesDetailsViewRowDeleting(Me, New SeriesDetailsViewRowChangeEvent(CType(e.Row,SeriesDetailsViewRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSeriesDetailsViewRow(ByVal row As SeriesDetailsViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dsSearch = New dsSearch()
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
            attribute2.FixedValue = "SeriesDetailsViewDataTable"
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
    Partial Public Class MuveeDetailsViewRow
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
        
    End Class
    
End Class
