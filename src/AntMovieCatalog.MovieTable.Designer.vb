Partial Public Class AntMovieCatalog
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MovieDataTable
        Inherits Global.System.Data.TypedTableBase(Of MovieRow)
        
        Private columnNumber As Global.System.Data.DataColumn
        
        Private columnChecked As Global.System.Data.DataColumn
        
        Private columnMediaLabel As Global.System.Data.DataColumn
        
        Private columnMediaType As Global.System.Data.DataColumn
        
        Private columnSource As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnBorrower As Global.System.Data.DataColumn
        
        Private columnRating As Global.System.Data.DataColumn
        
        Private columnRatingUser As Global.System.Data.DataColumn
        
        Private columnOriginalTitle As Global.System.Data.DataColumn
        
        Private columnTranslatedTitle As Global.System.Data.DataColumn
        
        Private columnFormattedTitle As Global.System.Data.DataColumn
        
        Private columnEdition As Global.System.Data.DataColumn
        
        Private columnDirector As Global.System.Data.DataColumn
        
        Private columnProducer As Global.System.Data.DataColumn
        
        Private columnCountry As Global.System.Data.DataColumn
        
        Private columnCategory As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        Private columnLength As Global.System.Data.DataColumn
        
        Private columnActors As Global.System.Data.DataColumn
        
        Private columnURL As Global.System.Data.DataColumn
        
        Private columnDescription As Global.System.Data.DataColumn
        
        Private columnComments As Global.System.Data.DataColumn
        
        Private columnVideoFormat As Global.System.Data.DataColumn
        
        Private columnVideoBitrate As Global.System.Data.DataColumn
        
        Private columnAudioFormat As Global.System.Data.DataColumn
        
        Private columnAudioBitrate As Global.System.Data.DataColumn
        
        Private columnResolution As Global.System.Data.DataColumn
        
        Private columnFramerate As Global.System.Data.DataColumn
        
        Private columnLanguages As Global.System.Data.DataColumn
        
        Private columnDateAdded As Global.System.Data.DataColumn
        
        Private columnSubtitles As Global.System.Data.DataColumn
        
        Private columnSize As Global.System.Data.DataColumn
        
        Private columnDisks As Global.System.Data.DataColumn
        
        Private columnLength_Num As Global.System.Data.DataColumn
        
        Private columnPicture As Global.System.Data.DataColumn
        
        Private columnFanart As Global.System.Data.DataColumn
        
        Private columnCertification As Global.System.Data.DataColumn
        
        Private columnWriter As Global.System.Data.DataColumn
        
        Private columnWatched As Global.System.Data.DataColumn
        
        Private columnDateWatched As Global.System.Data.DataColumn
        
        Private columnFavorite As Global.System.Data.DataColumn
        
        Private columnIMDB_Id As Global.System.Data.DataColumn
        
        Private columnTMDB_Id As Global.System.Data.DataColumn
        
        Private columnSourceTrailer As Global.System.Data.DataColumn
        
        Private columnTagLine As Global.System.Data.DataColumn
        
        Private columnTags As Global.System.Data.DataColumn
        
        Private columnStudio As Global.System.Data.DataColumn
        
        Private columnIMDB_Rank As Global.System.Data.DataColumn
        
        Private columnIsOnline As Global.System.Data.DataColumn
        
        Private columnIsOnlineTrailer As Global.System.Data.DataColumn
        
        Private columnAspectratio As Global.System.Data.DataColumn
        
        Private columnCategoryTrakt As Global.System.Data.DataColumn
        
        Private columnLastPosition As Global.System.Data.DataColumn
        
        Private columnAudioChannelCount As Global.System.Data.DataColumn
        
        Private columnPersons As Global.System.Data.DataColumn
        
        Private columnMovie_Id As Global.System.Data.DataColumn
        
        Private columnContents_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "Movie"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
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
        Public ReadOnly Property NumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CheckedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChecked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MediaLabelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMediaLabel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MediaTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMediaType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SourceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSource
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BorrowerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBorrower
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RatingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRating
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RatingUserColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRatingUser
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OriginalTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOriginalTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TranslatedTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranslatedTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormattedTitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormattedTitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEdition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DirectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDirector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProducerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProducer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCountry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LengthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLength
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property URLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnURL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VideoFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVideoFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VideoBitrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVideoBitrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AudioFormatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAudioFormat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AudioBitrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAudioBitrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResolutionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResolution
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FramerateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFramerate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LanguagesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLanguages
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateAddedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateAdded
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubtitlesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubtitles
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SizeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSize
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DisksColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisks
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Length_NumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLength_Num
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PictureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPicture
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FanartColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFanart
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CertificationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCertification
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WriterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWriter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WatchedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWatched
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateWatchedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateWatched
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FavoriteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFavorite
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMDB_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMDB_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TMDB_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTMDB_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SourceTrailerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceTrailer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagLineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTagLine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TagsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTags
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StudioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IMDB_RankColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIMDB_Rank
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsOnlineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsOnline
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsOnlineTrailerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsOnlineTrailer
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AspectratioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAspectratio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CategoryTraktColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCategoryTrakt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastPositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AudioChannelCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAudioChannelCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PersonsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPersons
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Movie_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMovie_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contents_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContents_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MovieRow
            Get
                Return CType(Me.Rows(index),MovieRow)
            End Get
        End Property
        
        Public Event MovieRowChanging As MovieRowChangeEventHandler
        
        Public Event MovieRowChanged As MovieRowChangeEventHandler
        
        Public Event MovieRowDeleting As MovieRowChangeEventHandler
        
        Public Event MovieRowDeleted As MovieRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMovieRow(ByVal row As MovieRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMovieRow( _
                    ByVal Number As Integer,  _
                    ByVal Checked As String,  _
                    ByVal MediaLabel As String,  _
                    ByVal MediaType As String,  _
                    ByVal Source As String,  _
                    ByVal _Date As String,  _
                    ByVal Borrower As String,  _
                    ByVal Rating As Decimal,  _
                    ByVal RatingUser As Decimal,  _
                    ByVal OriginalTitle As String,  _
                    ByVal TranslatedTitle As String,  _
                    ByVal FormattedTitle As String,  _
                    ByVal Edition As String,  _
                    ByVal Director As String,  _
                    ByVal Producer As String,  _
                    ByVal Country As String,  _
                    ByVal Category As String,  _
                    ByVal Year As String,  _
                    ByVal Length As String,  _
                    ByVal Actors As String,  _
                    ByVal URL As String,  _
                    ByVal Description As String,  _
                    ByVal Comments As String,  _
                    ByVal VideoFormat As String,  _
                    ByVal VideoBitrate As String,  _
                    ByVal AudioFormat As String,  _
                    ByVal AudioBitrate As String,  _
                    ByVal Resolution As String,  _
                    ByVal Framerate As String,  _
                    ByVal Languages As String,  _
                    ByVal DateAdded As Date,  _
                    ByVal Subtitles As String,  _
                    ByVal Size As String,  _
                    ByVal Disks As String,  _
                    ByVal Length_Num As Integer,  _
                    ByVal Picture As String,  _
                    ByVal Fanart As String,  _
                    ByVal Certification As String,  _
                    ByVal Writer As String,  _
                    ByVal Watched As String,  _
                    ByVal DateWatched As Date,  _
                    ByVal Favorite As String,  _
                    ByVal IMDB_Id As String,  _
                    ByVal TMDB_Id As String,  _
                    ByVal SourceTrailer As String,  _
                    ByVal TagLine As String,  _
                    ByVal Tags As String,  _
                    ByVal Studio As String,  _
                    ByVal IMDB_Rank As String,  _
                    ByVal IsOnline As String,  _
                    ByVal IsOnlineTrailer As String,  _
                    ByVal Aspectratio As String,  _
                    ByVal CategoryTrakt As String,  _
                    ByVal LastPosition As String,  _
                    ByVal AudioChannelCount As String,  _
                    ByVal Persons As String,  _
                    ByVal parentContentsRowByContents_Movie As ContentsRow) As MovieRow
            Dim rowMovieRow As MovieRow = CType(Me.NewRow,MovieRow)
            Dim columnValuesArray() As Object = New Object() {Number, Checked, MediaLabel, MediaType, Source, _Date, Borrower, Rating, RatingUser, OriginalTitle, TranslatedTitle, FormattedTitle, Edition, Director, Producer, Country, Category, Year, Length, Actors, URL, Description, Comments, VideoFormat, VideoBitrate, AudioFormat, AudioBitrate, Resolution, Framerate, Languages, DateAdded, Subtitles, Size, Disks, Length_Num, Picture, Fanart, Certification, Writer, Watched, DateWatched, Favorite, IMDB_Id, TMDB_Id, SourceTrailer, TagLine, Tags, Studio, IMDB_Rank, IsOnline, IsOnlineTrailer, Aspectratio, CategoryTrakt, LastPosition, AudioChannelCount, Persons, Nothing, Nothing}
            If (Not (parentContentsRowByContents_Movie) Is Nothing) Then
                columnValuesArray(57) = parentContentsRowByContents_Movie(0)
            End If
            rowMovieRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMovieRow)
            Return rowMovieRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMovieRow( _
                    ByVal Number As Integer,  _
                    ByVal Checked As String,  _
                    ByVal MediaLabel As String,  _
                    ByVal MediaType As String,  _
                    ByVal Source As String,  _
                    ByVal _Date As String,  _
                    ByVal Borrower As String,  _
                    ByVal Rating As Decimal,  _
                    ByVal RatingUser As Decimal,  _
                    ByVal OriginalTitle As String,  _
                    ByVal TranslatedTitle As String,  _
                    ByVal FormattedTitle As String,  _
                    ByVal Edition As String,  _
                    ByVal Director As String,  _
                    ByVal Producer As String,  _
                    ByVal Country As String,  _
                    ByVal Category As String,  _
                    ByVal Year As String,  _
                    ByVal Length As String,  _
                    ByVal Actors As String,  _
                    ByVal URL As String,  _
                    ByVal Description As String,  _
                    ByVal Comments As String,  _
                    ByVal VideoFormat As String,  _
                    ByVal VideoBitrate As String,  _
                    ByVal AudioFormat As String,  _
                    ByVal AudioBitrate As String,  _
                    ByVal Resolution As String,  _
                    ByVal Framerate As String,  _
                    ByVal Languages As String,  _
                    ByVal Subtitles As String,  _
                    ByVal Size As String,  _
                    ByVal Disks As String,  _
                    ByVal Picture As String,  _
                    ByVal Fanart As String,  _
                    ByVal Certification As String,  _
                    ByVal Writer As String,  _
                    ByVal Watched As String,  _
                    ByVal DateWatched As Date,  _
                    ByVal Favorite As String,  _
                    ByVal IMDB_Id As String,  _
                    ByVal TMDB_Id As String,  _
                    ByVal SourceTrailer As String,  _
                    ByVal TagLine As String,  _
                    ByVal Tags As String,  _
                    ByVal Studio As String,  _
                    ByVal IMDB_Rank As String,  _
                    ByVal IsOnline As String,  _
                    ByVal IsOnlineTrailer As String,  _
                    ByVal Aspectratio As String,  _
                    ByVal CategoryTrakt As String,  _
                    ByVal LastPosition As String,  _
                    ByVal AudioChannelCount As String,  _
                    ByVal parentContentsRowByContents_Movie As ContentsRow) As MovieRow
            Dim rowMovieRow As MovieRow = CType(Me.NewRow,MovieRow)
            Dim columnValuesArray() As Object = New Object() {Number, Checked, MediaLabel, MediaType, Source, _Date, Borrower, Rating, RatingUser, OriginalTitle, TranslatedTitle, FormattedTitle, Edition, Director, Producer, Country, Category, Year, Length, Actors, URL, Description, Comments, VideoFormat, VideoBitrate, AudioFormat, AudioBitrate, Resolution, Framerate, Languages, Nothing, Subtitles, Size, Disks, Nothing, Picture, Fanart, Certification, Writer, Watched, DateWatched, Favorite, IMDB_Id, TMDB_Id, SourceTrailer, TagLine, Tags, Studio, IMDB_Rank, IsOnline, IsOnlineTrailer, Aspectratio, CategoryTrakt, LastPosition, AudioChannelCount, Nothing, Nothing, Nothing}
            If (Not (parentContentsRowByContents_Movie) Is Nothing) Then
                columnValuesArray(57) = parentContentsRowByContents_Movie(0)
            End If
            rowMovieRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMovieRow)
            Return rowMovieRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MovieDataTable = CType(MyBase.Clone,MovieDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MovieDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnNumber = MyBase.Columns("Number")
            Me.columnChecked = MyBase.Columns("Checked")
            Me.columnMediaLabel = MyBase.Columns("MediaLabel")
            Me.columnMediaType = MyBase.Columns("MediaType")
            Me.columnSource = MyBase.Columns("Source")
            Me.columnDate = MyBase.Columns("Date")
            Me.columnBorrower = MyBase.Columns("Borrower")
            Me.columnRating = MyBase.Columns("Rating")
            Me.columnRatingUser = MyBase.Columns("RatingUser")
            Me.columnOriginalTitle = MyBase.Columns("OriginalTitle")
            Me.columnTranslatedTitle = MyBase.Columns("TranslatedTitle")
            Me.columnFormattedTitle = MyBase.Columns("FormattedTitle")
            Me.columnEdition = MyBase.Columns("Edition")
            Me.columnDirector = MyBase.Columns("Director")
            Me.columnProducer = MyBase.Columns("Producer")
            Me.columnCountry = MyBase.Columns("Country")
            Me.columnCategory = MyBase.Columns("Category")
            Me.columnYear = MyBase.Columns("Year")
            Me.columnLength = MyBase.Columns("Length")
            Me.columnActors = MyBase.Columns("Actors")
            Me.columnURL = MyBase.Columns("URL")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnComments = MyBase.Columns("Comments")
            Me.columnVideoFormat = MyBase.Columns("VideoFormat")
            Me.columnVideoBitrate = MyBase.Columns("VideoBitrate")
            Me.columnAudioFormat = MyBase.Columns("AudioFormat")
            Me.columnAudioBitrate = MyBase.Columns("AudioBitrate")
            Me.columnResolution = MyBase.Columns("Resolution")
            Me.columnFramerate = MyBase.Columns("Framerate")
            Me.columnLanguages = MyBase.Columns("Languages")
            Me.columnDateAdded = MyBase.Columns("DateAdded")
            Me.columnSubtitles = MyBase.Columns("Subtitles")
            Me.columnSize = MyBase.Columns("Size")
            Me.columnDisks = MyBase.Columns("Disks")
            Me.columnLength_Num = MyBase.Columns("Length_Num")
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnFanart = MyBase.Columns("Fanart")
            Me.columnCertification = MyBase.Columns("Certification")
            Me.columnWriter = MyBase.Columns("Writer")
            Me.columnWatched = MyBase.Columns("Watched")
            Me.columnDateWatched = MyBase.Columns("DateWatched")
            Me.columnFavorite = MyBase.Columns("Favorite")
            Me.columnIMDB_Id = MyBase.Columns("IMDB_Id")
            Me.columnTMDB_Id = MyBase.Columns("TMDB_Id")
            Me.columnSourceTrailer = MyBase.Columns("SourceTrailer")
            Me.columnTagLine = MyBase.Columns("TagLine")
            Me.columnTags = MyBase.Columns("Tags")
            Me.columnStudio = MyBase.Columns("Studio")
            Me.columnIMDB_Rank = MyBase.Columns("IMDB_Rank")
            Me.columnIsOnline = MyBase.Columns("IsOnline")
            Me.columnIsOnlineTrailer = MyBase.Columns("IsOnlineTrailer")
            Me.columnAspectratio = MyBase.Columns("Aspectratio")
            Me.columnCategoryTrakt = MyBase.Columns("CategoryTrakt")
            Me.columnLastPosition = MyBase.Columns("LastPosition")
            Me.columnAudioChannelCount = MyBase.Columns("AudioChannelCount")
            Me.columnPersons = MyBase.Columns("Persons")
            Me.columnMovie_Id = MyBase.Columns("Movie_Id")
            Me.columnContents_Id = MyBase.Columns("Contents_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnNumber = New Global.System.Data.DataColumn("Number", GetType(Integer), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnNumber)
            Me.columnChecked = New Global.System.Data.DataColumn("Checked", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnChecked)
            Me.columnMediaLabel = New Global.System.Data.DataColumn("MediaLabel", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnMediaLabel)
            Me.columnMediaType = New Global.System.Data.DataColumn("MediaType", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnMediaType)
            Me.columnSource = New Global.System.Data.DataColumn("Source", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSource)
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnBorrower = New Global.System.Data.DataColumn("Borrower", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBorrower)
            Me.columnRating = New Global.System.Data.DataColumn("Rating", GetType(Decimal), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnRating)
            Me.columnRatingUser = New Global.System.Data.DataColumn("RatingUser", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRatingUser)
            Me.columnOriginalTitle = New Global.System.Data.DataColumn("OriginalTitle", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnOriginalTitle)
            Me.columnTranslatedTitle = New Global.System.Data.DataColumn("TranslatedTitle", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTranslatedTitle)
            Me.columnFormattedTitle = New Global.System.Data.DataColumn("FormattedTitle", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnFormattedTitle)
            Me.columnEdition = New Global.System.Data.DataColumn("Edition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEdition)
            Me.columnDirector = New Global.System.Data.DataColumn("Director", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnDirector)
            Me.columnProducer = New Global.System.Data.DataColumn("Producer", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnProducer)
            Me.columnCountry = New Global.System.Data.DataColumn("Country", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnCountry)
            Me.columnCategory = New Global.System.Data.DataColumn("Category", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnCategory)
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnYear)
            Me.columnLength = New Global.System.Data.DataColumn("Length", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnLength)
            Me.columnActors = New Global.System.Data.DataColumn("Actors", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnActors)
            Me.columnURL = New Global.System.Data.DataColumn("URL", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnURL)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columnComments = New Global.System.Data.DataColumn("Comments", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnComments)
            Me.columnVideoFormat = New Global.System.Data.DataColumn("VideoFormat", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnVideoFormat)
            Me.columnVideoBitrate = New Global.System.Data.DataColumn("VideoBitrate", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnVideoBitrate)
            Me.columnAudioFormat = New Global.System.Data.DataColumn("AudioFormat", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnAudioFormat)
            Me.columnAudioBitrate = New Global.System.Data.DataColumn("AudioBitrate", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnAudioBitrate)
            Me.columnResolution = New Global.System.Data.DataColumn("Resolution", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnResolution)
            Me.columnFramerate = New Global.System.Data.DataColumn("Framerate", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnFramerate)
            Me.columnLanguages = New Global.System.Data.DataColumn("Languages", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnLanguages)
            Me.columnDateAdded = New Global.System.Data.DataColumn("DateAdded", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateAdded)
            Me.columnSubtitles = New Global.System.Data.DataColumn("Subtitles", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSubtitles)
            Me.columnSize = New Global.System.Data.DataColumn("Size", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSize)
            Me.columnDisks = New Global.System.Data.DataColumn("Disks", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnDisks)
            Me.columnLength_Num = New Global.System.Data.DataColumn("Length_Num", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLength_Num)
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnFanart = New Global.System.Data.DataColumn("Fanart", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFanart)
            Me.columnCertification = New Global.System.Data.DataColumn("Certification", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertification)
            Me.columnWriter = New Global.System.Data.DataColumn("Writer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWriter)
            Me.columnWatched = New Global.System.Data.DataColumn("Watched", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWatched)
            Me.columnDateWatched = New Global.System.Data.DataColumn("DateWatched", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateWatched)
            Me.columnFavorite = New Global.System.Data.DataColumn("Favorite", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFavorite)
            Me.columnIMDB_Id = New Global.System.Data.DataColumn("IMDB_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMDB_Id)
            Me.columnTMDB_Id = New Global.System.Data.DataColumn("TMDB_Id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTMDB_Id)
            Me.columnSourceTrailer = New Global.System.Data.DataColumn("SourceTrailer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceTrailer)
            Me.columnTagLine = New Global.System.Data.DataColumn("TagLine", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTagLine)
            Me.columnTags = New Global.System.Data.DataColumn("Tags", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTags)
            Me.columnStudio = New Global.System.Data.DataColumn("Studio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudio)
            Me.columnIMDB_Rank = New Global.System.Data.DataColumn("IMDB_Rank", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIMDB_Rank)
            Me.columnIsOnline = New Global.System.Data.DataColumn("IsOnline", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOnline)
            Me.columnIsOnlineTrailer = New Global.System.Data.DataColumn("IsOnlineTrailer", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsOnlineTrailer)
            Me.columnAspectratio = New Global.System.Data.DataColumn("Aspectratio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAspectratio)
            Me.columnCategoryTrakt = New Global.System.Data.DataColumn("CategoryTrakt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCategoryTrakt)
            Me.columnLastPosition = New Global.System.Data.DataColumn("LastPosition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPosition)
            Me.columnAudioChannelCount = New Global.System.Data.DataColumn("AudioChannelCount", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAudioChannelCount)
            Me.columnPersons = New Global.System.Data.DataColumn("Persons", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPersons)
            Me.columnMovie_Id = New Global.System.Data.DataColumn("Movie_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnMovie_Id)
            Me.columnContents_Id = New Global.System.Data.DataColumn("Contents_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnContents_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnMovie_Id}, true))
            Me.columnNumber.Namespace = ""
            Me.columnChecked.Namespace = ""
            Me.columnMediaLabel.Namespace = ""
            Me.columnMediaType.Namespace = ""
            Me.columnSource.Namespace = ""
            Me.columnDate.Namespace = ""
            Me.columnBorrower.Namespace = ""
            Me.columnRating.Namespace = ""
            Me.columnOriginalTitle.Namespace = ""
            Me.columnTranslatedTitle.Namespace = ""
            Me.columnFormattedTitle.Namespace = ""
            Me.columnDirector.Namespace = ""
            Me.columnProducer.Namespace = ""
            Me.columnCountry.Namespace = ""
            Me.columnCategory.Namespace = ""
            Me.columnYear.Namespace = ""
            Me.columnLength.Namespace = ""
            Me.columnActors.Namespace = ""
            Me.columnURL.Namespace = ""
            Me.columnDescription.Namespace = ""
            Me.columnComments.Namespace = ""
            Me.columnVideoFormat.Namespace = ""
            Me.columnVideoBitrate.Namespace = ""
            Me.columnAudioFormat.Namespace = ""
            Me.columnAudioBitrate.Namespace = ""
            Me.columnResolution.Namespace = ""
            Me.columnFramerate.Namespace = ""
            Me.columnLanguages.Namespace = ""
            Me.columnDateAdded.ReadOnly = true
            Me.columnSubtitles.Namespace = ""
            Me.columnSize.Namespace = ""
            Me.columnDisks.Namespace = ""
            Me.columnLength_Num.ReadOnly = true
            Me.columnLength_Num.DefaultValue = CType(0,Integer)
            Me.columnPicture.Namespace = ""
            Me.columnPersons.ReadOnly = true
            Me.columnMovie_Id.AutoIncrement = true
            Me.columnMovie_Id.AllowDBNull = false
            Me.columnMovie_Id.Unique = true
            Me.columnMovie_Id.Namespace = ""
            Me.columnContents_Id.Namespace = ""
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMovieRow() As MovieRow
            Return CType(Me.NewRow,MovieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MovieRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MovieRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitExpressions()
            Me.DateAddedColumn.Expression = "Convert(Date,'System.DateTime')"
            Me.Length_NumColumn.Expression = "Convert(Length,'System.Int32')"
            Me.PersonsColumn.Expression = "ISNULL(Actors,' ') + ', ' + ISNULL(Producer, ' ') + ', ' + ISNULL(Director, ' ') +"& _ 
                " ', ' + ISNULL(Writer, ' ')"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MovieRowChanged(Me, New MovieRowChangeEvent(CType(e.Row,MovieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MovieRowChanging(Me, New MovieRowChangeEvent(CType(e.Row,MovieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MovieRowDeleted(Me, New MovieRowChangeEvent(CType(e.Row,MovieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MovieRowDeleting(Me, New MovieRowChangeEvent(CType(e.Row,MovieRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMovieRow(ByVal row As MovieRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AntMovieCatalog = New AntMovieCatalog()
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
            attribute2.FixedValue = "MovieDataTable"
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
    
End Class
