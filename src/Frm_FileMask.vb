Partial Public Class Frm_FileMask

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
