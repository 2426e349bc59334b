''' <summary>
''' Menu form: one button stops the program, and two others show frmRehearsal or frmTest modally,
''' then close it.
''' </summary>
Public Class frmKanken

    ''' <summary>
    ''' End stops the whole program at once, not just this form.
    ''' </summary>
    Private Sub btnC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnC.Click
        End
    End Sub

    Private Sub btnR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnR.Click
        frmRehearsal.ShowDialog()
        frmRehearsal.Close()
    End Sub

    Private Sub btnT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnT.Click
        frmTest.ShowDialog()
        frmTest.Close()
    End Sub

End Class
