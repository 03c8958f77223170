' Applies the form's current control state to the Windows registry, one method per tab, and
' TabUniversalUI also renames a directory. TabFileExplorer, TabUniversalUI and TabWindows10 each
' read their controls at call time. Each maps an option to a fixed registry write, a value
' deletion, or a subkey creation or deletion, with all key and value names supplied by
' RegistryNames functions. These three run under On Error Resume Next, so a failing statement is
' skipped and the rest still run, which can leave a partly applied set of settings rather than an
' exception. The methods share no state beyond the form's controls, and this code imposes no order
' on them; TabThisPC only forwards to ApplyMachineSettings.
Imports Microsoft.Win32

Partial Public Class App1
    Inherits Form

#Region "Main form code"


#Region "File Explorer"
    ''' <summary>
    ''' Writes the File Explorer tab's options. Each setting is a separate statement, so a missing
    ''' key or a denied write loses only that one setting. OpenSubKey returns Nothing when a key in
    ''' the chain does not exist, the next call on it then fails, and On Error Resume Next moves on
    ''' to the following statement. Settings under LocalMachine also need write access to that hive.
    ''' </summary>
    Sub TabFileExplorer()
        On Error Resume Next
        ' The four options are tested in order and the first checked one wins, writing 0, 1, 2 or
        ' 4 as an integer, which SetValue stores as a DWord; for example DDmove checked writes 2.
        ' If none is checked the existing value is left untouched.
        If DDdef.Checked Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.DragDropKey(), True).SetValue(RegistryNames.DragDropValue(), 0)
        ElseIf DDcopy.Checked Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.DragDropKey(), True).SetValue(RegistryNames.DragDropValue(), 1)
        ElseIf DDmove.Checked Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.DragDropKey(), True).SetValue(RegistryNames.DragDropValue(), 2)
        ElseIf DDcreateshort.Checked Then
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.DragDropKey(), True).SetValue(RegistryNames.DragDropValue(), 4)
        End If

        ' CreateSubKey opens ActionSubKey or creates it under UserBaseKey, so only UserBaseKey
        ' must already exist. Unchecked deletes the value, and the False argument keeps
        ' DeleteValue from throwing when the value is already absent.
        If CheckByDefaultDoForAllCurrent.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserBaseKey(), True).CreateSubKey(RegistryNames.ActionSubKey()).SetValue(RegistryNames.ActionValue(), 1)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserBaseKey(), True).CreateSubKey(RegistryNames.ActionSubKey()).DeleteValue(RegistryNames.ActionValue(), False)
        End If
        ' The mapping is inverted relative to the control name: checked writes 0, unchecked writes
        ' 1. OptionsKey is opened, not created, so it must already exist.
        If DisableTaskbarAndStartJumplists.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.OptionsKey(), True).SetValue(RegistryNames.JumpListsValue(), 0)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.OptionsKey(), True).SetValue(RegistryNames.JumpListsValue(), 1)
        End If
        ' Both AutoComplete values receive the same AutoCompleteData and are removed together when
        ' unchecked, so the pair stays in step. SetValue infers the registry kind from the runtime
        ' type of AutoCompleteData.
        If EnableAutoComplete.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.BaseKey(), True).CreateSubKey(RegistryNames.AutoCompleteSubKey()).SetValue(RegistryNames.AutoCompleteValue1(), RegistryNames.AutoCompleteData())
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.BaseKey(), True).CreateSubKey(RegistryNames.AutoCompleteSubKey()).SetValue(RegistryNames.AutoCompleteValue2(), RegistryNames.AutoCompleteData())
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.BaseKey(), True).CreateSubKey(RegistryNames.AutoCompleteSubKey()).DeleteValue(RegistryNames.AutoCompleteValue1(), False)
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.BaseKey(), True).CreateSubKey(RegistryNames.AutoCompleteSubKey()).DeleteValue(RegistryNames.AutoCompleteValue2(), False)

        End If
        ' Both OpenSubKey calls must succeed; if ColorizationSubKey is absent nothing is created
        ' and the write is skipped. The value is written explicitly as DWord 1 or 0.
        If EnableAutoColorizationCheck.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserSettingsKey(), True).OpenSubKey(RegistryNames.ColorizationSubKey(), True).SetValue(RegistryNames.ColorizationValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserSettingsKey(), True).OpenSubKey(RegistryNames.ColorizationSubKey(), True).SetValue(RegistryNames.ColorizationValue(), 0, RegistryValueKind.DWord)
        End If
        ' Writes VersionValue into the same ColorizationSubKey used just above, so both settings
        ' depend on that key existing.
        If ShowWindowsVersionCheck.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserSettingsKey(), True).OpenSubKey(RegistryNames.ColorizationSubKey(), True).SetValue(RegistryNames.VersionValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserSettingsKey(), True).OpenSubKey(RegistryNames.ColorizationSubKey(), True).SetValue(RegistryNames.VersionValue(), 0, RegistryValueKind.DWord)
        End If
        ' The combo box text is compared with = against three RegistryNames strings, mapping the
        ' first to 0, the second to 4 and the third to 2; any other text writes nothing. The
        ' five-level OpenSubKey chain creates no keys, so each segment must already exist.
        If ThirdComboBox.Text = RegistryNames.ComboOptionText1() Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).OpenSubKey(RegistryNames.PathSegment5(), True).SetValue(RegistryNames.ComboOptionValue(), 0, RegistryValueKind.DWord)
        ElseIf ThirdComboBox.Text = RegistryNames.ComboOptionText2() Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).OpenSubKey(RegistryNames.PathSegment5(), True).SetValue(RegistryNames.ComboOptionValue(), 4, RegistryValueKind.DWord)
        ElseIf ThirdComboBox.Text = RegistryNames.ComboOptionText3() Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).OpenSubKey(RegistryNames.PathSegment5(), True).SetValue(RegistryNames.ComboOptionValue(), 2, RegistryValueKind.DWord)
        End If

        ' Uses the five-segment path from the combo box write plus PathSegment6 below it; checked
        ' writes 1, unchecked writes 0.
        If DisableAeroPeek.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).OpenSubKey(RegistryNames.PathSegment5(), True).OpenSubKey(RegistryNames.PathSegment6(), True).SetValue(RegistryNames.AeroPeekValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).OpenSubKey(RegistryNames.PathSegment5(), True).OpenSubKey(RegistryNames.PathSegment6(), True).SetValue(RegistryNames.AeroPeekValue(), 0, RegistryValueKind.DWord)
        End If

        ' The path here runs PathSegment1 to 4, then PathSegment7, then PathSegment5, so it is a
        ' different path from the PathSegment5 chain above even though the segments overlap.
        If DontShowLowDiskWarning.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).OpenSubKey(RegistryNames.PathSegment7(), True).OpenSubKey(RegistryNames.PathSegment5(), True).SetValue(RegistryNames.LowDiskWarningValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).OpenSubKey(RegistryNames.PathSegment7(), True).OpenSubKey(RegistryNames.PathSegment5(), True).SetValue(RegistryNames.LowDiskWarningValue(), 0, RegistryValueKind.DWord)
        End If
        ' Targets the same key as the DisableAeroPeek write, but with an inverted mapping: checked
        ' writes 0, unchecked writes 1.
        If DisableInfoTips.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).OpenSubKey(RegistryNames.PathSegment5(), True).OpenSubKey(RegistryNames.PathSegment6(), True).SetValue(RegistryNames.InfoTipsValue(), 0, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).OpenSubKey(RegistryNames.PathSegment5(), True).OpenSubKey(RegistryNames.PathSegment6(), True).SetValue(RegistryNames.InfoTipsValue(), 1, RegistryValueKind.DWord)
        End If

        ' RegistryValueKind.String makes SetValue store the integer as text, so the value holds
        ' "0" or "1" rather than a DWord. Code reading it back must expect a string.
        If DisableAeroSnap.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.AeroSnapKey(), True).SetValue(RegistryNames.AeroSnapValue(), 0, RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.AeroSnapKey(), True).SetValue(RegistryNames.AeroSnapValue(), 1, RegistryValueKind.String)
        End If
        ' Checked writes DWord 1; unchecked deletes the value instead of writing 0, so absence
        ' represents the off state.
        If LaunchFoldersInNewWindow.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.OptionsKey(), True).SetValue(RegistryNames.NewWindowValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.OptionsKey(), True).DeleteValue(RegistryNames.NewWindowValue(), False)
        End If
        ' Follows the same pattern as LaunchFoldersInNewWindow on OptionsKey: 1 when checked,
        ' value removed when unchecked.
        If LastActiveWindow.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.OptionsKey(), True).SetValue(RegistryNames.LastActiveValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.OptionsKey(), True).DeleteValue(RegistryNames.LastActiveValue(), False)
        End If

        ' AeroShakeKey is opened, not created, so on a system where it does not exist neither
        ' branch has any effect.
        If DisableAeroShake.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.AeroShakeKey(), True).SetValue(RegistryNames.AeroShakeValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.AeroShakeKey(), True).DeleteValue(RegistryNames.AeroShakeValue(), False)
        End If
        ' Unlike the two OptionsKey values above, the off state here is an explicit 0 rather than
        ' a deleted value.
        If ShowStatusBar.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.OptionsKey(), True).SetValue(RegistryNames.StatusBarValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.OptionsKey(), True).SetValue(RegistryNames.StatusBarValue(), 0, RegistryValueKind.DWord)
        End If
        ' Writes under LocalMachine through a five-level MachineSegment chain. Without write
        ' access to that hive, OpenSubKey throws and the setting is skipped. Unchecked deletes the
        ' value.
        If DeletePageFile.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.MachineSegment1(), True).OpenSubKey(RegistryNames.MachineSegment2(), True).OpenSubKey(RegistryNames.MachineSegment3(), True).OpenSubKey(RegistryNames.MachineSegment4(), True).OpenSubKey(RegistryNames.MachineSegment5(), True).SetValue(RegistryNames.PageFileValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.MachineSegment1(), True).OpenSubKey(RegistryNames.MachineSegment2(), True).OpenSubKey(RegistryNames.MachineSegment3(), True).OpenSubKey(RegistryNames.MachineSegment4(), True).OpenSubKey(RegistryNames.MachineSegment5(), True).DeleteValue(RegistryNames.PageFileValue(), False)
        End If
        ' EnableValue and RestoreLastOpenedValue share the PathSegment6 subkey under UserBaseKey,
        ' which CreateSubKey makes if missing. This one writes an explicit 0 when off, while the
        ' next one deletes its value.
        If EnableCheckBox.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserBaseKey(), True).CreateSubKey(RegistryNames.PathSegment6()).SetValue(RegistryNames.EnableValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserBaseKey(), True).CreateSubKey(RegistryNames.PathSegment6()).SetValue(RegistryNames.EnableValue(), 0, RegistryValueKind.DWord)
        End If
        If RestoreLastOpened.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserBaseKey(), True).CreateSubKey(RegistryNames.PathSegment6()).SetValue(RegistryNames.RestoreLastOpenedValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserBaseKey(), True).CreateSubKey(RegistryNames.PathSegment6()).DeleteValue(RegistryNames.RestoreLastOpenedValue(), False)
        End If
        ' The last File Explorer option; PreviewPaneKey must already exist. Writes 1 when checked
        ' and 0 otherwise.
        If HidePreviewPane.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PreviewPaneKey(), True).SetValue(RegistryNames.PreviewPaneValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PreviewPaneKey(), True).SetValue(RegistryNames.PreviewPaneValue(), 0, RegistryValueKind.DWord)
        End If
    End Sub


#End Region

#Region "Universal UI and Commands"
    ''' <summary>
    ''' Writes the Universal UI tab's options under both CurrentUser and LocalMachine, and for
    ''' DisableLockScreen also renames a directory. As in TabFileExplorer, errors are skipped
    ''' statement by statement.
    ''' </summary>
    Sub TabUniversalUI()
        On Error Resume Next
        ' SetValue without a kind stores the integer 1 as a DWord. Unchecked removes the value but
        ' leaves LiveTilesSubKey itself in place.
        If DisableLiveTiles.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.LiveTilesKey(), True).CreateSubKey(RegistryNames.LiveTilesSubKey()).SetValue(RegistryNames.LiveTilesValue(), 1)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.LiveTilesKey(), True).CreateSubKey(RegistryNames.LiveTilesSubKey()).DeleteValue(RegistryNames.LiveTilesValue(), False)
        End If
        ' Two nested CreateSubKey calls build CameraSubKey1 and CameraSubKey2 if missing, so only
        ' CameraKey must already exist. The value is an explicit 1 or 0.
        If EnableAccessToCameraCheckBox.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.CameraKey(), True).CreateSubKey(RegistryNames.CameraSubKey1()).CreateSubKey(RegistryNames.CameraSubKey2()).SetValue(RegistryNames.CameraValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.CameraKey(), True).CreateSubKey(RegistryNames.CameraSubKey1()).CreateSubKey(RegistryNames.CameraSubKey2()).SetValue(RegistryNames.CameraValue(), 0, RegistryValueKind.DWord)
        End If
        ' Writes to a LocalMachine key under PolicyRootKey. LockScreenSubKey is created on either
        ' branch, so unchecking leaves the subkey in place after the value is deleted.
        If DisableChangingLockScreenImage.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.PolicyRootKey(), True).CreateSubKey(RegistryNames.LockScreenSubKey()).SetValue(RegistryNames.LockScreenImageValue(), 1)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.PolicyRootKey(), True).CreateSubKey(RegistryNames.LockScreenSubKey()).DeleteValue(RegistryNames.LockScreenImageValue(), False)
        End If
        On Error Resume Next
        ' The registry write and the directory rename are independent statements, so under On
        ' Error Resume Next the rename still runs if the registry write fails, and the two can end
        ' up out of step.
        If DisableLockScreen.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.MachineRootKey(), True).OpenSubKey(RegistryNames.PathSegment7(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).CreateSubKey(RegistryNames.LockScreenSubKey()).SetValue(RegistryNames.LockScreenValue(), 1, RegistryValueKind.DWord)
            ' RenameDirectory takes a bare new name as its second argument, so the directory stays
            ' in its parent folder. If the source folder is missing or the target name already
            ' exists, the call throws and is skipped.
            My.Computer.FileSystem.RenameDirectory(RegistryNames.FolderPath1(), RegistryNames.FolderName1())
        Else
            ' The unchecked branch deletes LockScreenValue with False, so a missing value is not
            ' an error. It then renames using FolderPath2 and FolderName2, a separate pair from
            ' the checked branch.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.MachineRootKey(), True).OpenSubKey(RegistryNames.PathSegment7(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).CreateSubKey(RegistryNames.LockScreenSubKey()).DeleteValue(RegistryNames.LockScreenValue(), False)
            My.Computer.FileSystem.RenameDirectory(RegistryNames.FolderPath2(), RegistryNames.FolderName2())
        End If
        ' Six OpenSubKey calls with no CreateSubKey, so every segment from MachineRootKey down to
        ' SignInSubKey must already exist.
        If EnableFirstSignIn.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.MachineRootKey(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).OpenSubKey(RegistryNames.PathSegment7(), True).OpenSubKey(RegistryNames.SignInSubKey(), True).SetValue(RegistryNames.FirstSignInValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.MachineRootKey(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).OpenSubKey(RegistryNames.PathSegment7(), True).OpenSubKey(RegistryNames.SignInSubKey(), True).SetValue(RegistryNames.FirstSignInValue(), 0, RegistryValueKind.DWord)
        End If


        ' Written on every call, with no check box gating it. The control value is multiplied by
        ' 60000 before storing, so a Value of 5 becomes 300000 and a Value of 1 becomes 60000.
        ' SlideshowSubKey is created if missing.
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).CreateSubKey(RegistryNames.SlideshowSubKey()).SetValue(RegistryNames.SlideshowDurationValue(), SlideshowDuration.Value * 60000, RegistryValueKind.DWord)

        ' These three slideshow toggles share SlideshowSubKey with the duration above. Each writes
        ' 1 when checked and deletes its value when unchecked.
        If UseThosePicsWhich.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).CreateSubKey(RegistryNames.SlideshowSubKey()).SetValue(RegistryNames.SlideshowPicsValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).CreateSubKey(RegistryNames.SlideshowSubKey()).DeleteValue(RegistryNames.SlideshowPicsValue(), False)
        End If
        If SevenOnBattery.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).CreateSubKey(RegistryNames.SlideshowSubKey()).SetValue(RegistryNames.SlideshowBatteryValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).CreateSubKey(RegistryNames.SlideshowSubKey()).DeleteValue(RegistryNames.SlideshowBatteryValue(), False)
        End If

        If EnableSlideshow.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).CreateSubKey(RegistryNames.SlideshowSubKey()).SetValue(RegistryNames.SlideshowEnabledValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).CreateSubKey(RegistryNames.SlideshowSubKey()).DeleteValue(RegistryNames.SlideshowEnabledValue(), False)
        End If
        ' Writes an explicit DWord 1 or 0 under LocalMachine, so it needs write access there.
        ' UserSwitchingKey is not created.
        If EnableUserSwitching.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.UserSwitchingKey(), True).SetValue(RegistryNames.UserSwitchingValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.UserSwitchingKey(), True).SetValue(RegistryNames.UserSwitchingValue(), 0, RegistryValueKind.DWord)
        End If

        ' SmartScreenKey is used under CurrentUser here, while Narrowdown in TabWindows10 uses the
        ' same key name under LocalMachine.
        If TurnOnSmartScreenFilterStore.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SmartScreenKey(), True).CreateSubKey(RegistryNames.SmartScreenSubKey()).SetValue(RegistryNames.SmartScreenValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SmartScreenKey(), True).CreateSubKey(RegistryNames.SmartScreenSubKey()).DeleteValue(RegistryNames.SmartScreenValue(), False)
        End If
        ' PolicyRootKey is shared with DisableChangingLockScreenImage, but that option opens it
        ' under LocalMachine and this one under CurrentUser.
        If DisableLookFor.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PolicyRootKey(), True).CreateSubKey(RegistryNames.PathSegment5()).SetValue(RegistryNames.LookForValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.PolicyRootKey(), True).CreateSubKey(RegistryNames.PathSegment5()).DeleteValue(RegistryNames.LookForValue(), False)
        End If
        ' A LocalMachine write; the PathSegment5 subkey is created under AlertKey if missing.
        If DisableYouHaveNewAlert.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.AlertKey(), True).CreateSubKey(RegistryNames.PathSegment5()).SetValue(RegistryNames.AlertValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.AlertKey(), True).CreateSubKey(RegistryNames.PathSegment5()).DeleteValue(RegistryNames.AlertValue(), False)
        End If
        ' Inverted mapping: checked writes 0, unchecked writes 1. PathSegment4 and LiveTilesSubKey
        ' are both created if needed, so only ToastKey must already exist.
        If DisableToastNotify.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ToastKey(), True).CreateSubKey(RegistryNames.PathSegment4()).CreateSubKey(RegistryNames.LiveTilesSubKey()).SetValue(RegistryNames.ToastValue(), 0, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ToastKey(), True).CreateSubKey(RegistryNames.PathSegment4()).CreateSubKey(RegistryNames.LiveTilesSubKey()).SetValue(RegistryNames.ToastValue(), 1, RegistryValueKind.DWord)
        End If
        ' Writes NotificationsDisplay.Value as a DWord on every call. If that value cannot be
        ' stored as a DWord, SetValue throws, the statement is skipped and the previous value
        ' remains.
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserSettingsKey(), True).OpenSubKey(RegistryNames.NotificationsSubKey(), True).SetValue(RegistryNames.NotificationsValue(), NotificationsDisplay.Value, RegistryValueKind.DWord)
        ' Uses the same six-segment path shape as the low-disk warning write in TabFileExplorer,
        ' but rooted at LocalMachine, so these are different keys.
        If EnableTileLock.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).OpenSubKey(RegistryNames.PathSegment7(), True).OpenSubKey(RegistryNames.PathSegment5(), True).SetValue(RegistryNames.TileLockValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.PathSegment1(), True).OpenSubKey(RegistryNames.PathSegment2(), True).OpenSubKey(RegistryNames.PathSegment3(), True).OpenSubKey(RegistryNames.PathSegment4(), True).OpenSubKey(RegistryNames.PathSegment7(), True).OpenSubKey(RegistryNames.PathSegment5(), True).SetValue(RegistryNames.TileLockValue(), 0, RegistryValueKind.DWord)
        End If
    End Sub


#End Region

#Region "Windows 10"
    ''' <summary>
    ''' Writes the Windows 10 tab's options. Several options here delete a whole subkey or create an
    ''' empty one rather than setting a value, and several map the checked state to 0.
    ''' </summary>
    Sub TabWindows10()
        On Error Resume Next
        ' The test is negated: the value is written only when HideWinDefenderIcon is unchecked, as
        ' an ExpandString holding DefenderData. Checking the box deletes it.
        If Not HideWinDefenderIcon.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.DefenderKey(), True).SetValue(RegistryNames.DefenderValue(), RegistryNames.DefenderData(), RegistryValueKind.ExpandString)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.DefenderKey(), True).DeleteValue(RegistryNames.DefenderValue(), False)
        End If
        ' SetValue infers DWord from the integer argument, giving 1 when checked and 0 otherwise.
        If DoYouWantToCloseAllTabs.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.TabsKey(), True).SetValue(RegistryNames.TabsValue(), 1)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.TabsKey(), True).SetValue(RegistryNames.TabsValue(), 0)
        End If

        ' Checked creates InkSubKey and writes 0. Unchecked deletes InkSubKey with everything
        ' beneath it, not only InkValue, and the False argument stops DeleteSubKeyTree from
        ' throwing when the key is already gone.
        If DisableInkWorkspace.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.InkKey(), True).CreateSubKey(RegistryNames.InkSubKey()).SetValue(RegistryNames.InkValue(), 0, RegistryValueKind.DWord)
        Else

            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.InkKey(), True).DeleteSubKeyTree(RegistryNames.InkSubKey(), False)
        End If

        ' ShareValue is written directly in UserSettingsKey, the same key whose subkeys hold the
        ' colorization and notification settings.
        If EnableSharePage.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserSettingsKey(), True).SetValue(RegistryNames.ShareValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserSettingsKey(), True).DeleteValue(RegistryNames.ShareValue(), False)
        End If
        ' Both delays are written on every call. With no kind given, SetValue picks the registry
        ' type from the runtime type of Value.
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.EdgeKey(), True).CreateSubKey(RegistryNames.EdgeSubKey()).SetValue(RegistryNames.TabPreviewShowValue(), TabPreShowDelay.Value)
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.EdgeKey(), True).CreateSubKey(RegistryNames.EdgeSubKey()).SetValue(RegistryNames.TabPreviewHideValue(), TabPreHideDelay.Value)
        ' Inverted mapping in the same EdgeSubKey: checked writes 0, unchecked writes 1.
        If DisableEdgeTabPre.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.EdgeKey(), True).CreateSubKey(RegistryNames.EdgeSubKey()).SetValue(RegistryNames.TabPreviewValue(), 0)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.EdgeKey(), True).CreateSubKey(RegistryNames.EdgeSubKey()).SetValue(RegistryNames.TabPreviewValue(), 1)
        End If
        ' Checked writes 0 and unchecked deletes the value, so here absence and 0 are the two
        ' states.
        If DisableQuickAction.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.QuickActionKey(), True).CreateSubKey(RegistryNames.QuickActionSubKey()).SetValue(RegistryNames.QuickActionValue(), 0)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.QuickActionKey(), True).CreateSubKey(RegistryNames.QuickActionSubKey()).DeleteValue(RegistryNames.QuickActionValue(), False)
        End If
        ' A LocalMachine key under BaseKey, whereas EnableAutoComplete uses BaseKey under
        ' CurrentUser. PathSegment6 is created if missing.
        If UseIncreasedTaskbarTransparency.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.BaseKey(), True).CreateSubKey(RegistryNames.PathSegment6()).SetValue(RegistryNames.TransparencyValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.BaseKey(), True).CreateSubKey(RegistryNames.PathSegment6()).DeleteValue(RegistryNames.TransparencyValue(), False)
        End If
        ' The lock, sleep and hibernate entries share PowerMenuSubKey under LocalMachine, and each
        ' writes an explicit DWord 1 or 0.
        If ShowLockCheckBox.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.BaseKey(), True).CreateSubKey(RegistryNames.PowerMenuSubKey()).SetValue(RegistryNames.LockMenuValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.BaseKey(), True).CreateSubKey(RegistryNames.PowerMenuSubKey()).SetValue(RegistryNames.LockMenuValue(), 0, RegistryValueKind.DWord)
        End If
        If ShowSleepCheckBox.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.BaseKey(), True).CreateSubKey(RegistryNames.PowerMenuSubKey()).SetValue(RegistryNames.SleepMenuValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.BaseKey(), True).CreateSubKey(RegistryNames.PowerMenuSubKey()).SetValue(RegistryNames.SleepMenuValue(), 0, RegistryValueKind.DWord)
        End If
        If ShowHibernateCheckBox.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.BaseKey(), True).CreateSubKey(RegistryNames.PowerMenuSubKey()).SetValue(RegistryNames.HibernateMenuValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.BaseKey(), True).CreateSubKey(RegistryNames.PowerMenuSubKey()).SetValue(RegistryNames.HibernateMenuValue(), 0, RegistryValueKind.DWord)
        End If
        ' The test is negated: unchecked writes 1, checked writes 0.
        If Not AppsUseLightTheme.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ThemeKey(), True).CreateSubKey(RegistryNames.ThemeSubKey()).SetValue(RegistryNames.ThemeValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ThemeKey(), True).CreateSubKey(RegistryNames.ThemeSubKey()).SetValue(RegistryNames.ThemeValue(), 0, RegistryValueKind.DWord)
        End If
        ' Writes an explicit DWord 1 or 0 on OptionsKey, the same key that holds the jump list and
        ' status bar settings.
        If DontReplaceCmd.Checked Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.OptionsKey(), True).SetValue(RegistryNames.CmdValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.OptionsKey(), True).SetValue(RegistryNames.CmdValue(), 0, RegistryValueKind.DWord)
        End If
        ' The setting is the presence of RecentFilesSubKey itself. Checked creates it with no
        ' values; unchecked removes it with any subtree, and a missing key is not an error.
        If ShowRecentFiles.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.NamespaceKey(), True).CreateSubKey(RegistryNames.RecentFilesSubKey())
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.NamespaceKey(), True).DeleteSubKeyTree(RegistryNames.RecentFilesSubKey(), False)
        End If
        ' Follows the same presence-based pattern for FrequentFoldersSubKey under NamespaceKey.
        If ShowFrequentFolders.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.NamespaceKey(), True).CreateSubKey(RegistryNames.FrequentFoldersSubKey())
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.NamespaceKey(), True).DeleteSubKeyTree(RegistryNames.FrequentFoldersSubKey(), False)
        End If
        ' Inverted integer mapping, stored as a DWord: checked writes 0, unchecked writes 1.
        If Narrowdown.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SmartScreenKey(), True).CreateSubKey(RegistryNames.NarrowSubKey()).SetValue(RegistryNames.NarrowValue(), 0)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SmartScreenKey(), True).CreateSubKey(RegistryNames.NarrowSubKey()).SetValue(RegistryNames.NarrowValue(), 1)
        End If
        ' Writes an explicit DWord: checked 1, unchecked 0. VolumeSubKey is created if missing.
        If UseNewVolume.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.VolumeKey(), True).CreateSubKey(RegistryNames.VolumeSubKey()).SetValue(RegistryNames.VolumeValue(), 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.VolumeKey(), True).CreateSubKey(RegistryNames.VolumeSubKey()).SetValue(RegistryNames.VolumeValue(), 0, RegistryValueKind.DWord)
        End If
        ' Inverted: checked writes 0 and unchecked writes 1 under BatterySubKey, which is created
        ' if missing.
        If UseNewBatteryFlyout.Checked Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.BatteryKey(), True).CreateSubKey(RegistryNames.BatterySubKey()).SetValue(RegistryNames.BatteryValue(), 0, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.BatteryKey(), True).CreateSubKey(RegistryNames.BatterySubKey()).SetValue(RegistryNames.BatteryValue(), 1, RegistryValueKind.DWord)
        End If

    End Sub


#End Region

#Region "This PC"

    ''' <summary>
    ''' Delegates to ApplyMachineSettings. No On Error handler is set here, so anything
    ''' ApplyMachineSettings raises reaches the caller of TabThisPC.
    ''' </summary>
    Sub TabThisPC()
        ApplyMachineSettings()
    End Sub

#End Region

#End Region


End Class
