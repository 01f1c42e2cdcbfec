<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pm_FileMask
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Lbl_MaskName = New System.Windows.Forms.Label()
        Me.Txt_MaskName = New System.Windows.Forms.TextBox()
        Me.Lbl_MaskExt = New System.Windows.Forms.Label()
        Me.Txt_MaskExt = New System.Windows.Forms.TextBox()
        Me.Btn_Ok = New System.Windows.Forms.Button()
        Me.Btn_Cancel = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Lbl_MaskName
        '
        Me.Lbl_MaskName.AutoSize = True
        Me.Lbl_MaskName.Location = New System.Drawing.Point(12, 15)
        Me.Lbl_MaskName.Name = "Lbl_MaskName"
        Me.Lbl_MaskName.Text = "Name:"
        '
        'Txt_MaskName
        '
        Me.Txt_MaskName.Location = New System.Drawing.Point(90, 12)
        Me.Txt_MaskName.Name = "Txt_MaskName"
        Me.Txt_MaskName.Size = New System.Drawing.Size(280, 20)
        Me.Txt_MaskName.TabIndex = 0
        '
        'Lbl_MaskExt
        '
        Me.Lbl_MaskExt.AutoSize = True
        Me.Lbl_MaskExt.Location = New System.Drawing.Point(12, 45)
        Me.Lbl_MaskExt.Name = "Lbl_MaskExt"
        Me.Lbl_MaskExt.Text = "Extensions:"
        '
        'Txt_MaskExt
        '
        Me.Txt_MaskExt.Location = New System.Drawing.Point(90, 42)
        Me.Txt_MaskExt.Name = "Txt_MaskExt"
        Me.Txt_MaskExt.Size = New System.Drawing.Size(280, 20)
        Me.Txt_MaskExt.TabIndex = 1
        '
        'Btn_Ok
        '
        Me.Btn_Ok.Location = New System.Drawing.Point(214, 76)
        Me.Btn_Ok.Name = "Btn_Ok"
        Me.Btn_Ok.Size = New System.Drawing.Size(75, 25)
        Me.Btn_Ok.TabIndex = 2
        Me.Btn_Ok.Text = "OK"
        Me.Btn_Ok.UseVisualStyleBackColor = True
        '
        'Btn_Cancel
        '
        Me.Btn_Cancel.Location = New System.Drawing.Point(295, 76)
        Me.Btn_Cancel.Name = "Btn_Cancel"
        Me.Btn_Cancel.Size = New System.Drawing.Size(75, 25)
        Me.Btn_Cancel.TabIndex = 3
        Me.Btn_Cancel.Text = "Cancel"
        Me.Btn_Cancel.UseVisualStyleBackColor = True
        '
        'Pm_FileMask
        '
        Me.AcceptButton = Me.Btn_Ok
        Me.CancelButton = Me.Btn_Cancel
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 113)
        Me.Controls.Add(Me.Lbl_MaskName)
        Me.Controls.Add(Me.Txt_MaskName)
        Me.Controls.Add(Me.Lbl_MaskExt)
        Me.Controls.Add(Me.Txt_MaskExt)
        Me.Controls.Add(Me.Btn_Ok)
        Me.Controls.Add(Me.Btn_Cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Pm_FileMask"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "File mask"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_MaskName As System.Windows.Forms.Label
    Friend WithEvents Txt_MaskName As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_MaskExt As System.Windows.Forms.Label
    Friend WithEvents Txt_MaskExt As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Ok As System.Windows.Forms.Button
    Friend WithEvents Btn_Cancel As System.Windows.Forms.Button
End Class
