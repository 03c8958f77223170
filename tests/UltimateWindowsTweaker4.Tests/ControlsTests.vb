Imports System.Reflection

''' <summary>
''' Jobs 15, 17 and 18: the system tools and one-click fixes, the linked controls, and the links.
''' </summary>
Public Class ControlsTests
    ''' <summary>
    ''' Reads the log in RUN_DIR where the tests expect started commands to be written, one per
    ''' line. A missing file reads as empty, so WaitFor keeps polling instead of throwing.
    ''' </summary>
    Private Shared Function Commands() As String
        Dim log = Path.Combine(Environment.GetEnvironmentVariable("RUN_DIR"), "commands.log")
        Return If(File.Exists(log), File.ReadAllText(log), "")
    End Function

    Public Sub TestToolButtonsStartTheirTools()
        SkipFirstRunNotice()
        ' The log is deleted first so that only commands started by this test are found.
        File.Delete(Path.Combine(Environment.GetEnvironmentVariable("RUN_DIR"), "commands.log"))
        Dim main = OpenMainWindow()
        SelectPage(main, main.SysInfo)
        Click(main.sfcscan)
        Click(main.dism)
        ClickLink(main.sideperformance)
        ' The Performance page is among the tabs only after its side link has been clicked, so the
        ' link is clicked before the page is selected.
        SelectPage(main, main.Performance)
        Click(main.resmonper)
        ClickLink(main.sideuser)
        SelectPage(main, main.UserAccounts)
        Click(main.Button6)
        Click(main.CommandLink1)
        Click(main.CommandLink3)
        ' Each expected command must match a whole log line. The text is split on line feeds with
        ' empty entries dropped, so a command that is only part of a longer line does not count.
        For Each started As String In {RegistryNames.fRb(), RegistryNames.RestartNoticeCommandLine(), RegistryNames.fQ(), RegistryNames.fN(), RegistryNames.mWa(), RegistryNames.mX()}
            Check(WaitFor(Function() Commands().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Contains(started)), started & " is started")
        Next
    End Sub

    Public Sub TestShortcutArrowButtonTogglesItsValueAndCaption()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        ClickLink(main.sidecustomiza)
        SelectPage(main, main.FileExplorer)
        Dim key = Registry.LocalMachine.OpenSubKey(RegistryNames.CRa()).OpenSubKey(RegistryNames.Q()).OpenSubKey(RegistryNames.Cr())
        main.removeshortarrows.Text = ""
        Click(main.removeshortarrows)
        Check(main.removeshortarrows.Text = RegistryNames.Ct(), "the caption shows the arrows removed")
        ' Single requires exactly one value under the key after the first click. Its name is
        ' recorded so the second click can be checked to delete that same value, whatever it is
        ' called.
        Dim value = key.OpenSubKey(RegistryNames.CS()).GetValueNames().Single()
        Click(main.removeshortarrows)
        Check(main.removeshortarrows.Text = RegistryNames.CU(), "a second click shows the arrows back")
        Check(Not key.OpenSubKey(RegistryNames.CS()).GetValueNames().Contains(value), "a second click deletes the value")
    End Sub

    Public Sub TestEdgeDownloadLocationIsChosenAndStored()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        ' RemoveTab and AddTab are called directly before the Edge page is selected. None of the
        ' side-link sections listed in StartTests shows that page.
        main.RemoveTab()
        main.AddTab()
        SelectPage(main, main.MicrosoftEdge)
        ' The Edge key tree is removed first, with its absence tolerated, so the check can prove
        ' that the click creates the key.
        Registry.CurrentUser.DeleteSubKeyTree(RegistryNames.aY(), False)
        ' ChosenFolder is set only around the click. While it is not Nothing, Harness's timer
        ' answers any visible folder browser with it; clearing it afterwards leaves later dialogs
        ' unanswered.
        ChosenFolder = Environment.GetEnvironmentVariable("RUN_DIR")
        Click(main.EdgeDefaultDownloadLocation)
        ChosenFolder = Nothing
        Check(main.EdgeDownloadLocation.Text = Environment.GetEnvironmentVariable("RUN_DIR"), "the chosen folder is shown")
        Check(Registry.CurrentUser.OpenSubKey(RegistryNames.aY()).GetValue(RegistryNames.aya()) = Environment.GetEnvironmentVariable("RUN_DIR"), "the chosen folder is stored, in a key made for it")
    End Sub

    Public Sub TestLinkedControlsFollowEachOther()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        ClickLink(main.sideunnamed)
        main.calculator.Checked = True
        Check(main.cbcalculator.Enabled, "a checked option enables its combo box")
        main.calculator.Checked = False
        Check(Not main.cbcalculator.Enabled, "an unchecked option disables its combo box")
        ClickLink(main.sidecustomiza)
        ' Setting Value in code does not raise Scroll, so OnScroll is invoked through reflection
        ' to run the handler that copies the slider's number into slide1.
        main.minthumbnail.Value = 7
        GetType(TrackBar).GetMethod("OnScroll", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(main.minthumbnail, {EventArgs.Empty})
        Check(main.slide1.Text = "7", "the slider's number follows the slider")
        main.slide1.Value = 3
        Check(main.minthumbnail.Value = 3, "the slider follows its number")
        ClickLink(main.sideperformance)
        SelectPage(main, main.Performance)
        ' Focus followed by DoEvents lets the focus handler run before the hint label is read.
        main.disableprefetchser.Focus()
        Application.DoEvents()
        Check(main.tooltip.Text = main.ToolTip12.GetToolTip(main.disableprefetchser), "the hint label shows the focused control's hint")
        Click(main.ExecutiveInfoBar)
        ' Clicking the info bar is expected to open exactly one TooltipF window. Single fails if
        ' there is none or more than one.
        Dim hints = Application.OpenForms.OfType(Of TooltipF)().Single()
        main.disablesuperfe.Focus()
        Application.DoEvents()
        Check(hints.TipLabel.Text = main.ToolTip12.GetToolTip(main.disablesuperfe), "the hint window follows the focused control")
    End Sub

    Public Sub TestLinksStartTheirTargets()
        SkipFirstRunNotice()
        File.Delete(Path.Combine(Environment.GetEnvironmentVariable("RUN_DIR"), "commands.log"))
        Dim main = OpenMainWindow()
        ClickLink(main.sideabout)
        SelectPage(main, main.About)
        ' ClickLink raises the click for a label's first link, so each label clicked here must
        ' hold at least one link.
        ClickLink(main.LinkLabel6)
        ClickLink(main.LinkLabel5)
        ClickLink(main.LinkLabel2)
        SelectPage(main, main.TroubleshootUWT)
        ClickLink(main.LinkLabel10)
        For Each opened As String In {RegistryNames.fM(), RegistryNames.fO(), RegistryNames.foa(), RegistryNames.fna()}
            Check(WaitFor(Function() Commands().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Contains(opened)), opened & " is opened")
        Next
    End Sub
End Class
