''' <summary>
''' Job 16: a ticked context-menu item is written with its caption and position when the tweaks
''' are applied, and an unticked one is removed.
''' </summary>
Public Class ContextMenuTests
    Public Sub TestContextMenuItemIsAddedThenRemoved()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        ClickLink(main.sideunnamed)
        main.windowsUpdate.Checked = True
        main.CbWindowsUpdate.SelectedIndex = 0
        main.CastToDevice.Checked = True
        Click(main.Button1)
        Check(Registry.LocalMachine.OpenSubKey(RegistryNames.ab()).OpenSubKey(RegistryNames.aCa()).GetValue(RegistryNames.cg()) = RegistryNames.g(), "Other context menus: the Cast To Device entry is written")
        Dim item = Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath()).OpenSubKey(RegistryNames.WindowsUpdateKey())
        Check(item IsNot Nothing AndAlso item.GetValue(RegistryNames.TextValueName()) = RegistryNames.WindowsUpdateText(), "the ticked item is added with its caption")
        Check(item.GetValue(RegistryNames.PositionValueName()) = main.CbWindowsUpdate.SelectedItem.ToString(), "the item takes the chosen position")
        main.windowsUpdate.Checked = False
        Click(main.Button1)
        Check(Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath()).OpenSubKey(RegistryNames.WindowsUpdateKey()) Is Nothing, "the unticked item is removed")
    End Sub
End Class
