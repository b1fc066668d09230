' Defines typed row-collection tables inside the AntMovieCatalog data set for catalog, properties
' and settings rows, each layered over TypedTableBase. Each table keeps cached DataColumn fields
' that InitClass fills when a new table builds its columns, and that InitVars fills by looking up
' existing columns after cloning or deserialization. Base DataTable row events are re-raised as
' typed events carrying the cast row. Each table's GetTypedTableSchema gives XML serialization a
' schema type that points back to the data set's schema, and adds that schema to the caller's set
' only when it is not already there.
Option Strict Off
Option Explicit On

Imports System
Imports System.Data
Imports System.Runtime.Serialization
Imports System.Xml

Partial Public Class AntMovieCatalog
    Inherits DataSet
    
    Partial Public Class CatalogDataTable
        Inherits TypedTableBase(Of CatalogRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' The base handler runs first, so base listeners see the deletion before the typed
            ' CatalogRowDeleted event; the cast relies on rows in this table being CatalogRow.
            MyBase.OnRowDeleted(e)
            RaiseEvent CatalogRowDeleted(Me, New CatalogRowChangeEvent(CType(e.Row,CatalogRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Same order as OnRowDeleted: the base handler runs before the typed
            ' CatalogRowDeleting event is raised.
            MyBase.OnRowDeleting(e)
            RaiseEvent CatalogRowDeleting(Me, New CatalogRowChangeEvent(CType(e.Row,CatalogRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCatalogRow(ByVal row As CatalogRow)
            ' DataRowCollection.Remove takes the row out of the table entirely, rather than
            ' marking it deleted for a later AcceptChanges.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Builds the schema type returned to XmlSerializer through XmlSchemaProviderAttribute,
            ' and registers the data set's own schema in xs as a side effect.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            ' A fresh data set is created only to read its Namespace and serializable schema, so
            ' every call pays for building the full set of tables.
            Dim ds As AntMovieCatalog = New AntMovieCatalog()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The first wildcard allows any number of XSD-namespace elements, zero or more, with
            ' lax validation.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            ' The second wildcard requires at least one element from the diffgram namespace, so
            ' serialized content is expected to carry a diffgram.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixed attributes let a reader tell which data set namespace and table class produced
            ' the XML; here the type name is CatalogDataTable.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CatalogDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' When xs already holds schemas for this target namespace, each is compared with the
            ' data set's schema to avoid adding it twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    ' s1 holds the data set schema once; s2 is reused for each candidate and
                    ' cleared with SetLength(0) before it is written.
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Only candidates of equal written length are compared byte by byte; for
                        ' example a 4000-byte candidate against a 4100-byte s1 is skipped without
                        ' reading.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per test, and the loop stops at the
                            ' end of s1 or at the first unequal pair.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match, so the type is returned
                            ' without calling xs.Add.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The streams are closed in Finally, so they are released on the early Return
                    ' and on exceptions from Write.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent from xs or no candidate matched.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class PropertiesDataTable
        Inherits TypedTableBase(Of PropertiesRow)
        
        ''' <summary>
        ''' Cached column references, filled by InitClass for new tables and by InitVars after Clone
        ''' or deserialization; the typed Column properties return them.
        ''' </summary>
        Private columnOwner As DataColumn
        
        Private columnMail As DataColumn
        
        Private columnSite As DataColumn
        
        Private columnDescription As DataColumn
        
        Private columnCatalog_Id As DataColumn
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            ' BeginInit and EndInit bracket InitClass so the columns are added as one
            ' initialization step.
            MyBase.New
            Me.TableName = "Properties"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the data
            ' set's value, so settings that follow the data set stay inherited rather than fixed
            ' here.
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' The base constructor restores columns from the serialized data; InitVars then
            ' rebinds the cached fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OwnerColumn() As DataColumn
            Get
                Return Me.columnOwner
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MailColumn() As DataColumn
            Get
                Return Me.columnMail
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SiteColumn() As DataColumn
            Get
                Return Me.columnSite
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescriptionColumn() As DataColumn
            Get
                Return Me.columnDescription
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Catalog_IdColumn() As DataColumn
            Get
                Return Me.columnCatalog_Id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows in the Deleted state.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PropertiesRow
            Get
                ' Indexes straight into Rows, so an out-of-range index throws from the row
                ' collection.
                Return CType(Me.Rows(index),PropertiesRow)
            End Get
        End Property
        
        Public Event PropertiesRowChanging As PropertiesRowChangeEventHandler
        
        Public Event PropertiesRowChanged As PropertiesRowChangeEventHandler
        
        Public Event PropertiesRowDeleting As PropertiesRowChangeEventHandler
        
        Public Event PropertiesRowDeleted As PropertiesRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPropertiesRow(ByVal row As PropertiesRow)
            ' Adds a row built earlier, normally from NewPropertiesRow; a row already in a table
            ' cannot be added again.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPropertiesRow(ByVal Owner As String, ByVal Mail As String, ByVal Site As String, ByVal Description As String, ByVal parentCatalogRowByCatalog_Properties As CatalogRow) As PropertiesRow
            Dim rowPropertiesRow As PropertiesRow = CType(Me.NewRow,PropertiesRow)
            ' Values follow column order as built in InitClass: Owner, Mail, Site, Description,
            ' then Catalog_Id.
            Dim columnValuesArray() As Object = New Object() {Owner, Mail, Site, Description, Nothing}
            If (Not (parentCatalogRowByCatalog_Properties) Is Nothing) Then
                ' The foreign key is read from column index 1 of the parent catalog row; for
                ' example a parent holding 7 there gives this row a Catalog_Id of 7, and without a
                ' parent Nothing stays in that slot.
                columnValuesArray(4) = parentCatalogRowByCatalog_Properties(1)
            End If
            rowPropertiesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPropertiesRow)
            Return rowPropertiesRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone obtains the new table through CreateInstance and copies the schema;
            ' InitVars then points the cached fields at the clone's columns instead of this
            ' table's.
            Dim cln As PropertiesDataTable = CType(MyBase.Clone,PropertiesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Called by the base DataTable when it needs an empty table of this type, for example
            ' during Clone.
            Return New PropertiesDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Lookup is by column name, so renaming a column in InitClass requires the same change
            ' here.
            Me.columnOwner = MyBase.Columns("Owner")
            Me.columnMail = MyBase.Columns("Mail")
            Me.columnSite = MyBase.Columns("Site")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columnCatalog_Id = MyBase.Columns("Catalog_Id")
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The four text columns are mapped as XML attributes of the Properties element.
            Me.columnOwner = New DataColumn("Owner", GetType(String), Nothing, System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnOwner)
            Me.columnMail = New DataColumn("Mail", GetType(String), Nothing, System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnMail)
            Me.columnSite = New DataColumn("Site", GetType(String), Nothing, System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnSite)
            Me.columnDescription = New DataColumn("Description", GetType(String), Nothing, System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnDescription)
            ' Catalog_Id is mapped as Hidden, so it does not appear as its own attribute or
            ' element in written XML.
            Me.columnCatalog_Id = New DataColumn("Catalog_Id", GetType(Integer), Nothing, System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnCatalog_Id)
            ' Each column is given an empty Namespace rather than taking the table's namespace.
            Me.columnOwner.Namespace = ""
            Me.columnMail.Namespace = ""
            Me.columnSite.Namespace = ""
            Me.columnDescription.Namespace = ""
            Me.columnCatalog_Id.Namespace = ""
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPropertiesRow() As PropertiesRow
            ' The row is detached: it belongs to this table's schema but is not in Rows until
            ' passed to AddPropertiesRow.
            Return CType(Me.NewRow,PropertiesRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' NewRow builds rows through this method, which is why the casts to PropertiesRow
            ' elsewhere succeed.
            Return New PropertiesRow(builder)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            Return GetType(PropertiesRow)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' As with the catalog table, the base handler runs before the typed
            ' PropertiesRowChanged event.
            MyBase.OnRowChanged(e)
            RaiseEvent PropertiesRowChanged(Me, New PropertiesRowChangeEvent(CType(e.Row,PropertiesRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Raised before a change is committed, after the base handler has run.
            MyBase.OnRowChanging(e)
            RaiseEvent PropertiesRowChanging(Me, New PropertiesRowChangeEvent(CType(e.Row,PropertiesRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' Raised after a row is deleted, after the base handler has run.
            MyBase.OnRowDeleted(e)
            RaiseEvent PropertiesRowDeleted(Me, New PropertiesRowChangeEvent(CType(e.Row,PropertiesRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before a deletion, after the base handler has run.
            MyBase.OnRowDeleting(e)
            RaiseEvent PropertiesRowDeleting(Me, New PropertiesRowChangeEvent(CType(e.Row,PropertiesRow), e.Action))
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePropertiesRow(ByVal row As PropertiesRow)
            ' Removes the row from the table outright rather than marking it Deleted.
            Me.Rows.Remove(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As System.Xml.Schema.XmlSchemaSet) As System.Xml.Schema.XmlSchemaComplexType
            ' Same schema building and duplicate check as the catalog table's version; only the
            ' fixed tableTypeName differs.
            Dim type As System.Xml.Schema.XmlSchemaComplexType = New System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As System.Xml.Schema.XmlSchemaSequence = New System.Xml.Schema.XmlSchemaSequence()
            Dim ds As AntMovieCatalog = New AntMovieCatalog()
            Dim any1 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As System.Xml.Schema.XmlSchemaAny = New System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As System.Xml.Schema.XmlSchemaAttribute = New System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            ' Identifies this table class in the schema type.
            attribute2.FixedValue = "PropertiesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' Candidate schemas under the same target namespace are compared byte by byte against
            ' the data set's written schema.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream()
                Try 
                    Dim schema As System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 counts as a match and returns without adding
                            ' the schema.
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
            ' Adds the data set schema when no stored schema matched or the namespace was not yet
            ' in xs.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Serializable(),  _
     System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MyFilmsSettingsDataTable
        Inherits TypedTableBase(Of MyFilmsSettingsRow)
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' Sets the table name, then builds the columns inside BeginInit and EndInit.
            Me.TableName = "MyFilmsSettings"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As DataTable)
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
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As SerializationInfo, ByVal context As StreamingContext)
            ' InitVars rebinds the cached column fields after the base has restored the columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MyFilmsSettings_IdColumn() As DataColumn
            Get
                Return Me.columnMyFilmsSettings_Id
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Catalog_IdColumn() As DataColumn
            Get
                Return Me.columnCatalog_Id
            End Get
        End Property
        
        <System.ComponentModel.Browsable(false),  _
         System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Counts every row in Rows, including rows marked Deleted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MyFilmsSettingsRow
            Get
                ' Out-of-range indexes throw from the underlying row collection.
                Return CType(Me.Rows(index),MyFilmsSettingsRow)
            End Get
        End Property
        
        Public Event MyFilmsSettingsRowChanging As MyFilmsSettingsRowChangeEventHandler
        
        Public Event MyFilmsSettingsRowChanged As MyFilmsSettingsRowChangeEventHandler
        
        Public Event MyFilmsSettingsRowDeleting As MyFilmsSettingsRowChangeEventHandler
        
        Public Event MyFilmsSettingsRowDeleted As MyFilmsSettingsRowChangeEventHandler
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMyFilmsSettingsRow(ByVal row As MyFilmsSettingsRow)
            ' Adds a prebuilt row, normally one from NewRow; it must not already belong to a
            ' table.
            Me.Rows.Add(row)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMyFilmsSettingsRow(ByVal parentCatalogRowByCatalog_MyFilmsSettings As CatalogRow) As MyFilmsSettingsRow
            ' The table's two columns map to a two-slot array: MyFilmsSettings_Id, then
            ' Catalog_Id.
            Dim rowMyFilmsSettingsRow As MyFilmsSettingsRow = CType(Me.NewRow,MyFilmsSettingsRow)
            ' MyFilmsSettings_Id is left as Nothing here, so its value is not supplied by this
            ' method.
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing}
            If (Not (parentCatalogRowByCatalog_MyFilmsSettings) Is Nothing) Then
                ' Catalog_Id is copied from column index 1 of the parent catalog row, the same
                ' parent column the properties table reads.
                columnValuesArray(1) = parentCatalogRowByCatalog_MyFilmsSettings(1)
            End If
            rowMyFilmsSettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMyFilmsSettingsRow)
            Return rowMyFilmsSettingsRow
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone builds the copy through CreateInstance; InitVars then binds the
            ' cached fields to the copy's columns.
            Dim cln As MyFilmsSettingsDataTable = CType(MyBase.Clone,MyFilmsSettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' Gives the base class an empty instance of this type for Clone and similar
            ' operations.
            Return New MyFilmsSettingsDataTable()
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Looks columns up by name, so these names must match the ones the columns were
            ' created with.
            Me.columnMyFilmsSettings_Id = MyBase.Columns("MyFilmsSettings_Id")
            Me.columnCatalog_Id = MyBase.Columns("Catalog_Id")
        End Sub
        
    End Class
    
End Class
