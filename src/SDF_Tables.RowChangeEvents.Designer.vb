Partial Public NotInheritable Class SDF_Tables
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ExcludedFileTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DsDt_ExcludedFileTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._excludedFileTypesRow = row
            Me._action = action
        End Sub
        
        Public Function Row() As DsDt_ExcludedFileTypesRow
            Return Me._excludedFileTypesRow
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class FileTypesTable
        Inherits Global.System.Data.TypedTableBase(Of DsDt_ScanResultFileTypesRow)
        
        Private _boolColumn As Global.System.Data.DataColumn
        
        Private _stringColumn As Global.System.Data.DataColumn
        
        Private _longColumn As Global.System.Data.DataColumn
        
        Private _secondStringColumn As Global.System.Data.DataColumn
        
        Private _rowChanging As ScanResultFileTypesRowChangeEventHandler
        
        Private _rowChanged As ScanResultFileTypesRowChangeEventHandler
        
        Private _rowDeleting As ScanResultFileTypesRowChangeEventHandler
        
        Private _rowDeleted As ScanResultFileTypesRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.DecodeString(-1519637233)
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        Public Function BoolColumn() As Global.System.Data.DataColumn
            Return Me._boolColumn
        End Function
        
        Public Function StringColumn() As Global.System.Data.DataColumn
            Return Me._stringColumn
        End Function
        
        Public Function LongColumn() As Global.System.Data.DataColumn
            Return Me._longColumn
        End Function
        
        Public Function SecondStringColumn() As Global.System.Data.DataColumn
            Return Me._secondStringColumn
        End Function
        
        Public Function Count() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As DsDt_ScanResultFileTypesRow
            Get
                Return CType(Me.Rows(index),DsDt_ScanResultFileTypesRow)
            End Get
        End Property
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowChanging(ByVal handler As ScanResultFileTypesRowChangeEventHandler)
            Me._rowChanging = CType(Global.System.Delegate.Combine(Me._rowChanging, handler),ScanResultFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowChanging(ByVal handler As ScanResultFileTypesRowChangeEventHandler)
            Me._rowChanging = CType(Global.System.Delegate.Remove(Me._rowChanging, handler),ScanResultFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowChanged(ByVal handler As ScanResultFileTypesRowChangeEventHandler)
            Me._rowChanged = CType(Global.System.Delegate.Combine(Me._rowChanged, handler),ScanResultFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowChanged(ByVal handler As ScanResultFileTypesRowChangeEventHandler)
            Me._rowChanged = CType(Global.System.Delegate.Remove(Me._rowChanged, handler),ScanResultFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowDeleting(ByVal handler As ScanResultFileTypesRowChangeEventHandler)
            Me._rowDeleting = CType(Global.System.Delegate.Combine(Me._rowDeleting, handler),ScanResultFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowDeleting(ByVal handler As ScanResultFileTypesRowChangeEventHandler)
            Me._rowDeleting = CType(Global.System.Delegate.Remove(Me._rowDeleting, handler),ScanResultFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowDeleted(ByVal handler As ScanResultFileTypesRowChangeEventHandler)
            Me._rowDeleted = CType(Global.System.Delegate.Combine(Me._rowDeleted, handler),ScanResultFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowDeleted(ByVal handler As ScanResultFileTypesRowChangeEventHandler)
            Me._rowDeleted = CType(Global.System.Delegate.Remove(Me._rowDeleted, handler),ScanResultFileTypesRowChangeEventHandler)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub AddRow(ByVal row As DsDt_ScanResultFileTypesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNewRow(ByVal boolValue As Boolean, ByVal stringValue As String, ByVal longValue As Long, ByVal secondStringValue As String) As DsDt_ScanResultFileTypesRow
            Dim newRow As DsDt_ScanResultFileTypesRow = CType(Me.NewRow,DsDt_ScanResultFileTypesRow)
            Dim columnValuesArray() As Object = New Object() {boolValue, stringValue, longValue, secondStringValue}
            newRow.ItemArray = columnValuesArray
            Me.Rows.Add(newRow)
            Return newRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FileTypesTable = CType(MyBase.Clone,FileTypesTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FileTypesTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._boolColumn = MyBase.Columns(ResourceStrings.DecodeString(-1519609726))
            Me._stringColumn = MyBase.Columns(ResourceStrings.DecodeString(-1519609389))
            Me._longColumn = MyBase.Columns(ResourceStrings.DecodeString(-1519609421))
            Me._secondStringColumn = MyBase.Columns(ResourceStrings.DecodeString(-1519584777))
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me._boolColumn = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519609726), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._boolColumn)
            Me._stringColumn = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519609389), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn)
            Me._longColumn = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519609421), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._longColumn)
            Me._secondStringColumn = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519584777), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._secondStringColumn)
            Me._stringColumn.Caption = ResourceStrings.DecodeString(-1519609471)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewScanResultFileTypesRow() As DsDt_ScanResultFileTypesRow
            Return CType(Me.NewRow,DsDt_ScanResultFileTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DsDt_ScanResultFileTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DsDt_ScanResultFileTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChanged) Is Nothing) Then
                Dim handler As ScanResultFileTypesRowChangeEventHandler = Me._rowChanged
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ScanResultFileTypesRowChangeEvent(CType(e.Row,DsDt_ScanResultFileTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChanging) Is Nothing) Then
                Dim handler As ScanResultFileTypesRowChangeEventHandler = Me._rowChanging
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ScanResultFileTypesRowChangeEvent(CType(e.Row,DsDt_ScanResultFileTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeleted) Is Nothing) Then
                Dim handler As ScanResultFileTypesRowChangeEventHandler = Me._rowDeleted
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ScanResultFileTypesRowChangeEvent(CType(e.Row,DsDt_ScanResultFileTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeleting) Is Nothing) Then
                Dim handler As ScanResultFileTypesRowChangeEventHandler = Me._rowDeleting
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ScanResultFileTypesRowChangeEvent(CType(e.Row,DsDt_ScanResultFileTypesRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRow(ByVal row As DsDt_ScanResultFileTypesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SDF_Tables = New SDF_Tables()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ResourceStrings.DecodeString(-1519636243)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ResourceStrings.DecodeString(-1519634678)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ResourceStrings.DecodeString(-1519634598)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceStrings.DecodeString(-1519634614)
            attribute2.FixedValue = ResourceStrings.DecodeString(-1519637204)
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ScanResultFileTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As DsDt_ScanResultFileTypesRow
        
        Private _action As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DsDt_ScanResultFileTypesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._action = action
        End Sub
        
        Public Function Row() As DsDt_ScanResultFileTypesRow
            Return Me._row
        End Function
        
        Public Function Action() As Global.System.Data.DataRowAction
            Return Me._action
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class ExcludedFilesTable
        Inherits Global.System.Data.TypedTableBase(Of DsDt_ExcludedFoldersRow)
        
        Private _folderColumn As Global.System.Data.DataColumn
        
        Private _rowChanging As ExcludedFoldersRowChangeEventHandler
        
        Private _rowChanged As ExcludedFoldersRowChangeEventHandler
        
        Private _rowDeleting As ExcludedFoldersRowChangeEventHandler
        
        Private _rowDeleted As ExcludedFoldersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.DecodeString(-1519638171)
            Me.BeginInit
            Me.InitClass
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
            Me.InitVars
        End Sub
        
        Public Function FolderColumn() As Global.System.Data.DataColumn
            Return Me._folderColumn
        End Function
        
        Public Function Count() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Default ReadOnly Property Item(ByVal index As Integer) As DsDt_ExcludedFoldersRow
            Get
                Return CType(Me.Rows(index),DsDt_ExcludedFoldersRow)
            End Get
        End Property
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowChanging(ByVal handler As ExcludedFoldersRowChangeEventHandler)
            Me._rowChanging = CType(Global.System.Delegate.Combine(Me._rowChanging, handler),ExcludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowChanging(ByVal handler As ExcludedFoldersRowChangeEventHandler)
            Me._rowChanging = CType(Global.System.Delegate.Remove(Me._rowChanging, handler),ExcludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowChanged(ByVal handler As ExcludedFoldersRowChangeEventHandler)
            Me._rowChanged = CType(Global.System.Delegate.Combine(Me._rowChanged, handler),ExcludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowChanged(ByVal handler As ExcludedFoldersRowChangeEventHandler)
            Me._rowChanged = CType(Global.System.Delegate.Remove(Me._rowChanged, handler),ExcludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowDeleting(ByVal handler As ExcludedFoldersRowChangeEventHandler)
            Me._rowDeleting = CType(Global.System.Delegate.Combine(Me._rowDeleting, handler),ExcludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowDeleting(ByVal handler As ExcludedFoldersRowChangeEventHandler)
            Me._rowDeleting = CType(Global.System.Delegate.Remove(Me._rowDeleting, handler),ExcludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowDeleted(ByVal handler As ExcludedFoldersRowChangeEventHandler)
            Me._rowDeleted = CType(Global.System.Delegate.Combine(Me._rowDeleted, handler),ExcludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowDeleted(ByVal handler As ExcludedFoldersRowChangeEventHandler)
            Me._rowDeleted = CType(Global.System.Delegate.Remove(Me._rowDeleted, handler),ExcludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As DsDt_ExcludedFoldersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddNewRow(ByVal folder As String) As DsDt_ExcludedFoldersRow
            Dim newRow As DsDt_ExcludedFoldersRow = CType(Me.NewRow,DsDt_ExcludedFoldersRow)
            Dim columnValuesArray() As Object = New Object() {folder}
            newRow.ItemArray = columnValuesArray
            Me.Rows.Add(newRow)
            Return newRow
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ExcludedFilesTable = CType(MyBase.Clone,ExcludedFilesTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ExcludedFilesTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._folderColumn = MyBase.Columns(ResourceStrings.DecodeString(-1519584953))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._folderColumn = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519584953), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._folderColumn)
            Me._folderColumn.Caption = ResourceStrings.DecodeString(-1519584983)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewExcludedFoldersRow() As DsDt_ExcludedFoldersRow
            Return CType(Me.NewRow,DsDt_ExcludedFoldersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DsDt_ExcludedFoldersRow(builder)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DsDt_ExcludedFoldersRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChanged) Is Nothing) Then
                Dim handler As ExcludedFoldersRowChangeEventHandler = Me._rowChanged
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ExcludedFoldersRowChangeEvent(CType(e.Row,DsDt_ExcludedFoldersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChanging) Is Nothing) Then
                Dim handler As ExcludedFoldersRowChangeEventHandler = Me._rowChanging
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ExcludedFoldersRowChangeEvent(CType(e.Row,DsDt_ExcludedFoldersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeleted) Is Nothing) Then
                Dim handler As ExcludedFoldersRowChangeEventHandler = Me._rowDeleted
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ExcludedFoldersRowChangeEvent(CType(e.Row,DsDt_ExcludedFoldersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeleting) Is Nothing) Then
                Dim handler As ExcludedFoldersRowChangeEventHandler = Me._rowDeleting
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ExcludedFoldersRowChangeEvent(CType(e.Row,DsDt_ExcludedFoldersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As DsDt_ExcludedFoldersRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As SDF_Tables = New SDF_Tables()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = ResourceStrings.DecodeString(-1519636243)
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = ResourceStrings.DecodeString(-1519634678)
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = ResourceStrings.DecodeString(-1519634598)
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = ResourceStrings.DecodeString(-1519634614)
            attribute2.FixedValue = ResourceStrings.DecodeString(-1519638114)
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public NotInheritable Class ScanOptionsTable
        Inherits Global.System.Data.TypedTableBase(Of DsDt_ScanResultFoldersRow)
        
        Private _columnFlag As Global.System.Data.DataColumn
        
        Private _columnName As Global.System.Data.DataColumn
        
        Private _columnSize As Global.System.Data.DataColumn
        
        Private _columnNote As Global.System.Data.DataColumn
        
        Private _rowChanging As ScanResultFoldersRowChangeEventHandler
        
        Private _rowChanged As ScanResultFoldersRowChangeEventHandler
        
        Private _rowDeleting As ScanResultFoldersRowChangeEventHandler
        
        Private _rowDeleted As ScanResultFoldersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.DecodeString(-1519637290)
            Me.BeginInit
            Me.CreateColumns
            Me.EndInit
        End Sub
        
    End Class
    
End Class
