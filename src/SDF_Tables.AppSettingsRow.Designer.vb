Option Strict Off
Option Explicit On

Partial Public NotInheritable Class SDF_Tables
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DsDt_AppSettingsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_SkipTmpFiles() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_SkipTmpFilesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519634857), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_SkipTmpFilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_SkipZeroFiles() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_SkipZeroFilesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519634816), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_SkipZeroFilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_SkipSystemFolders_Files() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_SkipSystemFolders_FilesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519634692), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_SkipSystemFolders_FilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_SkipHiddenFolders() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_SkipHiddenFoldersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519635118), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_SkipHiddenFoldersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_ConfirmOnExit() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_ConfirmOnExitColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519635062), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_ConfirmOnExitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_AutoUpdateCheck() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_AutoUpdateCheckColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519634970), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_AutoUpdateCheckColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_MaximizeWindowStartup() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_MaximizeWindowStartupColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519635364), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_MaximizeWindowStartupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_MinimizeToTray() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_MinimizeToTrayColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519635280), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_MinimizeToTrayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_AutoSaveUserSetting() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_AutoSaveUserSettingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519635217), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_AutoSaveUserSettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_LoadUserSetting() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_LoadUserSettingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519633599), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_LoadUserSettingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_AppLog() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_AppLogColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519633473), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_AppLogColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_StartHelp() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_StartHelpColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519633438), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_StartHelpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_protectSystemFolders_Files() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_protectSystemFolders_FilesColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519633838), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_protectSystemFolders_FilesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DeleteEmptyFolders() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_DeleteEmptyFoldersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519633731), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_DeleteEmptyFoldersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_MarkProcessedFilesDifferentColor() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_MarkProcessedFilesDifferentColorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519634156), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_MarkProcessedFilesDifferentColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_DeleteFilesToRecycleBin() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_DeleteFilesToRecycleBinColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519634051), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_DeleteFilesToRecycleBinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property s_MaintainFoldersStructur() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.s_MaintainFoldersStructurColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519633965), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.s_MaintainFoldersStructurColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_FileSize() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ss_FileSizeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519634383), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ss_FileSizeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Crc() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ss_CRCColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519634335), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ss_CRCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_ByteByte() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ss_ByteByteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519634262), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ss_ByteByteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_FileName() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ss_FileNameColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519632614), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ss_FileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_FileExtention() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ss_FileExtentionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519632566), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ss_FileExtentionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_Album() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ss_AlbumColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519632479), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ss_AlbumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_Title() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ss_TitleColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519632876), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ss_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_Artist() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ss_ArtistColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519632805), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ss_ArtistColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_MusicFileName() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ss_MusicFileNameColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519632759), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ss_MusicFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_MusicDataOnly() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ss_MusicDataOnlyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519632668), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ss_MusicDataOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ss_MusicTags() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ss_MusicTagsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519633069), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ss_MusicTagsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ii_Similarity() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ii_SimilarityColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519633022), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ii_SimilarityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ii_AspectRatio() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ii_AspectRatioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519632900), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ii_AspectRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ii_Resolution() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ii_ResolutionColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519633367), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ii_ResolutionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ii_ImageFileName() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.ii_ImageFileNameColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519633253), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.ii_ImageFileNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property f_ScanSizeRange() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.f_ScanSizeRangeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519633162), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.f_ScanSizeRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property f_ScanDateRange() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.f_ScanDateRangeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519639774), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.f_ScanDateRangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property f_ByFileModifiedDate() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.f_ByFileModifiedDateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519639650), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.f_ByFileModifiedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property f_ByFileCreateDate() As Boolean
            Get
                Try
                    Return CType(Me(Me._columnNames.f_ByFileCreateDateColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519639567), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.f_ByFileCreateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_Prefix() As String
            Get
                Try
                    Return CType(Me(Me._columnNames.S_PrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519640018), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.S_PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_Suffix() As String
            Get
                Try
                    Return CType(Me(Me._columnNames.S_SuffixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519639907), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.S_SuffixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_BackupFolder() As String
            Get
                Try
                    Return CType(Me(Me._columnNames.S_BackupFolderColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519639872), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.S_BackupFolderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_SearchType() As Long
            Get
                Try
                    Return CType(Me(Me._columnNames.S_SearchTypeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519640259), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.S_SearchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_SimilarityValue() As Long
            Get
                Try
                    Return CType(Me(Me._columnNames.S_SimilarityValueColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519640212), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.S_SimilarityValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property S_FilesSimilarityValue() As Long
            Get
                Try
                    Return CType(Me(Me._columnNames.S_FilesSimilarityValueColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException(ResourceStrings.DecodeString(-1519640102), e)
                End Try
            End Get
            Set
                Me(Me._columnNames.S_FilesSimilarityValueColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
