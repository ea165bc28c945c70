Public Class TestAthent

    Private Sub TestAthent_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        AdaptBindings(Me)
        Me.BOCDTableAdapter.Fill(Me.CVSVKDataSet.BOCD)
        Me.VCFSTableAdapter.Fill(Me.CVSVKDataSet.VCFS)
        Me.GPT1257jwpsenTableAdapter.Fill(Me.CVSVKDataSet.GPT1257jwpsen)
        Panel2.Show()
        Panel3.Hide()
    End Sub

    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        If txtPKM1.Text = "" OrElse txtPKM2.Text = "" OrElse txtPKM3.Text = "" OrElse txtPKM4.Text = "" Then
            MsgBox("Please enter the licence key in all the four boxes.")
        ElseIf LicenceServer.Check(VeggvdTextBox.Text, txtPKM1.Text & "-" & txtPKM2.Text & "-" & txtPKM3.Text & "-" & txtPKM4.Text) Then
            ' BHLIfe5nk "1" keeps the activation, so the next start goes straight to Home.
            BHLIfe5nkTextBox.Text = "1"
            Me.Validate()
            Me.GPT1257jwpsenBindingSource.EndEdit()
            Me.GPT1257jwpsenTableAdapter.Update(Me.CVSVKDataSet.GPT1257jwpsen)
            Panel2.Hide()
            Panel3.Show()
        Else
            MsgBox("The licence key is not valid for your authentication code.")
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Form9.Show()
        Me.Hide()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        TestPActivation.Show()
        Me.Hide()
    End Sub
End Class
