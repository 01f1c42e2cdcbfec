<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class Frm_FileMask
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_FileMask))
        Me.Lb_FileMask = New System.Windows.Forms.ListBox
        Me.Btn_Add = New System.Windows.Forms.Button
        Me.Btn_Remove = New System.Windows.Forms.Button
        Me.Btn_Move = New System.Windows.Forms.Button
        Me.Btn_OK = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Lb_FileMask
        '
        resources.ApplyResources(Me.Lb_FileMask, "Lb_FileMask")
        Me.Lb_FileMask.FormattingEnabled = True
        Me.Lb_FileMask.Name = "Lb_FileMask"
        '
        'Btn_Add
        '
        resources.ApplyResources(Me.Btn_Add, "Btn_Add")
        Me.Btn_Add.Name = "Btn_Add"
        Me.Btn_Add.UseVisualStyleBackColor = True
        '
        'Btn_Remove
        '
        resources.ApplyResources(Me.Btn_Remove, "Btn_Remove")
        Me.Btn_Remove.Name = "Btn_Remove"
        Me.Btn_Remove.UseVisualStyleBackColor = True
        '
        'Btn_Move
        '
        resources.ApplyResources(Me.Btn_Move, "Btn_Move")
        Me.Btn_Move.Name = "Btn_Move"
        Me.Btn_Move.UseVisualStyleBackColor = True
        '
        'Btn_OK
        '
        resources.ApplyResources(Me.Btn_OK, "Btn_OK")
        Me.Btn_OK.Name = "Btn_OK"
        Me.Btn_OK.UseVisualStyleBackColor = True
        '
        'Frm_FileMask
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Btn_OK)
        Me.Controls.Add(Me.Btn_Move)
        Me.Controls.Add(Me.Btn_Remove)
        Me.Controls.Add(Me.Btn_Add)
        Me.Controls.Add(Me.Lb_FileMask)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_FileMask"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Lb_FileMask As System.Windows.Forms.ListBox
    Public WithEvents Btn_Add As System.Windows.Forms.Button
    Public WithEvents Btn_Remove As System.Windows.Forms.Button
    Public WithEvents Btn_Move As System.Windows.Forms.Button
    Public WithEvents Btn_OK As System.Windows.Forms.Button
End Class
