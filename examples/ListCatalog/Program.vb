' Lists the movies and persons of a catalog file: dotnet run --project examples/ListCatalog -- FILE
Module Program

    Function Main(ByVal args As String()) As Integer
        ' Exactly one argument is accepted. With none, or with two or more, the usage line goes to
        ' standard error and the program returns exit code 1 before any file is touched.
        If args.Length <> 1 Then
            Console.Error.WriteLine("usage: ListCatalog <catalog.xml>")
            Return 1
        End If
        ' Checking that the file exists first turns a wrong path into a one-line message and exit
        ' code 1, instead of an exception from ReadXml.
        If Not File.Exists(args(0)) Then
            Console.Error.WriteLine("error: no such file: " & args(0))
            Return 1
        End If
        Dim ds As New AntMovieCatalog()
        ds.ReadXml(args(0))
        ' Rows are reached only by walking down the relations from each catalog row. Movies or
        ' persons that are not linked under a catalog row are never printed.
        For Each catalog As AntMovieCatalog.CatalogRow In ds.Catalog
            For Each contents In catalog.GetContentsRows()
                For Each movie In contents.GetMovieRows()
                    ' Each value is guarded by its Is...Null test because the typed getters throw
                    ' on DBNull. For example, a movie numbered 12 with no year prints as "#12
                    ' Title () 95 min - ...", with the gap left empty.
                    Console.WriteLine("#{0} {1} ({2}) {3} min - {4}",
                        If(movie.IsNumberNull(), "", CStr(movie.Number)),
                        If(movie.IsOriginalTitleNull(), "", movie.OriginalTitle),
                        If(movie.IsYearNull(), "", movie.Year),
                        If(movie.IsLength_NumNull(), "", CStr(movie.Length_Num)),
                        If(movie.IsPersonsNull(), "", movie.Persons))
                    For Each fields In movie.GetCustomFieldsRows()
                        Console.WriteLine("    custom fields: {0} | {1} | {2} | {3} | {4} | edition {5}",
                            If(fields.IsCustomField1Null(), "", fields.CustomField1),
                            If(fields.IsCustomField2Null(), "", fields.CustomField2),
                            If(fields.IsCustomField3Null(), "", fields.CustomField3),
                            If(fields.IsCustomField4Null(), "", fields.CustomField4),
                            If(fields.IsCustomField5Null(), "", fields.CustomField5),
                            If(fields.IsEditionNull(), "", fields.Edition))
                    Next
                Next
            Next
            For Each persons In catalog.GetPersonsRows()
                For Each person In persons.GetPersonRows()
                    Dim roles As New List(Of String)
                    ' AndAlso skips the flag getter when the column is DBNull, so a null flag
                    ' counts as no role. With IsActor and IsWriter both True, the line reads
                    ' "person: Name (actor, writer)".
                    If Not person.IsIsActorNull() AndAlso person.IsActor Then roles.Add("actor")
                    If Not person.IsIsProducerNull() AndAlso person.IsProducer Then roles.Add("producer")
                    If Not person.IsIsDirectorNull() AndAlso person.IsDirector Then roles.Add("director")
                    If Not person.IsIsWriterNull() AndAlso person.IsWriter Then roles.Add("writer")
                    Console.WriteLine("person: {0} ({1})", If(person.IsNameNull(), "", person.Name), String.Join(", ", roles))
                Next
            Next
        Next
        Return 0
    End Function

End Module
