Partial Public Class dsSearch
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MuveeDetailsViewRow
        Inherits Global.System.Data.DataRow
        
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlternateTitle' in table 'MuveeDetailsView' is DBNull."& _ 
                            "", e)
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
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CollectionMainPKey' in table 'MuveeDetailsView' is DBNul"& _ 
                            "l.", e)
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
        
    End Class
    
End Class
