' Runs the application's MDI parent window. On load it picks Portuguese or English from the
' machine culture, reads the whole Languages table of a password-protected Access database into
' the shared DS_Main, and then either opens the starting form as a child or shows a login dialog.
' Translation works by key: each row of that table holds a control key in its Label column and one
' text column per language code. languages copies the column named by the shared language field
' onto matching menus and onto controls of several other forms' default instances. The language
' menu items change only the shared code and rerun that pass, and logging out closes all children,
' reopens the starting form and reruns it too, so DS_Main must be filled before any of these paths
' run.
Imports System.Windows.Forms.Form
Imports System.Data
Imports System.Data.OleDb
''' <summary>
''' Because DS_Main and language are Shared, their values belong to the class rather than to one
''' window, so any code reaching them through Main sees the table loaded here and the current
''' language code.
''' </summary>
Public Class Main

    ''' <summary>
    ''' Captured once when the form is constructed, as a culture name in the form language-REGION
    ''' such as pt-PT or en-US; a later change to the thread's culture is not seen by Main_Load.
    ''' </summary>
    Dim lingua As String = System.Threading.Thread.CurrentThread.CurrentCulture.Name
    ''' <summary>
    ''' Used only inside Main_Load to fill DS_Main; once Fill has run the rows live in the DataSet,
    ''' so translating later needs no connection at all.
    ''' </summary>
    Dim MyConnectionMain As OleDbConnection

    Dim appCalCam As New CalCam
    ''' <summary>
    ''' Field initializers run in declaration order, so appCalCam already exists when this path is
    ''' built from its AppPath; the database must sit in that folder under exactly this file name,
    ''' or Main_Load fails and ends the program.
    ''' </summary>
    Dim path_languages As String = appCalCam.AppPath & "\BDLanguages.mdb"
    Dim DtSetMain As DataSet
    ''' <summary>
    ''' Filled once in Main_Load and not replaced anywhere else in this class; languages reaches its
    ''' only table by index, Tables(0), so the name the table is stored under does not matter to it.
    ''' </summary>
    Public Shared DS_Main As DataSet
    ''' <summary>
    ''' Current language code, and at the same time the name of the Languages column that languages
    ''' reads. It starts as PT, Main_Load overwrites it from the culture, and the four language menu
    ''' items set PT, EN, ES or DE.
    ''' </summary>
    Public Shared language As String = "PT"
    Public CommandLine As String

    Private RemotePath As String = "http://www.url.com/directory/"

    ''' <summary>
    ''' Built from the product name; the only use in this class is the existe_campo check for a
    ''' serial field, which decides in Main_Load between opening the menu and showing the login
    ''' dialog.
    ''' </summary>
    Private reg As New Registo(System.Windows.Forms.Application.ProductName)

    ''' <summary>
    ''' Numbering for ShowNewForm's windows; it only grows, so titles keep counting up even after
    ''' earlier windows have been closed.
    ''' </summary>
    Private m_ChildFormNumber As Integer

    ''' <summary>
    ''' Class-level counter that the For loops in LogOutToolStripMenuItem_Click bind to, because
    ''' they write For i without a local declaration; languages declares its own local i and leaves
    ''' this one alone.
    ''' </summary>
    Dim i As Integer

    ''' <summary>
    ''' Creates a blank child window inside this MDI parent. Each call increments m_ChildFormNumber
    ''' before building the title, so the first call shows Window 1 and the third call shows Window
    ''' 3.
    ''' </summary>
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs)
        ' Create a new instance of the child form.
        Dim ChildForm As New System.Windows.Forms.Form
        ' Make it a child of this MDI form before showing it.
        ChildForm.MdiParent = Me

        m_ChildFormNumber += 1
        ChildForm.Text = "Window " & m_ChildFormNumber

        ChildForm.Show()
    End Sub

    ''' <summary>
    ''' Startup order matters here: the language code is fixed first, then DS_Main is filled, then
    ''' the version labels are formatted, and only then is the starting form opened. AcessoMenu
    ''' calls languages, which needs both DS_Main and the chosen code to be in place.
    ''' </summary>
    Private Sub Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'obtém a lingua do computador
        If lingua = "pt-PT" Then
            ' Only the exact culture name pt-PT selects Portuguese; pt-BR or en-GB, for example,
            ' both fall through to EN, so startup never picks ES or DE.
            language = "PT"
        Else
            language = "EN"
        End If

        ' Any failure in this block, for example a missing or locked BDLanguages.mdb or a rejected
        ' password, is shown and ends the program: the later call to languages, and every form's
        ' Load, read DS_Main.Tables and depend on it having been filled here.
        Try
            ' Jet 4.0 OLE DB provider for the Access file, with the database password passed
            ' inside the connection string; creating the connection does not open it yet.
            MyConnectionMain = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=" & path_languages & _
            ";Jet OLEDB:Database Password=DB_PASSWORD;")
            ' The query selects every column, so the Label column and each language column come
            ' along without being named here; a new language needs only a new column in the table.
            Dim MyCommand As New System.Data.OleDb.OleDbDataAdapter( _
            "select * from Languages", MyConnectionMain)
            ' Fill names its first result table Table by default; this mapping stores it in the
            ' DataSet as Excel instead, while languages reaches it only through Tables(0).
            MyCommand.TableMappings.Add("Table", "Excel")


            ' A fresh DataSet is built on each load, and since DS_Main is Shared, this one
            ' replaces any earlier DataSet for every piece of code that reads Main.DS_Main.
            DS_Main = New DataSet()
            ' Fill opens the closed connection itself, loads all rows and closes it again, so the
            ' Close that follows finds it already closed.
            MyCommand.Fill(DS_Main)
            MyConnectionMain.Close()

        Catch ex As Exception
            ' Shows the provider's message, then End stops the whole process at once, without
            ' running the rest of Main_Load or any form closing events.
            MsgBox(ex.Message)
            End
        End Try

      
        'Lê a versão do assembly (aqui onde consta como publicado)
        Version1.Text = String.Format(Version1.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, _
        My.Application.Info.Version.Build, My.Application.Info.Version.Revision)

        ' The serial check decides the first screen. With the field present, the Version label is
        ' formatted and the starting form opens through AcessoMenu. Without it, the Login dialog
        ' is shown instead, and AcessoMenu is not called from here.
        If reg.existe_campo("serial") Then
            Version.Text = String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor, _
            My.Application.Info.Version.Build, My.Application.Info.Version.Revision)
            ' The Boolean result is not used here; the visible effect is the starting child form
            ' opening with its texts and this window's menus translated.
            AcessoMenu()
        Else
            Dim frm As New Login
            ' ShowDialog blocks until Login closes, so the rest of Main_Load, including the
            ' TopMost reset below, waits for it.
            frm.ShowDialog()
        End If

        ' Clears TopMost after either branch, so from here on this window does not stay above
        ' other applications' windows.
        TopMost = False

    End Sub

    ''' <summary>
    ''' Opens the default MenuInicial instance as a child of this window and then translates the
    ''' menus and forms. Show runs before languages, so MenuInicial is the live instance when its
    ''' radio buttons and button receive their texts.
    ''' </summary>
    Function AcessoMenu() As Boolean

        Dim menuItens As System.Windows.Forms.ToolStripItemCollection
        menuItens = Me.TopMenu.Items

        'Instancia a form


        Dim p As Form = MenuInicial

        'Determina o parent dela como a form principal
        p.MdiParent = Me
        'Mostra-a
        p.Show()

        'Seta language to the last variable
        languages(language)
        p.Visible = True
    End Function

    ''' <summary>
    ''' Closing the MDI parent also closes each of its MDI children, so this item ends the session
    ''' without the confirmation that LogOutToolStripMenuItem_Click asks for.
    ''' </summary>
    Private Sub SairToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SairToolStripMenuItem.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Starts a new calculation after confirmation: closes all child windows, reopens MenuInicial
    ''' and reruns languages. Both branches do the same work and differ only in the language of the
    ''' prompt, so a change to one has to be copied to the other.
    ''' </summary>
    Private Sub LogOutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogOutToolStripMenuItem.Click
        ' "PT" asks in Portuguese; every other language asks in English, as the other messages do.
        If language = "PT" Then
            ' OkCancel with DefaultButton1 makes OK the default button, so pressing Enter confirms
            ' and discards the open forms.
            Dim resposta As DialogResult = MsgBox("Atenção! Perderá todos os dados já introduzidos!", MsgBoxStyle.OkCancel + MsgBoxStyle.DefaultButton1, "Novo Cálculo")
            ' Cancel falls into the empty Else and leaves all child windows open; the languages
            ' call after the If still runs either way.
            If resposta = MsgBoxResult.Ok Then

                'torna o language visivel
                LínguaToolStripMenuItem.Visible = True

                ' Walk the list. It's zero based so the last
                ' one in is one less than the length.
                For i = MdiChildren.Length - 1 To 0 Step -1

                    'Fecha as forms todas.
                    MdiChildren(i).Close()
                Next

                'Instancia a form


                Dim p As Form = MenuInicial

                'Determina o parent dela como a form principal
                p.MdiParent = Me
                'Mostra-a
                p.Show()
                p.Visible = True
            Else
            End If
        Else

            ' Same prompt in English, shown for EN and also for ES, DE or any other code.
            Dim resposta As DialogResult = MsgBox("Caution! All data already introduced will be lost!", MsgBoxStyle.OkCancel + MsgBoxStyle.DefaultButton1, "New Calculation")
            If resposta = MsgBoxResult.Ok Then

                'torna o language visivel
                LínguaToolStripMenuItem.Visible = True

                ' Closing a modeless child disposes it, and a default form instance such as
                ' MenuInicial that has been disposed is recreated on its next access. That is why
                ' MenuInicial below opens afresh with its designer texts until languages runs at
                ' the end of this handler.
                For i = MdiChildren.Length - 1 To 0 Step -1

                    MdiChildren(i).Close()
                Next

                'Instancia a form


                Dim p As Form = MenuInicial

                'Determina o parent dela como a form principal
                p.MdiParent = Me
                'Mostra-a
                p.Show()
                p.Visible = True
            Else
            End If
        End If

        'Chama a função para alterar o langauge na form main
        languages(language)


    End Sub

    ''' <summary>
    ''' Opens the default MenuInicial instance as a child with the same steps as AcessoMenu, but
    ''' without rerunning languages, so a recreated instance keeps its designer texts.
    ''' </summary>
    Private Sub SubstituirToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        'Instancia a form
        Dim p As Form = MenuInicial

        'Determina o parent dela como a form principal
        p.MdiParent = Me
        'Mostra-a
        p.Show()

        p.Visible = True


    End Sub
    ''' <summary>
    ''' Shows the default About instance as a child of this window; while that instance is alive,
    ''' repeated clicks reuse it rather than creating a second window.
    ''' </summary>
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click

        'Instancia a form
        Dim p As Form = About

        'Determina o parent dela como a form principal
        p.MdiParent = Me

        'Mostra-a
        p.Show()

        p.Visible = True

    End Sub


    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MainLabel1.Click
        ' The address is handed to the shell, which opens it in the default browser; a failure
        ' there raises an exception out of this handler.
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    ''' <summary>
    ''' Relabels this window's menus and the controls of MenuInicial, CalCama, CalCam4, Climas1 and
    ''' Climas2 from DS_Main. Text comes from the column named by the shared language field, so
    ''' callers set that field first. A code with no matching column makes the first row lookup
    ''' throw ArgumentException, and a DS_Main that was never filled throws on the first line.
    ''' </summary>
    Private Sub languages(ByRef lang As String)
        'Lanage change of the main window


        'First replace the language of the main menu
        Dim linhas As Integer = DS_Main.Tables(0).Rows.Count()
        ' Each row is compared against every key in turn, with no exit after a match, which is how
        ' one key such as bMedicoesInt sets controls on two forms. Rows whose Label matches no key
        ' are skipped, and a control with no row keeps its current text. When two rows share a
        ' Label, the later row wins, and a DBNull cell becomes an empty string through ToString,
        ' blanking the control.
        For i As Integer = 0 To linhas - 1

            '1-Menus

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "MenuFicheiro" Then
                ' Menus of this window itself; under EN, for example, the row whose Label is
                ' MenuFicheiro sets MenuFicheiro.Text to that row's EN cell.
                MenuFicheiro.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "LogOutToolStripMenuItem" Then
                LogOutToolStripMenuItem.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "SairToolStripMenuItem" Then
                SairToolStripMenuItem.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "LínguaToolStripMenuItem" Then
                ' The language menu and its items are translated as well, so their captions follow
                ' whichever language was just selected.
                LínguaToolStripMenuItem.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "PortuguêsToolStripMenuItem" Then
                PortuguêsToolStripMenuItem.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "InglêsToolStripMenuItem" Then
                InglêsToolStripMenuItem.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            '2-Labels principais
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Version1" Then
                ' Here the table text is the format string, so it must carry the {0} to {3}
                ' placeholders to show the version; unlike the startup formatting, this works
                ' again on every language change.
                Version1.Text = String.Format(DS_Main.Tables(0).Rows(i)(language).ToString(), My.Application.Info.Version.Major, My.Application.Info.Version.Minor, _
                 My.Application.Info.Version.Build, My.Application.Info.Version.Revision)
            End If

            '3-arrefecimento - dados_gerais
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "rbArrefRapido" Then
                ' MenuInicial is reached through its default instance, so each text lands on
                ' whatever instance is current, and on a newly created one if the previous
                ' instance was disposed.
                MenuInicial.rbArrefRapido.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "rbCongRapida" Then
                MenuInicial.rbCongRapida.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "rbVidragem" Then
                MenuInicial.rbVidragem.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "rbConsFrescos" Then
                MenuInicial.rbConsFrescos.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "rbConsCongelados" Then
                MenuInicial.rbConsCongelados.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "rbConsCongEntProduto" Then
                MenuInicial.rbConsCongEntProduto.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bClimas" Then
                MenuInicial.bClimas.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            '3-arrefecimento - calcama
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Dados Gerais" Then
                ' Tab pages are found by name through TabPages, while the row labels here contain
                ' spaces and differ from those names. If no page has the given name, the lookup
                ' returns Nothing and the Text assignment throws.
                CalCama.TabControl1.TabPages("DadosGerais").Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Dados Específicos" Then
                CalCama.TabControl1.TabPages("DadosEspecificos").Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Dados Selecção" Then
                CalCama.TabControl1.TabPages("DadosSeleccao").Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "GroupBox3" Then
                CalCama.GroupBox3.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bMedicoesInt" Then
                ' bMedicoesInt is matched again in the Climas1 block, so one row gives both forms'
                ' buttons the same text; bMedicoesExt and bTempExterior are shared the same way.
                CalCama.bMedicoesInt.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bMedicoesExt" Then
                CalCama.bMedicoesExt.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "L1Label12" Then
                CalCama.L1Label12.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If


            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "L1Label13" Then
                CalCama.L1Label13.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If


            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "L1Label14" Then
                CalCama.L1Label14.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label1" Then
                CalCama.Label1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If


            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label2" Then
                CalCama.Label2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If


            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label3" Then
                CalCama.Label3.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If


            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label4" Then
                CalCama.Label4.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If


            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "L1Label1" Then
                CalCama.L1Label1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If


            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "L1Label2" Then
                CalCama.L1Label2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "L1Label3" Then
                CalCama.L1Label3.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "L1Label4" Then
                CalCama.L1Label4.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label5" Then
                CalCama.Label5.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label6" Then
                CalCama.Label6.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If


            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label7" Then
                CalCama.Label7.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bTempExterior" Then
                ' bTempExterior also feeds Climas1.bTempExterior, while bTempExterior2 appears
                ' only in this block.
                CalCama.bTempExterior.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bTempExterior2" Then
                CalCama.bTempExterior2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bIsol" Then
                CalCama.bIsol.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bIsol2" Then
                CalCama.bIsol2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bEsp" Then
                CalCama.bEsp.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bEsp2" Then
                CalCama.bEsp2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "GroupBox1" Then
                CalCama.GroupBox1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "GroupBox4" Then
                CalCama.GroupBox4.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bVoltar" Then
                CalCama.bVoltar.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Button1" Then
                CalCama.Button1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "L1Label10" Then
                CalCama.L1Label10.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bCalcular" Then
                CalCama.bCalcular.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label20" Then
                CalCama.Label20.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label8" Then
                CalCama.Label8.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label33" Then
                CalCama.Label33.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label26" Then
                CalCama.Label26.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label10" Then
                CalCama.Label10.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "lDados1" Then
                CalCama.lDados1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "lDados2" Then
                CalCama.lDados2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "lDados3" Then
                CalCama.lDados3.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "lDados4" Then
                CalCama.lDados4.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "lDados5" Then
                CalCama.lDados5.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "lPessoas" Then
                CalCama.lPessoas.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "lPessoasTempo" Then
                CalCama.lPessoasTempo.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "lIluminacao" Then
                CalCama.lIluminacao.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "rbDensCarga" Then
                CalCama.rbDensCarga.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Button4" Then
                CalCama.Button4.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "cboxProdEmbalado" Then
                CalCama.cboxProdEmbalado.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "cbMaquinas" Then
                CalCama.cbMaquinas.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label25" Then
                CalCama.Label25.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label32" Then
                CalCama.Label32.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label21" Then
                CalCama.Label21.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label22" Then
                CalCama.Label22.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If


            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label23" Then
                CalCama.Label23.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label24" Then
                CalCama.Label24.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label29" Then
                CalCama.Label29.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label31" Then
                CalCama.Label31.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label30" Then
                CalCama.Label30.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label13" Then
                CalCama.Label13.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label28" Then
                CalCama.Label28.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label12" Then
                CalCama.Label12.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label11" Then
                CalCama.Label11.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            '4-arrefecimento - calcam4 - Resultados
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label25" Then
                ' None of the keys in this CalCam4 block appears in any other block, so each
                ' matching row sets exactly one CalCam4 control.
                CalCam4.c4Label25.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label26" Then
                CalCam4.c4Label26.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label27" Then
                CalCam4.c4Label27.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label28" Then
                CalCam4.c4Label28.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label29" Then
                CalCam4.c4Label29.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label30" Then
                CalCam4.c4Label30.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label34" Then
                CalCam4.c4Label34.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label35" Then
                CalCam4.c4Label35.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label40" Then
                CalCam4.c4Label40.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label44" Then
                CalCam4.c4Label44.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label45" Then
                CalCam4.c4Label45.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label46" Then
                CalCam4.c4Label46.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label47" Then
                CalCam4.c4Label47.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label48" Then
                CalCam4.c4Label48.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label49" Then
                CalCam4.c4Label49.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label50" Then
                CalCam4.c4Label50.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label51" Then
                CalCam4.c4Label51.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label52" Then
                CalCam4.c4Label52.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label53" Then
                CalCam4.c4Label53.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label59" Then
                CalCam4.c4Label59.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label75" Then
                CalCam4.c4Label75.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label79" Then
                CalCam4.c4Label79.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label80" Then
                CalCam4.c4Label80.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label81" Then
                CalCam4.c4Label81.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label82" Then
                CalCam4.c4Label82.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label83" Then
                CalCam4.c4Label83.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label84" Then
                CalCam4.c4Label84.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label85" Then
                CalCam4.c4Label85.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label86" Then
                CalCam4.c4Label86.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label87" Then
                CalCam4.c4Label87.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label88" Then
                CalCam4.c4Label88.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label65" Then
                CalCam4.c4Label65.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label66" Then
                CalCam4.c4Label66.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label67" Then
                CalCam4.c4Label67.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label68" Then
                CalCam4.c4Label68.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label69" Then
                CalCam4.c4Label69.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label70" Then
                CalCam4.c4Label70.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label71" Then
                CalCam4.c4Label71.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label76" Then
                CalCam4.c4Label76.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label77" Then
                CalCam4.c4Label77.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label78" Then
                CalCam4.c4Label78.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label90" Then
                CalCam4.c4Label90.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label91" Then
                CalCam4.c4Label91.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label92" Then
                CalCam4.c4Label92.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label93" Then
                CalCam4.c4Label93.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label94" Then
                CalCam4.c4Label94.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label95" Then
                CalCam4.c4Label95.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "lblR1_Select" Then
                CalCam4.lblR1_Select.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label11" Then
                CalCam4.c4Label11.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4lDados1" Then
                CalCam4.c4lDados1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label1" Then
                CalCam4.c4Label1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label2" Then
                CalCam4.c4Label2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label3" Then
                CalCam4.c4Label3.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label4" Then
                CalCam4.c4Label4.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label5" Then
                CalCam4.c4Label5.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label6" Then
                CalCam4.c4Label6.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label7" Then
                CalCam4.c4Label7.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label8" Then
                CalCam4.c4Label8.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label9" Then
                CalCam4.c4Label9.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Label10" Then
                CalCam4.c4Label10.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4GroupBox2" Then
                CalCam4.c4GroupBox2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4Button1" Then
                CalCam4.c4Button1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4bDadosEvaporador" Then
                CalCam4.c4bDadosEvaporador.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4bVoltar" Then
                CalCam4.c4bVoltar.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "c4bContinuar" Then
                CalCam4.c4bContinuar.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "gbEvaporador" Then
                CalCam4.gbEvaporador.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            ' 5-Arrefecimento - climas1
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "GroupBox5" Then
                ' Most Climas1 keys carry a cl1 suffix, but bMedicoesInt, bMedicoesExt and
                ' bTempExterior repeat CalCama keys, so those rows fill controls on both forms.
                Climas1.GroupBox5.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bMedicoesInt" Then
                Climas1.bMedicoesInt.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bMedicoesExt" Then
                Climas1.bMedicoesExt.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label1cl1" Then
                Climas1.Label1cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label2cl1" Then
                Climas1.Label2cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label3cl1" Then
                Climas1.Label3cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label4cl1" Then
                Climas1.Label4cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label5cl1" Then
                Climas1.Label5cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label6cl1" Then
                Climas1.Label6cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label7cl1" Then
                Climas1.Label7cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label8cl1" Then
                Climas1.Label8cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label9cl1" Then
                Climas1.Label9cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label10cl1" Then
                Climas1.Label10cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label11cl1" Then
                Climas1.Label11cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label12cl1" Then
                Climas1.Label12cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label13cl1" Then
                Climas1.Label13cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label14cl1" Then
                Climas1.Label14cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Paineltempconst" Then
                Climas1.Paineltempconst.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "L1GroupBox19" Then
                Climas1.L1GroupBox19.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Paineltempvar" Then
                Climas1.Paineltempvar.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "L1GroupBox1" Then
                Climas1.L1GroupBox1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Opbcorredor" Then
                Climas1.Opbcorredor.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "OpBantecamara" Then
                Climas1.OpBantecamara.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "OpBcais" Then
                Climas1.OpBcais.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "OpBsalasem" Then
                Climas1.OpBsalasem.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "OpBsalacom" Then
                Climas1.OpBsalacom.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "OpBoutros" Then
                Climas1.OpBoutros.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label15cl1" Then
                Climas1.Label15cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label16cl1" Then
                Climas1.Label16cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "gbDTm" Then
                Climas1.gbDTm.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Panel3D7" Then
                Climas1.Panel3D7.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label17cl1" Then
                Climas1.Label17cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "L1GroupBox2" Then
                Climas1.L1GroupBox2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "L1GroupBox15" Then
                Climas1.L1GroupBox15.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "OpBisoPU" Then
                Climas1.OpBisoPU.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "OpBisoPE" Then
                Climas1.OpBisoPE.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "OpBisoco" Then
                Climas1.OpBisoco.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "OpBisosi" Then
                Climas1.OpBisosi.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "gbMaquinas" Then
                Climas1.gbMaquinas.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label18cl1" Then
                Climas1.Label18cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label19cl1" Then
                Climas1.Label19cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "GroupBox4cl1" Then
                Climas1.GroupBox4cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "GroupBox2cl1" Then
                Climas1.GroupBox2cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "RadioButton6" Then
                Climas1.RadioButton6.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "RadioButton5" Then
                Climas1.RadioButton5.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Painelisoconst" Then
                Climas1.Painelisoconst.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label20cl1" Then
                Climas1.Label20cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "GroupBox3cl1" Then
                Climas1.GroupBox3cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "BtNespisosim" Then
                Climas1.BtNespisosim.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "BtNespisonao" Then
                Climas1.BtNespisonao.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Painelisovar" Then
                Climas1.Painelisovar.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label21cl1" Then
                Climas1.Label21cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label22cl1" Then
                Climas1.Label22cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label23cl1" Then
                Climas1.Label23cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label24cl1" Then
                Climas1.Label24cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label25cl1" Then
                Climas1.Label25cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label26cl1" Then
                Climas1.Label26cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "GroupBox1cl1" Then
                Climas1.GroupBox1cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bHumidadeSim" Then
                Climas1.bHumidadeSim.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bHumidadeNao" Then
                Climas1.bHumidadeNao.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label27cl1" Then
                Climas1.Label27cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label28cl1" Then
                Climas1.Label28cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bTempExterior" Then
                Climas1.bTempExterior.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bVoltarcl1" Then
                Climas1.bVoltarcl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "BtNform2cl1" Then
                Climas1.BtNform2cl1.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            'Arrefecimento - Climas 2
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "GroupBox4cl2" Then
                ' Every Climas2 key ends in cl2, so each row in this block sets exactly one
                ' Climas2 control.
                Climas2.GroupBox4cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label1cl2" Then
                Climas2.Label1cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "GroupBox1cl2" Then
                Climas2.GroupBox1cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label2cl2" Then
                Climas2.Label2cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label4cl2" Then
                Climas2.Label4cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label5cl2" Then
                Climas2.Label5cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label6cl2" Then
                Climas2.Label6cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label7cl2" Then
                Climas2.Label7cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label8cl2" Then
                Climas2.Label8cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label12cl2" Then
                Climas2.Label12cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label13cl2" Then
                Climas2.Label13cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label3cl2" Then
                Climas2.Label3cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "GroupBox8cl2" Then
                Climas2.GroupBox8cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label15cl2" Then
                Climas2.Label15cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label14cl2" Then
                Climas2.Label14cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "GroupBox5cl2" Then
                Climas2.GroupBox5cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label18cl2" Then
                Climas2.Label18cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "GroupBox6cl2" Then
                Climas2.GroupBox6cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label29cl2" Then
                Climas2.Label29cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label30cl2" Then
                Climas2.Label30cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "GroupBox2cl2" Then
                Climas2.GroupBox2cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If

            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Label23cl2" Then
                Climas2.Label23cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "Button2cl2" Then
                Climas2.Button2cl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bDadosEvaporadorcl2" Then
                Climas2.bDadosEvaporadorcl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bVoltarcl2" Then
                Climas2.bVoltarcl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If
            If DS_Main.Tables(0).Rows(i)("Label").ToString() = "bContinuarcl2" Then
                Climas2.bContinuarcl2.Text = DS_Main.Tables(0).Rows(i)(language).ToString()
            End If


        Next


    End Sub

    ''' <summary>
    ''' Each language item sets the shared code and reruns languages; because the code is Shared,
    ''' anything reading Main.language afterwards sees EN as well.
    ''' </summary>
    Private Sub InglêsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InglêsToolStripMenuItem.Click
        language = "EN"
        languages(language)
    End Sub

    Private Sub PortuguêsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PortuguêsToolStripMenuItem.Click
        ' Selects PT, the same code Main_Load picks for the pt-PT culture.
        language = "PT"
        languages(language)
    End Sub

    ''' <summary>
    ''' ES works only if the Languages table has a column with exactly that name; otherwise
    ''' languages throws on its first row after language has already been changed, and later calls
    ''' that read it throw the same way.
    ''' </summary>
    Private Sub EspanholToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EspanholToolStripMenuItem.Click
        language = "ES"
        languages(language)
    End Sub

    Private Sub AlemãoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlemãoToolStripMenuItem.Click
        ' Same pattern for DE; no startup culture maps to this code, so only this menu item
        ' selects it.
        language = "DE"
        languages(language)
    End Sub
End Class
