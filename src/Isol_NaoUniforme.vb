' Lets the user pick an insulation material for each of six surfaces (north, south, west, east,
' ceiling, floor). On load it reads the non-deleted insulation types from the database, taking the
' Portuguese or English name column according to `language`. It then translates its caption,
' labels and buttons from DS_Main and gives each surface's combo box its own copy of that list.
' Finally it restores earlier choices and thickness-driven defaults from CalCama. Both buttons
' only set CalCama.Isol and close the form, and neither handler writes the selections back to
' CalCama.
Imports System.Windows.Forms
Imports System.Data.OleDb
Public Class Isol_NaoUniforme
    Dim CalCam As New CalCam
    ''' <summary>
    ''' Only ds_isolNorte is filled from the database; the other five surface datasets are replaced
    ''' by copies of it during Load.
    ''' </summary>
    Dim ds_isolNorte As New DataSet
    Dim ds_isolSul As New DataSet
    Dim ds_isolOeste As New DataSet
    Dim ds_isolEste As New DataSet
    Dim ds_isolTecto As New DataSet
    Dim ds_isolChao As New DataSet
    ''' <summary>
    ''' Field initializers run in declaration order, so the CalCam instance above already exists
    ''' when AppPath is read here.
    ''' </summary>
    Dim path As String = CalCam.AppPath & "\Calcam.mdb"


    Private Sub Isol_NaoUniforme_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KeyPreview = True
        Dim tot = DS_Main.Tables(0).Rows.Count()

        'Label do idioma----------------------------------------------------------------------
        MyConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path & ";Jet OLEDB:Database Password=DB_PASSWORD_PLACEHOLDER;")


        Dim MyCommand As OleDbDataAdapter
        ' Any language value other than "PT" falls back to the English name column.
        If language = "PT" Then
            MyCommand = New OleDbDataAdapter("select tipo_isolamento from tisolamentos i where i.deleted = False", MyConnection)
        Else
            MyCommand = New OleDbDataAdapter("select tipo_isolamento_EN from tisolamentos i where i.deleted = False", MyConnection)
        End If
        ' The filled table is named "Excel" instead of "Table", but everything below reaches it
        ' through Tables(0), so the name is not relied on here.
        MyCommand.TableMappings.Add("Table", "Excel")
        MyCommand.Fill(ds_isolNorte)

        ' Each row of the translation table is checked against every control name in its Label
        ' column, and the column named by `language` supplies the text. With no match a control
        ' keeps its designer text; with several matches the last row wins.
        For i = 0 To tot - 1
            If DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Isol_NaoUniforme" Then
                Me.Text = DS_Main.Tables(0).Rows(i).Item(language).ToString
            End If

            If DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Label1inu" Then
                Label1inu.Text = DS_Main.Tables(0).Rows(i).Item(language).ToString
            End If

            If DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Label2inu" Then
                Label2inu.Text = DS_Main.Tables(0).Rows(i).Item(language).ToString
            End If

            If DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Label3inu" Then
                Label3inu.Text = DS_Main.Tables(0).Rows(i).Item(language).ToString
            End If

            If DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Label4inu" Then
                Label4inu.Text = DS_Main.Tables(0).Rows(i).Item(language).ToString
            End If

            If DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Label5inu" Then
                Label5inu.Text = DS_Main.Tables(0).Rows(i).Item(language).ToString
            End If

            If DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Label6inu" Then
                Label6inu.Text = DS_Main.Tables(0).Rows(i).Item(language).ToString
            End If

            If DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Button1inu" Then
                Button1inu.Text = DS_Main.Tables(0).Rows(i).Item(language).ToString
            End If

            If DS_Main.Tables(0).Rows(i).Item("Label").ToString = "Button4inu" Then
                Button4inu.Text = DS_Main.Tables(0).Rows(i).Item(language).ToString
            End If

        Next
        '-----------------------------------------------------------------------------------------

        ds_isolSul = ds_isolNorte.Copy
        ds_isolOeste = ds_isolNorte.Copy
        ds_isolEste = ds_isolNorte.Copy
        ds_isolTecto = ds_isolNorte.Copy
        ds_isolChao = ds_isolNorte.Copy

        ' Each combo box binds a separate copy of the table, because controls bound to the same
        ' DataSource share one position through the form's BindingContext, and choosing a material
        ' in one would change all six.
        cbIsolNorte.DataSource = ds_isolNorte.Tables(0)
        ' Display and value both use the single selected column, tipo_isolamento or
        ' tipo_isolamento_EN.
        cbIsolNorte.DisplayMember = ds_isolNorte.Tables(0).Columns(0).ColumnName
        cbIsolNorte.ValueMember = ds_isolNorte.Tables(0).Columns(0).ColumnName


        cbIsolSul.DataSource = ds_isolSul.Tables(0)
        cbIsolSul.DisplayMember = ds_isolSul.Tables(0).Columns(0).ColumnName
        cbIsolSul.ValueMember = ds_isolSul.Tables(0).Columns(0).ColumnName


        cbIsolOeste.DataSource = ds_isolOeste.Tables(0)
        cbIsolOeste.DisplayMember = ds_isolOeste.Tables(0).Columns(0).ColumnName
        cbIsolOeste.ValueMember = ds_isolOeste.Tables(0).Columns(0).ColumnName


        cbIsolEste.DataSource = ds_isolEste.Tables(0)
        cbIsolEste.DisplayMember = ds_isolEste.Tables(0).Columns(0).ColumnName
        cbIsolEste.ValueMember = ds_isolEste.Tables(0).Columns(0).ColumnName


        cbIsolTecto.DataSource = ds_isolTecto.Tables(0)
        cbIsolTecto.DisplayMember = ds_isolTecto.Tables(0).Columns(0).ColumnName
        cbIsolTecto.ValueMember = ds_isolTecto.Tables(0).Columns(0).ColumnName


        cbIsolChao.DataSource = ds_isolChao.Tables(0)
        cbIsolChao.DisplayMember = ds_isolChao.Tables(0).Columns(0).ColumnName
        cbIsolChao.ValueMember = ds_isolChao.Tables(0).Columns(0).ColumnName


        ' When the stored name matches a list item, that item becomes selected. Otherwise
        ' SelectedIndex stays -1, which the default step at the end of Load checks.
        cbIsolNorte.Text = CalCama.MatNorte
        cbIsolSul.Text = CalCama.MatSul
        cbIsolEste.Text = CalCama.MatEste
        cbIsolOeste.Text = CalCama.MatOeste
        cbIsolTecto.Text = CalCama.MatTecto
        cbIsolChao.Text = CalCama.MatChao


        If CalCama.Esp = True And CalCama.EspChao = 0 Then
            cbIsolChao.Text = "Sem Isolamento"

        End If


        ' Thicknesses override materials only when CalCama.Esp is True. For example, with EspTecto
        ' = 0 and MatTecto holding a material name, the ceiling box shows "No Insulation" in
        ' English (or "Sem Isolamento" in Portuguese) instead of the restored material.
        If CalCama.Esp = True Then
            If CalCama.EspChao = 0 Then
                If language = "PT" Then
                    cbIsolChao.Text = "Sem Isolamento"
                Else
                    cbIsolChao.Text = "No Insulation"
                End If
            End If

            If CalCama.EspTecto = 0 Then
                If language = "PT" Then
                    cbIsolTecto.Text = "Sem Isolamento"
                Else
                    cbIsolTecto.Text = "No Insulation"
                End If
            End If

            If CalCama.EspNorte = 0 Then
                If language = "PT" Then
                    cbIsolNorte.Text = "Sem Isolamento"
                Else
                    cbIsolNorte.Text = "No Insulation"
                End If
            End If

            If CalCama.EspSul = 0 Then
                If language = "PT" Then
                    cbIsolSul.Text = "Sem Isolamento"
                Else
                    cbIsolSul.Text = "No Insulation"
                End If
            End If

            If CalCama.EspOeste = 0 Then
                If language = "PT" Then
                    cbIsolOeste.Text = "Sem Isolamento"
                Else
                    cbIsolOeste.Text = "No Insulation"
                End If
            End If

            If CalCama.EspEste = 0 Then
                If language = "PT" Then
                    cbIsolEste.Text = "Sem Isolamento"
                Else
                    cbIsolEste.Text = "No Insulation"
                End If
            End If


            ' When thicknesses are set, every surface with a nonzero thickness and no earlier
            ' choice restored from CalCama is set to the first listed material.
            If Not CalCama.EspChao = 0 AndAlso cbIsolChao.SelectedIndex = -1 Then
                cbIsolChao.SelectedIndex = 0
            End If
            If Not CalCama.EspTecto = 0 AndAlso cbIsolTecto.SelectedIndex = -1 Then
                cbIsolTecto.SelectedIndex = 0
            End If
            If Not CalCama.EspNorte = 0 AndAlso cbIsolNorte.SelectedIndex = -1 Then
                cbIsolNorte.SelectedIndex = 0
            End If
            If Not CalCama.EspSul = 0 AndAlso cbIsolSul.SelectedIndex = -1 Then
                cbIsolSul.SelectedIndex = 0
            End If
            If Not CalCama.EspOeste = 0 AndAlso cbIsolOeste.SelectedIndex = -1 Then
                cbIsolOeste.SelectedIndex = 0
            End If
            If Not CalCama.EspEste = 0 AndAlso cbIsolEste.SelectedIndex = -1 Then
                cbIsolEste.SelectedIndex = 0
            End If

        End If

    End Sub


    ''' <summary>
    ''' Marks insulation as chosen before closing; the combo box selections themselves are not
    ''' copied anywhere by this handler.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4inu.Click
        CalCama.Isol = True
        Close()
    End Sub


    ''' <summary>
    ''' KeyPreview, set in Load, makes the form see keys before its controls. Enter is swallowed and
    ''' replaced by a Tab, so it moves focus to the next field instead of reaching the focused
    ''' control.
    ''' </summary>
    Private Sub Isol_NaoUniforme_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        If e.KeyChar = Convert.ToChar(Keys.Return) Then
            e.Handled = True
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Sets CalCama.Isol to False before closing, the opposite flag to Button4inu, so code reading
    ''' Isol can tell which button closed the form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1inu.Click
        CalCama.Isol = False
        Close()
    End Sub
End Class
