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
        Using connection = OnlineGPATSoft.CVSVKDataSetTableAdapters.TableAdapter.Open(), command = connection.CreateCommand()
            command.CommandText = sql
            command.ExecuteNonQuery()
        End Using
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
