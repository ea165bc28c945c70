Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs the program's forms on a fresh database of its own, made by the program in a
''' new data directory, and closes every form it opened.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Private ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())

    Protected Sub New()
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
    End Sub

    Friend ReadOnly Property Forms As OnlineGPATSoft.My.MyProject.MyForms
        Get
            Return OnlineGPATSoft.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Lets the forms' timers and posted events run for the given time.</summary>
    Protected Shared Sub Pump(ByVal seconds As Double)
        Dim until = Date.Now.AddSeconds(seconds)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Date.Now < until
    End Sub

    ''' <summary>Runs the action and returns the text of the message box it showed, closing it.</summary>
    Protected Shared Function Message(ByVal action As Action) As String
        Dim text As String = Nothing
        Dim closer As New Timer With {.Interval = 50}
        AddHandler closer.Tick,
            Sub()
                For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.GetType().Name = "MessageBoxForm").ToList()
                    text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    box.Close()
                Next
            End Sub
        closer.Start()
        action()
        closer.Dispose()
        Return text
    End Function

    Protected Shared Function Query(ByVal sql As String) As Object
        Using connection = OnlineGPATSoft.CVSVKDataSetTableAdapters.TableAdapter.Open(), command = connection.CreateCommand()
            command.CommandText = sql
            Return command.ExecuteScalar()
        End Using
    End Function

    Protected Shared Sub Execute(ByVal sql As String)
        Query(sql)
    End Sub

    ''' <summary>Takes the current paper: questions 1 and 2 right, 3 wrong, 4 marked, the rest blank.</summary>
    Protected Sub TakeTheExam(Optional ByVal paper As Integer = 1)
        Dim instructions = Forms.Main
        instructions.Show()
        For stepNumber = 1 To 3
            instructions.Button3.PerformClick()
        Next
        instructions.Button1.PerformClick()
        Dim exam = Forms.Form4
        Assert.Equal("Qn 1 of 124", exam.lblQnNo.Text)
        Assert.Equal("Question 1 of mock test " & paper, exam.Label10.Text)
        exam.RadioButton1.Checked = True
        exam.Button2.PerformClick()
        exam.RadioButton3.Checked = True
        exam.Button1.PerformClick()
        Assert.False(exam.RadioButton3.Checked)
        exam.RadioButton2.Checked = True
        exam.Button2.PerformClick()
        exam.RadioButton1.Checked = True
        exam.Button2.PerformClick()
        exam.CheckBox1.Checked = True
        exam.Button7.PerformClick()
        Assert.Equal("Qn 3 of 124", exam.lblQnNo.Text)
        Assert.True(exam.RadioButton1.Checked)
        exam.Button3.PerformClick()
        Assert.True(exam.IsDisposed)
        Assert.True(Forms.Form19.Visible)
    End Sub

    ''' <summary>Takes the current paper as TakeTheExam does and views its score card.</summary>
    Protected Sub ScoreTheExam(Optional ByVal paper As Integer = 1)
        TakeTheExam(paper)
        Forms.Form19.Button1.PerformClick()
        Pump(3)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.OfType(Of Form)().ToList()
            form.Close()
        Next
        Pump(0.1)
        SqliteConnection.ClearAllPools()
        IO.Directory.Delete(folder, True)
    End Sub
End Class
