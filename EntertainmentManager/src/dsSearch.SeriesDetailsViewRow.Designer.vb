Partial Public Class dsSearch
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SeriesDetailsViewRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmpDirector() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.tmpDirectorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'tmpDirector' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.tmpDirectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Director() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.DirectorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Director' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.DirectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Volume() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.VolumeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Volume' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.VolumeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Genre() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.GenreColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Genre' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.GenreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.YearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Year' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Studio() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.StudioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Studio' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.StudioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Collection() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.CollectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Collection' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.CollectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Cast]() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.CastColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cast' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.CastColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Plot() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.PlotColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Plot' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.PlotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Country' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Poster() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.PosterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Poster' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.PosterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PosterLocation() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.PosterLocationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PosterLocation' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.PosterLocationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Classification() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.ClassificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Classification' in table 'SeriesDetailsView' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.ClassificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nDiscs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.nDiscsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nDiscs' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.nDiscsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RunTime() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.RunTimeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RunTime' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.RunTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Layer() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.LayerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Layer' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.LayerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Colour() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.ColourColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Colour' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.ColourColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Region() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.RegionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Region' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.RegionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Medium() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.MediumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medium' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.MediumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VCodec() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.VCodecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VCodec' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.VCodecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACodec() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.ACodecColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACodec' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.ACodecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Condition() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.ConditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Condition' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.ConditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMDbLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.IMDbLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMDbLink' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.IMDbLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMDbTrailerLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.IMDbTrailerLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IMDbTrailerLink' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.IMDbTrailerLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OfficialSite() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.OfficialSiteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OfficialSite' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.OfficialSiteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WikipediaLink() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.WikipediaLinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WikipediaLink' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.WikipediaLinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MyReviews() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.MyReviewsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MyReviews' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.MyReviewsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VolumeMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.VolumeMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VolumeMainPKey' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.VolumeMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CollectionMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.CollectionMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectionMainPKey' in table 'SeriesDetailsView' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.CollectionMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LayerMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.LayerMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LayerMainPKey' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.LayerMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColourMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.ColourMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColourMainPKey' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.ColourMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RegionMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.RegionMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RegionMainPKey' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.RegionMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MediumMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.MediumMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MediumMainPKey' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.MediumMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VCodecMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.VCodecMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VCodecMainPKey' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.VCodecMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACodecMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.ACodecMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACodecMainPKey' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.ACodecMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CondMainPKey() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSeriesDetailsView.CondMainPKeyColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CondMainPKey' in table 'SeriesDetailsView' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSeriesDetailsView.CondMainPKeyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStagePKeyNull() As Boolean
            Return Me.IsNull(Me.tableSeriesDetailsView.StagePKeyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStagePKeyNull()
            Me(Me.tableSeriesDetailsView.StagePKeyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmpSeenNull() As Boolean
            Return Me.IsNull(Me.tableSeriesDetailsView.tmpSeenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmpSeenNull()
            Me(Me.tableSeriesDetailsView.tmpSeenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmpLoanedNull() As Boolean
            Return Me.IsNull(Me.tableSeriesDetailsView.tmpLoanedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmpLoanedNull()
            Me(Me.tableSeriesDetailsView.tmpLoanedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitleNull() As Boolean
            Return Me.IsNull(Me.tableSeriesDetailsView.TitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitleNull()
            Me(Me.tableSeriesDetailsView.TitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlternateTitleNull() As Boolean
            Return Me.IsNull(Me.tableSeriesDetailsView.AlternateTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlternateTitleNull()
            Me(Me.tableSeriesDetailsView.AlternateTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableSeriesDetailsView.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableSeriesDetailsView.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSeenNull() As Boolean
            Return Me.IsNull(Me.tableSeriesDetailsView.SeenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSeenNull()
            Me(Me.tableSeriesDetailsView.SeenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRatingNull() As Boolean
            Return Me.IsNull(Me.tableSeriesDetailsView.RatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRatingNull()
            Me(Me.tableSeriesDetailsView.RatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMyRatingNull() As Boolean
            Return Me.IsNull(Me.tableSeriesDetailsView.MyRatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMyRatingNull()
            Me(Me.tableSeriesDetailsView.MyRatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmpDirectorNull() As Boolean
            Return Me.IsNull(Me.tableSeriesDetailsView.tmpDirectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmpDirectorNull()
            Me(Me.tableSeriesDetailsView.tmpDirectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDirectorNull() As Boolean
            Return Me.IsNull(Me.tableSeriesDetailsView.DirectorColumn)
        End Function
        
    End Class
    
End Class
