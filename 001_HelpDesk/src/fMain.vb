''' <summary>
''' A help viewer that shows the .htm pages in the program's folder in the web control. A
''' command-line switch picks the start page, a tree or a text search picks later pages, and the
''' form can be dragged to move it or resized from a grip. Moving and resizing share state across
''' two handlers: MouseDown stores the press point in the Text of X and Y and disables sys. MouseUp
''' acts only while sys is disabled, applies the distance moved, then re-enables sys.
''' </summary>
Public Class fMain

    ''' <summary>
    ''' Folder of the running executable; every local page path is built by appending a file name to
    ''' it.
    ''' </summary>
    Private currPath As String = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)

    Private Sub fMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        BBack.BackgroundImage = My.Resources.back.ToBitmap
        BForward.BackgroundImage = My.Resources.forward.ToBitmap
        BRefresh.BackgroundImage = My.Resources.brefresh.ToBitmap
        ' The welcome page loads first, and a matching switch then navigates over it. Matching is
        ' exact and case-sensitive, so "/main" is ignored, and "/Search" only changes tab and
        ' leaves the welcome page on show.
        web.Navigate(currPath & "\welcome.htm")
        For Each arg As String In My.Application.CommandLineArgs
            If arg = "/Main" Then
                web.Navigate(currPath & "\Main.htm")
            ElseIf arg = "/Search" Then
                tabC.SelectedTab = tabSearch
            ElseIf arg = "/About" Then
                web.Navigate(currPath & "\About.htm")
            ElseIf arg = "/Start" Then
                web.Navigate(currPath & "\Start.htm")
            ElseIf arg = "/FAQ" Then
                web.Navigate(currPath & "\FAQ.htm")
            ElseIf arg = "/Limited" Then
                web.Navigate(currPath & "\Limited.htm")
            ElseIf arg = "/Prop" Then
                web.Navigate(currPath & "\Properties.htm")
            ElseIf arg = "/Settings" Then
                web.Navigate(currPath & "\Settings.htm")
            ElseIf arg = "/Viewer" Then
                web.Navigate(currPath & "\ImageViewer.htm")
            ElseIf arg = "/WhatsNew" Then
                web.Navigate(currPath & "\WhatsNew.htm")
            End If
        Next

    End Sub

    Private Sub fMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown

        ' The point is kept as text and turned back into a number by implicit conversion when
        ' MouseUp subtracts it.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll

    End Sub

    Private Sub fMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp

        If Not sys.Enabled Then
            Me.Cursor = Cursors.Arrow
            ' The window moves only on release, by the whole drag: pressed at (10,5) and released
            ' at (110,45), it moves 100 right and 40 down.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub TreeV_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeV.AfterSelect

        Try
            ' A node with no Tag makes ToString throw; the empty Catch skips it so the caption
            ' checks below still run.
            web.Navigate(currPath & "\" & TreeV.SelectedNode.Tag.ToString)
        Catch ex As Exception

        End Try
        ' These two nodes are matched by caption and send the browser to online pages instead of a
        ' local file.
        If TreeV.SelectedNode.Text = "Updates" Then
            web.Navigate("http://switchboard-updates.example/phonebook.php")
        ElseIf TreeV.SelectedNode.Text = "Online" Then
            web.Navigate("http://switchboard-updates.example/")
        End If

    End Sub

    Private Sub bMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMax.Click

        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If

    End Sub

    ''' <summary>
    ''' End stops the process at once, without raising the form's closing events.
    ''' </summary>
    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click

        End

    End Sub

    Private Sub bMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMin.Click

        Me.WindowState = FormWindowState.Minimized

    End Sub

    Private Sub bResize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bResize.Click

    End Sub

    ''' <summary>
    ''' The same capture as for moving, but the cursor is left as it is and MouseUp changes the size
    ''' instead.
    ''' </summary>
    Private Sub bResize_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bResize.MouseDown

        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False

    End Sub

    Private Sub bResize_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bResize.MouseUp

        If Not sys.Enabled Then
            ' The size grows by the drag distance: 30 right and 20 up widens the form by 30 and
            ' makes it 20 shorter.
            Me.Width = Me.Width + (e.Location.X - X.Text)
            Me.Height = Me.Height + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If

    End Sub

    Private Sub tFind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tFind.TextChanged

        ' In VB an empty string equals Nothing, so the search button and the Enter key stay off
        ' until there is some text.
        If tFind.Text <> Nothing Then
            bSearch.Enabled = True
            Me.AcceptButton = bSearch
        Else
            bSearch.Enabled = False
            Me.AcceptButton = Nothing
        End If

    End Sub

    Private Sub bSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSearch.Click

        ListB.Items.Clear()
        ListB.Enabled = True
        ' The search is case-insensitive and looks at the whole raw file, so text inside markup
        ' can also match.
        For Each page As String In My.Computer.FileSystem.GetFiles(currPath, FileIO.SearchOption.SearchTopLevelOnly, "*.htm")
            Dim content As String = My.Computer.FileSystem.ReadAllText(page).ToLower
            If content.Contains(tFind.Text.ToLower) Then
                Dim filename As String = My.Computer.FileSystem.GetFileInfo(page).Name
                ' Drops the four characters of ".htm" so that the list shows bare page names.
                filename = filename.Remove(filename.Length - 4, 4)
                ListB.Items.Add(filename)
            End If
        Next
        ' The placeholder goes into a disabled list, so it cannot be picked and opened as a page.
        If ListB.Items.Count = 0 Then
            ListB.Enabled = False
            ListB.Items.Add("No results found")
        End If

    End Sub

    ''' <summary>
    ''' Rebuilds the page path by adding ".htm" back to the name that the search removed it from.
    ''' </summary>
    Private Sub ListB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListB.SelectedIndexChanged

        ' A new search clears the list, which leaves nothing selected, and the page on show stays.
        If ListB.SelectedItem IsNot Nothing Then web.Navigate(currPath + "/" + ListB.SelectedItem + ".htm")

    End Sub

    Private Sub tabC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabC.SelectedIndexChanged

        ' Moving focus to the box lets the user type a search term at once after switching tabs.
        If tabC.SelectedTab Is tabSearch Then
            tFind.Focus()
        End If

    End Sub

    Private Sub BBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBack.Click
        ' Back, forward and refresh use the browser's own history, so they also cover the welcome
        ' page and any online page visited.
        web.GoBack()
    End Sub

    Private Sub BForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BForward.Click
        web.GoForward()
    End Sub

    Private Sub BRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BRefresh.Click
        web.Refresh()
    End Sub

End Class
