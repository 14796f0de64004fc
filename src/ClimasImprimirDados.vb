' Builds and shows a printable Crystal Reports summary of a climate-room selection. On load it
' opens one of two report files chosen by language and points the report's two database
' connections at .mdb files beside the application. It then fills many named report parameters,
' mostly by copying text from controls on Climas1 and Climas2. The room dimensions, floor area and
' volume are computed here from the entered sizes and insulation thicknesses, and the result
' depends on whether the sizes were entered as exterior or interior measures. The finished
' document goes to the viewer only after every parameter is set, and the FormClosed handler takes
' it back and releases it.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

''' <summary>
''' Each instance of this form owns one report document. Load creates it and gives it to
''' CrystalReportViewer1, and FormClosed closes and disposes it.
''' </summary>
Public Class ClimasImprimirDados

    ''' <summary>
    ''' Instance field initializers run in the order they are written, so oCalCam must stay above
    ''' the path fields that call its AppPath method.
    ''' </summary>
    Dim oCalCam As New CalCam
    Dim rep As String = Application.StartupPath
    ''' <summary>
    ''' The two report paths differ only by the _EN suffix. Load picks one of them from
    ''' main.language, so both files need the same parameter names and connection order.
    ''' </summary>
    Dim strReportPath As String = oCalCam.AppPath() & "\ReportClimas.rpt"
    Dim strReportPath_EN As String = oCalCam.AppPath() & "\ReportClimas_EN.rpt"
    ''' <summary>
    ''' Load binds this file to data source connection 0 and path_images to connection 1. Their
    ''' order here must match the connection order stored inside both report files.
    ''' </summary>
    Dim path As String = oCalCam.AppPath() & "\cpsdbci.mdb"
    Dim path_images As String = oCalCam.AppPath() & "\cpdata.mdb"

    ''' <summary>
    ''' Loads the report, binds its databases, computes the derived sizes, sets every parameter by
    ''' name, then hands the document to the viewer. It reads Climas1 and Climas2 at this moment, so
    ''' those must already hold the user's entries when this form is shown.
    ''' </summary>
    Private Sub ClimasImprimirDados_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim crReportDocument As New ReportDocument
        ' CompFinal, LargFinal and AltFinal are assigned in every branch of the measurement choice
        ' below, so the later Area and Volume steps can always use them when exterior measures are
        ' selected.
        Dim NormalV, CompFinal, LargFinal, AltFinal As Decimal
        Dim SimbVol, SimbAreadeTroca As String
        Dim crParameterDiscreteValue As ParameterDiscreteValue
        Dim crParameterFieldLocation As ParameterFieldDefinition
        Dim crParameterFieldDefinitions As ParameterFieldDefinitions
        Dim crParameterValues As ParameterValues
        Dim Volume As Decimal
        Dim ReportPath As String
        Dim SimbAreaSup As String

        ' Only the exact value "PT" selects the Portuguese report file. Any other language value,
        ' including an empty one, falls through to the English file.
        If main.language = "PT" Then
            ReportPath = strReportPath
            SimbVol = "Eléctrica"
            SimbAreaSup = "Água"
            SimbAreadeTroca = "Gás Quente"
        Else
            ReportPath = strReportPath_EN
            SimbVol = "Electrical"
            SimbAreaSup = "Water"
            SimbAreadeTroca = "Hot Gas"
        End If


        ' Only CrystalReportsException is caught below. A conversion error from non-numeric or
        ' empty size text leaves this method unhandled, and the viewer never receives a document.
        Try
            crReportDocument.Load(ReportPath)

            ' SetConnection is called with an empty server, the database file path, and integrated
            ' security off. Index 0 is whatever connection the report file lists first.
            crReportDocument.DataSourceConnections.Item(0).SetConnection( _
                    "", _
                    path, _
                    False)
            ' Logs connection 0 on with a fixed user name and credential. This must come after
            ' SetConnection for the same index, so the logon applies to the retargeted file.
            crReportDocument.DataSourceConnections.Item(0).SetLogon("admin", "<password>")

            crReportDocument.DataSourceConnections.Item(1).SetConnection( _
                    "", _
                    path_images, _
                    False)
            ' The second connection uses the same user with an empty credential.
            crReportDocument.DataSourceConnections.Item(1).SetLogon("admin", "")

            ' All parameter lookups below go through this one collection, taken from the loaded
            ' document. It must be fetched after Load, or it would not reflect the chosen report
            ' file.
            crParameterFieldDefinitions = crReportDocument.DataDefinition.ParameterFields

            'Conjunto 1
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' Every parameter is set with the same four steps: look up the definition by its name
            ' in the report, take its CurrentValues, add one new discrete value, and write the
            ' collection back with ApplyCurrentValues. The name string must match the report's
            ' parameter name exactly, accents included.
            crParameterFieldLocation = crParameterFieldDefinitions("Aparelho")
            crParameterValues = crParameterFieldLocation.CurrentValues
            ' The group box caption is reused later for the Modelo parameter, so both report
            ' fields show the same text.
            crParameterDiscreteValue.Value = Climas2.gbEvaporadorcl2.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)


            ' Exterior measures have the insulation taken away to get inner sizes. Interior
            ' measures have it added to get outer sizes. If neither option is checked, the code
            ' subtracts as for exterior but reports the results in the interior layout.
            If Climas1.bMedicoesExt.Checked = True Then
                If Climas1.BtNespisosim.Checked = True Then
                    ' Visual Basic converts the text operands to Double at run time, parsing them
                    ' with the current culture. For example, length "5" and thickness "100" give 5
                    ' - 100*2/1000 = 4.8, which rounds to 4.80. Decimal.Round uses
                    ' round-half-to-even, so 4.825 becomes 4.82.
                    CompFinal = Decimal.Round(Convert.ToDecimal((Climas1.txtComprimento.Text) - (Climas1.TxTespiso.Text * 2 / 1000)), 2)
                    LargFinal = Decimal.Round(Convert.ToDecimal((Climas1.txtLargura.Text) - (Climas1.TxTespiso.Text * 2 / 1000)), 2)
                    AltFinal = Decimal.Round(Convert.ToDecimal((Climas1.txtAltura.Text) - (Climas1.TxTespiso.Text * 2 / 1000)), 2)
                Else
                    ' With per-face thicknesses, each size loses its two opposite faces: length
                    ' uses north and south, width uses west and east, and height uses floor and
                    ' ceiling. For example, length 5 with north 80 and south 120 gives 5 - (0.08 +
                    ' 0.12) = 4.80.
                    CompFinal = Decimal.Round(Convert.ToDecimal((Climas1.txtComprimento.Text) - ((Climas1.TxTespisonorte.Text / 1000) + (Climas1.TxTespisosul.Text / 1000))), 2)
                    LargFinal = Decimal.Round(Convert.ToDecimal((Climas1.txtLargura.Text) - ((Climas1.TxTespisooeste.Text / 1000) + (Climas1.TxTespisoeste.Text / 1000))), 2)
                    AltFinal = Decimal.Round(Convert.ToDecimal((Climas1.txtAltura.Text) - ((Climas1.TxTespisochao.Text / 1000) + (Climas1.TxTespisotecto.Text / 1000))), 2)
                End If

                'Conjunto 1
                crParameterFieldLocation = crParameterFieldDefinitions("Comprimento")
                crParameterValues = crParameterFieldLocation.CurrentValues
                crParameterDiscreteValue = New ParameterDiscreteValue
                ' For exterior measures, the Comprimento/Largura/Altura parameters get the text as
                ' typed, and the *Final parameters get the reduced values computed above.
                crParameterDiscreteValue.Value = Climas1.txtComprimento.Text
                crParameterValues.Add(crParameterDiscreteValue)
                crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

                crParameterFieldLocation = crParameterFieldDefinitions("Largura")
                crParameterValues = crParameterFieldLocation.CurrentValues
                crParameterDiscreteValue = New ParameterDiscreteValue
                crParameterDiscreteValue.Value = Climas1.txtLargura.Text
                crParameterValues.Add(crParameterDiscreteValue)
                crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

                crParameterFieldLocation = crParameterFieldDefinitions("Altura")
                crParameterValues = crParameterFieldLocation.CurrentValues
                crParameterDiscreteValue = New ParameterDiscreteValue
                crParameterDiscreteValue.Value = Climas1.txtAltura.Text
                crParameterValues.Add(crParameterDiscreteValue)
                crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

                crParameterFieldLocation = crParameterFieldDefinitions("CompFinal")
                crParameterValues = crParameterFieldLocation.CurrentValues
                crParameterDiscreteValue = New ParameterDiscreteValue
                crParameterDiscreteValue.Value = CompFinal
                crParameterValues.Add(crParameterDiscreteValue)
                crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

                crParameterFieldLocation = crParameterFieldDefinitions("LargFinal")
                crParameterValues = crParameterFieldLocation.CurrentValues
                crParameterDiscreteValue = New ParameterDiscreteValue
                crParameterDiscreteValue.Value = LargFinal
                crParameterValues.Add(crParameterDiscreteValue)
                crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

                crParameterFieldLocation = crParameterFieldDefinitions("AltFinal")
                crParameterValues = crParameterFieldLocation.CurrentValues
                crParameterDiscreteValue = New ParameterDiscreteValue
                crParameterDiscreteValue.Value = AltFinal
                crParameterValues.Add(crParameterDiscreteValue)
                crParameterFieldLocation.ApplyCurrentValues(crParameterValues)
            Else
                If Climas1.bMedicoesInt.Checked = True Then
                    If Climas1.BtNespisosim.Checked = True Then
                        ' Adds twice the uniform thickness. For example, interior length 4.8 with
                        ' thickness 100 gives 4.8 + 0.2 = 5.00.
                        CompFinal = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(Climas1.txtComprimento.Text) + Convert.ToDouble(Climas1.TxTespiso.Text) * 2 / 1000), 2)
                        LargFinal = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(Climas1.txtLargura.Text) + Convert.ToDouble(Climas1.TxTespiso.Text) * 2 / 1000), 2)
                        AltFinal = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(Climas1.txtAltura.Text) + Convert.ToDouble(Climas1.TxTespiso.Text) * 2 / 1000), 2)
                    Else
                        ' Adds the sum of the two opposite face thicknesses, divided by 1000.
                        ' Length uses north and south, width uses west and east, and height uses
                        ' ceiling and floor.
                        CompFinal = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(Climas1.txtComprimento.Text) + (Convert.ToDouble(Climas1.TxTespisonorte.Text) + Convert.ToDouble(Climas1.TxTespisosul.Text)) / 1000), 2)
                        LargFinal = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(Climas1.txtLargura.Text) + (Convert.ToDouble(Climas1.TxTespisooeste.Text) + Convert.ToDouble(Climas1.TxTespisoeste.Text)) / 1000), 2)
                        AltFinal = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(Climas1.txtAltura.Text) + (Convert.ToDouble(Climas1.TxTespisotecto.Text) + Convert.ToDouble(Climas1.TxTespisochao.Text)) / 1000), 2)
                    End If
                Else
                    ' This branch runs when neither measurement option is checked. It subtracts
                    ' thicknesses exactly as the exterior branch does, but with explicit
                    ' conversions.
                    If Climas1.BtNespisosim.Checked = True Then
                        ' For example, length 6 with uniform thickness 150 gives 6 - 0.3 = 5.70.
                        CompFinal = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(Climas1.txtComprimento.Text) - Convert.ToDouble(Climas1.TxTespiso.Text) * 2 / 1000), 2)
                        LargFinal = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(Climas1.txtLargura.Text) - Convert.ToDouble(Climas1.TxTespiso.Text) * 2 / 1000), 2)
                        AltFinal = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(Climas1.txtAltura.Text) - Convert.ToDouble(Climas1.TxTespiso.Text) * 2 / 1000), 2)
                    Else
                        CompFinal = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(Climas1.txtComprimento.Text) - (Convert.ToDouble(Climas1.TxTespisonorte.Text) + Convert.ToDouble(Climas1.TxTespisosul.Text)) / 1000), 2)
                        LargFinal = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(Climas1.txtLargura.Text) - (Convert.ToDouble(Climas1.TxTespisooeste.Text) + Convert.ToDouble(Climas1.TxTespisoeste.Text)) / 1000), 2)
                        AltFinal = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(Climas1.txtAltura.Text) - (Convert.ToDouble(Climas1.TxTespisotecto.Text) + Convert.ToDouble(Climas1.TxTespisochao.Text)) / 1000), 2)
                    End If
                End If

                'Conjunto 1
                crParameterFieldLocation = crParameterFieldDefinitions("Comprimento")
                crParameterValues = crParameterFieldLocation.CurrentValues
                crParameterDiscreteValue = New ParameterDiscreteValue
                ' In the interior and unchecked cases, the computed sizes go to
                ' Comprimento/Largura/Altura and the typed text goes to the *Final parameters.
                ' This is the reverse of the exterior layout above.
                crParameterDiscreteValue.Value = CompFinal
                crParameterValues.Add(crParameterDiscreteValue)
                crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

                crParameterFieldLocation = crParameterFieldDefinitions("Largura")
                crParameterValues = crParameterFieldLocation.CurrentValues
                crParameterDiscreteValue = New ParameterDiscreteValue
                crParameterDiscreteValue.Value = LargFinal
                crParameterValues.Add(crParameterDiscreteValue)
                crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

                crParameterFieldLocation = crParameterFieldDefinitions("Altura")
                crParameterValues = crParameterFieldLocation.CurrentValues
                crParameterDiscreteValue = New ParameterDiscreteValue
                crParameterDiscreteValue.Value = AltFinal
                crParameterValues.Add(crParameterDiscreteValue)
                crParameterFieldLocation.ApplyCurrentValues(crParameterValues)


                crParameterFieldLocation = crParameterFieldDefinitions("CompFinal")
                crParameterValues = crParameterFieldLocation.CurrentValues
                crParameterDiscreteValue = New ParameterDiscreteValue
                crParameterDiscreteValue.Value = Climas1.txtComprimento.Text
                crParameterValues.Add(crParameterDiscreteValue)
                crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

                crParameterFieldLocation = crParameterFieldDefinitions("LargFinal")
                crParameterValues = crParameterFieldLocation.CurrentValues
                crParameterDiscreteValue = New ParameterDiscreteValue
                crParameterDiscreteValue.Value = Climas1.txtLargura.Text
                crParameterValues.Add(crParameterDiscreteValue)
                crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

                crParameterFieldLocation = crParameterFieldDefinitions("AltFinal")
                crParameterValues = crParameterFieldLocation.CurrentValues
                crParameterDiscreteValue = New ParameterDiscreteValue
                crParameterDiscreteValue.Value = Climas1.txtAltura.Text
                crParameterValues.Add(crParameterDiscreteValue)
                crParameterFieldLocation.ApplyCurrentValues(crParameterValues)
            End If
            ' With exterior measures, area is the product of the two already-rounded inner sizes,
            ' rounded again. For example, 4.80 by 3.80 gives 18.24.
            If Climas1.bMedicoesExt.Checked = True Then
                NormalV = Decimal.Round((CompFinal * LargFinal), 2)
            Else
                ' Otherwise, area uses the sizes as typed, ignoring thickness. For example, "5" by
                ' "4" gives 20.00.
                NormalV = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(Climas1.txtComprimento.Text) * Convert.ToDouble(Climas1.txtLargura.Text)), 2)
            End If

            crParameterFieldLocation = crParameterFieldDefinitions("Area")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = NormalV
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)


            ' Volume follows the same rule as area: reduced sizes for exterior measures, typed
            ' sizes otherwise.
            If Climas1.bMedicoesExt.Checked = True Then
                'Conjunto 2
                Volume = Decimal.Round((CompFinal * LargFinal * AltFinal), 2)
            Else
                ' For example, typed sizes 5, 4 and 3 give 60.00. With exterior measures and
                ' uniform thickness 100, the reduced sizes give 4.80 * 3.80 * 2.80 = 51.072, which
                ' rounds to 51.07.
                Volume = Decimal.Round(Convert.ToDecimal(Convert.ToDouble(Climas1.txtComprimento.Text) * Convert.ToDouble(Climas1.txtLargura.Text) * Convert.ToDouble(Climas1.txtAltura.Text)), 2)
            End If
            crParameterFieldLocation = crParameterFieldDefinitions("Volume")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Volume
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            'Conjunto 3
            crParameterFieldLocation = crParameterFieldDefinitions("TempInterior")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' From here on, most values are copied as the control's text with no parsing, so an
            ' empty box prints empty rather than failing.
            crParameterDiscreteValue.Value = Climas1.TxTtempint.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("ArRenovacao")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' Takes the caption of the first checked option, in the order 13, 20, 30, 35. If none
            ' is checked, a dash is printed.
            If Climas1.OpB13.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.OpB13.Text
            ElseIf Climas1.OpB20.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.OpB20.Text
            ElseIf Climas1.OpB30.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.OpB30.Text
            ElseIf Climas1.OpB35.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.OpB35.Text
            Else
                crParameterDiscreteValue.Value = "-"
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("Renovacoes")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas1.TxTrenovaçoes.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("Maquinas")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas1.TxTmaquinas.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("FuncMotoventilador")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas1.TxTfacts.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("BalancoTermico")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' Copies the value shown on Climas2, which this form only reads and does not
            ' recompute.
            crParameterDiscreteValue.Value = Climas2.tbBalancoTermico.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tb1")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' Parameters tb1 to tb7 and tbTotal receive the label texts from Climas2 one by one,
            ' in the order the labels are listed here.
            crParameterDiscreteValue.Value = Climas2.LbLisolamento.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tb2")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLpessoas.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tb3")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLpotmaquinas.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tb4")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLrenovaçoes.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tb5")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLiluminaçao.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tb6")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLventiladores.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tb7")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLhumidade.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tbTotal")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLtotal.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)


            crParameterFieldLocation = crParameterFieldDefinitions("tb1p")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' The p-suffixed parameters do not follow the label numbers in sequence.
            crParameterDiscreteValue.Value = Climas2.LbLp1.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tb2p")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' tb2p takes LbLp3, tb3p takes LbLp4 and tb4p takes LbLp2. Keep this pairing if labels
            ' on Climas2 are renamed or reordered.
            crParameterDiscreteValue.Value = Climas2.LbLp3.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tb3p")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLp4.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tb4p")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLp2.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tb5p")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLp5.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tb6p")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLp6.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tb7p")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLp7.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("tbTotalp")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLptotal.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)


            'Conjunto 4
            crParameterFieldLocation = crParameterFieldDefinitions("TempNorte")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' When the constant-temperature option is checked, every wall and the ceiling print
            ' the single exterior temperature. Otherwise each face prints its own box.
            If Climas1.OpBtempconst.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.TxTtempext.Text
            Else
                crParameterDiscreteValue.Value = Climas1.TxTtempnorte.Text
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("TempSul")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.OpBtempconst.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.TxTtempext.Text
            Else
                crParameterDiscreteValue.Value = Climas1.TxTtempsul.Text
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("TempTecto")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.OpBtempconst.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.TxTtempext.Text
            Else
                crParameterDiscreteValue.Value = Climas1.TxTtemptecto.Text
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("TempChão")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.OpBtempconst.Checked = True Then
                ' In constant-temperature mode the floor gets the fixed number 17, stored as an
                ' Integer rather than text, instead of TxTtempext.
                crParameterDiscreteValue.Value = 17
            Else
                crParameterDiscreteValue.Value = Climas1.TxTtempchao.Text
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("TempEste")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.OpBtempconst.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.TxTtempext.Text
            Else
                crParameterDiscreteValue.Value = Climas1.TxTtempeste.Text
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("TempOeste")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.OpBtempconst.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.TxTtempext.Text
            Else
                crParameterDiscreteValue.Value = Climas1.TxTtempoeste.Text
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            'Conjunto 5
            crParameterFieldLocation = crParameterFieldDefinitions("MatNorte")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' All six faces print the same insulation name, chosen by the first checked option in
            ' the order PU, PE, co. If none is checked, the "without insulation" text is used.
            ' Each name is picked in Portuguese only when main.language is exactly "PT".
            If Climas1.OpBisoPU.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Poliuretano"
                Else
                    crParameterDiscreteValue.Value = "Polyurethane"
                End If
            ElseIf Climas1.OpBisoPE.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Poliestireno"
                Else
                    crParameterDiscreteValue.Value = "Polystyrene"
                End If
            ElseIf Climas1.OpBisoco.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Cortiça"
                Else
                    crParameterDiscreteValue.Value = "Cork"
                End If
            Else
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Sem Isolamento"
                Else
                    crParameterDiscreteValue.Value = "Without Insulation"
                End If
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("MatSul")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.OpBisoPU.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Poliuretano"
                Else
                    crParameterDiscreteValue.Value = "Polyurethane"
                End If
            ElseIf Climas1.OpBisoPE.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Poliestireno"
                Else
                    crParameterDiscreteValue.Value = "Polystyrene"
                End If
            ElseIf Climas1.OpBisoco.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Cortiça"
                Else
                    crParameterDiscreteValue.Value = "Cork"
                End If
            Else
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Sem Isolamento"
                Else
                    crParameterDiscreteValue.Value = "Without Insulation"
                End If
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("MatTecto")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.OpBisoPU.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Poliuretano"
                Else
                    crParameterDiscreteValue.Value = "Polyurethane"
                End If
            ElseIf Climas1.OpBisoPE.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Poliestireno"
                Else
                    crParameterDiscreteValue.Value = "Polystyrene"
                End If
            ElseIf Climas1.OpBisoco.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Cortiça"
                Else
                    crParameterDiscreteValue.Value = "Cork"
                End If
            Else
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Sem Isolamento"
                Else
                    crParameterDiscreteValue.Value = "Without Insulation"
                End If
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("MatChão")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.OpBisoPU.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Poliuretano"
                Else
                    crParameterDiscreteValue.Value = "Polyurethane"
                End If
            ElseIf Climas1.OpBisoPE.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Poliestireno"
                Else
                    crParameterDiscreteValue.Value = "Polystyrene"
                End If
            ElseIf Climas1.OpBisoco.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Cortiça"
                Else
                    crParameterDiscreteValue.Value = "Cork"
                End If
            Else
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Sem Isolamento"
                Else
                    crParameterDiscreteValue.Value = "Without Insulation"
                End If
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("MatEste")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.OpBisoPU.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Poliuretano"
                Else
                    crParameterDiscreteValue.Value = "Polyurethane"
                End If
            ElseIf Climas1.OpBisoPE.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Poliestireno"
                Else
                    crParameterDiscreteValue.Value = "Polystyrene"
                End If
            ElseIf Climas1.OpBisoco.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Cortiça"
                Else
                    crParameterDiscreteValue.Value = "Cork"
                End If
            Else
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Sem Isolamento"
                Else
                    crParameterDiscreteValue.Value = "Without Insulation"
                End If
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("MatOeste")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.OpBisoPU.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Poliuretano"
                Else
                    crParameterDiscreteValue.Value = "Polyurethane"
                End If
            ElseIf Climas1.OpBisoPE.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Poliestireno"
                Else
                    crParameterDiscreteValue.Value = "Polystyrene"
                End If
            ElseIf Climas1.OpBisoco.Checked = True Then
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Cortiça"
                Else
                    crParameterDiscreteValue.Value = "Cork"
                End If
            Else
                If main.language = "PT" Then
                    crParameterDiscreteValue.Value = "Sem Isolamento"
                Else
                    crParameterDiscreteValue.Value = "Without Insulation"
                End If
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            'Conjunto 6           
            crParameterFieldLocation = crParameterFieldDefinitions("EspNorte")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' A uniform thickness sends TxTespiso to every face. Otherwise each face gets its own
            ' box, the same ones used in the size calculations above.
            If Climas1.BtNespisosim.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.TxTespiso.Text
            Else
                crParameterDiscreteValue.Value = Climas1.TxTespisonorte.Text
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("EspSul")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.BtNespisosim.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.TxTespiso.Text
            Else
                crParameterDiscreteValue.Value = Climas1.TxTespisosul.Text
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("EspTecto")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.BtNespisosim.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.TxTespiso.Text
            Else
                crParameterDiscreteValue.Value = Climas1.TxTespisotecto.Text
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("EspChão")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.BtNespisosim.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.TxTespiso.Text
            Else
                crParameterDiscreteValue.Value = Climas1.TxTespisochao.Text
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("EspEste")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.BtNespisosim.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.TxTespiso.Text
            Else
                crParameterDiscreteValue.Value = Climas1.TxTespisoeste.Text
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("EspOeste")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            If Climas1.BtNespisosim.Checked = True Then
                crParameterDiscreteValue.Value = Climas1.TxTespiso.Text
            Else
                crParameterDiscreteValue.Value = Climas1.TxTespisooeste.Text
            End If
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            'Conjunto 7
            crParameterFieldLocation = crParameterFieldDefinitions("DTPretendido")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' Copies the combo box's displayed text, so a value typed in but not in the list is
            ' printed as typed.
            crParameterDiscreteValue.Value = Climas1.cbDT1.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("DTCorrigido")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' The corrected value comes from a label on Climas2 and is not derived here from
            ' DTPretendido.
            crParameterDiscreteValue.Value = Climas2.LbLdt.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("WNominal")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLpotencia.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("WPretendido")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.tbWPretendido.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("Modelo")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.gbEvaporadorcl2.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("Quant")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' Prints the quantity text as entered on Climas2. It is not parsed or checked.
            crParameterDiscreteValue.Value = Climas2.TxTnevap.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("r1")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' Parameters r1 to r3 copy three Climas2 labels in matching order.
            crParameterDiscreteValue.Value = Climas2.LbLr1.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("r2")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLr2.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("r3")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas2.LbLr3.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("QS")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' The caption prefix is a fixed literal placed in front of Climas1.QS, whatever
            ' main.language is.
            crParameterDiscreteValue.Value = "Selecção Climas: " + Climas1.QS
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("TipoSala")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' Same pattern as QS: a fixed literal prefix joined to Climas1.TipoSala.
            crParameterDiscreteValue.Value = "Tipo de Sala: " + Climas1.TipoSala
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("kW-cv")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' Passes the current caption of Climas1.Label6 as it stands.
            crParameterDiscreteValue.Value = Climas1.Label6.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("Pessoas")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas1.TxTpessoas.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("TempoFuncComp")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas1.tbTempFuncComp.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("TempoFuncMot")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            crParameterDiscreteValue.Value = Climas1.tbFuncMotores.Text
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            crParameterFieldLocation = crParameterFieldDefinitions("version")
            crParameterValues = crParameterFieldLocation.CurrentValues
            crParameterDiscreteValue = New ParameterDiscreteValue
            ' Prints the running assembly's version, taken from My.Application.Info at load time.
            crParameterDiscreteValue.Value = My.Application.Info.Version.ToString
            crParameterValues.Add(crParameterDiscreteValue)
            crParameterFieldLocation.ApplyCurrentValues(crParameterValues)

            ' The viewer receives the document only after every parameter has a current value. If
            ' an exception leaves the Try first, the viewer stays without a source.
            CrystalReportViewer1.ReportSource = crReportDocument

        Catch rpterror As CrystalReportsException
            ' MsgBox turns the exception object into its string form for display. The form stays
            ' open with an empty viewer.
            MsgBox(rpterror)
        End Try

    End Sub

    ''' <summary>
    ''' Releases the report document that Load created. It runs once, when this form closes.
    ''' </summary>
    Private Sub ClimasImprimirDados_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' TryCast yields Nothing when the viewer never got a ReportDocument, for example after a
        ' failed load. In that case there is nothing to close.
        Dim report As ReportDocument = TryCast(CrystalReportViewer1.ReportSource, ReportDocument)
        ' Detaching the viewer first means it no longer points at a document that is about to be
        ' closed and disposed.
        CrystalReportViewer1.ReportSource = Nothing
        If report IsNot Nothing Then
            ' Close releases the loaded report, and Dispose then frees the document object. Both
            ' run only for a document this form actually loaded.
            report.Close()
            report.Dispose()
        End If
    End Sub
End Class
