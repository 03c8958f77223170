''' <summary>
''' Jobs 6, 9 and 10: reset to defaults, the system restore point and the update check.
''' </summary>
Public Class ToolsTests
    ''' <summary>
    ''' This is the same log reader as in ControlsTests. A missing file gives an empty string.
    ''' </summary>
    Private Shared Function Commands() As String
        Dim log = Path.Combine(Environment.GetEnvironmentVariable("RUN_DIR"), "commands.log")
        Return If(File.Exists(log), File.ReadAllText(log), "")
    End Function

    Public Sub TestResetAsksThenReturnsOptionsToDefaultsAndApplies()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        main.ClockForever.Checked = True
        ClickLink(main.sideabout)
        SelectPage(main, main.TroubleshootUWT)
        ' Answers are queued before the click. Harness's timer dequeues one for each message box,
        ' so this No answers the reset's question and leaves the options as they are.
        Answers.Enqueue(DialogResult.No)
        Click(main.Button4)
        Check(main.ClockForever.Checked, "No leaves the options alone")
        Answers.Enqueue(DialogResult.Yes)
        Click(main.Button4)
        Check(Not main.ClockForever.Checked, "Yes returns the option to its default")
        ' OpenSubKey gives Nothing for a missing key, so a missing step makes the next call throw,
        ' which fails the test.
        Dim clock = Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1()).OpenSubKey(RegistryNames.TextP1()).OpenSubKey(RegistryNames.TextCX00()).OpenSubKey(RegistryNames.TextQ1()).OpenSubKey(RegistryNames.TextCI01()).OpenSubKey(RegistryNames.TextCR10())
        Check(clock.GetValue(RegistryNames.TextEN10()) = 0, "the default is applied to the registry")
    End Sub

    Public Sub TestRestorePointRunsItsCommandAndSaysHowItEnded()
        SkipFirstRunNotice()
        File.Delete(Path.Combine(Environment.GetEnvironmentVariable("RUN_DIR"), "commands.log"))
        Dim main = OpenMainWindow()
        SelectPage(main, main.SysInfo)
        Answers.Enqueue(DialogResult.Yes)
        Click(main.systemrestorecommandlink)
        ' A substring match is used here, not a whole-line match as in ControlsTests.
        Check(WaitFor(Function() Commands().Contains("powershell Checkpoint-Computer -Description UWT")), "the restore point command runs")
        Check(WaitFor(Function() Messages.Contains(Language.T.SystemRestore) AndAlso Not main.BackgroundWorker2.IsBusy), "the user is told")
        ' A script that exits with 1 is placed first on PATH, so the same click runs a powershell
        ' that fails. This relies on chmod and a POSIX shell being present.
        Dim failing = Path.Combine(Environment.GetEnvironmentVariable("RUN_DIR"), "failing")
        Directory.CreateDirectory(failing)
        File.WriteAllText(Path.Combine(failing, "powershell"), "#!/bin/sh" & vbLf & "exit 1" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(failing, "powershell")).WaitForExit()
        Dim searchPath = Environment.GetEnvironmentVariable("PATH")
        ' The colon is the Unix PATH separator.
        Environment.SetEnvironmentVariable("PATH", failing & ":" & searchPath)
        Try
            ' Messages is cleared so that the success message from the first run cannot satisfy
            ' the checks that follow.
            Messages.Clear()
            Answers.Enqueue(DialogResult.Yes)
            Click(main.systemrestorecommandlink)
            Check(WaitFor(Function() Messages.Contains(Language.T.SystemRestoreFailed) AndAlso Not main.BackgroundWorker2.IsBusy), "a failed command is reported as failed")
        Finally
            ' PATH is restored in Finally, so a failed check does not leave the fake command in
            ' place for later tests.
            Environment.SetEnvironmentVariable("PATH", searchPath)
        End Try
        Check(Not Messages.Contains(Language.T.SystemRestore), "a failed command is not reported as done")
    End Sub

    Public Sub TestUpdateCheckReportsTheServersVersion()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        ClickLink(main.sideabout)
        SelectPage(main, main.About)
        ' Message boxes are answered in the order they appear: the first gets OK and the second
        ' gets No.
        Answers.Enqueue(DialogResult.OK)
        Answers.Enqueue(DialogResult.No)
        ClickLink(main.LinkLabel4)
        ' A second click while the check runs is ignored.
        ClickLink(main.LinkLabel4)
        ' The expected version comes from an environment variable set for the run, and it is
        ' matched anywhere within a recorded message.
        Dim offered = Environment.GetEnvironmentVariable("UPDATE_SERVER_VERSION")
        Check(WaitFor(Function() Messages.Any(Function(m) m.Contains(offered)) AndAlso Not main.BackgroundWorker1.IsBusy), "the newer version is offered")
    End Sub
End Class
