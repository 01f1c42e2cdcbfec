Imports System.IO
Imports System.Reflection

' Starts the program's own code the way My.MyApplication does, in a data folder of its own.
Friend Module TestHelpers

    ' An empty working folder (the data file is written there) and the start code run once more.
    Public Sub FreshStart()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "sdf-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
        StartApplication()
    End Sub

    Public Sub StartApplication()
        For Each table As DataTable In {AppHelpers.ProfileTable, AppHelpers.ActiveTable, AppHelpers.ExcludedTable, AppHelpers.RuleTable, AppHelpers.MappingTable, AppHelpers.SettingsTable, AppHelpers.ExtensionTable, AppHelpers.FileTable, AppHelpers.ArchiveTable, AppHelpers.HistoryTable}
            If table.DataSet IsNot Nothing Then table.DataSet.Tables.Remove(table)
            table.Rows.Clear()
            table.Columns.Clear()
        Next
        AppHelpers.AppDataSet.Tables.Clear()
        Dim app As New SimpleDuplicateFinder.My.MyApplication()
        GetType(SimpleDuplicateFinder.My.MyApplication).GetMethod("InitializeApplication", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
    End Sub

    ' The main window, shown with its Load and Shown run; the start help is switched off first.
    Public Function ShowMainForm() As Frm_DupFinder
        AppHelpers.AppDataSet.Tables(AppHelpers.SettingsTable.TableName).Rows(0)(ResourceStrings.DecodeString(-1519612189)) = False
        Dim form As New Frm_DupFinder()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ' Presses OK on each message box that the program shows while the returned timer runs.
    Public Function DismissMessageBoxes() As Timer
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                       If open.GetType().FullName.Contains("MessageBox") Then open.Close()
                                   Next
                               End Sub
        timer.Start()
        Return timer
    End Function

End Module
