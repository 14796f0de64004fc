' Wraps two SQL Server connections, opened from the STRconn and STRconn2 strings, and offers
' helpers that run text queries, non-queries and stored procedures on them. Each helper first
' calls connectDB or connectDB2, does its work, and reports SqlException through a message box,
' returning an empty or partly filled result or False instead of throwing. num_linhas and existe
' build on sqlQuery to count or test rows.
Imports System.Data.SqlClient


Public Class BD

#Region "Variaveis"
    ''' <summary>
    ''' Reused by every call; the connection string is set only while closed, since SqlConnection
    ''' rejects changing it while open.
    ''' </summary>
    Private conn As New SqlConnection
    Private conn2 As New SqlConnection
#End Region

#Region "Ligação"
    Public Function connectDB() As Boolean
        Try
            ' An already open connection is reused as is and still yields True; only SqlException
            ' is caught, so other failures propagate to the caller.
            If conn.State = ConnectionState.Closed Then
                conn.ConnectionString = STRconn
                conn.Open()
            End If
            Return True
        Catch ex As SqlClient.SqlException
            MsgBox(ex.Message, MsgBoxStyle.Information, "Erro de Conexão")
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same logic as connectDB, but for conn2 and STRconn2.
    ''' </summary>
    Public Function connectDB2() As Boolean
        Try
            If conn2.State = ConnectionState.Closed Then
                conn2.ConnectionString = STRconn2
                conn2.Open()
            End If
            Return True
        Catch ex As SqlClient.SqlException
            MsgBox(ex.Message, MsgBoxStyle.Information, "Erro de Conexão")
            Return False
        End Try
    End Function

    Private Sub closeDB()
        If conn.State = ConnectionState.Open Then
            conn.Close()
        End If
    End Sub

    Private Sub closeDB2()
        If conn2.State = ConnectionState.Open Then
            conn2.Close()
        End If
    End Sub

#End Region

#Region "SELECT e Verificações"
    Public Function sqlQuery(ByVal query As String) As DataSet
        Dim ds As New DataSet
        If connectDB() Then
            Try
                Dim da As New SqlClient.SqlDataAdapter(query, conn)
                ' Maps the default source table name so the result is named "Tabela"; when the
                ' connection fails the DataSet has zero tables.
                da.TableMappings.Add("Table", "Tabela")
                da.Fill(ds, "Tabela")
                closeDB()
                Return ds
            Catch ex As SqlClient.SqlException
                closeDB()
                MsgBox(ex.Message, MsgBoxStyle.Information, "B.D -> Erro de Listagem")
                Return ds
            End Try
        Else
            Return ds
        End If
    End Function

    Public Function sqlQuery2(ByVal query As String) As DataSet
        Dim ds As New DataSet
        If connectDB2() Then
            Try
                Dim da As New SqlClient.SqlDataAdapter(query, conn2)
                da.TableMappings.Add("Table", "Tabela")
                da.Fill(ds, "Tabela")
                closeDB2()
                Return ds
            Catch ex As SqlClient.SqlException
                closeDB2()
                MsgBox(ex.Message, MsgBoxStyle.Information, "B.D -> Erro de Listagem")
                Return ds
            End Try
        Else
            Return ds
        End If
    End Function

    'Utilizar para Delete, Inserir e Update
    Public Function sqlIDU(ByVal query As String) As Boolean
        If connectDB() Then
            Try
                ' The adapter only holds the command; the text runs through
                ' InsertCommand.ExecuteNonQuery, so DELETE, INSERT or UPDATE all work.
                Dim da As New SqlClient.SqlDataAdapter(query, conn)
                da.InsertCommand = New SqlClient.SqlCommand(query, conn)
                da.InsertCommand.ExecuteNonQuery()
                closeDB()
                ' True means the statement ran, even if it affected no rows.
                Return True
            Catch ex As SqlClient.SqlException
                closeDB()
                MsgBox(ex.Message, MsgBoxStyle.Information, "Erro Conecção")
                Return False
            End Try
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Counts rows in the first result table; a failed connection gives a DataSet with no tables,
    ''' so 0 is returned.
    ''' </summary>
    Public Function num_linhas(ByVal strSQL As String) As Integer
        Try
            Dim ds As DataSet = sqlQuery(strSQL)
            If ds.Tables.Count = 0 Then Return 0
            Return ds.Tables(0).Rows.Count
        Catch ex As SqlClient.SqlException
            MsgBox(ex)
        End Try

    End Function

    ''' <summary>
    ''' True when at least one row came back, e.g. a count of 3 gives True and 0 gives False.
    ''' </summary>
    Public Function existe(ByVal strSQL As String) As Boolean
        If (num_linhas(strSQL) > 0) Then
            Return True
        Else
            Return False
        End If
    End Function


#End Region

#Region "Procedimento"
    Public Function sqlPROCEDIMENTO(ByVal nomeProc As String, ByVal paraEntrada As SqlClient.SqlParameterCollection) As Boolean
        If connectDB() Then
            Try
                Dim cmd As New SqlClient.SqlCommand(nomeProc, conn)
                cmd.CommandType = CommandType.StoredProcedure
                ' Each parameter is cloned because a SqlParameter may belong to only one
                ' collection; output values therefore land on the clones, not on the caller's
                ' parameters.
                For Each p As SqlClient.SqlParameter In paraEntrada
                    cmd.Parameters.Add(DirectCast(DirectCast(p, ICloneable).Clone(), SqlClient.SqlParameter))
                Next
                cmd.ExecuteNonQuery()
                Return True
            Catch ex As Exception
                closeDB()
                MsgBox(ex.Message, MsgBoxStyle.Information, "Erro Procedimento")
                Return False
            End Try
        Else
            Return False
        End If
    End Function
#End Region

#Region "SELECT - LINKED"
    Public Function sqlQueryLinked(ByVal query As String, ByVal table As String) As DataSet
        Dim ds As New DataSet
        If connectDB() Then
            Try
                Dim da As New SqlClient.SqlDataAdapter(query, conn)
                ' The result table is named after the caller's table argument instead of "Tabela".
                da.TableMappings.Add("Table", table)
                da.Fill(ds, table)
                closeDB()
                Return ds
            Catch ex As SqlClient.SqlException
                closeDB()
                MsgBox(ex.Message, MsgBoxStyle.Information, "B.D -> Erro de Listagem")
                Return ds
            End Try
        Else
            Return ds
        End If
    End Function

    ''' <summary>
    ''' Returns the adapter itself, with its SelectCommand bound to conn and the table mapping, so
    ''' the caller can fill or update with it later; the DataSet filled here is discarded.
    ''' </summary>
    Public Function sqlAdapter(ByVal query As String, ByVal table As String) As SqlClient.SqlDataAdapter
        Dim da As New SqlClient.SqlDataAdapter
        Dim ds As New DataSet
        If connectDB() Then
            Try
                da = New SqlClient.SqlDataAdapter(query, conn)
                da.TableMappings.Add("Table", table)
                da.Fill(ds, table)
                closeDB()
                Return da
            Catch ex As SqlClient.SqlException
                closeDB()
                MsgBox(ex.Message, MsgBoxStyle.Information, "B.D -> Erro de Listagem")
                Return da
            End Try
        Else
            ' On connection failure the returned adapter has no SelectCommand.
            Return da
        End If

    End Function
#End Region

#Region "Get's"
    ''' <summary>
    ''' Hands out the shared instance, so closing or changing it affects every later call on this
    ''' object.
    ''' </summary>
    Public Function get_conn() As SqlConnection
        Return conn
    End Function
    Public Function get_conn2() As SqlConnection
        Return conn2
    End Function
#End Region


End Class
