' Drives Help_Desk's main form in this process, with a Pages proxy placed in its WebBrowser so
' that each page it asks for is recorded. One test instead runs Help.exe under mono to see which
' page its switches open at start.
Imports System.IO
Imports System.Reflection

Public Class HelpDeskTests
    Implements IDisposable

    Private ReadOnly desk As Help_Desk.fMain
    Private ReadOnly web As Pages

    Public Sub New()
        CloseAll()
        desk = Help_Desk.My.MyProject.Forms.fMain
        ' Here the pages lie beside the test assembly, as they lie beside Help.exe.
        GetType(Help_Desk.fMain).GetField("currPath", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(desk, AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c))
        desk.Show()
        ' The proxy is put in after Show, so Asked starts empty and any page opened while the form
        ' loaded is not in it; the topic test counts on that.
        web = New Pages(desk.web)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

    ''' <summary>Starts Help.exe with its switches and returns what it traced until its window loaded.</summary>
    Private Function StartHelp(ByVal switches As String) As String
        ' Mono's --trace prints ENTER and LEAVE lines for calls to the named methods: here
        ' Navigate, SelectedIndex and the form's Load.
        Dim info As New ProcessStartInfo("mono", "--trace=M:System.Windows.Forms.WebBrowser:Navigate,M:System.Windows.Forms.TabControl:set_SelectedIndex,M:Help_Desk.fMain:fMain_Load Help.exe " & switches)
        info.WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory
        info.UseShellExecute = False
        info.RedirectStandardOutput = True
        Dim trace As New Text.StringBuilder
        Using p As Process = Process.Start(info)
            Do
                Dim line As String = p.StandardOutput.ReadLine()
                ' Reading stops at the end of output or when Load returns, so only the framework
                ' calls made while loading are kept.
                If line Is Nothing OrElse line.Contains("LEAVE: Help_Desk.fMain:fMain_Load") Then Exit Do
                If line.Contains("ENTER: System.Windows.Forms") Then trace.AppendLine(line)
            Loop
            ' The window would otherwise stay open.
            p.Kill()
        End Using
        Return trace.ToString
    End Function

    <Fact>
    Public Sub StartOpensWelcomeOrThePageOfTheLastSwitch()
        Dim lines As String() = StartHelp("/FAQ").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Contains("\FAQ.htm]", lines.Last(Function(l) l.Contains("Navigate")))
        Assert.Contains("\welcome.htm]", StartHelp("/Unknown").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Last(Function(l) l.Contains("Navigate")))
        ' With several switches the last one decides, and the tab control's last selected index is
        ' 1.
        lines = StartHelp("/About /Search /Limited").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Contains("\Limited.htm]", lines.Last(Function(l) l.Contains("Navigate")))
        Assert.EndsWith(", 1)", lines.Last(Function(l) l.Contains("set_SelectedIndex")))
    End Sub

    <Fact>
    Public Sub TopicOpensItsPageAndTheUpdateSite()
        desk.TreeV.SelectedNode = desk.TreeV.Nodes(7)
        Assert.EndsWith("\FAQ.htm", web.Last)
        ' Information has no page of its own.
        desk.TreeV.SelectedNode = desk.TreeV.Nodes(3)
        ' Still one entry, because node 3 asked for no page.
        Assert.Equal(1, web.Asked.Count)
        desk.TreeV.SelectedNode = desk.TreeV.Nodes(8)
        ' Nodes 8 and 9 open web addresses rather than pages from the folder.
        Assert.Equal("http://switchboard-updates.example/phonebook.php", web.Last)
        desk.TreeV.SelectedNode = desk.TreeV.Nodes(9)
        Assert.Equal("http://switchboard-updates.example/", web.Last)
    End Sub

    <Fact>
    Public Sub SearchListsThePagesHoldingTheKeywordsInAnyCase()
        desk.tabC.SelectedIndex = 1
        desk.tFind.Text = "FADES"
        Assert.True(desk.bSearch.Enabled)
        desk.bSearch.PerformClick()
        ' An upper-case keyword finds pages in any case; the results are sorted first because
        ' their order is not fixed.
        Assert.Equal({"Main", "Settings"}, desk.ListB.Items.Cast(Of String).OrderBy(Function(s) s))
        desk.ListB.SelectedItem = "Settings"
        Assert.EndsWith("/Settings.htm", web.Last)
        ' On Windows a new search's Clear drops the selection with this event; Mono's raises none.
        desk.ListB.SelectedIndex = -1
        Assert.EndsWith("/Settings.htm", web.Last)
    End Sub

    <Fact>
    Public Sub SearchWithoutResultsOrKeywords()
        desk.tabC.SelectedIndex = 1
        desk.tFind.Text = "nowhere-to-be-found"
        desk.bSearch.PerformClick()
        ' With no match, the list holds one placeholder item and is disabled; an empty keyword
        ' disables the search button.
        Assert.Equal({"No results found"}, desk.ListB.Items.Cast(Of String))
        Assert.False(desk.ListB.Enabled)
        desk.tFind.Text = ""
        Assert.False(desk.bSearch.Enabled)
    End Sub

    <Fact>
    Public Sub BackForwardAndRefresh()
        desk.BBack.PerformClick()
        desk.BForward.PerformClick()
        desk.BRefresh.PerformClick()
        ' Each button makes exactly one call on the browser, in the order pressed.
        Assert.Equal({"Back", "Forward", "Reload"}, web.Asked)
    End Sub

    ' Without a window manager, Mono under Xvfb reports no maximized or minimized state.
    <Fact>
    Public Sub WindowMovesAndResizes()
        Dim left As Integer = desk.Left, width As Integer = desk.Width
        Press(desk, 100, 20) : Release(desk, 130, 25)
        ' Pressing at (100,20) and releasing at (130,25) moves the window 30 to the right;
        ' dragging the resize button 40 to the right widens it by 40.
        Assert.Equal(left + 30, desk.Left)
        Press(desk.bResize, 5, 5) : Release(desk.bResize, 45, 5)
        Assert.Equal(width + 40, desk.Width)
    End Sub

End Class
