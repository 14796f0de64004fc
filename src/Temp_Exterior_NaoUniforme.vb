''' <summary>
''' A form that shows captions in the current language, loads six temperatures from CalCama into
''' text boxes, and lets the user edit them. The captions are looked up in DS_Main by control name.
''' Each box has three handlers: Click selects its text, KeyPress blocks typed characters other than
''' digits, backspace and minus, and Leave re-checks the finished entry. The two buttons close the
''' form. They report back only by setting CalCama.TempExterior, True from Button4tenu and False
''' from Button1tenu.
''' </summary>
Public Class Temp_Exterior_NaoUniforme

    ''' <summary>
    ''' One instance shared by all six Leave handlers; only its valida_num_neg method is used here.
    ''' </summary>
    Dim validar As New Validar

    Private Sub Temp_Exterior_NaoUniforme_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Every row of table 0 is compared with every control name, so each matching row
        ' overwrites the caption. If two rows carry the same Label value, the later row's text
        ' wins.
        Dim Total_Campos_Rows As Integer = DS_Main.Tables(0).Rows.Count

        For rows As Integer = 0 To Total_Campos_Rows - 1

            ' The Label column holds the control name. The column named by language holds the text
            ' shown, so a control with no matching row keeps its designer caption.
            If DS_Main.Tables(0).Rows(rows)("Label").ToString = "Temp_Exterior_NaoUniforme" Then
                Text = DS_Main.Tables(0).Rows(rows)(language).ToString
            End If
            If DS_Main.Tables(0).Rows(rows)("Label").ToString = "Label1tenu" Then
                Label1tenu.Text = DS_Main.Tables(0).Rows(rows)(language).ToString
            End If
            If DS_Main.Tables(0).Rows(rows)("Label").ToString = "Label2tenu" Then
                Label2tenu.Text = DS_Main.Tables(0).Rows(rows)(language).ToString
            End If
            If DS_Main.Tables(0).Rows(rows)("Label").ToString = "Label3tenu" Then
                Label3tenu.Text = DS_Main.Tables(0).Rows(rows)(language).ToString
            End If
            If DS_Main.Tables(0).Rows(rows)("Label").ToString = "Label4tenu" Then
                Label4tenu.Text = DS_Main.Tables(0).Rows(rows)(language).ToString
            End If
            If DS_Main.Tables(0).Rows(rows)("Label").ToString = "Label5tenu" Then
                Label5tenu.Text = DS_Main.Tables(0).Rows(rows)(language).ToString
            End If
            If DS_Main.Tables(0).Rows(rows)("Label").ToString = "Label6tenu" Then
                Label6tenu.Text = DS_Main.Tables(0).Rows(rows)(language).ToString
            End If
            If DS_Main.Tables(0).Rows(rows)("Label").ToString = "Button1tenu" Then
                Button1tenu.Text = DS_Main.Tables(0).Rows(rows)(language).ToString
            End If
            If DS_Main.Tables(0).Rows(rows)("Label").ToString = "Button4tenu" Then
                Button4tenu.Text = DS_Main.Tables(0).Rows(rows)(language).ToString
            End If


        Next

        ' These run after the caption loop and fill the boxes with the values currently held in
        ' CalCama, so reopening the form shows the last stored figures.
        tbTempNorte.Text = CalCama.TempNorte
        tbTempSul.Text = CalCama.TempSul
        tbTempEste.Text = CalCama.TempEste
        tbTempOeste.Text = CalCama.TempOeste
        tbTempTecto.Text = CalCama.TempTecto
        tbTempChao.Text = CalCama.TempChao

    End Sub

    ''' <summary>
    ''' Sets the shared flag to True before closing, so code reading CalCama.TempExterior after the
    ''' form closes sees which button ended it.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4tenu.Click

        CalCama.TempExterior = True
        Close()

    End Sub

    ''' <summary>
    ''' Selecting everything on click lets a new value replace the old one with a single entry.
    ''' </summary>
    Private Sub tbTempNorte_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempNorte.Click
        tbTempNorte.SelectAll()

    End Sub

    ''' <summary>
    ''' The conditions are joined with And, not AndAlso, so all three are evaluated. Char.IsNumber
    ''' also accepts non-ASCII numeric characters, and a minus can be typed at any position, so an
    ''' entry such as "5-" still gets through to the Leave check.
    ''' </summary>
    Private Sub tbTempNorte_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbTempNorte.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack And e.KeyChar <> "-" Then ' o vbBack é o BackSpace 
            e.Handled = True
        End If
    End Sub

    Private Sub tbTempSul_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempSul.Click
        tbTempSul.SelectAll()
    End Sub

    Private Sub tbTempSul_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbTempSul.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack And e.KeyChar <> "-" Then ' o vbBack é o BackSpace 
            e.Handled = True
        End If
    End Sub

    Private Sub tbTempOeste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempOeste.Click
        tbTempOeste.SelectAll()
    End Sub

    Private Sub tbTempOeste_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbTempOeste.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack And e.KeyChar <> "-" Then ' o vbBack é o BackSpace
            e.Handled = True
        End If
    End Sub

    Private Sub tbTempEste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempEste.Click
        tbTempEste.SelectAll()
    End Sub

    Private Sub tbTempEste_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbTempEste.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack And e.KeyChar <> "-" Then ' o vbBack é o BackSpace
            e.Handled = True
        End If
    End Sub

    Private Sub tbTempTecto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempTecto.Click
        tbTempTecto.SelectAll()
    End Sub

    Private Sub tbTempTecto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbTempTecto.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack And e.KeyChar <> "-" Then ' o vbBack é o BackSpace
            e.Handled = True
        End If
    End Sub

    Private Sub tbTempChao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempChao.Click
        tbTempChao.SelectAll()
    End Sub

    Private Sub tbTempChao_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbTempChao.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack And e.KeyChar <> "-" Then ' o vbBack é o BackSpace
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Leave is the final check because KeyPress only filters single typed characters. Three
    ''' outcomes are possible: an empty box shows a message and is marked Silver, a failed
    ''' valida_num_neg clears it and marks it Silver with no message, and a failed pattern shows a
    ''' message and clears it. Each invalid path calls Focus to send the cursor back.
    ''' </summary>
    Private Sub tbTempNorte_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempNorte.Leave
        If tbTempNorte.Text <> "" Then
            ' When valida_num_neg returns False, the box turns Silver and is emptied, but no
            ' message is shown.
            If validar.valida_num_neg(tbTempNorte.Text) = False Then
                tbTempNorte.BackColor = Color.Silver
                tbTempNorte.Focus()
                tbTempNorte.Clear()
            Else
                ' The pattern accepts an optional leading minus followed by one to three digits.
                ' For example, "-12" and "350" pass, while "1234" (four digits), "5-" (minus at
                ' the end) and "-" (no digit) fail.
                If System.Text.RegularExpressions.Regex.IsMatch(tbTempNorte.Text, "(^-?\d{1,3}$)") = False Then
                    ' This path clears the box but leaves its background color unchanged. A box
                    ' marked Silver earlier stays Silver until a valid value is entered.
                    MsgBox("Valor Inválido!")
                    tbTempNorte.Clear()
                    tbTempNorte.Focus()
                    Exit Sub
                Else
                    ' GhostWhite marks a box whose value passed both checks.
                    tbTempNorte.BackColor = Color.GhostWhite
                End If
            End If
        Else
            ' Leaving a box empty is refused: the message is shown, and the box is marked and
            ' refocused without being cleared.
            MsgBox("É necessário introduzir a temperatura exterior do projecto!")
            tbTempNorte.BackColor = Color.Silver
            tbTempNorte.Focus()
        End If


    End Sub


    ''' <summary>
    ''' Same three-way check as the north box, applied to tbTempSul: empty, then valida_num_neg,
    ''' then the one-to-three-digit signed pattern.
    ''' </summary>
    Private Sub tbTempSul_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempSul.Leave
        If tbTempSul.Text <> "" Then
            If validar.valida_num_neg(tbTempSul.Text) = False Then
                tbTempSul.BackColor = Color.Silver
                tbTempSul.Focus()
                tbTempSul.Clear()
            Else
                If System.Text.RegularExpressions.Regex.IsMatch(tbTempSul.Text, "(^-?\d{1,3}$)") = False Then
                    MsgBox("Valor Inválido!")
                    tbTempSul.Clear()
                    tbTempSul.Focus()
                    Exit Sub
                Else
                    tbTempSul.BackColor = Color.GhostWhite
                End If
            End If
        Else
            MsgBox("É necessário introduzir a temperatura exterior do projecto!")
            tbTempSul.BackColor = Color.Silver
            tbTempSul.Focus()
        End If

    End Sub

    ''' <summary>
    ''' Same check sequence for tbTempOeste. Silver marks a failed or empty entry and GhostWhite
    ''' marks an accepted one.
    ''' </summary>
    Private Sub tbTempOeste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempOeste.Leave
        If tbTempOeste.Text <> "" Then
            If validar.valida_num_neg(tbTempOeste.Text) = False Then
                tbTempOeste.BackColor = Color.Silver
                tbTempOeste.Focus()
                tbTempOeste.Clear()
            Else
                If System.Text.RegularExpressions.Regex.IsMatch(tbTempOeste.Text, "(^-?\d{1,3}$)") = False Then
                    MsgBox("Valor Inválido!")
                    tbTempOeste.Clear()
                    tbTempOeste.Focus()
                    Exit Sub
                Else
                    tbTempOeste.BackColor = Color.GhostWhite
                End If
            End If
        Else
            MsgBox("É necessário introduzir a temperatura exterior do projecto!")
            tbTempOeste.BackColor = Color.Silver
            tbTempOeste.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same check sequence for tbTempEste. A failed pattern shows "Valor Inválido!" and clears the
    ''' box before refocusing.
    ''' </summary>
    Private Sub tbTempEste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempEste.Leave
        If tbTempEste.Text <> "" Then
            If validar.valida_num_neg(tbTempEste.Text) = False Then
                tbTempEste.BackColor = Color.Silver
                tbTempEste.Focus()
                tbTempEste.Clear()
            Else
                If System.Text.RegularExpressions.Regex.IsMatch(tbTempEste.Text, "(^-?\d{1,3}$)") = False Then
                    MsgBox("Valor Inválido!")
                    tbTempEste.Clear()
                    tbTempEste.Focus()
                    Exit Sub
                Else
                    tbTempEste.BackColor = Color.GhostWhite
                End If
            End If
        Else
            MsgBox("É necessário introduzir a temperatura exterior do projecto!")
            tbTempEste.BackColor = Color.Silver
            tbTempEste.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same check sequence for tbTempTecto. Values such as "-999" through "999" match the pattern.
    ''' </summary>
    Private Sub tbTempTecto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempTecto.Leave
        If tbTempTecto.Text <> "" Then
            If validar.valida_num_neg(tbTempTecto.Text) = False Then
                tbTempTecto.BackColor = Color.Silver
                tbTempTecto.Focus()
                tbTempTecto.Clear()
            Else
                If System.Text.RegularExpressions.Regex.IsMatch(tbTempTecto.Text, "(^-?\d{1,3}$)") = False Then
                    MsgBox("Valor Inválido!")
                    tbTempTecto.Clear()
                    tbTempTecto.Focus()
                    Exit Sub
                Else
                    tbTempTecto.BackColor = Color.GhostWhite
                End If
            End If
        Else
            MsgBox("É necessário introduzir a temperatura exterior do projecto!")
            tbTempTecto.BackColor = Color.Silver
            tbTempTecto.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same check sequence for tbTempChao, the last of the six boxes that share these rules.
    ''' </summary>
    Private Sub tbTempChao_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempChao.Leave
        If tbTempChao.Text <> "" Then
            If validar.valida_num_neg(tbTempChao.Text) = False Then
                tbTempChao.BackColor = Color.Silver
                tbTempChao.Focus()
                tbTempChao.Clear()
            Else
                If System.Text.RegularExpressions.Regex.IsMatch(tbTempChao.Text, "(^-?\d{1,3}$)") = False Then
                    MsgBox("Valor Inválido!")
                    tbTempChao.Clear()
                    tbTempChao.Focus()
                    Exit Sub
                Else
                    tbTempChao.BackColor = Color.GhostWhite
                End If
            End If
        Else
            MsgBox("É necessário introduzir a temperatura exterior do projecto!")
            tbTempChao.BackColor = Color.Silver
            tbTempChao.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Sets the shared flag to False before closing, the opposite of Button4tenu. The text box
    ''' values are not copied back to CalCama here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1tenu.Click
        CalCama.TempExterior = False
        Close()
    End Sub
End Class
