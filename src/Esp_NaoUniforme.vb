''' <summary>
''' Lets the user enter a separate insulation thickness for each of six faces and reports the choice
''' back to the CalCama form. On load it takes its captions from the shared language table. It then
''' fills the boxes from CalCama's stored per-face values, and when Isol is True it overwrites each
''' box with 0 or with CalCama's single thickness entry, depending on that face's material. The
''' boxes accept only digits and backspace, and leaving one with a nonzero value under 10 resets it
''' to 10. CalCama.Esp records which button closed the form: True for Button4enu, False for
''' Button1enu.
''' </summary>
Public Class Esp_NaoUniforme

    Private Sub Esp_NaoUniforme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' KeyPreview lets the form's own KeyPress handler see each key before the focused control
        ' does, which is how Enter is turned into Tab further down.
        Me.KeyPreview = True

        ' Each row of the first table is matched against eight control keys. On a match, the row's
        ' text in the column named by Main.language becomes that caption. Rows with other keys are
        ' skipped, a later duplicate key overwrites an earlier one, and a key with no row leaves
        ' the designer caption in place.
        For i As Integer = 0 To Main.DS_Main.Tables(0).Rows.Count - 1
            If Main.DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Esp_NaoUniforme" Then
                Me.Text = Main.DS_Main.Tables(0).Rows(i).Item(Main.language).ToString
            End If
            If Main.DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Label1enu" Then
                Label1enu.Text = Main.DS_Main.Tables(0).Rows(i).Item(Main.language).ToString
            End If
            If Main.DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Label2enu" Then
                Label2enu.Text = Main.DS_Main.Tables(0).Rows(i).Item(Main.language).ToString
            End If
            If Main.DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Label3enu" Then
                Label3enu.Text = Main.DS_Main.Tables(0).Rows(i).Item(Main.language).ToString
            End If
            If Main.DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Label4enu" Then
                Label4enu.Text = Main.DS_Main.Tables(0).Rows(i).Item(Main.language).ToString
            End If
            If Main.DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Label5enu" Then
                Label5enu.Text = Main.DS_Main.Tables(0).Rows(i).Item(Main.language).ToString
            End If
            If Main.DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Label6enu" Then
                Label6enu.Text = Main.DS_Main.Tables(0).Rows(i).Item(Main.language).ToString
            End If
            If Main.DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Button1enu" Then
                Button1enu.Text = Main.DS_Main.Tables(0).Rows(i).Item(Main.language).ToString
            End If
            If Main.DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Button4enu" Then
                Button4enu.Text = Main.DS_Main.Tables(0).Rows(i).Item(Main.language).ToString
            End If
        Next


        'Desativa espessuras de chão se a construção for aquecida
        If CalCama.cbTipoConstrucao.SelectedIndex = 0 Then
            tbEspChao.Enabled = False
        Else
            tbEspChao.Enabled = True
        End If

        ' These assignments run whether or not the floor box was just disabled, so a disabled
        ' floor box still shows CalCama.EspChao. When CalCama.Isol is True, the checks below
        ' replace every one of these six values, so they remain as shown only when Isol is False.
        tbEspNorte.Text = CalCama.EspNorte
        tbEspSul.Text = CalCama.EspSul
        tbEspEste.Text = CalCama.EspEste
        tbEspOeste.Text = CalCama.EspOeste
        tbEspTecto.Text = CalCama.EspTecto
        tbEspChao.Text = CalCama.EspChao

        ' A face whose material is "Sem Isolamento" ("No Insulation") has no insulation, so its thickness is forced
        ' to 0. The integer is implicitly converted to the string "0".
        If CalCama.Isol = True Then
            If CalCama.MatChao = "Sem Isolamento" Or CalCama.MatChao = "No Insulation" Then
                tbEspChao.Text = 0
                tbEspChao.Focus()
            End If
        End If
        If CalCama.Isol = True Then
            If CalCama.MatTecto = "Sem Isolamento" Or CalCama.MatTecto = "No Insulation" Then
                tbEspTecto.Text = 0
                tbEspTecto.Focus()
            End If
        End If
        If CalCama.Isol = True Then
            If CalCama.MatNorte = "Sem Isolamento" Or CalCama.MatNorte = "No Insulation" Then
                tbEspNorte.Text = 0
                tbEspNorte.Focus()
            End If
        End If
        If CalCama.Isol = True Then
            If CalCama.MatSul = "Sem Isolamento" Or CalCama.MatSul = "No Insulation" Then
                tbEspSul.Text = 0
                tbEspSul.Focus()
            End If
        End If
        If CalCama.Isol = True Then
            If CalCama.MatOeste = "Sem Isolamento" Or CalCama.MatOeste = "No Insulation" Then
                tbEspOeste.Text = 0
                tbEspOeste.Focus()
            End If
        End If
        If CalCama.Isol = True Then
            If CalCama.MatEste = "Sem Isolamento" Or CalCama.MatEste = "No Insulation" Then
                tbEspEste.Text = 0
                tbEspEste.Focus()
            End If
        End If
        ' The two groups of Isol checks are complementary for each face. A face whose material is
        ' one of the two no-insulation strings got 0 above, and every other face gets the text of
        ' CalCama.tbEspessura here. Example: Isol True, MatTecto "No Insulation" and tbEspessura
        ' "50" give a ceiling of 0 and 50 on the other five faces.
        If CalCama.Isol = True Then
            If CalCama.MatChao <> "Sem Isolamento" And CalCama.MatChao <> "No Insulation" Then
                tbEspChao.Text = CalCama.tbEspessura.Text
                tbEspChao.Focus()
            End If
        End If
        If CalCama.Isol = True Then
            If CalCama.MatTecto <> "Sem Isolamento" And CalCama.MatTecto <> "No Insulation" Then
                tbEspTecto.Text = CalCama.tbEspessura.Text
                tbEspTecto.Focus()
            End If
        End If
        If CalCama.Isol = True Then
            If CalCama.MatNorte <> "Sem Isolamento" And CalCama.MatNorte <> "No Insulation" Then
                tbEspNorte.Text = CalCama.tbEspessura.Text
                tbEspNorte.Focus()
            End If
        End If
        If CalCama.Isol = True Then
            If CalCama.MatSul <> "Sem Isolamento" And CalCama.MatSul <> "No Insulation" Then
                tbEspSul.Text = CalCama.tbEspessura.Text
                tbEspSul.Focus()
            End If
        End If
        If CalCama.Isol = True Then
            If CalCama.MatOeste <> "Sem Isolamento" And CalCama.MatOeste <> "No Insulation" Then
                tbEspOeste.Text = CalCama.tbEspessura.Text
                tbEspOeste.Focus()
            End If
        End If
        If CalCama.Isol = True Then
            If CalCama.MatEste <> "Sem Isolamento" And CalCama.MatEste <> "No Insulation" Then
                tbEspEste.Text = CalCama.tbEspessura.Text
                tbEspEste.Focus()
            End If
        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4enu.Click

        ' Each text is converted to a number for the comparison, and the floor box is not part of
        ' this test. When all five pass, CalCama.Esp becomes True and the form closes. Otherwise
        ' nothing happens and the form stays open.
        If tbEspEste.Text >= 0 And tbEspNorte.Text >= 0 And tbEspOeste.Text >= 0 And tbEspSul.Text >= 0 And tbEspTecto.Text >= 0 Then
            CalCama.Esp = True
            Me.Close()
        End If

    End Sub

    Private Sub Esp_NaoUniforme_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Enter is marked handled so it is not passed on as a character, and SendKeys queues a Tab
        ' in its place, moving focus to the next control in tab order. Other keys pass through
        ' untouched.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            System.Windows.Forms.SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Clicking a thickness box selects its whole text, so a typed digit replaces the old value
    ''' instead of being appended to it. The five other click handlers do the same for their boxes.
    ''' </summary>
    Private Sub tbEspNorte_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEspNorte.Click
        tbEspNorte.SelectAll()
    End Sub

    Private Sub tbEspNorte_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbEspNorte.KeyPress
        ' Any key that is neither a numeric character nor backspace is dropped, so decimal
        ' separators and minus signs cannot be typed. The same filter is repeated for each of the
        ' six boxes.
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub tbEspSul_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEspSul.Click
        tbEspSul.SelectAll()
    End Sub

    Private Sub tbEspSul_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbEspSul.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub tbEspOeste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEspOeste.Click
        tbEspOeste.SelectAll()
    End Sub

    Private Sub tbEspOeste_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbEspOeste.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub tbEspEste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEspEste.Click
        tbEspEste.SelectAll()
    End Sub

    Private Sub tbEspEste_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbEspEste.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub tbEspTecto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEspTecto.Click
        tbEspTecto.SelectAll()
    End Sub

    Private Sub tbEspTecto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbEspTecto.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub tbEspChao_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEspChao.Click
        tbEspChao.SelectAll()
    End Sub

    Private Sub tbEspChao_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbEspChao.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Closes without accepting: CalCama.Esp is set to False regardless of what was typed in the
    ''' boxes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1enu.Click
        CalCama.Esp = False
        Me.Close()
    End Sub

    Private Sub tbEspNorte_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEspNorte.Leave
        ' Val reads the leading number of the text, so an empty box or "0" yields 0 and skips the
        ' minimum check, keeping 0 for a face without insulation. Nonzero text is then compared as
        ' a number: "5" shows the warning and becomes "10", while "12" is kept. The Sul, Oeste,
        ' Este and Tecto handlers repeat this rule.
        If Val(tbEspNorte.Text) <> 0 Then
            If tbEspNorte.Text < 10 Then
                MsgBox("Espessura de isolamento deve ser superior a 10mm!", vbExclamation)
                tbEspNorte.Text = 10
            End If
        End If
    End Sub

    Private Sub tbEspSul_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEspSul.Leave
        If Val(tbEspSul.Text) <> 0 Then
            If tbEspSul.Text < 10 Then
                MsgBox("Espessura de isolamento deve ser superior a 10mm!", vbExclamation)
                tbEspSul.Text = 10
            End If
        End If
    End Sub

    Private Sub tbEspOeste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEspOeste.Leave
        If Val(tbEspOeste.Text) <> 0 Then
            If tbEspOeste.Text < 10 Then
                MsgBox("Espessura de isolamento deve ser superior a 10mm!", vbExclamation)
                tbEspOeste.Text = 10
            End If
        End If
    End Sub

    Private Sub tbEspEste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEspEste.Leave
        If Val(tbEspEste.Text) <> 0 Then
            If tbEspEste.Text < 10 Then
                MsgBox("Espessura de isolamento deve ser superior a 10mm!", vbExclamation)
                tbEspEste.Text = 10
            End If
        End If
    End Sub

    Private Sub tbEspTecto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEspTecto.Leave
        If Val(tbEspTecto.Text) <> 0 Then
            If tbEspTecto.Text < 10 Then
                MsgBox("Espessura de isolamento deve ser superior a 10mm!", vbExclamation)
                tbEspTecto.Text = 10
            End If
        End If
    End Sub

    Private Sub tbEspChao_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbEspChao.Leave
        ' Like the other faces, zero is exempt here. Leaving the floor box at 0 keeps it
        ' at 0. A disabled box cannot take focus, so this only runs for non-heated
        ' construction.
        If Val(tbEspChao.Text) <> 0 AndAlso tbEspChao.Text < 10 Then
            MsgBox("Espessura de isolamento deve ser superior a 10mm!", vbExclamation)
            tbEspChao.Text = 10
        End If
    End Sub


End Class
