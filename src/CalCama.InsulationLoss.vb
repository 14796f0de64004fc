' Computes a chamber's insulation loss from the form's current inputs. calc_PerdasIsolamento sums
' six face terms; each term is a face area times a coefficient from a per-face function (ktecto,
' kto, kn, ks, ke and so on) times the gap between a per-face temperature function (TTEC, TCHAO,
' TLN and so on) and tbInterior, times 24. The coefficient functions treat the back colors of
' bIsol and bEsp as mode flags that are set elsewhere. The flags choose between the shared inputs
' (cbIsolamento, tbEspessura) and per-face fields such as MatTecto and EspTecto. The temperature
' functions read TempExterior in the same way, and calc_percentagens separately expresses tb1 to
' tb8 as shares of CTInterm.
Partial Public Class CalCama
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expresses each of tb1 to tb8 as a percentage of CTInterm, rounded with Decimal.Round to two
    ''' places, which rounds midpoints to even by default.
    ''' </summary>
    Private Sub calc_percentagens()
        ' Example: tb1 = 250 and CTInterm = 1000 give 250 / 1000 * 100 = 25.00.
        tb1percent = Decimal.Round(CDec((tb1 / CTInterm) * 100), 2)
        tb2percent = Decimal.Round(CDec((tb2 / CTInterm) * 100), 2)
        tb3percent = Decimal.Round(CDec((tb3 / CTInterm) * 100), 2)
        tb4percent = Decimal.Round(CDec((tb4 / CTInterm) * 100), 2)
        tb5percent = Decimal.Round(CDec((tb5 / CTInterm) * 100), 2)
        tb6percent = Decimal.Round(CDec((tb6 / CTInterm) * 100), 2)
        tb7percent = Decimal.Round(CDec((tb7 / CTInterm) * 100), 2)
        tb8percent = Decimal.Round(CDec((tb8 / CTInterm) * 100), 2)

        ' CTInterm divided by itself, so this is 100.00 whenever CTInterm is nonzero.
        CTIntermediopercent = Decimal.Round(CDec((CTInterm / CTInterm) * 100), 2)

    End Sub

    ''' <summary>
    ''' Has no As clause, so the Double total comes back typed as Object. Every call re-reads the
    ''' text boxes and calls all six coefficient functions and all six temperature functions, so
    ''' nothing is cached between calls.
    ''' </summary>
    Public Function calc_PerdasIsolamento()
        Dim PerdasTecto As Double
        Dim PerdasChao As Double
        Dim PerdasNorte As Double
        Dim PerdasSul As Double
        Dim PerdasEste As Double
        Dim PerdasOeste As Double
        Dim PerdasTotais As Double

        ' The checkbox sets how each face area is built. Exterior measurements use the tbTosco
        ' dimensions as entered. Interior measurements first enlarge each dimension by insulation
        ' thickness, scaled by 1/1000.
        If bMedicoesExt.Checked = True Then
            ' Caso medições exteriores, sem espessura

            PerdasTecto = CDbl(Me.tbToscoLarg.Text) * CDbl(Me.tbToscoComp.Text) * ktecto() * (TTEC() - CDbl(Me.tbInterior.Text)) * 24
            ' Roof and floor use width times length, north and south use width times height, and
            ' east and west use length times height.
            PerdasChao = CDbl(Me.tbToscoLarg.Text) * CDbl(Me.tbToscoComp.Text) * kto() * (TCHAO() - CDbl(Me.tbInterior.Text)) * 24
            ' Example: width 3, height 2.5, kn() = 0.4, TLN() = 30 and interior 0 give 3 * 2.5 *
            ' 0.4 * 30 * 24 = 2160.
            PerdasNorte = CDbl(Me.tbToscoLarg.Text) * CDbl(Me.tbToscoAlt.Text) * kn() * (TLN() - CDbl(Me.tbInterior.Text)) * 24
            PerdasSul = CDbl(Me.tbToscoLarg.Text) * CDbl(Me.tbToscoAlt.Text) * ks() * (TLS() - CDbl(Me.tbInterior.Text)) * 24
            PerdasEste = CDbl(Me.tbToscoComp.Text) * CDbl(Me.tbToscoAlt.Text) * ke() * (TLE() - CDbl(Me.tbInterior.Text)) * 24
            PerdasOeste = CDbl(Me.tbToscoComp.Text) * CDbl(Me.tbToscoAlt.Text) * ko() * (TLO() - CDbl(Me.tbInterior.Text)) * 24
        Else
            ' With Esp False, every face uses the single tbEspessura value, added twice to each
            ' dimension. Example: width 3 and thickness 100 give 3 + 200 / 1000 = 3.2.
            If Esp = False Then
                ' Caso medições interiores, espessura igual para todos
                PerdasTecto = (CDbl(Me.tbToscoLarg.Text) + (Convert.ToDouble(Me.tbEspessura.Text) * 2) / 1000) * (CDbl(Me.tbToscoComp.Text) + (Convert.ToDouble(Me.tbEspessura.Text) * 2 / 1000)) * ktecto() * (TTEC() - CDbl(Me.tbInterior.Text)) * 24
                ' Here both dimensions are enlarged by the same doubled thickness, while the
                ' coefficient and temperature still come from each face's own functions.
                PerdasChao = (CDbl(Me.tbToscoLarg.Text) + (Convert.ToDouble(Me.tbEspessura.Text) * 2) / 1000) * (CDbl(Me.tbToscoComp.Text) + (Convert.ToDouble(Me.tbEspessura.Text) * 2 / 1000)) * kto() * (TCHAO() - CDbl(Me.tbInterior.Text)) * 24
                PerdasNorte = (CDbl(Me.tbToscoLarg.Text) + (Convert.ToDouble(Me.tbEspessura.Text) * 2) / 1000) * (CDbl(Me.tbToscoAlt.Text) + (Convert.ToDouble(Me.tbEspessura.Text) * 2 / 1000)) * kn() * (TLN() - CDbl(Me.tbInterior.Text)) * 24
                PerdasSul = (CDbl(Me.tbToscoLarg.Text) + (Convert.ToDouble(Me.tbEspessura.Text) * 2) / 1000) * (CDbl(Me.tbToscoAlt.Text) + (Convert.ToDouble(Me.tbEspessura.Text) * 2 / 1000)) * ks() * (TLS() - CDbl(Me.tbInterior.Text)) * 24
                PerdasEste = (CDbl(Me.tbToscoComp.Text) + (Convert.ToDouble(Me.tbEspessura.Text) * 2) / 1000) * (CDbl(Me.tbToscoAlt.Text) + (Convert.ToDouble(Me.tbEspessura.Text) * 2 / 1000)) * ke() * (TLE() - CDbl(Me.tbInterior.Text)) * 24
                PerdasOeste = (CDbl(Me.tbToscoComp.Text) + (Convert.ToDouble(Me.tbEspessura.Text) * 2) / 1000) * (CDbl(Me.tbToscoAlt.Text) + (Convert.ToDouble(Me.tbEspessura.Text) * 2 / 1000)) * ko() * (TLO() - CDbl(Me.tbInterior.Text)) * 24
            Else
                ' Caso medições interiores, espessura diferente para todos
                PerdasTecto = (CDbl(Me.tbToscoLarg.Text) + (EspOeste + EspEste) / 1000) * (CDbl(Me.tbToscoComp.Text) + (EspNorte + EspSul) / 1000) * ktecto() * (TTEC() - CDbl(Me.tbInterior.Text)) * 24
                ' With Esp True, each dimension grows by the thicknesses of the two faces that
                ' bound it. Width gains EspOeste + EspEste, length gains EspNorte + EspSul, and
                ' height gains EspTecto + EspChao. Example: length 4 with EspNorte 100 and EspSul
                ' 80 becomes 4.18.
                PerdasChao = (CDbl(Me.tbToscoLarg.Text) + (EspOeste + EspEste) / 1000) * (CDbl(Me.tbToscoComp.Text) + (EspNorte + EspSul) / 1000) * kto() * (TCHAO() - CDbl(Me.tbInterior.Text)) * 24
                PerdasNorte = (CDbl(Me.tbToscoLarg.Text) + (EspOeste + EspEste) / 1000) * (CDbl(Me.tbToscoAlt.Text) + (EspTecto + EspChao) / 1000) * kn() * (TLN() - CDbl(Me.tbInterior.Text)) * 24
                PerdasSul = (CDbl(Me.tbToscoLarg.Text) + (EspOeste + EspEste) / 1000) * (CDbl(Me.tbToscoAlt.Text) + (EspTecto + EspChao) / 1000) * ks() * (TLS() - CDbl(Me.tbInterior.Text)) * 24
                PerdasEste = (CDbl(Me.tbToscoComp.Text) + (EspNorte + EspSul) / 1000) * (CDbl(Me.tbToscoAlt.Text) + (EspTecto + EspChao) / 1000) * ke() * (TLE() - CDbl(Me.tbInterior.Text)) * 24
                PerdasOeste = (CDbl(Me.tbToscoComp.Text) + (EspNorte + EspSul) / 1000) * (CDbl(Me.tbToscoAlt.Text) + (EspTecto + EspChao) / 1000) * ko() * (TLO() - CDbl(Me.tbInterior.Text)) * 24
            End If
        End If

        ' A face whose temperature is below tbInterior gives a negative term, which reduces the
        ' total rather than being ignored.
        PerdasTotais = PerdasTecto + PerdasChao + PerdasNorte + PerdasSul + PerdasEste + PerdasOeste

        Return PerdasTotais
    End Function
    ''' <summary>
    ''' The roof coefficient is a material constant divided by a thickness: 16, 28 or 32 for the
    ''' three listed materials, or a flat 1.42 for any other text.
    ''' </summary>
    Function ktecto() As Double
        'MATERIAS DE ISOLAÇÃO
        Dim Mat1 As String
        Dim Mat2 As String
        Dim Mat3 As String
        ' The material names must match the combo box text exactly in the current language. A list
        ' filled in the other language, or any different spelling, falls through to 1.42.
        If language = "PT" Then
            Mat1 = "Poliuretano - 40 kg/m3"
            Mat2 = "Poliestireno - 24 kg/m3"
            Mat3 = "Cortiça - 112 kg/m3"
        Else
            Mat1 = "Polyurethane - 40 kg/m3"
            Mat2 = "Polystyrene - 24 kg/m3"
            Mat3 = "Cork - 112 kg/m3"
        End If

        ' The two button colors make four modes. When bIsol is LightCyan, the material comes from
        ' cbIsolamento; otherwise it comes from MatTecto. When bEsp is LightCyan, the thickness
        ' comes from tbEspessura; otherwise it comes from EspTecto. If either color is anything
        ' else, no branch assigns, and the function returns the Double default of 0.
        If Me.bIsol.BackColor = Color.LightCyan And Me.bEsp.BackColor = Color.LightCyan Then
            If Me.cbIsolamento.Text = Mat1 Then
                ' Example: 40 in tbEspessura gives 16 / 40 = 0.4. Doubling the thickness to 80
                ' halves the coefficient to 0.2.
                ktecto = 16 / CDbl(Me.tbEspessura.Text)
            ElseIf Me.cbIsolamento.Text = Mat2 Then
                ktecto = 28 / CDbl(Me.tbEspessura.Text)
            ElseIf Me.cbIsolamento.Text = Mat3 Then
                ktecto = 32 / CDbl(Me.tbEspessura.Text)
            Else
                ' The fallback constant ignores thickness entirely.
                ktecto = 1.42
            End If
        ElseIf Me.bIsol.BackColor = Color.LightCyan And Me.bEsp.BackColor = Color.Transparent Then 'muda espessura
            If Me.cbIsolamento.Text = Mat1 Then
                ' The per-face thickness EspTecto replaces tbEspessura, so a zero EspTecto divides
                ' by zero.
                ktecto = 16 / Me.EspTecto
            ElseIf Me.cbIsolamento.Text = Mat2 Then
                ktecto = 28 / Me.EspTecto
            ElseIf Me.cbIsolamento.Text = Mat3 Then
                ktecto = 32 / Me.EspTecto
            Else
                ktecto = 1.42
            End If
        ElseIf Me.bIsol.BackColor = Color.Transparent And Me.bEsp.BackColor = Color.LightCyan Then 'muda isolamento
            ' The per-face material MatTecto is compared with the same language-dependent names.
            If Me.MatTecto = Mat1 Then
                ' Divides by the text box's Text directly, relying on Visual Basic's implicit
                ' string-to-Double conversion.
                ktecto = 16 / Me.tbEspessura.Text
            ElseIf Me.MatTecto = Mat2 Then
                ktecto = 28 / Me.tbEspessura.Text
            ElseIf Me.MatTecto = Mat3 Then
                ktecto = 32 / Me.tbEspessura.Text
            Else
                ktecto = 1.42
            End If
        ElseIf Me.bIsol.BackColor = Color.Transparent And Me.bEsp.BackColor = Color.Transparent Then 'muda espessura e isolamento
            If Me.MatTecto = Mat1 Then
                ktecto = 16 / Me.EspTecto
            ElseIf Me.MatTecto = Mat2 Then
                ktecto = 28 / Me.EspTecto
            ElseIf Me.MatTecto = Mat3 Then
                ktecto = 32 / Me.EspTecto
            Else
                ktecto = 1.42
            End If
        End If

    End Function
    ''' <summary>
    ''' Returns the single tbExterior value when TempExterior is False. Otherwise it returns the
    ''' per-face TempTecto.
    ''' </summary>
    Function TTEC() As Double
        If TempExterior = False Then
            TTEC = CDbl(Me.tbExterior.Text)
        Else
            TTEC = Me.TempTecto
        End If
    End Function
    ''' <summary>
    ''' The floor coefficient follows the same four-mode scheme, using MatChao and EspChao, but only
    ''' for an insulated-floor panel.
    ''' </summary>
    Function kto() As Double
        'MATERIAS DE ISOLAÇÃO
        Dim Mat1 As String
        Dim Mat2 As String
        Dim Mat3 As String
        If language = "PT" Then
            Mat1 = "Poliuretano - 40 kg/m3"
            Mat2 = "Poliestireno - 24 kg/m3"
            Mat3 = "Cortiça - 112 kg/m3"
        Else
            Mat1 = "Polyurethane - 40 kg/m3"
            Mat2 = "Polystyrene - 24 kg/m3"
            Mat3 = "Cork - 112 kg/m3"
        End If
        ' Both the Portuguese and English labels of the insulated-floor type are accepted. Any
        ' other construction type skips the material logic.
        If Me.cbTipoConstrucao.Text = "Painel com Chão Isolado" Or Me.cbTipoConstrucao.Text = "Floor Panel insulated" Then
            If Me.bIsol.BackColor = Color.LightCyan And Me.bEsp.BackColor = Color.LightCyan Then
                If Me.cbIsolamento.Text = Mat1 Then
                    kto = 16 / CDbl(Me.tbEspessura.Text)
                ElseIf Me.cbIsolamento.Text = Mat2 Then
                    kto = 28 / CDbl(Me.tbEspessura.Text)
                ElseIf Me.cbIsolamento.Text = Mat3 Then
                    kto = 32 / CDbl(Me.tbEspessura.Text)
                Else
                    kto = 1.42
                End If
            ElseIf Me.bIsol.BackColor = Color.LightCyan And Me.bEsp.BackColor = Color.Transparent Then 'muda espessura
                If Me.cbIsolamento.Text = Mat1 Then
                    kto = 16 / Me.EspChao
                ElseIf Me.cbIsolamento.Text = Mat2 Then
                    kto = 28 / Me.EspChao
                ElseIf Me.cbIsolamento.Text = Mat3 Then
                    kto = 32 / Me.EspChao
                Else
                    kto = 1.42
                End If
            ElseIf Me.bIsol.BackColor = Color.Transparent And Me.bEsp.BackColor = Color.LightCyan Then 'muda isolamento
                If Me.MatChao = Mat1 Then
                    kto = 16 / Me.tbEspessura.Text
                ElseIf Me.MatChao = Mat2 Then
                    kto = 28 / Me.tbEspessura.Text
                ElseIf Me.MatChao = Mat3 Then
                    kto = 32 / Me.tbEspessura.Text
                Else
                    kto = 1.42
                End If
            ElseIf Me.bIsol.BackColor = Color.Transparent And Me.bEsp.BackColor = Color.Transparent Then 'muda espessura e isolamento
                If Me.MatChao = Mat1 Then
                    kto = 16 / Me.EspChao
                ElseIf Me.MatChao = Mat2 Then
                    kto = 28 / Me.EspChao
                ElseIf Me.MatChao = Mat3 Then
                    kto = 32 / Me.EspChao
                Else
                    kto = 1.42
                End If
            End If
        Else
            ' A floor that is not an insulated panel always gets 1.42, whatever material or
            ' thickness is selected.
            kto = 1.42
        End If
    End Function
    ''' <summary>
    ''' The floor temperature depends on the construction type only while TempExterior is False.
    ''' Otherwise TempChao is used unchanged.
    ''' </summary>
    Function TCHAO() As Double
        If TempExterior = False Then
            If Me.cbTipoConstrucao.Text = "Painel com Chão Isolado" Or Me.cbTipoConstrucao.Text = "Floor Panel insulated" Then
                ' Example: an exterior reading of 30 gives a floor temperature of 25 for an
                ' insulated floor panel.
                TCHAO = CDbl(Me.tbExterior.Text) - 5
            Else
                ' Floors that are not insulated panels use a fixed 17, independent of tbExterior.
                TCHAO = 17
            End If
        Else
            TCHAO = Me.TempChao
        End If

    End Function
    ''' <summary>
    ''' The north-wall coefficient uses the same constants and four-mode scheme as ktecto, with
    ''' MatNorte and EspNorte as the per-face inputs.
    ''' </summary>
    Function kn() As Double
        'MATERIAS DE ISOLAÇÃO
        Dim Mat1 As String
        Dim Mat2 As String
        Dim Mat3 As String
        If language = "PT" Then
            Mat1 = "Poliuretano - 40 kg/m3"
            Mat2 = "Poliestireno - 24 kg/m3"
            Mat3 = "Cortiça - 112 kg/m3"
        Else
            Mat1 = "Polyurethane - 40 kg/m3"
            Mat2 = "Polystyrene - 24 kg/m3"
            Mat3 = "Cork - 112 kg/m3"
        End If
        If Me.bIsol.BackColor = Color.LightCyan And Me.bEsp.BackColor = Color.LightCyan Then
            If Me.cbIsolamento.Text = Mat1 Then
                kn = 16 / CDbl(Me.tbEspessura.Text)
            ElseIf Me.cbIsolamento.Text = Mat2 Then
                kn = 28 / CDbl(Me.tbEspessura.Text)
            ElseIf Me.cbIsolamento.Text = Mat3 Then
                kn = 32 / CDbl(Me.tbEspessura.Text)
            Else
                kn = 1.42
            End If
        ElseIf Me.bIsol.BackColor = Color.LightCyan And Me.bEsp.BackColor = Color.Transparent Then 'muda espessura
            ' In this mode the material comes from cbIsolamento, but the thickness comes from
            ' EspNorte.
            If Me.cbIsolamento.Text = Mat1 Then
                kn = 16 / Me.EspNorte
            ElseIf Me.cbIsolamento.Text = Mat2 Then
                kn = 28 / Me.EspNorte
            ElseIf Me.cbIsolamento.Text = Mat3 Then
                kn = 32 / Me.EspNorte
            Else
                kn = 1.42
            End If
        ElseIf Me.bIsol.BackColor = Color.Transparent And Me.bEsp.BackColor = Color.LightCyan Then 'muda isolamento
            ' In this mode MatNorte chooses the constant, and the shared tbEspessura supplies the
            ' thickness.
            If Me.MatNorte = Mat1 Then
                kn = 16 / Me.tbEspessura.Text
            ElseIf Me.MatNorte = Mat2 Then
                kn = 28 / Me.tbEspessura.Text
            ElseIf Me.MatNorte = Mat3 Then
                kn = 32 / Me.tbEspessura.Text
            Else
                kn = 1.42
            End If
        ElseIf Me.bIsol.BackColor = Color.Transparent And Me.bEsp.BackColor = Color.Transparent Then 'muda espessura e isolamento
            If Me.MatNorte = Mat1 Then
                kn = 16 / Me.EspNorte
            ElseIf Me.MatNorte = Mat2 Then
                kn = 28 / Me.EspNorte
            ElseIf Me.MatNorte = Mat3 Then
                kn = 32 / Me.EspNorte
            Else
                kn = 1.42
            End If
        End If
    End Function
    ''' <summary>
    ''' Returns tbExterior while TempExterior is False. Otherwise it returns TempNorte.
    ''' </summary>
    Function TLN() As Double
        If TempExterior = False Then
            TLN = CDbl(Me.tbExterior.Text)
        Else
            TLN = Me.TempNorte
        End If
    End Function
    ''' <summary>
    ''' The south-wall coefficient uses the same constants and four-mode scheme, with MatSul and
    ''' EspSul as the per-face inputs.
    ''' </summary>
    Function ks() As Double
        'MATERIAS DE ISOLAÇÃO
        Dim Mat1 As String
        Dim Mat2 As String
        Dim Mat3 As String
        If language = "PT" Then
            Mat1 = "Poliuretano - 40 kg/m3"
            Mat2 = "Poliestireno - 24 kg/m3"
            Mat3 = "Cortiça - 112 kg/m3"
        Else
            Mat1 = "Polyurethane - 40 kg/m3"
            Mat2 = "Polystyrene - 24 kg/m3"
            Mat3 = "Cork - 112 kg/m3"
        End If
        If Me.bIsol.BackColor = Color.LightCyan And Me.bEsp.BackColor = Color.LightCyan Then
            If Me.cbIsolamento.Text = Mat1 Then
                ks = 16 / CDbl(Me.tbEspessura.Text)
            ElseIf Me.cbIsolamento.Text = Mat2 Then
                ks = 28 / CDbl(Me.tbEspessura.Text)
            ElseIf Me.cbIsolamento.Text = Mat3 Then
                ks = 32 / CDbl(Me.tbEspessura.Text)
            Else
                ks = 1.42
            End If
        ElseIf Me.bIsol.BackColor = Color.LightCyan And Me.bEsp.BackColor = Color.Transparent Then 'muda espessura
            If Me.cbIsolamento.Text = Mat1 Then
                ' Example: polyurethane with EspSul = 50 gives 16 / 50 = 0.32.
                ks = 16 / Me.EspSul
            ElseIf Me.cbIsolamento.Text = Mat2 Then
                ks = 28 / Me.EspSul
            ElseIf Me.cbIsolamento.Text = Mat3 Then
                ks = 32 / Me.EspSul
            Else
                ks = 1.42
            End If
        ElseIf Me.bIsol.BackColor = Color.Transparent And Me.bEsp.BackColor = Color.LightCyan Then 'muda isolamento
            ' In this mode MatSul chooses the constant, and the shared tbEspessura supplies the
            ' thickness.
            If Me.MatSul = Mat1 Then
                ks = 16 / Me.tbEspessura.Text
            ElseIf Me.MatSul = Mat2 Then
                ks = 28 / Me.tbEspessura.Text
            ElseIf Me.MatSul = Mat3 Then
                ks = 32 / Me.tbEspessura.Text
            Else
                ks = 1.42
            End If
        ElseIf Me.bIsol.BackColor = Color.Transparent And Me.bEsp.BackColor = Color.Transparent Then 'muda espessura e isolamento
            If Me.MatSul = Mat1 Then
                ks = 16 / Me.EspSul
            ElseIf Me.MatSul = Mat2 Then
                ks = 28 / Me.EspSul
            ElseIf Me.MatSul = Mat3 Then
                ks = 32 / Me.EspSul
            Else
                ks = 1.42
            End If
        End If
    End Function
    ''' <summary>
    ''' Returns tbExterior while TempExterior is False. Otherwise it returns TempSul.
    ''' </summary>
    Function TLS() As Double
        If TempExterior = False Then
            TLS = (CDbl(Me.tbExterior.Text))
        Else
            TLS = Me.TempSul
        End If
    End Function
    ''' <summary>
    ''' The east-wall coefficient uses the same constants and four-mode scheme, with MatEste and
    ''' EspEste as the per-face inputs.
    ''' </summary>
    Function ke() As Double
        'MATERIAS DE ISOLAÇÃO
        Dim Mat1 As String
        Dim Mat2 As String
        Dim Mat3 As String
        If language = "PT" Then
            Mat1 = "Poliuretano - 40 kg/m3"
            Mat2 = "Poliestireno - 24 kg/m3"
            Mat3 = "Cortiça - 112 kg/m3"
        Else
            Mat1 = "Polyurethane - 40 kg/m3"
            Mat2 = "Polystyrene - 24 kg/m3"
            Mat3 = "Cork - 112 kg/m3"
        End If
        If Me.bIsol.BackColor = Color.LightCyan And Me.bEsp.BackColor = Color.LightCyan Then
            If Me.cbIsolamento.Text = Mat1 Then
                ke = 16 / CDbl(Me.tbEspessura.Text)
            ElseIf Me.cbIsolamento.Text = Mat2 Then
                ke = 28 / CDbl(Me.tbEspessura.Text)
            ElseIf Me.cbIsolamento.Text = Mat3 Then
                ' Example: cork at 64 in tbEspessura gives 32 / 64 = 0.5.
                ke = 32 / CDbl(Me.tbEspessura.Text)
            Else
                ke = 1.42
            End If
        ElseIf Me.bIsol.BackColor = Color.LightCyan And Me.bEsp.BackColor = Color.Transparent Then 'muda espessura
            If Me.cbIsolamento.Text = Mat1 Then
                ke = 16 / Me.EspEste
            ElseIf Me.cbIsolamento.Text = Mat2 Then
                ke = 28 / Me.EspEste
            ElseIf Me.cbIsolamento.Text = Mat3 Then
                ke = 32 / Me.EspEste
            Else
                ke = 1.42
            End If
        ElseIf Me.bIsol.BackColor = Color.Transparent And Me.bEsp.BackColor = Color.LightCyan Then 'muda isolamento
            ' In this mode MatEste chooses the constant, and the shared tbEspessura supplies the
            ' thickness.
            If Me.MatEste = Mat1 Then
                ke = 16 / Me.tbEspessura.Text
            ElseIf Me.MatEste = Mat2 Then
                ke = 28 / Me.tbEspessura.Text
            ElseIf Me.MatEste = Mat3 Then
                ke = 32 / Me.tbEspessura.Text
            Else
                ke = 1.42
            End If
        ElseIf Me.bIsol.BackColor = Color.Transparent And Me.bEsp.BackColor = Color.Transparent Then 'muda espessura e isolamento
            ' Both the material and the thickness are per-face, so cbIsolamento and tbEspessura
            ' are ignored here.
            If Me.MatEste = Mat1 Then
                ke = 16 / Me.EspEste
            ElseIf Me.MatEste = Mat2 Then
                ke = 28 / Me.EspEste
            ElseIf Me.MatEste = Mat3 Then
                ke = 32 / Me.EspEste
            Else
                ke = 1.42
            End If
        End If
    End Function
    ''' <summary>
    ''' Returns tbExterior while TempExterior is False. Otherwise it returns TempEste.
    ''' </summary>
    Function TLE() As Double
        If TempExterior = False Then
            TLE = (CDbl(Me.tbExterior.Text))
        Else
            TLE = Me.TempEste
        End If
    End Function

End Class
