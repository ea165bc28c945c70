''' <summary>
''' Loads four tables of a typed dataset through table adapters and, on demand, scores 124 rows of
''' the bwowt table, keeping running positive, negative and net marks in text boxes. Button1 shows a
''' processing label and starts a timer; scoring runs once, on the tick where the countdown from 10
''' reaches 8, and the timer stops at 0. Scoring picks a paper from AWTGG25nkvbf, loads that paper's
''' bwowt rows, and saves one fvhjbfh row per bwowt row. It then saves the sdbfgt totals and shows
''' the hidden result labels.
''' </summary>
Public Class Form19
    Private Sub BwowtBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        ' Validate commits pending control edits and EndEdit commits the current row, so UpdateAll
        ' sends them.
        Me.Validate()
        Me.BwowtBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.CVSVKDataSet)

    End Sub

    Private Sub Form19_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AdaptBindings(Me)
        Me.AWTGG25nkvbfTableAdapter.Fill(Me.CVSVKDataSet.AWTGG25nkvbf)
        Me.FvhjbfhTableAdapter.Fill(Me.CVSVKDataSet.fvhjbfh)
        Me.SdbfgtTableAdapter.Fill(Me.CVSVKDataSet.sdbfgt)
        Me.BwowtTableAdapter.Fill(Me.CVSVKDataSet.bwowt)

        ' These new rows are the ones saved during scoring: the sdbfgt row once after the loop,
        ' the fvhjbfh row on each pass.
        SdbfgtBindingSource.AddNew()

        FvhjbfhBindingSource.AddNew()
        ' Counting down from 10, the first tick gives 9 and the second gives 8, which triggers
        ' scoring.
        timeLeft = 10


        lblNegMarks.Hide()
        lblNetMarks.Hide()
        lblPositiveMarks.Hide()
        Label2.Hide()
        Label3.Hide()
        Label4.Hide()
        Panel1.Hide()

        lblProc.Hide()
    End Sub

  
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        lblProc.Show()

        Timer1.Start()



    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        LatestPaperKey.Show()
        Me.Hide()
        Me.Close()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Form9.Show()
        Me.Close()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        TestPActivation.ShowPurchaseChoices()
    End Sub
    Dim timeLeft As Integer

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        timeLeft -= 1
        If timeLeft = 0 Then
            Timer1.Stop()

        End If
        
        If timeLeft = 8 Then

            Dim paper As Integer
            Dim net As Integer
            Dim negative As Integer
            Dim positive As Integer
            Dim i As Integer
            Try
                ' On failure the message is shown and the tick ends before any row is changed.
                Me.AWTGG25nkvbfTableAdapter.FillBy(Me.CVSVKDataSet.AWTGG25nkvbf, "2")

            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Return
            End Try

        ' A value of "2" marks the active paper: it becomes "3", is saved, and the next row, if
        ' any, receives "2" and is saved too.
        If Cnelfcveo516dTextBox.Text = "2" Then
            Cnelfcveo516dTextBox.Text = "3"
            ' The paper is read from the current row before the flag is changed and the table
            ' refilled, since the refill moves the selection.
            paper = Integer.Parse(ComboBox7.SelectedValue)


            Me.Validate()
            Me.AWTGG25nkvbfBindingSource.EndEdit()
            Me.AWTGG25nkvbfTableAdapter.Update(Me.CVSVKDataSet.AWTGG25nkvbf)

            ' Fill reloads the full table after the filtered load, so MoveNext can reach the row
            ' after the one just marked.
            Me.AWTGG25nkvbfTableAdapter.Fill(Me.CVSVKDataSet.AWTGG25nkvbf)
            ComboBox3.Text = paper
            ' The last paper has no next one to make current.
            If Me.AWTGG25nkvbfBindingSource.Position < Me.AWTGG25nkvbfBindingSource.Count - 1 Then
                Me.AWTGG25nkvbfBindingSource.MoveNext()
                Cnelfcveo516dTextBox.Text = "2"
            End If


            Me.Validate()
            Me.AWTGG25nkvbfBindingSource.EndEdit()
            Me.AWTGG25nkvbfTableAdapter.Update(Me.CVSVKDataSet.AWTGG25nkvbf)

        Else
            Try
                ' With no "2" flag found, the table is reloaded by "1" and the paper is read from
                ' the current row without changing any flag.
                Me.AWTGG25nkvbfTableAdapter.FillBy(Me.CVSVKDataSet.AWTGG25nkvbf, "1")

            Catch ex As Exception
                MessageBox.Show(ex.Message)
                Return
            End Try


            paper = Integer.Parse(ComboBox7.SelectedValue)

        End If
        Try
            ' Restricts bwowt to the chosen paper's rows; the loop below walks them by position.
            Me.BwowtTableAdapter.FillBy(Me.CVSVKDataSet.bwowt, paper)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Return
        End Try


            ' Each pass scores the current bwowt row, saves it, then moves to the next, so the
            ' totals carry over between passes.
            For i = 1 To 124
                positive = Integer.Parse(Vneq36dTextBox.Text)
                negative = Integer.Parse(FqeoegTextBox.Text)


            net = Integer.Parse(GeonvoTextBox.Text)
            ' Example: three matches and two non-"0" mismatches from zero totals give positive 12,
            ' negative -2 and net 10.
            If FFDfTextBox.Text = BwnpwnTextBox.Text Then
                WtgomgwgTextBox.Text = "4"
                Efo5153gfTextBox.Text = "0"
                    'compute net positive and negative marks
                Vneq36dTextBox.Text = (positive + 4).ToString()
                GeonvoTextBox.Text = (net + 4).ToString()

            End If
            If Not (FFDfTextBox.Text = BwnpwnTextBox.Text) Then

                ' A value of "0" leaves the marks and result fields unchanged.
                If FFDfTextBox.Text = "0" Then

                Else
                    WtgomgwgTextBox.Text = "0"
                    Efo5153gfTextBox.Text = "-1"
                    FqeoegTextBox.Text = (negative - 1).ToString
                    GeonvoTextBox.Text = (net - 1).ToString

                End If

            End If
                'display marks and code
            ' Example: netwb 35 at i = 3 gives 5, and netwb is then rewritten as 30.
            VSVhvTextBox.Text = (Integer.Parse(NetwbTextBox.Text) - i * 10).ToString()

            PasswordTextBox.Text = TbevfdTextBox.Text
            CDvbveTextBox.Text = Vwh18tgTextBox.Text

            ' These fields are reset on the current row before it is saved.
            FFDfTextBox.Text = "0"
            NetwbTextBox.Text = i * 10
            FftiTextBox.Text = "0"
            TbevfdTextBox.Text = "0"

            'insert data

            Me.Validate()
        Me.BwowtBindingSource.EndEdit()
        Me.BwowtTableAdapter.Update(Me.CVSVKDataSet.bwowt)
            Me.FvhjbfhBindingSource.EndEdit()
            Me.FvhjbfhTableAdapter.Update(Me.CVSVKDataSet.fvhjbfh)
            ' A fresh fvhjbfh row is added after the save so the next pass does not overwrite the
            ' saved one.
            FvhjbfhBindingSource.AddNew()
            BwowtBindingSource.MoveNext()
        Next
          
            ' The totals row is saved once, after every bwowt row has been scored.
            Me.SdbfgtBindingSource.EndEdit()
            Me.SdbfgtTableAdapter.Update(Me.CVSVKDataSet.sdbfgt)
            'display the marks
            lblPositiveMarks.Text = Vneq36dTextBox.Text
            lblNegMarks.Text = FqeoegTextBox.Text
            lblNetMarks.Text = GeonvoTextBox.Text
        lblProc.Hide()
        lblNegMarks.Show()
        lblNetMarks.Show()
        lblPositiveMarks.Show()
        Label2.Show()
        Label3.Show()
        Label4.Show()
        Panel1.Show()
        ' Commits any remaining AWTGG25nkvbf edits once the results are shown.
        Me.Validate()
        Me.AWTGG25nkvbfBindingSource.EndEdit()
        Me.AWTGG25nkvbfTableAdapter.Update(Me.CVSVKDataSet.AWTGG25nkvbf)

    End If
    End Sub
End Class
