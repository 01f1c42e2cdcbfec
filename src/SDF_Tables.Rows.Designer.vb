Option Strict Off
Option Explicit On

Partial Public NotInheritable Class SDF_Tables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DsDt_IncludedFileTypesRow
        Inherits Global.System.Data.DataRow
        
        Private _includedFileTypeColumns As IncludedFileTypesColumns
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeExclude() As Boolean
            Get
                Try 
                    Return CType(Me(Me._includedFileTypeColumns.EnabledColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column TypeExclude in table 'DsDt_IncludedFileTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._includedFileTypeColumns.EnabledColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeSelected() As Boolean
            Get
                Try 
                    Return CType(Me(Me._includedFileTypeColumns.DefaultColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column TypeSelected in table 'DsDt_IncludedFileTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._includedFileTypeColumns.DefaultColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeDesc() As String
            Get
                Try 
                    Return CType(Me(Me._includedFileTypeColumns.ExtensionColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column TypeDesc in table 'DsDt_IncludedFileTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._includedFileTypeColumns.ExtensionColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TypeExt() As String
            Get
                Try 
                    Return CType(Me(Me._includedFileTypeColumns.DescriptionColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column TypeExt in table 'DsDt_IncludedFileTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._includedFileTypeColumns.DescriptionColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTypeExcludeNull() As Boolean
            Return Me.IsNull(Me._includedFileTypeColumns.EnabledColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTypeExcludeNull()
            Me(Me._includedFileTypeColumns.EnabledColumn()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTypeSelectedNull() As Boolean
            Return Me.IsNull(Me._includedFileTypeColumns.DefaultColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTypeSelectedNull()
            Me(Me._includedFileTypeColumns.DefaultColumn()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTypeDescNull() As Boolean
            Return Me.IsNull(Me._includedFileTypeColumns.ExtensionColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTypeDescNull()
            Me(Me._includedFileTypeColumns.ExtensionColumn()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsTypeExtNull() As Boolean
            Return Me.IsNull(Me._includedFileTypeColumns.DescriptionColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetTypeExtNull()
            Me(Me._includedFileTypeColumns.DescriptionColumn()) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DsDt_IncludedFoldersRow
        Inherits Global.System.Data.DataRow
        
        Private _includedFoldersColumns As HashesTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._includedFoldersColumns = CType(Me.Table,HashesTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IncludedFolders() As String
            Get
                Try 
                    Return CType(Me(Me._includedFoldersColumns.GetValueColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column IncludedFolders in table 'DsDt_IncludedFolders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._includedFoldersColumns.GetValueColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsIncludedFoldersNull() As Boolean
            Return Me.IsNull(Me._includedFoldersColumns.GetValueColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetIncludedFoldersNull()
            Me(Me._includedFoldersColumns.GetValueColumn()) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DsDt_ProtectedFoldersRow
        Inherits Global.System.Data.DataRow
        
        Private _protectedFoldersColumns As FileGroupsTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._protectedFoldersColumns = CType(Me.Table,FileGroupsTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProtectedFolders() As String
            Get
                Try 
                    Return CType(Me(Me._protectedFoldersColumns.GetValueColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column ProtectedFolders in table 'DsDt_ProtectedFolders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._protectedFoldersColumns.GetValueColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProtectedFoldersNull() As Boolean
            Return Me.IsNull(Me._protectedFoldersColumns.GetValueColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProtectedFoldersNull()
            Me(Me._protectedFoldersColumns.GetValueColumn()) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DsDt_ScanResultFileTypesRow
        Inherits Global.System.Data.DataRow
        
        Private _scanResultFileTypeColumns As FileTypesTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._scanResultFileTypeColumns = CType(Me.Table,FileTypesTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Selected() As Boolean
            Get
                Try 
                    Return CType(Me(Me._scanResultFileTypeColumns.BoolColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Selected in table 'DsDt_ScanResultFileTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultFileTypeColumns.BoolColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property File_Type() As String
            Get
                Try 
                    Return CType(Me(Me._scanResultFileTypeColumns.StringColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column File_Type in table 'DsDt_ScanResultFileTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultFileTypeColumns.StringColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duplicate_Count() As Long
            Get
                Try 
                    Return CType(Me(Me._scanResultFileTypeColumns.LongColumn()),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Duplicate_Count in table 'DsDt_ScanResultFileTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultFileTypeColumns.LongColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duplicate_Size() As String
            Get
                Try 
                    Return CType(Me(Me._scanResultFileTypeColumns.SecondStringColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Duplicate_Size in table 'DsDt_ScanResultFileTypes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultFileTypeColumns.SecondStringColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSelectedNull() As Boolean
            Return Me.IsNull(Me._scanResultFileTypeColumns.BoolColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSelectedNull()
            Me(Me._scanResultFileTypeColumns.BoolColumn()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFile_TypeNull() As Boolean
            Return Me.IsNull(Me._scanResultFileTypeColumns.StringColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFile_TypeNull()
            Me(Me._scanResultFileTypeColumns.StringColumn()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDuplicate_CountNull() As Boolean
            Return Me.IsNull(Me._scanResultFileTypeColumns.LongColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDuplicate_CountNull()
            Me(Me._scanResultFileTypeColumns.LongColumn()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDuplicate_SizeNull() As Boolean
            Return Me.IsNull(Me._scanResultFileTypeColumns.SecondStringColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDuplicate_SizeNull()
            Me(Me._scanResultFileTypeColumns.SecondStringColumn()) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class DsDt_ScanResultFoldersRow
        Inherits Global.System.Data.DataRow
        
        Private _scanResultFolderColumns As ScanOptionsTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._scanResultFolderColumns = CType(Me.Table,ScanOptionsTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Selected() As Boolean
            Get
                Try 
                    Return CType(Me(Me._scanResultFolderColumns.FlagColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Selected in table 'DsDt_ScanResultFolders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultFolderColumns.FlagColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Folder_Name() As String
            Get
                Try 
                    Return CType(Me(Me._scanResultFolderColumns.NameColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Folder_Name in table 'DsDt_ScanResultFolders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultFolderColumns.NameColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duplicate_Count() As Long
            Get
                Try 
                    Return CType(Me(Me._scanResultFolderColumns.SizeColumn()),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Duplicate_Count in table 'DsDt_ScanResultFolders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultFolderColumns.SizeColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Duplicate_Size() As String
            Get
                Try 
                    Return CType(Me(Me._scanResultFolderColumns.NoteColumn()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Duplicate_Size in table 'DsDt_ScanResultFolders' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultFolderColumns.NoteColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSelectedNull() As Boolean
            Return Me.IsNull(Me._scanResultFolderColumns.FlagColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSelectedNull()
            Me(Me._scanResultFolderColumns.FlagColumn()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFolder_NameNull() As Boolean
            Return Me.IsNull(Me._scanResultFolderColumns.NameColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFolder_NameNull()
            Me(Me._scanResultFolderColumns.NameColumn()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDuplicate_CountNull() As Boolean
            Return Me.IsNull(Me._scanResultFolderColumns.SizeColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDuplicate_CountNull()
            Me(Me._scanResultFolderColumns.SizeColumn()) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDuplicate_SizeNull() As Boolean
            Return Me.IsNull(Me._scanResultFolderColumns.NoteColumn())
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDuplicate_SizeNull()
            Me(Me._scanResultFolderColumns.NoteColumn()) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DsDt_ScanResultRow
        Inherits Global.System.Data.DataRow
        
        Private _scanResultColumns As IgnoredNamesTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me._scanResultColumns = CType(Me.Table,IgnoredNamesTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Selected() As Boolean
            Get
                Try 
                    Return CType(Me(Me._scanResultColumns.GetBoolColumn()),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Selected in table 'DsDt_ScanResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultColumns.GetBoolColumn()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Group() As Long
            Get
                Try 
                    Return CType(Me(Me._scanResultColumns.GetLongColumn1()),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column Grp in table 'DsDt_ScanResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultColumns.GetLongColumn1()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FileSize() As Long
            Get
                Try 
                    Return CType(Me(Me._scanResultColumns.GetLongColumn2()),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FileSize in table 'DsDt_ScanResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultColumns.GetLongColumn2()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FullFileName() As String
            Get
                Try 
                    Return CType(Me(Me._scanResultColumns.GetStringColumn1()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FullFileName in table 'DsDt_ScanResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultColumns.GetStringColumn1()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CRC() As String
            Get
                Try 
                    Return CType(Me(Me._scanResultColumns.GetStringColumn2()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column CRC in table 'DsDt_ScanResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultColumns.GetStringColumn2()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property File_Size() As String
            Get
                Try 
                    Return CType(Me(Me._scanResultColumns.GetStringColumn3()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column File_Size in table 'DsDt_ScanResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultColumns.GetStringColumn3()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property File_Name() As String
            Get
                Try 
                    Return CType(Me(Me._scanResultColumns.GetStringColumn4()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column File_Name in table 'DsDt_ScanResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultColumns.GetStringColumn4()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property File_Folder() As String
            Get
                Try 
                    Return CType(Me(Me._scanResultColumns.GetStringColumn5()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column File_Folder in table 'DsDt_ScanResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultColumns.GetStringColumn5()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property File_CreateDate() As Date
            Get
                Try 
                    Return CType(Me(Me._scanResultColumns.GetDateColumn1()),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column File_CreateDate in table 'DsDt_ScanResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultColumns.GetDateColumn1()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FileExtension() As String
            Get
                Try 
                    Return CType(Me(Me._scanResultColumns.GetStringColumn6()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column FileExtension in table 'DsDt_ScanResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultColumns.GetStringColumn6()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property File_NameNoExt() As String
            Get
                Try 
                    Return CType(Me(Me._scanResultColumns.GetStringColumn7()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column File_NameNoExt in table 'DsDt_ScanResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultColumns.GetStringColumn7()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property File_ModifiedDate() As Date
            Get
                Try 
                    Return CType(Me(Me._scanResultColumns.GetDateColumn2()),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column File_ModifiedDate in table 'DsDt_ScanResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultColumns.GetDateColumn2()) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property File_Type() As String
            Get
                Try 
                    Return CType(Me(Me._scanResultColumns.GetStringColumn8()),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column File_Type in table 'DsDt_ScanResult' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me._scanResultColumns.GetStringColumn8()) = value
            End Set
        End Property
        
    End Class
    
End Class
