' Restores the form's settings from a saved text file and keeps paired controls in step. Each
' Import method hands ImportFun a run of RegistryNames values, each paired with one control. Some
' of them then scan the lines of the file chosen in _openFileDialog for a marker and copy the text
' after '=' into track bars, numeric boxes or text boxes. Others search the whole file text to
' pick a combo box item or tick a control. Every Import method reads _openFileDialog.FileName, so
' a file must already be chosen there before any of them runs; the remaining handlers copy values
' between track bars and numeric boxes, show other forms, run shell commands, write a picked color
' or folder to the current user's registry, or fill TabControl1.
Imports Microsoft.Win32
Imports System.IO
Imports System.ComponentModel

Partial Public Class App1
    Inherits Form

    ''' <summary>
    ''' After the ImportFun pairs, three values read from the file go straight into the first,
    ''' second and third bars. SyncKillAppsTimeoutBarFromNumeric,
    ''' SyncEndServicesTimeoutBarFromNumeric and SyncHungAppTimeoutBarFromNumeric also write to
    ''' these bars, from their numeric boxes.
    ''' </summary>
    Private Sub ImportPerformance()
        ImportFun(RegistryNames.Jw(), GetAutoEndNonResponCheck())
        ImportFun(RegistryNames.Jx(), GetDisableWinTime())
        ImportFun(RegistryNames.Jy(), GetRestartShellAutoCheck())
        ImportFun(RegistryNames.Jz(), GetDisableTabletInput())
        ImportFun(RegistryNames.jaa(), GetAlwaysUnloadDllsCheck())
        ImportFun(RegistryNames.jba(), GetDisableSecurityCenterService())
        ImportFun(RegistryNames.jca(), GetDisableAutomaticFolderViewCheck())
        ImportFun(RegistryNames.jda(), GetDisablePrefetchService())
        ImportFun(RegistryNames.jea(), GetTurnOffSearchIndexer())
        ImportFun(RegistryNames.jfa(), DisableSuperFetch)
        ImportFun(RegistryNames.jga(), GetIncreaseForegroundPriority())
        ImportFun(RegistryNames.jha(), DisablePrinterSpool)
        ImportFun(RegistryNames.jia(), GetDisableSmoothScrolling())

        ' The whole file is read again here, one array entry per line, from the path left in
        ' _openFileDialog. If that file is missing or unreadable, File.ReadAllLines throws and the
        ' bars are not changed.
        Dim ComputerMSLicensingImport = File.ReadAllLines(_openFileDialog.FileName)
        ' All three values start as whatever RegistryNames.g() returns, and keep it when no line
        ' in the file carries their marker.
        Dim ComputerMSLicensing = RegistryNames.g()
        Dim ComputerMSLicensingSPP = RegistryNames.g()
        Dim ComputerMSLicensingOfflineActivation = RegistryNames.g()

        ' Contains finds a marker anywhere in the line and is case-sensitive. When several lines
        ' match the same marker, the last one wins, because each match overwrites the variable.
        ' Split on '=' keeps the text between the first and second '=': for Name=300 index 1 is
        ' 300, and for a=b=c it is b. A matching line with no '=' has no index 1 and raises
        ' IndexOutOfRangeException.
        For Each line In ComputerMSLicensingImport
            If line.Contains(RegistryNames.jja()) Then
                ComputerMSLicensing = line.Split("="c)(1)
            End If
            If line.Contains(RegistryNames.jKa()) Then
                ComputerMSLicensingSPP = line.Split("="c)(1)
            End If
            If line.Contains(RegistryNames.jkb()) Then
                ComputerMSLicensingOfflineActivation = line.Split("="c)(1)
            End If
        Next

        ' CInt turns the text into an Integer, so 300 stays 300 and 2.5 rounds to even, giving 2.
        ' Text that is not a number raises InvalidCastException. TrackBar.Value raises
        ' ArgumentOutOfRangeException for a number outside the bar's Minimum to Maximum range.
        GetFirstBar().Value = CInt(ComputerMSLicensing)
        GetSecondBar().Value = CInt(ComputerMSLicensingSPP)
        GetThirdBar().Value = CInt(ComputerMSLicensingOfflineActivation)
    End Sub

    ''' <summary>
    ''' Same shape as ImportPerformance. ImportFun pairs for the account options come first, then a
    ''' line scan of the file for three values, then a combo box choice found by searching the whole
    ''' file text.
    ''' </summary>
    Private Sub ImportUserAccounts()
        ImportFun(RegistryNames.JL(), FirstOptionCheckBox)
        ImportFun(RegistryNames.JM(), SecondaryOptionCheckBox)
        ImportFun(RegistryNames.JN(), PrimaryOptionCheckBox)
        ImportFun(RegistryNames.JO(), GetDisableUpdatingGroupCheck())
        ImportFun(RegistryNames.JP(), GetDisableSwitching())
        ImportFun(RegistryNames.JQ(), GetEnableVirtualization())
        ImportFun(RegistryNames.JR(), GetEnableAdminApproval())
        ImportFun(RegistryNames.JS(), GetEnableDetectionOf())
        ImportFun(RegistryNames.JT(), GetEnableVerbose())
        ImportFun(RegistryNames.JU(), GetDisableCad())

        Dim ComputerStartupDelayImport = File.ReadAllLines(_openFileDialog.FileName)
        Dim ComputerStartupDelayValue = RegistryNames.g()
        Dim ComputerStartupDelaySound = RegistryNames.g()
        Dim ComputerStartupDelayVisualEffects = RegistryNames.g()

        For Each line In ComputerStartupDelayImport
            If line.Contains(RegistryNames.JV()) Then
                Dim parts = line.Split("="c)
                ' Only a line that splits into exactly two parts is taken. A matching line with no
                ' '=' or with a second '=' is skipped, and the variable keeps its earlier value;
                ' for Name=5 the value becomes 5.
                If parts.Length = 2 Then
                    ComputerStartupDelayValue = parts(1)
                End If
            End If
            If line.Contains(RegistryNames.Jva()) Then
                Dim parts = line.Split("="c)
                If parts.Length = 2 Then
                    ComputerStartupDelaySound = parts(1)
                End If
            End If
            ' parts(1) is taken for any matching line, so a=b=c gives b, and a line with no '='
            ' raises IndexOutOfRangeException.
            If line.Contains(RegistryNames.Iv()) Then
                Dim parts = line.Split("="c)
                ComputerStartupDelayVisualEffects = parts(1)
            End If
        Next

        ' The first two values go into text controls as raw strings with no conversion. Only the
        ' third goes through CInt, into the same control that
        ' SyncNotificationsDisplayBarFromNumeric writes.
        InputTextBox.Text = ComputerStartupDelayValue
        NotesRichTextBox.Text = ComputerStartupDelaySound
        GetNotificationsDisplay().Value = CInt(ComputerStartupDelayVisualEffects)
        ' The file is read once more, as a single string. If it contains the RegistryNames.dsa()
        ' text anywhere, that text is selected in the combo box; otherwise RegistryNames.dS() is,
        ' so one of the two is always chosen.
        If My.Computer.FileSystem.ReadAllText(_openFileDialog.FileName).Contains(RegistryNames.dsa()) Then
            GetComboBox1().SelectedItem = RegistryNames.dsa()
        Else
            GetComboBox1().SelectedItem = RegistryNames.dS()
        End If
    End Sub

    ''' <summary>
    ''' Reads no values from the file itself. Each line pairs a RegistryNames value with one option
    ''' control.
    ''' </summary>
    Private Sub ImportThisPc()
        ImportFun(RegistryNames.iRa(), GetSystemThisPcCheckBox())
        ImportFun(RegistryNames.iS(), GetActionCenterThisPcCheckBox())
        ImportFun(RegistryNames.iTa(), GetPowerOptionsCheckBox())
        ImportFun(RegistryNames.iUa(), GetSysRestoreThisPcCheckBox())
        ImportFun(RegistryNames.iVa(), GetNetworkSharingCheckBox())
        ImportFun(RegistryNames.iWa(), GetDisplayThisPcCheckBox())
        ImportFun(RegistryNames.iXa(), GetFolderOptionsThisPcCheckBox())
        ImportFun(RegistryNames.iYa(), GetOneDriveCheckBox())
        ImportFun(RegistryNames.iZa(), GetTroubleshootingThisPcCheckBox())
        ImportFun(RegistryNames.JA(), GetControlPanelThisPcCheckBox())
        ImportFun(RegistryNames.JB(), GetProgramsAndFeaturesThisPcCheckBox())
        ImportFun(RegistryNames.JC(), GetUserAccountsThisPcCheckBox())
        ImportFun(RegistryNames.JD(), GetRecycleBinThisPcCheckBox())
        ImportFun(RegistryNames.JE(), GetPersonalizationThisPcCheckBox())
        ImportFun(RegistryNames.JF(), GetDesktopThisPcCheckBox())
        ImportFun(RegistryNames.JG(), DocumentsThisPc)
        ImportFun(RegistryNames.JH(), GetDownloadsThisPcCheckBox())
        ImportFun(RegistryNames.JI(), MusicThisPc)
        ImportFun(RegistryNames.JJ(), PicturesThisPc)
        ImportFun(RegistryNames.JK(), VideosThisPc)
    End Sub

    ''' <summary>
    ''' The ImportFun pairs run first, then a line scan reads two numbers that each drive a bar and
    ''' a numeric box.
    ''' </summary>
    Public Sub ImportWindows10()
        ImportFun(RegistryNames.IW(), GetShowHibernateCheckBox())
        ImportFun(RegistryNames.IX(), GetShowSignOutCheckBox())
        ImportFun(RegistryNames.IY(), GetShowSleepCheckBox())
        ImportFun(RegistryNames.IZ(), GetHideAllCheckBox())
        ImportFun(RegistryNames.iAa(), GetShowLockCheckBox())
        ImportFun(RegistryNames.iBa(), GetAppsUseLightTheme())
        ImportFun(RegistryNames.iCa(), GetDontReplaceCmd())
        ImportFun(RegistryNames.iDa(), GetEnableAccessToCameraCheckBox())
        ImportFun(RegistryNames.iEa(), GetShowFrequentFolders())
        ImportFun(RegistryNames.iF(), GetShowRecentFiles())
        ImportFun(RegistryNames.iGb(), GetUseNewBatteryFlyout())
        ImportFun(RegistryNames.iHa(), GetUseNewVolume())
        ImportFun(RegistryNames.iIa(), GetNarrowdown())
        ImportFun(RegistryNames.iJa(), GetUseIncreasedTaskbarTransparency())
        ImportFun(RegistryNames.iKa(), GetDisableQuickAction())
        ImportFun(RegistryNames.iLa(), GetDisableEdgeTabPre())
        ImportFun(RegistryNames.iMa(), GetEnableSharePage())
        ImportFun(RegistryNames.iN(), GetHideWinDefenderIcon())
        ImportFun(RegistryNames.iOa(), GetDisableInkWorkspace())
        ImportFun(RegistryNames.iPa(), GetDoYouWantToCloseAllTabs())

        Dim ComputerMultimediaSystemResponsivenessImport = File.ReadAllLines(_openFileDialog.FileName)
        ' Both start as the RegistryNames.g() value and keep it when their marker is absent. The
        ' last matching line wins, and the text between the first and second '=' is taken.
        Dim ComputerSystemResponsivenessValue = RegistryNames.g()
        Dim ComputerNetworkThrottlingIndexValue = RegistryNames.g()

        For Each line In ComputerMultimediaSystemResponsivenessImport
            If line.Contains(RegistryNames.iqb()) Then
                ComputerSystemResponsivenessValue = line.Split("="c)(1)
            End If
            If line.Contains(RegistryNames.iQa()) Then
                ComputerNetworkThrottlingIndexValue = line.Split("="c)(1)
            End If
        Next

        ' The value under the RegistryNames.iQa() marker feeds both show-delay controls, and the
        ' one under RegistryNames.iqb() feeds both hide-delay controls. The bar gets an Integer
        ' and the numeric box gets a Decimal through CDec, so for the text 400 both controls of a
        ' pair end at 400. A value outside either control's range raises
        ' ArgumentOutOfRangeException.
        GetTabPreShowDelay().Value = CInt(ComputerNetworkThrottlingIndexValue)
        GetTextShowDelay().Value = CDec(ComputerNetworkThrottlingIndexValue)
        GetTabPreHideDelay().Value = CInt(ComputerSystemResponsivenessValue)
        GetTextHideDelay().Value = CDec(ComputerSystemResponsivenessValue)
    End Sub

    ''' <summary>
    ''' Only ImportFun pairs. The brackets around In and Is let those keyword names be used as
    ''' method names.
    ''' </summary>
    Public Sub ImportUniversalUI()
        ImportFun(RegistryNames.Ii(), GetDisableLockScreen())
        ImportFun(RegistryNames.Ij(), GetDisableChangingLockScreenImage())
        ImportFun(RegistryNames.Ik(), GetEnableUserSwitching())
        ImportFun(RegistryNames.Il(), GetEnableSlideshow())
        ImportFun(RegistryNames.Im(), GetSevenOnBattery())
        ImportFun(RegistryNames.[In](), GetUseThosePicsWhich())
        ImportFun(RegistryNames.Io(), GetEnableFirstSignIn())
        ImportFun(RegistryNames.Ip(), GetTurnOnSmartScreenFilterStore())
        ImportFun(RegistryNames.Iq(), GetDisableLookFor())
        ImportFun(RegistryNames.Ir(), GetDisableYouHaveNewAlert())
        ImportFun(RegistryNames.[Is](), GetDisableToastNotify())
        ImportFun(RegistryNames.It(), GetEnableTileLock())
        ImportFun(RegistryNames.Iu(), GetDisableLiveTiles())
    End Sub

    Private Sub ImportTaskbar()
        ImportFun(RegistryNames.hB(), VolumeIcon)
        ImportFun(RegistryNames.hC(), NotifyArea)
        ImportFun(RegistryNames.hD(), NetworkIcon)
        ImportFun(RegistryNames.hE(), GetRemoveActionCenterCheck())
        ImportFun(RegistryNames.hG(), GetRemoveBattery())
        ImportFun(RegistryNames.hF(), ClockForever)
        ImportFun(RegistryNames.hH(), TaskbarCheckBox)
        ImportFun(RegistryNames.hI(), TaskbarButtons)
        ImportFun(RegistryNames.hJa(), GetShowSecondsInClock())
        ' Each test reads the whole file again as one string, and the first text found is selected
        ' in GetSecondComboBox. RegistryNames.dn() is selected when no test matches. The brackets
        ' around do escape the Visual Basic keyword Do.
        If My.Computer.FileSystem.ReadAllText(_openFileDialog.FileName).Contains(RegistryNames.[do]()) Then
            GetSecondComboBox().SelectedItem = RegistryNames.[do]()
        ElseIf My.Computer.FileSystem.ReadAllText(_openFileDialog.FileName).Contains(RegistryNames.dO()) Then
            GetSecondComboBox().SelectedItem = RegistryNames.dO()
        Else : GetSecondComboBox().SelectedItem = RegistryNames.dn()
        End If
    End Sub

    Public Sub ImportFileExplorer()
        ImportFun(RegistryNames.hOb(), GetShowWindowsVersionCheck())
        ImportFun(RegistryNames.hPa(), GetDisableAeroShake())
        ImportFun(RegistryNames.hQ(), GetEnableAutoColorizationCheck())
        ImportFun(RegistryNames.hR(), GetHidePreviewPane())
        ImportFun(RegistryNames.hS(), GetDisableAeroPeek())
        ImportFun(RegistryNames.hV(), GetShowStatusBar())
        ImportFun(RegistryNames.hT(), GetDisableAeroSnap())
        ImportFun(RegistryNames.hU(), GetDontShowLowDiskWarning())
        ImportFun(RegistryNames.hW(), GetDisableInfoTips())
        ImportFun(RegistryNames.hX(), GetLaunchFoldersInNewWindow())
        ImportFun(RegistryNames.hY(), GetLastActiveWindow())
        ImportFun(RegistryNames.hZ(), EnableCheckBox)
        ImportFun(RegistryNames.IA(), RestoreLastOpened)
        ImportFun(RegistryNames.IB(), DeletePageFile)
        ImportFun(RegistryNames.IC(), GetCheckByDefaultDoForAllCurrent())
        ImportFun(RegistryNames.ID(), GetEnableAutoComplete())
        ImportFun(RegistryNames.IE(), GetDisableTaskbarAndStartJumplists())
        ' First match wins: RegistryNames.dM() is tested before RegistryNames.dl(), so a file
        ' holding both selects dM. RegistryNames.dma() is the fallback when neither appears, and
        ' each test may read the file again.
        If My.Computer.FileSystem.ReadAllText(_openFileDialog.FileName).Contains(RegistryNames.dM()) Then
            GetThirdComboBox().SelectedItem = RegistryNames.dM()
        ElseIf My.Computer.FileSystem.ReadAllText(_openFileDialog.FileName).Contains(RegistryNames.dl()) Then
            GetThirdComboBox().SelectedItem = RegistryNames.dl()
        Else
            GetThirdComboBox().SelectedItem = RegistryNames.dma()
        End If

        ' Read once into Readmetext and reused for all four tests below.
        Dim Readmetext = My.Computer.FileSystem.ReadAllText(_openFileDialog.FileName)

        ' Only the first matching text sets its control's Checked to True, tested in the order
        ' [If], IG, Iga, IH. Nothing here sets any control to False. When no text matches, all
        ' four controls keep the state they had before the import.
        If Readmetext.Contains(RegistryNames.[If]()) Then
            GetDDdef().Checked = True
        ElseIf Readmetext.Contains(RegistryNames.IG()) Then
            GetDDcreateshort().Checked = True
        ElseIf Readmetext.Contains(RegistryNames.Iga()) Then
            GetDDcopy().Checked = True
        ElseIf Readmetext.Contains(RegistryNames.IH()) Then
            GetDDmove().Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the bar's Integer to the numeric box, widening to Decimal with no rounding. A value
    ''' outside the numeric box's range raises ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub SyncScrollBarWidthNumericFromBar(ByVal sender As Object, ByVal e As EventArgs)
        GetTextScrollWidth().Value = GetScrollBarWidth().Value
    End Sub

    ''' <summary>
    ''' The string from RegistryNames.mv() goes unchanged to Process.Start.
    ''' </summary>
    Private Sub OpenWebLink(ByVal sender As Object, ByVal e As EventArgs)
        Process.Start(RegistryNames.mv())
    End Sub

    ''' <summary>
    ''' Shell runs the command text in a hidden window. Because Wait is True and Timeout is -1, it
    ''' blocks this thread until the command exits, so the form does not respond meanwhile and the
    ''' balloon tip appears only afterwards. The tip stays for 5000 milliseconds.
    ''' </summary>
    Private Sub EnableBuiltInAdministrator(ByVal sender As Object, ByVal e As EventArgs)
        Shell(RegistryNames.mWa(), AppWinStyle.Hide, True, Timeout:=-1)
        GetNotifyIcon1().ShowBalloonTip(5000, RegistryNames.fP(), RegistryNames.mw(), ToolTipIcon.Info)
    End Sub

    ''' <summary>
    ''' Same pattern with the command from RegistryNames.mX(): hidden, waited on with no time limit,
    ''' then the same balloon title and text as EnableBuiltInAdministrator.
    ''' </summary>
    Private Sub DisableBuiltInAdministrator(ByVal sender As Object, ByVal e As EventArgs)
        Shell(RegistryNames.mX(), AppWinStyle.Hide, True, Timeout:=-1)
        GetNotifyIcon1().ShowBalloonTip(5000, RegistryNames.fP(), RegistryNames.mw(), ToolTipIcon.Info)
    End Sub

    ''' <summary>
    ''' Convert.ToInt32 rounds the Decimal to the nearest whole number with ties to even, so 2.5
    ''' becomes 2 and 3.5 becomes 4. A result outside the bar's range raises
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub SyncKillAppsTimeoutBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        GetFirstBar().Value = Convert.ToInt32(GetFirst().Value)
    End Sub

    ''' <summary>
    ''' Same rounding. The second bar is also filled by ImportPerformance from the
    ''' RegistryNames.jKa() line.
    ''' </summary>
    Private Sub SyncEndServicesTimeoutBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        GetSecondBar().Value = Convert.ToInt32(GetSecond().Value)
    End Sub

    ''' <summary>
    ''' The third bar, also filled by ImportPerformance from the RegistryNames.jkb() line, follows
    ''' the third numeric box with the same rounding.
    ''' </summary>
    Private Sub SyncHungAppTimeoutBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        GetThirdBar().Value = Convert.ToInt32(GetThird().Value)
    End Sub

    ''' <summary>
    ''' My.Forms.WhatNew is the default instance, so repeated clicks show the same open window. A
    ''' fresh instance is made once the old one has been disposed. Show returns at once without
    ''' blocking this form.
    ''' </summary>
    Private Sub ShowChangelogWindow(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        My.Forms.WhatNew.Show()
    End Sub

    ''' <summary>
    ''' Like every FromNumeric handler here, this rounds the Decimal with ties to even before the
    ''' Integer bar takes it; the thumbnail handlers below work the same way.
    ''' </summary>
    Private Sub SyncMinThumbnailBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        GetMinThumbnailBar().Value = Convert.ToInt32(GetSlide1().Value)
    End Sub

    Private Sub SyncMaxThumbnailBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        GetMaxThumbnailBar().Value = Convert.ToInt32(GetSlide11().Value)
    End Sub

    Private Sub SyncTopMarginBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        GetTopMarginBar().Value = Convert.ToInt32(GetSlide2().Value)
    End Sub

    Private Sub SyncBottomMarginBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        ' BottomMarginTrackBar, LeftMarginTrackBar and RightMarginTrackBar are reached as fields
        ' rather than through accessors, but they take the rounded value the same way.
        BottomMarginTrackBar.Value = Convert.ToInt32(GetSlide3().Value)
    End Sub

    Private Sub SyncLeftMarginBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        LeftMarginTrackBar.Value = Convert.ToInt32(GetSlide4().Value)
    End Sub

    Private Sub SyncRightMarginBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        RightMarginTrackBar.Value = Convert.ToInt32(GetSlide5().Value)
    End Sub

    Private Sub SyncThumbnailDelayBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        DelayTrackBar.Value = Convert.ToInt32(GetVal().Value)
    End Sub

    ''' <summary>
    ''' HideAll acts as a master switch. Checking it ticks GetDisableShutdown and clears the four
    ''' Show boxes, and unchecking reverses all five, so earlier individual choices are not kept.
    ''' For example, with only Sleep shown, checking and then unchecking HideAll leaves all four
    ''' Show boxes checked.
    ''' </summary>
    Private Sub SyncPowerMenuFromHideAll(ByVal sender As Object, ByVal e As EventArgs)
        If GetHideAllCheckBox().Checked Then
            GetDisableShutdown().Checked = True
            GetShowHibernateCheckBox().Checked = False
            GetShowSleepCheckBox().Checked = False
            GetShowLockCheckBox().Checked = False
            GetShowSignOutCheckBox().Checked = False
        Else
            GetDisableShutdown().Checked = False
            GetShowHibernateCheckBox().Checked = True
            GetShowSleepCheckBox().Checked = True
            GetShowLockCheckBox().Checked = True
            GetShowSignOutCheckBox().Checked = True
        End If
    End Sub

    ''' <summary>
    ''' After this runs, GetDisableAbility holds the opposite of GetShowSignOutCheckBox.
    ''' </summary>
    Private Sub SyncDisableSignOutFromShowSignOut(ByVal sender As Object, ByVal e As EventArgs)
        If GetShowSignOutCheckBox().Checked Then
            GetDisableAbility().Checked = False
        Else
            GetDisableAbility().Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Formats the picked color with the RegistryNames.mxa() format, passing blue, green and red in
    ''' that order. It parses that text as base 16 and writes the number as a DWORD. Cancelling the
    ''' dialog writes nothing. A parse or registry failure lands in the Catch, which shows the
    ''' message, and then no balloon tip appears.
    ''' </summary>
    Private Sub PickColorToRegistry(ByVal sender As Object, ByVal e As EventArgs)
        Dim colorPicker = New ColorDialog
        If colorPicker.ShowDialog() = DialogResult.OK Then
            Try
                Dim selectedColor = colorPicker.Color
                Dim hexColor = String.Format(RegistryNames.mxa(), selectedColor.B, selectedColor.G, selectedColor.R)
                ' OpenSubKey returns Nothing when the key does not exist. Calling SetValue on that
                ' raises NullReferenceException, which the Catch below shows in a message box. The
                ' second argument True opens the key for writing, and Using closes it.
                Using colorKey = My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.mY(), True)
                    ' Convert.ToInt32 with base 16 accepts only hexadecimal digits and raises
                    ' FormatException otherwise. FFFFFF parses to 16777215, and eight digits with
                    ' the top bit set give a negative Integer.
                    colorKey.SetValue(RegistryNames.mya(), Convert.ToInt32(hexColor, 16),
                        RegistryValueKind.DWord)
                End Using
                GetNotifyIcon1().ShowBalloonTip(3000, RegistryNames.Hj(), RegistryNames.mZ(), ToolTipIcon.Info)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Cancelling changes nothing. On OK, the path is shown, stored under the RegistryNames.aya()
    ''' name in the RegistryNames.aY() key, and then confirmed with a balloon tip. An exception from
    ''' the write skips the tip.
    ''' </summary>
    Private Sub PickFolderToRegistry(ByVal sender As Object, ByVal e As EventArgs)
        Dim folderDialog = New FolderBrowserDialog
        If folderDialog.ShowDialog() = DialogResult.OK Then
            GetEdgeDownloadLocation().Text = folderDialog.SelectedPath
            ' SetValue with a String and no value kind stores a REG_SZ value. The text box above
            ' is updated first, before this write. CreateSubKey makes the key if it is missing.
            Using downloadKey = My.Computer.Registry.CurrentUser.CreateSubKey(RegistryNames.aY())
                downloadKey.SetValue(RegistryNames.aya(), folderDialog.SelectedPath)
            End Using
            GetNotifyIcon1().ShowBalloonTip(3000, RegistryNames.Hj(), RegistryNames.mza(), ToolTipIcon.Info)
        End If
    End Sub

    ''' <summary>
    ''' This handler and SyncTabPreviewShowDelayNumericFromBar copy between the same bar and numeric
    ''' box, one for each direction. Once the two controls agree, writing the same value again
    ''' changes nothing. A numeric 150.5 rounds to 150 for the bar.
    ''' </summary>
    Private Sub SyncTabPreviewShowDelayBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        GetTabPreShowDelay().Value = Convert.ToInt32(GetTextShowDelay().Value)
    End Sub

    Private Sub SyncTabPreviewHideDelayBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        GetTabPreHideDelay().Value = Convert.ToInt32(GetTextHideDelay().Value)
    End Sub

    ''' <summary>
    ''' Integer to Decimal with no rounding. ImportWindows10 sets both controls of this pair
    ''' directly.
    ''' </summary>
    Private Sub SyncTabPreviewShowDelayNumericFromBar(ByVal sender As Object, ByVal e As EventArgs)
        GetTextShowDelay().Value = GetTabPreShowDelay().Value
    End Sub

    Private Sub SyncTabPreviewHideDelayNumericFromBar(ByVal sender As Object, ByVal e As EventArgs)
        GetTextHideDelay().Value = GetTabPreHideDelay().Value
    End Sub

    ''' <summary>
    ''' GetNotificationsDisplay is also set from the file by ImportUserAccounts. Here it follows
    ''' GetSetNotifDisplay, rounded ties-to-even.
    ''' </summary>
    Private Sub SyncNotificationsDisplayBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        GetNotificationsDisplay().Value = Convert.ToInt32(GetSetNotifDisplay().Value)
    End Sub

    Private Sub SyncIconSizeBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        GetIconSizeTrackBar().Value = Convert.ToInt32(GetCurrenticonsize().Value)
    End Sub

    ''' <summary>
    ''' Reverse of SyncScrollBarWidthNumericFromBar. A numeric 8.5 becomes 8 on the bar.
    ''' </summary>
    Private Sub SyncScrollBarWidthBarFromNumeric(ByVal sender As Object, ByVal e As EventArgs)
        GetScrollBarWidth().Value = Convert.ToInt32(GetTextScrollWidth().Value)
    End Sub

    ''' <summary>
    ''' Appends nineteen pages in this order, after any pages TabControl1 already holds, so the list
    ''' order sets their position.
    ''' </summary>
    Public Sub AddTab()
        TabControl1.TabPages.Add(SysInfoPage)
        TabControl1.TabPages.Add(UserAccountsPage)
        TabControl1.TabPages.Add(TaskbarPage)
        TabControl1.TabPages.Add(SecurityPage)
        TabControl1.TabPages.Add(GetPerformanceTab())
        TabControl1.TabPages.Add(GetFileExplorerTab())
        TabControl1.TabPages.Add(GetAdditionalTab())
        TabControl1.TabPages.Add(GetAboutPage())
        TabControl1.TabPages.Add(GetUniversalUiTab())
        TabControl1.TabPages.Add(GetInternetExplorerTab())
        TabControl1.TabPages.Add(DesktopContextMenuTab)
        TabControl1.TabPages.Add(DesktopContextMenu)
        TabControl1.TabPages.Add(GetThisPcTabPage())
        TabControl1.TabPages.Add(GetWindows10TabPage())
        TabControl1.TabPages.Add(GetUniversalAppsTabPage())
        TabControl1.TabPages.Add(GetFileExplorerTabPage())
        TabControl1.TabPages.Add(OtherContextMenus)
        TabControl1.TabPages.Add(PrivacyTab)
        TabControl1.TabPages.Add(TroubleshootUWT)
    End Sub

    ''' <summary>
    ''' Uses the default Search instance. It shows without blocking, and a fresh instance is made
    ''' after the old one is disposed.
    ''' </summary>
    Private Sub ShowSearchWindow(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        My.Forms.Search.Show()
    End Sub

    Private Sub ShowWeiWindow(ByVal sender As Object, ByVal e As EventArgs)
        My.Forms.WEIForm.Show()
    End Sub

    ''' <summary>
    ''' Paints from Gainsboro at the left edge to SlateGray at the right across the client area, and
    ''' Using disposes the brush after each paint. The brush needs a client area with non-zero width
    ''' and height; otherwise its constructor raises ArgumentException.
    ''' </summary>
    Private Sub PaintGradientBackground(ByVal sender As Object, ByVal e As PaintEventArgs)
        Using LinearGradientBrush__ = New Drawing2D.LinearGradientBrush(ClientRectangle,
                                                                      Color.Gainsboro, Color.SlateGray,
                                                                      Drawing2D.LinearGradientMode.Horizontal)
            e.Graphics.FillRectangle(LinearGradientBrush__, ClientRectangle)
        End Using
    End Sub

    Private Sub ShowHintWindow(ByVal sender As Object, ByVal e As EventArgs)
        My.Forms.TooltipF.Show()
    End Sub

    ''' <summary>
    ''' Enabled ends equal to the check box's Checked, so the combo box is usable only while the
    ''' option is ticked. The two handlers below keep the same rule for their own pairs.
    ''' </summary>
    Private Sub UpdateCharacterMapComboEnabled(ByVal sender As Object, ByVal e As EventArgs)
        If GetCharacterMap().Checked = False Then
            GetCbCharacterMap().Enabled = False
        Else
            GetCbCharacterMap().Enabled = True
        End If
    End Sub

    Private Sub UpdateControlPanelComboEnabled(ByVal sender As Object, ByVal e As EventArgs)
        If GetControlPanel().Checked = False Then
            GetCbControlPanel().Enabled = False
        Else
            GetCbControlPanel().Enabled = True
        End If
    End Sub

    Private Sub UpdateWindowsUpdateComboEnabled(ByVal sender As Object, ByVal e As EventArgs)
        If GetWindowsUpdate().Checked = True Then
            GetCbWindowsUpdate().Enabled = True
        Else
            GetCbWindowsUpdate().Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Managed components are disposed only when disposing is True. Finally runs the base Dispose
    ''' even if disposing _components throws.
    ''' </summary>
    <DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
