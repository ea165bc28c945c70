Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Partial Public Class Form34
    Inherits System.Windows.Forms.Form

    Private Sub Form34_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AdaptBindings(Me)
        FollowParent(BwowtBindingSource)
        KeepPlaceWhenUndocked(Panel14)
        ' ComboBox8 lists the finished papers.
        Me.AWTGG25nkvbfTableAdapter.FillBy(Me.CVSVKDataSet.AWTGG25nkvbf, "3")
        Me.BOCDTableAdapter.Fill(Me.CVSVKDataSet.BOCD)
        Me.VCFSTableAdapter.Fill(Me.CVSVKDataSet.VCFS)
        Panel11.BringToFront()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        ' BAIffTextBox shows the paper chosen in ComboBox8, which shares its binding source; Mono
        ' clears the combo's own selection when it fills a list of more than one paper.
        If BAIffTextBox.Text = "" Then
            MsgBox("No mock test is finished yet.")
            Return
        End If
        Dim paper = Integer.Parse(BAIffTextBox.Text)
        Me.BwowtTableAdapter.FillBy(Me.CVSVKDataSet.bwowt, paper)
        Me.FvhjbfhTableAdapter.FillBy(Me.CVSVKDataSet.fvhjbfh, paper)
        Panel11.Hide()
        ComboBox4.Focus()
        lblQnNo.Text = VfvevgeTextBox.Text
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        TestPActivation.ShowPurchaseChoices()
    End Sub

    ''' <summary>
    ''' Fills the review display from the hidden bound text boxes of the current row. It runs again
    ''' after every move, so each branch must reset anything an earlier question may have set.
    ''' </summary>
    Private Sub ComboBox4_GotFocus(sender As Object, e As EventArgs) Handles ComboBox4.GotFocus
        ComboBox3.Text = WvmgteTextBox.Text   'hidden text box holding the option id is assigned to combobox3 so that the image assigned to it can come in picture box
        Label37.Text = VfvevgeTextBox.Text    'hidden text box to hold question number(VfvevgeTextBox.Text is assigned to label37 (to repeat that on printout)
        Label6.Text = BgehbcTextBox.Text
        Label7.Text = ProductNameTextBox.Text
        Label8.Text = BfvbdjTextBox.Text
        Label9.Text = EkgbjebTextBox.Text
        Label10.Text = Bwbt165dTextBox.Text
        '-------------------------FOR OPTIONS------- 
        RadioButton1.Text = Vadvog36eTextBox.Text
        RadioButton2.Text = DCTsdwgiTextBox.Text
        RadioButton3.Text = EgfvdsTextBox.Text
        RadioButton4.Text = TjhhjffbfdbTextBox.Text
        'panel 14 contains the question text (These panels (5 in number) will be used depending on type of question to arrange the different question in horizontal or vertical mode.
        If VCVDsTextBox.Text = "1" Then
            ' Panel14 is only redocked and never hidden, so it stays visible for every layout.
            ' Values outside "1" to "5" hide panels 7, 3, 4 and 5 and leave Panel14 undocked.
            Panel14.Dock = DockStyle.Fill
        Else
            Panel14.Dock = DockStyle.None
        End If
        'panel7 contains text box containing figure
        If VCVDsTextBox.Text = "2" Then
            Panel7.Show()
            Panel7.Dock = DockStyle.Top
        Else
            Panel7.Hide()
        End If
        'panel3 contains 5 picture box (1 text box and 4 picture boxes
        If VCVDsTextBox.Text = "3" Then
            Panel3.Show()
            pbxP.Image = BwntnPictureBox.Image
            pbxQ.Image = BdjvdsPictureBox.Image
            pbxR.Image = BevvePictureBox.Image
            pbxS.Image = BwtPictureBox.Image

            Panel3.Dock = DockStyle.Top
        Else
            Panel3.Hide()
        End If
        'panel4 contains 2 items (1 text box and 1 image (picture box))

        If VCVDsTextBox.Text = "4" Then
            Panel4.Show()
            pbxFig.Image = BwntnPictureBox.Image
            Panel4.Dock = DockStyle.Top
        Else
            Panel4.Hide()
        End If
        'panel5-same as panel14
        If VCVDsTextBox.Text = "5" Then
            Panel5.Show()
            Panel5.Dock = DockStyle.Top
            Label25.Text = EgvfdTextBox.Text
            ' Label10 was filled at the top of this method, so this copy must stay below that
            ' assignment.
            Label26.Text = Label10.Text
            EgvfdTextBox.Hide()
            Label10.Hide()
        Else
            Panel5.Hide()
            ' These are shown again here because an earlier question with layout "5" hid them.
            EgvfdTextBox.Show()
            Label10.Show()
        End If

        '........PICTURE BOX gif FILES SHOWING RIGHT, WRONG ,NOT ATTEMPTED
        '....... BASED ON THE MARKS FORM19 GAVE THE ANSWER (textbox WtgomgwgTextBox HOLDS "4" WHEN IT IS RIGHT, "0" WHEN WRONG)
        'EfO5153gfTextBox HOLDS "-1" WHEN IT IS WRONG, "0" WHEN RIGHT; BOTH ARE EMPTY WHEN IT IS NOT ATTEMPTED
        If WtgomgwgTextBox.Text = "4" Then
            ' The three status checks are not exclusive. A later match overwrites an earlier one,
            ' so their order decides the result. If none matches, the label and picture keep the
            ' previous question's status.
            lblAnsStatus.Text = "RIGHT"
            PictureBox6.Show()
            PictureBox6.Image = My.Resources.WFKS     'TICK GIF picutre is given
            PictureBox6.SizeMode = PictureBoxSizeMode.StretchImage
        End If

        If WtgomgwgTextBox.Text = Efo5153gfTextBox.Text Then
            lblAnsStatus.Text = "Not attempted"
            PictureBox6.Hide()
        End If

        If Efo5153gfTextBox.Text = "-1" Then
            lblAnsStatus.Text = "WRONG"
            PictureBox6.Show()
            PictureBox6.Image = My.Resources.EFGbe
            PictureBox6.SizeMode = PictureBoxSizeMode.StretchImage

        End If

        'THIS IS FOR GIVING USER THE COMMENT ABOUT REVIEW OF QUESTION 
        If VSVhvTextBox.Text = "3" Then    'VSVhvTextBox hidden textbox holding the review status of the question, as Form19 writes it
            ' The "5" check below must stay after this If/Else, because otherwise the Else branch
            ' would overwrite its message.
            Label38.Text = "You have marked the question for review later but not answered at last"
        Else
            Label38.Text = "You have not marked the question for any review "
        End If
        If VSVhvTextBox.Text = "5" Then    'VSVhvTextBox hidden textbox holding the review status of the question, as Form19 writes it
            Label38.Text = "You have answered the question and marked for review later"
        End If

        'THIS PORTION IS FOR ASSIGNING ANSWER FOR COMBOBOX TO TEXTBOX 26 , MAINLY USED FOR TABULATING QUESTIONS ON PRINTING
        If BwnpwnTextBox.Text = "1" Then
            ' Values other than "1" to "4" leave TextBox26 holding the previous question's answer
            ' text.
            TextBox26.Text = Vadvog36eTextBox.Text
        End If
        If BwnpwnTextBox.Text = "2" Then
            TextBox26.Text = DCTsdwgiTextBox.Text
        End If
        If BwnpwnTextBox.Text = "3" Then
            TextBox26.Text = EgfvdsTextBox.Text
        End If
        If BwnpwnTextBox.Text = "4" Then
            TextBox26.Text = TjhhjffbfdbTextBox.Text
        End If
        'THIS PORTION IS USED TO GIVE THE DISPLAY IN THE LOWER STATUS BAR, IF USER HAS NOT MADE ANY ATTEMPT THEN VALUE IN LABEL35 IS SET TO "NOT ATTEMPTED"
        If PasswordTextBox.Text = "0" Then
            ' The test is an exact string match, so only the text "0" counts as not attempted.
            Label35.Text = " Not attempted"
        Else
            Label35.Text = PasswordTextBox.Text
        End If

    End Sub
    Private Sub ComboBox4_SelectedIndexChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click       'THIS BUTTON IS CLICKED TO MOVE TO THE NEXT QUESTION
        ' Each source stops at its own last row, so the two stay paired only while both lists have
        ' the same length.
        FvhjbfhBindingSource.MoveNext()     'IT MOVES BOTH QUESTIONID AND OPTION ID TABLE BINDING SOURCE 
        BwowtBindingSource.MoveNext()
        ' The sources are moved first so that the bound text boxes show the new row before the
        ' focus handler and lblQnNo read them.
        ComboBox4.Focus()    'CONTROL IS SET TO COMBOBOX THUS MOVING TO IT GETFOCUS PORTION OF COMBOBOX4 IS EXECUTED
        lblQnNo.Text = VfvevgeTextBox.Text
    End Sub

    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click  'THIS BUTTON IS CLICKED TO MOVE TO THE PREVIOUS QUESTION
        ' Each source stops at its own first row, so the pairing holds only while both positions
        ' match.
        FvhjbfhBindingSource.MovePrevious() 'IT MOVES BOTH QUESTIONID AND OPTION ID TABLE BINDING SOURCE
        BwowtBindingSource.MovePrevious()
        ComboBox4.Focus()   'CONTROL IS SET TO COMBOBOX THUS MOVING TO IT GETFOCUS PORTION OF COMBOBOX4 IS EXECUTED
        lblQnNo.Text = VfvevgeTextBox.Text
    End Sub
End Class
