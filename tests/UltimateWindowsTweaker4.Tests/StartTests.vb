''' <summary>
''' Jobs 1, 3 and 19: the start with its first-run notice, the side bar, and closing with its notice.
''' </summary>
Public Class StartTests
    Public Sub TestStartShowsSideBarAndFirstRunNoticeOnce()
        ' The first-run value is deleted without an error if it is missing, so this start behaves
        ' as the first one.
        Registry.CurrentUser.OpenSubKey(RegistryNames.TextL0(), True).DeleteValue(RegistryNames.TextM1(), False)
        Dim main = OpenMainWindow()
        Check(main.Visible, "the main window is shown")
        Check(main.sidesysinfo.Font.Bold, "System Information is the selected side link")
        Check(main.TabControl1.SelectedTab Is main.SysInfo, "the System Information page is shown")
        Check(Not main.TabControl1.TabPages.Contains(main.Taskbar1), "the Customization pages are not shown")
        ' WaitFor polls because the notice can appear after Show returns; Harness records its text
        ' when the timer answers it.
        Check(WaitFor(Function() Messages.Contains(RegistryNames.TextM0())), "the first-run notice is shown")
        Check(Registry.CurrentUser.OpenSubKey(RegistryNames.TextL0()).GetValue(RegistryNames.TextM1()) = 0, "the first-run flag is cleared")
        ' BackgroundWorker2 must also be idle, so the restore-point job has finished before
        ' CloseAll.
        Check(WaitFor(Function() Messages.Contains(Language.T.SystemRestore) AndAlso Not main.BackgroundWorker2.IsBusy), "the first start creates a restore point")
        ' CloseAll closes every form and clears Messages, so the second start's check sees only
        ' its own notices.
        CloseAll()
        OpenMainWindow()
        Check(Not Messages.Contains(RegistryNames.TextM0()), "the first-run notice shows only once")
    End Sub

    Public Sub TestEachSideLinkShowsItsOwnTabs()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        ' Each side link maps to exactly its own tabs. System Information comes last, which leaves
        ' the window in its starting section.
        Dim sections = New Dictionary(Of LinkLabel, TabPage()) From {
            {main.sidecustomiza, {main.Windows_10, main.Taskbar1, main.FileExplorer, main.UniversalUI, main.ThisPc}},
            {main.sideuser, {main.UserAccounts}},
            {main.sideperformance, {main.Performance}},
            {main.sidesecurity, {main.Security, main.Privacy}},
            {main.sideie, {main.IE}},
            {main.sideunnamed, {main.UniversalApps, main.DesktopContextMenu2, main.DesktopContextMenu, main.OtherContextMenus}},
            {main.sideadditional, {main.Additional}},
            {main.sideabout, {main.About, main.TroubleshootUWT}},
            {main.sidesysinfo, {main.SysInfo}}}
        For Each section In sections
            ClickLink(section.Key)
            Check(section.Key.Font.Bold, section.Key.Text & " is the selected side link")
            For Each page In section.Value
                Check(main.TabControl1.TabPages.Contains(page), section.Key.Text & " shows " & page.Text)
            Next
            ' Where is lazy, so it is evaluated against the tabs shown after this link's click
            ' when Any runs.
            Dim others = main.TabControl1.TabPages.Cast(Of TabPage)().Where(Function(p) Not section.Value.Contains(p))
            Check(Not others.Any(), section.Key.Text & " shows no other section's tabs")
        Next
    End Sub

    Public Sub TestCloseShowsTheClosingNoticeOnceAndCloses()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        ' The closing-notice flag is set to 1 after the window opens, so Close finds it set. The
        ' check below expects Close to reset it to 0.
        Registry.CurrentUser.OpenSubKey(RegistryNames.D(), True).CreateSubKey(RegistryNames.db()).SetValue(RegistryNames.E(), 1)
        ClickLink(main.sidecustomiza)
        Click(main.Button3)
        Check(Not main.Visible, "Close closes the main window")
        Check(Messages.Contains(RegistryNames.em()), "the closing notice is shown")
        Check(Registry.CurrentUser.OpenSubKey(RegistryNames.D()).OpenSubKey(RegistryNames.db()).GetValue(RegistryNames.E()) = 0, "the closing notice is reset")
    End Sub
End Class
