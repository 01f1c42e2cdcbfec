<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_StartHelp
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Frm_StartHelp))
        Me.NextButton = New System.Windows.Forms.Button()
        Me.PrevButton = New System.Windows.Forms.Button()
        Me.DontShowCheckBox = New System.Windows.Forms.CheckBox()
        Me.MainSplitContainer = New System.Windows.Forms.SplitContainer()
        Me.RemoveDuplicatesPanel = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.MoreInfoLink2 = New System.Windows.Forms.LinkLabel()
        Me.RemoveDuplicatesLabel = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.SearchPanel = New System.Windows.Forms.Panel()
        Me.MoreInfoLink1 = New System.Windows.Forms.LinkLabel()
        Me.MoreInfoLink = New System.Windows.Forms.LinkLabel()
        Me.SearchDuplicatesLabel = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.SettingsTipLabel = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CloseButton = New System.Windows.Forms.Button()
        DirectCast(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainSplitContainer.Panel1.SuspendLayout()
        Me.MainSplitContainer.Panel2.SuspendLayout()
        Me.MainSplitContainer.SuspendLayout()
        Me.RemoveDuplicatesPanel.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SearchPanel.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NextButton
        '
        resources.ApplyResources(Me.NextButton, "Btn_Next")
        Me.NextButton.Name = "Btn_Next"
        Me.NextButton.UseVisualStyleBackColor = True
        '
        'PrevButton
        '
        resources.ApplyResources(Me.PrevButton, "Btn_Prev")
        Me.PrevButton.Name = "Btn_Prev"
        Me.PrevButton.UseVisualStyleBackColor = True
        '
        'DontShowCheckBox
        '
        resources.ApplyResources(Me.DontShowCheckBox, "chk_DontShowStartHelp")
        Me.DontShowCheckBox.Name = "chk_DontShowStartHelp"
        Me.DontShowCheckBox.UseVisualStyleBackColor = True
        '
        'MainSplitContainer
        '
        Me.MainSplitContainer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.MainSplitContainer, "SplitContainer1")
        Me.MainSplitContainer.FixedPanel = System.Windows.Forms.FixedPanel.Panel2
        Me.MainSplitContainer.Name = "SplitContainer1"
        '
        'MainSplitContainer.Panel1
        '
        Me.MainSplitContainer.Panel1.Controls.Add(Me.RemoveDuplicatesPanel)
        Me.MainSplitContainer.Panel1.Controls.Add(Me.SearchPanel)
        '
        'MainSplitContainer.Panel2
        '
        Me.MainSplitContainer.Panel2.Controls.Add(Me.CloseButton)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.DontShowCheckBox)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.PrevButton)
        Me.MainSplitContainer.Panel2.Controls.Add(Me.NextButton)
        '
        'RemoveDuplicatesPanel
        '
        Me.RemoveDuplicatesPanel.Controls.Add(Me.Label22)
        Me.RemoveDuplicatesPanel.Controls.Add(Me.Label20)
        Me.RemoveDuplicatesPanel.Controls.Add(Me.Label21)
        Me.RemoveDuplicatesPanel.Controls.Add(Me.PictureBox9)
        Me.RemoveDuplicatesPanel.Controls.Add(Me.MoreInfoLink2)
        Me.RemoveDuplicatesPanel.Controls.Add(Me.RemoveDuplicatesLabel)
        Me.RemoveDuplicatesPanel.Controls.Add(Me.Label19)
        Me.RemoveDuplicatesPanel.Controls.Add(Me.PictureBox11)
        Me.RemoveDuplicatesPanel.Controls.Add(Me.Label25)
        Me.RemoveDuplicatesPanel.Controls.Add(Me.PictureBox12)
        Me.RemoveDuplicatesPanel.Controls.Add(Me.Label26)
        resources.ApplyResources(Me.RemoveDuplicatesPanel, "Pnl_RemoveDuplicates")
        Me.RemoveDuplicatesPanel.Name = "Pnl_RemoveDuplicates"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        Me.Label20.UseCompatibleTextRendering = True
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        Me.Label21.UseCompatibleTextRendering = True
        '
        'PictureBox9
        '
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        '
        'MoreInfoLink2
        '
        resources.ApplyResources(Me.MoreInfoLink2, "lnk_MoreInfo2")
        Me.MoreInfoLink2.Name = "lnk_MoreInfo2"
        Me.MoreInfoLink2.TabStop = True
        '
        'RemoveDuplicatesLabel
        '
        resources.ApplyResources(Me.RemoveDuplicatesLabel, "lbl_removeDuplicates")
        Me.RemoveDuplicatesLabel.ForeColor = System.Drawing.Color.Crimson
        Me.RemoveDuplicatesLabel.Name = "lbl_removeDuplicates"
        Me.RemoveDuplicatesLabel.UseCompatibleTextRendering = True
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        Me.Label19.UseCompatibleTextRendering = True
        '
        'PictureBox11
        '
        resources.ApplyResources(Me.PictureBox11, "PictureBox11")
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.TabStop = False
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.ForeColor = System.Drawing.Color.Brown
        Me.Label25.Name = "Label25"
        '
        'PictureBox12
        '
        resources.ApplyResources(Me.PictureBox12, "PictureBox12")
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.TabStop = False
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.ForeColor = System.Drawing.Color.Brown
        Me.Label26.Name = "Label26"
        '
        'SearchPanel
        '
        Me.SearchPanel.Controls.Add(Me.MoreInfoLink1)
        Me.SearchPanel.Controls.Add(Me.MoreInfoLink)
        Me.SearchPanel.Controls.Add(Me.SearchDuplicatesLabel)
        Me.SearchPanel.Controls.Add(Me.Label16)
        Me.SearchPanel.Controls.Add(Me.SettingsTipLabel)
        Me.SearchPanel.Controls.Add(Me.PictureBox7)
        Me.SearchPanel.Controls.Add(Me.Label8)
        Me.SearchPanel.Controls.Add(Me.PictureBox3)
        Me.SearchPanel.Controls.Add(Me.Label7)
        Me.SearchPanel.Controls.Add(Me.Label6)
        Me.SearchPanel.Controls.Add(Me.Label11)
        Me.SearchPanel.Controls.Add(Me.Label5)
        Me.SearchPanel.Controls.Add(Me.PictureBox6)
        Me.SearchPanel.Controls.Add(Me.Label4)
        Me.SearchPanel.Controls.Add(Me.PictureBox5)
        Me.SearchPanel.Controls.Add(Me.Label3)
        Me.SearchPanel.Controls.Add(Me.Label1)
        resources.ApplyResources(Me.SearchPanel, "Pnl_SearchDuplicates")
        Me.SearchPanel.Name = "Pnl_SearchDuplicates"
        '
        'MoreInfoLink1
        '
        resources.ApplyResources(Me.MoreInfoLink1, "Lnk_MoreInfo1")
        Me.MoreInfoLink1.Name = "Lnk_MoreInfo1"
        Me.MoreInfoLink1.TabStop = True
        '
        'MoreInfoLink
        '
        resources.ApplyResources(Me.MoreInfoLink, "Lnk_MoreInfo")
        Me.MoreInfoLink.Name = "Lnk_MoreInfo"
        Me.MoreInfoLink.TabStop = True
        '
        'SearchDuplicatesLabel
        '
        resources.ApplyResources(Me.SearchDuplicatesLabel, "lbl_help1")
        Me.SearchDuplicatesLabel.ForeColor = System.Drawing.Color.Crimson
        Me.SearchDuplicatesLabel.Name = "lbl_help1"
        Me.SearchDuplicatesLabel.UseCompatibleTextRendering = True
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        Me.Label16.UseCompatibleTextRendering = True
        '
        'SettingsTipLabel
        '
        resources.ApplyResources(Me.SettingsTipLabel, "lbl_step41")
        Me.SettingsTipLabel.ForeColor = System.Drawing.Color.DarkBlue
        Me.SettingsTipLabel.Name = "lbl_step41"
        '
        'PictureBox7
        '
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label8.Name = "Label8"
        '
        'PictureBox3
        '
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.ForeColor = System.Drawing.Color.Crimson
        Me.Label7.Name = "Label7"
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Green
        Me.Label5.Name = "Label5"
        '
        'PictureBox6
        '
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        Me.Label4.UseCompatibleTextRendering = True
        '
        'PictureBox5
        '
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.ForeColor = System.Drawing.Color.Brown
        Me.Label3.Name = "Label3"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Brown
        Me.Label1.Name = "Label1"
        '
        'CloseButton
        '
        resources.ApplyResources(Me.CloseButton, "Btn_CloseStartHelp")
        Me.CloseButton.Name = "Btn_CloseStartHelp"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'Frm_StartHelp
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.MainSplitContainer)
        Me.Name = "Frm_StartHelp"
        Me.MainSplitContainer.Panel1.ResumeLayout(False)
        Me.MainSplitContainer.Panel2.ResumeLayout(False)
        Me.MainSplitContainer.Panel2.PerformLayout()
        DirectCast(Me.MainSplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainSplitContainer.ResumeLayout(False)
        Me.RemoveDuplicatesPanel.ResumeLayout(False)
        Me.RemoveDuplicatesPanel.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SearchPanel.ResumeLayout(False)
        Me.SearchPanel.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents PrevButton As System.Windows.Forms.Button
    Friend WithEvents DontShowCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents MainSplitContainer As System.Windows.Forms.SplitContainer
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents SearchPanel As System.Windows.Forms.Panel
    Friend WithEvents MoreInfoLink As System.Windows.Forms.LinkLabel
    Friend WithEvents SearchDuplicatesLabel As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MoreInfoLink1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents SettingsTipLabel As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents RemoveDuplicatesPanel As System.Windows.Forms.Panel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents MoreInfoLink2 As System.Windows.Forms.LinkLabel
    Friend WithEvents RemoveDuplicatesLabel As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
End Class
