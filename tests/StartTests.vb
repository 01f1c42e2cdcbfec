Imports System.IO
Imports System.Reflection

' The program's start: InitializeApplication on an empty data folder, then the main window.
<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub FirstStartWritesSettingsAndSecondStartReadsThem()
        TestHelpers.FreshStart()
        Dim settings As DataTable = AppHelpers.AppDataSet.Tables(AppHelpers.SettingsTable.TableName)
        Assert.Equal(1, settings.Rows.Count)
        Assert.Equal(1, CInt(settings.Rows(0)(ResourceStrings.DecodeString(-1519602753))))
        Assert.True(File.Exists(AppHelpers.DataFilePath))

        ' A second start reads the data file that the first one saved.
        settings.Rows(0)(ResourceStrings.DecodeString(-1519602753)) = 3
        AppHelpers.SaveDataSet(AppHelpers.AppDataSet, AppHelpers.DataFilePath)
        TestHelpers.StartApplication()
        Dim reread As DataTable = AppHelpers.AppDataSet.Tables(AppHelpers.SettingsTable.TableName)
        Assert.Equal(3, CInt(reread.Rows(0)(ResourceStrings.DecodeString(-1519602753))))
    End Sub

    <Fact>
    Public Sub MainWindowLoadsAndListsTheCommandLineFolder()
        TestHelpers.FreshStart()
        Using form As Frm_DupFinder = TestHelpers.ShowMainForm()
            Assert.True(form.Visible)
            Assert.Equal(1, AppHelpers.SelectedScanMode)
            Assert.Equal(0, form.ScanResultGrid.Rows.Count)
            ' The stored folders, read again as the load does (the runner's own arguments clear the
            ' list at load): a folder stored twice is listed once.
            For Each stored As String In {Path.GetTempPath(), Path.GetTempPath()}
                AppHelpers.AppDataSet.Tables(ResourceStrings.DecodeString(-1519598645)).Rows.Add(stored)
            Next
            CallPrivate(form, "LoadSettingsIntoControls")
            Assert.Equal(1, form.IncludedFoldersList.Items.Count)
        End Using
    End Sub

End Class
