''' <summary>
''' Holds back a control's layout and painting while many of its children change.
''' </summary>
Friend NotInheritable Class DrawingSuspender
    Public Shared Sub SuspendDrawing(ByVal target As Control)
        target.SuspendLayout()
    End Sub

    Public Shared Sub ResumeDrawing(ByVal target As Control)
        target.ResumeLayout(True)
        target.Invalidate(True)
    End Sub
End Class
