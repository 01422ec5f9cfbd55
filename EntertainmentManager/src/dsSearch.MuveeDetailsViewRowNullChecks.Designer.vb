Partial Public Class dsSearch
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MuveeDetailsViewRow
        Inherits Global.System.Data.DataRow
        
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SeriesDetailsViewRow
        Inherits Global.System.Data.DataRow
        
        Private tableSeriesDetailsView As SeriesDetailsViewDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSeriesDetailsView = CType(Me.Table,SeriesDetailsViewDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PKey() As Integer
            Get
                Return CType(Me(Me.tableSeriesDetailsView.PKeyColumn),Integer)
            End Get
            Set
                Me(Me.tableSeriesDetailsView.PKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StagePKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.StagePKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StagePKey' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.StagePKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SerialNo() As Integer
            Get
                Return CType(Me(Me.tableSeriesDetailsView.SerialNoColumn),Integer)
            End Get
            Set
                Me(Me.tableSeriesDetailsView.SerialNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmpSeen() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.tmpSeenColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tmpSeen' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.tmpSeenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmpLoaned() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.tmpLoanedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tmpLoaned' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.tmpLoanedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlternateTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.AlternateTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlternateTitle' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.AlternateTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Seen() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.SeenColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Seen' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.SeenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rating() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.RatingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rating' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.RatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MyRating() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.MyRatingColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MyRating' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.MyRatingColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
