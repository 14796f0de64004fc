' Reloads the product list whenever the product type changes, then enables or disables the form's
' input controls and fills their default values. Both the product query and the default-product
' preset branch on the language field. The query reads either the Portuguese or the English name
' columns. The control rules read the type name in column 0 of the selected ds_TipoProduto row
' together with MenuInicial.projecto, and run whichever of the separate If blocks matches. Every
' block writes the same set of controls. The code relies on ds_TipoProduto's rows being in the
' same order as cbTipoProduto's items.
Imports System.Data.OleDb

Partial Public Class CalCama
    Inherits System.Windows.Forms.Form

#Region "Produto"
    ''' <summary>
    ''' Runs whenever the product-type selection changes. SelectedIndex is used as a row position in
    ''' ds_TipoProduto.Tables(0), so it must point at an existing row; with no selection (index -1),
    ''' the row lookup has no row to return. DS_Produto is rebuilt on every call, so cbProduto only
    ''' ever lists the products of the type currently selected.
    ''' </summary>
    Private Sub cbTipoProduto_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTipoProduto.SelectedIndexChanged

        ' Created in one of the two language branches below; either way, its query returns a
        ' single column holding the product name in that language.
        Dim da_Produto As OleDbDataAdapter

        ' Any language value other than "PT" takes the English branch, so the English columns are
        ' used for every other setting.
        If language = "PT" Then
            'Popular os Produtos com os que estão na Base de Dados
            da_Produto = New OleDbDataAdapter("select produto from tProdutos p inner join tTipoProduto tp on p.id_tipo_produto = tp.id_tipo_produto where tp.deleted = False and p.id_tipo_produto = (select id_tipo_produto from tTipoProduto tp where tp.Tipo_Produto = ?)", MyConnection2)
            ' OleDb binds parameters by position, so the "?" name is only a label and the value
            ' fills the single placeholder in the subquery. Types marked deleted are filtered out
            ' by the join, so a deleted type produces an empty product list.
            da_Produto.SelectCommand.Parameters.AddWithValue("?", ds_TipoProduto.Tables(0).Rows(cbTipoProduto.SelectedIndex)(0).ToString)
        Else
            'Popular os Produtos com os que estão na Base de Dados
            da_Produto = New OleDbDataAdapter("select produto_EN from tProdutos p inner join tTipoProduto tp on p.id_tipo_produto = tp.id_tipo_produto where tp.deleted = False and p.id_tipo_produto = (select id_tipo_produto from tTipoProduto tp where tp.Tipo_Produto_EN = ?)", MyConnection2)
            ' The same lookup, matched against Tipo_Produto_EN and returning produto_EN. Both
            ' branches pass the same column 0 value, so for either query to return rows,
            ' ds_TipoProduto must hold type names in the current language.
            da_Produto.SelectCommand.Parameters.AddWithValue("?", ds_TipoProduto.Tables(0).Rows(cbTipoProduto.SelectedIndex)(0).ToString)
        End If


        ' Renames the adapter's default result table to "Excel"; the code below still reaches it
        ' as Tables(0), because it is the only table in the new DataSet.
        da_Produto.TableMappings.Add("Table", "Excel")
        ' A fresh DataSet for each selection keeps the previous type's products from staying
        ' alongside the new ones.
        DS_Produto = New DataSet

        ' When no products match, Fill leaves an empty table, which still binds to the combo
        ' without error.
        da_Produto.Fill(DS_Produto)
        ' Binding replaces whatever list cbProduto showed for the previous type.
        cbProduto.DataSource = DS_Produto.Tables(0)
        ' Display and value both use the one returned column, produto or produto_EN, so the
        ' selected value is the product name itself and not an id.
        cbProduto.DisplayMember = DS_Produto.Tables(0).Columns(0).ColumnName
        cbProduto.ValueMember = DS_Produto.Tables(0).Columns(0).ColumnName


        ' This value, taken from the visible text, is overwritten from the dataset row before any
        ' of the control rules read it.
        Dim tipoProduto As String = cbTipoProduto.Text

        ' Presets a typical product for four common types by matching the visible type text. For
        ' other types, such as Lacticínios or Diversos, cbProduto keeps the item the binding
        ' chose.
        If language = "PT" Then
            ' Setting Text on the bound combo selects the item with that display text when it is
            ' present in the freshly loaded list.
            If (cbTipoProduto.Text = "Carne") Then
                cbProduto.Text = "Vaca"
            End If
            If (cbTipoProduto.Text = "Peixe") Then
                cbProduto.Text = "Pescada"
            End If
            If (cbTipoProduto.Text = "Legumes") Then
                cbProduto.Text = "Couve-Flor"
            End If
            If (cbTipoProduto.Text = "Fruta") Then
                cbProduto.Text = "Maça"
            End If
        Else
            ' English counterparts of the Portuguese defaults above. These are exact string
            ' matches, so a type renamed in the database simply skips the preset.
            If (cbTipoProduto.Text = "Meat") Then
                cbProduto.Text = "Cow"
            End If
            If (cbTipoProduto.Text = "Fish") Then
                cbProduto.Text = "Hake"
            End If
            If (cbTipoProduto.Text = "Vegetables") Then
                cbProduto.Text = "Cauliflower"
            End If
            If (cbTipoProduto.Text = "Fruit") Then
                cbProduto.Text = "Apple"
            End If
        End If

        '****************************************
        'Projecto Chile
        '*****************************************
        'De forma a trocar possíveis opções de arrefecimento, congelação,...
        '**deve-se mudar o nome do Tipo_Produto**
        '****************************************
        tipoProduto = ds_TipoProduto.Tables(0).Rows(cbTipoProduto.SelectedIndex)(0)

        'Arrefecimento de Carnes e Lacticínios para Armazenagem e Transporte 
        If (tipoProduto = "Carne" Or tipoProduto = "Peixe" Or tipoProduto = "Lacticínios" Or tipoProduto = "Diversos") And (MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR") Then
            ' tipoProduto now holds column 0 of the selected type row, not the combo text, and
            ' every rule compares against fixed names. The rules are separate Ifs, not ElseIf. The
            ' type groups do not overlap and each rule needs a different projecto value, so at
            ' most one rule matches. For an unlisted type or project, nothing matches and these
            ' controls keep their previous state. Here, AR or CR with meat-like types enables the
            ' cooling inputs with tbDCICLO at 2 and tbTempFuncComp at 24.
            lDados1.Enabled = True
            lDados2.Enabled = True
            lDados3.Enabled = False
            lDados4.Enabled = False
            lDados5.Enabled = True

            tbQCAC.Enabled = True

            tbDCICLO.Enabled = True
            ' The Integer literals written to Text become the strings "2", "0", "24" and so on.
            tbDCICLO.Text = 2

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            ' The meat-like groups never use tbNumRenovAuto, so it is disabled and zeroed. Only
            ' the fruit and vegetable rules enable it, with 2.
            tbNumRenovAuto.Enabled = False
            tbNumRenovAuto.Text = 0

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 24

            ' Machine, people and lighting inputs are enabled only by the freezing projects CF, CC
            ' and CCEP; every cooling rule for AR, CR and V disables them.
            cbMaquinas.Enabled = False

            lPessoas.Enabled = False
            lPessoasTempo.Enabled = False

            tbNPPEP.Enabled = False

            tbTEPP.Enabled = False

            lIluminacao.Enabled = False
            tbPOTIL.Enabled = False
        End If

        'Arrefecimento de Legumes e Frutas para Armazenagem e Transporte 
        If (tipoProduto = "Legumes" Or tipoProduto = "Fruta") And (MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR") Then
            ' Under the same project, vegetables and fruit differ from the meat-like group only by
            ' enabling lDados4 and setting tbNumRenovAuto to 2.
            lDados1.Enabled = True
            lDados2.Enabled = True
            lDados3.Enabled = False
            lDados4.Enabled = True
            lDados5.Enabled = True

            tbQCAC.Enabled = True

            tbDCICLO.Enabled = True
            tbDCICLO.Text = 2

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = True
            tbNumRenovAuto.Text = 2

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 24

            cbMaquinas.Enabled = False

            lPessoas.Enabled = False
            lPessoasTempo.Enabled = False

            tbNPPEP.Enabled = False

            tbTEPP.Enabled = False

            lIluminacao.Enabled = False
            tbPOTIL.Enabled = False
        End If

        'Arrefecimento de Carnes e Lacticínios para o Transporte Exclusivamente 
        If (tipoProduto = "Carne" Or tipoProduto = "Peixe" Or tipoProduto = "Lacticínios" Or tipoProduto = "Diversos") And MenuInicial.projecto = "V" Then
            ' Project V keeps the AR/CR cooling layout but sets tbDCICLO to 0 instead of 2. For
            ' this meat-like group, tbTempFuncComp gets 20 instead of 24.
            lDados1.Enabled = True
            lDados2.Enabled = True
            lDados3.Enabled = False
            lDados4.Enabled = False
            lDados5.Enabled = True

            tbQCAC.Enabled = True

            tbDCICLO.Enabled = True
            tbDCICLO.Text = 0

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = False
            tbNumRenovAuto.Text = 0

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 20

            cbMaquinas.Enabled = False

            lPessoas.Enabled = False
            lPessoasTempo.Enabled = False

            tbNPPEP.Enabled = False

            tbTEPP.Enabled = False

            lIluminacao.Enabled = False
            tbPOTIL.Enabled = False
        End If

        'Arrefecimento de Legumes e Frutas para o Transporte Exclusivamente 
        If (tipoProduto = "Legumes" Or tipoProduto = "Fruta") And MenuInicial.projecto = "V" Then
            ' For fruit and vegetables under V, tbTempFuncComp stays at 24, unlike the 20 used for
            ' the meat-like group under V.
            lDados1.Enabled = True
            lDados2.Enabled = True
            lDados3.Enabled = False
            lDados4.Enabled = True
            lDados5.Enabled = True

            tbQCAC.Enabled = True

            tbDCICLO.Enabled = True
            tbDCICLO.Text = 0

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = True
            tbNumRenovAuto.Text = 2

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 24

            cbMaquinas.Enabled = False

            lPessoas.Enabled = False
            lPessoasTempo.Enabled = False

            tbNPPEP.Enabled = False

            tbTEPP.Enabled = False

            lIluminacao.Enabled = False
            tbPOTIL.Enabled = False
        End If

        'Congelação de Carnes e Lacticínios para Armazenamento
        If (tipoProduto = "Carne" Or tipoProduto = "Peixe" Or tipoProduto = "Lacticínios" Or tipoProduto = "Diversos") And MenuInicial.projecto = "CF" Then
            ' CF switches to the freezing layout. lDados1, lDados2, tbQCAC and tbDCICLO are
            ' disabled and tbDCICLO is zeroed, while the machine, people and lighting inputs
            ' become editable.
            lDados1.Enabled = False
            lDados2.Enabled = False
            lDados3.Enabled = False
            lDados4.Enabled = False
            lDados5.Enabled = True

            tbQCAC.Enabled = False

            tbDCICLO.Enabled = False
            tbDCICLO.Text = 0

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = False
            tbNumRenovAuto.Text = 0

            ' CF sets tbTempFuncComp to 16; CC and CCEP use 18 for the same field.
            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 16

            cbMaquinas.Enabled = True

            lPessoas.Enabled = True
            lPessoasTempo.Enabled = True

            tbNPPEP.Enabled = True

            tbTEPP.Enabled = True

            lIluminacao.Enabled = True
            tbPOTIL.Enabled = True
        End If

        'Congelação de Legumes e Frutas para Armazenamento
        If (tipoProduto = "Legumes" Or tipoProduto = "Fruta") And MenuInicial.projecto = "CF" Then
            ' Fruit and vegetables under CF get the same freezing layout, plus lDados4 and
            ' tbNumRenovAuto set to 2.
            lDados1.Enabled = False
            lDados2.Enabled = False
            lDados3.Enabled = False
            lDados4.Enabled = True
            lDados5.Enabled = True

            tbQCAC.Enabled = False

            tbDCICLO.Enabled = False
            tbDCICLO.Text = 0

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = True
            tbNumRenovAuto.Text = 2

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 16

            cbMaquinas.Enabled = True

            lPessoas.Enabled = True
            lPessoasTempo.Enabled = True

            tbNPPEP.Enabled = True

            tbTEPP.Enabled = True

            lIluminacao.Enabled = True
            tbPOTIL.Enabled = True
        End If

        'Congelação de Carnes e Lacticínios para o Transporte
        If (tipoProduto = "Carne" Or tipoProduto = "Peixe" Or tipoProduto = "Lacticínios" Or tipoProduto = "Diversos") And MenuInicial.projecto = "CC" Then
            ' CC matches CF field for field, except for the 18 written to tbTempFuncComp.
            lDados1.Enabled = False
            lDados2.Enabled = False
            lDados3.Enabled = False
            lDados4.Enabled = False
            lDados5.Enabled = True

            tbQCAC.Enabled = False

            tbDCICLO.Enabled = False
            tbDCICLO.Text = 0

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = False
            tbNumRenovAuto.Text = 0

            tbTempFuncComp.Enabled = True
            ' 18 is also the value the CCEP rules use, so CC and CCEP differ only in lDados3 and
            ' tbQPCONG.
            tbTempFuncComp.Text = 18

            cbMaquinas.Enabled = True

            lPessoas.Enabled = True
            lPessoasTempo.Enabled = True

            tbNPPEP.Enabled = True

            tbTEPP.Enabled = True

            lIluminacao.Enabled = True
            tbPOTIL.Enabled = True
        End If

        'Congelação de Legumes e Frutas para o Transporte
        If (tipoProduto = "Legumes" Or tipoProduto = "Fruta") And MenuInicial.projecto = "CC" Then
            lDados1.Enabled = False
            lDados2.Enabled = False
            lDados3.Enabled = False
            lDados4.Enabled = True
            lDados5.Enabled = True

            tbQCAC.Enabled = False

            tbDCICLO.Enabled = False
            tbDCICLO.Text = 0

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = True
            tbNumRenovAuto.Text = 2

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 18

            cbMaquinas.Enabled = True

            lPessoas.Enabled = True
            lPessoasTempo.Enabled = True

            tbNPPEP.Enabled = True

            tbTEPP.Enabled = True

            lIluminacao.Enabled = True
            tbPOTIL.Enabled = True
        End If

        'Congelação + Armazenamento de Carnes e Lacticínios para o Transporte
        If (tipoProduto = "Carne" Or tipoProduto = "Peixe" Or tipoProduto = "Lacticínios" Or tipoProduto = "Diversos") And MenuInicial.projecto = "CCEP" Then
            ' CCEP is the only project that enables lDados3 and tbQPCONG; otherwise it is
            ' identical to CC.
            lDados1.Enabled = False
            lDados2.Enabled = False
            lDados3.Enabled = True
            lDados4.Enabled = False
            lDados5.Enabled = True

            tbQCAC.Enabled = False

            tbDCICLO.Enabled = False
            tbDCICLO.Text = 0

            ' tbQPCONG is enabled for entry but still reset to 0, so a value typed for an earlier
            ' selection is cleared on every type change.
            tbQPCONG.Enabled = True
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = False
            tbNumRenovAuto.Text = 0

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 18

            cbMaquinas.Enabled = True

            lPessoas.Enabled = True
            lPessoasTempo.Enabled = True

            tbNPPEP.Enabled = True

            tbTEPP.Enabled = True

            lIluminacao.Enabled = True
            tbPOTIL.Enabled = True
        End If

        'Congelação + Armazenamento de Legumes e Frutas para o Transporte
        If (tipoProduto = "Legumes" Or tipoProduto = "Fruta") And MenuInicial.projecto = "CCEP" Then
            ' Combines the CCEP additions, lDados3 and tbQPCONG, with the fruit and vegetable
            ' additions, lDados4 and tbNumRenovAuto set to 2.
            lDados1.Enabled = False
            lDados2.Enabled = False
            lDados3.Enabled = True
            lDados4.Enabled = True
            lDados5.Enabled = True

            tbQCAC.Enabled = False

            tbDCICLO.Enabled = False
            tbDCICLO.Text = 0

            tbQPCONG.Enabled = True
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = True
            tbNumRenovAuto.Text = 2

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 18

            cbMaquinas.Enabled = True

            lPessoas.Enabled = True
            lPessoasTempo.Enabled = True

            tbNPPEP.Enabled = True

            tbTEPP.Enabled = True

            lIluminacao.Enabled = True
            tbPOTIL.Enabled = True
        End If

        '****************************************************************************************************************************************

        'Arrefecimento de Carnes e Peixes e Lacticínios para Armazenagem e Transporte 
        If (tipoProduto = "Meat" Or tipoProduto = "Fish" Or tipoProduto = "Dairy Products" Or tipoProduto = "Miscellaneous") And (MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR") Then
            ' English-named twins of the eight Portuguese rules above; they fire only when column
            ' 0 holds these English names. Any change to a rule has to be made in both halves, or
            ' the two languages will configure the form differently.
            lDados1.Enabled = True
            lDados2.Enabled = True
            lDados3.Enabled = False
            lDados4.Enabled = False
            lDados5.Enabled = True

            tbQCAC.Enabled = True

            tbDCICLO.Enabled = True
            tbDCICLO.Text = 2

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = False
            tbNumRenovAuto.Text = 0

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 24

            cbMaquinas.Enabled = False

            lPessoas.Enabled = False
            lPessoasTempo.Enabled = False

            tbNPPEP.Enabled = False

            tbTEPP.Enabled = False

            lIluminacao.Enabled = False
            tbPOTIL.Enabled = False
        End If

        'Arrefecimento de Legumes e Frutas para Armazenagem e Transporte 
        If (tipoProduto = "Vegetables" Or tipoProduto = "Fruit") And (MenuInicial.projecto = "AR" Or MenuInicial.projecto = "CR") Then
            ' English AR/CR rule for vegetables and fruit: lDados4 is enabled and tbNumRenovAuto
            ' is set to 2, on top of the cooling layout.
            lDados1.Enabled = True
            lDados2.Enabled = True
            lDados3.Enabled = False
            lDados4.Enabled = True
            lDados5.Enabled = True

            tbQCAC.Enabled = True

            tbDCICLO.Enabled = True
            tbDCICLO.Text = 2

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = True
            tbNumRenovAuto.Text = 2

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 24

            cbMaquinas.Enabled = False

            lPessoas.Enabled = False
            lPessoasTempo.Enabled = False

            tbNPPEP.Enabled = False

            tbTEPP.Enabled = False

            lIluminacao.Enabled = False
            tbPOTIL.Enabled = False
        End If

        'Arrefecimento de Carnes e Lacticínios para o Transporte Exclusivamente 
        If (tipoProduto = "Meat" Or tipoProduto = "Fish" Or tipoProduto = "Dairy Products" Or tipoProduto = "Miscellaneous") And MenuInicial.projecto = "V" Then
            ' The same V values as the Portuguese meat-like rule: tbDCICLO 0 and tbTempFuncComp
            ' 20.
            lDados1.Enabled = True
            lDados2.Enabled = True
            lDados3.Enabled = False
            lDados4.Enabled = False
            lDados5.Enabled = True

            tbQCAC.Enabled = True

            tbDCICLO.Enabled = True
            tbDCICLO.Text = 0

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = False
            tbNumRenovAuto.Text = 0

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 20

            cbMaquinas.Enabled = False

            lPessoas.Enabled = False
            lPessoasTempo.Enabled = False

            tbNPPEP.Enabled = False

            tbTEPP.Enabled = False

            lIluminacao.Enabled = False
            tbPOTIL.Enabled = False
        End If

        'Arrefecimento de Legumes e Frutas para o Transporte Exclusivamente 
        If (tipoProduto = "Vegetables" Or tipoProduto = "Fruit") And MenuInicial.projecto = "V" Then
            ' Example: with a non-PT language, type "Vegetables" and projecto "V", only this rule
            ' matches. lDados4 and tbNumRenovAuto are enabled with 2, tbDCICLO is enabled at 0,
            ' tbTempFuncComp is 24, and the machine, people and lighting inputs stay disabled.
            lDados1.Enabled = True
            lDados2.Enabled = True
            lDados3.Enabled = False
            lDados4.Enabled = True
            lDados5.Enabled = True

            tbQCAC.Enabled = True

            tbDCICLO.Enabled = True
            tbDCICLO.Text = 0

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = True
            tbNumRenovAuto.Text = 2

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 24

            cbMaquinas.Enabled = False

            lPessoas.Enabled = False
            lPessoasTempo.Enabled = False

            tbNPPEP.Enabled = False

            tbTEPP.Enabled = False

            lIluminacao.Enabled = False
            tbPOTIL.Enabled = False
        End If

        'Congelação de Carnes e Lacticínios para Armazenamento
        If (tipoProduto = "Meat" Or tipoProduto = "Fish" Or tipoProduto = "Dairy Products" Or tipoProduto = "Miscellaneous") And MenuInicial.projecto = "CF" Then
            ' English CF rule for the meat-like group, with tbTempFuncComp at 16 as in the
            ' Portuguese twin.
            lDados1.Enabled = False
            lDados2.Enabled = False
            lDados3.Enabled = False
            lDados4.Enabled = False
            lDados5.Enabled = True

            tbQCAC.Enabled = False

            tbDCICLO.Enabled = False
            tbDCICLO.Text = 0

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = False
            tbNumRenovAuto.Text = 0

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 16

            cbMaquinas.Enabled = True

            lPessoas.Enabled = True
            lPessoasTempo.Enabled = True

            tbNPPEP.Enabled = True

            tbTEPP.Enabled = True

            lIluminacao.Enabled = True
            tbPOTIL.Enabled = True
        End If

        'Congelação de Legumes e Frutas para Armazenamento
        If (tipoProduto = "Vegetables" Or tipoProduto = "Fruit") And MenuInicial.projecto = "CF" Then
            ' English CF rule for vegetables and fruit; it adds lDados4 and tbNumRenovAuto set to
            ' 2 to the CF layout.
            lDados1.Enabled = False
            lDados2.Enabled = False
            lDados3.Enabled = False
            lDados4.Enabled = True
            lDados5.Enabled = True

            tbQCAC.Enabled = False

            tbDCICLO.Enabled = False
            tbDCICLO.Text = 0

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = True
            tbNumRenovAuto.Text = 2

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 16

            cbMaquinas.Enabled = True

            lPessoas.Enabled = True
            lPessoasTempo.Enabled = True

            tbNPPEP.Enabled = True

            tbTEPP.Enabled = True

            lIluminacao.Enabled = True
            tbPOTIL.Enabled = True
        End If

        'Congelação de Carnes e Lacticínios para o Transporte
        If (tipoProduto = "Meat" Or tipoProduto = "Fish" Or tipoProduto = "Dairy Products" Or tipoProduto = "Miscellaneous") And MenuInicial.projecto = "CC" Then
            ' English CC rule for the meat-like group; it differs from CF only in the 18 written
            ' to tbTempFuncComp.
            lDados1.Enabled = False
            lDados2.Enabled = False
            lDados3.Enabled = False
            lDados4.Enabled = False
            lDados5.Enabled = True

            tbQCAC.Enabled = False

            tbDCICLO.Enabled = False
            tbDCICLO.Text = 0

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = False
            tbNumRenovAuto.Text = 0

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 18

            cbMaquinas.Enabled = True

            lPessoas.Enabled = True
            lPessoasTempo.Enabled = True

            tbNPPEP.Enabled = True

            tbTEPP.Enabled = True

            lIluminacao.Enabled = True
            tbPOTIL.Enabled = True
        End If

        'Congelação de Legumes e Frutas para o Transporte
        If (tipoProduto = "Vegetables" Or tipoProduto = "Fruit") And MenuInicial.projecto = "CC" Then
            ' English CC rule for vegetables and fruit, with tbNumRenovAuto at 2 and
            ' tbTempFuncComp at 18.
            lDados1.Enabled = False
            lDados2.Enabled = False
            lDados3.Enabled = False
            lDados4.Enabled = True
            lDados5.Enabled = True

            tbQCAC.Enabled = False

            tbDCICLO.Enabled = False
            tbDCICLO.Text = 0

            tbQPCONG.Enabled = False
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = True
            tbNumRenovAuto.Text = 2

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 18

            cbMaquinas.Enabled = True

            lPessoas.Enabled = True
            lPessoasTempo.Enabled = True

            tbNPPEP.Enabled = True

            tbTEPP.Enabled = True

            lIluminacao.Enabled = True
            tbPOTIL.Enabled = True
        End If

        'Congelação + Armazenamento de Carnes e Lacticínios para o Transporte
        If (tipoProduto = "Meat" Or tipoProduto = "Fish" Or tipoProduto = "Dairy Products" Or tipoProduto = "Miscellaneous") And MenuInicial.projecto = "CCEP" Then
            ' English CCEP rule for meat, fish, dairy and miscellaneous; like its Portuguese twin,
            ' it enables lDados3 and tbQPCONG.
            lDados1.Enabled = False
            lDados2.Enabled = False
            lDados3.Enabled = True
            lDados4.Enabled = False
            lDados5.Enabled = True

            tbQCAC.Enabled = False

            tbDCICLO.Enabled = False
            tbDCICLO.Text = 0

            ' As in the Portuguese CCEP rules, tbQPCONG is editable but starts at 0 after each
            ' type change.
            tbQPCONG.Enabled = True
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = False
            tbNumRenovAuto.Text = 0

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 18

            cbMaquinas.Enabled = True

            lPessoas.Enabled = True
            lPessoasTempo.Enabled = True

            tbNPPEP.Enabled = True

            tbTEPP.Enabled = True

            lIluminacao.Enabled = True
            tbPOTIL.Enabled = True
        End If

        'Congelação + Armazenamento de Legumes e Frutas para o Transporte
        If (tipoProduto = "Vegetables" Or tipoProduto = "Fruit") And MenuInicial.projecto = "CCEP" Then
            ' Last rule. There is no Else after it, so an unmatched type and project combination
            ' falls through and the method ends without changing the controls.
            lDados1.Enabled = False
            lDados2.Enabled = False
            lDados3.Enabled = True
            lDados4.Enabled = True
            lDados5.Enabled = True

            tbQCAC.Enabled = False

            tbDCICLO.Enabled = False
            tbDCICLO.Text = 0

            tbQPCONG.Enabled = True
            tbQPCONG.Text = 0

            tbNumRenovAuto.Enabled = True
            tbNumRenovAuto.Text = 2

            tbTempFuncComp.Enabled = True
            tbTempFuncComp.Text = 18

            cbMaquinas.Enabled = True

            lPessoas.Enabled = True
            lPessoasTempo.Enabled = True

            tbNPPEP.Enabled = True

            tbTEPP.Enabled = True

            lIluminacao.Enabled = True
            ' Together with the other rules, this leaves tbTempFuncComp at 16, 18, 20 or 24
            ' depending on the project and type group. tbQCAC keeps whatever text it had, because
            ' no rule writes its Text.
            tbPOTIL.Enabled = True
        End If

    End Sub
#End Region

End Class
