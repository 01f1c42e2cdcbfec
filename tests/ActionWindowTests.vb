Imports System.IO
Imports System.Runtime.InteropServices
Imports Prog = SimpleDuplicateFinder.My.MyProject

' The action window (Frm_ActionCenter) on the marks of FileTable, and the stream that file previews read through.
<Collection("Program")>
Public Class ActionWindowTests

    ' The move routine that walks FileTable's marks: two marked files from two folders both go, and
    ' the folder left empty stays while the window's delete-empty-folders box is off.
    <Fact>
    Public Sub MoveTakesEveryMarkedRowAndKeepsEmptiedFoldersWhileItsBoxIsOff()
        TestHelpers.FreshStart()
        Dim settings As DataRow = AppHelpers.AppDataSet.Tables(ActionNames.DtTable_Settings).Rows(0)
        settings(ActionNames.Col_MaintainFoldersStructur) = False
        settings(ActionNames.Col_DeleteEmptyFolders) = True
        Dim root As String = Environment.CurrentDirectory
        For Each name As String In {"one", "two"}
            Dim fls As New FileInfo(Path.Combine(Directory.CreateDirectory(Path.Combine(root, name)).FullName, name & ".txt"))
            File.WriteAllText(fls.FullName, "same")
            fls.Refresh()
            AppHelpers.FileTable.Rows.Add(True, 1, fls.Length, fls.FullName, String.Empty, String.Empty, fls.Name)
        Next
        Dim target As String = Directory.CreateDirectory(Path.Combine(root, "moved")).FullName
        Using messages As Timer = TestHelpers.DismissMessageBoxes(), actions As New Frm_ActionCenter()
            actions.DeleteEmptyFoldersCheck.Checked = False
            actions.RemoveNonDuplicatesCheck.Checked = False
            Drive(Sub() CallPrivate(actions, "MoveMarkedFilesInTable", target))
        End Using
        Prog.Forms.Frm_DupFinder = Nothing
        Assert.True(File.Exists(Path.Combine(target, "one.txt")))
        Assert.True(File.Exists(Path.Combine(target, "two.txt")))
        Assert.Equal(0, AppHelpers.FileTable.Rows.Count)
        Assert.True(Directory.Exists(Path.Combine(root, "one")))
    End Sub

    ' The read and written counts are the four-byte ULONGs a preview handler passes.
    <Fact>
    Public Sub PreviewStreamReportsItsCountsInFourBytes()
        Dim count As IntPtr = Marshal.AllocHGlobal(8)
        Try
            Using stream As New MemoryStream()
                Dim adapter As New ComStreamAdapter(stream)
                Marshal.WriteInt64(count, -1)
                adapter.Write(New Byte() {1, 2, 3}, 3, count)
                Assert.Equal({3, -1}, {Marshal.ReadInt32(count), Marshal.ReadInt32(count, 4)})
                stream.Position = 0
                Marshal.WriteInt64(count, -1)
                adapter.Read(New Byte(2) {}, 3, count)
                Assert.Equal({3, -1}, {Marshal.ReadInt32(count), Marshal.ReadInt32(count, 4)})
            End Using
        Finally
            Marshal.FreeHGlobal(count)
        End Try
    End Sub

End Class
