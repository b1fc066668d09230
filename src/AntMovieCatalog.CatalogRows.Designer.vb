Option Strict Off
Option Explicit On

Partial Public Class AntMovieCatalog
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PersonDataTable
        Inherits Global.System.Data.TypedTableBase(Of PersonRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnName = MyBase.Columns("Name")
            Me.columnAlternateName = MyBase.Columns("AlternateName")
            Me.columnBorn = MyBase.Columns("Born")
            Me.columnBirthPlace = MyBase.Columns("BirthPlace")
            Me.columnMiniBiography = MyBase.Columns("MiniBiography")
            Me.columnBiography = MyBase.Columns("Biography")
            Me.columnURL = MyBase.Columns("URL")
            Me.columnIMDB_Id = MyBase.Columns("IMDB_Id")
            Me.columnTMDB_Id = MyBase.Columns("TMDB_Id")
            Me.columnIsActor = MyBase.Columns("IsActor")
            Me.columnIsProducer = MyBase.Columns("IsProducer")
            Me.columnIsDirector = MyBase.Columns("IsDirector")
            Me.columnIsWriter = MyBase.Columns("IsWriter")
            Me.columnFavorite = MyBase.Columns("Favorite")
            Me.columnPhotos = MyBase.Columns("Photos")
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnPersons_Id = MyBase.Columns("Persons_Id")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnName)
            Me.columnAlternateName = New Global.System.Data.DataColumn("AlternateName", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnAlternateName)
            Me.columnBorn = New Global.System.Data.DataColumn("Born", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBorn)
            Me.columnBirthPlace = New Global.System.Data.DataColumn("BirthPlace", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBirthPlace)
            Me.columnMiniBiography = New Global.System.Data.DataColumn("MiniBiography", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnMiniBiography)
            Me.columnBiography = New Global.System.Data.DataColumn("Biography", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnBiography)
            Me.columnURL = New Global.System.Data.DataColumn("URL", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnURL)
            Me.columnIMDB_Id = New Global.System.Data.DataColumn("IMDB_Id", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnIMDB_Id)
            Me.columnTMDB_Id = New Global.System.Data.DataColumn("TMDB_Id", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnTMDB_Id)
            Me.columnIsActor = New Global.System.Data.DataColumn("IsActor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnIsActor)
            Me.columnIsProducer = New Global.System.Data.DataColumn("IsProducer", GetType(Boolean), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnIsProducer)
            Me.columnIsDirector = New Global.System.Data.DataColumn("IsDirector", GetType(Boolean), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnIsDirector)
            Me.columnIsWriter = New Global.System.Data.DataColumn("IsWriter", GetType(Boolean), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnIsWriter)
            Me.columnFavorite = New Global.System.Data.DataColumn("Favorite", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnFavorite)
            Me.columnPhotos = New Global.System.Data.DataColumn("Photos", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnPhotos)
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(String), Nothing, Global.System.Data.MappingType.Attribute)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnPersons_Id = New Global.System.Data.DataColumn("Persons_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Hidden)
            MyBase.Columns.Add(Me.columnPersons_Id)
            Me.columnName.Namespace = ""
            Me.columnAlternateName.Namespace = ""
            Me.columnBorn.Namespace = ""
            Me.columnBirthPlace.Namespace = ""
            Me.columnMiniBiography.Namespace = ""
            Me.columnBiography.Namespace = ""
            Me.columnURL.Namespace = ""
            Me.columnIMDB_Id.Namespace = ""
            Me.columnTMDB_Id.Namespace = ""
            Me.columnIsActor.Namespace = ""
            Me.columnIsActor.DefaultValue = CType(false,Boolean)
            Me.columnIsProducer.Namespace = ""
            Me.columnIsProducer.DefaultValue = CType(false,Boolean)
            Me.columnIsDirector.Namespace = ""
            Me.columnIsDirector.DefaultValue = CType(false,Boolean)
            Me.columnIsWriter.Namespace = ""
            Me.columnIsWriter.DefaultValue = CType(false,Boolean)
            Me.columnFavorite.Namespace = ""
            Me.columnPhotos.Namespace = ""
            Me.columnPicture.Namespace = ""
            Me.columnPersons_Id.Namespace = ""
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPersonRow() As PersonRow
            Return CType(Me.NewRow,PersonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PersonRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PersonRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PersonRowChangedEvent) Is Nothing) Then
                RaiseEvent PersonRowChanged(Me, New PersonRowChangeEvent(CType(e.Row,PersonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PersonRowChangingEvent) Is Nothing) Then
                RaiseEvent PersonRowChanging(Me, New PersonRowChangeEvent(CType(e.Row,PersonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PersonRowDeletedEvent) Is Nothing) Then
                RaiseEvent PersonRowDeleted(Me, New PersonRowChangeEvent(CType(e.Row,PersonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PersonRowDeletingEvent) Is Nothing) Then
                RaiseEvent PersonRowDeleting(Me, New PersonRowChangeEvent(CType(e.Row,PersonRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePersonRow(ByVal row As PersonRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As AntMovieCatalog = New AntMovieCatalog
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PersonDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    
    '''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
	Public Class CatalogRow
		Inherits Global.System.Data.DataRow
		
		Private tableCatalog As CatalogDataTable
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableCatalog = CType(Me.Table,CatalogDataTable)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property AntMovieCatalog_Id() As Integer
			Get
				Try 
					Return CType(Me(Me.tableCatalog.AntMovieCatalog_IdColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte AntMovieCatalog_Id in Tabelle Catalog ist DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableCatalog.AntMovieCatalog_IdColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property Catalog_Id() As Integer
			Get
				Return CType(Me(Me.tableCatalog.Catalog_IdColumn),Integer)
			End Get
			Set
				Me(Me.tableCatalog.Catalog_IdColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function IsAntMovieCatalog_IdNull() As Boolean
			Return Me.IsNull(Me.tableCatalog.AntMovieCatalog_IdColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub SetAntMovieCatalog_IdNull()
			Me(Me.tableCatalog.AntMovieCatalog_IdColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function GetPropertiesRows() As PropertiesRow()
			If (Me.Table.ChildRelations("Catalog_Properties") Is Nothing) Then
				Return New PropertiesRow(-1) {}
			Else
				Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Catalog_Properties")),PropertiesRow())
			End If
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function GetMyFilmsSettingsRows() As MyFilmsSettingsRow()
			If (Me.Table.ChildRelations("Catalog_MyFilmsSettings") Is Nothing) Then
				Return New MyFilmsSettingsRow(-1) {}
			Else
				Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Catalog_MyFilmsSettings")),MyFilmsSettingsRow())
			End If
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function GetCustomFieldsPropertiesRows() As CustomFieldsPropertiesRow()
			If (Me.Table.ChildRelations("Catalog_CustomFieldsProperties") Is Nothing) Then
				Return New CustomFieldsPropertiesRow(-1) {}
			Else
				Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Catalog_CustomFieldsProperties")),CustomFieldsPropertiesRow())
			End If
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function GetContentsRows() As ContentsRow()
			If (Me.Table.ChildRelations("Catalog_Contents") Is Nothing) Then
				Return New ContentsRow(-1) {}
			Else
				Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Catalog_Contents")),ContentsRow())
			End If
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function GetPersonsRows() As PersonsRow()
			If (Me.Table.ChildRelations("Catalog_Persons") Is Nothing) Then
				Return New PersonsRow(-1) {}
			Else
				Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Catalog_Persons")),PersonsRow())
			End If
		End Function
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
	Public Class PropertiesRow
		Inherits Global.System.Data.DataRow
		
		Private tableProperties As PropertiesDataTable
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableProperties = CType(Me.Table,PropertiesDataTable)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property Owner() As String
			Get
				Try 
					Return CType(Me(Me.tableProperties.OwnerColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Owner in Tabelle Properties ist DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableProperties.OwnerColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property Mail() As String
			Get
				Try 
					Return CType(Me(Me.tableProperties.MailColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Mail in Tabelle Properties ist DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableProperties.MailColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property Site() As String
			Get
				Try 
					Return CType(Me(Me.tableProperties.SiteColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Site in Tabelle Properties ist DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableProperties.SiteColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property Description() As String
			Get
				Try 
					Return CType(Me(Me.tableProperties.DescriptionColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Description in Tabelle Properties ist DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableProperties.DescriptionColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property Catalog_Id() As Integer
			Get
				Try 
					Return CType(Me(Me.tableProperties.Catalog_IdColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Catalog_Id in Tabelle Properties ist DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableProperties.Catalog_IdColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property CatalogRow() As CatalogRow
			Get
				Return CType(Me.GetParentRow(Me.Table.ParentRelations("Catalog_Properties")),CatalogRow)
			End Get
			Set
				Me.SetParentRow(value, Me.Table.ParentRelations("Catalog_Properties"))
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function IsOwnerNull() As Boolean
			Return Me.IsNull(Me.tableProperties.OwnerColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub SetOwnerNull()
			Me(Me.tableProperties.OwnerColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function IsMailNull() As Boolean
			Return Me.IsNull(Me.tableProperties.MailColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub SetMailNull()
			Me(Me.tableProperties.MailColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function IsSiteNull() As Boolean
			Return Me.IsNull(Me.tableProperties.SiteColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub SetSiteNull()
			Me(Me.tableProperties.SiteColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function IsDescriptionNull() As Boolean
			Return Me.IsNull(Me.tableProperties.DescriptionColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub SetDescriptionNull()
			Me(Me.tableProperties.DescriptionColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function IsCatalog_IdNull() As Boolean
			Return Me.IsNull(Me.tableProperties.Catalog_IdColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub SetCatalog_IdNull()
			Me(Me.tableProperties.Catalog_IdColumn) = Global.System.Convert.DBNull
		End Sub
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
	Public Class MyFilmsSettingsRow
		Inherits Global.System.Data.DataRow
		
		Private tableMyFilmsSettings As MyFilmsSettingsDataTable
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableMyFilmsSettings = CType(Me.Table,MyFilmsSettingsDataTable)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property MyFilmsSettings_Id() As Integer
			Get
				Return CType(Me(Me.tableMyFilmsSettings.MyFilmsSettings_IdColumn),Integer)
			End Get
			Set
				Me(Me.tableMyFilmsSettings.MyFilmsSettings_IdColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property Catalog_Id() As Integer
			Get
				Try 
					Return CType(Me(Me.tableMyFilmsSettings.Catalog_IdColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Catalog_Id in Tabelle MyFilmsSettings ist DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableMyFilmsSettings.Catalog_IdColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property CatalogRow() As CatalogRow
			Get
				Return CType(Me.GetParentRow(Me.Table.ParentRelations("Catalog_MyFilmsSettings")),CatalogRow)
			End Get
			Set
				Me.SetParentRow(value, Me.Table.ParentRelations("Catalog_MyFilmsSettings"))
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function IsCatalog_IdNull() As Boolean
			Return Me.IsNull(Me.tableMyFilmsSettings.Catalog_IdColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub SetCatalog_IdNull()
			Me(Me.tableMyFilmsSettings.Catalog_IdColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function GetUsersRows() As UsersRow()
			If (Me.Table.ChildRelations("MyFilmsSettings_Users") Is Nothing) Then
				Return New UsersRow(-1) {}
			Else
				Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("MyFilmsSettings_Users")),UsersRow())
			End If
		End Function
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
	Public Class UsersRow
		Inherits Global.System.Data.DataRow
		
		Private tableUsers As UsersDataTable
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableUsers = CType(Me.Table,UsersDataTable)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property Users_Id() As Integer
			Get
				Return CType(Me(Me.tableUsers.Users_IdColumn),Integer)
			End Get
			Set
				Me(Me.tableUsers.Users_IdColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property MyFilmsSettings_Id() As Integer
			Get
				Try 
					Return CType(Me(Me.tableUsers.MyFilmsSettings_IdColumn),Integer)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MyFilmsSettings_Id in Tabelle Users ist DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableUsers.MyFilmsSettings_IdColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property MyFilmsSettingsRow() As MyFilmsSettingsRow
			Get
				Return CType(Me.GetParentRow(Me.Table.ParentRelations("MyFilmsSettings_Users")),MyFilmsSettingsRow)
			End Get
			Set
				Me.SetParentRow(value, Me.Table.ParentRelations("MyFilmsSettings_Users"))
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function IsMyFilmsSettings_IdNull() As Boolean
			Return Me.IsNull(Me.tableUsers.MyFilmsSettings_IdColumn)
		End Function
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Sub SetMyFilmsSettings_IdNull()
			Me(Me.tableUsers.MyFilmsSettings_IdColumn) = Global.System.Convert.DBNull
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Function GetUserRows() As UserRow()
			If (Me.Table.ChildRelations("Users_User") Is Nothing) Then
				Return New UserRow(-1) {}
			Else
				Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Users_User")),UserRow())
			End If
		End Function
	End Class
	
	'''<summary>
	'''Represents strongly named DataRow class.
	'''</summary>
	<Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
	Partial Public Class UserRow
		Inherits Global.System.Data.DataRow
		
		Private tableUser As UserDataTable
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
			MyBase.New(rb)
			Me.tableUser = CType(Me.Table,UserDataTable)
		End Sub
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property Name() As String
			Get
				Try 
					Return CType(Me(Me.tableUser.NameColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle User ist DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableUser.NameColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property _Alias() As String
			Get
				Try 
					Return CType(Me(Me.tableUser.AliasColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Alias in Tabelle User ist DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableUser.AliasColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property TraktName() As String
			Get
				Try 
					Return CType(Me(Me.tableUser.TraktNameColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte TraktName in Tabelle User ist DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableUser.TraktNameColumn) = value
			End Set
		End Property
		
		<Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
		Public Property Age() As String
			Get
				Try 
					Return CType(Me(Me.tableUser.AgeColumn),String)
				Catch e As Global.System.InvalidCastException
					Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Age in Tabelle User ist DBNull.", e)
				End Try
			End Get
			Set
				Me(Me.tableUser.AgeColumn) = value
			End Set
		End Property
		
	End Class
	
End Class
