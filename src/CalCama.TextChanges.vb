' Event handlers of the CalCama form that keep inputs and results consistent after the user edits
' them. The defrost method selection turns the daily defrost field on or off and can fill it in,
' while editing the raw dimensions, thickness or exterior temperature clears the matching state
' flags. The defrost and orientation handlers re-run the calculation through bCalcular only when
' calculado is set, and grid clicks show an image only in that state.
Partial Public Class CalCama
    Inherits System.Windows.Forms.Form

    Private Sub cbDescongelacao_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDescongelacao.SelectedIndexChanged

        ' The comparison uses the displayed text, so the combo box items must match these strings
        ' exactly for the active language; any other text counts as a method that needs a daily
        ' defrost time.
        If Main.language = "PT" Then
            Ar = "Circulação de Ar"
            Agua = "Água"
            Gas = "Gás Quente"
        Else
            Ar = "Air Circulation"
            Agua = "Water"
            Gas = "Hot Gas"
        End If

        If cbDescongelacao.Text = Ar Or cbDescongelacao.Text = Agua Or cbDescongelacao.Text = Gas Then
            Label31.Enabled = False
            tbDescongelacaoDiaria.Enabled = False
            tbDescongelacaoDiaria.Text = ""
        Else
            Label31.Enabled = True
            tbDescongelacaoDiaria.Enabled = True
            If cbDescongelacao.Text = Ar Or cbDescongelacao.Text = Agua Or cbDescongelacao.Text = Gas Then
                tbDescongelacaoDiaria.Text = ""
            ElseIf MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V" Then
                tbDescongelacaoDiaria.Text = 0
            Else
                ' Daily defrost time is the part of the day the motors are not running. For
                ' example, 18 h of motor operation gives 6 h. An empty or non-numeric motor-hours
                ' entry leaves the defrost field as it is.
                If IsNumeric(tbFuncMotores.Text) Then tbDescongelacaoDiaria.Text = (24 - tbFuncMotores.Text)
            End If
        End If

        ' Results that were already shown are refreshed at once so that they reflect the new
        ' defrost method.
        If calculado Then
            bCalcular.PerformClick()
        End If

    End Sub
    Private Sub tbToscoComp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbToscoComp.TextChanged
        ' Each of the three raw dimension handlers clears denscarga_calculado and restores Label9
        ' to its default text.
        denscarga_calculado = False
        Label9.Text = "10 % (kg)"
    End Sub
    Private Sub tbToscoLarg_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbToscoLarg.TextChanged
        denscarga_calculado = False
        Label9.Text = "10 % (kg)"
    End Sub
    Private Sub tbToscoAlt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbToscoAlt.TextChanged
        denscarga_calculado = False
        Label9.Text = "10 % (kg)"
    End Sub
    Private Sub tbEspessura_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEspessura.TextChanged
        Esp = False
    End Sub
    Private Sub tbExterior_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbExterior.TextChanged
        TempExterior = False
    End Sub
    Private Sub cbOrientacao_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbOrientacao.SelectedIndexChanged
        If calculado Then
            bCalcular.PerformClick()
        End If
    End Sub
    ''' <summary>
    ''' Before a calculation has run, clicking the grid does nothing.
    ''' </summary>
    Private Sub dgGrid1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgGrid1.CellContentClick
        If calculado Then
            mostra_imagem()
        End If
    End Sub

End Class
