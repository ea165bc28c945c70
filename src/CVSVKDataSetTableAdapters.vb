Imports Mono.Data.Sqlite

Namespace CVSVKDataSetTableAdapters

    ''' <summary>
    ''' Reads and writes one table of CVSVK.db. The database is made from CVSVK.sql, shipped beside
    ''' the program, the first time it is opened empty.
    ''' </summary>
    Public Class TableAdapter
        Inherits System.ComponentModel.Component

        Private ReadOnly tableName As String
        Private ReadOnly key As String

        Public Property ClearBeforeFill As Boolean

        Protected Sub New(ByVal tableName As String, Optional ByVal key As String = Nothing)
            Me.tableName = tableName
            Me.key = key
        End Sub

        Friend Shared Function Open() As SqliteConnection
            Dim connection As New SqliteConnection(My.Settings.CVSVKConnectionString)
            connection.Open()
            Using command = connection.CreateCommand()
                command.CommandText = "SELECT count(*) FROM sqlite_master"
                If CLng(command.ExecuteScalar()) = 0 Then
                    Dim folder = IO.Path.GetDirectoryName(GetType(TableAdapter).Assembly.Location)
                    command.CommandText = IO.File.ReadAllText(IO.Path.Combine(folder, "CVSVK.sql"))
                    command.ExecuteNonQuery()
                End If
            End Using
            Return connection
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return FillWith(dataTable, "SELECT * FROM " & tableName & " ORDER BY rowid", Nothing)
        End Function

        ''' <summary>Fills the rows the query selects, given @value.</summary>
        Protected Function FillWith(ByVal dataTable As DataTable, ByVal query As String, ByVal value As Object) As Integer
            If ClearBeforeFill Then
                dataTable.Clear()
            End If
            Using connection = Open(), command = connection.CreateCommand()
                command.CommandText = query
                command.Parameters.AddWithValue("@value", value)
                Using adapter As New SqliteDataAdapter(command)
                    Return adapter.Fill(dataTable)
                End Using
            End Using
        End Function

        ''' <summary>Inserts the added rows and rewrites the changed ones, found by their key.</summary>
        Public Function Update(ByVal dataTable As DataTable) As Integer
            Dim columns = (From column As DataColumn In dataTable.Columns Select column.ColumnName).ToArray()
            Dim changed = (From row As DataRow In dataTable.Rows Where row.RowState = DataRowState.Added OrElse row.RowState = DataRowState.Modified).ToArray()
            Using connection = Open()
                For Each row In changed
                    Using command = connection.CreateCommand()
                        If row.RowState = DataRowState.Added Then
                            command.CommandText = String.Format("INSERT INTO {0} ({1}) VALUES (@{2})", tableName, String.Join(", ", columns), String.Join(", @", columns))
                        Else
                            command.CommandText = String.Format("UPDATE {0} SET {1} WHERE {2} = @original", tableName, String.Join(", ", From column In columns Select column & " = @" & column), key)
                            command.Parameters.AddWithValue("@original", row(key, DataRowVersion.Original))
                        End If
                        For Each column In columns
                            command.Parameters.AddWithValue("@" & column, row(column))
                        Next
                        command.ExecuteNonQuery()
                    End Using
                    row.AcceptChanges()
                Next
            End Using
            Return changed.Length
        End Function
    End Class

    Public Class AWTGG25nkvbfTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("AWTGG25nkvbf", "BAIff")
        End Sub

        ''' <summary>The papers in one state: "1" not taken, "2" the current one, "3" done.</summary>
        Public Function FillBy(ByVal dataTable As DataTable, ByVal state As String) As Integer
            Return FillWith(dataTable, "SELECT * FROM AWTGG25nkvbf WHERE cnelfcveo516d = @value ORDER BY rowid", state)
        End Function
    End Class

    Public Class bwowtTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("bwowt", "vwh18tg")
        End Sub

        ''' <summary>The questions of one paper.</summary>
        Public Function FillBy(ByVal dataTable As DataTable, ByVal paper As Integer) As Integer
            Return FillWith(dataTable, "SELECT * FROM bwowt WHERE BAIff = @value ORDER BY rowid", paper)
        End Function
    End Class

    Public Class fvhjbfhTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("fvhjbfh")
        End Sub

        ''' <summary>The results of one paper, in the order of its questions.</summary>
        Public Function FillBy(ByVal dataTable As DataTable, ByVal paper As Integer) As Integer
            Return FillWith(dataTable, "SELECT fvhjbfh.* FROM fvhjbfh JOIN bwowt ON CDvbve = vwh18tg WHERE bwowt.BAIff = @value ORDER BY bwowt.rowid", paper)
        End Function
    End Class

    Public Class sdbfgtTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("sdbfgt")
        End Sub
    End Class

    Public Class BOCDTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("BOCD", "vbege")
        End Sub
    End Class

    Public Class VCFSTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("VCFS", "vfvf")
        End Sub
    End Class

    Public Class hzcviTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("hzcvi", "fdvjbvj")
        End Sub
    End Class

    Public Class GPT1257jwpsenTableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("GPT1257jwpsen", "Dhek78bnID")
        End Sub
    End Class

    ''' <summary>Saves the changes of a whole data set through the adapters it is given.</summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property AWTGG25nkvbfTableAdapter As AWTGG25nkvbfTableAdapter
        Public Property bwowtTableAdapter As bwowtTableAdapter
        Public Property fvhjbfhTableAdapter As fvhjbfhTableAdapter
        Public Property sdbfgtTableAdapter As sdbfgtTableAdapter
        Public Property BOCDTableAdapter As BOCDTableAdapter
        Public Property VCFSTableAdapter As VCFSTableAdapter
        Public Property hzcviTableAdapter As hzcviTableAdapter
        Public Property GPT1257jwpsenTableAdapter As GPT1257jwpsenTableAdapter
        ' The data set has no tables for these; the forms only ever set them to Nothing.
        Public Property DJTooP279LKTableAdapter As TableAdapter
        Public Property GDggTableAdapter As TableAdapter
        Public Property KsWesaj99KTableAdapter As TableAdapter
        Public Property NOGDcgw_TableAdapter As TableAdapter
        Public Property OhfeiTableAdapter As TableAdapter
        Public Property SdnwqiTableAdapter As TableAdapter
        Public Property vdsjvbvTableAdapter As TableAdapter

        Public Function UpdateAll(ByVal dataSet As CVSVKDataSet) As Integer
            Dim adapters As TableAdapter() = {AWTGG25nkvbfTableAdapter, bwowtTableAdapter, fvhjbfhTableAdapter, sdbfgtTableAdapter, BOCDTableAdapter, VCFSTableAdapter, hzcviTableAdapter, GPT1257jwpsenTableAdapter}
            Dim tables = {dataSet.AWTGG25nkvbf, dataSet.bwowt, dataSet.fvhjbfh, dataSet.sdbfgt, dataSet.BOCD, dataSet.VCFS, dataSet.hzcvi, dataSet.GPT1257jwpsen}
            Dim saved As Integer
            For i = 0 To adapters.Length - 1
                If adapters(i) IsNot Nothing Then
                    saved += adapters(i).Update(tables(i))
                End If
            Next
            Return saved
        End Function
    End Class
End Namespace
