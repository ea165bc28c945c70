Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub StartFormOpensOnWelcomeWithTablesFilled()
        Dim start = Forms.TestPActivation
        start.Show()
        Assert.True(start.Panel8.Visible)
        Assert.False(start.Panel4.Visible Or start.Panel9.Visible Or start.Panel5.Visible Or start.Panel14.Visible)
        Assert.False(start.Panel33.Visible)
        Assert.Equal(20, start.CVSVKDataSet.AWTGG25nkvbf.Rows.Count)
        Assert.Equal("What is your favourite place to visit ?", start.ComboBox3.Text)
    End Sub
End Class
