''' <summary>
''' Runs the exam path through the instructions form Main, the exam Form4 and the score card Form19,
''' each test on a fresh database of its own. Most tests answer a paper through TakeTheExam or
''' ScoreTheExam, so the marks and rows expected here follow from those helpers' fixed answers.
''' Tables are primed with Execute and read back with Query. Pump gives the score card and the exam
''' clock time to act before their results are checked.
''' </summary>
Public Class ExamTests
    Inherits FormTest

    <Fact>
    Public Sub MainListsTheCurrentPapersQuestionsInOrder()
        Dim instructions = Forms.Main
        instructions.Show()
        ' The binding source holds only the current paper: all 124 rows carry BAIff '1', and their
        ' vfvevge values run 1 to 124 in list order.
        Dim questions = instructions.BwowtBindingSource.List.Cast(Of DataRowView)().ToList()
        Assert.Equal(124, questions.Count)
        Assert.True(questions.All(Function(row) CStr(row("BAIff")) = "1"))
        Assert.Equal(Enumerable.Range(1, 124).Select(Function(n) n.ToString()), questions.Select(Function(row) CStr(row("vfvevge"))))
    End Sub

    <Fact>
    Public Sub ContinueStepsThenStartResetsTheAnswersAndOpensTheExam()
        ' Question 1 gets a leftover answer first, so the checks after Start can show that it was
        ' cleared.
        Execute("UPDATE bwowt SET FFDf = '2', tbevfd = 'Option B', netwb = '15' WHERE vwh18tg = '1'")
        Dim instructions = Forms.Main
        instructions.Show()
        For stepNumber = 1 To 3
            Assert.False(instructions.Button1.Visible)
            instructions.Button3.PerformClick()
        Next
        Assert.True(instructions.Button1.Visible)
        instructions.Button1.PerformClick()
        ' Start resets both answer columns to '0' and sets netwb to ten times the question number,
        ' so question 1 reads 10 and question 124 reads 1240.
        Assert.Equal("0|0|10", Query("SELECT FFDf || '|' || tbevfd || '|' || netwb FROM bwowt WHERE vwh18tg = '1'"))
        Assert.Equal("1240", Query("SELECT netwb FROM bwowt WHERE vwh18tg = '124'"))
        Assert.True(Forms.Form4.Visible)
        Assert.False(instructions.Visible)
    End Sub
    <Fact>
    Public Sub ExamSavesTheAnswersAndTheReviewMark()
        TakeTheExam()
        Dim answers = "SELECT group_concat(FFDf || ':' || tbevfd || ':' || netwb, ' ') FROM (SELECT * FROM bwowt WHERE BAIff = '1' AND CAST(vfvevge AS INTEGER) <= 5 ORDER BY rowid)"
        ' Questions 1 to 3 keep the option chosen, as '1' or '2' with its text. Question 4, whose
        ' review box was ticked, reads 43 where the pattern gives 40, and question 5 stays at 50.
        Assert.Equal("1:Option A:10 2:Option B:20 1:Option A:30 0:0:43 0:0:50", Query(answers))
    End Sub

    <Fact>
    Public Sub ExamShowsTheAssertionAndReasonLayout()
        Forms.Main.Show()
        Forms.Main.Button1.Show()
        Forms.Main.Button1.PerformClick()
        Dim exam = Forms.Form4
        ' Nine Next clicks move from question 1 to question 10, which is shown in the assertion
        ' and reason layout.
        For question = 1 To 9
            exam.Button2.PerformClick()
        Next
        Assert.Equal("Qn 10 of 124", exam.lblQnNo.Text)
        Assert.True(exam.Panel5.Visible)
        Assert.False(exam.Label10.Visible)
        Assert.Equal("Assertion 10 of mock test 1", exam.Label25.Text)
        Assert.Equal("Reason 10 of mock test 1", exam.Label26.Text)
        ' A newly built Form4 gives Panel14's designed bounds. Option A, taken relative to Panel2,
        ' must lie inside those bounds and clear of Panel5.
        Dim optionA = exam.Panel2.PointToClient(exam.RadioButton1.PointToScreen(Drawing.Point.Empty))
        Assert.True(New OnlineGPATSoft.Form4().Panel14.Bounds.Contains(optionA))
        Assert.False(exam.Panel5.Bounds.Contains(optionA))
        exam.Button2.PerformClick()
        Assert.False(exam.Panel5.Visible)
        Assert.True(exam.Label10.Visible)
    End Sub

    <Fact>
    Public Sub ScoreCardMarksThePaperAndMovesTheStatesOn()
        TakeTheExam()
        Dim scoreCard = Forms.Form19
        scoreCard.Button1.PerformClick()
        Pump(3)
        ' Two right answers at 4 marks each give 8, and the wrong one gives -1, so the net is 8 -
        ' 1 = 7. The blank and marked questions add nothing.
        Assert.Equal({"8", "-1", "7"}, {scoreCard.lblPositiveMarks.Text, scoreCard.lblNegMarks.Text, scoreCard.lblNetMarks.Text})
        ' The same totals are stored in sdbfgt, and fvhjbfh gets one row for each of the paper's
        ' 124 questions.
        Assert.Equal("8|-1|7", Query("SELECT vneq36d || '|' || fqeoeg || '|' || geonvo FROM sdbfgt"))
        Assert.Equal(124L, Query("SELECT count(*) FROM fvhjbfh"))
        Dim results = "SELECT group_concat(CDvbve || ':' || Password || ':' || ifnull(wtgomgwg, '') || ':' || ifnull(efo5153gf, '') || ':' || VSVhv, ' ') FROM (SELECT * FROM fvhjbfh ORDER BY rowid LIMIT 4)"
        ' Right and wrong answers put 4 or -1 in their own column. Question 4, marked but
        ' unanswered, has both of those columns null and is the only one of the four with VSVhv 3.
        Assert.Equal("1:Option A:4:0:0 2:Option B:4:0:0 3:Option A:0:-1:0 4:0:::3", Query(results))
        Assert.Equal("3", Query("SELECT cnelfcveo516d FROM AWTGG25nkvbf WHERE BAIff = '1'"))
        Assert.Equal("2", Query("SELECT cnelfcveo516d FROM AWTGG25nkvbf WHERE BAIff = '2'"))
        ' Scoring clears question 4's ticked review mark, so it is back to 40.
        Assert.Equal("0:0:40", Query("SELECT FFDf || ':' || tbevfd || ':' || netwb FROM bwowt WHERE vwh18tg = '4'"))
    End Sub

    <Fact>
    Public Sub ScoreCardOfALaterPaperKeepsTheEarlierResults()
        ScoreTheExam()
        ' Closing every form makes the second paper run through newly created default form
        ' instances.
        For Each form In Application.OpenForms.OfType(Of Form)().ToList()
            form.Close()
        Next
        ScoreTheExam(2)
        ' The second paper appends another 124 result rows and a second totals row, and paper 1's
        ' first row is left unchanged.
        Assert.Equal(248L, Query("SELECT count(*) FROM fvhjbfh"))
        Assert.Equal("8|-1|7 8|-1|7", Query("SELECT group_concat(vneq36d || '|' || fqeoeg || '|' || geonvo, ' ') FROM sdbfgt"))
        Assert.Equal("1:Option A:4:0:0", Query("SELECT CDvbve || ':' || Password || ':' || wtgomgwg || ':' || efo5153gf || ':' || VSVhv FROM fvhjbfh ORDER BY rowid LIMIT 1"))
        Assert.Equal("3", Query("SELECT cnelfcveo516d FROM AWTGG25nkvbf WHERE BAIff = '2'"))
    End Sub

    <Fact>
    Public Sub StartWithEveryPaperDoneSaysSoAndOpensNothing()
        Execute("UPDATE AWTGG25nkvbf SET cnelfcveo516d = '3'")
        Dim instructions = Forms.Main
        instructions.Show()
        instructions.Button1.Show()
        Assert.Equal("You have completed all the 20 mock tests. If you want to revise you can check each paper at solutions.", Message(Sub() instructions.Button1.PerformClick()))
        Assert.True(instructions.Visible)
        Assert.DoesNotContain(Application.OpenForms.OfType(Of Form)(), Function(form) TypeOf form Is OnlineGPATSoft.Form4)
    End Sub

    <Fact>
    Public Sub LastPaperIsClosedWithoutMakingAnotherCurrent()
        ' Only paper 20 is left at '2', so scoring it has no next paper to promote, and every row
        ' must end at '3'.
        Execute("UPDATE AWTGG25nkvbf SET cnelfcveo516d = CASE WHEN BAIff = '20' THEN '2' ELSE '3' END")
        TakeTheExam(20)
        Forms.Form19.Button1.PerformClick()
        Pump(3)
        Assert.Equal("7", Forms.Form19.lblNetMarks.Text)
        Assert.Equal(0L, Query("SELECT count(*) FROM AWTGG25nkvbf WHERE cnelfcveo516d <> '3'"))
    End Sub

    <Fact>
    Public Sub ScoreCardOpensHomeAndThePurchaseChoices()
        TakeTheExam()
        Dim scoreCard = Forms.Form19
        Assert.False(scoreCard.Panel1.Visible)
        scoreCard.Button1.PerformClick()
        Pump(3)
        scoreCard.Button2.PerformClick()
        Assert.True(Forms.Form9.Visible)
        ' Button2 disposes the score card, so the Forms.Form19 read later is a new instance.
        Assert.True(scoreCard.IsDisposed)
        ' The next paper, left blank, gets a score card of its own.
        Forms.Form9.Button1.PerformClick()
        For stepNumber = 1 To 3
            Forms.Main.Button3.PerformClick()
        Next
        Forms.Main.Button1.PerformClick()
        Assert.Equal("Question 1 of mock test 2", Forms.Form4.Label10.Text)
        Forms.Form4.Button3.PerformClick()
        scoreCard = Forms.Form19
        scoreCard.Button1.PerformClick()
        Pump(3)
        ' With nothing answered, all three marks are 0, yet paper 2 still moves to '3'.
        Assert.Equal({"0", "0", "0"}, {scoreCard.lblPositiveMarks.Text, scoreCard.lblNegMarks.Text, scoreCard.lblNetMarks.Text})
        Assert.Equal("3", Query("SELECT cnelfcveo516d FROM AWTGG25nkvbf WHERE BAIff = '2'"))
        scoreCard.Button5.PerformClick()
        Assert.True(Forms.TestPActivation.Visible)
        Assert.True(Forms.TestPActivation.Panel9.Visible)
        Assert.False(Forms.TestPActivation.Panel8.Visible)
    End Sub

    <Fact>
    Public Sub ExamIsSubmittedWhenTheTimeIsUp()
        Forms.Main.Show()
        Forms.Main.Button1.Show()
        Forms.Main.Button1.PerformClick()
        Dim exam = Forms.Form4
        Assert.Equal("03:00:00", exam.lblTime.Text)
        exam.RadioButton2.Checked = True
        ' timeLeft is private, so reflection sets it to two seconds instead of the three hours
        ' shown.
        GetType(OnlineGPATSoft.Form4).GetField("timeLeft", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(exam, 2)
        Pump(1.5)
        ' After about one tick the clock reads one second. By the next tick the time is up, and
        ' the exam closes itself and opens the score card.
        Assert.Equal("00:00:01", exam.lblTime.Text)
        Pump(1.5)
        Assert.True(exam.IsDisposed)
        Assert.True(Forms.Form19.Visible)
        Assert.Equal("2", Query("SELECT FFDf FROM bwowt WHERE vwh18tg = '1'"))
    End Sub
End Class
