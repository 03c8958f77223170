Imports Microsoft.Win32

Partial Public Class App1
    Inherits Form

    ''' <summary>
    ''' Loads the Internet Explorer tab's choices from the registry, the reverse of IETab: each
    ''' control is read from the same key and value that IETab writes it to.
    ''' </summary>
    Sub SIETab()
        On Error Resume Next
        ' A missing value reads as its default and leaves the box unchecked. A missing key is
        ' different: OpenSubKey returns Nothing and the If condition throws, and Resume Next then
        ' goes on into the Then branch, so that box is checked.
        GetHomePageTextBox().Text = Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).GetValue(RegistryNames.Eua, RegistryNames.TextG0())

        ' IETab writes fF as a DWord when checked and deletes the value when unchecked, so a
        ' missing value means unchecked. CStr compares the stored number as text with fF;
        ' comparing the number with fF directly would throw when fF is not numeric.
        If CStr(Registry.CurrentUser.OpenSubKey(RegistryNames.cf, True).GetValue(RegistryNames.efa, 0)) = RegistryNames.fFa Then
            GetSpeedUpIe().Checked = True
        Else
            GetSpeedUpIe().Checked = False
        End If
        If Registry.CurrentUser.OpenSubKey(RegistryNames.ff, True).GetValue(RegistryNames.eg, 0) = 1 Then
            GetShowTabsBelowAddressBar().Checked = True
        Else
            GetShowTabsBelowAddressBar().Checked = False
        End If

        ' Text settings are checked when they hold al. A missing value reads as aL.
        If Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).GetValue(RegistryNames.eH, RegistryNames.aL) = RegistryNames.ala Then
            GetUseClearType().Checked = True
        Else
            GetUseClearType().Checked = False
        End If
        If Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).GetValue(RegistryNames.eha, RegistryNames.aL) = RegistryNames.ala Then
            GetNotifyWhenDownloadCompletes().Checked = True
        Else
            GetNotifyWhenDownloadCompletes().Checked = False
        End If
        If Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).GetValue(RegistryNames.eI, RegistryNames.aL) = RegistryNames.ala Then
            GetAutoHideTabBar().Checked = True
        Else
            GetAutoHideTabBar().Checked = False
        End If
        If Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).GetValue(RegistryNames.eia, RegistryNames.aL) = RegistryNames.ala Then
            GetLoadInFullScreen().Checked = True
        Else
            GetLoadInFullScreen().Checked = False
        End If

        ' The two scripting options are checked when they hold 3.
        If Registry.CurrentUser.OpenSubKey(RegistryNames.eJ, True).GetValue(RegistryNames.eja, 0) = 3 Then
            GetDisableScriptingOfJava().Checked = True
        Else
            GetDisableScriptingOfJava().Checked = False
        End If
        If Registry.CurrentUser.OpenSubKey(RegistryNames.eJ, True).GetValue(RegistryNames.eK, 0) = 3 Then
            GetDisableActiveScripting().Checked = True
        Else
            GetDisableActiveScripting().Checked = False
        End If

        ' Inverted sense: checked when the value is 0. A missing value reads as 1.
        If Registry.CurrentUser.OpenSubKey(RegistryNames.eka, True).GetValue(RegistryNames.eL, 1) = 0 Then
            GetClearCacheOnExit().Checked = True
        Else
            GetClearCacheOnExit().Checked = False
        End If

        ' These reads go through CreateSubKey like IETab's writes, so only a missing Ev key
        ' makes them fail.
        If Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.EX).GetValue(RegistryNames.Exa, 0) = 1 Then
            GetEnableSmartScreen().Checked = True
        Else
            GetEnableSmartScreen().Checked = False
        End If
        If Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.Ey).GetValue(RegistryNames.EZ, 0) = 1 Then
            GetAllowRunningExecutables().Checked = True
        Else
            GetAllowRunningExecutables().Checked = False
        End If
        If Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.Ey).GetValue(RegistryNames.Eza, RegistryNames.aL) = RegistryNames.ala Then
            GetCheckExecSignatures().Checked = True
        Else
            GetCheckExecSignatures().Checked = False
        End If
        If Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).GetValue(RegistryNames.EYa, RegistryNames.aL) = RegistryNames.ala Then
            GetEnableAutoImageResize().Checked = True
        Else
            GetEnableAutoImageResize().Checked = False
        End If
        If Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).GetValue(RegistryNames.eaa, 0) = 1 Then
            GetEnableDomStorage().Checked = True
        Else
            GetEnableDomStorage().Checked = False
        End If
        If Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).GetValue(RegistryNames.DF, 0) = 1 Then
            GetEnableSmoothScrolling().Checked = True
        Else
            GetEnableSmoothScrolling().Checked = False
        End If

        If Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).GetValue(RegistryNames.eA, 0) = 1 Then
            GetUseSoftwareRendering().Checked = True
        Else
            GetUseSoftwareRendering().Checked = False
        End If

        If Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).GetValue(RegistryNames.eB, RegistryNames.aL) = RegistryNames.ala Then
            GetShowHttpErrors().Checked = True
        Else
            GetShowHttpErrors().Checked = False
        End If

        If Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).GetValue(RegistryNames.eC, RegistryNames.aL) = RegistryNames.ala Then
            GetDisableScriptDebugging().Checked = True
        Else
            GetDisableScriptDebugging().Checked = False
        End If

        If Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).GetValue(RegistryNames.eba, 0) = 1 Then
            GetEnableDoNotTrack().Checked = True
        Else
            GetEnableDoNotTrack().Checked = False
        End If
        If Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).GetValue(RegistryNames.eca, RegistryNames.aL) = RegistryNames.ala Then
            GetEnableThirdParty().Checked = True
        Else
            GetEnableThirdParty().Checked = False
        End If

        ' Inverted sense: checked when the value is 0. A missing value reads as 1.
        If Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.eD).GetValue(RegistryNames.eda, 1) = 0 Then
            GetDisableCompatibilityView().Checked = True
        Else
            GetDisableCompatibilityView().Checked = False
        End If

        If Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.EWa).GetValue(RegistryNames.Ewb, 0) = 1 Then
            GetEnableCaret().Checked = True
        Else
            GetEnableCaret().Checked = False
        End If

        If Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.au).GetValue(RegistryNames.eF, 0) = 1 Then
            GetWarnOnClosingMultipleTabs().Checked = True
        Else
            GetWarnOnClosingMultipleTabs().Checked = False
        End If

        If Registry.CurrentUser.OpenSubKey(RegistryNames.fh, True).GetValue(RegistryNames.BZ, 0) = 1 Then
            GetEnableSuggestedSites().Checked = True
        Else
            GetEnableSuggestedSites().Checked = False
        End If

        ' IETab deletes this value when unchecked, so a missing value means unchecked.
        If Registry.CurrentUser.OpenSubKey(RegistryNames.fI, True).GetValue(RegistryNames.ee, 0) = 1 Then
            GetEnableMenuBar().Checked = True
        Else
            GetEnableMenuBar().Checked = False
        End If
    End Sub
End Class
