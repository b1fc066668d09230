Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AntMovieCatalog"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class AntMovieCatalog
    Inherits Global.System.Data.DataSet
    
    Private tableCatalog As CatalogDataTable
    
    Private tableProperties As PropertiesDataTable
    
    Private tableMyFilmsSettings As MyFilmsSettingsDataTable
    
    Private tableUsers As UsersDataTable
    
    Private tableUser As UserDataTable
    
    Private tableCustomFieldsProperties As CustomFieldsPropertiesDataTable
    
    Private tableCustomField As CustomFieldDataTable
    
    Private tableListValue As ListValueDataTable
    
    Private tableContents As ContentsDataTable
    
    Private tableMovie As MovieDataTable
    
    Private tableCustomFields As CustomFieldsDataTable
    
    Private tablePersons As PersonsDataTable
    
    Private tablePerson As PersonDataTable
    
    Private relationCatalog_Properties As Global.System.Data.DataRelation
    
    Private relationCatalog_MyFilmsSettings As Global.System.Data.DataRelation
    
    Private relationMyFilmsSettings_Users As Global.System.Data.DataRelation
    
    Private relationUsers_User As Global.System.Data.DataRelation
    
    Private relationCatalog_CustomFieldsProperties As Global.System.Data.DataRelation
    
    Private relationCustomFieldsProperties_CustomField As Global.System.Data.DataRelation
    
    Private relationCustomField_ListValue As Global.System.Data.DataRelation
    
    Private relationCatalog_Contents As Global.System.Data.DataRelation
    
    Private relationContents_Movie As Global.System.Data.DataRelation
    
    Private relationMovie_CustomFields As Global.System.Data.DataRelation
    
    Private relationCatalog_Persons As Global.System.Data.DataRelation
    
    Private relationPersons_Person As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Catalog")) Is Nothing) Then
                MyBase.Tables.Add(New CatalogDataTable(ds.Tables("Catalog")))
            End If
            If (Not (ds.Tables("Properties")) Is Nothing) Then
                MyBase.Tables.Add(New PropertiesDataTable(ds.Tables("Properties")))
            End If
            If (Not (ds.Tables("MyFilmsSettings")) Is Nothing) Then
                MyBase.Tables.Add(New MyFilmsSettingsDataTable(ds.Tables("MyFilmsSettings")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("User")) Is Nothing) Then
                MyBase.Tables.Add(New UserDataTable(ds.Tables("User")))
            End If
            If (Not (ds.Tables("CustomFieldsProperties")) Is Nothing) Then
                MyBase.Tables.Add(New CustomFieldsPropertiesDataTable(ds.Tables("CustomFieldsProperties")))
            End If
            If (Not (ds.Tables("CustomField")) Is Nothing) Then
                MyBase.Tables.Add(New CustomFieldDataTable(ds.Tables("CustomField")))
            End If
            If (Not (ds.Tables("ListValue")) Is Nothing) Then
                MyBase.Tables.Add(New ListValueDataTable(ds.Tables("ListValue")))
            End If
            If (Not (ds.Tables("Contents")) Is Nothing) Then
                MyBase.Tables.Add(New ContentsDataTable(ds.Tables("Contents")))
            End If
            If (Not (ds.Tables("Movie")) Is Nothing) Then
                MyBase.Tables.Add(New MovieDataTable(ds.Tables("Movie")))
            End If
            If (Not (ds.Tables("CustomFields")) Is Nothing) Then
                MyBase.Tables.Add(New CustomFieldsDataTable(ds.Tables("CustomFields")))
            End If
            If (Not (ds.Tables("Persons")) Is Nothing) Then
                MyBase.Tables.Add(New PersonsDataTable(ds.Tables("Persons")))
            End If
            If (Not (ds.Tables("Person")) Is Nothing) Then
                MyBase.Tables.Add(New PersonDataTable(ds.Tables("Person")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Catalog() As CatalogDataTable
        Get
            Return Me.tableCatalog
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Properties() As PropertiesDataTable
        Get
            Return Me.tableProperties
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MyFilmsSettings() As MyFilmsSettingsDataTable
        Get
            Return Me.tableMyFilmsSettings
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Users() As UsersDataTable
        Get
            Return Me.tableUsers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property User() As UserDataTable
        Get
            Return Me.tableUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomFieldsProperties() As CustomFieldsPropertiesDataTable
        Get
            Return Me.tableCustomFieldsProperties
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomField() As CustomFieldDataTable
        Get
            Return Me.tableCustomField
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ListValue() As ListValueDataTable
        Get
            Return Me.tableListValue
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contents() As ContentsDataTable
        Get
            Return Me.tableContents
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Movie() As MovieDataTable
        Get
            Return Me.tableMovie
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CustomFields() As CustomFieldsDataTable
        Get
            Return Me.tableCustomFields
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Persons() As PersonsDataTable
        Get
            Return Me.tablePersons
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Person() As PersonDataTable
        Get
            Return Me.tablePerson
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As AntMovieCatalog = CType(MyBase.Clone,AntMovieCatalog)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("Catalog")) Is Nothing) Then
                MyBase.Tables.Add(New CatalogDataTable(ds.Tables("Catalog")))
            End If
            If (Not (ds.Tables("Properties")) Is Nothing) Then
                MyBase.Tables.Add(New PropertiesDataTable(ds.Tables("Properties")))
            End If
            If (Not (ds.Tables("MyFilmsSettings")) Is Nothing) Then
                MyBase.Tables.Add(New MyFilmsSettingsDataTable(ds.Tables("MyFilmsSettings")))
            End If
            If (Not (ds.Tables("Users")) Is Nothing) Then
                MyBase.Tables.Add(New UsersDataTable(ds.Tables("Users")))
            End If
            If (Not (ds.Tables("User")) Is Nothing) Then
                MyBase.Tables.Add(New UserDataTable(ds.Tables("User")))
            End If
            If (Not (ds.Tables("CustomFieldsProperties")) Is Nothing) Then
                MyBase.Tables.Add(New CustomFieldsPropertiesDataTable(ds.Tables("CustomFieldsProperties")))
            End If
            If (Not (ds.Tables("CustomField")) Is Nothing) Then
                MyBase.Tables.Add(New CustomFieldDataTable(ds.Tables("CustomField")))
            End If
            If (Not (ds.Tables("ListValue")) Is Nothing) Then
                MyBase.Tables.Add(New ListValueDataTable(ds.Tables("ListValue")))
            End If
            If (Not (ds.Tables("Contents")) Is Nothing) Then
                MyBase.Tables.Add(New ContentsDataTable(ds.Tables("Contents")))
            End If
            If (Not (ds.Tables("Movie")) Is Nothing) Then
                MyBase.Tables.Add(New MovieDataTable(ds.Tables("Movie")))
            End If
            If (Not (ds.Tables("CustomFields")) Is Nothing) Then
                MyBase.Tables.Add(New CustomFieldsDataTable(ds.Tables("CustomFields")))
            End If
            If (Not (ds.Tables("Persons")) Is Nothing) Then
                MyBase.Tables.Add(New PersonsDataTable(ds.Tables("Persons")))
            End If
            If (Not (ds.Tables("Person")) Is Nothing) Then
                MyBase.Tables.Add(New PersonDataTable(ds.Tables("Person")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableCatalog = CType(MyBase.Tables("Catalog"),CatalogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCatalog) Is Nothing) Then
                Me.tableCatalog.InitVars
            End If
        End If
        Me.tableProperties = CType(MyBase.Tables("Properties"),PropertiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProperties) Is Nothing) Then
                Me.tableProperties.InitVars
            End If
        End If
        Me.tableMyFilmsSettings = CType(MyBase.Tables("MyFilmsSettings"),MyFilmsSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMyFilmsSettings) Is Nothing) Then
                Me.tableMyFilmsSettings.InitVars
            End If
        End If
        Me.tableUsers = CType(MyBase.Tables("Users"),UsersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUsers) Is Nothing) Then
                Me.tableUsers.InitVars
            End If
        End If
        Me.tableUser = CType(MyBase.Tables("User"),UserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUser) Is Nothing) Then
                Me.tableUser.InitVars
            End If
        End If
        Me.tableCustomFieldsProperties = CType(MyBase.Tables("CustomFieldsProperties"),CustomFieldsPropertiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomFieldsProperties) Is Nothing) Then
                Me.tableCustomFieldsProperties.InitVars
            End If
        End If
        Me.tableCustomField = CType(MyBase.Tables("CustomField"),CustomFieldDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomField) Is Nothing) Then
                Me.tableCustomField.InitVars
            End If
        End If
        Me.tableListValue = CType(MyBase.Tables("ListValue"),ListValueDataTable)
        If (initTable = true) Then
            If (Not (Me.tableListValue) Is Nothing) Then
                Me.tableListValue.InitVars
            End If
        End If
        Me.tableContents = CType(MyBase.Tables("Contents"),ContentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContents) Is Nothing) Then
                Me.tableContents.InitVars
            End If
        End If
        Me.tableMovie = CType(MyBase.Tables("Movie"),MovieDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMovie) Is Nothing) Then
                Me.tableMovie.InitVars
            End If
        End If
        Me.tableCustomFields = CType(MyBase.Tables("CustomFields"),CustomFieldsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCustomFields) Is Nothing) Then
                Me.tableCustomFields.InitVars
            End If
        End If
        Me.tablePersons = CType(MyBase.Tables("Persons"),PersonsDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePersons) Is Nothing) Then
                Me.tablePersons.InitVars
            End If
        End If
        Me.tablePerson = CType(MyBase.Tables("Person"),PersonDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePerson) Is Nothing) Then
                Me.tablePerson.InitVars
            End If
        End If
        Me.relationCatalog_Properties = Me.Relations("Catalog_Properties")
        Me.relationCatalog_MyFilmsSettings = Me.Relations("Catalog_MyFilmsSettings")
        Me.relationMyFilmsSettings_Users = Me.Relations("MyFilmsSettings_Users")
        Me.relationUsers_User = Me.Relations("Users_User")
        Me.relationCatalog_CustomFieldsProperties = Me.Relations("Catalog_CustomFieldsProperties")
        Me.relationCustomFieldsProperties_CustomField = Me.Relations("CustomFieldsProperties_CustomField")
        Me.relationCustomField_ListValue = Me.Relations("CustomField_ListValue")
        Me.relationCatalog_Contents = Me.Relations("Catalog_Contents")
        Me.relationContents_Movie = Me.Relations("Contents_Movie")
        Me.relationMovie_CustomFields = Me.Relations("Movie_CustomFields")
        Me.relationCatalog_Persons = Me.Relations("Catalog_Persons")
        Me.relationPersons_Person = Me.Relations("Persons_Person")
    End Sub
    
End Class
