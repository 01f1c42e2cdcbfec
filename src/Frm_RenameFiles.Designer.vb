<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_RenameFiles
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_RenameFiles))
        Me.Txt_Prefix = New System.Windows.Forms.TextBox()
        Me.Txt_Suffix = New System.Windows.Forms.TextBox()
        Me.Btn_CancelRename = New System.Windows.Forms.Button()
        Me.Btn_OK_Rename = New System.Windows.Forms.Button()
        Me.PrefixLabel = New System.Windows.Forms.Label()
        Me.SuffixLabel = New System.Windows.Forms.Label()
        Me.Txt_ConfirmMessage = New System.Windows.Forms.TextBox()
        Me.QuestionPicture = New System.Windows.Forms.PictureBox()
        CType(Me.QuestionPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Txt_Prefix
        '
        resources.ApplyResources(Me.Txt_Prefix, "Txt_Prefix")
        Me.Txt_Prefix.Name = "Txt_Prefix"
        '
        'Txt_Suffix
        '
        resources.ApplyResources(Me.Txt_Suffix, "Txt_Suffix")
        Me.Txt_Suffix.Name = "Txt_Suffix"
        '
        'Btn_CancelRename
        '
        resources.ApplyResources(Me.Btn_CancelRename, "Btn_CancelRename")
        Me.Btn_CancelRename.Name = "Btn_CancelRename"
        Me.Btn_CancelRename.UseVisualStyleBackColor = True
        '
        'Btn_OK_Rename
        '
        resources.ApplyResources(Me.Btn_OK_Rename, "Btn_OK_Rename")
        Me.Btn_OK_Rename.Name = "Btn_OK_Rename"
        Me.Btn_OK_Rename.UseVisualStyleBackColor = True
        '
        'PrefixLabel
        '
        resources.ApplyResources(Me.PrefixLabel, "Label1")
        Me.PrefixLabel.Name = "Label1"
        '
        'SuffixLabel
        '
        resources.ApplyResources(Me.SuffixLabel, "Label2")
        Me.SuffixLabel.Name = "Label2"
        '
        'Txt_ConfirmMessage
        '
        Me.Txt_ConfirmMessage.BackColor = System.Drawing.SystemColors.Control
        Me.Txt_ConfirmMessage.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.Txt_ConfirmMessage, "Txt_ConfirmMessage")
        Me.Txt_ConfirmMessage.ForeColor = System.Drawing.Color.Red
        Me.Txt_ConfirmMessage.Name = "Txt_ConfirmMessage"
        Me.Txt_ConfirmMessage.ReadOnly = True
        '
        'QuestionPicture
        '
        resources.ApplyResources(Me.QuestionPicture, "PictureBox1")
        Me.QuestionPicture.Name = "PictureBox1"
        Me.QuestionPicture.TabStop = False
        '
        'Frm_RenameFiles
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.QuestionPicture)
        Me.Controls.Add(Me.Txt_ConfirmMessage)
        Me.Controls.Add(Me.SuffixLabel)
        Me.Controls.Add(Me.PrefixLabel)
        Me.Controls.Add(Me.Btn_CancelRename)
        Me.Controls.Add(Me.Btn_OK_Rename)
        Me.Controls.Add(Me.Txt_Suffix)
        Me.Controls.Add(Me.Txt_Prefix)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Frm_RenameFiles"
        CType(Me.QuestionPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Txt_Prefix As System.Windows.Forms.TextBox
    Friend WithEvents Txt_Suffix As System.Windows.Forms.TextBox
    Friend WithEvents Btn_CancelRename As System.Windows.Forms.Button
    Friend WithEvents Btn_OK_Rename As System.Windows.Forms.Button
    Friend WithEvents PrefixLabel As System.Windows.Forms.Label
    Friend WithEvents SuffixLabel As System.Windows.Forms.Label
    Friend WithEvents Txt_ConfirmMessage As System.Windows.Forms.TextBox
    Friend WithEvents QuestionPicture As System.Windows.Forms.PictureBox
End Class
