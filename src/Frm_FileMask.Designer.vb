<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_FileMask
    Inherits System.Windows.Forms.Form

    'Form-Objekt überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_FileMask))
        Me.LstFileMask = New System.Windows.Forms.CheckedListBox()
        Me.BtnAddMask = New System.Windows.Forms.Button()
        Me.BtnEditMask = New System.Windows.Forms.Button()
        Me.BtnDeleteMask = New System.Windows.Forms.Button()
        Me.BtnRestoreDefaultMasks = New System.Windows.Forms.Button()
        Me.BtnOkMask = New System.Windows.Forms.Button()
        Me.ButtonPanel = New GradientBorderPanel()
        Me.ButtonPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'LstFileMask
        '
        resources.ApplyResources(Me.LstFileMask, "Lst_FileMask")
        Me.LstFileMask.FormattingEnabled = True
        Me.LstFileMask.Name = "Lst_FileMask"
        '
        'BtnAddMask
        '
        resources.ApplyResources(Me.BtnAddMask, "Btn_AddMask")
        Me.BtnAddMask.Name = "Btn_AddMask"
        Me.BtnAddMask.UseVisualStyleBackColor = True
        '
        'BtnEditMask
        '
        resources.ApplyResources(Me.BtnEditMask, "Btn_EditMask")
        Me.BtnEditMask.Name = "Btn_EditMask"
        Me.BtnEditMask.UseVisualStyleBackColor = True
        '
        'BtnDeleteMask
        '
        resources.ApplyResources(Me.BtnDeleteMask, "Btn_DeleteMask")
        Me.BtnDeleteMask.Name = "Btn_DeleteMask"
        Me.BtnDeleteMask.UseVisualStyleBackColor = True
        '
        'BtnRestoreDefaultMasks
        '
        resources.ApplyResources(Me.BtnRestoreDefaultMasks, "Btn_RestoreDefaultMasks")
        Me.BtnRestoreDefaultMasks.Name = "Btn_RestoreDefaultMasks"
        Me.BtnRestoreDefaultMasks.UseVisualStyleBackColor = True
        '
        'BtnOkMask
        '
        resources.ApplyResources(Me.BtnOkMask, "Btn_OkMask")
        Me.BtnOkMask.Name = "Btn_OkMask"
        Me.BtnOkMask.UseVisualStyleBackColor = True
        '
        'ButtonPanel
        '
        Me.ButtonPanel.BackColor = System.Drawing.Color.Gray
        Me.ButtonPanel.Controls.Add(Me.LstFileMask)
        Me.ButtonPanel.Controls.Add(Me.BtnAddMask)
        Me.ButtonPanel.Controls.Add(Me.BtnEditMask)
        Me.ButtonPanel.Controls.Add(Me.BtnDeleteMask)
        Me.ButtonPanel.Controls.Add(Me.BtnRestoreDefaultMasks)
        Me.ButtonPanel.Controls.Add(Me.BtnOkMask)
        resources.ApplyResources(Me.ButtonPanel, "CustomPanel1")
        Me.ButtonPanel.ColorHeader = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ButtonPanel.ColorHeaderBackground = System.Drawing.Color.WhiteSmoke
        Me.ButtonPanel.HeaderBackgroundImage = Nothing
        Me.ButtonPanel.ImageLocation = New System.Drawing.Point(4, 4)
        Me.ButtonPanel.Name = "CustomPanel1"
        Me.ButtonPanel.GradientMode = 1
        Me.ButtonPanel.ShadowSize = 0
        '
        'Frm_FileMask
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.ButtonPanel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Frm_FileMask"
        Me.ButtonPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LstFileMask As System.Windows.Forms.CheckedListBox
    Friend WithEvents BtnAddMask As System.Windows.Forms.Button
    Friend WithEvents BtnEditMask As System.Windows.Forms.Button
    Friend WithEvents BtnDeleteMask As System.Windows.Forms.Button
    Friend WithEvents BtnRestoreDefaultMasks As System.Windows.Forms.Button
    Friend WithEvents BtnOkMask As System.Windows.Forms.Button
    Friend WithEvents ButtonPanel As GradientBorderPanel
End Class
