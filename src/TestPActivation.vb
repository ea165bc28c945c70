Public Class TestPActivation

    Private Sub TestPActivation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AdaptBindings(Me)
        Me.BOCDTableAdapter.Fill(Me.CVSVKDataSet.BOCD)
        Me.VCFSTableAdapter.Fill(Me.CVSVKDataSet.VCFS)
        Me.HzcviTableAdapter.Fill(Me.CVSVKDataSet.hzcvi)
        Me.GPT1257jwpsenTableAdapter.Fill(Me.CVSVKDataSet.GPT1257jwpsen)
        Me.AWTGG25nkvbfTableAdapter.Fill(Me.CVSVKDataSet.AWTGG25nkvbf)
        ShowPanel(Panel8)
        Panel33.Visible = TrialExpired()
    End Sub

    Private Sub TestPActivation_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' BHLIfe5nk is "1" once a licence key was accepted: such a machine goes straight to Home.
        If BHLIfe5nkTextBox.Text = "1" Then
            Form9.Show()
            Me.Hide()
        End If
    End Sub

    ''' <summary>Shows one step of Panel7: Welcome, trial log-in, purchase choices, code, activation.</summary>
    Private Sub ShowPanel(ByVal panel As Panel)
        For Each stepPanel In {Panel8, Panel4, Panel9, Panel5, Panel14}
            stepPanel.Visible = stepPanel Is panel
        Next
    End Sub

    ''' <summary>Where the other forms' "Get Full Version" leads.</summary>
    Friend Sub ShowPurchaseChoices()
        Me.Show()
        ShowPanel(Panel9)
    End Sub

    ' The trial runs for vevie days from ntwndf, the day of its first log-in.
    Private Function TrialExpired() As Boolean
        Return NtwndfTextBox.Text <> "" AndAlso Date.Today > Date.Parse(NtwndfTextBox.Text).AddDays(Integer.Parse(VevieTextBox.Text))
    End Function

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If Not TrialExpired() Then
            ShowPanel(Panel4)
            ' The demo account (Panel22) shows first; Timer1 then brings up the log-in fields,
            ' which lie over it.
            Panel22.BringToFront()
            Timer1.Interval = 3000
            Timer1.Start()
        End If
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Panel23.BringToFront()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If txtName.Text = "" OrElse txtP.Text = "" OrElse TextBox71.Text = "" OrElse TextBox30.Text = "" OrElse TextBox73.Text = "" OrElse TextBox72.Text = "" Then
            MsgBox("Please fill in all the details.")
        ElseIf txtP.Text <> TextBox71.Text Then
            MsgBox("The password and the retyped password differ.")
        ElseIf txtName.Text <> VefeTextBox.Text OrElse txtP.Text <> VefgeTextBox.Text OrElse TextBox72.Text <> EgetgTextBox.Text Then
            ' ComboBox3 moves the hzcvi row, so these boxes hold the account of the chosen
            ' security question; the other questions hold none.
            MsgBox("The user name, password, security question or answer is wrong.")
        Else
            If NtwndfTextBox.Text = "" Then
                NtwndfTextBox.Text = Date.Today.ToString("yyyy-MM-dd")
                Me.Validate()
                Me.BOCDBindingSource.EndEdit()
                Me.BOCDTableAdapter.Update(Me.CVSVKDataSet.BOCD)
            End If
            Form9.Show()
            Me.Hide()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ShowPanel(Panel9)
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        If Not (RadioButton1.Checked OrElse RadioButton2.Checked OrElse RadioButton3.Checked) Then
            MsgBox("Please select one of the options.")
            Return
        End If
        ' The authentication code is made from the day, month, hour and minute of the request.
        txtDt.Text = Now.ToString("dd")
        txtMo.Text = Now.ToString("MM")
        TxtH.Text = Now.ToString("HH")
        txtMin.Text = Now.ToString("mm")
        VeggvdTextBox.Text = txtDt.Text & txtMo.Text & "-" & TxtH.Text & txtMin.Text
        Me.Validate()
        Me.VCFSBindingSource.EndEdit()
        Me.VCFSTableAdapter.Update(Me.CVSVKDataSet.VCFS)
        TextBox305.Text = VeggvdTextBox.Text
        Panel11.Visible = RadioButton1.Checked
        Panel12.Visible = RadioButton2.Checked
        Panel13.Visible = RadioButton3.Checked
        ShowPanel(Panel5)
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ShowPanel(Panel14)
    End Sub

    Private Sub Button10_Click(sender As Object, e As EventArgs) Handles Button10.Click
        TestAthent.Show()
        Me.Hide()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click
        If BillingPage.Pay(TextBox305.Text) Then
            ShowPanel(Panel14)
        Else
            MsgBox("The payment was not received. Please pay and submit the code again.")
        End If
    End Sub

    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        Application.Exit()
    End Sub

    Private Sub Back_Click(sender As Object, e As EventArgs) Handles Button5.Click, Button11.Click, Button12.Click
        ShowPanel(Panel9)
    End Sub

    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ShowPanel(Panel5)
    End Sub
End Class
