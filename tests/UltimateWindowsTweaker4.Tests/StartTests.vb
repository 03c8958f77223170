''' <summary>
''' Job 1 and 3: the main window opens with its side bar, and each side link shows its tabs.
''' </summary>
Public Class StartTests
    Public Sub TestStartShowsSideBarAndSystemInformation()
        Dim main = OpenMainWindow()
        Check(main.Visible, "the main window is shown")
        Check(main.sidesysinfo.Font.Bold, "System Information is the selected side link")
        Check(main.TabControl1.TabPages.Contains(main.SysInfo), "the System Information page is shown")
        Check(Not main.TabControl1.TabPages.Contains(main.Taskbar1), "the Customization pages are not shown")
    End Sub
End Class
