' A dialog for entering a machine's power and daily hours of use. On load it takes its caption,
' label and button texts from the first table of Main.DS_Main and prefills both boxes from
' CalCama. Both boxes accept only digits, backspace and CalCama.separator, and Enter moves focus
' like Tab. tbUsar records the outcome before the form closes: 1 after a valid accept, 0 after
' cancel.
Imports System.Data.OleDb
Imports System.Data

Public Class Maquina

    Dim CalCam As New CalCam
    Dim ds_Embalagens As New DataSet
    Dim path As String = CalCam.AppPath + "\Calcam.mdb"
    Dim entrada As Boolean = False
    Dim validar As New Validar

    Private Sub Maquina_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' Character 13 is Enter; marking it handled and sending Tab moves focus to the next
        ' control, which works form-wide because Load turns on KeyPreview.
        If e.KeyChar = Convert.ToChar(13) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub
    Private Sub Button4m_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4m.Click

        ' Each Text is converted to a number when compared, so the machine is accepted only when
        ' power is nonzero and hours are within the accepted range.
        If (validar.valor_numerico(tbPOTEMP.Text) <> 0 And validar.valor_numerico(tbNHUED.Text) >= 1 And validar.valor_numerico(tbNHUED.Text) <= 24) = True Then
            ' 1 marks that the entered machine values were accepted.
            tbUsar.Text = 1
            Me.Close()
        Else
            ' The two checks run independently: with power "0" and hours "30", both boxes turn
            ' silver, two messages appear, and focus ends on tbNHUED because its Focus call runs
            ' last.
            If validar.valor_numerico(tbPOTEMP.Text) = 0 Then
                tbPOTEMP.BackColor = Color.Silver
                tbPOTEMP.Focus()
                MsgBox("O valor de potência deve ser superior a 0!")
            Else
                ' Restores the normal colour so a box marked silver by an earlier attempt is
                ' cleared once it becomes valid.
                tbPOTEMP.BackColor = Color.GhostWhite
            End If
            If validar.valor_numerico(tbNHUED.Text) < 1 Or validar.valor_numerico(tbNHUED.Text) > 24 Then
                tbNHUED.BackColor = Color.Silver
                tbNHUED.Focus()
                MsgBox("A utilização diária deve ser superior a 0h e menor que 24h!")
            Else
                tbNHUED.BackColor = Color.GhostWhite
            End If
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1m.Click
        ' 0 marks that the dialog was left without accepting values.
        tbUsar.Text = 0
        Me.Close()
    End Sub

    Private Sub tbPOTEMP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbPOTEMP.KeyPress
        ' Any key other than a digit, backspace or the separator is swallowed, so typing cannot
        ' add letters to the number.
        If Not Char.IsNumber(e.KeyChar) And (Not e.KeyChar = vbBack) And (Not e.KeyChar = CalCama.separator) Then
            e.Handled = True
        End If
    End Sub

    Private Sub tbNHUED_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbNHUED.KeyPress
        If Not Char.IsNumber(e.KeyChar) And (Not e.KeyChar = vbBack) And (Not e.KeyChar = CalCama.separator) Then
            e.Handled = True
        End If
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1m.Click

    End Sub

    Private Sub Maquina_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.KeyPreview = True
        Dim count As Integer
        'idioma
        For count = 0 To Main.DS_Main.Tables.Item(0).Rows.Count - 1
            If (Main.DS_Main.Tables.Item(0).Rows.Item(count).Item("Label").ToString = "Maquina") Then
                Me.Text = Main.DS_Main.Tables.Item(0).Rows.Item(count).Item(Main.language).ToString
            End If
            If (Main.DS_Main.Tables.Item(0).Rows.Item(count).Item("Label").ToString = "Label1m") Then
                Label1m.Text = Main.DS_Main.Tables.Item(0).Rows.Item(count).Item(Main.language).ToString
            End If
            If (Main.DS_Main.Tables.Item(0).Rows.Item(count).Item("Label").ToString = "Label2m") Then
                Label2m.Text = Main.DS_Main.Tables.Item(0).Rows.Item(count).Item(Main.language).ToString
            End If
            If (Main.DS_Main.Tables.Item(0).Rows.Item(count).Item("Label").ToString = "Button1m") Then
                Button1m.Text = Main.DS_Main.Tables.Item(0).Rows.Item(count).Item(Main.language).ToString
            End If
            If (Main.DS_Main.Tables.Item(0).Rows.Item(count).Item("Label").ToString = "Button4m") Then
                Button4m.Text = Main.DS_Main.Tables.Item(0).Rows.Item(count).Item(Main.language).ToString
            End If
        Next

        ' Starts from the values already held by CalCama so reopening the dialog shows the current
        ' figures.
        tbPOTEMP.Text = CalCama.tbPOTEMP
        tbNHUED.Text = CalCama.tbNHUED

    End Sub
End Class
