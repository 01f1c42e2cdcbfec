''' <summary>
''' Names that the masks dialog and the start help read. The tables and columns are the ones that
''' AppHelpers.CreateTables makes, under the same keys: the include list (IncludeMasksTable) and the
''' exclude list (ExcludeMasksTable), which LoadDefaultMasks and SplitDefaultMasks fill from the default
''' rows, each with the columns classic flag, checked, name and extension, in that order.
''' </summary>
Module MaskNames

    ' Include list (EditedMaskList 1), the table the main window's include box and the scan read:
    ' AppHelpers.IncludeMasksTable, under both names.
    Public ReadOnly Tbl_IncludeMasks As String = ResourceStrings.DecodeString(-1519599024)
    Public ReadOnly TblName_IncludeMasks As String = ResourceStrings.DecodeString(-1519599024)
    ' Exclude list (EditedMaskList 0): AppHelpers.ExcludeMasksTable.
    Public ReadOnly TblName_ExcludeMasks As String = ResourceStrings.DecodeString(-1519598313)

    Public ReadOnly StrChkOk As String = ResourceStrings.DecodeString(-1519597876)
    Public ReadOnly StrName As String = ResourceStrings.DecodeString(-1519598982)
    Public ReadOnly StrEndung As String = ResourceStrings.DecodeString(-1519597831)

    ' The fixed first mask of the include list, the first row LoadDefaultMasks adds.
    Public ReadOnly Txt_ClassicMaskName As String = AppConstants.FileTypeMasks.AllFilesMask(0)

    ' Start help: the settings table and its start-help column, the one the settings dialog
    ' loads into and saves from its start-help box.
    Public ReadOnly SettingsTableName As String = ResourceStrings.DecodeString(-1519609405)
    Public ReadOnly StartHelpColumn As String = ResourceStrings.DecodeString(-1519612189)

    Public ReadOnly SelectMaskToEdit As String = "Select the mask to edit."
    Public ReadOnly SelectMaskToDelete As String = "Select the mask to delete."
    Public ReadOnly ExcludeMasksTitle As String = "File masks to exclude"
    Public ReadOnly DeleteMaskQuestion As String = "Delete the mask"
    Public ReadOnly FirstMaskNotEditable As String = "The first mask cannot be edited."
    Public ReadOnly FirstMaskNotDeletable As String = "The first mask cannot be deleted."
    Public ReadOnly IncludeMasksTitle As String = "File masks to include"

End Module
