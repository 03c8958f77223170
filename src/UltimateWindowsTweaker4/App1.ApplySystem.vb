Imports Microsoft.Win32

Partial Public Class App1
    Inherits Form

#Region "Taskbar"
    ''' <summary>
    ''' Writes the Taskbar choices on every call: the notification area, clock and icon boxes, the
    ''' button grouping and the thumbnail sizes, margins and hover delay. Each key and value is the
    ''' one OnFormLoad reads for the same control.
    ''' </summary>
    Public Sub TabTaskbar()
        ' A missing key or a denied LocalMachine write skips only that statement.
        On Error Resume Next
        If NotifyArea.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCR10()).SetValue(RegistryNames.TextEN11(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCR10()).SetValue(RegistryNames.TextEN11(), 0, RegistryValueKind.DWord)
        End If
        If ClockForever.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCR10()).SetValue(RegistryNames.TextEN10(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCR10()).SetValue(RegistryNames.TextEN10(), 0, RegistryValueKind.DWord)
        End If
        ' The load code compares these two as text: TextAG01 reads as checked, and TextZ0 is what
        ' a missing value reads as, so unchecked writes TextZ0.
        If NetworkIcon.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextEC10(), True).SetValue(RegistryNames.TextCB00(), RegistryNames.TextAG01())
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextEC10(), True).SetValue(RegistryNames.TextCB00(), RegistryNames.TextZ0())
        End If
        If VolumeIcon.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextEC10(), True).SetValue(RegistryNames.TextEO11(), RegistryNames.TextAG01())
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextEC10(), True).SetValue(RegistryNames.TextEO11(), RegistryNames.TextZ0())
        End If
        If RemoveActionCenterCheck.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextAM00(), True).OpenSubKey(RegistryNames.TextCX00(), True).CreateSubKey(RegistryNames.TextCR10()).SetValue(RegistryNames.TextDQ00(), 1, RegistryValueKind.DWord)
        Else
            ' Policy value: unchecking removes it, as the policy writes in TabPrivacy do.
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextAM00(), True).OpenSubKey(RegistryNames.TextCX00(), True).CreateSubKey(RegistryNames.TextCR10()).DeleteValue(RegistryNames.TextDQ00(), False)
        End If
        If RemoveBattery.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCR10()).SetValue(RegistryNames.TextDO10(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCR10()).SetValue(RegistryNames.TextDO10(), 0, RegistryValueKind.DWord)
        End If
        If ShowSecondsInClock.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextX0(), True).SetValue(RegistryNames.TextY1(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextX0(), True).SetValue(RegistryNames.TextY1(), 0, RegistryValueKind.DWord)
        End If
        ' The three texts map to 2, 0 and 1, the reverse of the load code. Any other text writes
        ' nothing and keeps the old value.
        If SecondComboBox.Text = RegistryNames.TextDN00() Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextBA10(), True).SetValue(RegistryNames.TextDN01(), 2, RegistryValueKind.DWord)
        ElseIf SecondComboBox.Text = RegistryNames.TextDO01() Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextBA10(), True).SetValue(RegistryNames.TextDN01(), 0, RegistryValueKind.DWord)
        ElseIf SecondComboBox.Text = RegistryNames.TextDO00() Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextBA10(), True).SetValue(RegistryNames.TextDN01(), 1, RegistryValueKind.DWord)
        End If
        ' The slider positions are written as they are, with no scaling.
        Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextBA10(), True).SetValue(RegistryNames.TextEO10(), DelayTrackBar.Value, RegistryValueKind.DWord)
        Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextEP10(), True).SetValue(RegistryNames.TextEQ11(), MinThumbnailBar.Value, RegistryValueKind.DWord)
        Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextEP10(), True).SetValue(RegistryNames.TextER11(), MaxThumbnailBar.Value, RegistryValueKind.DWord)
        Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextEP10(), True).SetValue(RegistryNames.TextER10(), TopMarginBar.Value, RegistryValueKind.DWord)
        Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextEP10(), True).SetValue(RegistryNames.TextES10(), BottomMarginTrackBar.Value, RegistryValueKind.DWord)
        Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextEP10(), True).SetValue(RegistryNames.TextET11(), LeftMarginTrackBar.Value, RegistryValueKind.DWord)
        Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCR10(), True).OpenSubKey(RegistryNames.TextEP10(), True).SetValue(RegistryNames.TextET10(), RightMarginTrackBar.Value, RegistryValueKind.DWord)
    End Sub
#End Region

#Region "User Accounts"
    ''' <summary>
    ''' Writes the User Accounts choices: the logon and elevation options, the logon message and
    ''' the system failure action. Almost all of them are under LocalMachine, so without
    ''' administrator rights they are skipped.
    ''' </summary>
    Public Sub TabUserAccounts()
        On Error Resume Next
        If FirstOptionCheckBox.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextEH11(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextEH11(), 0, RegistryValueKind.DWord)
        End If
        If SecondaryOptionCheckBox.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextEH10(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextEH10(), 0, RegistryValueKind.DWord)
        End If
        ' Inverted: checked writes 0, unchecked writes 1.
        If PrimaryOptionCheckBox.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextEI11(), 0, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextEI11(), 1, RegistryValueKind.DWord)
        End If
        ' Inverted: checked writes 0, unchecked writes 1.
        If DisableUpdatingGroupCheck.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCI00(), True).SetValue(RegistryNames.TextDQ01(), 0, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCI00(), True).SetValue(RegistryNames.TextDQ01(), 1, RegistryValueKind.DWord)
        End If
        ' Inverted: checked writes 0, unchecked writes 1.
        If DisableSwitching.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextDB10(), 0, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextDB10(), 1, RegistryValueKind.DWord)
        End If
        If EnableVirtualization.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextDC11(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextDC11(), 0, RegistryValueKind.DWord)
        End If
        If EnableAdminApproval.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextDC10(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextDC10(), 0, RegistryValueKind.DWord)
        End If
        If EnableDetectionOf.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextDD11(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextDD11(), 0, RegistryValueKind.DWord)
        End If
        If EnableVerbose.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextCZ01(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCB01(), True).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextCZ01(), 0, RegistryValueKind.DWord)
        End If
        ' Inverted: checked writes 0, unchecked writes 1.
        If DisableCad.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextBO11(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextCJ01(), 0, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextBO11(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextCJ01(), 1, RegistryValueKind.DWord)
        End If
        ' The logon message is written on every call as text, an empty box included.
        Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCI00(), True).SetValue(RegistryNames.TextEI10(), InputTextBox.Text, RegistryValueKind.String)
        Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCI00(), True).SetValue(RegistryNames.TextEJ11(), NotesRichTextBox.Text, RegistryValueKind.String)
        ' The load code selects TextDS01 when the value is TextZ0 and TextDS00 otherwise, so
        ' TextDS00 writes TextAG01, the load code's other value. No selection writes nothing.
        If ComboBox1.SelectedItem = RegistryNames.TextDS01() Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextDM10(), True).OpenSubKey(RegistryNames.TextDR01(), True).SetValue(RegistryNames.TextDR00(), RegistryNames.TextZ0())
        ElseIf ComboBox1.SelectedItem = RegistryNames.TextDS00() Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextDM10(), True).OpenSubKey(RegistryNames.TextDR01(), True).SetValue(RegistryNames.TextDR00(), RegistryNames.TextAG01())
        End If
    End Sub
#End Region

#Region "Performance"
    ''' <summary>
    ''' Writes the Performance choices: the shell and Explorer options, the start type of the
    ''' listed services and the three timeout sliders.
    ''' </summary>
    Public Sub TabPerformance()
        On Error Resume Next
        If AutoEndNonResponCheck.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextV1(), True).OpenSubKey(RegistryNames.TextDW11(), True).SetValue(RegistryNames.TextDX01(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextV1(), True).OpenSubKey(RegistryNames.TextDW11(), True).SetValue(RegistryNames.TextDX01(), 0, RegistryValueKind.DWord)
        End If
        If RestartShellAutoCheck.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextP0(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextDX00(), True).SetValue(RegistryNames.TextDY01(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextP0(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextDX00(), True).SetValue(RegistryNames.TextDY01(), 0, RegistryValueKind.DWord)
        End If
        ' Checked writes the text TextDW01 that the load code looks for. Unchecking removes the
        ' value, which the load code reads as unchecked.
        If DisableAutomaticFolderViewCheck.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextDT01(), True).OpenSubKey(RegistryNames.TextDT00(), True).OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).CreateSubKey(RegistryNames.TextDU01()).CreateSubKey(RegistryNames.TextDU00()).CreateSubKey(RegistryNames.TextDV01()).CreateSubKey(RegistryNames.TextDU01()).SetValue(RegistryNames.TextDV00(), RegistryNames.TextDW01())
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextDT01(), True).OpenSubKey(RegistryNames.TextDT00(), True).OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).CreateSubKey(RegistryNames.TextDU01()).CreateSubKey(RegistryNames.TextDU00()).CreateSubKey(RegistryNames.TextDV01()).CreateSubKey(RegistryNames.TextDU01()).DeleteValue(RegistryNames.TextDV00(), False)
        End If
        ' The service boxes write 4 when checked and 2 when unchecked, 2 being what the load code
        ' reads a missing value as.
        If TurnOffSearchIndexer.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextDE01(), True).SetValue(RegistryNames.TextCY10(), 4, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextDE01(), True).SetValue(RegistryNames.TextCY10(), 2, RegistryValueKind.DWord)
        End If
        If DisableTabletInput.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextDD01(), True).SetValue(RegistryNames.TextCY10(), 4, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextDD01(), True).SetValue(RegistryNames.TextCY10(), 2, RegistryValueKind.DWord)
        End If
        If DisableWinTime.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextDD00(), True).SetValue(RegistryNames.TextCY10(), 4, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextDD00(), True).SetValue(RegistryNames.TextCY10(), 2, RegistryValueKind.DWord)
        End If
        If DisableSecurityCenterService.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextDC00(), True).SetValue(RegistryNames.TextCY10(), 4, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextDC00(), True).SetValue(RegistryNames.TextCY10(), 2, RegistryValueKind.DWord)
        End If
        If DisableSuperFetch.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCZ10(), True).SetValue(RegistryNames.TextCY10(), 4, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCZ10(), True).SetValue(RegistryNames.TextCY10(), 2, RegistryValueKind.DWord)
        End If
        If DisablePrinterSpool.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCZ11(), True).SetValue(RegistryNames.TextCY10(), 4, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCZ11(), True).SetValue(RegistryNames.TextCY10(), 2, RegistryValueKind.DWord)
        End If
        ' Checked writes 0. Unchecked writes 3, what the load code reads a missing value as.
        If DisablePrefetchService.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextDM10(), True).OpenSubKey(RegistryNames.TextDS11(), True).OpenSubKey(RegistryNames.TextDS10(), True).OpenSubKey(RegistryNames.TextDT11(), True).SetValue(RegistryNames.TextDT10(), 0, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextDM10(), True).OpenSubKey(RegistryNames.TextDS11(), True).OpenSubKey(RegistryNames.TextDS10(), True).OpenSubKey(RegistryNames.TextDT11(), True).SetValue(RegistryNames.TextDT10(), 3, RegistryValueKind.DWord)
        End If
        If IncreaseForegroundPriority.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextDM10(), True).OpenSubKey(RegistryNames.TextDR11(), True).SetValue(RegistryNames.TextDR10(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextDM10(), True).OpenSubKey(RegistryNames.TextDR11(), True).SetValue(RegistryNames.TextDR10(), 0, RegistryValueKind.DWord)
        End If
        ' Inverted: checked writes 0, unchecked writes 1.
        If DisableSmoothScrolling.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextDA10(), True).SetValue(RegistryNames.TextDF11(), 0, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextDA10(), True).SetValue(RegistryNames.TextDF11(), 1, RegistryValueKind.DWord)
        End If
        ' The three timeouts are written on every call as the slider positions, unscaled.
        Registry.CurrentUser.OpenSubKey(RegistryNames.TextV1(), True).OpenSubKey(RegistryNames.TextDW11(), True).SetValue(RegistryNames.TextDY00(), FirstBar.Value, RegistryValueKind.DWord)
        Registry.LocalMachine.OpenSubKey(RegistryNames.TextCI00(), True).OpenSubKey(RegistryNames.TextDZ00(), True).OpenSubKey(RegistryNames.TextDM10(), True).SetValue(RegistryNames.TextEA11(), SecondBar.Value, RegistryValueKind.DWord)
        Registry.CurrentUser.OpenSubKey(RegistryNames.TextV1(), True).OpenSubKey(RegistryNames.TextDW11(), True).SetValue(RegistryNames.TextEB11(), ThirdBar.Value, RegistryValueKind.DWord)
    End Sub
#End Region

#Region "Security"
    ''' <summary>
    ''' Writes the Security choices. Most are restriction policies under CurrentUser or
    ''' LocalMachine; the LocalMachine ones are skipped without administrator rights.
    ''' </summary>
    Public Sub TabSecurity()
        On Error Resume Next
        If DisableRegistryEditing.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextEJ10(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextEJ10(), 0, RegistryValueKind.DWord)
        End If
        If DisableTaskManager.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextEK11(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextEK11(), 0, RegistryValueKind.DWord)
        End If
        ' This one is under LocalMachine, unlike the two above.
        If DisableControlPanel.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCR10()).SetValue(RegistryNames.TextEK10(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).CreateSubKey(RegistryNames.TextCI01()).CreateSubKey(RegistryNames.TextCR10()).SetValue(RegistryNames.TextEK10(), 0, RegistryValueKind.DWord)
        End If
        ' Policy value: unchecking removes it, as the policy writes in TabPrivacy do. The same
        ' applies to snap-ins, system restore, Windows Defender and OneDrive below.
        If DisableCommandPrompt.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).CreateSubKey(RegistryNames.TextCI00()).SetValue(RegistryNames.TextEL11(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).CreateSubKey(RegistryNames.TextCI00()).DeleteValue(RegistryNames.TextEL11(), False)
        End If
        If DisableWinKeyShortcuts.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).CreateSubKey(RegistryNames.TextCR10()).SetValue(RegistryNames.TextEL10(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).CreateSubKey(RegistryNames.TextCR10()).SetValue(RegistryNames.TextEL10(), 0, RegistryValueKind.DWord)
        End If
        ' The load code compares this value with the text TextZ0, so checked writes that text.
        If DisableSystemRestore.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextP0(), True).CreateSubKey(RegistryNames.TextEM11()).SetValue(RegistryNames.TextEM10(), RegistryNames.TextZ0())
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextP0(), True).CreateSubKey(RegistryNames.TextEM11()).DeleteValue(RegistryNames.TextEM10(), False)
        End If
        ' Inverted: checked writes 0, unchecked writes 1.
        If DisableUserAccountControl.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCI00(), True).SetValue(RegistryNames.TextDG01(), 0, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCI00(), True).SetValue(RegistryNames.TextDG01(), 1, RegistryValueKind.DWord)
        End If
        If DisableAbility.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).SetValue(RegistryNames.TextDE00(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).SetValue(RegistryNames.TextDE00(), 0, RegistryValueKind.DWord)
        End If
        If DisableShutdown.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).SetValue(RegistryNames.TextDF01(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).SetValue(RegistryNames.TextDF01(), 0, RegistryValueKind.DWord)
        End If
        If DisableAutoLogon.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextP0(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextDZ10(), True).SetValue(RegistryNames.TextDA01(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextP0(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextDZ10(), True).SetValue(RegistryNames.TextDA01(), 0, RegistryValueKind.DWord)
        End If
        If DisableSnapIns.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextDB01(), True).SetValue(RegistryNames.TextDB00(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextDB01(), True).DeleteValue(RegistryNames.TextDB00(), False)
        End If
        ' Inverted: checked writes 0, unchecked writes 1.
        If DisableAdminShares.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextCE01(), True).OpenSubKey(RegistryNames.TextCE00(), True).SetValue(RegistryNames.TextDC01(), 0, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextCD00(), True).OpenSubKey(RegistryNames.TextCE01(), True).OpenSubKey(RegistryNames.TextCE00(), True).SetValue(RegistryNames.TextDC01(), 1, RegistryValueKind.DWord)
        End If
        If DisableFileEncryption.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextDM10(), True).OpenSubKey(RegistryNames.TextDV11(), True).SetValue(RegistryNames.TextDV10(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCC00(), True).OpenSubKey(RegistryNames.TextCD01(), True).OpenSubKey(RegistryNames.TextDM10(), True).OpenSubKey(RegistryNames.TextDV11(), True).SetValue(RegistryNames.TextDV10(), 0, RegistryValueKind.DWord)
        End If
        If DisableFolderOptionsMenuCheck.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).SetValue(RegistryNames.TextDJ01(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).SetValue(RegistryNames.TextDJ01(), 0, RegistryValueKind.DWord)
        End If
        If DisableExplorerContextMenuCheck.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).SetValue(RegistryNames.TextDJ00(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).SetValue(RegistryNames.TextDJ00(), 0, RegistryValueKind.DWord)
        End If
        If DisableAccessToTaskbarConCheck.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).SetValue(RegistryNames.TextDI01(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).SetValue(RegistryNames.TextDI01(), 0, RegistryValueKind.DWord)
        End If
        If RestrictAccessToTaskbarAndStartCheck.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).SetValue(RegistryNames.TextDI00(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).SetValue(RegistryNames.TextDI00(), 0, RegistryValueKind.DWord)
        End If
        If DisableWallpaperChange.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCY01(), True).SetValue(RegistryNames.TextDF00(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCY01(), True).SetValue(RegistryNames.TextDF00(), 0, RegistryValueKind.DWord)
        End If
        If TurnOffUserSwitching.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).SetValue(RegistryNames.TextDP10(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCR10(), True).SetValue(RegistryNames.TextDP10(), 0, RegistryValueKind.DWord)
        End If
        If DisableDisplayPerformance.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCI00(), True).SetValue(RegistryNames.TextDQ11(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY00(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextQ1(), True).OpenSubKey(RegistryNames.TextCI01(), True).OpenSubKey(RegistryNames.TextCI00(), True).SetValue(RegistryNames.TextDQ11(), 0, RegistryValueKind.DWord)
        End If
        If DisableWinErrorReporting.Checked Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextDY10(), True).SetValue(RegistryNames.TextDZ11(), 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.TextD1(), True).OpenSubKey(RegistryNames.TextP1(), True).OpenSubKey(RegistryNames.TextCX00(), True).OpenSubKey(RegistryNames.TextDY10(), True).SetValue(RegistryNames.TextDZ11(), 0, RegistryValueKind.DWord)
        End If
        If DisableWindowsDefender.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextAM00(), True).CreateSubKey(RegistryNames.TextBT10()).SetValue(RegistryNames.TextBU11(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextAM00(), True).CreateSubKey(RegistryNames.TextBT10()).DeleteValue(RegistryNames.TextBU11(), False)
        End If
        If DisableOneDrive.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextBL11(), True).CreateSubKey(RegistryNames.TextBU10()).SetValue(RegistryNames.TextBV11(), 1, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextBL11(), True).CreateSubKey(RegistryNames.TextBU10()).DeleteValue(RegistryNames.TextBV11(), False)
        End If
        ' Service start type: 4 when checked, 2 (the load code's missing-value reading) when not.
        If DisableWinUpdate.Checked Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY11(), True).SetValue(RegistryNames.TextCY10(), 4, RegistryValueKind.DWord)
        Else
            Registry.LocalMachine.OpenSubKey(RegistryNames.TextCY11(), True).SetValue(RegistryNames.TextCY10(), 2, RegistryValueKind.DWord)
        End If
    End Sub
#End Region

End Class
