''' <summary>
''' Checks the two answer-key views reached after a paper is scored: LatestPaperKey from the score
''' card, and Form34 from home, which lists the finished papers. Each test starts from
''' ScoreTheExam's fixed answers, so the RIGHT, WRONG and Not attempted results and the review
''' remarks follow from them. Button4 opens a key, and Button7 steps back one question.
''' </summary>
Public Class KeyTests
    Inherits FormTest

    <Fact>
    Public Sub KeyOfThePaperJustFinishedShowsEachQuestionsResult()
        ScoreTheExam()
        Forms.Form19.Button3.PerformClick()
        Dim key = Forms.LatestPaperKey
        Assert.True(key.Visible)
        Assert.True(key.Panel11.Visible)
        key.Button4.PerformClick()
        Assert.True(key.Label1.Visible)
        ' The key fills in only after a delay: Label1 shows at once, and Panel11 is hidden once
        ' Pump has let that finish.
        Pump(3)
        Assert.False(key.Panel11.Visible)
        Assert.Equal("1", key.lblQnNo.Text)
        Assert.Equal("Option A", key.TextBox1.Text)
        Assert.Equal("Option A", key.Label35.Text)
        Assert.Equal("RIGHT", key.lblAnsStatus.Text)
        key.Button1.PerformClick()
        key.Button1.PerformClick()
        Assert.Equal("3", key.lblQnNo.Text)
        Assert.Equal("Option C", key.TextBox1.Text)
        Assert.Equal("WRONG", key.lblAnsStatus.Text)
        key.Button1.PerformClick()
        Assert.Equal(" Not attempted", key.Label35.Text)
        Assert.Equal("Not attempted", key.lblAnsStatus.Text)
        ' Question 4 was marked in the exam but never answered, so it gets the
        ' marked-but-unanswered remark. Stepping back to question 3 gives the plain remark.
        Assert.Equal("You have marked the question for review later but not answered at last", key.Label38.Text)
        key.Button7.PerformClick()
        Assert.Equal("You have not marked the question for any review ", key.Label38.Text)
    End Sub

    <Fact>
    Public Sub KeyOfAChosenPaperShowsTheReviewRemark()
        ScoreTheExam()
        ' Setting paper 2 to '3' directly lets the combo list a second finished paper without
        ' taking that paper.
        Execute("UPDATE AWTGG25nkvbf SET cnelfcveo516d = '3' WHERE BAIff = '2'")
        Forms.Form9.Show()
        Forms.Form9.Button2.PerformClick()
        Dim key = Forms.Form34
        Assert.Equal({"Mock test 1", "Mock test 2"}, key.ComboBox8.Items.Cast(Of DataRowView)().Select(Function(row) CStr(row("dkeif648erm"))))
        key.Button4.PerformClick()
        Assert.False(key.Panel11.Visible)
        Assert.Equal("1", key.lblQnNo.Text)
        Assert.Equal("RIGHT", key.lblAnsStatus.Text)
        For question = 2 To 4
            key.Button2.Focus()
            key.Button2.PerformClick()
        Next
        Assert.Equal("4", key.lblQnNo.Text)
        Assert.Equal("You have marked the question for review later but not answered at last", key.Label38.Text)
        Assert.Equal("Not attempted", key.lblAnsStatus.Text)
        key.Button7.Focus()
        key.Button7.PerformClick()
        Assert.Equal("WRONG", key.lblAnsStatus.Text)
        ' Button7 took the view back to question 3, so these seven clicks land on question 10, the
        ' assertion and reason question.
        For question = 4 To 10
            key.Button2.Focus()
            key.Button2.PerformClick()
        Next
        Assert.Equal("Assertion 10 of mock test 1", key.Label25.Text)
        Dim optionA = key.Panel2.PointToClient(key.RadioButton1.PointToScreen(Drawing.Point.Empty))
        Assert.True(New OnlineGPATSoft.Form34().Panel14.Bounds.Contains(optionA))
        Assert.False(key.Panel5.Bounds.Contains(optionA))
    End Sub

    <Fact>
    Public Sub KeyOfAChosenPaperNeedsAFinishedPaper()
        Dim key = Forms.Form34
        key.Show()
        ' On a fresh database no paper is finished, so the combo is empty, Button4 refuses, and
        ' Panel11 stays up.
        Assert.Equal(0, key.ComboBox8.Items.Count)
        Assert.Equal("No mock test is finished yet.", Message(Sub() key.Button4.PerformClick()))
        Assert.True(key.Panel11.Visible)
    End Sub
End Class
