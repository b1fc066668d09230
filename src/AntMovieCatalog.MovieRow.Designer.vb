Partial Public Class AntMovieCatalog
Inherits Global.System.Data.DataSet
    
    Partial Public Class MovieRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Date in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Borrower() As String
            Get
                If Me.IsBorrowerNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableMovie.BorrowerColumn),String)
                End If
            End Get
            Set
                Me(Me.tableMovie.BorrowerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Rating() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMovie.RatingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Rating in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.RatingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RatingUser() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMovie.RatingUserColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte RatingUser in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.RatingUserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OriginalTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.OriginalTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OriginalTitle in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.OriginalTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TranslatedTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.TranslatedTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TranslatedTitle in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.TranslatedTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormattedTitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.FormattedTitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte FormattedTitle in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.FormattedTitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edition() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.EditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Edition in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.EditionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Director() As String
            Get
                If Me.IsDirectorNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableMovie.DirectorColumn),String)
                End If
            End Get
            Set
                Me(Me.tableMovie.DirectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Producer() As String
            Get
                If Me.IsProducerNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableMovie.ProducerColumn),String)
                End If
            End Get
            Set
                Me(Me.tableMovie.ProducerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Country() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.CountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Country in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.CountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Category() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.CategoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Category in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.CategoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.YearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Year in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.YearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Length() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.LengthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Length in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.LengthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Actors() As String
            Get
                If Me.IsActorsNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableMovie.ActorsColumn),String)
                End If
            End Get
            Set
                Me(Me.tableMovie.ActorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property URL() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte URL in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.URLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Description in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Comments() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.CommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Comments in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.CommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VideoFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.VideoFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VideoFormat in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.VideoFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VideoBitrate() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.VideoBitrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte VideoBitrate in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.VideoBitrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AudioFormat() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.AudioFormatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AudioFormat in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.AudioFormatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AudioBitrate() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.AudioBitrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AudioBitrate in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.AudioBitrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Resolution() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.ResolutionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Resolution in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.ResolutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Framerate() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.FramerateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Framerate in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.FramerateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Languages() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.LanguagesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Languages in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.LanguagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateAdded() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMovie.DateAddedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DateAdded in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.DateAddedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subtitles() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.SubtitlesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Subtitles in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.SubtitlesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Size() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.SizeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Size in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.SizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Disks() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.DisksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Disks in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.DisksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Length_Num() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMovie.Length_NumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Length_Num in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.Length_NumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.PictureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Picture in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.PictureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fanart() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.FanartColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Fanart in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.FanartColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Certification() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.CertificationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Certification in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.CertificationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Writer() As String
            Get
                If Me.IsWriterNull Then
                    Return Nothing
                Else
                    Return CType(Me(Me.tableMovie.WriterColumn),String)
                End If
            End Get
            Set
                Me(Me.tableMovie.WriterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Watched() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.WatchedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Watched in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.WatchedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateWatched() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMovie.DateWatchedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DateWatched in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.DateWatchedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Favorite() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.FavoriteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Favorite in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.FavoriteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMDB_Id() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.IMDB_IdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IMDB_Id in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.IMDB_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMDB_Id() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.TMDB_IdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TMDB_Id in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.TMDB_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SourceTrailer() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.SourceTrailerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte SourceTrailer in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.SourceTrailerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TagLine() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.TagLineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TagLine in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.TagLineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tags() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.TagsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Tags in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.TagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Studio() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.StudioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Studio in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.StudioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMDB_Rank() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.IMDB_RankColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IMDB_Rank in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.IMDB_RankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsOnline() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.IsOnlineColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IsOnline in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.IsOnlineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsOnlineTrailer() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.IsOnlineTrailerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IsOnlineTrailer in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.IsOnlineTrailerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Aspectratio() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.AspectratioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Aspectratio in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.AspectratioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CategoryTrakt() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.CategoryTraktColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CategoryTrakt in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.CategoryTraktColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPosition() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.LastPositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte LastPosition in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.LastPositionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
