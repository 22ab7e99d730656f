Imports System.IO
Imports System.Reflection
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a fresh HOME, the stand-ins of stubs/ first on PATH with their log, a new
''' start of either program, and ways to answer a modal dialog and to read what a WebBrowser is
''' asked to show.
''' </summary>
Friend Module Env

    Friend ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))
    Friend ReadOnly Home As String = Path.Combine(Path.GetTempPath(), "solteno-tests-" & Guid.NewGuid.ToString("N"))
    Friend ReadOnly StubLog As String = Path.Combine(Home, "stubs.log")

    Sub New()
        Directory.CreateDirectory(Home)
        Environment.SetEnvironmentVariable("HOME", Home)
        Environment.SetEnvironmentVariable("XDG_DATA_HOME", Path.Combine(Home, ".local", "share"))
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Home, ".config"))
        Environment.SetEnvironmentVariable("PATH", Path.Combine(Root, "stubs") & ":" & Environment.GetEnvironmentVariable("PATH"))
        Environment.SetEnvironmentVariable("STUB_LOG", StubLog)
    End Sub

    ''' <summary>The folder SolteNo is built into, with its "Help Desk" folder.</summary>
    Friend Function SolteNoFolder() As String
        Dim config As String = New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory).Parent.Name
        Return Path.Combine(Root, "002_SolteNo", "src", "bin", config, "net48")
    End Function

    ''' <summary>A first start of SolteNo: default settings (What's New off) and an empty stand-in log.</summary>
    Friend Function StartSolteNo() As SolteNo.fMain
        SolteNo.My.Settings.Reset()
        SolteNo.My.Settings.WhatsNew = False
        SolteNo.My.Settings.Save()
        Return RestartSolteNo()
    End Function

    ''' <summary>The next start: the settings are read back from disk.</summary>
    Friend Function RestartSolteNo() As SolteNo.fMain
        CloseAll()
        File.WriteAllText(StubLog, "")
        SolteNo.My.Settings.Reload()
        Dim f As SolteNo.fMain = SolteNo.My.MyProject.Forms.fMain
        f.currPath = SolteNoFolder()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    Friend Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        SolteNo.My.MyProject.Forms.fMain = Nothing
        Help_Desk.My.MyProject.Forms.fMain = Nothing
    End Sub

    ''' <summary>Runs the message loop until the condition holds or the time is up.</summary>
    Friend Function PumpUntil(ByVal condition As Func(Of Boolean), ByVal ms As Integer) As Boolean
        Dim until As Date = Now.AddMilliseconds(ms)
        Do Until condition() Or Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return condition()
    End Function

    ''' <summary>What the stand-ins were asked to do, once they have had time to write it.</summary>
    Friend Function Ran(ByVal command As String) As Boolean
        Return PumpUntil(Function() File.ReadAllText(StubLog).Contains(command), 8000)
    End Function

    Friend Function StubCalls() As String
        PumpUntil(Function() False, 700)
        Return File.ReadAllText(StubLog)
    End Function

    ''' <summary>
    ''' Acts on the next form of type T (with that title, if one is given) that shows in the next ten
    ''' seconds, from inside its modal loop, as a user would.
    ''' </summary>
    Friend Function OnDialog(Of T As Form)(ByVal act As Action(Of T), Optional ByVal title As String = Nothing) As Timer
        Dim tm As New Timer With {.Interval = 100}
        Dim until As Date = Now.AddSeconds(10)
        AddHandler tm.Tick, Sub()
                                Dim f As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible And (title Is Nothing OrElse x.Text = title))
                                If f IsNot Nothing Or Now > until Then tm.Stop() : tm.Dispose()
                                If f IsNot Nothing Then act(f)
                            End Sub
        tm.Start()
        Return tm
    End Function

    ''' <summary>A press and a release of the left button on the control, at points of its own.</summary>
    Friend Sub Press(ByVal c As Control, ByVal x As Integer, ByVal y As Integer)
        GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    Friend Sub Release(ByVal c As Control, ByVal x As Integer, ByVal y As Integer)
        GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {New MouseEventArgs(MouseButtons.Left, 1, x, y, 0)})
    End Sub

    ''' <summary>
    ''' Mono's WebBrowser has no engine here: this records the pages the program asks it for.
    ''' </summary>
    Friend Class Pages
        Inherits RealProxy
        Friend ReadOnly Asked As New List(Of String)

        Friend Sub New(ByVal web As WebBrowser)
            MyBase.New(GetType(WebBrowserBase).GetProperty("WebHost", BindingFlags.NonPublic Or BindingFlags.Instance).PropertyType)
            GetType(WebBrowserBase).GetField("webHost", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(web, GetTransparentProxy())
        End Sub

        Private Sub New(ByVal type As Type, ByVal asked As List(Of String))
            MyBase.New(type)
            Me.Asked = asked
        End Sub

        Friend ReadOnly Property Last As String
            Get
                Return Asked.LastOrDefault()
            End Get
        End Property

        Public Overrides Function Invoke(ByVal msg As IMessage) As IMessage
            Dim c As IMethodCallMessage = msg
            Dim type As Type = CType(c.MethodBase, MethodInfo).ReturnType
            Dim result As Object = Nothing
            If c.MethodName = "get_Navigation" Then result = New Pages(type, Asked).GetTransparentProxy()
            If c.MethodName = "Go" AndAlso TypeOf c.InArgs(0) Is String Then Asked.Add(c.InArgs(0))
            If c.MethodName = "Back" Or c.MethodName = "Forward" Or c.MethodName = "Reload" Then Asked.Add(c.MethodName)
            If result Is Nothing AndAlso type.IsValueType AndAlso type IsNot GetType(Void) Then result = Activator.CreateInstance(type)
            Return New ReturnMessage(result, Nothing, 0, c.LogicalCallContext, c)
        End Function
    End Class

End Module
