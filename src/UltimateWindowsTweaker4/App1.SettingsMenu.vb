' Writes registry entries under HKEY_CURRENT_USER and HKEY_CLASSES_ROOT based on the form's
' controls. ApplyEnableSettings and ApplyDisableSettings mirror each other: each records a state
' flag, deletes the ShellKeyName tree under ClassesKey, rebuilds it with its own set of values,
' may run RestartExplorerCommand, and then shows a tray balloon. ApplyContextMenuSettings reads
' nine check boxes and builds or removes a menu key under ContextMenuParentKey, handling the
' parent key first and then one item per box. Because the parent block runs first, when no box is
' ticked the whole menu tree is already gone before the item blocks run.
Imports Microsoft.Win32
Partial Public Class App1
    Inherits Form
    ''' <summary>
    ''' On Error Resume Next skips any statement that throws and continues with the next one. If
    ''' OpenSubKey returns Nothing, the chained call fails and only that write is lost, and the
    ''' balloon at the end is still shown.
    ''' </summary>
    Private Sub ApplyEnableSettings(sender As Object, e As EventArgs)
        On Error Resume Next
        ' Records the enabled state as DWord 1, and ApplyDisableSettings writes 0 to the same
        ' value.
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SettingsKey(), True).SetValue(RegistryNames.StateValueName(), 1, RegistryValueKind.DWord)
        ' The tree is deleted before it is rebuilt, so values written only by the disable path
        ' (HandlerValueName and ExtraValueName) do not survive into the enabled state. With False,
        ' a missing tree raises no error.
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ClassesKey(), True).DeleteSubKeyTree(RegistryNames.ShellKeyName(), False)
        ' CreateSubKey opens a key that exists and creates one that does not, so this chain
        ' rebuilds the nested path just deleted and ends at OptionsKeyName with mode 3.
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ClassesKey(), True).CreateSubKey(RegistryNames.ShellKeyName()).CreateSubKey(RegistryNames.HandlerKeyName()).CreateSubKey(RegistryNames.HandlerTypeKeyName()).CreateSubKey(RegistryNames.ShellKeyName()).CreateSubKey(RegistryNames.OptionsKeyName()).SetValue(RegistryNames.ModeValueName(), 3, RegistryValueKind.DWord)
        ' Walks the same nested path a second time to add the flags value beside the mode value.
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ClassesKey(), True).CreateSubKey(RegistryNames.ShellKeyName()).CreateSubKey(RegistryNames.HandlerKeyName()).CreateSubKey(RegistryNames.HandlerTypeKeyName()).CreateSubKey(RegistryNames.ShellKeyName()).CreateSubKey(RegistryNames.OptionsKeyName()).SetValue(RegistryNames.FlagsValueName(), RegistryNames.FlagsValue(), RegistryValueKind.DWord)
        ' The restart runs only when the box is ticked. The registry writes above happen either
        ' way.
        If GetRestartExplorerAfter().Checked = True Then
            ' Shell uses its default of not waiting, so the balloon below appears while the
            ' command may still be running.
            Shell(RegistryNames.RestartExplorerCommand(), AppWinStyle.Hide)
        End If
        ' Timeout is in milliseconds (5000 = five seconds). The title differs from the disable
        ' path, and both share NotificationText.
        GetNotifyIcon1().ShowBalloonTip(5000, RegistryNames.EnabledNotificationTitle(), RegistryNames.NotificationText(), ToolTipIcon.Info)
    End Sub
    ''' <summary>
    ''' Mirrors ApplyEnableSettings step for step, but writes the disabled flag and a larger set of
    ''' values into the rebuilt tree.
    ''' </summary>
    Private Sub ApplyDisableSettings(sender As Object, e As EventArgs)
        On Error Resume Next
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SettingsKey(), True).SetValue(RegistryNames.StateValueName(), 0, RegistryValueKind.DWord)
        ' Clears the whole tree first, so the enabled-state values are removed before the
        ' disabled-state values are written.
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ClassesKey(), True).DeleteSubKeyTree(RegistryNames.ShellKeyName(), False)
        ' This string value is written on the inner ShellKeyName key itself, not on its
        ' OptionsKeyName child like the DWord values below.
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ClassesKey(), True).CreateSubKey(RegistryNames.ShellKeyName()).CreateSubKey(RegistryNames.HandlerKeyName()).CreateSubKey(RegistryNames.HandlerTypeKeyName()).CreateSubKey(RegistryNames.ShellKeyName()).SetValue(RegistryNames.HandlerValueName(), RegistryNames.HandlerValue(), RegistryValueKind.String)
        ' The mode comes from RegistryNames.ModeValue here, while the enable path writes the
        ' literal 3.
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ClassesKey(), True).CreateSubKey(RegistryNames.ShellKeyName()).CreateSubKey(RegistryNames.HandlerKeyName()).CreateSubKey(RegistryNames.HandlerTypeKeyName()).CreateSubKey(RegistryNames.ShellKeyName()).CreateSubKey(RegistryNames.OptionsKeyName()).SetValue(RegistryNames.ModeValueName(), RegistryNames.ModeValue(), RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ClassesKey(), True).CreateSubKey(RegistryNames.ShellKeyName()).CreateSubKey(RegistryNames.HandlerKeyName()).CreateSubKey(RegistryNames.HandlerTypeKeyName()).CreateSubKey(RegistryNames.ShellKeyName()).CreateSubKey(RegistryNames.OptionsKeyName()).SetValue(RegistryNames.ExtraValueName(), RegistryNames.ExtraValue(), RegistryValueKind.DWord)
        ' Both paths write the same FlagsValue, so the two states differ only in the state flag,
        ' the mode, and the handler and extra values.
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ClassesKey(), True).CreateSubKey(RegistryNames.ShellKeyName()).CreateSubKey(RegistryNames.HandlerKeyName()).CreateSubKey(RegistryNames.HandlerTypeKeyName()).CreateSubKey(RegistryNames.ShellKeyName()).CreateSubKey(RegistryNames.OptionsKeyName()).SetValue(RegistryNames.FlagsValueName(), RegistryNames.FlagsValue(), RegistryValueKind.DWord)
        If GetRestartExplorerAfter().Checked = True Then
            Shell(RegistryNames.RestartExplorerCommand(), AppWinStyle.Hide)
        End If
        GetNotifyIcon1().ShowBalloonTip(5000, RegistryNames.DisabledNotificationTitle(), RegistryNames.NotificationText(), ToolTipIcon.Info)
    End Sub
    Private Sub PaintDarkShading(sender As Object, e As PaintEventArgs)
        ControlPaint.Dark(Color.Black, 50)
    End Sub
    ''' <summary>
    ''' Passes sender and e through unchanged, so ConfirmAndRunWorker sees the link as the sender.
    ''' </summary>
    Private Sub CreateRestorePointFromLink(sender As Object, e As EventArgs)
        ConfirmAndRunWorker(sender, e)
    End Sub
    ''' <summary>
    ''' Unlike the two handlers above, this method has no On Error Resume Next. A failing registry
    ''' call stops it and leaves every write made before that call in place.
    ''' </summary>
    Private Sub ApplyContextMenuSettings()
        ' VB's Or does not short-circuit, so all nine getters are called. The condition is true
        ' when at least one box is ticked.
        If GetSystem().Checked = True Or GetSyncDevices().Checked = True Or GetSyncNetworkInternet().Checked = True Or GetPersonalization().Checked = True Or GetSyncAccounts().Checked = True Or GetSyncTimeLanguage().Checked = True Or GetSyncEaseOfAccess().Checked = True Or GetSyncPrivacy().Checked = True Or GetSyncUpdateSecurity().Checked = True Then
            ' The parent values are rewritten on every run. CreateSubKey reopens the existing key,
            ' so running the method again with the same ticks gives the same result.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).SetValue(RegistryNames.MuiVerbValueName(), RegistryNames.SettingsMenuCaption())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).SetValue(RegistryNames.IconValueName(), RegistryNames.SettingsMenuIcon())
            ' SubCommands is set to the value returned by BlankName. The items live as subkeys
            ' under the parent key rather than being listed in this value.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).SetValue(RegistryNames.SubCommandsValueName(), RegistryNames.BlankName())
            ' Creates the ShellKeyName child under the menu key. Later removals open this child
            ' through SettingsMenuShellKey.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.ShellKeyName())
            ' The parent gets the same PositionValue that each ticked item gets below.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).SetValue(RegistryNames.PositionValueName(), RegistryNames.PositionValue())
        Else
            ' With no box ticked, the whole menu tree goes at once. False keeps an absent tree
            ' from raising an error.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).DeleteSubKeyTree(RegistryNames.SettingsMenuKeyName(), False)
        End If
        ' For example, with System ticked and Devices unticked, the parent block keeps the menu,
        ' this branch writes the System entries, and the Devices Else branch removes only
        ' DevicesItemName.
        If GetSystem().Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.SystemItemKey()).SetValue(RegistryNames.MuiVerbValueName(), RegistryNames.SystemCaption())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.SystemItemKey()).SetValue(RegistryNames.PositionValueName(), RegistryNames.PositionValue())
            ' The command is written under its own key name, SystemCommandKey, not under
            ' SystemItemKey. CreateSubKey creates any missing keys along that path.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.SystemCommandKey()).SetValue(RegistryNames.BlankName(), RegistryNames.SystemCommand())
        Else
            ' Items are created as paths below the menu key, but removal opens
            ' SettingsMenuShellKey and deletes by item name. The two names must point at the same
            ' key, or unticking leaves the entry behind. False means removing an item that was
            ' never added raises no error, and ?. skips the removal when the menu has no such key
            ' (none ticked, or never created).
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).OpenSubKey(RegistryNames.SettingsMenuShellKey(), True)?.DeleteSubKeyTree(RegistryNames.SystemItemName(), False)
        End If
        ' Devices follows the System pattern: caption and position on the item key, and the
        ' command on the separate command key.
        If GetSyncDevices().Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.DevicesItemKey()).SetValue(RegistryNames.MuiVerbValueName(), RegistryNames.DevicesCaption())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.DevicesItemKey()).SetValue(RegistryNames.PositionValueName(), RegistryNames.PositionValue())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.DevicesCommandKey()).SetValue(RegistryNames.BlankName(), RegistryNames.DevicesCommand())
        Else
            ' Removes only the Devices item, so the other items and the parent menu stay as they
            ' are.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).OpenSubKey(RegistryNames.SettingsMenuShellKey(), True)?.DeleteSubKeyTree(RegistryNames.DevicesItemName(), False)
        End If
        ' Network and internet item, built the same way with its own item, caption, command key
        ' and command names.
        If GetSyncNetworkInternet().Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.NetworkInternetItemKey()).SetValue(RegistryNames.MuiVerbValueName(), RegistryNames.NetworkInternetCaption())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.NetworkInternetItemKey()).SetValue(RegistryNames.PositionValueName(), RegistryNames.PositionValue())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.NetworkInternetCommandKey()).SetValue(RegistryNames.BlankName(), RegistryNames.NetworkInternetCommand())
        Else
            ' Removal again goes through SettingsMenuShellKey and is skipped when that key is
            ' absent.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).OpenSubKey(RegistryNames.SettingsMenuShellKey(), True)?.DeleteSubKeyTree(RegistryNames.NetworkInternetItemName(), False)
        End If
        ' Personalization item, with the same three writes and the same shared PositionValue.
        If GetPersonalization().Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.PersonalizationItemKey()).SetValue(RegistryNames.MuiVerbValueName(), RegistryNames.PersonalizationCaption())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.PersonalizationItemKey()).SetValue(RegistryNames.PositionValueName(), RegistryNames.PositionValue())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.PersonalizationCommandKey()).SetValue(RegistryNames.BlankName(), RegistryNames.PersonalizationCommand())
        Else
            ' When this box is unticked, only PersonalizationItemName is deleted under the shell
            ' key.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).OpenSubKey(RegistryNames.SettingsMenuShellKey(), True)?.DeleteSubKeyTree(RegistryNames.PersonalizationItemName(), False)
        End If
        ' Accounts item. The order of these blocks only fixes the order of registry writes.
        If GetSyncAccounts().Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.AccountsItemKey()).SetValue(RegistryNames.MuiVerbValueName(), RegistryNames.AccountsCaption())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.AccountsItemKey()).SetValue(RegistryNames.PositionValueName(), RegistryNames.PositionValue())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.AccountsCommandKey()).SetValue(RegistryNames.BlankName(), RegistryNames.AccountsCommand())
        Else
            ' Removing an accounts item that was never added raises no error because False is
            ' passed.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).OpenSubKey(RegistryNames.SettingsMenuShellKey(), True)?.DeleteSubKeyTree(RegistryNames.AccountsItemName(), False)
        End If
        ' Time and language item, written through TimeLanguageItemKey and TimeLanguageCommandKey.
        If GetSyncTimeLanguage().Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.TimeLanguageItemKey()).SetValue(RegistryNames.MuiVerbValueName(), RegistryNames.TimeLanguageCaption())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.TimeLanguageItemKey()).SetValue(RegistryNames.PositionValueName(), RegistryNames.PositionValue())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.TimeLanguageCommandKey()).SetValue(RegistryNames.BlankName(), RegistryNames.TimeLanguageCommand())
        Else
            ' Deletes the time and language item by its item name, not by the path used to create
            ' it.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).OpenSubKey(RegistryNames.SettingsMenuShellKey(), True)?.DeleteSubKeyTree(RegistryNames.TimeLanguageItemName(), False)
        End If
        ' Ease of access item, following the same three-write pattern.
        If GetSyncEaseOfAccess().Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.EaseOfAccessItemKey()).SetValue(RegistryNames.MuiVerbValueName(), RegistryNames.EaseOfAccessCaption())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.EaseOfAccessItemKey()).SetValue(RegistryNames.PositionValueName(), RegistryNames.PositionValue())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.EaseOfAccessCommandKey()).SetValue(RegistryNames.BlankName(), RegistryNames.EaseOfAccessCommand())
        Else
            ' Skipped by ?. when the shell key does not exist, for example after the parent tree
            ' was deleted above.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).OpenSubKey(RegistryNames.SettingsMenuShellKey(), True)?.DeleteSubKeyTree(RegistryNames.EaseOfAccessItemName(), False)
        End If
        ' Privacy item. Its caption and command come from RegistryNames like every other item.
        If GetSyncPrivacy().Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.PrivacyItemKey()).SetValue(RegistryNames.MuiVerbValueName(), RegistryNames.PrivacyCaption())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.PrivacyItemKey()).SetValue(RegistryNames.PositionValueName(), RegistryNames.PositionValue())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.PrivacyCommandKey()).SetValue(RegistryNames.BlankName(), RegistryNames.PrivacyCommand())
        Else
            ' Removes only the privacy item and leaves its sibling items in place.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).OpenSubKey(RegistryNames.SettingsMenuShellKey(), True)?.DeleteSubKeyTree(RegistryNames.PrivacyItemName(), False)
        End If
        ' Update and security item, the last of the nine. Nothing after it reorders or prunes the
        ' menu.
        If GetSyncUpdateSecurity().Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.UpdateSecurityItemKey()).SetValue(RegistryNames.MuiVerbValueName(), RegistryNames.UpdateSecurityCaption())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.UpdateSecurityItemKey()).SetValue(RegistryNames.PositionValueName(), RegistryNames.PositionValue())
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).CreateSubKey(RegistryNames.SettingsMenuKeyName()).CreateSubKey(RegistryNames.UpdateSecurityCommandKey()).SetValue(RegistryNames.BlankName(), RegistryNames.UpdateSecurityCommand())
        Else
            ' Final removal. Once this line runs, the item subkeys match the ticked boxes,
            ' provided each ItemName names the same key as its ItemKey.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuParentKey(), True).OpenSubKey(RegistryNames.SettingsMenuShellKey(), True)?.DeleteSubKeyTree(RegistryNames.UpdateSecurityItemName(), False)
        End If
    End Sub
End Class
