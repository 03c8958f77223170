' Applies the form's privacy and additional settings to the Windows registry. Each checkbox
' becomes one of two registry states, and slider or numeric values are copied in directly.
' TabPrivacy and TabAdditional read their controls in a fixed sequence and perform every write on
' each call, so an unchecked box actively restores the off state rather than leaving the registry
' alone. Both run under On Error Resume Next, so a missing key or a denied write drops only the
' statement that failed and the rest continue. The other Tab methods only delegate to other
' methods of the class, and a helper opens a writable per-file-type key under the classes root.
Imports Microsoft.Win32

Partial Public Class App1
    Inherits Form

#Region "Tweaks"
    ''' <summary>
    ''' Every toggle is written on every call, whatever its previous registry state. On Error Resume
    ''' Next covers the whole method. When OpenSubKey finds no key it returns Nothing, the chained
    ''' SetValue, CreateSubKey or DeleteValue then raises a null-reference error, and execution
    ''' resumes at the next statement. Each setting therefore succeeds or fails on its own, and
    ''' nothing reports which writes were skipped.
    ''' </summary>
    Public Sub TabPrivacy()
        On Error Resume Next
        'Доступ приложений к сведениям учетной записи
        If DisableAppAccessUserAccount.Checked = True Then
            ' Each app-access toggle writes the same value name under its own key, choosing
            ' between the shared denied and allowed data constants. No kind is passed, so the
            ' registry type follows the type of those constants. OpenSubKey is used, so a key that
            ' does not exist is not created and the write is skipped by the error handler.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserAccountAccessKey, True).SetValue(RegistryNames.AccessValueName, RegistryNames.AccessDeniedData)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserAccountAccessKey, True).SetValue(RegistryNames.AccessValueName, RegistryNames.AccessAllowedData)
        End If

        'Доступ приложений к сообщениям
        If DisableAppAccessMessages.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.MessagingAccessKey, True).SetValue(RegistryNames.AccessValueName, RegistryNames.AccessDeniedData)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.MessagingAccessKey, True).SetValue(RegistryNames.AccessValueName, RegistryNames.AccessAllowedData)
        End If

        'Доступ приложений к микрофону
        If DisableAppAccessMicrophone.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.MicrophoneAccessKey, True).SetValue(RegistryNames.AccessValueName, RegistryNames.AccessDeniedData)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.MicrophoneAccessKey, True).SetValue(RegistryNames.AccessValueName, RegistryNames.AccessAllowedData)
        End If

        'Доступ приложений к камере
        If DisableAppAccessCamera.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.CameraAccessKey, True).SetValue(RegistryNames.AccessValueName, RegistryNames.AccessDeniedData)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.CameraAccessKey, True).SetValue(RegistryNames.AccessValueName, RegistryNames.AccessAllowedData)
        End If

        'Доступ приложений к календарю
        If DisableAppAccessCalender.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.CalendarAccessKey, True).SetValue(RegistryNames.AccessValueName, RegistryNames.AccessDeniedData)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.CalendarAccessKey, True).SetValue(RegistryNames.AccessValueName, RegistryNames.AccessAllowedData)
        End If

        'Доступ к расположению
        If DisableLocationAccess.Checked = True Then
            ' Location is the only access toggle that writes two keys. The two writes are separate
            ' statements, so if the first key is missing the sensor value is still written.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.LocationAccessKey, True).SetValue(RegistryNames.AccessValueName, RegistryNames.AccessDeniedData)
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.LocationSensorKey, True).SetValue(RegistryNames.LocationSensorValueName, RegistryNames.DisabledData)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.LocationAccessKey, True).SetValue(RegistryNames.AccessValueName, RegistryNames.AccessAllowedData)
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.LocationSensorKey, True).SetValue(RegistryNames.LocationSensorValueName, RegistryNames.EnabledData)
        End If

        'Синхронизация параметров
        If DisableSyncSettings.Checked = True Then
            ' Checked writes 5 and unchecked writes 1 as a DWord. The value is always written and
            ' never deleted, so unchecking does not return it to an absent state.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SyncSettingsKey, True).SetValue(RegistryNames.SyncPolicyValueName, 5, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SyncSettingsKey, True).SetValue(RegistryNames.SyncPolicyValueName, 1, RegistryValueKind.DWord)
        End If

        'Wi-Fi Sense
        If DisableWiFiSense.Checked = True Then
            ' Reverting deletes the value instead of writing a number. Passing False as the second
            ' argument makes DeleteValue return quietly when the value is already absent, so
            ' applying twice raises no error.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WiFiSenseKey, True).SetValue(RegistryNames.WiFiSenseValueName, 0, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WiFiSenseKey, True).DeleteValue(RegistryNames.WiFiSenseValueName, False)
        End If

        'Телеметрия приложений
        If DisableApplicationTelemetry.Checked = True Then
            ' CreateSubKey opens the subkey if present or creates it, so only the parent policies
            ' key has to exist. The same subkey also receives the steps-recorder and inventory
            ' values further down.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WindowsPoliciesKey, True).CreateSubKey(RegistryNames.AppCompatSubKey).SetValue(RegistryNames.AppTelemetryValueName, 0, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WindowsPoliciesKey, True).CreateSubKey(RegistryNames.AppCompatSubKey).SetValue(RegistryNames.AppTelemetryValueName, 1, RegistryValueKind.DWord)
        End If

        'Обмен обновлениями Windows
        If DisableWinUpdateSharing.Checked = True Then
            ' The same download-mode number goes to both the user hive and the machine hive: 0
            ' when checked, 3 when unchecked. The two writes use different subkey and value-name
            ' constants under the same parent constant.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.CurrentVersionKey, True).CreateSubKey(RegistryNames.DeliveryOptimizationSubKey).SetValue(RegistryNames.DownloadModeValueName, 0, RegistryValueKind.DWord)
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey, True).CreateSubKey(RegistryNames.DeliveryOptimizationPolicySubKey).SetValue(RegistryNames.DownloadModePolicyValueName, 0, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.CurrentVersionKey, True).CreateSubKey(RegistryNames.DeliveryOptimizationSubKey).SetValue(RegistryNames.DownloadModeValueName, 3, RegistryValueKind.DWord)
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.CurrentVersionKey, True).CreateSubKey(RegistryNames.DeliveryOptimizationPolicySubKey).SetValue(RegistryNames.DownloadModePolicyValueName, 3, RegistryValueKind.DWord)
        End If

        'Cortana
        If DisableCortana.Checked = True Then
            ' Unchecking deletes the value rather than writing an enabled number, so the created
            ' subkey stays but holds no such value.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WindowsPoliciesKey, True).CreateSubKey(RegistryNames.CortanaSubKey).SetValue(RegistryNames.CortanaValueName, 0, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WindowsPoliciesKey, True).CreateSubKey(RegistryNames.CortanaSubKey).DeleteValue(RegistryNames.CortanaValueName, False)
        End If

        'Отзывы Windows
        If DisableWindowsFeedback.Checked = True Then
            ' Two nested CreateSubKey calls build the feedback path one level at a time, so both
            ' levels are created if missing; only the top key must already exist.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.FeedbackKey, True).CreateSubKey(RegistryNames.FeedbackSubKey).CreateSubKey(RegistryNames.FeedbackRulesSubKey).SetValue(RegistryNames.FeedbackValueName, 0, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.FeedbackKey, True).CreateSubKey(RegistryNames.FeedbackSubKey).CreateSubKey(RegistryNames.FeedbackRulesSubKey).DeleteValue(RegistryNames.FeedbackValueName, False)
        End If

        'Идентификатор рекламы
        If DisableAndResetAdvertisingId.Checked = True Then
            ' Checked writes 0 to the enabled value and then deletes the identifier value.
            ' Unchecked only writes 1, so an identifier deleted earlier is not restored here.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserCurrentVersionKey, True).CreateSubKey(RegistryNames.AdvertisingInfoSubKey).SetValue(RegistryNames.EnabledValueName, 0, RegistryValueKind.DWord)
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserCurrentVersionKey, True).CreateSubKey(RegistryNames.AdvertisingInfoSubKey).DeleteValue(RegistryNames.AdvertisingIdValueName, False)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserCurrentVersionKey, True).CreateSubKey(RegistryNames.AdvertisingInfoSubKey).SetValue(RegistryNames.EnabledValueName, 1, RegistryValueKind.DWord)
        End If

        'Средство записи действий
        If DisableStepsRecorder.Checked = True Then
            ' Polarity differs between toggles. Here checked writes 1 and unchecked writes 0, the
            ' reverse of the application-telemetry value above, so check which number each state
            ' uses before copying a block.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WindowsPoliciesKey, True).CreateSubKey(RegistryNames.AppCompatSubKey).SetValue(RegistryNames.StepsRecorderValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WindowsPoliciesKey, True).CreateSubKey(RegistryNames.AppCompatSubKey).SetValue(RegistryNames.StepsRecorderValueName, 0, RegistryValueKind.DWord)
        End If

        'Сборщик инвентаря
        If DisableInventoryCollector.Checked = True Then
            ' Checked writes 1. Unchecked deletes the value, so after a revert it is absent rather
            ' than 0.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WindowsPoliciesKey, True).CreateSubKey(RegistryNames.AppCompatSubKey).SetValue(RegistryNames.InventoryValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WindowsPoliciesKey, True).CreateSubKey(RegistryNames.AppCompatSubKey).DeleteValue(RegistryNames.InventoryValueName, False)
        End If

        'Обмен данными рукописного ввода
        If DisableHandwritingDataSharing.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WindowsPoliciesKey, True).CreateSubKey(RegistryNames.HandwritingSubKey).SetValue(RegistryNames.HandwritingValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WindowsPoliciesKey, True).CreateSubKey(RegistryNames.HandwritingSubKey).DeleteValue(RegistryNames.HandwritingValueName, False)
        End If

        'Биометрия
        If DisableBiometrics.Checked = True Then
            ' Writes 0 when checked and 1 when unchecked, into a subkey created on demand under
            ' the biometrics key.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.BiometricsKey, True).CreateSubKey(RegistryNames.BiometricsSubKey).SetValue(RegistryNames.EnabledValueName, 0, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.BiometricsKey, True).CreateSubKey(RegistryNames.BiometricsSubKey).SetValue(RegistryNames.EnabledValueName, 1, RegistryValueKind.DWord)
        End If

        'Веб-поиск
        If DisableWebSearch.Checked = True Then
            ' Written in the user hive; unchecking deletes the value and tolerates its absence.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.CurrentVersionKey, True).CreateSubKey(RegistryNames.SearchSubKey).SetValue(RegistryNames.WebSearchValueName, 0, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.CurrentVersionKey, True).CreateSubKey(RegistryNames.SearchSubKey).DeleteValue(RegistryNames.WebSearchValueName, False)
        End If

        'Телеметрия
        If DisableAppTelemetry.Checked = True Then
            ' Checking writes three values: the telemetry policy value 0, and a start value of 4
            ' on two separate keys. Unchecking deletes the policy value and writes 2 to both start
            ' values. Each write is its own statement, so a failure on one key does not stop the
            ' others.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WindowsPoliciesKey, True).CreateSubKey(RegistryNames.DataCollectionSubKey).SetValue(RegistryNames.TelemetryValueName, 0, RegistryValueKind.DWord)
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.TelemetryServiceKey, True).SetValue(RegistryNames.ServiceStartValueName, 4, RegistryValueKind.DWord)
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SecondTelemetryServiceKey, True).SetValue(RegistryNames.ServiceStartValueName, 4, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WindowsPoliciesKey, True).CreateSubKey(RegistryNames.DataCollectionSubKey).DeleteValue(RegistryNames.TelemetryValueName, False)
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.TelemetryServiceKey, True).SetValue(RegistryNames.ServiceStartValueName, 2, RegistryValueKind.DWord)
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SecondTelemetryServiceKey, True).SetValue(RegistryNames.ServiceStartValueName, 2, RegistryValueKind.DWord)
        End If

        'Кнопка показа пароля
        If DisablePasswordReveal.Checked = True Then
            ' Checked writes 1 and unchecked writes 0, with the credential subkey created if
            ' missing.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WindowsPoliciesKey, True).CreateSubKey(RegistryNames.CredentialUiSubKey).SetValue(RegistryNames.PasswordRevealValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.WindowsPoliciesKey, True).CreateSubKey(RegistryNames.CredentialUiSubKey).SetValue(RegistryNames.PasswordRevealValueName, 0, RegistryValueKind.DWord)
        End If

    End Sub

    ''' <summary>
    ''' Runs ApplyRegistryTweaks before ApplyRegistryTweaks2 and has no error handler of its own. An
    ''' exception escaping the first call therefore skips the second and reaches the caller.
    ''' </summary>
    Public Sub TabUniversalApps()
        ApplyRegistryTweaks()
        ApplyRegistryTweaks2()
    End Sub



    ''' <summary>
    ''' Delegates directly and, unlike TabPrivacy, has no error handler, so exceptions from the
    ''' callee reach the caller.
    ''' </summary>
    Public Sub TabDCM()
        ApplyContextMenuTweaks()
    End Sub

    ''' <summary>
    ''' Delegates directly with no error handler, so exceptions from the callee reach the caller.
    ''' </summary>
    Public Sub TabDCM2()
        ApplyTweakSelections()
    End Sub

    ''' <summary>
    ''' Follows the same pattern as TabPrivacy: each control is read, the matching state is written,
    ''' and any failing statement is skipped. Most paths here are reached by chaining writable
    ''' OpenSubKey calls, where any missing intermediate key yields Nothing and drops just that
    ''' write. The caret, blink-rate and scroll-bar values are written on every call, with no
    ''' checkbox gating them.
    ''' </summary>
    Public Sub TabAdditional()
        On Error Resume Next

        'Автоматическое обнаружение сети
        If PreventNetworkAutoDiscovery.Checked = True Then
            ' Each OpenSubKey in the chain opens a level writable and none creates anything, so
            ' the whole path down to the Advanced level must already exist. Writes 1 when checked
            ' and 0 otherwise.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.MachineSoftwareKey, True).OpenSubKey(RegistryNames.MicrosoftSubKey, True).OpenSubKey(RegistryNames.WindowsSubKey, True).OpenSubKey(RegistryNames.CurrentVersionSubKey, True).OpenSubKey(RegistryNames.ExplorerSubKey, True).OpenSubKey(RegistryNames.AdvancedSubKey, True).SetValue(RegistryNames.NetworkDiscoveryValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.MachineSoftwareKey, True).OpenSubKey(RegistryNames.MicrosoftSubKey, True).OpenSubKey(RegistryNames.WindowsSubKey, True).OpenSubKey(RegistryNames.CurrentVersionSubKey, True).OpenSubKey(RegistryNames.ExplorerSubKey, True).OpenSubKey(RegistryNames.AdvancedSubKey, True).SetValue(RegistryNames.NetworkDiscoveryValueName, 0, RegistryValueKind.DWord)
        End If

        'Недавние общие ресурсы в сетевом окружении
        If DisableRecentSharesInNetworkPlaces.Checked = True Then
            ' The chain opens the existing upper levels, then switches to CreateSubKey for the
            ' Policies and Explorer levels, so those two are created on demand.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SoftwareKey, True).OpenSubKey(RegistryNames.MicrosoftSubKey, True).OpenSubKey(RegistryNames.WindowsSubKey, True).OpenSubKey(RegistryNames.CurrentVersionSubKey, True).CreateSubKey(RegistryNames.PoliciesSubKey).CreateSubKey(RegistryNames.ExplorerSubKey).SetValue(RegistryNames.RecentSharesValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SoftwareKey, True).OpenSubKey(RegistryNames.MicrosoftSubKey, True).OpenSubKey(RegistryNames.WindowsSubKey, True).OpenSubKey(RegistryNames.CurrentVersionSubKey, True).CreateSubKey(RegistryNames.PoliciesSubKey).CreateSubKey(RegistryNames.ExplorerSubKey).SetValue(RegistryNames.RecentSharesValueName, 0, RegistryValueKind.DWord)
        End If

        'Скрыть компьютер из списка обзора
        If HideComputerFromBrowserList.Checked = True Then
            ' Writes 1 when checked and 0 otherwise; every level is opened, not created.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SystemKey, True).OpenSubKey(RegistryNames.CurrentControlSetSubKey, True).OpenSubKey(RegistryNames.ServicesSubKey, True).OpenSubKey(RegistryNames.LanmanServerSubKey, True).OpenSubKey(RegistryNames.ParametersSubKey, True).SetValue(RegistryNames.HiddenValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SystemKey, True).OpenSubKey(RegistryNames.CurrentControlSetSubKey, True).OpenSubKey(RegistryNames.ServicesSubKey, True).OpenSubKey(RegistryNames.LanmanServerSubKey, True).OpenSubKey(RegistryNames.ParametersSubKey, True).SetValue(RegistryNames.HiddenValueName, 0, RegistryValueKind.DWord)
        End If

        'Ограничить анонимный доступ
        If RestrictAnonymousAccess.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SystemKey, True).OpenSubKey(RegistryNames.CurrentControlSetSubKey, True).OpenSubKey(RegistryNames.ControlSubKey, True).OpenSubKey(RegistryNames.LsaSubKey, True).SetValue(RegistryNames.RestrictAnonymousValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SystemKey, True).OpenSubKey(RegistryNames.CurrentControlSetSubKey, True).OpenSubKey(RegistryNames.ControlSubKey, True).OpenSubKey(RegistryNames.LsaSubKey, True).SetValue(RegistryNames.RestrictAnonymousValueName, 0, RegistryValueKind.DWord)
        End If

        'Обработка на процессоре сетевого адаптера
        If EnableNetworkAdapterOnboardProcessor.Checked = True Then
            ' The number is inverted relative to the checkbox: checked writes 0 and unchecked
            ' writes 1.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SystemKey, True).OpenSubKey(RegistryNames.CurrentControlSetSubKey, True).OpenSubKey(RegistryNames.ServicesSubKey, True).OpenSubKey(RegistryNames.TcpipSubKey, True).OpenSubKey(RegistryNames.ParametersSubKey, True).SetValue(RegistryNames.TaskOffloadValueName, 0, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SystemKey, True).OpenSubKey(RegistryNames.CurrentControlSetSubKey, True).OpenSubKey(RegistryNames.ServicesSubKey, True).OpenSubKey(RegistryNames.TcpipSubKey, True).OpenSubKey(RegistryNames.ParametersSubKey, True).SetValue(RegistryNames.TaskOffloadValueName, 1, RegistryValueKind.DWord)
        End If

        'Автоматическое завершение
        If TurnOffAutomaticTermination.Checked = True Then
            ' Checked writes 1 and unchecked deletes the value. Every level is opened rather than
            ' created, so a machine without the automatic-termination subkey gets no write in
            ' either case.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SoftwareKey, True).OpenSubKey(RegistryNames.PoliciesSubKey, True).OpenSubKey(RegistryNames.MicrosoftSubKey, True).OpenSubKey(RegistryNames.WindowsSubKey, True).OpenSubKey(RegistryNames.AutomaticTerminationSubKey, True).SetValue(RegistryNames.AutomaticTerminationValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SoftwareKey, True).OpenSubKey(RegistryNames.PoliciesSubKey, True).OpenSubKey(RegistryNames.MicrosoftSubKey, True).OpenSubKey(RegistryNames.WindowsSubKey, True).OpenSubKey(RegistryNames.AutomaticTerminationSubKey, True).DeleteValue(RegistryNames.AutomaticTerminationValueName, False)
        End If

        'Ширина и частота мигания курсора
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ControlPanelKey, True).OpenSubKey(RegistryNames.DesktopSubKey, True).SetValue(RegistryNames.CaretWidthValueName, BlinkingCursorWidth.Value, RegistryValueKind.DWord)
        ' The caret width just above is stored as a DWord, while the blink rate is stored with
        ' String kind. That converts the control value to text, so a value of 530 is stored as the
        ' text 530.
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.ControlPanelKey, True).OpenSubKey(RegistryNames.DesktopSubKey, True).SetValue(RegistryNames.CursorBlinkRateValueName, CursorBlinkingTime.Value, RegistryValueKind.String)

        'Автозапуск для всех носителей
        If UseAutoPlayForAll.Checked = True Then
            ' Writes 1 when checked and 0 otherwise, under a service path that must already exist.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SystemKey, True).OpenSubKey(RegistryNames.CurrentControlSetSubKey, True).OpenSubKey(RegistryNames.ServicesSubKey, True).OpenSubKey(RegistryNames.AutoPlaySubKey, True).SetValue(RegistryNames.AutoPlayValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SystemKey, True).OpenSubKey(RegistryNames.CurrentControlSetSubKey, True).OpenSubKey(RegistryNames.ServicesSubKey, True).OpenSubKey(RegistryNames.AutoPlaySubKey, True).SetValue(RegistryNames.AutoPlayValueName, 0, RegistryValueKind.DWord)
        End If

        'Скрытие неактивных значков
        If HideInactiveIcons.Checked = True Then
            ' Per-user Explorer setting reached by opening each level writable. No level is
            ' created, so a missing level means no write.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SoftwareKey, True).OpenSubKey(RegistryNames.MicrosoftSubKey, True).OpenSubKey(RegistryNames.WindowsSubKey, True).OpenSubKey(RegistryNames.CurrentVersionSubKey, True).OpenSubKey(RegistryNames.ExplorerSubKey, True).SetValue(RegistryNames.AutoTrayValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SoftwareKey, True).OpenSubKey(RegistryNames.MicrosoftSubKey, True).OpenSubKey(RegistryNames.WindowsSubKey, True).OpenSubKey(RegistryNames.CurrentVersionSubKey, True).OpenSubKey(RegistryNames.ExplorerSubKey, True).SetValue(RegistryNames.AutoTrayValueName, 0, RegistryValueKind.DWord)
        End If

        'Маленькие значки на панели задач
        If UseSmallTaskbarIcons.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SoftwareKey, True).OpenSubKey(RegistryNames.MicrosoftSubKey, True).OpenSubKey(RegistryNames.WindowsSubKey, True).OpenSubKey(RegistryNames.CurrentVersionSubKey, True).OpenSubKey(RegistryNames.ExplorerSubKey, True).OpenSubKey(RegistryNames.AdvancedSubKey, True).SetValue(RegistryNames.SmallIconsValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SoftwareKey, True).OpenSubKey(RegistryNames.MicrosoftSubKey, True).OpenSubKey(RegistryNames.WindowsSubKey, True).OpenSubKey(RegistryNames.CurrentVersionSubKey, True).OpenSubKey(RegistryNames.ExplorerSubKey, True).OpenSubKey(RegistryNames.AdvancedSubKey, True).SetValue(RegistryNames.SmallIconsValueName, 0, RegistryValueKind.DWord)
        End If

        'Ширина полос прокрутки
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.WindowMetricsKey, True).SetValue(RegistryNames.ScrollWidthValueName, RegistryNames.ScrollSizePrefix & ScrollBarWidth.Value, RegistryValueKind.String)
        ' The width line above and this height line both take ScrollBarWidth, so the two always
        ' match. Each stores the prefix constant followed by the control value as text; for
        ' example, a value of 17 gives the prefix then 17, stored as String.
        My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.WindowMetricsKey, True).SetValue(RegistryNames.ScrollHeightValueName, RegistryNames.ScrollSizePrefix & ScrollBarWidth.Value, RegistryValueKind.String)

        'Перезапуск проводника
        If RestartExplorerAfter.Checked = True Then
            ' The application's own flags live in its subkey under the user's Software key,
            ' created if missing. No kind is given, so the Integer 1 or 0 is stored as a DWord by
            ' the registry API's type inference.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SoftwareKey, True).CreateSubKey(RegistryNames.AppSubKey).SetValue(RegistryNames.RestartExplorerValueName, 1)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SoftwareKey, True).CreateSubKey(RegistryNames.AppSubKey).SetValue(RegistryNames.RestartExplorerValueName, 0)
        End If

        'Интеграция в контекстное меню рабочего стола
        If IntegrateToDesktop.Checked = True Then
            On Error Resume Next
            ' Adds an entry under the desktop background's shell key, whose icon value receives
            ' the full path of the running executable. The next statement gives its command subkey
            ' the same path. The shell level is opened, not created, so it must already exist.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.DesktopBackgroundKey, True).OpenSubKey(RegistryNames.ShellSubKey, True).CreateSubKey(RegistryNames.AppSubKey).SetValue(RegistryNames.IconValueName, Application.ExecutablePath, RegistryValueKind.String)
            On Error Resume Next
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.DesktopBackgroundKey, True).OpenSubKey(RegistryNames.ShellSubKey, True).CreateSubKey(RegistryNames.AppSubKey).CreateSubKey(RegistryNames.CommandSubKey).SetValue(RegistryNames.CommandValueName, Application.ExecutablePath, RegistryValueKind.String)
            On Error Resume Next
            ' Records the integration state in the application's own subkey using the shared
            ' enabled data constant.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SoftwareKey, True).CreateSubKey(RegistryNames.AppSubKey).SetValue(RegistryNames.IntegrateValueName, RegistryNames.EnabledData)
        Else
            On Error Resume Next
            ' DeleteSubKeyTree removes the entry and its command subkey together. It raises an
            ' error when the entry is absent; the active handler skips that error, so the state
            ' record on the next statement is still written.
            My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.DesktopBackgroundKey, True).OpenSubKey(RegistryNames.ShellSubKey, True).DeleteSubKeyTree(RegistryNames.AppSubKey)
            On Error Resume Next
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.SoftwareKey, True).CreateSubKey(RegistryNames.AppSubKey).SetValue(RegistryNames.IntegrateValueName, RegistryNames.DisabledData)
        End If

        'Скрыть полностью
        If HideEntire.Checked = True Then
            ' Checked writes 1. Unchecked deletes the value, leaving the created subkey in place.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.HideEntireKey, True).CreateSubKey(RegistryNames.HideEntireSubKey).SetValue(RegistryNames.HideEntireValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.HideEntireKey, True).CreateSubKey(RegistryNames.HideEntireSubKey).DeleteValue(RegistryNames.HideEntireValueName, False)
        End If

        'Административные общие ресурсы по умолчанию
        If DisableDefaultAdminAnd.Checked = True Then
            ' Two value names are set to 1 together and deleted together. Unlike the browse-list
            ' setting above, which opens the same LanmanServer and Parameters levels, this path
            ' creates them if missing.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SystemKey, True).OpenSubKey(RegistryNames.CurrentControlSetSubKey, True).OpenSubKey(RegistryNames.ServicesSubKey, True).CreateSubKey(RegistryNames.LanmanServerSubKey).CreateSubKey(RegistryNames.ParametersSubKey).SetValue(RegistryNames.AdminShareValueName, 1, RegistryValueKind.DWord)
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SystemKey, True).OpenSubKey(RegistryNames.CurrentControlSetSubKey, True).OpenSubKey(RegistryNames.ServicesSubKey, True).CreateSubKey(RegistryNames.LanmanServerSubKey).CreateSubKey(RegistryNames.ParametersSubKey).SetValue(RegistryNames.SecondAdminShareValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SystemKey, True).OpenSubKey(RegistryNames.CurrentControlSetSubKey, True).OpenSubKey(RegistryNames.ServicesSubKey, True).CreateSubKey(RegistryNames.LanmanServerSubKey).CreateSubKey(RegistryNames.ParametersSubKey).DeleteValue(RegistryNames.AdminShareValueName, False)
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.SystemKey, True).OpenSubKey(RegistryNames.CurrentControlSetSubKey, True).OpenSubKey(RegistryNames.ServicesSubKey, True).CreateSubKey(RegistryNames.LanmanServerSubKey).CreateSubKey(RegistryNames.ParametersSubKey).DeleteValue(RegistryNames.SecondAdminShareValueName, False)
        End If

        'Глобальный автономный режим
        If SetGlobalNetworkOff.Checked = True Then
            ' The offline key is opened, not created. Checked writes 1 and unchecked deletes the
            ' value.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.GlobalOfflineKey, True).SetValue(RegistryNames.GlobalOfflineValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.GlobalOfflineKey, True).DeleteValue(RegistryNames.GlobalOfflineValueName, False)
        End If

        'NTLMv2
        If EnableNtlm2.Checked = True Then
            ' Unlike the anonymous-access setting, which walks to the Lsa level with OpenSubKey
            ' and writes nothing if it is missing, this path creates the Lsa subkey when needed.
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.ControlKey, True).CreateSubKey(RegistryNames.LsaSubKey).SetValue(RegistryNames.NtlmValueName, 1, RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey(RegistryNames.ControlKey, True).CreateSubKey(RegistryNames.LsaSubKey).DeleteValue(RegistryNames.NtlmValueName, False)
        End If

        'Запуск вместе с Windows
        If RunOnStartup.Checked = True Then
            ' Stores the full path of the running executable under the Run subkey. The path is
            ' captured at apply time, so moving the executable later leaves the entry pointing at
            ' the old location until settings are applied again. Unchecking deletes the entry and
            ' tolerates its absence.
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserCurrentVersionKey, True).CreateSubKey(RegistryNames.RunSubKey).SetValue(RegistryNames.StartupValueName, Application.ExecutablePath, RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey(RegistryNames.UserCurrentVersionKey, True).CreateSubKey(RegistryNames.RunSubKey).DeleteValue(RegistryNames.StartupValueName, False)
        End If
    End Sub

    ''' <summary>
    ''' Builds the key name as prefix, file type, then suffix; a file type of txt yields the prefix
    ''' constant, then txt, then the suffix constant. The key is opened writable, not created, so
    ''' the result is Nothing when the key is absent. Callers must test for Nothing and are handed
    ''' an open key to close.
    ''' </summary>
    Private Function OpenClassesRootSubKey(fileType As String) As RegistryKey
        Return My.Computer.Registry.ClassesRoot.OpenSubKey(RegistryNames.FileTypeKeyPrefix & fileType & RegistryNames.FileTypeKeySuffix, True)
    End Function
#End Region
End Class
