' Sets up this form's inputs and keeps them consistent while the user edits them. On load it fixes
' the decimal separator, fills default temperatures and the factor, and binds cbDT1 to the dtm
' column that carrega_dtm reads from an Access database. It then checks one radio button in each
' group, so the CheckedChanged handlers below write their own defaults (renewals, insulation
' thickness and factor, humidity) and set the shared TipoSala and QS values. Each option handler
' paints its own button DarkRed and its siblings Black, and shows or hides the panels that belong
' to that choice. KeyPress handlers refuse unwanted characters as they are typed, and two Leave
' handlers then check the finished value, painting the box Silver and pulling focus back when it
' fails.
Partial Public Class Climas1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Used by the Leave handlers, which call its valida_numeric before the text is converted with
    ''' CDbl.
    ''' </summary>
    Private validar As New Validar


    ''' <summary>
    ''' The order of steps matters: boxes typed directly come first, then radio buttons are checked,
    ''' and each Checked = True that actually changes a button raises its handler, which can
    ''' overwrite boxes written earlier. For example, txtfactor gets 16 here, and checking OpBisoPU
    ''' writes 16 to it again, together with 80 in TxTespiso.
    ''' </summary>
    Private Sub Climas11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Hidden while this form is in use; nothing in this file makes it visible again.
        Main.LínguaToolStripMenuItem.Visible = False

        'Verificar qual o separador decimal
        separator = DecimalSeparator()


        ' Integer literals assigned to Text rely on implicit conversion to String, so the boxes
        ' show 12, 35, 24 and 24.
        TxTtempint.Text = 12

        TxTtempext.Text = 35

        tbTempFuncComp.Text = 24

        tbFuncMotores.Text = 24

        ' Runs before the radio defaults; it reads the database file named by path2 and fills
        ' cbDT1.
        carrega_dtm()

        txtfactor.Text = 16

        Opbcorredor.Checked = True

        maqkw.Checked = True

        bHumidadeSim.Checked = True

        OpBtempconst.Checked = True

        BtNespisosim.Checked = True

        RadioButton5.Checked = True

        OpB20.Checked = True

        ' Replaces the value just taken from DecimalSeparator(). Format(1, "Fixed") gives one with
        ' two decimals in the current culture, such as "1,00" or "1.00", and character 2 of that
        ' text is the separator the KeyPress filters compare against.
        separator = Mid(Format(1, "Fixed"), 2, 1)

        OpBisoPU.Checked = True

        bHumidadeNao.Checked = True

        bMedicoesInt.Checked = True


    End Sub

    ''' <summary>
    ''' Each room-type handler writes a fixed count into TxTrenovaçoes and locks the box: corredor
    ''' 4, antecamara 2, cais 8, salasem 6, salacom 1. OpBoutros is the exception; it unlocks the
    ''' box and starts it at 0.
    ''' </summary>
    Private Sub Opbcorredor_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Opbcorredor.CheckedChanged

        TxTrenovaçoes.Enabled = False

        Opbcorredor.ForeColor = Color.DarkRed
        OpBantecamara.ForeColor = Color.Black
        OpBcais.ForeColor = Color.Black
        OpBsalasem.ForeColor = Color.Black
        OpBsalacom.ForeColor = Color.Black
        OpBoutros.ForeColor = Color.Black

        ' TipoSala stores the button's caption rather than an index, so editing the caption
        ' changes the stored value.
        TipoSala = Opbcorredor.Text

        ' The box is disabled just above, so the user cannot edit this count while this room type
        ' is chosen.
        TxTrenovaçoes.Text = 4
    End Sub

    Private Sub OpBantecamara_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpBantecamara.CheckedChanged

        TxTrenovaçoes.Enabled = False

        Opbcorredor.ForeColor = Color.Black
        OpBantecamara.ForeColor = Color.DarkRed
        OpBcais.ForeColor = Color.Black
        OpBsalasem.ForeColor = Color.Black
        OpBsalacom.ForeColor = Color.Black
        OpBoutros.ForeColor = Color.Black

        TipoSala = OpBantecamara.Text

        TxTrenovaçoes.Text = 2
    End Sub

    Private Sub OpBcais_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpBcais.CheckedChanged
        TxTrenovaçoes.Enabled = False

        Opbcorredor.ForeColor = Color.Black
        OpBantecamara.ForeColor = Color.Black
        OpBcais.ForeColor = Color.DarkRed
        OpBsalasem.ForeColor = Color.Black
        OpBsalacom.ForeColor = Color.Black
        OpBoutros.ForeColor = Color.Black


        TipoSala = OpBcais.Text

        TxTrenovaçoes.Text = 8
    End Sub

    Private Sub OpBoutros_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpBoutros.CheckedChanged

        ' This is the only room type that leaves TxTrenovaçoes editable; its KeyPress filter then
        ' admits digits and backspace only.
        TxTrenovaçoes.Enabled = True

        Opbcorredor.ForeColor = Color.Black
        OpBantecamara.ForeColor = Color.Black
        OpBcais.ForeColor = Color.Black
        OpBsalasem.ForeColor = Color.Black
        OpBsalacom.ForeColor = Color.Black
        OpBoutros.ForeColor = Color.DarkRed


        TipoSala = OpBoutros.Text

        TxTrenovaçoes.Text = 0
    End Sub

    Private Sub OpBsalacom_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpBsalacom.CheckedChanged

        TxTrenovaçoes.Enabled = False

        Opbcorredor.ForeColor = Color.Black
        OpBantecamara.ForeColor = Color.Black
        OpBcais.ForeColor = Color.Black
        OpBsalasem.ForeColor = Color.Black
        OpBsalacom.ForeColor = Color.DarkRed
        OpBoutros.ForeColor = Color.Black

        TipoSala = OpBsalacom.Text

        TxTrenovaçoes.Text = 1
    End Sub


    Private Sub OpBsalasem_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpBsalasem.CheckedChanged

        TxTrenovaçoes.Enabled = False

        Opbcorredor.ForeColor = Color.Black
        OpBantecamara.ForeColor = Color.Black
        OpBcais.ForeColor = Color.Black
        OpBsalasem.ForeColor = Color.DarkRed
        OpBsalacom.ForeColor = Color.Black
        OpBoutros.ForeColor = Color.Black

        TipoSala = OpBsalasem.Text

        TxTrenovaçoes.Text = 6
    End Sub


    ''' <summary>
    ''' Swaps which of the two temperature panels is visible; OpBtempvar does the reverse.
    ''' </summary>
    Private Sub OpBtempconst_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpBtempconst.CheckedChanged
        Paineltempconst.Visible = True
        Paineltempvar.Visible = False

        OpBtempconst.ForeColor = Color.DarkRed
        OpBtempvar.ForeColor = Color.Black
    End Sub

    Private Sub OpBtempvar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpBtempvar.CheckedChanged
        Paineltempconst.Visible = False
        Paineltempvar.Visible = True

        OpBtempconst.ForeColor = Color.Black
        OpBtempvar.ForeColor = Color.DarkRed
    End Sub

    ''' <summary>
    ''' Only the unit label changes; a power already typed is not converted between cv and kW.
    ''' </summary>
    Private Sub maqcv_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maqcv.CheckedChanged
        maqcv.ForeColor = Color.DarkRed
        maqkw.ForeColor = Color.Black

        Label6.Text = "cv"

    End Sub


    Private Sub maqkw_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maqkw.CheckedChanged
        maqcv.ForeColor = Color.Black
        maqkw.ForeColor = Color.DarkRed

        Label6.Text = "kW"

    End Sub


    ''' <summary>
    ''' Each insulation choice writes a thickness into TxTespiso and a factor into txtfactor:
    ''' OpBisoPU gives 80 and 16, OpBisoPE 80 and 28, OpBisoco 80 and 32, OpBisosi 0 and 1.42.
    ''' </summary>
    Private Sub OpBisoPU_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpBisoPU.CheckedChanged
        OpBisoPU.ForeColor = Color.DarkRed
        TxTespiso.Text = 80
        txtfactor.Text = 16

        OpBisoPE.ForeColor = Color.Black
        OpBisoco.ForeColor = Color.Black
        OpBisosi.ForeColor = Color.Black
        Painelisoconst.Visible = True

        ' None of the four insulation handlers shows Painelisovar; each of them sets it hidden.
        Painelisovar.Visible = False

        GroupBox3cl1.Visible = True
    End Sub

    Private Sub OpBisoPE_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpBisoPE.CheckedChanged
        OpBisoPU.ForeColor = Color.Black
        OpBisoPE.ForeColor = Color.DarkRed

        TxTespiso.Text = 80
        txtfactor.Text = 28

        OpBisoco.ForeColor = Color.Black
        OpBisosi.ForeColor = Color.Black

        Painelisoconst.Visible = True

        Painelisovar.Visible = False

        GroupBox3cl1.Visible = True
    End Sub

    Private Sub OpBisoco_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpBisoco.CheckedChanged
        OpBisoPU.ForeColor = Color.Black
        OpBisoPE.ForeColor = Color.Black
        OpBisoco.ForeColor = Color.DarkRed

        TxTespiso.Text = 80
        txtfactor.Text = 32

        OpBisosi.ForeColor = Color.Black

        Painelisoconst.Visible = True

        Painelisovar.Visible = False

        GroupBox3cl1.Visible = True
    End Sub

    Private Sub OpBisosi_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpBisosi.CheckedChanged
        OpBisoPU.ForeColor = Color.Black
        OpBisoPE.ForeColor = Color.Black
        OpBisoco.ForeColor = Color.Black
        OpBisosi.ForeColor = Color.DarkRed

        TxTespiso.Text = 0
        ' The Double 1.42 becomes text in the current culture, so it shows as 1,42 where the comma
        ' is the decimal separator.
        txtfactor.Text = 1.42

        ' With OpBisosi, both insulation panels and GroupBox3cl1 are hidden and the thickness is
        ' 0. Choosing any other insulation option shows Painelisoconst and GroupBox3cl1 again.
        Painelisoconst.Visible = False

        Painelisovar.Visible = False

        GroupBox3cl1.Visible = False
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        RadioButton6.ForeColor = Color.DarkRed
        RadioButton5.ForeColor = Color.Black

        ' Like TipoSala, QS holds the chosen button's caption text.
        QS = RadioButton6.Text
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        RadioButton6.ForeColor = Color.Black
        RadioButton5.ForeColor = Color.DarkRed

        QS = RadioButton5.Text
    End Sub

    ''' <summary>
    ''' The OpB13, OpB20, OpB30 and OpB35 handlers only recolour the buttons; they store no value.
    ''' </summary>
    Private Sub OpB13_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpB13.CheckedChanged

        OpB13.ForeColor = Color.DarkRed
        OpB20.ForeColor = Color.Black
        OpB30.ForeColor = Color.Black
        OpB35.ForeColor = Color.Black

    End Sub

    Private Sub OpB20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpB20.CheckedChanged

        OpB13.ForeColor = Color.Black
        OpB20.ForeColor = Color.DarkRed
        OpB30.ForeColor = Color.Black
        OpB35.ForeColor = Color.Black

    End Sub

    Private Sub OpB30_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpB30.CheckedChanged

        OpB13.ForeColor = Color.Black
        OpB20.ForeColor = Color.Black
        OpB30.ForeColor = Color.DarkRed
        OpB35.ForeColor = Color.Black

    End Sub

    Private Sub OpB35_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles OpB35.CheckedChanged

        OpB13.ForeColor = Color.Black
        OpB20.ForeColor = Color.Black
        OpB30.ForeColor = Color.Black
        OpB35.ForeColor = Color.DarkRed

    End Sub

    Private Sub bHumidadeSim_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bHumidadeSim.CheckedChanged

        bHumidadeSim.ForeColor = Color.DarkRed
        bHumidadeNao.ForeColor = Color.Black

        tbHumidade.Visible = True
        Label8.Visible = True
        ' Humidity starts at 40 when the box is shown, and bHumidadeNao sets 100 while it hides
        ' the box.
        tbHumidade.Text = 40

    End Sub

    Private Sub bHumidadeNao_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles bHumidadeNao.CheckedChanged

        bHumidadeSim.ForeColor = Color.Black
        bHumidadeNao.ForeColor = Color.DarkRed

        tbHumidade.Visible = False
        Label8.Visible = False
        tbHumidade.Text = 100

    End Sub



    ''' <summary>
    ''' This function has no declared type, so it returns Object, and it returns True on every path
    ''' that completes. Its result therefore carries no information; a failure surfaces as an
    ''' exception from Fill instead.
    ''' </summary>
    Public Function carrega_dtm()

        ' MyConnection and path2 are fields declared outside this file; the Jet 4.0 provider opens
        ' an Access database file.
        MyConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path2 & ";Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")
        Dim MyDataAdapter = New OleDb.OleDbDataAdapter("select dtm from tDTK dtm", MyConnection)
        ' Renames the filled table to Excel; the code below still reaches it as Tables(0), so that
        ' name is not needed here.
        MyDataAdapter.TableMappings.Add("Table", "Excel")
        DS_dtm = New DataSet
        ' Fill opens a closed connection itself and closes it again when it is done, so no
        ' explicit Open is needed.
        MyDataAdapter.Fill(DS_dtm)
        MyConnection.Close()

        ' Display and value both use the first column, dtm, so SelectedValue matches the shown
        ' text.
        cbDT1.DataSource = DS_dtm.Tables(0)
        cbDT1.DisplayMember = DS_dtm.Tables(0).Columns(0).ColumnName
        cbDT1.ValueMember = DS_dtm.Tables(0).Columns(0).ColumnName

        cbDT1.Text = "10"


        Return True

    End Function

    ''' <summary>
    ''' decimal_separator(e) runs first, so the test below sees e as it stands after that call. A
    ''' key is dropped by setting Handled when it is not a digit, backspace or separator. Unlike the
    ''' dimension boxes below, this box does not limit how many separators can be typed.
    ''' Char.IsNumber also passes non-ASCII numerals such as ½.
    ''' </summary>
    Private Sub TxTmaquinas_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTmaquinas.KeyPress
        decimal_separator(e)
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator Then
            'ignora se não for dígito
            e.Handled = True
        End If
    End Sub

    Private Sub TxTtempint_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTtempint.KeyPress
        decimal_separator(e)

        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator Then
            'ignora se não for dígito
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Whole numbers only: no separator is admitted and decimal_separator is not called, so only
    ''' digits and backspace get through.
    ''' </summary>
    Private Sub TxTpessoas_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTpessoas.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
            'ignora se não for dígito
            e.Handled = True
        End If
    End Sub

    Private Sub TxTtempext_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTtempext.KeyPress
        decimal_separator(e)

        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator Then
            'ignora se não for dígito
            e.Handled = True
        End If
    End Sub

    Private Sub TxTfacts_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTfacts.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
            'ignora se não for dígito
            e.Handled = True
        End If
    End Sub

    Private Sub TxTtempo_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
            'ignora se não for dígito
            e.Handled = True
        End If
    End Sub


    Private Sub TxTrenovaçoes_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTrenovaçoes.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
            'ignora se não for dígito
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Allows at most one separator and never as the first character. An empty box takes only
    ''' digits or backspace; otherwise a separator is refused once the text already holds one. For
    ''' example, "2" then "," gives "2,", but a second "," is refused. The check looks at the whole
    ''' text, not at the caret position.
    ''' </summary>
    Private Sub txtComprimento_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtComprimento.KeyPress
        decimal_separator(e)

        If txtComprimento.Text = "" Then
            If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
                'ignora se não for dígito
                e.Handled = True
            End If
        Else
            ' The test does not use a, so every pass gives the same answer as the first. An empty
            ' box never reaches this loop, because the first branch handles it.
            For a = 0 To txtComprimento.Text.Length - 1
                If txtComprimento.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
                        'ignora se não for dígito
                        e.Handled = True
                    End If
                Else
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator Then
                        'ignora se não for dígito
                        e.Handled = True
                    End If
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Same one-separator rule as txtComprimento, applied to txtLargura.
    ''' </summary>
    Private Sub txtLargura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtLargura.KeyPress
        decimal_separator(e)

        If txtLargura.Text = "" Then
            If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
                'ignora se não for dígito
                e.Handled = True
            End If
        Else
            For a = 0 To txtLargura.Text.Length - 1
                If txtLargura.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
                        'ignora se não for dígito
                        e.Handled = True
                    End If
                Else
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator Then
                        'ignora se não for dígito
                        e.Handled = True
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same one-separator rule as txtComprimento, applied to txtAltura.
    ''' </summary>
    Private Sub txtAltura_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtAltura.KeyPress
        decimal_separator(e)
        If txtAltura.Text = "" Then

            If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
                'ignora se não for dígito
                e.Handled = True
            End If
        Else
            For a = 0 To txtAltura.Text.Length - 1
                If txtAltura.Text.Contains(separator) Then
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
                        'ignora se não for dígito
                        e.Handled = True
                    End If
                Else
                    If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) And e.KeyChar <> separator Then
                        'ignora se não for dígito
                        e.Handled = True
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' This box and the five TxTespiso boxes after it take whole numbers only: digits and
    ''' backspace.
    ''' </summary>
    Private Sub TxTespisonorte_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTespisonorte.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
            'ignora se não for dígito
            e.Handled = True
        End If
    End Sub

    Private Sub TxTespisosul_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTespisosul.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
            'ignora se não for dígito
            e.Handled = True
        End If
    End Sub

    Private Sub TxTespisoeste_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTespisoeste.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
            'ignora se não for dígito
            e.Handled = True
        End If
    End Sub

    Private Sub TxTespisooeste_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTespisooeste.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
            'ignora se não for dígito
            e.Handled = True
        End If
    End Sub

    Private Sub TxTespisotecto_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTespisotecto.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
            'ignora se não for dígito
            e.Handled = True
        End If
    End Sub

    Private Sub TxTespisochao_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxTespisochao.KeyPress
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> ChrW(Keys.Back) Then
            'ignora se não for dígito
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Checks the power when the box loses focus. Empty text shows a message, turns the box Silver
    ''' and refocuses it. Text that valida_numeric rejects is cleared with no message. A negative
    ''' number keeps its text but shows a message. Only a numeric value of 0 or more restores
    ''' GhostWhite. For example, "-3" stays and is reported, while "abc" is cleared silently.
    ''' </summary>
    Private Sub TxTmaquinas_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTmaquinas.Leave
        If TxTmaquinas.Text <> "" Then
            If validar.valida_numeric(TxTmaquinas.Text) = True Then
                If CDbl(TxTmaquinas.Text) < 0 Then
                    TxTmaquinas.BackColor = Color.Silver
                    ' Calling Focus inside Leave sends the user back to this box after an invalid
                    ' entry.
                    TxTmaquinas.Focus()
                    ' Main.language picks the message text: "PT" gives Portuguese, and any other
                    ' value gives English.
                    If Main.language = "PT" Then
                        MsgBox("A da potência das máquinas não pode ser inferior a 0!")
                    Else
                        MsgBox("The power of the machines can not be less than 0!")
                    End If

                Else
                    TxTmaquinas.BackColor = Color.GhostWhite
                End If
            Else
                TxTmaquinas.BackColor = Color.Silver
                TxTmaquinas.Focus()
                TxTmaquinas.Clear()
            End If
        Else
            If Main.language = "PT" Then
                MsgBox("É necessário introduzir o valor da potência das máquinas!")
            Else
                MsgBox("It is necessary to enter the value of the power of the machines!")
            End If
            TxTmaquinas.BackColor = Color.Silver
            TxTmaquinas.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Accepts a numeric value from 0 to 100 inclusive. A value below 0 or above 100 clears the
    ''' text, turns the box Silver, refocuses it and shows a message, while 0 itself passes to
    ''' GhostWhite. For example, "150" is cleared with the exceed-100 message, and "100" passes.
    ''' </summary>
    Private Sub TxTfacts_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxTfacts.Leave
        If TxTfacts.Text <> "" Then
            If validar.valida_numeric(TxTfacts.Text) = True Then
                If CDbl(TxTfacts.Text) < 0 Then
                    TxTfacts.BackColor = Color.Silver
                    TxTfacts.Focus()
                    ' The text is cleared before the message, so the next Leave finds the box
                    ' empty and takes the empty-value branch with its own message.
                    TxTfacts.Text = ""
                    If Main.language = "PT" Then
                        MsgBox("O valor deve ser superior a 0%!")

                    Else
                        MsgBox("Value must be greater than 0%!")

                    End If
                ElseIf CDbl(TxTfacts.Text) > 100 Then
                    TxTfacts.BackColor = Color.Silver
                    TxTfacts.Focus()
                    TxTfacts.Text = ""
                    If Main.language = "PT" Then
                        MsgBox("O valor não pode ultrapassar 100%!")

                    Else
                        MsgBox("The value can not exceed 100%!")

                    End If
                Else
                    TxTfacts.BackColor = Color.GhostWhite
                End If
            Else
                ' Non-numeric text is cleared with no message, unlike the range failures above.
                TxTfacts.BackColor = Color.Silver
                TxTfacts.Focus()
                TxTfacts.Clear()
            End If
        Else
            If Main.language = "PT" Then
                MsgBox("É necessário introduzir o valor de simultaneidade!")
            Else
                MsgBox("You must enter the value of simultaneity!")
            End If
            TxTfacts.BackColor = Color.Silver
            TxTfacts.Focus()
        End If
    End Sub

End Class
