' Builds and shows a Crystal Reports document filled from the entries made on the program's other
' forms. On load, Main.language picks the localized labels and the Portuguese or English template
' paths. The gas chosen on CalCama then selects one of three .rpt templates, whose two database
' connections are pointed at the .mdb files in the application folder. Every named report
' parameter is then filled from the Text of a CalCam4 control, except for a reformatted evaporator
' label and the application version. The finished document goes to the viewer, and closing the
' form detaches, closes and disposes it. Because the values are read from the default instances of
' Main, CalCama and CalCam4, those forms must already hold the user's entries when this form
' loads.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.IO

''' <summary>
''' The fields hold only file paths. All report work happens in the Load and FormClosed handlers, so
''' each instance of the form builds and releases exactly one ReportDocument.
''' </summary>
Public Class CalCam6
    ''' <summary>
    ''' Field initializers run in declaration order, so this instance must be declared before the
    ''' path fields below that call its AppPath to build their values.
    ''' </summary>
    Dim calcam As New CalCam
    Dim rep As String = System.Windows.Forms.Application.StartupPath
    ''' <summary>
    ''' Each template comes as a pair, a Portuguese file and an _EN file, all in the folder returned
    ''' by AppPath. Load picks one file of each pair by language and then one of the three kinds by
    ''' gas.
    ''' </summary>
    Dim strReportPathINOX As String = calcam.AppPath() & "\Report INOX.rpt"
    Dim strReportPathINOX_EN As String = calcam.AppPath() & "\Report INOX_EN.rpt"
    Dim strReportPath As String = calcam.AppPath() & "\Report.rpt"
    Dim strReportPath_EN As String = calcam.AppPath() & "\Report_EN.rpt"
    Dim strReportPathCO2 As String = calcam.AppPath() & "\ReportCO2.rpt"
    Dim strReportPathCO2_EN As String = calcam.AppPath() & "\ReportCO2_EN.rpt"
    ''' <summary>
    ''' Database file for the report's first data source connection (index 0). It is bound with the
    ''' credentials given in Load.
    ''' </summary>
    Dim path As String = calcam.AppPath() & "\cpsdbci.mdb"
    'full path to the database containing data and images
    Dim path_images As String = calcam.AppPath() & "\cpdata.mdb"

   

    ''' <summary>
    ''' Runs every step in sequence with no exception handling. If loading a template, opening a
    ''' connection or finding a named parameter throws, the handler stops and the viewer never
    ''' receives a report source.
    ''' </summary>
    Private Sub CalCam6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' These locals hold the text that appears in CalCama's combo boxes for the active
        ' language. The comparisons below are exact string matches, so the values here must stay
        ' identical to the items those combo boxes show.
        Dim textoNH3, relatorio, relatorio_CO2, relatorio_INOX, electrica, gasquente, agua As String

        ' Only the exact value "PT" selects Portuguese. Any other value, including an empty or
        ' unset language, falls to the English labels and the _EN templates.
        If Main.language = "PT" Then
            textoNH3 = "NH3 (Bombado)"
            relatorio = strReportPath
            relatorio_CO2 = strReportPathCO2
            relatorio_INOX = strReportPathINOX
            electrica = "Eléctrica"
            agua = "Água"
            gasquente = "Gás Quente"
        Else
            textoNH3 = "NH3 (Pump)"
            relatorio = strReportPath_EN
            relatorio_CO2 = strReportPathCO2_EN
            relatorio_INOX = strReportPathINOX_EN
            electrica = "Electrical"
            agua = "Water"
            gasquente = "Hot Gas"
        End If

        ' A new document is made on every load. FormClosed is what later closes and disposes it
        ' through the viewer's ReportSource.
        Dim crReportDocument As New ReportDocument

        ' The NH3 label compared here is the localized one. For example, in English mode the gas
        ' box must read "NH3 (Pump)" to get the INOX template; "NH3 (Bombado)" would fall through
        ' to the standard report.
        If CalCama.cbGas.Text = textoNH3 Then
            crReportDocument.Load(relatorio_INOX)

        ElseIf CalCama.cbGas.Text = "CO2" Then
            ' "CO2" is spelled the same in both languages, so this test needs no localized
            ' variable.
            crReportDocument.Load(relatorio_CO2)


        Else
            ' Any other gas text, including an empty selection, uses the standard template.
            crReportDocument.Load(relatorio)
        End If

        ' Connection indexes follow the order of the data sources inside the loaded .rpt, and all
        ' three templates are used with the same two indexes. Integrated security is off, so the
        ' logon on the next line supplies the credentials.
        crReportDocument.DataSourceConnections(0).SetConnection("", path, False)
        crReportDocument.DataSourceConnections(0).SetLogon("admin", "<database-password>")

        ' The second connection is pointed at the images database named in the comment above the
        ' path_images field.
        crReportDocument.DataSourceConnections(1).SetConnection("", path_images, False)
        crReportDocument.DataSourceConnections(1).SetLogon("admin", "")

        ' These four locals are reused by every parameter block below. Each block looks up a
        ' definition by name, takes its CurrentValues, adds one new discrete value, and has that
        ' set applied at the start of the next block.
        Dim crParameterFieldDefinitions As ParameterFieldDefinitions
        Dim crParameterFieldDefinition As ParameterFieldDefinition
        Dim crParameterValues As ParameterValues
        Dim crParameterDiscreteValue As ParameterDiscreteValue

        ' Parameters are found by the names defined in the .rpt. Every template that Load can
        ' choose is sent through this same list of names, so each one must define all of them.
        crParameterFieldDefinitions = crReportDocument.DataDefinition.ParameterFields
        ' "Aparelho" receives the evaporator text, rebuilt when the defrost type is one of the
        ' three known kinds; "Modelo", near the end, gets the raw text.
        crParameterFieldDefinition = crParameterFieldDefinitions("Aparelho")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        ' The rebuilt label is accumulated into this string piece by piece.
        Dim str As String = ""
        ' Only the three localized defrost labels trigger the rebuild. Like the gas test, these
        ' matches are exact and depend on the language chosen above.
        If CalCama.cbDescongelacao.Text = electrica Or CalCama.cbDescongelacao.Text = gasquente Or CalCama.cbDescongelacao.Text = agua Then

            ' Declared As String, so the Split calls below bind at compile time to Split(ParamArray Char()):
            ' each separator text splits at its first character, "/".
            Dim evaporador As String = CalCam4.cbEvaporador.Text
            Dim strSplit() As String = evaporador.Split(" ")
            ' Counts the pieces from 1 so the loop can treat the first, the second and the later
            ' pieces differently.
            Dim a As Integer = 0
            ' The separator argument is chosen by defrost type: electrical, hot gas and water each
            ' have their own text.
            If CalCama.cbDescongelacao.Text = electrica Then
                strSplit = evaporador.Split("/E ")
            ElseIf CalCama.cbDescongelacao.Text = gasquente Then
                strSplit = evaporador.Split("/G ")
            ElseIf CalCama.cbDescongelacao.Text = agua Then
                strSplit = evaporador.Split("/W ")
            End If
            Dim regex As String
            ' The loop rejoins the pieces in their original order.
            For Each regex In strSplit
                a = a + 1
                ' The first piece is copied unchanged.
                If a = 1 Then
                    str &= regex
                End If
                ' The second piece loses its first two characters and is joined with a space. For
                ' example, pieces "A", "E 12" and "B" become "A 12/B". This piece must be at least
                ' two characters long, or String.Remove throws and Load stops.
                If a = 2 Then regex = regex.Remove(0, 2) : str &= " " & regex
                ' The third and later pieces are put back with "/" between them, so only the
                ' boundary between the first two pieces changes form.
                If a > 2 Then str &= "/" & regex
            Next
        Else
            ' For any other defrost type the evaporator text goes to the report unchanged.
            str = CalCam4.cbEvaporador.Text
        End If
        ' The value is stored as a string. Like every value below, it reaches the report exactly
        ' as typed or displayed on the source form.
        crParameterDiscreteValue.Value = str
        crParameterValues.Add(crParameterDiscreteValue)

        ' Applying the previous parameter's values comes first in each block. Moving or deleting a
        ' block must keep each Add paired with the ApplyCurrentValues that follows it, or that
        ' parameter's value is never committed.
        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The rough dimensions, length, width and height, come from CalCam4's "Tosco" text boxes.
        crParameterFieldDefinition = crParameterFieldDefinitions("Comprimento")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbCompTosco.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("Largura")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbLargTosco.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("Altura")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.TbAltTosco.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The final dimensions come from the matching "ToscoFinal" text boxes, keeping the same
        ' length, width and height order.
        crParameterFieldDefinition = crParameterFieldDefinitions("CompFinal")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbCompToscoFinal.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("LargFinal")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbLargToscoFinal.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("AltFinal")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.TbAltToscoFinal.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The chamber/tunnel parameter takes the Text of CalCam4's gbTipoCamara control, not of a
        ' text box.
        crParameterFieldDefinition = crParameterFieldDefinitions("TunelCamara")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.gbTipoCamara.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' Interior area and volume are sent as shown on CalCam4. No arithmetic is done on any
        ' value in this form.
        crParameterFieldDefinition = crParameterFieldDefinitions("Area")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbAreaInterior.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("Volume")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbVolumeInterior.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The entry temperature and the final average temperature of the product.
        crParameterFieldDefinition = crParameterFieldDefinitions("TempEntrada")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbTempEntrada.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("TempFinal")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbTempMediaFinal.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' Air renewal values: "ArRenovacao" comes from tbArRenovacao and "Renovacoes" from
        ' tbRenovacoesAuto.
        crParameterFieldDefinition = crParameterFieldDefinitions("ArRenovacao")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbArRenovacao.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("Renovacoes")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbRenovacoesAuto.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' Packaging, lighting, machine power and fan and compressor running values follow, each
        ' copied from the CalCam4 control named in its block.
        crParameterFieldDefinition = crParameterFieldDefinitions("Embalagem")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbEmbalagem.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' Parameter names must match the report exactly, including accented characters such as the
        ' "çã" here, even though the control names use plain ASCII.
        crParameterFieldDefinition = crParameterFieldDefinitions("Iluminação")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbIluminacao.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("Maquinas")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbPotenciaMaq.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("FuncMotoventilador")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbFuncMotovent.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("FuncCompressor")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbFuncCompressor.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The thermal balance text box feeds its own parameter, separate from the partial and
        ' total sets further down.
        crParameterFieldDefinition = crParameterFieldDefinitions("BalancoTermico")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbBalancoTermico.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' This "Gas" parameter comes from CalCam4's tbGas text box. It is independent of
        ' CalCama.cbGas, which only chose the template.
        crParameterFieldDefinition = crParameterFieldDefinitions("Gas")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbGas.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("Servico")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbServico.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("Produto")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbProduto.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The storage capacity, daily entry, load density and load factor values follow in that
        ' order.
        crParameterFieldDefinition = crParameterFieldDefinitions("CapacidadeArmazenagem")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbCapacidadeArmazenagem.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("EntradaDiaria")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbEntDia.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("DensidadeCarga")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbDensCarga.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The parameter name contains spaces and must be written exactly as it appears in the
        ' templates.
        crParameterFieldDefinition = crParameterFieldDefinitions("Factor de Carga")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbFactCarga.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The freezing quantity, quantity per cycle and cycle duration come from their CalCam4
        ' text boxes.
        crParameterFieldDefinition = crParameterFieldDefinitions("QuantCongelar")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbQuantCongelar.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("QuantCiclo")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbQuantCiclo.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("DuracaoCiclo")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbDuracaoCiclo.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The packaging percentage of total weight, from tbPercentEmbPesoTotal.
        crParameterFieldDefinition = crParameterFieldDefinitions("PercentagemEmbalagem")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbPercentEmbPesoTotal.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' Parameters "tb1" to "tb10" and "tbTotal" are fed, in order, from CalCam4's tb1PI through
        ' tb10CTR and tbCTTotal. Each parameter number matches the control's leading number.
        crParameterFieldDefinition = crParameterFieldDefinitions("tb1")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb1PI.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb2")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb2PAR.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb3")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb3CTP.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb4")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb4CTR.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb5")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb5CTE.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb6")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb6CTPE.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb7")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb7CTME.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb8")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb8CTI.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb9")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb9CTM.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb10")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb10CTR.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tbTotal")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbCTTotal.Text
        crParameterValues.Add(crParameterDiscreteValue)

        ' This call commits "tbTotal" before the second set of parameters begins.
        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)

        'PARCIAL

        crParameterFieldDefinition = crParameterFieldDefinitions("tb1p")
        ' The "p" parameters, "tb1p" to "tbTotalp", mirror the previous set one for one and take
        ' their values from the CalCam4 controls with the same names plus a trailing "p".
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb1PIp.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb2p")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb2PARp.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb3p")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb3CTPp.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb4p")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb4CTRp.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb5p")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb5CTEp.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb6p")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb6CTPEp.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb7p")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb7CTMEp.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb8p")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb8CTIp.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb9p")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb9CTMp.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("tb10p")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tb10CTRp.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' "tbTotalp" closes the mirrored set; its value is committed by the next block's first
        ' call.
        crParameterFieldDefinition = crParameterFieldDefinitions("tbTotalp")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbCTTotalp.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The margin value from CalCam4 follows the partial totals.
        crParameterFieldDefinition = crParameterFieldDefinitions("Margem")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbMargem.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The interior temperature, then one temperature per side: north, south, ceiling, floor,
        ' east and west.
        crParameterFieldDefinition = crParameterFieldDefinitions("TempInterior")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbTempInterior.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("TempNorte")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbTempNorte.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("TempSul")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbTempSul.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("TempTecto")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbTempTecto.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The report's floor parameters are spelled "Chão", while the CalCam4 controls use "Chao".
        ' The mapping relies on this exact pairing.
        crParameterFieldDefinition = crParameterFieldDefinitions("TempChão")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbTempChao.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("TempEste")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbTempEste.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("TempOeste")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbTempOeste.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' "Mat" parameters take the insulation text boxes for each of the six sides, in the same
        ' side order as the temperatures.
        crParameterFieldDefinition = crParameterFieldDefinitions("MatNorte")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbIsolamentoNorte.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("MatSul")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbIsolamentoSul.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("MatTecto")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbIsolamentoTecto.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The floor material goes under the accented name; the text box is tbIsolamentoChao.
        crParameterFieldDefinition = crParameterFieldDefinitions("MatChão")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbIsolamentoChao.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("MatEste")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbIsolamentoEste.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("MatOeste")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbIsolamentoOeste.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' "Esp" parameters take the "Isolamentomm" text boxes for each side, again in north,
        ' south, ceiling, floor, east, west order.
        crParameterFieldDefinition = crParameterFieldDefinitions("EspNorte")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbIsolamentommNorte.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("EspSul")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbIsolamentommSul.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("EspTecto")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbIsolamentommTecto.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("EspChão")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbIsolamentommChao.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("EspEste")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbIsolamentommEste.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("EspOeste")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbIsolamentommOeste.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' "DT" values come in three variants, nominal, intended and corrected, each from its own
        ' text box.
        crParameterFieldDefinition = crParameterFieldDefinitions("DTNominal")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbDTNominal.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("DTPretendido")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbDTPretendido.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("DTCorrigido")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbDTCorrigido.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The "W" values follow the same nominal, intended and corrected pattern as the DT values.
        crParameterFieldDefinition = crParameterFieldDefinitions("WNominal")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbWNominal.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("WPretendido")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbWPretendido.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("WCorrigido")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbWCorrigido.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' "Modelo" gets the evaporator text as displayed, while "Aparelho" received the rebuilt
        ' form of the same text.
        crParameterFieldDefinition = crParameterFieldDefinitions("Modelo")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.cbEvaporador.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' The evaporator quantity is the last value before the rejected list.
        crParameterFieldDefinition = crParameterFieldDefinitions("Quant")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbEvaporadorQuant.Text
        crParameterValues.Add(crParameterDiscreteValue)

        'REJEITADOS
        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' Parameters "r1" to "r10" take tbR1 to tbR10 in order. The call just above committed
        ' "Quant".
        crParameterFieldDefinition = crParameterFieldDefinitions("r1")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbR1.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("r2")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbR2.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("r3")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbR3.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("r4")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbR4.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("r5")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbR5.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("r6")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbR6.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("r7")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbR7.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("r8")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbR8.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("r9")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbR9.Text
        crParameterValues.Add(crParameterDiscreteValue)

        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        crParameterFieldDefinition = crParameterFieldDefinitions("r10")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = CalCam4.tbR10.Text
        crParameterValues.Add(crParameterDiscreteValue)

        ' This call commits "r10" before the version parameter is looked up.
        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)
        ' "version" is the only parameter that does not come from a form control.
        crParameterFieldDefinition = crParameterFieldDefinitions("version")
        crParameterValues = crParameterFieldDefinition.CurrentValues
        crParameterDiscreteValue = New ParameterDiscreteValue
        crParameterDiscreteValue.Value = My.Application.Info.Version.ToString
        crParameterValues.Add(crParameterDiscreteValue)

        ' This final apply commits "version". Without it, the last parameter would have no applied
        ' value when the viewer renders the report.
        crParameterFieldDefinition.ApplyCurrentValues(crParameterValues)

        ' All parameters already hold applied values when the document is handed to the viewer,
        ' which then renders the chosen template against the two databases.
        CrystalReportViewer1.ReportSource = crReportDocument
    End Sub

    ''' <summary>
    ''' Releases the document created in Load once the form has closed.
    ''' </summary>
    Private Sub CalCam6_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast gives Nothing if the viewer's source is not a ReportDocument, for example when
        ' Load stopped before assigning one, so the cleanup below is skipped.
        Dim report As ReportDocument = TryCast(CrystalReportViewer1.ReportSource, ReportDocument)
        ' The viewer is detached first, so it no longer points at a document that is about to be
        ' closed and disposed.
        CrystalReportViewer1.ReportSource = Nothing
        If report IsNot Nothing Then
            ' Close releases the loaded report, and Dispose then frees the document's resources.
            ' Both run only on a document actually taken from the viewer.
            report.Close()
            report.Dispose()
        End If
    End Sub
End Class
