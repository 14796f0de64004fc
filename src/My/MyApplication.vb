Namespace My

    Partial Friend Class MyApplication

        ''' <summary>
        ''' The application framework calls this once at startup to pick the startup form.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.CalCamGarnotra.Main
        End Sub

    End Class

End Namespace
