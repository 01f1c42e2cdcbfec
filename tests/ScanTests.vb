Imports System.Reflection
Imports System.ComponentModel
Imports System.IO
Imports System.Threading

' The three scans from the rows the file listing adds onwards (the listing itself finds no file here: the
' stored masks are hidden-string tokens). Each test runs one DoWork case's steps in the form's own
' SingleScanWorker, so the form's progress and completion handlers run too. Every content hash is alike here
' (its hex format is a hidden string), so the data are chosen so that the groups don't hang on it.
<Collection("Program")>
Public Class ScanTests

    <Fact>
    Public Sub FileScanGroupsTheFilesOfEqualContent()
        Dim folder As String = NewFolder("a.txt", "b.txt")
        File.WriteAllText(Path.Combine(folder, "c.txt"), "content of another size")
        Using form As Frm_DupFinder = RunScan(folder, False, AddressOf FileScanByContent)
            Assert.Equal({"a.txt b.txt"}, Groups())
            Assert.Equal(2, form.ScanResultGrid.Rows.Count) ' the results page lists them
        End Using
    End Sub

    <Fact>
    Public Sub FileScanGoesOnWhenAListedFileCannotBeRead()
        Dim folder As String = NewFolder("a.txt", "b.txt", "gone.txt")
        ' The file goes between the listing and the content hash, so its hash fails.
        Using form As Frm_DupFinder = RunScan(folder, False, Sub(f, e)
                                                                 File.Delete(Path.Combine(folder, "gone.txt"))
                                                                 FileScanByContent(f, e)
                                                             End Sub)
            Assert.Equal({"a.txt b.txt"}, Groups())
        End Using
    End Sub

    ' DoFileScanWork, case 3: content hash, then the groups of equal hash.
    Private Shared Sub FileScanByContent(f As Frm_DupFinder, e As DoWorkEventArgs)
        If f.CalcMd5() Then e.Cancel = True
        f.AddNewExpressionCol(ResourceStrings.DecodeString(-1519607998))
        AppHelpers.FileTable = FindDuplicateRows(f)
    End Sub

    ' DoFileScanWork's name search (FindDuplicateRows on the name without extension), names with a quote.
    <Fact>
    Public Sub NameScanGroupsNamesWithAQuote()
        Using form As Frm_DupFinder = RunScan(NewFolder("it's.txt", "it's.doc", "other.txt"), False, Sub(f, e)
                                                                                                        f.AddNewExpressionCol(ResourceStrings.DecodeString(-1519607922))
                                                                                                        AppHelpers.FileTable = FindDuplicateRows(f)
                                                                                                    End Sub)
            Assert.Equal({"it's.doc it's.txt"}, Groups())
        End Using
    End Sub

    ' The window's scan start hands the listing the include masks less the excluded ones.
    <Fact>
    Public Sub ScanStartLeavesTheExcludedMasksOut()
        TestHelpers.FreshStart()
        Using boxes As Windows.Forms.Timer = TestHelpers.DismissMessageBoxes(), form As Frm_DupFinder = TestHelpers.ShowMainForm()
            Dim done As Boolean = False
            AddHandler form.SingleScanWorker.RunWorkerCompleted, Sub() done = True
            form.IncludedFoldersList.Items.Add(NewFolder("a.txt"))
            form.IncludedFileTypesTextBox.Text = "*.txt;*.doc"
            form.ExcludedFileTypesTextBox.Text = "*.doc"
            GetType(Frm_DupFinder).GetMethod("RunFileScan", BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, Type.EmptyTypes, Nothing).Invoke(form, Nothing)
            Dim deadline As Date = Date.Now.AddSeconds(30)
            Do While form.SingleScanWorker.IsBusy AndAlso Not done AndAlso Date.Now < deadline
                Application.DoEvents()
                Thread.Sleep(10)
            Loop
            Assert.Contains(AppHelpers.FileScanMasks, Function(n) n.ToUpper().Contains("TXT"))
            Assert.DoesNotContain(AppHelpers.FileScanMasks, Function(n) n.ToUpper().Contains("DOC"))
        End Using
    End Sub

    <Fact>
    Public Sub MusicScanGroupsCopiesWhoseTagsDiffer()
        Dim folder As String = NewFolder()
        For Each name As String In {"one", "two"}
            Dim wav As String = Path.Combine(folder, name & ".wav")
            File.WriteAllBytes(wav, SilentWav())
            Using tagged As TagLib.File = TagLib.File.Create(wav)
                tagged.Tag.Title = name & " take"
                tagged.Save()
            End Using
        Next
        ' DoMusicScanWork, case 99: the hash of the audio with the tags stripped (NamedStream, StreamFileAbstraction).
        Using form As Frm_DupFinder = RunScan(folder, True, Sub(f, e)
                                                                If f.CalcMusicMd5(f.SingleScanWorker) Then e.Cancel = True
                                                                f.AddNewExpressionCol(ResourceStrings.DecodeString(-1519607998))
                                                                AppHelpers.FileTable = FindDuplicateRows(f)
                                                            End Sub)
            Assert.Equal({"one.wav two.wav"}, Groups())
        End Using
    End Sub

    <Fact>
    Public Sub ImageScanGroupsTheCopiesOfOneImage()
        Dim folder As String = NewFolder()
        For Each pair In {Tuple.Create("dark1.png", Color.Black), Tuple.Create("light.png", Color.White)}
            Using picture As New Bitmap(40, 40), g As Graphics = Graphics.FromImage(picture)
                g.Clear(pair.Item2)
                picture.Save(Path.Combine(folder, pair.Item1), Imaging.ImageFormat.Png)
            End Using
        Next
        File.Copy(Path.Combine(folder, "dark1.png"), Path.Combine(folder, "dark2.png"))
        ' DoImageScanWork, case 1: image signatures (ImageHelper), then the similar images.
        Using form As Frm_DupFinder = RunScan(folder, False, Sub(f, e)
                                                                 f.ComputeImageSignatures(f.SingleScanWorker)
                                                                 If f.IsCanceled Then e.Cancel = True : Exit Sub
                                                                 f.GetDuplicateImageByDiffCount(f.ImageSimilarityRatio, f.SingleScanWorker)
                                                             End Sub)
            Assert.Equal({"dark1.png dark2.png"}, Groups())
            ' The signature step leaves the file name column as it was.
            Assert.All(AppHelpers.FileTable.AsEnumerable(), Sub(r) Assert.Equal(Path.GetFileName(CStr(r(ResourceStrings.DecodeString(-1519609677)))), r(ResourceStrings.DecodeString(-1519609612))))
        End Using
    End Sub

    ' DoImageScanWork's resolution step goes on past a file that is no image.
    <Fact>
    Public Sub ResolutionStepGoesOnPastAFileThatIsNoImage()
        Dim folder As String = NewFolder("a.png")
        Using picture As New Bitmap(40, 20)
            picture.Save(Path.Combine(folder, "b.png"), Imaging.ImageFormat.Png)
        End Using
        Using form As Frm_DupFinder = RunScan(folder, False, Sub(f, e) f.CalcResolutionAspectRatio(f.SingleScanWorker))
            Assert.Equal({String.Empty, "96"}, AppHelpers.FileTable.AsEnumerable().Select(Function(r) CStr(r(ResourceStrings.DecodeString(-1519607831)))))
        End Using
    End Sub

    <Fact>
    Public Sub StopWhilePausedCancelsTheScan()
        Dim go As New ManualResetEvent(False)
        ' Pause, then the stop button's question (answered by closing it), then the scan's steps go on.
        Using form As Frm_DupFinder = RunScan(NewFolder("a.txt", "b.txt"), False,
            Sub(f, e) If go.WaitOne() AndAlso f.CalcMd5() Then e.Cancel = True,
            Sub(f)
                CallPrivate(f, "ResetPauseGate")
                CallPrivate(f, "ConfirmCancelWork", f.SingleScanWorker)
                go.Set()
            End Sub)
            Assert.True(Completed.Cancelled)
            Assert.Equal("Canceled", form.ActionLabel.Text)
        End Using
    End Sub

    Private Shared Completed As RunWorkerCompletedEventArgs

    ' Lists the folder's files into FileTable as ReadFolderFilesList does (scan type 2 for music, else 1),
    ' runs the body in the form's SingleScanWorker as the form starts it, and pumps messages until it has completed.
    Private Shared Function RunScan(folder As String, music As Boolean, body As Action(Of Frm_DupFinder, DoWorkEventArgs),
                                    Optional whileRunning As Action(Of Frm_DupFinder) = Nothing) As Frm_DupFinder
        TestHelpers.FreshStart()
        Dim form As Frm_DupFinder = TestHelpers.ShowMainForm()
        For Each fls As FileInfo In New DirectoryInfo(folder).GetFiles().OrderBy(Function(f) f.Name)
            Dim values As Object() = {False, 0, fls.Length, fls.FullName, ResourceStrings.DecodeString(-1519598537), AppHelpers.FormatFileSize(fls.Length), fls.Name,
                fls.DirectoryName, fls.CreationTime, fls.Extension, Path.GetFileNameWithoutExtension(fls.Name), fls.LastWriteTime, AppHelpers.FindMaskName(fls.Extension), 0,
                String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, AppHelpers.EmptyBytes, String.Empty, String.Empty, String.Empty, 0}
            If music Then
                Using tagFile As TagLib.File = TagLib.File.Create(fls.FullName)
                    values(14) = tagFile.Tag.Album : values(15) = tagFile.Tag.FirstAlbumArtist : values(16) = tagFile.Tag.Title
                    values(20) = String.Format(ResourceStrings.DecodeString(-1519594329), Format(tagFile.Properties.Duration.Minutes, ResourceStrings.DecodeString(-1519598530)), Format(tagFile.Properties.Duration.Seconds, ResourceStrings.DecodeString(-1519598530)))
                    values(21) = tagFile.Properties.AudioBitrate : values(22) = tagFile.Properties.AudioSampleRate
                End Using
            End If
            AppHelpers.FileTable.Rows.Add(values)
        Next
        AppHelpers.RunningScanMode = 0 ' the form's own DoWork dispatcher runs none of its scans
        Completed = Nothing
        AddHandler form.SingleScanWorker.DoWork, Sub(s, e) body(form, e)
        AddHandler form.SingleScanWorker.RunWorkerCompleted, Sub(s, e) Completed = e
        Dim boxes As Windows.Forms.Timer = TestHelpers.DismissMessageBoxes()
        CallPrivate(form, "StartWorker", form.SingleScanWorker, True)
        If whileRunning IsNot Nothing Then whileRunning(form)
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do While Completed Is Nothing AndAlso Date.Now < deadline
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
        boxes.Stop()
        Assert.NotNull(Completed)
        Assert.Null(Completed.Error)
        Return form
    End Function

    ' The file names of each duplicate group, one text per group.
    Private Shared Function Groups() As String()
        Return AppHelpers.FileTable.AsEnumerable().GroupBy(Function(r) CInt(r(ResourceStrings.DecodeString(-1519609491)))).OrderBy(Function(g) g.Key) _
            .Select(Function(g) String.Join(" ", g.Select(Function(r) Path.GetFileName(CStr(r(ResourceStrings.DecodeString(-1519609677))))).OrderBy(Function(n) n))).ToArray()
    End Function

    Private Shared Function FindDuplicateRows(form As Frm_DupFinder) As DataTable
        Return CType(CallPrivate(form, "FindDuplicateRows", AppHelpers.FileTable, True), DataTable)
    End Function

    ' A new folder with the given files, all of one content.
    Private Shared Function NewFolder(ParamArray names As String()) As String
        Dim folder As String = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), "sdf-scan-" & Guid.NewGuid().ToString("N"))).FullName
        For Each name As String In names
            File.WriteAllText(Path.Combine(folder, name), "same content")
        Next
        Return folder
    End Function

    ' One second of 8 kHz, 16-bit mono silence as a WAV file.
    Private Shared Function SilentWav() As Byte()
        Using stream As New MemoryStream(), writer As New BinaryWriter(stream)
            writer.Write("RIFF".ToCharArray()) : writer.Write(36 + 16000) : writer.Write("WAVEfmt ".ToCharArray()) : writer.Write(16) : writer.Write(&H10001) ' PCM, mono
            writer.Write(8000) : writer.Write(16000) : writer.Write(&H100002) : writer.Write("data".ToCharArray()) : writer.Write(16000) : writer.Write(New Byte(15999) {})
            writer.Flush()
            Return stream.ToArray()
        End Using
    End Function

End Class
