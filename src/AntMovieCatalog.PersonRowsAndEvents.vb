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
                ' Only InvalidCastException is caught. Any other failure from the row indexer,
                ' such as reading a deleted row, leaves this getter unchanged and reaches the
                ' caller as it was raised.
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
        ''' Persons is computed by InitExpressions and read-only; guard reads with IsPersonsNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Persons() As String
            Get
                ' Persons is computed from other columns, so a read here already reflects edits
                ' made to those columns. The getter keeps nothing between calls and works out
                ' nothing itself; it only converts what the column yields.
                Try 
                    Return CType(Me(Me.tableMovie.PersonsColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The message names both the column and the table, and the inner exception
                    ' keeps the original cast failure. A caller that catches StrongTypingException
                    ' can still tell which getter failed and why.
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Persons in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                ' The column is read-only, so this and SetPersonsNull throw ReadOnlyException.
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
                ' The Integer is boxed and stored as given. An id of 0 is an ordinary value, so
                ' IsNull on this column stays False after 0 is written; only DBNull counts as
                ' empty.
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
                    ' This wrap is what sets Contents_Id apart from Movie_Id above. A DBNull read
                    ' of Movie_Id escapes as a plain InvalidCastException, while here the caller
                    ' always sees StrongTypingException.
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
        
        ''' <summary>
        ''' After SetNumberNull, IsNumberNull returns True. The listing in Program then prints
        ''' nothing after the "#", because it tests IsNumberNull before it reads or converts Number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumberNull()
            ' Convert.DBNull is the same object as DBNull.Value. Writing it is how a column is
            ' cleared; assigning through a typed property never clears one.
            Me(Me.tableMovie.NumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Like every Is...Null test here, this reads the row's default version of the value.
        ''' Inside an open BeginEdit that is the proposed value, so a column cleared but not yet
        ''' committed already reports True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckedNull() As Boolean
            Return Me.IsNull(Me.tableMovie.CheckedColumn)
        End Function
        
        ''' <summary>
        ''' Writing DBNull through the indexer takes the normal column-change path. An Unchanged row
        ''' becomes Modified, and ColumnChanging and ColumnChanged fire as for any other write, so
        ''' clearing a value is tracked and can be rolled back with RejectChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckedNull()
            Me(Me.tableMovie.CheckedColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' MediaLabel and MediaType are separate columns. Clearing one with its Set method leaves
        ''' the other as it was, and each must be tested with its own Is method.
        ''' </summary>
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
        
        ''' <summary>
        ''' If the column's AllowDBNull is False, this write throws NoNullAllowedException and the
        ''' previous value stays in place. The same holds for every Set...Null method below.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMediaTypeNull()
            Me(Me.tableMovie.MediaTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Source and SourceTrailer are distinct columns, each with its own pair further down. A
        ''' DBNull in one says nothing about the other.
        ''' </summary>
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
        
        ''' <summary>
        ''' Set_DateNull clears only DateColumn. DateAdded and DateWatched have their own pairs and
        ''' keep their values when this runs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableMovie.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Clearing Borrower through SetBorrowerNull is what makes IsBorrowerNull report True
        ''' afterwards. Writing an empty string instead stores a value, so the test would still
        ''' return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBorrowerNull() As Boolean
            Return Me.IsNull(Me.tableMovie.BorrowerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBorrowerNull()
            Me(Me.tableMovie.BorrowerColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Rating and RatingUser are two columns with two pairs. A DBNull in one does not affect
        ''' the other, and each must be cleared separately.
        ''' </summary>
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
        
        ''' <summary>
        ''' Program tests this before reading OriginalTitle and prints empty text in the title slot
        ''' when it returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOriginalTitleNull() As Boolean
            Return Me.IsNull(Me.tableMovie.OriginalTitleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOriginalTitleNull()
            Me(Me.tableMovie.OriginalTitleColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' TranslatedTitle and FormattedTitle are stored apart from OriginalTitle. Program's
        ''' listing reads only OriginalTitle, so clearing either of these does not change its
        ''' output.
        ''' </summary>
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
        
        ''' <summary>
        ''' This tests the Movie table's own EditionColumn. The edition printed on Program's
        ''' custom-fields line comes from the CustomFields row instead, so clearing this one leaves
        ''' that line unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditionNull() As Boolean
            Return Me.IsNull(Me.tableMovie.EditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditionNull()
            Me(Me.tableMovie.EditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Director here is a column of the movie row. It is independent of the IsDirector flag on
        ''' person rows, which is what Program turns into the "director" role.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDirectorNull() As Boolean
            Return Me.IsNull(Me.tableMovie.DirectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDirectorNull()
            Me(Me.tableMovie.DirectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' In the same way, Producer on the movie is separate from PersonRow.IsProducer. Clearing
        ''' one leaves the other as it was.
        ''' </summary>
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
        
        ''' <summary>
        ''' Program tests this before passing Year to its output. When a year is stored, that value
        ''' appears inside the parentheses; when this returns True, the parentheses stay empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYearNull() As Boolean
            Return Me.IsNull(Me.tableMovie.YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYearNull()
            Me(Me.tableMovie.YearColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' LengthColumn and Length_NumColumn are different columns with separate pairs. Clearing
        ''' Length leaves Length_Num in place, and Length_Num is the value Program prints as
        ''' minutes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLengthNull() As Boolean
            Return Me.IsNull(Me.tableMovie.LengthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLengthNull()
            Me(Me.tableMovie.LengthColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Actors on the movie row is a column of its own. This test does not consult the person
        ''' rows under the Persons tables.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActorsNull() As Boolean
            Return Me.IsNull(Me.tableMovie.ActorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActorsNull()
            Me(Me.tableMovie.ActorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' This has the same method name as PersonRow.IsURLNull, but it is bound through tableMovie
        ''' to the Movie table's URLColumn, so the two never affect each other.
        ''' </summary>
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
        
        ''' <summary>
        ''' Comments and Description are separate columns, and each is cleared only by its own Set
        ''' method.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsNull() As Boolean
            Return Me.IsNull(Me.tableMovie.CommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsNull()
            Me(Me.tableMovie.CommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The video and audio columns each carry their own pair. A movie can hold a VideoFormat
        ''' value while VideoBitrate is DBNull, so test each column before reading it.
        ''' </summary>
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
        
        ''' <summary>
        ''' Languages and Subtitles are tested separately. A DBNull in one does not mean the other
        ''' is empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLanguagesNull() As Boolean
            Return Me.IsNull(Me.tableMovie.LanguagesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLanguagesNull()
            Me(Me.tableMovie.LanguagesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DateAdded is its own column, distinct from the DateColumn tested by Is_DateNull and from
        ''' DateWatched.
        ''' </summary>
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
        
        ''' <summary>
        ''' Program relies on this test before CStr(movie.Length_Num). For a stored 95 it prints "95
        ''' min"; when this returns True, it prints " min" with the number left out.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLength_NumNull() As Boolean
            Return Me.IsNull(Me.tableMovie.Length_NumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLength_NumNull()
            Me(Me.tableMovie.Length_NumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Picture here belongs to the movie. PersonRow has an IsPictureNull of the same name,
        ''' which is bound to the Person table's column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPictureNull() As Boolean
            Return Me.IsNull(Me.tableMovie.PictureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPictureNull()
            Me(Me.tableMovie.PictureColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Fanart has its own pair, and clearing Picture does not clear it.
        ''' </summary>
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
        
        ''' <summary>
        ''' Writer on the movie row is separate from the IsWriter flag that Program reads on person
        ''' rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWriterNull() As Boolean
            Return Me.IsNull(Me.tableMovie.WriterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWriterNull()
            Me(Me.tableMovie.WriterColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Watched, DateWatched and LastPosition each have separate pairs. Clearing Watched does
        ''' not reset the other two.
        ''' </summary>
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
        
        ''' <summary>
        ''' This has the same name as PersonRow.IsFavoriteNull, but it is tested against the Movie
        ''' table's FavoriteColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFavoriteNull() As Boolean
            Return Me.IsNull(Me.tableMovie.FavoriteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFavoriteNull()
            Me(Me.tableMovie.FavoriteColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Movie rows and person rows each have IMDB_Id and TMDB_Id pairs. This one tests only the
        ''' movie's column.
        ''' </summary>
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
        
        ''' <summary>
        ''' TagLine and Tags are two columns with two separate pairs.
        ''' </summary>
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
        
        ''' <summary>
        ''' The clearing method drops one "Is": the pair is IsIsOnlineNull and SetIsOnlineNull, and
        ''' both act on IsOnlineColumn.
        ''' </summary>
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
        
        ''' <summary>
        ''' Likewise, SetIsOnlineTrailerNull pairs with IsIsOnlineTrailerNull, and both act on
        ''' IsOnlineTrailerColumn.
        ''' </summary>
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
        
        ''' <summary>
        ''' CategoryTrakt is a column apart from Category, and the two pairs do not affect each
        ''' other.
        ''' </summary>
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
        
        ''' <summary>
        ''' After this runs, IsAudioChannelCountNull returns True and the AudioChannelCount getter
        ''' throws until a value is written again.
        ''' </summary>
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
        
        ''' <summary>
        ''' The constructor is Friend, so rows of this class are created inside this assembly from a
        ''' DataRowBuilder, which a DataTable supplies when it creates rows. Code outside the
        ''' assembly cannot create one with New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' MyBase.New must run first. It attaches the row to its table, and the cast below
            ' reads Me.Table.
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
        
        ''' <summary>
        ''' CustomField2 through CustomField5 repeat CustomField1, each on its own column. Program
        ''' reads all five only after their Is...Null tests return False.
        ''' </summary>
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
        
        ''' <summary>
        ''' Movie_Id here is a column of the CustomFields table, apart from MovieRow.Movie_Id.
        ''' Unlike that getter, this one is wrapped, so a DBNull read raises StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Movie_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomFields.Movie_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Movie_Id in Tabelle CustomFields ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFields.Movie_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This walks up the "Movie_CustomFields" relation, the same relation that
        ''' MovieRow.GetCustomFieldsRows walks down. A row taken from that array reports its movie
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MovieRow() As MovieRow
            Get
                ' The result is Nothing when this row's key is DBNull or matches no movie, so
                ' check it before calling members on it.
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Movie_CustomFields")),MovieRow)
            End Get
            Set
                ' Reassigning moves this row under another movie. Afterwards it appears in that
                ' movie's GetCustomFieldsRows and no longer in the old movie's.
                Me.SetParentRow(value, Me.Table.ParentRelations("Movie_CustomFields"))
            End Set
        End Property
        
        ''' <summary>
        ''' Program calls this test and the five others before each read. It prints empty text
        ''' between the bars for any field that is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomField1Null() As Boolean
            Return Me.IsNull(Me.tableCustomFields.CustomField1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomField1Null()
            Me(Me.tableCustomFields.CustomField1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomField2Null() As Boolean
            Return Me.IsNull(Me.tableCustomFields.CustomField2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomField2Null()
            Me(Me.tableCustomFields.CustomField2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomField3Null() As Boolean
            Return Me.IsNull(Me.tableCustomFields.CustomField3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomField3Null()
            Me(Me.tableCustomFields.CustomField3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomField4Null() As Boolean
            Return Me.IsNull(Me.tableCustomFields.CustomField4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomField4Null()
            Me(Me.tableCustomFields.CustomField4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomField5Null() As Boolean
            Return Me.IsNull(Me.tableCustomFields.CustomField5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomField5Null()
            Me(Me.tableCustomFields.CustomField5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditionNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.EditionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditionNull()
            Me(Me.tableCustomFields.EditionColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Test this before reading Movie_Id, whose getter throws StrongTypingException on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMovie_IdNull() As Boolean
            Return Me.IsNull(Me.tableCustomFields.Movie_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMovie_IdNull()
            Me(Me.tableCustomFields.Movie_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PersonsRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning PersonsDataTable, set once in the constructor and used by
        ''' every accessor below.
        ''' </summary>
        Private tablePersons As PersonsDataTable
        
        ''' <summary>
        ''' Construction works as in CustomFieldsRow: Friend and builder-based, with the cast
        ''' throwing for rows built for any other table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePersons = CType(Me.Table,PersonsDataTable)
        End Sub
        
        ''' <summary>
        ''' Persons_Id has no Try, so a DBNull here surfaces as InvalidCastException rather than
        ''' StrongTypingException. PersonRow.Persons_Id further down behaves differently.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Persons_Id() As Integer
            Get
                Return CType(Me(Me.tablePersons.Persons_IdColumn),Integer)
            End Get
            Set
                Me(Me.tablePersons.Persons_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Catalog_Id may be DBNull. Check IsCatalog_IdNull before reading, because the getter then
        ''' throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Catalog_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePersons.Catalog_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Catalog_Id in Tabelle Persons ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePersons.Catalog_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Looks up the parent through "Catalog_Persons". The result is Nothing when the key is
        ''' DBNull or no catalog row matches.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CatalogRow() As CatalogRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Catalog_Persons")),CatalogRow)
            End Get
            Set
                ' Assigning a catalog row copies its key into this row, so the whole Persons group
                ' then belongs to that catalog and is reached from its GetPersonsRows.
                Me.SetParentRow(value, Me.Table.ParentRelations("Catalog_Persons"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCatalog_IdNull() As Boolean
            Return Me.IsNull(Me.tablePersons.Catalog_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCatalog_IdNull()
            Me(Me.tablePersons.Catalog_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Program reaches each person through this method. The array returned is built at the
        ''' call, so rows added afterwards are not in it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetPersonRows() As PersonRow()
            ' A missing "Persons_Person" relation gives an empty array here, so Program's inner
            ' loop simply runs zero times.
            If (Me.Table.ChildRelations("Persons_Person") Is Nothing) Then
                Return New PersonRow(-1) {}
            Else
                ' The cast works only when the child table returns a PersonRow() array. A plain
                ' DataRow() array makes it throw InvalidCastException.
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Persons_Person")),PersonRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PersonRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed PersonDataTable of this row. Every getter, setter and Is/Set pair below takes its
        ''' column from here.
        ''' </summary>
        Private tablePerson As PersonDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' This throws InvalidCastException if the row is built for any table other than a
            ' PersonDataTable.
            Me.tablePerson = CType(Me.Table,PersonDataTable)
        End Sub
        
        ''' <summary>
        ''' Program tests IsNameNull before reading Name. When the name is DBNull it prints an empty
        ''' name, as in "person:  (actor)".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerson.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.NameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AlternateName is a separate column from Name. A stored alternate name does not make Name
        ''' readable when Name is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlternateName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerson.AlternateNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AlternateName in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.AlternateNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Born is typed as String, so whatever text is stored comes back unchanged, with no date
        ''' parsing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Born() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerson.BornColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Born in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.BornColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BirthPlace() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerson.BirthPlaceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte BirthPlace in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.BirthPlaceColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' MiniBiography and Biography are two columns, each with its own getter and pair.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MiniBiography() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerson.MiniBiographyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MiniBiography in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.MiniBiographyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Biography() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerson.BiographyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Biography in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.BiographyColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This has the same property name as the movie row's URL, but it reads the Person table's
        ''' URLColumn.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property URL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerson.URLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte URL in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.URLColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IMDB_Id and TMDB_Id are Strings on person rows, so the ids are kept and returned as
        ''' text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IMDB_Id() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerson.IMDB_IdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IMDB_Id in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.IMDB_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMDB_Id() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerson.TMDB_IdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TMDB_Id in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.TMDB_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The four role flags read as Boolean but have no default. A DBNull flag throws
        ''' StrongTypingException here instead of reading as False, which is why Program tests
        ''' IsIsActorNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsActor() As Boolean
            Get
                Try 
                    ' With Option Strict Off the conversion is late-bound. A stored Boolean comes
                    ' back directly, and stored text of "True" or "False" is converted as well.
                    Return CType(Me(Me.tablePerson.IsActorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IsActor in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.IsActorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsProducer, IsDirector and IsWriter work like IsActor, each on its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsProducer() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePerson.IsProducerColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IsProducer in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.IsProducerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsDirector() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePerson.IsDirectorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IsDirector in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.IsDirectorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsWriter() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePerson.IsWriterColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte IsWriter in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.IsWriterColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Favorite on a person is typed String here, not Boolean, so its stored text is returned
        ''' unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Favorite() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerson.FavoriteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Favorite in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.FavoriteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Photos and Picture are separate String columns with separate pairs.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Photos() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerson.PhotosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Photos in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.PhotosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Picture() As String
            Get
                Try 
                    Return CType(Me(Me.tablePerson.PictureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Picture in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.PictureColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike PersonsRow.Persons_Id, this getter is wrapped, so DBNull raises
        ''' StrongTypingException. Test IsPersons_IdNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Persons_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePerson.Persons_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Persons_Id in Tabelle Person ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePerson.Persons_IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This walks up "Persons_Person", the relation that PersonsRow.GetPersonRows walks down.
        ''' The result is Nothing when there is no matching PersonsRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PersonsRow() As PersonsRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Persons_Person")),PersonsRow)
            End Get
            Set
                ' Setting a PersonsRow moves this person under that group. Passing Nothing clears
                ' the key columns, and the person then drops out of every group's GetPersonRows.
                Me.SetParentRow(value, Me.Table.ParentRelations("Persons_Person"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablePerson.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tablePerson.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlternateNameNull() As Boolean
            Return Me.IsNull(Me.tablePerson.AlternateNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlternateNameNull()
            Me(Me.tablePerson.AlternateNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBornNull() As Boolean
            Return Me.IsNull(Me.tablePerson.BornColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBornNull()
            Me(Me.tablePerson.BornColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirthPlaceNull() As Boolean
            Return Me.IsNull(Me.tablePerson.BirthPlaceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirthPlaceNull()
            Me(Me.tablePerson.BirthPlaceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMiniBiographyNull() As Boolean
            Return Me.IsNull(Me.tablePerson.MiniBiographyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMiniBiographyNull()
            Me(Me.tablePerson.MiniBiographyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBiographyNull() As Boolean
            Return Me.IsNull(Me.tablePerson.BiographyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBiographyNull()
            Me(Me.tablePerson.BiographyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsURLNull() As Boolean
            Return Me.IsNull(Me.tablePerson.URLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetURLNull()
            Me(Me.tablePerson.URLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIMDB_IdNull() As Boolean
            Return Me.IsNull(Me.tablePerson.IMDB_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIMDB_IdNull()
            Me(Me.tablePerson.IMDB_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMDB_IdNull() As Boolean
            Return Me.IsNull(Me.tablePerson.TMDB_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMDB_IdNull()
            Me(Me.tablePerson.TMDB_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' When this returns True, Program leaves "actor" out of the role list without calling the
        ''' getter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsActorNull() As Boolean
            Return Me.IsNull(Me.tablePerson.IsActorColumn)
        End Function
        
        ''' <summary>
        ''' After this runs, a person whose only role was actor prints with empty parentheses,
        ''' "person: Name ()", because String.Join of an empty list gives empty text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsActorNull()
            Me(Me.tablePerson.IsActorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsProducerNull() As Boolean
            Return Me.IsNull(Me.tablePerson.IsProducerColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsProducerNull()
            Me(Me.tablePerson.IsProducerColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsDirectorNull() As Boolean
            Return Me.IsNull(Me.tablePerson.IsDirectorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsDirectorNull()
            Me(Me.tablePerson.IsDirectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A writer flag stored as False and one cleared here both leave "writer" out of Program's
        ''' output. Only the cleared one makes this test return True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsWriterNull() As Boolean
            Return Me.IsNull(Me.tablePerson.IsWriterColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsWriterNull()
            Me(Me.tablePerson.IsWriterColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFavoriteNull() As Boolean
            Return Me.IsNull(Me.tablePerson.FavoriteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFavoriteNull()
            Me(Me.tablePerson.FavoriteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhotosNull() As Boolean
            Return Me.IsNull(Me.tablePerson.PhotosColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhotosNull()
            Me(Me.tablePerson.PhotosColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPictureNull() As Boolean
            Return Me.IsNull(Me.tablePerson.PictureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPictureNull()
            Me(Me.tablePerson.PictureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPersons_IdNull() As Boolean
            Return Me.IsNull(Me.tablePerson.Persons_IdColumn)
        End Function
        
        ''' <summary>
        ''' Once this runs, reads of Persons_Id throw until a value is written again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPersons_IdNull()
            Me(Me.tablePerson.Persons_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CatalogRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row and the action are captured once by the constructor, and no member here changes
        ''' them afterwards.
        ''' </summary>
        Private eventRow As CatalogRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Pairs a catalog row with the DataRowAction that applies to it, such as Add, Change,
        ''' Delete, Commit or Rollback.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CatalogRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Typed as CatalogRow, so a handler can use catalog members without casting from DataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CatalogRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action tells the handler what happened. Row is the same object that was passed to the
        ''' constructor, not a copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PropertiesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same shape as CatalogRowChangeEvent, with the row typed as PropertiesRow.
        ''' </summary>
        Private eventRow As PropertiesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Nothing checks row for Nothing; a Nothing row is stored and returned as given.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PropertiesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PropertiesRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MyFilmsSettingsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds a MyFilmsSettingsRow, and the field is set only by the constructor below.
        ''' </summary>
        Private eventRow As MyFilmsSettingsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MyFilmsSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MyFilmsSettingsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' There is no setter, so the action recorded at construction is the one every handler
        ''' sees.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UsersRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' UsersRowChangeEvent carries a UsersRow. UserRowChangeEvent below carries the singular
        ''' UserRow, which is a different type.
        ''' </summary>
        Private eventRow As UsersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UsersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UsersRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UserRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row here is a UserRow, not the UsersRow of the class above.
        ''' </summary>
        Private eventRow As UserRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UserRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomFieldsPropertiesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries a CustomFieldsPropertiesRow. CustomFieldRowChangeEvent and
        ''' CustomFieldsRowChangeEvent further down each carry a different row type.
        ''' </summary>
        Private eventRow As CustomFieldsPropertiesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CustomFieldsPropertiesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CustomFieldsPropertiesRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomFieldRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row is typed as the singular CustomFieldRow.
        ''' </summary>
        Private eventRow As CustomFieldRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CustomFieldRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CustomFieldRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ListValueRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Same two fields as the other argument classes, typed here for ListValueRow.
        ''' </summary>
        Private eventRow As ListValueRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ListValueRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ListValueRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' ContentsRow is the parent of movies through "Contents_Movie", but this argument holds
        ''' only the row and the action, not the row's movies.
        ''' </summary>
        Private eventRow As ContentsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ContentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ContentsRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MovieRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries a MovieRow, so a handler can call members such as GetCustomFieldsRows or
        ''' IsPersonsNull directly on Row.
        ''' </summary>
        Private eventRow As MovieRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MovieRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MovieRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomFieldsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Row is a CustomFieldsRow, whose MovieRow property leads back to the owning movie.
        ''' </summary>
        Private eventRow As CustomFieldsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CustomFieldsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CustomFieldsRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PersonsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries a PersonsRow, the group row whose GetPersonRows lists the people in it.
        ''' </summary>
        Private eventRow As PersonsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PersonsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PersonsRow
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PersonRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Carries a single PersonRow, whose PersonsRow property leads to its group.
        ''' </summary>
        Private eventRow As PersonRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PersonRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PersonRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' As in every argument class here, Action is read-only and returns the value given to the
        ''' constructor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
End Class
