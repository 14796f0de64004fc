' Reads a whole text file into a string and writes a string out to a file. Neither method throws:
' each records the exception message in the optional ByRef ErrInfo.
Imports System.IO


Public Class Ficheiro

    ''' <summary>
    ''' On failure, returns an empty string, so a read error can only be told apart from an empty
    ''' file by checking ErrInfo.
    ''' </summary>
    Public Function GetFileContents(ByVal FullPath As String, Optional ByRef ErrInfo As String = "") As String
        Dim strContents As String
        Dim objReader As StreamReader

        Try
            objReader = New StreamReader(FullPath)
            strContents = objReader.ReadToEnd()
            objReader.Close()
            Return strContents
        Catch Ex As Exception
            ErrInfo = Ex.Message
        End Try
        Return ""
    End Function
    ''' <summary>
    ''' StreamWriter overwrites any existing file. Returns True only after the write and close both
    ''' succeed.
    ''' </summary>
    Public Function SaveTextToFile(ByVal strData As String, ByVal FullPath As String, Optional ByRef ErrInfo As String = "") As Boolean
        Dim bAns As Boolean = False
        Dim objReader As StreamWriter
        Try
            objReader = New StreamWriter(FullPath)
            objReader.Write(strData)
            objReader.Close()
            bAns = True
        Catch Ex As Exception
            ErrInfo = Ex.Message

        End Try
        Return bAns
    End Function

End Class
