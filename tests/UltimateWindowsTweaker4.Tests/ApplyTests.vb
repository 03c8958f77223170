''' <summary>
''' Jobs 4 and 5: every tweak control shows what the registry holds on open, and Apply Tweaks
''' writes the choices of the section in view; then the rules the apply subs rest on.
''' </summary>
Public Class ApplyTests
    ''' <summary>
    ''' Walks the path down from the hive and creates each missing subkey with CreateSubKey, so a
    ''' test can seed or read a key that may not exist yet; each step returns a key opened for
    ''' writing, and the last key reached is returned.
    ''' </summary>
    Private Shared Function Key(hive As RegistryKey, ParamArray path As String()) As RegistryKey
        Dim k = hive
        For Each name In path
            k = k.CreateSubKey(name)
        Next
        Return k
    End Function

    ''' <summary>
    ''' The values are seeded before the window opens because the checks expect the controls to take
    ''' their state from the registry as the form loads. One option is left unseeded to show that a
    ''' missing value leaves its box unchecked.
    ''' </summary>
    Public Sub TestOpenShowsWhatTheRegistryHolds()
        SkipFirstRunNotice()
        Key(Registry.CurrentUser, RegistryNames.TextD1(), RegistryNames.TextP1(), RegistryNames.TextCX00(), RegistryNames.TextQ1(), RegistryNames.TextCI01(), RegistryNames.TextCR10()).SetValue(RegistryNames.TextEN10(), 1)
        ' The quick action box is expected to be checked by a stored 0, so for this option a 0
        ' means the tweak is on.
        Key(Registry.LocalMachine, RegistryNames.TextAW00(), RegistryNames.TextAX01()).SetValue(RegistryNames.TextAX00(), 0)
        ' This option is seeded with text data rather than a number, and the box is still expected
        ' to read it as on.
        Key(Registry.CurrentUser, RegistryNames.TextAO00()).SetValue(RegistryNames.TextAP01(), RegistryNames.TextAQ01())
        ' A start value of 4 under this service key is what the test expects the search indexer
        ' box to show as turned off.
        Key(Registry.LocalMachine, RegistryNames.TextCC00(), RegistryNames.TextCD01(), RegistryNames.TextCD00(), RegistryNames.TextDE01()).SetValue(RegistryNames.TextCY10(), 4)
        Dim main = OpenMainWindow()
        Check(main.ClockForever.Checked, "the taskbar clock option shows its stored 1")
        Check(main.DisableQuickAction.Checked, "the quick action option shows its stored 0")
        Check(main.DisableAppAccessUserAccount.Checked, "the app access option shows its stored text")
        Check(main.turnoffsearchindexer.Checked, "the search indexer shows its disabled start value")
        Check(Not main.DisableAppAccessMessages.Checked, "an option with nothing stored stays unchecked")
    End Sub

    Public Sub TestApplyTweaksWritesTheSectionInViewAndNotifies()
        SkipFirstRunNotice()
        ' The Control Panel key is kept open so its value can be read after each apply. It is
        ' seeded with 0 so that a later 1 can only come from Apply Tweaks.
        Dim controlPanel = Key(Registry.LocalMachine, RegistryNames.TextCY00(), RegistryNames.TextP1(), RegistryNames.TextCX00(), RegistryNames.TextQ1(), RegistryNames.TextCI01(), RegistryNames.TextCR10())
        controlPanel.SetValue(RegistryNames.TextEK10(), 0)
        Dim main = OpenMainWindow()
        ' Only the Customization section is in view here. The Security and Privacy options are
        ' ticked as well, but the checks expect them to stay unwritten until their own section is
        ' shown.
        ClickLink(main.sidecustomiza)
        main.ClockForever.Checked = True
        main.CheckByDefaultDoForAllCurrent.Checked = True
        main.DisableControlPanel.Checked = True
        main.DisableAppAccessUserAccount.Checked = True
        Click(main.Button1)
        Check(Key(Registry.CurrentUser, RegistryNames.TextD1(), RegistryNames.TextP1(), RegistryNames.TextCX00(), RegistryNames.TextQ1(), RegistryNames.TextCI01(), RegistryNames.TextCR10()).GetValue(RegistryNames.TextEN10()) = 1, "Taskbar: the clock option is written")
        Check(Key(Registry.CurrentUser, RegistryNames.UserBaseKey(), RegistryNames.ActionSubKey()).GetValue(RegistryNames.ActionValue()) = 1, "File Explorer: the option is written")
        Check(controlPanel.GetValue(RegistryNames.TextEK10()) = 0, "Security, not in view, is left as it was")
        Check(main.NotifyIcon1.Visible, "the tray notice is shown")
        ClickLink(main.sidesecurity)
        ' The options ticked earlier stay checked when the section changes, so this second apply
        ' with Security in view writes both the Control Panel restriction and the Privacy access
        ' value.
        Click(main.Button1)
        Check(controlPanel.GetValue(RegistryNames.TextEK10()) = 1, "Security: the Control Panel restriction is written")
        Check(Registry.CurrentUser.OpenSubKey(RegistryNames.UserAccountAccessKey()).GetValue(RegistryNames.AccessValueName()) = RegistryNames.AccessDeniedData(), "Privacy: app access is denied")
    End Sub

    Public Sub TestUncheckedOptionsAreDeletedOrInvertedAsEachRuleSays()
        SkipFirstRunNotice()
        Dim main = OpenMainWindow()
        ClickLink(main.sidecustomiza)
        ' The value is seeded after the window has opened, so the form keeps its own state for the
        ' option and the apply has a stored 1 to remove.
        Key(Registry.CurrentUser, RegistryNames.UserBaseKey(), RegistryNames.ActionSubKey()).SetValue(RegistryNames.ActionValue(), 1)
        main.CheckByDefaultDoForAllCurrent.Checked = False
        main.DisableTaskbarAndStartJumplists.Checked = True
        Click(main.Button1)
        ' Comparing with Is Nothing tells a deleted value apart from one that was set to 0.
        Check(Key(Registry.CurrentUser, RegistryNames.UserBaseKey(), RegistryNames.ActionSubKey()).GetValue(RegistryNames.ActionValue()) Is Nothing, "an unchecked option whose rule deletes is deleted, not zeroed")
        ' For the jump-list option the data is inverted: checked stores 0 and unchecked stores 1,
        ' as the next apply checks.
        Check(Registry.CurrentUser.OpenSubKey(RegistryNames.OptionsKey()).GetValue(RegistryNames.JumpListsValue()) = 0, "an inverted option writes 0 when checked")
        main.DisableTaskbarAndStartJumplists.Checked = False
        Click(main.Button1)
        Check(Registry.CurrentUser.OpenSubKey(RegistryNames.OptionsKey()).GetValue(RegistryNames.JumpListsValue()) = 1, "an inverted option writes 1 when unchecked")
        ' The access value is seeded as denied, so the unchecked box must overwrite it with the
        ' allowed data rather than delete it.
        Key(Registry.CurrentUser, RegistryNames.MessagingAccessKey()).SetValue(RegistryNames.AccessValueName(), RegistryNames.AccessDeniedData())
        ClickLink(main.sidesecurity)
        main.DisableAppAccessMessages.Checked = False
        Click(main.Button1)
        Check(Registry.CurrentUser.OpenSubKey(RegistryNames.MessagingAccessKey()).GetValue(RegistryNames.AccessValueName()) = RegistryNames.AccessAllowedData(), "an unchecked access option writes allowed")
    End Sub
End Class
