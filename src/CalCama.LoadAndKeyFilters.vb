' Sets up the CalCama form when it loads, and filters what the user can type into its numeric text
' boxes. Load sets default materials by language and reads the culture's decimal separator into
' the shared separator field. It then creates two OLE DB connections and enables controls and
' fills defaults according to MenuInicial.projecto. After that it fills the temperature/humidity
' combo from the database and runs the carrega_* loaders in a fixed order. The decimal key filters
' compare typed characters against separator, so Load sets it before any typing can happen.
' bVoltar returns to MenuInicial and shows the language menu again, which Load hides.
Imports System.Data.SqlClient
Imports System.Data.Odbc
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions
Imports System.IO
Imports System.Math
Imports System.Data
Imports System.Data.OleDb
Partial Public Class CalCama
    Inherits System.Windows.Forms.Form
    Dim env As String

    ''' <summary>
    ''' Finds the current culture's decimal separator by converting 0.5 to text and taking its
    ''' second character. Under a comma culture CStr(0.5) gives "0,5", so the result is ","; under a
    ''' point culture it gives "0.5" and the result is ".".
    ''' </summary>
    Public Function DecimalSeparator() As String
        Dim res As String = Mid(CStr(0.5), 2, 1)


        Return res
    End Function

    ''' <summary>
    ''' Closes this form and shows MenuInicial again as an MDI child of Main. It also makes the
    ''' language menu visible again, undoing the hide in CalCama_Load, so that menu stays hidden
    ''' only while this form is open.
    ''' </summary>
    Private Sub bVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bVoltar.Click
        Me.Close()
        With MenuInicial
            .MdiParent = Main
            .Show()
            .Visible = True
        End With
        Main.LínguaToolStripMenuItem.Visible = True
    End Sub

    ''' <summary>
    ''' Turns Enter (character 13) into a Tab keystroke, so pressing Enter moves focus to the next
    ''' control; marking the event handled keeps the Enter itself from being processed further.
    ''' </summary>
    Private Sub CalCama_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Convert.ToChar(13) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub CalCama_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Default wall, ceiling and floor materials are set per language; with any language other
        ' than PT or EN these fields keep whatever they held before.
        If Main.language = "PT" Then
            MatNorte = "Poliuretano - 40 kg/m3"
            MatSul = "Poliuretano - 40 kg/m3"
            MatEste = "Poliuretano - 40 kg/m3"
            MatOeste = "Poliuretano - 40 kg/m3"
            MatTecto = "Poliuretano - 40 kg/m3"
            MatChao = "Poliuretano - 40 kg/m3"
        ElseIf Main.language = "EN" Then
            MatNorte = "Polyurethane - 40 kg/m3"
            MatSul = "Polyurethane - 40 kg/m3"
            MatEste = "Polyurethane - 40 kg/m3"
            MatOeste = "Polyurethane - 40 kg/m3"
            MatTecto = "Polyurethane - 40 kg/m3"
            MatChao = "Polyurethane - 40 kg/m3"
        End If

        Main.LínguaToolStripMenuItem.Visible = False

        ' Must be set before any decimal KeyPress filter runs, since those filters compare typed
        ' characters against this value.
        separator = DecimalSeparator()

        Me.bMedicoesInt.PerformClick()

        ' Jet connections to the databases at path and path_n; neither is opened here, and the
        ' adapter below opens and closes MyConnection2 itself when it finds it closed.
        MyConnection2 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path & ";Jet OLEDB:Database Password=<DB_PASSWORD>;")
        MyConnection3 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path_n & ";Jet OLEDB:Database Password=<DB_PASSWORD_N>;")

        ' AR, CR and V projects get the load density and standard daily entry inputs switched off,
        ' and every other project gets them switched on. Each load therefore sets their state
        ' explicitly in both directions.
        If MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V" Then
            cbDensCarga.Enabled = False
            tbEntDiariaStandard10.Enabled = False
            tbEntDiariaStandard.Enabled = False
            Button4.Enabled = False
            Label33.Enabled = False
            Label8.Enabled = False
            Label9.Enabled = False
            Label15.Enabled = False
            rbDensCarga.Enabled = False
        Else
            cbDensCarga.Enabled = True
            tbEntDiariaStandard10.Enabled = True
            tbEntDiariaStandard.Enabled = True
            Button4.Enabled = True
            Label33.Enabled = True
            Label8.Enabled = True
            Label9.Enabled = True
            Label15.Enabled = True
            rbDensCarga.Enabled = True
        End If

        ' Same project grouping: AR, CR and V start with these three boxes blank, others with 1, 1
        ' and 12. Assigning integers to Text relies on VB's implicit conversion to string.
        If MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V" Then
            tbNPPEP.Text = ""
            tbTEPP.Text = ""
            tbPOTIL.Text = ""
        Else
            tbNPPEP.Text = 1
            tbTEPP.Text = 1
            tbPOTIL.Text = 12
        End If

        Dim dataAdapter2 As OleDb.OleDbDataAdapter
        ' Lists only rows not flagged deleted whose temp_max is at least the interior temperature.
        ' The parameter is Val of tbInterior, which atribui_espessura fills only later in this
        ' Load, so it uses whatever the box already holds. Val gives 0 for an empty box and -35
        ' for "-35". OLE DB binds ? parameters by position, so the name passed is not used for
        ' matching.
        dataAdapter2 = New OleDb.OleDbDataAdapter("select temperatura_humidade from tTempArAbertPortas ta where ta.deleted = False and temp_max >= ?", MyConnection2)
        dataAdapter2.SelectCommand.Parameters.AddWithValue("?", Val(tbInterior.Text.ToString()))
        ' Maps the default source table onto a table named Excel; the code below reads it by index
        ' 0 either way.
        dataAdapter2.TableMappings.Add("Table", "Excel")
        DS_TempHumid = New DataSet
        dataAdapter2.Fill(DS_TempHumid)

        cbTempArHumidade.DataSource = DS_TempHumid.Tables(0)
        cbTempArHumidade.DisplayMember = DS_TempHumid.Tables(0).Columns(0).ColumnName
        cbTempArHumidade.ValueMember = DS_TempHumid.Tables(0).Columns(0).ColumnName
        ' Shows the seventh returned row as the starting text. The query must return at least
        ' seven rows, otherwise Rows(6) throws and the rest of Load does not run.
        cbTempArHumidade.Text = DS_TempHumid.Tables(0).Rows(6).Item(0).ToString

        RadioButton2.Checked = True

        ' Load densities are only loaded for projects other than AR, CR and V, the same ones whose
        ' density controls are enabled above.
        If Not (MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V") Then Call carrega_DensCarga()
        ' atribui_espessura runs after these first loaders, so on the first load the temperature
        ' and thickness defaults are written only at that point in the sequence.
        Call carrega_orientacao()
        Call carrega_seleccao()
        Call carrega_servico()
        Call carrega_tipotunel()
        Call carrega_tipoconstrucao()
        Call carrega_isolamento()
        Call atribui_espessura()
        Call carrega_descongelacao()
        Call carrega_dtm()
        Call carrega_gas()
        Call carrega_dados_evaporador()


        ' AR, CR and V start with no safety margin and no daily defrost, while other projects
        ' start with 10 and 2; the margin box is enabled in both cases.
        If MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V" Then
            tbMargemSeguranca.Text = 0
            tbMargemSeguranca.Enabled = True
            tbDescongelacaoDiaria.Text = 0
        Else
            tbMargemSeguranca.Text = 10
            tbMargemSeguranca.Enabled = True
            tbDescongelacaoDiaria.Text = 2
        End If

        ' Focus goes to DadosGerais first and then to tbToscoComp, leaving the cursor in
        ' tbToscoComp when the form appears.
        DadosGerais.Focus()
        Me.tbToscoComp.Focus()
        MyConnection2.Close()
    End Sub


    ''' <summary>
    ''' Fills default thickness and temperatures by project type. The shared inicial flag limits the
    ''' full set of defaults to the first call, including disabling the tunnel type and factor
    ''' controls for CF, CC and CCEP. Later calls reset only tbEspessura. For example, a CR project
    ''' first gets 150, 35, -35, 10 and -20, and a later call for V changes only the thickness to
    ''' 120. An unknown project gets thickness 0 on the first call and is left untouched afterwards.
    ''' </summary>
    Private Sub atribui_espessura()

        If inicial = False Then
            If MenuInicial.projecto = "AR" Then
                tbEspessura.Text = 80
                tbExterior.Text = 35
                tbInterior.Text = 0
                tbMaxEntProd.Text = 35
                tbMedProdFimCiclo.Text = 0
            ElseIf MenuInicial.projecto = "CF" Then
                tbEspessura.Text = 80
                tbExterior.Text = 35
                tbInterior.Text = 0
                tbMaxEntProd.Text = 15
                tbMedProdFimCiclo.Text = 0
                cbTipoTunel.Enabled = False
                Label3.Enabled = False
                tbFACCAR.Enabled = False
                L1Label10.Enabled = False
            ElseIf MenuInicial.projecto = "CR" Then
                tbEspessura.Text = 150
                tbExterior.Text = 35
                tbInterior.Text = -35
                tbMaxEntProd.Text = 10
                tbMedProdFimCiclo.Text = -20
            ElseIf MenuInicial.projecto = "V" Then
                tbEspessura.Text = 120
                tbExterior.Text = 35
                tbInterior.Text = -35
                tbMaxEntProd.Text = 5
                tbMedProdFimCiclo.Text = -20
            ElseIf MenuInicial.projecto = "CC" Or MenuInicial.projecto = "CCEP" Then
                tbEspessura.Text = 100
                tbExterior.Text = 35
                tbInterior.Text = -20
                tbMaxEntProd.Text = -10
                tbMedProdFimCiclo.Text = -20
                cbTipoTunel.Enabled = False
                Label3.Enabled = False
                tbFACCAR.Enabled = False
                L1Label10.Enabled = False
            Else
                tbEspessura.Text = 0
            End If
            ' Set after every branch, including the unknown-project one, so the first-call
            ' defaults never run again while inicial stays True.
            inicial = True
        Else
            If MenuInicial.projecto = "AR" Then
                tbEspessura.Text = 80
            ElseIf MenuInicial.projecto = "CF" Then
                tbEspessura.Text = 80
            ElseIf MenuInicial.projecto = "CR" Then
                tbEspessura.Text = 150
            ElseIf MenuInicial.projecto = "V" Then
                tbEspessura.Text = 120
            ElseIf MenuInicial.projecto = "CC" Or MenuInicial.projecto = "CCEP" Then
                tbEspessura.Text = 100
            End If
        End If
    End Sub

    ''' <summary>
    ''' Selecting all on click lets the first keystroke replace the old value; the other Click
    ''' handlers in this form do the same for their boxes.
    ''' </summary>
    Private Sub tbFACCAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbFACCAR.Click
        tbFACCAR.SelectAll()
    End Sub

    ''' <summary>
    ''' Decimal filter: first turns a typed point into the separator where needed. On an empty box
    ''' it accepts only digits and Backspace, so a value cannot start with the separator. Once text
    ''' exists, the separator is accepted only while none is present, which allows one per value.
    ''' For example, with "12" typed, "," is accepted; with "12,5" it is rejected. The loop repeats
    ''' the same test once per character, with the same result each time.
    ''' </summary>
    Private Sub tbFACCAR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbFACCAR.KeyPress
        Call decimal_separator(e)
        If tbFACCAR.Text = "" Then
            If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
        Else
            For a = 0 To tbFACCAR.Text.Length - 1
                If tbFACCAR.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
                Else
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator Then e.Handled = True
                End If
            Next
        End If
    End Sub

    Private Sub tbToscoComp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbToscoComp.Click
        tbToscoComp.SelectAll()
    End Sub


    ''' <summary>
    ''' Only the comma case is handled: under a comma separator a typed point becomes a comma. Under
    ''' a point separator keys pass through unchanged, and a typed comma is then rejected by the
    ''' filters because it is not the separator.
    ''' </summary>
    Private Sub decimal_separator(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If separator = "," Then
            If (e.KeyChar = CChar(".")) Then
                e.KeyChar = CChar(",")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same one-separator decimal filter as tbFACCAR_KeyPress, applied to tbToscoComp.
    ''' </summary>
    Private Sub tbToscoComp_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbToscoComp.KeyPress
        Call decimal_separator(e)

        If tbToscoComp.Text = "" Then
            If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
        Else
            For a = 0 To tbToscoComp.Text.Length - 1
                If tbToscoComp.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
                Else
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator Then e.Handled = True
                End If
            Next
        End If
    End Sub


    Private Sub tbToscoLarg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbToscoLarg.Click
        tbToscoLarg.SelectAll()
    End Sub

    ''' <summary>
    ''' Same one-separator decimal filter as tbFACCAR_KeyPress, applied to tbToscoLarg.
    ''' </summary>
    Private Sub tbToscoLarg_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbToscoLarg.KeyPress
        Call decimal_separator(e)

        If tbToscoLarg.Text = "" Then
            If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
        Else
            For a = 0 To tbToscoLarg.Text.Length - 1
                If tbToscoLarg.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
                Else
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator Then e.Handled = True
                End If
            Next
        End If
    End Sub

    Private Sub tbToscoAlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbToscoAlt.Click
        tbToscoAlt.SelectAll()
    End Sub

    ''' <summary>
    ''' Same one-separator decimal filter as tbFACCAR_KeyPress, applied to tbToscoAlt.
    ''' </summary>
    Private Sub tbToscoAlt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbToscoAlt.KeyPress
        Call decimal_separator(e)

        If tbToscoAlt.Text = "" Then
            If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
        Else
            For a = 0 To tbToscoAlt.Text.Length - 1
                If tbToscoAlt.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
                Else
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator Then e.Handled = True
                End If
            Next
        End If
    End Sub

    Private Sub tbEspessura_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbEspessura.Click
        tbEspessura.SelectAll()
    End Sub

    ''' <summary>
    ''' Whole positive numbers only: digits and Backspace are accepted, with no separator and no
    ''' sign.
    ''' </summary>
    Private Sub tbEspessura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbEspessura.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub tbExterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbExterior.Click
        tbExterior.SelectAll()
    End Sub

    ''' <summary>
    ''' Accepts digits, Backspace and minus, so temperatures can be negative. The minus is not
    ''' limited in count or position, and no separator can be typed, so values stay whole numbers.
    ''' </summary>
    Private Sub tbExterior_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbExterior.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> "-" Then e.Handled = True
    End Sub

    Private Sub tbInterior_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbInterior.Click
        tbInterior.SelectAll()
    End Sub

    ''' <summary>
    ''' Same signed whole-number filter as tbExterior_KeyPress.
    ''' </summary>
    Private Sub tbInterior_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbInterior.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> "-" Then e.Handled = True
    End Sub

    Private Sub tbMaxEntProd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMaxEntProd.Click
        tbMaxEntProd.SelectAll()
    End Sub

    ''' <summary>
    ''' Same signed whole-number filter as tbExterior_KeyPress.
    ''' </summary>
    Private Sub tbMaxEntProd_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbMaxEntProd.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> "-" Then e.Handled = True
    End Sub

    Private Sub tbMedProdFimCiclo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbMedProdFimCiclo.Click
        tbMedProdFimCiclo.SelectAll()
    End Sub

    ''' <summary>
    ''' Same signed whole-number filter as tbExterior_KeyPress.
    ''' </summary>
    Private Sub tbMedProdFimCiclo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbMedProdFimCiclo.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> "-" Then e.Handled = True
    End Sub

    Private Sub tbQCAC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbQCAC.Click
        tbQCAC.SelectAll()
    End Sub

    ''' <summary>
    ''' Unsigned whole numbers only: digits and Backspace.
    ''' </summary>
    Private Sub tbQCAC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbQCAC.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub tbDCICLO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbDCICLO.Click
        tbDCICLO.SelectAll()
    End Sub

    ''' <summary>
    ''' Same one-separator decimal filter as tbFACCAR_KeyPress, so this box accepts fractional
    ''' values, unlike the unsigned integer boxes around it.
    ''' </summary>
    Private Sub tbDCICLO_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbDCICLO.KeyPress
        Call decimal_separator(e)

        If tbDCICLO.Text = "" Then
            If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
        Else
            For a = 0 To tbDCICLO.Text.Length - 1
                If tbDCICLO.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
                Else
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator Then e.Handled = True
                End If
            Next
        End If
    End Sub

    Private Sub tbQPCONG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbQPCONG.Click
        tbQPCONG.SelectAll()
    End Sub

    ''' <summary>
    ''' Unsigned whole numbers only: digits and Backspace.
    ''' </summary>
    Private Sub tbQPCONG_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbQPCONG.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub tbNumRenovAuto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNumRenovAuto.Click
        tbNumRenovAuto.SelectAll()
    End Sub

    ''' <summary>
    ''' Unsigned whole numbers only: digits and Backspace.
    ''' </summary>
    Private Sub tbNumRenovAuto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbNumRenovAuto.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub tbNPPEP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbNPPEP.Click
        tbNPPEP.SelectAll()
    End Sub

    ''' <summary>
    ''' Unsigned whole numbers only: digits and Backspace, which fits the integer default of 1 set
    ''' in Load.
    ''' </summary>
    Private Sub tbNPPEP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbNPPEP.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then e.Handled = True
    End Sub

    Private Sub tbTEPP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbTEPP.Click
        tbTEPP.SelectAll()
    End Sub

#Region "DESIGNER DECLARATIONS"
#End Region

End Class
