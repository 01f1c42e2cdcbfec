Public Class Frm_RenameFiles

    Public Event Ev_RenameSelectedFiles()

    Private Sub Frm_RenameFiles_Load(sender As Object, e As EventArgs) Handles Me.Load
        QuestionPicture.Image = SystemIcons.Question.ToBitmap
        ' Pre-fill with the previously stored values.
        Txt_Prefix.Text = cGlobals.Prefix
        Txt_Suffix.Text = cGlobals.Suffix
    End Sub

    Private Sub Btn_CancelRename_Click(sender As Object, e As EventArgs) Handles Btn_CancelRename.Click
        Me.Close()
    End Sub

    Private Sub Txt_Prefix_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Prefix.KeyPress
        ' Backspace also arrives as a KeyPress character (code 8); let it through so the user can
        ' still delete.
        If Asc(e.KeyChar) = Keys.Back Then Exit Sub
        For Each InvalidChar In cGlobals.InvalidIOChars
            If e.KeyChar = InvalidChar Then ' e.Handled = True or set e.KeyChar = vbNullChar.
                e.Handled = True
                Exit For
            End If
        Next
    End Sub

    Private Sub Txt_Suffix_KeyPress(sender As Object, e As KeyPressEventArgs) Handles Txt_Suffix.KeyPress
        If Asc(e.KeyChar) = Keys.Back Then Exit Sub
        For Each InvalidChar In cGlobals.InvalidIOChars
            If e.KeyChar = InvalidChar Then ' e.Handled = True or set e.KeyChar = vbNullChar.
                e.Handled = True
                Exit For
            End If
        Next
    End Sub

    Private Sub Btn_OK_Rename_Click(sender As Object, e As EventArgs) Handles Btn_OK_Rename.Click
        ' Both fields empty, or spaces only, leaves nothing to rename, so warn and keep the dialog
        ' open.
        If Len(Trim(Txt_Prefix.Text)) + Len(Trim(Txt_Suffix.Text)) = 0 Then
            MsgBox(AtLeastOneRenameModifierMSg, vbExclamation)

        Else 'True Else All GOOD!
            Prefix = Trim(Txt_Prefix.Text) 'do NOT send spaces. On the other hand the user can add other Chrs will is totally ok. 
            Suffix = Trim(Txt_Suffix.Text)
            Me.Close()
            ' Raised only after Prefix and Suffix are assigned, so handlers read the new values;
            ' the event itself carries no arguments.
            RaiseEvent Ev_RenameSelectedFiles()
        End If
    End Sub

    Private Sub Frm_RenameFiles_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed
    End Sub
End Class
