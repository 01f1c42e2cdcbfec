Partial Public NotInheritable Class SDF_Tables
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ScanOptionsTable
        Inherits Global.System.Data.TypedTableBase(Of DsDt_ScanResultFoldersRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitializeColumns
        End Sub
        
        Public Function FlagColumn() As Global.System.Data.DataColumn
            Return Me._columnFlag
        End Function
        
        Public Function NameColumn() As Global.System.Data.DataColumn
            Return Me._columnName
        End Function
        
        Public Function SizeColumn() As Global.System.Data.DataColumn
            Return Me._columnSize
        End Function
        
        Public Function NoteColumn() As Global.System.Data.DataColumn
            Return Me._columnNote
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As DsDt_ScanResultFoldersRow
            Return CType(Me.Rows(index),DsDt_ScanResultFoldersRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowChanging(ByVal handler As ScanResultFoldersRowChangeEventHandler)
            Me._rowChanging = CType(Global.System.Delegate.Combine(Me._rowChanging, handler),ScanResultFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowChanging(ByVal handler As ScanResultFoldersRowChangeEventHandler)
            Me._rowChanging = CType(Global.System.Delegate.Remove(Me._rowChanging, handler),ScanResultFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowChanged(ByVal handler As ScanResultFoldersRowChangeEventHandler)
            Me._rowChanged = CType(Global.System.Delegate.Combine(Me._rowChanged, handler),ScanResultFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowChanged(ByVal handler As ScanResultFoldersRowChangeEventHandler)
            Me._rowChanged = CType(Global.System.Delegate.Remove(Me._rowChanged, handler),ScanResultFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowDeleting(ByVal handler As ScanResultFoldersRowChangeEventHandler)
            Me._rowDeleting = CType(Global.System.Delegate.Combine(Me._rowDeleting, handler),ScanResultFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowDeleting(ByVal handler As ScanResultFoldersRowChangeEventHandler)
            Me._rowDeleting = CType(Global.System.Delegate.Remove(Me._rowDeleting, handler),ScanResultFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowDeleted(ByVal handler As ScanResultFoldersRowChangeEventHandler)
            Me._rowDeleted = CType(Global.System.Delegate.Combine(Me._rowDeleted, handler),ScanResultFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowDeleted(ByVal handler As ScanResultFoldersRowChangeEventHandler)
            Me._rowDeleted = CType(Global.System.Delegate.Remove(Me._rowDeleted, handler),ScanResultFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRow(ByVal row As DsDt_ScanResultFoldersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function AddRowFromValues(ByVal FolderMarked As Boolean, ByVal FolderName As String, ByVal FolderSize As Long, ByVal FolderPath As String) As DsDt_ScanResultFoldersRow
            Dim rowDsDt_ScanResultFoldersRow As DsDt_ScanResultFoldersRow = CType(Me.NewRow,DsDt_ScanResultFoldersRow)
            Dim columnValuesArray() As Object = New Object() {FolderMarked, FolderName, FolderSize, FolderPath}
            rowDsDt_ScanResultFoldersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDsDt_ScanResultFoldersRow)
            Return rowDsDt_ScanResultFoldersRow
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ScanOptionsTable = CType(MyBase.Clone,ScanOptionsTable)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ScanOptionsTable
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitializeColumns()
            Me._columnFlag = MyBase.Columns(ResourceStrings.DecodeString(-1519609726))
            Me._columnName = MyBase.Columns(ResourceStrings.DecodeString(-1519609471))
            Me._columnSize = MyBase.Columns(ResourceStrings.DecodeString(-1519609421))
            Me._columnNote = MyBase.Columns(ResourceStrings.DecodeString(-1519584777))
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub CreateColumns()
            Me._columnFlag = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519609726), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnFlag)
            Me._columnName = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519609471), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnName)
            Me._columnSize = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519609421), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnSize)
            Me._columnNote = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519584777), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnNote)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewScanResultFoldersRow() As DsDt_ScanResultFoldersRow
            Return CType(Me.NewRow,DsDt_ScanResultFoldersRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DsDt_ScanResultFoldersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DsDt_ScanResultFoldersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChanged) Is Nothing) Then
                Me._rowChanged.Invoke(Me, New ScanResultFoldersRowChangeEvent(CType(e.Row,DsDt_ScanResultFoldersRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChanging) Is Nothing) Then
                Me._rowChanging.Invoke(Me, New ScanResultFoldersRowChangeEvent(CType(e.Row,DsDt_ScanResultFoldersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeleted) Is Nothing) Then
                Me._rowDeleted.Invoke(Me, New ScanResultFoldersRowChangeEvent(CType(e.Row,DsDt_ScanResultFoldersRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeleting) Is Nothing) Then
                Me._rowDeleting.Invoke(Me, New ScanResultFoldersRowChangeEvent(CType(e.Row,DsDt_ScanResultFoldersRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As DsDt_ScanResultFoldersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As SDF_Tables = New SDF_Tables
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = ResourceStrings.DecodeString(-1519636243)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = ResourceStrings.DecodeString(-1519634678)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = ResourceStrings.DecodeString(-1519634598)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = ResourceStrings.DecodeString(-1519634614)
            attribute2.FixedValue = ResourceStrings.DecodeString(-1519637259)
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ExcludedFoldersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _excludedFolderRow As DsDt_ExcludedFoldersRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DsDt_ExcludedFoldersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._excludedFolderRow = row
            Me._rowAction = action
        End Sub
        
        Public Function Row() As DsDt_ExcludedFoldersRow
            Return Me._excludedFolderRow
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ScanResultFoldersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _scanResultFoldersRow As DsDt_ScanResultFoldersRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DsDt_ScanResultFoldersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._scanResultFoldersRow = row
            Me._rowAction = action
        End Sub
        
        Public Function Row() As DsDt_ScanResultFoldersRow
            Return Me._scanResultFoldersRow
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Reflection.DefaultMember("Item"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class IncludedFileTypesColumns
        Inherits Global.System.Data.TypedTableBase(Of DsDt_IncludedFileTypesRow)
        
        Private _columnEnabled As Global.System.Data.DataColumn
        
        Private _columnDefault As Global.System.Data.DataColumn
        
        Private _columnExtension As Global.System.Data.DataColumn
        
        Private _columnDescription As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As IncludedFileTypesRowChangeEventHandler
        
        Private _rowChangedHandler As IncludedFileTypesRowChangeEventHandler
        
        Private _rowDeletingHandler As IncludedFileTypesRowChangeEventHandler
        
        Private _rowDeletedHandler As IncludedFileTypesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.DecodeString(-1519638510)
            Me.BeginInit
            Me.CreateColumns
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitializeColumns
        End Sub
        
        Public Function EnabledColumn() As Global.System.Data.DataColumn
            Return Me._columnEnabled
        End Function
        
        Public Function DefaultColumn() As Global.System.Data.DataColumn
            Return Me._columnDefault
        End Function
        
        Public Function ExtensionColumn() As Global.System.Data.DataColumn
            Return Me._columnExtension
        End Function
        
        Public Function DescriptionColumn() As Global.System.Data.DataColumn
            Return Me._columnDescription
        End Function
        
        Public Function RowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As DsDt_IncludedFileTypesRow
            Return CType(Me.Rows(index),DsDt_IncludedFileTypesRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowChanging(ByVal handler As IncludedFileTypesRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, handler),IncludedFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowChanging(ByVal handler As IncludedFileTypesRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, handler),IncludedFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowChanged(ByVal handler As IncludedFileTypesRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, handler),IncludedFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowChanged(ByVal handler As IncludedFileTypesRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, handler),IncludedFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowDeleting(ByVal handler As IncludedFileTypesRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, handler),IncludedFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowDeleting(ByVal handler As IncludedFileTypesRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, handler),IncludedFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowDeleted(ByVal handler As IncludedFileTypesRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),IncludedFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowDeleted(ByVal handler As IncludedFileTypesRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, handler),IncludedFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRow(ByVal row As DsDt_IncludedFileTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddRowFromValues(ByVal TypeMarked As Boolean, ByVal TypeDefault As Boolean, ByVal TypeExtension As String, ByVal TypeDescription As String) As DsDt_IncludedFileTypesRow
            Dim rowDsDt_IncludedFileTypesRow As DsDt_IncludedFileTypesRow = CType(Me.NewRow,DsDt_IncludedFileTypesRow)
            Dim columnValuesArray() As Object = New Object() {TypeMarked, TypeDefault, TypeExtension, TypeDescription}
            rowDsDt_IncludedFileTypesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDsDt_IncludedFileTypesRow)
            Return rowDsDt_IncludedFileTypesRow
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IncludedFileTypesColumns = CType(MyBase.Clone,IncludedFileTypesColumns)
            cln.InitializeColumns
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IncludedFileTypesColumns
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitializeColumns()
            Me._columnEnabled = MyBase.Columns(ResourceStrings.DecodeString(-1519586821))
            Me._columnDefault = MyBase.Columns(ResourceStrings.DecodeString(-1519597876))
            Me._columnExtension = MyBase.Columns(ResourceStrings.DecodeString(-1519598982))
            Me._columnDescription = MyBase.Columns(ResourceStrings.DecodeString(-1519597831))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateColumns()
            Me._columnEnabled = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519586821), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnEnabled)
            Me._columnDefault = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519597876), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnDefault)
            Me._columnExtension = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519598982), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnExtension)
            Me._columnDescription = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519597831), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._columnDescription)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewIncludedFileTypesRow() As DsDt_IncludedFileTypesRow
            Return CType(Me.NewRow,DsDt_IncludedFileTypesRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DsDt_IncludedFileTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DsDt_IncludedFileTypesRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New IncludedFileTypesRowChangeEvent(CType(e.Row,DsDt_IncludedFileTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New IncludedFileTypesRowChangeEvent(CType(e.Row,DsDt_IncludedFileTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New IncludedFileTypesRowChangeEvent(CType(e.Row,DsDt_IncludedFileTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New IncludedFileTypesRowChangeEvent(CType(e.Row,DsDt_IncludedFileTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRow(ByVal row As DsDt_IncludedFileTypesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As SDF_Tables = New SDF_Tables
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = ResourceStrings.DecodeString(-1519636243)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = ResourceStrings.DecodeString(-1519634678)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = ResourceStrings.DecodeString(-1519634598)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = ResourceStrings.DecodeString(-1519634614)
            attribute2.FixedValue = ResourceStrings.DecodeString(-1519638479)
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
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class IncludedFileTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _includedFileTypesRow As DsDt_IncludedFileTypesRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DsDt_IncludedFileTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._includedFileTypesRow = row
            Me._rowAction = action
        End Sub
        
        Public Function Row() As DsDt_IncludedFileTypesRow
            Return Me._includedFileTypesRow
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Partial Public NotInheritable Class ScanResultRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _scanResultRow As DsDt_ScanResultRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
    End Class
    
End Class
