' Turns the form's checkbox, text box and slider states into registry writes and into window and
' label changes. ApplyRegistryTweaks2 and IETab each read a series of checkboxes. For each one
' they either write a key or value or remove it, under On Error Resume Next so that one failing
' write does not stop the rest. The Show and Set handlers copy slider positions into labels or
' paired controls, and ResetThumbnailSlidersToDefaults returns the thumbnail sliders and their
' labels to strings held in RegistryNames. Each side LinkClicked method switches section: it bolds
' one sidebar link, sets the visibility of the action controls, calls RemoveTab and then adds that
' section's pages to TabControl1.
Imports Microsoft.Win32

Partial Public Class App1

    Inherits Form

    ''' <summary>
    ''' Applies four checkbox-driven tweaks in a fixed order, each writing keys and values or
    ''' removing them. Rerunning it with the same checkbox states gives the same result, because
    ''' CreateSubKey opens an existing key instead of failing and every delete passes False, so a
    ''' key or value that is already gone raises nothing.
    ''' </summary>
    Private Sub ApplyRegistryTweaks2()
        ' Any statement that raises is skipped and execution resumes at the next one. For example,
        ' OpenSubKey returns Nothing when a parent key is missing, and the chained call then
        ' fails. A tweak can therefore be left partly applied without any message.
        On Error Resume Next
        If GetCastToDevice().Checked = True Then
            ' Checked stores RegistryNames.g as the data of the value named by RegistryValueName
            ' under the aCa subkey, creating aCa first if it is absent.
            Registry.LocalMachine.OpenSubKey(RegistryNames.ab, True).CreateSubKey(RegistryNames.aCa).SetValue(RegistryValueName, RegistryNames.g)
        Else
            ' Unchecked removes only that value and keeps the aCa subkey; the False argument stops
            ' DeleteValue from raising when the value is already absent.
            Registry.LocalMachine.OpenSubKey(RegistryNames.ab, True).CreateSubKey(RegistryNames.aCa).DeleteValue(RegistryValueName, False)
        End If
        ' shexreg and shexregico hold the default-value data for the aea and Fya keys below. They
        ' are reassigned before the 3D paint block, so these writes must stay ahead of those
        ' assignments.
        Dim shexreg As String = RegistryNames.FR
        Dim shexregico As String = RegistryNames.Fra
        ' The sense is inverted compared with the block above: a checked box deletes the aDa tree
        ' and an unchecked box rebuilds it.
        If GetScanWithWindowsDef().Checked = True Then
            ' DeleteSubKeyTree removes aDa together with every subkey and value beneath it; False
            ' suppresses the error when aDa does not exist.
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ac, True).DeleteSubKeyTree(RegistryNames.aDa, False)
        Else
            ' The key returned here is not kept, so the next line reopens aDa as writable to get a
            ' handle for adding children.
            Registry.ClassesRoot.OpenSubKey(RegistryNames.ac, True).CreateSubKey(RegistryNames.aDa)
            Dim valuers As Microsoft.Win32.RegistryKey = Registry.ClassesRoot.OpenSubKey(RegistryNames.ac, True).OpenSubKey(RegistryNames.aDa, True)
            ' FSa receives two values, g and then FT, the second through a fresh writable open; FU
            ' receives only its g value.
            valuers.CreateSubKey(RegistryNames.FSa).SetValue(RegistryNames.g, RegistryNames.Fsb)
            valuers.OpenSubKey(RegistryNames.FSa, True).SetValue(RegistryNames.FT, RegistryNames.Fta)
            valuers.CreateSubKey(RegistryNames.FU).SetValue(RegistryNames.g, RegistryNames.Fua)
        End If
        ' Removal deletes aea under four ClassesRoot parents (FV, Fva, FW, Fwa). The unchecked
        ' branch rebuilds aea under four LocalMachine parents (FX, Fxa, ad, FY), so the two
        ' branches work on different hives and different parent names.
        If GetRemove3DBuilder().Checked = True Then
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FV, True).DeleteSubKeyTree(RegistryNames.aea, False)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.Fva, True).DeleteSubKeyTree(RegistryNames.aea, False)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.FW, True).DeleteSubKeyTree(RegistryNames.aea, False)
            Registry.ClassesRoot.OpenSubKey(RegistryNames.Fwa, True).DeleteSubKeyTree(RegistryNames.aea, False)
        Else
            ' Each of the four parents gets an aea subkey whose g value is shexreg. Other values
            ' already present in an existing aea key are left as they are.
            Registry.LocalMachine.OpenSubKey(RegistryNames.FX, True).CreateSubKey(RegistryNames.aea).SetValue(RegistryNames.g, shexreg)
            Registry.LocalMachine.OpenSubKey(RegistryNames.Fxa, True).CreateSubKey(RegistryNames.aea).SetValue(RegistryNames.g, shexreg)
            Registry.LocalMachine.OpenSubKey(RegistryNames.ad, True).CreateSubKey(RegistryNames.aea).SetValue(RegistryNames.g, shexreg)
            Registry.LocalMachine.OpenSubKey(RegistryNames.FY, True).CreateSubKey(RegistryNames.aea).SetValue(RegistryNames.g, shexreg)


            ' The Fya subkey under the same four parents gets an FZ value holding shexregico. The
            ' parents are visited in reverse order to the block above, which has no effect on the
            ' result.
            Registry.LocalMachine.OpenSubKey(RegistryNames.FY, True).CreateSubKey(RegistryNames.Fya).SetValue(RegistryNames.FZ, shexregico)
            Registry.LocalMachine.OpenSubKey(RegistryNames.ad, True).CreateSubKey(RegistryNames.Fya).SetValue(RegistryNames.FZ, shexregico)
            Registry.LocalMachine.OpenSubKey(RegistryNames.Fxa, True).CreateSubKey(RegistryNames.Fya).SetValue(RegistryNames.FZ, shexregico)
            Registry.LocalMachine.OpenSubKey(RegistryNames.FX, True).CreateSubKey(RegistryNames.Fya).SetValue(RegistryNames.FZ, shexregico)
        End If
        ' From here on both variables carry the data for the aE and fE keys of the next tweak.
        shexreg = RegistryNames.Fza
        shexregico = RegistryNames.fAa
        ' Checked removes aE from eleven LocalMachine parents: FX, Fxa, ad and FY, then fa, fB,
        ' fba, fC, fca, fD and fda. A parent that cannot be opened only causes its own line to be
        ' skipped.
        If GetEdit3DPaint().Checked = True Then
            Registry.LocalMachine.OpenSubKey(RegistryNames.FX, True).DeleteSubKeyTree(RegistryNames.aE, False)
            Registry.LocalMachine.OpenSubKey(RegistryNames.Fxa, True).DeleteSubKeyTree(RegistryNames.aE, False)
            Registry.LocalMachine.OpenSubKey(RegistryNames.ad, True).DeleteSubKeyTree(RegistryNames.aE, False)
            Registry.LocalMachine.OpenSubKey(RegistryNames.FY, True).DeleteSubKeyTree(RegistryNames.aE, False)

            Registry.LocalMachine.OpenSubKey(RegistryNames.fa, True).DeleteSubKeyTree(RegistryNames.aE, False)
            Registry.LocalMachine.OpenSubKey(RegistryNames.fB, True).DeleteSubKeyTree(RegistryNames.aE, False)
            Registry.LocalMachine.OpenSubKey(RegistryNames.fba, True).DeleteSubKeyTree(RegistryNames.aE, False)
            Registry.LocalMachine.OpenSubKey(RegistryNames.fC, True).DeleteSubKeyTree(RegistryNames.aE, False)
            Registry.LocalMachine.OpenSubKey(RegistryNames.fca, True).DeleteSubKeyTree(RegistryNames.aE, False)
            Registry.LocalMachine.OpenSubKey(RegistryNames.fD, True).DeleteSubKeyTree(RegistryNames.aE, False)
            Registry.LocalMachine.OpenSubKey(RegistryNames.fda, True).DeleteSubKeyTree(RegistryNames.aE, False)
        Else
            ' Unchecked recreates two keys under each of the same eleven parents: an aE key whose
            ' g value is shexreg and an fE key whose g value is shexregico.
            Registry.LocalMachine.OpenSubKey(RegistryNames.FY, True).CreateSubKey(RegistryNames.aE).SetValue(RegistryNames.g, shexreg)
            ' fE data is stored as ExpandString, so readers expand any %NAME% environment
            ' references in shexregico, while aE data stays a plain String.
            Registry.LocalMachine.OpenSubKey(RegistryNames.FY, True).CreateSubKey(RegistryNames.fE).SetValue(RegistryNames.g, shexregico, RegistryValueKind.ExpandString)

            Registry.LocalMachine.OpenSubKey(RegistryNames.Fxa, True).CreateSubKey(RegistryNames.aE).SetValue(RegistryNames.g, shexreg)
            Registry.LocalMachine.OpenSubKey(RegistryNames.Fxa, True).CreateSubKey(RegistryNames.fE).SetValue(RegistryNames.g, shexregico, RegistryValueKind.ExpandString)

            Registry.LocalMachine.OpenSubKey(RegistryNames.ad, True).CreateSubKey(RegistryNames.aE).SetValue(RegistryNames.g, shexreg)
            Registry.LocalMachine.OpenSubKey(RegistryNames.ad, True).CreateSubKey(RegistryNames.fE).SetValue(RegistryNames.g, shexregico, RegistryValueKind.ExpandString)

            Registry.LocalMachine.OpenSubKey(RegistryNames.FX, True).CreateSubKey(RegistryNames.aE).SetValue(RegistryNames.g, shexreg)
            Registry.LocalMachine.OpenSubKey(RegistryNames.FX, True).CreateSubKey(RegistryNames.fE).SetValue(RegistryNames.g, shexregico, RegistryValueKind.ExpandString)


            Registry.LocalMachine.OpenSubKey(RegistryNames.fa, True).CreateSubKey(RegistryNames.aE).SetValue(RegistryNames.g, shexreg)
            Registry.LocalMachine.OpenSubKey(RegistryNames.fa, True).CreateSubKey(RegistryNames.fE).SetValue(RegistryNames.g, shexregico, RegistryValueKind.ExpandString)

            Registry.LocalMachine.OpenSubKey(RegistryNames.fB, True).CreateSubKey(RegistryNames.aE).SetValue(RegistryNames.g, shexreg)
            Registry.LocalMachine.OpenSubKey(RegistryNames.fB, True).CreateSubKey(RegistryNames.fE).SetValue(RegistryNames.g, shexregico, RegistryValueKind.ExpandString)

            Registry.LocalMachine.OpenSubKey(RegistryNames.fba, True).CreateSubKey(RegistryNames.aE).SetValue(RegistryNames.g, shexreg)
            Registry.LocalMachine.OpenSubKey(RegistryNames.fba, True).CreateSubKey(RegistryNames.fE).SetValue(RegistryNames.g, shexregico, RegistryValueKind.ExpandString)

            Registry.LocalMachine.OpenSubKey(RegistryNames.fC, True).CreateSubKey(RegistryNames.aE).SetValue(RegistryNames.g, shexreg)
            Registry.LocalMachine.OpenSubKey(RegistryNames.fC, True).CreateSubKey(RegistryNames.fE).SetValue(RegistryNames.g, shexregico, RegistryValueKind.ExpandString)

            Registry.LocalMachine.OpenSubKey(RegistryNames.fca, True).CreateSubKey(RegistryNames.aE).SetValue(RegistryNames.g, shexreg)
            Registry.LocalMachine.OpenSubKey(RegistryNames.fca, True).CreateSubKey(RegistryNames.fE).SetValue(RegistryNames.g, shexregico, RegistryValueKind.ExpandString)

            Registry.LocalMachine.OpenSubKey(RegistryNames.fD, True).CreateSubKey(RegistryNames.aE).SetValue(RegistryNames.g, shexreg)
            Registry.LocalMachine.OpenSubKey(RegistryNames.fD, True).CreateSubKey(RegistryNames.fE).SetValue(RegistryNames.g, shexregico, RegistryValueKind.ExpandString)

            Registry.LocalMachine.OpenSubKey(RegistryNames.fda, True).CreateSubKey(RegistryNames.aE).SetValue(RegistryNames.g, shexreg)
            Registry.LocalMachine.OpenSubKey(RegistryNames.fda, True).CreateSubKey(RegistryNames.fE).SetValue(RegistryNames.g, shexregico, RegistryValueKind.ExpandString)

        End If
    End Sub
    ''' <summary>
    ''' Writes every browser option on this tab in one pass: first the home page text, then one
    ''' value per checkbox, mostly under the EU, Ev and eJ keys of CurrentUser. Options use three
    ''' encodings: DWord 1/0, DWord 3/0 for eja and eK, and the strings RegistryNames.ala and aL.
    ''' Several checkboxes are inverted, with checked writing 0.
    ''' </summary>
    Sub IETab()
        ' A failing write, such as one under a key that cannot be opened, is skipped, so the
        ' remaining options are still applied.
        On Error Resume Next
        ' The home page text is written exactly as typed, with no checking; an empty text box
        ' writes an empty string.
        Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.Eua, GetHomePageTextBox().Text, RegistryValueKind.String)

        ' Makes sure eGa exists under Ev and fea exists under Bb; the returned keys are discarded,
        ' so only the key creation matters.
        Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.eGa)
        Registry.CurrentUser.OpenSubKey(RegistryNames.Bb, True).CreateSubKey(RegistryNames.fea)
        ' Checked writes fFa with DWord kind, so SetValue must convert that string to a 32-bit
        ' integer and raises if it cannot, which the error handler then skips. Unchecked deletes
        ' the value instead of writing 0.
        If GetSpeedUpIe().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.cf, True).SetValue(RegistryNames.efa, RegistryNames.fFa, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.cf, True).DeleteValue(RegistryNames.efa, False)
        End If
        ' Stored as DWord 1 when checked and 0 when unchecked, so unlike efa above, this value is
        ' always present after a successful run.
        If GetShowTabsBelowAddressBar().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.ff, True).SetValue(RegistryNames.eg, 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.ff, True).SetValue(RegistryNames.eg, 0, RegistryValueKind.DWord)
        End If

        ' ClearType, download notification, tab-bar auto-hide and full screen all follow one
        ' pattern: the EU value is the string RegistryNames.ala when checked and RegistryNames.aL
        ' when not, written as String kind, not DWord.
        If GetUseClearType().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eH, RegistryNames.ala, RegistryValueKind.String)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eH, RegistryNames.aL, RegistryValueKind.String)
        End If
        If GetNotifyWhenDownloadCompletes().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eha, RegistryNames.ala, RegistryValueKind.String)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eha, RegistryNames.aL, RegistryValueKind.String)
        End If
        If GetAutoHideTabBar().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eI, RegistryNames.ala, RegistryValueKind.String)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eI, RegistryNames.aL, RegistryValueKind.String)
        End If
        If GetLoadInFullScreen().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eia, RegistryNames.ala, RegistryValueKind.String)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eia, RegistryNames.aL, RegistryValueKind.String)
        End If


        ' Creates fG under cf and fga under fG in one chain; whichever already exists is simply
        ' opened.
        Registry.CurrentUser.OpenSubKey(RegistryNames.cf, True).CreateSubKey(RegistryNames.fG).CreateSubKey(RegistryNames.fga)
        ' The two scripting options store DWord 3 when checked and 0 when unchecked under eJ. If
        ' eJ cannot be opened, each of these writes is skipped.
        If GetDisableScriptingOfJava().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.eJ, True).SetValue(RegistryNames.eja, 3, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.eJ, True).SetValue(RegistryNames.eja, 0, RegistryValueKind.DWord)
        End If
        If GetDisableActiveScripting().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.eJ, True).SetValue(RegistryNames.eK, 3, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.eJ, True).SetValue(RegistryNames.eK, 0, RegistryValueKind.DWord)
        End If

        ' Creates fHa under cf if it is absent; the handle is not used.
        Registry.CurrentUser.OpenSubKey(RegistryNames.cf, True).CreateSubKey(RegistryNames.fHa)

        ' Inverted: checked stores 0 and unchecked stores 1 in eL under eka.
        If GetClearCacheOnExit().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.eka, True).SetValue(RegistryNames.eL, 0, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.eka, True).SetValue(RegistryNames.eL, 1, RegistryValueKind.DWord)
        End If

        ' The SmartScreen, executable and signature options write into subkeys of Ev that
        ' CreateSubKey makes on demand, so these writes succeed when EX or Ey is missing as long
        ' as Ev itself opens.
        If GetEnableSmartScreen().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.EX).SetValue(RegistryNames.Exa, 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.EX).SetValue(RegistryNames.Exa, 0, RegistryValueKind.DWord)
        End If
        If GetAllowRunningExecutables().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.Ey).SetValue(RegistryNames.EZ, 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.Ey).SetValue(RegistryNames.EZ, 0, RegistryValueKind.DWord)
        End If
        ' Uses the same Ey subkey as the previous option, but with an ala/aL String value instead
        ' of a DWord.
        If GetCheckExecSignatures().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.Ey).SetValue(RegistryNames.Eza, RegistryNames.ala, RegistryValueKind.String)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.Ey).SetValue(RegistryNames.Eza, RegistryNames.aL, RegistryValueKind.String)
        End If
        If GetEnableAutoImageResize().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.EYa, RegistryNames.ala, RegistryValueKind.String)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.EYa, RegistryNames.aL, RegistryValueKind.String)
        End If
        ' DOM storage, smooth scrolling and software rendering store DWord 1/0 under EU; the HTTP
        ' error and script debugging options after them go back to the ala/aL strings.
        If GetEnableDomStorage().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eaa, 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eaa, 0, RegistryValueKind.DWord)
        End If
        If GetEnableSmoothScrolling().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.DF, 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.DF, 0, RegistryValueKind.DWord)
        End If

        If GetUseSoftwareRendering().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eA, 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eA, 0, RegistryValueKind.DWord)
        End If

        If GetShowHttpErrors().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eB, RegistryNames.ala, RegistryValueKind.String)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eB, RegistryNames.aL, RegistryValueKind.String)
        End If

        If GetDisableScriptDebugging().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eC, RegistryNames.ala, RegistryValueKind.String)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eC, RegistryNames.aL, RegistryValueKind.String)
        End If

        ' Do-not-track is DWord 1/0, while the third-party option right after it is an ala/aL
        ' string, so each option keeps its own value kind.
        If GetEnableDoNotTrack().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eba, 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eba, 0, RegistryValueKind.DWord)
        End If
        If GetEnableThirdParty().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eca, RegistryNames.ala, RegistryValueKind.String)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.EU, True).SetValue(RegistryNames.eca, RegistryNames.aL, RegistryValueKind.String)
        End If

        ' Inverted like the cache option: checked writes 0 to eda under the eD subkey, and
        ' unchecked writes 1.
        If GetDisableCompatibilityView().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.eD).SetValue(RegistryNames.eda, 0, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.eD).SetValue(RegistryNames.eda, 1, RegistryValueKind.DWord)
        End If

        ' The caret and multiple-tab warning options each create their own subkey under Ev (EWa
        ' and au) and store DWord 1/0.
        If GetEnableCaret().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.EWa).SetValue(RegistryNames.Ewb, 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.EWa).SetValue(RegistryNames.Ewb, 0, RegistryValueKind.DWord)
        End If

        If GetWarnOnClosingMultipleTabs().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.au).SetValue(RegistryNames.eF, 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.Ev, True).CreateSubKey(RegistryNames.au).SetValue(RegistryNames.eF, 0, RegistryValueKind.DWord)
        End If

        ' fh is opened, not created, so BZ is written only when fh already exists.
        If GetEnableSuggestedSites().Checked = True Then

            Registry.CurrentUser.OpenSubKey(RegistryNames.fh, True).SetValue(RegistryNames.BZ, 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.fh, True).SetValue(RegistryNames.BZ, 0, RegistryValueKind.DWord)
        End If

        ' Builds the am, CV, eEa chain, creating whichever parts are missing; the resulting handle
        ' is discarded.
        Registry.CurrentUser.OpenSubKey(RegistryNames.am, True).CreateSubKey(RegistryNames.CV).CreateSubKey(RegistryNames.eEa)
        ' Checked writes DWord 1 to ee under fI. Unchecked removes ee, and False keeps DeleteValue
        ' quiet when ee is already gone.
        If GetEnableMenuBar().Checked = True Then
            Registry.CurrentUser.OpenSubKey(RegistryNames.fI, True).SetValue(RegistryNames.ee, 1, RegistryValueKind.DWord)
        Else
            Registry.CurrentUser.OpenSubKey(RegistryNames.fI, True).DeleteValue(RegistryNames.ee, False)
        End If


    End Sub
    ''' <summary>
    ''' Passes 0 to ShowWindow when checked and 1 when unchecked for FirstWindowHandle; with the
    ''' Win32 ShowWindow these mean hide and show-normal, so a ticked box hides the window. No error
    ''' handler is set, so a failure here reaches the caller.
    ''' </summary>
    Private Sub ToggleTaskbarWindow(fa As Object, fb As EventArgs)
        If TaskbarCheckBox.Checked = True Then
            ShowWindow(FirstWindowHandle, 0)
        Else
            ShowWindow(FirstWindowHandle, 1)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as ToggleTaskbarWindow, applied to SecondWindowHandle and driven by the
    ''' TaskbarButtons checkbox.
    ''' </summary>
    Private Sub ToggleTaskbarButtonsWindow(fa As Object, fb As EventArgs)
        If TaskbarButtons.Checked = True Then
            ShowWindow(SecondWindowHandle, 0)
        Else
            ShowWindow(SecondWindowHandle, 1)
        End If
    End Sub
    ''' <summary>
    ''' Restores seven sliders from three RegistryNames strings: Eq for both thumbnail-size bars, ES
    ''' for all four margin bars and EP for the delay bar. CInt must parse each string, and the
    ''' result must lie within the bar's Minimum and Maximum, or the assignment raises. With no
    ''' error handler, the reset then stops part way.
    ''' </summary>
    Private Sub ResetThumbnailSlidersToDefaults(fa As Object, fb As EventArgs)
        GetMinThumbnailBar().Value = CInt(RegistryNames.Eq)
        GetMaxThumbnailBar().Value = CInt(RegistryNames.Eq)
        GetTopMarginBar().Value = CInt(RegistryNames.ES)
        BottomMarginTrackBar.Value = CInt(RegistryNames.ES)
        LeftMarginTrackBar.Value = CInt(RegistryNames.ES)
        RightMarginTrackBar.Value = CInt(RegistryNames.ES)
        DelayTrackBar.Value = CInt(RegistryNames.EP)

        ' The labels are set from the same strings, not from the bar values. Slide1 and Slide11
        ' pair with the minimum and maximum thumbnail bars, Slide2 to Slide5 with the top, bottom,
        ' left and right margins, and Val with the delay bar.
        GetSlide1().Text = RegistryNames.Eq
        GetSlide11().Text = RegistryNames.Eq
        GetSlide2().Text = RegistryNames.ES
        GetSlide3().Text = RegistryNames.ES
        GetSlide4().Text = RegistryNames.ES
        GetSlide5().Text = RegistryNames.ES
        GetVal().Text = RegistryNames.EP

        ' Confirms the reset with a balloon tip from the tray icon, requesting a 7000 millisecond
        ' display with fia as the title and fJ as the text.
        GetNotifyIcon1().ShowBalloonTip(7000, RegistryNames.fia, RegistryNames.fJ, ToolTipIcon.Info)

    End Sub

    'Real Time Events
    Private Sub ShowMinThumbnailBarValue(fa As Object, e As EventArgs)
        ' Each Show handler copies its bar's current Value into the paired label, using the same
        ' pairing as ResetThumbnailSlidersToDefaults.
        GetSlide1().Text = CStr(GetMinThumbnailBar().Value)
    End Sub
    Private Sub ShowTopMarginBarValue(fa As Object, e As EventArgs)
        GetSlide2().Text = CStr(GetTopMarginBar().Value)
    End Sub
    Private Sub ShowBottomMarginBarValue(fa As Object, e As EventArgs)
        GetSlide3().Text = CStr(BottomMarginTrackBar.Value)
    End Sub
    Private Sub ShowLeftMarginBarValue(fa As Object, e As EventArgs)
        ' Assigning the Integer straight to Text relies on implicit conversion, which compiles
        ' only with Option Strict Off; the CStr calls above give the same text.
        GetSlide4().Text = LeftMarginTrackBar.Value
    End Sub
    Private Sub ShowRightMarginBarValue(fa As Object, e As EventArgs)
        GetSlide5().Text = RightMarginTrackBar.Value
    End Sub
    Private Sub ShowMaxThumbnailBarValue(fa As Object, e As EventArgs)
        ' Slide11, not a sixth Slide label, shows the maximum thumbnail slider, matching the
        ' pairing in ResetThumbnailSlidersToDefaults.
        GetSlide11().Text = GetMaxThumbnailBar().Value
    End Sub
    Private Sub ShowThumbnailDelayBarValue(fa As Object, e As EventArgs)
        ' The delay bar's value goes to the Val label through the same implicit conversion.
        GetVal().Text = DelayTrackBar.Value
    End Sub


    Private Sub SetKillAppsTimeoutNumericFromSlider(fa As Object, e As EventArgs)
        ' Copies the slider value one way into its paired control; none of these handlers copies a
        ' change back from the control to the slider.
        GetFirst().Value = GetFirstBar().Value
    End Sub
    Private Sub SetEndServicesTimeoutNumericFromSlider(fa As Object, e As EventArgs)
        ' Same one-way copy, from GetSecondBar() into GetSecond().
        GetSecond().Value = GetSecondBar().Value
    End Sub
    Private Sub SetHungAppTimeoutNumericFromSlider(fa As Object, e As EventArgs)
        ' Same one-way copy, from GetThirdBar() into GetThird().
        GetThird().Value = GetThirdBar().Value
    End Sub

    ''' <summary>
    ''' Switches to the system-information section. It hides the three numbered buttons,
    ''' ExecutiveInfoBar and ActionButton, bolds only its own link and adds SysInfoPage as the only
    ''' page.
    ''' </summary>
    Public Sub sidesysinfo_LinkClicked()
        GetButtonThree().Visible = False
        GetButtonTwo().Visible = False
        GetButtonOne().Visible = False
        GetExecutiveInfoBar().Visible = False
        ActionButton.Visible = False
        ' Every new Font takes its family and size from the sysinfo link, so all nine links share
        ' that one link's family and size and differ only in Bold versus Regular. Every side
        ' LinkClicked method builds its fonts this way.
        GetSideSysInfoLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Bold)
        GetSideCustomizaLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideUserLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSidePerformanceLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideSecurityLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideAdditionalLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideIeLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetAboutLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideUnnamedLinkLabel().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        ' RemoveTab runs before Add, so this section's pages are added to whatever RemoveTab
        ' leaves in TabControl1.
        RemoveTab()
        TabControl1.TabPages.Add(SysInfoPage)
    End Sub

    ''' <summary>
    ''' Customization section: shows the action buttons and info bar, bolds its own link and adds
    ''' five pages.
    ''' </summary>
    Public Sub sidecustomiza_LinkClicked()
        GetButtonThree().Visible = True
        GetButtonTwo().Visible = True
        GetButtonOne().Visible = True
        ActionButton.Visible = True
        GetExecutiveInfoBar().Visible = True
        GetSideSysInfoLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideCustomizaLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Bold)
        GetSideUserLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSidePerformanceLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideSecurityLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideAdditionalLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideIeLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetAboutLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideUnnamedLinkLabel().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        RemoveTab()
        ' The pages are appended in this order, which fixes their left-to-right order among the
        ' pages added here.
        TabControl1.TabPages.Add(GetWindows10TabPage())
        TabControl1.TabPages.Add(TaskbarPage)
        TabControl1.TabPages.Add(GetFileExplorerTab())
        TabControl1.TabPages.Add(GetUniversalUiTab())
        TabControl1.TabPages.Add(GetThisPcTabPage())
    End Sub

    ''' <summary>
    ''' User-accounts section, following the same pattern with UserAccountsPage as its only page. It
    ''' has no error handler, so a failure in any step reaches the caller.
    ''' </summary>
    Public Sub sideuser_LinkClicked()
        GetButtonThree().Visible = True
        GetButtonTwo().Visible = True
        GetButtonOne().Visible = True
        ActionButton.Visible = True
        GetExecutiveInfoBar().Visible = True
        GetSideSysInfoLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideCustomizaLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideUserLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Bold)
        GetSidePerformanceLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideSecurityLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideAdditionalLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideIeLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetAboutLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideUnnamedLinkLabel().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        RemoveTab()
        TabControl1.TabPages.Add(UserAccountsPage)
    End Sub

    ''' <summary>
    ''' Performance section. Unlike the sysinfo, customization and user handlers, it runs under On
    ''' Error Resume Next, so a failing step is skipped and the remaining steps still run.
    ''' </summary>
    Public Sub sideperformance_LinkClicked()
        On Error Resume Next
        GetButtonThree().Visible = True
        GetButtonTwo().Visible = True
        GetButtonOne().Visible = True
        ActionButton.Visible = True
        GetExecutiveInfoBar().Visible = True
        GetSideSysInfoLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideCustomizaLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideUserLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSidePerformanceLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Bold)
        GetSideSecurityLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideAdditionalLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideIeLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetAboutLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideUnnamedLinkLabel().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        RemoveTab()
        TabControl1.TabPages.Add(GetPerformanceTab())
    End Sub

    ''' <summary>
    ''' Security section, also under On Error Resume Next; it adds SecurityPage and then PrivacyTab
    ''' after RemoveTab.
    ''' </summary>
    Public Sub sidesecurity_LinkClicked()
        On Error Resume Next
        GetButtonThree().Visible = True
        GetButtonTwo().Visible = True
        GetButtonOne().Visible = True
        ActionButton.Visible = True
        GetExecutiveInfoBar().Visible = True
        GetSideSysInfoLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideCustomizaLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideUserLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSidePerformanceLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideSecurityLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Bold)
        GetSideAdditionalLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideIeLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetAboutLink().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        GetSideUnnamedLinkLabel().Font = New Font(GetSideSysInfoLink().Font.FontFamily, GetSideSysInfoLink().Font.Size, FontStyle.Regular)
        RemoveTab()
        TabControl1.TabPages.Add(SecurityPage)
        TabControl1.TabPages.Add(PrivacyTab)
    End Sub
End Class
