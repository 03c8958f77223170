Imports Microsoft.Win32

Partial Public Class App1
    Inherits Form

    ''' <summary>
    ''' Brings the desktop context menu in line with the checkboxes. Each ticked option gets its
    ''' entry key with label, command and position under the shell key, and each unticked option has
    ''' its whole entry tree removed. The options do not depend on each other, so one failing leaves
    ''' the rest applied as usual.
    ''' </summary>
    Private Sub ApplyContextMenuTweaks()
        ' With this in force any statement that throws is skipped and the next one runs. A missing
        ' or read-only shell key, a denied write or an empty combo therefore never stops the
        ' remaining options. The failing value is simply not written, and nothing reports it.
        On Error Resume Next

        '--- For Tweak Context Menus ---
        'Windows Update
        If WindowsUpdate.Checked = True Then
            ' CreateSubKey opens the entry key when it already exists, so applying twice
            ' overwrites the same values instead of adding a second entry. The shell key is
            ' reopened for writing on every line, and each open needs write access to
            ' HKEY_CLASSES_ROOT.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.WindowsUpdateKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.WindowsUpdateText(), RegistryValueKind.String)
            ' The command line goes in the default value of a child key under the entry, a
            ' different key from the one holding the label. CreateSubKey creates each missing key
            ' along the way, so this line works even if the line above was skipped.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.WindowsUpdateKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.WindowsUpdateCommand(), RegistryValueKind.String)
            ' SelectedItem is Nothing when the box is ticked but no position was picked. ToString
            ' then throws and this line is skipped, so the entry keeps its label and command but
            ' has no position value. The combo text is stored verbatim, with no check.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.WindowsUpdateKey()).SetValue(RegistryNames.PositionValueName(), CbWindowsUpdate.SelectedItem.ToString, RegistryValueKind.String)
        Else
            ' Passing False makes DeleteSubKeyTree return quietly when the entry does not exist,
            ' so an unticked option costs nothing on a system without it. Every unticked option is
            ' deleted on each apply. This also removes any entry of the same name that was made
            ' elsewhere.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.WindowsUpdateKey(), False)
        End If


        'Control Panel
        If ControlPanel.Checked = True Then
            ' Control Panel repeats the three writes of the block above on its own key: label,
            ' then command, then position. Under On Error Resume Next each line succeeds or fails
            ' alone, so a ticked option can end up holding any subset of these three values. The
            ' next apply fills in whatever is missing once the cause of the failure has gone.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.ControlPanelKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.ControlPanelText(), RegistryValueKind.String)
            ' Every entry uses the same child name from CommandSubKey, but each child sits under
            ' its own entry key, so one option's command never overwrites another's. CreateSubKey
            ' returns the key opened for writing, which is what lets SetValue run on the chained
            ' result.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.ControlPanelKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.ControlPanelCommand(), RegistryValueKind.String)
            ' Only the checkbox decides whether this line runs. The combo's Enabled state is never
            ' consulted here, so whatever item the combo currently holds is written as the
            ' position.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.ControlPanelKey()).SetValue(RegistryNames.PositionValueName(), CbControlPanel.SelectedItem.ToString, RegistryValueKind.String)
        Else
            ' DeleteSubKeyTree removes the entry key together with its command child and position
            ' value in one call. If the shell key cannot be opened, OpenSubKey returns Nothing for
            ' a missing key or throws for denied write access. Either way the line is skipped and
            ' the old entry stays in place.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.ControlPanelKey(), False)
        End If


        'Character Map
        If CharacterMap.Checked = True Then
            ' When the shell key is missing, OpenSubKey returns Nothing and the chained
            ' CreateSubKey throws, so this block creates nothing at all. CreateSubKey only builds
            ' keys below the shell key, and this method never creates the shell key itself.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.CharacterMapKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.CharacterMapText(), RegistryValueKind.String)
            ' RegistryValueKind.String stores the command text exactly as given, percent signs
            ' included. Any expansion is left to whatever later reads the value.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.CharacterMapKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.CharacterMapCommand(), RegistryValueKind.String)
            ' For a string item, SelectedItem.ToString returns that string unchanged. For an item
            ' of another type it returns that object's ToString text, and that text is what gets
            ' stored.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.CharacterMapKey()).SetValue(RegistryNames.PositionValueName(), CbCharacterMap.SelectedItem.ToString, RegistryValueKind.String)
        Else
            ' This runs on every apply whether or not the entry was ever created. Unticking all
            ' boxes and applying once therefore clears every entry this method manages in a single
            ' pass.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.CharacterMapKey(), False)
        End If


        'God Mode
        If GodModeCheckBox.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.GodModeKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.ControlPanelText(), RegistryValueKind.String)
            ' SetValue replaces an existing value of the same name. Applying again after
            ' GodModeCommand returns a different string therefore swaps the old command for the
            ' new one without unticking first.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.GodModeKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.GodModeCommand(), RegistryValueKind.String)
            ' The God Mode position comes from GodModeComboBox and is read only while
            ' GodModeCheckBox is ticked.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.GodModeKey()).SetValue(RegistryNames.PositionValueName(), GodModeComboBox.SelectedItem.ToString, RegistryValueKind.String)
        Else
            ' The whole subtree under GodModeKey goes, so any values or child keys added there by
            ' other means are removed as well.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.GodModeKey(), False)
        End If


        'Create Restore Point
        If CreateRestoreContextCheckBox.Checked = True Then
            ' The label value is overwritten on each apply, so a changed CreateRestorePointText
            ' takes effect on the next apply without the box having to be unticked first.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.CreateRestorePointKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.CreateRestorePointText(), RegistryValueKind.String)
            ' Nothing links this command to the script file written a few lines below. The two are
            ' written independently, and neither write checks the other.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.CreateRestorePointKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.CreateRestorePointCommand(), RegistryValueKind.String)
            ' CreateContextComboBox supplies the position for this entry. Its name does not follow
            ' the checkbox's, so this line alone fixes which combo belongs to Create Restore
            ' Point.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.CreateRestorePointKey()).SetValue(RegistryNames.PositionValueName(), CreateContextComboBox.SelectedItem.ToString, RegistryValueKind.String)
            ' The script file is rewritten in full from the embedded resource on every apply,
            ' after the registry entry. If writing fails, the registry entry still stays and
            ' points at whatever is at that path.
            IO.File.WriteAllText(RegistryNames.CreateRestorePointScriptPath(), My.Resources.TextFile1)
        Else
            ' Unticking removes only the registry entry; the script file written above stays on
            ' disk.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.CreateRestorePointKey(), False)
        End If


        'God Mode
        If GodModeCheckBox.Checked = True Then
            ' This block reads the same GodModeCheckBox and writes the same keys and values as the
            ' God Mode block earlier in the method. CreateSubKey opens the existing key and
            ' SetValue overwrites, so the state left behind is the same as after the first block.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.GodModeKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.ControlPanelText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.GodModeKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.GodModeCommand(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.GodModeKey()).SetValue(RegistryNames.PositionValueName(), GodModeComboBox.SelectedItem.ToString, RegistryValueKind.String)
        Else
            ' Normally the earlier God Mode block has already removed the tree when the box is
            ' unticked, so this call finds no key and, with False, returns quietly. If that
            ' earlier delete was skipped, this is a second attempt.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.GodModeKey(), False)
        End If


        'Restart
        If RestartDesktopCheckBox.Checked = True Then
            ' The Restart label comes from RestartText and is rewritten on every apply, so a label
            ' edited by hand in the registry is replaced by the next apply.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.RestartKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.RestartText(), RegistryValueKind.String)
            ' The Restart command value is replaced on every apply, even when it already holds the
            ' same text.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.RestartKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.RestartCommand(), RegistryValueKind.String)
            ' If RestartComboBox has no selection now, a position value written by an earlier
            ' apply stays. Nothing removes it before this write, and the write itself is skipped.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.RestartKey()).SetValue(RegistryNames.PositionValueName(), RestartComboBox.SelectedItem.ToString, RegistryValueKind.String)
        Else
            ' Unticking Restart removes the position value along with the rest. Ticking it again
            ' later writes whatever RestartComboBox holds at that time.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.RestartKey(), False)
        End If


        'Shutdown
        If ShutdownDesktopCheckBox.Checked = True Then
            ' The Shutdown label and command are fixed strings from RegistryNames. Only the
            ' position comes from the form.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.ShutdownKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.ShutdownText(), RegistryValueKind.String)
            ' If the shell key opens but the command child cannot be created or written, the
            ' Shutdown entry keeps its label and has no command value.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.ShutdownKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.ShutdownCommand(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.ShutdownKey()).SetValue(RegistryNames.PositionValueName(), ShutdownComboBox.SelectedItem.ToString, RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.ShutdownKey(), False)
        End If


        'Clear Clipboard
        If ClearClipboardCheckBox.Checked = True Then
            ' Like every block, this one opens the shell key three separate times. If the key
            ' becomes unavailable partway through, the Clear Clipboard entry is left partly
            ' written.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.ClearClipboardKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.ClearClipboardText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.ClearClipboardKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.ClearClipboardCommand(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.ClearClipboardKey()).SetValue(RegistryNames.PositionValueName(), ClearClipboardComboBox.SelectedItem.ToString, RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.ClearClipboardKey(), False)
        End If


        'Calculator
        If CalculatorCheck.Checked = True Then
            ' CheckBox.Checked is True for an indeterminate check state as well as a checked one.
            ' A three-state box showing either state therefore takes this branch.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.CalculatorKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.CalculatorText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.CalculatorKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.CalculatorCommand(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.CalculatorKey()).SetValue(RegistryNames.PositionValueName(), CalculatorCombo.SelectedItem.ToString, RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.CalculatorKey(), False)
        End If


        'CMD
        If CmdCheck.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.CmdKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.CmdText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.CmdKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.CmdCommand(), RegistryValueKind.String)
            ' CmdCombo's text is stored as it is. Two options can be given the same position text,
            ' and nothing here prevents that.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.CmdKey()).SetValue(RegistryNames.PositionValueName(), CmdCombo.SelectedItem.ToString, RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.CmdKey(), False)
        End If


        'Internet Explorer
        If IeContextCheck.Checked = True Then
            ' The Internet Explorer entry is written whether or not the program its command names
            ' is present. Nothing in this block checks the target.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.InternetExplorerKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.InternetExplorerText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.InternetExplorerKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.InternetExplorerCommand(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.InternetExplorerKey()).SetValue(RegistryNames.PositionValueName(), IeCombo.SelectedItem.ToString, RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.InternetExplorerKey(), False)
        End If


        'Magnifier
        If MagnifierCheck.Checked = True Then
            ' If SetValue throws, for example because access to the entry key is denied, only that
            ' value is skipped. By then CreateSubKey may already have created the Magnifier key,
            ' which is then left empty.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.MagnifierKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.MagnifierText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.MagnifierKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.MagnifierCommand(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.MagnifierKey()).SetValue(RegistryNames.PositionValueName(), MagnifierCombo.SelectedItem.ToString, RegistryValueKind.String)
        Else
            ' With no Magnifier entry present, False keeps this delete quiet. With the shell key
            ' unwritable, the delete is skipped and the entry remains.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.MagnifierKey(), False)
        End If


        'Narrator
        If NarratorCheck.Checked = True Then
            ' Writes through HKEY_CLASSES_ROOT land in the per-machine or per-user class store
            ' according to the Windows merge rules for that root. Where the Narrator entry ends up
            ' follows those rules.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.NarratorKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.NarratorText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.NarratorKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.NarratorCommand(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.NarratorKey()).SetValue(RegistryNames.PositionValueName(), NarratorCombo.SelectedItem.ToString, RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.NarratorKey(), False)
        End If


        'Notepad
        If NotepadCheck.Checked = True Then
            ' Applying twice in a row with Notepad ticked leaves the same registry state both
            ' times. Nothing is appended or counted.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.NotepadKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.NotepadText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.NotepadKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.NotepadCommand(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.NotepadKey()).SetValue(RegistryNames.PositionValueName(), NotepadCombo.SelectedItem.ToString, RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.NotepadKey(), False)
        End If


        'On-Screen Keyboard
        If OnScreenCheck.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.OnScreenKeyboardKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.OnScreenKeyboardText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.OnScreenKeyboardKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.OnScreenKeyboardCommand(), RegistryValueKind.String)
            ' OnScreenCombo is read at apply time, not when its item was picked. A selection
            ' changed after the last apply takes effect only on the next apply.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.OnScreenKeyboardKey()).SetValue(RegistryNames.PositionValueName(), OnScreenCombo.SelectedItem.ToString, RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.OnScreenKeyboardKey(), False)
        End If


        'Paint
        If PaintCheck.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.PaintKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.PaintText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.PaintKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.PaintCommand(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.PaintKey()).SetValue(RegistryNames.PositionValueName(), PaintCombo.SelectedItem.ToString, RegistryValueKind.String)
        Else
            ' Unticking Paint and applying removes only the Paint entry. PaintCombo keeps its
            ' selection, so ticking again and applying restores the same position.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.PaintKey(), False)
        End If


        'PowerShell
        If PowerShellCheck.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.PowerShellKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.PowerShellText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.PowerShellKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.PowerShellCommand(), RegistryValueKind.String)
            ' While the combo is disabled, only code can change PowerShellCombo's selection, not
            ' the user. Whatever it holds when the box is ticked is written.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.PowerShellKey()).SetValue(RegistryNames.PositionValueName(), PowerShellCombo.SelectedItem.ToString, RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.PowerShellKey(), False)
        End If


        'Registry Editor
        If RegeditCheck.Checked = True Then
            ' The Registry Editor writes need the same HKEY_CLASSES_ROOT write access as the
            ' others. Without it, all three lines are skipped and any earlier entry is left
            ' unchanged.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.RegeditKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.RegeditText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.RegeditKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.RegeditCommand(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.RegeditKey()).SetValue(RegistryNames.PositionValueName(), RegeditCombo.SelectedItem.ToString, RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.RegeditKey(), False)
        End If


        'Remote Desktop
        If RemoteDesktopCheck.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.RemoteDesktopKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.RemoteDesktopText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.RemoteDesktopKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.RemoteDesktopCommand(), RegistryValueKind.String)
            ' RemoteCombo is the only position source for this entry. Its name does not follow
            ' RemoteDesktopCheck, so renaming either control means keeping this pairing by hand.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.RemoteDesktopKey()).SetValue(RegistryNames.PositionValueName(), RemoteCombo.SelectedItem.ToString, RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.RemoteDesktopKey(), False)
        End If


        'Resource Monitor
        If ResmonCheckBox.Checked = True Then
            ' If ResmonComboBox lists no items at all, SelectedItem stays Nothing whatever the
            ' user does. The Resource Monitor entry then never gets a position from this block.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.ResmonKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.ResmonText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.ResmonKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.ResmonCommand(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.ResmonKey()).SetValue(RegistryNames.PositionValueName(), ResmonComboBox.SelectedItem.ToString, RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.ResmonKey(), False)
        End If


        'Snipping Tool
        If SnippingCheckBox.Checked = True Then
            ' The Snipping Tool label and position are values on SnippingToolKey itself, while its
            ' command is the default value of that key's command child.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.SnippingToolKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.SnippingToolText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.SnippingToolKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.SnippingToolCommand(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.SnippingToolKey()).SetValue(RegistryNames.PositionValueName(), SnippingComboBox.SelectedItem.ToString, RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.SnippingToolKey(), False)
        End If


        'Task Manager
        If TaskmgrCheckBox.Checked = True Then
            ' Task Manager's outcome depends on TaskmgrCheckBox and TaskmgrComboBox only. No other
            ' option's state changes what this block writes.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.TaskManagerKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.TaskManagerText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.TaskManagerKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.TaskManagerCommand(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.TaskManagerKey()).SetValue(RegistryNames.PositionValueName(), TaskmgrComboBox.SelectedItem.ToString, RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.TaskManagerKey(), False)
        End If


        'System Restore
        If SystemRestoreCheckBox.Checked = True Then
            ' System Restore and Create Restore Point use separate keys and separate checkboxes.
            ' Ticking or unticking one does not touch the other's entry.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.SystemRestoreKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.SystemRestoreText(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.SystemRestoreKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), RegistryNames.SystemRestoreCommand(), RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.SystemRestoreKey()).SetValue(RegistryNames.PositionValueName(), SystemRestoreComboBox.SelectedItem.ToString, RegistryValueKind.String)
        Else
            ' Only the System Restore entry tree is removed here. No file is involved for this
            ' option.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.SystemRestoreKey(), False)
        End If


        'Windows Media Player
        If WmpCheckBox.Checked = True Then
            ' The Windows Media Player label is written the same way as the others. Only its
            ' command line, two lines below, is built from more than one string.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.MediaPlayerKey()).SetValue(RegistryNames.TextValueName(), RegistryNames.MediaPlayerText(), RegistryValueKind.String)
            ' The install directory is joined in front of the command with no separator added, so
            ' any separator must be part of one of the two strings. If _installDirectory is
            ' Nothing, & treats it as an empty string and the command is used alone.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.MediaPlayerKey()).CreateSubKey(RegistryNames.CommandSubKey()).SetValue(RegistryNames.DefaultValueName(), _installDirectory & RegistryNames.MediaPlayerCommand(), RegistryValueKind.String)
            ' The position write does not depend on _installDirectory. It is stored even if the
            ' command line above was built with an empty directory part.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).CreateSubKey(RegistryNames.MediaPlayerKey()).SetValue(RegistryNames.PositionValueName(), WmpComboBox.SelectedItem.ToString, RegistryValueKind.String)
        Else
            ' The entry is removed regardless of what _installDirectory held when it was written.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.ShellKeyPath(), True).DeleteSubKeyTree(RegistryNames.MediaPlayerKey(), False)
        End If

        ' The tray icon must be visible before ShowBalloonTip is called, otherwise no balloon
        ' appears.
        NotifyIcon1.Visible = True
        ' This runs even if every registry write above failed, because errors are swallowed. The
        ' notice confirms that the pass finished, not that the entries exist. The 5000 ms timeout
        ' is only a request, since Windows applies its own notification duration.
        NotifyIcon1.ShowBalloonTip(5000, RegistryNames.BalloonTitle(), RegistryNames.ContextMenuBalloonText(), ToolTipIcon.Info)
    End Sub

    ''' <summary>
    ''' Keeps a position combo usable only while its option is ticked, because
    ''' ApplyContextMenuTweaks reads SelectedItem only for ticked options. Enabling the combo does
    ''' not select an item, so a ticked option can still reach apply with no position chosen. The
    ''' other OnOptionToggled handlers follow the same pattern, each for its own checkbox and combo
    ''' pair.
    ''' </summary>
    Private Sub UpdateCalculatorComboEnabled(sender As Object, e As EventArgs)
        ' sender and e are not used. The state is read straight from CalculatorCheck, so the
        ' result is the same whichever control raised the event.
        If CalculatorCheck.Checked = True Then
            CalculatorCombo.Enabled = True
        Else
            ' Disabling keeps the current SelectedItem, so ticking the box again brings back the
            ' earlier position choice.
            CalculatorCombo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enables CmdCombo only while CmdCheck is ticked. The selection is left untouched either way,
    ''' so the chosen position survives an untick.
    ''' </summary>
    Private Sub UpdateCmdComboEnabled(sender As Object, e As EventArgs)
        If CmdCheck.Checked = True Then
            CmdCombo.Enabled = True
        Else
            CmdCombo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Sets IeCombo's Enabled from IeContextCheck. The combo matches the checkbox only after this
    ''' handler has run at least once, because nothing here runs on its own.
    ''' </summary>
    Private Sub UpdateIeContextComboEnabled(sender As Object, e As EventArgs)
        If IeContextCheck.Checked = True Then
            IeCombo.Enabled = True
        Else
            IeCombo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only Enabled changes here. A disabled MagnifierCombo blocks the user but still holds its
    ''' item for the next time MagnifierCheck is ticked.
    ''' </summary>
    Private Sub UpdateMagnifierComboEnabled(sender As Object, e As EventArgs)
        If MagnifierCheck.Checked = True Then
            MagnifierCombo.Enabled = True
        Else
            MagnifierCombo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Calling this twice with the same NarratorCheck state sets Enabled to the same value again,
    ''' which has no further effect.
    ''' </summary>
    Private Sub UpdateNarratorComboEnabled(sender As Object, e As EventArgs)
        If NarratorCheck.Checked = True Then
            NarratorCombo.Enabled = True
        Else
            NarratorCombo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Checked is True for the indeterminate state too, so an indeterminate NotepadCheck also
    ''' enables NotepadCombo.
    ''' </summary>
    Private Sub UpdateNotepadComboEnabled(sender As Object, e As EventArgs)
        If NotepadCheck.Checked = True Then
            NotepadCombo.Enabled = True
        Else
            NotepadCombo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' OnScreenCombo is enabled exactly when OnScreenCheck is ticked, the only case in which
    ''' ApplyContextMenuTweaks reads its position.
    ''' </summary>
    Private Sub UpdateOnScreenKeyboardComboEnabled(sender As Object, e As EventArgs)
        If OnScreenCheck.Checked = True Then
            OnScreenCombo.Enabled = True
        Else
            OnScreenCombo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Disabling PaintCombo does not clear its selection. An unticked Paint option ignores the
    ''' combo during apply anyway, so the stored choice has no effect until the box is ticked.
    ''' </summary>
    Private Sub UpdatePaintComboEnabled(sender As Object, e As EventArgs)
        If PaintCheck.Checked = True Then
            PaintCombo.Enabled = True
        Else
            PaintCombo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' PowerShellCombo follows PowerShellCheck. sender is ignored, so the handler gives the same
    ''' result if it is attached to several events.
    ''' </summary>
    Private Sub UpdatePowerShellComboEnabled(sender As Object, e As EventArgs)
        If PowerShellCheck.Checked = True Then
            PowerShellCombo.Enabled = True
        Else
            PowerShellCombo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' RegeditCombo tracks RegeditCheck. Nothing here reads or changes the registry, which changes
    ''' only when the tweaks are applied.
    ''' </summary>
    Private Sub UpdateRegeditComboEnabled(sender As Object, e As EventArgs)
        If RegeditCheck.Checked = True Then
            RegeditCombo.Enabled = True
        Else
            RegeditCombo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The checkbox and combo names differ here. This handler ties RemoteDesktopCheck to
    ''' RemoteCombo, the same pairing the Remote Desktop block in ApplyContextMenuTweaks uses.
    ''' </summary>
    Private Sub UpdateRemoteDesktopComboEnabled(sender As Object, e As EventArgs)
        If RemoteDesktopCheck.Checked = True Then
            RemoteCombo.Enabled = True
        Else
            RemoteCombo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' ResmonComboBox follows ResmonCheckBox: ticked enables it, anything else disables it.
    ''' </summary>
    Private Sub UpdateResmonComboEnabled(sender As Object, e As EventArgs)
        If ResmonCheckBox.Checked = True Then
            ResmonComboBox.Enabled = True
        Else
            ResmonComboBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Enables SnippingComboBox for a ticked SnippingCheckBox and disables it otherwise, without
    ''' touching its items or selection.
    ''' </summary>
    Private Sub UpdateSnippingComboEnabled(sender As Object, e As EventArgs)
        If SnippingCheckBox.Checked = True Then
            SnippingComboBox.Enabled = True
        Else
            SnippingComboBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' TaskmgrComboBox is usable only while TaskmgrCheckBox is ticked. The combo's items and
    ''' selection are left as they are.
    ''' </summary>
    Private Sub UpdateTaskmgrComboEnabled(sender As Object, e As EventArgs)
        If TaskmgrCheckBox.Checked = True Then
            TaskmgrComboBox.Enabled = True
        Else
            TaskmgrComboBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Only the System Restore pair is handled here. The Create Restore Point checkbox and combo
    ''' are not affected by this handler.
    ''' </summary>
    Private Sub UpdateSystemRestoreComboEnabled(sender As Object, e As EventArgs)
        If SystemRestoreCheckBox.Checked = True Then
            SystemRestoreComboBox.Enabled = True
        Else
            SystemRestoreComboBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' WmpComboBox follows WmpCheckBox. The install directory used in the Windows Media Player
    ''' command plays no part in enabling the combo.
    ''' </summary>
    Private Sub UpdateWmpComboEnabled(sender As Object, e As EventArgs)
        If WmpCheckBox.Checked = True Then
            WmpComboBox.Enabled = True
        Else
            WmpComboBox.Enabled = False
        End If
    End Sub

End Class
