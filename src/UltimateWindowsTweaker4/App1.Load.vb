Imports System.IO
Imports Microsoft.Win32

Partial Public Class App1
    Inherits Form

    ''' <summary>
    ''' Runs on both Load and FormClosing, so the whole pass repeats when the window closes.
    ''' Almost every checkbox step only ever sets Checked to True, so the second pass does not
    ''' clear a box the user checked. Combo boxes and sliders are reassigned, and the drive list
    ''' is appended to again. The first-run flag is already 0 by then, so the message and worker
    ''' do not start a second time.
    ''' </summary>
    Private Sub OnFormLoad(sender As Object, e As EventArgs) Handles Me.FormClosing, MyBase.Load
        ' Any exception skips the failing statement and execution continues with the next one.
        ' A missing key makes OpenSubKey return Nothing, and the chained call after it throws.
        ' That control then keeps its designer value instead of stopping the load.
        On Error Resume Next
        ' Or does not short-circuit, so all four Contains calls run. A match on any of the
        ' four strings shows the message, and End ends the process before anything below
        ' touches the registry.
        If My.Computer.Info.OSFullName.Contains(RegistryNames.TextJ1()) Or My.Computer.Info.OSFullName.Contains(RegistryNames.TextJ0()) Or My.Computer.Info.OSFullName.Contains(RegistryNames.TextK1()) Or My.Computer.Info.OSFullName.Contains(RegistryNames.TextK0()) Then
            ' MsgBox is modal, so End is reached only after the user dismisses the box. The
            ' Critical style gives the box its stop icon.
            MsgBox(RegistryNames.TextL1(), MsgBoxStyle.Critical)
            End
        Else
            On Error Resume Next
            ' CreateSubKey opens the key if it exists and creates it otherwise. It returns a
            ' writable handle, so the reads further down that go through this key find it.
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).CreateSubKey(RegistryNames.TextD0())
            ' A missing value reads as 1, so the notice and the background worker run when the
            ' flag was never written. Writing 0 right after keeps them from running on later
            ' starts.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextL0(), True).GetValue(RegistryNames.TextM1(), 1) = 1 Then
                ' The notice is modal, so the rest of the load waits until the user closes it.
                ' Only then is the worker started, and its DoWork handler runs on a thread-pool
                ' thread rather than the UI thread.
                MsgBox(RegistryNames.TextM0(), MsgBoxStyle.Information)
                ' On the FormClosing pass the flag is already 0, so the worker is not started
                ' while it may still be running.
                SecondBackgroundWorker.RunWorkerAsync()
            End If
            ' This write has to come after the check above. Moving it first would make the
            ' check always see 0.
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextL0(), True).SetValue(RegistryNames.TextM1(), 0)
            ' An exception escaping this call lands in the handler set at the top. That handler
            ' resumes at the next statement here, so the version label below is still set when the
            ' score load fails.
            LoadWeiBaseScore()
            ' ProductVersion comes from the running application's version information. The &
            ' operator converts it to text and joins it directly after the TextN1 prefix.
            Label10.Text = RegistryNames.TextN1() & Application.ProductVersion
            ' The file is written to _installDirectory & TextO1. The RemoveShortArrows check
            ' below compares a registry value against this exact path to choose that button's
            ' caption.
            SaveToDisk(RegistryNames.TextN0(), _installDirectory & RegistryNames.TextO1())
            ' SIETab runs after the file has been written and before any control is filled from
            ' the registry. A failure inside it is absorbed the same way as one from
            ' LoadWeiBaseScore, and the tooltip line still runs.
            SIETab()
            ' TooltipLabel is given fixed text here, and no registry value affects it anywhere in
            ' this method.
            TooltipLabel.Text = RegistryNames.TextO0()
            ' The first Case is empty on purpose: any of the three listed values leaves the
            ' checkbox enabled. Every other value disables it. A missing value reads as
            ' TextR1, which takes the Case Else path unless it equals one of the three.
            Select Case CStr(Registry.LocalMachine.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextP0(), True).OpenSubKey(RegistryNames.TextQ1(), True).GetValue(RegistryNames.TextQ0(), RegistryNames.TextR1()))
                ' A Case with several expressions matches when the Select value equals any one of
                ' them. The Select value is already text after CStr.
                Case RegistryNames.TextR0(), RegistryNames.TextS1(), RegistryNames.TextS0()
                Case Else
                    ' This is the only line in the method that changes this box's Enabled state.
                    ' The later read of TextBG01 can still check it, so the box can end up
                    ' disabled and checked at once.
                    ConvertToTilesCheckBox.Enabled = False
            End Select
            ' The combo takes its selection from the subkey's value, defaulting to TextU0. If
            ' the subkey is absent this line throws and is skipped. The Else branch below then
            ' sets TextU0 and disables the combo, so the combo stays enabled only when the
            ' subkey exists.
            CbWindowsUpdate.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextT0(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            ' GetSubKeyNames returns a String array, and Contains compares its entries
            ' case-sensitively. A subkey whose name differs only in letter case is not counted
            ' as present, even though registry names ignore case.
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextT0()) Then
                ' This branch does not touch the combo, so it keeps whatever selection the read
                ' above gave it and stays enabled.
                WindowsUpdate.Checked = True
            Else
                ' Forcing TextU0 here also covers the case where the read above was skipped
                ' because OpenSubKey returned Nothing for the missing subkey.
                CbWindowsUpdate.SelectedItem = RegistryNames.TextU0()
                CbWindowsUpdate.Enabled = False
            End If
            ' ControlPanel and CharacterMap repeat the Windows Update pattern. The combo takes the
            ' TextU1 value from the named subkey, and the box is then checked only when that
            ' subkey is listed under TextT1.
            CbControlPanel.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextV1(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextV1()) Then
                ControlPanel.Checked = True
            Else
                CbControlPanel.SelectedItem = RegistryNames.TextU0()
                CbControlPanel.Enabled = False
            End If
            CbCharacterMap.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextV0(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextV0()) Then
                CharacterMap.Checked = True
            Else
                CbCharacterMap.SelectedItem = RegistryNames.TextU0()
                CbCharacterMap.Enabled = False
            End If
            ' Reads made through CreateSubKey create the leaf key when it is absent. Loading
            ' the form therefore leaves empty keys behind, and only a missing parent key can
            ' make such a read fail.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextW1(), True).CreateSubKey(RegistryNames.TextW0()).GetValue(RegistryNames.TextX1(), 0) = 1 Then DisableLiveTiles.Checked = True
            ' TextX0 is opened without CreateSubKey, so this read needs that key to exist already.
            ' The same key also supplies the jump-list, status-bar and several window options
            ' further down. A missing value reads as 0 and leaves the box clear.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextX0(), True).GetValue(RegistryNames.TextY1(), 0) = 1 Then ShowSecondsInClock.Checked = True
            ' GetValue returns Object, so ToString is needed before Contains. The box is
            ' checked when the text does not contain TextAA01. A missing value reads as
            ' TextZ0, so the starting state then depends on that string.
            If (Not Registry.LocalMachine.OpenSubKey(RegistryNames.TextY0(), True).GetValue(RegistryNames.TextZ1(), RegistryNames.TextZ0()).ToString.Contains(RegistryNames.TextAA01())) Then HideWinDefenderIcon.Checked = True
            ' A missing value reads as 1, so the box starts checked when nothing has been
            ' written.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAA00(), True).GetValue(RegistryNames.TextAB01(), 1) = 1 Then DoYouWantToCloseAllTabs.Checked = True
            ' The comparison goes through late binding between the Object returned by GetValue
            ' and a string. A missing value reads as TextK0.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAB00(), True).CreateSubKey(RegistryNames.TextAC01()).GetValue(RegistryValueName, RegistryNames.TextK0()) = RegistryNames.TextG0() Then CastToDevice.Checked = True
            ' Inverted test: the box is checked when the subkey is absent.
            If Not Registry.ClassesRoot.OpenSubKey(RegistryNames.TextAC00(), True).GetSubKeyNames.Contains(RegistryNames.TextAD01()) Then ScanWithWindowsDef.Checked = True
            ' This line goes through the OpenClassesRootSubKey helper instead of chaining
            ' OpenSubKey from Registry.ClassesRoot. Like the line above, it checks the box when
            ' the name is absent from the subkey list.
            If Not OpenClassesRootSubKey(RegistryNames.TextAD00()).GetSubKeyNames.Contains(RegistryNames.TextAE01()) Then Edit3DPaint.Checked = True
            ' The helper is called again for the same key rather than reusing the first result, so
            ' this check sees the subkey list as it stands at this moment.
            If Not OpenClassesRootSubKey(RegistryNames.TextAD00()).GetSubKeyNames.Contains(RegistryNames.TextAE00()) Then Remove3DBuilder.Checked = True
            ' The integer default 0 is compared against string constants through late binding.
            ' A missing value, or any value not listed, falls to Case Else and checks DDdef,
            ' the same box as the first case. Cases are tried in order, so if two constants
            ' were equal the earlier one would win.
            Select Case Registry.ClassesRoot.OpenSubKey(RegistryNames.TextAF01(), True).GetValue(RegistryNames.TextAF00(), 0)
                ' The Select value is read once. Each Case expression is then compared with it in
                ' the order written, and only the first match runs.
                Case RegistryNames.TextAG01()
                    DDdef.Checked = True
                ' TextZ0 is also the default in the Windows Defender icon test earlier. Here it
                ' selects DDcopy only when the stored value equals it.
                Case RegistryNames.TextZ0()
                    DDcopy.Checked = True
                Case RegistryNames.TextAG00()
                    DDmove.Checked = True
                Case RegistryNames.TextAH01()
                    DDcreateshort.Checked = True
                Case Else
                    DDdef.Checked = True
            End Select
            ' The leaf key under HKCU TextAH00 is created if absent. Only a stored 1 checks the
            ' box, and a missing value reads as 0.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextAI01()).GetValue(RegistryNames.TextAI00(), 0) = 1 Then CheckByDefaultDoForAllCurrent.Checked = True
            ' Checked only when the value is 0. A missing value reads as 1 and leaves the box
            ' unchecked.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextX0(), True).GetValue(RegistryNames.TextAJ01(), 1) = 0 Then DisableTaskbarAndStartJumplists.Checked = True
            ' Both values under the same key must equal TextAL00. Either value being missing
            ' reads as TextAL01 and fails the test.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAJ00(), True).CreateSubKey(RegistryNames.TextAK01()).GetValue(RegistryNames.TextAK00(), RegistryNames.TextAL01()) = RegistryNames.TextAL00() Then
                ' Because of the nesting, the second value is read only after the first has
                ' already matched. The location-access test below instead uses And, which does not
                ' short-circuit.
                If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAJ00(), True).CreateSubKey(RegistryNames.TextAK01()).GetValue(RegistryNames.TextAM01(), RegistryNames.TextAL01()) = RegistryNames.TextAL00() Then
                    EnableAutoComplete.Checked = True
                End If
            End If
            ' With a default of 1 and a test for 0, the box stays clear until a 0 is actually
            ' stored. The read itself creates the TextAN01 key under HKLM TextAM00.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAM00(), True).CreateSubKey(RegistryNames.TextAN01()).GetValue(RegistryNames.TextAN00(), 1) = 0 Then DisableInkWorkspace.Checked = True
            ' This reads the TextV1 key under HKEY_CURRENT_USER. Only a stored 1 checks the box,
            ' so a missing value or any other number leaves it clear. A string value such as "1"
            ' also passes, because late binding converts it to a number before the comparison.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextV1(), True).GetValue(RegistryNames.TextAO01(), 0) = 1 Then EnableSharePage.Checked = True
            ' The five app-access boxes below share one pattern: value TextAP01, default
            ' TextAP00, checked when it equals TextAQ01.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAO00(), True).GetValue(RegistryNames.TextAP01(), RegistryNames.TextAP00()) = RegistryNames.TextAQ01() Then DisableAppAccessUserAccount.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAQ00(), True).GetValue(RegistryNames.TextAP01(), RegistryNames.TextAP00()) = RegistryNames.TextAQ01() Then DisableAppAccessMessages.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAR01(), True).GetValue(RegistryNames.TextAP01(), RegistryNames.TextAP00()) = RegistryNames.TextAQ01() Then DisableAppAccessMicrophone.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAR00(), True).GetValue(RegistryNames.TextAP01(), RegistryNames.TextAP00()) = RegistryNames.TextAQ01() Then DisableAppAccessCamera.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAS01(), True).GetValue(RegistryNames.TextAP01(), RegistryNames.TextAP00()) = RegistryNames.TextAQ01() Then DisableAppAccessCalender.Checked = True
            ' Unlike the lines above, this default is TextAQ01, so a missing first value
            ' already passes. And does not short-circuit, so the second read always runs. That
            ' value must be 0, and when missing it reads as TextAG01.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAS00(), True).GetValue(RegistryNames.TextAP01(), RegistryNames.TextAQ01()) = RegistryNames.TextAQ01() And
               Registry.CurrentUser.OpenSubKey(RegistryNames.TextAT01(), True).GetValue(RegistryNames.TextAT00(), RegistryNames.TextAG01()) = 0 Then DisableLocationAccess.Checked = True
            ' TabPreShowDelay and TextShowDelay both read TextAV01, and the two hide controls
            ' both read TextAV00. Missing values become 1000. If a stored number lies outside
            ' a control's range, the assignment throws and is skipped.
            TabPreShowDelay.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextAU01(), True).CreateSubKey(RegistryNames.TextAU00()).GetValue(RegistryNames.TextAV01(), 1000)
            ' Each of the four delay lines rebuilds the chain and calls CreateSubKey on TextAU00
            ' again. After the first call this only opens the existing key.
            TabPreHideDelay.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextAU01(), True).CreateSubKey(RegistryNames.TextAU00()).GetValue(RegistryNames.TextAV00(), 1000)
            TextShowDelay.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextAU01(), True).CreateSubKey(RegistryNames.TextAU00()).GetValue(RegistryNames.TextAV01(), 1000)
            TextHideDelay.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextAU01(), True).CreateSubKey(RegistryNames.TextAU00()).GetValue(RegistryNames.TextAV00(), 1000)
            ' This uses the same key as the delay values. A stored 0 checks DisableEdgeTabPre,
            ' while a missing value reads as 1 and leaves it clear.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAU01(), True).CreateSubKey(RegistryNames.TextAU00()).GetValue(RegistryNames.TextAW01(), 1) = 0 Then DisableEdgeTabPre.Checked = True
            ' Checked only when the value is 0. A missing value reads as 4.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAW00(), True).CreateSubKey(RegistryNames.TextAX01()).GetValue(RegistryNames.TextAX00(), 4) = 0 Then DisableQuickAction.Checked = True
            ' A missing value leaves the text as TextG0.
            EdgeDownloadLocation.Text = Registry.CurrentUser.OpenSubKey(RegistryNames.TextAY01(), True).GetValue(RegistryNames.TextAY00(), RegistryNames.TextG0())
            ' Only a stored 1 checks the box. Because the read goes through CreateSubKey, the HKLM
            ' key TextAZ01 must exist and be writable, but its TextAZ00 child need not exist.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAZ01(), True).CreateSubKey(RegistryNames.TextAZ00()).GetValue(RegistryNames.TextBA11(), 0) = 1 Then DisableChangingLockScreenImage.Checked = True
            ' HKLM TextAJ00 is also the parent of TextBQ01, whose three values drive the Lock,
            ' Sleep and Hibernate boxes further down.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAJ00(), True).CreateSubKey(RegistryNames.TextBA10()).GetValue(RegistryNames.TextBB11(), 0) = 1 Then UseIncreasedTaskbarTransparency.Checked = True
            ' With a default of 1 and a test for 0, a missing value leaves Narrowdown unchecked.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBB10(), True).CreateSubKey(RegistryNames.TextBC11()).GetValue(RegistryNames.TextBC10(), 1) = 0 Then Narrowdown.Checked = True
            ' The nine sync checks below all read through CreateSubKey(TextBD11), so that key
            ' exists after this point even if it did not before.
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).CreateSubKey(RegistryNames.TextBD11()).GetSubKeyNames.Contains(RegistryNames.TextBD10()) Then
                ' GetSystem() is the System check box: a member named System would hide the
                ' System namespace in this class.
                GetSystem().Checked = True
            End If
            ' Each sync check lists the children of TextBD11 again, so a separate GetSubKeyNames
            ' call runs for every box even though the key does not change in between.
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).CreateSubKey(RegistryNames.TextBD11()).GetSubKeyNames.Contains(RegistryNames.TextBE11()) Then SyncDevices.Checked = True
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).CreateSubKey(RegistryNames.TextBD11()).GetSubKeyNames.Contains(RegistryNames.TextBE10()) Then
                SyncNetworkInternet.Checked = True
            End If
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).CreateSubKey(RegistryNames.TextBD11()).GetSubKeyNames.Contains(RegistryNames.TextBF11()) Then
                Personalization.Checked = True
            End If
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).CreateSubKey(RegistryNames.TextBD11()).GetSubKeyNames.Contains(RegistryNames.TextBF10()) Then
                SyncAccounts.Checked = True
            End If
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).CreateSubKey(RegistryNames.TextBD11()).GetSubKeyNames.Contains(RegistryNames.TextBG11()) Then SyncTimeLanguage.Checked = True
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).CreateSubKey(RegistryNames.TextBD11()).GetSubKeyNames.Contains(RegistryNames.TextBG10()) Then SyncEaseOfAccess.Checked = True
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).CreateSubKey(RegistryNames.TextBD11()).GetSubKeyNames.Contains(RegistryNames.TextBH11()) Then SyncPrivacy.Checked = True
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).CreateSubKey(RegistryNames.TextBD11()).GetSubKeyNames.Contains(RegistryNames.TextBH10()) Then SyncUpdateSecurity.Checked = True
            ' This must run after all nine sync reads. When none of them is checked, the
            ' TextBI11 tree is deleted. The False argument means an already-missing tree
            ' raises no error.
            If Not GetSystem().Checked And Not SyncDevices.Checked And Not SyncNetworkInternet.Checked And Not Personalization.Checked And Not SyncAccounts.Checked And Not SyncTimeLanguage.Checked And Not SyncEaseOfAccess.Checked And Not SyncPrivacy.Checked And Not SyncUpdateSecurity.Checked Then Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).DeleteSubKeyTree(RegistryNames.TextBI11(), False)
            ' This reads the subkey that the method created at its start, so only the value itself
            ' can be missing. A missing value reads as 1 and checks RestartExplorerAfter.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).CreateSubKey(RegistryNames.TextD0()).GetValue(RegistryNames.TextBI10(), 1) = 1 Then RestartExplorerAfter.Checked = True
            ' The default is False, which converts to 0 in the comparison, so a missing value
            ' never equals 5 and the box stays unchecked.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextBJ11(), True).GetValue(RegistryNames.TextBJ10(), False) = 5 Then DisableSyncSettings.Checked = True
            ' TextBK11 is opened without CreateSubKey, so that HKLM key has to exist. The box is
            ' checked only for a stored 0, and a missing value reads as 1.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBK11(), True).GetValue(RegistryNames.TextBK10(), 1) = 0 Then DisableWiFiSense.Checked = True
            ' The HKLM key TextBL11\TextBL10 read here also holds the values for the
            ' steps-recorder and inventory-collector checks further down.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBL11(), True).CreateSubKey(RegistryNames.TextBL10()).GetValue(RegistryNames.TextBM11(), 1) = 0 Then DisableApplicationTelemetry.Checked = True
            ' A missing value reads as 1, which is the tested value, so the box starts
            ' checked.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBM10(), True).CreateSubKey(RegistryNames.TextBN11()).GetValue(RegistryNames.TextBN10(), 1) = 1 Then UseNewVolume.Checked = True
            ' The default and the tested value are both 0, so a missing value checks the box.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBO11(), True).CreateSubKey(RegistryNames.TextBO10()).GetValue(RegistryNames.TextBP11(), 0) = 0 Then UseNewBatteryFlyout.Checked = True
            ' Checked only when the value is 0. A missing value reads as 3.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextBO11(), True).CreateSubKey(RegistryNames.TextBP10()).GetValue(RegistryNames.TextBQ11(), 3) = 0 Then DisableWinUpdateSharing.Checked = True
            ' These two checks only test whether a subkey with the given name is listed under HKLM
            ' TextBQ10. Nothing inside those subkeys is read, and TextBQ10 itself is opened
            ' without CreateSubKey, so it must already exist.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBQ10(), True).GetSubKeyNames.Contains(RegistryNames.TextBR11()) Then ShowFrequentFolders.Checked = True
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBQ10(), True).GetSubKeyNames.Contains(RegistryNames.TextBR10()) Then ShowRecentFiles.Checked = True
            ' The box is checked only for a stored 0. A missing value reads as 1, and any other
            ' number, such as 2, also leaves it clear.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextBS11(), True).CreateSubKey(RegistryNames.TextBS10()).GetValue(RegistryNames.TextBT11(), 1) = 0 Then AppsUseLightTheme.Checked = True
            ' The HKLM TextAM00 parent is shared with the ink-workspace read above. Only a stored
            ' 1 checks DisableWindowsDefender, and the TextBT10 leaf is created if missing.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAM00(), True).CreateSubKey(RegistryNames.TextBT10()).GetValue(RegistryNames.TextBU11(), 0) = 1 Then DisableWindowsDefender.Checked = True
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBL11(), True).CreateSubKey(RegistryNames.TextBU10()).GetValue(RegistryNames.TextBV11(), 0) = 1 Then DisableOneDrive.Checked = True
            ' This uses the same HKLM parent, TextBL11, as the OneDrive line, but the test is
            ' reversed. A stored 0 checks DisableCortana, and a missing value reads as 1.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBL11(), True).CreateSubKey(RegistryNames.TextBV10()).GetValue(RegistryNames.TextBW11(), 1) = 0 Then DisableCortana.Checked = True
            ' Two CreateSubKey calls in a row create TextBX11 and its child TextBX10 under HKCU
            ' TextBW10 when they are missing. A stored 0 checks the box, and the default 1 leaves
            ' it clear.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextBW10(), True).CreateSubKey(RegistryNames.TextBX11()).CreateSubKey(RegistryNames.TextBX10()).GetValue(RegistryNames.TextBY11(), 1) = 0 Then DisableWindowsFeedback.Checked = True
            ' The value name TextBZ11 is read again for DisableBiometrics under a different HKLM
            ' key. The two reads are independent, and each tests for 0 with a default of 1.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextBB10(), True).CreateSubKey(RegistryNames.TextBY10()).GetValue(RegistryNames.TextBZ11(), 1) = 0 Then DisableAndResetAdvertisingId.Checked = True
            ' This line and the next reuse the TextBL11\TextBL10 key opened for the
            ' application-telemetry check. Each box is checked only by a stored 1 under its own
            ' value name.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBL11(), True).CreateSubKey(RegistryNames.TextBL10()).GetValue(RegistryNames.TextBZ10(), 0) = 1 Then DisableStepsRecorder.Checked = True
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBL11(), True).CreateSubKey(RegistryNames.TextBL10()).GetValue(RegistryNames.TextBA01(), 0) = 1 Then DisableInventoryCollector.Checked = True
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBL11(), True).CreateSubKey(RegistryNames.TextBA00()).GetValue(RegistryNames.TextBB01(), 0) = 1 Then DisableHandwritingDataSharing.Checked = True
            ' With a default of 1 and a test for 0, DisableAppTelemetry stays clear until a 0 is
            ' stored under TextBC01.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBL11(), True).CreateSubKey(RegistryNames.TextBB00()).GetValue(RegistryNames.TextBC01(), 1) = 0 Then DisableAppTelemetry.Checked = True
            ' This HKCU TextBO11 key is the one the update-sharing read also uses. HKLM has its
            ' own TextBO11 key, which is read for the battery flyout and for DisableCad.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextBO11(), True).CreateSubKey(RegistryNames.TextBC00()).GetValue(RegistryNames.TextBD01(), 1) = 0 Then DisableWebSearch.Checked = True
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBD00(), True).CreateSubKey(RegistryNames.TextBE01()).GetValue(RegistryNames.TextBZ11(), 1) = 0 Then DisableBiometrics.Checked = True
            ' This is a fallback. DefenderCombo is reassigned from the registry further down,
            ' and if that read throws, this TextU0 selection stays.
            DefenderCombo.SelectedItem = RegistryNames.TextU0()
            ' PositionCombo is set to TextU0 here and is not read from the registry anywhere in
            ' this method, so it always ends on that item.
            PositionCombo.SelectedItem = RegistryNames.TextU0()
            ' Only fixed and removable drives are listed. VolumeLabel throws when a drive is
            ' not ready, such as a removable drive with no media. That Add is then skipped,
            ' and the drive is left out of the list.
            For Each drive In DriveInfo.GetDrives
                ' DriveType is read for every drive, ready or not. Network, optical and RAM drives
                ' fail both tests and are never added.
                If (drive.DriveType = DriveType.Fixed Or drive.DriveType = DriveType.Removable) Then
                    ' Each entry joins the volume label, TextBE00, the drive's root path such as
                    ' C:\ and TextBF01, in that order.
                    DrivesCombo.Items.Add(drive.VolumeLabel & RegistryNames.TextBE00() & drive.Name & RegistryNames.TextBF01())
                    ' Resetting the index on every Add keeps the first listed drive selected.
                    ' When no drive qualifies, nothing is added and the combo has no
                    ' selection.
                    DrivesCombo.SelectedIndex = 0
                End If
            Next
            ' Checked only when the value is 2. A missing value reads as 3.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextBF00(), True).GetValue(RegistryNames.TextBG01(), 3) = 2 Then ConvertToTilesCheckBox.Checked = True
            ' A missing value gives 50, and the label beside the bar shows the same number.
            IconSizeTrackBar.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextBF00(), True).GetValue(RegistryNames.TextBG00(), 50)
            ' The label copies the bar after the assignment. If the read above failed, the label
            ' shows the bar's designer value rather than 50.
            Currenticonsize.Text = IconSizeTrackBar.Value
            ' The read-then-check pattern of the Windows Update pair continues from here through
            ' the news, Edge, settings, alarms and OneNote entries. Each pair is keyed on its own
            ' subkey of TextT1.
            ReadingListComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBH01(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBH01()) Then
                ReadingListCheckBox.Checked = True
            Else
                ReadingListComboBox.SelectedItem = RegistryNames.TextU0()
                ReadingListComboBox.Enabled = False
            End If
            StoreComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBH00(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBH00()) Then
                StoreCheckBox.Checked = True
            Else
                StoreComboBox.SelectedItem = RegistryNames.TextU0()
                StoreComboBox.Enabled = False
            End If
            ' VideoComboBox takes TextU1 from the TextBI01 subkey, and the next pair uses
            ' TextBI00. Swapping those two names would cross the video and calendar entries.
            VideoComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBI01(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBI01()) Then
                VideoCheckBox.Checked = True
            Else
                VideoComboBox.SelectedItem = RegistryNames.TextU0()
                VideoComboBox.Enabled = False
            End If
            CalendarComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBI00(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBI00()) Then
                CalendarCheckBox.Checked = True
            Else
                CalendarComboBox.SelectedItem = RegistryNames.TextU0()
                CalendarComboBox.Enabled = False
            End If
            SportsComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBJ01(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBJ01()) Then
                SportsCheckBox.Checked = True
            Else
                SportsComboBox.SelectedItem = RegistryNames.TextU0()
                SportsComboBox.Enabled = False
            End If
            WeatherComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBJ00(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBJ00()) Then
                WeatherCheckBox.Checked = True
            Else
                WeatherComboBox.SelectedItem = RegistryNames.TextU0()
                WeatherComboBox.Enabled = False
            End If
            ' Unlike its siblings, GamesComboBox takes no selection from the registry. When
            ' the subkey exists it keeps its designer selection.
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBK01()) Then
                GamesCheckBox.Checked = True
            Else
                GamesComboBox.SelectedItem = RegistryNames.TextU0()
                GamesComboBox.Enabled = False
            End If
            FinanceComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBK00(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBK00()) Then
                FinanceCheckBox.Checked = True
            Else
                FinanceComboBox.SelectedItem = RegistryNames.TextU0()
                FinanceComboBox.Enabled = False
            End If
            MusicComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBL01(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBL01()) Then
                MusicCheckBox.Checked = True
            Else
                MusicComboBox.SelectedItem = RegistryNames.TextU0()
                MusicComboBox.Enabled = False
            End If
            MailComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBL00(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBL00()) Then
                MailCheckBox.Checked = True
            Else
                MailComboBox.SelectedItem = RegistryNames.TextU0()
                MailComboBox.Enabled = False
            End If
            PeopleComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBM01(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBM01()) Then
                PeopleCheckBox.Checked = True
            Else
                PeopleComboBox.SelectedItem = RegistryNames.TextU0()
                PeopleComboBox.Enabled = False
            End If
            MapsComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBM00(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBM00()) Then
                MapsCheckBox.Checked = True
            Else
                MapsComboBox.SelectedItem = RegistryNames.TextU0()
                MapsComboBox.Enabled = False
            End If
            TravelComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBN01(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBN01()) Then
                TravelCheckBox.Checked = True
            Else
                TravelComboBox.SelectedItem = RegistryNames.TextU0()
                TravelComboBox.Enabled = False
            End If
            NewsComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBN00(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBN00()) Then
                ModNewsCheckBox.Checked = True
            Else
                NewsComboBox.SelectedItem = RegistryNames.TextU0()
                NewsComboBox.Enabled = False
            End If
            ' From CbEdge through CbOneNote the controls use Cb and Mod name prefixes, but the
            ' registry logic is the same as in the pairs above.
            CbEdge.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBO01(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBO01()) Then
                ModEdge.Checked = True
            Else
                CbEdge.SelectedItem = RegistryNames.TextU0()
                CbEdge.Enabled = False
            End If
            CbSettings.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBO00(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBO00()) Then
                ModSettings.Checked = True
            Else
                CbSettings.SelectedItem = RegistryNames.TextU0()
                CbSettings.Enabled = False
            End If
            CbAlarmsClock.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBP01(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBP01()) Then
                ModAlarmsClock.Checked = True
            Else
                CbAlarmsClock.SelectedItem = RegistryNames.TextU0()
                CbAlarmsClock.Enabled = False
            End If
            CbOneNote.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBP00(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBP00()) Then
                ModOneNote.Checked = True
            Else
                CbOneNote.SelectedItem = RegistryNames.TextU0()
                CbOneNote.Enabled = False
            End If
            ' A missing value reads as 1, so Lock, Sleep and Hibernate all start checked when
            ' nothing is stored.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAJ00(), True).CreateSubKey(RegistryNames.TextBQ01()).GetValue(RegistryNames.TextBQ00(), 1) = 1 Then
                ShowLockCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAJ00(), True).CreateSubKey(RegistryNames.TextBQ01()).GetValue(RegistryNames.TextBR01(), 1) = 1 Then
                ShowSleepCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAJ00(), True).CreateSubKey(RegistryNames.TextBQ01()).GetValue(RegistryNames.TextBR00(), 1) = 1 Then
                ShowHibernateCheckBox.Checked = True
            End If
            ' Two nested CreateSubKey calls build TextBS00\TextBT01 under HKCU TextBS01 when they
            ' are absent. The default 1 equals the tested value, so the box starts checked when
            ' nothing is stored.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextBS01(), True).CreateSubKey(RegistryNames.TextBS00()).CreateSubKey(RegistryNames.TextBT01()).GetValue(RegistryNames.TextBT00(), 1) = 1 Then
                EnableAccessToCameraCheckBox.Checked = True
            End If
            ' This replaces the TextU0 placeholder set earlier, and only when the TextBU01 key
            ' can be read.
            DefenderCombo.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextBU01(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            ' Each This PC box below is checked when its name appears as a subkey of the same
            ' created key chain. The presence of the subkey is the whole setting.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextBV00()) Then
                UserAccountsThisPcCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextBW01()) Then
                OneDriveCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextBW00()) Then
                DisplayThisPcCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextBX01()) Then
                SysRestoreThisPcCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextBX00()) Then
                ActionCenterThisPcCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextBY01()) Then
                ControlPanelThisPcCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextBY00()) Then
                PersonalizationThisPcCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextBZ01()) Then
                RecycleBinThisPcCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextBZ00()) Then
                ProgramsAndFeaturesThisPcCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextCA11()) Then
                TroubleshootingThisPcCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextCA10()) Then
                FolderOptionsThisPcCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextCB11()) Then
                NetworkSharingCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextCB10()) Then
                PowerOptionsCheckBox.Checked = True
            End If
            ' SystemThisPcCheckBox tests TextCC11 under the This PC key. It is a different box
            ' from the GetSystem() box set in the sync section.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextCC11()) Then
                SystemThisPcCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextCC10()) Then
                DesktopThisPcCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextCD11()) Then
                DocumentsThisPc.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextCD10()) Then
                DownloadsThisPcCheckBox.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextCE11()) Then
                PicturesThisPc.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextCE10()) Then
                MusicThisPc.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBU00()).CreateSubKey(RegistryNames.TextBV01()).GetSubKeyNames.Contains(RegistryNames.TextCF11()) Then
                VideosThisPc.Checked = True
            End If
            ' One string value can check several of these five boxes, because each box tests
            ' for a different substring of the same text.
            With Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCF10(), True)
                ' With evaluates the TextCF10 key once. Each line in the block reads the TextCG11
                ' value again from that key, and ToString on the TextG0 default keeps a missing
                ' value from throwing at this step.
                If .GetValue(RegistryNames.TextCG11(), RegistryNames.TextG0()).ToString().Contains(RegistryNames.TextCG10()) Then WdOpen.Checked = True
                If .GetValue(RegistryNames.TextCG11(), RegistryNames.TextG0()).ToString().Contains(RegistryNames.TextCH11()) Then WdSettings.Checked = True
                If .GetValue(RegistryNames.TextCG11(), RegistryNames.TextG0()).ToString().Contains(RegistryNames.TextCH10()) Then WdUpdate.Checked = True
                If .GetValue(RegistryNames.TextCG11(), RegistryNames.TextG0()).ToString().Contains(RegistryNames.TextCI11()) Then WdQuickScan.Checked = True
                If .GetValue(RegistryNames.TextCG11(), RegistryNames.TextG0()).ToString().Contains(RegistryNames.TextCI10()) Then WdFullScan.Checked = True
            End With
            ' This must stay after the With block. It reads a different key, TextBU01, and
            ' when its value is missing or equals TextG0 it unchecks all five boxes set just
            ' above.
            Dim commandValue As String = CStr(Registry.ClassesRoot.OpenSubKey(RegistryNames.TextBU01(), True).GetValue(RegistryNames.TextCG11(), RegistryNames.TextG0()))
            ' CStr leaves a string value as it is and turns a number into its text. Only an exact
            ' match with TextG0 clears the five boxes.
            If commandValue = RegistryNames.TextG0() Then
                WdOpen.Checked = False
                WdSettings.Checked = False
                WdUpdate.Checked = False
                WdQuickScan.Checked = False
                WdFullScan.Checked = False
            End If
            ' CreateContextComboBox starts a second run of read-then-check pairs. The run
            ' continues through CalculatorCombo, with only the RemoveShortArrows caption check in
            ' between.
            CreateContextComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCJ11(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCJ11()) Then
                CreateRestoreContextCheckBox.Checked = True
            Else
                CreateContextComboBox.SelectedItem = RegistryNames.TextU0()
                CreateContextComboBox.Enabled = False
            End If
            GodModeComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCJ10(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCJ10()) Then
                GodModeCheckBox.Checked = True
            Else
                GodModeComboBox.SelectedItem = RegistryNames.TextU0()
                GodModeComboBox.Enabled = False
            End If
            ' Here TextBI10 is a subkey name. Near the top it is a value name under the app's own
            ' key for RestartExplorerAfter, and the two reads are unrelated.
            RestartComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextBI10(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextBI10()) Then
                RestartDesktopCheckBox.Checked = True
            Else
                RestartComboBox.SelectedItem = RegistryNames.TextU0()
                RestartComboBox.Enabled = False
            End If
            ShutdownComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCK11(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCK11()) Then
                ShutdownDesktopCheckBox.Checked = True
            Else
                ShutdownComboBox.SelectedItem = RegistryNames.TextU0()
                ShutdownComboBox.Enabled = False
            End If
            ClearClipboardComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCK10(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCK10()) Then
                ClearClipboardCheckBox.Checked = True
            Else
                ClearClipboardComboBox.SelectedItem = RegistryNames.TextU0()
                ClearClipboardComboBox.Enabled = False
            End If
            WmpComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCL11(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCL11()) Then
                WmpCheckBox.Checked = True
            Else
                WmpComboBox.SelectedItem = RegistryNames.TextU0()
                WmpComboBox.Enabled = False
            End If
            SystemRestoreComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCL10(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCL10()) Then
                SystemRestoreCheckBox.Checked = True
            Else
                SystemRestoreComboBox.SelectedItem = RegistryNames.TextU0()
                SystemRestoreComboBox.Enabled = False
            End If
            TaskmgrComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCM11(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCM11()) Then
                TaskmgrCheckBox.Checked = True
            Else
                TaskmgrComboBox.SelectedItem = RegistryNames.TextU0()
                TaskmgrComboBox.Enabled = False
            End If
            SnippingComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCM10(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCM10()) Then
                SnippingCheckBox.Checked = True
            Else
                SnippingComboBox.SelectedItem = RegistryNames.TextU0()
                SnippingComboBox.Enabled = False
            End If
            ResmonComboBox.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCN11(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCN11()) Then
                ResmonCheckBox.Checked = True
            Else
                ResmonComboBox.SelectedItem = RegistryNames.TextU0()
                ResmonComboBox.Enabled = False
            End If
            RemoteCombo.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCN10(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCN10()) Then
                RemoteDesktopCheck.Checked = True
            Else
                RemoteCombo.SelectedItem = RegistryNames.TextU0()
                RemoteCombo.Enabled = False
            End If
            RegeditCombo.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCO11(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCO11()) Then
                RegeditCheck.Checked = True
            Else
                RegeditCombo.SelectedItem = RegistryNames.TextU0()
                RegeditCombo.Enabled = False
            End If
            PowerShellCombo.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCO10(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCO10()) Then
                PowerShellCheck.Checked = True
            Else
                PowerShellCombo.SelectedItem = RegistryNames.TextU0()
                PowerShellCombo.Enabled = False
            End If
            PaintCombo.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCP11(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCP11()) Then
                PaintCheck.Checked = True
            Else
                PaintCombo.SelectedItem = RegistryNames.TextU0()
                PaintCombo.Enabled = False
            End If
            OnScreenCombo.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCP10(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCP10()) Then
                OnScreenCheck.Checked = True
            Else
                OnScreenCombo.SelectedItem = RegistryNames.TextU0()
                OnScreenCombo.Enabled = False
            End If
            NotepadCombo.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCQ11(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCQ11()) Then
                NotepadCheck.Checked = True
            Else
                NotepadCombo.SelectedItem = RegistryNames.TextU0()
                NotepadCombo.Enabled = False
            End If
            NarratorCombo.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCQ10(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCQ10()) Then
                NarratorCheck.Checked = True
            Else
                NarratorCombo.SelectedItem = RegistryNames.TextU0()
                NarratorCombo.Enabled = False
            End If

            ' The stored value is compared as text against _installDirectory & TextO1. A path
            ' that differs in case or separators does not match and gives the other caption.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCR11(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).CreateSubKey(RegistryNames.TextCS11()).GetValue(RegistryNames.TextCS10(), RegistryNames.TextCT11()) = (_installDirectory & RegistryNames.TextO1()) _
                Or Registry.LocalMachine.OpenSubKey(RegistryNames.TextCR11(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).CreateSubKey(RegistryNames.TextCS11()).GetValue(RegistryNames.TextCS10(), RegistryNames.TextCT11()) = (_installDirectory & RegistryNames.TextO1()) Then
                RemoveShortArrows.Text = RegistryNames.TextCT10()
            Else
                RemoveShortArrows.Text = RegistryNames.TextCU11()
            End If

            ' MagnifierCombo resumes the pairs after the caption check. As with the others, it is
            ' disabled only when its subkey is absent from TextT1.
            MagnifierCombo.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCU10(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCU10()) Then
                MagnifierCheck.Checked = True
            Else
                MagnifierCombo.SelectedItem = RegistryNames.TextU0()
                MagnifierCombo.Enabled = False
            End If
            IeCombo.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCV11(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCV11()) Then
                IeContextCheck.Checked = True
            Else
                IeCombo.SelectedItem = RegistryNames.TextU0()
                IeCombo.Enabled = False
            End If
            CmdCombo.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCV10(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCV10()) Then
                CmdCheck.Checked = True
            Else
                CmdCombo.SelectedItem = RegistryNames.TextU0()
                CmdCombo.Enabled = False
            End If
            CalculatorCombo.SelectedItem = Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).OpenSubKey(RegistryNames.TextCW11(), True).GetValue(RegistryNames.TextU1(), RegistryNames.TextU0())
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextT1(), True).GetSubKeyNames.Contains(RegistryNames.TextCW11()) Then
                CalculatorCheck.Checked = True
            Else
                CalculatorCombo.SelectedItem = RegistryNames.TextU0()
                CalculatorCombo.Enabled = False
            End If
            ' This reads the app's own TextD0 key, created at the start of this method, so only
            ' the value can be missing. A missing value reads as 0 and leaves IntegrateToDesktop
            ' clear.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).CreateSubKey(RegistryNames.TextD0()).GetValue(RegistryNames.TextCW10(), 0) = 1 Then
                IntegrateToDesktop.Checked = True
            End If
            ' TextCX11 under HKLM is opened without CreateSubKey, so the key must exist. Only a
            ' stored 1 checks DeletePageFile.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCX11(), True).GetValue(RegistryNames.TextCX10(), 0) = 1 Then
                DeletePageFile.Checked = True
            End If
            ' TextCY10 is read under three HKLM keys here. Only a stored 4 checks a box, so a
            ' stored 3 or the missing-value 2 leaves it clear.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY11(), True).GetValue(RegistryNames.TextCY10(), 2) = 4 Then
                DisableWinUpdate.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCZ11(), True).GetValue(RegistryNames.TextCY10(), 2) = 4 Then
                DisablePrinterSpool.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCZ10(), True).GetValue(RegistryNames.TextCY10(), 2) = 4 Then
                DisableSuperFetch.Checked = True
            End If
            ' These are two per-user values under HKCU TextAH00\TextBA10. Each box is checked only
            ' for a stored 1, and the leaf key is created if missing.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBA10()).GetValue(RegistryNames.TextCA01(), 0) = 1 Then
                EnableCheckBox.Checked = True
            End If
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAH00(), True).CreateSubKey(RegistryNames.TextBA10()).GetValue(RegistryNames.TextCA00(), 0) = 1 Then
                RestoreLastOpened.Checked = True
            End If
            ' HKLM TextCB01 is the parent of TextCB00 here. The same parent also holds the
            ' TextCI00 key behind EnableVerbose and the admin-approval options further down.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCB00()).GetValue(RegistryNames.TextCC01(), 0) = 1 Then
                HideEntire.Checked = True
            End If
            ' The first three levels under HKLM are opened and the last two are created. A stored
            ' 1 checks DisableDefaultAdminAnd, and a missing value reads as 0.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).CreateSubKey(RegistryNames.TextCE01()).CreateSubKey(RegistryNames.TextCE00()).GetValue(RegistryNames.TextCF01(), 0) = 1 Then
                DisableDefaultAdminAnd.Checked = True
            End If
            ' HKCU TextCF00 is opened directly and nothing is created, so the key must exist. A
            ' missing value reads as 0.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextCF00(), True).GetValue(RegistryNames.TextCG01(), 0) = 1 Then
                SetGlobalNetworkOff.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCG00(), True).CreateSubKey(RegistryNames.TextCH01()).GetValue(RegistryNames.TextCH00(), 0) = 1 Then
                EnableNtlm2.Checked = True
            End If
            ' Two levels are created under HKLM TextBO11. With a default of 1 and a test for 0,
            ' DisableCad stays clear until a 0 is stored.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBO11(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).GetValue(RegistryNames.TextCJ01(), 1) = 0 Then
                DisableCad.Checked = True
            End If
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextBB10(), True).CreateSubKey(RegistryNames.TextCJ00()).GetValue(RegistryNames.TextCK01(), 0) = 1 Then
                TurnOnSmartScreenFilterStore.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBL11(), True).CreateSubKey(RegistryNames.TextCK00()).GetValue(RegistryNames.TextCL01(), 0) = 1 Then
                DisablePasswordReveal.Checked = True
            End If
            ' Inverted test: the box is checked when the value name TextCM00 is absent. The
            ' name lookup is case-sensitive.
            If Not Registry.ClassesRoot.OpenSubKey(RegistryNames.TextCL00(), True).CreateSubKey(RegistryNames.TextCM01()).GetValueNames.Contains(RegistryNames.TextCM00()) Then
                AddOpenCommand.Checked = True
            End If
            ' These three context-menu checks read the value named TextG0 and default to
            ' TextG0 when it is missing.
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextCN01(), True).CreateSubKey(RegistryNames.TextCN00()).CreateSubKey(RegistryNames.TextCO01()).GetValue(RegistryNames.TextG0(), RegistryNames.TextG0()) = RegistryNames.TextCO00() Then AddCopyTo.Checked = True
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextCN01(), True).CreateSubKey(RegistryNames.TextCN00()).CreateSubKey(RegistryNames.TextCP01()).GetValue(RegistryNames.TextG0(), RegistryNames.TextG0()) = RegistryNames.TextCP00() Then AddMoveTo.Checked = True
            ' Unlike the two lines above, this chain has only one CreateSubKey level under
            ' TextCQ01 before the TextG0-named value is read.
            If Registry.ClassesRoot.OpenSubKey(RegistryNames.TextCQ01(), True).CreateSubKey(RegistryNames.TextCQ00()).GetValue(RegistryNames.TextG0(), RegistryNames.TextG0()) = RegistryNames.TextCR01() Then AddTakeOwnership.Checked = True
            ' This shares the TextX0 key with the clock-seconds read. The default 1 equals the
            ' tested value, so ShowStatusBar starts checked when nothing is stored.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextX0(), True).GetValue(RegistryNames.TextCR00(), 1) = 1 Then ShowStatusBar.Checked = True
            ' Checked only when the stored text equals Application.ExecutablePath exactly, as
            ' a binary string comparison. A path with different case or added quotes does not
            ' match.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextBB10(), True).CreateSubKey(RegistryNames.TextCS01()).GetValue(RegistryNames.TextCS00(), RegistryNames.TextG0()) = Application.ExecutablePath Then RunOnStartup.Checked = True
            ' TextAZ01 is opened under HKCU here, not under HKLM as in the lock-screen image
            ' check. The TextCR10 leaf is created if absent, and a stored 1 checks the box.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAZ01(), True).CreateSubKey(RegistryNames.TextCR10()).GetValue(RegistryNames.TextCT01(), 0) = 1 Then DisableLookFor.Checked = True
            ' The chain creates TextQ1 and then TextW0 under HKCU TextCT00. A stored 0 checks
            ' DisableToastNotify, and a missing value reads as 1.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextCT00(), True).CreateSubKey(RegistryNames.TextQ1()).CreateSubKey(RegistryNames.TextW0()).GetValue(RegistryNames.TextCU01(), 1) = 0 Then DisableToastNotify.Checked = True
            ' The same value feeds both the control's Value and the label text. The default is
            ' a string, which is converted when it is assigned to Value.
            NotificationsDisplay.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextV1(), True).CreateSubKey(RegistryNames.TextCU00()).GetValue(RegistryNames.TextCV01(), RegistryNames.TextCV00())
            ' The value is read a second time rather than copied from NotificationsDisplay.Value.
            ' So the label still shows the stored text even if the Value assignment above threw.
            SetNotifDisplay.Text = Registry.CurrentUser.OpenSubKey(RegistryNames.TextV1(), True).CreateSubKey(RegistryNames.TextCU00()).GetValue(RegistryNames.TextCV01(), RegistryNames.TextCV00())
            ' The stored number is negated for display. For example, a stored -300 shows as
            ' 300. TextScrollWidth then copies the slider's value, so both show the same
            ' number.
            ScrollBarWidth.Value = Registry.CurrentUser.CreateSubKey(RegistryNames.TextCW01()).GetValue(RegistryNames.TextCW00(), RegistryNames.TextCX01()) * -1
            TextScrollWidth.Value = ScrollBarWidth.Value
            ' Creating this key here lets the wallpaper-change check further down open it with
            ' OpenSubKey. Without it that chain would return Nothing and the box would never
            ' be checked.
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCY01())
            ' The key created here under HKLM is the one the DisableLockScreen read reaches later,
            ' where it is also passed through CreateSubKey.
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).CreateSubKey(RegistryNames.TextAZ00())
            ' RemoveTab runs before the buttons are hidden. An exception escaping it is absorbed
            ' by the handler, and the lines below still run.
            RemoveTab()
            ' These four buttons and the info bar are hidden on every pass, and nothing later in
            ' this method shows them again.
            ButtonThree.Visible = False
            ButtonTwo.Visible = False
            ButtonOne.Visible = False
            ActionButton.Visible = False
            ExecutiveInfoBar.Visible = False
            ' SideSysInfoLink is switched to bold first. The other side links copy its family
            ' and size, so all six match and only the first is bold.
            SideSysInfoLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Bold)
            SideCustomizaLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
            SideUserLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
            SidePerformanceLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
            SideSecurityLink.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
            SideUnnamedLinkLabel.Font = New Font(SideSysInfoLink.Font.FontFamily, SideSysInfoLink.Font.Size, FontStyle.Regular)
            ' The HKLM TextCB01\TextCI00 key holds five of the values read in this stretch, and
            ' each read creates the leaf if needed. Only a stored 1 checks EnableVerbose.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).GetValue(RegistryNames.TextCZ01(), 0) = 1 Then
                EnableVerbose.Checked = True
            End If
            ' The default 1 equals the tested value, so DontReplaceCmd starts checked when the
            ' value was never written.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextX0(), True).GetValue(RegistryNames.TextCZ00(), 1) = 1 Then
                DontReplaceCmd.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextBL11(), True).CreateSubKey(RegistryNames.TextCR10()).GetValue(RegistryNames.TextDA11(), 0) = 1 Then
                DisableYouHaveNewAlert.Checked = True
            End If
            ' HKCU TextDA10 is opened without CreateSubKey. A stored 0 checks DisableAeroSnap, and
            ' the smooth-scrolling read below uses the same rule on the same key.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextDA10(), True).GetValue(RegistryNames.TextDB11(), 1) = 0 Then
                DisableAeroSnap.Checked = True
            End If
            ' This is a test for 0 with a default of 1 on the shared TextCI00 key, so
            ' DisableSwitching stays clear until a 0 is stored.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).GetValue(RegistryNames.TextDB10(), 1) = 0 Then
                DisableSwitching.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).GetValue(RegistryNames.TextDC11(), 0) = 1 Then
                EnableVirtualization.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).GetValue(RegistryNames.TextDC10(), 0) = 1 Then
                EnableAdminApproval.Checked = True
            End If
            ' Here the default 1 equals the tested value, so EnableDetectionOf starts checked when
            ' the value is missing, unlike the two reads just above.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).GetValue(RegistryNames.TextDD11(), 1) = 1 Then
                EnableDetectionOf.Checked = True
            End If
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextX0(), True).GetValue(RegistryNames.TextDD10(), 0) = 1 Then
                LaunchFoldersInNewWindow.Checked = True
            End If
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextX0(), True).GetValue(RegistryNames.TextDE11(), 0) = 1 Then
                LastActiveWindow.Checked = True
            End If
            ' This uses the same HKCU TextAZ01\TextCR10 key as DisableLookFor. Only a stored 1
            ' checks DisableAeroShake.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAZ01(), True).CreateSubKey(RegistryNames.TextCR10()).GetValue(RegistryNames.TextDE10(), 0) = 1 Then
                DisableAeroShake.Checked = True
            End If
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextDA10(), True).GetValue(RegistryNames.TextDF11(), 1) = 0 Then
                DisableSmoothScrolling.Checked = True
            End If
            ' Two levels are created under HKCU TextBB10. The same parent also serves the
            ' advertising-ID, store filter and run-on-startup reads.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextBB10(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCR10()).GetValue(RegistryNames.TextDF10(), 0) = 1 Then
                HidePreviewPane.Checked = True
            End If
            ' CreateSubKey starts at the HKLM root, so no part of this path has to exist before
            ' the read. Only a stored 1 checks EnableUserSwitching.
            If Registry.LocalMachine.CreateSubKey(RegistryNames.TextDG11()).CreateSubKey(RegistryNames.TextDG10()).GetValue(RegistryNames.TextBZ11(), 0) = 1 Then
                EnableUserSwitching.Checked = True
            End If
            ' Every level is opened with OpenSubKey, so all six must exist. The default 1 equals
            ' the tested value, so a present key with no value checks EnableFirstSignIn.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCI00(), True).GetValue(RegistryNames.TextDH11(), 1) = 1 Then
                EnableFirstSignIn.Checked = True
            End If

            ' The stored value is divided by 60000, so it is treated as milliseconds and shown
            ' as whole minutes. For example, 1,800,000 gives 30. Math.Round rounds halves to
            ' even, so 90,000 gives 2 and 150,000 also gives 2. The missing-value default 1
            ' gives 0.
            SlideshowDuration.Value = Math.Round(Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextDI11(), True).GetValue(RegistryNames.TextDI10(), 1) / 60000, 0)

            ' This read and the next two share the TextDI11 key with the duration above. If that
            ' key is missing, OpenSubKey returns Nothing and all four slideshow reads throw.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextDI11(), True).GetValue(RegistryNames.TextDJ11(), 0) = 1 Then
                UseThosePicsWhich.Checked = True
            End If
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextDI11(), True).GetValue(RegistryNames.TextDJ10(), 0) = 1 Then
                SevenOnBattery.Checked = True
            End If
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextDI11(), True).GetValue(RegistryNames.TextDK11(), 0) = 1 Then
                EnableSlideshow.Checked = True
            End If
            ' This reaches the key that an earlier CreateSubKey call in this method built under
            ' HKLM, so normally only the value can be missing, and it then reads as 0.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).CreateSubKey(RegistryNames.TextAZ00()).GetValue(RegistryNames.TextDK10(), 0) = 1 Then
                DisableLockScreen.Checked = True
            End If
            ' In these long OpenSubKey chains, any missing link makes the whole statement
            ' throw. The box then simply keeps its designer state.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextBA10(), True).GetValue(RegistryNames.TextDL11(), 0) = 1 Then
                PreventNetworkAutoDiscovery.Checked = True
            End If
            ' Unlike the line above, this chain ends at TextCI01\TextCR10. A stored 1 checks
            ' DisableRecentSharesInNetworkPlaces.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).GetValue(RegistryNames.TextDL10(), 0) = 1 Then
                DisableRecentSharesInNetworkPlaces.Checked = True
            End If
            ' This is the same five-level HKLM path as DisableDefaultAdminAnd, but the last two
            ' levels are opened rather than created, so they must already exist.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextCE01(), True).OpenSubKey(RegistryNames.TextCE00(), True).GetValue(RegistryNames.TextDM11(), 0) = 1 Then
                HideComputerFromBrowserList.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextDM10(), True).OpenSubKey(RegistryNames.TextCH01(), True).GetValue(RegistryNames.TextDN11(), 0) = 1 Then
                RestrictAnonymousAccess.Checked = True
            End If
            ' This is a test for 0 with a default of 1, so a missing value leaves the box clear.
            ' The path goes through TextDN10 where the neighbouring reads use TextCE01.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextDN10(), True).OpenSubKey(RegistryNames.TextCE00(), True).GetValue(RegistryNames.TextDO11(), 1) = 0 Then
                EnableNetworkAdapterOnboardProcessor.Checked = True
            End If
            ' The last two levels are created, so only the four-level HKLM prefix has to exist for
            ' this read.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCR10()).GetValue(RegistryNames.TextDO10(), 0) = 1 Then
                RemoveBattery.Checked = True
            End If
            ' The path puts TextCI01 before TextP1, the reverse of the order in the reads around
            ' it. A stored 1 checks TurnOffAutomaticTermination.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextCI00(), True).GetValue(RegistryNames.TextDP11(), 0) = 1 Then
                TurnOffAutomaticTermination.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).GetValue(RegistryNames.TextDP10(), 0) = 1 Then
                TurnOffUserSwitching.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCI00(), True).GetValue(RegistryNames.TextDQ11(), 0) = 1 Then
                DisableDisplayPerformance.Checked = True
            End If
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextBA10(), True).GetValue(RegistryNames.TextDQ10(), 1) = 0 Then
                DisableInfoTips.Checked = True
            End If
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextDM10(), True).OpenSubKey(RegistryNames.TextDR11(), True).GetValue(RegistryNames.TextDR10(), 0) = 1 Then
                IncreaseForegroundPriority.Checked = True
            End If
            ' All six levels are opened. With a default of 3 and a test for 0, a missing value
            ' leaves DisablePrefetchService clear.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextDM10(), True).OpenSubKey(RegistryNames.TextDS11(), True).OpenSubKey(RegistryNames.TextDS10(), True).OpenSubKey(RegistryNames.TextDT11(), True).GetValue(RegistryNames.TextDT10(), 3) = 0 Then
                DisablePrefetchService.Checked = True
            End If
            ' This creates TextDU11 beneath five opened HKCU levels. If any of those levels is
            ' missing, the creation is skipped.
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).CreateSubKey(RegistryNames.TextDU11())
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).CreateSubKey(RegistryNames.TextDU10())

            ' The page is appended at the end of the tab collection, after RemoveTab has run.
            TabControl1.TabPages.Add(SysInfoPage)
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextDM10(), True).OpenSubKey(RegistryNames.TextDV11(), True).GetValue(RegistryNames.TextDV10(), 0) = 1 Then
                DisableFileEncryption.Checked = True
            End If
            ' A missing value gives 1 for the cursor width and 530 for the blink time.
            BlinkingCursorWidth.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextV1(), True).OpenSubKey(RegistryNames.TextDW11(), True).GetValue(RegistryNames.TextDW10(), 1)
            ' This reads the same HKCU TextV1\TextDW11 key as the cursor width. A stored number
            ' outside CursorBlinkingTime's range makes the assignment throw.
            CursorBlinkingTime.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextV1(), True).OpenSubKey(RegistryNames.TextDW11(), True).GetValue(RegistryNames.TextDX11(), 530)
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).CreateSubKey(RegistryNames.TextDX10())
            ' EnableTileLock shares this six-level HKCU path with DisableAbility, DisableShutdown
            ' and the taskbar restriction checks below. Each of them is checked only for a stored
            ' 1.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).GetValue(RegistryNames.TextDY11(), 0) = 1 Then EnableTileLock.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextDY10(), True).GetValue(RegistryNames.TextDZ11(), 0) = 1 Then DisableWinErrorReporting.Checked = True
            ' The chain goes through TextP0 and TextQ1 before opening TextDZ10. Only a stored 1
            ' checks DisableAutoLogon, and a missing value reads as 0.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextP0(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextDZ10(), True).GetValue(RegistryNames.TextDA01(), 0) = 1 Then DisableAutoLogon.Checked = True
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).CreateSubKey(RegistryNames.TextDA00())
            ' Creating TextDB01 here lets the DisableSnapIns read on the next line open it
            ' with OpenSubKey.
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).CreateSubKey(RegistryNames.TextDB01())
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextDB01(), True).GetValue(RegistryNames.TextDB00(), 0) = 1 Then DisableSnapIns.Checked = True
            ' This is a test for 0 with a default of 1 on the same five-level HKLM key as
            ' HideComputerFromBrowserList.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextCE01(), True).OpenSubKey(RegistryNames.TextCE00(), True).GetValue(RegistryNames.TextDC01(), 1) = 0 Then DisableAdminShares.Checked = True
            ' These service-style checks tick their box only when the value is exactly 4. A
            ' missing value reads as 2.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextDC00(), True).GetValue(RegistryNames.TextCY10(), 2) = 4 Then DisableSecurityCenterService.Checked = True
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextDD01(), True).GetValue(RegistryNames.TextCY10(), 2) = 4 Then DisableTabletInput.Checked = True
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextDD00(), True).GetValue(RegistryNames.TextCY10(), 2) = 4 Then DisableWinTime.Checked = True
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextDE01(), True).GetValue(RegistryNames.TextCY10(), 2) = 4 Then TurnOffSearchIndexer.Checked = True
            ' A missing value reads as 0, which leaves DisableAbility unchecked and so lets
            ' ShowSignOutCheckBox be checked at the end of the method.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).GetValue(RegistryNames.TextDE00(), 0) = 1 Then DisableAbility.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).GetValue(RegistryNames.TextDF01(), 0) = 1 Then DisableShutdown.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCY01(), True).GetValue(RegistryNames.TextDF00(), 0) = 1 Then DisableWallpaperChange.Checked = True
            ' With a default of 1 and a test for 0 on HKLM, DisableUserAccountControl stays clear
            ' unless a 0 is actually stored.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCI00(), True).GetValue(RegistryNames.TextDG01(), 1) = 0 Then DisableUserAccountControl.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).GetValue(RegistryNames.TextDG00(), 0) = 1 Then DontShowLowDiskWarning.Checked = True
            ' The default 1 equals the tested value, so UseAutoPlayForAll starts checked when no
            ' value exists under TextDH01.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextDH01(), True).GetValue(RegistryNames.TextDH00(), 1) = 1 Then UseAutoPlayForAll.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).GetValue(RegistryNames.TextDI01(), 0) = 1 Then DisableAccessToTaskbarConCheck.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).GetValue(RegistryNames.TextDI00(), 0) = 1 Then RestrictAccessToTaskbarAndStartCheck.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).GetValue(RegistryNames.TextDJ01(), 0) = 1 Then DisableFolderOptionsMenuCheck.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).GetValue(RegistryNames.TextDJ00(), 0) = 1 Then DisableExplorerContextMenuCheck.Checked = True
            ' This read and the next use the HKCU TextV1\TextDW11 key that also feeds the cursor
            ' controls and the first and third bars further down.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextV1(), True).OpenSubKey(RegistryNames.TextDW11(), True).GetValue(RegistryNames.TextDK01(), 0) = 1 Then EnableAutoColorizationCheck.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextV1(), True).OpenSubKey(RegistryNames.TextDW11(), True).GetValue(RegistryNames.TextDK00(), 0) = 1 Then ShowWindowsVersionCheck.Checked = True
            ' 0 shows TextDL00, 4 shows TextDM01 and 2 shows TextDM00. Any other value leaves
            ' the combo text unchanged, and a missing value counts as 0. Each branch reads the
            ' registry again.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).GetValue(RegistryNames.TextDL01(), 0) = 0 Then
                ThirdComboBox.Text = RegistryNames.TextDL00()
            ElseIf Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).GetValue(RegistryNames.TextDL01(), 0) = 4 Then
                ThirdComboBox.Text = RegistryNames.TextDM01()
            ElseIf Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).GetValue(RegistryNames.TextDL01(), 0) = 2 Then
                ThirdComboBox.Text = RegistryNames.TextDM00()
            End If
            ' 2 shows TextDN00, 0 shows TextDO01 and 1 shows TextDO00. Any other value leaves
            ' the text as it was, and a missing value counts as 0.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextBA10(), True).GetValue(RegistryNames.TextDN01(), 0) = 2 Then
                SecondComboBox.Text = RegistryNames.TextDN00()
            ElseIf Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextBA10(), True).GetValue(RegistryNames.TextDN01(), 0) = 0 Then
                SecondComboBox.Text = RegistryNames.TextDO01()
            ElseIf Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextBA10(), True).GetValue(RegistryNames.TextDN01(), 0) = 1 Then
                SecondComboBox.Text = RegistryNames.TextDO00()
            End If
            ' The default 1 equals the tested value, so HideInactiveIcons starts checked when the
            ' value is missing.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).GetValue(RegistryNames.TextDP01(), 1) = 1 Then HideInactiveIcons.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextBA10(), True).GetValue(RegistryNames.TextDP00(), 0) = 1 Then UseSmallTaskbarIcons.Checked = True
            ' With a default of 1 and a test for 0 on the HKLM TextCI00 key,
            ' DisableUpdatingGroupCheck stays clear until a 0 is stored.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCI00(), True).GetValue(RegistryNames.TextDQ01(), 1) = 0 Then DisableUpdatingGroupCheck.Checked = True
            ' HKCU TextAM00\TextCX00 is opened and TextCR10 is created beneath it. Only a stored 1
            ' checks RemoveActionCenterCheck.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextAM00(), True).OpenSubKey(RegistryNames.TextCX00(), True).CreateSubKey(RegistryNames.TextCR10()).GetValue(RegistryNames.TextDQ00(), 0) = 1 Then RemoveActionCenterCheck.Checked = True
            ' A missing value reads as TextZ0, which is also the value tested, so a missing
            ' value selects TextDS01.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextDM10(), True).OpenSubKey(RegistryNames.TextDR01(), True).GetValue(RegistryNames.TextDR00(), RegistryNames.TextZ0()) = RegistryNames.TextZ0() Then ComboBox1.SelectedItem = RegistryNames.TextDS01() Else ComboBox1.SelectedItem = RegistryNames.TextDS00()
            ' This chain passes through TextD1 twice, once at the top and again below TextDT00.
            ' Every level before TextDU00 must already exist.
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextDT01(), True).OpenSubKey(RegistryNames.TextDT00(), True).OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextDU01(), True).CreateSubKey(RegistryNames.TextDU00())
            ' This starts from TextCY00 rather than TextD1 and creates TextDV01 beneath TextDU00.
            ' The next line then creates TextDU01 beneath that.
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextDT01(), True).OpenSubKey(RegistryNames.TextDT00(), True).OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextDU01(), True).OpenSubKey(RegistryNames.TextDU00(), True).CreateSubKey(RegistryNames.TextDV01())
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextDT01(), True).OpenSubKey(RegistryNames.TextDT00(), True).OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextDU01(), True).OpenSubKey(RegistryNames.TextDU00(), True).OpenSubKey(RegistryNames.TextDV01(), True).CreateSubKey(RegistryNames.TextDU01())
            ' Every key in this chain goes through CreateSubKey, so the read only needs the
            ' parent keys. A missing value reads as TextAG01.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextDT01(), True).OpenSubKey(RegistryNames.TextDT00(), True).OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).CreateSubKey(RegistryNames.TextDU01()).CreateSubKey(RegistryNames.TextDU00()).CreateSubKey(RegistryNames.TextDV01()).CreateSubKey(RegistryNames.TextDU01()).GetValue(RegistryNames.TextDV00(), RegistryNames.TextAG01()) = RegistryNames.TextDW01() Then DisableAutomaticFolderViewCheck.Checked = True
            ' Creating TextDW00 here lets the next line read it through OpenSubKey.
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).CreateSubKey(RegistryNames.TextDW00())
            ' The value read is the one named TextG0 under the TextDW00 key created just above.
            ' Only a stored 1 checks AlwaysUnloadDllsCheck.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextDW00(), True).GetValue(RegistryNames.TextG0(), 0) = 1 Then AlwaysUnloadDllsCheck.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextV1(), True).OpenSubKey(RegistryNames.TextDW11(), True).GetValue(RegistryNames.TextDX01(), 0) = 1 Then AutoEndNonResponCheck.Checked = True
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextP0(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextDX00(), True).GetValue(RegistryNames.TextDY01(), 0) = 1 Then RestartShellAutoCheck.Checked = True
            ' The labels below copy the bars only after all three assignments. A bar whose
            ' assignment threw still shows its designer value, and its label matches that
            ' value.
            FirstBar.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextV1(), True).OpenSubKey(RegistryNames.TextDW11(), True).GetValue(RegistryNames.TextDY00(), RegistryNames.TextDZ01())
            ' SecondBar reads from HKLM with its own string default, TextEA10, which is converted
            ' to a number when assigned to Value. FirstBar and ThirdBar read the per-user TextDW11
            ' key instead.
            SecondBar.Value = Registry.LocalMachine.OpenSubKey(RegistryNames.TextCI00(), True).OpenSubKey(RegistryNames.TextDZ00(), True).OpenSubKey(RegistryNames.TextDM10(), True).GetValue(RegistryNames.TextEA11(), RegistryNames.TextEA10())
            ThirdBar.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextV1(), True).OpenSubKey(RegistryNames.TextDW11(), True).GetValue(RegistryNames.TextEB11(), RegistryNames.TextEB10())
            First.Text = FirstBar.Value
            Second.Text = SecondBar.Value
            Third.Text = ThirdBar.Value
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).CreateSubKey(RegistryNames.TextEC11())
            ' Creating TextEC10 here lets the network and volume icon checks below open it
            ' through OpenSubKey.
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).CreateSubKey(RegistryNames.TextEC10())
            ' The second half reads the same HKLM value, TextQ0 under the same path, that decides
            ' ConvertToTilesCheckBox's Enabled state near the top. Both reads fall back to TextR1,
            ' so a missing value shows that text on its side of TextED10.
            OsLabel.Text = Registry.LocalMachine.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextP0(), True).OpenSubKey(RegistryNames.TextQ1(), True).GetValue(RegistryNames.TextED11(), RegistryNames.TextR1()) & RegistryNames.TextED10() & Registry.LocalMachine.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextP0(), True).OpenSubKey(RegistryNames.TextQ1(), True).GetValue(RegistryNames.TextQ0(), RegistryNames.TextR1())
            ' This is the only key opened without write access, so it does not need the rights
            ' that the writable opens above require.
            ProcessorLabel.Text = Registry.LocalMachine.OpenSubKey(RegistryNames.TextEE11()).GetValue(RegistryNames.TextEE10())
            ' This reports the bitness of the operating system, not of this process. A 32-bit
            ' build running on a 64-bit system still takes the first branch.
            If Environment.Is64BitOperatingSystem Then SystemTypeLabel.Text = RegistryNames.TextEF11() Else SystemTypeLabel.Text = RegistryNames.TextEF10()
            ' TotalPhysicalMemory is in bytes. Dividing by 1,048,576 gives the first number.
            ' Dividing by 1,048,576,000 gives the second, which is 1024 × 1024 × 1000. For
            ' example, 8,589,934,592 bytes shows 8192 and 8, and 17,179,869,184 bytes shows
            ' 16384 and 16.
            RamLabel.Text = Math.Round(My.Computer.Info.TotalPhysicalMemory / 1048576, 0) & RegistryNames.TextEG11() & Math.Round(My.Computer.Info.TotalPhysicalMemory / 1048576000, 0) & RegistryNames.TextEG10()
            ' Environment.UserName is the name of the account running this process and does not
            ' come from the registry, so it is set even when every read above fails.
            UsernameLabel.Text = Environment.UserName
            ' The string default TextAG01 is compared with the integer 1 through late binding.
            ' A missing value checks the box only if that string converts to 1.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).GetValue(RegistryNames.TextEH11(), RegistryNames.TextAG01()) = 1 Then FirstOptionCheckBox.Checked = True
            ' This uses the same key and string default as the line above. A missing value checks
            ' SecondaryOptionCheckBox only if TextAG01 converts to 1.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).GetValue(RegistryNames.TextEH10(), RegistryNames.TextAG01()) = 1 Then SecondaryOptionCheckBox.Checked = True
            ' Here the test is for 0, so a missing value checks PrimaryOptionCheckBox only if
            ' TextAG01 converts to 0.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).GetValue(RegistryNames.TextEI11(), RegistryNames.TextAG01()) = 0 Then PrimaryOptionCheckBox.Checked = True
            ' The key is opened, not created, so these two text reads need the TextCI00 leaf that
            ' the lines above create. A missing value leaves the text as TextG0.
            InputTextBox.Text = Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCI00(), True).GetValue(RegistryNames.TextEI10(), RegistryNames.TextG0())
            ' Setting the Text property of a RichTextBox shows the value as plain text, so any
            ' markup stored in it appears literally.
            NotesRichTextBox.Text = Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCI00(), True).GetValue(RegistryNames.TextEJ11(), RegistryNames.TextG0())
            ' This follows the same TextCY00 path as the lines above but under HKCU. A stored 1
            ' checks DisableRegistryEditing, and a missing value reads as 0.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).GetValue(RegistryNames.TextEJ10(), 0) = 1 Then DisableRegistryEditing.Checked = True
            ' Unlike the line above, the default is the string TextAG01, so a missing value checks
            ' DisableTaskManager only if that string converts to 1.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).GetValue(RegistryNames.TextEK11(), RegistryNames.TextAG01()) = 1 Then DisableTaskManager.Checked = True
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCR10()).GetValue(RegistryNames.TextEK10(), RegistryNames.TextAG01()) = 1 Then DisableControlPanel.Checked = True
            ' This path puts TextCI01 before TextP1 and creates TextCI00 after TextCX00, unlike
            ' the chains around it.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).CreateSubKey(RegistryNames.TextCI00()).GetValue(RegistryNames.TextEL11(), RegistryNames.TextAG01()) = 1 Then DisableCommandPrompt.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).CreateSubKey(RegistryNames.TextCR10()).GetValue(RegistryNames.TextEL10(), RegistryNames.TextAG01()) = 1 Then DisableWinKeyShortcuts.Checked = True
            ' The stored value is compared with the string TextZ0. A missing value reads as
            ' TextAG01 and checks DisableSystemRestore only if those two constants compare equal.
            If Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextP0(), True).CreateSubKey(RegistryNames.TextEM11()).GetValue(RegistryNames.TextEM10(), RegistryNames.TextAG01()) = RegistryNames.TextZ0() Then DisableSystemRestore.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCR10()).GetValue(RegistryNames.TextEN11(), 0) = 1 Then NotifyArea.Checked = True
            ' The first key is opened read-only, but its children are still opened with write
            ' access, which is requested separately for each key.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1()).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCR10()).GetValue(RegistryNames.TextEN10(), 0) = 1 Then ClockForever.Checked = True
            ' This reads the TextEC10 key created a few lines above, so only the value can be
            ' missing. A missing value reads as TextZ0 and checks NetworkIcon only if it equals
            ' TextAG01.
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextEC10(), True).GetValue(RegistryNames.TextCB00(), RegistryNames.TextZ0()) = RegistryNames.TextAG01() Then NetworkIcon.Checked = True
            If Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextEC10(), True).GetValue(RegistryNames.TextEO11(), RegistryNames.TextZ0()) = RegistryNames.TextAG01() Then VolumeIcon.Checked = True
            ' DelayTrackBar falls back to the string TextEP11, which is converted to a number on
            ' assignment. A stored value outside the bar's range makes the assignment throw.
            DelayTrackBar.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextBA10(), True).GetValue(RegistryNames.TextEO10(), RegistryNames.TextEP11())
            ' Val.Text copies the bar rather than the registry, so it shows the designer value
            ' when the read above fails.
            Val.Text = DelayTrackBar.Value
            ' MinThumbnailBar and MaxThumbnailBar share the default TextEQ10, and the four margin
            ' bars share TextES11. With nothing stored, each group therefore starts at the same
            ' number.
            MinThumbnailBar.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextEP10(), True).GetValue(RegistryNames.TextEQ11(), RegistryNames.TextEQ10())
            MaxThumbnailBar.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextEP10(), True).GetValue(RegistryNames.TextER11(), RegistryNames.TextEQ10())
            TopMarginBar.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextEP10(), True).GetValue(RegistryNames.TextER10(), RegistryNames.TextES11())
            BottomMarginTrackBar.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextEP10(), True).GetValue(RegistryNames.TextES10(), RegistryNames.TextES11())
            LeftMarginTrackBar.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextEP10(), True).GetValue(RegistryNames.TextET11(), RegistryNames.TextES11())
            RightMarginTrackBar.Value = Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextEP10(), True).GetValue(RegistryNames.TextET10(), RegistryNames.TextES11())
            ' Each label copies its own bar's current Value, so every pair stays in step even when
            ' a read above was skipped.
            Slide1.Text = MinThumbnailBar.Value
            Slide11.Text = MaxThumbnailBar.Value
            Slide2.Text = TopMarginBar.Value
            Slide3.Text = BottomMarginTrackBar.Value
            Slide4.Text = LeftMarginTrackBar.Value
            Slide5.Text = RightMarginTrackBar.Value
            ' This must follow the EnableSlideshow read. The three dependent controls are
            ' enabled exactly when that box is checked.
            If EnableSlideshow.Checked Then
                SevenOnBattery.Enabled = True
                UseThosePicsWhich.Enabled = True
                SlideshowDuration.Enabled = True
            Else
                ' The Else branch disables the controls outright. On the closing pass, an
                ' unchecked EnableSlideshow therefore turns them off again even if they were
                ' enabled before.
                SevenOnBattery.Enabled = False
                UseThosePicsWhich.Enabled = False
                SlideshowDuration.Enabled = False
            End If
            ' Both derived boxes must come after the values they depend on.
            ' ShowSignOutCheckBox follows an unchecked DisableAbility, and HideAllCheckBox
            ' follows a checked DisableShutdown. Neither is ever unchecked here.
            If Not DisableAbility.Checked Then
                ShowSignOutCheckBox.Checked = True
            End If
            If DisableShutdown.Checked Then
                HideAllCheckBox.Checked = True
            End If

        End If
    End Sub
End Class
