''' <summary>
''' Shows a two-page start help window that the user flips through, and can turn off its display at
''' startup. On load both pages fill the form, and only the search page is visible. The next and
''' previous buttons both call the same toggle, so either button swaps which page is shown. Closing
''' writes False into the shared settings table when the checkbox is ticked.
''' </summary>
Public Class Frm_StartHelp

    Private Sub Btn_CloseStartHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click

        ' This only clears the flag; an unticked box leaves the stored value as it was.
        If DontShowCheckBox.Checked = True Then

            ' The settings table needs at least one row, because row 0 is written without a check.
            AppHelpers.AppDataSet.Tables(SettingsTableName). _
                   Rows(0).Item(StartHelpColumn) = False

        End If

        Me.Close()

    End Sub

    Private Sub Frm_StartHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "Simple Duplicate Finder - Short help"
        SearchPanel.Dock = DockStyle.Fill
        RemoveDuplicatesPanel.Dock = DockStyle.Fill
        ' Hiding this page makes the search page the first one shown, which the toggle relies on.
        RemoveDuplicatesPanel.Visible = False
    End Sub

    Private Sub Btn_next_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NextButton.Click

        Change_View()

    End Sub

    Private Sub Change_View()

        ' With two pages, the toggle always leaves exactly one visible.
        If SearchPanel.Visible = True Then
            SearchPanel.Visible = False
            RemoveDuplicatesPanel.Visible = True

        Else
            SearchPanel.Visible = True
            RemoveDuplicatesPanel.Visible = False
        End If

    End Sub

    Private Sub Btn_prev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrevButton.Click
        Change_View()
    End Sub

    Private Sub Lnk_MoreInfo_AutoSizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoreInfoLink.AutoSizeChanged

    End Sub

    Private Sub Lnk_MoreInfo1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoreInfoLink1.Click


        Dim help As New Process

        help.StartInfo.FileName = "https://help.example/duplicate-finder/wiki"
        help.Start()


    End Sub

    Private Sub Lnk_MoreInfo2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MoreInfoLink2.Click

        Dim help As New Process

        ' This opens the same help address as the first link.
        help.StartInfo.FileName = "https://help.example/duplicate-finder/wiki"
        help.Start()

    End Sub

    Private Sub Label21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click

    End Sub


End Class
