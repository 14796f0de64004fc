' Collects and checks the first page of the climate inputs: indoor temperature, insulation
' thickness (one value or one per surface), outside temperature (one value or one per surface) and
' the rough length, width and height. The option and text-change handlers turn the chosen
' insulation material into `factor` and the thicknesses into the six wall coefficients kn, ks, ko,
' ke, kt and kc. These are form-level values that later steps read. `BtNform2_Click` checks the
' entries in a fixed order and stops at the first missing group. Only when every check passes does
' it hide this form and show `Climas2` inside `Main`. Messages follow `Main.language`: "PT" gives
' Portuguese, and any other value gives English.
Partial Public Class Climas1
    Inherits System.Windows.Forms.Form

    Private Sub BtNform2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtNform2cl1.Click
        ' Checks run from the outside in: indoor temperature, then insulation, then outside
        ' temperature, then rough measures, then numeric content. Each failure reports only the
        ' first gap it finds, turns that box silver and focuses it, so the user fixes one field
        ' per click.
        If TxTtempint.Text <> "" Then '  se não estiver vazio
            '/                                       Painel paredes                         /
            If (BtNespisosim.Checked And TxTespiso.Text <> "") Or (BtNespisonao.Checked And (TxTespisonorte.Text <> "" And TxTespisosul.Text <> "" And TxTespisooeste.Text <> "" And TxTespisoeste.Text <> "" And TxTespisotecto.Text <> "" And TxTespisochao.Text <> "")) Then   ' Para definir o isolamento das paredes
                ' `And` binds tighter than `Or` in VB, so this reads as (constant temperature with
                ' the outside value filled in) or (per-surface temperatures with all six values
                ' filled in).
                If OpBtempconst.Checked And TxTtempext.Text <> "" Or OpBtempvar.Checked And (TxTtempnorte.Text <> "" And TxTtempsul.Text <> "" And TxTtempeste.Text <> "" And TxTtempoeste.Text <> "" And TxTtemptecto.Text <> "" And TxTtempchao.Text <> "") Then '  para definir a temperatura exterior
                    If txtComprimento.Text <> "" And txtAltura.Text <> "" And txtLargura.Text <> "" Then '  se as medidas estiverem preenchidas inicia

                        ' The fields are only checked for non-empty text above, so this is where
                        ' text like "abc" is rejected before moving on to `Climas2`.
                        If validar.valida_numeric(txtAltura.Text) = True And validar.valida_numeric(txtComprimento.Text) = True And validar.valida_numeric(txtLargura.Text) = True Then
                            ' `Climas1` is hidden, not closed, so its fields and the coefficients
                            ' worked out from them remain available while `Climas2` is shown as
                            ' another child of `Main`.
                            Me.Hide()
                            With Climas2
                                .MdiParent = Main
                                .Show()
                                .Visible = True
                            End With
                        Else
                            If Main.language = "PT" Then
                                MsgBox("Medidas do Tosco devem ser valores numéricos!")
                            Else
                                MsgBox("Rough measures should be numerical values!")
                            End If

                        End If
                        ' These checks also run after a successful hand-off, but then every field
                        ' is numeric and nothing is cleared. After a failure, each non-numeric
                        ' measure is emptied, so the next click reports it as missing.
                        If validar.valida_numeric(txtAltura.Text) = False Then
                            txtAltura.Text = ""
                        End If
                        If validar.valida_numeric(txtLargura.Text) = False Then
                            txtLargura.Text = ""
                        End If
                        If validar.valida_numeric(txtComprimento.Text) = False Then
                            txtComprimento.Text = ""
                        End If


                    Else
                        '/                                       Painel medidas tosco (comprimento,largura,altura)                      /
                        ' medidas do tosco                           
                        If Main.language = "PT" Then
                            MsgBox("São necessárias todas as medidas do tosco!")
                        Else
                            MsgBox("All the measures of the rough are necessary!")
                        End If

                        ' Only the first empty measure is marked, in the order length, width,
                        ' height. A silver box is not reset here, so it keeps that colour after it
                        ' is filled in.
                        If txtComprimento.Text = "" Then
                            txtComprimento.Focus()
                            txtComprimento.BackColor = Color.Silver
                        ElseIf txtLargura.Text = "" Then
                            txtLargura.Focus()
                            txtLargura.BackColor = Color.Silver
                        ElseIf txtAltura.Text = "" Then
                            txtAltura.Focus()
                            txtAltura.BackColor = Color.Silver
                        End If

                    End If
                Else

                    ' With a constant temperature selected, the missing value can only be the
                    ' single outside box.
                    If OpBtempconst.Checked Then
                        If Main.language = "PT" Then
                            MsgBox("Falta a temperatura exterior!")
                        Else
                            MsgBox("The outside temperature is missing!")
                        End If
                        TxTtempext.BackColor = Color.Silver
                        TxTtempext.Focus()
                    End If
                    ' Per-surface gaps are reported only while `temp_var` is False. If it is True,
                    ' no message is shown for a missing per-surface temperature and the click does
                    ' nothing visible.
                    If Not temp_var Then
                        If OpBtempvar.Checked Then
                            If TxTtempnorte.Text = "" Then
                                If Main.language = "PT" Then
                                    MsgBox("Falta a temperatura interior norte!")
                                Else
                                    MsgBox("Lack of indoor north temperature!")
                                End If


                                TxTtempnorte.BackColor = Color.Silver
                                TxTtempnorte.Focus()
                            ElseIf TxTtempsul.Text = "" Then
                                If Main.language = "PT" Then
                                    MsgBox("Falta a temperatura interior sul!")
                                Else
                                    MsgBox("Lack of indoor south temperature!")
                                End If
                                TxTtempsul.BackColor = Color.Silver
                                TxTtempsul.Focus()
                            ElseIf TxTtempoeste.Text = "" Then
                                If Main.language = "PT" Then
                                    MsgBox("Falta a temperatura interior oeste!")
                                Else
                                    MsgBox("Lack of indoor west temperature!")
                                End If
                                TxTtempoeste.BackColor = Color.Silver
                                TxTtempoeste.Focus()
                            ElseIf TxTtempeste.Text = "" Then
                                If Main.language = "PT" Then
                                    MsgBox("Falta a temperatura interior este!")
                                Else
                                    MsgBox("Lack of indoor east temperature!")
                                End If
                                TxTtempeste.BackColor = Color.Silver
                                TxTtempeste.Focus()
                            ElseIf TxTtemptecto.Text = "" Then
                                If Main.language = "PT" Then
                                    MsgBox("Falta a temperatura interior tecto!")
                                Else
                                    MsgBox("Lack of indoor ceiling temperature!")
                                End If
                                TxTtemptecto.BackColor = Color.Silver
                                TxTtemptecto.Focus()
                            ElseIf TxTtempchao.Text = "" Then
                                If Main.language = "PT" Then
                                    MsgBox("Falta a temperatura interior chão!")
                                Else
                                    MsgBox("Lack of indoor floor temperature!")
                                End If
                                TxTtempchao.BackColor = Color.Silver
                                TxTtempchao.Focus()
                            End If
                        End If

                    End If
                End If
            Else
                ' With one thickness, its field is the one reported. Otherwise only the first
                ' empty per-wall thickness is reported.
                If BtNespisosim.Checked Then
                    ' With single thickness chosen, the single box is the one reported even if the
                    ' per-surface boxes are also empty.
                    If Main.language = "PT" Then
                        MsgBox("Falta a espessura!")
                    Else
                        MsgBox("Lack of thickness insulation!")
                    End If
                    TxTespiso.BackColor = Color.Silver
                    TxTespiso.Focus()
                ElseIf TxTespisonorte.Text = "" Then
                    If Main.language = "PT" Then
                        MsgBox("Falta a espessura norte!")
                    Else
                        MsgBox("Lack of north thickness insulation!")
                    End If
                    TxTespisonorte.BackColor = Color.Silver
                    TxTespisonorte.Focus()
                ElseIf TxTespisosul.Text = "" Then
                    If Main.language = "PT" Then
                        MsgBox("Falta a espessura sul!")
                    Else
                        MsgBox("Lack of south thickness insulation!")
                    End If
                    TxTespisosul.BackColor = Color.Silver
                    TxTespisosul.Focus()
                ElseIf TxTespisooeste.Text = "" Then
                    If Main.language = "PT" Then
                        MsgBox("Falta a espessura oeste!")
                    Else
                        MsgBox("Lack of west thickness insulation!")
                    End If
                    TxTespisooeste.BackColor = Color.Silver
                    TxTespisooeste.Focus()
                ElseIf TxTespisoeste.Text = "" Then
                    If Main.language = "PT" Then
                        MsgBox("Falta a espessura este!")
                    Else
                        MsgBox("Lack of east thickness insulation!")
                    End If
                    TxTespisoeste.BackColor = Color.Silver
                    TxTespisoeste.Focus()
                ElseIf TxTespisotecto.Text = "" Then
                    If Main.language = "PT" Then
                        MsgBox("Falta a espessura tecto!")
                    Else
                        MsgBox("Lack of ceiling thickness insulation!")
                    End If
                    TxTespisotecto.BackColor = Color.Silver
                    TxTespisotecto.Focus()
                ElseIf TxTespisochao.Text = "" Then
                    If Main.language = "PT" Then
                        MsgBox("Falta a espessura chão!")
                    Else
                        MsgBox("Lack of floor thickness insulation!")
                    End If
                    TxTespisochao.BackColor = Color.Silver
                    TxTespisochao.Focus()
                End If

            End If
        Else
            ' With no indoor temperature, none of the later checks run.
            If Main.language = "PT" Then
                MsgBox("Falta a temperatura interior!")
            Else
                MsgBox("The indoor temperature is missing!")
            End If
            TxTtempint.BackColor = Color.Silver
            TxTtempint.Focus()
        End If
    End Sub

    Private Sub bVoltar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bVoltarcl1.Click
        ' Closing this form and showing `MenuInicial` as a child of `Main` returns to the start
        ' menu. The language menu item is shown again here, so the language can be changed from
        ' the start menu.
        Me.Close()
        With MenuInicial
            .MdiParent = Main
            .Show()
            .Visible = True
        End With
        Main.LínguaToolStripMenuItem.Visible = True
    End Sub

    '*************************************************************************
    '                VARIAÇÕES
    Private Sub OpBisoco_Click(ByVal Value As Integer)

        ' Each insulation-material handler makes the same panel settings and differs only in
        ' `factor` (32, 24 or 16). Setting `BtNespisosim.Checked` can fire its `CheckedChanged`
        ' handler, which puts 80 into the single-thickness box.
        BtNespisosim.Enabled = True
        BtNespisonao.Enabled = True

        Painelisoconst.Visible = True
        Painelisovar.Visible = False

        BtNespisosim.Checked = True

        ' `factor` is the numerator in every thickness-to-coefficient division below, so it must
        ' be set before a thickness is typed. Otherwise coefficients already worked out keep the
        ' old factor.
        factor = 32
    End Sub

    Private Sub OpBisoPE_Click(ByVal Value As Integer)

        BtNespisosim.Enabled = True
        BtNespisonao.Enabled = True

        Painelisoconst.Visible = True
        Painelisovar.Visible = False

        BtNespisosim.Checked = True

        factor = 24
    End Sub

    Private Sub OpBisoPU_Click(ByVal Value As Integer)

        BtNespisosim.Enabled = True
        BtNespisonao.Enabled = True

        Painelisoconst.Visible = True
        Painelisovar.Visible = False

        BtNespisosim.Checked = True

        factor = 16
    End Sub

    Private Sub OpBisosi_Click(ByVal Value As Integer)

        ' Both thickness options are unchecked before the panels are hidden. Unchecking raises
        ' their `CheckedChanged` handlers, which make `Painelisoconst` or `Painelisovar` visible
        ' again, so the hiding has to come last.
        If OpBisosi.Checked = True Then

            BtNespisosim.Enabled = False
            BtNespisonao.Enabled = False
            BtNespisosim.Checked = False
            BtNespisonao.Checked = False

            Painelisoconst.Visible = False
            Painelisovar.Visible = False

            ' With this option, all six coefficients are set to 1.2. That is the same value a
            ' per-surface handler gives for an empty or zero thickness.
            kn = 1.2
            ks = 1.2
            ko = 1.2
            ke = 1.2
            kc = 1.2
            kt = 1.2
        End If
    End Sub

    Private Sub OpBtempconst_Click(ByVal Value As Integer)


        ' The two temperature panels are swapped only when the option is now checked, so the
        ' matching radio losing its check does not undo the swap.
        If OpBtempconst.Checked Then

            Paineltempconst.Visible = True
            Paineltempvar.Visible = False
        End If
    End Sub


    Private Sub OpBtempvar_Click(ByVal Value As Integer)


        If OpBtempvar.Checked = True Then
            Paineltempconst.Visible = False
            Paineltempvar.Visible = True
        End If
    End Sub

    Private Sub TeTespisonorte_Change()

        ' `Val` reads the leading number after spaces and gives 0 for empty or non-numeric text.
        ' It reads only a period as the decimal point, so "12,5" becomes 12. Zero maps to the
        ' default 1.2. Otherwise the coefficient is `factor` divided by the thickness: with
        ' `factor` 32 and a thickness of 80, kn is 0.4.
        kn = Val(LTrim(TxTespisonorte.Text))
        If kn = 0 Then
            kn = 1.2
        Else
            kn = factor / kn
        End If
    End Sub

    Private Sub TxTaltura_Change()

        ' The measure is stored as a number for later use. Text that does not start with a digit
        ' stores 0, and the numeric check in `BtNform2_Click` is what rejects it.
        altura = Val(LTrim(txtAltura.Text))


    End Sub

    Private Sub TxTcomprimento_Change()

        comprimento = Val(LTrim(txtComprimento.Text))


    End Sub

    Private Sub TxTespiso_Change()

        ' An empty or zero thickness is replaced by `factor`/1.6, so the wall coefficient comes
        ' out as 1.6 whatever the material. For example, with `factor` 24 and a thickness of 80,
        ' every wall coefficient is 0.3.
        espiso = Val(LTrim(TxTespiso.Text))
        If espiso = 0 Then
            espiso = factor / 1.6
        End If

        kn = factor / espiso
        ks = kn
        ke = kn
        ko = kn
        ' The floor coefficient is fixed at 1 in single-thickness mode, while the north, south,
        ' east, west and ceiling coefficients share the same value.
        kc = 1
        kt = kn

    End Sub

    Private Sub TxTespisochao_Change()


        ' Whatever is typed, kc ends at 1, the same floor value the single-thickness handler uses.
        kc = Val(LTrim(TxTespisochao.Text))
        If kc = 0 Then
            kc = 1
        End If
        kc = 1
    End Sub

    Private Sub TxTespisoeste_Change()

        ' Same rule as the north wall: 0 or non-numeric text gives 1.2, and anything else gives
        ' `factor` divided by the thickness.
        ke = Val(LTrim(TxTespisoeste.Text))
        If ke = 0 Then
            ke = 1.2
        Else
            ke = factor / ke
        End If
    End Sub


    Private Sub TxTespisooeste_Change()

        ko = Val(LTrim(TxTespisooeste.Text))
        If ko = 0 Then
            ko = 1.2
        Else
            ko = factor / ko
        End If
    End Sub

    Private Sub TxTespisosul_Change()


        ks = Val(LTrim(TxTespisosul.Text))
        If ks = 0 Then
            ks = 1.2
        Else
            ks = factor / ks
        End If

    End Sub

    Private Sub TxTespisotecto_Change()

        kt = Val(LTrim(TxTespisotecto.Text))
        If kt = 0 Then
            kt = 1.2
        Else
            kt = factor / kt
        End If
    End Sub

    Private Sub BtNespisosim_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtNespisosim.CheckedChanged


        Painelisoconst.Visible = True
        Painelisovar.Visible = False

        Painelisoconst.Visible = True
        Painelisovar.Visible = False
        ' The integer 80 is converted to the text "80", which is the default single thickness.
        ' This handler also runs when the option is unchecked, so the box is reset to 80 in both
        ' cases.
        TxTespiso.Text = 80
        BtNespisosim.ForeColor = Color.DarkRed
        BtNespisonao.ForeColor = Color.Black
    End Sub

    Private Sub BtNespisonao_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtNespisonao.CheckedChanged


        ' Switching to per-surface thickness empties all six boxes. The check in `BtNform2_Click`
        ' then requires each one to be filled in again before continuing.
        Painelisoconst.Visible = False
        Painelisovar.Visible = True
        TxTespisonorte.Text = ""
        TxTespisosul.Text = ""
        TxTespisooeste.Text = ""
        TxTespisoeste.Text = ""
        TxTespisotecto.Text = ""
        TxTespisochao.Text = ""
        BtNespisosim.ForeColor = Color.Black
        BtNespisonao.ForeColor = Color.DarkRed
    End Sub

    Private Sub Climas1_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles Me.KeyPress
        ' Enter is swallowed and replaced by a Tab keystroke, so it moves focus to the next field
        ' instead of pressing a button. The form receives keys typed into its controls only when
        ' its `KeyPreview` property is on.
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If

    End Sub    '          KeyPress

    Private Sub decimal_separator(ByVal e As KeyPressEventArgs)
        ' When the decimal separator is a comma, a typed period is swapped for a comma. Any other
        ' key, and any key under a period-based separator, passes through unchanged.
        If separator = "," AndAlso e.KeyChar = "."c Then
            e.KeyChar = ","c
        End If
    End Sub


    Function DecimalSeparator() As String
        'Returns the decimal separator for the user's current implementation.

        Dim mySeparator As String

        ' `CStr` formats 0.5 with the current culture, giving "0.5" or "0,5". The second character
        ' is then that culture's decimal separator.
        mySeparator = Mid(CStr(0.5), 2, 1)

        Return mySeparator
    End Function

End Class
