Public Class Form4
    ' The exam: one question of the current paper at a time. The answer is written through the
    ' bound text boxes of the question's bwowt row; Submit saves them and opens the score card.

    Dim timeLeft As Integer

    Private Sub Form4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AdaptBindings(Me)
        KeepPlaceWhenUndocked(Panel14)
        ' The paper Main prepared: the current one ("2"), else the first not taken ("1").
        Me.AWTGG25nkvbfTableAdapter.FillBy(Me.CVSVKDataSet.AWTGG25nkvbf, "2")
        If Cnelfcveo516dTextBox.Text <> "2" Then
            Me.AWTGG25nkvbfTableAdapter.FillBy(Me.CVSVKDataSet.AWTGG25nkvbf, "1")
        End If
        Me.BwowtTableAdapter.FillBy(Me.CVSVKDataSet.bwowt, Integer.Parse(BAIffTextBox.Text))
        ' Three hours for the paper, counted down a second a tick.
        timeLeft = 3 * 60 * 60
        lblTime.Text = TimeSpan.FromSeconds(timeLeft).ToString()
        ShowQuestion()
        ' A radio button that takes the focus is checked, so the exam opens with the focus on NEXT.
        ActiveControl = Button2
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Shows the current question in the layout VCVDs gives, as Form34 shows it, with the answer
    ''' and the review mark given so far.
    ''' </summary>
    Private Sub ShowQuestion()
        lblQnNo.Text = "Qn " & VfvevgeTextBox.Text & " of " & BwowtBindingSource.Count
        Label6.Text = BgehbcTextBox.Text
        Label7.Text = ProductNameTextBox.Text
        Label8.Text = BfvbdjTextBox.Text
        Label9.Text = EkgbjebTextBox.Text
        Label10.Text = Bwbt165dTextBox.Text
        Label25.Text = EgvfdTextBox.Text
        Label26.Text = Bwbt165dTextBox.Text
        pbxP.Image = BwntnPictureBox.Image
        pbxQ.Image = BdjvdsPictureBox.Image
        pbxR.Image = BevvePictureBox.Image
        pbxS.Image = BwtPictureBox.Image
        pbxFig.Image = BwntnPictureBox.Image
        Panel14.Dock = If(VCVDsTextBox.Text = "1", DockStyle.Fill, DockStyle.None)
        Panel7.Visible = VCVDsTextBox.Text = "2"
        Panel3.Visible = VCVDsTextBox.Text = "3"
        Panel4.Visible = VCVDsTextBox.Text = "4"
        Panel5.Visible = VCVDsTextBox.Text = "5"
        Label10.Visible = Not Panel5.Visible
        CheckBox1.Checked = Integer.Parse(NetwbTextBox.Text) Mod 10 <> 0
        Dim options = {RadioButton1, RadioButton2, RadioButton3, RadioButton4}
        Dim texts = {Vadvog36eTextBox.Text, DCTsdwgiTextBox.Text, EgfvdsTextBox.Text, TjhhjffbfdbTextBox.Text}
        Dim chosen = FFDfTextBox.Text
        For i = 0 To 3
            options(i).Text = texts(i)
            options(i).Checked = chosen = (i + 1).ToString()
        Next
    End Sub

    ' netwb is the position times ten, plus 3 when marked for review and not answered, or 5 when
    ' marked and answered.
    Private Sub SetReviewMark()
        Dim mark = 0
        If CheckBox1.Checked Then
            mark = If(FFDfTextBox.Text = "0", 3, 5)
        End If
        NetwbTextBox.Text = ((BwowtBindingSource.Position + 1) * 10 + mark).ToString()
    End Sub

    Private Sub Option_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged
        Dim choice = CType(sender, RadioButton)
        If choice.Checked Then
            FFDfTextBox.Text = (Array.IndexOf({RadioButton1, RadioButton2, RadioButton3, RadioButton4}, choice) + 1).ToString()
            TbevfdTextBox.Text = choice.Text
            SetReviewMark()
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        SetReviewMark()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        FFDfTextBox.Text = "0"
        TbevfdTextBox.Text = "0"
        SetReviewMark()
        ShowQuestion()
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        BwowtBindingSource.MovePrevious()
        ShowQuestion()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        BwowtBindingSource.MoveNext()
        ShowQuestion()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        timeLeft -= 1
        lblTime.Text = TimeSpan.FromSeconds(timeLeft).ToString()
        If timeLeft = 0 Then
            Submit()
        End If
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Submit()
    End Sub

    Private Sub Submit()
        Timer1.Stop()
        Me.Validate()
        Me.BwowtBindingSource.EndEdit()
        Me.BwowtTableAdapter.Update(Me.CVSVKDataSet.bwowt)
        Form19.Show()
        Me.Close()
    End Sub
End Class
