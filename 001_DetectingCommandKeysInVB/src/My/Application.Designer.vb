Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.DetectingCommandKeysInVB.IntroForm
        End Sub
    End Class
End Namespace
