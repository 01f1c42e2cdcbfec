<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Frm_ActionCenter
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_ActionCenter))
        Me.ContentPanel = New GradientBorderPanel(Me.components)
        Me.ActionProgressBar = New System.Windows.Forms.ProgressBar()
        Me.OptionsGroup = New System.Windows.Forms.GroupBox()
        Me.CloseButton = New System.Windows.Forms.Button()
        Me.RemoveNonDuplicatesCheck = New System.Windows.Forms.CheckBox()
        Me.DeleteEmptyFoldersCheck = New System.Windows.Forms.CheckBox()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.DeleteTabPage = New System.Windows.Forms.TabPage()
        Me.DeleteModeGroup = New System.Windows.Forms.GroupBox()
        Me.DeleteOkButton = New System.Windows.Forms.Button()
        Me.PermanentDeleteRadio = New System.Windows.Forms.RadioButton()
        Me.RecycleBinRadio = New System.Windows.Forms.RadioButton()
        Me.RenameTabPage = New System.Windows.Forms.TabPage()
        Me.PrefixSuffixGroup = New System.Windows.Forms.GroupBox()
        Me.RenameFilesButton = New System.Windows.Forms.Button()
        Me.PrefixBox = New System.Windows.Forms.TextBox()
        Me.SuffixBox = New System.Windows.Forms.TextBox()
        Me.PrefixLabel = New System.Windows.Forms.Label()
        Me.SuffixLabel = New System.Windows.Forms.Label()
        Me.BackupTabPage = New System.Windows.Forms.TabPage()
        Me.BackupFolderGroup = New System.Windows.Forms.GroupBox()
        Me.MoveButton = New System.Windows.Forms.Button()
        Me.CopyButton = New System.Windows.Forms.Button()
        Me.BackupFolderLabel = New System.Windows.Forms.Label()
        Me.BackupFolderBox = New System.Windows.Forms.TextBox()
        Me.MaintainFolderStructureCheck = New System.Windows.Forms.CheckBox()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.InfoPanel = New System.Windows.Forms.Panel()
        Me.FilesInfoLabel = New System.Windows.Forms.Label()
        Me.ContentPanel.SuspendLayout()
        Me.OptionsGroup.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.DeleteTabPage.SuspendLayout()
        Me.DeleteModeGroup.SuspendLayout()
        Me.RenameTabPage.SuspendLayout()
        Me.PrefixSuffixGroup.SuspendLayout()
        Me.BackupTabPage.SuspendLayout()
        Me.BackupFolderGroup.SuspendLayout()
        Me.InfoPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'ContentPanel
        '
        Me.ContentPanel.BackColor = System.Drawing.Color.Gray
        Me.ContentPanel.Controls.Add(Me.ActionProgressBar)
        Me.ContentPanel.Controls.Add(Me.OptionsGroup)
        Me.ContentPanel.Controls.Add(Me.MainTabControl)
        Me.ContentPanel.Controls.Add(Me.InfoPanel)
        resources.ApplyResources(Me.ContentPanel, "CustomPanel1")
        Me.ContentPanel.InnerColor = System.Drawing.Color.LightSteelBlue
        Me.ContentPanel.OuterColor = System.Drawing.Color.WhiteSmoke
        Me.ContentPanel.InnerImage = Nothing
        Me.ContentPanel.Location = New System.Drawing.Point(4, 4)
        Me.ContentPanel.Name = "CustomPanel1"
        Me.ContentPanel.BorderWidth = 1
        Me.ContentPanel.OuterMargin = 0
        '
        'ActionProgressBar
        '
        resources.ApplyResources(Me.ActionProgressBar, "ProgressBar_Action")
        Me.ActionProgressBar.Name = "ProgressBar_Action"
        '
        'OptionsGroup
        '
        Me.OptionsGroup.BackColor = System.Drawing.Color.Transparent
        Me.OptionsGroup.Controls.Add(Me.CloseButton)
        Me.OptionsGroup.Controls.Add(Me.RemoveNonDuplicatesCheck)
        Me.OptionsGroup.Controls.Add(Me.DeleteEmptyFoldersCheck)
        resources.ApplyResources(Me.OptionsGroup, "GroupBox2")
        Me.OptionsGroup.Name = "GroupBox2"
        Me.OptionsGroup.TabStop = False
        '
        'CloseButton
        '
        resources.ApplyResources(Me.CloseButton, "Btn_Close")
        Me.CloseButton.Name = "Btn_Close"
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'RemoveNonDuplicatesCheck
        '
        resources.ApplyResources(Me.RemoveNonDuplicatesCheck, "Chk_RemoveNonDuplicateFromList")
        Me.RemoveNonDuplicatesCheck.Name = "Chk_RemoveNonDuplicateFromList"
        Me.RemoveNonDuplicatesCheck.UseVisualStyleBackColor = True
        '
        'DeleteEmptyFoldersCheck
        '
        resources.ApplyResources(Me.DeleteEmptyFoldersCheck, "Chk_DeleteEmptyFolders")
        Me.DeleteEmptyFoldersCheck.Name = "Chk_DeleteEmptyFolders"
        Me.DeleteEmptyFoldersCheck.UseVisualStyleBackColor = True
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.DeleteTabPage)
        Me.MainTabControl.Controls.Add(Me.RenameTabPage)
        Me.MainTabControl.Controls.Add(Me.BackupTabPage)
        resources.ApplyResources(Me.MainTabControl, "TabControl1")
        Me.MainTabControl.Name = "TabControl1"
        Me.MainTabControl.SelectedIndex = 0
        '
        'DeleteTabPage
        '
        Me.DeleteTabPage.Controls.Add(Me.DeleteModeGroup)
        resources.ApplyResources(Me.DeleteTabPage, "Page_Delete")
        Me.DeleteTabPage.Name = "Page_Delete"
        Me.DeleteTabPage.UseVisualStyleBackColor = True
        '
        'DeleteModeGroup
        '
        Me.DeleteModeGroup.BackColor = System.Drawing.Color.Transparent
        Me.DeleteModeGroup.Controls.Add(Me.DeleteOkButton)
        Me.DeleteModeGroup.Controls.Add(Me.PermanentDeleteRadio)
        Me.DeleteModeGroup.Controls.Add(Me.RecycleBinRadio)
        resources.ApplyResources(Me.DeleteModeGroup, "GroupBox1")
        Me.DeleteModeGroup.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DeleteModeGroup.Name = "GroupBox1"
        Me.DeleteModeGroup.TabStop = False
        '
        'DeleteOkButton
        '
        resources.ApplyResources(Me.DeleteOkButton, "Btn_OK_Delete")
        Me.DeleteOkButton.ForeColor = System.Drawing.Color.Black
        Me.DeleteOkButton.Name = "Btn_OK_Delete"
        Me.DeleteOkButton.UseVisualStyleBackColor = True
        '
        'PermanentDeleteRadio
        '
        resources.ApplyResources(Me.PermanentDeleteRadio, "Rb_PermenantDelete")
        Me.PermanentDeleteRadio.ForeColor = System.Drawing.Color.Black
        Me.PermanentDeleteRadio.Name = "Rb_PermenantDelete"
        Me.PermanentDeleteRadio.TabStop = True
        Me.PermanentDeleteRadio.UseVisualStyleBackColor = True
        '
        'RecycleBinRadio
        '
        resources.ApplyResources(Me.RecycleBinRadio, "Rb_ToRecycleBin")
        Me.RecycleBinRadio.Checked = True
        Me.RecycleBinRadio.ForeColor = System.Drawing.Color.Black
        Me.RecycleBinRadio.Name = "Rb_ToRecycleBin"
        Me.RecycleBinRadio.TabStop = True
        Me.RecycleBinRadio.UseVisualStyleBackColor = True
        '
        'RenameTabPage
        '
        Me.RenameTabPage.Controls.Add(Me.PrefixSuffixGroup)
        resources.ApplyResources(Me.RenameTabPage, "TabPage2")
        Me.RenameTabPage.Name = "TabPage2"
        Me.RenameTabPage.UseVisualStyleBackColor = True
        '
        'PrefixSuffixGroup
        '
        Me.PrefixSuffixGroup.Controls.Add(Me.RenameFilesButton)
        Me.PrefixSuffixGroup.Controls.Add(Me.PrefixBox)
        Me.PrefixSuffixGroup.Controls.Add(Me.SuffixBox)
        Me.PrefixSuffixGroup.Controls.Add(Me.PrefixLabel)
        Me.PrefixSuffixGroup.Controls.Add(Me.SuffixLabel)
        resources.ApplyResources(Me.PrefixSuffixGroup, "GroupBox3")
        Me.PrefixSuffixGroup.Name = "GroupBox3"
        Me.PrefixSuffixGroup.TabStop = False
        '
        'RenameFilesButton
        '
        resources.ApplyResources(Me.RenameFilesButton, "Btn_RenameFiles")
        Me.RenameFilesButton.Name = "Btn_RenameFiles"
        Me.RenameFilesButton.UseVisualStyleBackColor = True
        '
        'PrefixBox
        '
        resources.ApplyResources(Me.PrefixBox, "Txt_Prefix")
        Me.PrefixBox.Name = "Txt_Prefix"
        '
        'SuffixBox
        '
        resources.ApplyResources(Me.SuffixBox, "Txt_Suffix")
        Me.SuffixBox.Name = "Txt_Suffix"
        '
        'PrefixLabel
        '
        resources.ApplyResources(Me.PrefixLabel, "Label4")
        Me.PrefixLabel.Name = "Label4"
        '
        'SuffixLabel
        '
        resources.ApplyResources(Me.SuffixLabel, "Label5")
        Me.SuffixLabel.Name = "Label5"
        '
        'BackupTabPage
        '
        Me.BackupTabPage.Controls.Add(Me.BackupFolderGroup)
        resources.ApplyResources(Me.BackupTabPage, "TabPage1")
        Me.BackupTabPage.Name = "TabPage1"
        Me.BackupTabPage.UseVisualStyleBackColor = True
        '
        'BackupFolderGroup
        '
        Me.BackupFolderGroup.Controls.Add(Me.MoveButton)
        Me.BackupFolderGroup.Controls.Add(Me.CopyButton)
        Me.BackupFolderGroup.Controls.Add(Me.BackupFolderLabel)
        Me.BackupFolderGroup.Controls.Add(Me.BackupFolderBox)
        Me.BackupFolderGroup.Controls.Add(Me.MaintainFolderStructureCheck)
        Me.BackupFolderGroup.Controls.Add(Me.BrowseButton)
        resources.ApplyResources(Me.BackupFolderGroup, "GroupBox4")
        Me.BackupFolderGroup.Name = "GroupBox4"
        Me.BackupFolderGroup.TabStop = False
        '
        'MoveButton
        '
        resources.ApplyResources(Me.MoveButton, "Btn_Move")
        Me.MoveButton.Name = "Btn_Move"
        Me.MoveButton.UseVisualStyleBackColor = True
        '
        'CopyButton
        '
        resources.ApplyResources(Me.CopyButton, "Btn_Copy")
        Me.CopyButton.Name = "Btn_Copy"
        Me.CopyButton.UseVisualStyleBackColor = True
        '
        'BackupFolderLabel
        '
        resources.ApplyResources(Me.BackupFolderLabel, "Label6")
        Me.BackupFolderLabel.Name = "Label6"
        '
        'BackupFolderBox
        '
        resources.ApplyResources(Me.BackupFolderBox, "Txt_BackupFolder")
        Me.BackupFolderBox.Name = "Txt_BackupFolder"
        '
        'MaintainFolderStructureCheck
        '
        resources.ApplyResources(Me.MaintainFolderStructureCheck, "Chk_MaintainFoldersStructur")
        Me.MaintainFolderStructureCheck.Name = "Chk_MaintainFoldersStructur"
        Me.MaintainFolderStructureCheck.UseVisualStyleBackColor = True
        '
        'BrowseButton
        '
        resources.ApplyResources(Me.BrowseButton, "Btn_Browes")
        Me.BrowseButton.Name = "Btn_Browes"
        Me.BrowseButton.UseVisualStyleBackColor = True
        '
        'InfoPanel
        '
        Me.InfoPanel.BackColor = System.Drawing.Color.Transparent
        Me.InfoPanel.Controls.Add(Me.FilesInfoLabel)
        resources.ApplyResources(Me.InfoPanel, "Panel1")
        Me.InfoPanel.Name = "Panel1"
        '
        'FilesInfoLabel
        '
        resources.ApplyResources(Me.FilesInfoLabel, "Txt_FikesInfo")
        Me.FilesInfoLabel.ForeColor = System.Drawing.Color.DarkRed
        Me.FilesInfoLabel.Name = "Txt_FikesInfo"
        '
        'Frm_ActionCenter
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.ContentPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_ActionCenter"
        Me.ContentPanel.ResumeLayout(False)
        Me.OptionsGroup.ResumeLayout(False)
        Me.OptionsGroup.PerformLayout()
        Me.MainTabControl.ResumeLayout(False)
        Me.DeleteTabPage.ResumeLayout(False)
        Me.DeleteModeGroup.ResumeLayout(False)
        Me.DeleteModeGroup.PerformLayout()
        Me.RenameTabPage.ResumeLayout(False)
        Me.PrefixSuffixGroup.ResumeLayout(False)
        Me.PrefixSuffixGroup.PerformLayout()
        Me.BackupTabPage.ResumeLayout(False)
        Me.BackupFolderGroup.ResumeLayout(False)
        Me.BackupFolderGroup.PerformLayout()
        Me.InfoPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BackupFolderGroup As System.Windows.Forms.GroupBox
    Friend WithEvents BackupFolderLabel As System.Windows.Forms.Label
    Friend WithEvents BackupFolderBox As System.Windows.Forms.TextBox
    Friend WithEvents MaintainFolderStructureCheck As System.Windows.Forms.CheckBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents PrefixSuffixGroup As System.Windows.Forms.GroupBox
    Friend WithEvents PrefixBox As System.Windows.Forms.TextBox
    Friend WithEvents SuffixBox As System.Windows.Forms.TextBox
    Friend WithEvents PrefixLabel As System.Windows.Forms.Label
    Friend WithEvents SuffixLabel As System.Windows.Forms.Label
    Friend WithEvents DeleteModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RenameFilesButton As System.Windows.Forms.Button
    Friend WithEvents DeleteOkButton As System.Windows.Forms.Button
    Friend WithEvents PermanentDeleteRadio As System.Windows.Forms.RadioButton
    Friend WithEvents RecycleBinRadio As System.Windows.Forms.RadioButton
    Friend WithEvents MoveButton As System.Windows.Forms.Button
    Friend WithEvents CopyButton As System.Windows.Forms.Button
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents RemoveNonDuplicatesCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DeleteEmptyFoldersCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents DeleteTabPage As System.Windows.Forms.TabPage
    Friend WithEvents RenameTabPage As System.Windows.Forms.TabPage
    Friend WithEvents BackupTabPage As System.Windows.Forms.TabPage
    Friend WithEvents InfoPanel As System.Windows.Forms.Panel
    Friend WithEvents ContentPanel As GradientBorderPanel
    Private WithEvents FilesInfoLabel As System.Windows.Forms.Label
    Friend WithEvents ActionProgressBar As System.Windows.Forms.ProgressBar
End Class
