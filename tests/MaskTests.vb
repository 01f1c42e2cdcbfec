Imports System.Reflection
Imports Prog = SimpleDuplicateFinder.My.MyProject

' The masks dialog (Frm_FileMask) as the main window opens it for the include box (EditedMaskList 1)
' and the exclude box (EditedMaskList 0), and its add/edit dialog (Pm_FileMask). The run is
' unlicensed, so the list and its add and edit buttons are disabled: the tests reach them through
' the list itself and the forms' own handlers.
<Collection("Program")>
Public Class MaskTests

    <Fact>
    Public Sub IncludeDialogOkHandsTheCheckedMasksToTheMainWindow()
        Dim main As Frm_DupFinder = MainWindow()
        Drive(Sub() Handler(main, "EditIncludedMasks"),
              Sub()
                  Assert.False(Masks().LstFileMask.Enabled)
                  Assert.Equal(9, Masks().LstFileMask.Items.Count)
                  ' In the include list checking another mask unchecks the first one.
                  Masks().LstFileMask.SetItemChecked(2, True)
                  Handler(Masks(), "Btn_OkMask_Click")
              End Sub)
        Assert.Contains(AppConstants.FileTypeMasks.ArchivesMask(1), main.PrIncludedExtList)
        Assert.DoesNotContain(AppConstants.FileTypeMasks.AllFilesMask(1), main.PrIncludedExtList)
        Assert.Equal(main.PrIncludedExtList, main.IncludedFileTypesTextBox.Text)
        ' The check marks are written back to the include table, row for row.
        Dim checks = AppHelpers.AppDataSet.Tables(MaskNames.Tbl_IncludeMasks).Rows.Cast(Of DataRow)().Select(Function(r) CBool(r(MaskNames.StrChkOk)))
        Assert.Equal({False, False, True, False, False, False, False, False, False}, checks.ToArray())
        main.Close()
    End Sub

    <Fact>
    Public Sub ExcludeDialogKeepsSeveralChecksAndFillsTheOtherBox()
        Dim main As Frm_DupFinder = MainWindow()
        Drive(Sub() Handler(main, "EditExcludedMasks"),
              Sub()
                  ' The exclude list holds the default masks but the first, none checked.
                  Assert.Equal(8, Masks().LstFileMask.Items.Count)
                  Masks().LstFileMask.SetItemChecked(0, True)
                  Masks().LstFileMask.SetItemChecked(3, True)
                  Handler(Masks(), "Btn_OkMask_Click")
              End Sub)
        Assert.Contains(AppConstants.FileTypeMasks.DocumentsMask(1), main.ExcludedFileTypesTextBox.Text)
        Assert.Contains(AppConstants.FileTypeMasks.TextFilesMask(1), main.ExcludedFileTypesTextBox.Text)
        Assert.DoesNotContain(AppConstants.FileTypeMasks.ArchivesMask(1), main.ExcludedFileTypesTextBox.Text)
        Assert.Equal(2, AppHelpers.AppDataSet.Tables(MaskNames.TblName_ExcludeMasks).Select().Count(Function(r) CBool(r(MaskNames.StrChkOk))))
        main.Close()
    End Sub

    ' A mask whose name is longer than the list's padding is listed when the dialog opens.
    <Fact>
    Public Sub ExcludeDialogListsAMaskWithALongName()
        Dim main As Frm_DupFinder = MainWindow()
        AppHelpers.AppDataSet.Tables(MaskNames.TblName_ExcludeMasks).Rows.Add(False, True, "A mask with a long name", "*.log")
        Drive(Sub() Handler(main, "EditExcludedMasks"),
              Sub() Assert.Equal("A mask with a long name, *.log", Masks().LstFileMask.Items(Masks().LstFileMask.Items.Count - 1)))
        main.Close()
    End Sub

    <Fact>
    Public Sub RestoreBringsBackTheDefaultRows()
        Dim main As Frm_DupFinder = MainWindow()
        Dim list As CheckedListBox = Nothing
        Drive(Sub() Handler(main, "EditIncludedMasks"),
              Sub()
                  list = Masks().LstFileMask
                  list.Items.Clear()
                  AppHelpers.AppDataSet.Tables(MaskNames.Tbl_IncludeMasks).Rows.Clear()
                  Handler(Masks(), "Btn_RestoreDefaultMasks_Click")
              End Sub)
        Assert.Equal(9, AppHelpers.AppDataSet.Tables(MaskNames.Tbl_IncludeMasks).Rows.Count)
        Assert.Equal(9, list.Items.Count)
        Assert.StartsWith(AppConstants.FileTypeMasks.AllFilesMask(0), list.Items(0).ToString())
        Assert.EndsWith(", " & AppConstants.FileTypeMasks.VideoFilesMask(1), list.Items(8).ToString())
        Assert.Equal({0}, list.CheckedIndices.Cast(Of Integer)())
        main.Close()
    End Sub

    <Fact>
    Public Sub MaskDialogEditsAndAddsAMaskInTheList()
        Dim main As Frm_DupFinder = MainWindow()
        Drive(Sub() Handler(main, "EditIncludedMasks"),
              Sub()
                  Masks().LstFileMask.SetItemChecked(2, True)
                  Masks().LstFileMask.SelectedIndex = 2
                  Masks().BeginInvoke(New Action(Sub() Handler(Masks(), "Btn_EditMask_Click")))
              End Sub,
              Sub()
                  Assert.Equal(AppConstants.FileTypeMasks.ArchivesMask(0), Prog.Forms.Pm_FileMask.Txt_MaskName.Text)
                  Assert.Equal(AppConstants.FileTypeMasks.ArchivesMask(1), Prog.Forms.Pm_FileMask.Txt_MaskExt.Text)
                  Prog.Forms.Pm_FileMask.Txt_MaskName.Text = "Documents"
                  Prog.Forms.Pm_FileMask.Txt_MaskExt.Text = "*.doc, *.odt"
                  Handler(Prog.Forms.Pm_FileMask, "Btn_Ok_Click")
                  Masks().BeginInvoke(New Action(Sub() Handler(Masks(), "Btn_AddMask_Click")))
              End Sub,
              Sub()
                  Assert.Equal("", Prog.Forms.Pm_FileMask.Txt_MaskName.Text)
                  Prog.Forms.Pm_FileMask.Txt_MaskName.Text = "Texts"
                  Prog.Forms.Pm_FileMask.Txt_MaskExt.Text = "*.txt"
                  Handler(Prog.Forms.Pm_FileMask, "Btn_Ok_Click")
                  Dim list As CheckedListBox = Masks().LstFileMask
                  Assert.Equal("Documents".PadRight(20) & ", *.doc, *.odt", list.Items(2))
                  Assert.True(list.GetItemChecked(2))
                  Assert.Equal("Texts".PadRight(20) & ", *.txt", list.Items(9))
                  Assert.False(list.GetItemChecked(9))
              End Sub,
              Sub() Handler(Masks(), "Btn_OkMask_Click"))
        Assert.Contains("*.doc, *.odt", main.PrIncludedExtList)
        main.Close()
    End Sub

    Private Shared Function Masks() As Frm_FileMask
        Return Prog.Forms.Frm_FileMask
    End Function

    ' The main window as the program starts it, its default instance, which the dialog writes to.
    Private Shared Function MainWindow() As Frm_DupFinder
        TestHelpers.FreshStart()
        AppHelpers.AppDataSet.Tables(MaskNames.SettingsTableName).Rows(0)(MaskNames.StartHelpColumn) = False
        Prog.Forms.Frm_DupFinder.Show()
        Application.DoEvents()
        Return Prog.Forms.Frm_DupFinder
    End Function

End Class
