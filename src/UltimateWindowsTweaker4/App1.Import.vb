' Saves the form's option state to a line-based text file and loads it back. The export methods
' add one entry per checkbox through ExportFun, and one "key plus selected item" line per dropdown
' to the file at _exportPath, each time rereading and rewriting the whole file. LoadSettingsFile
' drives the import. After the user picks a file, the import methods set each checkbox by whether
' its key text occurs anywhere in that file, and set each dropdown from the text after the first
' '=' on a matching line. Only when the user then answers Yes does it call ApplyEnableSettings,
' create a fixed set of current-user registry keys and run every Tab method in turn.
Imports System.IO
Partial Public Class App1
    Inherits Form
    ''' <summary>
    ''' Writes the app context-menu options: the checkboxes through ExportFun first, then one line
    ''' per dropdown. The dropdown keys here must match, as text, the keys ImportDesktopContextMenu searches
    ''' for, or the value is saved but not restored.
    ''' </summary>
    Private Sub ExportDesktopContextMenu()

        ' The checkbox entries share their Key functions with ImportDesktopContextMenu, so
        ' renaming a key through RegistryNames changes both directions together. On import only
        ' the key text is searched for; the Value argument passed here plays no part in deciding
        ' Checked.
        ExportFun(RegistryNames.GodModeKey(), RegistryNames.GodModeValue(), GetGodModeCheckBox())
        ExportFun(RegistryNames.CalculatorKey(), RegistryNames.CalculatorValue(), CalculatorCheck)
        ExportFun(RegistryNames.ClearClipboardKey(), RegistryNames.ClearClipboardValue(), GetClearClipboardCheckBox())
        ExportFun(RegistryNames.CmdKey(), RegistryNames.CmdValue(), CmdCheck)
        ExportFun(RegistryNames.CreateRestoreContextKey(), RegistryNames.CreateRestoreContextValue(), GetCreateRestoreContextCheckBox())
        ExportFun(RegistryNames.IeContextKey(), RegistryNames.IeContextValue(), IeContextCheck)
        ExportFun(RegistryNames.MagnifierKey(), RegistryNames.MagnifierValue(), MagnifierCheck)
        ExportFun(RegistryNames.NarratorKey(), RegistryNames.NarratorValue(), NarratorCheck)
        ExportFun(RegistryNames.NotepadKey(), RegistryNames.NotepadValue(), NotepadCheck)
        ExportFun(RegistryNames.OnScreenKey(), RegistryNames.OnScreenValue(), OnScreenCheck)
        ExportFun(RegistryNames.PaintKey(), RegistryNames.PaintValue(), PaintCheck)
        ExportFun(RegistryNames.PowerShellKey(), RegistryNames.PowerShellValue(), PowerShellCheck)
        ExportFun(RegistryNames.RegeditKey(), RegistryNames.RegeditValue(), RegeditCheck)
        ExportFun(RegistryNames.RemoteDesktopKey(), RegistryNames.RemoteDesktopValue(), RemoteDesktopCheck)
        ExportFun(RegistryNames.ResmonKey(), RegistryNames.ResmonValue(), GetResmonCheckBox())
        ExportFun(RegistryNames.RestartDesktopKey(), RegistryNames.RestartDesktopValue(), GetRestartDesktopCheckBox())
        ExportFun(RegistryNames.ShutdownDesktopKey(), RegistryNames.ShutdownDesktopValue(), GetShutdownDesktopCheckBox())
        ExportFun(RegistryNames.SnippingKey(), RegistryNames.SnippingValue(), GetSnippingCheckBox())
        ExportFun(RegistryNames.SystemRestoreKey(), RegistryNames.SystemRestoreValue(), GetSystemRestoreCheckBox())
        ExportFun(RegistryNames.TaskmgrKey(), RegistryNames.TaskmgrValue(), GetTaskmgrCheckBox())
        ExportFun(RegistryNames.WmpKey(), RegistryNames.WmpValue(), GetWmpCheckBox())
        ExportFun(RegistryNames.CharacterMapKey(), RegistryNames.CharacterMapValue(), GetCharacterMap())
        ExportFun(RegistryNames.ControlPanelKey(), RegistryNames.ControlPanelValue(), GetControlPanel())
        ExportFun(RegistryNames.WindowsUpdateKey(), RegistryNames.WindowsUpdateValue(), GetWindowsUpdate())
        ' Each dropdown line reads the whole file, adds a line break plus key and selected item,
        ' and writes the result back with append False, which replaces the file. The file must
        ' already exist at _exportPath because ReadAllText runs first. Each call grows the file by
        ' one line and leaves no trailing newline. A dropdown with nothing selected adds only the
        ' key, since & turns Nothing into empty text. No separator is inserted here, unlike
        ' ExportComboBoxValue. The import takes the text between the first and second '=' of the
        ' line, so these keys must supply that '=' themselves.
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.GodModeComboKey() & GetGodModeComboBox().SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.CalculatorComboKey() & CalculatorCombo.SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.ClearClipboardComboKey() & GetClearClipboardComboBox().SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.CmdComboKey() & CmdCombo.SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.CreateContextComboKey() & GetCreateContextComboBox().SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.IeComboKey() & IeCombo.SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.MagnifierComboKey() & MagnifierCombo.SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.NarratorComboKey() & NarratorCombo.SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.NotepadComboKey() & NotepadCombo.SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.PaintComboKey() & PaintCombo.SelectedItem, False)
        ' Paint comes before OnScreen here, while the checkbox block has them the other way round.
        ' Order does not matter on import, which tests every line against every dropdown key.
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.OnScreenComboKey() & OnScreenCombo.SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.PowerShellComboKey() & PowerShellCombo.SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.RegeditComboKey() & RegeditCombo.SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.RemoteComboKey() & RemoteCombo.SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.ResmonComboKey() & GetResmonComboBox().SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.RestartComboKey() & GetRestartComboBox().SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.ShutdownComboKey() & GetShutdownComboBox().SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.SnippingComboKey() & GetSnippingComboBox().SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.SystemRestoreComboKey() & GetSystemRestoreComboBox().SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.TaskmgrComboKey() & GetTaskmgrComboBox().SelectedItem, False)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & RegistryNames.WmpComboKey() & GetWmpComboBox().SelectedItem, False)

        ' These three go through ExportComboBoxValue, which puts RegistryNames.Separator() between
        ' key and item. Their import uses ImportComboBoxValue, which matches on key plus that same
        ' separator. A dropdown moved to or from this group must change helper on both sides.
        ExportComboBoxValue(RegistryNames.CharacterMapComboKey(), GetCbCharacterMap())
        ExportComboBoxValue(RegistryNames.ControlPanelComboKey(), GetCbControlPanel())
        ExportComboBoxValue(RegistryNames.WindowsUpdateComboKey(), GetCbWindowsUpdate())

    End Sub
    Private Sub ExportComboBoxValue(key As String, target As ComboBox)
        My.Computer.FileSystem.WriteAllText(_exportPath, My.Computer.FileSystem.ReadAllText(_exportPath) & Environment.NewLine & key & RegistryNames.Separator() & target.SelectedItem, False)
    End Sub
    ''' <summary>
    ''' Counterpart of ImportDesktopContextMenu2. Each key written here must also appear there with
    ''' the same checkbox, or the option is saved but never loaded.
    ''' </summary>
    Private Sub ExportDesktopContextMenu2()

        ' This group has no dropdowns, so unlike ExportDesktopContextMenu every entry goes through
        ' ExportFun and nothing is appended to the file directly.
        ExportFun(RegistryNames.WdOpenKey(), RegistryNames.WdOpenValue(), WdOpen)
        ExportFun(RegistryNames.WdQuickScanKey(), RegistryNames.WdQuickScanValue(), WdQuickScan)
        ExportFun(RegistryNames.WdFullScanKey(), RegistryNames.WdFullScanValue(), WdFullScan)
        ExportFun(RegistryNames.WdUpdateKey(), RegistryNames.WdUpdateValue(), WdUpdate)
        ExportFun(RegistryNames.WdSettingsKey(), RegistryNames.WdSettingsValue(), WdSettings)
        ExportFun(RegistryNames.AddTakeOwnershipKey(), RegistryNames.AddTakeOwnershipValue(), AddTakeOwnership)
        ExportFun(RegistryNames.AddOpenCommandKey(), RegistryNames.AddOpenCommandValue(), AddOpenCommand)
        ExportFun(RegistryNames.AddCopyToKey(), RegistryNames.AddCopyToValue(), AddCopyTo)
        ExportFun(RegistryNames.AddMoveToKey(), RegistryNames.AddMoveToValue(), AddMoveTo)
        ' From here on the checkboxes come from Get accessors rather than fields.
        ' ImportDesktopContextMenu2 uses the same accessors with the same keys, which is what
        ' pairs each saved entry with its control.
        ExportFun(RegistryNames.SyncSystemKey(), RegistryNames.SyncSystemValue(), GetSystem())
        ExportFun(RegistryNames.SyncDevicesKey(), RegistryNames.SyncDevicesValue(), GetSyncDevices())
        ExportFun(RegistryNames.SyncNetworkInternetKey(), RegistryNames.SyncNetworkInternetValue(), GetSyncNetworkInternet())
        ExportFun(RegistryNames.PersonalizationKey(), RegistryNames.PersonalizationValue(), GetPersonalization())
        ExportFun(RegistryNames.SyncAccountsKey(), RegistryNames.SyncAccountsValue(), GetSyncAccounts())
        ExportFun(RegistryNames.SyncTimeLanguageKey(), RegistryNames.SyncTimeLanguageValue(), GetSyncTimeLanguage())
        ExportFun(RegistryNames.SyncEaseOfAccessKey(), RegistryNames.SyncEaseOfAccessValue(), GetSyncEaseOfAccess())
        ExportFun(RegistryNames.SyncPrivacyKey(), RegistryNames.SyncPrivacyValue(), GetSyncPrivacy())
        ExportFun(RegistryNames.SyncUpdateSecurityKey(), RegistryNames.SyncUpdateSecurityValue(), GetSyncUpdateSecurity())

    End Sub
    ''' <summary>
    ''' Counterpart of ImportAdditional. Keep the two lists in step, key for key and
    ''' checkbox for checkbox.
    ''' </summary>
    Private Sub ExportAdditional()

        ' All thirteen entries go through ExportFun and none has a dropdown. ImportAdditional
        ' therefore needs only ImportFun and never scans the file line by line.
        ExportFun(RegistryNames.UseAutoPlayForAllKey(), RegistryNames.UseAutoPlayForAllValue(), GetUseAutoPlayForAll())
        ExportFun(RegistryNames.UseSmallTaskbarIconsKey(), RegistryNames.UseSmallTaskbarIconsValue(), GetUseSmallTaskbarIcons())
        ExportFun(RegistryNames.HideInactiveIconsKey(), RegistryNames.HideInactiveIconsValue(), GetHideInactiveIcons())
        ExportFun(RegistryNames.TurnOffAutomaticTerminationKey(), RegistryNames.TurnOffAutomaticTerminationValue(), GetTurnOffAutomaticTermination())
        ExportFun(RegistryNames.EnableNetworkAdapterOnboardProcessorKey(), RegistryNames.EnableNetworkAdapterOnboardProcessorValue(), GetEnableNetworkAdapterOnboardProcessor())
        ExportFun(RegistryNames.PreventNetworkAutoDiscoveryKey(), RegistryNames.PreventNetworkAutoDiscoveryValue(), GetPreventNetworkAutoDiscovery())
        ExportFun(RegistryNames.RestrictAnonymousAccessKey(), RegistryNames.RestrictAnonymousAccessValue(), GetRestrictAnonymousAccess())
        ExportFun(RegistryNames.HideComputerFromBrowserListKey(), RegistryNames.HideComputerFromBrowserListValue(), GetHideComputerFromBrowserList())
        ExportFun(RegistryNames.DisableRecentSharesInNetworkPlacesKey(), RegistryNames.DisableRecentSharesInNetworkPlacesValue(), GetDisableRecentSharesInNetworkPlaces())
        ExportFun(RegistryNames.EnableNtlm2Key(), RegistryNames.EnableNtlm2Value(), EnableNtlm2)
        ExportFun(RegistryNames.DisableDefaultAdminAndKey(), RegistryNames.DisableDefaultAdminAndValue(), DisableDefaultAdminAnd)
        ExportFun(RegistryNames.SetGlobalNetworkOffKey(), RegistryNames.SetGlobalNetworkOffValue(), SetGlobalNetworkOff)
        ExportFun(RegistryNames.HideEntireKey(), RegistryNames.HideEntireValue(), HideEntire)

    End Sub
    ''' <summary>
    ''' Sets a checkbox to whether parameter occurs anywhere in the chosen file, using an ordinal,
    ''' case-sensitive String.Contains over the whole text. Line, position and whatever follows the
    ''' key play no part. A key that sits inside a longer key or inside other text also counts. For
    ''' example, with keys "Ab" and "Abc", a file holding only "Abc" checks both boxes. The file is
    ''' _openFileDialog.FileName, so the dialog must already have returned a file. The whole file is
    ''' read again on every call.
    ''' </summary>
    Public Sub ImportFun(parameter As String, cntrl As CheckBox)
        ' The text is read fresh on each call rather than cached, so a file with hundreds of keys
        ' is read hundreds of times during one import.
        If My.Computer.FileSystem.ReadAllText(_openFileDialog.FileName).Contains(parameter) Then
            cntrl.Checked = True
        Else
            ' Absence clears the box instead of leaving it as it was. Loading a file that lacks a
            ' whole section therefore unchecks every option in that section rather than merging
            ' with the current state.
            cntrl.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Handles the load command. It sets the file filter, shows the open dialog, and on OK runs
    ''' every import group in a fixed sequence. Only then does it ask whether to apply. The import
    ''' calls run before the prompt, so answering No leaves the form showing the file's settings
    ''' without anything being written or applied. Cancelling the dialog changes nothing. The
    ''' handler's sender and e are passed on unchanged to ApplyEnableSettings.
    ''' </summary>
    Private Sub LoadSettingsFile(sender As Object, e As EventArgs)
        ' The filter is set on each call, before ShowDialog, and only limits which files the
        ' dialog lists.
        _openFileDialog.Filter = RegistryNames.SettingsFileFilter()
        If _openFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then

            ' Each import group reads the selected file on its own, once per ImportFun call and
            ' once more for each line scan. No file content is passed between them.
            ImportTaskbar()
            ImportFileExplorer()
            ImportUniversalUI()
            ImportWindows10()
            ImportThisPc()
            ImportUserAccounts()
            ImportPerformance()
            ImportSecurity()
            ImportPrivacy()
            ImportInternetExplorer()
            ImportUniversalApps()
            ImportDesktopContextMenu()
            ImportDesktopContextMenu2()
            ImportOtherContextMenus()
            ImportAdditional()

            ' The prompt is two texts separated by a blank line. Information and YesNo are
            ' combined as flags, and only a Yes answer continues.
            If MsgBox(RegistryNames.ImportPromptLine1() & Environment.NewLine & Environment.NewLine & RegistryNames.ImportPromptLine2(), MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

                ' Applying runs first, then key creation, then the per-tab methods, all only after
                ' a Yes.
                ApplyEnableSettings(sender, e)

                ' OpenSubKey with writable True returns Nothing when the key is missing. Each root
                ' path used in these four lines must therefore already exist, or the chained call
                ' throws NullReferenceException. CreateSubKey opens a subkey that already exists,
                ' so importing twice does not fail there. SetValue with the Integer 1 stores a
                ' DWORD.
                My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SettingsRootPath(), True).CreateSubKey(RegistryNames.SettingsSubKey()).SetValue(RegistryNames.SettingsValueName(), 1)
                ' These two lines only ensure the subkeys exist; no value is written under them.
                My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SecondRootPath(), True).CreateSubKey(RegistryNames.SecondSubKey())
                My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ThirdRootPath(), True).CreateSubKey(RegistryNames.ThirdSubKey())
                ' Four OpenSubKey levels are chained here, so every intermediate key down to
                ' NestedKey3 must exist before the final subkey can be created.
                My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SettingsRootPath(), True).OpenSubKey(RegistryNames.NestedKey1(), True).OpenSubKey(RegistryNames.NestedKey2(), True).OpenSubKey(RegistryNames.NestedKey3(), True).CreateSubKey(RegistryNames.NestedSubKey())

                ' The Tab methods run only after a Yes, and after the registry keys above exist.
                ' Their order differs from the import order in the placement of Privacy and
                ' Security.
                TabTaskbar()
                TabFileExplorer()
                TabUniversalUI()
                TabWindows10()
                TabThisPC()
                TabUserAccounts()
                TabPerformance()
                TabPrivacy()
                TabSecurity()
                IETab()
                TabUniversalApps()
                TabDCM()
                TabDCM2()
                TabAdditional()

                ' Explorer is restarted only when this checkbox is ticked. This includes a state
                ' just loaded from the file if that file sets it. Shell with AppWinStyle.Hide
                ' starts the command without a visible window and, with its default Wait of False,
                ' returns without waiting for the command to finish.
                If GetRestartExplorerAfter().Checked = True Then
                    Call Shell(RegistryNames.RestartExplorerCommand(), AppWinStyle.Hide)
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Restores four context-menu checkboxes through ImportFun only. There are no dropdowns in this
    ''' group and no line scan.
    ''' </summary>
    Private Sub ImportOtherContextMenus()
        ImportFun(RegistryNames.Remove3DBuilderKey(), GetRemove3DBuilder())
        ImportFun(RegistryNames.ScanWithWindowsDefKey(), GetScanWithWindowsDef())
        ImportFun(RegistryNames.Edit3DPaintKey(), GetEdit3DPaint())
        ImportFun(RegistryNames.CastToDeviceKey(), GetCastToDevice())
    End Sub
    ''' <summary>
    ''' Counterpart of ExportAdditional. Keys are matched as plain substrings of the whole
    ''' file, as described for ImportFun.
    ''' </summary>
    Private Sub ImportAdditional()
        ' Every entry here is a plain key check; there are no dropdowns to read line by line.
        ImportFun(RegistryNames.UseAutoPlayForAllKey(), GetUseAutoPlayForAll())
        ImportFun(RegistryNames.UseSmallTaskbarIconsKey(), GetUseSmallTaskbarIcons())
        ImportFun(RegistryNames.HideInactiveIconsKey(), GetHideInactiveIcons())
        ImportFun(RegistryNames.TurnOffAutomaticTerminationKey(), GetTurnOffAutomaticTermination())
        ImportFun(RegistryNames.EnableNetworkAdapterOnboardProcessorKey(), GetEnableNetworkAdapterOnboardProcessor())
        ImportFun(RegistryNames.PreventNetworkAutoDiscoveryKey(), GetPreventNetworkAutoDiscovery())
        ImportFun(RegistryNames.RestrictAnonymousAccessKey(), GetRestrictAnonymousAccess())
        ImportFun(RegistryNames.HideComputerFromBrowserListKey(), GetHideComputerFromBrowserList())
        ImportFun(RegistryNames.DisableRecentSharesInNetworkPlacesKey(), GetDisableRecentSharesInNetworkPlaces())
        ImportFun(RegistryNames.EnableNtlm2Key(), EnableNtlm2)
        ImportFun(RegistryNames.DisableDefaultAdminAndKey(), DisableDefaultAdminAnd)
        ImportFun(RegistryNames.SetGlobalNetworkOffKey(), SetGlobalNetworkOff)
        ImportFun(RegistryNames.HideEntireKey(), HideEntire)
    End Sub
    ''' <summary>
    ''' Counterpart of ExportDesktopContextMenu2, with the same substring matching.
    ''' </summary>
    Private Sub ImportDesktopContextMenu2()
        ' Only checkboxes are restored here; the file is never scanned line by line for this
        ' group.
        ImportFun(RegistryNames.WdOpenKey(), WdOpen)
        ImportFun(RegistryNames.WdQuickScanKey(), WdQuickScan)
        ImportFun(RegistryNames.WdFullScanKey(), WdFullScan)
        ImportFun(RegistryNames.WdUpdateKey(), WdUpdate)
        ImportFun(RegistryNames.WdSettingsKey(), WdSettings)
        ImportFun(RegistryNames.AddTakeOwnershipKey(), AddTakeOwnership)
        ImportFun(RegistryNames.AddOpenCommandKey(), AddOpenCommand)
        ImportFun(RegistryNames.AddCopyToKey(), AddCopyTo)
        ImportFun(RegistryNames.AddMoveToKey(), AddMoveTo)
        ' The Sync and Personalization boxes come from accessors, matching the export side entry
        ' for entry.
        ImportFun(RegistryNames.SyncSystemKey(), GetSystem())
        ImportFun(RegistryNames.SyncDevicesKey(), GetSyncDevices())
        ImportFun(RegistryNames.SyncNetworkInternetKey(), GetSyncNetworkInternet())
        ImportFun(RegistryNames.PersonalizationKey(), GetPersonalization())
        ImportFun(RegistryNames.SyncAccountsKey(), GetSyncAccounts())
        ImportFun(RegistryNames.SyncTimeLanguageKey(), GetSyncTimeLanguage())
        ImportFun(RegistryNames.SyncEaseOfAccessKey(), GetSyncEaseOfAccess())
        ImportFun(RegistryNames.SyncPrivacyKey(), GetSyncPrivacy())
        ImportFun(RegistryNames.SyncUpdateSecurityKey(), GetSyncUpdateSecurity())
    End Sub
    ''' <summary>
    ''' Tests a single line for one dropdown. The line matches only when key is followed directly by
    ''' Separator(), so the bare key appearing elsewhere is ignored. The value is the piece between
    ''' the first and second '=' of the whole line, not simply what follows the key. For example,
    ''' "A=B=C" yields "B" and "A=B" yields "B". A matching line with no '=' makes index (1) throw
    ''' IndexOutOfRangeException. With no match the dropdown is left untouched.
    ''' </summary>
    Private Sub ImportComboBoxValue(line As String, key As String, target As ComboBox)
        Dim value As String = RegistryNames.DefaultValue()
        If line.Contains(key & RegistryNames.Separator()) Then
            value = line.Split(New Char() {"="c})(1)
            ' When several lines match, the last one processed sets the final selection, because
            ' each matching line assigns again.
            target.SelectedItem = value
        End If
    End Sub
    ''' <summary>
    ''' Restores the checkboxes and dropdowns written by ExportDesktopContextMenu. The checkbox keys match
    ''' those passed to ExportFun there, in the same order.
    ''' </summary>
    Private Sub ImportDesktopContextMenu()

        ' The checkbox keys are handled first, with full-file substring checks. The three
        ' dropdowns that pair with CharacterMap, ControlPanel and WindowsUpdate are handled
        ' separately below through ImportComboBoxValue.
        ImportFun(RegistryNames.GodModeKey(), GetGodModeCheckBox())
        ImportFun(RegistryNames.CalculatorKey(), CalculatorCheck)
        ImportFun(RegistryNames.ClearClipboardKey(), GetClearClipboardCheckBox())
        ImportFun(RegistryNames.CmdKey(), CmdCheck)
        ImportFun(RegistryNames.CreateRestoreContextKey(), GetCreateRestoreContextCheckBox())
        ImportFun(RegistryNames.IeContextKey(), IeContextCheck)
        ImportFun(RegistryNames.MagnifierKey(), MagnifierCheck)
        ImportFun(RegistryNames.NarratorKey(), NarratorCheck)
        ImportFun(RegistryNames.NotepadKey(), NotepadCheck)
        ImportFun(RegistryNames.OnScreenKey(), OnScreenCheck)
        ImportFun(RegistryNames.PaintKey(), PaintCheck)
        ImportFun(RegistryNames.PowerShellKey(), PowerShellCheck)
        ImportFun(RegistryNames.RegeditKey(), RegeditCheck)
        ImportFun(RegistryNames.RemoteDesktopKey(), RemoteDesktopCheck)
        ImportFun(RegistryNames.ResmonKey(), GetResmonCheckBox())
        ImportFun(RegistryNames.RestartDesktopKey(), GetRestartDesktopCheckBox())
        ImportFun(RegistryNames.ShutdownDesktopKey(), GetShutdownDesktopCheckBox())
        ImportFun(RegistryNames.SnippingKey(), GetSnippingCheckBox())
        ImportFun(RegistryNames.SystemRestoreKey(), GetSystemRestoreCheckBox())
        ImportFun(RegistryNames.TaskmgrKey(), GetTaskmgrCheckBox())
        ImportFun(RegistryNames.WmpKey(), GetWmpCheckBox())
        ImportFun(RegistryNames.CharacterMapKey(), GetCharacterMap())
        ImportFun(RegistryNames.ControlPanelKey(), GetControlPanel())
        ImportFun(RegistryNames.WindowsUpdateKey(), GetWindowsUpdate())

        ' The file is read again, this time as lines; File.ReadAllLines drops the line-break
        ' characters. Every line is tested against every dropdown key. A line containing several
        ' keys therefore sets several dropdowns, and for each key the last matching line wins. The
        ' shared value variable only holds the most recent split.
        Dim lines() As String = File.ReadAllLines(_openFileDialog.FileName)
        Dim value As String = RegistryNames.DefaultValue()
        For Each line As String In lines
            ' These three need key plus separator to match, through the helper. The blocks below
            ' test only the bare combo key, so it may sit anywhere in the line.
            ImportComboBoxValue(line, RegistryNames.CharacterMapComboKey(), GetCbCharacterMap())
            ImportComboBoxValue(line, RegistryNames.ControlPanelComboKey(), GetCbControlPanel())
            ImportComboBoxValue(line, RegistryNames.WindowsUpdateComboKey(), GetCbWindowsUpdate())
            ' Contains is a substring test. Any line whose text includes the combo key is used,
            ' including a checkbox entry line if that text happens to contain it. The split always
            ' takes index 1, wherever the key appears in the line.
            If line.Contains(RegistryNames.GodModeComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetGodModeComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.CalculatorComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                CalculatorCombo.SelectedItem = value
            End If
            If line.Contains(RegistryNames.ClearClipboardComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetClearClipboardComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.CmdComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                CmdCombo.SelectedItem = value
            End If
            If line.Contains(RegistryNames.CreateContextComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetCreateContextComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.IeComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                IeCombo.SelectedItem = value
            End If
            If line.Contains(RegistryNames.MagnifierComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                MagnifierCombo.SelectedItem = value
            End If
            If line.Contains(RegistryNames.NarratorComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                NarratorCombo.SelectedItem = value
            End If
            If line.Contains(RegistryNames.NotepadComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                NotepadCombo.SelectedItem = value
            End If
            ' The dropdown blocks follow the same order as the export lines, though correctness
            ' does not depend on it since each block checks every line independently.
            If line.Contains(RegistryNames.PaintComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                PaintCombo.SelectedItem = value
            End If
            If line.Contains(RegistryNames.OnScreenComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                OnScreenCombo.SelectedItem = value
            End If
            If line.Contains(RegistryNames.PowerShellComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                PowerShellCombo.SelectedItem = value
            End If
            If line.Contains(RegistryNames.RegeditComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                RegeditCombo.SelectedItem = value
            End If
            If line.Contains(RegistryNames.RemoteComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                RemoteCombo.SelectedItem = value
            End If
            If line.Contains(RegistryNames.ResmonComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetResmonComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.RestartComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetRestartComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.ShutdownComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetShutdownComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.SnippingComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetSnippingComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.SystemRestoreComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetSystemRestoreComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.TaskmgrComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetTaskmgrComboBox().SelectedItem = value
            End If
            ' The last block of the loop. A line matching several keys has already updated each of
            ' their dropdowns by this point, in block order.
            If line.Contains(RegistryNames.WmpComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetWmpComboBox().SelectedItem = value
            End If
        Next
    End Sub
    ''' <summary>
    ''' Restores the app checkboxes and then their dropdowns. The same matching rules as in
    ''' ImportDesktopContextMenu apply: plain substring match, last match wins, and unmatched dropdowns are
    ''' left alone.
    ''' </summary>
    Private Sub ImportUniversalApps()

        ImportFun(RegistryNames.ModNewsKey(), GetModNewsCheckBox())
        ImportFun(RegistryNames.GamesKey(), GetGamesCheckBox())
        ImportFun(RegistryNames.TravelKey(), GetTravelCheckBox())
        ImportFun(RegistryNames.WeatherKey(), GetWeatherCheckBox())
        ImportFun(RegistryNames.MapsKey(), GetMapsCheckBox())
        ImportFun(RegistryNames.SportsKey(), GetSportsCheckBox())
        ImportFun(RegistryNames.PeopleKey(), GetPeopleCheckBox())
        ImportFun(RegistryNames.CalendarKey(), GetCalendarCheckBox())
        ImportFun(RegistryNames.MailKey(), GetMailCheckBox())
        ImportFun(RegistryNames.VideoKey(), GetVideoCheckBox())
        ImportFun(RegistryNames.MusicKey(), GetMusicCheckBox())
        ImportFun(RegistryNames.StoreKey(), GetStoreCheckBox())
        ImportFun(RegistryNames.FinanceKey(), GetFinanceCheckBox())
        ImportFun(RegistryNames.ReadingListKey(), GetReadingListCheckBox())
        ' These four checkboxes are fields rather than accessors. Their dropdowns below are the
        ' fields CbEdge, CbSettings, CbAlarmsClock and CbOneNote, matched by the Edge, Settings,
        ' AlarmsClock and OneNote combo keys.
        ImportFun(RegistryNames.ModEdgeKey(), ModEdge)
        ImportFun(RegistryNames.ModSettingsKey(), ModSettings)
        ImportFun(RegistryNames.ModAlarmsClockKey(), ModAlarmsClock)
        ImportFun(RegistryNames.ModOneNoteKey(), ModOneNote)

        ' No dropdown in this group goes through ImportComboBoxValue; every key is matched bare,
        ' with no separator required after it.
        Dim lines() As String = File.ReadAllLines(_openFileDialog.FileName)
        Dim value As String = RegistryNames.DefaultValue()
        For Each line As String In lines
            ' A line that contains a key but holds no '=' makes index (1) throw
            ' IndexOutOfRangeException, which ends the import of all later groups.
            If line.Contains(RegistryNames.NewsComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetNewsComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.GamesComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetGamesComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.TravelComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetTravelComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.WeatherComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetWeatherComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.MapsComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetMapsComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.SportsComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetSportsComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.PeopleComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetPeopleComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.CalendarComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetCalendarComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.MailComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetMailComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.VideoComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetVideoComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.MusicComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetMusicComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.StoreComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetStoreComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.FinanceComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetFinanceComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.ReadingListComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                GetReadingListComboBox().SelectedItem = value
            End If
            If line.Contains(RegistryNames.EdgeComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                CbEdge.SelectedItem = value
            End If
            If line.Contains(RegistryNames.SettingsComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                CbSettings.SelectedItem = value
            End If
            If line.Contains(RegistryNames.AlarmsClockComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                CbAlarmsClock.SelectedItem = value
            End If
            If line.Contains(RegistryNames.OneNoteComboKey()) Then
                value = line.Split(New Char() {"="c})(1)
                CbOneNote.SelectedItem = value
            End If
        Next
    End Sub
    ''' <summary>
    ''' Restores twenty-five Internet Explorer checkboxes by key presence, then the home page text
    ''' from the file's lines.
    ''' </summary>
    Private Sub ImportInternetExplorer()

        ImportFun(RegistryNames.EnableMenuBarKey(), GetEnableMenuBar())
        ImportFun(RegistryNames.EnableSuggestedSitesKey(), GetEnableSuggestedSites())
        ImportFun(RegistryNames.EnableCaretKey(), GetEnableCaret())
        ImportFun(RegistryNames.UseClearTypeKey(), GetUseClearType())
        ImportFun(RegistryNames.DisableCompatibilityViewKey(), GetDisableCompatibilityView())
        ImportFun(RegistryNames.ShowTabsBelowAddressBarKey(), GetShowTabsBelowAddressBar())
        ImportFun(RegistryNames.ClearCacheOnExitKey(), GetClearCacheOnExit())
        ImportFun(RegistryNames.NotifyWhenDownloadCompletesKey(), GetNotifyWhenDownloadCompletes())
        ImportFun(RegistryNames.WarnOnClosingMultipleTabsKey(), GetWarnOnClosingMultipleTabs())
        ImportFun(RegistryNames.AutoHideTabBarKey(), GetAutoHideTabBar())
        ImportFun(RegistryNames.SpeedUpIeKey(), GetSpeedUpIe())
        ImportFun(RegistryNames.LoadInFullScreenKey(), GetLoadInFullScreen())
        ImportFun(RegistryNames.EnableDoNotTrackKey(), GetEnableDoNotTrack())
        ImportFun(RegistryNames.CheckExecSignaturesKey(), GetCheckExecSignatures())
        ImportFun(RegistryNames.EnableAutoImageResizeKey(), GetEnableAutoImageResize())
        ImportFun(RegistryNames.AllowRunningExecutablesKey(), GetAllowRunningExecutables())
        ImportFun(RegistryNames.EnableSmoothScrollingKey(), GetEnableSmoothScrolling())
        ImportFun(RegistryNames.DisableActiveScriptingKey(), GetDisableActiveScripting())
        ImportFun(RegistryNames.ShowHttpErrorsKey(), GetShowHttpErrors())
        ImportFun(RegistryNames.DisableScriptingOfJavaKey(), GetDisableScriptingOfJava())
        ImportFun(RegistryNames.DisableScriptDebuggingKey(), GetDisableScriptDebugging())
        ImportFun(RegistryNames.UseSoftwareRenderingKey(), GetUseSoftwareRendering())
        ImportFun(RegistryNames.EnableDomStorageKey(), GetEnableDomStorage())
        ImportFun(RegistryNames.EnableThirdPartyKey(), GetEnableThirdParty())
        ImportFun(RegistryNames.EnableSmartScreenKey(), GetEnableSmartScreen())

        ' The loop scans every line and keeps overwriting value. The home page therefore comes
        ' from the last line containing HomePageKey, taken as the text between its first and
        ' second '='.
        Dim lines() As String = File.ReadAllLines(_openFileDialog.FileName)
        Dim value As String = RegistryNames.DefaultValue()
        For Each line As String In lines
            If line.Contains(RegistryNames.HomePageKey()) Then
                value = line.Split(New Char() {"="c})(1)
            End If
        Next
        ' The assignment runs after the loop whether or not a line matched. With no matching line
        ' the text box receives DefaultValue() instead of keeping its text, unlike the dropdowns,
        ' which are left alone.
        GetHomePageTextBox().Text = value
    End Sub
    ''' <summary>
    ''' Restores twenty privacy checkboxes by key presence alone, mixing form fields and accessors.
    ''' Each box is cleared when its key is absent.
    ''' </summary>
    Private Sub ImportPrivacy()
        ImportFun(RegistryNames.DisableAppTelemetryKey(), DisableAppTelemetry)
        ImportFun(RegistryNames.DisableWinUpdateSharingKey(), GetDisableWinUpdateSharing())
        ImportFun(RegistryNames.DisableBiometricsKey(), GetDisableBiometrics())
        ImportFun(RegistryNames.DisableWindowsFeedbackKey(), DisableWindowsFeedback)
        ImportFun(RegistryNames.DisableAndResetAdvertisingIdKey(), GetDisableAndResetAdvertisingId())
        ImportFun(RegistryNames.DisablePasswordRevealKey(), DisablePasswordReveal)
        ImportFun(RegistryNames.DisableHandwritingDataSharingKey(), GetDisableHandwritingDataSharing())
        ImportFun(RegistryNames.DisableStepsRecorderKey(), GetDisableStepsRecorder())
        ImportFun(RegistryNames.DisableWebSearchKey(), DisableWebSearch)
        ImportFun(RegistryNames.DisableInventoryCollectorKey(), GetDisableInventoryCollector())
        ImportFun(RegistryNames.DisableCortanaKey(), DisableCortana)
        ImportFun(RegistryNames.DisableApplicationTelemetryKey(), GetDisableApplicationTelemetry())
        ImportFun(RegistryNames.DisableWiFiSenseKey(), GetDisableWiFiSense())
        ImportFun(RegistryNames.DisableSyncSettingsKey(), GetDisableSyncSettings())
        ImportFun(RegistryNames.DisableLocationAccessKey(), GetDisableLocationAccess())
        ImportFun(RegistryNames.DisableAppAccessCalenderKey(), GetDisableAppAccessCalender())
        ImportFun(RegistryNames.DisableAppAccessCameraKey(), GetDisableAppAccessCamera())
        ImportFun(RegistryNames.DisableAppAccessMicrophoneKey(), GetDisableAppAccessMicrophone())
        ImportFun(RegistryNames.DisableAppAccessMessagesKey(), GetDisableAppAccessMessages())
        ImportFun(RegistryNames.DisableAppAccessUserAccountKey(), GetDisableAppAccessUserAccount())
    End Sub
    ''' <summary>
    ''' Restores twenty-five security checkboxes through ImportFun. As elsewhere, a key found as
    ''' part of longer text also checks its box, and a missing key clears it.
    ''' </summary>
    Private Sub ImportSecurity()
        ImportFun(RegistryNames.DisableRegistryEditingKey(), DisableRegistryEditing)
        ImportFun(RegistryNames.DisableUserAccountControlKey(), GetDisableUserAccountControl())
        ImportFun(RegistryNames.DisableControlPanelKey(), DisableControlPanel)
        ImportFun(RegistryNames.DisableShutdownKey(), GetDisableShutdown())
        ImportFun(RegistryNames.DisableTaskManagerKey(), DisableTaskManager)
        ImportFun(RegistryNames.DisableAbilityKey(), GetDisableAbility())
        ImportFun(RegistryNames.DisableWinKeyShortcutsKey(), DisableWinKeyShortcuts)
        ImportFun(RegistryNames.DisableCommandPromptKey(), DisableCommandPrompt)
        ImportFun(RegistryNames.DisableSystemRestoreKey(), DisableSystemRestore)
        ImportFun(RegistryNames.DisableSnapInsKey(), GetDisableSnapIns())
        ImportFun(RegistryNames.DisableAutoLogonKey(), GetDisableAutoLogon())
        ImportFun(RegistryNames.DisableFolderOptionsMenuKey(), GetDisableFolderOptionsMenuCheck())
        ImportFun(RegistryNames.DisableAdminSharesKey(), GetDisableAdminShares())
        ImportFun(RegistryNames.DisableFileEncryptionKey(), GetDisableFileEncryption())
        ImportFun(RegistryNames.DisableExplorerContextMenuKey(), GetDisableExplorerContextMenuCheck())
        ImportFun(RegistryNames.DisableWallpaperChangeKey(), GetDisableWallpaperChange())
        ImportFun(RegistryNames.DisableAccessToTaskbarKey(), GetDisableAccessToTaskbarConCheck())
        ImportFun(RegistryNames.TurnOffUserSwitchingKey(), GetTurnOffUserSwitching())
        ImportFun(RegistryNames.RestrictAccessToTaskbarAndStartKey(), GetRestrictAccessToTaskbarAndStartCheck())
        ImportFun(RegistryNames.DisableDisplayPerformanceKey(), GetDisableDisplayPerformance())
        ImportFun(RegistryNames.DisableWinErrorReportingKey(), GetDisableWinErrorReporting())
        ImportFun(RegistryNames.DisableWinMobilityCenterKey(), GetDisableWinMobilityCenter())
        ImportFun(RegistryNames.DisableWindowsDefenderKey(), GetDisableWindowsDefender())
        ImportFun(RegistryNames.DisableOneDriveKey(), GetDisableOneDrive())
        ' The last security entry uses the DisableWinUpdate field directly. Its export counterpart
        ' must use the same key function for the box to round-trip.
        ImportFun(RegistryNames.DisableWinUpdateKey(), DisableWinUpdate)
    End Sub
End Class
