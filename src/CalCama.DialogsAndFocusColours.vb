' Drives the input checks, option dialogs, focus colouring and fin-spacing list on the CalCama
' form. Entering the selection tab checks the required general-data boxes in a fixed order and
' sends the user back to the first empty one. Option dialogs and combo changes write into shared
' form fields, and if `calculado` is True they re-run the calculation through
' `bCalcular.PerformClick()`. `carrega_esp_alhetes` fills `cbAlhetes` from the database before any
' calculation and from `DtSet2` afterwards. The fin-spacing and range check boxes each disable the
' other, so only one filter is active at a time.
Partial Public Class CalCama
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Checks the required boxes in a fixed order and handles only the first empty one. It switches
    ''' to the DadosGerais tab and focuses that box, so the user never stays on the selection tab
    ''' with a gap. The three dimension boxes get focus with no message; the later ones also show a
    ''' message chosen by `Main.language`. The calculate button is shown only when every box is
    ''' filled and all three flags are True; otherwise nothing changes.
    ''' </summary>
    Private Sub DadosSeleccao_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DadosSeleccao.Enter
        If tbToscoComp.Text = "" Then

            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbToscoComp.Focus()

        ElseIf tbToscoLarg.Text = "" Then

            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbToscoLarg.Focus()

        ElseIf tbToscoAlt.Text = "" Then

            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbToscoAlt.Focus()

        ElseIf tbInterior.Text = "" Then

            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbInterior.Focus()
            If Main.language = "PT" Then
                MsgBox("É necessário introduzir a temperatura interior do projecto!")
            ElseIf Main.language = "ES" Then
                MsgBox("ES!")
            ElseIf Main.language = "DE" Then
                MsgBox("DE!")
            Else
                MsgBox("It is necessary to enter the internal temperature of the project!")
            End If


        ElseIf tbExterior.Text = "" Then

            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbExterior.Focus()
            If Main.language = "PT" Then
                MsgBox("É necessário introduzir a temperatura exterior do projecto!")
            ElseIf Main.language = "ES" Then
                MsgBox("ES!")
            ElseIf Main.language = "DE" Then
                MsgBox("DE!")
            Else
                MsgBox("It is necessary to enter the external temperature of the project!")
            End If


        ElseIf tbMaxEntProd.Text = "" Then

            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbMaxEntProd.Focus()
            If Main.language = "PT" Then
                MsgBox("É necessário introduzir a temperatura máxima de entrada do produto!")
            ElseIf Main.language = "ES" Then
                MsgBox("ES!")
            ElseIf Main.language = "DE" Then
                MsgBox("DE!")
            Else
                MsgBox("It is necessary to enter the maximum inlet temperature of the product!")
            End If


        ElseIf tbMedProdFimCiclo.Text = "" Then

            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbMedProdFimCiclo.Focus()
            If Main.language = "PT" Then
                MsgBox("É necessário introduzir a temperatura média do produto em fim de ciclo!")
            ElseIf Main.language = "ES" Then
                MsgBox("ES!")
            ElseIf Main.language = "DE" Then
                MsgBox("DE!")
            Else
                MsgBox("It is necessary to enter the average temperature of the product at end of cycle!")
            End If


        ElseIf tbEspessura.Text = "" Then

            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbEspessura.Focus()
            If Main.language = "PT" Then
                MsgBox("É necessário introduzir o valor da espessura uniforme!")
            ElseIf Main.language = "ES" Then
                MsgBox("ES!")
            ElseIf Main.language = "DE" Then
                MsgBox("DE!")
            Else
                MsgBox("It is necessary to enter the uniform thickness value!")
            End If


        ElseIf tbFACCAR.Text = "" Then

            TabControl1.SelectTab("DadosGerais")
            TabControl1.SelectedTab.Show()
            tbFACCAR.Focus()
            If Main.language = "PT" Then
                MsgBox("É necessário introduzir o valor do Factor de Carga!")
            ElseIf Main.language = "ES" Then
                MsgBox("ES!")
            ElseIf Main.language = "DE" Then
                MsgBox("DE!")
            Else
                MsgBox("It is necessary to enter the value of the Load Factor!")
            End If


        ElseIf CalcComp = True And CalcLarg = True And CalcAlt = True Then
            bCalcular.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Runs its body only once, because `Entere` is set to True at the end and any later call skips
    ''' everything. It loads the density and product data, then sets the default product text in the
    ''' current language. The caption of `lDados1` is set only for project types AR, CR and V; any
    ''' other type keeps whatever caption the label already has.
    ''' </summary>
    Private Sub calcula_denscarga()

        ' `Entere` must only be set after the loads succeed, so a failure in either loader leaves
        ' the next call free to retry.
        If Entere = False Then
            carrega_DensCarga()

            carrega_produto()

            If Main.language = "PT" Then
                cbProduto.Text = "Vaca"
            Else
                cbProduto.Text = "Cow"
            End If

            If MenuInicial.projecto = "AR" Then
                If Main.language = "PT" Then
                    lDados1.Text = "Quantidade a Arrefecer por Ciclo (Kg)"
                Else
                    lDados1.Text = "Quantity to Cool by Cycle (Kg)"
                End If
            ElseIf MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V" Then
                If Main.language = "PT" Then
                    lDados1.Text = "Quantidade a Congelar por Ciclo (Kg)"
                Else
                    lDados1.Text = "Quantity to Freeze by Cycle (Kg)"
                End If
            End If

            Entere = True
        End If
    End Sub

    ''' <summary>
    ''' The packaging dialog is modal, so the values are read only after the user closes it. The
    ''' dialog's controls can still be read because the form is closed only afterwards.
    ''' </summary>
    Private Sub cboxProdEmbalado_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxProdEmbalado.Click
        Dim MyForm As New Embalagem
        MyForm.ShowDialog()

        ' `tbUsar` must hold a number: `CDbl` throws on text that is not numeric. A value of 1
        ' copies the three packaging values and highlights the box. Any other value only clears
        ' the highlight and keeps the values copied earlier.
        If CDbl(MyForm.tbUsar.Text) = 1 Then
            tbPESPTP = MyForm.tbPESPTP.Text
            tbCPEMB = MyForm.tbCPEMB.Text
            cbProdEmbalado = MyForm.cbProdEmbalado.Text
            cboxProdEmbalado.BackColor = Color.LightSteelBlue
        Else
            cboxProdEmbalado.BackColor = Color.Transparent
        End If

        MyForm.Close()
    End Sub

    ''' <summary>
    ''' Works like the packaging dialog, but a value other than 1 in `tbUsar` sets the power and
    ''' hours fields to 0. This removes the machine load from the next calculation instead of
    ''' keeping stale values.
    ''' </summary>
    Private Sub cbMaquinas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbMaquinas.Click

        Dim MyForm As New Maquina
        MyForm.ShowDialog()

        If CDbl(MyForm.tbUsar.Text) = 1 Then
            tbPOTEMP = MyForm.tbPOTEMP.Text
            tbNHUED = MyForm.tbNHUED.Text
            cbMaquinas.BackColor = Color.LightSteelBlue
        Else
            tbPOTEMP = 0
            tbNHUED = 0
            cbMaquinas.BackColor = Color.Transparent
        End If

        MyForm.Close()

        ' Re-running only when `calculado` is True keeps a result that is already shown in step
        ' with the new machine values, without starting a first calculation early.
        If calculado = True Then
            bCalcular.PerformClick()
        End If


    End Sub

#Region "CORES DAS TEXTBOX"
    ''' <summary>
    ''' Each box is coloured `CorTab` while it has focus and reset when it loses focus. The required
    ''' general-data boxes turn red when left empty, which matches the fields checked by
    ''' `DadosSeleccao_Enter`.
    ''' </summary>
    Private Sub tbToscoComp_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbToscoComp.GotFocus
        tbToscoComp.BackColor = CorTab
    End Sub
    Private Sub tbToscoComp_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbToscoComp.LostFocus
        If tbToscoComp.Text <> "" Then
            tbToscoComp.BackColor = CorUnTab
        Else
            tbToscoComp.BackColor = Color.Red
        End If

    End Sub
    Private Sub tbToscoLarg_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbToscoLarg.GotFocus
        tbToscoLarg.BackColor = CorTab
    End Sub
    Private Sub tbToscoLarg_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbToscoLarg.LostFocus
        If tbToscoLarg.Text <> "" Then
            tbToscoLarg.BackColor = CorUnTab
        Else
            tbToscoLarg.BackColor = Color.Red
        End If

    End Sub
    Private Sub tbToscoAlt_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbToscoAlt.GotFocus
        tbToscoAlt.BackColor = CorTab
    End Sub
    Private Sub tbToscoAlt_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbToscoAlt.LostFocus
        If tbToscoAlt.Text <> "" Then
            tbToscoAlt.BackColor = CorUnTab
        Else
            tbToscoAlt.BackColor = Color.Red
        End If

    End Sub
    Private Sub tbFACCAR_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFACCAR.GotFocus
        tbFACCAR.BackColor = CorTab
    End Sub
    Private Sub tbFACCAR_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFACCAR.LostFocus
        If tbFACCAR.Text <> "" Then
            tbFACCAR.BackColor = CorUnTab
        Else
            tbFACCAR.BackColor = Color.Red
        End If

    End Sub
    Private Sub tbExterior_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbExterior.GotFocus
        tbExterior.BackColor = CorTab
    End Sub
    Private Sub tbExterior_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbExterior.LostFocus
        If tbExterior.Text <> "" Then
            tbExterior.BackColor = CorUnTab
        Else
            tbExterior.BackColor = Color.Red
        End If

    End Sub
    Private Sub tbInterior_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbInterior.GotFocus
        tbInterior.BackColor = CorTab
    End Sub
    Private Sub tbInterior_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbInterior.LostFocus
        If tbInterior.Text <> "" Then
            tbInterior.BackColor = CorUnTab
        Else
            tbInterior.BackColor = Color.Red
        End If

    End Sub
    Private Sub tbMaxEntProd_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMaxEntProd.GotFocus
        tbMaxEntProd.BackColor = CorTab
    End Sub
    Private Sub tbMaxEntProd_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMaxEntProd.LostFocus
        If tbMaxEntProd.Text <> "" Then
            tbMaxEntProd.BackColor = CorUnTab
        Else
            tbMaxEntProd.BackColor = Color.Red
        End If

    End Sub
    Private Sub tbMedProdFimCiclo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMedProdFimCiclo.GotFocus
        tbMedProdFimCiclo.BackColor = CorTab
    End Sub
    Private Sub tbMedProdFimCiclo_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMedProdFimCiclo.LostFocus
        If tbMedProdFimCiclo.Text <> "" Then
            tbMedProdFimCiclo.BackColor = CorUnTab
        Else
            tbMedProdFimCiclo.BackColor = Color.Red
        End If

    End Sub
    Private Sub tbEspessura_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEspessura.GotFocus
        tbEspessura.BackColor = CorTab
    End Sub
    Private Sub tbEspessura_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEspessura.LostFocus
        If tbEspessura.Text <> "" Then
            tbEspessura.BackColor = CorUnTab
        Else
            tbEspessura.BackColor = Color.Red
        End If

    End Sub
    ''' <summary>
    ''' From here down the boxes are optional, so losing focus always restores `CorUnTab` whatever
    ''' they contain.
    ''' </summary>
    Private Sub tbEntDiariaStandard10_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEntDiariaStandard10.GotFocus
        tbEntDiariaStandard10.BackColor = CorTab
    End Sub
    Private Sub tbEntDiariaStandard10_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEntDiariaStandard10.LostFocus
        tbEntDiariaStandard10.BackColor = CorUnTab
    End Sub
    Private Sub tbQCAC_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbQCAC.GotFocus
        tbQCAC.BackColor = CorTab
    End Sub
    Private Sub tbQCAC_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbQCAC.LostFocus
        tbQCAC.BackColor = CorUnTab
    End Sub
    Private Sub tbDCICLO_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDCICLO.GotFocus
        tbDCICLO.BackColor = CorTab
    End Sub
    Private Sub tbDCICLO_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDCICLO.LostFocus
        tbDCICLO.BackColor = CorUnTab
    End Sub
    Private Sub tbQPCONG_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbQPCONG.GotFocus
        tbQPCONG.BackColor = CorTab
    End Sub
    Private Sub tbQPCONG_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbQPCONG.LostFocus
        tbQPCONG.BackColor = CorUnTab
    End Sub
    Private Sub tbNumRenovAuto_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNumRenovAuto.GotFocus
        tbNumRenovAuto.BackColor = CorTab
    End Sub
    Private Sub tbNumRenovAuto_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNumRenovAuto.LostFocus
        tbNumRenovAuto.BackColor = CorUnTab

    End Sub
    Private Sub tbTempFuncComp_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTempFuncComp.GotFocus
        tbTempFuncComp.BackColor = CorTab
    End Sub
    Private Sub tbTempFuncComp_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTempFuncComp.LostFocus
        tbTempFuncComp.BackColor = CorUnTab
    End Sub
    Private Sub tbNPPEP_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNPPEP.GotFocus
        tbNPPEP.BackColor = CorTab
    End Sub
    Private Sub tbNPPEP_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNPPEP.LostFocus
        tbNPPEP.BackColor = CorUnTab
    End Sub
    Private Sub tbTEPP_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTEPP.GotFocus
        tbTEPP.BackColor = CorTab
    End Sub
    Private Sub tbTEPP_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTEPP.LostFocus
        tbTEPP.BackColor = CorUnTab
    End Sub
    Private Sub tbPOTIL_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPOTIL.GotFocus
        tbPOTIL.BackColor = CorTab
    End Sub
    Private Sub tbPOTIL_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPOTIL.LostFocus
        tbPOTIL.BackColor = CorUnTab
    End Sub
    Private Sub tbQuantEvaporador_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbQuantEvaporador.GotFocus
        tbQuantEvaporador.BackColor = CorTab
    End Sub
    Private Sub tbQuantEvaporador_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbQuantEvaporador.LostFocus
        tbQuantEvaporador.BackColor = CorUnTab
    End Sub
    Private Sub tbDescongelacaoDiaria_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDescongelacaoDiaria.GotFocus
        tbDescongelacaoDiaria.BackColor = CorTab
    End Sub
    Private Sub tbDescongelacaoDiaria_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDescongelacaoDiaria.LostFocus
        tbDescongelacaoDiaria.BackColor = CorUnTab
    End Sub
    Private Sub tbFuncMotores_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFuncMotores.GotFocus
        tbFuncMotores.BackColor = CorTab
    End Sub
    Private Sub tbFuncMotores_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFuncMotores.LostFocus
        tbFuncMotores.BackColor = CorUnTab
    End Sub

    Private Sub tbMargemSeguranca_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMargemSeguranca.GotFocus
        tbMargemSeguranca.BackColor = CorTab
    End Sub

    Private Sub tbMargemSeguranca_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMargemSeguranca.LostFocus
        tbMargemSeguranca.BackColor = CorUnTab
    End Sub
    Private Sub tbMargemCalculo_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMargemCalculo.GotFocus
        tbMargemCalculo.BackColor = CorTab
    End Sub

    Private Sub tbMargemCalculo_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMargemCalculo.LostFocus
        tbMargemCalculo.BackColor = CorUnTab

    End Sub
    ''' <summary>
    ''' Check boxes use `CorTab2` rather than `CorTab` for focus, but return to the same `CorUnTab`
    ''' as the text boxes.
    ''' </summary>
    Private Sub cboxGama_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxGama.GotFocus
        cboxGama.BackColor = CorTab2
    End Sub
    Private Sub cboxGama_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxGama.LostFocus
        cboxGama.BackColor = CorUnTab
    End Sub
    Private Sub cboxEspAlhetado_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxEspAlhetado.GotFocus
        cboxEspAlhetado.BackColor = CorTab2
    End Sub
    Private Sub cboxEspAlhetado_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxEspAlhetado.LostFocus
        cboxEspAlhetado.BackColor = CorUnTab
    End Sub
#End Region

    ''' <summary>
    ''' The loop bound is read once, when the loop starts. With 3 items, index 0 is removed three
    ''' times, which empties the list without the shifting indexes that a forward `RemoveAt(a)`
    ''' would hit.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        For a = 0 To lbAparelhosEscolhidos.Items.Count - 1
            lbAparelhosEscolhidos.Items.RemoveAt(0)
        Next
    End Sub

    ''' <summary>
    ''' Changing this choice re-runs the calculation only when a result already exists.
    ''' </summary>
    Private Sub cbDTm_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDTm.SelectedIndexChanged
        If calculado = True Then
            bCalcular.PerformClick()
        End If
    End Sub


    Private Sub cbGas_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbGas.SelectedIndexChanged

        ' `PassouNoGas` must also be True. Selection changes made while it is False, such as while
        ' the list is being filled, do not trigger a recalculation.
        If PassouNoGas = True Then
            If calculado = True Then
                bCalcular.PerformClick()
            End If
        End If

    End Sub

    Private Sub cbAlhetes_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAlhetes.TextChanged


    End Sub

    Private Sub cbGama_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbGama.TextChanged


    End Sub

    ''' <summary>
    ''' Keeps the fin-spacing filter and the range filter mutually exclusive: checking one disables
    ''' the other's check box, and unchecking re-enables it.
    ''' </summary>
    Private Sub cboxEspAlhetado_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxEspAlhetado.CheckedChanged

        If cboxEspAlhetado.Checked = True Then
            cbAlhetes.Enabled = True
            carrega_esp_alhetes()
            cboxGama.Enabled = False
        Else
            cbAlhetes.Enabled = False

            If calculado = True Then

                ' `DataSource` is cleared before `Items.Clear`, because WinForms does not allow
                ' changes to `Items` while a data source is bound. `Items` is cleared only here
                ' because, after a calculation, `carrega_esp_alhetes` fills `Items` directly
                ' instead of binding.
                cbAlhetes.DataSource = Nothing
                cbAlhetes.Items.Clear()
                cbAlhetes.Refresh()

                bCalcular.PerformClick()
            Else
                cbAlhetes.DataSource = Nothing
                cbAlhetes.Refresh()
            End If
            cboxGama.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the fin-spacing check box for the range list: checking loads `cbGama` through
    ''' `carrega_gama`, and unchecking clears the list and recalculates if a result is shown.
    ''' </summary>
    Private Sub cboxGama_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboxGama.CheckedChanged


        If cboxGama.Checked = True Then

            cbGama.Enabled = True
            carrega_gama()
            cboxEspAlhetado.Enabled = False
        Else

            cbGama.Enabled = False

            If calculado = True Then

                ' Same order as for `cbAlhetes`: unbind first, then clear the items, then
                ' recalculate with the range filter removed.
                cbGama.DataSource = Nothing
                cbGama.Items.Clear()
                cbGama.Refresh()

                bCalcular.PerformClick()
            Else
                cbGama.DataSource = Nothing
                cbGama.Refresh()
            End If
            cboxEspAlhetado.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Fills `cbAlhetes` with the fin spacings. Before any calculation it binds the list to the
    ''' distinct values in the database table. After a calculation it lists only the spacings
    ''' present in the result rows of `DtSet2`. It always returns True.
    ''' </summary>
    Public Function carrega_esp_alhetes()

        If calculado = False Then ' abaixo e quando não é algo que ja tenha sido calculado - Então faz:
            ' `alhetado` stays True only while the query and binding run, and is reset once the
            ' list is bound.
            alhetado = True

            ' The material table depends on the refrigerant: both language forms of the pumped NH3
            ' option read INOX, and every other gas reads COBRE. The table name is joined into the
            ' SQL text directly, so only these two values ever reach the query.
            If cbGas.Text = "NH3 (Bombado)" Or cbGas.Text = "NH3 (Pump)" Then
                tabela = "INOX"
            Else
                tabela = "COBRE"
            End If


            MyConnection = New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path_n & ";Jet OLEDB:Database Password=<DATABASE_PASSWORD>;")

            Dim DtSet1 As DataSet
            Dim MyCommand1 As System.Data.OleDb.OleDbDataAdapter
            ' Each project type reads a different set of correction codes: CF uses 0, 1, 2, 3 and
            ' 6; CC and CCEP use 1, 2, 3 and 6; every other type uses 2, 3, 4 and 5. `distinct`
            ' keeps one row per spacing even when it appears under several codes.
            If MenuInicial.projecto = "CF" Then
                MyCommand1 = New System.Data.OleDb.OleDbDataAdapter("select distinct fins_space from " + tabela + " where correction = 0 or correction = 1 or correction = 2 or correction = 3 or correction = 6", MyConnection)
            ElseIf MenuInicial.projecto = "CC" Or MenuInicial.projecto = "CCEP" Then
                MyCommand1 = New System.Data.OleDb.OleDbDataAdapter("select distinct fins_space from " + tabela + " where correction = 1 or correction = 2 or correction = 3 or correction = 6", MyConnection)
            Else
                MyCommand1 = New System.Data.OleDb.OleDbDataAdapter("select distinct fins_space from " + tabela + " where correction = 2 or correction = 3 or correction = 4 or correction = 5", MyConnection)
            End If

            ' The mapped table name has no effect here, because the rest of the method reads the
            ' table by index 0.
            MyCommand1.TableMappings.Add("Table", "Excel")
            DtSet1 = New System.Data.DataSet
            ' `Fill` opens the connection and closes it again when it was closed beforehand, so no
            ' explicit Open or Close is needed.
            MyCommand1.Fill(DtSet1)
            cbAlhetes.DataSource = DtSet1.Tables(0)
            ' Display and value both use the single column returned, so `SelectedValue` and the
            ' shown text are the same spacing.
            cbAlhetes.DisplayMember = DtSet1.Tables(0).Columns(0).ColumnName
            cbAlhetes.ValueMember = DtSet1.Tables(0).Columns(0).ColumnName

            alhetado = False
        Else


            Dim existe As Object
            ' `preenque` stays True while the list is rebuilt, because the loop below changes
            ' `SelectedIndex` many times.
            preenque = True

            ' The old binding is removed so that `Items` can be edited directly. The database list
            ' is not restored on this path.
            cbAlhetes.DataSource = Nothing
            cbAlhetes.Refresh()
            existe = False
            ' For each result row, every current item is selected in turn and compared with the
            ' row's `fins_space`, and the value is added only if no match is found. For example,
            ' rows 2.1, 4.2, 2.1 leave the items 2.1 and 4.2. Items start from whatever the list
            ' already holds after unbinding.
            For a = 0 To DtSet2.Tables(0).Rows.Count - 1

                For b = 0 To cbAlhetes.Items.Count - 1

                    ' Selecting each index in turn raises `SelectedIndexChanged` for every
                    ' comparison, which is why the `preenque` flag surrounds the loop.
                    cbAlhetes.SelectedIndex = b
                    If (DtSet2.Tables(0).Rows(a).Item("fins_space") = cbAlhetes.SelectedItem) Then
                        existe = True
                    End If

                Next
                If existe = False Then
                    cbAlhetes.Items.Add(DtSet2.Tables(0).Rows(a).Item("fins_space"))
                    cbAlhetes.Refresh()
                End If
                ' The flag is reset for each row, so a match found for one row does not stop the
                ' next row from being added.
                existe = False
            Next a
            preenque = False
            ' Needs at least one item in the list: with no result rows and an empty list, index 0
            ' does not exist.
            cbAlhetes.SelectedIndex = 0

        End If

        Return True
    End Function

End Class
