Option Strict Off
Option Explicit On

Partial Public Class AntMovieCatalog
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "AntMovieCatalog"
        Me.Prefix = ""
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableCatalog = New CatalogDataTable()
        MyBase.Tables.Add(Me.tableCatalog)
        Me.tableProperties = New PropertiesDataTable()
        MyBase.Tables.Add(Me.tableProperties)
        Me.tableMyFilmsSettings = New MyFilmsSettingsDataTable()
        MyBase.Tables.Add(Me.tableMyFilmsSettings)
        Me.tableUsers = New UsersDataTable()
        MyBase.Tables.Add(Me.tableUsers)
        Me.tableUser = New UserDataTable()
        MyBase.Tables.Add(Me.tableUser)
        Me.tableCustomFieldsProperties = New CustomFieldsPropertiesDataTable()
        MyBase.Tables.Add(Me.tableCustomFieldsProperties)
        Me.tableCustomField = New CustomFieldDataTable()
        MyBase.Tables.Add(Me.tableCustomField)
        Me.tableListValue = New ListValueDataTable()
        MyBase.Tables.Add(Me.tableListValue)
        Me.tableContents = New ContentsDataTable()
        MyBase.Tables.Add(Me.tableContents)
        Me.tableMovie = New MovieDataTable(false)
        MyBase.Tables.Add(Me.tableMovie)
        Me.tableCustomFields = New CustomFieldsDataTable()
        MyBase.Tables.Add(Me.tableCustomFields)
        Me.tablePersons = New PersonsDataTable()
        MyBase.Tables.Add(Me.tablePersons)
        Me.tablePerson = New PersonDataTable()
        MyBase.Tables.Add(Me.tablePerson)
        Dim fkc As Global.System.Data.ForeignKeyConstraint
        fkc = New Global.System.Data.ForeignKeyConstraint("Catalog_Properties", New Global.System.Data.DataColumn() {Me.tableCatalog.Catalog_IdColumn}, New Global.System.Data.DataColumn() {Me.tableProperties.Catalog_IdColumn})
        Me.tableProperties.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Catalog_MyFilmsSettings", New Global.System.Data.DataColumn() {Me.tableCatalog.Catalog_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMyFilmsSettings.Catalog_IdColumn})
        Me.tableMyFilmsSettings.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("MyFilmsSettings_Users", New Global.System.Data.DataColumn() {Me.tableMyFilmsSettings.MyFilmsSettings_IdColumn}, New Global.System.Data.DataColumn() {Me.tableUsers.MyFilmsSettings_IdColumn})
        Me.tableUsers.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Users_User", New Global.System.Data.DataColumn() {Me.tableUsers.Users_IdColumn}, New Global.System.Data.DataColumn() {Me.tableUser.Users_IdColumn})
        Me.tableUser.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Catalog_CustomFieldsProperties", New Global.System.Data.DataColumn() {Me.tableCatalog.Catalog_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCustomFieldsProperties.Catalog_IdColumn})
        Me.tableCustomFieldsProperties.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CustomFieldsProperties_CustomField", New Global.System.Data.DataColumn() {Me.tableCustomFieldsProperties.CustomFieldsProperties_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCustomField.CustomFieldsProperties_IdColumn})
        Me.tableCustomField.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("CustomField_ListValue", New Global.System.Data.DataColumn() {Me.tableCustomField.CustomField_IdColumn}, New Global.System.Data.DataColumn() {Me.tableListValue.CustomField_IdColumn})
        Me.tableListValue.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Catalog_Contents", New Global.System.Data.DataColumn() {Me.tableCatalog.Catalog_IdColumn}, New Global.System.Data.DataColumn() {Me.tableContents.Catalog_IdColumn})
        Me.tableContents.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Contents_Movie", New Global.System.Data.DataColumn() {Me.tableContents.Contents_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMovie.Contents_IdColumn})
        Me.tableMovie.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Movie_CustomFields", New Global.System.Data.DataColumn() {Me.tableMovie.Movie_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCustomFields.Movie_IdColumn})
        Me.tableCustomFields.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Catalog_Persons", New Global.System.Data.DataColumn() {Me.tableCatalog.Catalog_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePersons.Catalog_IdColumn})
        Me.tablePersons.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        fkc = New Global.System.Data.ForeignKeyConstraint("Persons_Person", New Global.System.Data.DataColumn() {Me.tablePersons.Persons_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePerson.Persons_IdColumn})
        Me.tablePerson.Constraints.Add(fkc)
        fkc.AcceptRejectRule = Global.System.Data.AcceptRejectRule.None
        fkc.DeleteRule = Global.System.Data.Rule.Cascade
        fkc.UpdateRule = Global.System.Data.Rule.Cascade
        Me.relationCatalog_Properties = New Global.System.Data.DataRelation("Catalog_Properties", New Global.System.Data.DataColumn() {Me.tableCatalog.Catalog_IdColumn}, New Global.System.Data.DataColumn() {Me.tableProperties.Catalog_IdColumn}, false)
        Me.relationCatalog_Properties.Nested = true
        Me.Relations.Add(Me.relationCatalog_Properties)
        Me.relationCatalog_MyFilmsSettings = New Global.System.Data.DataRelation("Catalog_MyFilmsSettings", New Global.System.Data.DataColumn() {Me.tableCatalog.Catalog_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMyFilmsSettings.Catalog_IdColumn}, false)
        Me.relationCatalog_MyFilmsSettings.Nested = true
        Me.Relations.Add(Me.relationCatalog_MyFilmsSettings)
        Me.relationMyFilmsSettings_Users = New Global.System.Data.DataRelation("MyFilmsSettings_Users", New Global.System.Data.DataColumn() {Me.tableMyFilmsSettings.MyFilmsSettings_IdColumn}, New Global.System.Data.DataColumn() {Me.tableUsers.MyFilmsSettings_IdColumn}, false)
        Me.relationMyFilmsSettings_Users.Nested = true
        Me.Relations.Add(Me.relationMyFilmsSettings_Users)
        Me.relationUsers_User = New Global.System.Data.DataRelation("Users_User", New Global.System.Data.DataColumn() {Me.tableUsers.Users_IdColumn}, New Global.System.Data.DataColumn() {Me.tableUser.Users_IdColumn}, false)
        Me.relationUsers_User.Nested = true
        Me.Relations.Add(Me.relationUsers_User)
        Me.relationCatalog_CustomFieldsProperties = New Global.System.Data.DataRelation("Catalog_CustomFieldsProperties", New Global.System.Data.DataColumn() {Me.tableCatalog.Catalog_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCustomFieldsProperties.Catalog_IdColumn}, false)
        Me.relationCatalog_CustomFieldsProperties.Nested = true
        Me.Relations.Add(Me.relationCatalog_CustomFieldsProperties)
        Me.relationCustomFieldsProperties_CustomField = New Global.System.Data.DataRelation("CustomFieldsProperties_CustomField", New Global.System.Data.DataColumn() {Me.tableCustomFieldsProperties.CustomFieldsProperties_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCustomField.CustomFieldsProperties_IdColumn}, false)
        Me.relationCustomFieldsProperties_CustomField.Nested = true
        Me.Relations.Add(Me.relationCustomFieldsProperties_CustomField)
        Me.relationCustomField_ListValue = New Global.System.Data.DataRelation("CustomField_ListValue", New Global.System.Data.DataColumn() {Me.tableCustomField.CustomField_IdColumn}, New Global.System.Data.DataColumn() {Me.tableListValue.CustomField_IdColumn}, false)
        Me.relationCustomField_ListValue.Nested = true
        Me.Relations.Add(Me.relationCustomField_ListValue)
        Me.relationCatalog_Contents = New Global.System.Data.DataRelation("Catalog_Contents", New Global.System.Data.DataColumn() {Me.tableCatalog.Catalog_IdColumn}, New Global.System.Data.DataColumn() {Me.tableContents.Catalog_IdColumn}, false)
        Me.relationCatalog_Contents.Nested = true
        Me.Relations.Add(Me.relationCatalog_Contents)
        Me.relationContents_Movie = New Global.System.Data.DataRelation("Contents_Movie", New Global.System.Data.DataColumn() {Me.tableContents.Contents_IdColumn}, New Global.System.Data.DataColumn() {Me.tableMovie.Contents_IdColumn}, false)
        Me.relationContents_Movie.Nested = true
        Me.Relations.Add(Me.relationContents_Movie)
        Me.relationMovie_CustomFields = New Global.System.Data.DataRelation("Movie_CustomFields", New Global.System.Data.DataColumn() {Me.tableMovie.Movie_IdColumn}, New Global.System.Data.DataColumn() {Me.tableCustomFields.Movie_IdColumn}, false)
        Me.relationMovie_CustomFields.Nested = true
        Me.Relations.Add(Me.relationMovie_CustomFields)
        Me.relationCatalog_Persons = New Global.System.Data.DataRelation("Catalog_Persons", New Global.System.Data.DataColumn() {Me.tableCatalog.Catalog_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePersons.Catalog_IdColumn}, false)
        Me.relationCatalog_Persons.Nested = true
        Me.Relations.Add(Me.relationCatalog_Persons)
        Me.relationPersons_Person = New Global.System.Data.DataRelation("Persons_Person", New Global.System.Data.DataColumn() {Me.tablePersons.Persons_IdColumn}, New Global.System.Data.DataColumn() {Me.tablePerson.Persons_IdColumn}, false)
        Me.relationPersons_Person.Nested = true
        Me.Relations.Add(Me.relationPersons_Person)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCatalog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProperties() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMyFilmsSettings() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUsers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomFieldsProperties() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomField() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeListValue() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContents() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMovie() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCustomFields() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePersons() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePerson() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As AntMovieCatalog = New AntMovieCatalog()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitExpressions()
        Me.Movie.DateAddedColumn.Expression = "Convert(Date,'System.DateTime')"
        Me.Movie.Length_NumColumn.Expression = "Convert(Length,'System.Int32')"
        Me.Movie.PersonsColumn.Expression = "ISNULL(Actors,' ') + ', ' + ISNULL(Producer, ' ') + ', ' + ISNULL(Director,"& _ 
            " ' ') + ', ' + ISNULL(Writer, ' ')"
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub CatalogRowChangeEventHandler(ByVal sender As Object, ByVal e As CatalogRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub PropertiesRowChangeEventHandler(ByVal sender As Object, ByVal e As PropertiesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub MyFilmsSettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As MyFilmsSettingsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub UsersRowChangeEventHandler(ByVal sender As Object, ByVal e As UsersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub UserRowChangeEventHandler(ByVal sender As Object, ByVal e As UserRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub CustomFieldsPropertiesRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomFieldsPropertiesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub CustomFieldRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomFieldRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub ListValueRowChangeEventHandler(ByVal sender As Object, ByVal e As ListValueRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub ContentsRowChangeEventHandler(ByVal sender As Object, ByVal e As ContentsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub MovieRowChangeEventHandler(ByVal sender As Object, ByVal e As MovieRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub CustomFieldsRowChangeEventHandler(ByVal sender As Object, ByVal e As CustomFieldsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub PersonsRowChangeEventHandler(ByVal sender As Object, ByVal e As PersonsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Delegate Sub PersonRowChangeEventHandler(ByVal sender As Object, ByVal e As PersonRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CatalogDataTable
        Inherits Global.System.Data.TypedTableBase(Of CatalogRow)
        
        Private columnAntMovieCatalog_Id As Global.System.Data.DataColumn
        
        Private columnCatalog_Id As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Catalog"
            Me.BeginInit
            Me.InitClass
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
        Public ReadOnly Property AntMovieCatalog_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAntMovieCatalog_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Catalog_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCatalog_Id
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CatalogRow
            Get
                Return CType(Me.Rows(index),CatalogRow)
            End Get
        End Property
        
        Public Event CatalogRowChanging As CatalogRowChangeEventHandler
        
        Public Event CatalogRowChanged As CatalogRowChangeEventHandler
        
        Public Event CatalogRowDeleting As CatalogRowChangeEventHandler
        
        Public Event CatalogRowDeleted As CatalogRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCatalogRow(ByVal row As CatalogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCatalogRow(ByVal AntMovieCatalog_Id As Integer) As CatalogRow
            Dim rowCatalogRow As CatalogRow = CType(Me.NewRow,CatalogRow)
            Dim columnValuesArray() As Object = New Object() {AntMovieCatalog_Id, Nothing}
            rowCatalogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCatalogRow)
            Return rowCatalogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CatalogDataTable = CType(MyBase.Clone,CatalogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CatalogDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnAntMovieCatalog_Id = MyBase.Columns("AntMovieCatalog_Id")
            Me.columnCatalog_Id = MyBase.Columns("Catalog_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAntMovieCatalog_Id = New Global.System.Data.DataColumn("AntMovieCatalog_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnAntMovieCatalog_Id)
            Me.columnCatalog_Id = New Global.System.Data.DataColumn("Catalog_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCatalog_Id)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnCatalog_Id}, true))
            Me.columnAntMovieCatalog_Id.Namespace = ""
            Me.columnCatalog_Id.AutoIncrement = true
            Me.columnCatalog_Id.AllowDBNull = false
            Me.columnCatalog_Id.Unique = true
            Me.columnCatalog_Id.Namespace = ""
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCatalogRow() As CatalogRow
            Return CType(Me.NewRow,CatalogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CatalogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CatalogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CatalogRowChangedEvent) Is Nothing) Then
                RaiseEvent CatalogRowChanged(Me, New CatalogRowChangeEvent(CType(e.Row,CatalogRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CatalogRowChangingEvent) Is Nothing) Then
                RaiseEvent CatalogRowChanging(Me, New CatalogRowChangeEvent(CType(e.Row,CatalogRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
