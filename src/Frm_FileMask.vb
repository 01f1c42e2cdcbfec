Public Class Frm_FileMask

End Class
