Namespace My
Partial Friend Class MyApplication

    Protected Overrides Sub OnCreateMainForm()
        ' Assigns the default frmKanken instance, which the application framework shows at
        ' startup.
        Me.MainForm = Global.漢検3級読み.frmKanken
    End Sub

End Class
End Namespace
