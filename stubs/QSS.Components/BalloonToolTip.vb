' Stand-in for the QSS BalloonToolTip, which can't be had here: a ToolTip shown as a balloon.
Public Class BalloonToolTip
    Inherits System.Windows.Forms.ToolTip

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        MyBase.New(container)
        IsBalloon = True
    End Sub
End Class
