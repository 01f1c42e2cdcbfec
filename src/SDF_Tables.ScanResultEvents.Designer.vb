Option Strict Off
Option Explicit On

Partial Public NotInheritable Class SDF_Tables
    Inherits Global.System.Data.DataSet
    
    Partial Public NotInheritable Class ScanResultRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As DsDt_ScanResultRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._scanResultRow = row
            Me._rowAction = action
        End Sub
        
        Public Function GetScanResultRow() As DsDt_ScanResultRow
            Return Me._scanResultRow
        End Function
        
        Public Function GetRowAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.Reflection.DefaultMember("Item")>  _
    Public NotInheritable Class HashesTable
        Inherits Global.System.Data.TypedTableBase(Of DsDt_IncludedFoldersRow)
        
        Private _valueColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As IncludedFoldersRowChangeEventHandler
        
        Private _rowChangedHandler As IncludedFoldersRowChangeEventHandler
        
        Private _rowDeletingHandler As IncludedFoldersRowChangeEventHandler
        
        Private _rowDeletedHandler As IncludedFoldersRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.DecodeString(-1519636599)
            Me.BeginInit
            Me.CreateValueColumn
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
            Me.InitValueColumn
        End Sub
        
        Public Function GetValueColumn() As Global.System.Data.DataColumn
            Return Me._valueColumn
        End Function
        
        Public Function GetCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As DsDt_IncludedFoldersRow
            Return CType(Me.Rows(index),DsDt_IncludedFoldersRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowChangingHandler(ByVal handler As IncludedFoldersRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, handler),IncludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowChangingHandler(ByVal handler As IncludedFoldersRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, handler),IncludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowChangedHandler(ByVal handler As IncludedFoldersRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, handler),IncludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowChangedHandler(ByVal handler As IncludedFoldersRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, handler),IncludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowDeletingHandler(ByVal handler As IncludedFoldersRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, handler),IncludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowDeletingHandler(ByVal handler As IncludedFoldersRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, handler),IncludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowDeletedHandler(ByVal handler As IncludedFoldersRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),IncludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowDeletedHandler(ByVal handler As IncludedFoldersRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, handler),IncludedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRow(ByVal row As DsDt_IncludedFoldersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRow(ByVal Folder As String) As DsDt_IncludedFoldersRow
            Dim rowDsDt_IncludedFoldersRow As DsDt_IncludedFoldersRow = CType(Me.NewRow,DsDt_IncludedFoldersRow)
            Dim columnValuesArray() As Object = New Object() {Folder}
            rowDsDt_IncludedFoldersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDsDt_IncludedFoldersRow)
            Return rowDsDt_IncludedFoldersRow
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As HashesTable = CType(MyBase.Clone,HashesTable)
            cln.InitValueColumn
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New HashesTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitValueColumn()
            Me._valueColumn = MyBase.Columns(ResourceStrings.DecodeString(-1519584983))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateValueColumn()
            Me._valueColumn = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519584983), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._valueColumn)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewIncludedFoldersRow() As DsDt_IncludedFoldersRow
            Return CType(Me.NewRow,DsDt_IncludedFoldersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DsDt_IncludedFoldersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DsDt_IncludedFoldersRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As IncludedFoldersRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New IncludedFoldersRowChangeEvent(CType(e.Row,DsDt_IncludedFoldersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As IncludedFoldersRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New IncludedFoldersRowChangeEvent(CType(e.Row,DsDt_IncludedFoldersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As IncludedFoldersRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New IncludedFoldersRowChangeEvent(CType(e.Row,DsDt_IncludedFoldersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As IncludedFoldersRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New IncludedFoldersRowChangeEvent(CType(e.Row,DsDt_IncludedFoldersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRow(ByVal row As DsDt_IncludedFoldersRow)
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
            attribute2.FixedValue = ResourceStrings.DecodeString(-1519636574)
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class IncludedFoldersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As DsDt_IncludedFoldersRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DsDt_IncludedFoldersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As DsDt_IncludedFoldersRow
            Return Me._row
        End Function
        
        Public Function GetRowAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    <Global.System.Serializable(),  _
     Global.System.Reflection.DefaultMember("Item"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public NotInheritable Class FileGroupsTable
        Inherits Global.System.Data.TypedTableBase(Of DsDt_ProtectedFoldersRow)
        
        Private _valueColumn As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ProtectedFoldersRowChangeEventHandler
        
        Private _rowChangedHandler As ProtectedFoldersRowChangeEventHandler
        
        Private _rowDeletingHandler As ProtectedFoldersRowChangeEventHandler
        
        Private _rowDeletedHandler As ProtectedFoldersRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.DecodeString(-1519636954)
            Me.BeginInit
            Me.CreateValueColumn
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
            Me.InitValueColumn
        End Sub
        
        Public Function GetValueColumn() As Global.System.Data.DataColumn
            Return Me._valueColumn
        End Function
        
        Public Function GetCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As DsDt_ProtectedFoldersRow
            Return CType(Me.Rows(index),DsDt_ProtectedFoldersRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowChangingHandler(ByVal handler As ProtectedFoldersRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, handler),ProtectedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowChangingHandler(ByVal handler As ProtectedFoldersRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, handler),ProtectedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowChangedHandler(ByVal handler As ProtectedFoldersRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, handler),ProtectedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowChangedHandler(ByVal handler As ProtectedFoldersRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, handler),ProtectedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowDeletingHandler(ByVal handler As ProtectedFoldersRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, handler),ProtectedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowDeletingHandler(ByVal handler As ProtectedFoldersRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, handler),ProtectedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowDeletedHandler(ByVal handler As ProtectedFoldersRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),ProtectedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowDeletedHandler(ByVal handler As ProtectedFoldersRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, handler),ProtectedFoldersRowChangeEventHandler)
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRow(ByVal row As DsDt_ProtectedFoldersRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddRow(ByVal Folder As String) As DsDt_ProtectedFoldersRow
            Dim rowDsDt_ProtectedFoldersRow As DsDt_ProtectedFoldersRow = CType(Me.NewRow,DsDt_ProtectedFoldersRow)
            Dim columnValuesArray() As Object = New Object() {Folder}
            rowDsDt_ProtectedFoldersRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDsDt_ProtectedFoldersRow)
            Return rowDsDt_ProtectedFoldersRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FileGroupsTable = CType(MyBase.Clone,FileGroupsTable)
            cln.InitValueColumn
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FileGroupsTable()
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitValueColumn()
            Me._valueColumn = MyBase.Columns(ResourceStrings.DecodeString(-1519636902))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub CreateValueColumn()
            Me._valueColumn = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519636902), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._valueColumn)
            Me._valueColumn.Caption = ResourceStrings.DecodeString(-1519584983)
        End Sub       
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewProtectedFoldersRow() As DsDt_ProtectedFoldersRow
            Return CType(Me.NewRow,DsDt_ProtectedFoldersRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DsDt_ProtectedFoldersRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DsDt_ProtectedFoldersRow)
        End Function
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Dim handler As ProtectedFoldersRowChangeEventHandler = Me._rowChangedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ProtectedFoldersRowChangeEvent(CType(e.Row,DsDt_ProtectedFoldersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Dim handler As ProtectedFoldersRowChangeEventHandler = Me._rowChangingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ProtectedFoldersRowChangeEvent(CType(e.Row,DsDt_ProtectedFoldersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Dim handler As ProtectedFoldersRowChangeEventHandler = Me._rowDeletedHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ProtectedFoldersRowChangeEvent(CType(e.Row,DsDt_ProtectedFoldersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Dim handler As ProtectedFoldersRowChangeEventHandler = Me._rowDeletingHandler
                If (Not (handler) Is Nothing) Then
                    handler.Invoke(Me, New ProtectedFoldersRowChangeEvent(CType(e.Row,DsDt_ProtectedFoldersRow), e.Action))
                End If
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As DsDt_ProtectedFoldersRow)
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
            attribute2.FixedValue = ResourceStrings.DecodeString(-1519636877)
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
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public NotInheritable Class ProtectedFoldersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _row As DsDt_ProtectedFoldersRow
        
        Private _rowAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As DsDt_ProtectedFoldersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me._row = row
            Me._rowAction = action
        End Sub
        
        Public Function GetRow() As DsDt_ProtectedFoldersRow
            Return Me._row
        End Function
        
        Public Function GetRowAction() As Global.System.Data.DataRowAction
            Return Me._rowAction
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DsDt_AppSettingsRow
        Inherits Global.System.Data.DataRow
        
        Private _columnNames As AppSettingsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._columnNames = CType(Me.Table,AppSettingsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_ScanSubFolders() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columnNames.GetScanSubFoldersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519634554), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.GetScanSubFoldersColumn) = value
            End Set
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property s_DoNotScanRecycleBin() As Boolean
            Get
                Try 
                    Return CType(Me(Me._columnNames.GetDoNotScanRecycleBinColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519634435), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.GetDoNotScanRecycleBinColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
