Partial Class Frm_DupFinder
    Inherits System.Windows.Forms.Form

    Friend WithEvents ClearMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HeaderLabelOne As System.Windows.Forms.Label
    Friend WithEvents FileSizeToCombo As System.Windows.Forms.ComboBox
    Friend WithEvents FileSizeFromNumeric As System.Windows.Forms.NumericUpDown
    Friend WithEvents DateLabelFour As System.Windows.Forms.Label
    Friend WithEvents ImageFilesRadio As System.Windows.Forms.RadioButton
    Friend WithEvents NewProjectButton As System.Windows.Forms.Button
    Friend WithEvents OriginalFilesLabel As System.Windows.Forms.Label
    Friend WithEvents ResultCaptionFive As System.Windows.Forms.Label
    Friend WithEvents ResultCaptionSix As System.Windows.Forms.Label

End Class
