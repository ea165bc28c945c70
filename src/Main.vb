''' <summary>
''' Main steps the user through three intro images, counting clicks in TextBox1, and then offers
''' START. START picks a paper by filtering the AWTGG25nkvbf table on "2" and then on "1" and
''' reading the bound text box. It then resets the rows of that paper in the bwowt table and saves
''' them. Finally it opens Form4 and returns itself to its starting state.
''' </summary>
Public Class Main

    ''' <summary>
    ''' Puts the form into its intro state: counter "0", the first image, and only the next button
    ''' visible.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AdaptBindings(Me)
        FollowParent(BwowtBindingSource)
        Me.BwowtTableAdapter.Fill(Me.CVSVKDataSet.bwowt)
        Me.AWTGG25nkvbfTableAdapter.Fill(Me.CVSVKDataSet.AWTGG25nkvbf)
        Me.PictureBox1.Image = My.Resources.Resources.VFIecds
        Button1.Hide()
        Button3.Show()
        TextBox1.Text = "0"
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The counter drives the images: 1, 2 and 3 each show a new picture. At 3 the next button
        ' hides, so the count goes no higher.
        TextBox1.Text = (Integer.Parse(TextBox1.Text) + 1).ToString
        If TextBox1.Text = "1" Then
            PictureBox1.Image = My.Resources.Resources.CDSC
        End If
        If TextBox1.Text = "2" Then
            PictureBox1.Image = My.Resources.Resources.tDTS
        End If
        If TextBox1.Text = "3" Then
            PictureBox1.Image = My.Resources.Resources.TADve
            Button1.Show()
            ' Mono places a hidden button from where it last stood when Main's scroll bar comes or
            ' goes, so START is put back in line with EXIT, where the designer has it.
            Button1.Left = Button2.Left
            Button3.Hide()
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim paper As Integer
        Dim question As Integer
        Try
            ' Filter "2" is tried first. Only if the bound text box does not then read "2" is
            ' filter "1" tried.
            Me.AWTGG25nkvbfTableAdapter.FillBy(Me.CVSVKDataSet.AWTGG25nkvbf, "2")
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
        If Cnelfcveo516dTextBox.Text = "2" Then
            paper = Integer.Parse(ComboBox2.SelectedValue)
        Else
            Try
                Me.AWTGG25nkvbfTableAdapter.FillBy(Me.CVSVKDataSet.AWTGG25nkvbf, "1")
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            If Cnelfcveo516dTextBox.Text = "1" Then
                paper = Integer.Parse(ComboBox2.SelectedValue)
            Else
                ' An empty text box means neither filter matched a row, so no paper is chosen and
                ' the save below is skipped.
                If Cnelfcveo516dTextBox.Text = "" Then
                    MsgBox("You have completed all the 20 mock tests. If you want to revise you can check each paper at solutions.")
                End If
            End If
        End If

        If Cnelfcveo516dTextBox.Text <> "" Then
            Try
                Me.BwowtTableAdapter.FillBy(Me.CVSVKDataSet.bwowt, paper)
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            End Try
            ' Walks 124 rows of the chosen paper, zeroing three fields and numbering each row by
            ' tens. Question 7, for example, gets 70.
            For question = 1 To 124
                FFDfTextBox.Text = "0"
                NetwbTextBox.Text = (question * 10)
                FftiTextBox.Text = "0"
                TbevfdTextBox.Text = "0"
                Me.BwowtBindingSource.MoveNext()
            Next
            ' Validate and EndEdit push the text box edits on the current row into the dataset
            ' before Update writes them.
            Validate()
            Me.BwowtBindingSource.EndEdit()
            Me.BwowtTableAdapter.Update(Me.CVSVKDataSet.bwowt)
            Form4.Show()
            ' Repeats the load-time reset so the intro starts again when the form is shown next.
            PictureBox1.Image = My.Resources.Resources.VFIecds
            Button1.Hide()
            Button3.Show()
            TextBox1.Text = "0"
            Me.Hide()
        End If
    End Sub

        Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
            Me.Close()
        End Sub

    Private Sub ComboBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.GotFocus
       
    End Sub

    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedIndexChanged
      
    End Sub
End Class
