Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            ' SolteNo starts Help.exe by a path with backslashes. Under Mono the assemblies beside
            ' Help.exe are then looked for in the wrong folder, so they are loaded from its own.
            AddHandler AppDomain.CurrentDomain.AssemblyResolve, AddressOf FromOwnFolder
            Me.MainForm = Global.Help_Desk.fMain
        End Sub

        Private Function FromOwnFolder(ByVal sender As Object, ByVal e As System.ResolveEventArgs) As System.Reflection.Assembly
            Dim file As String = IO.Path.Combine(System.Windows.Forms.Application.StartupPath, New System.Reflection.AssemblyName(e.Name).Name & ".dll")
            If IO.File.Exists(file) Then Return System.Reflection.Assembly.LoadFrom(file) Else Return Nothing
        End Function

    End Class

End Namespace
