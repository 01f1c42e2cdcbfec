''' <summary>
''' The program's message texts (a resource class missing from the first commit, written from its
''' callers). Callers that write "()" read the same properties. {n} marks a String.Format placeholder.
''' </summary>
Friend NotInheritable Class MessageText

    ' Display names of the default file-type masks (AppConstants.FileTypeMasks). The first is the
    ' all-files mask.
    Public Shared ReadOnly Property AllFilesMaskName As String = "All files"
    ''' <summary>
    ''' Like every property here, this is a shared read-only auto-property whose initializer runs
    ''' once, when MessageText is first used, so the text is fixed for the life of the program and
    ''' every read returns the same string.
    ''' </summary>
    Public Shared ReadOnly Property DocumentsMaskName As String = "Documents"
    Public Shared ReadOnly Property ArchivesMaskName As String = "Archives"
    Public Shared ReadOnly Property SystemFilesMaskName As String = "System files"
    Public Shared ReadOnly Property TextFilesMaskName As String = "Text files"
    Public Shared ReadOnly Property TempFilesMaskName As String = "Temporary files"
    Public Shared ReadOnly Property AudioFilesMaskName As String = "Audio files"
    Public Shared ReadOnly Property ImageFilesMaskName As String = "Image files"
    Public Shared ReadOnly Property VideoFilesMaskName As String = "Video files"

    Public Shared ReadOnly Property UpdateInfoUnreadable As String = "The update information could not be read."
    ''' <summary>
    ''' Begins with a space and has no subject, so a caller puts the resource name in front of it:
    ''' "Logo.png" joined with this gives "Logo.png was not found among the embedded resources."
    ''' </summary>
    Public Shared ReadOnly Property NotAmongEmbeddedResources As String = " was not found among the embedded resources."

    ' Action window: log titles.
    Public Shared ReadOnly Property MoveFilesLogTitle As String = "Move files"
    ''' <summary>
    ''' Like the move title above, a plain heading with no placeholders, so it can be written to the
    ''' log as it stands.
    ''' </summary>
    Public Shared ReadOnly Property CopyFilesLogTitle As String = "Copy files"
    Public Shared ReadOnly Property DeleteFilesLogTitle As String = "Delete files"
    Public Shared ReadOnly Property RenameFilesLogTitle As String = "Rename files"

    ' Action window: move and copy.
    Public Shared ReadOnly Property MsgFile_SuccessMovingFile As String = "Moved {0} to {1}{2}"
    ''' <summary>
    ''' {0} and {1} are the file and its target; {2} follows the target with no space, so whatever
    ''' the caller passes there, such as a line break, closes the entry.
    ''' </summary>
    Public Shared ReadOnly Property MsgFile_FailedMovingFile As String = "Could not move {0} to {1}{2}"
    ''' <summary>
    ''' The placeholders are used out of order: {1} is the count of moved files, {0} separates the
    ''' two sentences and {2} is the count for this pass, while the limit of 10 is literal text.
    ''' String.Format(text, vbCrLf, 25, 10) gives "25 files were moved.", a line break, then "…at
    ''' most 10 files at a time; 10 files were moved this time."
    ''' </summary>
    Public Shared ReadOnly Property MsgBox_Confirm_ActionSuccess As String = "{1} files were moved.{0}The unregistered version moves at most 10 files at a time; {2} files were moved this time."
    ''' <summary>
    ''' A single placeholder, the count, for the version without the per-pass limit.
    ''' </summary>
    Public Shared ReadOnly Property MsgActionSuccessAlertFree As String = "{0} files were moved."
    Public Shared ReadOnly Property MsgAlert_NoFileToMove As String = "No file was moved."
    ''' <summary>
    ''' Each "count of" text takes the number in {0} and appends {1} straight after it, so a caller
    ''' can end each log line with its own separator.
    ''' </summary>
    Public Shared ReadOnly Property MsgFile_CountOfSuccessItem As String = "Marked files: {0}{1}"
    Public Shared ReadOnly Property MsgFile_CountOfMoved As String = "Files moved: {0}{1}"
    Public Shared ReadOnly Property MsgFile_CountOfFailed As String = "Files not moved: {0}{1}"
    Public Shared ReadOnly Property MsgFile_SuccessCopyFile As String = "Copied {0} to {1}{2}"
    Public Shared ReadOnly Property MsgFile_FailedCopyFile As String = "Could not copy {0} to {1}{2}"
    ''' <summary>
    ''' Five placeholders: {0} copied and {2} not copied, with {1}, {3} and {4} between the parts.
    ''' String.Format(text, 7, vbCrLf, 2, vbCrLf, vbCrLf) puts "7 files were copied." and "2 files
    ''' could not be copied." on separate lines, with a blank line before the note about existing
    ''' files.
    ''' </summary>
    Public Shared ReadOnly Property MsgFile_FailedToCopySucceedFiled_CountOfSkippedItem As String = "{0} files were copied.{1}{2} files could not be copied.{3}{4}A file that already exists in the target folder is not overwritten."
    Public Shared ReadOnly Property MsgFile_SucceedToCopyCountOfFiles As String = "{0} files were copied."
    ''' <summary>
    ''' Has no placeholders, for the case where the copy count is zero.
    ''' </summary>
    Public Shared ReadOnly Property MsgFile_NoFileCopied As String = "No file was copied."
    Public Shared ReadOnly Property MsgFile_CountOfCopied As String = "Files copied: {0}{1}"
    Public Shared ReadOnly Property MsgFile_CountOfFailedCopy As String = "Files not copied: {0}{1}"

    ' Action window: delete.
    Public Shared ReadOnly Property MsgBox_DeletePermanently As String = "Delete the marked files permanently? This cannot be undone."
    ''' <summary>
    ''' The log heading for permanent deletion, while the Recycle Bin has its own heading below.
    ''' </summary>
    Public Shared ReadOnly Property DeletePermanentlyLogTitle As String = "Delete files permanently"
    Public Shared ReadOnly Property MsgBox_MoveToRecycleBin As String = "Move the marked files to the Recycle Bin?"
    Public Shared ReadOnly Property RecycleBinLogTitle As String = "Move files to the Recycle Bin"
    ''' <summary>
    ''' A dialog title with no placeholders, for the two delete questions above.
    ''' </summary>
    Public Shared ReadOnly Property MsgBoxTitle_ConfirmDeletion As String = "Confirm deletion"
    Public Shared ReadOnly Property MsgFile_DeletedFile As String = "Deleted {0}{1}"
    ''' <summary>
    ''' Same shape as the move and copy entries: {0} is the file and {1} is appended directly after
    ''' it.
    ''' </summary>
    Public Shared ReadOnly Property MsgErr_DeletFile As String = "Could not delete {0}{1}"
    ''' <summary>
    ''' As with the move text, {1} is the count and {0} the separator, but here the limit is passed
    ''' in {2}. String.Format(text, vbCrLf, 40, 10) gives "40 files were deleted.", a line break,
    ''' then "The unregistered version deletes at most 10 files at a time."
    ''' </summary>
    Public Shared ReadOnly Property MsgBox_Confirm_DeleteSuccess As String = "{1} files were deleted.{0}The unregistered version deletes at most {2} files at a time."
    Public Shared ReadOnly Property MsgDeleteSuccessAlertFree As String = "{0} files were deleted."
    Public Shared ReadOnly Property MsgAlert_NoFileDeleted As String = "No file was deleted."
    Public Shared ReadOnly Property MsgFile_CountOfDeletedItem As String = "Files deleted: {0}{1}"
    Public Shared ReadOnly Property MsgFile_CountOfFailedDelete As String = "Files not deleted: {0}{1}"

    ' Action window: rename.
    Public Shared ReadOnly Property MsgBox_EnterPrefixOrSuffix As String = "Enter a prefix or a suffix for the new names."
    ''' <summary>
    ''' {0} is the old name, {1} the new one and {2} the trailing text, matching the move and copy
    ''' entries.
    ''' </summary>
    Public Shared ReadOnly Property MsgFile_SuccessRenameFile As String = "Renamed {0} to {1}{2}"
    Public Shared ReadOnly Property MsgFile_FailedRenameFile As String = "Could not rename {0} to {1}{2}"
    ''' <summary>
    ''' Ends in a space and the next text starts with ". ", so the count goes between them: "Files
    ''' renamed: " &amp; 3 &amp; MsgFile_UnmarkedFilesLeftAlone reads "Files renamed: 3. Files that
    ''' were not marked were left as they were."
    ''' </summary>
    Public Shared ReadOnly Property MsgFile_RenamedCountPrefix As String = "Files renamed: "
    Public Shared ReadOnly Property MsgFile_UnmarkedFilesLeftAlone As String = ". Files that were not marked were left as they were."
    Public Shared ReadOnly Property MsgFile_NoFileRenamed As String = "No file was renamed."
    ''' <summary>
    ''' Same wording and placeholders as MsgFile_CountOfSuccessItem, so either gives the same log
    ''' line.
    ''' </summary>
    Public Shared ReadOnly Property MsgFile_CountOfSelectedItem As String = "Marked files: {0}{1}"
    Public Shared ReadOnly Property MsgFile_CountOfRenamed As String = "Files renamed: {0}{1}"
    Public Shared ReadOnly Property MsgFile_CountOfFailedRename As String = "Files not renamed: {0}{1}"

    ' Settings dialog.
    Public Shared ReadOnly Property Lang_DiscardChangesConfirm As String = "Close without saving your changes?"
    Public Shared ReadOnly Property Lang_ConfirmationMSG As String = "Confirm"
    ''' <summary>
    ''' Like the other settings prompts, a plain question with no placeholders; the title texts next
    ''' to it go in the dialog caption.
    ''' </summary>
    Public Shared ReadOnly Property Lang_Setting_ClearListsMSG As String = "Remove all folders from the list?"
    Public Shared ReadOnly Property Lang_ClearListsTitle As String = "Clear list"
    Public Shared ReadOnly Property Lang_ConfirmDeleteListItemMSG As String = "Remove the selected folder from the list?"
    Public Shared ReadOnly Property Lang_WarningText As String = "Warning"
    Public Shared ReadOnly Property ChooseFolderToSkip As String = "Choose a folder to skip during scans."
    Public Shared ReadOnly Property FolderMissingCreateIt As String = "The folder does not exist. Create it?"
    ''' <summary>
    ''' A FileDialog filter in its standard form of description|pattern pairs joined by "|": three
    ''' pairs, so FilterIndex 1 picks *.log, 2 picks *.txt and 3 picks all files.
    ''' </summary>
    Public Shared ReadOnly Property LogFileFilter As String = "Log files (*.log)|*.log|Text files (*.txt)|*.txt|All files (*.*)|*.*"
    Public Shared ReadOnly Property SampleText As String = "Sample text"

    ' Audio scan steps: 1 album, 2 title, 4 artist, 8 file name (the bits of MusicScanType).
    Public Shared ReadOnly Property MusicSearchText1 As String = "Searching for audio files with the same album..."
    Public Shared ReadOnly Property MusicSearchText2 As String = "Searching for audio files with the same title..."
    Public Shared ReadOnly Property MusicSearchText3 As String = "Searching for audio files with the same album and title..."
    Public Shared ReadOnly Property MusicSearchText4 As String = "Searching for audio files with the same artist..."
    Public Shared ReadOnly Property MusicSearchText5 As String = "Searching for audio files with the same album and artist..."
    Public Shared ReadOnly Property MusicSearchText6 As String = "Searching for audio files with the same title and artist..."
    Public Shared ReadOnly Property MusicSearchText7 As String = "Searching for audio files with the same album, title and artist..."
    Public Shared ReadOnly Property MusicSearchText8 As String = "Searching for audio files with the same file name..."
    Public Shared ReadOnly Property MusicSearchText9 As String = "Searching for audio files with the same album and file name..."
    Public Shared ReadOnly Property MusicSearchText10 As String = "Searching for audio files with the same title and file name..."
    Public Shared ReadOnly Property MusicSearchText11 As String = "Searching for audio files with the same album, title and file name..."
    Public Shared ReadOnly Property MusicSearchText12 As String = "Searching for audio files with the same artist and file name..."
    Public Shared ReadOnly Property MusicSearchText13 As String = "Searching for audio files with the same album, artist and file name..."
    Public Shared ReadOnly Property MusicSearchText14 As String = "Searching for audio files with the same title, artist and file name..."
    Public Shared ReadOnly Property MusicSearchText15 As String = "Searching for audio files with the same album, title, artist and file name..."
    ''' <summary>
    ''' Stands apart from the numbered set, so it is not part of the bit sums 1 to 15.
    ''' </summary>
    Public Shared ReadOnly Property MusicHashSearchText As String = "Comparing the audio content of the files..."

    ' Image scan steps: 1 similar content, 2 resolution, 4 aspect ratio, 8 file name (the bits of
    ' ImageScanType and the columns each step groups by).
    Public Shared ReadOnly Property SignatureCalcText As String = "Calculating image signatures..."
    Public Shared ReadOnly Property SimilarImageSearchText As String = "Searching for similar images..."
    Public Shared ReadOnly Property AspectRatioCalcText As String = "Reading image resolutions..."
    Public Shared ReadOnly Property AspectRatioSearchText As String = "Searching for images with the same resolution..."
    Public Shared ReadOnly Property ResolutionCalcText As String = "Reading image aspect ratios..."
    Public Shared ReadOnly Property ResolutionSearchText As String = "Searching for images with the same aspect ratio..."
    Public Shared ReadOnly Property ImageSignatureCalcText As String = "Calculating image signatures..."
    Public Shared ReadOnly Property SignatureAspectRatioSearchText As String = "Grouping images with the same resolution..."
    Public Shared ReadOnly Property SimilarImageCompareText As String = "Comparing similar images..."
    Public Shared ReadOnly Property SignatureResolutionSearchText As String = "Grouping images with the same aspect ratio..."
    Public Shared ReadOnly Property AspectResolutionCalcText As String = "Reading image resolutions and aspect ratios..."
    Public Shared ReadOnly Property AspectResolutionSearchText As String = "Searching for images with the same resolution and aspect ratio..."
    Public Shared ReadOnly Property SignatureAspectResolutionSearchText As String = "Grouping images with the same resolution and aspect ratio..."
    ''' <summary>
    ''' The step text for comparing images inside each group once the grouping is done.
    ''' </summary>
    Public Shared ReadOnly Property SimilarImageCompareText2 As String = "Comparing similar images in each group..."
    Public Shared ReadOnly Property SignatureFileNameCalcText As String = "Calculating image signatures..."
    Public Shared ReadOnly Property SignatureFileNameSearchText As String = "Grouping images with the same file name..."
    Public Shared ReadOnly Property SimilarImageFileNameCompareText As String = "Comparing similar images with the same file name..."
    ''' <summary>
    ''' Same wording as AspectRatioCalcText, and AspectRatioOnlyCalcText repeats
    ''' AspectResolutionCalcText, so steps that read the same data show the same line.
    ''' </summary>
    Public Shared ReadOnly Property SizeCalcText As String = "Reading image resolutions..."
    Public Shared ReadOnly Property SizeSearchText As String = "Searching for images with the same resolution and file name..."
    Public Shared ReadOnly Property SignatureSizeSearchText As String = "Grouping images with the same resolution and file name..."
    Public Shared ReadOnly Property SameResolutionSearchText As String = "Searching for images with the same aspect ratio and file name..."
    Public Shared ReadOnly Property SignatureSameResolutionSearchText As String = "Grouping images with the same aspect ratio and file name..."
    Public Shared ReadOnly Property AspectRatioOnlyCalcText As String = "Reading image resolutions and aspect ratios..."
    Public Shared ReadOnly Property SameAspectRatioSearchText As String = "Searching for images with the same resolution, aspect ratio and file name..."
    Public Shared ReadOnly Property SignatureSameAspectRatioSearchText As String = "Grouping images with the same resolution, aspect ratio and file name..."

    ' Main window.
    Public Shared ReadOnly Property SelectFilesToDeleteFirst As String = "Select the files to delete first."
    Public Shared ReadOnly Property jb As String = "Unregistered version"
    Public Shared ReadOnly Property ks As String = "Registered version"
    ''' <summary>
    ''' The three "All files of type " prefixes end with a space so a caller can append the
    ''' extension, such as ".txt", and the Default texts below stand in when there is none.
    ''' </summary>
    Public Shared ReadOnly Property MenuItem3Prefix As String = "All files of type "
    Public Shared ReadOnly Property MenuItem8Prefix As String = "All files of type "
    Public Shared ReadOnly Property MenuItem13Prefix As String = "All files of type "
    ''' <summary>
    ''' Ends with a space so a file name can follow, as does the Rename prefix below.
    ''' </summary>
    Public Shared ReadOnly Property MenuItem18Prefix As String = "Open "
    Public Shared ReadOnly Property MenuItem19Prefix As String = "Rename "
    Public Shared ReadOnly Property MenuItem3Default As String = "All files of this type"
    Public Shared ReadOnly Property MenuItem8Default As String = "All files of this type"
    Public Shared ReadOnly Property MenuItem13Default As String = "All files of this type"
    Public Shared ReadOnly Property MenuItem18Default As String = "Open file"
    Public Shared ReadOnly Property MenuItem19Default As String = "Rename file"

    ' Scan summary written to the log.
    Public Shared ReadOnly Property ScanModeSimple As String = "File scan"
    Public Shared ReadOnly Property ScanModeAudio As String = "Audio scan"
    Public Shared ReadOnly Property ScanModeImage As String = "Image scan"
    Public Shared ReadOnly Property ScanFoldersHeader As String = "Folders to scan:"
    ''' <summary>
    ''' The two-space indent matches EmptyItem, so the list entries and the "(none)" line start in
    ''' the same column under each header.
    ''' </summary>
    Public Shared ReadOnly Property ItemPrefix As String = "  - "
    Public Shared ReadOnly Property ExcludedFoldersHeader As String = "Excluded folders:"
    Public Shared ReadOnly Property EmptyItem As String = "  (none)"
    Public Shared ReadOnly Property ScanFileTypesHeader As String = "File types to scan:"
    Public Shared ReadOnly Property SkippedFileTypesHeader As String = "File types to skip:"
    Public Shared ReadOnly Property SizeRangeHeader As String = "File size range:"
    Public Shared ReadOnly Property MinSizePrefix As String = "Minimum size: "
    Public Shared ReadOnly Property MaxSizePrefix As String = "Maximum size: "
    Public Shared ReadOnly Property CreationDateRangeHeader As String = "Date range (creation date):"
    Public Shared ReadOnly Property ModifiedDateRangeHeader As String = "Date range (modification date):"
    ''' <summary>
    ''' {0} comes after the date and {1:d} prints only the date part of argument 1, using the
    ''' current culture's short date pattern, so String.Format(text, vbCrLf, someDate) gives the
    ''' label, the short date and then a line break.
    ''' </summary>
    Public Shared ReadOnly Property StartDateFormat As String = "Start date: {1:d}{0}"
    Public Shared ReadOnly Property EndDateFormat As String = "End date: {1:d}{0}"
    ''' <summary>
    ''' The order is the other way round here: {0} goes before the label, so a separator passed in
    ''' {0} starts a new line before "Files scanned:".
    ''' </summary>
    Public Shared ReadOnly Property TotalFilesFormat As String = "{0}Files scanned: {1}"
    Public Shared ReadOnly Property DuplicateGroupsFormat As String = "{0}Duplicate groups: {1}"
    Public Shared ReadOnly Property DuplicateFilesFormat As String = "{0}Duplicate files: {1}"

    ' Scan start checks.
    Public Shared ReadOnly Property NoScanFolder As String = "Add at least one folder to scan."
    ''' <summary>
    ''' Within this class an unqualified Err means this property, not the Visual Basic Err object,
    ''' so other code reaches it as MessageText.Err.
    ''' </summary>
    Public Shared ReadOnly Property Err As String = "Error"
    Public Shared ReadOnly Property NoOptionsSelected As String = "This search option cannot be used alone. Choose at least one more."
    ''' <summary>
    ''' Goes together with Replace below: the first states what was found in the skip list and the
    ''' second asks whether to remove it and go on.
    ''' </summary>
    Public Shared ReadOnly Property SearchStringInvalid As String = "The list of file types to skip contains the all-files mask."
    Public Shared ReadOnly Property Replace As String = "Remove it from the list and go on?"
    Public Shared ReadOnly Property FileCriteria As String = "Invalid file types."
    Public Shared ReadOnly Property Duplicate As String = "The file types to scan and the file types to skip are the same."

    ' Taskbar overlay while a scan runs, and the preview's error picture (blank placeholders).
    Public Shared ReadOnly Property icn_loader As Icon = Icon.FromHandle(New Bitmap(16, 16).GetHicon())
    Public Shared ReadOnly Property GetErrorImage As Image = New Bitmap(16, 16)

    ''' <summary>
    ''' Has no placeholders, for a start check in which taking out the skipped types leaves nothing
    ''' to scan.
    ''' </summary>
    Public Shared ReadOnly Property GetNoExtensionsMessage As String = "No file type is left to scan after the skipped types are taken out."
    Public Shared ReadOnly Property GetTitleSuffix As String = " - Scan results"
    Public Shared ReadOnly Property SettingsNotSaved As String = "The settings could not be saved."
    ''' <summary>
    ''' {0} takes the version text as the caller gives it.
    ''' </summary>
    Public Shared ReadOnly Property Lbl_NewVersion As String = "Version {0} is available."

End Class
