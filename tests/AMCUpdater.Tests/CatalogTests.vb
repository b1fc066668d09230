''' <summary>
''' Exercises the typed AntMovieCatalog dataset end to end against one small XML sample: reading and
''' writing XML, building rows through the generated Add methods, typed getters with DBNull guards,
''' parent and child navigation, cascading deletes, typed row events, cloning, and XmlSerializer and
''' BinaryFormatter round trips. Load is the shared entry point that parses Sample into a fresh
''' catalog for each test, so no test sees another's changes. AddMovie keeps the long positional
''' AddMovieRow call in one place for tests that only care about length and parent. Many assertions
''' index rows by position, so they rely on rows keeping document or insertion order.
''' </summary>
Public Class CatalogTests

    ''' <summary>
    ''' Holds one Catalog with one row under every table and two movies, and tests index into it by
    ''' position. Movie(0) "First" is the only movie with a CustomFields child and has no Length or
    ''' Date. Movie(1) "Second" carries Length, Date, Actors, Director and a Writer child element.
    ''' Person(1) is the director with Born set and no Biography. Changing this order or these
    ''' attributes breaks the counts and values asserted below.
    ''' </summary>
    Private Shared ReadOnly Sample As XElement =
        <AntMovieCatalog>
            <Catalog>
                <Properties Owner="Ann" Mail="ann@example.org" Description="Films"/>
                <MyFilmsSettings>
                    <Users>
                        <User Name="ann" Alias="A" TraktName="annt" Age="30"/>
                    </Users>
                </MyFilmsSettings>
                <CustomFieldsProperties ColumnSettings="cs" GUIProperties="gp">
                    <CustomField Tag="Disc" Name="Disc" Type="ftList">
                        <ListValue Text="DVD"/>
                        <ListValue Text="Blu-ray"/>
                    </CustomField>
                </CustomFieldsProperties>
                <Contents>
                    <Movie Number="1" OriginalTitle="First" Year="1999">
                        <CustomFields CustomField1="DVD" Edition="Special"/>
                    </Movie>
                    <Movie Number="2" OriginalTitle="Second" Length="104" Date="2024-03-15" Actors="Ann Actor" Director="Dan Director">
                        <Writer>Wes Writer</Writer>
                    </Movie>
                </Contents>
                <Persons>
                    <Person Name="Ann Actor" IsActor="true"/>
                    <Person Name="Dan Director" IsDirector="true" Born="1960"/>
                </Persons>
            </Catalog>
        </AntMovieCatalog>

    Private Shared Function Load() As AntMovieCatalog
        Dim ds As New AntMovieCatalog()
        ' Reads the sample through its string form, so each call builds new, unrelated row
        ' objects, and nested elements become child rows linked by the generated _Id columns.
        ds.ReadXml(New StringReader(Sample.ToString()))
        Return ds
    End Function

    Private Shared Function AddMovie(ByVal ds As AntMovieCatalog, ByVal number As Integer, ByVal length As String, ByVal contents As AntMovieCatalog.ContentsRow) As AntMovieCatalog.MovieRow
        ' The arguments are positional, so the length string, the date string, the title, the
        ' "Dir", "Act" and "Wri" values and the trailing Contents parent must stay at these
        ' positions. All other columns are passed as Nothing.
        Return ds.Movie.AddMovieRow(number, Nothing, Nothing, Nothing, Nothing, "2020-01-02", Nothing, 0D, 0D, "Title " & number, Nothing, Nothing, Nothing, "Dir", Nothing, Nothing, Nothing, Nothing, length, "Act", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, "Wri", Nothing, Date.Today, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, contents)
    End Function

    <Fact>
    Public Sub ReadXmlFillsEveryTypedTableAndComputesMovieColumns()
        Dim ds = Load()
        ' Worked from Sample: ListValue has two rows for DVD and Blu-ray, Movie and Person have
        ' two rows each, and CustomFields has one because only the first movie has that element.
        Dim counts = {ds.Catalog.Count, ds.Properties.Count, ds.MyFilmsSettings.Count, ds.Users.Count, ds.User.Count, ds.CustomFieldsProperties.Count, ds.CustomField.Count, ds.ListValue.Count, ds.Contents.Count, ds.Movie.Count, ds.CustomFields.Count, ds.Persons.Count, ds.Person.Count}
        Assert.Equal({1, 1, 1, 1, 1, 1, 1, 2, 1, 2, 1, 1, 2}, counts)
        Dim second = ds.Movie(1)
        Assert.Same(ds.Catalog(0), second.ContentsRow.CatalogRow)
        ' Length_Num is a computed value derived from the Length text "104". The first movie has
        ' no Length, and the test further down expects its Length_Num to be null.
        Assert.Equal(104, second.Length_Num)
        Assert.Equal(New Date(2024, 3, 15), second.DateAdded)
        ' The expected text is compared exactly, spacing included, so any change to how Persons
        ' joins the actor, director and writer values breaks this assertion.
        Assert.Equal("Ann Actor,  , Dan Director, Wes Writer", second.Persons)
        Assert.Equal("Special", ds.CustomFields(0).Edition)
        Assert.True(ds.Person(0).IsActor)
        Assert.Equal("A", ds.User(0)._Alias)
    End Sub

    <Fact>
    Public Sub WriteXmlKeepsRowsNestedAndReadsBack()
        Dim writer As New StringWriter()
        Load().WriteXml(writer)
        ' XML axis properties walk the written document. The movies are found under Catalog and
        ' Contents, which shows the writer nests child rows inside their parents instead of
        ' listing tables flat.
        Dim movies = XElement.Parse(writer.ToString()).<Catalog>.<Contents>.<Movie>
        Assert.Equal({"First", "Second"}, movies.Select(Function(m) m.@OriginalTitle))
        Assert.Equal("DVD", movies.<CustomFields>.@CustomField1)
        Dim back As New AntMovieCatalog()
        back.ReadXml(New StringReader(writer.ToString()))
        Assert.Equal({"First", "Second"}, back.Movie.Select(Function(m) m.OriginalTitle))
        ' After the reread, each CustomFields row is tied back to its movie only through the
        ' restored relation, so Single also proves no duplicate child was created.
        Assert.Equal("DVD", back.Movie(0).GetCustomFieldsRows().Single().CustomField1)
        Assert.Equal({"Ann Actor", "Dan Director"}, back.Catalog(0).GetPersonsRows().Single().GetPersonRows().Select(Function(p) p.Name))
        Assert.Equal(104, back.Movie(1).Length_Num)
    End Sub

    <Fact>
    Public Sub AddRowMethodsLinkEachChildToItsParent()
        Dim ds As New AntMovieCatalog()
        Dim cat = ds.Catalog.AddCatalogRow(7)
        Dim props = ds.Properties.AddPropertiesRow("o", "m", "s", "d", cat)
        Dim settings = ds.MyFilmsSettings.AddMyFilmsSettingsRow(cat)
        Dim users = ds.Users.AddUsersRow(settings)
        Dim user = ds.User.AddUserRow("n", "a", "t", "20", users)
        Dim cfp = ds.CustomFieldsProperties.AddCustomFieldsPropertiesRow("c", "g", "o", cat)
        Dim field = ds.CustomField.AddCustomFieldRow("T", "N", "ftString", "", "", "", "", "", cfp)
        Dim value = ds.ListValue.AddListValueRow("v", field)
        Dim contents = ds.Contents.AddContentsRow(cat)
        ' Fills every positional parameter, with the Length text "90" as the source of the
        ' Length_Num value checked at the end of this test.
        Dim full = ds.Movie.AddMovieRow(1, "x", "", "", "", "2020-01-02", "", 1D, 2D, "Full", "", "", "", "D", "P", "", "", "2000", "90", "A", "", "", "", "", "", "", "", "", "", "", Date.Today, "", "", "", 0, "", "", "", "W", "", Date.Today, "", "", "", "", "", "", "", "", "", "", "", "", "", "", "", contents)
        Dim brief = AddMovie(ds, 2, "95", contents)
        Dim custom = ds.CustomFields.AddCustomFieldsRow("1", "2", "3", "4", "5", "e", full)
        Dim persons = ds.Persons.AddPersonsRow(cat)
        ' Builds a row by hand and sets its parent through PersonsRow before adding it. This is
        ' the alternative to the positional overload used for "Kim".
        Dim person = ds.Person.NewPersonRow()
        person.Name = "Pat"
        person.PersonsRow = persons
        ds.Person.AddPersonRow(person)
        Dim other = ds.Person.AddPersonRow("Kim", "", "", "", "", "", "", "", "", True, False, False, False, "", "", "", persons)

        Assert.Equal(cat.Catalog_Id, props.Catalog_Id)
        Assert.Equal(cat.Catalog_Id, settings.Catalog_Id)
        Assert.Equal(settings.MyFilmsSettings_Id, users.MyFilmsSettings_Id)
        Assert.Equal(users.Users_Id, user.Users_Id)
        Assert.Equal(cat.Catalog_Id, cfp.Catalog_Id)
        Assert.Equal(cfp.CustomFieldsProperties_Id, field.CustomFieldsProperties_Id)
        Assert.Equal(field.CustomField_Id, value.CustomField_Id)
        Assert.Equal(cat.Catalog_Id, contents.Catalog_Id)
        Assert.Equal({contents.Contents_Id, contents.Contents_Id}, {full.Contents_Id, brief.Contents_Id})
        Assert.Equal(full.Movie_Id, custom.Movie_Id)
        Assert.Equal(cat.Catalog_Id, persons.Catalog_Id)
        Assert.Equal({persons.Persons_Id, persons.Persons_Id}, {person.Persons_Id, other.Persons_Id})
        Assert.Equal(90, full.Length_Num)
        Assert.Equal(95, brief.Length_Num)
        Assert.Equal(2, ds.Movie.Count)
        ' Rows are expected in insertion order, so index 1 is the second row added.
        Assert.Same(brief, ds.Movie(1))
        Assert.Same(person, ds.Person(0))
    End Sub

    <Fact>
    Public Sub TypedFieldsReadBackAndGuardDBNull()
        Dim ds = Load()
        Dim person = ds.Person(1)
        Assert.Equal("1960", person.Born)
        Assert.True(person.IsBiographyNull())
        ' The typed getter throws StrongTypingException when the column holds DBNull, so callers
        ' must check IsBiographyNull first.
        Assert.Throws(Of StrongTypingException)(Function() person.Biography)
        person.Biography = "Bio"
        Assert.Equal("Bio", person.Biography)
        person.SetBiographyNull()
        Assert.True(person.IsBiographyNull())
        Assert.False(person.IsIsDirectorNull())

        Dim fields = ds.CustomFields(0)
        Assert.True(fields.IsCustomField2Null())
        Assert.Throws(Of StrongTypingException)(Function() fields.CustomField2)
        fields.SetEditionNull()
        Assert.True(fields.IsEditionNull())
        ' Movie_Id here is the generated link column that ReadXml filled from the nesting, so it
        ' is not null even though the sample never states it.
        Assert.False(fields.IsMovie_IdNull())

        Dim first = ds.Movie(0)
        Assert.True(first.IsLength_NumNull())
        Assert.Throws(Of StrongTypingException)(Function() first.DateAdded)
        ' Unlike Biography and DateAdded, reading Director on a movie without that attribute is
        ' expected to return Nothing rather than throw.
        Assert.Null(first.Director)
    End Sub

    <Fact>
    Public Sub EveryRelationIsReachableBothWays()
        Dim ds = Load()
        Dim cat = ds.Catalog(0)
        Assert.Same(cat, cat.GetPropertiesRows().Single().CatalogRow)
        Dim settings = cat.GetMyFilmsSettingsRows().Single()
        Assert.Same(cat, settings.CatalogRow)
        Dim users = settings.GetUsersRows().Single()
        Assert.Same(settings, users.MyFilmsSettingsRow)
        Assert.Same(users, users.GetUserRows().Single().UsersRow)
        Dim cfp = cat.GetCustomFieldsPropertiesRows().Single()
        Assert.Same(cat, cfp.CatalogRow)
        Dim field = cfp.GetCustomFieldRows().Single()
        Assert.Same(cfp, field.CustomFieldsPropertiesRow)
        Assert.Equal({"DVD", "Blu-ray"}, field.GetListValueRows().Select(Function(v) v.Text))
        ' GetListValueRows keeps document order, so index 1 is Blu-ray.
        Assert.Same(field, field.GetListValueRows()(1).CustomFieldRow)
        Dim contents = cat.GetContentsRows().Single()
        Assert.Same(cat, contents.CatalogRow)
        Dim movies = contents.GetMovieRows()
        Assert.Equal(2, movies.Length)
        Assert.Same(contents, movies(1).ContentsRow)
        Assert.Same(movies(0), movies(0).GetCustomFieldsRows().Single().MovieRow)
        Assert.Empty(movies(1).GetCustomFieldsRows())
        Dim persons = cat.GetPersonsRows().Single()
        Assert.Same(cat, persons.CatalogRow)
        Assert.Same(persons, persons.GetPersonRows()(1).PersonsRow)
    End Sub

    <Fact>
    Public Sub RemovingRowsCascadesToTheirChildren()
        Dim ds = Load()
        ' Deleting the first movie also removes its only CustomFields row, which leaves the count
        ' at zero.
        ds.Movie.RemoveMovieRow(ds.Movie(0))
        Assert.Equal(0, ds.CustomFields.Count)
        Assert.Equal(1, ds.Movie.Count)
        ' Removing the catalog cascades through every level. Person goes via Persons, User via
        ' Users and MyFilmsSettings, and ListValue via CustomField and CustomFieldsProperties.
        ds.Catalog.RemoveCatalogRow(ds.Catalog(0))
        Assert.Equal({0, 0, 0, 0, 0, 0, 0}, {ds.Contents.Count, ds.Movie.Count, ds.Persons.Count, ds.Person.Count, ds.User.Count, ds.CustomField.Count, ds.ListValue.Count})
    End Sub

    <Fact>
    Public Sub RowEventsCarryTheTypedRowAndAction()
        Dim ds = Load()
        Dim seen As New List(Of String)
        Dim movie As AntMovieCatalog.MovieRow = Nothing
        ' The lambdas capture the variable movie, not its value. It is assigned before any event
        ' fires, so "True" means the event carried that same typed row.
        AddHandler ds.Movie.MovieRowChanging, Sub(s, e) seen.Add("Changing " & e.Action.ToString() & " " & (e.Row Is movie))
        AddHandler ds.Movie.MovieRowChanged, Sub(s, e) seen.Add("Changed " & e.Action.ToString() & " " & (e.Row Is movie))
        AddHandler ds.Movie.MovieRowDeleting, Sub(s, e) seen.Add("Deleting " & e.Action.ToString() & " " & (e.Row Is movie))
        AddHandler ds.Movie.MovieRowDeleted, Sub(s, e) seen.Add("Deleted " & e.Action.ToString() & " " & (e.Row Is movie))
        movie = ds.Movie.NewMovieRow()
        ' Points the new row at the loaded Contents row so it has a real parent when it is added.
        movie.Contents_Id = ds.Contents(0).Contents_Id
        ds.Movie.AddMovieRow(movie)
        movie.OriginalTitle = "Third"
        movie.Delete()
        ' Adding, editing one column and deleting each raise a before and after pair, which gives
        ' six entries in this order.
        Assert.Equal({"Changing Add True", "Changed Add True", "Changing Change True", "Changed Change True", "Deleting Delete True", "Deleted Delete True"}, seen)

        Dim persons As New List(Of AntMovieCatalog.PersonRowChangeEvent)
        AddHandler ds.Person.PersonRowDeleting, Sub(s, e) persons.Add(e)
        AddHandler ds.Person.PersonRowDeleted, Sub(s, e) persons.Add(e)
        ' A single Delete is expected to raise exactly two events, Deleting and Deleted, both
        ' reporting DataRowAction.Delete.
        ds.Person(0).Delete()
        Assert.All(persons, Sub(e) Assert.Equal(DataRowAction.Delete, e.Action))
        Assert.Equal(2, persons.Count)
    End Sub

    <Fact>
    Public Sub CloneAndCopyKeepTheTypedSchema()
        Dim ds = Load()
        Dim cln = Assert.IsType(Of AntMovieCatalog)(ds.Clone())
        ' Clone copies the schema only, so the typed tables exist but hold no rows.
        Assert.Equal(0, cln.Movie.Count)
        Assert.NotSame(ds.Movie, cln.Movie)
        ' Column properties on the clone must belong to the cloned table. Otherwise computed
        ' columns such as Length_Num would read from the source table.
        Assert.Same(cln.Movie, cln.Movie.LengthColumn.Table)
        Dim contents = cln.Contents.AddContentsRow(cln.Catalog.AddCatalogRow(1))
        ' A row added to the clone is still computed from its length text, so "75" becomes 75.
        Assert.Equal(75, AddMovie(cln, 1, "75", contents).Length_Num)
        Dim copy = Assert.IsType(Of AntMovieCatalog)(ds.Copy())
        Assert.Equal("Second", copy.Movie(1).OriginalTitle)
        Assert.Equal(104, copy.Movie(1).Length_Num)
        Assert.IsType(Of AntMovieCatalog.MovieDataTable)(ds.Movie.Clone())
        Assert.IsType(Of AntMovieCatalog.ContentsDataTable)(ds.Contents.Clone())
    End Sub

    <Theory>
    <InlineData(SchemaSerializationMode.IncludeSchema)>
    <InlineData(SchemaSerializationMode.ExcludeSchema)>
    Public Sub XmlSerializerRoundTripsTheTypedCatalog(ByVal mode As SchemaSerializationMode)
        Dim ds = Load()
        ' Both schema modes are run, so the typed catalog must rebuild its tables whether or not
        ' the schema travels with the data.
        ds.SchemaSerializationMode = mode
        Dim serializer As New XmlSerializer(GetType(AntMovieCatalog))
        Dim writer As New StringWriter()
        serializer.Serialize(writer, ds)
        Dim back = CType(serializer.Deserialize(New StringReader(writer.ToString())), AntMovieCatalog)
        Assert.Equal("Second", back.Movie(1).OriginalTitle)
        Assert.Equal("Special", back.Movie(0).GetCustomFieldsRows().Single().Edition)
        Assert.Equal(104, back.Movie(1).Length_Num)
    End Sub

    <Fact>
    Public Sub TypedSchemasAddTheDataSetSchemaOnce()
        Dim xs As New XmlSchemaSet()
        AntMovieCatalog.GetTypedDataSetSchema(xs)
        ' Calling it twice and then adding two table schemas still leaves one schema in the set,
        ' so the dataset schema is added only once.
        AntMovieCatalog.GetTypedDataSetSchema(xs)
        Dim type = AntMovieCatalog.MovieDataTable.GetTypedTableSchema(xs)
        AntMovieCatalog.ListValueDataTable.GetTypedTableSchema(xs)
        Assert.Equal(1, xs.Count)
        ' Each table's schema type carries a tableTypeName attribute whose fixed value names the
        ' typed table class.
        Assert.Equal("MovieDataTable", type.Attributes.Cast(Of XmlSchemaAttribute)().Single(Function(a) a.Name = "tableTypeName").FixedValue)
    End Sub

    <Theory>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.IncludeSchema)>
    <InlineData(SerializationFormat.Xml, SchemaSerializationMode.ExcludeSchema)>
    <InlineData(SerializationFormat.Binary, SchemaSerializationMode.IncludeSchema)>
    Public Sub BinaryFormatterRoundTripsTheTypedCatalog(ByVal format As SerializationFormat, ByVal mode As SchemaSerializationMode)
        ' The switch is set before any serialization so that the Binary remoting case in this
        ' theory can run.
        AppContext.SetSwitch("Switch.System.Data.AllowUnsafeSerializationFormatBinary", True)
        Dim ds = Load()
        ds.RemotingFormat = format
        ds.SchemaSerializationMode = mode
        Dim stream As New MemoryStream()
        Dim formatter As New BinaryFormatter()
        formatter.Serialize(stream, ds)
        ' Rewinds the stream so that Deserialize reads from the first byte that was written.
        stream.Position = 0
        Dim back = CType(formatter.Deserialize(stream), AntMovieCatalog)
        Assert.IsType(Of AntMovieCatalog.MovieDataTable)(back.Movie)
        Assert.Equal("Second", back.Movie(1).OriginalTitle)
        Assert.Equal(104, back.Movie(1).Length_Num)
        Assert.Equal("Ann Actor,  , Dan Director, Wes Writer", back.Movie(1).Persons)
        ' After deserializing, the relation must be rebuilt so the Contents child getter returns
        ' the same row instance, not a copy.
        Assert.Same(back.Movie(1), back.Contents(0).GetMovieRows()(1))
    End Sub

    <Fact>
    Public Sub KeysAndForeignKeysAreEnforced()
        Dim ds = Load()
        Dim twin = ds.Movie.NewMovieRow()
        twin.Movie_Id = ds.Movie(0).Movie_Id
        ' Reusing an existing Movie_Id breaks the table's key and raises ConstraintException.
        Assert.Throws(Of ConstraintException)(Sub() ds.Movie.AddMovieRow(twin))
        Dim orphan = ds.Movie.NewMovieRow()
        orphan.Contents_Id = 999
        ' A Contents_Id with no matching Contents row breaks the foreign key and raises
        ' InvalidConstraintException instead.
        Assert.Throws(Of InvalidConstraintException)(Sub() ds.Movie.AddMovieRow(orphan))
    End Sub

    <Fact>
    Public Sub ChildGettersReturnAnEmptyArrayWhenTheRelationIsGone()
        Dim ds = Load()
        ' The relation is removed by its name. The typed child getter must then return an empty
        ' array rather than Nothing or an exception.
        ds.Relations.Remove("Movie_CustomFields")
        Dim rows = ds.Movie(0).GetCustomFieldsRows()
        Assert.NotNull(rows)
        Assert.Empty(rows)
    End Sub
End Class
