''' <summary>Jobs 1 and 2: the start and the serial registration (Login).</summary>
Public Class StartTests

    <Fact>
    Public Sub WithSerial_MainShowsStartMenuWithLanguageTexts()
        Dim main = UI.Start("any-serial")
        UI.Run(Sub()
                   Dim menu = UI.Forms.MenuInicial
                   Assert.True(menu.Visible)
                   Assert.Same(main, menu.MdiParent)
                   ' Reads the rbArrefRapido row of Main's first table in the column named by
                   ' Main.language, so the test follows whichever language Main chose at start.
                   Dim expected = Main.DS_Main.Tables(0).Select("Label = 'rbArrefRapido'")(0)(Main.language).ToString()
                   Assert.Equal(expected, menu.rbArrefRapido.Text)
                   ' Guards against an empty cell, which would let an empty button text pass the
                   ' check above.
                   Assert.NotEqual("", expected)
               End Sub)
    End Sub

    <Fact>
    Public Sub WithoutSerial_LoginAsksToFillTheBoxRefusesWrongSerialAndWritesNothing()
        Dim shown As Boolean = False
        ' Handles only Login: on its first showing it presses OK with the box empty, then types a
        ' wrong serial and presses OK again, and it closes any later showing.
        UI.OnDialog = Sub(f)
                          Dim login = TryCast(f, Login)
                          If login Is Nothing Then Return
                          If Not shown Then
                              shown = True
                              login.OK.PerformClick()
                              login.TextBox1.Text = "WRONG-123"
                              login.OK.PerformClick()
                          Else
                              login.Close()
                          End If
                      End Sub
        Try
            ' A Nothing serial removes the registry value, so Main starts with Login instead of
            ' the start menu.
            UI.Start(Nothing)
        Finally
            UI.OnDialog = Nothing
        End Try
        Assert.True(shown)
        ' The empty box is asked to be filled; the wrong serial is refused (no serial ships).
        Assert.Equal(2, UI.Messages.Count)
        Assert.Contains("preencher", UI.Messages(0))
        Assert.Null(UI.Serial())
        ' m_MenuInicial is tested first so that checking does not create a start menu through the
        ' default instance.
        Assert.False(UI.Run(Function() UI.Forms.m_MenuInicial IsNot Nothing AndAlso UI.Forms.MenuInicial.Visible))
    End Sub

End Class
