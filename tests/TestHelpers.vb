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
        For Each table As DataTable In {AppHelpers.DefaultMasksTable, AppHelpers.IncludeMasksTable, AppHelpers.ExcludeMasksTable, AppHelpers.IncludedFoldersTable, AppHelpers.ExcludedFoldersTable, AppHelpers.SettingsTable, AppHelpers.ProtectedFoldersTable, AppHelpers.FileTable, AppHelpers.ArchiveTable, AppHelpers.HistoryTable}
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

    ' Calls a private routine of one of the program's forms, or (Handler) one of its event handlers.
    Public Function CallPrivate(target As Object, name As String, ParamArray args As Object()) As Object
        Return target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, args)
    End Function

    Public Sub Handler(target As Object, name As String)
        CallPrivate(target, name, target, EventArgs.Empty)
    End Sub

    ' Runs open (which shows a modal dialog) while a timer runs the steps one a tick, then closes
    ' whatever dialog is still open; a failed step is thrown here.
    Public Sub Drive(open As Action, ParamArray steps As Action())
        Dim done As Integer = 0
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   If done < steps.Length AndAlso failure Is Nothing Then
                                       done += 1
                                       Try
                                           steps(done - 1)()
                                       Catch ex As Exception
                                           failure = ex
                                       End Try
                                   Else
                                       For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToArray()
                                           dialog.Close()
                                       Next
                                   End If
                               End Sub
        timer.Start()
        Try
            open()
        Finally
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("step " & done, failure)
        Assert.Equal(steps.Length, done)
    End Sub

End Module
