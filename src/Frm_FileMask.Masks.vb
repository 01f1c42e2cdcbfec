Partial Public Class Frm_FileMask
#Region "Form_Events"
    '*****************************************************************
    '***                      Form - Events
    '***                                          Last Update 25.12.12                            
    '*****************************************************************
    ' ----------------------------------------------------------
    ' Lade Formular - Ereignisprozedur
    ' ----------------------------------------------------------
    Private Sub Frm_FileMask_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Without a license the list and the add, delete and edit buttons stay disabled, but
        ' restore and OK remain usable.
        LstFileMask.Enabled = LicenseManager._isLicensed
        BtnAddMask.Enabled = LicenseManager._isLicensed
        BtnDeleteMask.Enabled = LicenseManager._isLicensed
        BtnEditMask.Enabled = LicenseManager._isLicensed
        LoadFileMasksToFrm()
    End Sub
    ' ----------------------------------------------------------
    ' Ok Classic Button - Ereignisprozedur
    ' ----------------------------------------------------------
    Private Sub Btn_OkMask_Click(sender As System.Object, e As System.EventArgs) Handles BtnOkMask.Click
        Dim StrCollectExtList As String = String.Empty
        Dim Eintrag As Object
        Try
            ' Only checked entries go into the search list. Each one adds field 1, the part
            ' SaveListTo* store as the extension, plus ", ". Two checked entries with "a" and "b"
            ' give "a, b, ", with a trailing separator.
            For Each Eintrag In LstFileMask.CheckedItems
                StrCollectExtList = StrCollectExtList & AppHelpers.ParseFieldValue(Eintrag.ToString, 1) & ", "
            Next
            ' The include list (EditedMaskList 1) is written back to the include mask table, the
            ' exclude list to the exclude mask table. This must run before the list is cleared
            ' below, because both routines read the list items.
            If AppHelpers.EditedMaskList = 1 Then
                SaveListToIncludeMasks()
            Else
                SaveListToExcludeMasks()
            End If
            My.Forms.Frm_DupFinder.PrIncludedExtList = StrCollectExtList
            LstFileMask.Items.Clear()
            Me.Close()
            Me.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    ' ----------------------------------------------------------
    ' Edit Mask Button - Ereignisprozedur
    ' ----------------------------------------------------------
    Private Sub Btn_EditMask_Click(sender As System.Object, e As System.EventArgs) Handles BtnEditMask.Click
        If LstFileMask.SelectedItems.Count = 0 Then
            MsgBox(SelectMaskToEdit, MsgBoxStyle.Information)
            Exit Sub
        End If
        ' In the include list the first entry is fixed and cannot be edited.
        If LstFileMask.SelectedIndex = 0 And AppHelpers.EditedMaskList = 1 Then
            MsgBox(FirstMaskNotEditable, MsgBoxStyle.Information)
            Exit Sub
        End If
        ' Edit mode passes the entry text and its list index to the shared mask dialog.
        Pm_FileMask.Pr_EditMask = True
        Pm_FileMask.Pr_FileMaskDesc = LstFileMask.SelectedItem.ToString
        Pm_FileMask.Pr_LstTypeIndex = LstFileMask.SelectedIndex
        Pm_FileMask.ShowDialog()
    End Sub
    ' ----------------------------------------------------------
    ' Add Mask Button - Ereignisprozedur
    ' ----------------------------------------------------------
    Private Sub Btn_AddMask_Click(sender As System.Object, e As System.EventArgs) Handles BtnAddMask.Click
        ' Add mode passes the caller name instead of an index.
        Pm_FileMask.Pr_EditMask = False
        Pm_FileMask.Pr_CallerFrm = "FilePatternForm"
        Pm_FileMask.ShowDialog()
    End Sub
    ' ----------------------------------------------------------
    ' Delete Mask Button - Ereignisprozedur
    ' ----------------------------------------------------------
    Private Sub Btn_DeleteMask_Click(sender As System.Object, e As System.EventArgs) Handles BtnDeleteMask.Click
        If LstFileMask.SelectedItems.Count = 0 Then
            MsgBox(SelectMaskToDelete, MsgBoxStyle.Information)
            Exit Sub
        End If
        ' In the include list the first entry cannot be deleted.
        If LstFileMask.SelectedIndex = 0 And AppHelpers.EditedMaskList = 1 Then
            MsgBox(FirstMaskNotDeletable, MsgBoxStyle.Information)
            Exit Sub
        End If
        Dim StrQuestion As String = DeleteMaskQuestion & ", "
        ' The question shows field 2 (the name) before field 1 (the extension).
        StrQuestion = StrQuestion & AppHelpers.ParseFieldValue(LstFileMask.SelectedItem.ToString, 2) & ", "
        StrQuestion = StrQuestion & AppHelpers.ParseFieldValue(LstFileMask.SelectedItem.ToString, 1)
        Dim Result As MsgBoxResult = MsgBox(StrQuestion, MsgBoxStyle.Critical Or MsgBoxStyle.YesNo)
        If Result = MsgBoxResult.Yes Then
            ' This removes the entry only from the list. The tables change only when OK rewrites
            ' them from the list.
            LstFileMask.Items.RemoveAt(LstFileMask.SelectedIndex)
        End If
    End Sub
    ' ----------------------------------------------------------
    ' RestoreDefaultMasks Button - Ereignisprozedur
    ' ----------------------------------------------------------
    Private Sub Btn_RestoreDefaultMasks_Click(sender As System.Object, e As System.EventArgs) Handles BtnRestoreDefaultMasks.Click
        AppHelpers.LoadDefaultMasks()
        AppHelpers.SplitDefaultMasks(False, False)
        LstFileMask.Items.Clear()
        Dim Entry As Object
        Dim Spc As Integer
        Dim StrAusgabe As String
        ' Outside the include list, only include-table rows marked as checked are listed.
        For Each Entry In AppHelpers.AppDataSet.Tables(TblName_IncludeMasks).Rows
            ' The name is padded to 20 characters so the extensions line up: "Images" gets 14
            ' spaces. Names of 20 characters or more get none.
            Spc = Math.Max(20 - Len(Entry(StrName)), 0)
            StrAusgabe = Entry(StrName) & Space(Spc) & ", " & Entry(StrEndung)
            If Entry(StrChkOk) = True Or AppHelpers.EditedMaskList = 1 Then
                LstFileMask.Items.Add(StrAusgabe, Entry(StrChkOk))
            End If
        Next
    End Sub
#End Region
#Region "Eigene_Methoden"
    '*****************************************************************
    '***                      Own Methods
    '***                                          Last Update 26.07.13                            
    '*****************************************************************
    Private Sub LoadFileMasksToFrm()
        Try
            LstFileMask.Items.Clear()
            If AppHelpers.EditedMaskList = 1 Then
                Me.Text = IncludeMasksTitle
            Else
                Me.Text = ExcludeMasksTitle
            End If
            Dim Eintrag As Object
            ' Inside this branch the include list is edited, so every row is added with its stored
            ' check state.
            If AppHelpers.EditedMaskList = 1 And AppHelpers.AppDataSet.Tables(Tbl_IncludeMasks).Rows.Count > 0 Then
                For Each Eintrag In AppHelpers.AppDataSet.Tables(Tbl_IncludeMasks).Rows
                    Dim PadLength As Integer = Math.Max(20 - Len(Eintrag(StrName)), 0)
                    Dim StrNewItem As String = Eintrag(StrName) & Space(PadLength) & ", " & Eintrag(StrEndung)
                    If Eintrag(StrChkOk) = True Or AppHelpers.EditedMaskList = 1 Then
                        LstFileMask.Items.Add(StrNewItem, Eintrag(StrChkOk))
                    End If
                Next
            Else
                ' This is reached for the exclude list or when the include table is empty. A non-empty
                ' exclude table takes precedence over the include table's rows.
                If AppHelpers.EditedMaskList = 0 And AppHelpers.AppDataSet.Tables(TblName_ExcludeMasks).Rows.Count > 0 Then
                    For Each Eintrag In AppHelpers.AppDataSet.Tables(TblName_ExcludeMasks).Rows
                        Dim PadLength As Integer = Math.Max(20 - Len(Eintrag(StrName)), 0)
                        Dim StrNewItem As String = Eintrag(StrName) & Space(PadLength) & ", " & Eintrag(StrEndung)
                        LstFileMask.Items.Add(StrNewItem, Eintrag(StrChkOk))
                    Next
                Else
                    ' The fallback shows only checked include-table rows, except for the include list,
                    ' where this table is empty anyway.
                    For Each Eintrag In AppHelpers.AppDataSet.Tables(TblName_IncludeMasks).Rows
                        Dim PadLength As Integer = Math.Max(20 - Len(Eintrag(StrName)), 0)
                        Dim StrNewItem As String = Eintrag(StrName) & Space(PadLength) & ", " & Eintrag(StrEndung)
                        If Eintrag(StrChkOk) = True Or AppHelpers.EditedMaskList = 1 Then
                            LstFileMask.Items.Add(StrNewItem, Eintrag(StrChkOk))
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region
#Region "List_Events"
    '*****************************************************************
    '***                      List - Events
    '***                                          Last Update 26.07.13                            
    '*****************************************************************
    ' ----------------------------------------------------------
    ' LstFileMask - Check Change - Ereignisprozedur
    ' ----------------------------------------------------------
    Private Sub Lst_FileMask_ItemCheck(sender As System.Object, e As System.Windows.Forms.ItemCheckEventArgs) Handles LstFileMask.ItemCheck
        Try
            ' With fewer than two entries there is nothing to make exclusive.
            If LstFileMask.Items.Count < 2 Then
                Exit Sub
            End If
            ' In the include list the first entry excludes all others. Changing it unchecks the rest,
            ' and changing any other entry unchecks the first. Each SetItemChecked call can raise
            ' this handler again.
            If AppHelpers.EditedMaskList = 1 Then
                If e.Index = 0 Then
                    Dim StartItem As Integer = 1
                    Dim X As Integer
                    For X = StartItem To LstFileMask.Items.Count - 1
                        LstFileMask.SetItemChecked(X, False)
                    Next
                Else
                    LstFileMask.SetItemChecked(0, False)
                End If
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
#End Region
#Region "Table_Events"
    '*****************************************************************
    '***                      Table-Events
    '***                                          Last Update 26.07.13                            
    '*****************************************************************
    ' -------------------------------------------------------
    ' Hole S/W Typ Classic
    ' -------------------------------------------------------
    Private Sub SaveListToIncludeMasks()
        Try
            ' The table is rebuilt from scratch in list order, so entries deleted from the list
            ' disappear here.
            AppHelpers.AppDataSet.Tables(Tbl_IncludeMasks).Rows.Clear()
            Dim MaskName, MaskExt As String
            MaskName = String.Empty
            MaskExt = String.Empty
            Dim BoolChkOk As Boolean = False
            Dim boolClassicHit As Boolean = False
            Dim X As Integer
            For X = 0 To LstFileMask.Items.Count - 1
                MaskName = AppHelpers.ParseFieldValue(LstFileMask.Items(X).ToString, 2)
                MaskExt = AppHelpers.ParseFieldValue(LstFileMask.Items(X).ToString, 1)
                BoolChkOk = LstFileMask.GetItemChecked(X)
                ' The name comparison ignores case; only the classic entry's row is flagged.
                If UCase(MaskName) = UCase(Txt_ClassicMaskName) Then
                    boolClassicHit = True
                Else
                    boolClassicHit = False
                End If
                ' The argument order must match the table's column order: classic flag, checked,
                ' name, extension.
                AppHelpers.AppDataSet.Tables(Tbl_IncludeMasks).Rows.Add(boolClassicHit, BoolChkOk, MaskName, MaskExt)
            Next
        Catch ex As Exception
        End Try
    End Sub
    ' ----------------------------------------------------------
    ' Hole S/W Typ White List
    ' ----------------------------------------------------------
    Private Sub SaveListToExcludeMasks()
        Try
            ' The table is rebuilt from scratch in list order, so entries deleted from the list
            ' disappear here.
            AppHelpers.AppDataSet.Tables(TblName_ExcludeMasks).Rows.Clear()
            Dim MaskName, MaskExt As String
            MaskName = String.Empty
            MaskExt = String.Empty
            Dim BoolChkOk As Boolean = False
            Dim boolClassicHit As Boolean = False
            Dim X As Integer
            For X = 0 To LstFileMask.Items.Count - 1
                MaskName = AppHelpers.ParseFieldValue(LstFileMask.Items(X).ToString, 2)
                MaskExt = AppHelpers.ParseFieldValue(LstFileMask.Items(X).ToString, 1)
                BoolChkOk = LstFileMask.GetItemChecked(X)
                If UCase(MaskName) = UCase(Txt_ClassicMaskName) Then
                    boolClassicHit = True
                Else
                    boolClassicHit = False
                End If
                ' The argument order must match the table's column order. As above, only the
                ' classic entry's row is flagged.
                AppHelpers.AppDataSet.Tables(TblName_ExcludeMasks).Rows.Add(boolClassicHit, BoolChkOk, MaskName, MaskExt)
            Next
        Catch ex As Exception
        End Try
    End Sub
#End Region
End Class
