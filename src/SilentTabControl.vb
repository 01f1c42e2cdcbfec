' Tab control that answers message &H1328 itself with result 1 at run time and swallows any error
' from message handling.
Imports System.Windows.Forms

NotInheritable Class SilentTabControl
    Inherits TabControl
    Protected Overrides Sub WndProc(ByRef m As System.Windows.Forms.Message)
        Try
            If m.Msg = &H1328 AndAlso Not Me.DesignMode Then
                m.Result = CType(1, IntPtr)
            Else
                MyBase.WndProc(m)
            End If
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub
End Class
