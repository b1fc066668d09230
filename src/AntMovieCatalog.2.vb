Option Strict Off
Option Explicit On

Partial Public Class AntMovieCatalog
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MovieRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' The audio channel count is kept as text, not as a number. IsAudioChannelCountNull and
        ''' SetAudioChannelCountNull act on the same column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AudioChannelCount() As String
            Get
                Try 
                    ' The stored value is converted with late-bound Visual Basic rules because
                    ' Option Strict is Off, so a non-String value is turned into text rather than
                    ' rejected.
                    Return CType(Me(Me.tableMovie.AudioChannelCountColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Reading a column that holds DBNull fails in the conversion above; it is
                    ' rethrown as StrongTypingException with the cast failure kept as the inner
                    ' exception. Test IsAudioChannelCountNull first instead of catching this.
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AudioChannelCount in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                ' The value is stored as given. To clear the column, use SetAudioChannelCountNull,
                ' which writes DBNull explicitly.
                Me(Me.tableMovie.AudioChannelCountColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Persons is a free text column; it may hold DBNull, so guard reads with IsPersonsNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Persons() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.PersonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Persons in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                ' Stored as given; SetPersonsNull is the way to clear the column.
                Me(Me.tableMovie.PersonsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The movie's record id, read and written as Integer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Movie_Id() As Integer
            Get
                ' There is no Try here, so a DBNull in this column surfaces as a bare
                ' InvalidCastException rather than a StrongTypingException.
                Return CType(Me(Me.tableMovie.Movie_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableMovie.Movie_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The id of the parent contents record; it may be DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contents_Id() As Integer
            Get
                Try 
                    ' Contents_Id is optional, unlike Movie_Id. A movie with no contents id throws
                    ' StrongTypingException here, so check IsContents_IdNull before reading.
                    Return CType(Me(Me.tableMovie.Contents_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Contents_Id in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                ' Writes the id column directly; the column is then readable again and
                ' IsContents_IdNull returns False.
                Me(Me.tableMovie.Contents_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Navigation to the parent Contents row through the named relation, rather than a lookup
        ''' by Contents_Id done by hand.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContentsRow() As ContentsRow
            Get
                ' The parent is found at each read by matching this row's key values through the
                ' "Contents_Movie" relation. The result is Nothing when the key is DBNull or no
                ' Contents row matches.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Contents_Movie")),ContentsRow)
            End Get
            Set
                ' SetParentRow copies the parent's key values into this row's child key columns,
                ' so the link and the key stay in step. Passing Nothing sets those columns to
                ' DBNull.
                Me.SetParentRow(value, Me.Table.ParentRelations("Contents_Movie"))
            End Set
        End Property
        
        ''' <summary>
        ''' Each optional column gets an Is...Null/Set...Null pair, and every pair below follows
        ''' this pattern. Test with the Is method before reading a typed getter that would throw on
        ''' DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumberNull() As Boolean
            ' IsNull is true only for DBNull, so a stored empty string counts as a value here.
            Return Me.IsNull(Me.tableMovie.NumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumberNull()
            ' Convert.DBNull is the same object as DBNull.Value. Writing it is how a column is
            ' cleared; assigning through a typed property never clears one.
            Me(Me.tableMovie.NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckedNull() As Boolean
            Return Me.IsNull(Me.tableMovie.CheckedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckedNull()
            Me(Me.tableMovie.CheckedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMediaLabelNull() As Boolean
            Return Me.IsNull(Me.tableMovie.MediaLabelColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMediaLabelNull()
            Me(Me.tableMovie.MediaLabelColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMediaTypeNull() As Boolean
            Return Me.IsNull(Me.tableMovie.MediaTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMediaTypeNull()
            Me(Me.tableMovie.MediaTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSourceNull() As Boolean
            Return Me.IsNull(Me.tableMovie.SourceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSourceNull()
            Me(Me.tableMovie.SourceColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The leading underscore in Is_DateNull and Set_DateNull is part of the names; both act on
        ''' DateColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableMovie.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableMovie.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBorrowerNull() As Boolean
            Return Me.IsNull(Me.tableMovie.BorrowerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBorrowerNull()
            Me(Me.tableMovie.BorrowerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRatingNull() As Boolean
            Return Me.IsNull(Me.tableMovie.RatingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRatingNull()
            Me(Me.tableMovie.RatingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRatingUserNull() As Boolean
            Return Me.IsNull(Me.tableMovie.RatingUserColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRatingUserNull()
            Me(Me.tableMovie.RatingUserColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOriginalTitleNull() As Boolean
            Return Me.IsNull(Me.tableMovie.OriginalTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOriginalTitleNull()
            Me(Me.tableMovie.OriginalTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTranslatedTitleNull() As Boolean
            Return Me.IsNull(Me.tableMovie.TranslatedTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTranslatedTitleNull()
            Me(Me.tableMovie.TranslatedTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormattedTitleNull() As Boolean
            Return Me.IsNull(Me.tableMovie.FormattedTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormattedTitleNull()
            Me(Me.tableMovie.FormattedTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditionNull() As Boolean
            Return Me.IsNull(Me.tableMovie.EditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditionNull()
            Me(Me.tableMovie.EditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDirectorNull() As Boolean
            Return Me.IsNull(Me.tableMovie.DirectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDirectorNull()
            Me(Me.tableMovie.DirectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProducerNull() As Boolean
            Return Me.IsNull(Me.tableMovie.ProducerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProducerNull()
            Me(Me.tableMovie.ProducerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountryNull() As Boolean
            Return Me.IsNull(Me.tableMovie.CountryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountryNull()
            Me(Me.tableMovie.CountryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryNull() As Boolean
            Return Me.IsNull(Me.tableMovie.CategoryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryNull()
            Me(Me.tableMovie.CategoryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYearNull() As Boolean
            Return Me.IsNull(Me.tableMovie.YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYearNull()
            Me(Me.tableMovie.YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLengthNull() As Boolean
            Return Me.IsNull(Me.tableMovie.LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLengthNull()
            Me(Me.tableMovie.LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActorsNull() As Boolean
            Return Me.IsNull(Me.tableMovie.ActorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActorsNull()
            Me(Me.tableMovie.ActorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsURLNull() As Boolean
            Return Me.IsNull(Me.tableMovie.URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetURLNull()
            Me(Me.tableMovie.URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableMovie.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableMovie.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tableMovie.CommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsNull()
            Me(Me.tableMovie.CommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVideoFormatNull() As Boolean
            Return Me.IsNull(Me.tableMovie.VideoFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVideoFormatNull()
            Me(Me.tableMovie.VideoFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVideoBitrateNull() As Boolean
            Return Me.IsNull(Me.tableMovie.VideoBitrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVideoBitrateNull()
            Me(Me.tableMovie.VideoBitrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAudioFormatNull() As Boolean
            Return Me.IsNull(Me.tableMovie.AudioFormatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAudioFormatNull()
            Me(Me.tableMovie.AudioFormatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAudioBitrateNull() As Boolean
            Return Me.IsNull(Me.tableMovie.AudioBitrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAudioBitrateNull()
            Me(Me.tableMovie.AudioBitrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResolutionNull() As Boolean
            Return Me.IsNull(Me.tableMovie.ResolutionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResolutionNull()
            Me(Me.tableMovie.ResolutionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFramerateNull() As Boolean
            Return Me.IsNull(Me.tableMovie.FramerateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFramerateNull()
            Me(Me.tableMovie.FramerateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLanguagesNull() As Boolean
            Return Me.IsNull(Me.tableMovie.LanguagesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLanguagesNull()
            Me(Me.tableMovie.LanguagesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateAddedNull() As Boolean
            Return Me.IsNull(Me.tableMovie.DateAddedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateAddedNull()
            Me(Me.tableMovie.DateAddedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubtitlesNull() As Boolean
            Return Me.IsNull(Me.tableMovie.SubtitlesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubtitlesNull()
            Me(Me.tableMovie.SubtitlesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSizeNull() As Boolean
            Return Me.IsNull(Me.tableMovie.SizeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSizeNull()
            Me(Me.tableMovie.SizeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDisksNull() As Boolean
            Return Me.IsNull(Me.tableMovie.DisksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDisksNull()
            Me(Me.tableMovie.DisksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLength_NumNull() As Boolean
            Return Me.IsNull(Me.tableMovie.Length_NumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLength_NumNull()
            Me(Me.tableMovie.Length_NumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPictureNull() As Boolean
            Return Me.IsNull(Me.tableMovie.PictureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPictureNull()
            Me(Me.tableMovie.PictureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFanartNull() As Boolean
            Return Me.IsNull(Me.tableMovie.FanartColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFanartNull()
            Me(Me.tableMovie.FanartColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCertificationNull() As Boolean
            Return Me.IsNull(Me.tableMovie.CertificationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCertificationNull()
            Me(Me.tableMovie.CertificationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWriterNull() As Boolean
            Return Me.IsNull(Me.tableMovie.WriterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWriterNull()
            Me(Me.tableMovie.WriterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWatchedNull() As Boolean
            Return Me.IsNull(Me.tableMovie.WatchedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWatchedNull()
            Me(Me.tableMovie.WatchedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateWatchedNull() As Boolean
            Return Me.IsNull(Me.tableMovie.DateWatchedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateWatchedNull()
            Me(Me.tableMovie.DateWatchedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFavoriteNull() As Boolean
            Return Me.IsNull(Me.tableMovie.FavoriteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFavoriteNull()
            Me(Me.tableMovie.FavoriteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMDB_IdNull() As Boolean
            Return Me.IsNull(Me.tableMovie.IMDB_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMDB_IdNull()
            Me(Me.tableMovie.IMDB_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMDB_IdNull() As Boolean
            Return Me.IsNull(Me.tableMovie.TMDB_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMDB_IdNull()
            Me(Me.tableMovie.TMDB_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSourceTrailerNull() As Boolean
            Return Me.IsNull(Me.tableMovie.SourceTrailerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSourceTrailerNull()
            Me(Me.tableMovie.SourceTrailerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagLineNull() As Boolean
            Return Me.IsNull(Me.tableMovie.TagLineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagLineNull()
            Me(Me.tableMovie.TagLineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagsNull() As Boolean
            Return Me.IsNull(Me.tableMovie.TagsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagsNull()
            Me(Me.tableMovie.TagsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudioNull() As Boolean
            Return Me.IsNull(Me.tableMovie.StudioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudioNull()
            Me(Me.tableMovie.StudioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMDB_RankNull() As Boolean
            Return Me.IsNull(Me.tableMovie.IMDB_RankColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMDB_RankNull()
            Me(Me.tableMovie.IMDB_RankColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The name is the Is prefix followed by the column name IsOnline; it tests IsOnlineColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsOnlineNull() As Boolean
            Return Me.IsNull(Me.tableMovie.IsOnlineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsOnlineNull()
            Me(Me.tableMovie.IsOnlineColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The same naming applies to IsOnlineTrailer: the prefix plus the column name, testing
        ''' IsOnlineTrailerColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsOnlineTrailerNull() As Boolean
            Return Me.IsNull(Me.tableMovie.IsOnlineTrailerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsOnlineTrailerNull()
            Me(Me.tableMovie.IsOnlineTrailerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAspectratioNull() As Boolean
            Return Me.IsNull(Me.tableMovie.AspectratioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAspectratioNull()
            Me(Me.tableMovie.AspectratioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCategoryTraktNull() As Boolean
            Return Me.IsNull(Me.tableMovie.CategoryTraktColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCategoryTraktNull()
            Me(Me.tableMovie.CategoryTraktColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPositionNull() As Boolean
            Return Me.IsNull(Me.tableMovie.LastPositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPositionNull()
            Me(Me.tableMovie.LastPositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAudioChannelCountNull() As Boolean
            ' Pairs with the AudioChannelCount getter. Test here first, because reading a DBNull
            ' there throws.
            Return Me.IsNull(Me.tableMovie.AudioChannelCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAudioChannelCountNull()
            Me(Me.tableMovie.AudioChannelCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersonsNull() As Boolean
            ' The same guard for Persons: its getter throws StrongTypingException when this
            ' returns True.
            Return Me.IsNull(Me.tableMovie.PersonsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPersonsNull()
            Me(Me.tableMovie.PersonsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContents_IdNull() As Boolean
            ' True when the movie has no contents id. Reading Contents_Id would then throw.
            Return Me.IsNull(Me.tableMovie.Contents_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContents_IdNull()
            ' After this, Contents_Id stays unreadable until a value is written again.
            Me(Me.tableMovie.Contents_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lists the CustomFields child rows of this movie; both branches return an array, never
        ''' Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCustomFieldsRows() As CustomFieldsRow()
            ' The relation is looked up by name on every call; a name with no matching relation
            ' takes this branch and yields the empty array instead of an error.
            If (Me.Table.ChildRelations("Movie_CustomFields") Is Nothing) Then
                ' An upper bound of -1 gives a zero-length array, so callers can loop over the
                ' result without a Nothing check when the table has no "Movie_CustomFields"
                ' relation.
                Return New CustomFieldsRow(-1) {}
            Else
                ' The direct array cast succeeds only when the child table hands back a
                ' CustomFieldsRow() array; an array built as plain DataRow() would throw
                ' InvalidCastException here. The result is a new array, so rows added to the child
                ' table afterwards are not in it.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Movie_CustomFields")),CustomFieldsRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CustomFieldsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed view of Me.Table, set once in the constructor. The accessors use it rather than
        ''' casting Table on each call.
        ''' </summary>
        Private tableCustomFields As CustomFieldsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This cast throws InvalidCastException if the builder belongs to any table other than
            ' a CustomFieldsDataTable. Construction therefore fails for rows of any other table.
            Me.tableCustomFields = CType(Me.Table,CustomFieldsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomField1() As String
            Get
                Try 
                    ' Each free field is a String column, converted as stored. The five getters
                    ' and Edition all behave alike.
                    Return CType(Me(Me.tableCustomFields.CustomField1Column),String)
                Catch e As Global.System.InvalidCastException
                    ' This is the same wrap as the movie getters: DBNull in CustomField1 becomes a
                    ' StrongTypingException with the cast failure as its inner exception.
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomField1 in Tabelle CustomFields ist DBNull.", e)
                End Try
            End Get
            Set
                ' Stored as given, without any check on the value.
                Me(Me.tableCustomFields.CustomField1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomField2() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.CustomField2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomField2 in Tabelle CustomFields ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.CustomField2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomField3() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.CustomField3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomField3 in Tabelle CustomFields ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.CustomField3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomField4() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.CustomField4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomField4 in Tabelle CustomFields ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.CustomField4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomField5() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.CustomField5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomField5 in Tabelle CustomFields ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.CustomField5Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Edition here is the CustomFields table's own column, separate from the Movie table's
        ''' EditionColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Edition() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.EditionColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' DBNull in the Edition column throws here, just as in the five free fields.
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Edition in Tabelle CustomFields ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.EditionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
