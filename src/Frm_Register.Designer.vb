<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Register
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
        Me.Lbl_MachineKey = New System.Windows.Forms.Label()
        Me.Txt_MachineKey = New System.Windows.Forms.TextBox()
        Me.Lbl_License = New System.Windows.Forms.Label()
        Me.Txt_License = New System.Windows.Forms.TextBox()
        Me.Btn_Register = New System.Windows.Forms.Button()
        Me.Btn_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Lbl_MachineKey
        '
        Me.Lbl_MachineKey.AutoSize = True
        Me.Lbl_MachineKey.Location = New System.Drawing.Point(12, 12)
        Me.Lbl_MachineKey.Name = "Lbl_MachineKey"
        Me.Lbl_MachineKey.Text = "Machine key (give it with your order):"
        '
        'Txt_MachineKey
        '
        Me.Txt_MachineKey.Location = New System.Drawing.Point(12, 30)
        Me.Txt_MachineKey.Name = "Txt_MachineKey"
        Me.Txt_MachineKey.ReadOnly = True
        Me.Txt_MachineKey.Size = New System.Drawing.Size(410, 20)
        Me.Txt_MachineKey.TabIndex = 0
        '
        'Lbl_License
        '
        Me.Lbl_License.AutoSize = True
        Me.Lbl_License.Location = New System.Drawing.Point(12, 62)
        Me.Lbl_License.Name = "Lbl_License"
        Me.Lbl_License.Text = "Licence:"
        '
        'Txt_License
        '
        Me.Txt_License.Location = New System.Drawing.Point(12, 80)
        Me.Txt_License.Multiline = True
        Me.Txt_License.Name = "Txt_License"
        Me.Txt_License.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Txt_License.Size = New System.Drawing.Size(410, 120)
        Me.Txt_License.TabIndex = 1
        '
        'Btn_Register
        '
        Me.Btn_Register.Location = New System.Drawing.Point(266, 210)
        Me.Btn_Register.Name = "Btn_Register"
        Me.Btn_Register.Size = New System.Drawing.Size(75, 25)
        Me.Btn_Register.TabIndex = 2
        Me.Btn_Register.Text = "Register"
        Me.Btn_Register.UseVisualStyleBackColor = True
        '
        'Btn_Close
        '
        Me.Btn_Close.Location = New System.Drawing.Point(347, 210)
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.Size = New System.Drawing.Size(75, 25)
        Me.Btn_Close.TabIndex = 3
        Me.Btn_Close.Text = "Close"
        Me.Btn_Close.UseVisualStyleBackColor = True
        '
        'Frm_Register
        '
        Me.CancelButton = Me.Btn_Close
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(434, 247)
        Me.Controls.Add(Me.Lbl_MachineKey)
        Me.Controls.Add(Me.Txt_MachineKey)
        Me.Controls.Add(Me.Lbl_License)
        Me.Controls.Add(Me.Txt_License)
        Me.Controls.Add(Me.Btn_Register)
        Me.Controls.Add(Me.Btn_Close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Register"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Register"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Lbl_MachineKey As System.Windows.Forms.Label
    Friend WithEvents Txt_MachineKey As System.Windows.Forms.TextBox
    Friend WithEvents Lbl_License As System.Windows.Forms.Label
    Friend WithEvents Txt_License As System.Windows.Forms.TextBox
    Friend WithEvents Btn_Register As System.Windows.Forms.Button
    Friend WithEvents Btn_Close As System.Windows.Forms.Button
End Class
