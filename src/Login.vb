' Login dialog that checks a typed serial number against the first user row of an Access database,
' loaded when the form opens. The table is filled into dtSet by ImportExcel during Load, and
' EfectuarLogin later compares against it, so the load must happen first. A match saves the serial
' in the registry, closes this form and opens the main menu. Attempts counted by OK_Click decide
' whether a check runs at all.
Imports Microsoft.Win32
Imports System.Threading

Public Class Login

    Private objBD As New BD
    Private objCalCam As New CalCam
    Private reg As New Registo(Application.ProductName)

    Private intLoginAttempts As Integer
    Private DS As New DataSet
    ''' <summary>
    ''' The database file is expected beside the application, in the folder returned by
    ''' objCalCam.AppPath.
    ''' </summary>
    Private path As String = objCalCam.AppPath() & "\Calcam.mdb"

    Private dtSet As System.Data.DataSet
    Private lingua As String = Thread.CurrentThread.CurrentCulture.Name

    ''' <summary>
    ''' The argument is not read; the connection always uses the path field.
    ''' </summary>
    Private Sub ImportExcel(ByVal PrmPathExcelFile As String)

        MyConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; " & _
        "Data Source=" & path & ";" & _
        "Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")

        Dim MyCommand As System.Data.OleDb.OleDbDataAdapter
        MyCommand = New OleDb.OleDbDataAdapter("select utilizador, id_tipo from tUtilizador", MyConnection)

        ' Without this mapping the filled table would be named "Table"; it is named "Excel"
        ' instead.
        MyCommand.TableMappings.Add("Table", "Excel")

        dtSet = New System.Data.DataSet
        MyCommand.Fill(dtSet)

        MyConnection.Close()

    End Sub

    ''' <summary>
    ''' The counter is only raised by OK_Click. Its value picks the branch: 1, 2 and 4 run the
    ''' check, 3 only warns and clears the box, and 5 or more refuse.
    ''' </summary>
    Private Sub EfectuarLogin()

        If intLoginAttempts = 3 Then

            If lingua = "pt-PT" Then
                MsgBox("Última Tentativa")
            Else
                MsgBox("Last Chance")
            End If

            Me.TextBox1.Text = ""
            Me.TextBox1.Focus()

        ElseIf intLoginAttempts > 4 Then

            If lingua = "pt-PT" Then
                MsgBox("Demasiadas Tentativas!", MsgBoxStyle.Exclamation, Me.Text)
            Else
                MsgBox("Too Many Attempts!", MsgBoxStyle.Exclamation, Me.Text)
            End If

        Else


            Try

                ' chk if record exists
                If dtSet.Tables(0).Rows(0).Item(0).ToString = Me.TextBox1.Text Then

                    ' Write the registry
                    If reg.existe_campo("serial") = False Then
                        reg.adiciona_campos("serial", Me.TextBox1.Text)
                    Else
                        reg.altera_valor_campo("serial", Me.TextBox1.Text)
                    End If

                    ' Close the registry
                    reg.fechar()

                    ' The form closes before the main form's menu access is set up.
                    Close()
                    My.Forms.Main.AcessoMenu()

                Else

                    Me.TextBox1.Text = ""
                    Me.TextBox1.Focus()

                    If lingua = "pt-PT" Then
                        MsgBox("O utilizador número de série inserido não existe ou algum dos dados encontra-se incorrecto. Contacte o administrador do Sistema", MsgBoxStyle.Exclamation, "Utilizador não registado")
                    Else
                        MsgBox("The user serial number entered does not exist or some of the data is incorrect. Contact your System Administrator", MsgBoxStyle.Exclamation, "Unregistered user")
                    End If

                End If

            Catch ex As Exception
                MsgBox(ex.Message(), MsgBoxStyle.Critical, "Login")
            End Try

        End If

    End Sub

    Private Sub OK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OK.Click

        ' Empty input is not counted as an attempt.
        If TextBox1.Text <> "" Then

            intLoginAttempts = intLoginAttempts + 1

            EfectuarLogin()

        Else

            MsgBox("Tem que preencher o Número de Série de forma correcta de forma a efectuar a autenticação!")

        End If


    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        Try

            Dim intAsci As Short
            intAsci = CShort(Asc(e.KeyChar))

            ' Enter has character code 13. This path goes straight to EfectuarLogin, skipping the
            ' empty check and the attempt counter.
            If intAsci = System.Windows.Forms.Keys.Enter Then

                EfectuarLogin()

            End If

        Catch ex As Exception
            MsgBox(ex.Message(), MsgBoxStyle.Information, "Premir uma tecla")
        End Try

    End Sub


    ''' <summary>
    ''' End stops the whole application, not only this dialog.
    ''' </summary>
    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cancel.Click
        End
    End Sub

    Private Sub Login_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        If lingua = "pt-PT" Then
            Me.OK.Text = "Ok"
            Me.Cancel.Text = "Cancelar"
            Me.UsernameLabel.Text = "Número de Série"
        Else
            Me.OK.Text = "Ok"
            Me.Cancel.Text = "Cancel"
            Me.UsernameLabel.Text = "Serial Number"
        End If

        ' This must run before any login attempt, because EfectuarLogin reads dtSet.
        ImportExcel(path)

    End Sub

End Class
