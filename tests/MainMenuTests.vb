''' <summary>Jobs 3, 4 and 5: the Língua menu, Ficheiro > Log Out and About.</summary>
Public Class MainMenuTests

    <Fact>
    Public Sub LanguageMenu_RetitlesEachKindOfForm()
        ' UI.Start stores the serial in the test registry, clears recorded messages and closes any
        ' open Main before showing a fresh one, so each test begins from a new main form.
        Dim main = UI.Start("any-serial")
        ' Texts of table Languages (BDLanguages.sql): Main's menu, the start menu, CalCama, CalCam4, Climas1, Climas2.
        Dim expected = New Dictionary(Of String, String()) From {
            {"PT", {"Ficheiro", "Câmara Conservação Frescos", "SELECCIONAR APARELHOS", "Voltar", "Menu Inicial", "Voltar"}},
            {"ES", {"Archivo", "Cámara de Conservación de Frescos", "SELECCIONAR EQUIPOS", "Volver", "Menú Inicial", "Volver"}},
            {"EN", {"File", "Fresh Products Cold Room", "SELECT UNITS", "Back", "Start Menu", "Back"}},
            {"DE", {"Datei", "Kühlraum für Frischware", "GERÄTE AUSWÄHLEN", "Zurück", "Startmenü", "Zurück"}}}
        ' The loop looks up the menu item by each key of expected, so both dictionaries must hold
        ' the same four keys.
        Dim items = New Dictionary(Of String, ToolStripMenuItem) From {
            {"PT", main.PortuguêsToolStripMenuItem}, {"ES", main.EspanholToolStripMenuItem},
            {"EN", main.InglêsToolStripMenuItem}, {"DE", main.AlemãoToolStripMenuItem}}
        For Each lang In expected.Keys
            ' Clicking and reading happen in one Run on the forms' thread, because the default
            ' form instances belong to that thread; reading a form through UI.Forms creates its
            ' default instance if none exists yet.
            Dim shown = UI.Run(Function()
                                   items(lang).PerformClick()
                                   Dim f = UI.Forms
                                   Return {main.MenuFicheiro.Text, f.MenuInicial.rbConsFrescos.Text, f.CalCama.bCalcular.Text,
                                           f.CalCam4.c4bVoltar.Text, f.Climas1.bVoltarcl1.Text, f.Climas2.bVoltarcl2.Text}
                               End Function)
            ' The six texts are compared in the order the array was built, which is the column
            ' order of each expected row.
            Assert.Equal(expected(lang), shown)
        Next

        ' A dialog takes its texts from the table when it opens (here in German, the last choice).
        Dim title As String = Nothing
        ' Records the dialog's title before pressing its Button1tenu; the CType fails for any
        ' other form type, and UI then closes that form and makes Run rethrow the failure.
        UI.OnDialog = Sub(f)
                          title = f.Text
                          CType(f, Temp_Exterior_NaoUniforme).Button1tenu.PerformClick()
                      End Sub
        ' Finally clears OnDialog even when the test fails, so later tests fall back to closing
        ' any modal form.
        Try
            Dim calcular = UI.Run(Function()
                                      UI.Forms.MenuInicial.rbConsFrescos.PerformClick()
                                      ' This click brings up the dialog whose title the handler
                                      ' above captures.
                                      UI.Forms.CalCama.bTempExterior2.PerformClick()
                                      Return UI.Forms.CalCama.bCalcular.Text
                                  End Function)
            Assert.Equal("GERÄTE AUSWÄHLEN", calcular)
        Finally
            UI.OnDialog = Nothing
        End Try
        Assert.Equal("Nicht einheitliche Außentemperaturen", title)
    End Sub

    ''' <summary>Portuguese asks in Portuguese; every other language (here German) asks in English.</summary>
    <Theory>
    <InlineData("PT", "Atenção! Perderá todos os dados já introduzidos!")>
    <InlineData("DE", "Caution! All data already introduced will be lost!")>
    Public Sub LogOut_AsksThenClosesEveryChildAndReopensTheStartMenu(ByVal lang As String, ByVal question As String)
        Dim main = UI.Start("any-serial")
        Dim calcama = UI.Run(Function()
                                 ' German stands for every language other than Portuguese,
                                 ' matching the two inline questions.
                                 If lang = "PT" Then main.PortuguêsToolStripMenuItem.PerformClick() Else main.AlemãoToolStripMenuItem.PerformClick()
                                 UI.Forms.MenuInicial.rbConsFrescos.PerformClick()
                                 ' Opening About adds a second MDI child, so the later OK must
                                 ' close it as well as CalCama.
                                 main.AboutToolStripMenuItem.PerformClick()
                                 Return UI.Forms.CalCama
                             End Function)
        ' Drops messages recorded during setup, so the assertion below sees only the Log Out
        ' question.
        UI.Messages.Clear()
        ' Cancel keeps every window.
        UI.Run(Sub() main.LogOutToolStripMenuItem.PerformClick())
        Assert.Equal({question}, UI.Messages)
        ' Both parts must be false: CalCama is still open and the Língua menu stays hidden while a
        ' project is under way.
        Assert.False(UI.Run(Function() calcama.IsDisposed OrElse main.LínguaToolStripMenuItem.Visible))
        ' OK closes CalCama, About and the hidden start menu, and shows a fresh start menu.
        UI.Answer = "OK"
        ' Answer is reset in Finally so that no message box in a later test gets OK pressed by
        ' accident.
        Try
            UI.Run(Sub() main.LogOutToolStripMenuItem.PerformClick())
        Finally
            UI.Answer = Nothing
        End Try
        UI.Run(Sub()
                   Assert.True(calcama.IsDisposed)
                   ' Assert.Single fails unless exactly one MDI child remains, which shows that
                   ' About and the old start menu were closed too.
                   Dim menu = Assert.Single(main.MdiChildren)
                   Assert.Same(UI.Forms.MenuInicial, menu)
                   Assert.True(menu.Visible)
                   ' A null projecto shows that the new start menu carries no project over from
                   ' before.
                   Assert.Null(UI.Forms.MenuInicial.projecto)
                   Assert.True(main.LínguaToolStripMenuItem.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub About_OpensAsChildOfMain()
        Dim main = UI.Start("any-serial")
        UI.Run(Sub()
                   main.AboutToolStripMenuItem.PerformClick()
                   Assert.True(UI.Forms.About.Visible)
                   ' About is an MDI child of main rather than a separate top-level window.
                   Assert.Same(main, UI.Forms.About.MdiParent)
               End Sub)
    End Sub

End Class
