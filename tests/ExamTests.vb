Public Class ExamTests
    Inherits FormTest

    <Fact>
    Public Sub MainListsTheCurrentPapersQuestionsInOrder()
        Dim instructions = Forms.Main
        instructions.Show()
        Dim questions = instructions.BwowtBindingSource.List.Cast(Of DataRowView)().ToList()
        Assert.Equal(124, questions.Count)
        Assert.True(questions.All(Function(row) CStr(row("BAIff")) = "1"))
        Assert.Equal(Enumerable.Range(1, 124).Select(Function(n) n.ToString()), questions.Select(Function(row) CStr(row("vfvevge"))))
    End Sub

    <Fact>
    Public Sub ContinueStepsThenStartResetsTheAnswersAndOpensTheExam()
        Execute("UPDATE bwowt SET FFDf = '2', tbevfd = 'Option B', netwb = '15' WHERE vwh18tg = '1'")
        Dim instructions = Forms.Main
        instructions.Show()
        For stepNumber = 1 To 3
            Assert.False(instructions.Button1.Visible)
            instructions.Button3.PerformClick()
        Next
        Assert.True(instructions.Button1.Visible)
        instructions.Button1.PerformClick()
        Assert.Equal("0|0|10", Query("SELECT FFDf || '|' || tbevfd || '|' || netwb FROM bwowt WHERE vwh18tg = '1'"))
        Assert.Equal("1240", Query("SELECT netwb FROM bwowt WHERE vwh18tg = '124'"))
        Assert.True(Forms.Form4.Visible)
        Assert.False(instructions.Visible)
    End Sub
End Class
