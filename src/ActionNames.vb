''' <summary>
''' Names the action window (Frm_ActionCenter) reads. Each table and column name is the one that
''' AppHelpers.CreateTables (or the settings dialog, for the Boolean settings read under keys)
''' uses for the same value, by the same ResourceStrings.DecodeString expression.
''' </summary>
Friend Module ActionNames

    ' The settings table (AppHelpers.SettingsTable).
    Friend ReadOnly DtTable_Settings As String = ResourceStrings.DecodeString(-1519609405)

    ' FileTable columns, in the order AppHelpers.CreateTables makes them: 0 mark, 1 group number,
    ' 3 full path, 6 file name, 9 extension, 10 name without extension.
    Friend ReadOnly Col_SelecetedToDelete As String = ResourceStrings.DecodeString(-1519609726)
    Friend ReadOnly Col_GroupNumber As String = ResourceStrings.DecodeString(-1519609491)
    Friend ReadOnly Col_Full_Path As String = ResourceStrings.DecodeString(-1519609677)
    Friend ReadOnly Col_FileName As String = ResourceStrings.DecodeString(-1519609612)
    Friend ReadOnly Col_Extension As String = ResourceStrings.DecodeString(-1519607918)
    Friend ReadOnly Col_NameWithoutExtension As String = ResourceStrings.DecodeString(-1519607922)

    ' Settings columns.
    Friend ReadOnly Col_DeleteEmptyFolders As String = ResourceStrings.DecodeString(-1519609347)
    Friend ReadOnly Col_SkipDeletingSysystemFiles As String = ResourceStrings.DecodeString(-1519609834)
    Friend ReadOnly Col_DeleteToRecycleBin As String = ResourceStrings.DecodeString(-1519608149)
    Friend ReadOnly Col_MaintainFoldersStructur As String = ResourceStrings.DecodeString(-1519609684)
    Friend ReadOnly Col_RenamePrefix As String = ResourceStrings.DecodeString(-1519584917)
    Friend ReadOnly Col_RenameSuffix As String = ResourceStrings.DecodeString(-1519584872)
    Friend ReadOnly Col_BackupDestinationFolder As String = ResourceStrings.DecodeString(-1519584887)

    ' Ends each log line and separates the lines of the result messages.
    Friend ReadOnly LogLineEnd As String = vbCrLf

    Friend ReadOnly MsgBox_FolderDoesNotExist As String = "The backup folder does not exist. Do you want to create it?"
    Friend ReadOnly MsgBox_UnableToCreatePath As String = "Unable to create the backup folder."
    ' {0} the error message, {1} the line end.
    Friend ReadOnly MsgErr_Empty_Div As String = "    Error: {0}{1}"
    Friend ReadOnly MsgFileCounter_Prefix As String = "Files in the list: "
    Friend ReadOnly MsgFileCounter_And As String = "; groups / duplicates: "

End Module

''' <summary>
''' Values the rename dialog (Frm_RenameFiles) reads and writes: the rename prefix and suffix are
''' the ones the action window renames with.
''' </summary>
Friend Module cGlobals

    Friend Property Prefix As String
        Get
            Return AppConstants._renamePrefix
        End Get
        Set(ByVal value As String)
            AppConstants._renamePrefix = value
        End Set
    End Property

    Friend Property Suffix As String
        Get
            Return AppConstants._renameSuffix
        End Get
        Set(ByVal value As String)
            AppConstants._renameSuffix = value
        End Set
    End Property

    ' Characters that may not appear in a file name.
    Friend ReadOnly InvalidIOChars As Char() = IO.Path.GetInvalidFileNameChars()

    Friend ReadOnly Property AtLeastOneRenameModifierMSg As String
        Get
            Return MessageText.MsgBox_EnterPrefixOrSuffix
        End Get
    End Property

End Module
