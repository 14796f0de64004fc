' Computes the daily heat loads of a cold room from the values typed into this form, with product
' properties looked up in an OLE DB database. Each calc_ function reads form fields and branches
' on MenuInicial.projecto and on Main.language. C0, C1, C2, C3, CRES15 and CRES0 each run a query
' and bind the result to a combo box. The calc_ functions then read those combo boxes, so each
' lookup must run before the formula that reads its combo. ENTDIAPRO and CDPTER are helpers shared
' by several of the formulas.
Imports System.Data.OleDb
Partial Public Class CalCama
    Inherits System.Windows.Forms.Form

    'variaveis globais
    'variaveis do módulo
    'para aceder ao codigo noutro form

    '---------------conexao -------------------
    'para aceder ao codigo noutro form ou modulo


    Function ko() As Double
        Dim isol1 As String
        Dim isol2 As String
        Dim isol3 As String
        ' The names are compared as literal text in the current language, so a combo filled in the
        ' other language falls through to 1.42.
        If Main.language = "PT" Then
            isol1 = "Poliuretano - 40 kg/m3"
            isol2 = "Poliestireno - 24 kg/m3"
            isol3 = "Cortiça - 112 kg/m3"
        Else
            isol1 = "Polyurethane - 40 kg/m3"
            isol2 = "Polystyrene - 24 kg/m3"
            isol3 = "Cork - 112 kg/m3"
        End If

        If bIsol.BackColor = Color.LightCyan And bEsp.BackColor = Color.LightCyan Then

            If cbIsolamento.Text = isol1 Then
                Return 16 / tbEspessura.Text
            ElseIf cbIsolamento.Text = isol2 Then
                Return 28 / tbEspessura.Text
            ElseIf cbIsolamento.Text = isol3 Then
                Return 32 / tbEspessura.Text
            Else
                Return 1.42
            End If


        ElseIf bIsol.BackColor = Color.LightCyan And bEsp.BackColor = Color.Transparent Then

            If cbIsolamento.Text = isol1 Then
                Return 16 / EspOeste
            ElseIf cbIsolamento.Text = isol2 Then
                Return 28 / EspOeste
            ElseIf cbIsolamento.Text = isol3 Then
                Return 32 / EspOeste
            Else
                Return 1.42
            End If

        ElseIf bIsol.BackColor = Color.Transparent And bEsp.BackColor = Color.LightCyan Then

            If MatOeste = isol1 Then
                Return 16 / tbEspessura.Text
            ElseIf MatOeste = isol2 Then
                Return 28 / tbEspessura.Text
            ElseIf MatOeste = isol3 Then
                Return 32 / tbEspessura.Text
            Else
                Return 1.42
            End If

        ElseIf bIsol.BackColor = Color.Transparent And bEsp.BackColor = Color.Transparent Then

            If MatOeste = isol1 Then
                Return 16 / EspOeste
            ElseIf MatOeste = isol2 Then
                Return 28 / EspOeste
            ElseIf MatOeste = isol3 Then
                Return 32 / EspOeste
            Else
                Return 1.42
            End If
        End If
    End Function

    Function TLO() As Double
        Dim Tlo1 As Double
        ' When TempExterior is False the typed outside temperature is used; when it is True,
        ' TempOeste is used. The text is converted implicitly to Double.
        If Not TempExterior Then
            Tlo1 = tbExterior.Text
        Else
            Tlo1 = TempOeste
        End If
        Return Tlo1
    End Function

#Region "Cálculos das Cargas Térmicas"

    ''' <summary>
    ''' For fruit or vegetables, renewals times volume is added to QAR(volume) before multiplying by
    ''' KRAAR; for example, 2 renewals and 100 m3 give 200 + QAR(100). Other products use
    ''' QAR(volume) alone. The two language branches differ only in the product names they test.
    ''' </summary>
    Function calc_PerdasAbertRenovacoes()
        Dim rtn_prd As Double
        If Main.language = "PT" Then
            If cbTipoProduto.Text = "Fruta" Or cbTipoProduto.Text = "Legumes" Then
                ' CInt rounds the interior temperature before it is passed to KRAAR.
                rtn_prd = ((CDbl(tbNumRenovAuto.Text) * CDbl(tbVolume.Text) + CalCam.QAR(CDbl(tbVolume.Text))) * CalCam.KRAAR(cbTempArHumidade.Text, CInt(tbInterior.Text)))
            Else
                rtn_prd = (CalCam.QAR(CDbl(tbVolume.Text)) * CalCam.KRAAR(cbTempArHumidade.Text, CInt(tbInterior.Text)))
            End If
            Return rtn_prd
        Else
            If cbTipoProduto.Text = "Fruit" Or cbTipoProduto.Text = "Vegetables" Then
                rtn_prd = ((CDbl(tbNumRenovAuto.Text) * CDbl(tbVolume.Text) + CalCam.QAR(CDbl(tbVolume.Text))) * CalCam.KRAAR(cbTempArHumidade.Text, CInt(tbInterior.Text)))
            Else
                rtn_prd = (CalCam.QAR(CDbl(tbVolume.Text)) * CalCam.KRAAR(cbTempArHumidade.Text, CInt(tbInterior.Text)))
            End If
            Return rtn_prd
        End If
    End Function

    Function calc_PerdasRespiracao()
        ' Capacity is load density times volume and only enters the CF formula.
        Dim capacidade As Double = CDbl(cbDensCarga.Text) * CDbl(tbVolume.Text)
        ' Both lookups must run first because the formulas below read cbcres15 and cbcres0.Text,
        ' which hold the first row of each query.
        CRES15()
        CRES0()

        Dim rtn_prd As Double
        ' CF takes the daily product entry times the 15-degree respiration heat divided by 1000,
        ' plus the 0-degree heat applied to the stored remainder. AR takes the quantity per cycle
        ' scaled by 24 / (days × 10000) and multiplies it by the mean of the two respiration
        ' heats. Any other project returns 0.
        If MenuInicial.projecto = "CF" Then
            rtn_prd = ENTDIAPRO() * (Convert.ToDouble(cbcres15.Text) / 1000) + ((capacidade - Convert.ToDouble(tbEntDiariaStandard10.Text)) / 100000 * (100 - Convert.ToDouble(tbPESPTP)) * Convert.ToDouble(cbcres0.Text))
        ElseIf MenuInicial.projecto = "AR" Then
            rtn_prd = Convert.ToDouble(tbQCAC.Text) * (24 / (Convert.ToDouble(tbDCICLO.Text) * 10000)) * (100 - Convert.ToDouble(tbPESPTP)) * Convert.ToDouble(tbFACCAR.Text) * ((Convert.ToDouble(cbcres15.Text) + Convert.ToDouble(cbcres0.Text)) / 2) * (100 / 1000)
        End If

        Return rtn_prd

    End Function

    Private Sub CRES15()
        Dim SqlComm As OleDbDataAdapter
        If Main.language = "PT" Then
            SqlComm = New OleDbDataAdapter("select calor_resp_15 from tTabela5 t5 where t5.produto = ?", MyConnection)
        Else
            SqlComm = New OleDbDataAdapter("select calor_resp_15 from tTabela5 t5 where t5.produto_EN = ?", MyConnection)
        End If
        SqlComm.SelectCommand.Parameters.AddWithValue("?", cbProduto.Text)

        ' The mapping only renames the filled table; the code reads it through Tables(0) anyway.
        SqlComm.TableMappings.Add("Table", "Excel")
        Dim dsProduto As New DataSet
        SqlComm.Fill(dsProduto)
        MyConnection.Close()
        cbcres15.DataSource = dsProduto.Tables(0)
        cbcres15.DisplayMember = dsProduto.Tables(0).Columns(0).ColumnName
        cbcres15.ValueMember = dsProduto.Tables(0).Columns(0).ColumnName
    End Sub

    Private Sub CRES0()
        Dim SqlComm As OleDbDataAdapter
        If Main.language = "PT" Then
            SqlComm = New OleDbDataAdapter("select calor_resp_0 from tTabela5 t5 where t5.produto = ?", MyConnection)
        Else
            SqlComm = New OleDbDataAdapter("select calor_resp_0 from tTabela5 t5 where t5.produto_EN = ?", MyConnection)
        End If
        SqlComm.SelectCommand.Parameters.AddWithValue("?", cbProduto.Text)

        SqlComm.TableMappings.Add("Table", "Excel")
        Dim dsProduto As New Data.DataSet
        SqlComm.Fill(dsProduto)
        MyConnection.Close()
        cbcres0.DataSource = dsProduto.Tables(0)
        cbcres0.DisplayMember = dsProduto.Tables(0).Columns(0).ColumnName
        cbcres0.ValueMember = dsProduto.Tables(0).Columns(0).ColumnName

    End Sub

    Function calc_ArrefecimentoProduto()

        ' Each call rebinds a combo: cbC0 gets the freezing point, cbC1 the specific heat above
        ' freezing, cbC2 the specific heat below freezing and cbC3 the latent heat.
        C0()
        C1()
        C2()
        C3()

        Dim rtn_prd As Double
        ' Each branch multiplies a quantity by a specific heat and the drop from the maximum entry
        ' temperature to the final temperature. For CF with ENTDIAPRO 900, C1 0.9, 20 and 2
        ' degrees, the result is 900 × 0.9 × 18 = 14580. CC uses the heat below freezing instead.
        If MenuInicial.projecto = "CF" Then
            rtn_prd = ENTDIAPRO() * Convert.ToDouble(cbC1.Text) * (Convert.ToDouble(tbMaxEntProd.Text) - Convert.ToDouble(tbMedProdFimCiclo.Text))
        ElseIf MenuInicial.projecto = "CC" Then
            rtn_prd = ENTDIAPRO() * Convert.ToDouble(cbC2.Text) * (Convert.ToDouble(tbMaxEntProd.Text) - Convert.ToDouble(tbMedProdFimCiclo.Text))
        ElseIf MenuInicial.projecto = "CCEP" Then
            ' CCEP adds the quantity in tbQPCONG times the latent heat plus the heat below
            ' freezing over 0 − (−15) = 15 degrees.
            rtn_prd = ENTDIAPRO() * Convert.ToDouble(cbC2.Text) * (Convert.ToDouble(tbMaxEntProd.Text) - Convert.ToDouble(tbMedProdFimCiclo.Text)) + Convert.ToDouble(tbQPCONG.Text) * (Convert.ToDouble(cbC3.Text) + Convert.ToDouble(cbC2.Text) * (0 - (-15)))

        ElseIf MenuInicial.projecto = "AR" Then
            'calor_por_dia_arrefecimento = quantidade/ciclo * 24/dias_ciclo * (100 - pe/pt_por_cent)/100 * fac_car * cal_esp_acima_cong * temp_armaz_sup - temp_med_final)
            rtn_prd = Convert.ToDouble(tbQCAC.Text) * (24 / Convert.ToDouble(tbDCICLO.Text)) * ((100 - Convert.ToDouble(tbPESPTP)) / 100) * Convert.ToDouble(tbFACCAR.Text) * Convert.ToDouble(cbC1.Text) * (Convert.ToDouble(tbMaxEntProd.Text) - Convert.ToDouble(tbMedProdFimCiclo.Text))
        ElseIf MenuInicial.projecto = "CR" Then
            '(quantidade_por_ciclo * 24/dias_ciclo * (100 - pe_por_cent)/100 * facCarg) * (cal_esp_acima_cong * (tempArmaz - ponto_cong) + cal_lat_cong + caldesp * (ponto_cong - tempfcc)

            rtn_prd = CDbl(tbQCAC.Text) * (24 / CDbl(tbDCICLO.Text)) * ((100 - tbPESPTP) / 100) * CDbl(tbFACCAR.Text) * (CDbl(cbC1.Text) * (CDbl(tbMaxEntProd.Text) - CDbl(cbC0.Text)) + CDbl(cbC3.Text) + CDbl(cbC2.Text) * (CDbl(cbC0.Text) - CDbl(tbMedProdFimCiclo.Text)))
        ElseIf MenuInicial.projecto = "V" Then
            ' The three terms use fixed constants: nv_1 is scaled by 0.2 × 80 = 16, nv_2 by 0.8 ×
            ' 0.05 = 0.04 times the latent heat, and nv_3 takes the heat below freezing from the
            ' freezing point down to the final temperature.
            Dim nv_1 As Double
            Dim nv_2 As Double
            Dim nv_3 As Double
            nv_1 = CDbl(tbQCAC.Text) * (20 / CDbl(tbDCICLO.Text)) * Convert.ToDouble(tbFACCAR.Text) * (20 / 100) * (100 - 20)
            nv_2 = CDbl(tbQCAC.Text) * (20 / CDbl(tbDCICLO.Text)) * Convert.ToDouble(tbFACCAR.Text) * ((100 - 20) / 100) * (5 / 100) * CDbl(cbC3.Text)
            nv_3 = CDbl(tbQCAC.Text) * (20 / CDbl(tbDCICLO.Text)) * Convert.ToDouble(tbFACCAR.Text) * CDbl(cbC2.Text) * (CDbl(cbC0.Text) - CDbl(tbMedProdFimCiclo.Text))
            rtn_prd = nv_1 + nv_2 + nv_3
        ElseIf Main.language = "PT" Then
            ' An unknown project shows a message in the current language and returns 0.
            MsgBox("Erro!")
        Else
            MsgBox("Error!")
        End If

        Return rtn_prd


    End Function


    Private Sub C0()
        ' C0 to C3 each create a new connection on the database at path before querying. Fill
        ' opens the connection itself, and the Close that follows leaves it closed for the next
        ' lookup.
        MyConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        Dim SqlComm As OleDbDataAdapter
        If Main.language = "PT" Then
            SqlComm = New OleDbDataAdapter("select ponto_congelacao from tTabela5 t5 where t5.produto = ?", MyConnection)
        Else
            SqlComm = New OleDbDataAdapter("select ponto_congelacao from tTabela5 t5 where t5.produto_EN = ?", MyConnection)
        End If
        SqlComm.SelectCommand.Parameters.AddWithValue("?", cbProduto.Text.ToString())

        SqlComm.TableMappings.Add("Table", "Excel")
        Dim dsProduto As New Data.DataSet
        SqlComm.Fill(dsProduto)
        MyConnection.Close()
        cbC0.DataSource = dsProduto.Tables(0)
        cbC0.DisplayMember = dsProduto.Tables(0).Columns(0).ColumnName
        cbC0.ValueMember = dsProduto.Tables(0).Columns(0).ColumnName
    End Sub

    Private Sub C1()

        MyConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        Dim SqlComm As OleDbDataAdapter
        If Main.language = "PT" Then
            SqlComm = New OleDbDataAdapter("select calor_esp_acima_cong from tTabela5 t5 where t5.produto = ?", MyConnection)
        Else
            SqlComm = New OleDbDataAdapter("select calor_esp_acima_cong from tTabela5 t5 where t5.produto_EN = ?", MyConnection)
        End If
        SqlComm.SelectCommand.Parameters.AddWithValue("?", cbProduto.Text.ToString())

        SqlComm.TableMappings.Add("Table", "Excel")
        Dim dsProduto As New Data.DataSet
        SqlComm.Fill(dsProduto)
        MyConnection.Close()
        cbC1.DataSource = dsProduto.Tables(0)
        cbC1.DisplayMember = dsProduto.Tables(0).Columns(0).ColumnName
        cbC1.ValueMember = dsProduto.Tables(0).Columns(0).ColumnName
    End Sub

    Private Sub C2()
        MyConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        Dim SqlComm As OleDbDataAdapter
        If Main.language = "PT" Then
            SqlComm = New OleDbDataAdapter("select calor_esp_abaixo_cong from tTabela5 t5 where t5.produto = ?", MyConnection)
        Else
            SqlComm = New OleDbDataAdapter("select calor_esp_abaixo_cong from tTabela5 t5 where t5.produto_EN = ?", MyConnection)
        End If
        SqlComm.SelectCommand.Parameters.AddWithValue("?", cbProduto.Text.ToString())

        SqlComm.TableMappings.Add("Table", "Excel")
        Dim dsProduto As New Data.DataSet
        SqlComm.Fill(dsProduto)
        MyConnection.Close()
        cbC2.DataSource = dsProduto.Tables(0)
        cbC2.DisplayMember = dsProduto.Tables(0).Columns(0).ColumnName
        cbC2.ValueMember = dsProduto.Tables(0).Columns(0).ColumnName
    End Sub

    Private Sub C3()
        MyConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path & ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;")
        Dim SqlComm As OleDbDataAdapter
        If Main.language = "PT" Then
            SqlComm = New OleDbDataAdapter("select calor_latente_cong from tTabela5 t5 where t5.produto = ?", MyConnection)
        Else
            SqlComm = New OleDbDataAdapter("select calor_latente_cong from tTabela5 t5 where t5.produto_EN = ?", MyConnection)
        End If
        SqlComm.SelectCommand.Parameters.AddWithValue("?", cbProduto.Text.ToString())

        SqlComm.TableMappings.Add("Table", "Excel")
        Dim dsProduto As New Data.DataSet
        SqlComm.Fill(dsProduto)
        MyConnection.Close()
        cbC3.DataSource = dsProduto.Tables(0)
        cbC3.DisplayMember = dsProduto.Tables(0).Columns(0).ColumnName
        cbC3.ValueMember = dsProduto.Tables(0).Columns(0).ColumnName
    End Sub


    ''' <summary>
    ''' CF, CC, CCEP and V take the packaging part of the daily entry, standard entry minus
    ''' ENTDIAPRO, and multiply it by the packaging specific heat and the temperature drop. With
    ''' entry 1000 and 10% packaging, 1000 − 900 = 100 is packaging.
    ''' </summary>
    Function calc_ArrefecimentoEmbalagem()
        Dim rtn_prd As Double
        'qcemb_ciclo  = N (Temp. Emb. Standard - Temp. Emb. Final) * calor_esp_embalagem
        If MenuInicial.projecto = "CF" Or MenuInicial.projecto = "CC" Or MenuInicial.projecto = "CCEP" Or MenuInicial.projecto = "V" Then
            rtn_prd = (tbEntDiariaStandard10.Text - ENTDIAPRO()) * tbCPEMB * (CDbl(tbMaxEntProd.Text) - CDbl(tbMedProdFimCiclo.Text))

        ElseIf MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Then
            ' For AR and CR the result is quantity times 24 / days of cycle times packaging share
            ' times load factor, times packaging specific heat and temperature difference.
            rtn_prd = CDbl(tbQCAC.Text) * (24 / CDbl(tbDCICLO.Text)) * (tbPESPTP / 100) * CDbl(tbFACCAR.Text) * tbCPEMB * (CDbl(tbMaxEntProd.Text) - CDbl(tbMedProdFimCiclo.Text))
        Else
            ' Unlike calc_ArrefecimentoProduto, this message is in Portuguese only, and the result
            ' is 0.
            MsgBox("Erro!")
        End If

        Return rtn_prd
    End Function

    Function calc_EstivaPessoal()
        't_estiva_pessoal = nr_pessoa_estiva * calor_ligeiro_pessoa * tempo_estiva_pessoal
        Dim rtn_prd As Double
        ' Either field left empty gives 0. Convert.ToInt32 needs a whole number of people, and
        ' CDPTER supplies the heat per person from the interior temperature.
        If tbNPPEP.Text <> "" And tbTEPP.Text <> "" Then
            rtn_prd = Convert.ToInt32(tbNPPEP.Text) * CDPTER() * tbTEPP.Text
        Else
            rtn_prd = 0
        End If
        Return rtn_prd
    End Function

    Function calc_Maquinas()
        Dim rtn_prd As Double
        ' Gives 0 unless both power and daily hours are non-zero; for example, 2 × 1000 × 10 ×
        ' 0.86 = 17200.
        If tbPOTEMP <> 0 And tbNHUED <> 0 Then
            rtn_prd = Convert.ToDouble(tbPOTEMP) * 1000 * Convert.ToDouble(tbNHUED) * 0.86
        Else
            rtn_prd = 0
        End If
        'calor_maquinas = potencia_elétrica_mostruário * 1000 * nº_de_horas_utilização_diária 
        Return rtn_prd
    End Function

    Function calc_iluminacao()
        ' The area is computed before the empty check, so length and width must be numeric even
        ' when the lighting fields are blank.
        Dim area As Double = CalCam.CalculaArea(CDbl(tbToscoComp.Text), CDbl(tbToscoLarg.Text))
        Dim rtn_prd As Double
        If tbPOTIL.Text <> "" And tbTEPP.Text <> "" Then
            ' Lighting power times 0.86 times the hours in tbTEPP, the same field used for
            ' personnel time, times the floor area; for example, 10 × 0.86 × 4 × 50 = 1720.
            rtn_prd = Convert.ToDouble(tbPOTIL.Text) * 0.86 * Convert.ToDouble(tbTEPP.Text) * area
        Else
            rtn_prd = 0
        End If
        Return rtn_prd


    End Function
#End Region

#Region "Deposito ou Estatisca"

    Function ENTDIAPRO()
        ' Daily entry less the packaging percentage in tbPESPTP, so 1000 with 10 gives 900; the
        ' load formulas use this as the product mass.
        Dim entdia As Double = tbEntDiariaStandard10.Text * ((100 - tbPESPTP) / 100)
        Return entdia
    End Function

    Function CDPTER()
        ' CInt rounds the interior temperature before it is passed to FactorCP.
        Dim cdp As Double = CalCam.FactorCP(CInt(tbInterior.Text))
        Return cdp
    End Function

    ''' <summary>
    ''' Adds row a, column 0 of DtSet with str appended to lbGamas2 unless it already appears among
    ''' the first maxrows2 items, then returns the new item count. maxrows2 must not exceed the item
    ''' count, because it indexes the list. When the text is already present, maxrows2 comes back
    ''' unchanged. The caller should pass the returned value into the next call so the check covers
    ''' the items added so far.
    ''' </summary>
    Function preenche_lbgamas2(ByVal maxrows2 As Integer, ByVal str As String, ByVal a As Integer) As Integer
        Dim jacontem As Boolean = False
        If maxrows2 <> 0 Then
            For b = 0 To maxrows2 - 1
                If DtSet.Tables(0).Rows(a).Item(0).ToString() & "" & str = lbGamas2.Items(b).ToString() Then
                    jacontem = True

                End If
            Next
            If Not jacontem Then
                lbGamas2.Items.Add(DtSet.Tables(0).Rows(a).Item(0).ToString() & "" & str)
                maxrows2 = lbGamas2.Items.Count
            End If
            jacontem = False


        Else
            ' With maxrows2 at 0 there is nothing to compare against, so the text is added without
            ' a check.
            lbGamas2.Items.Add(DtSet.Tables(0).Rows(a).Item(0).ToString() & "" & str)
            maxrows2 = lbGamas2.Items.Count

        End If
        Return maxrows2
    End Function
#End Region

End Class
