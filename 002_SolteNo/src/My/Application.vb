' Sets fMain as the main form shown when SolteNo starts.
Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.SolteNo.fMain
        End Sub

    End Class

End Namespace
