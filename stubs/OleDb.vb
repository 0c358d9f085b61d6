' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement: it hands
' the program's SQL to SQLite through Mono.Data.Sqlite. Only the members that the program calls are
' here. Compiled into the program only off Windows (src/addressbook1.vbproj); README names it.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Inner As New SqliteConnection()
        Public Property ConnectionString As String = ""

        ''' <summary>
        ''' Takes the Data Source out of the Jet connection string. A missing file fails, as
        ''' under Jet, instead of being created empty.
        ''' </summary>
        Public Sub Open()
            Dim source As String = ConnectionString
            For Each part As String In ConnectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    source = pair(1).Trim().Replace("\", "/")
                End If
            Next
            Inner.ConnectionString = "Data Source=" & source & ";FailIfMissing=True"
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Friend ReadOnly Values As New Generic.List(Of Object)

        ''' <summary>The name is only a label: as in OLE DB, each value binds to the next ?.</summary>
        Public Sub AddWithValue(ByVal parameterName As String, ByVal value As Object)
            Values.Add(value)
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand With {.CommandText = selectCommandText, .Connection = selectConnection}
        End Sub

        ''' <summary>
        ''' Runs the command and adds the rows it returns to the table; a statement that returns
        ''' no rows (INSERT, UPDATE, DELETE) only runs.
        ''' </summary>
        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim con As OleDbConnection = SelectCommand.Connection
            Dim opened As Boolean = con.Inner.State <> ConnectionState.Open
            If opened Then con.Open()
            Try
                Using cmd As New SqliteCommand(SelectCommand.CommandText, con.Inner)
                    For Each value As Object In SelectCommand.Parameters.Values
                        cmd.Parameters.Add(New SqliteParameter With {.Value = value})
                    Next
                    Using adapter As New SqliteDataAdapter(cmd)
                        Return adapter.Fill(dataSet, srcTable)
                    End Using
                End Using
            Finally
                If opened Then con.Close()
            End Try
        End Function
    End Class

End Namespace
