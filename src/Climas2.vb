' Works out a room's cooling load from the values entered on Climas1 and lists the evaporator
' models from the COBRE table whose capacity falls near that load. On load, medidas derives the
' inner dimensions and CALCULO fills the per-source load labels, keeping their sum in CTinterm.
' Typing a unit count in TxTnevap runs ImportExcel. ImportExcel reads COBRE and calls
' Factor_e_Dtmf2 on each row to compute a corrected DT and capacity, copying matching rows into
' DtSet2 for dgGrid1. Entering a grid row adds that model's fan and humidity loads, then shows
' percentages, the balance and the ratios. The methods share DtSet, CTinterm, evap_DT, the
' dimension fields and the band limits, so CALCULO must run before ImportExcel, and ImportExcel
' before any row is entered.
Imports System.Data.OleDb
Public Class Climas2
    Dim objCalCam As New CalCam
    Dim objValidar As New Validar
    Public separator As String = "" 'caracter decimal escolhido
    ''' <summary>
    ''' Stays False until Climas2_Load has run medidas and CALCULO, so tbMargemSeguranca_TextChanged
    ''' cannot recompute with dimensions that have not been set yet.
    ''' </summary>
    Dim entrada = False
    ''' <summary>
    ''' Inner dimensions set by medidas; factr and fr are the temperature and volume factors CALCULO
    ''' uses for the air-renewal load.
    ''' </summary>
    Private factr, comprimento, largura, altura, vol, fr As Double
    Private renovacoes As Integer = 0
    ''' <summary>
    ''' ilu is the lighting factor per floor area, set by room type; the k values are the
    ''' per-surface coefficients for north, south, west, east, ceiling and floor.
    ''' </summary>
    Private ilu, kn, ks, ko, ke, kt, kc As Double
    ''' <summary>
    ''' Outside temperature per face (west, ceiling, east, floor, south, north); CALCULO sets tc to
    ''' 17 when it is zero.
    ''' </summary>
    Private toe, tt, te, tc, ts, tn As Double
    Private potmaquinas, P, r, i, pe As Double ' é preciso dividir por 0.86 para obter os W
    Private norte, sul, oeste, este, tecto, chao, total As Double
    Dim ne, ponteiro As Int32
    Private BalancoTermico As Double
    Private DtSet, DtSet2 As DataSet
    ''' <summary>
    ''' Band of accepted capacities in kW, recomputed by Factor_e_Dtmf2 for every row as inf and sup
    ''' times the balance divided by 1000.
    ''' </summary>
    Dim lim_inf, lim_sup As Double
    Private testa_dtmf As Boolean 'testa se o dtmf é valido
    Private inf As Double = 0.8
    Private sup As Double = 1.2
    Dim evap_DT_pretend As Double
    ''' <summary>
    ''' Database file beside the application; both ImportExcel and Evap_DT_pretendido2 read from it.
    ''' </summary>
    Dim path As String = objCalCam.AppPath & "\cpsdbci.mdb"
    Dim CTinterm As Double
    Dim MargemFinal As Double = 1.15
    ''' <summary>
    ''' Looked up once by Factor_e_Dtmf2 while still zero, then reused for every row and every later
    ''' ImportExcel call.
    ''' </summary>
    Dim evap_DT As Decimal
    ''' <summary>
    ''' Set after the "no device" message is shown, so it is not repeated on each keystroke until a
    ''' non-empty grid resets it.
    ''' </summary>
    Dim nenhum As Boolean = False
    Dim balanco_termico_parcial, balanco_termico, DTCorrigido As Decimal
    ''' <summary>
    ''' Class-level loop counters; ImportExcel, TxTnevap_KeyPress and Button2_Click all write to a
    ''' or z.
    ''' </summary>
    Dim a, z As Integer


    ''' <summary>
    ''' Climas2 is closed rather than hidden, and Climas1 is shown again as an MDI child of Main.
    ''' </summary>
    Private Sub bVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bVoltarcl2.Click
        Me.Close()
        With Climas1
            .MdiParent = Main
            .Show()
            .Visible = True
        End With
    End Sub

    ''' <summary>
    ''' Takes inner dimensions from Climas1 in one of three ways, rounds each to 2 decimals, and
    ''' shows floor area and volume. With bMedicoesInt the figures are used as entered. With one
    ''' common thickness it is subtracted twice after dividing by 1000, so length 5 with thickness
    ''' 100 gives 5 - 0.2 = 4.8. Otherwise each axis loses its own pair of faces: length loses north
    ''' and south, width loses west and east, height loses ceiling and floor.
    ''' </summary>
    Private Sub medidas()
        If Climas1.bMedicoesInt.Checked = True Then
            comprimento = Decimal.Round(CDec(CDbl(Climas1.txtComprimento.Text)), 2)
            largura = Decimal.Round(CDec(CDbl(Climas1.txtLargura.Text)), 2)
            altura = Decimal.Round(CDec(CDbl(Climas1.txtAltura.Text)), 2)
        ElseIf Climas1.BtNespisosim.Checked = True Then
            comprimento = Decimal.Round(CDec(Climas1.txtComprimento.Text - (Climas1.TxTespiso.Text * 2 / 1000)), 2)
            largura = Decimal.Round(CDec(Climas1.txtLargura.Text - (Climas1.TxTespiso.Text * 2 / 1000)), 2)
            altura = Decimal.Round(CDec(Climas1.txtAltura.Text - (Climas1.TxTespiso.Text * 2 / 1000)), 2)
        Else
            comprimento = Decimal.Round(CDec(Climas1.txtComprimento.Text - ((CDbl(Climas1.TxTespisonorte.Text) + CDbl(Climas1.TxTespisosul.Text)) / 1000)), 2)
            largura = Decimal.Round(CDec(Climas1.txtLargura.Text - ((CDbl(Climas1.TxTespisooeste.Text) + CDbl(Climas1.TxTespisoeste.Text)) / 1000)), 2)
            altura = Decimal.Round(CDec(Climas1.txtAltura.Text - ((CDbl(Climas1.TxTespisotecto.Text) + CDbl(Climas1.TxTespisochao.Text)) / 1000)), 2)
        End If
        tbArea.Text = Decimal.Round(CDec(comprimento * largura), 2)
        tbVolume.Text = Decimal.Round(CDec(comprimento * largura * altura), 2)

    End Sub
    ''' <summary>
    ''' Fills the machine, people, renewal, lighting and insulation labels, then stores their sum in
    ''' CTinterm and LbLtotal. If none of the four base options is checked, factr keeps its previous
    ''' value.
    ''' </summary>
    Private Sub CALCULO()
        If Climas1.OpB20.Checked = True Then
            factr = 10.058 - 0.37738 * Climas1.TxTtempint.Text - 0.02132 * (Climas1.TxTtempint.Text ^ 2) + 0.00065 * (Climas1.TxTtempint.Text ^ 3) ' fact_b=20ºc
        End If
        If Climas1.OpB13.Checked = True Then
            factr = 6.00606 - 0.5074 * Climas1.TxTtempint.Text - 0.00032 * (Climas1.TxTtempint.Text ^ 2) + 0.00051 * (Climas1.TxTtempint.Text ^ 3) ' fact_b=13ºc
        End If
        If Climas1.OpB30.Checked = True Then
            factr = 19.94203 - 0.54652 * Climas1.TxTtempint.Text - 0.00523 * (Climas1.TxTtempint.Text ^ 2) + 0.00003 * (Climas1.TxTtempint.Text ^ 3) ' fact_b=30ºc
        End If
        If Climas1.OpB35.Checked = True Then
            factr = 25.5625 - 0.5084 * Climas1.TxTtempint.Text - 0.01079 * (Climas1.TxTtempint.Text ^ 2) + 0.00017 * (Climas1.TxTtempint.Text ^ 3) ' fact_b=35ºc
        End If
        ' Both branches give the same product, because medidas copies the raw dimensions when
        ' bMedicoesInt is checked.
        If Climas1.bMedicoesInt.Checked = False Then
            vol = Decimal.Round(CDec(comprimento * largura * altura), 2)
        Else
            vol = Decimal.Round(CDec(Climas1.txtComprimento.Text * Climas1.txtLargura.Text * Climas1.txtAltura.Text), 2)
        End If
        ' Volume of exactly 75 takes the first curve. For example, vol 10 gives 5.8 - 8.173 +
        ' 475.01 + 157.89 = 630.527.
        If vol <= 75 Then
            fr = 0.0058 * (vol ^ 3) - 0.08173 * (vol ^ 2) + 47.501 * vol + 157.89
        End If
        If vol > 75 Then
            fr = 2 * (10 ^ -7) * (vol ^ 3) - 1.7 * (10 ^ -3) * (vol ^ 2) + 5.0563 * vol + 1420.1
        End If
        If Climas1.OpBantecamara.Checked = True Then
            renovacoes = 2
            ilu = 0.012
        End If
        If Climas1.Opbcorredor.Checked = True Then
            renovacoes = 4
            ilu = 0.01
        End If
        If Climas1.OpBcais.Checked = True Then
            renovacoes = 8
            ilu = 0.012
        End If
        If Climas1.OpBsalasem.Checked = True Then
            renovacoes = 6
            ilu = 0.016
        End If
        If Climas1.OpBsalacom.Checked = True Then
            renovacoes = 1
            ilu = 0.016
        End If
        If Climas1.OpBoutros.Checked = True Then
            ' The text is converted to Integer, so a fractional entry is rounded.
            renovacoes = Climas1.TxTrenovaçoes.Text
            ilu = 0.016
        End If
        ' Static, so d keeps its last value between calls; being Integer, both the thickness and
        ' factor/1.2 are rounded to whole numbers before the k values are divided.
        Static d As Integer
        If Climas1.BtNespisosim.Checked = True Then
            If Val(Climas1.TxTespiso.Text) = 0 Then : d = Climas1.txtfactor.Text / 1.2 : Else : d = Climas1.TxTespiso.Text : End If
            kn = Climas1.txtfactor.Text / d
            ks = Climas1.txtfactor.Text / d
            ko = Climas1.txtfactor.Text / d
            ke = Climas1.txtfactor.Text / d
            kt = Climas1.txtfactor.Text / d
            ' In the single-thickness branch the floor coefficient is fixed at 1, not derived from
            ' the thickness.
            kc = 1
        ElseIf Climas1.BtNespisonao.Checked = True Then
            ' An empty or "0" thickness falls back to a coefficient of 1.2 instead of dividing by
            ' zero; otherwise k is factor divided by thickness.
            If Climas1.TxTespisonorte.Text = "" Or Climas1.TxTespisonorte.Text = "0" Then
                kn = 1.2
            Else
                kn = Climas1.txtfactor.Text / Climas1.TxTespisonorte.Text
            End If
            If Climas1.TxTespisosul.Text = "" Or Climas1.TxTespisosul.Text = "0" Then
                ks = 1.2
            Else
                ks = Climas1.txtfactor.Text / Climas1.TxTespisosul.Text
            End If
            If Climas1.TxTespisooeste.Text = "" Or Climas1.TxTespisooeste.Text = "0" Then
                ko = 1.2
            Else
                ko = Climas1.txtfactor.Text / Climas1.TxTespisooeste.Text
            End If
            If Climas1.TxTespisoeste.Text = "" Or Climas1.TxTespisoeste.Text = "0" Then
                ke = 1.2
            Else
                ke = Climas1.txtfactor.Text / Climas1.TxTespisoeste.Text
            End If
            If Climas1.TxTespisochao.Text = "" Or Climas1.TxTespisochao.Text = "0" Then
                kc = 1.2
            Else
                kc = Climas1.txtfactor.Text / Climas1.TxTespisochao.Text
            End If
            If Climas1.TxTespisotecto.Text = "" Or Climas1.TxTespisotecto.Text = "0" Then
                kt = 1.2
            Else
                kt = Climas1.txtfactor.Text / Climas1.TxTespisotecto.Text
            End If
        End If
        ' Constant mode uses the outside temperature for every wall, adds 10 for the ceiling and
        ' fixes the floor at 17.
        If Climas1.OpBtempconst.Checked = True Then
            toe = Val(Climas1.TxTtempext.Text) : tt = Val(Climas1.TxTtempext.Text) + 10 : te = Val(Climas1.TxTtempext.Text) : tc = 17 : ts = Val(Climas1.TxTtempext.Text) : tn = Val(Climas1.TxTtempext.Text)
        End If
        If Climas1.OpBtempvar.Checked = True Then
            ' Val turns an empty field into 0.
            toe = Val(Climas1.TxTtempoeste.Text) : tt = Val(Climas1.TxTtemptecto.Text) : te = Val(Climas1.TxTtempeste.Text) : tc = Val(Climas1.TxTtempchao.Text) : ts = Val(Climas1.TxTtempsul.Text) : tn = Val(Climas1.TxTtempnorte.Text)
        End If
        If Climas1.TxTmaquinas.Text <> 0 Then
            If Climas1.maqkw.Checked = True Then
                ' For example, 2 kW at 50 % gives 2 * 1000 * 0.5 = 1000.
                potmaquinas = Climas1.TxTmaquinas.Text * 1000 * (Climas1.TxTfacts.Text / 100)
            End If
            If Climas1.maqcv.Checked = True Then
                potmaquinas = Climas1.TxTmaquinas.Text * 1000 / 1.34 * (Climas1.TxTfacts.Text / 100)
            End If
        End If
        ' Format with "#" turns zero into an empty string, so a literal 0 is written instead; the
        ' CDec sum at the end of CALCULO needs every label to hold a number.
        If potmaquinas <> 0 Then
            LbLpotmaquinas.Text = Format((potmaquinas * 24), "#")
        Else
            LbLpotmaquinas.Text = 0
        End If
        ' For example, 2 people at an interior temperature of 0 give 2 * 232 / 0.86 ≈ 539.5.
        P = Climas1.TxTpessoas.Text * (232 - 5.2 * Climas1.TxTtempint.Text) / 0.86
        If P <> 0 Then
            LbLpessoas.Text = Format((P * 24), "#")
        Else
            LbLpessoas.Text = 0
        End If
        ' With no renewals set, the volume is counted once. This label shows r without the 24
        ' multiplier applied to the other labels.
        If renovacoes <> 0 Then
            r = factr * (fr + renovacoes * vol) / 0.86
        Else
            r = factr * (fr + vol) / 0.86
        End If
        If Climas1.OpBsalasem.Checked = True Then
            r = r + (34 * Climas1.TxTpessoas.Text * factr)
        End If
        If r <> 0 Then
            LbLrenovaçoes.Text = Format(r, "#")
        Else
            LbLrenovaçoes.Text = 0
        End If
        ' Floor area times ilu times 1000; for example, 5 * 4 * 0.012 * 1000 = 240, shown as 5760
        ' after multiplying by 24.
        i = comprimento * largura * ilu * 1000
        If i <> 0 Then
            LbLiluminaçao.Text = Format((i * 24), "#")
        Else
            LbLiluminaçao.Text = 0
        End If
        ' Each face is coefficient times its area times the outside-minus-inside difference. Walls
        ' use length or width times height, ceiling and floor use length times width, and a face
        ' colder than the room gives a negative term.
        norte = kn * comprimento * altura * (tn - Climas1.TxTtempint.Text) / 0.86
        oeste = ko * largura * altura * (toe - Climas1.TxTtempint.Text) / 0.86
        sul = ks * comprimento * altura * (ts - Climas1.TxTtempint.Text) / 0.86
        este = ke * largura * altura * (te - Climas1.TxTtempint.Text) / 0.86
        tecto = kt * comprimento * largura * (tt - Climas1.TxTtempint.Text) / 0.86
        ' Variable mode with an empty floor field leaves tc at 0 through Val, so it is reset to 17
        ' here.
        If tc = 0 Then
            tc = 17
        End If
        chao = kc * comprimento * largura * (tc - Climas1.TxTtempint.Text) / 0.86
        pe = norte + sul + este + oeste + tecto + chao
        If pe <> 0 Then
            LbLisolamento.Text = Format((pe * 24), "#")
        Else
            LbLisolamento.Text = 0
        End If
        ' The sum is built from the rounded label texts, not from the raw doubles.
        CTinterm = CDec(LbLpotmaquinas.Text) + CDec(LbLpessoas.Text) + CDec(LbLrenovaçoes.Text) + CDec(LbLiluminaçao.Text) + CDec(LbLisolamento.Text) 'na falta de relecao c/ lbLvaziometro
        LbLtotal.Text = CTinterm

    End Sub

    Private Sub Climas2_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        Me.TxTnevap.Focus()
    End Sub

    Private Sub Climas2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Formatting 1 gives "1.00" or "1,00" depending on the culture, and the second character
        ' is the decimal separator.
        separator = Mid(Format(1, "Fixed"), 2, 1) 'permite escolhe o (.) ou a (,)
        ' medidas must run first, because CALCULO reads comprimento, largura and altura.
        Me.medidas()
        Me.CALCULO()
        Me.entrada = True
    End Sub

    ''' <summary>
    ''' Loads every COBRE row from the database at PrmPathExcelFile into DtSet, binds lbGamas to the
    ''' first column, and shows in dgGrid1 only rows that pass the filter.
    ''' </summary>
    Private Sub ImportExcel(ByVal PrmPathExcelFile As String)
        Dim conex As OleDb.OleDbConnection
        Dim MyCommand As OleDb.OleDbDataAdapter
        Dim login_ok As Boolean = False ' opção caso seja necessário
        Dim Salta_login As Boolean = False ' salta o login do user

        conex = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & PrmPathExcelFile & ";Jet OLEDB:Database Password=" & "DB_PASSWORD_PLACEHOLDER" & ";")

        ' For "Qs Seco" ("Qs Dry" in English), the dry capacity is computed in the query, so column 2 is already
        ' corrected.
        If Climas1.QS = "Qs Seco" Or Climas1.QS = "Qs Dry" Then
            MyCommand = New OleDb.OleDbDataAdapter("select Range, Model, round (QS1/1.35,2) , Fins_Space, round (Surface,2), round (Vol_Int,2), AirVolume, Vent_nr, Vent_dia, Vent_pot, Surface, AirVolume, correction from COBRE order by correction, range", conex)
        Else
            MyCommand = New OleDb.OleDbDataAdapter("select Range, Model, QS1 , Fins_Space, round (Surface,2), round (Vol_Int,2), AirVolume, Vent_nr, Vent_dia, Vent_pot, Surface, AirVolume, correction from COBRE order by correction, range", conex)
        End If

        ' The mapping only names the filled DataTable "Excel".
        MyCommand.TableMappings.Add("Table", "Excel")
        DtSet = New DataSet
        DtSet2 = New DataSet

        MyCommand.Fill(DtSet)
        lbGamas.DataSource = DtSet.Tables(0)
        lbGamas.DisplayMember = DtSet.Tables(0).Columns(0).ColumnName
        lbGamas.ValueMember = DtSet.Tables(0).Columns(0).ColumnName

        ' The two computed columns are added before cloning, so DtSet2 gets them too; SetOrdinal
        ' with the count taken after the first add places "W pretendido" last.
        DtSet.Tables(0).Columns.Add("DT Corrigido [ºC]")
        Dim ultimacol As Integer = DtSet.Tables(0).Columns.Count
        DtSet.Tables(0).Columns.Add("W pretendido").SetOrdinal(ultimacol)
        ' Clone copies only the schema, so DtSet2 starts empty and is refilled on every call.
        DtSet2 = DtSet.Clone

        Dim pot_pret As Double

        Try
            For a = 0 To DtSet.Tables(0).Rows.Count - 1
                ' Only rows whose correction value reads "9" are evaluated at all.
                If DtSet.Tables(0).Rows(a).Item("correction").ToString = "9" Then
                    Factor_e_Dtmf2(a)
                    ' A row is copied only if Factor_e_Dtmf2 succeeded, the looked-up DT is
                    ' non-zero, and its capacity lies strictly inside the band. For example, a
                    ' balance of 11000 gives 8.8 to 13.2 kW, so 9.5 is kept and 13.2 is dropped.
                    If testa_dtmf Then
                        pot_pret = DtSet.Tables(0).Rows(a).Item("W pretendido")
                        If evap_DT_pretend <> 0 AndAlso (pot_pret > lim_inf And pot_pret < lim_sup) Then
                            ' ItemArray copies the values, including the computed DT and capacity,
                            ' into a new row of DtSet2.
                            DtSet2.Tables(0).Rows.Add(DtSet.Tables(0).Rows(a).ItemArray)
                        End If
                    End If
                End If
            Next

            dgGrid1.DataSource = DtSet2.Tables(0)

            dgGrid1.Columns(0).Visible = False ' adicionado ao detemrminar DT
            dgGrid1.Columns("W pretendido").Visible = False
            dgGrid1.Columns("Surface").Visible = False
            dgGrid1.Columns("AirVolume").Visible = False
            dgGrid1.Columns("Correction").Visible = False
            dgGrid1.Sort(dgGrid1.Columns("Model"), System.ComponentModel.ListSortDirection.Ascending)

            ' Headers are renamed by position, so the select list above fixes which text goes on
            ' which column.
            change_column_names()

        Catch ex As Exception
            ' Any failure in filtering or binding is shown in full, and the connection is closed
            ' afterwards either way.
            MsgBox(ex.ToString)
        End Try
        conex.Close()
    End Sub
    Private Sub change_column_names()
        dgGrid1.Columns(0).HeaderText = "Gama"
        dgGrid1.Columns(1).HeaderText = "Modelo"
        dgGrid1.Columns(2).HeaderText = "Capacidade Nominal [kW]"
        dgGrid1.Columns(3).HeaderText = "Espaçamento Alhetas [mm]"
        dgGrid1.Columns(4).HeaderText = "Superfície [m2]"
        dgGrid1.Columns(5).HeaderText = "Volume Interior [m3]"
        dgGrid1.Columns(6).HeaderText = "Caudal [m3/h]"
        dgGrid1.Columns(7).HeaderText = "Nº Ventiladores"
        dgGrid1.Columns(8).HeaderText = "Diametro Ventiladores [mm]"
        dgGrid1.Columns(9).HeaderText = "Potência Ventiladores [W]"
    End Sub

    ''' <summary>
    ''' Computes for row a its nominal capacity and corrected DT, stores both in DtSet, and sets
    ''' lim_inf, lim_sup and testa_dtmf for ImportExcel. Capacity is DT times the row's column-2
    ''' value times 1000 times the unit count. The load is CTinterm plus this model's fans from ctm,
    ''' plus the humidity percentage when it is enabled.
    ''' </summary>
    Private Sub Factor_e_Dtmf2(ByVal a As Integer)

        If evap_DT = 0 Then
            evap_DT = Evap_DT_pretendido2()
        End If

        Try
            Dim potencia_nom, nr_vent As Decimal
            Dim caudal As Double = DtSet.Tables(0).Rows(a).Item(2) * 1000

            potencia_nom = Decimal.Round(CDec(evap_DT * caudal * TxTnevap.Text), 2)
            nr_vent = Decimal.Round(CDec(CTinterm + ctm(a)), 2)

            If Climas1.bHumidadeSim.Checked = True Then
                Dim mensagem As Double = Format(nr_vent * (Climas1.tbHumidade.Text / 100), "#")
                balanco_termico_parcial = nr_vent + mensagem
            Else
                balanco_termico_parcial = nr_vent
            End If

            ' Adds the safety margin and divides by the operating time; for example, 200000 with
            ' 10 % over 20 gives 200000 * 1.1 / 20 = 11000.
            balanco_termico = Decimal.Round(CDec(balanco_termico_parcial * (1 + (tbMargemSeguranca.Text / 100)) / Climas1.tbTempFuncComp.Text), 2)

            ' Scales the chosen DT by how far the balance is from the model's capacity; a zero
            ' capacity raises an error, which rejects the row.
            DTCorrigido = Decimal.Round(CDec(balanco_termico * Climas1.cbDT1.Text / potencia_nom), 1)

            ' Balance in kW times 0.8 and 1.2, compared with "W pretendido", which is also stored
            ' in kW.
            lim_inf = Decimal.Round(CDec((balanco_termico / 1000) * inf), 2)
            lim_sup = Decimal.Round(CDec((balanco_termico / 1000) * sup), 2)

            DtSet.Tables(0).Rows(a).Item("DT Corrigido [ºC]") = DTCorrigido
            DtSet.Tables(0).Rows(a).Item("W pretendido") = potencia_nom / 1000
            testa_dtmf = True

        Catch ex As Exception
            ' A row that cannot be worked out is not offered.
            testa_dtmf = False
        End Try
    End Sub
    ''' <summary>
    ''' Returns the Range of DtSet row a when its Model equals cbevaporador, otherwise an empty
    ''' string; a is a string converted to a row index.
    ''' </summary>
    Public Function ve_gama(ByVal cbevaporador As String, ByVal a As String) As String
        If cbevaporador = DtSet.Tables(0).Rows(a).Item(1).ToString Then
            ve_gama = DtSet.Tables(0).Rows(a).Item(0).ToString
        Else
            ve_gama = ""
        End If
    End Function

    ''' <summary>
    ''' Reads from CK1 the coefficient for the interior temperature, using a column named K plus the
    ''' letters and digits of cbDT1. It stores the value in evap_DT_pretend, which ImportExcel also
    ''' checks.
    ''' </summary>
    Public Function Evap_DT_pretendido2() As Double
        Dim exito = False
        Dim ds As DataSet
        Dim mydataadapter As New OleDbDataAdapter

        MyConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path & ";Jet OLEDB:Database Password=" & "DB_PASSWORD_PLACEHOLDER" & ";")
        Try
            ' Only letters and digits of the DT text reach the column name, while the temperature
            ' goes in as a parameter.
            Dim colunaDT As String = New String(Climas1.cbDT1.Text.ToString.Where(Function(ch As Char) Char.IsLetterOrDigit(ch)).ToArray())
            mydataadapter = New OleDbDataAdapter("select K" & colunaDT & " from CK1 where temperatura = ?", MyConnection)
            mydataadapter.SelectCommand.Parameters.AddWithValue("?", Val(Climas1.TxTtempint.Text))
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkCancel, "Erro no Evap_DT_pretendido")
        End Try

        mydataadapter.TableMappings.Add("Table", "Excel")
        ds = New DataSet

        mydataadapter.Fill(ds)
        MyConnection.Close()
        ' With no matching temperature, Rows(0) raises an error; inside Factor_e_Dtmf2 that
        ' rejects the row.
        evap_DT_pretend = ds.Tables(0).Rows(0).Item(0).ToString
        Return evap_DT_pretend
    End Function

    Public Function ctm(ByVal a As Integer) As Decimal
        ' Fan load over a day, for example 2 units * 150 * 24 = 7200.
        Return Decimal.Round((TxTnevap.Text * DtSet.Tables(0).Rows(a).Item("Vent_pot") * 24), 2)
    End Function

    Private Sub TxTnevap_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTnevap.KeyPress
        ' The first character must be a digit; later the separator is accepted only while the text
        ' does not yet contain one.
        If TxTnevap.Text = "" Then
            If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> vbBack Then
                e.Handled = True
            End If
        Else
            For a = 0 To TxTnevap.Text.Length - 1
                If TxTnevap.Text.Contains(separator) Then
                    If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> vbBack Then
                        e.Handled = True
                    End If
                Else
                    If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> vbBack And e.KeyChar <> separator Then
                        e.Handled = True
                    End If
                End If
            Next
        End If
    End Sub

    Private Sub TxTnevap_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxTnevap.TextChanged
        ' Each non-empty change rebuilds the grid and hides the detail panels until a row is
        ' entered again.
        If TxTnevap.Text <> "" Then
            ImportExcel(path)

            If dgGrid1.Rows.Count > 0 Then
                nenhum = False
            ElseIf nenhum = False Then
                MsgBox("Nenhum aparelho seleccionado! Reveja valores escolhidos.")
                nenhum = True
            End If

            GroupBox6cl2.Visible = False
            GroupBox2cl2.Visible = False
            GroupBox3cl2.Visible = False
            gbEvaporadorcl2.Visible = False
        End If
    End Sub

    Private Sub TxTnevap_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TxTnevap.MouseClick
        ' Clearing raises TextChanged, which ignores empty text.
        TxTnevap.Text = ""
    End Sub

    ''' <summary>
    ''' Shows each load as a share of LbLtotal, which must already include fans and humidity. For
    ''' example, insulation 5000 of 20000 is 25; the rounded shares are summed into LbLptotal.
    ''' </summary>
    Private Sub percentagem()
        Dim p1, p2, p3, p4, p5, p6, p7, PTotal As Decimal
        p1 = Decimal.Round(CDec(LbLisolamento.Text / LbLtotal.Text * (100)), 2)
        If LbLrenovaçoes.Text <> "" Then p2 = Decimal.Round(CDec(LbLrenovaçoes.Text / LbLtotal.Text) * 100, 2)
        If LbLpessoas.Text <> "" Then p3 = Decimal.Round(CDec(LbLpessoas.Text / LbLtotal.Text) * 100, 2)
        If LbLpotmaquinas.Text <> "" Then p4 = Decimal.Round(CDec(LbLpotmaquinas.Text / LbLtotal.Text) * 100, 2)
        p5 = Decimal.Round(CDec(LbLiluminaçao.Text / LbLtotal.Text) * 100, 2)
        p6 = Decimal.Round(CDec(LbLventiladores.Text / LbLtotal.Text) * 100, 2)
        p7 = Decimal.Round(CDec(LbLhumidade.Text / LbLtotal.Text) * 100, 2)
        LbLp1.Text = p1
        LbLp2.Text = p2
        LbLp3.Text = p3
        LbLp4.Text = p4
        LbLp5.Text = p5
        LbLp6.Text = p6
        LbLp7.Text = p7
        PTotal = p1 + p2 + p3 + p4 + p5 + p6 + p7
        LbLptotal.Text = Decimal.Round(PTotal, 0)
    End Sub

    Private Sub bDadosEvaporador_Click(sender As System.Object, e As System.EventArgs) Handles bDadosEvaporadorcl2.Click

        ' The panel becomes visible only after dgGrid1_RowEnter, so it marks that a device was
        ' selected.
        If gbEvaporadorcl2.Visible = True Then
            ClimasAparelho.Show()
        Else
            MsgBox("Deve escolher um aparelho!", MsgBoxStyle.Information, "Aparelho não escolhido")
        End If

    End Sub

    Private Sub bContinuar_Click(sender As System.Object, e As System.EventArgs) Handles bContinuarcl2.Click
        If gbEvaporadorcl2.Visible = True Then
            ClimasImprimirDados.Show()
        Else
            MsgBox("Deve escolher um aparelho!", MsgBoxStyle.Information, "Aparelho não escolhido")
        End If
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2cl2.Click
        If MsgBox("Atenção! Perderá todos os dados já introduzidos!", MsgBoxStyle.OkCancel, "Novo Cálculo") = MsgBoxResult.Ok Then
            ' Runs backwards because each closed form leaves MdiChildren, which is read again on
            ' every step. Climas1 is then shown again through its default instance, without the
            ' data entered earlier.
            For z = Main.MdiChildren.Length - 1 To 0 Step -1
                Main.MdiChildren(z).Close()
            Next
            With Climas1
                .MdiParent = Main
                .Show()
                .Visible = True
            End With
        Else : Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Looks up EvapFoto for the grid row's Range and loads it from the relative Img folder; any
    ''' failure, including no matching row, shows NoImg.jpg instead.
    ''' </summary>
    Private Sub mostra_imagem(ByVal lin As Integer)
        Dim adptImg As OleDbDataAdapter
        Dim dsImg As DataSet
        Try
            Dim gama As String = ve_gama(lin)

            adptImg = New OleDbDataAdapter("select EvapFoto from COBRE where range = ?", MyConnection)
            adptImg.SelectCommand.Parameters.AddWithValue("?", gama)

            adptImg.TableMappings.Add("Table", "Excel")
            dsImg = New DataSet

            adptImg.Fill(dsImg)
            MyConnection.Close()
            pbEvaporador.Image = Image.FromFile(IO.Path.Combine("Img", dsImg.Tables(0).Rows(0).Item(0)))

        Catch ex As Exception
            pbEvaporador.Image = Image.FromFile(IO.Path.Combine("Img", "NoImg.jpg"))
        End Try
    End Sub

    ''' <summary>
    ''' Reads the grid row, whose order follows the Model sort, unlike the other overload, which
    ''' indexes DtSet rows.
    ''' </summary>
    Public Function ve_gama(ByVal lin As Integer) As String 'overloading. Esta função d/um valor d/retorno
        ve_gama = dgGrid1.Rows(lin).Cells("Range").Value.ToString
    End Function

    Private Sub tbMargemSeguranca_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles tbMargemSeguranca.KeyPress

        ' No separator is accepted, so the margin is a whole percentage.
        If Char.IsNumber(e.KeyChar) = False And e.KeyChar <> vbBack Then
            e.Handled = True
        End If

    End Sub

    Private Sub tbMargemSeguranca_TextChanged(sender As System.Object, e As System.EventArgs) Handles tbMargemSeguranca.TextChanged
        ' Recomputes the loads and, if a unit count is present, the filtered grid, because the
        ' margin changes the balance and with it the band.
        If entrada = True Then
            If tbMargemSeguranca.Text <> "" Then
                CALCULO()
                If TxTnevap.Text <> "" Then
                    ImportExcel(path)
                    GroupBox6cl2.Visible = False
                    GroupBox2cl2.Visible = False
                    GroupBox3cl2.Visible = False
                    gbEvaporadorcl2.Visible = False


                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the detail panels for the entered row; LbLventiladores, LbLhumidade and LbLtotal must
    ''' be set before percentagem runs.
    ''' </summary>
    Private Sub dgGrid1_RowEnter(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgGrid1.RowEnter

        Dim linha = e.RowIndex
        If linha <> -1 Then

            gbEvaporadorcl2.Text = dgGrid1.Rows(linha).Cells("Model").Value.ToString
            mostra_imagem(linha)

            GroupBox6cl2.Visible = True
            GroupBox2cl2.Visible = True
            GroupBox3cl2.Visible = True
            gbEvaporadorcl2.Visible = True


            LbLventiladores.Text = dgGrid1.Rows(linha).Cells("Vent_pot").Value
            ' Zero fan power skips Format, which would leave an empty label that the sums below
            ' cannot read.
            If LbLventiladores.Text <> 0 Then
                LbLventiladores.Text = Format(CDec(dgGrid1.Rows(linha).Cells("Vent_pot").Value * TxTnevap.Text * 24), "#")
            Else
                LbLventiladores.Text = 0
            End If
            LbLdt.Text = dgGrid1.Rows(linha).Cells("DT Corrigido [ºC]").Value
            LbLpotencia.Text = Decimal.Round(dgGrid1.Rows(linha).Cells(2).Value * 1000, 2)

            If Climas1.bHumidadeSim.Checked = True Then
                ' Humidity applies to the internal loads plus this model's fans, mirroring the
                ' load Factor_e_Dtmf2 used for the band.
                LbLhumidade.Text = Format((CTinterm + LbLventiladores.Text) * (Climas1.tbHumidade.Text / 100), "#")
                LbLtotal.Text = Format(CTinterm + LbLventiladores.Text + LbLhumidade.Text, "#.##")
            Else
                LbLhumidade.Text = 0
                LbLtotal.Text = Format(CTinterm + LbLventiladores.Text, "#.##")
            End If

            ' Queries CK1 again on every row entry.
            tbWPretendido.Text = Decimal.Round(CDec(Evap_DT_pretendido2() * LbLpotencia.Text), 2)

            Call percentagem()

            ' Same margin-and-time formula as Factor_e_Dtmf2, applied to the displayed total.
            tbBalancoTermico.Text = (LbLtotal.Text * (1 + (tbMargemSeguranca.Text / 100)) / Climas1.tbTempFuncComp.Text) ' Calcula o balaço térmico equivalente com base na temperatura funcionamento do evaporador equivalente
            tbBalancoTermico.Text = Format(CDec(tbBalancoTermico.Text), "#")

            ' For example, a balance of 11000 on a 5 by 4 floor gives 550.
            LbLr1.Text = Format(tbBalancoTermico.Text / (comprimento * largura), "#.#") ' balaço termico/superficie
            LbLr2.Text = Format(dgGrid1.Rows(linha).Cells("AirVolume").Value * TxTnevap.Text / (comprimento * largura * altura), "#.#") ' caudal dos ventiladores/volume
            LbLr3.Visible = True

            LbLr3.Text = Format(tbBalancoTermico.Text / (comprimento * largura * altura), "#.#") ' balanco termico/volume

        End If

    End Sub

End Class
