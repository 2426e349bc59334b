''' <summary>
''' Drives the quiz forms through their buttons and checks the shared counters: Answer clicks once
''' with an empty box, then gives count answers, all correct except the one at index wrong, and
''' expects the round to close. The facts cover the main window's icon, a scored rehearsal, and a
''' full test run after a rehearsal.
''' </summary>
Public Class FormsTests

    'フォームを表示し、空欄で一度押してから、wrong 番目以外は Kana どおりに(前後に空白を付けて)答える
    Private Sub Answer(ByVal f As frmRehearsal, ByVal count As Integer, Optional ByVal wrong As Integer = -1)
        f.Show()
        f.txtKana.Text = ""
        f.btnA.PerformClick()
        Assert.Equal(0, Tcnt)
        For i As Integer = 0 To count - 1
            ' The spaces around Kana check that btnA trims the answer; Question has already set
            ' Kana to the current reading.
            f.txtKana.Text = If(i = wrong, "あ", " " & Kana & " ")
            f.btnA.PerformClick()
        Next
        Assert.Equal(count, Tcnt)
        Assert.False(f.btnA.Enabled)
        Assert.False(f.txtKana.Enabled)
    End Sub

    <Fact>
    Public Sub MainWindowShowsWithIcon()
        Using f As New frmKanken
            f.Show()
            Assert.True(f.Visible)
            Assert.Equal(16, f.Icon.Width)
            Assert.True(f.Icon.ToBitmap().GetPixel(8, 8).A = 0)
        End Using
    End Sub

    <Fact>
    Public Sub RehearsalRoundCountsAndScores()
        Using f As New frmRehearsal
            Answer(f, 7, 2)
            Assert.Equal(6, CorrectCnt)
            Assert.Equal(1, Otetsuki)
            Assert.EndsWith("7問中 6問正解　お手つき 1回", f.lblMsg.Text)
        End Using
    End Sub

    <Fact>
    Public Sub TestStartsFromZeroWithDistinctQuestions()
        Using r As New frmRehearsal
            ' A prior round with one miss shows that frmTest's Load resets the counters before its
            ' own round.
            Answer(r, 7, 0)
        End Using
        Using f As New frmTest
            Answer(f, 49)
            Assert.Equal("検定", f.Text)
            Assert.Equal(49, CorrectCnt)
            Assert.Equal(0, Otetsuki)
            Assert.Equal(49, OrderNo1.Take(49).Distinct().Count())
            Assert.EndsWith("49問中 49問正解　お手つき 0回", f.lblMsg.Text)
        End Using
    End Sub

End Class
