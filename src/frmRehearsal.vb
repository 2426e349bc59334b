''' <summary>
''' Runs a reading quiz: on load it resets the shared counters and draws QMax distinct question
''' indices, then shows one kanji at a time. Each nonblank answer is scored against Kana, the
''' question counter advances and the next question is shown, until the QMax-th answer ends the
''' round with a score line and disabled input.
''' </summary>
Public Class frmRehearsal

    ''' <summary>
    ''' Protected so a derived constructor can replace it before Load draws the questions.
    ''' </summary>
    Protected QMax As Integer = MaxOrder    '出題数

    Private Sub frmRehearsal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Tcnt = 0
        CorrectCnt = 0
        Otetsuki = 0
        ' Fresh all-False flags each load; the redraw loop below ends only if QMax is no larger
        ' than KanjiTbl.Length.
        ReDim OrderTbl(KanjiTbl.Length - 1)
        '出題する漢字を重複なしで選ぶ
        For i As Integer = 0 To QMax - 1
            Do
                Tno = oRand.Next(KanjiTbl.Length)
            Loop While OrderTbl(Tno)
            OrderTbl(Tno) = True
            OrderNo1(i) = Tno
        Next
        Question()
    End Sub

    '問題を表示する
    Private Sub Question()
        Tno = OrderNo1(Tcnt)
        Kanji = KanjiTbl(Tno)
        Kana = KanaTbl(Tno)
        lblNo.Text = "第" & (Tcnt + 1) & "問"
        lblKanji.Text = Kanji
        txtKana.Text = ""
        txtKana.Select()
    End Sub

    Private Sub btnA_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnA.Click
        Dim ans As String = txtKana.Text.Trim()
        ' A blank answer neither scores nor advances.
        If ans = "" Then
            lblMsg.Text = "読みをひらがなで入力してください"
            txtKana.Select()
            Exit Sub
        End If
        If ans = Kana Then
            CorrectCnt += 1
            lblMsg.Text = "○ "
        Else
            Otetsuki += 1
            lblMsg.Text = "× "
        End If
        lblMsg.Text &= Kanji & "（" & Kana & "）"
        Tcnt += 1
        If Tcnt < QMax Then
            Question()
        Else
            '採点結果
            lblMsg.Text &= vbCrLf & QMax & "問中 " & CorrectCnt & "問正解　お手つき " & Otetsuki & "回"
            btnA.Enabled = False
            txtKana.Enabled = False
        End If
    End Sub

    Private Sub btnB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnB.Click
        Me.Close()
    End Sub

End Class
