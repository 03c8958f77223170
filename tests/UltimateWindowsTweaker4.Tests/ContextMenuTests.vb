''' <summary>
''' Job 16: a ticked context-menu item is written with its caption, command and position when the
''' tweaks are applied, and an unticked one is removed.
''' </summary>
Public Class ContextMenuTests
    Public Sub TestContextMenuItemIsAddedThenRemoved()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        ClickLink(main.sideunnamed)
        ' Each ticked item needs a position chosen. Index 0 selects the first entry, and the check
        ' below compares the stored position with that entry's text.
        main.windowsUpdate.Checked = True
        main.CbWindowsUpdate.SelectedIndex = 0
        main.CastToDevice.Checked = True
        Click(main.Button1)
        ' Cast To Device is ticked in the same section, so this one apply is expected to write it
        ' alongside the context-menu items.
        Check(Registry.LocalMachine.OpenSubKey(RegistryNames.ab()).OpenSubKey(RegistryNames.aCa()).GetValue(RegistryNames.cg()) = RegistryNames.g(), "Other context menus: the Cast To Device entry is written")
        Dim item = Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath()).OpenSubKey(RegistryNames.WindowsUpdateKey())
        ' AndAlso keeps the caption from being read off a key that was not created.
        Check(item IsNot Nothing AndAlso item.GetValue(RegistryNames.TextValueName()) = RegistryNames.WindowsUpdateText(), "the ticked item is added with its caption")
        Check(item.GetValue(RegistryNames.PositionValueName()) = main.CbWindowsUpdate.SelectedItem.ToString(), "the item takes the chosen position")
        main.windowsUpdate.Checked = False
        ' Unticking the item and applying again is expected to remove its whole key, so OpenSubKey
        ' gives Nothing.
        Click(main.Button1)
        Check(Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath()).OpenSubKey(RegistryNames.WindowsUpdateKey()) Is Nothing, "the unticked item is removed")
    End Sub

    Public Sub TestEachItemWritesItsOwnCommand()
        SkipFirstRunNotice()
        ' DeleteSubKeyTree is called with throwOnMissingSubKey False, so the settings menu is gone
        ' whether or not it existed before. The last check then shows that the apply creates it.
        Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).DeleteSubKeyTree(RegistryNames.SettingsMenuShellKey(), False)
        Dim main = OpenMainWindow()
        ClickLink(main.sideunnamed)
        main.controlPanel.Checked = True
        main.cbControlPanel.SelectedIndex = 0
        main.characterMap.Checked = True
        main.cbCharacterMap.SelectedIndex = 0
        main.SDevices.Checked = True
        Click(main.Button1)
        Dim shell = Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath())
        ' Each item's command is stored as the default value of its command subkey. Checking two
        ' items catches a command that was written under the wrong item.
        Check(shell.OpenSubKey(RegistryNames.ControlPanelKey()).OpenSubKey(RegistryNames.CommandSubKey()).GetValue(RegistryNames.DefaultValueName()) = RegistryNames.ControlPanelCommand(), "Control Panel runs its command")
        Check(shell.OpenSubKey(RegistryNames.CharacterMapKey()).OpenSubKey(RegistryNames.CommandSubKey()).GetValue(RegistryNames.DefaultValueName()) = RegistryNames.CharacterMapCommand(), "Character Map runs its command")
        Dim menu = Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey()).OpenSubKey(RegistryNames.SettingsMenuKeyName())
        Check(menu.OpenSubKey(RegistryNames.DevicesItemKey()).GetValue(RegistryNames.MuiVerbValueName()) = RegistryNames.DevicesCaption(), "a ticked settings item is written on a menu that was never created")
    End Sub
End Class
