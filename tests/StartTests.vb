''' <summary>
''' Covers the start form TestPActivation and where it leads: the trial log-in into home Form9, the
''' purchase choices, and the licence screen TestAthent. Tests prime the trial and activation tables
''' with Execute before showing the form. Payment and licence checks go through BillingPage and
''' LicenceServer, which answer unpaid and refuse every key, so these tests reach only the refusal
''' paths.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub StartFormOpensOnWelcomeWithTablesFilled()
        Dim start = Forms.TestPActivation
        start.Show()
        Assert.True(start.Panel8.Visible)
        Assert.False(start.Panel4.Visible Or start.Panel9.Visible Or start.Panel5.Visible Or start.Panel14.Visible)
        Assert.False(start.Panel33.Visible)
        ' A fresh database already holds 20 AWTGG25nkvbf rows, and ComboBox3 starts on this
        ' security question.
        Assert.Equal(20, start.CVSVKDataSet.AWTGG25nkvbf.Rows.Count)
        Assert.Equal("What is your favourite place to visit ?", start.ComboBox3.Text)
    End Sub

    <Fact>
    Public Sub ActivatedMachineGoesStraightToHome()
        ' With BHLIfe5nk at '1', the start form hands over to home after Show returns, so Pump
        ' lets that switch run.
        Execute("UPDATE GPT1257jwpsen SET BHLIfe5nk = '1'")
        Forms.TestPActivation.Show()
        Pump(0.3)
        Assert.True(Forms.Form9.Visible)
        Assert.False(Forms.TestPActivation.Visible)
    End Sub

    ''' <summary>
    ''' Fills the trial fields with the demo details, varying only the security answer. Returns the
    ''' message Button7 showed, or Nothing if it showed none.
    ''' </summary>
    Private Function TrialLogIn(ByVal answer As String) As String
        Dim start = Forms.TestPActivation
        start.Show()
        start.Button2.PerformClick()
        Assert.True(start.Panel4.Visible)
        start.TextBox30.Text = "A Student"
        start.txtName.Text = "demo123"
        start.txtP.Text = "password"
        start.TextBox71.Text = "password"
        start.TextBox73.Text = "9999999999"
        start.TextBox72.Text = answer
        Return Message(Sub() start.Button7.PerformClick())
    End Function

    <Fact>
    Public Sub TrialShowsTheDemoAccountThenTheLogIn()
        Dim start = Forms.TestPActivation
        start.Show()
        start.Button2.PerformClick()
        ' Panel22 is in front of Panel4 at first, and after about three and a half seconds Panel23
        ' is brought to the front.
        Assert.Equal(0, start.Panel4.Controls.GetChildIndex(start.Panel22))
        Pump(3.5)
        Assert.Equal(0, start.Panel4.Controls.GetChildIndex(start.Panel23))
    End Sub

    <Fact>
    Public Sub TrialLogInOpensHomeAndKeepsTheTrialStart()
        Assert.Null(TrialLogIn("demoplace"))
        Assert.True(Forms.Form9.Visible)
        Assert.False(Forms.TestPActivation.Visible)
        ' A successful log-in records today's date in BOCD, as yyyy-MM-dd.
        Assert.Equal(Date.Today.ToString("yyyy-MM-dd"), Query("SELECT ntwndf FROM BOCD"))
    End Sub

    <Fact>
    Public Sub TrialLogInRefusesWrongOrMissingDetails()
        Assert.Equal("The user name, password, security question or answer is wrong.", TrialLogIn("elsewhere"))
        Forms.TestPActivation.ComboBox3.SelectedIndex = 1
        Assert.Equal("The user name, password, security question or answer is wrong.", Message(Sub() Forms.TestPActivation.Button7.PerformClick()))
        ' The checks run in order: missing details first, then differing passwords, then
        ' credentials. Each change below makes an earlier check fail while the later wrong values
        ' are still present.
        Forms.TestPActivation.TextBox71.Text = "other"
        Assert.Equal("The password and the retyped password differ.", Message(Sub() Forms.TestPActivation.Button7.PerformClick()))
        Forms.TestPActivation.TextBox73.Text = ""
        Assert.Equal("Please fill in all the details.", Message(Sub() Forms.TestPActivation.Button7.PerformClick()))
        Assert.False(Forms.Form9.Visible)
        Assert.True(Forms.TestPActivation.Panel4.Visible)
        ' No refused attempt writes a trial start, so ntwndf stays null.
        Assert.True(IsDBNull(Query("SELECT ntwndf FROM BOCD")))
    End Sub

    <Fact>
    Public Sub ExpiredTrialShowsTheMessageAndDoesNotOpen()
        ' A start date 16 days back is past the trial, so Panel33 shows and Button2 no longer
        ' opens Panel4. A date 15 days back, in the next test, is still allowed.
        Execute("UPDATE BOCD SET ntwndf = '" & Date.Today.AddDays(-16).ToString("yyyy-MM-dd") & "'")
        Dim start = Forms.TestPActivation
        start.Show()
        Assert.True(start.Panel33.Visible)
        start.Button2.PerformClick()
        Assert.False(start.Panel4.Visible)
        Assert.True(start.Panel8.Visible)
    End Sub

    <Fact>
    Public Sub TrialOnItsLastDayStillOpens()
        Execute("UPDATE BOCD SET ntwndf = '" & Date.Today.AddDays(-15).ToString("yyyy-MM-dd") & "'")
        Assert.Null(TrialLogIn("demoplace"))
        Assert.True(Forms.Form9.Visible)
        ' Logging in on the last day keeps the stored start date rather than resetting it to
        ' today.
        Assert.Equal(Date.Today.AddDays(-15).ToString("yyyy-MM-dd"), Query("SELECT ntwndf FROM BOCD"))
    End Sub

    <Fact>
    Public Sub EachPurchaseChoiceShowsACodeAndItsPanel()
        Dim start = Forms.TestPActivation
        start.Show()
        start.Button3.PerformClick()
        Assert.True(start.Panel9.Visible)
        Assert.Equal("Please select one of the options.", Message(Sub() start.Button6.PerformClick()))
        Dim choices = {start.RadioButton1, start.RadioButton2, start.RadioButton3}
        Dim panels = {start.Panel11, start.Panel12, start.Panel13}
        Dim backs = {start.Button11, start.Button12, start.Button5}
        For i = 0 To 2
            choices(i).Checked = True
            start.Button6.PerformClick()
            Assert.True(start.Panel5.Visible)
            ' Each choice makes a new code of two four-digit groups, shows it, stores it in VCFS,
            ' and shows only the panel for that choice.
            Assert.Matches("^\d{4}-\d{4}$", start.TextBox305.Text)
            Assert.Equal(start.TextBox305.Text, Query("SELECT veggvd FROM VCFS"))
            Assert.Equal({i = 0, i = 1, i = 2}, panels.Select(Function(p) p.Visible))
            backs(i).PerformClick()
            Assert.True(start.Panel9.Visible)
        Next
    End Sub

    <Fact>
    Public Sub PayNowIsRefusedWhileUnpaid()
        Dim start = Forms.TestPActivation
        start.Show()
        start.Button3.PerformClick()
        start.RadioButton2.Checked = True
        start.Button6.PerformClick()
        ' BillingPage.Pay returns Paid, which is false unless a test sets it, so the payment is
        ' refused and Panel5 stays.
        Assert.Equal("The payment was not received. Please pay and submit the code again.", Message(Sub() start.Button8.PerformClick()))
        Assert.True(start.Panel5.Visible)
    End Sub

    ''' <summary>
    ''' Picks RadioButton1, opens Panel14 and goes back with Button14, then uses Button10 to leave
    ''' the start form for TestAthent on Panel2.
    ''' </summary>
    Private Function ActivationScreen() As OnlineGPATSoft.TestAthent
        Dim start = Forms.TestPActivation
        start.Show()
        start.Button3.PerformClick()
        start.RadioButton1.Checked = True
        start.Button6.PerformClick()
        start.Button1.PerformClick()
        Assert.True(start.Panel14.Visible)
        start.Button14.PerformClick()
        Assert.True(start.Panel5.Visible)
        start.Button1.PerformClick()
        start.Button10.PerformClick()
        Assert.False(start.Visible)
        Dim activation = Forms.TestAthent
        Assert.True(activation.Visible)
        Assert.True(activation.Panel2.Visible)
        Assert.False(activation.Panel3.Visible)
        Return activation
    End Function

    <Fact>
    Public Sub LicenceKeyIsRefusedAndNothingIsActivated()
        Dim activation = ActivationScreen()
        activation.txtPKM1.Text = "AAAAAA"
        activation.txtPKM2.Text = "BBBBBB"
        activation.txtPKM3.Text = "CCCCCC"
        activation.txtPKM4.Text = "DDDDDD"
        ' LicenceServer.Check refuses every key, so Panel3 stays hidden and BHLIfe5nk stays '0'.
        Assert.Equal("The licence key is not valid for your authentication code.", Message(Sub() activation.Button5.PerformClick()))
        Assert.False(activation.Panel3.Visible)
        Assert.Equal("0", Query("SELECT BHLIfe5nk FROM GPT1257jwpsen"))
        activation.Button4.PerformClick()
        Assert.True(Forms.TestPActivation.Visible)
    End Sub

    <Fact>
    Public Sub EmptyKeyBoxesAreRefused()
        Dim activation = ActivationScreen()
        activation.txtPKM1.Text = "AAAAAA"
        activation.txtPKM2.Text = "BBBBBB"
        activation.txtPKM4.Text = "DDDDDD"
        ' The third box is left blank, so the key is refused for the empty box.
        Assert.Equal("Please enter the licence key in all the four boxes.", Message(Sub() activation.Button5.PerformClick()))
        Assert.True(activation.Panel2.Visible)
    End Sub

    <Fact>
    Public Sub HomeOpensTheMockTestAndTheSolutions()
        Dim home = Forms.Form9
        home.Show()
        home.Button1.PerformClick()
        Assert.True(Forms.Main.Visible)
        home.Button2.PerformClick()
        Assert.True(Forms.Form34.Visible)
    End Sub
End Class
