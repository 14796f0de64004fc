''' <summary>
''' Lets the user pick a packaging material from a list, enter its specific heat and its share of
''' the product's total weight, and add a material that is not listed through a custom dialog. On
''' load, captions are taken from Main's label table in the current language, then
''' carrega_embalagens fills ds_Embalagens from the tEmbalagens table of Calcam.mdb and binds it to
''' cbProdEmbalado. Choosing an item copies its specific heat into tbCPEMB by row position, so the
''' combo's order must match the table's rows. The two buttons close the form, leaving 1 or 0 in
''' tbUsar. The Leave handlers check each field's range.
''' </summary>
Public Class Embalagem

    Private CalCam As New CalCam
    Dim ds_Embalagens As New DataSet
    ''' <summary>
    ''' This is a field initialiser, so the database path is fixed once per form instance from the
    ''' folder that AppPath returns.
    ''' </summary>
    Dim path As String = CalCam.AppPath() + "\Calcam.mdb"
    Private entrada As Boolean = False
    Dim validar As New Validar

    ''' <summary>
    ''' KeyPreview is set on load, so Enter pressed in any control is swallowed and sent on as Tab,
    ''' which moves focus to the next control.
    ''' </summary>
    Private Sub Embalagem_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    Private Sub Embalagem_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KeyPreview = True
        'BEGIN LABEL CHANGE
        Dim i, size1 As Integer
        ' Scans every row of Main's first table. A caption is set when the row's Label value
        ' matches a control name, and the text comes from the column named by Main.language. If no
        ' row matches, the control keeps its designer text.
        size1 = Main.DS_Main.Tables(0).Rows.Count
        For i = 0 To size1 - 1
            If (Main.DS_Main.Tables(0).Rows(i)("Label").ToString = "Embalagem") Then
                Me.Text = Main.DS_Main.Tables(0).Rows(i)(Main.language).ToString
            End If
            If (Main.DS_Main.Tables(0).Rows(i)("Label").ToString = "Label1dde") Then
                Label1dde.Text = Main.DS_Main.Tables(0).Rows(i)(Main.language).ToString
            End If
            If (Main.DS_Main.Tables(0).Rows(i)("Label").ToString = "Label2dde") Then
                Label2dde.Text = Main.DS_Main.Tables(0).Rows(i)(Main.language).ToString
            End If
            If (Main.DS_Main.Tables(0).Rows(i)("Label").ToString = "Label3dde") Then
                Label3dde.Text = Main.DS_Main.Tables(0).Rows(i)(Main.language).ToString
            End If
            If (Main.DS_Main.Tables(0).Rows(i)("Label").ToString = "Button1dde") Then
                Button1dde.Text = Main.DS_Main.Tables(0).Rows(i)(Main.language).ToString
            End If
            If (Main.DS_Main.Tables(0).Rows(i)("Label").ToString = "Button4dde") Then
                Button4dde.Text = Main.DS_Main.Tables(0).Rows(i)(Main.language).ToString
            End If
        Next
        'END LABEL CHANGE
        carrega_embalagens()
    End Sub

    ''' <summary>
    ''' The query picks the Portuguese or the English name column and keeps only rows not flagged
    ''' deleted. Column 0 is the name and column 1 is calor_especifico, which the selection handler
    ''' reads by index. The function returns True on every path that completes.
    ''' </summary>
    Public Function carrega_embalagens()
        Dim strSql As String

        Arranque.MyConnection = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path & ";Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")


        If (Main.language = "PT") Then
            strSql = "select embalagem, calor_especifico from tEmbalagens e where e.deleted = False"
        Else
            strSql = "select embalagem_EN, calor_especifico from tEmbalagens e where e.deleted = False"
        End If
        Dim myCommand As New OleDb.OleDbDataAdapter(strSql, Arranque.MyConnection)
        myCommand.TableMappings.Add("Table", "Excel")
        ' A new DataSet is created on each call, so reloading does not add rows to those filled
        ' before.
        ds_Embalagens = New DataSet
        myCommand.Fill(ds_Embalagens)

        Arranque.MyConnection.Close()

        Me.cbProdEmbalado.DataSource = ds_Embalagens.Tables(0)
        Me.cbProdEmbalado.DisplayMember = ds_Embalagens.Tables(0).Columns(0).ColumnName
        ' Display and value both use the name column, so the specific heat is not the combo's
        ' value and is looked up by position instead.
        Me.cbProdEmbalado.ValueMember = ds_Embalagens.Tables(0).Columns(0).ColumnName
        ' This is set only after binding, so the enabling block in the selection handler runs only
        ' for index changes raised while the DataSource is being assigned.
        entrada = True
        Return True
    End Function

    Private Sub cbProdEmbalado_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbProdEmbalado.SelectedIndexChanged
        ' Because the combo is bound to this table, SelectedIndex is also the row position. For
        ' example, index 2 reads calor_especifico from the third row.
        tbCPEMB.Text = ds_Embalagens.Tables(0).Rows(cbProdEmbalado.SelectedIndex).Item(1)
        If entrada = False Then
            tbPESPTP.Enabled = True
            tbCPEMB.Enabled = True
            Label2dde.Enabled = True
            Label3dde.Enabled = True
            Label2.Enabled = True
            Label13.Enabled = True
        End If

    End Sub

    Private Sub rbOutraEmbalagem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOutraEmbalagem.Click
        Dim outraEmbalagemForm As Embalagem_outra
        outraEmbalagemForm = New Embalagem_outra
        outraEmbalagemForm.ShowDialog()

        ' ShowDialog blocks until the custom dialog is hidden, so its fields are read only after
        ' the user finishes there. The list takes only its own entries, so a named packaging is
        ' added to the table it is bound to before it is chosen.
        If outraEmbalagemForm.tbOutraEmbalagem.Text <> "" Then ds_Embalagens.Tables(0).Rows.Add(outraEmbalagemForm.tbOutraEmbalagem.Text, validar.valor_numerico(outraEmbalagemForm.tbCPEMB.Text))
        cbProdEmbalado.Text = outraEmbalagemForm.tbOutraEmbalagem.Text
        tbCPEMB.Text = outraEmbalagemForm.tbCPEMB.Text
        outraEmbalagemForm.Close()
    End Sub

    Private Sub Button4dde_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4dde.Click
        ' Both values must be non-zero to accept. Otherwise specific heat is checked first, so
        ' when both are zero only tbCPEMB is reported, cleared and focused.
        If validar.valor_numerico(tbPESPTP.Text) <> 0 And validar.valor_numerico(tbCPEMB.Text) <> 0 Then
            tbUsar.Text = 1
            Me.Close()
        Else
            If validar.valor_numerico(tbCPEMB.Text) = 0 Then
                MsgBox("O calor específico deve ser superior a 0!", MsgBoxStyle.Information)
                tbCPEMB.Text = ""
                tbCPEMB.Focus()
            Else
                If validar.valor_numerico(tbPESPTP.Text) = 0 Then
                    MsgBox("A percentagem da embalagem no peso total do produto deve ser superior a 0!", MsgBoxStyle.Information)
                    tbPESPTP.Text = ""
                    tbPESPTP.Focus()
                End If
            End If
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1dde.Click
        ' Closing through this button leaves 0 in tbUsar, whereas Button4dde leaves 1 only after
        ' both values pass.
        tbUsar.Text = 0
        Me.Close()
    End Sub

    Private Sub tbPESPTP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbPESPTP.KeyPress
        ' Only digits and backspace get through, so the percentage can be typed only as a whole
        ' number.
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack Then
            e.Handled = True
        End If
    End Sub

    Private Sub tbCPEMB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbCPEMB.KeyPress
        ' CalCama.separator is also let through, so the specific heat can be typed with a decimal
        ' part.
        If Not Char.IsNumber(e.KeyChar) And e.KeyChar <> vbBack And e.KeyChar <> CalCama.separator Then
            e.Handled = True
        End If
    End Sub

    Private Sub tbCPEMB_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbCPEMB.Leave
        If tbCPEMB.Text <> "" Then
            ' Anything below 0.1, such as 0.05, turns the field grey and pulls focus back. An
            ' empty field is handled separately below.
            If validar.valor_numerico(tbCPEMB.Text) < 0.1 Then
                tbCPEMB.BackColor = Color.Silver
                tbCPEMB.Focus()
                MsgBox("O valor do Calor Específico deve ser maior que 0!")
            Else
                tbCPEMB.BackColor = Color.GhostWhite
            End If
        Else
            MsgBox("É necessário introduzir o valor do Calor Específico!")
            tbCPEMB.BackColor = Color.Silver
            tbCPEMB.Focus()
        End If
    End Sub

    Private Sub tbPESPTP_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbPESPTP.Leave
        If tbPESPTP.Text <> "" Then
            ' The text is converted implicitly to a number for these comparisons. For example, "0"
            ' or "150" falls outside 1 to 100 and is flagged, while "100" passes.
            If tbPESPTP.Text < 1 Or tbPESPTP.Text > 100 Then
                tbPESPTP.BackColor = Color.Silver
                tbPESPTP.Focus()
                MsgBox("O valor da percentagem da Embalagem sobre Peso Total do Produto deve estar compreendido entre 1% e 100%!")
            Else
                tbPESPTP.BackColor = Color.GhostWhite
            End If
        Else
            MsgBox("É necessário introduzir o valor da percentagem da Embalagem sobre Peso Total do Produto!")
            tbPESPTP.BackColor = Color.Silver
            tbPESPTP.Focus()
        End If
    End Sub
End Class
