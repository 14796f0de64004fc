''' <summary>
''' Form that collects a name and a numeric value, filtering keystrokes as they are typed and
''' checking each field again when focus leaves it. On load it turns on KeyPreview so the form-level
''' KeyPress handler sees Enter before the focused control does. Captions for the form, two labels
''' and the close button come from the first table of Main.DS_Main, matched on the Label column and
''' read from the column named by Main.language. The close button only closes the form.
''' </summary>
Public Class Embalagem_outra

#Region "Botões"
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4doe.Click
        Close()
    End Sub
#End Region

#Region "Alterar_Layout_Teclado"
    Private Sub Embalagem_outra_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Character 13 is Enter; marking it handled and sending Tab moves focus to the next
        ' control instead.
        If e.KeyChar = Convert.ToChar(13) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub
#End Region

#Region "Validar Input"
    Private Sub tbOutraEmbalagem_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbOutraEmbalagem.KeyPress
        ' Only letters, backspace and CalCama.separator get through; digits and spaces are
        ' rejected.
        If Char.IsLetter(e.KeyChar) = False And e.KeyChar <> vbBack And e.KeyChar <> CalCama.separator Then
            e.Handled = True
        End If
    End Sub
    Private Sub tbCPEMB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbCPEMB.KeyPress
        ' Repeated separators still pass this filter, which is why the Leave handler re-checks
        ' with IsNumeric.
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> vbBack And e.KeyChar <> CalCama.separator Then
            e.Handled = True
        End If
    End Sub
#End Region

#Region "Validar_Input"


    Private Sub tbOutraEmbalagem_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbOutraEmbalagem.Leave
        If tbOutraEmbalagem.Text <> "" Then
            tbOutraEmbalagem.BackColor = Color.GhostWhite
        Else
            MsgBox("É necessário o nome da embalagem!")
            tbOutraEmbalagem.BackColor = Color.Silver
            ' Focus goes back to the empty field, so the user cannot leave it without a name.
            tbOutraEmbalagem.Focus()
        End If
    End Sub
    Private Sub tbCPEMB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbCPEMB.Leave
        If tbCPEMB.Text <> "" Then
            ' OrElse keeps CDbl from running on non-numeric text; for example "0.05" is rejected
            ' as below 0.1, while "2" is accepted.
            If Not IsNumeric(tbCPEMB.Text) OrElse CDbl(tbCPEMB.Text) < 0.1 Then
                tbCPEMB.BackColor = Color.Silver
                tbCPEMB.Focus()
                MsgBox("O valor do Calor Específico deve ser maior que 0!")
            Else
                tbCPEMB.BackColor = Color.GhostWhite
            End If
        Else
            MsgBox("É necessário introduzir o valor do Calor Específico!")
            tbCPEMB.BackColor = Color.Silver
            tbCPEMB.Focus()
        End If
    End Sub
#End Region

#Region "Alterar_Linguagem"

    Private Sub Embalagem_outra_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KeyPreview = True
        Dim i, rowsCount As Integer
        rowsCount = Main.DS_Main.Tables(0).Rows.Count
        For i = 0 To rowsCount - 1
            ' Each row is tested against all four control names; a control with no matching row
            ' keeps its designer text.
            If Main.DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Embalagem_outra" Then Me.Text = Main.DS_Main.Tables(0).Rows(i).Item(Main.language).ToString
            If Main.DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Label1doe" Then Me.Label1doe.Text = Main.DS_Main.Tables(0).Rows(i).Item(Main.language).ToString
            If Main.DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Label2doe" Then Me.Label2doe.Text = Main.DS_Main.Tables(0).Rows(i).Item(Main.language).ToString
            If Main.DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Button4doe" Then Me.Button4doe.Text = Main.DS_Main.Tables(0).Rows(i).Item(Main.language).ToString
        Next
    End Sub
#End Region
End Class
