Imports System.Reflection
Public Class Probe
    <Fact>
    Public Sub Paths()
        Dim msg As String = ""
        Dim f = Help_Desk.My.MyProject.Forms.fMain
        f.Show()
        Application.DoEvents()
        f.web.Navigate("/tmp/zzz.htm")
        Dim host = GetType(WebBrowserBase).GetProperty("WebHost", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f.web)
        msg &= "HOST " & host.GetType().FullName
        Dim nav = host.Navigation
        msg &= " NAV " & nav.GetType().FullName
        For Each o In New Object() {host, nav}
            For Each fi In o.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public)
                Dim v = fi.GetValue(o)
                msg &= " | " & fi.Name & "=" & If(v Is Nothing, "null", v.ToString)
            Next
        Next
        Throw New Exception(msg)
    End Sub
End Class
