Imports System.Reflection

''' <summary>
''' Job 11: the Search window finds tweaks by their text or hint, lists and highlights them, opens
''' a found tweak's section and tab, and clears the highlights when it closes.
''' </summary>
Public Class SearchTests
    ''' <summary>
    ''' The Search window is opened from the link, and the test waits for it for up to WaitFor's
    ''' default 20 seconds. If it never appears, First throws and the test fails.
    ''' </summary>
    Private Shared Function OpenSearch(main As App1) As Search
        ClickLink(main.LinkLabel9)
        WaitFor(Function() Application.OpenForms.OfType(Of Search)().Any())
        Return Application.OpenForms.OfType(Of Search)().First()
    End Function

    ''' <summary>
    ''' The text is set before the search button is clicked. DoEvents lets the list and highlights
    ''' update before the checks read them.
    ''' </summary>
    Private Shared Sub SearchFor(search As Search, text As String)
        search.searchText.Text = text
        search.Button9.PerformClick()
        Application.DoEvents()
    End Sub

    Public Sub TestSearchListsHighlightsOpensAndClears()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        Dim search = OpenSearch(main)
        SearchFor(search, "clipboard")
        Check(search.ListBox1.Items.Contains("Clear Clipboard"), "the tweak whose text holds the word is listed")
        Check(main.clearclipboard.BackColor = Color.LightGreen, "the found tweak is highlighted")
        search.ListBox1.SelectedItem = "Clear Clipboard"
        ' OnMouseDoubleClick is protected, so it is invoked through reflection with a click count
        ' of 2. The item is selected beforehand because the double-click acts on the selected
        ' entry.
        GetType(ListBox).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(search.ListBox1, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
        Application.DoEvents()
        ' A bold side link is how these tests tell which section is open.
        Check(main.sideunnamed.Font.Bold, "the tweak's section is opened")
        Check(main.TabControl1.SelectedTab Is main.DesktopContextMenu, "the tweak's tab is selected")
        ' Closing the window is expected to restore the found control's White background.
        search.Close()
        Application.DoEvents()
        Check(main.clearclipboard.BackColor = Color.White, "closing the window clears the highlights")
    End Sub

    Public Sub TestSearchMatchesHintsAndMapsSectionsOfOtherTabs()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        Dim search = OpenSearch(main)
        ' This phrase is expected to appear in the prefetch option's hint, not in its caption.
        SearchFor(search, "boost up the startup")
        Check(search.ListBox1.Items.Contains(main.disableprefetchser.Text), "a tweak is found by its hint")
        search.ListBox1.SelectedItem = main.disableprefetchser.Text
        GetType(ListBox).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(search.ListBox1, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
        Application.DoEvents()
        Check(main.sideperformance.Font.Bold AndAlso main.TabControl1.SelectedTab Is main.Performance, "the Performance section opens")
        ' Label1 is expected to show the Performance tab's own caption.
        Check(search.Label1.Text = main.Performance.Text, "a tab outside the named groups keeps its caption")
        ' ExecutiveInfoBar sits on the window outside the tab pages, and it is searched for by its
        ' own caption.
        SearchFor(search, main.ExecutiveInfoBar.Text)
        search.ListBox1.SelectedItem = main.ExecutiveInfoBar.Text
        GetType(ListBox).GetMethod("OnMouseDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(search.ListBox1, {New MouseEventArgs(MouseButtons.Left, 2, 5, 5, 0)})
        Check(main.ExecutiveInfoBar.BackColor = Color.LightGreen, "a tweak on the window itself, outside the tabs, is highlighted")
    End Sub
End Class
