' Keeps named string values in one writable registry key under HKEY_LOCAL_MACHINE\SOFTWARE. Each
' constructor opens SOFTWARE and uses existe_pasta to look for the folder among its subkeys. It
' then reopens SOFTWARE\<folder>, or creates it, so regiskey points at that folder. Every later
' value method reads and writes through that shared regiskey, so they rely on the constructor
' having succeeded and on fechar not yet having been called.
Imports Microsoft.Win32
Imports Microsoft.Win32.Registry
Imports Microsoft.Win32.RegistryKey
Public Class Registo
    Dim regiskey As RegistryKey
    Private Pasta As String

    ''' <summary>
    ''' Errors while opening are caught with no message.
    ''' </summary>
    Public Sub New(ByVal umaPasta As String)

        Try
            Pasta = umaPasta
            'abre o caminho apartir da pasta acima
            regiskey = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
            'é o primeiro nivel/pasta acima do running
            If existe_pasta() Then
                'Abre o caminho a partir da pasta
                regiskey = Registry.LocalMachine.OpenSubKey("SOFTWARE\" & Pasta, True)

            Else
                cria_pasta()
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Same steps as the other constructor, with the folder fixed to SoftwareEst.
    ''' </summary>
    Public Sub New()

        Try
            Pasta = "SoftwareEst"
            'abre o caminho apartir da pasta acima
            regiskey = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
            'é o primeiro nivel/pasta acima do running
            If existe_pasta() Then
                'Abre o caminho a partir da pasta
                regiskey = Registry.LocalMachine.OpenSubKey("SOFTWARE\" & Pasta, True)

            Else
                cria_pasta()
            End If

        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Only meaningful while regiskey still points at SOFTWARE. The match ignores case, so
    ''' "softwareest" finds SoftwareEst, and an error counts as not found.
    ''' </summary>
    Function existe_pasta() As Boolean
        Dim num_pastas As Integer
        Dim indice As Integer
        Dim nome_pasta As String
        Try
            Dim nomes_pastas As Array
            nomes_pastas = regiskey.GetSubKeyNames()
            num_pastas = nomes_pastas.Length
            For indice = 0 To num_pastas - 1
                nome_pasta = nomes_pastas(indice)
                If String.Compare(nome_pasta, Pasta, True) = 0 Then
                    Return True
                End If
            Next

        Catch ex As Exception
            Return False
        End Try
        Return False

    End Function

    ''' <summary>
    ''' Creates the folder under SOFTWARE, then reopens it by full path with write access.
    ''' </summary>
    Sub cria_pasta()
        Try

            regiskey.CreateSubKey(Pasta)
            regiskey = Registry.LocalMachine.OpenSubKey("SOFTWARE\" & Pasta, True)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Cria pasta no registo")
        End Try
    End Sub

    ''' <summary>
    ''' GetValue gives Nothing for a value name that does not exist.
    ''' </summary>
    Public Function existe_campo(ByVal umCampo As String) As Boolean
        If regiskey.GetValue(umCampo) = Nothing Then
            Return False
        End If
        Return True
    End Function
    ''' <summary>
    ''' Never overwrites: returns True only when the value was missing and has just been written.
    ''' </summary>
    Public Function adiciona_campos(ByVal umCampo As String, ByVal valor_inicial As String) As Boolean

        Try
            If Not existe_campo(umCampo) Then
                regiskey.SetValue(umCampo, valor_inicial)
                Return True
            End If

        Catch ex As Exception
            Return False
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Creates or replaces the value, returning False only when SetValue throws.
    ''' </summary>
    Public Function altera_valor_campo(ByVal umCampo As String, ByVal umValor As String) As Boolean

        Try
            regiskey.SetValue(umCampo, umValor)
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns "" after an error, or Nothing when the value does not exist.
    ''' </summary>
    Public Function le_valor_campo(ByVal umCampo As String) As String
        Dim valor As String = ""
        Try
            valor = regiskey.GetValue(umCampo)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Le campo do registo")
        End Try
        Return valor
    End Function

    ''' <summary>
    ''' With the default constructor this gives HKEY_LOCAL_MACHINE\SOFTWARE\SoftwareEst.
    ''' </summary>
    Public Function ver_caminho() As String
        Dim caminho As String = ""
        Try
            caminho = regiskey.Name.ToString
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Verifica o caminho da registo")
        End Try
        Return caminho
    End Function
    Public Sub fechar()
        Try
            regiskey.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Function remove_valor_campo(ByVal umCampo As String, ByVal umValor As String) As Boolean

        Try
            ' umValor fills DeleteValue's throw-on-missing flag as a Boolean, so with "True" a
            ' missing value makes this return False.
            regiskey.DeleteValue(umCampo, umValor)
            Return True

        Catch ex As Exception
            Return False
        End Try
    End Function

End Class
