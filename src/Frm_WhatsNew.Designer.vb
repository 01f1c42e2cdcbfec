<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_WhatsNew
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_WhatsNew))
        Me.Txt_WhatsNew = New System.Windows.Forms.RichTextBox()
        Me.Btn_DownloadNew = New System.Windows.Forms.Button()
        Me.Lbl_NewVersion = New System.Windows.Forms.Label()
        Me.Btn_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Txt_WhatsNew
        '
        resources.ApplyResources(Me.Txt_WhatsNew, "Txt_WhatsNew")
        Me.Txt_WhatsNew.Name = "Txt_WhatsNew"
        Me.Txt_WhatsNew.ReadOnly = True
        '
        'Btn_DownloadNew
        '
        resources.ApplyResources(Me.Btn_DownloadNew, "Btn_DownloadNew")
        Me.Btn_DownloadNew.Name = "Btn_DownloadNew"
        Me.Btn_DownloadNew.UseVisualStyleBackColor = True
        '
        'Lbl_NewVersion
        '
        resources.ApplyResources(Me.Lbl_NewVersion, "Lbl_NewVersion")
        Me.Lbl_NewVersion.Name = "Lbl_NewVersion"
        '
        'Btn_Close
        '
        resources.ApplyResources(Me.Btn_Close, "Btn_Close")
        Me.Btn_Close.Name = "Btn_Close"
        Me.Btn_Close.UseVisualStyleBackColor = True
        '
        'Frm_WhatsNew
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ControlBox = False
        Me.Controls.Add(Me.Btn_Close)
        Me.Controls.Add(Me.Lbl_NewVersion)
        Me.Controls.Add(Me.Btn_DownloadNew)
        Me.Controls.Add(Me.Txt_WhatsNew)
        Me.Name = "Frm_WhatsNew"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Txt_WhatsNew As System.Windows.Forms.RichTextBox
    Friend WithEvents Btn_DownloadNew As System.Windows.Forms.Button
    Friend WithEvents Lbl_NewVersion As System.Windows.Forms.Label
    Friend WithEvents Btn_Close As System.Windows.Forms.Button
End Class
