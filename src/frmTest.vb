''' <summary>
''' Runs the same quiz with QMax set to MaxOrderCnt, retitled.
''' </summary>
Public Class frmTest
    Inherits frmRehearsal

    Public Sub New()
        QMax = MaxOrderCnt  '全出題数
        Me.Text = "検定"
    End Sub

End Class
