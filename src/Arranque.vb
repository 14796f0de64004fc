''' <summary>
''' What the forms share: the connections they open on the Access files, the calculation object,
''' and the SQL Server connection strings of class BD (which no form reaches).
''' </summary>
Public Module Arranque
    Public MyConnection As OleDb.OleDbConnection
    Public MyConnection2 As OleDb.OleDbConnection
    Public oCalCam As New CalCam
    Public STRconn As String = ""
    Public STRconn2 As String = ""
End Module
