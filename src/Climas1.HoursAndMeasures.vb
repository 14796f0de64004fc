' Converts daily running hours into a percentage of the day, and room dimensions into floor area
' and volume. The compressor and motor hour boxes store their percentage in the class fields
' TempoFuncComp and TempoFuncMot when focus leaves them. The two measurement buttons and the six
' per-face thickness boxes all funnel into medidas. medidas reads the dimension boxes, subtracts
' wall thicknesses unless internal measures are selected, and writes area and volume back to
' tbArea and tbVolume. Each thickness box raises a value below 10 to 10 before asking for a
' recalculation, and does so only once all six faces hold text.
Imports System.Math

Partial Public Class Climas1
    Inherits System.Windows.Forms.Form

#Region "Camera - Calculation For Compressors"

#Region "Initial Variables for Calculation"


#End Region

#Region "Calculation For Compressors"
    Private Sub tbTempFuncComp_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTempFuncComp.Leave
        ' Stores hours per day as a percentage of 24 hours, to two decimals. For example, 18 h
        ' gives 1800 / 24 = 75.00 and 20 h gives 83.33. Empty or non-numeric text keeps the
        ' previous value.
        If IsNumeric(tbTempFuncComp.Text) Then TempoFuncComp = Decimal.Round(Convert.ToDecimal(CDbl(tbTempFuncComp.Text) * 100) / 24, 2)
    End Sub
#End Region

#Region "Calculation For Motors"

    Private Sub tbFuncMotores_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbFuncMotores.KeyPress
        ' Lets through only digits, backspace and the class's separator character; setting Handled
        ' drops any other key. Pasted text is not filtered here, which is why the Leave handler
        ' still checks IsNumeric.
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack And Not e.KeyChar = separator Then
            e.Handled = True
        End If
    End Sub

    Private Sub tbFuncMotores_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbFuncMotores.Leave
        ' Uses the same conversion as the compressor box: for example 8 h gives 800 / 24 =
        ' 33.333…, rounded to 33.33, and stored in TempoFuncMot. Text that is not numeric leaves
        ' the previous value.
        If IsNumeric(tbFuncMotores.Text) Then TempoFuncMot = Decimal.Round(Convert.ToDecimal(CDbl(tbFuncMotores.Text) * 100) / 24, 2)
    End Sub
#End Region

#Region "Measures"
    ''' <summary>
    ''' Runs on any change of Checked, whether the button becomes checked or unchecked. It
    ''' recalculates only when length, width and height are all filled.
    ''' </summary>
    Private Sub bMedicoesExt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMedicoesExt.CheckedChanged
        bMedicoesExt.BackColor = Color.LightSteelBlue
        bMedicoesInt.BackColor = Color.Transparent

        If Not txtComprimento.Text = "" And Not txtLargura.Text = "" And Not txtAltura.Text = "" Then medidas()
    End Sub

    Private Sub bMedicoesInt_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMedicoesInt.CheckedChanged
        bMedicoesInt.BackColor = Color.LightSteelBlue
        bMedicoesExt.BackColor = Color.Transparent

        If Not txtComprimento.Text = "" And Not txtLargura.Text = "" And Not txtAltura.Text = "" Then medidas()
    End Sub

    Private Sub medidas()

        ' With a dimension missing, area and volume keep their previous values.
        If txtComprimento.Text = "" Or txtLargura.Text = "" Or txtAltura.Text = "" Then Exit Sub
        ' medidas checks only bMedicoesInt and BtNespisosim, so any other selection falls through
        ' to the per-face thickness branch. With internal measures, the dimensions are taken as
        ' entered.
        If (bMedicoesInt.Checked = True) Then

            ' Decimal.Round rounds half to even by default, so 3.456 becomes 3.46 and 2.345
            ' becomes 2.34.
            comprimento = Convert.ToDouble(Decimal.Round(Convert.ToDecimal(Convert.ToDouble(txtComprimento.Text)), 2))
            largura = Convert.ToDouble(Decimal.Round(Convert.ToDecimal(Convert.ToDouble(txtLargura.Text)), 2))
            altura = Convert.ToDouble(Decimal.Round(Convert.ToDecimal(Convert.ToDouble(txtAltura.Text)), 2))

        ElseIf (BtNespisosim.Checked = True) Then

            ' So does an empty uniform thickness.
            If TxTespiso.Text = "" Then Exit Sub
            ' The thickness is in millimetres, and dividing by 1000 turns it into metres. It is
            ' doubled because a wall stands on each side. For example, a length of 5 with a
            ' thickness of 100 gives 5 - 0.2 = 4.80.
            comprimento = Convert.ToDouble(Decimal.Round(Convert.ToDecimal(Convert.ToDouble(txtComprimento.Text) - (Convert.ToDouble(TxTespiso.Text) * 2 / 1000)), 2))
            largura = Convert.ToDouble(Decimal.Round(Convert.ToDecimal(Convert.ToDouble(txtLargura.Text) - (Convert.ToDouble(TxTespiso.Text) * 2 / 1000)), 2))
            altura = Convert.ToDouble(Decimal.Round(Convert.ToDecimal(Convert.ToDouble(txtAltura.Text) - (Convert.ToDouble(TxTespiso.Text) * 2 / 1000)), 2))

        Else

            ' If any one of the six faces is empty, the method leaves, so area and volume keep
            ' their previous values.
            If (TxTespisonorte.Text = "" Or TxTespisosul.Text = "" Or TxTespisooeste.Text = "" Or TxTespisoeste.Text = "" Or TxTespisochao.Text = "" Or TxTespisotecto.Text = "") Then

                Exit Sub

            Else

                ' Length is reduced by the north and south thicknesses, width by west and east,
                ' and height by ceiling and floor. For example, 6 m with north 100 and south 150
                ' gives 6 - 0.25 = 5.75.
                comprimento = Convert.ToDouble(Decimal.Round(Convert.ToDecimal(Convert.ToDouble(txtComprimento.Text) - ((Convert.ToDouble(TxTespisonorte.Text) + Convert.ToDouble(TxTespisosul.Text)) / 1000)), 2))
                largura = Convert.ToDouble(Decimal.Round(Convert.ToDecimal(Convert.ToDouble(txtLargura.Text) - ((Convert.ToDouble(TxTespisooeste.Text) + Convert.ToDouble(TxTespisoeste.Text)) / 1000)), 2))
                altura = Convert.ToDouble(Decimal.Round(Convert.ToDecimal(Convert.ToDouble(txtAltura.Text) - ((Convert.ToDouble(TxTespisotecto.Text) + Convert.ToDouble(TxTespisochao.Text)) / 1000)), 2))

            End If

        End If

        ' Both results use the rounded dimensions. For example, 4.8 × 3.8 gives an area of 18.24,
        ' and multiplying by a height of 2.8 gives 51.072, shown as a volume of 51.07.
        tbArea.Text = Decimal.Round(Convert.ToDecimal(comprimento * largura), 2)
        tbVolume.Text = Decimal.Round(Convert.ToDecimal(comprimento * largura * altura), 2)

    End Sub


    Private Sub TxTespisonorte_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTespisonorte.Leave

        ' Val returns 0 for empty text or text that does not start with a number. In that case
        ' both the minimum check and the recalculation are skipped.
        If (Val(TxTespisonorte.Text) <> 0) Then

            If (CDbl(TxTespisonorte.Text) < 10) Then

                ' The language field picks the Portuguese or English wording of the same warning.
                If (language = "PT") Then

                    MsgBox("O valor da espessura deve ser no mínimo 10mm!")

                Else

                    MsgBox("The thickness value must be at least 10mm!")

                End If

                ' Area and volume are then recalculated from the 10 put in its place.
                TxTespisonorte.Text = 10

            End If

            ' The recalculation waits until all six faces are filled. medidas then chooses the
            ' branch, so the per-face values only matter when neither internal measures nor
            ' uniform thickness is selected.
            If (Not TxTespisonorte.Text = "" And Not TxTespisosul.Text = "" And Not TxTespisooeste.Text = "" And Not TxTespisoeste.Text = "" And Not TxTespisochao.Text = "" And Not TxTespisotecto.Text = "") Then medidas()

        End If

    End Sub

    ''' <summary>
    ''' Applies the same rules as the north face. Together with north, this face trims the length.
    ''' </summary>
    Private Sub TxTespisosul_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTespisosul.Leave

        If (Val(TxTespisosul.Text) <> 0) Then

            If (CDbl(TxTespisosul.Text) < 10) Then

                If (language = "PT") Then

                    MsgBox("O valor da espessura deve ser no mínimo 10mm!")

                Else

                    MsgBox("The thickness value must be at least 10mm!")

                End If

                TxTespisosul.Text = 10

            End If

            If (Not TxTespisonorte.Text = "" And Not TxTespisosul.Text = "" And Not TxTespisooeste.Text = "" And Not TxTespisoeste.Text = "" And Not TxTespisochao.Text = "" And Not TxTespisotecto.Text = "") Then medidas()

        End If

    End Sub

    ''' <summary>
    ''' Applies the same rules as the north face. Together with east, this face trims the width.
    ''' </summary>
    Private Sub TxTespisooeste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTespisooeste.Leave

        If (Val(TxTespisooeste.Text) <> 0) Then

            If (CDbl(TxTespisooeste.Text) < 10) Then

                If (language = "PT") Then

                    MsgBox("O valor da espessura deve ser no mínimo 10mm!")

                Else

                    MsgBox("The thickness value must be at least 10mm!")

                End If

                TxTespisooeste.Text = 10

            End If

            If (Not TxTespisonorte.Text = "" And Not TxTespisosul.Text = "" And Not TxTespisooeste.Text = "" And Not TxTespisoeste.Text = "" And Not TxTespisochao.Text = "" And Not TxTespisotecto.Text = "") Then medidas()

        End If

    End Sub

    ''' <summary>
    ''' Applies the same rules as the north face. Together with west, this face trims the width.
    ''' </summary>
    Private Sub TxTespisoeste_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTespisoeste.Leave

        If (Val(TxTespisoeste.Text) <> 0) Then

            If (CDbl(TxTespisoeste.Text) < 10) Then

                If (language = "PT") Then

                    MsgBox("O valor da espessura deve ser no mínimo 10mm!")

                Else

                    MsgBox("The thickness value must be at least 10mm!")

                End If

                TxTespisoeste.Text = 10

            End If

            If (Not TxTespisonorte.Text = "" And Not TxTespisosul.Text = "" And Not TxTespisooeste.Text = "" And Not TxTespisoeste.Text = "" And Not TxTespisochao.Text = "" And Not TxTespisotecto.Text = "") Then medidas()

        End If

    End Sub

    ''' <summary>
    ''' Applies the same rules as the north face. Together with the floor, this face trims the
    ''' height.
    ''' </summary>
    Private Sub TxTespisotecto_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTespisotecto.Leave

        If (Val(TxTespisotecto.Text) <> 0) Then

            If (CDbl(TxTespisotecto.Text) < 10) Then

                If (language = "PT") Then

                    MsgBox("O valor da espessura deve ser no mínimo 10mm!")

                Else

                    MsgBox("The thickness value must be at least 10mm!")

                End If

                TxTespisotecto.Text = 10

            End If

            If (Not TxTespisonorte.Text = "" And Not TxTespisosul.Text = "" And Not TxTespisooeste.Text = "" And Not TxTespisoeste.Text = "" And Not TxTespisochao.Text = "" And Not TxTespisotecto.Text = "") Then medidas()

        End If

    End Sub

    ''' <summary>
    ''' Applies the same rules as the north face. Together with the ceiling, this face trims the
    ''' height.
    ''' </summary>
    Private Sub TxTespisochao_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTespisochao.Leave

        If (Val(TxTespisochao.Text) <> 0) Then

            If (CDbl(TxTespisochao.Text) < 10) Then

                If (language = "PT") Then

                    MsgBox("O valor da espessura deve ser no mínimo 10mm!")

                Else

                    MsgBox("The thickness value must be at least 10mm!")

                End If

                TxTespisochao.Text = 10

            End If

            If (Not TxTespisonorte.Text = "" And Not TxTespisosul.Text = "" And Not TxTespisooeste.Text = "" And Not TxTespisoeste.Text = "" And Not TxTespisochao.Text = "" And Not TxTespisotecto.Text = "") Then medidas()

        End If

    End Sub

    Private Sub TxTespiso_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTespiso.KeyPress
        ' Accepts only digits and backspace. Unlike the motor hours box, no separator is allowed,
        ' so the uniform thickness is typed in whole millimetres.
        If Not Char.IsNumber(e.KeyChar) And Not e.KeyChar = vbBack Then e.Handled = True
    End Sub

    Private Sub TxTmaquinas_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxTmaquinas.TextChanged
    End Sub

#End Region

#End Region

End Class
