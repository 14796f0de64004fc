' Stand-in for Microsoft Jet OLE DB (System.Data.OleDb), which Mono does not implement.
' Only the members the program calls. Each Access file named in a connection string is loaded,
' once per process, into an in-memory SQLite database from the SQL script beside it with the same
' base name (Calcam.mdb -> Calcam.sql); the queries are handed on to SQLite through Mono.Data.Sqlite.
' The file name is found without regard to "\" or case; the password is ignored.

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Private Shared ReadOnly databases As New Dictionary(Of String, SqliteConnection)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly ConnectionString As String

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ''' <summary>The databases stay loaded for the process; closing a connection has nothing to release.</summary>
        Public Sub Close()
        End Sub

        ''' <summary>The SQLite database loaded from the script that stands for the connection's .mdb.</summary>
        Friend Function Database() As SqliteConnection
            Dim source As String = Nothing
            For Each part As String In ConnectionString.Split(";"c)
                Dim pair() As String = part.Split(New Char() {"="c}, 2)
                If pair.Length = 2 AndAlso pair(0).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then source = pair(1).Trim()
            Next
            If String.IsNullOrEmpty(source) Then Throw New InvalidOperationException("No Data Source in the connection string.")
            source = source.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Dim folder As String = IO.Path.GetDirectoryName(IO.Path.GetFullPath(source))
            Dim script As String = IO.Path.GetFileNameWithoutExtension(source) & ".sql"
            SyncLock databases
                Dim key As String = IO.Path.Combine(folder, script)
                Dim db As SqliteConnection = Nothing
                If Not databases.TryGetValue(key, db) Then
                    Dim found As String = Nothing
                    If IO.Directory.Exists(folder) Then found = IO.Directory.GetFiles(folder).FirstOrDefault(Function(f) IO.Path.GetFileName(f).Equals(script, StringComparison.OrdinalIgnoreCase))
                    If found Is Nothing Then Throw New IO.FileNotFoundException("Database not found: " & source)
                    db = New SqliteConnection("Data Source=:memory:")
                    db.Open()
                    Using load As New SqliteCommand(IO.File.ReadAllText(found), db)
                        load.ExecuteNonQuery()
                    End Using
                    databases(key) = db
                End If
                Return db
            End SyncLock
        End Function
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection
    End Class

    ''' <summary>Values bound to the "?" placeholders in the order they are added; names are ignored, as in OLE DB.</summary>
    Public Class OleDbParameterCollection
        Inherits List(Of Object)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As Object
            Add(value)
            Return value
        End Function
    End Class

    Public Class OleDbDataAdapter
        Inherits Common.DbDataAdapter

        Public Shadows ReadOnly Property SelectCommand As New OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand.CommandText = selectCommandText
            SelectCommand.Connection = selectConnection
        End Sub

        Public Shadows Function Fill(ByVal dataSet As DataSet) As Integer
            Return Fill(dataSet, "Table")
        End Function

        Public Shadows Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Dim db As SqliteConnection = SelectCommand.Connection.Database()
            SyncLock db
                Using command As New SqliteCommand(SelectCommand.CommandText, db)
                    For Each value As Object In SelectCommand.Parameters
                        command.Parameters.Add(New SqliteParameter() With {.Value = value})
                    Next
                    MyBase.SelectCommand = command
                    Try
                        Return MyBase.Fill(dataSet, srcTable)
                    Finally
                        MyBase.SelectCommand = Nothing
                    End Try
                End Using
            End SyncLock
        End Function
    End Class

End Namespace
