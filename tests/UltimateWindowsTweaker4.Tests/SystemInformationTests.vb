''' <summary>
''' Job 2: the System Information page shows what the registry, the system and WinSAT's file hold.
''' </summary>
Public Class SystemInformationTests
    Public Sub TestSystemInformationPageShowsTheSystem()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        ' These expected values are fixed to the registry and WinSAT file prepared for the test
        ' run, not read from the live system.
        Check(main.os.Text.StartsWith("Windows 10 Pro"), "the OS name comes from the registry: " & main.os.Text)
        Check(main.processor.Text = "Intel(R) Core(TM) i5-7200U CPU @ 2.50GHz", "the processor comes from the registry: " & main.processor.Text)
        Check(main.systype.Text = If(Environment.Is64BitOperatingSystem, RegistryNames.TextEF11(), RegistryNames.TextEF10()), "the system type follows the OS bitness")
        ' TotalPhysicalMemory is in bytes and is divided by 1048576 to give MB, then rounded to a
        ' whole number; for example, 8589934592 bytes gives 8192.
        Check(main.ram.Text.StartsWith(Math.Round(My.Computer.Info.TotalPhysicalMemory / 1048576, 0).ToString()), "the RAM is shown in MB: " & main.ram.Text)
        Check(main.username.Text = Environment.UserName, "the user name is shown")
        Check(main.wei.Text = "5.9" & RegistryNames.H(), "the base score comes from WinSAT's file: " & main.wei.Text)
    End Sub
End Class
