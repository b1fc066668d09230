Partial Public Class AntMovieCatalog
    Inherits Global.System.Data.DataSet
    
    Partial Public Class UserRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Users_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUser.Users_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Users_Id in Tabelle User ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUser.Users_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UsersRow() As UsersRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Users_User")),UsersRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Users_User"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableUser.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableUser.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_AliasNull() As Boolean
            Return Me.IsNull(Me.tableUser.AliasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_AliasNull()
            Me(Me.tableUser.AliasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTraktNameNull() As Boolean
            Return Me.IsNull(Me.tableUser.TraktNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTraktNameNull()
            Me(Me.tableUser.TraktNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAgeNull() As Boolean
            Return Me.IsNull(Me.tableUser.AgeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAgeNull()
            Me(Me.tableUser.AgeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUsers_IdNull() As Boolean
            Return Me.IsNull(Me.tableUser.Users_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUsers_IdNull()
            Me(Me.tableUser.Users_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomFieldsPropertiesRow
        Inherits Global.System.Data.DataRow
        
        Private tableCustomFieldsProperties As CustomFieldsPropertiesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomFieldsProperties = CType(Me.Table,CustomFieldsPropertiesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomFieldsProperties_Id() As Integer
            Get
                Return CType(Me(Me.tableCustomFieldsProperties.CustomFieldsProperties_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableCustomFieldsProperties.CustomFieldsProperties_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Catalog_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomFieldsProperties.Catalog_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Catalog_Id in Tabelle CustomFieldsProperties ist DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFieldsProperties.Catalog_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColumnSettings() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomFieldsProperties.ColumnSettingsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ColumnSettings in Tabelle CustomFieldsProperties ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFieldsProperties.ColumnSettingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUIProperties() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomFieldsProperties.GUIPropertiesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GUIProperties in Tabelle CustomFieldsProperties ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFieldsProperties.GUIPropertiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherProperties() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomFieldsProperties.OtherPropertiesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OtherProperties in Tabelle CustomFieldsProperties ist DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomFieldsProperties.OtherPropertiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CatalogRow() As CatalogRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Catalog_CustomFieldsProperties")),CatalogRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Catalog_CustomFieldsProperties"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCatalog_IdNull() As Boolean
            Return Me.IsNull(Me.tableCustomFieldsProperties.Catalog_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCatalog_IdNull()
            Me(Me.tableCustomFieldsProperties.Catalog_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColumnSettingsNull() As Boolean
            Return Me.IsNull(Me.tableCustomFieldsProperties.ColumnSettingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColumnSettingsNull()
            Me(Me.tableCustomFieldsProperties.ColumnSettingsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGUIPropertiesNull() As Boolean
            Return Me.IsNull(Me.tableCustomFieldsProperties.GUIPropertiesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGUIPropertiesNull()
            Me(Me.tableCustomFieldsProperties.GUIPropertiesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherPropertiesNull() As Boolean
            Return Me.IsNull(Me.tableCustomFieldsProperties.OtherPropertiesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherPropertiesNull()
            Me(Me.tableCustomFieldsProperties.OtherPropertiesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetCustomFieldRows() As CustomFieldRow()
            If (Me.Table.ChildRelations("CustomFieldsProperties_CustomField") Is Nothing) Then
                Return New CustomFieldRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CustomFieldsProperties_CustomField")),CustomFieldRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CustomFieldRow
        Inherits Global.System.Data.DataRow
        
        Private tableCustomField As CustomFieldDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCustomField = CType(Me.Table,CustomFieldDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tag() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomField.TagColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Tag in Tabelle CustomField ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomField.TagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomField.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Name in Tabelle CustomField ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomField.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [Type]() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomField.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Type in Tabelle CustomField ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomField.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DefaultValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomField.DefaultValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte DefaultValue in Tabelle CustomField ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomField.DefaultValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MultiValues() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomField.MultiValuesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MultiValues in Tabelle CustomField ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomField.MultiValuesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExcludedInScripts() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomField.ExcludedInScriptsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte ExcludedInScripts in Tabelle CustomField ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomField.ExcludedInScriptsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GUIProperties() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomField.GUIPropertiesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte GUIProperties in Tabelle CustomField ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomField.GUIPropertiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OtherProperties() As String
            Get
                Try 
                    Return CType(Me(Me.tableCustomField.OtherPropertiesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte OtherProperties in Tabelle CustomField ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomField.OtherPropertiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomField_Id() As Integer
            Get
                Return CType(Me(Me.tableCustomField.CustomField_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableCustomField.CustomField_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomFieldsProperties_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableCustomField.CustomFieldsProperties_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomFieldsProperties_Id in Tabelle CustomField ist DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableCustomField.CustomFieldsProperties_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomFieldsPropertiesRow() As CustomFieldsPropertiesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CustomFieldsProperties_CustomField")),CustomFieldsPropertiesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CustomFieldsProperties_CustomField"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTagNull() As Boolean
            Return Me.IsNull(Me.tableCustomField.TagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTagNull()
            Me(Me.tableCustomField.TagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableCustomField.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableCustomField.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableCustomField.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableCustomField.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefaultValueNull() As Boolean
            Return Me.IsNull(Me.tableCustomField.DefaultValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefaultValueNull()
            Me(Me.tableCustomField.DefaultValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMultiValuesNull() As Boolean
            Return Me.IsNull(Me.tableCustomField.MultiValuesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMultiValuesNull()
            Me(Me.tableCustomField.MultiValuesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExcludedInScriptsNull() As Boolean
            Return Me.IsNull(Me.tableCustomField.ExcludedInScriptsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExcludedInScriptsNull()
            Me(Me.tableCustomField.ExcludedInScriptsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGUIPropertiesNull() As Boolean
            Return Me.IsNull(Me.tableCustomField.GUIPropertiesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGUIPropertiesNull()
            Me(Me.tableCustomField.GUIPropertiesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherPropertiesNull() As Boolean
            Return Me.IsNull(Me.tableCustomField.OtherPropertiesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherPropertiesNull()
            Me(Me.tableCustomField.OtherPropertiesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomFieldsProperties_IdNull() As Boolean
            Return Me.IsNull(Me.tableCustomField.CustomFieldsProperties_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomFieldsProperties_IdNull()
            Me(Me.tableCustomField.CustomFieldsProperties_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetListValueRows() As ListValueRow()
            If (Me.Table.ChildRelations("CustomField_ListValue") Is Nothing) Then
                Return New ListValueRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("CustomField_ListValue")),ListValueRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ListValueRow
        Inherits Global.System.Data.DataRow
        
        Private tableListValue As ListValueDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableListValue = CType(Me.Table,ListValueDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Text() As String
            Get
                Try 
                    Return CType(Me(Me.tableListValue.TextColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Text in Tabelle ListValue ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListValue.TextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomField_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableListValue.CustomField_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte CustomField_Id in Tabelle ListValue ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableListValue.CustomField_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustomFieldRow() As CustomFieldRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("CustomField_ListValue")),CustomFieldRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("CustomField_ListValue"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTextNull() As Boolean
            Return Me.IsNull(Me.tableListValue.TextColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTextNull()
            Me(Me.tableListValue.TextColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustomField_IdNull() As Boolean
            Return Me.IsNull(Me.tableListValue.CustomField_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustomField_IdNull()
            Me(Me.tableListValue.CustomField_IdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ContentsRow
        Inherits Global.System.Data.DataRow
        
        Private tableContents As ContentsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContents = CType(Me.Table,ContentsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contents_Id() As Integer
            Get
                Return CType(Me(Me.tableContents.Contents_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableContents.Contents_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Catalog_Id() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableContents.Catalog_IdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Catalog_Id in Tabelle Contents ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContents.Catalog_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CatalogRow() As CatalogRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("Catalog_Contents")),CatalogRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("Catalog_Contents"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCatalog_IdNull() As Boolean
            Return Me.IsNull(Me.tableContents.Catalog_IdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCatalog_IdNull()
            Me(Me.tableContents.Catalog_IdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetMovieRows() As MovieRow()
            If (Me.Table.ChildRelations("Contents_Movie") Is Nothing) Then
                Return New MovieRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("Contents_Movie")),MovieRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MovieRow
        Inherits Global.System.Data.DataRow
        
        Private tableMovie As MovieDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMovie = CType(Me.Table,MovieDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Number() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMovie.NumberColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Number in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.NumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Checked() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.CheckedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Checked in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.CheckedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MediaLabel() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.MediaLabelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MediaLabel in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.MediaLabelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MediaType() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.MediaTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte MediaType in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.MediaTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Source() As String
            Get
                Try 
                    Return CType(Me(Me.tableMovie.SourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Der Wert für Spalte Source in Tabelle Movie ist DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMovie.SourceColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
