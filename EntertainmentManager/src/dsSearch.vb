' Defines strongly typed tables inside the dsSearch DataSet that hold search results: one table of
' item details and one of series details, each row carrying title, cast, ratings, media attributes
' and the keys of related lookup records. Each table builds its schema in one of two ways.
' InitClass creates every column and its constraints for a brand-new table. InitVars instead
' reattaches the cached column fields to columns that already exist, such as after
' deserialization. Typed row events wrap the standard DataTable row events. GetTypedTableSchema
' lets XML serialization describe a table by pointing at the enclosing DataSet schema, registering
' that schema in the caller's set only once.
Option Strict Off
Option Explicit On

Partial Public Class dsSearch
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MuveeDetailsViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Points each cached column field at the column of the same name already present in the
        ''' Columns collection, without creating anything. It must run whenever the columns came
        ''' from somewhere other than InitClass; the series table's deserialization constructor
        ''' calls its own InitVars for this reason. The lookup is by name, and the
        ''' DataColumnCollection string indexer returns Nothing for an unknown name. A name that
        ''' differs from the one used in InitClass therefore leaves that field Nothing, and the
        ''' matching accessor property later returns Nothing instead of failing here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Each name here must match, character for character, the name given to the column in
            ' InitClass, or the field and the real column stop matching.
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
            ' RelDirectorPKey is the last column of this table; the series table below declares no
            ' field for it, so the two tables' column sets are not identical.
            Me.columnRelDirectorPKey = MyBase.Columns("RelDirectorPKey")
        End Sub
        
        ''' <summary>
        ''' Builds the schema of a new, empty table. Each DataColumn is created with its CLR type
        ''' and MappingType.Element, so it is written as a child element when the table is
        ''' serialized to XML, and it is added at once. The order of the Add calls fixes each
        ''' column's ordinal, so PKey is ordinal 0, StagePKey 1, and so on. Constraints such as
        ''' non-null, maximum length and read-only are applied only after every column exists.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' PKey is an Integer column; together with SerialNo below, it is one of the two
            ' columns later forbidden to hold DBNull.
            Me.columnPKey = New Global.System.Data.DataColumn("PKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPKey)
            Me.columnStagePKey = New Global.System.Data.DataColumn("StagePKey", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStagePKey)
            Me.columnSerialNo = New Global.System.Data.DataColumn("SerialNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSerialNo)
            ' tmpLoaned is typed Boolean, unlike the other tmp columns, which are strings.
            Me.columntmpLoaned = New Global.System.Data.DataColumn("tmpLoaned", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmpLoaned)
            Me.columnTitle = New Global.System.Data.DataColumn("Title", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitle)
            Me.columnAlternateTitle = New Global.System.Data.DataColumn("AlternateTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlternateTitle)
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            ' tmpSeen is a one-character string column, while Seen, added next, is an Integer. The
            ' two hold the same idea in different forms, and both are made read-only further down.
            Me.columntmpSeen = New Global.System.Data.DataColumn("tmpSeen", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntmpSeen)
            Me.columnSeen = New Global.System.Data.DataColumn("Seen", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeen)
            ' Rating and MyRating are Double, so fractional values such as 7.5 fit without
            ' rounding.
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
            ' Year, nDiscs and RunTime are plain Integer columns with no range constraint, so zero
            ' or negative values are accepted by the table itself.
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
            ' These extended properties only attach name metadata to the Region column. They do
            ' not change how values are stored, validated or serialized as data.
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
            ' The columns ending in MainPKey are Integer keys that sit beside their text
            ' counterparts (Volume, Collection, Layer and so on). They allow nulls, so a row can
            ' carry the display text without the key.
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
            ' With AllowDBNull false, adding or updating a row whose PKey or SerialNo is DBNull
            ' throws NoNullAllowedException. Every other column keeps the default of allowing
            ' nulls.
            Me.columnPKey.AllowDBNull = false
            Me.columnSerialNo.AllowDBNull = false
            ' MaxLength applies to string columns only. Assigning a longer value throws, so a
            ' Title of 501 characters is rejected while 500 is accepted.
            Me.columnTitle.MaxLength = 500
            Me.columnAlternateTitle.MaxLength = 500
            Me.columnID.MaxLength = 20
            ' A read-only column rejects assignment once the row belongs to the table. Values for
            ' these columns are expected to arrive when rows are filled or loaded, not from edits
            ' through the row.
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
            ' 2147483647 equals Integer.MaxValue, so Cast, Plot, Notes and MyReviews have no
            ' practical length limit.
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
            ' ACodec accepts only a single character, unlike VCodec above, which takes up to 50.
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
            ' Status is limited to a single character but stays writable, unlike most of the
            ' lookup-text columns above.
            Me.columnStatus.MaxLength = 1
            ' ACodecMainPKey is the only MainPKey column marked read-only; the other key columns
            ' remain writable.
            Me.columnACodecMainPKey.ReadOnly = true
        End Sub
        
        ''' <summary>
        ''' NewRow goes through NewRowFromBuilder, so the cast to the typed row always succeeds. The
        ''' returned row is detached and joins the table only when it is added.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMuveeDetailsViewRow() As MuveeDetailsViewRow
            Return CType(Me.NewRow,MuveeDetailsViewRow)
        End Function
        
        ''' <summary>
        ''' DataTable calls this factory whenever it needs a row, including during fills and merges.
        ''' That is why every row in this table is a MuveeDetailsViewRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MuveeDetailsViewRow(builder)
        End Function
        
        ''' <summary>
        ''' Reports the typed row class to DataTable, which uses it when creating row arrays and
        ''' during serialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MuveeDetailsViewRow)
        End Function
        
        ''' <summary>
        ''' The base call comes first so ordinary RowChanged subscribers see the change before the
        ''' typed event. The handler check skips building the typed event arguments when nobody
        ''' listens. The cast of e.Row is valid because rows here come from NewRowFromBuilder.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MuveeDetailsViewRowChangedEvent) Is Nothing) Then
                RaiseEvent MuveeDetailsViewRowChanged(Me, New MuveeDetailsViewRowChangeEvent(CType(e.Row,MuveeDetailsViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Runs before a change is committed, in the same order as OnRowChanged. An exception from
        ''' a typed handler propagates out of the change attempt.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MuveeDetailsViewRowChangingEvent) Is Nothing) Then
                RaiseEvent MuveeDetailsViewRowChanging(Me, New MuveeDetailsViewRowChangeEvent(CType(e.Row,MuveeDetailsViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised after deletion; e.Action tells listeners which kind of change it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MuveeDetailsViewRowDeletedEvent) Is Nothing) Then
                RaiseEvent MuveeDetailsViewRowDeleted(Me, New MuveeDetailsViewRowChangeEvent(CType(e.Row,MuveeDetailsViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Raised before deletion, letting a typed handler inspect the row while its values are
        ''' still readable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MuveeDetailsViewRowDeletingEvent) Is Nothing) Then
                RaiseEvent MuveeDetailsViewRowDeleting(Me, New MuveeDetailsViewRowChangeEvent(CType(e.Row,MuveeDetailsViewRow), e.Action))
            End If
        End Sub
        
        ''' <summary>
        ''' Rows.Remove deletes the row and accepts that change immediately. It therefore leaves no
        ''' pending deletion in the table, unlike calling Delete on the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMuveeDetailsViewRow(ByVal row As MuveeDetailsViewRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Used by XML serialization through XmlSchemaProviderAttribute. It returns a complex type
        ''' that does not list the table's columns. Instead, it accepts any inline XSD content
        ''' followed by one required diffgram element, and two fixed attributes identify the DataSet
        ''' namespace and the table type name. As a side effect, it ensures the full dsSearch schema
        ''' is present in xs. An identical schema already registered is reused rather than added
        ''' twice.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A throwaway dsSearch instance supplies the namespace and the serializable schema;
            ' nothing else is kept from it.
            Dim ds As dsSearch = New dsSearch
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The first wildcard takes zero or more elements from the XML Schema namespace, which
            ' is where an inline schema would appear. Lax processing validates them only if a
            ' matching definition is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The second wildcard requires at least one element in the diffgram namespace, which
            ' carries the row data with its change state.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' Fixing the namespace attribute to the DataSet's own namespace ties this type to the
            ' dsSearch schema added to xs below.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MuveeDetailsViewDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The schema is compared only when the set already holds a schema for the same target
            ' namespace. Otherwise it is added directly at the end.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The candidate schema is written once to s1. Each schema already in the set
                    ' is then written to s2 and compared against it as bytes.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated first; otherwise
                        ' bytes from an earlier schema would remain after a shorter one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' A length mismatch skips the byte loop. For example, a 900-byte
                        ' serialized schema is never compared against a 950-byte one.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' ReadByte advances both streams together. The loop stops at the first
                            ' byte pair that differs or when s1 is exhausted.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 is treated as finding the same schema, so the
                            ' type is returned and dsSchema is not added to the set.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block runs on the early Return as well, so both memory streams
                    ' are closed on every path.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' When no identical schema was found, including when the namespace was absent from xs,
            ' the dsSearch schema is added before the type is returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class SeriesDetailsViewDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each field caches one column of the series table. InitClass or InitVars assigns them,
        ''' and the accessor properties below return them. Their declaration order does not decide
        ''' column ordinals; for example, tmpSeen is declared before tmpLoaned here, whereas the
        ''' details table adds tmpLoaned first.
        ''' </summary>
        Private columnPKey As Global.System.Data.DataColumn
        
        Private columnStagePKey As Global.System.Data.DataColumn
        
        Private columnSerialNo As Global.System.Data.DataColumn
        
        Private columntmpSeen As Global.System.Data.DataColumn
        
        Private columntmpLoaned As Global.System.Data.DataColumn
        
        Private columnTitle As Global.System.Data.DataColumn
        
        Private columnAlternateTitle As Global.System.Data.DataColumn
        
        Private columnID As Global.System.Data.DataColumn
        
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
        
        ''' <summary>
        ''' CondMainPKey is the last column field declared for this table.
        ''' </summary>
        Private columnCondMainPKey As Global.System.Data.DataColumn
        
        ''' <summary>
        ''' Creates a standalone, empty series table named SeriesDetailsView. BeginInit and EndInit
        ''' bracket InitClass, so the column additions and constraints are set up as one
        ''' initialization batch before the table is used.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SeriesDetailsView"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' its DataSet's value. Otherwise this table keeps inheriting them from whatever
            ' DataSet it joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their culture name strings, so two separate CultureInfo
            ' objects for the same culture count as equal and are not copied.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are copied unconditionally, whatever the DataSet's
            ' settings are.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        ''' <summary>
        ''' Each accessor returns the cached DataColumn without a name lookup. It reflects whichever
        ''' column InitClass or InitVars last assigned, and returns Nothing if neither has run.
        ''' </summary>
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
        
        ''' <summary>
        ''' tmpSeenColumn and SeenColumn expose two separate columns; reading one does not touch the
        ''' other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property tmpSeenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntmpSeen
            End Get
        End Property
        
        ''' <summary>
        ''' tmpLoanedColumn exposes the column that holds the loaned flag; in the details table
        ''' above, the matching column is typed Boolean.
        ''' </summary>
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
        
        ''' <summary>
        ''' SeenColumn is separate from tmpSeenColumn; in the details table above, Seen is an
        ''' Integer and both are read-only.
        ''' </summary>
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
        
        ''' <summary>
        ''' tmpDirectorColumn and DirectorColumn are distinct columns; in the details table above,
        ''' only Director is read-only, and the two have different maximum lengths.
        ''' </summary>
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
        
        ''' <summary>
        ''' VolumeColumn gives the text column; VolumeMainPKey is held in its own field as a
        ''' separate integer key.
        ''' </summary>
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
        
        ''' <summary>
        ''' nDiscsColumn exposes the disc-count column; the name is used exactly as it appears in
        ''' the schema.
        ''' </summary>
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
        
        ''' <summary>
        ''' RegionColumn returns the field assigned to the Region column; in the details table
        ''' above, that column also carries extended name metadata.
        ''' </summary>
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
        
        ''' <summary>
        ''' ACodecColumn gives the audio codec text column; in the details table above, it holds a
        ''' single character.
        ''' </summary>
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
        
        ''' <summary>
        ''' OfficialSiteColumn returns the cached column like the accessors above; in the details
        ''' table above, the matching column is read-only with a 500-character limit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OfficialSiteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOfficialSite
            End Get
        End Property
        
    End Class
    
End Class
