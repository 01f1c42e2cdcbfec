Public NotInheritable Class DoubleBufferedTablePanel
    Inherits System.Windows.Forms.TableLayoutPanel

    Public Sub New()
        MyBase.New()
        ' Set the value of the double-buffering style bits to true.
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
    End Sub

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New()

        'Required for Windows.Forms Class Composition Designer support
        container.Add(Me)
        Me.SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint, True)
    End Sub
End Class
