''' <summary>
''' Adds or edits one file mask (name and extensions) of the masks dialog's list. Frm_FileMask sets
''' the properties and calls ShowDialog; OK writes the mask into Frm_FileMask's list in the list's
''' own format, and Frm_FileMask's OK then saves the list to its table.
''' </summary>
Public Class Pm_FileMask

    ' True: edit the entry Pr_FileMaskDesc at list index Pr_LstTypeIndex. False: add a new entry.
    Public Property Pr_EditMask As Boolean
    Public Property Pr_FileMaskDesc As String
    Public Property Pr_LstTypeIndex As Integer
    Public Property Pr_CallerFrm As String

    Private Sub Pm_FileMask_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Pr_EditMask Then
            ' The entry reads "name, extensions", the text Frm_FileMask and Btn_Ok_Click build.
            Dim Pos As Integer = InStr(Pr_FileMaskDesc, ", ")
            Txt_MaskName.Text = Trim(Mid(Pr_FileMaskDesc, 1, Pos - 1))
            Txt_MaskExt.Text = Trim(Mid(Pr_FileMaskDesc, Pos + 2))
        Else
            Txt_MaskName.Text = String.Empty
            Txt_MaskExt.Text = String.Empty
        End If
    End Sub

    Private Sub Btn_Ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Ok.Click
        ' The same text Frm_FileMask builds for a table row: the name padded to 20, ", ", the
        ' extensions.
        Dim StrNewItem As String = Txt_MaskName.Text.PadRight(20) & ", " & Txt_MaskExt.Text
        With My.Forms.Frm_FileMask.LstFileMask
            If Pr_EditMask Then
                ' The edited entry keeps its check mark.
                Dim BoolChkOk As Boolean = .GetItemChecked(Pr_LstTypeIndex)
                .Items(Pr_LstTypeIndex) = StrNewItem
                If .GetItemChecked(Pr_LstTypeIndex) <> BoolChkOk Then
                    .SetItemChecked(Pr_LstTypeIndex, BoolChkOk)
                End If
            Else
                .Items.Add(StrNewItem)
            End If
        End With
        Me.Close()
    End Sub

    Private Sub Btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Cancel.Click
        Me.Close()
    End Sub

    ' Each opening starts afresh: Load fills the boxes again on the next ShowDialog.
    Private Sub Pm_FileMask_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

End Class
