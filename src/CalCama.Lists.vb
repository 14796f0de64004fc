' Fills the form's combo boxes from OleDb lookup tables and sets their starting choices, and holds
' small helpers that compute evaporator figures. Each loader picks the Portuguese or "_EN" column
' by language, fills a new DataSet kept in a form field, and binds the first column for display.
' It then chooses a default from MenuInicial.projecto, so projecto and language must be set before
' the loaders run. carrega_dados_evaporador writes the tbFuncMotores value that ctm later
' multiplies. ctm, ctr and ve_gama read rows of DtSet, which must already be filled when they are
' called.
Imports System.Data.OleDb

Partial Public Class CalCama
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Binds cbTipoServico to the non-deleted service names and preselects a level by project: AR,
    ''' CR and V get "Very Strong" (or its Portuguese text), CF and CC "Normal", and CCEP "Strong".
    ''' Any other code shows an error and closes the form, yet the function still returns True.
    ''' </summary>
    Public Function carrega_servico()
        Dim MyCommand As OleDbDataAdapter
        ' Any language other than "PT" reads the _EN column, and the default texts below follow
        ' the same split so they match the bound items.
        If language = "PT" Then
            MyCommand = New OleDbDataAdapter("select servico from tServico d where d.deleted = False", MyConnection2)
        Else
            MyCommand = New OleDbDataAdapter("select servico_EN from tServico d where d.deleted = False", MyConnection2)
        End If
        ' Maps the adapter's default "Table" result to a DataTable named "Excel"; the code then
        ' reaches it only as Tables(0).
        MyCommand.TableMappings.Add("Table", "Excel")
        DS_servico = New DataSet()
        MyCommand.Fill(DS_servico)
        cbTipoServico.DataSource = DS_servico.Tables(0)
        ' Display and value use the same single column, so SelectedValue equals the shown text.
        cbTipoServico.DisplayMember = DS_servico.Tables(0).Columns(0).ColumnName
        cbTipoServico.ValueMember = DS_servico.Tables(0).Columns(0).ColumnName
        ' Setting Text selects the list item showing that text; if no item shows it, no item is
        ' selected.
        If MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR" Or MenuInicial.projecto = "V" Then
            If language = "PT" Then
                cbTipoServico.Text = "Muito Forte"
            Else
                cbTipoServico.Text = "Very Strong"
            End If
        ElseIf MenuInicial.projecto = "CF" Or MenuInicial.projecto = "CC" Then
            If language = "PT" Then
                cbTipoServico.Text = "Normal"
            Else
                cbTipoServico.Text = "Normal"
            End If
        ElseIf MenuInicial.projecto = "CCEP" Then
            If language = "PT" Then
                cbTipoServico.Text = "Forte"
            Else
                cbTipoServico.Text = "Strong"
            End If
        Else
            If language = "PT" Then
                MsgBox("Erro na escolha de câmara ou túnel!")
            Else
                MsgBox("Error in choosing room or tunnel!")
            End If

            Close()
        End If


        Return True
    End Function


    ''' <summary>
    ''' Binds cbTipoTunel to the non-deleted tunnel types and selects the second row in query order.
    ''' </summary>
    Public Function carrega_tipotunel()
        Dim MyCommand As OleDbDataAdapter
        If language = "PT" Then
            MyCommand = New OleDbDataAdapter("select tipotunel from tTipoTunel d where d.deleted = False", MyConnection2)
        Else
            MyCommand = New OleDbDataAdapter("select tipotunel_EN from tTipoTunel d where d.deleted = False", MyConnection2)
        End If
        MyCommand.TableMappings.Add("Table", "Excel")
        DS_TipoTunel = New DataSet()
        MyCommand.Fill(DS_TipoTunel)
        cbTipoTunel.DataSource = DS_TipoTunel.Tables(0)
        cbTipoTunel.DisplayMember = DS_TipoTunel.Tables(0).Columns(0).ColumnName
        cbTipoTunel.ValueMember = DS_TipoTunel.Tables(0).Columns(0).ColumnName


        ' Index 1 needs at least two non-deleted rows, or this assignment throws an
        ' ArgumentOutOfRangeException.
        cbTipoTunel.SelectedIndex = 1
        Return True
    End Function

    ''' <summary>
    ''' Follows the same loading pattern for construction types. The choice is editable only for CF
    ''' projects; for the others it stays locked on the second row.
    ''' </summary>
    Public Function carrega_tipoconstrucao()
        Dim MyCommand As OleDbDataAdapter
        If language = "PT" Then
            MyCommand = New OleDbDataAdapter("select tipoconstrucao from tTipoConstrucao d where d.deleted = False", MyConnection2)
        Else
            MyCommand = New OleDbDataAdapter("select tipoconstrucao_EN from tTipoConstrucao d where d.deleted = False", MyConnection2)
        End If
        MyCommand.TableMappings.Add("Table", "Excel")
        DS_TipoConstrucao = New DataSet()
        MyCommand.Fill(DS_TipoConstrucao)
        cbTipoConstrucao.DataSource = DS_TipoConstrucao.Tables(0)
        cbTipoConstrucao.DisplayMember = DS_TipoConstrucao.Tables(0).Columns(0).ColumnName
        cbTipoConstrucao.ValueMember = DS_TipoConstrucao.Tables(0).Columns(0).ColumnName

        cbTipoConstrucao.SelectedIndex = 1

        If MenuInicial.projecto = "CF" Then
            cbTipoConstrucao.Enabled = True
        Else
            cbTipoConstrucao.Enabled = False
        End If

        Return True
    End Function


    ''' <summary>
    ''' Unlike the other lists, display comes from densidade_carga and the value from valor, so
    ''' SelectedValue gives the number behind the shown label.
    ''' </summary>
    Private Sub carrega_DensCarga()

        Dim MyCommand As OleDbDataAdapter
        MyCommand = New OleDbDataAdapter("select densidade_carga, valor from tDensidadeCarga dc where dc.deleted = False", MyConnection2)

        MyCommand.TableMappings.Add("Table", "Excel")
        DS_DensCarga = New DataSet()
        MyCommand.Fill(DS_DensCarga)
        cbDensCarga.DataSource = DS_DensCarga.Tables(0)
        cbDensCarga.DisplayMember = DS_DensCarga.Tables(0).Columns(0).ColumnName
        cbDensCarga.ValueMember = DS_DensCarga.Tables(0).Columns(1).ColumnName


        ' CF defaults to the item shown as 250, and CC and CCEP to 450; other projects keep
        ' whatever row the binding selected first.
        If MenuInicial.projecto = "CF" Then
            cbDensCarga.Text = 250
        ElseIf MenuInicial.projecto = "CC" Then
            cbDensCarga.Text = 450
        ElseIf MenuInicial.projecto = "CCEP" Then
            cbDensCarga.Text = 450
        End If

    End Sub


    ''' <summary>
    ''' Loads the defrost options and defaults to the third row (index 2), so at least three
    ''' non-deleted rows must exist.
    ''' </summary>
    Public Function carrega_descongelacao()
        Dim MyCommand As OleDbDataAdapter
        If language = "PT" Then
            MyCommand = New OleDbDataAdapter("select descongelacao from tDescongelacao d where d.deleted = False", MyConnection2)
        Else
            MyCommand = New OleDbDataAdapter("select descongelacao_EN from tDescongelacao d where d.deleted = False", MyConnection2)

        End If
        MyCommand.TableMappings.Add("Table", "Excel")
        DS_descongelacao = New DataSet()
        MyCommand.Fill(DS_descongelacao)
        cbDescongelacao.DataSource = DS_descongelacao.Tables(0)
        cbDescongelacao.DisplayMember = DS_descongelacao.Tables(0).Columns(0).ColumnName
        cbDescongelacao.ValueMember = DS_descongelacao.Tables(0).Columns(0).ColumnName

        cbDescongelacao.SelectedIndex = 2
        Return True
    End Function

    ''' <summary>
    ''' Binds cbDTm to every tDTm row, with no deleted filter, and picks a default value.
    ''' </summary>
    Public Function carrega_dtm()
        ' Clearing DataSource first lets the method be called repeatedly to rebind to the fresh
        ' DataSet.
        cbDTm.DataSource = Nothing
        Dim MyCommand As OleDbDataAdapter
        MyCommand = New OleDbDataAdapter("select dtm from tDTm dtm", MyConnection2)
        MyCommand.TableMappings.Add("Table", "Excel")
        DS_dtm = New DataSet()
        MyCommand.Fill(DS_dtm)
        cbDTm.DataSource = DS_dtm.Tables(0)
        cbDTm.DisplayMember = DS_dtm.Tables(0).Columns(0).ColumnName
        cbDTm.ValueMember = DS_dtm.Tables(0).Columns(0).ColumnName

        ' This reads tunel and cbSeleccao.Text, so both must be set before the call. The tunnel
        ' branch for non-CF projects tests "DTm", like every other branch.
        If tunel = 1 Then
            If MenuInicial.projecto = "CF" Then
                If cbSeleccao.Text = "DTm" Then
                    cbDTm.Text = 6
                Else
                    cbDTm.Text = 7
                End If
            Else
                If cbSeleccao.Text = "DTm" Then
                    cbDTm.Text = 5
                Else
                    cbDTm.Text = 6
                End If
            End If
        Else
            If cbSeleccao.Text = "DTm" Then
                cbDTm.Text = 5
            Else
                cbDTm.Text = 6
            End If
        End If

        Return True
    End Function

    ''' <summary>
    ''' Loads the refrigerant gases once per form from MyConnection3's factors table, taking rows of
    ''' type 'gazevap', then defaults to R449A.
    ''' </summary>
    Public Function carrega_gas()
        Dim MyCommand As OleDbDataAdapter = New OleDbDataAdapter
        ' PassouNoGas is set even after a failed load, so later calls neither reload the list nor
        ' reset the user's choice.
        If PassouNoGas = False Then
            cbGas.DataSource = Nothing
            Try
                MyCommand = New OleDbDataAdapter("select conditions from factors where type = 'gazevap'", MyConnection3)
                MyCommand.TableMappings.Add("Table", "Excel")
                DS_gas = New DataSet()
                MyCommand.Fill(DS_gas)
                cbGas.DataSource = DS_gas.Tables(0)
                cbGas.DisplayMember = DS_gas.Tables(0).Columns(0).ColumnName
                cbGas.ValueMember = DS_gas.Tables(0).Columns(0).ColumnName
                ' The connection is closed only when the fill succeeds; a failure goes straight to
                ' the message box.
                MyConnection3.Close()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            PassouNoGas = True
            cbGas.Text = "R449A"
        End If

        Return True
    End Function


    ''' <summary>
    ''' Sets the tbFuncMotores value and the group box caption by project: chambers CF, CC and CCEP
    ''' use 22, and tunnels AR, CR and V use 24. An unknown code only shows an error, leaving both
    ''' unchanged and the form open.
    ''' </summary>
    Private Sub carrega_dados_evaporador()

        If MenuInicial.projecto = "CF" Then
            Me.tbFuncMotores.Text = 22
            If language = "PT" Then
                gbTipoCamara.Text = "Câmara de Conservação de Frescos"
            Else
                gbTipoCamara.Text = "Cool Conservation Chamber"
            End If
        ElseIf MenuInicial.projecto = "CC" Then
            Me.tbFuncMotores.Text = 22
            If language = "PT" Then
                gbTipoCamara.Text = "Câmara de Conservação de Congelados"
            Else
                gbTipoCamara.Text = "Frozen Food Storage Chamber"
            End If

        ElseIf MenuInicial.projecto = "CCEP" Then
            Me.tbFuncMotores.Text = 22
            If language = "PT" Then
                gbTipoCamara.Text = "Câmara de Conservação de Congelados com Entrada de Produto por Congelar"
            Else
                gbTipoCamara.Text = "Frozen Storage Chamber with Entrance from Product to be Frozen"
            End If

        ElseIf MenuInicial.projecto = "AR" Then
            Me.tbFuncMotores.Text = 24
            If language = "PT" Then
                gbTipoCamara.Text = "Túnel de Arrefecimento Rápido"
            Else
                gbTipoCamara.Text = "Quick Cooling Tunnel"
            End If
        ElseIf MenuInicial.projecto = "CR" Then
            Me.tbFuncMotores.Text = 24
            If language = "PT" Then
                gbTipoCamara.Text = "Túnel de Congelação Rápida"
            Else
                gbTipoCamara.Text = "Quick Freezing Tunnel"
            End If
        ElseIf MenuInicial.projecto = "V" Then
            Me.tbFuncMotores.Text = 24
            If language = "PT" Then
                gbTipoCamara.Text = "Túnel de Vidragem"
            Else
                gbTipoCamara.Text = "Glazing Tunnel"
            End If
        Else
            If language = "PT" Then
                MsgBox("Erro!")
            Else
                MsgBox("Error!")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps cbAlhetes usable only while cboxEspAlhetado is checked.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.cboxEspAlhetado.Checked Then
            cbAlhetes.Enabled = True
        Else
            cbAlhetes.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' Returns tbFuncMotores times the Vent_pot of DtSet row a, rounded to two decimals; for
    ''' example, 22 and 0.35 give 7.70. The text must parse as a number, or the implicit conversion
    ''' throws.
    ''' </summary>
    Function ctm(ByVal a As Integer) As Decimal
        Dim resultado As Decimal
        resultado = Math.Round(Convert.ToDecimal(Me.tbFuncMotores.Text * DtSet.Tables(0).Rows(a).Item("Vent_pot")), 2)
        Return resultado
    End Function

    ''' <summary>
    ''' Multiplies the tbDescongelacaoDiaria value by Desc_pot scaled by 1000 and halved, then
    ''' rounds to two places; for example, 4 and 2.5 give 4 × 2500 / 2 = 5000.00.
    ''' </summary>
    Function ctr(ByVal a As Integer) As Decimal


        Dim resultado As Decimal
        resultado = Math.Round(Convert.ToDecimal(Me.tbDescongelacaoDiaria.Text * (DtSet.Tables(0).Rows(a).Item("Desc_pot") * 1000) / 2), 2)
        Return resultado
    End Function

    ''' <summary>
    ''' Returns column 0 of DtSet row a when that row's column 1 equals cbevaporador, and otherwise
    ''' an empty string; a is a string converted to the row index.
    ''' </summary>
    Function ve_gama(ByVal cbevaporador As String, ByVal a As String) As String
        If cbevaporador = DtSet.Tables(0).Rows(a).Item(1).ToString Then
            ve_gama = DtSet.Tables(0).Rows(a).Item(0).ToString
        Else
            ve_gama = ""
        End If

    End Function

    ''' <summary>
    ''' Scans dgGrid1 from the top for the first row whose Model cell matches and returns its Range
    ''' cell; an empty string means no row matched.
    ''' </summary>
    Function ve_gama2(ByVal cbevaporador As String) As String
        ve_gama2 = ""
        For a = 0 To dgGrid1.Rows.Count - 1
            If cbevaporador = dgGrid1.Rows(a).Cells("Model").Value.ToString Then
                ve_gama2 = dgGrid1.Rows(a).Cells("Range").Value.ToString
                Exit For
            End If
        Next a


    End Function

End Class
