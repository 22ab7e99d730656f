Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Help_Desk.fMain
        End Sub

    End Class

End Namespace
