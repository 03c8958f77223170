' Turns the form's checkboxes into Windows registry changes. ApplyMachineSettings creates or
' deletes subkeys under one LocalMachine path, one subkey per checkbox. ApplyRegistryTweaks writes
' CurrentUser DWORD values, then creates or removes ClassesRoot subkeys that hold a string taken
' from each paired combo box. Small CheckedChanged-style handlers let each combo box be edited
' only while its checkbox is ticked. Both apply routines finish by making the notify icon visible
' and showing a balloon tip. The sidebar handler rebuilds the tab set and link fonts, and two
' background-work handlers pass their work to a new Apply1.
Imports Microsoft.Win32
Imports ButtonExtended
Imports System.ComponentModel


Partial Public Class App1
    Inherits Form

#Region "Customization"

    ''' <summary>
    ''' Each checkbox is handled by its own one-statement chain. On Error Resume Next means a
    ''' failing call, or a Nothing returned partway along a chain, abandons only that statement. The
    ''' remaining checkboxes are still processed and the balloon tip at the end is still shown. The
    ''' method never reports which changes failed.
    ''' </summary>
    Private Sub ApplyMachineSettings()
        On Error Resume Next

        ' Every block below follows one pattern. When checked, CreateSubKey opens the leaf or
        ' creates it, so running Apply again adds nothing. When unchecked, DeleteSubKey is called
        ' with throwOnMissing False, so an already absent leaf is not an error. The two parent
        ' levels are reached through CreateSubKey in both branches, so they exist afterwards even
        ' when the leaf is deleted.
        If GetUserAccountsThisPcCheckBox().Checked = True Then
            ' DeleteSubKey in the Else branch removes only a leaf that has no subkeys of its own.
            ' A leaf with children raises an error there, which the error handler swallows, so the
            ' leaf stays in place.
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.bva())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.bva(), False)
        End If

        ' Same create-or-delete toggle, under the same parent chain, for the next leaf name.
        If GetOneDriveCheckBox().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.bW())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.bW(), False)
        End If

        ' Each checkbox maps to exactly one leaf name. Leaves that are never reached keep whatever
        ' state they had before.
        If GetDisplayThisPcCheckBox().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.bwa())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.bwa(), False)
        End If

        ' The blocks do not depend on each other, so their order affects only which writes have
        ' already happened if an earlier statement is skipped.
        If GetSysRestoreThisPcCheckBox().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.bX())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.bX(), False)
        End If

        ' Same toggle again, keyed by the next checkbox and leaf name.
        If GetActionCenterThisPcCheckBox().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.bxa())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.bxa(), False)
        End If

        ' Same toggle. Because a checked box only ever creates, an existing leaf with extra
        ' content under it is left untouched.
        If GetControlPanelThisPcCheckBox().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.bY())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.bY(), False)
        End If

        ' Same toggle for the next leaf.
        If GetPersonalizationThisPcCheckBox().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.bya())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.bya(), False)
        End If

        ' Same toggle for the next leaf.
        If GetRecycleBinThisPcCheckBox().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.bZa())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.bZa(), False)
        End If


        ' Same toggle for the next leaf.
        If GetProgramsAndFeaturesThisPcCheckBox().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.bzb())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.bzb(), False)
        End If

        ' Same toggle for the next leaf.
        If GetTroubleshootingThisPcCheckBox().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.CA())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.CA(), False)
        End If

        ' Same toggle for the next leaf.
        If GetFolderOptionsThisPcCheckBox().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.Caa())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.Caa(), False)
        End If

        ' Same toggle for the next leaf.
        If GetSystemThisPcCheckBox().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.CC())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.CC(), False)
        End If

        ' Same toggle for the next leaf.
        If GetPowerOptionsCheckBox().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.Cba())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.Cba(), False)
        End If

        ' Same toggle for the next leaf.
        If GetNetworkSharingCheckBox().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.CB())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.CB(), False)
        End If

        ' This block reads the leaf name into a local before calling CreateSubKey. The result is
        ' the same as the inline form the other blocks use.
        If GetDesktopThisPcCheckBox().Checked = True Then
            Dim items As String = RegistryNames.Cca()
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(items)
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.Cca(), False)
        End If

        ' This and several blocks below read the checkbox field directly rather than through a Get
        ' accessor. The toggle logic is unchanged.
        If DocumentsThisPc.Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.CD())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.CD(), False)
        End If

        ' Same toggle for the next leaf.
        If GetDownloadsThisPcCheckBox().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.Cda())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.Cda(), False)
        End If

        ' Same toggle, reading the checkbox field directly.
        If PicturesThisPc.Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.CE())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.CE(), False)
        End If

        ' Same toggle, reading the checkbox field directly.
        If MusicThisPc.Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.Cea())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.Cea(), False)
        End If

        ' Last leaf in the set. Same toggle, reading the checkbox field directly.
        If VideosThisPc.Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).CreateSubKey(RegistryNames.CFa())
        Else : Registry.LocalMachine.OpenSubKey(RegistryNames.ah(), True).CreateSubKey(RegistryNames.bu()).CreateSubKey(RegistryNames.bV()).DeleteSubKey(RegistryNames.CFa(), False)
        End If

        ' A NotifyIcon shows balloon tips only while it is visible, so Visible must be set before
        ' ShowBalloonTip.
        GetNotifyIcon1().Visible = True

        ' The timeout is given in milliseconds (5000 here, 10000 in ApplyRegistryTweaks). Windows
        ' may show the tip for a different length of time.
        GetNotifyIcon1().ShowBalloonTip(5000, RegistryNames.ew(), RegistryNames.Go(), ToolTipIcon.Info)
    End Sub


    ''' <summary>
    ''' Keeps the combo box's Enabled equal to the checkbox's Checked: unchecked disables it,
    ''' checked enables it. The sender and e arguments are unused; the signature only matches
    ''' EventHandler so the method can serve as an event handler.
    ''' </summary>
    Private Sub UpdateClearClipboardComboEnabled(sender As Object, e As EventArgs)
        If GetClearClipboardCheckBox().Checked = False Then
            GetClearClipboardComboBox().Enabled = False
        Else
            GetClearClipboardComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state, as in the handler above.
    ''' </summary>
    Private Sub UpdateShutdownComboEnabled(sender As Object, e As EventArgs)
        If GetShutdownDesktopCheckBox().Checked = False Then
            GetShutdownComboBox().Enabled = False
        Else
            GetShutdownComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state, as in the handler above.
    ''' </summary>
    Private Sub UpdateRestartComboEnabled(sender As Object, e As EventArgs)
        If GetRestartDesktopCheckBox().Checked = False Then
            GetRestartComboBox().Enabled = False
        Else
            GetRestartComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state, as in the handler above.
    ''' </summary>
    Private Sub UpdateGodModeComboEnabled(sender As Object, e As EventArgs)
        If GetGodModeCheckBox().Checked = False Then
            GetGodModeComboBox().Enabled = False
        Else
            GetGodModeComboBox().Enabled = True
        End If
    End Sub


    ' Sidepanel Visibility
    Public Sub sideunnamed_LinkClicked()
        ' Shows the three action buttons, the action button and the info bar before the tab set is
        ' rebuilt below.
        GetButtonThree().Visible = True
        GetButtonTwo().Visible = True
        GetButtonOne().Visible = True
        ActionButton.Visible = True
        GetExecutiveInfoBar().Visible = True
        ' Every side link font is rebuilt from the family and size of GetSideSysInfoLink().Font,
        ' so changing that link's font changes all of them the next time this runs. Only the style
        ' differs between links.
        GetSideSysInfoLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideCustomizaLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideUserLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSidePerformanceLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideSecurityLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideAdditionalLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideIeLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetAboutLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        ' Bold marks this link as the selected one, after every other link has been reset to
        ' Regular.
        GetSideUnnamedLinkLabel().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Bold)
        ' RemoveTab runs before the Add calls. TabPages.Add appends, so the four pages below
        ' appear in this order after any pages RemoveTab leaves in place.
        Me.RemoveTab()
        TabControl1.TabPages.Add(GetUniversalAppsTabPage())
        TabControl1.TabPages.Add(DesktopContextMenuTab)
        TabControl1.TabPages.Add(DesktopContextMenu)
        TabControl1.TabPages.Add(OtherContextMenus)
    End Sub

    ''' <summary>
    ''' Same error model as ApplyMachineSettings: a failing statement is skipped and the remaining
    ''' writes and the notification still run.
    ''' </summary>
    Private Sub ApplyRegistryTweaks()
        On Error Resume Next

        ' The same DWORD value name is written in two CurrentUser locations so they stay in step:
        ' 2 when checked, 3 when unchecked. The first location gets its subkey created if missing.
        ' The second is opened directly, so if it is missing that statement is skipped.
        If GetConvertToTilesCheckBox().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.GP(), True).CreateSubKey(RegistryNames.Gpa()).SetValue(RegistryNames.bG(), 2, RegistryValueKind.DWord)
            Registry.CurrentUser.OpenSubKey(RegistryNames.bf(), True).SetValue(RegistryNames.bG(), 2, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.GP(), True).CreateSubKey(RegistryNames.Gpa()).SetValue(RegistryNames.bG(), 3, RegistryValueKind.DWord)
            Registry.CurrentUser.OpenSubKey(RegistryNames.bf(), True).SetValue(RegistryNames.bG(), 3, RegistryValueKind.DWord)
        End If

        ' Written on every call, whatever the checkboxes say. TrackBar.Value is an Integer between
        ' Minimum and Maximum, so it fits a DWORD unchanged; a bar at 48 stores 48.
        Registry.CurrentUser.OpenSubKey(RegistryNames.bf(), True).SetValue(RegistryNames.bga(), GetIconSizeTrackBar().Value, RegistryValueKind.DWord)

        ' Each ClassesRoot block works the same way. When checked, it creates the app's subkey and
        ' a fixed child subkey and writes a string there, then writes the combo box's selected
        ' item on the app's subkey itself. When unchecked, DeleteSubKeyTree removes the app's
        ' subkey with its child; throwOnMissing False makes an absent key harmless.
        If ModOneNote.Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bpa()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.GQ(), RegistryValueKind.String)
            ' If the combo box has no selection, SelectedItem is Nothing and ToString raises an
            ' error. The handler then skips this statement, but the child value above is already
            ' written, leaving the subkey with only that value.
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bpa()).SetValue(RegistryNames.U(), CbOneNote.SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bpa(), False)
        End If

        ' Same create-and-write or delete-tree pattern, with this app's subkey name and fixed
        ' string.
        If ModAlarmsClock.Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bP()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.Gqa(), RegistryValueKind.String)
            ' An empty selection skips only this write, as described above.
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bP()).SetValue(RegistryNames.U(), CbAlarmsClock.SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bP(), False)
        End If


        ' Same pattern for the next app. The child subkey name and the value name are shared by
        ' every block; only the subkey name and fixed string differ.
        If ModSettings.Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.boa()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.GR(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.boa()).SetValue(RegistryNames.U(), CbSettings.SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.boa(), False)
        End If

        ' Same pattern for the next app.
        If ModEdge.Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bO()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.Gra(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bO()).SetValue(RegistryNames.U(), CbEdge.SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bO(), False)
        End If

        ' Same pattern. From here on the checkbox and combo box are reached through Get accessors.
        If GetReadingListCheckBox().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bH()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.GS(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bH()).SetValue(RegistryNames.U(), GetReadingListComboBox().SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bH(), False)
        End If

        ' Same pattern for the next app.
        If GetStoreCheckBox().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bha()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.Gsa(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bha()).SetValue(RegistryNames.U(), GetStoreComboBox().SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bha(), False)
        End If

        ' Same pattern for the next app.
        If GetVideoCheckBox().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bI()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.GT(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bI()).SetValue(RegistryNames.U(), GetVideoComboBox().SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bI(), False)
        End If

        ' Same pattern for the next app.
        If GetCalendarCheckBox().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bia()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.Gta(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bia()).SetValue(RegistryNames.U(), GetCalendarComboBox().SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bia(), False)
        End If

        ' Same pattern for the next app.
        If GetSportsCheckBox().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bJ()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.GU(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bJ()).SetValue(RegistryNames.U(), GetSportsComboBox().SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bJ(), False)
        End If

        ' Same pattern for the next app.
        If GetWeatherCheckBox().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bja()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.Gua(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bja()).SetValue(RegistryNames.U(), GetWeatherComboBox().SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bja(), False)
        End If

        ' Same pattern for the next app.
        If GetGamesCheckBox().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bK()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.GV(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bK()).SetValue(RegistryNames.U(), GetGamesComboBox().SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bK(), False)
        End If

        ' Same pattern for the next app.
        If GetFinanceCheckBox().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bka()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.Gva(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bka()).SetValue(RegistryNames.U(), GetFinanceComboBox().SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bka(), False)
        End If

        ' Same pattern for the next app.
        If GetMusicCheckBox().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bL()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.GW(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bL()).SetValue(RegistryNames.U(), GetMusicComboBox().SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bL(), False)
        End If

        ' Same pattern for the next app.
        If GetMailCheckBox().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bla()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.Gwa(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bla()).SetValue(RegistryNames.U(), GetMailComboBox().SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bla(), False)
        End If

        ' Same pattern for the next app.
        If GetPeopleCheckBox().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bM()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.GX(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bM()).SetValue(RegistryNames.U(), GetPeopleComboBox().SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bM(), False)
        End If

        ' Same pattern for the next app.
        If GetMapsCheckBox().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bma()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.Gxa(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bma()).SetValue(RegistryNames.U(), GetMapsComboBox().SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bma(), False)
        End If

        ' Same pattern for the next app.
        If GetTravelCheckBox().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bN()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.GY(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bN()).SetValue(RegistryNames.U(), GetTravelComboBox().SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bN(), False)
        End If

        ' Last block. Same pattern; the subkey is removed with DeleteSubKeyTree when unchecked.
        If GetModNewsCheckBox().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bna()).CreateSubKey(RegistryNames.fS()).SetValue(RegistryNames.g(), RegistryNames.Gya(), RegistryValueKind.String)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).CreateSubKey(RegistryNames.bna()).SetValue(RegistryNames.U(), GetNewsComboBox().SelectedItem.ToString(), RegistryValueKind.String)
        Else
            Registry.ClassesRoot.OpenSubKey(RegistryNames.T(), True).DeleteSubKeyTree(RegistryNames.bna(), False)
        End If

        ' Has the same effect as setting Visible unconditionally; the icon must be visible before
        ' the balloon tip can appear.
        If GetNotifyIcon1().Visible = False Then GetNotifyIcon1().Visible = True
        ' Uses the same title and text names as ApplyMachineSettings, but with a 10000 ms timeout.
        GetNotifyIcon1().ShowBalloonTip(10000, RegistryNames.ew(), RegistryNames.Go(), ToolTipIcon.Info)
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state. Keeping the combo box editable only while the matching
    ''' setting is on mirrors the condition under which ApplyRegistryTweaks reads it.
    ''' </summary>
    Private Sub UpdateNewsComboEnabled(sender As Object, e As EventArgs)
        If GetModNewsCheckBox().Checked = False Then
            GetNewsComboBox().Enabled = False
        Else
            GetNewsComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state.
    ''' </summary>
    Private Sub UpdateTravelComboEnabled(sender As Object, e As EventArgs)
        If GetTravelCheckBox().Checked = False Then
            GetTravelComboBox().Enabled = False
        Else
            GetTravelComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state.
    ''' </summary>
    Private Sub UpdateMapsComboEnabled(sender As Object, e As EventArgs)
        If GetMapsCheckBox().Checked = False Then
            GetMapsComboBox().Enabled = False
        Else
            GetMapsComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state.
    ''' </summary>
    Private Sub UpdatePeopleComboEnabled(sender As Object, e As EventArgs)
        If GetPeopleCheckBox().Checked = False Then
            GetPeopleComboBox().Enabled = False
        Else
            GetPeopleComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state.
    ''' </summary>
    Private Sub UpdateMailComboEnabled(sender As Object, e As EventArgs)
        If GetMailCheckBox().Checked = False Then
            GetMailComboBox().Enabled = False
        Else
            GetMailComboBox().Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Enabled follows the checkbox state.
    ''' </summary>
    Private Sub UpdateMusicComboEnabled(sender As Object, e As EventArgs)
        If GetMusicCheckBox().Checked = False Then
            GetMusicComboBox().Enabled = False
        Else
            GetMusicComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state.
    ''' </summary>
    Private Sub UpdateFinanceComboEnabled(sender As Object, e As EventArgs)
        If GetFinanceCheckBox().Checked = False Then
            GetFinanceComboBox().Enabled = False
        Else
            GetFinanceComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state.
    ''' </summary>
    Private Sub UpdateGamesComboEnabled(sender As Object, e As EventArgs)
        If GetGamesCheckBox().Checked = False Then
            GetGamesComboBox().Enabled = False
        Else
            GetGamesComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state.
    ''' </summary>
    Private Sub UpdateWeatherComboEnabled(sender As Object, e As EventArgs)
        If GetWeatherCheckBox().Checked = False Then
            GetWeatherComboBox().Enabled = False
        Else
            GetWeatherComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state.
    ''' </summary>
    Private Sub UpdateSportsComboEnabled(sender As Object, e As EventArgs)
        If GetSportsCheckBox().Checked = False Then
            GetSportsComboBox().Enabled = False
        Else
            GetSportsComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state.
    ''' </summary>
    Private Sub UpdateCalendarComboEnabled(sender As Object, e As EventArgs)
        If GetCalendarCheckBox().Checked = False Then
            GetCalendarComboBox().Enabled = False
        Else
            GetCalendarComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state.
    ''' </summary>
    Private Sub UpdateVideoComboEnabled(sender As Object, e As EventArgs)
        If GetVideoCheckBox().Checked = False Then
            GetVideoComboBox().Enabled = False
        Else
            GetVideoComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state.
    ''' </summary>
    Private Sub UpdateStoreComboEnabled(sender As Object, e As EventArgs)
        If GetStoreCheckBox().Checked = False Then
            GetStoreComboBox().Enabled = False
        Else
            GetStoreComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Enabled follows the checkbox state.
    ''' </summary>
    Private Sub UpdateReadingListComboEnabled(sender As Object, e As EventArgs)
        If GetReadingListCheckBox().Checked = False Then
            GetReadingListComboBox().Enabled = False
        Else
            GetReadingListComboBox().Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' The sync is one way, from the bar to the display control. ApplyRegistryTweaks reads the
    ''' track bar, not this control, so the value written to the registry comes from the bar.
    ''' </summary>
    Private Sub SyncIconSizeNumericFromBar(sender As Object, e As EventArgs)
        GetCurrenticonsize().Value = GetIconSizeTrackBar().Value
    End Sub

    ''' <summary>
    ''' Differs from ApplyDefaultsAndNotify only in calling ClearRegistryFlag instead of
    ''' SetRegistryFlag. Both show the same balloon title and text.
    ''' </summary>
    Private Sub ApplyRecommendedAndNotify(sender As Object, e As EventArgs)
        ClearRegistryFlag()
        GetNotifyIcon1().Visible = True
        GetNotifyIcon1().ShowBalloonTip(10000, RegistryNames.fP(), RegistryNames.GZ(), ToolTipIcon.Info)
    End Sub

    ''' <summary>
    ''' Calls SetRegistryFlag, then shows the same 10000 ms notification as the handler above.
    ''' </summary>
    Private Sub ApplyDefaultsAndNotify(sender As Object, e As EventArgs)
        SetRegistryFlag()
        GetNotifyIcon1().Visible = True
        GetNotifyIcon1().ShowBalloonTip(10000, RegistryNames.fP(), RegistryNames.GZ(), ToolTipIcon.Info)
    End Sub


    ''' <summary>
    ''' Enabled follows the checkbox state.
    ''' </summary>
    Private Sub UpdateRestorePointComboEnabled(sender As Object, e As EventArgs)
        If GetCreateRestoreContextCheckBox().Checked = False Then
            GetCreateContextComboBox().Enabled = False
        Else
            GetCreateContextComboBox().Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' My.Forms keeps one default instance of OemInfoForm and makes a new one only after the old one
    ''' is disposed. Repeated clicks therefore reuse the open window instead of creating a second
    ''' one.
    ''' </summary>
    Private Sub ShowOemInfoWindow(sender As Object, e As EventArgs)
        My.Forms.OemInfoForm.Show()
    End Sub
#End Region

#Region "CheckUpdates"
    ''' <summary>
    ''' The DoWorkEventArgs signature means this runs as BackgroundWorker DoWork, off the UI thread.
    ''' A fresh Apply1 is made on each run, so nothing on an instance carries over between runs.
    ''' e.Result is not set. An exception thrown here reaches RunWorkerCompleted through its Error
    ''' property.
    ''' </summary>
    Private Sub CheckForUpdatesWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Dim apply As New Apply1
        apply.CheckForUpdates()
    End Sub
#End Region

#Region "CreateRestorePoint"
    ''' <summary>
    ''' Runs as BackgroundWorker DoWork with a new Apply1, like the update check above. No result is
    ''' passed back through e.
    ''' </summary>
    Private Sub CreateRestorePointWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs)
        Dim apply As New Apply1
        apply.CreateSystemRestorePoint()
    End Sub
#End Region


End Class
