Option Strict Off
Option Explicit On

Partial Public Class SDF_Tables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DefaultFileTypesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DsDt_DefualtFileTypesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DsDt_DefualtFileTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._defaultFileTypeConstraint02) Is Nothing) Then
                Me._defaultFileTypeConstraint02.Invoke(Me, New DefaultFileTypesRowChangeEvent(CType(e.Row,DsDt_DefualtFileTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._defaultFileTypeConstraint01) Is Nothing) Then
                Me._defaultFileTypeConstraint01.Invoke(Me, New DefaultFileTypesRowChangeEvent(CType(e.Row,DsDt_DefualtFileTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._defaultFileTypeConstraint04) Is Nothing) Then
                Me._defaultFileTypeConstraint04.Invoke(Me, New DefaultFileTypesRowChangeEvent(CType(e.Row,DsDt_DefualtFileTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._defaultFileTypeConstraint03) Is Nothing) Then
                Me._defaultFileTypeConstraint03.Invoke(Me, New DefaultFileTypesRowChangeEvent(CType(e.Row,DsDt_DefualtFileTypesRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ExcludedFileTypesDataTable
        Inherits Global.System.Data.TypedTableBase(Of DsDt_ExcludedFileTypesRow)
        
        Private _columnOne As Global.System.Data.DataColumn
        
        Private _columnTwo As Global.System.Data.DataColumn
        
        Private _columnThree As Global.System.Data.DataColumn
        
        Private _columnFour As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ExcludedFileTypesRowChangeEventHandler
        
        Private _rowChangedHandler As ExcludedFileTypesRowChangeEventHandler
        
        Private _rowDeletingHandler As ExcludedFileTypesRowChangeEventHandler
        
        Private _rowDeletedHandler As ExcludedFileTypesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.DecodeString(-1519637554)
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
            Dim cln As ExcludedFileTypesDataTable = CType(MyBase.Clone,ExcludedFileTypesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ExcludedFileTypesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DsDt_ExcludedFileTypesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DsDt_ExcludedFileTypesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New ExcludedFileTypesRowChangeEvent(CType(e.Row,DsDt_ExcludedFileTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New ExcludedFileTypesRowChangeEvent(CType(e.Row,DsDt_ExcludedFileTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New ExcludedFileTypesRowChangeEvent(CType(e.Row,DsDt_ExcludedFileTypesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New ExcludedFileTypesRowChangeEvent(CType(e.Row,DsDt_ExcludedFileTypesRow), e.Action))
            End If
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class IgnoredNamesTable
        Inherits Global.System.Data.TypedTableBase(Of DsDt_ScanResultRow)
        
        Private _boolColumn As Global.System.Data.DataColumn
        
        Private _longColumn1 As Global.System.Data.DataColumn
        
        Private _longColumn2 As Global.System.Data.DataColumn
        
        Private _stringColumn1 As Global.System.Data.DataColumn
        
        Private _stringColumn2 As Global.System.Data.DataColumn
        
        Private _stringColumn3 As Global.System.Data.DataColumn
        
        Private _stringColumn4 As Global.System.Data.DataColumn
        
        Private _stringColumn5 As Global.System.Data.DataColumn
        
        Private _dateColumn1 As Global.System.Data.DataColumn
        
        Private _stringColumn6 As Global.System.Data.DataColumn
        
        Private _stringColumn7 As Global.System.Data.DataColumn
        
        Private _dateColumn2 As Global.System.Data.DataColumn
        
        Private _stringColumn8 As Global.System.Data.DataColumn
        
        Private _longColumn3 As Global.System.Data.DataColumn
        
        Private _stringColumn9 As Global.System.Data.DataColumn
        
        Private _stringColumn10 As Global.System.Data.DataColumn
        
        Private _stringColumn11 As Global.System.Data.DataColumn
        
        Private _stringColumn12 As Global.System.Data.DataColumn
        
        Private _stringColumn13 As Global.System.Data.DataColumn
        
        Private _binaryColumn As Global.System.Data.DataColumn
        
        Private _stringColumn14 As Global.System.Data.DataColumn
        
        Private _stringColumn15 As Global.System.Data.DataColumn
        
        Private _stringColumn16 As Global.System.Data.DataColumn
        
        Private _longColumn4 As Global.System.Data.DataColumn
        
        Private _stringColumn17 As Global.System.Data.DataColumn
        
        Private _rowChangingHandler As ScanResultRowChangeEventHandler
        
        Private _rowChangedHandler As ScanResultRowChangeEventHandler
        
        Private _rowDeletingHandler As ScanResultRowChangeEventHandler
        
        Private _rowDeletedHandler As ScanResultRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = ResourceStrings.DecodeString(-1519636752)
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
        
        Public Function GetBoolColumn() As Global.System.Data.DataColumn
            Return Me._boolColumn
        End Function
        
        Public Function GetLongColumn1() As Global.System.Data.DataColumn
            Return Me._longColumn1
        End Function
        
        Public Function GetLongColumn2() As Global.System.Data.DataColumn
            Return Me._longColumn2
        End Function
        
        Public Function GetStringColumn1() As Global.System.Data.DataColumn
            Return Me._stringColumn1
        End Function
        
        Public Function GetStringColumn2() As Global.System.Data.DataColumn
            Return Me._stringColumn2
        End Function
        
        Public Function GetStringColumn3() As Global.System.Data.DataColumn
            Return Me._stringColumn3
        End Function
        
        Public Function GetStringColumn4() As Global.System.Data.DataColumn
            Return Me._stringColumn4
        End Function
        
        Public Function GetStringColumn5() As Global.System.Data.DataColumn
            Return Me._stringColumn5
        End Function
        
        Public Function GetDateColumn1() As Global.System.Data.DataColumn
            Return Me._dateColumn1
        End Function
        
        Public Function GetStringColumn6() As Global.System.Data.DataColumn
            Return Me._stringColumn6
        End Function
        
        Public Function GetStringColumn7() As Global.System.Data.DataColumn
            Return Me._stringColumn7
        End Function
        
        Public Function GetDateColumn2() As Global.System.Data.DataColumn
            Return Me._dateColumn2
        End Function
        
        Public Function GetStringColumn8() As Global.System.Data.DataColumn
            Return Me._stringColumn8
        End Function
        
        Public Function GetLongColumn3() As Global.System.Data.DataColumn
            Return Me._longColumn3
        End Function
        
        Public Function GetStringColumn9() As Global.System.Data.DataColumn
            Return Me._stringColumn9
        End Function
        
        Public Function GetStringColumn10() As Global.System.Data.DataColumn
            Return Me._stringColumn10
        End Function
        
        Public Function GetStringColumn11() As Global.System.Data.DataColumn
            Return Me._stringColumn11
        End Function
        
        Public Function GetStringColumn12() As Global.System.Data.DataColumn
            Return Me._stringColumn12
        End Function
        
        Public Function GetStringColumn13() As Global.System.Data.DataColumn
            Return Me._stringColumn13
        End Function
        
        Public Function GetBinaryColumn() As Global.System.Data.DataColumn
            Return Me._binaryColumn
        End Function
        
        Public Function GetStringColumn14() As Global.System.Data.DataColumn
            Return Me._stringColumn14
        End Function
        
        Public Function GetStringColumn15() As Global.System.Data.DataColumn
            Return Me._stringColumn15
        End Function
        
        Public Function GetStringColumn16() As Global.System.Data.DataColumn
            Return Me._stringColumn16
        End Function
        
        Public Function GetLongColumn4() As Global.System.Data.DataColumn
            Return Me._longColumn4
        End Function
        
        Public Function GetStringColumn17() As Global.System.Data.DataColumn
            Return Me._stringColumn17
        End Function
        
        Public Function GetRowCount() As Integer
            Return Me.Rows.Count
        End Function
        
        Public Function GetRow(ByVal index As Integer) As DsDt_ScanResultRow
            Return CType(Me.Rows(index),DsDt_ScanResultRow)
        End Function
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowChangingHandler(ByVal handler As ScanResultRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Combine(Me._rowChangingHandler, handler),ScanResultRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowChangingHandler(ByVal handler As ScanResultRowChangeEventHandler)
            Me._rowChangingHandler = CType(Global.System.Delegate.Remove(Me._rowChangingHandler, handler),ScanResultRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowChangedHandler(ByVal handler As ScanResultRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Combine(Me._rowChangedHandler, handler),ScanResultRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowChangedHandler(ByVal handler As ScanResultRowChangeEventHandler)
            Me._rowChangedHandler = CType(Global.System.Delegate.Remove(Me._rowChangedHandler, handler),ScanResultRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowDeletingHandler(ByVal handler As ScanResultRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Combine(Me._rowDeletingHandler, handler),ScanResultRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowDeletingHandler(ByVal handler As ScanResultRowChangeEventHandler)
            Me._rowDeletingHandler = CType(Global.System.Delegate.Remove(Me._rowDeletingHandler, handler),ScanResultRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub AddRowDeletedHandler(ByVal handler As ScanResultRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Combine(Me._rowDeletedHandler, handler),ScanResultRowChangeEventHandler)
        End Sub
        
        <Global.System.Runtime.CompilerServices.MethodImpl(Global.System.Runtime.CompilerServices.MethodImplOptions.Synchronized)>  _
        Public Sub RemoveRowDeletedHandler(ByVal handler As ScanResultRowChangeEventHandler)
            Me._rowDeletedHandler = CType(Global.System.Delegate.Remove(Me._rowDeletedHandler, handler),ScanResultRowChangeEventHandler)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub AddRow(ByVal row As DsDt_ScanResultRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function AddScanResultRow(ByVal boolValue As Boolean, ByVal longValue1 As Long, ByVal longValue2 As Long, ByVal stringValue1 As String, ByVal stringValue2 As String, ByVal stringValue3 As String, ByVal stringValue4 As String, ByVal stringValue5 As String, ByVal dateValue1 As Date, ByVal stringValue6 As String, ByVal stringValue7 As String, ByVal dateValue2 As Date, ByVal stringValue8 As String, ByVal stringValue9 As String, ByVal stringValue10 As String, ByVal stringValue11 As String, ByVal stringValue12 As String, ByVal stringValue13 As String, ByVal binaryValue As Byte(), ByVal stringValue14 As String, ByVal stringValue15 As String, ByVal stringValue16 As String, ByVal longValue4 As Long, ByVal stringValue17 As String) As DsDt_ScanResultRow
            Dim rowScanResult As DsDt_ScanResultRow = CType(Me.NewRow,DsDt_ScanResultRow)
            Dim columnValuesArray() As Object = New Object() {boolValue, longValue1, longValue2, stringValue1, stringValue2, stringValue3, stringValue4, stringValue5, dateValue1, stringValue6, stringValue7, dateValue2, stringValue8, Nothing, stringValue9, stringValue10, stringValue11, stringValue12, stringValue13, binaryValue, stringValue14, stringValue15, stringValue16, longValue4, stringValue17}
            rowScanResult.ItemArray = columnValuesArray
            Me.Rows.Add(rowScanResult)
            Return rowScanResult
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As IgnoredNamesTable = CType(MyBase.Clone,IgnoredNamesTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New IgnoredNamesTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me._boolColumn = MyBase.Columns(ResourceStrings.DecodeString(-1519609726))
            Me._longColumn1 = MyBase.Columns(ResourceStrings.DecodeString(-1519609491))
            Me._longColumn2 = MyBase.Columns(ResourceStrings.DecodeString(-1519607971))
            Me._stringColumn1 = MyBase.Columns(ResourceStrings.DecodeString(-1519609677))
            Me._stringColumn2 = MyBase.Columns(ResourceStrings.DecodeString(-1519607998))
            Me._stringColumn3 = MyBase.Columns(ResourceStrings.DecodeString(-1519607948))
            Me._stringColumn4 = MyBase.Columns(ResourceStrings.DecodeString(-1519609612))
            Me._stringColumn5 = MyBase.Columns(ResourceStrings.DecodeString(-1519609449))
            Me._dateColumn1 = MyBase.Columns(ResourceStrings.DecodeString(-1519607964))
            Me._stringColumn6 = MyBase.Columns(ResourceStrings.DecodeString(-1519607918))
            Me._stringColumn7 = MyBase.Columns(ResourceStrings.DecodeString(-1519607922))
            Me._dateColumn2 = MyBase.Columns(ResourceStrings.DecodeString(-1519607899))
            Me._stringColumn8 = MyBase.Columns(ResourceStrings.DecodeString(-1519609389))
            Me._longColumn3 = MyBase.Columns(ResourceStrings.DecodeString(-1519607843))
            Me._stringColumn9 = MyBase.Columns(ResourceStrings.DecodeString(-1519607870))
            Me._stringColumn10 = MyBase.Columns(ResourceStrings.DecodeString(-1519607818))
            Me._stringColumn11 = MyBase.Columns(ResourceStrings.DecodeString(-1519607835))
            Me._stringColumn12 = MyBase.Columns(ResourceStrings.DecodeString(-1519607831))
            Me._stringColumn13 = MyBase.Columns(ResourceStrings.DecodeString(-1519608296))
            Me._binaryColumn = MyBase.Columns(ResourceStrings.DecodeString(-1519608310))
            Me._stringColumn14 = MyBase.Columns(ResourceStrings.DecodeString(-1519608287))
            Me._stringColumn15 = MyBase.Columns(ResourceStrings.DecodeString(-1519608234))
            Me._stringColumn16 = MyBase.Columns(ResourceStrings.DecodeString(-1519608252))
            Me._longColumn4 = MyBase.Columns(ResourceStrings.DecodeString(-1519584808))
            Me._stringColumn17 = MyBase.Columns(ResourceStrings.DecodeString(-1519594283))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me._boolColumn = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519609726), GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._boolColumn)
            Me._longColumn1 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519609491), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._longColumn1)
            Me._longColumn2 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519607971), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._longColumn2)
            Me._stringColumn1 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519609677), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn1)
            Me._stringColumn2 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519607998), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn2)
            Me._stringColumn3 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519607948), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn3)
            Me._stringColumn4 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519609612), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn4)
            Me._stringColumn5 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519609449), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn5)
            Me._dateColumn1 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519607964), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateColumn1)
            Me._stringColumn6 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519607918), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn6)
            Me._stringColumn7 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519607922), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn7)
            Me._dateColumn2 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519607899), GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._dateColumn2)
            Me._stringColumn8 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519609389), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn8)
            Me._longColumn3 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519607843), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._longColumn3)
            Me._stringColumn9 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519607870), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn9)
            Me._stringColumn10 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519607818), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn10)
            Me._stringColumn11 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519607835), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn11)
            Me._stringColumn12 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519607831), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn12)
            Me._stringColumn13 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519608296), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn13)
            Me._binaryColumn = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519608310), GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._binaryColumn)
            Me._stringColumn14 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519608287), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn14)
            Me._stringColumn15 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519608234), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn15)
            Me._stringColumn16 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519608252), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn16)
            Me._longColumn4 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519584808), GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._longColumn4)
            Me._stringColumn17 = New Global.System.Data.DataColumn(ResourceStrings.DecodeString(-1519594283), GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me._stringColumn17)
            Me._longColumn3.AutoIncrement = true
            Me._longColumn3.AutoIncrementSeed = -1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewScanResultRow() As DsDt_ScanResultRow
            Return CType(Me.NewRow,DsDt_ScanResultRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DsDt_ScanResultRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DsDt_ScanResultRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me._rowChangedHandler) Is Nothing) Then
                Me._rowChangedHandler.Invoke(Me, New ScanResultRowChangeEvent(CType(e.Row,DsDt_ScanResultRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me._rowChangingHandler) Is Nothing) Then
                Me._rowChangingHandler.Invoke(Me, New ScanResultRowChangeEvent(CType(e.Row,DsDt_ScanResultRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me._rowDeletedHandler) Is Nothing) Then
                Me._rowDeletedHandler.Invoke(Me, New ScanResultRowChangeEvent(CType(e.Row,DsDt_ScanResultRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me._rowDeletingHandler) Is Nothing) Then
                Me._rowDeletingHandler.Invoke(Me, New ScanResultRowChangeEvent(CType(e.Row,DsDt_ScanResultRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveRow(ByVal row As DsDt_ScanResultRow)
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
            attribute2.FixedValue = ResourceStrings.DecodeString(-1519636754)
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
    Partial Public Class ExcludedFileTypesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private _excludedFileTypesRow As DsDt_ExcludedFileTypesRow
        
        Private _action As Global.System.Data.DataRowAction
        
    End Class
    
End Class
