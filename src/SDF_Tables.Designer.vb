Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlRootAttribute("SDF_Tables"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema")>  _
Partial Public NotInheritable Class SDF_Tables
    Inherits Global.System.Data.DataSet
    
    Private _searchResultsTable As IncludedFileTypesColumns
    
    Private _foldersTable As ExcludedFileTypesDataTable
    
    Private _defaultFileTypesTable As DefaultFileTypesDataTable
    
    Private _hashesTable As HashesTable
    
    Private _excludedFilesTable As ExcludedFilesTable
    
    Private _fileGroupsTable As FileGroupsTable
    
    Private _appSettingsTable As AppSettingsDataTable
    
    Private _ignoredNamesTable As IgnoredNamesTable
    
    Private _scanOptionsTable As ScanOptionsTable
    
    Private _fileTypesTable As FileTypesTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClassFields
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.AssignTables(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
            AddHandler Me.GetTables().CollectionChanged, schemaChangedHandler1
            AddHandler Me.GetRelations().CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue(ResourceStrings.DecodeString(-1519625247), GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519638510))) Is Nothing) Then
                MyBase.Tables.Add(New IncludedFileTypesColumns(ds.Tables(ResourceStrings.DecodeString(-1519638510))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519637554))) Is Nothing) Then
                MyBase.Tables.Add(New ExcludedFileTypesDataTable(ds.Tables(ResourceStrings.DecodeString(-1519637554))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519639463))) Is Nothing) Then
                MyBase.Tables.Add(New DefaultFileTypesDataTable(ds.Tables(ResourceStrings.DecodeString(-1519639463))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519636599))) Is Nothing) Then
                MyBase.Tables.Add(New HashesTable(ds.Tables(ResourceStrings.DecodeString(-1519636599))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519638171))) Is Nothing) Then
                MyBase.Tables.Add(New ExcludedFilesTable(ds.Tables(ResourceStrings.DecodeString(-1519638171))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519636954))) Is Nothing) Then
                MyBase.Tables.Add(New FileGroupsTable(ds.Tables(ResourceStrings.DecodeString(-1519636954))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519636262))) Is Nothing) Then
                MyBase.Tables.Add(New AppSettingsDataTable(ds.Tables(ResourceStrings.DecodeString(-1519636262))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519636752))) Is Nothing) Then
                MyBase.Tables.Add(New IgnoredNamesTable(ds.Tables(ResourceStrings.DecodeString(-1519636752))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519637290))) Is Nothing) Then
                MyBase.Tables.Add(New ScanOptionsTable(ds.Tables(ResourceStrings.DecodeString(-1519637290))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519637233))) Is Nothing) Then
                MyBase.Tables.Add(New FileTypesTable(ds.Tables(ResourceStrings.DecodeString(-1519637233))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.BindTableFields
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.OnTablesCollectionChanged
        AddHandler Me.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.GetRelations().CollectionChanged, schemaChangedHandler
    End Sub
    
    Public Function GetSearchResultsTable() As IncludedFileTypesColumns
        Return Me._searchResultsTable
    End Function
    
    Public Function GetFoldersTable() As ExcludedFileTypesDataTable
        Return Me._foldersTable
    End Function
    
    Public Function GetDefaultFileTypesTable() As DefaultFileTypesDataTable
        Return Me._defaultFileTypesTable
    End Function
    
    Public Function GetHashesTable() As HashesTable
        Return Me._hashesTable
    End Function
    
    Public Function GetExcludedFilesTable() As ExcludedFilesTable
        Return Me._excludedFilesTable
    End Function
    
    Public Function GetFileGroupsTable() As FileGroupsTable
        Return Me._fileGroupsTable
    End Function
    
    Public Function GetAppSettingsTable() As AppSettingsDataTable
        Return Me._appSettingsTable
    End Function
    
    Public Function GetIgnoredNamesTable() As IgnoredNamesTable
        Return Me._ignoredNamesTable
    End Function
    
    Public Function GetScanOptionsTable() As ScanOptionsTable
        Return Me._scanOptionsTable
    End Function
    
    Public Function GetFileTypesTable() As FileTypesTable
        Return Me._fileTypesTable
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
    
    Public Function GetTables() As Global.System.Data.DataTableCollection
        Return MyBase.Tables
    End Function
    
    Public Function GetRelations() As Global.System.Data.DataRelationCollection
        Return MyBase.Relations
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClassFields
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As SDF_Tables = CType(MyBase.Clone,SDF_Tables)
        cln.BindTableFields
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519638510))) Is Nothing) Then
                MyBase.Tables.Add(New IncludedFileTypesColumns(ds.Tables(ResourceStrings.DecodeString(-1519638510))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519637554))) Is Nothing) Then
                MyBase.Tables.Add(New ExcludedFileTypesDataTable(ds.Tables(ResourceStrings.DecodeString(-1519637554))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519639463))) Is Nothing) Then
                MyBase.Tables.Add(New DefaultFileTypesDataTable(ds.Tables(ResourceStrings.DecodeString(-1519639463))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519636599))) Is Nothing) Then
                MyBase.Tables.Add(New HashesTable(ds.Tables(ResourceStrings.DecodeString(-1519636599))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519638171))) Is Nothing) Then
                MyBase.Tables.Add(New ExcludedFilesTable(ds.Tables(ResourceStrings.DecodeString(-1519638171))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519636954))) Is Nothing) Then
                MyBase.Tables.Add(New FileGroupsTable(ds.Tables(ResourceStrings.DecodeString(-1519636954))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519636262))) Is Nothing) Then
                MyBase.Tables.Add(New AppSettingsDataTable(ds.Tables(ResourceStrings.DecodeString(-1519636262))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519636752))) Is Nothing) Then
                MyBase.Tables.Add(New IgnoredNamesTable(ds.Tables(ResourceStrings.DecodeString(-1519636752))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519637290))) Is Nothing) Then
                MyBase.Tables.Add(New ScanOptionsTable(ds.Tables(ResourceStrings.DecodeString(-1519637290))))
            End If
            If (Not (ds.Tables(ResourceStrings.DecodeString(-1519637233))) Is Nothing) Then
                MyBase.Tables.Add(New FileTypesTable(ds.Tables(ResourceStrings.DecodeString(-1519637233))))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.BindTableFields
        Else
            Me.ReadXml(reader)
            Me.BindTableFields
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Sub BindTableFields()
        Me.AssignTables(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Sub AssignTables(ByVal initTable As Boolean)
        Me._searchResultsTable = CType(MyBase.Tables(ResourceStrings.DecodeString(-1519638510)),IncludedFileTypesColumns)
        If (initTable = true) Then
            If (Not (Me._searchResultsTable) Is Nothing) Then
                Me._searchResultsTable.InitializeColumns
            End If
        End If
        Me._foldersTable = CType(MyBase.Tables(ResourceStrings.DecodeString(-1519637554)),ExcludedFileTypesDataTable)
        If (initTable = true) Then
            If (Not (Me._foldersTable) Is Nothing) Then
                Me._foldersTable.InitVars
            End If
        End If
        Me._defaultFileTypesTable = CType(MyBase.Tables(ResourceStrings.DecodeString(-1519639463)),DefaultFileTypesDataTable)
        If (initTable = true) Then
            If (Not (Me._defaultFileTypesTable) Is Nothing) Then
                Me._defaultFileTypesTable.InitVars
            End If
        End If
        Me._hashesTable = CType(MyBase.Tables(ResourceStrings.DecodeString(-1519636599)),HashesTable)
        If (initTable = true) Then
            If (Not (Me._hashesTable) Is Nothing) Then
                Me._hashesTable.InitValueColumn
            End If
        End If
        Me._excludedFilesTable = CType(MyBase.Tables(ResourceStrings.DecodeString(-1519638171)),ExcludedFilesTable)
        If (initTable = true) Then
            If (Not (Me._excludedFilesTable) Is Nothing) Then
                Me._excludedFilesTable.InitVars
            End If
        End If
        Me._fileGroupsTable = CType(MyBase.Tables(ResourceStrings.DecodeString(-1519636954)),FileGroupsTable)
        If (initTable = true) Then
            If (Not (Me._fileGroupsTable) Is Nothing) Then
                Me._fileGroupsTable.InitValueColumn
            End If
        End If
        Me._appSettingsTable = CType(MyBase.Tables(ResourceStrings.DecodeString(-1519636262)),AppSettingsDataTable)
        If (initTable = true) Then
            If (Not (Me._appSettingsTable) Is Nothing) Then
                Me._appSettingsTable.InitVars
            End If
        End If
        Me._ignoredNamesTable = CType(MyBase.Tables(ResourceStrings.DecodeString(-1519636752)),IgnoredNamesTable)
        If (initTable = true) Then
            If (Not (Me._ignoredNamesTable) Is Nothing) Then
                Me._ignoredNamesTable.InitVars
            End If
        End If
        Me._scanOptionsTable = CType(MyBase.Tables(ResourceStrings.DecodeString(-1519637290)),ScanOptionsTable)
        If (initTable = true) Then
            If (Not (Me._scanOptionsTable) Is Nothing) Then
                Me._scanOptionsTable.InitializeColumns
            End If
        End If
        Me._fileTypesTable = CType(MyBase.Tables(ResourceStrings.DecodeString(-1519637233)),FileTypesTable)
        If (initTable = true) Then
            If (Not (Me._fileTypesTable) Is Nothing) Then
                Me._fileTypesTable.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClassFields()
        Me.DataSetName = ResourceStrings.DecodeString(-1519625711)
        Me.Prefix = ""
        Me.Namespace = ResourceStrings.DecodeString(-1519625728)
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me._searchResultsTable = New IncludedFileTypesColumns()
        MyBase.Tables.Add(Me._searchResultsTable)
        Me._foldersTable = New ExcludedFileTypesDataTable()
        MyBase.Tables.Add(Me._foldersTable)
        Me._defaultFileTypesTable = New DefaultFileTypesDataTable()
        MyBase.Tables.Add(Me._defaultFileTypesTable)
        Me._hashesTable = New HashesTable()
        MyBase.Tables.Add(Me._hashesTable)
        Me._excludedFilesTable = New ExcludedFilesTable()
        MyBase.Tables.Add(Me._excludedFilesTable)
        Me._fileGroupsTable = New FileGroupsTable()
        MyBase.Tables.Add(Me._fileGroupsTable)
        Me._appSettingsTable = New AppSettingsDataTable()
        MyBase.Tables.Add(Me._appSettingsTable)
        Me._ignoredNamesTable = New IgnoredNamesTable()
        MyBase.Tables.Add(Me._ignoredNamesTable)
        Me._scanOptionsTable = New ScanOptionsTable()
        MyBase.Tables.Add(Me._scanOptionsTable)
        Me._fileTypesTable = New FileTypesTable()
        MyBase.Tables.Add(Me._fileTypesTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomValue01() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomValue02() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomValue03() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomValue04() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomValue05() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomValue06() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomValue07() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomValue08() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomValue09() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCustomValue10() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub OnTablesCollectionChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.BindTableFields
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As SDF_Tables = New SDF_Tables()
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class AppSettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of DsDt_AppSettingsRow)
        
        Private _appSettingsColumn01 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn02 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn03 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn04 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn05 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn06 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn07 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn08 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn09 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn10 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn11 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn12 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn13 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn14 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn15 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn16 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn17 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn18 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn19 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn20 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn21 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn22 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn23 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn24 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn25 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn26 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn27 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn28 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn29 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn30 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn31 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn32 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn33 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn34 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn35 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn36 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn37 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn38 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn39 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn40 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn41 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn42 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn43 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn44 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn45 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn46 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn47 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn48 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn49 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn50 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn51 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn52 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn53 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn54 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn55 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn56 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn57 As Global.System.Data.DataColumn
        
        Private _appSettingsColumn58 As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As AppSettingsRowChangeEventHandler
        
        Private _rowChangedHandler As AppSettingsRowChangeEventHandler
        
        Private _rowDeletingHandler As AppSettingsRowChangeEventHandler
        
        Private _rowDeletedHandler As AppSettingsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.DecodeString(-1519636262)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AppSettingsDataTable = CType(MyBase.Clone,AppSettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AppSettingsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DsDt_AppSettingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DsDt_AppSettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New AppSettingsRowChangeEvent(CType(e.Row,DsDt_AppSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New AppSettingsRowChangeEvent(CType(e.Row,DsDt_AppSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New AppSettingsRowChangeEvent(CType(e.Row,DsDt_AppSettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New AppSettingsRowChangeEvent(CType(e.Row,DsDt_AppSettingsRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class AppSettingsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _appSettingsRow As DsDt_AppSettingsRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DsDt_AppSettingsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._appSettingsRow = row
            Me._rowAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class DefaultFileTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _defaultFileTypesRow As DsDt_DefualtFileTypesRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DsDt_DefualtFileTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._defaultFileTypesRow = row
            Me._rowAction = action
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class DefaultFileTypesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DsDt_DefualtFileTypesRow)
        
        Private _defaultFileTypeColumn01 As Global.System.Data.DataColumn
        
        Private _defaultFileTypeColumn02 As Global.System.Data.DataColumn
        
        Private _defaultFileTypeColumn03 As Global.System.Data.DataColumn
        
        Private _defaultFileTypeColumn04 As Global.System.Data.DataColumn
        
        Private _defaultFileTypeConstraint01 As DefaultFileTypeConstraint
        
        Private _defaultFileTypeConstraint02 As DefaultFileTypeConstraint
        
        Private _defaultFileTypeConstraint03 As DefaultFileTypeConstraint
        
        Private _defaultFileTypeConstraint04 As DefaultFileTypeConstraint
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.DecodeString(-1519639463)
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DefaultFileTypesDataTable = CType(MyBase.Clone,DefaultFileTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DefaultFileTypesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DsDt_DefualtFileTypesRow(builder)
        End Function
        
    End Class
    
End Class
