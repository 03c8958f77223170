' Turns the form's checkbox and combo choices into registry writes under HKEY_CLASSES_ROOT,
' HKEY_LOCAL_MACHINE and HKEY_CURRENT_USER, and handles the smaller buttons and links on the same
' tabs. ApplyTweakSelections reads the SubCommands list of one cascading menu key once. Each of
' five Wd checkboxes then either registers its command and appends it to that list, or strips it
' out. After that, the cases with one box or no box checked are normalized. The add and remove
' handlers derive the same key name from the selected DrivesCombo text, and the hex handlers write
' one parsed byte array to a single subkey path in both the user and the machine hive.
Imports System.Globalization
Imports Microsoft.Win32

Partial Public Class App1
    Inherits Form

#Region "Context Menu"
    ''' <summary>
    ''' Calls ApplyContextMenuSettings before anything else, then writes this file's context-menu
    ''' choices. Apart from the five Wd blocks and the normalization after them, each group depends
    ''' only on its own checkbox, so groups can be reordered without changing the result.
    ''' </summary>
    Private Sub ApplyTweakSelections()
        ' Any statement that throws is skipped and the next one runs. For example, a missing key
        ' makes OpenSubKey return Nothing, and the chained call fails only for that line. The
        ' closing balloon is therefore shown even when some writes did not happen.
        On Error Resume Next
        ApplyContextMenuSettings()
        ' The position value is written only when at least one Wd box is checked. If DefenderCombo
        ' has no selection, ToString throws and only this write is skipped.
        If WdOpen.Checked Or WdSettings.Checked Or WdUpdate.Checked Or WdQuickScan.Checked Or WdFullScan.Checked Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.DefenderPositionKey, True).SetValue(RegistryNames.PositionValue, DefenderCombo.SelectedItem.ToString, RegistryValueKind.String)
        End If
        ' CreateSubKey makes sure the menu key exists before it is read, so the OpenSubKey on the
        ' next line finds it. The value read here is a snapshot taken once. The Contains checks
        ' below test this snapshot, while the inner GetValue calls see each earlier block's
        ' appends.
        Dim subCommands As String = CStr(Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName).GetValue(RegistryNames.SubCommandsValue, RegistryNames.EmptyText))
        ' Kept open with write access and shared by all five blocks and the normalization below,
        ' so each block edits the SubCommands value the previous block left.
        Dim defenderMenuKey As RegistryKey = Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).OpenSubKey(RegistryNames.DefenderMenuName, True)

        ' Each Wd block follows the same pattern. It creates the command entry under the machine
        ' command store, makes sure the cascading menu key carries its icon and verb text, and
        ' then adds the command name to SubCommands only if the snapshot lacked it.
        If WdOpen.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderOpenCommand).SetValue(RegistryNames.EmptyText, RegistryNames.DefenderOpenText, RegistryValueKind.String)
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderOpenCommand).SetValue(RegistryNames.FlagValueName, RegistryNames.EmptyText, RegistryValueKind.String)
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderOpenCommand).SetValue(RegistryNames.IconValue, RegistryNames.DefenderIcon, RegistryValueKind.String)
            ' The command line is built from _installDirectory, so that field must already hold
            ' the install path when this runs.
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderOpenCommand).CreateSubKey(RegistryNames.CommandSubKey).SetValue(RegistryNames.EmptyText, _installDirectory & RegistryNames.DefenderOpenCommandLine, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName).SetValue(RegistryNames.IconValue, RegistryNames.DefenderIcon, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName).SetValue(RegistryNames.MenuVerbValue, RegistryNames.DefenderMenuText, RegistryValueKind.String)
            If Not subCommands.Contains(RegistryNames.DefenderOpenCommand) Then
                ' The first command goes in without a separator. Later ones are appended using
                ' their Suffix constant. Under late binding a missing value (Nothing) compares as
                ' an empty string, so an absent SubCommands value takes this first branch when
                ' EmptyText is itself empty.
                If defenderMenuKey.GetValue(RegistryNames.SubCommandsValue) = RegistryNames.EmptyText Then
                    defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, RegistryNames.DefenderOpenCommand, RegistryValueKind.String)
                Else
                    defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue) & RegistryNames.DefenderOpenSuffix, RegistryValueKind.String)
                End If
            End If
        Else
            ' Removal runs in two passes. The suffixed form goes first, covering an entry that was
            ' appended after another. The bare name goes second, covering an entry that stood
            ' first or alone. Running them the other way round could leave pieces of a suffixed
            ' entry behind.
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue).ToString.Replace(RegistryNames.DefenderOpenSuffix, RegistryNames.EmptyText), RegistryValueKind.String)
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue).ToString.Replace(RegistryNames.DefenderOpenCommand, RegistryNames.EmptyText), RegistryValueKind.String)
        End If

        ' Same pattern as the WdOpen block. Its command line is a constant and does not use
        ' _installDirectory.
        If WdSettings.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderSettingsCommand).SetValue(RegistryNames.EmptyText, RegistryNames.DefenderSettingsText, RegistryValueKind.String)
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderSettingsCommand).SetValue(RegistryNames.FlagValueName, RegistryNames.EmptyText, RegistryValueKind.String)
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderSettingsCommand).SetValue(RegistryNames.IconValue, RegistryNames.DefenderIcon, RegistryValueKind.String)
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderSettingsCommand).CreateSubKey(RegistryNames.CommandSubKey).SetValue(RegistryNames.EmptyText, RegistryNames.DefenderSettingsCommandLine, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName).SetValue(RegistryNames.IconValue, RegistryNames.DefenderIcon, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName).SetValue(RegistryNames.MenuVerbValue, RegistryNames.DefenderMenuText, RegistryValueKind.String)
            If Not subCommands.Contains(RegistryNames.DefenderSettingsCommand) Then
                If defenderMenuKey.GetValue(RegistryNames.SubCommandsValue) = RegistryNames.EmptyText Then
                    defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, RegistryNames.DefenderSettingsCommand, RegistryValueKind.String)
                Else
                    defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue) & RegistryNames.DefenderSettingsSuffix, RegistryValueKind.String)
                End If
            End If
        Else
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue).ToString.Replace(RegistryNames.DefenderSettingsSuffix, RegistryNames.EmptyText), RegistryValueKind.String)
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue).ToString.Replace(RegistryNames.DefenderSettingsCommand, RegistryNames.EmptyText), RegistryValueKind.String)
        End If

        ' The Update, QuickScan and FullScan blocks write no FlagValueName value, unlike the Open
        ' and Settings blocks; otherwise they match.
        If WdUpdate.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderUpdateCommand).SetValue(RegistryNames.EmptyText, RegistryNames.DefenderUpdateText, RegistryValueKind.String)
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderUpdateCommand).SetValue(RegistryNames.IconValue, RegistryNames.DefenderIcon, RegistryValueKind.String)
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderUpdateCommand).CreateSubKey(RegistryNames.CommandSubKey).SetValue(RegistryNames.EmptyText, RegistryNames.DefenderUpdateCommandLine, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName).SetValue(RegistryNames.IconValue, RegistryNames.DefenderIcon, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName).SetValue(RegistryNames.MenuVerbValue, RegistryNames.DefenderMenuText, RegistryValueKind.String)
            If Not subCommands.Contains(RegistryNames.DefenderUpdateCommand) Then
                If defenderMenuKey.GetValue(RegistryNames.SubCommandsValue) = RegistryNames.EmptyText Then
                    defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, RegistryNames.DefenderUpdateCommand, RegistryValueKind.String)
                Else
                    defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue) & RegistryNames.DefenderUpdateSuffix, RegistryValueKind.String)
                End If
            End If
        Else
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue).ToString.Replace(RegistryNames.DefenderUpdateSuffix, RegistryNames.EmptyText), RegistryValueKind.String)
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue).ToString.Replace(RegistryNames.DefenderUpdateCommand, RegistryNames.EmptyText), RegistryValueKind.String)
        End If

        If WdQuickScan.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderQuickScanCommand).SetValue(RegistryNames.EmptyText, RegistryNames.DefenderQuickScanText, RegistryValueKind.String)
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderQuickScanCommand).SetValue(RegistryNames.IconValue, RegistryNames.DefenderIcon, RegistryValueKind.String)
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderQuickScanCommand).CreateSubKey(RegistryNames.CommandSubKey).SetValue(RegistryNames.EmptyText, RegistryNames.DefenderQuickScanCommandLine, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName).SetValue(RegistryNames.IconValue, RegistryNames.DefenderIcon, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName).SetValue(RegistryNames.MenuVerbValue, RegistryNames.DefenderMenuText, RegistryValueKind.String)
            If Not subCommands.Contains(RegistryNames.DefenderQuickScanCommand) Then
                If defenderMenuKey.GetValue(RegistryNames.SubCommandsValue) = RegistryNames.EmptyText Then
                    defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, RegistryNames.DefenderQuickScanCommand, RegistryValueKind.String)
                Else
                    defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue) & RegistryNames.DefenderQuickScanSuffix, RegistryValueKind.String)
                End If
            End If
        Else
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue).ToString.Replace(RegistryNames.DefenderQuickScanSuffix, RegistryNames.EmptyText), RegistryValueKind.String)
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue).ToString.Replace(RegistryNames.DefenderQuickScanCommand, RegistryNames.EmptyText), RegistryValueKind.String)
        End If

        If WdFullScan.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderFullScanCommand).SetValue(RegistryNames.EmptyText, RegistryNames.DefenderFullScanText, RegistryValueKind.String)
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderFullScanCommand).SetValue(RegistryNames.IconValue, RegistryNames.DefenderIcon, RegistryValueKind.String)
            Registry.LocalMachine.OpenSubKey(RegistryNames.CommandStoreKey, True).CreateSubKey(RegistryNames.DefenderFullScanCommand).CreateSubKey(RegistryNames.CommandSubKey).SetValue(RegistryNames.EmptyText, RegistryNames.DefenderFullScanCommandLine, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName).SetValue(RegistryNames.IconValue, RegistryNames.DefenderIcon, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(RegistryNames.DefenderMenuName).SetValue(RegistryNames.MenuVerbValue, RegistryNames.DefenderMenuText, RegistryValueKind.String)
            If Not subCommands.Contains(RegistryNames.DefenderFullScanCommand) Then
                If defenderMenuKey.GetValue(RegistryNames.SubCommandsValue) = RegistryNames.EmptyText Then
                    defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, RegistryNames.DefenderFullScanCommand, RegistryValueKind.String)
                Else
                    defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue) & RegistryNames.DefenderFullScanSuffix, RegistryValueKind.String)
                End If
            End If
        Else
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue).ToString.Replace(RegistryNames.DefenderFullScanSuffix, RegistryNames.EmptyText), RegistryValueKind.String)
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, defenderMenuKey.GetValue(RegistryNames.SubCommandsValue).ToString.Replace(RegistryNames.DefenderFullScanCommand, RegistryNames.EmptyText), RegistryValueKind.String)
        End If

        ' When exactly one box is checked, SubCommands is overwritten with that command name
        ' alone. This drops any separators or leftover entries the append and remove passes may
        ' have left.
        If WdOpen.Checked And Not WdSettings.Checked And Not WdUpdate.Checked And Not WdQuickScan.Checked And Not WdFullScan.Checked Then
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, RegistryNames.DefenderOpenCommand, RegistryValueKind.String)
        End If
        If Not WdOpen.Checked And Not WdSettings.Checked And WdUpdate.Checked And Not WdQuickScan.Checked And Not WdFullScan.Checked Then
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, RegistryNames.DefenderUpdateCommand, RegistryValueKind.String)
        End If
        If Not WdOpen.Checked And WdSettings.Checked And Not WdUpdate.Checked And Not WdQuickScan.Checked And Not WdFullScan.Checked Then
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, RegistryNames.DefenderSettingsCommand, RegistryValueKind.String)
        End If
        If Not WdOpen.Checked And Not WdSettings.Checked And Not WdUpdate.Checked And WdQuickScan.Checked And Not WdFullScan.Checked Then
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, RegistryNames.DefenderQuickScanCommand, RegistryValueKind.String)
        End If
        If Not WdOpen.Checked And Not WdSettings.Checked And Not WdUpdate.Checked And Not WdQuickScan.Checked And WdFullScan.Checked Then
            defenderMenuKey.SetValue(RegistryNames.SubCommandsValue, RegistryNames.DefenderFullScanCommand, RegistryValueKind.String)
        End If
        ' With no box checked, the whole menu key tree is deleted. Passing False means no error is
        ' raised when it is already gone.
        If Not WdOpen.Checked And Not WdSettings.Checked And Not WdUpdate.Checked And Not WdQuickScan.Checked And Not WdFullScan.Checked Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).DeleteSubKeyTree(RegistryNames.DefenderMenuName, False)
        End If

        ' Checked deletes the value from both keys, and False suppresses the error if it is
        ' absent. Unchecked writes it back with EmptyText as its data.
        If AddOpenCommand.Checked Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.OpenCommandKey, True).DeleteValue(RegistryNames.ExtendedValue, False)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.OpenCommandSecondKey, True).DeleteValue(RegistryNames.ExtendedValue, False)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.OpenCommandKey, True).SetValue(RegistryNames.ExtendedValue, RegistryNames.EmptyText, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.OpenCommandSecondKey, True).SetValue(RegistryNames.ExtendedValue, RegistryNames.EmptyText, RegistryValueKind.String)
        End If

        If AddMoveTo.Checked Then
            ' CreateSubKey opens the key if it already exists, so applying twice leaves one
            ' handler key with its default data set to the handler id.
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuHandlersKey, True).CreateSubKey(RegistryNames.MoveToHandler)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuHandlersKey, True).CreateSubKey(RegistryNames.MoveToHandler).SetValue(RegistryNames.EmptyText, RegistryNames.MoveToHandlerId, RegistryValueKind.String)
        Else
            ' The handler key and everything under it is removed; a missing key is not an error.
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuHandlersKey, True).DeleteSubKeyTree(RegistryNames.MoveToHandler, False)
        End If

        If AddCopyTo.Checked Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuHandlersKey, True).CreateSubKey(RegistryNames.CopyToHandler)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuHandlersKey, True).CreateSubKey(RegistryNames.CopyToHandler).SetValue(RegistryNames.EmptyText, RegistryNames.CopyToHandlerId, RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ContextMenuHandlersKey, True).DeleteSubKeyTree(RegistryNames.CopyToHandler, False)
        End If

        ' One command string is shared by the file and the folder entries and written twice into
        ' each command subkey: as the default value and under TakeOwnershipCommandValue.
        Dim takeOwnershipCommand As String = RegistryNames.TakeOwnershipCommandLine
        If AddTakeOwnership.Checked Then
            ' The file and folder entries are built identically, with the same text, flag values
            ' and command, under FileShellKey and FolderShellKey.
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FileShellKey, True).CreateSubKey(RegistryNames.TakeOwnershipKeyName)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FileShellKey, True).CreateSubKey(RegistryNames.TakeOwnershipKeyName).SetValue(RegistryNames.EmptyText, RegistryNames.TakeOwnershipText, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FileShellKey, True).CreateSubKey(RegistryNames.TakeOwnershipKeyName).SetValue(RegistryNames.FlagValueName, RegistryNames.EmptyText, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FileShellKey, True).CreateSubKey(RegistryNames.TakeOwnershipKeyName).SetValue(RegistryNames.TakeOwnershipFlagValue, RegistryNames.EmptyText, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FileShellKey, True).CreateSubKey(RegistryNames.TakeOwnershipKeyName).CreateSubKey(RegistryNames.CommandSubKey)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FileShellKey, True).CreateSubKey(RegistryNames.TakeOwnershipKeyName).CreateSubKey(RegistryNames.CommandSubKey).SetValue(RegistryNames.EmptyText, takeOwnershipCommand, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FileShellKey, True).CreateSubKey(RegistryNames.TakeOwnershipKeyName).CreateSubKey(RegistryNames.CommandSubKey).SetValue(RegistryNames.TakeOwnershipCommandValue, takeOwnershipCommand, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FolderShellKey, True).CreateSubKey(RegistryNames.TakeOwnershipKeyName)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FolderShellKey, True).CreateSubKey(RegistryNames.TakeOwnershipKeyName).SetValue(RegistryNames.EmptyText, RegistryNames.TakeOwnershipText, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FolderShellKey, True).CreateSubKey(RegistryNames.TakeOwnershipKeyName).SetValue(RegistryNames.FlagValueName, RegistryNames.EmptyText, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FolderShellKey, True).CreateSubKey(RegistryNames.TakeOwnershipKeyName).SetValue(RegistryNames.TakeOwnershipFlagValue, RegistryNames.EmptyText, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FolderShellKey, True).CreateSubKey(RegistryNames.TakeOwnershipKeyName).CreateSubKey(RegistryNames.CommandSubKey)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FolderShellKey, True).CreateSubKey(RegistryNames.TakeOwnershipKeyName).CreateSubKey(RegistryNames.CommandSubKey).SetValue(RegistryNames.EmptyText, takeOwnershipCommand, RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FolderShellKey, True).CreateSubKey(RegistryNames.TakeOwnershipKeyName).CreateSubKey(RegistryNames.CommandSubKey).SetValue(RegistryNames.TakeOwnershipCommandValue, takeOwnershipCommand, RegistryValueKind.String)
        Else
            ' Both the file and the folder entries are removed together, so the two stay in step
            ' with the one checkbox.
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FileShellKey, True).DeleteSubKeyTree(RegistryNames.TakeOwnershipKeyName, False)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FolderShellKey, True).DeleteSubKeyTree(RegistryNames.TakeOwnershipKeyName, False)
        End If

        ' The timeout argument is in milliseconds. The message does not depend on whether any
        ' write above succeeded.
        NotifyIcon1.ShowBalloonTip(5000, RegistryNames.DoneTitle, RegistryNames.DoneMessage, ToolTipIcon.Info)
    End Sub

    ''' <summary>
    ''' Adds a cascading shell-menu item for the selected DrivesCombo entry, unless a key with the
    ''' derived name already exists. The item's command embeds a short code taken from the entry's
    ''' text.
    ''' </summary>
    Public Sub AddCommandLink_Click(sender As Object, e As EventArgs)
        ' Takes four characters starting at ItemCodeMarker and drops the first, leaving the three
        ' characters that follow the marker. If the marker is absent, IndexOf returns -1 and
        ' Substring throws; the same happens when fewer than three characters follow it. This
        ' handler has no On Error, so the exception is not suppressed.
        Dim TweakName As String = DrivesCombo.SelectedItem.ToString.Substring(DrivesCombo.SelectedItem.ToString.IndexOf(RegistryNames.ItemCodeMarker), 4).Remove(0, 1)
        ' The key name is the text before ItemNameMarker plus ItemKeySuffix.
        ' RemoveCommandLink_Click derives it the same way, so the two parsings must stay identical
        ' for removal to find what was added.
        Dim TitleName As String = DrivesCombo.SelectedItem.ToString.Substring(0, DrivesCombo.SelectedItem.ToString.IndexOf(RegistryNames.ItemNameMarker)) & RegistryNames.ItemKeySuffix

        ' This reads as "the name is already present". The LINQ Contains uses default string
        ' equality, which is case-sensitive, while registry key names are not.
        If Not Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).GetSubKeyNames().Contains(TitleName).Equals(False) Then
            NotifyIcon1.ShowBalloonTip(5000, RegistryNames.ContextMenuTitle, RegistryNames.ItemExistsMessage, ToolTipIcon.Info)
        Else
            ' SetValue without a kind stores a String argument as a string value. The command is
            ' ItemCommandPrefix, then the three-character code, then ItemCommandSuffix.
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(TitleName).CreateSubKey(RegistryNames.ItemCommandSubKey).SetValue(RegistryNames.EmptyText, RegistryNames.ItemCommandPrefix & TweakName & RegistryNames.ItemCommandSuffix)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(TitleName).SetValue(RegistryNames.IconValue, _installDirectory & RegistryNames.ItemIconFile, RegistryValueKind.String)
            ' SelectedItem is an Object; with RegistryValueKind.String it is stored in its string
            ' form.
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).CreateSubKey(TitleName).SetValue(RegistryNames.PositionValue, PositionCombo.SelectedItem, RegistryValueKind.String)
            NotifyIcon1.ShowBalloonTip(5000, RegistryNames.ContextMenuDoneTitle, RegistryNames.ItemAddedMessage, ToolTipIcon.Info)
        End If
    End Sub

    ''' <summary>
    ''' Removes the key added by AddCommandLink_Click. It needs only the name part of the entry, not
    ''' the code marker.
    ''' </summary>
    Private Sub RemoveCommandLink_Click(sender As Object, e As EventArgs)
        Dim TitleName As String = DrivesCombo.SelectedItem.ToString.Substring(0, DrivesCombo.SelectedItem.ToString.IndexOf(RegistryNames.ItemNameMarker)) & RegistryNames.ItemKeySuffix
        ' A warning is shown, and nothing is deleted, when the derived key is not found.
        If Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).GetSubKeyNames().Contains(TitleName).Equals(False) Then
            NotifyIcon1.ShowBalloonTip(5000, RegistryNames.ContextMenuTitle, RegistryNames.ItemMissingMessage, ToolTipIcon.Warning)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellMenuKey, True).DeleteSubKeyTree(TitleName, False)
            NotifyIcon1.ShowBalloonTip(5000, RegistryNames.ContextMenuDoneTitle, RegistryNames.ItemRemovedMessage, ToolTipIcon.Info)
        End If
    End Sub

    Private Sub RunHiddenCommand_Click(sender As Object, e As EventArgs)
        ' Shell starts the command with a hidden window and does not wait for it. The returned
        ' process id is ignored.
        Shell(RegistryNames.HiddenCommandLine, AppWinStyle.Hide)
    End Sub

    ''' <summary>
    ''' Keeps CbEdge usable only while ModEdge is checked. The three handlers below follow the same
    ''' rule for their own pairs.
    ''' </summary>
    Private Sub SyncEdgeEnabled_Click(sender As Object, e As EventArgs)
        If Not ModEdge.Checked Then
            CbEdge.Enabled = False
        Else
            CbEdge.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' CbAlarmsClock is enabled exactly when ModAlarmsClock is checked.
    ''' </summary>
    Private Sub SyncAlarmsClockEnabled_Click(sender As Object, e As EventArgs)
        If Not ModAlarmsClock.Checked Then
            CbAlarmsClock.Enabled = False
        Else
            CbAlarmsClock.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' CbSettings is enabled exactly when ModSettings is checked.
    ''' </summary>
    Private Sub SyncSettingsEnabled_Click(sender As Object, e As EventArgs)
        If Not ModSettings.Checked Then
            CbSettings.Enabled = False
        Else
            CbSettings.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' CbOneNote is enabled exactly when ModOneNote is checked.
    ''' </summary>
    Private Sub SyncOneNoteEnabled_Click(sender As Object, e As EventArgs)
        If Not ModOneNote.Checked Then
            CbOneNote.Enabled = False
        Else
            CbOneNote.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the tooltip text attached to the control that raised the event in TooltipLabel. The
    ''' sender must be a Control, or CType throws.
    ''' </summary>
    Private Sub ShowControlToolTip_Enter(sender As Object, e As EventArgs)
        TooltipLabel.Text = ToolTip12.GetToolTip(CType(sender, Control))
        ' Reading My.Forms.TooltipF uses the form's default instance. The separate tip window is
        ' updated only while it is shown.
        If My.Forms.TooltipF.Visible Then
            My.Forms.TooltipF.TipLabel.Text = ToolTip12.GetToolTip(CType(sender, Control))
        End If
    End Sub

    Private Sub ShowDefaultToolTip_Enter(sender As Object, e As EventArgs)
        ' Resets the hint to DefaultHintText and mirrors it into the tip window when that window
        ' is shown.
        TooltipLabel.Text = RegistryNames.DefaultHintText
        If My.Forms.TooltipF.Visible Then
            My.Forms.TooltipF.TipLabel.Text = TooltipLabel.Text
        End If
    End Sub

#End Region

#Region "About Tab"
    Private Sub ShowRestartNotice_Click(sender As Object, e As EventArgs)
        ' This balloon stays up for 15000 ms. It is shown before the command starts, and Shell
        ' with Wait False returns at once.
        NotifyIcon1.ShowBalloonTip(15000, RegistryNames.RestartNoticeTitle, RegistryNames.RestartNoticeMessage, ToolTipIcon.Info)
        Shell(RegistryNames.RestartNoticeCommandLine, AppWinStyle.NormalFocus, False)
    End Sub

    Private Sub OpenLink_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        ' Opens the LinkTarget constant; nothing from the form is passed in.
        Process.Start(RegistryNames.LinkTarget)
    End Sub

    Private Sub RunIfPluggedIn_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs)
        ' Only Online passes. Offline and Unknown both lead to the message box.
        If SystemInformation.PowerStatus.PowerLineStatus = PowerLineStatus.Online Then
            ' Wait True blocks the UI thread until the command exits, so LoadWeiBaseScore runs only
            ' after it has finished.
            Shell(RegistryNames.PluggedInCommandLine, AppWinStyle.NormalFocus, True)
            ' Runs after the command above has exited; the comment above the Shell call covers the
            ' blocking wait.
            LoadWeiBaseScore()
        Else
            ' Nothing is started and no score is reloaded when the machine is not on mains power.
            MsgBox(RegistryNames.NotPluggedInMessage, MsgBoxStyle.Exclamation, RegistryNames.NotPluggedInTitle)
        End If
    End Sub
#End Region

#Region "Fonts"
    ''' <summary>
    ''' Parses the HexValueData constant into bytes and writes them as a binary value to the same
    ''' subkey path under HKEY_CURRENT_USER and HKEY_LOCAL_MACHINE.
    ''' </summary>
    Private Sub ApplyHexRegistryValue_Click(sender As Object, e As EventArgs)
        ' A pair that is not valid hex makes Byte.Parse throw. That statement and the store are
        ' skipped, so that byte stays 0 and the loop continues. A failed write to one hive does
        ' not stop the write to the other.
        On Error Resume Next
        Dim i As Integer

        Dim Entry As String = RegistryNames.HexValueData

        Dim NumberChars As Integer = Entry.Length
        ' The upper bound is NumberChars \ 2 - 1. For an empty string that is -1, which gives an
        ' empty array, and the loop does not run.
        Dim Bytes(NumberChars \ 2 - 1) As Byte
        ' Every pair is parsed. With 8 characters, i runs 0, 2, 4, 6 and fills bytes 0–3. With 7
        ' characters the array has 3 bytes, all filled, and the last character is ignored.
        For i = 0 To NumberChars - 2 Step 2
            Dim hex As String
            hex = Entry.Substring(i, 2)
            ' AllowHexSpecifier accepts hex digits only, without a 0x prefix, in either letter
            ' case.
            Dim by As Byte = Byte.Parse(hex, NumberStyles.AllowHexSpecifier)
            Bytes(i \ 2) = by
        Next i

        ' The user hive is written first. In the default-value handler below, which has no On
        ' Error, a failure on the machine hive leaves this user write in place.
        Registry.CurrentUser.OpenSubKey(RegistryNames.HexValueKey, True).SetValue(RegistryNames.HexValueName, Bytes, RegistryValueKind.Binary)
        Registry.LocalMachine.OpenSubKey(RegistryNames.HexValueKey, True).SetValue(RegistryNames.HexValueName, Bytes, RegistryValueKind.Binary)

        If RestartExplorerAfter.Checked Then
            ' Runs only when the box is checked, with a hidden window and without waiting, so the
            ' balloon below appears before the restart finishes.
            Shell(RegistryNames.RestartExplorerCommandLine, AppWinStyle.Hide)
        End If

        NotifyIcon1.ShowBalloonTip(5000, RegistryNames.DoneTitle, RegistryNames.DoneMessage, ToolTipIcon.Info)
    End Sub

    ''' <summary>
    ''' Same parsing and writes as ApplyHexRegistryValue_Click, using DefaultHexValueData. Without
    ''' On Error, a bad pair or a missing key throws out of the handler, and nothing after that
    ''' point runs.
    ''' </summary>
    Private Sub ApplyHexDefaultValue_Click(sender As Object, e As EventArgs)
        Dim i As Integer

        Dim Entry As String = RegistryNames.DefaultHexValueData

        Dim NumberChars As Integer = Entry.Length
        Dim Bytes(NumberChars \ 2 - 1) As Byte
        ' Same bound as the other hex handler: every pair is parsed.
        For i = 0 To NumberChars - 2 Step 2
            ' Each two-character slice at even index i fills byte i \ 2. For example, i = 4 fills
            ' Bytes(2).
            Dim by As Byte = Byte.Parse(Entry.Substring(i, 2), NumberStyles.AllowHexSpecifier)
            Bytes(i \ 2) = by
        Next i

        ' If OpenSubKey returns Nothing here, the exception means neither hive is written and no
        ' balloon is shown.
        Registry.CurrentUser.OpenSubKey(RegistryNames.HexValueKey, True).SetValue(RegistryNames.HexValueName, Bytes, RegistryValueKind.Binary)
        Registry.LocalMachine.OpenSubKey(RegistryNames.HexValueKey, True).SetValue(RegistryNames.HexValueName, Bytes, RegistryValueKind.Binary)

        If RestartExplorerAfter.Checked Then
            Shell(RegistryNames.RestartExplorerCommandLine, AppWinStyle.Hide)
        End If

        NotifyIcon1.ShowBalloonTip(5000, RegistryNames.DoneTitle, RegistryNames.DoneMessage, ToolTipIcon.Info)
    End Sub

    ''' <summary>
    ''' Writes the same ResetValueData string to the default value of seven user keys. Under On
    ''' Error Resume Next a missing key skips only its own line, and the remaining keys are still
    ''' reset.
    ''' </summary>
    Private Sub ResetRegistryDefaults_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        ' SetValue without a kind stores the String data as a string value.
        Registry.CurrentUser.OpenSubKey(RegistryNames.ResetKey1, True).SetValue(RegistryNames.EmptyText, RegistryNames.ResetValueData)
        Registry.CurrentUser.OpenSubKey(RegistryNames.ResetKey2, True).SetValue(RegistryNames.EmptyText, RegistryNames.ResetValueData)
        Registry.CurrentUser.OpenSubKey(RegistryNames.ResetKey3, True).SetValue(RegistryNames.EmptyText, RegistryNames.ResetValueData)
        Registry.CurrentUser.OpenSubKey(RegistryNames.ResetKey4, True).SetValue(RegistryNames.EmptyText, RegistryNames.ResetValueData)
        Registry.CurrentUser.OpenSubKey(RegistryNames.ResetKey5, True).SetValue(RegistryNames.EmptyText, RegistryNames.ResetValueData)
        Registry.CurrentUser.OpenSubKey(RegistryNames.ResetKey6, True).SetValue(RegistryNames.EmptyText, RegistryNames.ResetValueData)
        Registry.CurrentUser.OpenSubKey(RegistryNames.ResetKey7, True).SetValue(RegistryNames.EmptyText, RegistryNames.ResetValueData)

        ' Uses ResetDoneMessage rather than DoneMessage and is shown whether or not each of the
        ' seven writes succeeded.
        NotifyIcon1.ShowBalloonTip(5000, RegistryNames.DoneTitle, RegistryNames.ResetDoneMessage, ToolTipIcon.Info)
    End Sub
#End Region

End Class
