' Every string that the program hides from a reader (key paths, value names, data, commands,
' file patterns and texts) reaches the code through this class. Each member returns its own
' name, so a key, value, file or command is named by the member that hides it.
Friend NotInheritable Class RegistryNames
    ''' <summary>
    ''' Each member is Shared and keeps no state, so it is called on the class name with no set-up
    ''' and in any order; ab returns the two letters "ab".
    ''' </summary>
    Public Shared Function ab() As String
        ' The compiler turns NameOf into a constant string, so nothing is looked up at run time.
        ' Renaming the function through the editor renames this argument too and changes the text
        ' returned, so anything already stored under the old text is no longer matched.
        Return NameOf(ab)
    End Function
    Public Shared Function ac() As String
        Return NameOf(ac)
    End Function
    ''' <summary>
    ''' VB names ignore case, so no two members here can differ only in case. Results such as "aCa"
    ''' and "Caa" therefore stay distinct even under the case-insensitive matching that the registry
    ''' uses for key and value names.
    ''' </summary>
    Public Shared Function aCa() As String
        Return NameOf(aCa)
    End Function
    ''' <summary>
    ''' AccessAllowedData and AccessDeniedData share the start "Access" and the ending "Data"; only
    ''' the middle word tells the two results apart. AccessValueName ends in "ValueName" instead.
    ''' </summary>
    Public Shared Function AccessAllowedData() As String
        Return NameOf(AccessAllowedData)
    End Function
    Public Shared Function AccessDeniedData() As String
        Return NameOf(AccessDeniedData)
    End Function
    Public Shared Function AccessValueName() As String
        Return NameOf(AccessValueName)
    End Function
    ''' <summary>
    ''' The Accounts group has five members: Caption, Command, CommandKey, ItemKey and ItemName. The
    ''' same five endings recur for Devices, EaseOfAccess, NetworkInternet, Personalization,
    ''' Privacy, System, TimeLanguage and UpdateSecurity, each returning its full name, such as
    ''' "AccountsCommandKey".
    ''' </summary>
    Public Shared Function AccountsCaption() As String
        Return NameOf(AccountsCaption)
    End Function
    Public Shared Function AccountsCommand() As String
        Return NameOf(AccountsCommand)
    End Function
    Public Shared Function AccountsCommandKey() As String
        Return NameOf(AccountsCommandKey)
    End Function
    Public Shared Function AccountsItemKey() As String
        Return NameOf(AccountsItemKey)
    End Function
    Public Shared Function AccountsItemName() As String
        Return NameOf(AccountsItemName)
    End Function
    ''' <summary>
    ''' An Off member's result ends in the three letters "Off" and its On partner's result ends in
    ''' "On", so the Off text is always one character longer: "ActionCenterThisPcCheckBoxOff" has 29
    ''' characters and "ActionCenterThisPcCheckBoxOn" has 28.
    ''' </summary>
    Public Shared Function ActionCenterThisPcCheckBoxOff() As String
        Return NameOf(ActionCenterThisPcCheckBoxOff)
    End Function
    Public Shared Function ActionCenterThisPcCheckBoxOn() As String
        Return NameOf(ActionCenterThisPcCheckBoxOn)
    End Function
    ''' <summary>
    ''' ActionSubKey and ActionValue share only the leading "Action"; neither result contains the
    ''' other.
    ''' </summary>
    Public Shared Function ActionSubKey() As String
        Return NameOf(ActionSubKey)
    End Function
    Public Shared Function ActionValue() As String
        Return NameOf(ActionValue)
    End Function
    ''' <summary>
    ''' No result in this class is empty or Nothing. The shortest results come from the one-letter
    ''' members such as B and C and are one character long; "ad" is two.
    ''' </summary>
    Public Shared Function ad() As String
        Return NameOf(ad)
    End Function
    Public Shared Function aDa() As String
        Return NameOf(aDa)
    End Function
    ''' <summary>
    ''' Every result here is made only of letters and digits, with no backslash, space or dot.
    ''' Passed as a subkey path, "AddCopyToKey" therefore names a single key level, never a nested
    ''' path.
    ''' </summary>
    Public Shared Function AddCopyToKey() As String
        Return NameOf(AddCopyToKey)
    End Function
    ''' <summary>
    ''' AddCopyToKey and AddCopyToValue, like the AddMoveTo, AddOpenCommand and AddTakeOwnership
    ''' pairs that follow, differ only in their last word, "Key" against "Value".
    ''' </summary>
    Public Shared Function AddCopyToValue() As String
        Return NameOf(AddCopyToValue)
    End Function
    Public Shared Function AddMoveToKey() As String
        Return NameOf(AddMoveToKey)
    End Function
    Public Shared Function AddMoveToValue() As String
        Return NameOf(AddMoveToValue)
    End Function
    Public Shared Function AddOpenCommandKey() As String
        Return NameOf(AddOpenCommandKey)
    End Function
    Public Shared Function AddOpenCommandValue() As String
        Return NameOf(AddOpenCommandValue)
    End Function
    Public Shared Function AddTakeOwnershipKey() As String
        Return NameOf(AddTakeOwnershipKey)
    End Function
    Public Shared Function AddTakeOwnershipValue() As String
        Return NameOf(AddTakeOwnershipValue)
    End Function
    ''' <summary>
    ''' The result "AdminShareValueName" is the tail of SecondAdminShareValueName's result, so an
    ''' EndsWith test on this text would match both, while an equality test matches only this one.
    ''' </summary>
    Public Shared Function AdminShareValueName() As String
        Return NameOf(AdminShareValueName)
    End Function
    Public Shared Function AdvancedSubKey() As String
        Return NameOf(AdvancedSubKey)
    End Function
    ''' <summary>
    ''' AdvertisingIdValueName and AdvertisingInfoSubKey differ from the third letter after
    ''' "Advertising" onward ("Id" against "Info"), so they never compare equal.
    ''' </summary>
    Public Shared Function AdvertisingIdValueName() As String
        Return NameOf(AdvertisingIdValueName)
    End Function
    Public Shared Function AdvertisingInfoSubKey() As String
        Return NameOf(AdvertisingInfoSubKey)
    End Function
    ''' <summary>
    ''' aE and aea return "aE" and "aea" with their letters' case exactly as spelled here, a capital
    ''' E in the first and all lower case in the second.
    ''' </summary>
    Public Shared Function aE() As String
        Return NameOf(aE)
    End Function
    Public Shared Function aea() As String
        Return NameOf(aea)
    End Function
    Public Shared Function AeroPeekValue() As String
        Return NameOf(AeroPeekValue)
    End Function
    ''' <summary>
    ''' AeroShake and AeroSnap each have a Key and a Value member, while AeroPeek has only
    ''' AeroPeekValue. The three Disable pairs further down reuse the words Peek, Shake and Snap.
    ''' </summary>
    Public Shared Function AeroShakeKey() As String
        Return NameOf(AeroShakeKey)
    End Function
    Public Shared Function AeroShakeValue() As String
        Return NameOf(AeroShakeValue)
    End Function
    Public Shared Function AeroSnapKey() As String
        Return NameOf(AeroSnapKey)
    End Function
    Public Shared Function AeroSnapValue() As String
        Return NameOf(AeroSnapValue)
    End Function
    Public Shared Function ah() As String
        Return NameOf(ah)
    End Function
    Public Shared Function aL() As String
        Return NameOf(aL)
    End Function
    Public Shared Function ala() As String
        Return NameOf(ala)
    End Function
    ''' <summary>
    ''' AlarmsClockComboKey, CbAlarmsClockKey and ModAlarmsClockKey all contain "AlarmsClock" but
    ''' differ in prefix or suffix, so each yields its own text.
    ''' </summary>
    Public Shared Function AlarmsClockComboKey() As String
        Return NameOf(AlarmsClockComboKey)
    End Function
    Public Shared Function AlertKey() As String
        Return NameOf(AlertKey)
    End Function
    Public Shared Function AlertValue() As String
        Return NameOf(AlertValue)
    End Function
    ''' <summary>
    ''' AllowRunningExecutablesKey, Off and On form the triple shape repeated through this class:
    ''' one text ending in "Key" and two that differ only in the final "Off" or "On".
    ''' </summary>
    Public Shared Function AllowRunningExecutablesKey() As String
        Return NameOf(AllowRunningExecutablesKey)
    End Function
    Public Shared Function AllowRunningExecutablesOff() As String
        Return NameOf(AllowRunningExecutablesOff)
    End Function
    Public Shared Function AllowRunningExecutablesOn() As String
        Return NameOf(AllowRunningExecutablesOn)
    End Function
    ''' <summary>
    ''' Members ending in "CheckOff" and "CheckOn", like these two, come as a bare pair; both
    ''' results carry "Check" before the switch word, e.g. "AlwaysUnloadDllsCheckOn".
    ''' </summary>
    Public Shared Function AlwaysUnloadDllsCheckOff() As String
        Return NameOf(AlwaysUnloadDllsCheckOff)
    End Function
    Public Shared Function AlwaysUnloadDllsCheckOn() As String
        Return NameOf(AlwaysUnloadDllsCheckOn)
    End Function
    Public Shared Function am() As String
        Return NameOf(am)
    End Function
    ''' <summary>
    ''' AppCompatSubKey and AppSubKey both begin with "App"; a StartsWith test on "App" would also
    ''' match AppTitle, AppsUseLightThemeOff and AppTelemetryValueName.
    ''' </summary>
    Public Shared Function AppCompatSubKey() As String
        Return NameOf(AppCompatSubKey)
    End Function
    ''' <summary>
    ''' ApplyName and ApplyText pair a Name text with a Text text, as BrowseName and BrowseText do.
    ''' Close1Name carries the digit 1 while CloseText does not, so the two Close results differ by
    ''' more than their endings.
    ''' </summary>
    Public Shared Function ApplyName() As String
        Return NameOf(ApplyName)
    End Function
    Public Shared Function ApplyText() As String
        Return NameOf(ApplyText)
    End Function
    Public Shared Function AppSubKey() As String
        Return NameOf(AppSubKey)
    End Function
    ''' <summary>
    ''' AppsUseLightThemeOff returns 20 characters and AppsUseLightThemeOn returns 19.
    ''' </summary>
    Public Shared Function AppsUseLightThemeOff() As String
        Return NameOf(AppsUseLightThemeOff)
    End Function
    Public Shared Function AppsUseLightThemeOn() As String
        Return NameOf(AppsUseLightThemeOn)
    End Function
    Public Shared Function AppTelemetryValueName() As String
        Return NameOf(AppTelemetryValueName)
    End Function
    ''' <summary>
    ''' OemInfoForm passes this as the balloon title after a successful Apply, so the title shown is
    ''' the literal text "AppTitle".
    ''' </summary>
    Public Shared Function AppTitle() As String
        Return NameOf(AppTitle)
    End Function
    Public Shared Function au() As String
        Return NameOf(au)
    End Function
    ''' <summary>
    ''' The AutoComplete group has four members. AutoCompleteValue1 and AutoCompleteValue2 return
    ''' "AutoCompleteValue1" and "AutoCompleteValue2", with the final digit as the only difference;
    ''' EnableAutoCompleteOff and On sit further down.
    ''' </summary>
    Public Shared Function AutoCompleteData() As String
        Return NameOf(AutoCompleteData)
    End Function
    Public Shared Function AutoCompleteSubKey() As String
        Return NameOf(AutoCompleteSubKey)
    End Function
    Public Shared Function AutoCompleteValue1() As String
        Return NameOf(AutoCompleteValue1)
    End Function
    Public Shared Function AutoCompleteValue2() As String
        Return NameOf(AutoCompleteValue2)
    End Function
    ''' <summary>
    ''' "AutoEndNonResponCheckOff" and "AutoEndNonResponCheckOn" are another bare Check pair with no
    ''' Key text alongside.
    ''' </summary>
    Public Shared Function AutoEndNonResponCheckOff() As String
        Return NameOf(AutoEndNonResponCheckOff)
    End Function
    Public Shared Function AutoEndNonResponCheckOn() As String
        Return NameOf(AutoEndNonResponCheckOn)
    End Function
    ''' <summary>
    ''' AutoHideTabBarKey, Off and On make a triple; the two switch texts share the 14-letter stem
    ''' "AutoHideTabBar".
    ''' </summary>
    Public Shared Function AutoHideTabBarKey() As String
        Return NameOf(AutoHideTabBarKey)
    End Function
    Public Shared Function AutoHideTabBarOff() As String
        Return NameOf(AutoHideTabBarOff)
    End Function
    Public Shared Function AutoHideTabBarOn() As String
        Return NameOf(AutoHideTabBarOn)
    End Function
    ''' <summary>
    ''' AutomaticTerminationSubKey and TurnOffAutomaticTerminationKey both contain
    ''' "AutomaticTermination", but one starts with it and the other puts "TurnOff" in front, so
    ''' neither equals the other. AutomaticTerminationValueName keeps the same stem.
    ''' </summary>
    Public Shared Function AutomaticTerminationSubKey() As String
        Return NameOf(AutomaticTerminationSubKey)
    End Function
    Public Shared Function AutomaticTerminationValueName() As String
        Return NameOf(AutomaticTerminationValueName)
    End Function
    ''' <summary>
    ''' AutoPlaySubKey and AutoPlayValueName share "AutoPlay"; UseAutoPlayForAllKey and
    ''' UseAutoPlayForAllValue embed it after "Use".
    ''' </summary>
    Public Shared Function AutoPlaySubKey() As String
        Return NameOf(AutoPlaySubKey)
    End Function
    Public Shared Function AutoPlayValueName() As String
        Return NameOf(AutoPlayValueName)
    End Function
    ''' <summary>
    ''' AutoTrayValueName stands alone, the only result here combining "AutoTray".
    ''' </summary>
    Public Shared Function AutoTrayValueName() As String
        Return NameOf(AutoTrayValueName)
    End Function
    Public Shared Function aY() As String
        Return NameOf(aY)
    End Function
    Public Shared Function aya() As String
        Return NameOf(aya)
    End Function
    ''' <summary>
    ''' B returns the single character "B". Inside this class the plain name B means this function,
    ''' so code added here that needs some other B must qualify it.
    ''' </summary>
    Public Shared Function B() As String
        Return NameOf(B)
    End Function
    Public Shared Function ba() As String
        Return NameOf(ba)
    End Function
    ''' <summary>
    ''' BalloonTitle returns "BalloonTitle"; it is separate from AppTitle, the title text the OEM
    ''' form actually uses for its balloon.
    ''' </summary>
    Public Shared Function BalloonTitle() As String
        Return NameOf(BalloonTitle)
    End Function
    ''' <summary>
    ''' BaseKey returns "BaseKey"; UserBaseKey returns the same letters with "User" in front, so an
    ''' EndsWith test on "BaseKey" matches both.
    ''' </summary>
    Public Shared Function BaseKey() As String
        Return NameOf(BaseKey)
    End Function
    ''' <summary>
    ''' BatteryKey, BatterySubKey and BatteryValue share the stem "Battery". RemoveBatteryOff and
    ''' On, SevenOnBatteryOff and On, SlideshowBatteryValue and UseNewBatteryFlyoutOff and On also
    ''' contain the word, so a Contains test on "Battery" is not specific to this group.
    ''' </summary>
    Public Shared Function BatteryKey() As String
        Return NameOf(BatteryKey)
    End Function
    Public Shared Function BatterySubKey() As String
        Return NameOf(BatterySubKey)
    End Function
    Public Shared Function BatteryValue() As String
        Return NameOf(BatteryValue)
    End Function
    Public Shared Function Bb() As String
        Return NameOf(Bb)
    End Function
    Public Shared Function bf() As String
        Return NameOf(bf)
    End Function
    Public Shared Function bG() As String
        Return NameOf(bG)
    End Function
    Public Shared Function bga() As String
        Return NameOf(bga)
    End Function
    Public Shared Function bH() As String
        Return NameOf(bH)
    End Function
    Public Shared Function bha() As String
        Return NameOf(bha)
    End Function
    Public Shared Function bI() As String
        Return NameOf(bI)
    End Function
    Public Shared Function bia() As String
        Return NameOf(bia)
    End Function
    ''' <summary>
    ''' BiometricsKey and BiometricsSubKey differ only by "Sub"; DisableBiometricsKey, Off and On
    ''' further down add "Disable" in front.
    ''' </summary>
    Public Shared Function BiometricsKey() As String
        Return NameOf(BiometricsKey)
    End Function
    Public Shared Function BiometricsSubKey() As String
        Return NameOf(BiometricsSubKey)
    End Function
    Public Shared Function bJ() As String
        Return NameOf(bJ)
    End Function
    Public Shared Function bja() As String
        Return NameOf(bja)
    End Function
    Public Shared Function bK() As String
        Return NameOf(bK)
    End Function
    Public Shared Function bka() As String
        Return NameOf(bka)
    End Function
    Public Shared Function bL() As String
        Return NameOf(bL)
    End Function
    Public Shared Function bla() As String
        Return NameOf(bla)
    End Function
    ''' <summary>
    ''' BlankName returns the nine letters "BlankName"; the name does not make the result empty, and
    ''' neither does EmptyText, which returns "EmptyText".
    ''' </summary>
    Public Shared Function BlankName() As String
        Return NameOf(BlankName)
    End Function
    Public Shared Function bM() As String
        Return NameOf(bM)
    End Function
    Public Shared Function bma() As String
        Return NameOf(bma)
    End Function
    Public Shared Function bN() As String
        Return NameOf(bN)
    End Function
    Public Shared Function bna() As String
        Return NameOf(bna)
    End Function
    Public Shared Function bO() As String
        Return NameOf(bO)
    End Function
    Public Shared Function boa() As String
        Return NameOf(boa)
    End Function
    ''' <summary>
    ''' BottomMarginTrackBarKey, LeftMarginTrackBarKey and RightMarginTrackBarKey share the ending
    ''' "MarginTrackBarKey", while TopMarginBarKey has no "Track" in it, so the four results do not
    ''' share one ending.
    ''' </summary>
    Public Shared Function BottomMarginTrackBarKey() As String
        Return NameOf(BottomMarginTrackBarKey)
    End Function
    Public Shared Function bP() As String
        Return NameOf(bP)
    End Function
    Public Shared Function bpa() As String
        Return NameOf(bpa)
    End Function
    ''' <summary>
    ''' BrowseName and BrowseText return "BrowseName" and "BrowseText"; the form's Browse button
    ''' handler does not use either.
    ''' </summary>
    Public Shared Function BrowseName() As String
        Return NameOf(BrowseName)
    End Function
    Public Shared Function BrowseText() As String
        Return NameOf(BrowseText)
    End Function
    Public Shared Function bu() As String
        Return NameOf(bu)
    End Function
    Public Shared Function bV() As String
        Return NameOf(bV)
    End Function
    Public Shared Function bva() As String
        Return NameOf(bva)
    End Function
    Public Shared Function bW() As String
        Return NameOf(bW)
    End Function
    Public Shared Function bwa() As String
        Return NameOf(bwa)
    End Function
    Public Shared Function bX() As String
        Return NameOf(bX)
    End Function
    Public Shared Function bxa() As String
        Return NameOf(bxa)
    End Function
    ''' <summary>
    ''' The square brackets only escape the identifier; NameOf drops them, so the result is the two
    ''' letters "bY" with no brackets.
    ''' </summary>
    Public Shared Function [bY]() As String
        Return NameOf([bY])
    End Function
    Public Shared Function bya() As String
        Return NameOf(bya)
    End Function
    ''' <summary>
    ''' BZ, bZa and bzb return their names letter for letter: "BZ", "bZa" and "bzb". Since the names
    ''' ignore case but the results keep it, these three texts differ in both length and case.
    ''' </summary>
    Public Shared Function BZ() As String
        Return NameOf(BZ)
    End Function
    Public Shared Function bZa() As String
        Return NameOf(bZa)
    End Function
    Public Shared Function bzb() As String
        Return NameOf(bzb)
    End Function
    ''' <summary>
    ''' C returns the one character "C"; like B, inside this class the plain name C means this
    ''' function.
    ''' </summary>
    Public Shared Function C() As String
        Return NameOf(C)
    End Function
    ''' <summary>
    ''' CA and Caa return "CA" and "Caa". No other member can return "ca" or "Ca", because such a
    ''' member would clash with CA under VB's case-insensitive names.
    ''' </summary>
    Public Shared Function CA() As String
        Return NameOf(CA)
    End Function
    Public Shared Function Caa() As String
        Return NameOf(Caa)
    End Function
    ''' <summary>
    ''' The Calculator group has five members, ComboKey, Command, Key, Text and Value; CharacterMap,
    ''' ClearClipboard, Cmd, Magnifier, Narrator, Notepad, Paint, PowerShell, Regedit, Resmon,
    ''' SystemRestore and WindowsUpdate repeat the same five endings.
    ''' </summary>
    Public Shared Function CalculatorComboKey() As String
        Return NameOf(CalculatorComboKey)
    End Function
    Public Shared Function CalculatorCommand() As String
        Return NameOf(CalculatorCommand)
    End Function
    Public Shared Function CalculatorKey() As String
        Return NameOf(CalculatorKey)
    End Function
    Public Shared Function CalculatorText() As String
        Return NameOf(CalculatorText)
    End Function
    Public Shared Function CalculatorValue() As String
        Return NameOf(CalculatorValue)
    End Function
    ''' <summary>
    ''' The Calendar group has CalendarAccessKey, a CheckBoxOff and On pair, CalendarComboBoxKey,
    ''' CalendarComboKey and CalendarKey. ComboBoxKey and ComboKey differ only by the three letters
    ''' "Box", so the two results never compare equal.
    ''' </summary>
    Public Shared Function CalendarAccessKey() As String
        Return NameOf(CalendarAccessKey)
    End Function
    Public Shared Function CalendarCheckBoxOff() As String
        Return NameOf(CalendarCheckBoxOff)
    End Function
    Public Shared Function CalendarCheckBoxOn() As String
        Return NameOf(CalendarCheckBoxOn)
    End Function
    Public Shared Function CalendarComboBoxKey() As String
        Return NameOf(CalendarComboBoxKey)
    End Function
    Public Shared Function CalendarComboKey() As String
        Return NameOf(CalendarComboKey)
    End Function
    Public Shared Function CalendarKey() As String
        Return NameOf(CalendarKey)
    End Function
    ''' <summary>
    ''' The Camera group's five texts include CameraSubKey1 and CameraSubKey2, told apart only by
    ''' their final digit; CameraAccessKey and EnableAccessToCameraCheckBoxOff and On spell "Access"
    ''' on different sides of "Camera".
    ''' </summary>
    Public Shared Function CameraAccessKey() As String
        Return NameOf(CameraAccessKey)
    End Function
    Public Shared Function CameraKey() As String
        Return NameOf(CameraKey)
    End Function
    Public Shared Function CameraSubKey1() As String
        Return NameOf(CameraSubKey1)
    End Function
    Public Shared Function CameraSubKey2() As String
        Return NameOf(CameraSubKey2)
    End Function
    Public Shared Function CameraValue() As String
        Return NameOf(CameraValue)
    End Function
    ''' <summary>
    ''' CaretWidthValueName and CursorBlinkRateValueName share the ending "ValueName", as do many
    ''' members here; that ending alone does not identify either one.
    ''' </summary>
    Public Shared Function CaretWidthValueName() As String
        Return NameOf(CaretWidthValueName)
    End Function
    ''' <summary>
    ''' CastToDeviceKey, Off and On form a triple whose switch texts are 15 and 14 characters long.
    ''' </summary>
    Public Shared Function CastToDeviceKey() As String
        Return NameOf(CastToDeviceKey)
    End Function
    Public Shared Function CastToDeviceOff() As String
        Return NameOf(CastToDeviceOff)
    End Function
    Public Shared Function CastToDeviceOn() As String
        Return NameOf(CastToDeviceOn)
    End Function
    Public Shared Function CB() As String
        Return NameOf(CB)
    End Function
    Public Shared Function Cba() As String
        Return NameOf(Cba)
    End Function
    ''' <summary>
    ''' The four Cb members and the Mod triples for AlarmsClock, Edge, OneNote and Settings share
    ''' their middle words: "CbEdgeKey" and "ModEdgeKey" differ only in the leading two or three
    ''' letters.
    ''' </summary>
    Public Shared Function CbAlarmsClockKey() As String
        Return NameOf(CbAlarmsClockKey)
    End Function
    Public Shared Function CbEdgeKey() As String
        Return NameOf(CbEdgeKey)
    End Function
    Public Shared Function CbOneNoteKey() As String
        Return NameOf(CbOneNoteKey)
    End Function
    Public Shared Function CbSettingsKey() As String
        Return NameOf(CbSettingsKey)
    End Function
    Public Shared Function CC() As String
        Return NameOf(CC)
    End Function
    Public Shared Function Cca() As String
        Return NameOf(Cca)
    End Function
    Public Shared Function CD() As String
        Return NameOf(CD)
    End Function
    Public Shared Function Cda() As String
        Return NameOf(Cda)
    End Function
    Public Shared Function CE() As String
        Return NameOf(CE)
    End Function
    Public Shared Function Cea() As String
        Return NameOf(Cea)
    End Function
    Public Shared Function cf() As String
        Return NameOf(cf)
    End Function
    Public Shared Function CFa() As String
        Return NameOf(CFa)
    End Function
    Public Shared Function cg() As String
        Return NameOf(cg)
    End Function
    ''' <summary>
    ''' CharacterMapCommand, ComboKey, Key, Text and Value all begin with the 12-letter stem
    ''' "CharacterMap".
    ''' </summary>
    Public Shared Function CharacterMapCommand() As String
        Return NameOf(CharacterMapCommand)
    End Function
    Public Shared Function CharacterMapComboKey() As String
        Return NameOf(CharacterMapComboKey)
    End Function
    Public Shared Function CharacterMapKey() As String
        Return NameOf(CharacterMapKey)
    End Function
    Public Shared Function CharacterMapText() As String
        Return NameOf(CharacterMapText)
    End Function
    Public Shared Function CharacterMapValue() As String
        Return NameOf(CharacterMapValue)
    End Function
    ''' <summary>
    ''' "CheckByDefaultDoForAllCurrentOff" and its On partner are the longest bare pair near here,
    ''' 32 and 31 characters.
    ''' </summary>
    Public Shared Function CheckByDefaultDoForAllCurrentOff() As String
        Return NameOf(CheckByDefaultDoForAllCurrentOff)
    End Function
    Public Shared Function CheckByDefaultDoForAllCurrentOn() As String
        Return NameOf(CheckByDefaultDoForAllCurrentOn)
    End Function
    ''' <summary>
    ''' CheckExecSignaturesKey, Off and On are a standard triple.
    ''' </summary>
    Public Shared Function CheckExecSignaturesKey() As String
        Return NameOf(CheckExecSignaturesKey)
    End Function
    Public Shared Function CheckExecSignaturesOff() As String
        Return NameOf(CheckExecSignaturesOff)
    End Function
    Public Shared Function CheckExecSignaturesOn() As String
        Return NameOf(CheckExecSignaturesOn)
    End Function
    ''' <summary>
    ''' ClassesKey returns "ClassesKey", a single key level with no separator inside.
    ''' </summary>
    Public Shared Function ClassesKey() As String
        Return NameOf(ClassesKey)
    End Function
    ''' <summary>
    ''' ClearCacheOnExitKey, Off and On make a triple; ClearClipboard below shares only the first
    ''' five letters, "Clear".
    ''' </summary>
    Public Shared Function ClearCacheOnExitKey() As String
        Return NameOf(ClearCacheOnExitKey)
    End Function
    Public Shared Function ClearCacheOnExitOff() As String
        Return NameOf(ClearCacheOnExitOff)
    End Function
    Public Shared Function ClearCacheOnExitOn() As String
        Return NameOf(ClearCacheOnExitOn)
    End Function
    ''' <summary>
    ''' ClearClipboardComboKey, Command, Key, Text and Value repeat the five-ending app shape.
    ''' </summary>
    Public Shared Function ClearClipboardComboKey() As String
        Return NameOf(ClearClipboardComboKey)
    End Function
    Public Shared Function ClearClipboardCommand() As String
        Return NameOf(ClearClipboardCommand)
    End Function
    Public Shared Function ClearClipboardKey() As String
        Return NameOf(ClearClipboardKey)
    End Function
    Public Shared Function ClearClipboardText() As String
        Return NameOf(ClearClipboardText)
    End Function
    Public Shared Function ClearClipboardValue() As String
        Return NameOf(ClearClipboardValue)
    End Function
    ''' <summary>
    ''' ClockForeverOff and ClockForeverOn are a bare pair; ShowSecondsInClockOff and On also
    ''' contain "Clock".
    ''' </summary>
    Public Shared Function ClockForeverOff() As String
        Return NameOf(ClockForeverOff)
    End Function
    Public Shared Function ClockForeverOn() As String
        Return NameOf(ClockForeverOn)
    End Function
    ''' <summary>
    ''' Close1Name includes the digit 1, so its result is "Close1Name", not "CloseName".
    ''' </summary>
    Public Shared Function Close1Name() As String
        Return NameOf(Close1Name)
    End Function
    Public Shared Function CloseText() As String
        Return NameOf(CloseText)
    End Function
    ''' <summary>
    ''' Cmd's five members use the short stem "Cmd". DisableCommandPromptKey and DontReplaceCmdOff
    ''' and On relate only by wording, so no text here is built from another.
    ''' </summary>
    Public Shared Function CmdComboKey() As String
        Return NameOf(CmdComboKey)
    End Function
    Public Shared Function CmdCommand() As String
        Return NameOf(CmdCommand)
    End Function
    Public Shared Function CmdKey() As String
        Return NameOf(CmdKey)
    End Function
    Public Shared Function CmdText() As String
        Return NameOf(CmdText)
    End Function
    Public Shared Function CmdValue() As String
        Return NameOf(CmdValue)
    End Function
    ''' <summary>
    ''' ColorizationSubKey and ColorizationValue share "Colorization";
    ''' EnableAutoColorizationCheckOff and On embed it after "EnableAuto".
    ''' </summary>
    Public Shared Function ColorizationSubKey() As String
        Return NameOf(ColorizationSubKey)
    End Function
    Public Shared Function ColorizationValue() As String
        Return NameOf(ColorizationValue)
    End Function
    ''' <summary>
    ''' ComboBox1Key uses the digit 1, while SecondComboBoxKey and ThirdComboBoxKey spell their
    ''' number as a word at the front, so no single pattern yields all three texts.
    ''' </summary>
    Public Shared Function ComboBox1Key() As String
        Return NameOf(ComboBox1Key)
    End Function
    ''' <summary>
    ''' ComboOptionText1 to ComboOptionText3 differ only in the last digit; ComboOptionValue carries
    ''' no digit at all.
    ''' </summary>
    Public Shared Function ComboOptionText1() As String
        Return NameOf(ComboOptionText1)
    End Function
    Public Shared Function ComboOptionText2() As String
        Return NameOf(ComboOptionText2)
    End Function
    Public Shared Function ComboOptionText3() As String
        Return NameOf(ComboOptionText3)
    End Function
    Public Shared Function ComboOptionValue() As String
        Return NameOf(ComboOptionValue)
    End Function
    ''' <summary>
    ''' CommandStoreKey, CommandSubKey and CommandValueName share "Command" and nothing else.
    ''' </summary>
    Public Shared Function CommandStoreKey() As String
        Return NameOf(CommandStoreKey)
    End Function
    Public Shared Function CommandSubKey() As String
        Return NameOf(CommandSubKey)
    End Function
    Public Shared Function CommandValueName() As String
        Return NameOf(CommandValueName)
    End Function
    ''' <summary>
    ''' The ContextMenu group has five members: BalloonText, DoneTitle, HandlersKey, ParentKey and
    ''' Title. "ContextMenuTitle" is a prefix of none of the others, because DoneTitle puts "Done"
    ''' before "Title".
    ''' </summary>
    Public Shared Function ContextMenuBalloonText() As String
        Return NameOf(ContextMenuBalloonText)
    End Function
    Public Shared Function ContextMenuDoneTitle() As String
        Return NameOf(ContextMenuDoneTitle)
    End Function
    Public Shared Function ContextMenuHandlersKey() As String
        Return NameOf(ContextMenuHandlersKey)
    End Function
    Public Shared Function ContextMenuParentKey() As String
        Return NameOf(ContextMenuParentKey)
    End Function
    Public Shared Function ContextMenuTitle() As String
        Return NameOf(ContextMenuTitle)
    End Function
    ''' <summary>
    ''' ControlKey and ControlSubKey start with "Control" but lack "Panel", so a StartsWith test on
    ''' "ControlPanel" skips them.
    ''' </summary>
    Public Shared Function ControlKey() As String
        Return NameOf(ControlKey)
    End Function
    ''' <summary>
    ''' ControlPanel has seven members: the five app-style ones plus ThisPcCheckBoxOff and On.
    ''' </summary>
    Public Shared Function ControlPanelCommand() As String
        Return NameOf(ControlPanelCommand)
    End Function
    Public Shared Function ControlPanelComboKey() As String
        Return NameOf(ControlPanelComboKey)
    End Function
    Public Shared Function ControlPanelKey() As String
        Return NameOf(ControlPanelKey)
    End Function
    Public Shared Function ControlPanelText() As String
        Return NameOf(ControlPanelText)
    End Function
    Public Shared Function ControlPanelThisPcCheckBoxOff() As String
        Return NameOf(ControlPanelThisPcCheckBoxOff)
    End Function
    Public Shared Function ControlPanelThisPcCheckBoxOn() As String
        Return NameOf(ControlPanelThisPcCheckBoxOn)
    End Function
    Public Shared Function ControlPanelValue() As String
        Return NameOf(ControlPanelValue)
    End Function
    Public Shared Function ControlSubKey() As String
        Return NameOf(ControlSubKey)
    End Function
    ''' <summary>
    ''' CopyToHandler and CopyToHandlerId differ by the final "Id"; MoveToHandler and
    ''' MoveToHandlerId follow the same shape.
    ''' </summary>
    Public Shared Function CopyToHandler() As String
        Return NameOf(CopyToHandler)
    End Function
    Public Shared Function CopyToHandlerId() As String
        Return NameOf(CopyToHandlerId)
    End Function
    ''' <summary>
    ''' CortanaSubKey and CortanaValueName; DisableCortanaKey, Off and On appear further down.
    ''' </summary>
    Public Shared Function CortanaSubKey() As String
        Return NameOf(CortanaSubKey)
    End Function
    Public Shared Function CortanaValueName() As String
        Return NameOf(CortanaValueName)
    End Function
    ''' <summary>
    ''' Cr and CRa return "Cr" and "CRa"; they are unrelated to the CRLF constant in TextConstants.
    ''' </summary>
    Public Shared Function Cr() As String
        Return NameOf(Cr)
    End Function
    Public Shared Function CRa() As String
        Return NameOf(CRa)
    End Function
    ''' <summary>
    ''' CreateContextComboKey, CreateRestoreContextKey and CreateRestoreContextValue, then the
    ''' CreateRestorePoint four: Command, Key, ScriptPath and Text.
    ''' </summary>
    Public Shared Function CreateContextComboKey() As String
        Return NameOf(CreateContextComboKey)
    End Function
    Public Shared Function CreateRestoreContextKey() As String
        Return NameOf(CreateRestoreContextKey)
    End Function
    Public Shared Function CreateRestoreContextValue() As String
        Return NameOf(CreateRestoreContextValue)
    End Function
    Public Shared Function CreateRestorePointCommand() As String
        Return NameOf(CreateRestorePointCommand)
    End Function
    Public Shared Function CreateRestorePointKey() As String
        Return NameOf(CreateRestorePointKey)
    End Function
    ''' <summary>
    ''' The result is the bare word "CreateRestorePointScriptPath", with no drive, folder or
    ''' extension, so as a file path it is relative.
    ''' </summary>
    Public Shared Function CreateRestorePointScriptPath() As String
        Return NameOf(CreateRestorePointScriptPath)
    End Function
    Public Shared Function CreateRestorePointText() As String
        Return NameOf(CreateRestorePointText)
    End Function
    ''' <summary>
    ''' CredentialUiSubKey is written with "Ui" in mixed case and returns exactly that spelling.
    ''' </summary>
    Public Shared Function CredentialUiSubKey() As String
        Return NameOf(CredentialUiSubKey)
    End Function
    Public Shared Function CS() As String
        Return NameOf(CS)
    End Function
    Public Shared Function Csa() As String
        Return NameOf(Csa)
    End Function
    Public Shared Function Ct() As String
        Return NameOf(Ct)
    End Function
    Public Shared Function CU() As String
        Return NameOf(CU)
    End Function
    ''' <summary>
    ''' CurrentControlSetSubKey is one of many members ending in "SubKey"; the result is a single
    ''' name level, so reaching a nested key needs several such texts joined.
    ''' </summary>
    Public Shared Function CurrentControlSetSubKey() As String
        Return NameOf(CurrentControlSetSubKey)
    End Function
    ''' <summary>
    ''' OemInfoForm hands this text to OpenSubKey on HKLM with write access on every load and every
    ''' Apply; since it holds no backslash, it names a key one level below the root.
    ''' </summary>
    Public Shared Function CurrentVersionKey() As String
        Return NameOf(CurrentVersionKey)
    End Function
    ''' <summary>
    ''' CurrentVersionSubKey differs from CurrentVersionKey by "Sub", and UserCurrentVersionKey adds
    ''' "User" in front, so the three texts are distinct.
    ''' </summary>
    Public Shared Function CurrentVersionSubKey() As String
        Return NameOf(CurrentVersionSubKey)
    End Function
    ''' <summary>
    ''' CursorBlinkRateValueName returns "CursorBlinkRateValueName"; it carries no number, so any
    ''' rate must come from elsewhere.
    ''' </summary>
    Public Shared Function CursorBlinkRateValueName() As String
        Return NameOf(CursorBlinkRateValueName)
    End Function
    Public Shared Function CV() As String
        Return NameOf(CV)
    End Function
    Public Shared Function cx() As String
        Return NameOf(cx)
    End Function
    ''' <summary>
    ''' D returns the one character "D".
    ''' </summary>
    Public Shared Function D() As String
        Return NameOf(D)
    End Function
    Public Shared Function Da() As String
        Return NameOf(Da)
    End Function
    ''' <summary>
    ''' DataCollectionSubKey stands alone; no other member's text contains "DataCollection".
    ''' </summary>
    Public Shared Function DataCollectionSubKey() As String
        Return NameOf(DataCollectionSubKey)
    End Function
    Public Shared Function db() As String
        Return NameOf(db)
    End Function
    ''' <summary>
    ''' The result is the letters "DefaultHexValueData", not hexadecimal digits, so it cannot be
    ''' parsed as a number. HexValueData drops the leading "Default".
    ''' </summary>
    Public Shared Function DefaultHexValueData() As String
        Return NameOf(DefaultHexValueData)
    End Function
    ''' <summary>
    ''' DefaultHintText and DefaultText both start with "Default"; DefaultHintText's result is eight
    ''' characters longer.
    ''' </summary>
    Public Shared Function DefaultHintText() As String
        Return NameOf(DefaultHintText)
    End Function
    ''' <summary>
    ''' OEM_Load passes this as the default for each GetValue, so a missing value fills its box with
    ''' the text "DefaultText", and Apply would then write that text back.
    ''' </summary>
    Public Shared Function DefaultText() As String
        Return NameOf(DefaultText)
    End Function
    ''' <summary>
    ''' DefaultValue and DefaultValueName differ only by the final "Name".
    ''' </summary>
    Public Shared Function DefaultValue() As String
        Return NameOf(DefaultValue)
    End Function
    Public Shared Function DefaultValueName() As String
        Return NameOf(DefaultValueName)
    End Function
    ''' <summary>
    ''' The Defender group holds DefenderData, Icon, Key, MenuName, MenuText, PositionKey and Value,
    ''' plus four texts each for FullScan, Open, QuickScan, Settings and Update.
    ''' </summary>
    Public Shared Function DefenderData() As String
        Return NameOf(DefenderData)
    End Function
    ''' <summary>
    ''' "DefenderFullScanCommand" is a prefix of "DefenderFullScanCommandLine", so a StartsWith test
    ''' on the shorter text also matches the longer one; Suffix and Text complete the four.
    ''' </summary>
    Public Shared Function DefenderFullScanCommand() As String
        Return NameOf(DefenderFullScanCommand)
    End Function
    Public Shared Function DefenderFullScanCommandLine() As String
        Return NameOf(DefenderFullScanCommandLine)
    End Function
    Public Shared Function DefenderFullScanSuffix() As String
        Return NameOf(DefenderFullScanSuffix)
    End Function
    Public Shared Function DefenderFullScanText() As String
        Return NameOf(DefenderFullScanText)
    End Function
    Public Shared Function DefenderIcon() As String
        Return NameOf(DefenderIcon)
    End Function
    Public Shared Function DefenderKey() As String
        Return NameOf(DefenderKey)
    End Function
    Public Shared Function DefenderMenuName() As String
        Return NameOf(DefenderMenuName)
    End Function
    Public Shared Function DefenderMenuText() As String
        Return NameOf(DefenderMenuText)
    End Function
    ''' <summary>
    ''' The Open four mirror FullScan: Command, CommandLine, Suffix and Text, each "DefenderOpen"
    ''' plus that ending.
    ''' </summary>
    Public Shared Function DefenderOpenCommand() As String
        Return NameOf(DefenderOpenCommand)
    End Function
    Public Shared Function DefenderOpenCommandLine() As String
        Return NameOf(DefenderOpenCommandLine)
    End Function
    Public Shared Function DefenderOpenSuffix() As String
        Return NameOf(DefenderOpenSuffix)
    End Function
    Public Shared Function DefenderOpenText() As String
        Return NameOf(DefenderOpenText)
    End Function
    ''' <summary>
    ''' DefenderPositionKey; PositionValue and PositionValueName further down also contain
    ''' "Position".
    ''' </summary>
    Public Shared Function DefenderPositionKey() As String
        Return NameOf(DefenderPositionKey)
    End Function
    ''' <summary>
    ''' The QuickScan four, such as "DefenderQuickScanSuffix", follow the FullScan shape.
    ''' </summary>
    Public Shared Function DefenderQuickScanCommand() As String
        Return NameOf(DefenderQuickScanCommand)
    End Function
    Public Shared Function DefenderQuickScanCommandLine() As String
        Return NameOf(DefenderQuickScanCommandLine)
    End Function
    Public Shared Function DefenderQuickScanSuffix() As String
        Return NameOf(DefenderQuickScanSuffix)
    End Function
    Public Shared Function DefenderQuickScanText() As String
        Return NameOf(DefenderQuickScanText)
    End Function
    ''' <summary>
    ''' The Settings four follow the same shape under "DefenderSettings".
    ''' </summary>
    Public Shared Function DefenderSettingsCommand() As String
        Return NameOf(DefenderSettingsCommand)
    End Function
    Public Shared Function DefenderSettingsCommandLine() As String
        Return NameOf(DefenderSettingsCommandLine)
    End Function
    Public Shared Function DefenderSettingsSuffix() As String
        Return NameOf(DefenderSettingsSuffix)
    End Function
    Public Shared Function DefenderSettingsText() As String
        Return NameOf(DefenderSettingsText)
    End Function
    ''' <summary>
    ''' The Update four complete the five actions; each action contributes exactly four members.
    ''' </summary>
    Public Shared Function DefenderUpdateCommand() As String
        Return NameOf(DefenderUpdateCommand)
    End Function
    Public Shared Function DefenderUpdateCommandLine() As String
        Return NameOf(DefenderUpdateCommandLine)
    End Function
    Public Shared Function DefenderUpdateSuffix() As String
        Return NameOf(DefenderUpdateSuffix)
    End Function
    Public Shared Function DefenderUpdateText() As String
        Return NameOf(DefenderUpdateText)
    End Function
    Public Shared Function DefenderValue() As String
        Return NameOf(DefenderValue)
    End Function
    ''' <summary>
    ''' DelayTrackBarKey ends in "TrackBarKey" like the margin keys, but its stem is "Delay".
    ''' </summary>
    Public Shared Function DelayTrackBarKey() As String
        Return NameOf(DelayTrackBarKey)
    End Function
    ''' <summary>
    ''' DeletePageFileOff and On are a bare pair; PageFileValue further down shares "PageFile".
    ''' </summary>
    Public Shared Function DeletePageFileOff() As String
        Return NameOf(DeletePageFileOff)
    End Function
    Public Shared Function DeletePageFileOn() As String
        Return NameOf(DeletePageFileOn)
    End Function
    ''' <summary>
    ''' DeliveryOptimizationPolicySubKey is DeliveryOptimizationSubKey with "Policy" inserted;
    ''' DownloadModePolicyValueName and DownloadModeValueName differ the same way.
    ''' </summary>
    Public Shared Function DeliveryOptimizationPolicySubKey() As String
        Return NameOf(DeliveryOptimizationPolicySubKey)
    End Function
    Public Shared Function DeliveryOptimizationSubKey() As String
        Return NameOf(DeliveryOptimizationSubKey)
    End Function
    ''' <summary>
    ''' DesktopBackgroundKey and DesktopSubKey share "Desktop"; RestartDesktopKey and
    ''' ShutdownDesktopKey embed it after their first word.
    ''' </summary>
    Public Shared Function DesktopBackgroundKey() As String
        Return NameOf(DesktopBackgroundKey)
    End Function
    Public Shared Function DesktopSubKey() As String
        Return NameOf(DesktopSubKey)
    End Function
    ''' <summary>
    ''' DesktopThisPcCheckBoxOff and On belong to the ThisPcCheckBox pairs; those pairs end in
    ''' "ThisPcCheckBoxOff" or "ThisPcCheckBoxOn".
    ''' </summary>
    Public Shared Function DesktopThisPcCheckBoxOff() As String
        Return NameOf(DesktopThisPcCheckBoxOff)
    End Function
    Public Shared Function DesktopThisPcCheckBoxOn() As String
        Return NameOf(DesktopThisPcCheckBoxOn)
    End Function
    ''' <summary>
    ''' Devices repeats the five Caption, Command, CommandKey, ItemKey and ItemName endings from
    ''' Accounts.
    ''' </summary>
    Public Shared Function DevicesCaption() As String
        Return NameOf(DevicesCaption)
    End Function
    Public Shared Function DevicesCommand() As String
        Return NameOf(DevicesCommand)
    End Function
    Public Shared Function DevicesCommandKey() As String
        Return NameOf(DevicesCommandKey)
    End Function
    Public Shared Function DevicesItemKey() As String
        Return NameOf(DevicesItemKey)
    End Function
    Public Shared Function DevicesItemName() As String
        Return NameOf(DevicesItemName)
    End Function
    ''' <summary>
    ''' DF returns the two capitals "DF".
    ''' </summary>
    Public Shared Function DF() As String
        Return NameOf(DF)
    End Function
    ''' <summary>
    ''' The Disable members from here to DisableYouHaveNewAlertOn take two shapes: a Key, Off and On
    ''' triple such as this one, or an Off and On pair with no Key text, such as DisableAeroPeekOff
    ''' and On.
    ''' </summary>
    Public Shared Function DisableAbilityKey() As String
        Return NameOf(DisableAbilityKey)
    End Function
    Public Shared Function DisableAbilityOff() As String
        Return NameOf(DisableAbilityOff)
    End Function
    Public Shared Function DisableAbilityOn() As String
        Return NameOf(DisableAbilityOn)
    End Function
    ''' <summary>
    ''' DisableAccessToTaskbarConCheckOff and On pair with DisableAccessToTaskbarKey, whose text
    ''' lacks "ConCheck", so the Key text is not the switch texts' stem.
    ''' </summary>
    Public Shared Function DisableAccessToTaskbarConCheckOff() As String
        Return NameOf(DisableAccessToTaskbarConCheckOff)
    End Function
    Public Shared Function DisableAccessToTaskbarConCheckOn() As String
        Return NameOf(DisableAccessToTaskbarConCheckOn)
    End Function
    Public Shared Function DisableAccessToTaskbarKey() As String
        Return NameOf(DisableAccessToTaskbarKey)
    End Function
    ''' <summary>
    ''' DisableActiveScriptingKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableActiveScriptingKey() As String
        Return NameOf(DisableActiveScriptingKey)
    End Function
    Public Shared Function DisableActiveScriptingOff() As String
        Return NameOf(DisableActiveScriptingOff)
    End Function
    Public Shared Function DisableActiveScriptingOn() As String
        Return NameOf(DisableActiveScriptingOn)
    End Function
    ''' <summary>
    ''' DisableAdminSharesKey, Off and On form a triple; the value-name texts AdminShareValueName
    ''' and SecondAdminShareValueName spell "Share" in the singular.
    ''' </summary>
    Public Shared Function DisableAdminSharesKey() As String
        Return NameOf(DisableAdminSharesKey)
    End Function
    Public Shared Function DisableAdminSharesOff() As String
        Return NameOf(DisableAdminSharesOff)
    End Function
    Public Shared Function DisableAdminSharesOn() As String
        Return NameOf(DisableAdminSharesOn)
    End Function
    ''' <summary>
    ''' DisableAeroPeekOff and On, and the Shake and Snap pairs after them, have no Disable Key text
    ''' of their own.
    ''' </summary>
    Public Shared Function DisableAeroPeekOff() As String
        Return NameOf(DisableAeroPeekOff)
    End Function
    Public Shared Function DisableAeroPeekOn() As String
        Return NameOf(DisableAeroPeekOn)
    End Function
    Public Shared Function DisableAeroShakeOff() As String
        Return NameOf(DisableAeroShakeOff)
    End Function
    Public Shared Function DisableAeroShakeOn() As String
        Return NameOf(DisableAeroShakeOn)
    End Function
    Public Shared Function DisableAeroSnapOff() As String
        Return NameOf(DisableAeroSnapOff)
    End Function
    Public Shared Function DisableAeroSnapOn() As String
        Return NameOf(DisableAeroSnapOn)
    End Function
    ''' <summary>
    ''' The DisableAndResetAdvertisingId triple shares "AdvertisingId" with AdvertisingIdValueName.
    ''' </summary>
    Public Shared Function DisableAndResetAdvertisingIdKey() As String
        Return NameOf(DisableAndResetAdvertisingIdKey)
    End Function
    Public Shared Function DisableAndResetAdvertisingIdOff() As String
        Return NameOf(DisableAndResetAdvertisingIdOff)
    End Function
    Public Shared Function DisableAndResetAdvertisingIdOn() As String
        Return NameOf(DisableAndResetAdvertisingIdOn)
    End Function
    ''' <summary>
    ''' This member spells "Calender" with an e, unlike CalendarKey and CalendarAccessKey, so texts
    ''' from the two spellings never compare equal; renaming to match would change the returned
    ''' text.
    ''' </summary>
    Public Shared Function DisableAppAccessCalenderKey() As String
        Return NameOf(DisableAppAccessCalenderKey)
    End Function
    Public Shared Function DisableAppAccessCalenderOff() As String
        Return NameOf(DisableAppAccessCalenderOff)
    End Function
    Public Shared Function DisableAppAccessCalenderOn() As String
        Return NameOf(DisableAppAccessCalenderOn)
    End Function
    ''' <summary>
    ''' The DisableAppAccess triples for Camera, Messages, Microphone and UserAccount follow;
    ''' MessagingAccessKey and UserAccountAccessKey use other word forms, so no result is derived
    ''' from another.
    ''' </summary>
    Public Shared Function DisableAppAccessCameraKey() As String
        Return NameOf(DisableAppAccessCameraKey)
    End Function
    Public Shared Function DisableAppAccessCameraOff() As String
        Return NameOf(DisableAppAccessCameraOff)
    End Function
    Public Shared Function DisableAppAccessCameraOn() As String
        Return NameOf(DisableAppAccessCameraOn)
    End Function
    Public Shared Function DisableAppAccessMessagesKey() As String
        Return NameOf(DisableAppAccessMessagesKey)
    End Function
    Public Shared Function DisableAppAccessMessagesOff() As String
        Return NameOf(DisableAppAccessMessagesOff)
    End Function
    Public Shared Function DisableAppAccessMessagesOn() As String
        Return NameOf(DisableAppAccessMessagesOn)
    End Function
    Public Shared Function DisableAppAccessMicrophoneKey() As String
        Return NameOf(DisableAppAccessMicrophoneKey)
    End Function
    Public Shared Function DisableAppAccessMicrophoneOff() As String
        Return NameOf(DisableAppAccessMicrophoneOff)
    End Function
    Public Shared Function DisableAppAccessMicrophoneOn() As String
        Return NameOf(DisableAppAccessMicrophoneOn)
    End Function
    Public Shared Function DisableAppAccessUserAccountKey() As String
        Return NameOf(DisableAppAccessUserAccountKey)
    End Function
    Public Shared Function DisableAppAccessUserAccountOff() As String
        Return NameOf(DisableAppAccessUserAccountOff)
    End Function
    Public Shared Function DisableAppAccessUserAccountOn() As String
        Return NameOf(DisableAppAccessUserAccountOn)
    End Function
    ''' <summary>
    ''' DisableApplicationTelemetry and DisableAppTelemetry are two separate triples whose texts
    ''' differ by the letters "lication".
    ''' </summary>
    Public Shared Function DisableApplicationTelemetryKey() As String
        Return NameOf(DisableApplicationTelemetryKey)
    End Function
    Public Shared Function DisableApplicationTelemetryOff() As String
        Return NameOf(DisableApplicationTelemetryOff)
    End Function
    Public Shared Function DisableApplicationTelemetryOn() As String
        Return NameOf(DisableApplicationTelemetryOn)
    End Function
    Public Shared Function DisableAppTelemetryKey() As String
        Return NameOf(DisableAppTelemetryKey)
    End Function
    Public Shared Function DisableAppTelemetryOff() As String
        Return NameOf(DisableAppTelemetryOff)
    End Function
    Public Shared Function DisableAppTelemetryOn() As String
        Return NameOf(DisableAppTelemetryOn)
    End Function
    ''' <summary>
    ''' DisableAutoLogonKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableAutoLogonKey() As String
        Return NameOf(DisableAutoLogonKey)
    End Function
    Public Shared Function DisableAutoLogonOff() As String
        Return NameOf(DisableAutoLogonOff)
    End Function
    Public Shared Function DisableAutoLogonOn() As String
        Return NameOf(DisableAutoLogonOn)
    End Function
    ''' <summary>
    ''' DisableAutomaticFolderViewCheckOff and On are a bare Check pair.
    ''' </summary>
    Public Shared Function DisableAutomaticFolderViewCheckOff() As String
        Return NameOf(DisableAutomaticFolderViewCheckOff)
    End Function
    Public Shared Function DisableAutomaticFolderViewCheckOn() As String
        Return NameOf(DisableAutomaticFolderViewCheckOn)
    End Function
    ''' <summary>
    ''' The DisableBiometrics triple matches BiometricsKey and BiometricsSubKey only by the shared
    ''' word.
    ''' </summary>
    Public Shared Function DisableBiometricsKey() As String
        Return NameOf(DisableBiometricsKey)
    End Function
    Public Shared Function DisableBiometricsOff() As String
        Return NameOf(DisableBiometricsOff)
    End Function
    Public Shared Function DisableBiometricsOn() As String
        Return NameOf(DisableBiometricsOn)
    End Function
    ''' <summary>
    ''' DisableCadOff and On are short pair texts, 13 and 12 characters.
    ''' </summary>
    Public Shared Function DisableCadOff() As String
        Return NameOf(DisableCadOff)
    End Function
    Public Shared Function DisableCadOn() As String
        Return NameOf(DisableCadOn)
    End Function
    ''' <summary>
    ''' DisableChangingLockScreenImageOff and On contain "LockScreenImage", as LockScreenImageValue
    ''' does.
    ''' </summary>
    Public Shared Function DisableChangingLockScreenImageOff() As String
        Return NameOf(DisableChangingLockScreenImageOff)
    End Function
    Public Shared Function DisableChangingLockScreenImageOn() As String
        Return NameOf(DisableChangingLockScreenImageOn)
    End Function
    ''' <summary>
    ''' DisableCommandPromptKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableCommandPromptKey() As String
        Return NameOf(DisableCommandPromptKey)
    End Function
    Public Shared Function DisableCommandPromptOff() As String
        Return NameOf(DisableCommandPromptOff)
    End Function
    Public Shared Function DisableCommandPromptOn() As String
        Return NameOf(DisableCommandPromptOn)
    End Function
    ''' <summary>
    ''' DisableCompatibilityViewKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableCompatibilityViewKey() As String
        Return NameOf(DisableCompatibilityViewKey)
    End Function
    Public Shared Function DisableCompatibilityViewOff() As String
        Return NameOf(DisableCompatibilityViewOff)
    End Function
    Public Shared Function DisableCompatibilityViewOn() As String
        Return NameOf(DisableCompatibilityViewOn)
    End Function
    ''' <summary>
    ''' DisableControlPanelKey differs from ControlPanelKey only by the leading "Disable".
    ''' </summary>
    Public Shared Function DisableControlPanelKey() As String
        Return NameOf(DisableControlPanelKey)
    End Function
    Public Shared Function DisableControlPanelOff() As String
        Return NameOf(DisableControlPanelOff)
    End Function
    Public Shared Function DisableControlPanelOn() As String
        Return NameOf(DisableControlPanelOn)
    End Function
    ''' <summary>
    ''' The DisableCortana triple follows the standard shape.
    ''' </summary>
    Public Shared Function DisableCortanaKey() As String
        Return NameOf(DisableCortanaKey)
    End Function
    Public Shared Function DisableCortanaOff() As String
        Return NameOf(DisableCortanaOff)
    End Function
    Public Shared Function DisableCortanaOn() As String
        Return NameOf(DisableCortanaOn)
    End Function
    ''' <summary>
    ''' DisabledData has a "d" after "Disable", so a StartsWith test on "Disable" matches it along
    ''' with every Disable member, while an equality test does not. EnabledData is its counterpart.
    ''' </summary>
    Public Shared Function DisabledData() As String
        Return NameOf(DisabledData)
    End Function
    ''' <summary>
    ''' DisableDefaultAdminAndKey and DisableDefaultAdminAndValue end their shared stem with "And".
    ''' </summary>
    Public Shared Function DisableDefaultAdminAndKey() As String
        Return NameOf(DisableDefaultAdminAndKey)
    End Function
    Public Shared Function DisableDefaultAdminAndValue() As String
        Return NameOf(DisableDefaultAdminAndValue)
    End Function
    ''' <summary>
    ''' DisableDisplayPerformanceKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableDisplayPerformanceKey() As String
        Return NameOf(DisableDisplayPerformanceKey)
    End Function
    Public Shared Function DisableDisplayPerformanceOff() As String
        Return NameOf(DisableDisplayPerformanceOff)
    End Function
    Public Shared Function DisableDisplayPerformanceOn() As String
        Return NameOf(DisableDisplayPerformanceOn)
    End Function
    ''' <summary>
    ''' DisabledNotificationTitle and EnabledNotificationTitle differ only in their first two
    ''' letters, "Dis" against "En" (plus one extra letter).
    ''' </summary>
    Public Shared Function DisabledNotificationTitle() As String
        Return NameOf(DisabledNotificationTitle)
    End Function
    ''' <summary>
    ''' DisableEdgeTabPreOff and On share "TabPre" with TabPreHideDelayKey and TabPreShowDelayKey.
    ''' </summary>
    Public Shared Function DisableEdgeTabPreOff() As String
        Return NameOf(DisableEdgeTabPreOff)
    End Function
    Public Shared Function DisableEdgeTabPreOn() As String
        Return NameOf(DisableEdgeTabPreOn)
    End Function
    ''' <summary>
    ''' DisableExplorerContextMenuCheckOff and On pair with DisableExplorerContextMenuKey, whose
    ''' text has no "Check".
    ''' </summary>
    Public Shared Function DisableExplorerContextMenuCheckOff() As String
        Return NameOf(DisableExplorerContextMenuCheckOff)
    End Function
    Public Shared Function DisableExplorerContextMenuCheckOn() As String
        Return NameOf(DisableExplorerContextMenuCheckOn)
    End Function
    Public Shared Function DisableExplorerContextMenuKey() As String
        Return NameOf(DisableExplorerContextMenuKey)
    End Function
    ''' <summary>
    ''' DisableFileEncryptionKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableFileEncryptionKey() As String
        Return NameOf(DisableFileEncryptionKey)
    End Function
    Public Shared Function DisableFileEncryptionOff() As String
        Return NameOf(DisableFileEncryptionOff)
    End Function
    Public Shared Function DisableFileEncryptionOn() As String
        Return NameOf(DisableFileEncryptionOn)
    End Function
    ''' <summary>
    ''' DisableFolderOptionsMenuCheckOff and On pair with DisableFolderOptionsMenuKey in the same
    ''' way as the ExplorerContextMenu group.
    ''' </summary>
    Public Shared Function DisableFolderOptionsMenuCheckOff() As String
        Return NameOf(DisableFolderOptionsMenuCheckOff)
    End Function
    Public Shared Function DisableFolderOptionsMenuCheckOn() As String
        Return NameOf(DisableFolderOptionsMenuCheckOn)
    End Function
    Public Shared Function DisableFolderOptionsMenuKey() As String
        Return NameOf(DisableFolderOptionsMenuKey)
    End Function
    ''' <summary>
    ''' The DisableHandwritingDataSharing triple; HandwritingSubKey and HandwritingValueName share
    ''' only "Handwriting".
    ''' </summary>
    Public Shared Function DisableHandwritingDataSharingKey() As String
        Return NameOf(DisableHandwritingDataSharingKey)
    End Function
    Public Shared Function DisableHandwritingDataSharingOff() As String
        Return NameOf(DisableHandwritingDataSharingOff)
    End Function
    Public Shared Function DisableHandwritingDataSharingOn() As String
        Return NameOf(DisableHandwritingDataSharingOn)
    End Function
    ''' <summary>
    ''' DisableInfoTipsOff and On are a pair; InfoTipsValue shares "InfoTips".
    ''' </summary>
    Public Shared Function DisableInfoTipsOff() As String
        Return NameOf(DisableInfoTipsOff)
    End Function
    Public Shared Function DisableInfoTipsOn() As String
        Return NameOf(DisableInfoTipsOn)
    End Function
    ''' <summary>
    ''' DisableInkWorkspaceOff and On; InkKey, InkSubKey and InkValue share "Ink".
    ''' </summary>
    Public Shared Function DisableInkWorkspaceOff() As String
        Return NameOf(DisableInkWorkspaceOff)
    End Function
    Public Shared Function DisableInkWorkspaceOn() As String
        Return NameOf(DisableInkWorkspaceOn)
    End Function
    ''' <summary>
    ''' The DisableInventoryCollector triple; InventoryValueName shares "Inventory".
    ''' </summary>
    Public Shared Function DisableInventoryCollectorKey() As String
        Return NameOf(DisableInventoryCollectorKey)
    End Function
    Public Shared Function DisableInventoryCollectorOff() As String
        Return NameOf(DisableInventoryCollectorOff)
    End Function
    Public Shared Function DisableInventoryCollectorOn() As String
        Return NameOf(DisableInventoryCollectorOn)
    End Function
    ''' <summary>
    ''' DisableLiveTilesOff and On; LiveTilesKey, SubKey and Value appear further down.
    ''' </summary>
    Public Shared Function DisableLiveTilesOff() As String
        Return NameOf(DisableLiveTilesOff)
    End Function
    Public Shared Function DisableLiveTilesOn() As String
        Return NameOf(DisableLiveTilesOn)
    End Function
    ''' <summary>
    ''' DisableLocationAccessKey, Off and On; LocationAccessKey drops only "Disable".
    ''' </summary>
    Public Shared Function DisableLocationAccessKey() As String
        Return NameOf(DisableLocationAccessKey)
    End Function
    Public Shared Function DisableLocationAccessOff() As String
        Return NameOf(DisableLocationAccessOff)
    End Function
    Public Shared Function DisableLocationAccessOn() As String
        Return NameOf(DisableLocationAccessOn)
    End Function
    ''' <summary>
    ''' DisableLockScreenOff and On are a bare pair.
    ''' </summary>
    Public Shared Function DisableLockScreenOff() As String
        Return NameOf(DisableLockScreenOff)
    End Function
    Public Shared Function DisableLockScreenOn() As String
        Return NameOf(DisableLockScreenOn)
    End Function
    ''' <summary>
    ''' DisableLookForOff and On; LookForValue shares "LookFor".
    ''' </summary>
    Public Shared Function DisableLookForOff() As String
        Return NameOf(DisableLookForOff)
    End Function
    Public Shared Function DisableLookForOn() As String
        Return NameOf(DisableLookForOn)
    End Function
    ''' <summary>
    ''' The DisableOneDrive triple; OneDriveCheckBoxOff and On sit further down.
    ''' </summary>
    Public Shared Function DisableOneDriveKey() As String
        Return NameOf(DisableOneDriveKey)
    End Function
    Public Shared Function DisableOneDriveOff() As String
        Return NameOf(DisableOneDriveOff)
    End Function
    Public Shared Function DisableOneDriveOn() As String
        Return NameOf(DisableOneDriveOn)
    End Function
    ''' <summary>
    ''' The DisablePasswordReveal triple; PasswordRevealValueName shares "PasswordReveal".
    ''' </summary>
    Public Shared Function DisablePasswordRevealKey() As String
        Return NameOf(DisablePasswordRevealKey)
    End Function
    Public Shared Function DisablePasswordRevealOff() As String
        Return NameOf(DisablePasswordRevealOff)
    End Function
    Public Shared Function DisablePasswordRevealOn() As String
        Return NameOf(DisablePasswordRevealOn)
    End Function
    ''' <summary>
    ''' DisablePrefetchServiceOff and On, then DisablePrinterSpoolOff and On, are bare pairs.
    ''' </summary>
    Public Shared Function DisablePrefetchServiceOff() As String
        Return NameOf(DisablePrefetchServiceOff)
    End Function
    Public Shared Function DisablePrefetchServiceOn() As String
        Return NameOf(DisablePrefetchServiceOn)
    End Function
    Public Shared Function DisablePrinterSpoolOff() As String
        Return NameOf(DisablePrinterSpoolOff)
    End Function
    Public Shared Function DisablePrinterSpoolOn() As String
        Return NameOf(DisablePrinterSpoolOn)
    End Function
    ''' <summary>
    ''' DisableQuickActionOff and On; QuickActionKey, SubKey and Value appear further down.
    ''' </summary>
    Public Shared Function DisableQuickActionOff() As String
        Return NameOf(DisableQuickActionOff)
    End Function
    Public Shared Function DisableQuickActionOn() As String
        Return NameOf(DisableQuickActionOn)
    End Function
    ''' <summary>
    ''' DisableRecentSharesInNetworkPlacesKey and Value are a Key and Value pair, not an Off and On
    ''' pair; RecentSharesValueName shares "RecentShares".
    ''' </summary>
    Public Shared Function DisableRecentSharesInNetworkPlacesKey() As String
        Return NameOf(DisableRecentSharesInNetworkPlacesKey)
    End Function
    Public Shared Function DisableRecentSharesInNetworkPlacesValue() As String
        Return NameOf(DisableRecentSharesInNetworkPlacesValue)
    End Function
    ''' <summary>
    ''' DisableRegistryEditingKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableRegistryEditingKey() As String
        Return NameOf(DisableRegistryEditingKey)
    End Function
    Public Shared Function DisableRegistryEditingOff() As String
        Return NameOf(DisableRegistryEditingOff)
    End Function
    Public Shared Function DisableRegistryEditingOn() As String
        Return NameOf(DisableRegistryEditingOn)
    End Function
    ''' <summary>
    ''' The DisableScriptDebugging and DisableScriptingOfJava triples differ from the seventh letter
    ''' after "Disable" onward.
    ''' </summary>
    Public Shared Function DisableScriptDebuggingKey() As String
        Return NameOf(DisableScriptDebuggingKey)
    End Function
    Public Shared Function DisableScriptDebuggingOff() As String
        Return NameOf(DisableScriptDebuggingOff)
    End Function
    Public Shared Function DisableScriptDebuggingOn() As String
        Return NameOf(DisableScriptDebuggingOn)
    End Function
    Public Shared Function DisableScriptingOfJavaKey() As String
        Return NameOf(DisableScriptingOfJavaKey)
    End Function
    Public Shared Function DisableScriptingOfJavaOff() As String
        Return NameOf(DisableScriptingOfJavaOff)
    End Function
    Public Shared Function DisableScriptingOfJavaOn() As String
        Return NameOf(DisableScriptingOfJavaOn)
    End Function
    ''' <summary>
    ''' DisableSecurityCenterServiceOff and On are a bare pair.
    ''' </summary>
    Public Shared Function DisableSecurityCenterServiceOff() As String
        Return NameOf(DisableSecurityCenterServiceOff)
    End Function
    Public Shared Function DisableSecurityCenterServiceOn() As String
        Return NameOf(DisableSecurityCenterServiceOn)
    End Function
    ''' <summary>
    ''' DisableShutdownKey differs from ShutdownKey only by "Disable".
    ''' </summary>
    Public Shared Function DisableShutdownKey() As String
        Return NameOf(DisableShutdownKey)
    End Function
    Public Shared Function DisableShutdownOff() As String
        Return NameOf(DisableShutdownOff)
    End Function
    Public Shared Function DisableShutdownOn() As String
        Return NameOf(DisableShutdownOn)
    End Function
    ''' <summary>
    ''' DisableSmoothScrollingOff and On are a bare pair, separate from the EnableSmoothScrolling
    ''' triple.
    ''' </summary>
    Public Shared Function DisableSmoothScrollingOff() As String
        Return NameOf(DisableSmoothScrollingOff)
    End Function
    Public Shared Function DisableSmoothScrollingOn() As String
        Return NameOf(DisableSmoothScrollingOn)
    End Function
    ''' <summary>
    ''' DisableSnapInsKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableSnapInsKey() As String
        Return NameOf(DisableSnapInsKey)
    End Function
    Public Shared Function DisableSnapInsOff() As String
        Return NameOf(DisableSnapInsOff)
    End Function
    Public Shared Function DisableSnapInsOn() As String
        Return NameOf(DisableSnapInsOn)
    End Function
    ''' <summary>
    ''' The DisableStepsRecorder triple; StepsRecorderValueName shares "StepsRecorder".
    ''' </summary>
    Public Shared Function DisableStepsRecorderKey() As String
        Return NameOf(DisableStepsRecorderKey)
    End Function
    Public Shared Function DisableStepsRecorderOff() As String
        Return NameOf(DisableStepsRecorderOff)
    End Function
    Public Shared Function DisableStepsRecorderOn() As String
        Return NameOf(DisableStepsRecorderOn)
    End Function
    ''' <summary>
    ''' DisableSuperFetchOff and On are a bare pair.
    ''' </summary>
    Public Shared Function DisableSuperFetchOff() As String
        Return NameOf(DisableSuperFetchOff)
    End Function
    Public Shared Function DisableSuperFetchOn() As String
        Return NameOf(DisableSuperFetchOn)
    End Function
    ''' <summary>
    ''' DisableSwitchingOff and On lack "User", unlike EnableUserSwitchingOff and On and the
    ''' TurnOffUserSwitching triple.
    ''' </summary>
    Public Shared Function DisableSwitchingOff() As String
        Return NameOf(DisableSwitchingOff)
    End Function
    Public Shared Function DisableSwitchingOn() As String
        Return NameOf(DisableSwitchingOn)
    End Function
    ''' <summary>
    ''' DisableSyncSettingsKey differs from SyncSettingsKey by "Disable".
    ''' </summary>
    Public Shared Function DisableSyncSettingsKey() As String
        Return NameOf(DisableSyncSettingsKey)
    End Function
    Public Shared Function DisableSyncSettingsOff() As String
        Return NameOf(DisableSyncSettingsOff)
    End Function
    Public Shared Function DisableSyncSettingsOn() As String
        Return NameOf(DisableSyncSettingsOn)
    End Function
    ''' <summary>
    ''' DisableSystemRestoreKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableSystemRestoreKey() As String
        Return NameOf(DisableSystemRestoreKey)
    End Function
    Public Shared Function DisableSystemRestoreOff() As String
        Return NameOf(DisableSystemRestoreOff)
    End Function
    Public Shared Function DisableSystemRestoreOn() As String
        Return NameOf(DisableSystemRestoreOn)
    End Function
    ''' <summary>
    ''' DisableTabletInputOff and On are a bare pair.
    ''' </summary>
    Public Shared Function DisableTabletInputOff() As String
        Return NameOf(DisableTabletInputOff)
    End Function
    Public Shared Function DisableTabletInputOn() As String
        Return NameOf(DisableTabletInputOn)
    End Function
    ''' <summary>
    ''' These texts spell "Jumplists" with a lower-case l, while JumpListsValue has a capital L;
    ''' compared with case, the shared word does not match.
    ''' </summary>
    Public Shared Function DisableTaskbarAndStartJumplistsOff() As String
        Return NameOf(DisableTaskbarAndStartJumplistsOff)
    End Function
    Public Shared Function DisableTaskbarAndStartJumplistsOn() As String
        Return NameOf(DisableTaskbarAndStartJumplistsOn)
    End Function
    ''' <summary>
    ''' DisableTaskManagerKey uses "TaskManager", while TaskmgrKey uses "Taskmgr".
    ''' </summary>
    Public Shared Function DisableTaskManagerKey() As String
        Return NameOf(DisableTaskManagerKey)
    End Function
    Public Shared Function DisableTaskManagerOff() As String
        Return NameOf(DisableTaskManagerOff)
    End Function
    Public Shared Function DisableTaskManagerOn() As String
        Return NameOf(DisableTaskManagerOn)
    End Function
    ''' <summary>
    ''' DisableToastNotifyOff and On; ToastKey and ToastValue share "Toast".
    ''' </summary>
    Public Shared Function DisableToastNotifyOff() As String
        Return NameOf(DisableToastNotifyOff)
    End Function
    Public Shared Function DisableToastNotifyOn() As String
        Return NameOf(DisableToastNotifyOn)
    End Function
    ''' <summary>
    ''' DisableUpdatingGroupCheckOff and On are a bare Check pair.
    ''' </summary>
    Public Shared Function DisableUpdatingGroupCheckOff() As String
        Return NameOf(DisableUpdatingGroupCheckOff)
    End Function
    Public Shared Function DisableUpdatingGroupCheckOn() As String
        Return NameOf(DisableUpdatingGroupCheckOn)
    End Function
    ''' <summary>
    ''' DisableUserAccountControlKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableUserAccountControlKey() As String
        Return NameOf(DisableUserAccountControlKey)
    End Function
    Public Shared Function DisableUserAccountControlOff() As String
        Return NameOf(DisableUserAccountControlOff)
    End Function
    Public Shared Function DisableUserAccountControlOn() As String
        Return NameOf(DisableUserAccountControlOn)
    End Function
    ''' <summary>
    ''' DisableWallpaperChangeKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableWallpaperChangeKey() As String
        Return NameOf(DisableWallpaperChangeKey)
    End Function
    Public Shared Function DisableWallpaperChangeOff() As String
        Return NameOf(DisableWallpaperChangeOff)
    End Function
    Public Shared Function DisableWallpaperChangeOn() As String
        Return NameOf(DisableWallpaperChangeOn)
    End Function
    ''' <summary>
    ''' The DisableWebSearch triple; WebSearchValueName shares "WebSearch".
    ''' </summary>
    Public Shared Function DisableWebSearchKey() As String
        Return NameOf(DisableWebSearchKey)
    End Function
    Public Shared Function DisableWebSearchOff() As String
        Return NameOf(DisableWebSearchOff)
    End Function
    Public Shared Function DisableWebSearchOn() As String
        Return NameOf(DisableWebSearchOn)
    End Function
    ''' <summary>
    ''' The DisableWiFiSense triple; WiFiSenseKey and WiFiSenseValueName keep the same mixed case
    ''' "WiFi".
    ''' </summary>
    Public Shared Function DisableWiFiSenseKey() As String
        Return NameOf(DisableWiFiSenseKey)
    End Function
    Public Shared Function DisableWiFiSenseOff() As String
        Return NameOf(DisableWiFiSenseOff)
    End Function
    Public Shared Function DisableWiFiSenseOn() As String
        Return NameOf(DisableWiFiSenseOn)
    End Function
    ''' <summary>
    ''' DisableWindowsDefenderKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableWindowsDefenderKey() As String
        Return NameOf(DisableWindowsDefenderKey)
    End Function
    Public Shared Function DisableWindowsDefenderOff() As String
        Return NameOf(DisableWindowsDefenderOff)
    End Function
    Public Shared Function DisableWindowsDefenderOn() As String
        Return NameOf(DisableWindowsDefenderOn)
    End Function
    ''' <summary>
    ''' The DisableWindowsFeedback triple; FeedbackKey and the other Feedback members drop
    ''' "Windows".
    ''' </summary>
    Public Shared Function DisableWindowsFeedbackKey() As String
        Return NameOf(DisableWindowsFeedbackKey)
    End Function
    Public Shared Function DisableWindowsFeedbackOff() As String
        Return NameOf(DisableWindowsFeedbackOff)
    End Function
    Public Shared Function DisableWindowsFeedbackOn() As String
        Return NameOf(DisableWindowsFeedbackOn)
    End Function
    ''' <summary>
    ''' DisableWinErrorReportingKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableWinErrorReportingKey() As String
        Return NameOf(DisableWinErrorReportingKey)
    End Function
    Public Shared Function DisableWinErrorReportingOff() As String
        Return NameOf(DisableWinErrorReportingOff)
    End Function
    Public Shared Function DisableWinErrorReportingOn() As String
        Return NameOf(DisableWinErrorReportingOn)
    End Function
    ''' <summary>
    ''' DisableWinKeyShortcutsKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableWinKeyShortcutsKey() As String
        Return NameOf(DisableWinKeyShortcutsKey)
    End Function
    Public Shared Function DisableWinKeyShortcutsOff() As String
        Return NameOf(DisableWinKeyShortcutsOff)
    End Function
    Public Shared Function DisableWinKeyShortcutsOn() As String
        Return NameOf(DisableWinKeyShortcutsOn)
    End Function
    ''' <summary>
    ''' DisableWinMobilityCenterKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function DisableWinMobilityCenterKey() As String
        Return NameOf(DisableWinMobilityCenterKey)
    End Function
    Public Shared Function DisableWinMobilityCenterOff() As String
        Return NameOf(DisableWinMobilityCenterOff)
    End Function
    Public Shared Function DisableWinMobilityCenterOn() As String
        Return NameOf(DisableWinMobilityCenterOn)
    End Function
    ''' <summary>
    ''' DisableWinTimeOff and On are a bare pair.
    ''' </summary>
    Public Shared Function DisableWinTimeOff() As String
        Return NameOf(DisableWinTimeOff)
    End Function
    Public Shared Function DisableWinTimeOn() As String
        Return NameOf(DisableWinTimeOn)
    End Function
    ''' <summary>
    ''' "DisableWinUpdateKey" is not a prefix of "DisableWinUpdateSharingKey", but
    ''' "DisableWinUpdate" is a prefix of both triples' texts.
    ''' </summary>
    Public Shared Function DisableWinUpdateKey() As String
        Return NameOf(DisableWinUpdateKey)
    End Function
    Public Shared Function DisableWinUpdateOff() As String
        Return NameOf(DisableWinUpdateOff)
    End Function
    Public Shared Function DisableWinUpdateOn() As String
        Return NameOf(DisableWinUpdateOn)
    End Function
    Public Shared Function DisableWinUpdateSharingKey() As String
        Return NameOf(DisableWinUpdateSharingKey)
    End Function
    Public Shared Function DisableWinUpdateSharingOff() As String
        Return NameOf(DisableWinUpdateSharingOff)
    End Function
    Public Shared Function DisableWinUpdateSharingOn() As String
        Return NameOf(DisableWinUpdateSharingOn)
    End Function
    ''' <summary>
    ''' DisableYouHaveNewAlertOff and On close the Disable run; AlertKey and AlertValue share
    ''' "Alert".
    ''' </summary>
    Public Shared Function DisableYouHaveNewAlertOff() As String
        Return NameOf(DisableYouHaveNewAlertOff)
    End Function
    Public Shared Function DisableYouHaveNewAlertOn() As String
        Return NameOf(DisableYouHaveNewAlertOn)
    End Function
    ''' <summary>
    ''' DisplayThisPcCheckBoxOff and On are a ThisPcCheckBox pair.
    ''' </summary>
    Public Shared Function DisplayThisPcCheckBoxOff() As String
        Return NameOf(DisplayThisPcCheckBoxOff)
    End Function
    Public Shared Function DisplayThisPcCheckBoxOn() As String
        Return NameOf(DisplayThisPcCheckBoxOn)
    End Function
    Public Shared Function dl() As String
        Return NameOf(dl)
    End Function
    Public Shared Function dM() As String
        Return NameOf(dM)
    End Function
    Public Shared Function dma() As String
        Return NameOf(dma)
    End Function
    Public Shared Function dn() As String
        Return NameOf(dn)
    End Function
    ''' <summary>
    ''' The brackets are dropped by NameOf, so the result is "dO".
    ''' </summary>
    Public Shared Function [dO]() As String
        Return NameOf([dO])
    End Function
    ''' <summary>
    ''' DocumentsThisPcOff and On end in "ThisPcOff" and "ThisPcOn" without "CheckBox", as the
    ''' Music, Pictures and Videos pairs do, unlike DownloadsThisPcCheckBoxOff and On.
    ''' </summary>
    Public Shared Function DocumentsThisPcOff() As String
        Return NameOf(DocumentsThisPcOff)
    End Function
    Public Shared Function DocumentsThisPcOn() As String
        Return NameOf(DocumentsThisPcOn)
    End Function
    ''' <summary>
    ''' DoneMessage and DoneTitle; ContextMenuDoneTitle and ResetDoneMessage embed the same words
    ''' after a prefix.
    ''' </summary>
    Public Shared Function DoneMessage() As String
        Return NameOf(DoneMessage)
    End Function
    Public Shared Function DoneTitle() As String
        Return NameOf(DoneTitle)
    End Function
    ''' <summary>
    ''' DontReplaceCmdOff and On are a bare pair.
    ''' </summary>
    Public Shared Function DontReplaceCmdOff() As String
        Return NameOf(DontReplaceCmdOff)
    End Function
    Public Shared Function DontReplaceCmdOn() As String
        Return NameOf(DontReplaceCmdOn)
    End Function
    ''' <summary>
    ''' DontShowLowDiskWarningOff and On; LowDiskWarningValue shares "LowDiskWarning".
    ''' </summary>
    Public Shared Function DontShowLowDiskWarningOff() As String
        Return NameOf(DontShowLowDiskWarningOff)
    End Function
    Public Shared Function DontShowLowDiskWarningOn() As String
        Return NameOf(DontShowLowDiskWarningOn)
    End Function
    ''' <summary>
    ''' DownloadModePolicyValueName is DownloadModeValueName with "Policy" inserted.
    ''' </summary>
    Public Shared Function DownloadModePolicyValueName() As String
        Return NameOf(DownloadModePolicyValueName)
    End Function
    Public Shared Function DownloadModeValueName() As String
        Return NameOf(DownloadModeValueName)
    End Function
    ''' <summary>
    ''' DownloadsThisPcCheckBoxOff and On keep "CheckBox", unlike DocumentsThisPcOff and On.
    ''' </summary>
    Public Shared Function DownloadsThisPcCheckBoxOff() As String
        Return NameOf(DownloadsThisPcCheckBoxOff)
    End Function
    Public Shared Function DownloadsThisPcCheckBoxOn() As String
        Return NameOf(DownloadsThisPcCheckBoxOn)
    End Function
    ''' <summary>
    ''' DoYouWantToCloseAllTabsOff and On are a bare pair; WarnOnClosingMultipleTabs is a separate
    ''' triple.
    ''' </summary>
    Public Shared Function DoYouWantToCloseAllTabsOff() As String
        Return NameOf(DoYouWantToCloseAllTabsOff)
    End Function
    Public Shared Function DoYouWantToCloseAllTabsOn() As String
        Return NameOf(DoYouWantToCloseAllTabsOn)
    End Function
    ''' <summary>
    ''' The DragDropAction group has five action texts, Copy, CreateShortcut, Default, Move and
    ''' None, plus DragDropActionKey; DragDropKey and DragDropValue lack "Action".
    ''' </summary>
    Public Shared Function DragDropActionCopy() As String
        Return NameOf(DragDropActionCopy)
    End Function
    Public Shared Function DragDropActionCreateShortcut() As String
        Return NameOf(DragDropActionCreateShortcut)
    End Function
    Public Shared Function DragDropActionDefault() As String
        Return NameOf(DragDropActionDefault)
    End Function
    Public Shared Function DragDropActionKey() As String
        Return NameOf(DragDropActionKey)
    End Function
    Public Shared Function DragDropActionMove() As String
        Return NameOf(DragDropActionMove)
    End Function
    Public Shared Function DragDropActionNone() As String
        Return NameOf(DragDropActionNone)
    End Function
    Public Shared Function DragDropKey() As String
        Return NameOf(DragDropKey)
    End Function
    Public Shared Function DragDropValue() As String
        Return NameOf(DragDropValue)
    End Function
    Public Shared Function dS() As String
        Return NameOf(dS)
    End Function
    Public Shared Function dsa() As String
        Return NameOf(dsa)
    End Function
    ''' <summary>
    ''' E returns the one character "E".
    ''' </summary>
    Public Shared Function E() As String
        Return NameOf(E)
    End Function
    Public Shared Function eA() As String
        Return NameOf(eA)
    End Function
    Public Shared Function eaa() As String
        Return NameOf(eaa)
    End Function
    ''' <summary>
    ''' EaseOfAccess repeats the five Accounts-style endings.
    ''' </summary>
    Public Shared Function EaseOfAccessCaption() As String
        Return NameOf(EaseOfAccessCaption)
    End Function
    Public Shared Function EaseOfAccessCommand() As String
        Return NameOf(EaseOfAccessCommand)
    End Function
    Public Shared Function EaseOfAccessCommandKey() As String
        Return NameOf(EaseOfAccessCommandKey)
    End Function
    Public Shared Function EaseOfAccessItemKey() As String
        Return NameOf(EaseOfAccessItemKey)
    End Function
    Public Shared Function EaseOfAccessItemName() As String
        Return NameOf(EaseOfAccessItemName)
    End Function
    Public Shared Function eB() As String
        Return NameOf(eB)
    End Function
    Public Shared Function eba() As String
        Return NameOf(eba)
    End Function
    Public Shared Function eC() As String
        Return NameOf(eC)
    End Function
    Public Shared Function eca() As String
        Return NameOf(eca)
    End Function
    Public Shared Function eD() As String
        Return NameOf(eD)
    End Function
    Public Shared Function eda() As String
        Return NameOf(eda)
    End Function
    ''' <summary>
    ''' EdgeComboKey, EdgeKey and EdgeSubKey share "Edge".
    ''' </summary>
    Public Shared Function EdgeComboKey() As String
        Return NameOf(EdgeComboKey)
    End Function
    Public Shared Function EdgeKey() As String
        Return NameOf(EdgeKey)
    End Function
    Public Shared Function EdgeSubKey() As String
        Return NameOf(EdgeSubKey)
    End Function
    ''' <summary>
    ''' Edit3DPaintKey, Off and On carry the digit 3 inside the name, and it appears in the text,
    ''' e.g. "Edit3DPaintOn".
    ''' </summary>
    Public Shared Function Edit3DPaintKey() As String
        Return NameOf(Edit3DPaintKey)
    End Function
    Public Shared Function Edit3DPaintOff() As String
        Return NameOf(Edit3DPaintOff)
    End Function
    Public Shared Function Edit3DPaintOn() As String
        Return NameOf(Edit3DPaintOn)
    End Function
    Public Shared Function ee() As String
        Return NameOf(ee)
    End Function
    Public Shared Function eEa() As String
        Return NameOf(eEa)
    End Function
    Public Shared Function eF() As String
        Return NameOf(eF)
    End Function
    Public Shared Function efa() As String
        Return NameOf(efa)
    End Function
    Public Shared Function eg() As String
        Return NameOf(eg)
    End Function
    Public Shared Function eGa() As String
        Return NameOf(eGa)
    End Function
    Public Shared Function eH() As String
        Return NameOf(eH)
    End Function
    Public Shared Function eha() As String
        Return NameOf(eha)
    End Function
    Public Shared Function eI() As String
        Return NameOf(eI)
    End Function
    Public Shared Function eia() As String
        Return NameOf(eia)
    End Function
    Public Shared Function eJ() As String
        Return NameOf(eJ)
    End Function
    Public Shared Function eja() As String
        Return NameOf(eja)
    End Function
    Public Shared Function eK() As String
        Return NameOf(eK)
    End Function
    Public Shared Function eka() As String
        Return NameOf(eka)
    End Function
    Public Shared Function eL() As String
        Return NameOf(eL)
    End Function
    Public Shared Function em() As String
        Return NameOf(em)
    End Function
    ''' <summary>
    ''' EmptyText returns the nine letters "EmptyText"; it is not an empty string.
    ''' </summary>
    Public Shared Function EmptyText() As String
        Return NameOf(EmptyText)
    End Function
    Public Shared Function en() As String
        Return NameOf(en)
    End Function
    ''' <summary>
    ''' EnableAccessToCameraCheckBoxOff and On are a CheckBox pair.
    ''' </summary>
    Public Shared Function EnableAccessToCameraCheckBoxOff() As String
        Return NameOf(EnableAccessToCameraCheckBoxOff)
    End Function
    Public Shared Function EnableAccessToCameraCheckBoxOn() As String
        Return NameOf(EnableAccessToCameraCheckBoxOn)
    End Function
    ''' <summary>
    ''' EnableAdminApprovalOff and On are a bare pair.
    ''' </summary>
    Public Shared Function EnableAdminApprovalOff() As String
        Return NameOf(EnableAdminApprovalOff)
    End Function
    Public Shared Function EnableAdminApprovalOn() As String
        Return NameOf(EnableAdminApprovalOn)
    End Function
    ''' <summary>
    ''' EnableAutoColorizationCheckOff and On are a bare Check pair.
    ''' </summary>
    Public Shared Function EnableAutoColorizationCheckOff() As String
        Return NameOf(EnableAutoColorizationCheckOff)
    End Function
    Public Shared Function EnableAutoColorizationCheckOn() As String
        Return NameOf(EnableAutoColorizationCheckOn)
    End Function
    ''' <summary>
    ''' EnableAutoCompleteOff and On pair with the AutoComplete members only by wording.
    ''' </summary>
    Public Shared Function EnableAutoCompleteOff() As String
        Return NameOf(EnableAutoCompleteOff)
    End Function
    Public Shared Function EnableAutoCompleteOn() As String
        Return NameOf(EnableAutoCompleteOn)
    End Function
    ''' <summary>
    ''' EnableAutoImageResizeKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function EnableAutoImageResizeKey() As String
        Return NameOf(EnableAutoImageResizeKey)
    End Function
    Public Shared Function EnableAutoImageResizeOff() As String
        Return NameOf(EnableAutoImageResizeOff)
    End Function
    Public Shared Function EnableAutoImageResizeOn() As String
        Return NameOf(EnableAutoImageResizeOn)
    End Function
    ''' <summary>
    ''' EnableCaretKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function EnableCaretKey() As String
        Return NameOf(EnableCaretKey)
    End Function
    Public Shared Function EnableCaretOff() As String
        Return NameOf(EnableCaretOff)
    End Function
    Public Shared Function EnableCaretOn() As String
        Return NameOf(EnableCaretOn)
    End Function
    ''' <summary>
    ''' EnableCheckBoxOff and On have no subject word between "Enable" and "CheckBox".
    ''' </summary>
    Public Shared Function EnableCheckBoxOff() As String
        Return NameOf(EnableCheckBoxOff)
    End Function
    Public Shared Function EnableCheckBoxOn() As String
        Return NameOf(EnableCheckBoxOn)
    End Function
    ''' <summary>
    ''' EnabledData pairs with DisabledData; both end in "Data".
    ''' </summary>
    Public Shared Function EnabledData() As String
        Return NameOf(EnabledData)
    End Function
    ''' <summary>
    ''' EnableDetectionOfOff and On end their stem in "Of", so the texts run "OfOff" and "OfOn".
    ''' </summary>
    Public Shared Function EnableDetectionOfOff() As String
        Return NameOf(EnableDetectionOfOff)
    End Function
    Public Shared Function EnableDetectionOfOn() As String
        Return NameOf(EnableDetectionOfOn)
    End Function
    ''' <summary>
    ''' EnabledNotificationTitle, with a "d", is not one of the Enable switch texts.
    ''' </summary>
    Public Shared Function EnabledNotificationTitle() As String
        Return NameOf(EnabledNotificationTitle)
    End Function
    ''' <summary>
    ''' The EnableDomStorage and EnableDoNotTrack triples differ from the third letter after
    ''' "Enable" onward ("DomS" against "DoNo").
    ''' </summary>
    Public Shared Function EnableDomStorageKey() As String
        Return NameOf(EnableDomStorageKey)
    End Function
    Public Shared Function EnableDomStorageOff() As String
        Return NameOf(EnableDomStorageOff)
    End Function
    Public Shared Function EnableDomStorageOn() As String
        Return NameOf(EnableDomStorageOn)
    End Function
    Public Shared Function EnableDoNotTrackKey() As String
        Return NameOf(EnableDoNotTrackKey)
    End Function
    Public Shared Function EnableDoNotTrackOff() As String
        Return NameOf(EnableDoNotTrackOff)
    End Function
    Public Shared Function EnableDoNotTrackOn() As String
        Return NameOf(EnableDoNotTrackOn)
    End Function
    ''' <summary>
    ''' EnabledValueName and EnableValue differ by the "d" and by "Name".
    ''' </summary>
    Public Shared Function EnabledValueName() As String
        Return NameOf(EnabledValueName)
    End Function
    ''' <summary>
    ''' EnableFirstSignInOff and On; FirstSignInValue shares "FirstSignIn".
    ''' </summary>
    Public Shared Function EnableFirstSignInOff() As String
        Return NameOf(EnableFirstSignInOff)
    End Function
    Public Shared Function EnableFirstSignInOn() As String
        Return NameOf(EnableFirstSignInOn)
    End Function
    ''' <summary>
    ''' EnableMenuBarKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function EnableMenuBarKey() As String
        Return NameOf(EnableMenuBarKey)
    End Function
    Public Shared Function EnableMenuBarOff() As String
        Return NameOf(EnableMenuBarOff)
    End Function
    Public Shared Function EnableMenuBarOn() As String
        Return NameOf(EnableMenuBarOn)
    End Function
    ''' <summary>
    ''' The EnableNetworkAdapterOnboardProcessor texts are a Key and Value pair;
    ''' TaskOffloadValueName is separate.
    ''' </summary>
    Public Shared Function EnableNetworkAdapterOnboardProcessorKey() As String
        Return NameOf(EnableNetworkAdapterOnboardProcessorKey)
    End Function
    Public Shared Function EnableNetworkAdapterOnboardProcessorValue() As String
        Return NameOf(EnableNetworkAdapterOnboardProcessorValue)
    End Function
    ''' <summary>
    ''' EnableNtlm2Key and EnableNtlm2Value carry the digit 2 in their text; NtlmValueName has none.
    ''' </summary>
    Public Shared Function EnableNtlm2Key() As String
        Return NameOf(EnableNtlm2Key)
    End Function
    Public Shared Function EnableNtlm2Value() As String
        Return NameOf(EnableNtlm2Value)
    End Function
    ''' <summary>
    ''' EnableSharePageOff and On, then EnableSlideshowOff and On, are bare pairs.
    ''' </summary>
    Public Shared Function EnableSharePageOff() As String
        Return NameOf(EnableSharePageOff)
    End Function
    Public Shared Function EnableSharePageOn() As String
        Return NameOf(EnableSharePageOn)
    End Function
    Public Shared Function EnableSlideshowOff() As String
        Return NameOf(EnableSlideshowOff)
    End Function
    Public Shared Function EnableSlideshowOn() As String
        Return NameOf(EnableSlideshowOn)
    End Function
    ''' <summary>
    ''' The EnableSmartScreen triple is distinct from SmartScreenKey, SubKey and Value and from the
    ''' TurnOnSmartScreenFilterStore pair.
    ''' </summary>
    Public Shared Function EnableSmartScreenKey() As String
        Return NameOf(EnableSmartScreenKey)
    End Function
    Public Shared Function EnableSmartScreenOff() As String
        Return NameOf(EnableSmartScreenOff)
    End Function
    Public Shared Function EnableSmartScreenOn() As String
        Return NameOf(EnableSmartScreenOn)
    End Function
    ''' <summary>
    ''' The EnableSmoothScrolling triple; the DisableSmoothScrolling pair is separate.
    ''' </summary>
    Public Shared Function EnableSmoothScrollingKey() As String
        Return NameOf(EnableSmoothScrollingKey)
    End Function
    Public Shared Function EnableSmoothScrollingOff() As String
        Return NameOf(EnableSmoothScrollingOff)
    End Function
    Public Shared Function EnableSmoothScrollingOn() As String
        Return NameOf(EnableSmoothScrollingOn)
    End Function
    ''' <summary>
    ''' EnableSuggestedSitesKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function EnableSuggestedSitesKey() As String
        Return NameOf(EnableSuggestedSitesKey)
    End Function
    Public Shared Function EnableSuggestedSitesOff() As String
        Return NameOf(EnableSuggestedSitesOff)
    End Function
    Public Shared Function EnableSuggestedSitesOn() As String
        Return NameOf(EnableSuggestedSitesOn)
    End Function
    ''' <summary>
    ''' The EnableThirdParty triple shares only "Third" with ThirdBarKey and the other Third
    ''' members.
    ''' </summary>
    Public Shared Function EnableThirdPartyKey() As String
        Return NameOf(EnableThirdPartyKey)
    End Function
    Public Shared Function EnableThirdPartyOff() As String
        Return NameOf(EnableThirdPartyOff)
    End Function
    Public Shared Function EnableThirdPartyOn() As String
        Return NameOf(EnableThirdPartyOn)
    End Function
    ''' <summary>
    ''' EnableTileLockOff and On; TileLockValue shares "TileLock".
    ''' </summary>
    Public Shared Function EnableTileLockOff() As String
        Return NameOf(EnableTileLockOff)
    End Function
    Public Shared Function EnableTileLockOn() As String
        Return NameOf(EnableTileLockOn)
    End Function
    ''' <summary>
    ''' EnableUserSwitchingOff and On are a bare pair.
    ''' </summary>
    Public Shared Function EnableUserSwitchingOff() As String
        Return NameOf(EnableUserSwitchingOff)
    End Function
    Public Shared Function EnableUserSwitchingOn() As String
        Return NameOf(EnableUserSwitchingOn)
    End Function
    Public Shared Function EnableValue() As String
        Return NameOf(EnableValue)
    End Function
    ''' <summary>
    ''' EnableVerboseOff and On, then EnableVirtualizationOff and On, are bare pairs.
    ''' </summary>
    Public Shared Function EnableVerboseOff() As String
        Return NameOf(EnableVerboseOff)
    End Function
    Public Shared Function EnableVerboseOn() As String
        Return NameOf(EnableVerboseOn)
    End Function
    Public Shared Function EnableVirtualizationOff() As String
        Return NameOf(EnableVirtualizationOff)
    End Function
    Public Shared Function EnableVirtualizationOn() As String
        Return NameOf(EnableVirtualizationOn)
    End Function
    Public Shared Function eO() As String
        Return NameOf(eO)
    End Function
    Public Shared Function eoa() As String
        Return NameOf(eoa)
    End Function
    Public Shared Function EP() As String
        Return NameOf(EP)
    End Function
    ''' <summary>
    ''' Eq returns "Eq".
    ''' </summary>
    Public Shared Function Eq() As String
        Return NameOf(Eq)
    End Function
    Public Shared Function ES() As String
        Return NameOf(ES)
    End Function
    Public Shared Function EU() As String
        Return NameOf(EU)
    End Function
    Public Shared Function Eua() As String
        Return NameOf(Eua)
    End Function
    Public Shared Function Ev() As String
        Return NameOf(Ev)
    End Function
    Public Shared Function ew() As String
        Return NameOf(ew)
    End Function
    Public Shared Function EWa() As String
        Return NameOf(EWa)
    End Function
    Public Shared Function Ewb() As String
        Return NameOf(Ewb)
    End Function
    Public Shared Function eWc() As String
        Return NameOf(eWc)
    End Function
    Public Shared Function EX() As String
        Return NameOf(EX)
    End Function
    Public Shared Function Exa() As String
        Return NameOf(Exa)
    End Function
    Public Shared Function eXb() As String
        Return NameOf(eXb)
    End Function
    ''' <summary>
    ''' ExplorerSubKey returns a single name level, like the other SubKey members.
    ''' </summary>
    Public Shared Function ExplorerSubKey() As String
        Return NameOf(ExplorerSubKey)
    End Function
    ''' <summary>
    ''' The Export group has four members. ExportFileExtension returns "ExportFileExtension" with no
    ''' leading dot, so adding it to a name gives no file extension in the usual sense.
    ''' </summary>
    Public Shared Function ExportCompletedMessage() As String
        Return NameOf(ExportCompletedMessage)
    End Function
    Public Shared Function ExportFileExtension() As String
        Return NameOf(ExportFileExtension)
    End Function
    Public Shared Function ExportFileHeader() As String
        Return NameOf(ExportFileHeader)
    End Function
    Public Shared Function ExportFileNamePrefix() As String
        Return NameOf(ExportFileNamePrefix)
    End Function
    ''' <summary>
    ''' ExtendedValue, ExtraValue and ExtraValueName; the last two differ only by "Name".
    ''' </summary>
    Public Shared Function ExtendedValue() As String
        Return NameOf(ExtendedValue)
    End Function
    Public Shared Function ExtraValue() As String
        Return NameOf(ExtraValue)
    End Function
    Public Shared Function ExtraValueName() As String
        Return NameOf(ExtraValueName)
    End Function
    Public Shared Function Ey() As String
        Return NameOf(Ey)
    End Function
    Public Shared Function EYa() As String
        Return NameOf(EYa)
    End Function
    Public Shared Function EZ() As String
        Return NameOf(EZ)
    End Function
    Public Shared Function Eza() As String
        Return NameOf(Eza)
    End Function
    ''' <summary>
    ''' F returns the one character "F".
    ''' </summary>
    Public Shared Function F() As String
        Return NameOf(F)
    End Function
    Public Shared Function fa() As String
        Return NameOf(fa)
    End Function
    Public Shared Function fAa() As String
        Return NameOf(fAa)
    End Function
    Public Shared Function fab() As String
        Return NameOf(fab)
    End Function
    Public Shared Function fB() As String
        Return NameOf(fB)
    End Function
    Public Shared Function fba() As String
        Return NameOf(fba)
    End Function
    Public Shared Function fC() As String
        Return NameOf(fC)
    End Function
    Public Shared Function fca() As String
        Return NameOf(fca)
    End Function
    Public Shared Function fD() As String
        Return NameOf(fD)
    End Function
    Public Shared Function fda() As String
        Return NameOf(fda)
    End Function
    Public Shared Function fE() As String
        Return NameOf(fE)
    End Function
    Public Shared Function fea() As String
        Return NameOf(fea)
    End Function
    ''' <summary>
    ''' FeedbackKey, FeedbackRulesSubKey, FeedbackSubKey and FeedbackValueName share "Feedback".
    ''' </summary>
    Public Shared Function FeedbackKey() As String
        Return NameOf(FeedbackKey)
    End Function
    Public Shared Function FeedbackRulesSubKey() As String
        Return NameOf(FeedbackRulesSubKey)
    End Function
    Public Shared Function FeedbackSubKey() As String
        Return NameOf(FeedbackSubKey)
    End Function
    Public Shared Function FeedbackValueName() As String
        Return NameOf(FeedbackValueName)
    End Function
    Public Shared Function ff() As String
        Return NameOf(ff)
    End Function
    Public Shared Function fFa() As String
        Return NameOf(fFa)
    End Function
    Public Shared Function fG() As String
        Return NameOf(fG)
    End Function
    Public Shared Function fga() As String
        Return NameOf(fga)
    End Function
    Public Shared Function fh() As String
        Return NameOf(fh)
    End Function
    Public Shared Function fHa() As String
        Return NameOf(fHa)
    End Function
    Public Shared Function fI() As String
        Return NameOf(fI)
    End Function
    Public Shared Function fia() As String
        Return NameOf(fia)
    End Function
    ''' <summary>
    ''' FileShellKey and FolderShellKey share "ShellKey". FileTypeKeyPrefix and FileTypeKeySuffix
    ''' placed around "txt" would give "FileTypeKeyPrefixtxtFileTypeKeySuffix".
    ''' </summary>
    Public Shared Function FileShellKey() As String
        Return NameOf(FileShellKey)
    End Function
    Public Shared Function FileTypeKeyPrefix() As String
        Return NameOf(FileTypeKeyPrefix)
    End Function
    Public Shared Function FileTypeKeySuffix() As String
        Return NameOf(FileTypeKeySuffix)
    End Function
    ''' <summary>
    ''' The Finance group has a CheckBoxOff and On pair, FinanceComboBoxKey, FinanceComboKey and
    ''' FinanceKey; Games, Mail, Maps, Music, People, ReadingList, Sports, Store, Travel, Video and
    ''' Weather repeat these five endings.
    ''' </summary>
    Public Shared Function FinanceCheckBoxOff() As String
        Return NameOf(FinanceCheckBoxOff)
    End Function
    Public Shared Function FinanceCheckBoxOn() As String
        Return NameOf(FinanceCheckBoxOn)
    End Function
    Public Shared Function FinanceComboBoxKey() As String
        Return NameOf(FinanceComboBoxKey)
    End Function
    Public Shared Function FinanceComboKey() As String
        Return NameOf(FinanceComboKey)
    End Function
    Public Shared Function FinanceKey() As String
        Return NameOf(FinanceKey)
    End Function
    ''' <summary>
    ''' FirstBarKey, SecondBarKey and ThirdBarKey spell their order as words, so no digit loop
    ''' reproduces them.
    ''' </summary>
    Public Shared Function FirstBarKey() As String
        Return NameOf(FirstBarKey)
    End Function
    ''' <summary>
    ''' FirstOptionCheckBoxOff and On, PrimaryOptionCheckBoxOff and On and
    ''' SecondaryOptionCheckBoxOff and On are three separate pairs.
    ''' </summary>
    Public Shared Function FirstOptionCheckBoxOff() As String
        Return NameOf(FirstOptionCheckBoxOff)
    End Function
    Public Shared Function FirstOptionCheckBoxOn() As String
        Return NameOf(FirstOptionCheckBoxOn)
    End Function
    Public Shared Function FirstSignInValue() As String
        Return NameOf(FirstSignInValue)
    End Function
    Public Shared Function fJ() As String
        Return NameOf(fJ)
    End Function
    Public Shared Function fja() As String
        Return NameOf(fja)
    End Function
    Public Shared Function fK() As String
        Return NameOf(fK)
    End Function
    Public Shared Function fka() As String
        Return NameOf(fka)
    End Function
    Public Shared Function fL() As String
        Return NameOf(fL)
    End Function
    Public Shared Function fla() As String
        Return NameOf(fla)
    End Function
    ''' <summary>
    ''' FlagsValueName and FlagValueName differ by a single "s"; FlagsValue lacks "Name".
    ''' </summary>
    Public Shared Function FlagsValue() As String
        Return NameOf(FlagsValue)
    End Function
    Public Shared Function FlagsValueName() As String
        Return NameOf(FlagsValueName)
    End Function
    Public Shared Function FlagValueName() As String
        Return NameOf(FlagValueName)
    End Function
    Public Shared Function fM() As String
        Return NameOf(fM)
    End Function
    Public Shared Function fma() As String
        Return NameOf(fma)
    End Function
    Public Shared Function fN() As String
        Return NameOf(fN)
    End Function
    Public Shared Function fna() As String
        Return NameOf(fna)
    End Function
    Public Shared Function fO() As String
        Return NameOf(fO)
    End Function
    Public Shared Function foa() As String
        Return NameOf(foa)
    End Function
    ''' <summary>
    ''' FolderName1 and FolderName2 differ by their final digit, as FolderPath1 and FolderPath2 do.
    ''' </summary>
    Public Shared Function FolderName1() As String
        Return NameOf(FolderName1)
    End Function
    Public Shared Function FolderName2() As String
        Return NameOf(FolderName2)
    End Function
    Public Shared Function FolderOptionsThisPcCheckBoxOff() As String
        Return NameOf(FolderOptionsThisPcCheckBoxOff)
    End Function
    Public Shared Function FolderOptionsThisPcCheckBoxOn() As String
        Return NameOf(FolderOptionsThisPcCheckBoxOn)
    End Function
    Public Shared Function FolderPath1() As String
        Return NameOf(FolderPath1)
    End Function
    Public Shared Function FolderPath2() As String
        Return NameOf(FolderPath2)
    End Function
    Public Shared Function FolderShellKey() As String
        Return NameOf(FolderShellKey)
    End Function
    ''' <summary>
    ''' FontName returns "FontName", not the name of any font.
    ''' </summary>
    Public Shared Function FontName() As String
        Return NameOf(FontName)
    End Function
    Public Shared Function fP() As String
        Return NameOf(fP)
    End Function
    Public Shared Function fpa() As String
        Return NameOf(fpa)
    End Function
    Public Shared Function fQ() As String
        Return NameOf(fQ)
    End Function
    Public Shared Function fqa() As String
        Return NameOf(fqa)
    End Function
    Public Shared Function FR() As String
        Return NameOf(FR)
    End Function
    Public Shared Function Fra() As String
        Return NameOf(Fra)
    End Function
    Public Shared Function fRb() As String
        Return NameOf(fRb)
    End Function
    ''' <summary>
    ''' FrequentFoldersSubKey; ShowFrequentFoldersOff and On share "FrequentFolders".
    ''' </summary>
    Public Shared Function FrequentFoldersSubKey() As String
        Return NameOf(FrequentFoldersSubKey)
    End Function
    Public Shared Function fS() As String
        Return NameOf(fS)
    End Function
    Public Shared Function FSa() As String
        Return NameOf(FSa)
    End Function
    Public Shared Function Fsb() As String
        Return NameOf(Fsb)
    End Function
    Public Shared Function FT() As String
        Return NameOf(FT)
    End Function
    Public Shared Function Fta() As String
        Return NameOf(Fta)
    End Function
    Public Shared Function FU() As String
        Return NameOf(FU)
    End Function
    Public Shared Function Fua() As String
        Return NameOf(Fua)
    End Function
    Public Shared Function FV() As String
        Return NameOf(FV)
    End Function
    Public Shared Function Fva() As String
        Return NameOf(Fva)
    End Function
    Public Shared Function FW() As String
        Return NameOf(FW)
    End Function
    Public Shared Function Fwa() As String
        Return NameOf(Fwa)
    End Function
    Public Shared Function FX() As String
        Return NameOf(FX)
    End Function
    Public Shared Function Fxa() As String
        Return NameOf(Fxa)
    End Function
    Public Shared Function FY() As String
        Return NameOf(FY)
    End Function
    Public Shared Function Fya() As String
        Return NameOf(Fya)
    End Function
    Public Shared Function FZ() As String
        Return NameOf(FZ)
    End Function
    Public Shared Function Fza() As String
        Return NameOf(Fza)
    End Function
    ''' <summary>
    ''' g is the only one-letter member written in lower case, so its result is "g".
    ''' </summary>
    Public Shared Function g() As String
        Return NameOf(g)
    End Function
    Public Shared Function Ga() As String
        Return NameOf(Ga)
    End Function
    ''' <summary>
    ''' Games repeats the five Finance-style endings.
    ''' </summary>
    Public Shared Function GamesCheckBoxOff() As String
        Return NameOf(GamesCheckBoxOff)
    End Function
    Public Shared Function GamesCheckBoxOn() As String
        Return NameOf(GamesCheckBoxOn)
    End Function
    Public Shared Function GamesComboBoxKey() As String
        Return NameOf(GamesComboBoxKey)
    End Function
    Public Shared Function GamesComboKey() As String
        Return NameOf(GamesComboKey)
    End Function
    Public Shared Function GamesKey() As String
        Return NameOf(GamesKey)
    End Function
    ''' <summary>
    ''' GlobalOfflineKey and GlobalOfflineValueName; SetGlobalNetworkOffKey and Value use
    ''' "GlobalNetworkOff" instead.
    ''' </summary>
    Public Shared Function GlobalOfflineKey() As String
        Return NameOf(GlobalOfflineKey)
    End Function
    Public Shared Function GlobalOfflineValueName() As String
        Return NameOf(GlobalOfflineValueName)
    End Function
    ''' <summary>
    ''' Go returns "Go".
    ''' </summary>
    Public Shared Function Go() As String
        Return NameOf(Go)
    End Function
    ''' <summary>
    ''' GodModeComboKey, Command, Key and Value share "GodMode"; this group has no Text member.
    ''' </summary>
    Public Shared Function GodModeComboKey() As String
        Return NameOf(GodModeComboKey)
    End Function
    Public Shared Function GodModeCommand() As String
        Return NameOf(GodModeCommand)
    End Function
    Public Shared Function GodModeKey() As String
        Return NameOf(GodModeKey)
    End Function
    Public Shared Function GodModeValue() As String
        Return NameOf(GodModeValue)
    End Function
    Public Shared Function GP() As String
        Return NameOf(GP)
    End Function
    Public Shared Function Gpa() As String
        Return NameOf(Gpa)
    End Function
    Public Shared Function GQ() As String
        Return NameOf(GQ)
    End Function
    Public Shared Function Gqa() As String
        Return NameOf(Gqa)
    End Function
    Public Shared Function GR() As String
        Return NameOf(GR)
    End Function
    Public Shared Function Gra() As String
        Return NameOf(Gra)
    End Function
    Public Shared Function GS() As String
        Return NameOf(GS)
    End Function
    Public Shared Function Gsa() As String
        Return NameOf(Gsa)
    End Function
    Public Shared Function GT() As String
        Return NameOf(GT)
    End Function
    Public Shared Function Gta() As String
        Return NameOf(Gta)
    End Function
    Public Shared Function GU() As String
        Return NameOf(GU)
    End Function
    Public Shared Function Gua() As String
        Return NameOf(Gua)
    End Function
    Public Shared Function GV() As String
        Return NameOf(GV)
    End Function
    Public Shared Function Gva() As String
        Return NameOf(Gva)
    End Function
    Public Shared Function GW() As String
        Return NameOf(GW)
    End Function
    Public Shared Function Gwa() As String
        Return NameOf(Gwa)
    End Function
    Public Shared Function GX() As String
        Return NameOf(GX)
    End Function
    Public Shared Function Gxa() As String
        Return NameOf(Gxa)
    End Function
    Public Shared Function GY() As String
        Return NameOf(GY)
    End Function
    Public Shared Function Gya() As String
        Return NameOf(Gya)
    End Function
    Public Shared Function GZ() As String
        Return NameOf(GZ)
    End Function
    ''' <summary>
    ''' H returns the one character "H".
    ''' </summary>
    Public Shared Function H() As String
        Return NameOf(H)
    End Function
    Public Shared Function ha() As String
        Return NameOf(ha)
    End Function
    ''' <summary>
    ''' HandlerKeyName, HandlerTypeKeyName, HandlerValue and HandlerValueName share "Handler";
    ''' HandlerValue and HandlerValueName differ by "Name".
    ''' </summary>
    Public Shared Function HandlerKeyName() As String
        Return NameOf(HandlerKeyName)
    End Function
    Public Shared Function HandlerTypeKeyName() As String
        Return NameOf(HandlerTypeKeyName)
    End Function
    Public Shared Function HandlerValue() As String
        Return NameOf(HandlerValue)
    End Function
    Public Shared Function HandlerValueName() As String
        Return NameOf(HandlerValueName)
    End Function
    Public Shared Function HandwritingSubKey() As String
        Return NameOf(HandwritingSubKey)
    End Function
    Public Shared Function HandwritingValueName() As String
        Return NameOf(HandwritingValueName)
    End Function
    Public Shared Function hB() As String
        Return NameOf(hB)
    End Function
    Public Shared Function hC() As String
        Return NameOf(hC)
    End Function
    Public Shared Function hD() As String
        Return NameOf(hD)
    End Function
    Public Shared Function hE() As String
        Return NameOf(hE)
    End Function
    ''' <summary>
    ''' HexValueData, HexValueKey and HexValueName share "HexValue"; the results are letters, not
    ''' hexadecimal data.
    ''' </summary>
    Public Shared Function HexValueData() As String
        Return NameOf(HexValueData)
    End Function
    Public Shared Function HexValueKey() As String
        Return NameOf(HexValueKey)
    End Function
    Public Shared Function HexValueName() As String
        Return NameOf(HexValueName)
    End Function
    Public Shared Function hF() As String
        Return NameOf(hF)
    End Function
    Public Shared Function hG() As String
        Return NameOf(hG)
    End Function
    Public Shared Function hH() As String
        Return NameOf(hH)
    End Function
    Public Shared Function hI() As String
        Return NameOf(hI)
    End Function
    ''' <summary>
    ''' HibernateMenuValue, LockMenuValue and SleepMenuValue share "MenuValue"; the ShowHibernate,
    ''' ShowLock and ShowSleep pairs use "CheckBox" endings.
    ''' </summary>
    Public Shared Function HibernateMenuValue() As String
        Return NameOf(HibernateMenuValue)
    End Function
    ''' <summary>
    ''' HiddenCommandLine and HiddenValueName share "Hidden".
    ''' </summary>
    Public Shared Function HiddenCommandLine() As String
        Return NameOf(HiddenCommandLine)
    End Function
    Public Shared Function HiddenValueName() As String
        Return NameOf(HiddenValueName)
    End Function
    ''' <summary>
    ''' HideAllCheckBoxOff and On are a CheckBox pair.
    ''' </summary>
    Public Shared Function HideAllCheckBoxOff() As String
        Return NameOf(HideAllCheckBoxOff)
    End Function
    Public Shared Function HideAllCheckBoxOn() As String
        Return NameOf(HideAllCheckBoxOn)
    End Function
    ''' <summary>
    ''' HideComputerFromBrowserListKey and Value are a Key and Value pair.
    ''' </summary>
    Public Shared Function HideComputerFromBrowserListKey() As String
        Return NameOf(HideComputerFromBrowserListKey)
    End Function
    Public Shared Function HideComputerFromBrowserListValue() As String
        Return NameOf(HideComputerFromBrowserListValue)
    End Function
    ''' <summary>
    ''' HideEntireKey, SubKey, Value and ValueName share "HideEntire"; Value and ValueName differ by
    ''' "Name".
    ''' </summary>
    Public Shared Function HideEntireKey() As String
        Return NameOf(HideEntireKey)
    End Function
    Public Shared Function HideEntireSubKey() As String
        Return NameOf(HideEntireSubKey)
    End Function
    Public Shared Function HideEntireValue() As String
        Return NameOf(HideEntireValue)
    End Function
    Public Shared Function HideEntireValueName() As String
        Return NameOf(HideEntireValueName)
    End Function
    ''' <summary>
    ''' HideInactiveIconsKey and HideInactiveIconsValue are a Key and Value pair.
    ''' </summary>
    Public Shared Function HideInactiveIconsKey() As String
        Return NameOf(HideInactiveIconsKey)
    End Function
    Public Shared Function HideInactiveIconsValue() As String
        Return NameOf(HideInactiveIconsValue)
    End Function
    ''' <summary>
    ''' HidePreviewPaneOff and On; PreviewPaneKey and PreviewPaneValue drop "Hide".
    ''' </summary>
    Public Shared Function HidePreviewPaneOff() As String
        Return NameOf(HidePreviewPaneOff)
    End Function
    Public Shared Function HidePreviewPaneOn() As String
        Return NameOf(HidePreviewPaneOn)
    End Function
    ''' <summary>
    ''' HideWinDefenderIconOff and On are a bare pair.
    ''' </summary>
    Public Shared Function HideWinDefenderIconOff() As String
        Return NameOf(HideWinDefenderIconOff)
    End Function
    Public Shared Function HideWinDefenderIconOn() As String
        Return NameOf(HideWinDefenderIconOn)
    End Function
    Public Shared Function Hj() As String
        Return NameOf(Hj)
    End Function
    Public Shared Function hJa() As String
        Return NameOf(hJa)
    End Function
    Public Shared Function HO() As String
        Return NameOf(HO)
    End Function
    Public Shared Function Hoa() As String
        Return NameOf(Hoa)
    End Function
    Public Shared Function hOb() As String
        Return NameOf(hOb)
    End Function
    ''' <summary>
    ''' HomePageKey and HomePageTextBoxKey share "HomePage"; the second contains "TextBox".
    ''' </summary>
    Public Shared Function HomePageKey() As String
        Return NameOf(HomePageKey)
    End Function
    Public Shared Function HomePageTextBoxKey() As String
        Return NameOf(HomePageTextBoxKey)
    End Function
    Public Shared Function HP() As String
        Return NameOf(HP)
    End Function
    Public Shared Function hPa() As String
        Return NameOf(hPa)
    End Function
    Public Shared Function hQ() As String
        Return NameOf(hQ)
    End Function
    Public Shared Function hR() As String
        Return NameOf(hR)
    End Function
    Public Shared Function hS() As String
        Return NameOf(hS)
    End Function
    Public Shared Function hT() As String
        Return NameOf(hT)
    End Function
    Public Shared Function hU() As String
        Return NameOf(hU)
    End Function
    Public Shared Function hV() As String
        Return NameOf(hV)
    End Function
    Public Shared Function hW() As String
        Return NameOf(hW)
    End Function
    Public Shared Function hX() As String
        Return NameOf(hX)
    End Function
    Public Shared Function hY() As String
        Return NameOf(hY)
    End Function
    Public Shared Function hZ() As String
        Return NameOf(hZ)
    End Function
    Public Shared Function I() As String
        Return NameOf(I)
    End Function
    Public Shared Function IA() As String
        Return NameOf(IA)
    End Function
    Public Shared Function iAa() As String
        Return NameOf(iAa)
    End Function
    Public Shared Function iab() As String
        Return NameOf(iab)
    End Function
    Public Shared Function IB() As String
        Return NameOf(IB)
    End Function
    Public Shared Function iBa() As String
        Return NameOf(iBa)
    End Function
    Public Shared Function IC() As String
        Return NameOf(IC)
    End Function
    Public Shared Function iCa() As String
        Return NameOf(iCa)
    End Function
    ''' <summary>
    ''' IconValue and IconValueName differ by "Name"; DefenderIcon and SettingsMenuIcon also contain
    ''' "Icon".
    ''' </summary>
    Public Shared Function IconValue() As String
        Return NameOf(IconValue)
    End Function
    Public Shared Function IconValueName() As String
        Return NameOf(IconValueName)
    End Function
    ''' <summary>
    ''' ID returns two capitals, "ID", unlike the mixed-case "iDa".
    ''' </summary>
    Public Shared Function ID() As String
        Return NameOf(ID)
    End Function
    Public Shared Function iDa() As String
        Return NameOf(iDa)
    End Function
    Public Shared Function IE() As String
        Return NameOf(IE)
    End Function
    Public Shared Function iEa() As String
        Return NameOf(iEa)
    End Function
    ''' <summary>
    ''' IeComboKey, IeContextKey and IeContextValue share the mixed-case "Ie".
    ''' </summary>
    Public Shared Function IeComboKey() As String
        Return NameOf(IeComboKey)
    End Function
    Public Shared Function IeContextKey() As String
        Return NameOf(IeContextKey)
    End Function
    Public Shared Function IeContextValue() As String
        Return NameOf(IeContextValue)
    End Function
    ''' <summary>
    ''' NameOf drops the brackets, so the result is "iF".
    ''' </summary>
    Public Shared Function [iF]() As String
        Return NameOf([iF])
    End Function
    Public Shared Function IG() As String
        Return NameOf(IG)
    End Function
    Public Shared Function Iga() As String
        Return NameOf(Iga)
    End Function
    Public Shared Function iGb() As String
        Return NameOf(iGb)
    End Function
    Public Shared Function IH() As String
        Return NameOf(IH)
    End Function
    Public Shared Function iHa() As String
        Return NameOf(iHa)
    End Function
    Public Shared Function Ii() As String
        Return NameOf(Ii)
    End Function
    Public Shared Function iIa() As String
        Return NameOf(iIa)
    End Function
    Public Shared Function Ij() As String
        Return NameOf(Ij)
    End Function
    Public Shared Function iJa() As String
        Return NameOf(iJa)
    End Function
    Public Shared Function Ik() As String
        Return NameOf(Ik)
    End Function
    Public Shared Function iKa() As String
        Return NameOf(iKa)
    End Function
    Public Shared Function Il() As String
        Return NameOf(Il)
    End Function
    Public Shared Function iLa() As String
        Return NameOf(iLa)
    End Function
    Public Shared Function Im() As String
        Return NameOf(Im)
    End Function
    Public Shared Function iMa() As String
        Return NameOf(iMa)
    End Function
    ''' <summary>
    ''' ImageFilter returns the letters "ImageFilter".
    ''' </summary>
    Public Shared Function ImageFilter() As String
        Return NameOf(ImageFilter)
    End Function
    ''' <summary>
    ''' ImportPromptLine1 and ImportPromptLine2 differ by their final digit.
    ''' </summary>
    Public Shared Function ImportPromptLine1() As String
        Return NameOf(ImportPromptLine1)
    End Function
    Public Shared Function ImportPromptLine2() As String
        Return NameOf(ImportPromptLine2)
    End Function
    ''' <summary>
    ''' NameOf drops the brackets, so the result is "iN".
    ''' </summary>
    Public Shared Function [iN]() As String
        Return NameOf([iN])
    End Function
    ''' <summary>
    ''' IncreaseForegroundPriorityOff and On are a bare pair.
    ''' </summary>
    Public Shared Function IncreaseForegroundPriorityOff() As String
        Return NameOf(IncreaseForegroundPriorityOff)
    End Function
    Public Shared Function IncreaseForegroundPriorityOn() As String
        Return NameOf(IncreaseForegroundPriorityOn)
    End Function
    Public Shared Function InfoTipsValue() As String
        Return NameOf(InfoTipsValue)
    End Function
    ''' <summary>
    ''' InkKey, InkSubKey and InkValue share "Ink".
    ''' </summary>
    Public Shared Function InkKey() As String
        Return NameOf(InkKey)
    End Function
    Public Shared Function InkSubKey() As String
        Return NameOf(InkSubKey)
    End Function
    Public Shared Function InkValue() As String
        Return NameOf(InkValue)
    End Function
    ''' <summary>
    ''' InputTextBoxKey stands alone.
    ''' </summary>
    Public Shared Function InputTextBoxKey() As String
        Return NameOf(InputTextBoxKey)
    End Function
    ''' <summary>
    ''' IntegrateValueName stands alone.
    ''' </summary>
    Public Shared Function IntegrateValueName() As String
        Return NameOf(IntegrateValueName)
    End Function
    ''' <summary>
    ''' InternetExplorerCommand, Key and Text share "InternetExplorer".
    ''' </summary>
    Public Shared Function InternetExplorerCommand() As String
        Return NameOf(InternetExplorerCommand)
    End Function
    Public Shared Function InternetExplorerKey() As String
        Return NameOf(InternetExplorerKey)
    End Function
    Public Shared Function InternetExplorerText() As String
        Return NameOf(InternetExplorerText)
    End Function
    Public Shared Function InventoryValueName() As String
        Return NameOf(InventoryValueName)
    End Function
    Public Shared Function Io() As String
        Return NameOf(Io)
    End Function
    Public Shared Function iOa() As String
        Return NameOf(iOa)
    End Function
    Public Shared Function Ip() As String
        Return NameOf(Ip)
    End Function
    Public Shared Function iPa() As String
        Return NameOf(iPa)
    End Function
    Public Shared Function Iq() As String
        Return NameOf(Iq)
    End Function
    Public Shared Function iQa() As String
        Return NameOf(iQa)
    End Function
    Public Shared Function iqb() As String
        Return NameOf(iqb)
    End Function
    Public Shared Function Ir() As String
        Return NameOf(Ir)
    End Function
    Public Shared Function iRa() As String
        Return NameOf(iRa)
    End Function
    ''' <summary>
    ''' NameOf drops the brackets, so the result is "iS".
    ''' </summary>
    Public Shared Function [iS]() As String
        Return NameOf([iS])
    End Function
    ''' <summary>
    ''' It returns "It".
    ''' </summary>
    Public Shared Function It() As String
        Return NameOf(It)
    End Function
    Public Shared Function iTa() As String
        Return NameOf(iTa)
    End Function
    ''' <summary>
    ''' The Item group has eleven members. ItemAddedMessage, ItemExistsMessage, ItemMissingMessage
    ''' and ItemRemovedMessage end in "Message"; ItemCommandPrefix, ItemCommandSubKey and
    ''' ItemCommandSuffix share "ItemCommand".
    ''' </summary>
    Public Shared Function ItemAddedMessage() As String
        Return NameOf(ItemAddedMessage)
    End Function
    ''' <summary>
    ''' ItemCodeMarker and ItemNameMarker end in "Marker"; their texts contain no special
    ''' characters, only letters.
    ''' </summary>
    Public Shared Function ItemCodeMarker() As String
        Return NameOf(ItemCodeMarker)
    End Function
    Public Shared Function ItemCommandPrefix() As String
        Return NameOf(ItemCommandPrefix)
    End Function
    Public Shared Function ItemCommandSubKey() As String
        Return NameOf(ItemCommandSubKey)
    End Function
    Public Shared Function ItemCommandSuffix() As String
        Return NameOf(ItemCommandSuffix)
    End Function
    Public Shared Function ItemExistsMessage() As String
        Return NameOf(ItemExistsMessage)
    End Function
    Public Shared Function ItemIconFile() As String
        Return NameOf(ItemIconFile)
    End Function
    Public Shared Function ItemKeySuffix() As String
        Return NameOf(ItemKeySuffix)
    End Function
    Public Shared Function ItemMissingMessage() As String
        Return NameOf(ItemMissingMessage)
    End Function
    Public Shared Function ItemNameMarker() As String
        Return NameOf(ItemNameMarker)
    End Function
    Public Shared Function ItemRemovedMessage() As String
        Return NameOf(ItemRemovedMessage)
    End Function
    Public Shared Function Iu() As String
        Return NameOf(Iu)
    End Function
    Public Shared Function iUa() As String
        Return NameOf(iUa)
    End Function
    Public Shared Function Iv() As String
        Return NameOf(Iv)
    End Function
    Public Shared Function iVa() As String
        Return NameOf(iVa)
    End Function
    Public Shared Function IW() As String
        Return NameOf(IW)
    End Function
    Public Shared Function iWa() As String
        Return NameOf(iWa)
    End Function
    Public Shared Function IX() As String
        Return NameOf(IX)
    End Function
    Public Shared Function iXa() As String
        Return NameOf(iXa)
    End Function
    Public Shared Function IY() As String
        Return NameOf(IY)
    End Function
    Public Shared Function iYa() As String
        Return NameOf(iYa)
    End Function
    Public Shared Function IZ() As String
        Return NameOf(IZ)
    End Function
    Public Shared Function iZa() As String
        Return NameOf(iZa)
    End Function
    ''' <summary>
    ''' JA to JV are two-letter capitals, several with a partner ending in "a", such as jaa; each
    ''' returns its own spelling.
    ''' </summary>
    Public Shared Function JA() As String
        Return NameOf(JA)
    End Function
    Public Shared Function jaa() As String
        Return NameOf(jaa)
    End Function
    Public Shared Function JB() As String
        Return NameOf(JB)
    End Function
    Public Shared Function jba() As String
        Return NameOf(jba)
    End Function
    Public Shared Function JC() As String
        Return NameOf(JC)
    End Function
    Public Shared Function jca() As String
        Return NameOf(jca)
    End Function
    Public Shared Function JD() As String
        Return NameOf(JD)
    End Function
    Public Shared Function jda() As String
        Return NameOf(jda)
    End Function
    Public Shared Function JE() As String
        Return NameOf(JE)
    End Function
    Public Shared Function jea() As String
        Return NameOf(jea)
    End Function
    Public Shared Function JF() As String
        Return NameOf(JF)
    End Function
    Public Shared Function jfa() As String
        Return NameOf(jfa)
    End Function
    Public Shared Function JG() As String
        Return NameOf(JG)
    End Function
    Public Shared Function jga() As String
        Return NameOf(jga)
    End Function
    Public Shared Function JH() As String
        Return NameOf(JH)
    End Function
    Public Shared Function jha() As String
        Return NameOf(jha)
    End Function
    Public Shared Function JI() As String
        Return NameOf(JI)
    End Function
    Public Shared Function jia() As String
        Return NameOf(jia)
    End Function
    Public Shared Function JJ() As String
        Return NameOf(JJ)
    End Function
    Public Shared Function jja() As String
        Return NameOf(jja)
    End Function
    Public Shared Function JK() As String
        Return NameOf(JK)
    End Function
    Public Shared Function jKa() As String
        Return NameOf(jKa)
    End Function
    Public Shared Function jkb() As String
        Return NameOf(jkb)
    End Function
    Public Shared Function JL() As String
        Return NameOf(JL)
    End Function
    Public Shared Function JM() As String
        Return NameOf(JM)
    End Function
    Public Shared Function JN() As String
        Return NameOf(JN)
    End Function
    Public Shared Function JO() As String
        Return NameOf(JO)
    End Function
    Public Shared Function JP() As String
        Return NameOf(JP)
    End Function
    Public Shared Function JQ() As String
        Return NameOf(JQ)
    End Function
    Public Shared Function JR() As String
        Return NameOf(JR)
    End Function
    Public Shared Function JS() As String
        Return NameOf(JS)
    End Function
    Public Shared Function JT() As String
        Return NameOf(JT)
    End Function
    Public Shared Function JU() As String
        Return NameOf(JU)
    End Function
    ''' <summary>
    ''' JumpListsValue has a capital L, unlike the DisableTaskbarAndStartJumplists pair.
    ''' </summary>
    Public Shared Function JumpListsValue() As String
        Return NameOf(JumpListsValue)
    End Function
    Public Shared Function JV() As String
        Return NameOf(JV)
    End Function
    Public Shared Function Jva() As String
        Return NameOf(Jva)
    End Function
    Public Shared Function Jw() As String
        Return NameOf(Jw)
    End Function
    Public Shared Function Jx() As String
        Return NameOf(Jx)
    End Function
    Public Shared Function Jy() As String
        Return NameOf(Jy)
    End Function
    Public Shared Function Jz() As String
        Return NameOf(Jz)
    End Function
    ''' <summary>
    ''' Label1Name to Label7Name differ only in their digit, from 1 to 7; Label7Text is the only
    ''' Label Text member.
    ''' </summary>
    Public Shared Function Label1Name() As String
        Return NameOf(Label1Name)
    End Function
    Public Shared Function Label2Name() As String
        Return NameOf(Label2Name)
    End Function
    Public Shared Function Label3Name() As String
        Return NameOf(Label3Name)
    End Function
    Public Shared Function Label4Name() As String
        Return NameOf(Label4Name)
    End Function
    Public Shared Function Label5Name() As String
        Return NameOf(Label5Name)
    End Function
    Public Shared Function Label6Name() As String
        Return NameOf(Label6Name)
    End Function
    Public Shared Function Label7Name() As String
        Return NameOf(Label7Name)
    End Function
    Public Shared Function Label7Text() As String
        Return NameOf(Label7Text)
    End Function
    ''' <summary>
    ''' LanmanServerSubKey stands alone.
    ''' </summary>
    Public Shared Function LanmanServerSubKey() As String
        Return NameOf(LanmanServerSubKey)
    End Function
    ''' <summary>
    ''' LastActiveValue; LastActiveWindowOff and On share "LastActive".
    ''' </summary>
    Public Shared Function LastActiveValue() As String
        Return NameOf(LastActiveValue)
    End Function
    Public Shared Function LastActiveWindowOff() As String
        Return NameOf(LastActiveWindowOff)
    End Function
    Public Shared Function LastActiveWindowOn() As String
        Return NameOf(LastActiveWindowOn)
    End Function
    ''' <summary>
    ''' LaunchFoldersInNewWindowOff and On; NewWindowValue shares "NewWindow".
    ''' </summary>
    Public Shared Function LaunchFoldersInNewWindowOff() As String
        Return NameOf(LaunchFoldersInNewWindowOff)
    End Function
    Public Shared Function LaunchFoldersInNewWindowOn() As String
        Return NameOf(LaunchFoldersInNewWindowOn)
    End Function
    ''' <summary>
    ''' LeftMarginTrackBarKey matches the Bottom and Right margin keys' ending.
    ''' </summary>
    Public Shared Function LeftMarginTrackBarKey() As String
        Return NameOf(LeftMarginTrackBarKey)
    End Function
    ''' <summary>
    ''' LinkTarget returns "LinkTarget".
    ''' </summary>
    Public Shared Function LinkTarget() As String
        Return NameOf(LinkTarget)
    End Function
    ''' <summary>
    ''' LiveTilesKey, LiveTilesSubKey and LiveTilesValue share "LiveTiles".
    ''' </summary>
    Public Shared Function LiveTilesKey() As String
        Return NameOf(LiveTilesKey)
    End Function
    Public Shared Function LiveTilesSubKey() As String
        Return NameOf(LiveTilesSubKey)
    End Function
    Public Shared Function LiveTilesValue() As String
        Return NameOf(LiveTilesValue)
    End Function
    ''' <summary>
    ''' LoadInFullScreenKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function LoadInFullScreenKey() As String
        Return NameOf(LoadInFullScreenKey)
    End Function
    Public Shared Function LoadInFullScreenOff() As String
        Return NameOf(LoadInFullScreenOff)
    End Function
    Public Shared Function LoadInFullScreenOn() As String
        Return NameOf(LoadInFullScreenOn)
    End Function
    ''' <summary>
    ''' LocationAccessKey, LocationSensorKey and LocationSensorValueName share "Location".
    ''' </summary>
    Public Shared Function LocationAccessKey() As String
        Return NameOf(LocationAccessKey)
    End Function
    Public Shared Function LocationSensorKey() As String
        Return NameOf(LocationSensorKey)
    End Function
    Public Shared Function LocationSensorValueName() As String
        Return NameOf(LocationSensorValueName)
    End Function
    Public Shared Function LockMenuValue() As String
        Return NameOf(LockMenuValue)
    End Function
    ''' <summary>
    ''' LockScreenImageValue, LockScreenSubKey and LockScreenValue share "LockScreen".
    ''' </summary>
    Public Shared Function LockScreenImageValue() As String
        Return NameOf(LockScreenImageValue)
    End Function
    Public Shared Function LockScreenSubKey() As String
        Return NameOf(LockScreenSubKey)
    End Function
    Public Shared Function LockScreenValue() As String
        Return NameOf(LockScreenValue)
    End Function
    ''' <summary>
    ''' OemInfoForm uses this both to read the value shown in logotext and to write logotext back,
    ''' so the load and Apply steps touch the same value name.
    ''' </summary>
    Public Shared Function Logo() As String
        Return NameOf(Logo)
    End Function
    ''' <summary>
    ''' LogoName and LogoTextName; the second adds "Text".
    ''' </summary>
    Public Shared Function LogoName() As String
        Return NameOf(LogoName)
    End Function
    Public Shared Function LogoTextName() As String
        Return NameOf(LogoTextName)
    End Function
    Public Shared Function LookForValue() As String
        Return NameOf(LookForValue)
    End Function
    Public Shared Function LowDiskWarningValue() As String
        Return NameOf(LowDiskWarningValue)
    End Function
    ''' <summary>
    ''' LsaSubKey returns "LsaSubKey".
    ''' </summary>
    Public Shared Function LsaSubKey() As String
        Return NameOf(LsaSubKey)
    End Function
    ''' <summary>
    ''' MachineRootKey, MachineSegment1 to MachineSegment5 and MachineSoftwareKey share "Machine";
    ''' joined with backslashes, the five segments would form a five-level path.
    ''' </summary>
    Public Shared Function MachineRootKey() As String
        Return NameOf(MachineRootKey)
    End Function
    Public Shared Function MachineSegment1() As String
        Return NameOf(MachineSegment1)
    End Function
    Public Shared Function MachineSegment2() As String
        Return NameOf(MachineSegment2)
    End Function
    Public Shared Function MachineSegment3() As String
        Return NameOf(MachineSegment3)
    End Function
    Public Shared Function MachineSegment4() As String
        Return NameOf(MachineSegment4)
    End Function
    Public Shared Function MachineSegment5() As String
        Return NameOf(MachineSegment5)
    End Function
    Public Shared Function MachineSoftwareKey() As String
        Return NameOf(MachineSoftwareKey)
    End Function
    ''' <summary>
    ''' Magnifier repeats the five Calculator-style endings.
    ''' </summary>
    Public Shared Function MagnifierComboKey() As String
        Return NameOf(MagnifierComboKey)
    End Function
    Public Shared Function MagnifierCommand() As String
        Return NameOf(MagnifierCommand)
    End Function
    Public Shared Function MagnifierKey() As String
        Return NameOf(MagnifierKey)
    End Function
    Public Shared Function MagnifierText() As String
        Return NameOf(MagnifierText)
    End Function
    Public Shared Function MagnifierValue() As String
        Return NameOf(MagnifierValue)
    End Function
    ''' <summary>
    ''' Mail repeats the five Finance-style endings.
    ''' </summary>
    Public Shared Function MailCheckBoxOff() As String
        Return NameOf(MailCheckBoxOff)
    End Function
    Public Shared Function MailCheckBoxOn() As String
        Return NameOf(MailCheckBoxOn)
    End Function
    Public Shared Function MailComboBoxKey() As String
        Return NameOf(MailComboBoxKey)
    End Function
    Public Shared Function MailComboKey() As String
        Return NameOf(MailComboKey)
    End Function
    Public Shared Function MailKey() As String
        Return NameOf(MailKey)
    End Function
    ''' <summary>
    ''' OemInfoForm reads and writes the manufacturer box under this value name; ManufacturerBoxName
    ''' returns a separate text.
    ''' </summary>
    Public Shared Function Manufacturer() As String
        Return NameOf(Manufacturer)
    End Function
    Public Shared Function ManufacturerBoxName() As String
        Return NameOf(ManufacturerBoxName)
    End Function
    Public Shared Function MapsCheckBoxOff() As String
        Return NameOf(MapsCheckBoxOff)
    End Function
    Public Shared Function MapsCheckBoxOn() As String
        Return NameOf(MapsCheckBoxOn)
    End Function
    Public Shared Function MapsComboBoxKey() As String
        Return NameOf(MapsComboBoxKey)
    End Function
    Public Shared Function MapsComboKey() As String
        Return NameOf(MapsComboKey)
    End Function
    Public Shared Function MapsKey() As String
        Return NameOf(MapsKey)
    End Function
    ''' <summary>
    ''' MaxThumbnailBarKey and MinThumbnailBarKey differ only in the first three letters.
    ''' </summary>
    Public Shared Function MaxThumbnailBarKey() As String
        Return NameOf(MaxThumbnailBarKey)
    End Function
    ''' <summary>
    ''' MediaPlayerCommand, Key and Text share "MediaPlayer"; the Wmp members use "Wmp" instead.
    ''' </summary>
    Public Shared Function MediaPlayerCommand() As String
        Return NameOf(MediaPlayerCommand)
    End Function
    Public Shared Function MediaPlayerKey() As String
        Return NameOf(MediaPlayerKey)
    End Function
    Public Shared Function MediaPlayerText() As String
        Return NameOf(MediaPlayerText)
    End Function
    ''' <summary>
    ''' MenuVerbValue and MuiVerbValueName differ in their first three letters and in "Name".
    ''' </summary>
    Public Shared Function MenuVerbValue() As String
        Return NameOf(MenuVerbValue)
    End Function
    ''' <summary>
    ''' MessagingAccessKey uses "Messaging", while DisableAppAccessMessages uses "Messages".
    ''' </summary>
    Public Shared Function MessagingAccessKey() As String
        Return NameOf(MessagingAccessKey)
    End Function
    Public Shared Function MicrophoneAccessKey() As String
        Return NameOf(MicrophoneAccessKey)
    End Function
    ''' <summary>
    ''' MicrosoftSubKey returns "MicrosoftSubKey".
    ''' </summary>
    Public Shared Function MicrosoftSubKey() As String
        Return NameOf(MicrosoftSubKey)
    End Function
    Public Shared Function MinThumbnailBarKey() As String
        Return NameOf(MinThumbnailBarKey)
    End Function
    Public Shared Function ModAlarmsClockKey() As String
        Return NameOf(ModAlarmsClockKey)
    End Function
    Public Shared Function ModAlarmsClockOff() As String
        Return NameOf(ModAlarmsClockOff)
    End Function
    Public Shared Function ModAlarmsClockOn() As String
        Return NameOf(ModAlarmsClockOn)
    End Function
    Public Shared Function ModEdgeKey() As String
        Return NameOf(ModEdgeKey)
    End Function
    Public Shared Function ModEdgeOff() As String
        Return NameOf(ModEdgeOff)
    End Function
    Public Shared Function ModEdgeOn() As String
        Return NameOf(ModEdgeOn)
    End Function
    ''' <summary>
    ''' Model returns "Model". OemInfoForm reads and writes the model box under this value name;
    ''' ModeValue and ModeValueName share only the first four letters.
    ''' </summary>
    Public Shared Function Model() As String
        Return NameOf(Model)
    End Function
    Public Shared Function ModeValue() As String
        Return NameOf(ModeValue)
    End Function
    Public Shared Function ModeValueName() As String
        Return NameOf(ModeValueName)
    End Function
    ''' <summary>
    ''' ModNewsCheckBoxOff and On pair with ModNewsKey; NewsComboBoxKey and NewsComboKey lack "Mod".
    ''' </summary>
    Public Shared Function ModNewsCheckBoxOff() As String
        Return NameOf(ModNewsCheckBoxOff)
    End Function
    Public Shared Function ModNewsCheckBoxOn() As String
        Return NameOf(ModNewsCheckBoxOn)
    End Function
    Public Shared Function ModNewsKey() As String
        Return NameOf(ModNewsKey)
    End Function
    Public Shared Function ModOneNoteKey() As String
        Return NameOf(ModOneNoteKey)
    End Function
    Public Shared Function ModOneNoteOff() As String
        Return NameOf(ModOneNoteOff)
    End Function
    Public Shared Function ModOneNoteOn() As String
        Return NameOf(ModOneNoteOn)
    End Function
    Public Shared Function ModSettingsKey() As String
        Return NameOf(ModSettingsKey)
    End Function
    Public Shared Function ModSettingsOff() As String
        Return NameOf(ModSettingsOff)
    End Function
    Public Shared Function ModSettingsOn() As String
        Return NameOf(ModSettingsOn)
    End Function
    ''' <summary>
    ''' MoveToHandler and MoveToHandlerId differ by "Id".
    ''' </summary>
    Public Shared Function MoveToHandler() As String
        Return NameOf(MoveToHandler)
    End Function
    Public Shared Function MoveToHandlerId() As String
        Return NameOf(MoveToHandlerId)
    End Function
    Public Shared Function MuiVerbValueName() As String
        Return NameOf(MuiVerbValueName)
    End Function
    ''' <summary>
    ''' Music repeats the five Finance-style endings and adds MusicThisPcOff and On.
    ''' </summary>
    Public Shared Function MusicCheckBoxOff() As String
        Return NameOf(MusicCheckBoxOff)
    End Function
    Public Shared Function MusicCheckBoxOn() As String
        Return NameOf(MusicCheckBoxOn)
    End Function
    Public Shared Function MusicComboBoxKey() As String
        Return NameOf(MusicComboBoxKey)
    End Function
    Public Shared Function MusicComboKey() As String
        Return NameOf(MusicComboKey)
    End Function
    Public Shared Function MusicKey() As String
        Return NameOf(MusicKey)
    End Function
    Public Shared Function MusicThisPcOff() As String
        Return NameOf(MusicThisPcOff)
    End Function
    Public Shared Function MusicThisPcOn() As String
        Return NameOf(MusicThisPcOn)
    End Function
    Public Shared Function mv() As String
        Return NameOf(mv)
    End Function
    Public Shared Function mw() As String
        Return NameOf(mw)
    End Function
    Public Shared Function mWa() As String
        Return NameOf(mWa)
    End Function
    Public Shared Function mX() As String
        Return NameOf(mX)
    End Function
    Public Shared Function mxa() As String
        Return NameOf(mxa)
    End Function
    ''' <summary>
    ''' NameOf drops the brackets, so the result is "mY".
    ''' </summary>
    Public Shared Function [mY]() As String
        Return NameOf([mY])
    End Function
    Public Shared Function mya() As String
        Return NameOf(mya)
    End Function
    Public Shared Function mZ() As String
        Return NameOf(mZ)
    End Function
    Public Shared Function mza() As String
        Return NameOf(mza)
    End Function
    Public Shared Function Na() As String
        Return NameOf(Na)
    End Function
    ''' <summary>
    ''' NamespaceKey returns "NamespaceKey".
    ''' </summary>
    Public Shared Function NamespaceKey() As String
        Return NameOf(NamespaceKey)
    End Function
    ''' <summary>
    ''' Narrator repeats the five Calculator-style endings.
    ''' </summary>
    Public Shared Function NarratorComboKey() As String
        Return NameOf(NarratorComboKey)
    End Function
    Public Shared Function NarratorCommand() As String
        Return NameOf(NarratorCommand)
    End Function
    Public Shared Function NarratorKey() As String
        Return NameOf(NarratorKey)
    End Function
    Public Shared Function NarratorText() As String
        Return NameOf(NarratorText)
    End Function
    Public Shared Function NarratorValue() As String
        Return NameOf(NarratorValue)
    End Function
    ''' <summary>
    ''' NarrowdownOff and On have a lower-case "d"; NarrowSubKey and NarrowValue share "Narrow".
    ''' </summary>
    Public Shared Function NarrowdownOff() As String
        Return NameOf(NarrowdownOff)
    End Function
    Public Shared Function NarrowdownOn() As String
        Return NameOf(NarrowdownOn)
    End Function
    Public Shared Function NarrowSubKey() As String
        Return NameOf(NarrowSubKey)
    End Function
    Public Shared Function NarrowValue() As String
        Return NameOf(NarrowValue)
    End Function
    ''' <summary>
    ''' NestedKey1 to NestedKey3 differ in their digit; NestedSubKey carries no digit.
    ''' </summary>
    Public Shared Function NestedKey1() As String
        Return NameOf(NestedKey1)
    End Function
    Public Shared Function NestedKey2() As String
        Return NameOf(NestedKey2)
    End Function
    Public Shared Function NestedKey3() As String
        Return NameOf(NestedKey3)
    End Function
    Public Shared Function NestedSubKey() As String
        Return NameOf(NestedSubKey)
    End Function
    ''' <summary>
    ''' NetworkDiscoveryValueName; PreventNetworkAutoDiscoveryKey and Value insert "Auto".
    ''' </summary>
    Public Shared Function NetworkDiscoveryValueName() As String
        Return NameOf(NetworkDiscoveryValueName)
    End Function
    ''' <summary>
    ''' NetworkIconOff and On match VolumeIconOff and On in shape.
    ''' </summary>
    Public Shared Function NetworkIconOff() As String
        Return NameOf(NetworkIconOff)
    End Function
    Public Shared Function NetworkIconOn() As String
        Return NameOf(NetworkIconOn)
    End Function
    Public Shared Function NetworkInternetCaption() As String
        Return NameOf(NetworkInternetCaption)
    End Function
    Public Shared Function NetworkInternetCommand() As String
        Return NameOf(NetworkInternetCommand)
    End Function
    Public Shared Function NetworkInternetCommandKey() As String
        Return NameOf(NetworkInternetCommandKey)
    End Function
    Public Shared Function NetworkInternetItemKey() As String
        Return NameOf(NetworkInternetItemKey)
    End Function
    Public Shared Function NetworkInternetItemName() As String
        Return NameOf(NetworkInternetItemName)
    End Function
    ''' <summary>
    ''' NetworkSharingCheckBoxOff and On are a CheckBox pair.
    ''' </summary>
    Public Shared Function NetworkSharingCheckBoxOff() As String
        Return NameOf(NetworkSharingCheckBoxOff)
    End Function
    Public Shared Function NetworkSharingCheckBoxOn() As String
        Return NameOf(NetworkSharingCheckBoxOn)
    End Function
    Public Shared Function NewsComboBoxKey() As String
        Return NameOf(NewsComboBoxKey)
    End Function
    Public Shared Function NewsComboKey() As String
        Return NameOf(NewsComboKey)
    End Function
    ''' <summary>
    ''' NewWindowValue returns "NewWindowValue".
    ''' </summary>
    Public Shared Function NewWindowValue() As String
        Return NameOf(NewWindowValue)
    End Function
    Public Shared Function NN() As String
        Return NameOf(NN)
    End Function
    ''' <summary>
    ''' Notepad repeats the five Calculator-style endings.
    ''' </summary>
    Public Shared Function NotepadComboKey() As String
        Return NameOf(NotepadComboKey)
    End Function
    Public Shared Function NotepadCommand() As String
        Return NameOf(NotepadCommand)
    End Function
    Public Shared Function NotepadKey() As String
        Return NameOf(NotepadKey)
    End Function
    Public Shared Function NotepadText() As String
        Return NameOf(NotepadText)
    End Function
    Public Shared Function NotepadValue() As String
        Return NameOf(NotepadValue)
    End Function
    ''' <summary>
    ''' NotesRichTextBoxKey returns "NotesRichTextBoxKey".
    ''' </summary>
    Public Shared Function NotesRichTextBoxKey() As String
        Return NameOf(NotesRichTextBoxKey)
    End Function
    ''' <summary>
    ''' NotificationsDisplayKey, NotificationsSubKey and NotificationsValue share "Notifications";
    ''' NotificationText is singular.
    ''' </summary>
    Public Shared Function NotificationsDisplayKey() As String
        Return NameOf(NotificationsDisplayKey)
    End Function
    Public Shared Function NotificationsSubKey() As String
        Return NameOf(NotificationsSubKey)
    End Function
    Public Shared Function NotificationsValue() As String
        Return NameOf(NotificationsValue)
    End Function
    Public Shared Function NotificationText() As String
        Return NameOf(NotificationText)
    End Function
    ''' <summary>
    ''' NotifyAreaOff and On are a bare pair.
    ''' </summary>
    Public Shared Function NotifyAreaOff() As String
        Return NameOf(NotifyAreaOff)
    End Function
    Public Shared Function NotifyAreaOn() As String
        Return NameOf(NotifyAreaOn)
    End Function
    ''' <summary>
    ''' NotifyWhenDownloadCompletesKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function NotifyWhenDownloadCompletesKey() As String
        Return NameOf(NotifyWhenDownloadCompletesKey)
    End Function
    Public Shared Function NotifyWhenDownloadCompletesOff() As String
        Return NameOf(NotifyWhenDownloadCompletesOff)
    End Function
    Public Shared Function NotifyWhenDownloadCompletesOn() As String
        Return NameOf(NotifyWhenDownloadCompletesOn)
    End Function
    ''' <summary>
    ''' NotPluggedInMessage and NotPluggedInTitle share "NotPluggedIn"; PluggedInCommandLine drops
    ''' "Not".
    ''' </summary>
    Public Shared Function NotPluggedInMessage() As String
        Return NameOf(NotPluggedInMessage)
    End Function
    Public Shared Function NotPluggedInTitle() As String
        Return NameOf(NotPluggedInTitle)
    End Function
    Public Shared Function NtlmValueName() As String
        Return NameOf(NtlmValueName)
    End Function
    Public Shared Function NX() As String
        Return NameOf(NX)
    End Function
    ''' <summary>
    ''' O returns the one character "O".
    ''' </summary>
    Public Shared Function O() As String
        Return NameOf(O)
    End Function
    ''' <summary>
    ''' OemInfoForm shows this as the balloon text after all its writes succeed, so the literal
    ''' "OemAppliedMessage" appears beside the "AppTitle" title.
    ''' </summary>
    Public Shared Function OemAppliedMessage() As String
        Return NameOf(OemAppliedMessage)
    End Function
    ''' <summary>
    ''' Apply writes this value name first, before the five texts and the logo path.
    ''' </summary>
    Public Shared Function OemFlagName() As String
        Return NameOf(OemFlagName)
    End Function
    ''' <summary>
    ''' Apply uses this result as the data of the flag value named by OemFlagName.
    ''' </summary>
    Public Shared Function OemFlagValue() As String
        Return NameOf(OemFlagValue)
    End Function
    ''' <summary>
    ''' OemFormName and OemFormTitle share "OemForm".
    ''' </summary>
    Public Shared Function OemFormName() As String
        Return NameOf(OemFormName)
    End Function
    Public Shared Function OemFormTitle() As String
        Return NameOf(OemFormTitle)
    End Function
    ''' <summary>
    ''' OemInfoForm passes this to CreateSubKey under the opened key on every read and write, so it
    ''' opens the subkey or creates it when absent; the result is one name level.
    ''' </summary>
    Public Shared Function OemInformationKey() As String
        Return NameOf(OemInformationKey)
    End Function
    ''' <summary>
    ''' OneDriveCheckBoxOff and On are a CheckBox pair.
    ''' </summary>
    Public Shared Function OneDriveCheckBoxOff() As String
        Return NameOf(OneDriveCheckBoxOff)
    End Function
    Public Shared Function OneDriveCheckBoxOn() As String
        Return NameOf(OneDriveCheckBoxOn)
    End Function
    ''' <summary>
    ''' OneNoteComboKey; CbOneNoteKey and the ModOneNote triple share "OneNote".
    ''' </summary>
    Public Shared Function OneNoteComboKey() As String
        Return NameOf(OneNoteComboKey)
    End Function
    ''' <summary>
    ''' OnScreenComboKey, OnScreenKey and OnScreenValue share "OnScreen"; OnScreenKeyboardCommand,
    ''' Key and Text insert "Keyboard".
    ''' </summary>
    Public Shared Function OnScreenComboKey() As String
        Return NameOf(OnScreenComboKey)
    End Function
    Public Shared Function OnScreenKey() As String
        Return NameOf(OnScreenKey)
    End Function
    Public Shared Function OnScreenKeyboardCommand() As String
        Return NameOf(OnScreenKeyboardCommand)
    End Function
    Public Shared Function OnScreenKeyboardKey() As String
        Return NameOf(OnScreenKeyboardKey)
    End Function
    Public Shared Function OnScreenKeyboardText() As String
        Return NameOf(OnScreenKeyboardText)
    End Function
    Public Shared Function OnScreenValue() As String
        Return NameOf(OnScreenValue)
    End Function
    ''' <summary>
    ''' OpenCommandKey and OpenCommandSecondKey share "OpenCommand".
    ''' </summary>
    Public Shared Function OpenCommandKey() As String
        Return NameOf(OpenCommandKey)
    End Function
    Public Shared Function OpenCommandSecondKey() As String
        Return NameOf(OpenCommandSecondKey)
    End Function
    ''' <summary>
    ''' OptionsKey and OptionsKeyName differ by "Name".
    ''' </summary>
    Public Shared Function OptionsKey() As String
        Return NameOf(OptionsKey)
    End Function
    Public Shared Function OptionsKeyName() As String
        Return NameOf(OptionsKeyName)
    End Function
    ''' <summary>
    ''' P returns the one character "P".
    ''' </summary>
    Public Shared Function P() As String
        Return NameOf(P)
    End Function
    Public Shared Function PageFileValue() As String
        Return NameOf(PageFileValue)
    End Function
    ''' <summary>
    ''' Paint repeats the five Calculator-style endings.
    ''' </summary>
    Public Shared Function PaintComboKey() As String
        Return NameOf(PaintComboKey)
    End Function
    Public Shared Function PaintCommand() As String
        Return NameOf(PaintCommand)
    End Function
    Public Shared Function PaintKey() As String
        Return NameOf(PaintKey)
    End Function
    Public Shared Function PaintText() As String
        Return NameOf(PaintText)
    End Function
    Public Shared Function PaintValue() As String
        Return NameOf(PaintValue)
    End Function
    ''' <summary>
    ''' ParametersSubKey returns "ParametersSubKey".
    ''' </summary>
    Public Shared Function ParametersSubKey() As String
        Return NameOf(ParametersSubKey)
    End Function
    Public Shared Function PasswordRevealValueName() As String
        Return NameOf(PasswordRevealValueName)
    End Function
    ''' <summary>
    ''' PathSegment1 to PathSegment7 differ only in their digit; joined with backslashes they would
    ''' form a seven-level path.
    ''' </summary>
    Public Shared Function PathSegment1() As String
        Return NameOf(PathSegment1)
    End Function
    Public Shared Function PathSegment2() As String
        Return NameOf(PathSegment2)
    End Function
    Public Shared Function PathSegment3() As String
        Return NameOf(PathSegment3)
    End Function
    Public Shared Function PathSegment4() As String
        Return NameOf(PathSegment4)
    End Function
    Public Shared Function PathSegment5() As String
        Return NameOf(PathSegment5)
    End Function
    Public Shared Function PathSegment6() As String
        Return NameOf(PathSegment6)
    End Function
    Public Shared Function PathSegment7() As String
        Return NameOf(PathSegment7)
    End Function
    ''' <summary>
    ''' People repeats the five Finance-style endings.
    ''' </summary>
    Public Shared Function PeopleCheckBoxOff() As String
        Return NameOf(PeopleCheckBoxOff)
    End Function
    Public Shared Function PeopleCheckBoxOn() As String
        Return NameOf(PeopleCheckBoxOn)
    End Function
    Public Shared Function PeopleComboBoxKey() As String
        Return NameOf(PeopleComboBoxKey)
    End Function
    Public Shared Function PeopleComboKey() As String
        Return NameOf(PeopleComboKey)
    End Function
    Public Shared Function PeopleKey() As String
        Return NameOf(PeopleKey)
    End Function
    ''' <summary>
    ''' The Personalization group has eight members: the five Accounts-style ones plus
    ''' PersonalizationKey, PersonalizationValue and a ThisPcCheckBox pair.
    ''' </summary>
    Public Shared Function PersonalizationCaption() As String
        Return NameOf(PersonalizationCaption)
    End Function
    Public Shared Function PersonalizationCommand() As String
        Return NameOf(PersonalizationCommand)
    End Function
    Public Shared Function PersonalizationCommandKey() As String
        Return NameOf(PersonalizationCommandKey)
    End Function
    Public Shared Function PersonalizationItemKey() As String
        Return NameOf(PersonalizationItemKey)
    End Function
    Public Shared Function PersonalizationItemName() As String
        Return NameOf(PersonalizationItemName)
    End Function
    Public Shared Function PersonalizationKey() As String
        Return NameOf(PersonalizationKey)
    End Function
    Public Shared Function PersonalizationThisPcCheckBoxOff() As String
        Return NameOf(PersonalizationThisPcCheckBoxOff)
    End Function
    Public Shared Function PersonalizationThisPcCheckBoxOn() As String
        Return NameOf(PersonalizationThisPcCheckBoxOn)
    End Function
    Public Shared Function PersonalizationValue() As String
        Return NameOf(PersonalizationValue)
    End Function
    ''' <summary>
    ''' PicturesThisPcOff and On lack "CheckBox".
    ''' </summary>
    Public Shared Function PicturesThisPcOff() As String
        Return NameOf(PicturesThisPcOff)
    End Function
    Public Shared Function PicturesThisPcOn() As String
        Return NameOf(PicturesThisPcOn)
    End Function
    ''' <summary>
    ''' PluggedInCommandLine returns "PluggedInCommandLine".
    ''' </summary>
    Public Shared Function PluggedInCommandLine() As String
        Return NameOf(PluggedInCommandLine)
    End Function
    Public Shared Function Pn() As String
        Return NameOf(Pn)
    End Function
    Public Shared Function pNa() As String
        Return NameOf(pNa)
    End Function
    ''' <summary>
    ''' PoliciesSubKey, PolicyRootKey and WindowsPoliciesKey use "Policies" and "Policy"
    ''' differently.
    ''' </summary>
    Public Shared Function PoliciesSubKey() As String
        Return NameOf(PoliciesSubKey)
    End Function
    Public Shared Function PolicyRootKey() As String
        Return NameOf(PolicyRootKey)
    End Function
    ''' <summary>
    ''' PositionValue and PositionValueName differ by "Name".
    ''' </summary>
    Public Shared Function PositionValue() As String
        Return NameOf(PositionValue)
    End Function
    Public Shared Function PositionValueName() As String
        Return NameOf(PositionValueName)
    End Function
    ''' <summary>
    ''' PowerMenuSubKey; PowerOptionsCheckBoxOff and On share "Power".
    ''' </summary>
    Public Shared Function PowerMenuSubKey() As String
        Return NameOf(PowerMenuSubKey)
    End Function
    Public Shared Function PowerOptionsCheckBoxOff() As String
        Return NameOf(PowerOptionsCheckBoxOff)
    End Function
    Public Shared Function PowerOptionsCheckBoxOn() As String
        Return NameOf(PowerOptionsCheckBoxOn)
    End Function
    ''' <summary>
    ''' PowerShell repeats the five Calculator-style endings.
    ''' </summary>
    Public Shared Function PowerShellComboKey() As String
        Return NameOf(PowerShellComboKey)
    End Function
    Public Shared Function PowerShellCommand() As String
        Return NameOf(PowerShellCommand)
    End Function
    Public Shared Function PowerShellKey() As String
        Return NameOf(PowerShellKey)
    End Function
    Public Shared Function PowerShellText() As String
        Return NameOf(PowerShellText)
    End Function
    Public Shared Function PowerShellValue() As String
        Return NameOf(PowerShellValue)
    End Function
    Public Shared Function pr() As String
        Return NameOf(pr)
    End Function
    ''' <summary>
    ''' PreventNetworkAutoDiscoveryKey and Value are a Key and Value pair.
    ''' </summary>
    Public Shared Function PreventNetworkAutoDiscoveryKey() As String
        Return NameOf(PreventNetworkAutoDiscoveryKey)
    End Function
    Public Shared Function PreventNetworkAutoDiscoveryValue() As String
        Return NameOf(PreventNetworkAutoDiscoveryValue)
    End Function
    ''' <summary>
    ''' PreviewPaneKey and PreviewPaneValue; HidePreviewPaneOff and On add "Hide".
    ''' </summary>
    Public Shared Function PreviewPaneKey() As String
        Return NameOf(PreviewPaneKey)
    End Function
    Public Shared Function PreviewPaneValue() As String
        Return NameOf(PreviewPaneValue)
    End Function
    ''' <summary>
    ''' PrimaryOptionCheckBoxOff and On are a CheckBox pair.
    ''' </summary>
    Public Shared Function PrimaryOptionCheckBoxOff() As String
        Return NameOf(PrimaryOptionCheckBoxOff)
    End Function
    Public Shared Function PrimaryOptionCheckBoxOn() As String
        Return NameOf(PrimaryOptionCheckBoxOn)
    End Function
    ''' <summary>
    ''' Privacy repeats the five Accounts-style endings.
    ''' </summary>
    Public Shared Function PrivacyCaption() As String
        Return NameOf(PrivacyCaption)
    End Function
    Public Shared Function PrivacyCommand() As String
        Return NameOf(PrivacyCommand)
    End Function
    Public Shared Function PrivacyCommandKey() As String
        Return NameOf(PrivacyCommandKey)
    End Function
    Public Shared Function PrivacyItemKey() As String
        Return NameOf(PrivacyItemKey)
    End Function
    Public Shared Function PrivacyItemName() As String
        Return NameOf(PrivacyItemName)
    End Function
    ''' <summary>
    ''' ProgramsAndFeaturesThisPcCheckBoxOff and On are a ThisPcCheckBox pair.
    ''' </summary>
    Public Shared Function ProgramsAndFeaturesThisPcCheckBoxOff() As String
        Return NameOf(ProgramsAndFeaturesThisPcCheckBoxOff)
    End Function
    Public Shared Function ProgramsAndFeaturesThisPcCheckBoxOn() As String
        Return NameOf(ProgramsAndFeaturesThisPcCheckBoxOn)
    End Function
    ''' <summary>
    ''' Q returns the one character "Q".
    ''' </summary>
    Public Shared Function Q() As String
        Return NameOf(Q)
    End Function
    Public Shared Function ql() As String
        Return NameOf(ql)
    End Function
    Public Shared Function qn() As String
        Return NameOf(qn)
    End Function
    ''' <summary>
    ''' QuickActionKey, QuickActionSubKey and QuickActionValue share "QuickAction".
    ''' </summary>
    Public Shared Function QuickActionKey() As String
        Return NameOf(QuickActionKey)
    End Function
    Public Shared Function QuickActionSubKey() As String
        Return NameOf(QuickActionSubKey)
    End Function
    Public Shared Function QuickActionValue() As String
        Return NameOf(QuickActionValue)
    End Function
    ''' <summary>
    ''' ReadingList repeats the five Finance-style endings.
    ''' </summary>
    Public Shared Function ReadingListCheckBoxOff() As String
        Return NameOf(ReadingListCheckBoxOff)
    End Function
    Public Shared Function ReadingListCheckBoxOn() As String
        Return NameOf(ReadingListCheckBoxOn)
    End Function
    Public Shared Function ReadingListComboBoxKey() As String
        Return NameOf(ReadingListComboBoxKey)
    End Function
    Public Shared Function ReadingListComboKey() As String
        Return NameOf(ReadingListComboKey)
    End Function
    Public Shared Function ReadingListKey() As String
        Return NameOf(ReadingListKey)
    End Function
    ''' <summary>
    ''' RecentFilesSubKey; ShowRecentFilesOff and On share "RecentFiles".
    ''' </summary>
    Public Shared Function RecentFilesSubKey() As String
        Return NameOf(RecentFilesSubKey)
    End Function
    ''' <summary>
    ''' RecentSharesValueName shares "RecentShares" with the DisableRecentSharesInNetworkPlaces
    ''' pair.
    ''' </summary>
    Public Shared Function RecentSharesValueName() As String
        Return NameOf(RecentSharesValueName)
    End Function
    ''' <summary>
    ''' RecycleBinThisPcCheckBoxOff and On are a ThisPcCheckBox pair.
    ''' </summary>
    Public Shared Function RecycleBinThisPcCheckBoxOff() As String
        Return NameOf(RecycleBinThisPcCheckBoxOff)
    End Function
    Public Shared Function RecycleBinThisPcCheckBoxOn() As String
        Return NameOf(RecycleBinThisPcCheckBoxOn)
    End Function
    ''' <summary>
    ''' Regedit repeats the five Calculator-style endings.
    ''' </summary>
    Public Shared Function RegeditComboKey() As String
        Return NameOf(RegeditComboKey)
    End Function
    Public Shared Function RegeditCommand() As String
        Return NameOf(RegeditCommand)
    End Function
    Public Shared Function RegeditKey() As String
        Return NameOf(RegeditKey)
    End Function
    Public Shared Function RegeditText() As String
        Return NameOf(RegeditText)
    End Function
    Public Shared Function RegeditValue() As String
        Return NameOf(RegeditValue)
    End Function
    ''' <summary>
    ''' RemoteComboKey lacks "Desktop", unlike RemoteDesktopCommand, Key, Text and Value.
    ''' </summary>
    Public Shared Function RemoteComboKey() As String
        Return NameOf(RemoteComboKey)
    End Function
    Public Shared Function RemoteDesktopCommand() As String
        Return NameOf(RemoteDesktopCommand)
    End Function
    Public Shared Function RemoteDesktopKey() As String
        Return NameOf(RemoteDesktopKey)
    End Function
    Public Shared Function RemoteDesktopText() As String
        Return NameOf(RemoteDesktopText)
    End Function
    Public Shared Function RemoteDesktopValue() As String
        Return NameOf(RemoteDesktopValue)
    End Function
    ''' <summary>
    ''' Remove3DBuilderKey, Off and On carry the digit 3 in their text.
    ''' </summary>
    Public Shared Function Remove3DBuilderKey() As String
        Return NameOf(Remove3DBuilderKey)
    End Function
    Public Shared Function Remove3DBuilderOff() As String
        Return NameOf(Remove3DBuilderOff)
    End Function
    Public Shared Function Remove3DBuilderOn() As String
        Return NameOf(Remove3DBuilderOn)
    End Function
    ''' <summary>
    ''' RemoveActionCenterCheckOff and On are a bare Check pair.
    ''' </summary>
    Public Shared Function RemoveActionCenterCheckOff() As String
        Return NameOf(RemoveActionCenterCheckOff)
    End Function
    Public Shared Function RemoveActionCenterCheckOn() As String
        Return NameOf(RemoveActionCenterCheckOn)
    End Function
    ''' <summary>
    ''' RemoveBatteryOff and On are a bare pair.
    ''' </summary>
    Public Shared Function RemoveBatteryOff() As String
        Return NameOf(RemoveBatteryOff)
    End Function
    Public Shared Function RemoveBatteryOn() As String
        Return NameOf(RemoveBatteryOn)
    End Function
    ''' <summary>
    ''' ResetDoneMessage, ResetKey1 to ResetKey7 and ResetValueData share "Reset"; the key texts
    ''' differ only in their digit, 1 to 7.
    ''' </summary>
    Public Shared Function ResetDoneMessage() As String
        Return NameOf(ResetDoneMessage)
    End Function
    Public Shared Function ResetKey1() As String
        Return NameOf(ResetKey1)
    End Function
    Public Shared Function ResetKey2() As String
        Return NameOf(ResetKey2)
    End Function
    Public Shared Function ResetKey3() As String
        Return NameOf(ResetKey3)
    End Function
    Public Shared Function ResetKey4() As String
        Return NameOf(ResetKey4)
    End Function
    Public Shared Function ResetKey5() As String
        Return NameOf(ResetKey5)
    End Function
    Public Shared Function ResetKey6() As String
        Return NameOf(ResetKey6)
    End Function
    Public Shared Function ResetKey7() As String
        Return NameOf(ResetKey7)
    End Function
    Public Shared Function ResetValueData() As String
        Return NameOf(ResetValueData)
    End Function
    ''' <summary>
    ''' Resmon repeats the five Calculator-style endings.
    ''' </summary>
    Public Shared Function ResmonComboKey() As String
        Return NameOf(ResmonComboKey)
    End Function
    Public Shared Function ResmonCommand() As String
        Return NameOf(ResmonCommand)
    End Function
    Public Shared Function ResmonKey() As String
        Return NameOf(ResmonKey)
    End Function
    Public Shared Function ResmonText() As String
        Return NameOf(ResmonText)
    End Function
    Public Shared Function ResmonValue() As String
        Return NameOf(ResmonValue)
    End Function
    ''' <summary>
    ''' The Restart group has fourteen members, from RestartComboKey to RestartText;
    ''' RestartExplorerCommand is a prefix of RestartExplorerCommandLine.
    ''' </summary>
    Public Shared Function RestartComboKey() As String
        Return NameOf(RestartComboKey)
    End Function
    Public Shared Function RestartCommand() As String
        Return NameOf(RestartCommand)
    End Function
    Public Shared Function RestartDesktopKey() As String
        Return NameOf(RestartDesktopKey)
    End Function
    Public Shared Function RestartDesktopValue() As String
        Return NameOf(RestartDesktopValue)
    End Function
    Public Shared Function RestartExplorerCommand() As String
        Return NameOf(RestartExplorerCommand)
    End Function
    Public Shared Function RestartExplorerCommandLine() As String
        Return NameOf(RestartExplorerCommandLine)
    End Function
    Public Shared Function RestartExplorerValueName() As String
        Return NameOf(RestartExplorerValueName)
    End Function
    Public Shared Function RestartKey() As String
        Return NameOf(RestartKey)
    End Function
    ''' <summary>
    ''' RestartNoticeCommandLine, Message and Title share "RestartNotice".
    ''' </summary>
    Public Shared Function RestartNoticeCommandLine() As String
        Return NameOf(RestartNoticeCommandLine)
    End Function
    Public Shared Function RestartNoticeMessage() As String
        Return NameOf(RestartNoticeMessage)
    End Function
    Public Shared Function RestartNoticeTitle() As String
        Return NameOf(RestartNoticeTitle)
    End Function
    ''' <summary>
    ''' RestartShellAutoCheckOff and On are a bare Check pair.
    ''' </summary>
    Public Shared Function RestartShellAutoCheckOff() As String
        Return NameOf(RestartShellAutoCheckOff)
    End Function
    Public Shared Function RestartShellAutoCheckOn() As String
        Return NameOf(RestartShellAutoCheckOn)
    End Function
    Public Shared Function RestartText() As String
        Return NameOf(RestartText)
    End Function
    ''' <summary>
    ''' RestoreLastOpenedOff and On pair with RestoreLastOpenedValue.
    ''' </summary>
    Public Shared Function RestoreLastOpenedOff() As String
        Return NameOf(RestoreLastOpenedOff)
    End Function
    Public Shared Function RestoreLastOpenedOn() As String
        Return NameOf(RestoreLastOpenedOn)
    End Function
    Public Shared Function RestoreLastOpenedValue() As String
        Return NameOf(RestoreLastOpenedValue)
    End Function
    ''' <summary>
    ''' RestrictAccessToTaskbarAndStartCheckOff and On pair with RestrictAccessToTaskbarAndStartKey,
    ''' which has no "Check".
    ''' </summary>
    Public Shared Function RestrictAccessToTaskbarAndStartCheckOff() As String
        Return NameOf(RestrictAccessToTaskbarAndStartCheckOff)
    End Function
    Public Shared Function RestrictAccessToTaskbarAndStartCheckOn() As String
        Return NameOf(RestrictAccessToTaskbarAndStartCheckOn)
    End Function
    Public Shared Function RestrictAccessToTaskbarAndStartKey() As String
        Return NameOf(RestrictAccessToTaskbarAndStartKey)
    End Function
    ''' <summary>
    ''' RestrictAnonymousAccessKey and Value, then RestrictAnonymousValueName without "Access".
    ''' </summary>
    Public Shared Function RestrictAnonymousAccessKey() As String
        Return NameOf(RestrictAnonymousAccessKey)
    End Function
    Public Shared Function RestrictAnonymousAccessValue() As String
        Return NameOf(RestrictAnonymousAccessValue)
    End Function
    Public Shared Function RestrictAnonymousValueName() As String
        Return NameOf(RestrictAnonymousValueName)
    End Function
    ''' <summary>
    ''' RightMarginTrackBarKey matches the Bottom and Left margin keys' ending.
    ''' </summary>
    Public Shared Function RightMarginTrackBarKey() As String
        Return NameOf(RightMarginTrackBarKey)
    End Function
    ''' <summary>
    ''' RunSubKey returns "RunSubKey".
    ''' </summary>
    Public Shared Function RunSubKey() As String
        Return NameOf(RunSubKey)
    End Function
    ''' <summary>
    ''' rW returns "rW".
    ''' </summary>
    Public Shared Function rW() As String
        Return NameOf(rW)
    End Function
    ''' <summary>
    ''' ScanWithWindowsDefKey, Off and On form a triple, written "Def" with no "ender".
    ''' </summary>
    Public Shared Function ScanWithWindowsDefKey() As String
        Return NameOf(ScanWithWindowsDefKey)
    End Function
    Public Shared Function ScanWithWindowsDefOff() As String
        Return NameOf(ScanWithWindowsDefOff)
    End Function
    Public Shared Function ScanWithWindowsDefOn() As String
        Return NameOf(ScanWithWindowsDefOn)
    End Function
    ''' <summary>
    ''' ScrollHeightValueName, ScrollSizePrefix and ScrollWidthValueName share "Scroll".
    ''' </summary>
    Public Shared Function ScrollHeightValueName() As String
        Return NameOf(ScrollHeightValueName)
    End Function
    Public Shared Function ScrollSizePrefix() As String
        Return NameOf(ScrollSizePrefix)
    End Function
    Public Shared Function ScrollWidthValueName() As String
        Return NameOf(ScrollWidthValueName)
    End Function
    ''' <summary>
    ''' SearchSubKey returns "SearchSubKey".
    ''' </summary>
    Public Shared Function SearchSubKey() As String
        Return NameOf(SearchSubKey)
    End Function
    Public Shared Function SecondAdminShareValueName() As String
        Return NameOf(SecondAdminShareValueName)
    End Function
    ''' <summary>
    ''' SecondaryOptionCheckBoxOff and On differ from the Second members by "ary".
    ''' </summary>
    Public Shared Function SecondaryOptionCheckBoxOff() As String
        Return NameOf(SecondaryOptionCheckBoxOff)
    End Function
    Public Shared Function SecondaryOptionCheckBoxOn() As String
        Return NameOf(SecondaryOptionCheckBoxOn)
    End Function
    ''' <summary>
    ''' SecondBarKey, SecondComboBoxKey, SecondRootPath, SecondSubKey and SecondTelemetryServiceKey
    ''' share "Second".
    ''' </summary>
    Public Shared Function SecondBarKey() As String
        Return NameOf(SecondBarKey)
    End Function
    Public Shared Function SecondComboBoxKey() As String
        Return NameOf(SecondComboBoxKey)
    End Function
    Public Shared Function SecondRootPath() As String
        Return NameOf(SecondRootPath)
    End Function
    Public Shared Function SecondSubKey() As String
        Return NameOf(SecondSubKey)
    End Function
    Public Shared Function SecondTelemetryServiceKey() As String
        Return NameOf(SecondTelemetryServiceKey)
    End Function
    ''' <summary>
    ''' Separator returns the nine letters "Separator", not a punctuation character.
    ''' </summary>
    Public Shared Function Separator() As String
        Return NameOf(Separator)
    End Function
    ''' <summary>
    ''' ServicesSubKey and ServiceStartValueName differ in "Services" against "Service".
    ''' </summary>
    Public Shared Function ServicesSubKey() As String
        Return NameOf(ServicesSubKey)
    End Function
    Public Shared Function ServiceStartValueName() As String
        Return NameOf(ServiceStartValueName)
    End Function
    ''' <summary>
    ''' SetGlobalNetworkOffKey and Value are a Key and Value pair; the "Off" inside is part of the
    ''' stem, not a switch word.
    ''' </summary>
    Public Shared Function SetGlobalNetworkOffKey() As String
        Return NameOf(SetGlobalNetworkOffKey)
    End Function
    Public Shared Function SetGlobalNetworkOffValue() As String
        Return NameOf(SetGlobalNetworkOffValue)
    End Function
    ''' <summary>
    ''' SettingsComboKey, SettingsFileFilter and SettingsKey share "Settings".
    ''' </summary>
    Public Shared Function SettingsComboKey() As String
        Return NameOf(SettingsComboKey)
    End Function
    Public Shared Function SettingsFileFilter() As String
        Return NameOf(SettingsFileFilter)
    End Function
    Public Shared Function SettingsKey() As String
        Return NameOf(SettingsKey)
    End Function
    ''' <summary>
    ''' SettingsMenuCaption, Icon, KeyName and ShellKey share "SettingsMenu".
    ''' </summary>
    Public Shared Function SettingsMenuCaption() As String
        Return NameOf(SettingsMenuCaption)
    End Function
    Public Shared Function SettingsMenuIcon() As String
        Return NameOf(SettingsMenuIcon)
    End Function
    Public Shared Function SettingsMenuKeyName() As String
        Return NameOf(SettingsMenuKeyName)
    End Function
    Public Shared Function SettingsMenuShellKey() As String
        Return NameOf(SettingsMenuShellKey)
    End Function
    ''' <summary>
    ''' SettingsRootPath, SecondRootPath and ThirdRootPath share "RootPath"; none contains a
    ''' separator.
    ''' </summary>
    Public Shared Function SettingsRootPath() As String
        Return NameOf(SettingsRootPath)
    End Function
    ''' <summary>
    ''' SettingsSubKey and SettingsValueName share "Settings"; UserSettingsKey adds "User".
    ''' </summary>
    Public Shared Function SettingsSubKey() As String
        Return NameOf(SettingsSubKey)
    End Function
    Public Shared Function SettingsValueName() As String
        Return NameOf(SettingsValueName)
    End Function
    ''' <summary>
    ''' SevenOnBatteryOff and On have "On" inside their stem, so "SevenOnBatteryOn" contains "On"
    ''' twice.
    ''' </summary>
    Public Shared Function SevenOnBatteryOff() As String
        Return NameOf(SevenOnBatteryOff)
    End Function
    Public Shared Function SevenOnBatteryOn() As String
        Return NameOf(SevenOnBatteryOn)
    End Function
    ''' <summary>
    ''' ShareValue returns "ShareValue".
    ''' </summary>
    Public Shared Function ShareValue() As String
        Return NameOf(ShareValue)
    End Function
    ''' <summary>
    ''' ShellKeyName, ShellKeyPath, ShellMenuKey and ShellSubKey share "Shell".
    ''' </summary>
    Public Shared Function ShellKeyName() As String
        Return NameOf(ShellKeyName)
    End Function
    Public Shared Function ShellKeyPath() As String
        Return NameOf(ShellKeyPath)
    End Function
    Public Shared Function ShellMenuKey() As String
        Return NameOf(ShellMenuKey)
    End Function
    Public Shared Function ShellSubKey() As String
        Return NameOf(ShellSubKey)
    End Function
    ''' <summary>
    ''' ShowFrequentFoldersOff and On are a bare pair.
    ''' </summary>
    Public Shared Function ShowFrequentFoldersOff() As String
        Return NameOf(ShowFrequentFoldersOff)
    End Function
    Public Shared Function ShowFrequentFoldersOn() As String
        Return NameOf(ShowFrequentFoldersOn)
    End Function
    ''' <summary>
    ''' ShowHibernateCheckBoxOff and On are a CheckBox pair, as ShowLock, ShowSignOut and ShowSleep
    ''' are.
    ''' </summary>
    Public Shared Function ShowHibernateCheckBoxOff() As String
        Return NameOf(ShowHibernateCheckBoxOff)
    End Function
    Public Shared Function ShowHibernateCheckBoxOn() As String
        Return NameOf(ShowHibernateCheckBoxOn)
    End Function
    ''' <summary>
    ''' ShowHttpErrorsKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function ShowHttpErrorsKey() As String
        Return NameOf(ShowHttpErrorsKey)
    End Function
    Public Shared Function ShowHttpErrorsOff() As String
        Return NameOf(ShowHttpErrorsOff)
    End Function
    Public Shared Function ShowHttpErrorsOn() As String
        Return NameOf(ShowHttpErrorsOn)
    End Function
    Public Shared Function ShowLockCheckBoxOff() As String
        Return NameOf(ShowLockCheckBoxOff)
    End Function
    Public Shared Function ShowLockCheckBoxOn() As String
        Return NameOf(ShowLockCheckBoxOn)
    End Function
    ''' <summary>
    ''' ShowRecentFilesOff and On, then ShowSecondsInClockOff and On, are bare pairs.
    ''' </summary>
    Public Shared Function ShowRecentFilesOff() As String
        Return NameOf(ShowRecentFilesOff)
    End Function
    Public Shared Function ShowRecentFilesOn() As String
        Return NameOf(ShowRecentFilesOn)
    End Function
    Public Shared Function ShowSecondsInClockOff() As String
        Return NameOf(ShowSecondsInClockOff)
    End Function
    Public Shared Function ShowSecondsInClockOn() As String
        Return NameOf(ShowSecondsInClockOn)
    End Function
    Public Shared Function ShowSignOutCheckBoxOff() As String
        Return NameOf(ShowSignOutCheckBoxOff)
    End Function
    Public Shared Function ShowSignOutCheckBoxOn() As String
        Return NameOf(ShowSignOutCheckBoxOn)
    End Function
    Public Shared Function ShowSleepCheckBoxOff() As String
        Return NameOf(ShowSleepCheckBoxOff)
    End Function
    Public Shared Function ShowSleepCheckBoxOn() As String
        Return NameOf(ShowSleepCheckBoxOn)
    End Function
    ''' <summary>
    ''' ShowStatusBarOff and On; StatusBarValue shares "StatusBar".
    ''' </summary>
    Public Shared Function ShowStatusBarOff() As String
        Return NameOf(ShowStatusBarOff)
    End Function
    Public Shared Function ShowStatusBarOn() As String
        Return NameOf(ShowStatusBarOn)
    End Function
    ''' <summary>
    ''' ShowTabsBelowAddressBarKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function ShowTabsBelowAddressBarKey() As String
        Return NameOf(ShowTabsBelowAddressBarKey)
    End Function
    Public Shared Function ShowTabsBelowAddressBarOff() As String
        Return NameOf(ShowTabsBelowAddressBarOff)
    End Function
    Public Shared Function ShowTabsBelowAddressBarOn() As String
        Return NameOf(ShowTabsBelowAddressBarOn)
    End Function
    ''' <summary>
    ''' ShowWindowsVersionCheckOff and On are a bare Check pair.
    ''' </summary>
    Public Shared Function ShowWindowsVersionCheckOff() As String
        Return NameOf(ShowWindowsVersionCheckOff)
    End Function
    Public Shared Function ShowWindowsVersionCheckOn() As String
        Return NameOf(ShowWindowsVersionCheckOn)
    End Function
    ''' <summary>
    ''' The Shutdown group has six members: ComboKey, Command, DesktopKey, DesktopValue, Key and
    ''' Text.
    ''' </summary>
    Public Shared Function ShutdownComboKey() As String
        Return NameOf(ShutdownComboKey)
    End Function
    Public Shared Function ShutdownCommand() As String
        Return NameOf(ShutdownCommand)
    End Function
    Public Shared Function ShutdownDesktopKey() As String
        Return NameOf(ShutdownDesktopKey)
    End Function
    Public Shared Function ShutdownDesktopValue() As String
        Return NameOf(ShutdownDesktopValue)
    End Function
    Public Shared Function ShutdownKey() As String
        Return NameOf(ShutdownKey)
    End Function
    Public Shared Function ShutdownText() As String
        Return NameOf(ShutdownText)
    End Function
    ''' <summary>
    ''' SignInSubKey returns "SignInSubKey".
    ''' </summary>
    Public Shared Function SignInSubKey() As String
        Return NameOf(SignInSubKey)
    End Function
    ''' <summary>
    ''' SleepMenuValue ends in "MenuValue", like HibernateMenuValue and LockMenuValue.
    ''' </summary>
    Public Shared Function SleepMenuValue() As String
        Return NameOf(SleepMenuValue)
    End Function
    ''' <summary>
    ''' SlideshowBatteryValue, DurationValue, EnabledValue and PicsValue share "Slideshow" and end
    ''' in "Value"; SlideshowSubKey follows.
    ''' </summary>
    Public Shared Function SlideshowBatteryValue() As String
        Return NameOf(SlideshowBatteryValue)
    End Function
    Public Shared Function SlideshowDurationValue() As String
        Return NameOf(SlideshowDurationValue)
    End Function
    Public Shared Function SlideshowEnabledValue() As String
        Return NameOf(SlideshowEnabledValue)
    End Function
    Public Shared Function SlideshowPicsValue() As String
        Return NameOf(SlideshowPicsValue)
    End Function
    Public Shared Function SlideshowSubKey() As String
        Return NameOf(SlideshowSubKey)
    End Function
    ''' <summary>
    ''' SmallIconsValueName; UseSmallTaskbarIconsKey and Value insert "Taskbar".
    ''' </summary>
    Public Shared Function SmallIconsValueName() As String
        Return NameOf(SmallIconsValueName)
    End Function
    ''' <summary>
    ''' SmartScreenKey, SmartScreenSubKey and SmartScreenValue share "SmartScreen".
    ''' </summary>
    Public Shared Function SmartScreenKey() As String
        Return NameOf(SmartScreenKey)
    End Function
    Public Shared Function SmartScreenSubKey() As String
        Return NameOf(SmartScreenSubKey)
    End Function
    Public Shared Function SmartScreenValue() As String
        Return NameOf(SmartScreenValue)
    End Function
    ''' <summary>
    ''' The Snipping group mixes SnippingComboKey, SnippingKey and SnippingValue with
    ''' SnippingToolCommand, Key and Text, so SnippingKey and SnippingToolKey are different texts.
    ''' </summary>
    Public Shared Function SnippingComboKey() As String
        Return NameOf(SnippingComboKey)
    End Function
    Public Shared Function SnippingKey() As String
        Return NameOf(SnippingKey)
    End Function
    Public Shared Function SnippingToolCommand() As String
        Return NameOf(SnippingToolCommand)
    End Function
    Public Shared Function SnippingToolKey() As String
        Return NameOf(SnippingToolKey)
    End Function
    Public Shared Function SnippingToolText() As String
        Return NameOf(SnippingToolText)
    End Function
    Public Shared Function SnippingValue() As String
        Return NameOf(SnippingValue)
    End Function
    ''' <summary>
    ''' SoftwareKey; MachineSoftwareKey adds "Machine".
    ''' </summary>
    Public Shared Function SoftwareKey() As String
        Return NameOf(SoftwareKey)
    End Function
    ''' <summary>
    ''' SpeedUpIeKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function SpeedUpIeKey() As String
        Return NameOf(SpeedUpIeKey)
    End Function
    Public Shared Function SpeedUpIeOff() As String
        Return NameOf(SpeedUpIeOff)
    End Function
    Public Shared Function SpeedUpIeOn() As String
        Return NameOf(SpeedUpIeOn)
    End Function
    ''' <summary>
    ''' Sports repeats the five Finance-style endings.
    ''' </summary>
    Public Shared Function SportsCheckBoxOff() As String
        Return NameOf(SportsCheckBoxOff)
    End Function
    Public Shared Function SportsCheckBoxOn() As String
        Return NameOf(SportsCheckBoxOn)
    End Function
    Public Shared Function SportsComboBoxKey() As String
        Return NameOf(SportsComboBoxKey)
    End Function
    Public Shared Function SportsComboKey() As String
        Return NameOf(SportsComboKey)
    End Function
    Public Shared Function SportsKey() As String
        Return NameOf(SportsKey)
    End Function
    ''' <summary>
    ''' SQ returns "SQ".
    ''' </summary>
    Public Shared Function SQ() As String
        Return NameOf(SQ)
    End Function
    ''' <summary>
    ''' StartupValueName, StateValueName and StepsRecorderValueName share the ending "ValueName".
    ''' </summary>
    Public Shared Function StartupValueName() As String
        Return NameOf(StartupValueName)
    End Function
    Public Shared Function StateValueName() As String
        Return NameOf(StateValueName)
    End Function
    Public Shared Function StatusBarValue() As String
        Return NameOf(StatusBarValue)
    End Function
    Public Shared Function StepsRecorderValueName() As String
        Return NameOf(StepsRecorderValueName)
    End Function
    ''' <summary>
    ''' Store repeats the five Finance-style endings.
    ''' </summary>
    Public Shared Function StoreCheckBoxOff() As String
        Return NameOf(StoreCheckBoxOff)
    End Function
    Public Shared Function StoreCheckBoxOn() As String
        Return NameOf(StoreCheckBoxOn)
    End Function
    Public Shared Function StoreComboBoxKey() As String
        Return NameOf(StoreComboBoxKey)
    End Function
    Public Shared Function StoreComboKey() As String
        Return NameOf(StoreComboKey)
    End Function
    Public Shared Function StoreKey() As String
        Return NameOf(StoreKey)
    End Function
    ''' <summary>
    ''' SubCommandsValue and SubCommandsValueName differ by "Name".
    ''' </summary>
    Public Shared Function SubCommandsValue() As String
        Return NameOf(SubCommandsValue)
    End Function
    Public Shared Function SubCommandsValueName() As String
        Return NameOf(SubCommandsValueName)
    End Function
    ''' <summary>
    ''' OemInfoForm reads and writes the support hours box under this value name;
    ''' SupportHoursCaption is a separate text.
    ''' </summary>
    Public Shared Function SupportHours() As String
        Return NameOf(SupportHours)
    End Function
    Public Shared Function SupportHoursCaption() As String
        Return NameOf(SupportHoursCaption)
    End Function
    ''' <summary>
    ''' OemInfoForm reads and writes the support phone box under this value name.
    ''' </summary>
    Public Shared Function SupportPhone() As String
        Return NameOf(SupportPhone)
    End Function
    Public Shared Function SupportPhoneCaption() As String
        Return NameOf(SupportPhoneCaption)
    End Function
    ''' <summary>
    ''' OemInfoForm reads and writes the SupportURL box under this value name; the result is spelled
    ''' "SupportUrl" in mixed case.
    ''' </summary>
    Public Shared Function SupportUrl() As String
        Return NameOf(SupportUrl)
    End Function
    Public Shared Function SupportUrlCaption() As String
        Return NameOf(SupportUrlCaption)
    End Function
    ''' <summary>
    ''' Sync Key and Value pairs follow for eight stems: Accounts, Devices, EaseOfAccess,
    ''' NetworkInternet, Privacy, System, TimeLanguage and UpdateSecurity.
    ''' </summary>
    Public Shared Function SyncAccountsKey() As String
        Return NameOf(SyncAccountsKey)
    End Function
    Public Shared Function SyncAccountsValue() As String
        Return NameOf(SyncAccountsValue)
    End Function
    Public Shared Function SyncDevicesKey() As String
        Return NameOf(SyncDevicesKey)
    End Function
    Public Shared Function SyncDevicesValue() As String
        Return NameOf(SyncDevicesValue)
    End Function
    Public Shared Function SyncEaseOfAccessKey() As String
        Return NameOf(SyncEaseOfAccessKey)
    End Function
    Public Shared Function SyncEaseOfAccessValue() As String
        Return NameOf(SyncEaseOfAccessValue)
    End Function
    Public Shared Function SyncNetworkInternetKey() As String
        Return NameOf(SyncNetworkInternetKey)
    End Function
    Public Shared Function SyncNetworkInternetValue() As String
        Return NameOf(SyncNetworkInternetValue)
    End Function
    ''' <summary>
    ''' SyncPolicyValueName and SyncSettingsKey stand outside the Key and Value pairs.
    ''' </summary>
    Public Shared Function SyncPolicyValueName() As String
        Return NameOf(SyncPolicyValueName)
    End Function
    Public Shared Function SyncPrivacyKey() As String
        Return NameOf(SyncPrivacyKey)
    End Function
    Public Shared Function SyncPrivacyValue() As String
        Return NameOf(SyncPrivacyValue)
    End Function
    Public Shared Function SyncSettingsKey() As String
        Return NameOf(SyncSettingsKey)
    End Function
    Public Shared Function SyncSystemKey() As String
        Return NameOf(SyncSystemKey)
    End Function
    Public Shared Function SyncSystemValue() As String
        Return NameOf(SyncSystemValue)
    End Function
    Public Shared Function SyncTimeLanguageKey() As String
        Return NameOf(SyncTimeLanguageKey)
    End Function
    Public Shared Function SyncTimeLanguageValue() As String
        Return NameOf(SyncTimeLanguageValue)
    End Function
    Public Shared Function SyncUpdateSecurityKey() As String
        Return NameOf(SyncUpdateSecurityKey)
    End Function
    Public Shared Function SyncUpdateSecurityValue() As String
        Return NameOf(SyncUpdateSecurityValue)
    End Function
    ''' <summary>
    ''' SysRestoreThisPcCheckBoxOff and On use "SysRestore", not "SystemRestore".
    ''' </summary>
    Public Shared Function SysRestoreThisPcCheckBoxOff() As String
        Return NameOf(SysRestoreThisPcCheckBoxOff)
    End Function
    Public Shared Function SysRestoreThisPcCheckBoxOn() As String
        Return NameOf(SysRestoreThisPcCheckBoxOn)
    End Function
    ''' <summary>
    ''' System repeats the five Accounts-style endings.
    ''' </summary>
    Public Shared Function SystemCaption() As String
        Return NameOf(SystemCaption)
    End Function
    Public Shared Function SystemCommand() As String
        Return NameOf(SystemCommand)
    End Function
    Public Shared Function SystemCommandKey() As String
        Return NameOf(SystemCommandKey)
    End Function
    Public Shared Function SystemItemKey() As String
        Return NameOf(SystemItemKey)
    End Function
    Public Shared Function SystemItemName() As String
        Return NameOf(SystemItemName)
    End Function
    ''' <summary>
    ''' SystemKey returns "SystemKey".
    ''' </summary>
    Public Shared Function SystemKey() As String
        Return NameOf(SystemKey)
    End Function
    ''' <summary>
    ''' SystemRestore repeats the five Calculator-style endings.
    ''' </summary>
    Public Shared Function SystemRestoreComboKey() As String
        Return NameOf(SystemRestoreComboKey)
    End Function
    Public Shared Function SystemRestoreCommand() As String
        Return NameOf(SystemRestoreCommand)
    End Function
    Public Shared Function SystemRestoreKey() As String
        Return NameOf(SystemRestoreKey)
    End Function
    Public Shared Function SystemRestoreText() As String
        Return NameOf(SystemRestoreText)
    End Function
    Public Shared Function SystemRestoreValue() As String
        Return NameOf(SystemRestoreValue)
    End Function
    ''' <summary>
    ''' SystemThisPcCheckBoxOff and On are a ThisPcCheckBox pair.
    ''' </summary>
    Public Shared Function SystemThisPcCheckBoxOff() As String
        Return NameOf(SystemThisPcCheckBoxOff)
    End Function
    Public Shared Function SystemThisPcCheckBoxOn() As String
        Return NameOf(SystemThisPcCheckBoxOn)
    End Function
    ''' <summary>
    ''' T returns "T". Inside this class the plain name T means this function, not the Language.T
    ''' class, so code added here that needs those texts must write Language.T.
    ''' </summary>
    Public Shared Function T() As String
        Return NameOf(T)
    End Function
    ''' <summary>
    ''' TabPreHideDelayKey and TabPreShowDelayKey use "TabPre", while TabPreviewHideValue,
    ''' TabPreviewShowValue and TabPreviewValue use "TabPreview".
    ''' </summary>
    Public Shared Function TabPreHideDelayKey() As String
        Return NameOf(TabPreHideDelayKey)
    End Function
    Public Shared Function TabPreShowDelayKey() As String
        Return NameOf(TabPreShowDelayKey)
    End Function
    Public Shared Function TabPreviewHideValue() As String
        Return NameOf(TabPreviewHideValue)
    End Function
    Public Shared Function TabPreviewShowValue() As String
        Return NameOf(TabPreviewShowValue)
    End Function
    Public Shared Function TabPreviewValue() As String
        Return NameOf(TabPreviewValue)
    End Function
    ''' <summary>
    ''' TabsKey and TabsValue are a Key and Value pair.
    ''' </summary>
    Public Shared Function TabsKey() As String
        Return NameOf(TabsKey)
    End Function
    Public Shared Function TabsValue() As String
        Return NameOf(TabsValue)
    End Function
    ''' <summary>
    ''' TakeOwnershipCommandLine, CommandValue, FlagValue, KeyName and Text share "TakeOwnership".
    ''' </summary>
    Public Shared Function TakeOwnershipCommandLine() As String
        Return NameOf(TakeOwnershipCommandLine)
    End Function
    Public Shared Function TakeOwnershipCommandValue() As String
        Return NameOf(TakeOwnershipCommandValue)
    End Function
    Public Shared Function TakeOwnershipFlagValue() As String
        Return NameOf(TakeOwnershipFlagValue)
    End Function
    Public Shared Function TakeOwnershipKeyName() As String
        Return NameOf(TakeOwnershipKeyName)
    End Function
    Public Shared Function TakeOwnershipText() As String
        Return NameOf(TakeOwnershipText)
    End Function
    ''' <summary>
    ''' TaskbarButtonsOff and On, then TaskbarCheckBoxOff and On, are two pairs.
    ''' </summary>
    Public Shared Function TaskbarButtonsOff() As String
        Return NameOf(TaskbarButtonsOff)
    End Function
    Public Shared Function TaskbarButtonsOn() As String
        Return NameOf(TaskbarButtonsOn)
    End Function
    Public Shared Function TaskbarCheckBoxOff() As String
        Return NameOf(TaskbarCheckBoxOff)
    End Function
    Public Shared Function TaskbarCheckBoxOn() As String
        Return NameOf(TaskbarCheckBoxOn)
    End Function
    ''' <summary>
    ''' TaskManagerCommand, Key and Text use "TaskManager"; TaskmgrComboKey, Key and Value use
    ''' "Taskmgr".
    ''' </summary>
    Public Shared Function TaskManagerCommand() As String
        Return NameOf(TaskManagerCommand)
    End Function
    Public Shared Function TaskManagerKey() As String
        Return NameOf(TaskManagerKey)
    End Function
    Public Shared Function TaskManagerText() As String
        Return NameOf(TaskManagerText)
    End Function
    Public Shared Function TaskmgrComboKey() As String
        Return NameOf(TaskmgrComboKey)
    End Function
    Public Shared Function TaskmgrKey() As String
        Return NameOf(TaskmgrKey)
    End Function
    Public Shared Function TaskmgrValue() As String
        Return NameOf(TaskmgrValue)
    End Function
    ''' <summary>
    ''' TaskOffloadValueName returns "TaskOffloadValueName".
    ''' </summary>
    Public Shared Function TaskOffloadValueName() As String
        Return NameOf(TaskOffloadValueName)
    End Function
    ''' <summary>
    ''' TcpipSubKey returns "TcpipSubKey".
    ''' </summary>
    Public Shared Function TcpipSubKey() As String
        Return NameOf(TcpipSubKey)
    End Function
    ''' <summary>
    ''' TelemetryServiceKey and SecondTelemetryServiceKey differ by "Second"; TelemetryValueName
    ''' shares "Telemetry".
    ''' </summary>
    Public Shared Function TelemetryServiceKey() As String
        Return NameOf(TelemetryServiceKey)
    End Function
    Public Shared Function TelemetryValueName() As String
        Return NameOf(TelemetryValueName)
    End Function
    ''' <summary>
    ''' The Text members from TextAA to TextAZ come in sets of two, ending 00 and 01; each returns
    ''' its own name, e.g. "TextAA01".
    ''' </summary>
    Public Shared Function TextAA00() As String
        Return NameOf(TextAA00)
    End Function
    Public Shared Function TextAA01() As String
        Return NameOf(TextAA01)
    End Function
    Public Shared Function TextAB00() As String
        Return NameOf(TextAB00)
    End Function
    Public Shared Function TextAB01() As String
        Return NameOf(TextAB01)
    End Function
    Public Shared Function TextAC00() As String
        Return NameOf(TextAC00)
    End Function
    Public Shared Function TextAC01() As String
        Return NameOf(TextAC01)
    End Function
    Public Shared Function TextAD00() As String
        Return NameOf(TextAD00)
    End Function
    Public Shared Function TextAD01() As String
        Return NameOf(TextAD01)
    End Function
    Public Shared Function TextAE00() As String
        Return NameOf(TextAE00)
    End Function
    Public Shared Function TextAE01() As String
        Return NameOf(TextAE01)
    End Function
    Public Shared Function TextAF00() As String
        Return NameOf(TextAF00)
    End Function
    Public Shared Function TextAF01() As String
        Return NameOf(TextAF01)
    End Function
    Public Shared Function TextAG00() As String
        Return NameOf(TextAG00)
    End Function
    Public Shared Function TextAG01() As String
        Return NameOf(TextAG01)
    End Function
    Public Shared Function TextAH00() As String
        Return NameOf(TextAH00)
    End Function
    Public Shared Function TextAH01() As String
        Return NameOf(TextAH01)
    End Function
    Public Shared Function TextAI00() As String
        Return NameOf(TextAI00)
    End Function
    Public Shared Function TextAI01() As String
        Return NameOf(TextAI01)
    End Function
    Public Shared Function TextAJ00() As String
        Return NameOf(TextAJ00)
    End Function
    Public Shared Function TextAJ01() As String
        Return NameOf(TextAJ01)
    End Function
    Public Shared Function TextAK00() As String
        Return NameOf(TextAK00)
    End Function
    Public Shared Function TextAK01() As String
        Return NameOf(TextAK01)
    End Function
    Public Shared Function TextAL00() As String
        Return NameOf(TextAL00)
    End Function
    Public Shared Function TextAL01() As String
        Return NameOf(TextAL01)
    End Function
    Public Shared Function TextAM00() As String
        Return NameOf(TextAM00)
    End Function
    Public Shared Function TextAM01() As String
        Return NameOf(TextAM01)
    End Function
    Public Shared Function TextAN00() As String
        Return NameOf(TextAN00)
    End Function
    Public Shared Function TextAN01() As String
        Return NameOf(TextAN01)
    End Function
    Public Shared Function TextAO00() As String
        Return NameOf(TextAO00)
    End Function
    Public Shared Function TextAO01() As String
        Return NameOf(TextAO01)
    End Function
    Public Shared Function TextAP00() As String
        Return NameOf(TextAP00)
    End Function
    Public Shared Function TextAP01() As String
        Return NameOf(TextAP01)
    End Function
    Public Shared Function TextAQ00() As String
        Return NameOf(TextAQ00)
    End Function
    Public Shared Function TextAQ01() As String
        Return NameOf(TextAQ01)
    End Function
    Public Shared Function TextAR00() As String
        Return NameOf(TextAR00)
    End Function
    Public Shared Function TextAR01() As String
        Return NameOf(TextAR01)
    End Function
    Public Shared Function TextAS00() As String
        Return NameOf(TextAS00)
    End Function
    Public Shared Function TextAS01() As String
        Return NameOf(TextAS01)
    End Function
    Public Shared Function TextAT00() As String
        Return NameOf(TextAT00)
    End Function
    Public Shared Function TextAT01() As String
        Return NameOf(TextAT01)
    End Function
    Public Shared Function TextAU00() As String
        Return NameOf(TextAU00)
    End Function
    Public Shared Function TextAU01() As String
        Return NameOf(TextAU01)
    End Function
    Public Shared Function TextAV00() As String
        Return NameOf(TextAV00)
    End Function
    Public Shared Function TextAV01() As String
        Return NameOf(TextAV01)
    End Function
    Public Shared Function TextAW00() As String
        Return NameOf(TextAW00)
    End Function
    Public Shared Function TextAW01() As String
        Return NameOf(TextAW01)
    End Function
    Public Shared Function TextAX00() As String
        Return NameOf(TextAX00)
    End Function
    Public Shared Function TextAX01() As String
        Return NameOf(TextAX01)
    End Function
    Public Shared Function TextAY00() As String
        Return NameOf(TextAY00)
    End Function
    Public Shared Function TextAY01() As String
        Return NameOf(TextAY01)
    End Function
    Public Shared Function TextAZ00() As String
        Return NameOf(TextAZ00)
    End Function
    Public Shared Function TextAZ01() As String
        Return NameOf(TextAZ01)
    End Function
    ''' <summary>
    ''' From TextBA onward the sets have four members, ending 00, 01, 10 and 11; "TextBA10" differs
    ''' from "TextBA01" only in the order of its two digits.
    ''' </summary>
    Public Shared Function TextBA00() As String
        Return NameOf(TextBA00)
    End Function
    Public Shared Function TextBA01() As String
        Return NameOf(TextBA01)
    End Function
    Public Shared Function TextBA10() As String
        Return NameOf(TextBA10)
    End Function
    Public Shared Function TextBA11() As String
        Return NameOf(TextBA11)
    End Function
    Public Shared Function TextBB00() As String
        Return NameOf(TextBB00)
    End Function
    Public Shared Function TextBB01() As String
        Return NameOf(TextBB01)
    End Function
    Public Shared Function TextBB10() As String
        Return NameOf(TextBB10)
    End Function
    Public Shared Function TextBB11() As String
        Return NameOf(TextBB11)
    End Function
    Public Shared Function TextBC00() As String
        Return NameOf(TextBC00)
    End Function
    Public Shared Function TextBC01() As String
        Return NameOf(TextBC01)
    End Function
    Public Shared Function TextBC10() As String
        Return NameOf(TextBC10)
    End Function
    Public Shared Function TextBC11() As String
        Return NameOf(TextBC11)
    End Function
    Public Shared Function TextBD00() As String
        Return NameOf(TextBD00)
    End Function
    Public Shared Function TextBD01() As String
        Return NameOf(TextBD01)
    End Function
    Public Shared Function TextBD10() As String
        Return NameOf(TextBD10)
    End Function
    Public Shared Function TextBD11() As String
        Return NameOf(TextBD11)
    End Function
    Public Shared Function TextBE00() As String
        Return NameOf(TextBE00)
    End Function
    Public Shared Function TextBE01() As String
        Return NameOf(TextBE01)
    End Function
    Public Shared Function TextBE10() As String
        Return NameOf(TextBE10)
    End Function
    Public Shared Function TextBE11() As String
        Return NameOf(TextBE11)
    End Function
    Public Shared Function TextBF00() As String
        Return NameOf(TextBF00)
    End Function
    Public Shared Function TextBF01() As String
        Return NameOf(TextBF01)
    End Function
    Public Shared Function TextBF10() As String
        Return NameOf(TextBF10)
    End Function
    Public Shared Function TextBF11() As String
        Return NameOf(TextBF11)
    End Function
    Public Shared Function TextBG00() As String
        Return NameOf(TextBG00)
    End Function
    Public Shared Function TextBG01() As String
        Return NameOf(TextBG01)
    End Function
    Public Shared Function TextBG10() As String
        Return NameOf(TextBG10)
    End Function
    Public Shared Function TextBG11() As String
        Return NameOf(TextBG11)
    End Function
    Public Shared Function TextBH00() As String
        Return NameOf(TextBH00)
    End Function
    Public Shared Function TextBH01() As String
        Return NameOf(TextBH01)
    End Function
    Public Shared Function TextBH10() As String
        Return NameOf(TextBH10)
    End Function
    Public Shared Function TextBH11() As String
        Return NameOf(TextBH11)
    End Function
    Public Shared Function TextBI00() As String
        Return NameOf(TextBI00)
    End Function
    Public Shared Function TextBI01() As String
        Return NameOf(TextBI01)
    End Function
    Public Shared Function TextBI10() As String
        Return NameOf(TextBI10)
    End Function
    Public Shared Function TextBI11() As String
        Return NameOf(TextBI11)
    End Function
    Public Shared Function TextBJ00() As String
        Return NameOf(TextBJ00)
    End Function
    Public Shared Function TextBJ01() As String
        Return NameOf(TextBJ01)
    End Function
    Public Shared Function TextBJ10() As String
        Return NameOf(TextBJ10)
    End Function
    Public Shared Function TextBJ11() As String
        Return NameOf(TextBJ11)
    End Function
    Public Shared Function TextBK00() As String
        Return NameOf(TextBK00)
    End Function
    Public Shared Function TextBK01() As String
        Return NameOf(TextBK01)
    End Function
    Public Shared Function TextBK10() As String
        Return NameOf(TextBK10)
    End Function
    Public Shared Function TextBK11() As String
        Return NameOf(TextBK11)
    End Function
    Public Shared Function TextBL00() As String
        Return NameOf(TextBL00)
    End Function
    Public Shared Function TextBL01() As String
        Return NameOf(TextBL01)
    End Function
    Public Shared Function TextBL10() As String
        Return NameOf(TextBL10)
    End Function
    Public Shared Function TextBL11() As String
        Return NameOf(TextBL11)
    End Function
    Public Shared Function TextBM00() As String
        Return NameOf(TextBM00)
    End Function
    Public Shared Function TextBM01() As String
        Return NameOf(TextBM01)
    End Function
    Public Shared Function TextBM10() As String
        Return NameOf(TextBM10)
    End Function
    Public Shared Function TextBM11() As String
        Return NameOf(TextBM11)
    End Function
    Public Shared Function TextBN00() As String
        Return NameOf(TextBN00)
    End Function
    Public Shared Function TextBN01() As String
        Return NameOf(TextBN01)
    End Function
    Public Shared Function TextBN10() As String
        Return NameOf(TextBN10)
    End Function
    Public Shared Function TextBN11() As String
        Return NameOf(TextBN11)
    End Function
    Public Shared Function TextBO00() As String
        Return NameOf(TextBO00)
    End Function
    Public Shared Function TextBO01() As String
        Return NameOf(TextBO01)
    End Function
    Public Shared Function TextBO10() As String
        Return NameOf(TextBO10)
    End Function
    Public Shared Function TextBO11() As String
        Return NameOf(TextBO11)
    End Function
    Public Shared Function TextBP00() As String
        Return NameOf(TextBP00)
    End Function
    Public Shared Function TextBP01() As String
        Return NameOf(TextBP01)
    End Function
    Public Shared Function TextBP10() As String
        Return NameOf(TextBP10)
    End Function
    Public Shared Function TextBP11() As String
        Return NameOf(TextBP11)
    End Function
    Public Shared Function TextBQ00() As String
        Return NameOf(TextBQ00)
    End Function
    Public Shared Function TextBQ01() As String
        Return NameOf(TextBQ01)
    End Function
    Public Shared Function TextBQ10() As String
        Return NameOf(TextBQ10)
    End Function
    Public Shared Function TextBQ11() As String
        Return NameOf(TextBQ11)
    End Function
    Public Shared Function TextBR00() As String
        Return NameOf(TextBR00)
    End Function
    Public Shared Function TextBR01() As String
        Return NameOf(TextBR01)
    End Function
    Public Shared Function TextBR10() As String
        Return NameOf(TextBR10)
    End Function
    Public Shared Function TextBR11() As String
        Return NameOf(TextBR11)
    End Function
    Public Shared Function TextBS00() As String
        Return NameOf(TextBS00)
    End Function
    Public Shared Function TextBS01() As String
        Return NameOf(TextBS01)
    End Function
    Public Shared Function TextBS10() As String
        Return NameOf(TextBS10)
    End Function
    Public Shared Function TextBS11() As String
        Return NameOf(TextBS11)
    End Function
    Public Shared Function TextBT00() As String
        Return NameOf(TextBT00)
    End Function
    Public Shared Function TextBT01() As String
        Return NameOf(TextBT01)
    End Function
    Public Shared Function TextBT10() As String
        Return NameOf(TextBT10)
    End Function
    Public Shared Function TextBT11() As String
        Return NameOf(TextBT11)
    End Function
    Public Shared Function TextBU00() As String
        Return NameOf(TextBU00)
    End Function
    Public Shared Function TextBU01() As String
        Return NameOf(TextBU01)
    End Function
    Public Shared Function TextBU10() As String
        Return NameOf(TextBU10)
    End Function
    Public Shared Function TextBU11() As String
        Return NameOf(TextBU11)
    End Function
    Public Shared Function TextBV00() As String
        Return NameOf(TextBV00)
    End Function
    Public Shared Function TextBV01() As String
        Return NameOf(TextBV01)
    End Function
    Public Shared Function TextBV10() As String
        Return NameOf(TextBV10)
    End Function
    Public Shared Function TextBV11() As String
        Return NameOf(TextBV11)
    End Function
    Public Shared Function TextBW00() As String
        Return NameOf(TextBW00)
    End Function
    Public Shared Function TextBW01() As String
        Return NameOf(TextBW01)
    End Function
    Public Shared Function TextBW10() As String
        Return NameOf(TextBW10)
    End Function
    Public Shared Function TextBW11() As String
        Return NameOf(TextBW11)
    End Function
    Public Shared Function TextBX00() As String
        Return NameOf(TextBX00)
    End Function
    Public Shared Function TextBX01() As String
        Return NameOf(TextBX01)
    End Function
    Public Shared Function TextBX10() As String
        Return NameOf(TextBX10)
    End Function
    Public Shared Function TextBX11() As String
        Return NameOf(TextBX11)
    End Function
    Public Shared Function TextBY00() As String
        Return NameOf(TextBY00)
    End Function
    Public Shared Function TextBY01() As String
        Return NameOf(TextBY01)
    End Function
    Public Shared Function TextBY10() As String
        Return NameOf(TextBY10)
    End Function
    Public Shared Function TextBY11() As String
        Return NameOf(TextBY11)
    End Function
    Public Shared Function TextBZ00() As String
        Return NameOf(TextBZ00)
    End Function
    Public Shared Function TextBZ01() As String
        Return NameOf(TextBZ01)
    End Function
    Public Shared Function TextBZ10() As String
        Return NameOf(TextBZ10)
    End Function
    Public Shared Function TextBZ11() As String
        Return NameOf(TextBZ11)
    End Function
    ''' <summary>
    ''' The TextCA to TextCZ sets keep the four endings 00, 01, 10 and 11.
    ''' </summary>
    Public Shared Function TextCA00() As String
        Return NameOf(TextCA00)
    End Function
    Public Shared Function TextCA01() As String
        Return NameOf(TextCA01)
    End Function
    Public Shared Function TextCA10() As String
        Return NameOf(TextCA10)
    End Function
    Public Shared Function TextCA11() As String
        Return NameOf(TextCA11)
    End Function
    Public Shared Function TextCB00() As String
        Return NameOf(TextCB00)
    End Function
    Public Shared Function TextCB01() As String
        Return NameOf(TextCB01)
    End Function
    Public Shared Function TextCB10() As String
        Return NameOf(TextCB10)
    End Function
    Public Shared Function TextCB11() As String
        Return NameOf(TextCB11)
    End Function
    Public Shared Function TextCC00() As String
        Return NameOf(TextCC00)
    End Function
    Public Shared Function TextCC01() As String
        Return NameOf(TextCC01)
    End Function
    Public Shared Function TextCC10() As String
        Return NameOf(TextCC10)
    End Function
    Public Shared Function TextCC11() As String
        Return NameOf(TextCC11)
    End Function
    Public Shared Function TextCD00() As String
        Return NameOf(TextCD00)
    End Function
    Public Shared Function TextCD01() As String
        Return NameOf(TextCD01)
    End Function
    Public Shared Function TextCD10() As String
        Return NameOf(TextCD10)
    End Function
    Public Shared Function TextCD11() As String
        Return NameOf(TextCD11)
    End Function
    Public Shared Function TextCE00() As String
        Return NameOf(TextCE00)
    End Function
    Public Shared Function TextCE01() As String
        Return NameOf(TextCE01)
    End Function
    Public Shared Function TextCE10() As String
        Return NameOf(TextCE10)
    End Function
    Public Shared Function TextCE11() As String
        Return NameOf(TextCE11)
    End Function
    Public Shared Function TextCF00() As String
        Return NameOf(TextCF00)
    End Function
    Public Shared Function TextCF01() As String
        Return NameOf(TextCF01)
    End Function
    Public Shared Function TextCF10() As String
        Return NameOf(TextCF10)
    End Function
    Public Shared Function TextCF11() As String
        Return NameOf(TextCF11)
    End Function
    Public Shared Function TextCG00() As String
        Return NameOf(TextCG00)
    End Function
    Public Shared Function TextCG01() As String
        Return NameOf(TextCG01)
    End Function
    Public Shared Function TextCG10() As String
        Return NameOf(TextCG10)
    End Function
    Public Shared Function TextCG11() As String
        Return NameOf(TextCG11)
    End Function
    Public Shared Function TextCH00() As String
        Return NameOf(TextCH00)
    End Function
    Public Shared Function TextCH01() As String
        Return NameOf(TextCH01)
    End Function
    Public Shared Function TextCH10() As String
        Return NameOf(TextCH10)
    End Function
    Public Shared Function TextCH11() As String
        Return NameOf(TextCH11)
    End Function
    Public Shared Function TextCI00() As String
        Return NameOf(TextCI00)
    End Function
    Public Shared Function TextCI01() As String
        Return NameOf(TextCI01)
    End Function
    Public Shared Function TextCI10() As String
        Return NameOf(TextCI10)
    End Function
    Public Shared Function TextCI11() As String
        Return NameOf(TextCI11)
    End Function
    Public Shared Function TextCJ00() As String
        Return NameOf(TextCJ00)
    End Function
    Public Shared Function TextCJ01() As String
        Return NameOf(TextCJ01)
    End Function
    Public Shared Function TextCJ10() As String
        Return NameOf(TextCJ10)
    End Function
    Public Shared Function TextCJ11() As String
        Return NameOf(TextCJ11)
    End Function
    Public Shared Function TextCK00() As String
        Return NameOf(TextCK00)
    End Function
    Public Shared Function TextCK01() As String
        Return NameOf(TextCK01)
    End Function
    Public Shared Function TextCK10() As String
        Return NameOf(TextCK10)
    End Function
    Public Shared Function TextCK11() As String
        Return NameOf(TextCK11)
    End Function
    Public Shared Function TextCL00() As String
        Return NameOf(TextCL00)
    End Function
    Public Shared Function TextCL01() As String
        Return NameOf(TextCL01)
    End Function
    Public Shared Function TextCL10() As String
        Return NameOf(TextCL10)
    End Function
    Public Shared Function TextCL11() As String
        Return NameOf(TextCL11)
    End Function
    Public Shared Function TextCM00() As String
        Return NameOf(TextCM00)
    End Function
    Public Shared Function TextCM01() As String
        Return NameOf(TextCM01)
    End Function
    Public Shared Function TextCM10() As String
        Return NameOf(TextCM10)
    End Function
    Public Shared Function TextCM11() As String
        Return NameOf(TextCM11)
    End Function
    Public Shared Function TextCN00() As String
        Return NameOf(TextCN00)
    End Function
    Public Shared Function TextCN01() As String
        Return NameOf(TextCN01)
    End Function
    Public Shared Function TextCN10() As String
        Return NameOf(TextCN10)
    End Function
    Public Shared Function TextCN11() As String
        Return NameOf(TextCN11)
    End Function
    Public Shared Function TextCO00() As String
        Return NameOf(TextCO00)
    End Function
    Public Shared Function TextCO01() As String
        Return NameOf(TextCO01)
    End Function
    Public Shared Function TextCO10() As String
        Return NameOf(TextCO10)
    End Function
    Public Shared Function TextCO11() As String
        Return NameOf(TextCO11)
    End Function
    Public Shared Function TextCP00() As String
        Return NameOf(TextCP00)
    End Function
    Public Shared Function TextCP01() As String
        Return NameOf(TextCP01)
    End Function
    Public Shared Function TextCP10() As String
        Return NameOf(TextCP10)
    End Function
    Public Shared Function TextCP11() As String
        Return NameOf(TextCP11)
    End Function
    Public Shared Function TextCQ00() As String
        Return NameOf(TextCQ00)
    End Function
    Public Shared Function TextCQ01() As String
        Return NameOf(TextCQ01)
    End Function
    Public Shared Function TextCQ10() As String
        Return NameOf(TextCQ10)
    End Function
    Public Shared Function TextCQ11() As String
        Return NameOf(TextCQ11)
    End Function
    Public Shared Function TextCR00() As String
        Return NameOf(TextCR00)
    End Function
    Public Shared Function TextCR01() As String
        Return NameOf(TextCR01)
    End Function
    Public Shared Function TextCR10() As String
        Return NameOf(TextCR10)
    End Function
    Public Shared Function TextCR11() As String
        Return NameOf(TextCR11)
    End Function
    Public Shared Function TextCS00() As String
        Return NameOf(TextCS00)
    End Function
    Public Shared Function TextCS01() As String
        Return NameOf(TextCS01)
    End Function
    Public Shared Function TextCS10() As String
        Return NameOf(TextCS10)
    End Function
    Public Shared Function TextCS11() As String
        Return NameOf(TextCS11)
    End Function
    Public Shared Function TextCT00() As String
        Return NameOf(TextCT00)
    End Function
    Public Shared Function TextCT01() As String
        Return NameOf(TextCT01)
    End Function
    Public Shared Function TextCT10() As String
        Return NameOf(TextCT10)
    End Function
    Public Shared Function TextCT11() As String
        Return NameOf(TextCT11)
    End Function
    Public Shared Function TextCU00() As String
        Return NameOf(TextCU00)
    End Function
    Public Shared Function TextCU01() As String
        Return NameOf(TextCU01)
    End Function
    Public Shared Function TextCU10() As String
        Return NameOf(TextCU10)
    End Function
    Public Shared Function TextCU11() As String
        Return NameOf(TextCU11)
    End Function
    Public Shared Function TextCV00() As String
        Return NameOf(TextCV00)
    End Function
    Public Shared Function TextCV01() As String
        Return NameOf(TextCV01)
    End Function
    Public Shared Function TextCV10() As String
        Return NameOf(TextCV10)
    End Function
    Public Shared Function TextCV11() As String
        Return NameOf(TextCV11)
    End Function
    Public Shared Function TextCW00() As String
        Return NameOf(TextCW00)
    End Function
    Public Shared Function TextCW01() As String
        Return NameOf(TextCW01)
    End Function
    Public Shared Function TextCW10() As String
        Return NameOf(TextCW10)
    End Function
    Public Shared Function TextCW11() As String
        Return NameOf(TextCW11)
    End Function
    Public Shared Function TextCX00() As String
        Return NameOf(TextCX00)
    End Function
    Public Shared Function TextCX01() As String
        Return NameOf(TextCX01)
    End Function
    Public Shared Function TextCX10() As String
        Return NameOf(TextCX10)
    End Function
    Public Shared Function TextCX11() As String
        Return NameOf(TextCX11)
    End Function
    Public Shared Function TextCY00() As String
        Return NameOf(TextCY00)
    End Function
    Public Shared Function TextCY01() As String
        Return NameOf(TextCY01)
    End Function
    Public Shared Function TextCY10() As String
        Return NameOf(TextCY10)
    End Function
    Public Shared Function TextCY11() As String
        Return NameOf(TextCY11)
    End Function
    Public Shared Function TextCZ00() As String
        Return NameOf(TextCZ00)
    End Function
    Public Shared Function TextCZ01() As String
        Return NameOf(TextCZ01)
    End Function
    Public Shared Function TextCZ10() As String
        Return NameOf(TextCZ10)
    End Function
    Public Shared Function TextCZ11() As String
        Return NameOf(TextCZ11)
    End Function
    ''' <summary>
    ''' TextD0 and TextD1 have one letter and one digit after "Text".
    ''' </summary>
    Public Shared Function TextD0() As String
        Return NameOf(TextD0)
    End Function
    Public Shared Function TextD1() As String
        Return NameOf(TextD1)
    End Function
    ''' <summary>
    ''' The TextDA to TextDZ sets use four endings.
    ''' </summary>
    Public Shared Function TextDA00() As String
        Return NameOf(TextDA00)
    End Function
    Public Shared Function TextDA01() As String
        Return NameOf(TextDA01)
    End Function
    Public Shared Function TextDA10() As String
        Return NameOf(TextDA10)
    End Function
    Public Shared Function TextDA11() As String
        Return NameOf(TextDA11)
    End Function
    Public Shared Function TextDB00() As String
        Return NameOf(TextDB00)
    End Function
    Public Shared Function TextDB01() As String
        Return NameOf(TextDB01)
    End Function
    Public Shared Function TextDB10() As String
        Return NameOf(TextDB10)
    End Function
    Public Shared Function TextDB11() As String
        Return NameOf(TextDB11)
    End Function
    Public Shared Function TextDC00() As String
        Return NameOf(TextDC00)
    End Function
    Public Shared Function TextDC01() As String
        Return NameOf(TextDC01)
    End Function
    Public Shared Function TextDC10() As String
        Return NameOf(TextDC10)
    End Function
    Public Shared Function TextDC11() As String
        Return NameOf(TextDC11)
    End Function
    Public Shared Function TextDD00() As String
        Return NameOf(TextDD00)
    End Function
    Public Shared Function TextDD01() As String
        Return NameOf(TextDD01)
    End Function
    Public Shared Function TextDD10() As String
        Return NameOf(TextDD10)
    End Function
    Public Shared Function TextDD11() As String
        Return NameOf(TextDD11)
    End Function
    Public Shared Function TextDE00() As String
        Return NameOf(TextDE00)
    End Function
    Public Shared Function TextDE01() As String
        Return NameOf(TextDE01)
    End Function
    Public Shared Function TextDE10() As String
        Return NameOf(TextDE10)
    End Function
    Public Shared Function TextDE11() As String
        Return NameOf(TextDE11)
    End Function
    Public Shared Function TextDF00() As String
        Return NameOf(TextDF00)
    End Function
    Public Shared Function TextDF01() As String
        Return NameOf(TextDF01)
    End Function
    Public Shared Function TextDF10() As String
        Return NameOf(TextDF10)
    End Function
    Public Shared Function TextDF11() As String
        Return NameOf(TextDF11)
    End Function
    Public Shared Function TextDG00() As String
        Return NameOf(TextDG00)
    End Function
    Public Shared Function TextDG01() As String
        Return NameOf(TextDG01)
    End Function
    Public Shared Function TextDG10() As String
        Return NameOf(TextDG10)
    End Function
    Public Shared Function TextDG11() As String
        Return NameOf(TextDG11)
    End Function
    ''' <summary>
    ''' The DH set has three members, ending 00, 01 and 11.
    ''' </summary>
    Public Shared Function TextDH00() As String
        Return NameOf(TextDH00)
    End Function
    Public Shared Function TextDH01() As String
        Return NameOf(TextDH01)
    End Function
    Public Shared Function TextDH11() As String
        Return NameOf(TextDH11)
    End Function
    Public Shared Function TextDI00() As String
        Return NameOf(TextDI00)
    End Function
    Public Shared Function TextDI01() As String
        Return NameOf(TextDI01)
    End Function
    Public Shared Function TextDI10() As String
        Return NameOf(TextDI10)
    End Function
    Public Shared Function TextDI11() As String
        Return NameOf(TextDI11)
    End Function
    Public Shared Function TextDJ00() As String
        Return NameOf(TextDJ00)
    End Function
    Public Shared Function TextDJ01() As String
        Return NameOf(TextDJ01)
    End Function
    Public Shared Function TextDJ10() As String
        Return NameOf(TextDJ10)
    End Function
    Public Shared Function TextDJ11() As String
        Return NameOf(TextDJ11)
    End Function
    Public Shared Function TextDK00() As String
        Return NameOf(TextDK00)
    End Function
    Public Shared Function TextDK01() As String
        Return NameOf(TextDK01)
    End Function
    Public Shared Function TextDK10() As String
        Return NameOf(TextDK10)
    End Function
    Public Shared Function TextDK11() As String
        Return NameOf(TextDK11)
    End Function
    Public Shared Function TextDL00() As String
        Return NameOf(TextDL00)
    End Function
    Public Shared Function TextDL01() As String
        Return NameOf(TextDL01)
    End Function
    Public Shared Function TextDL10() As String
        Return NameOf(TextDL10)
    End Function
    Public Shared Function TextDL11() As String
        Return NameOf(TextDL11)
    End Function
    Public Shared Function TextDM00() As String
        Return NameOf(TextDM00)
    End Function
    Public Shared Function TextDM01() As String
        Return NameOf(TextDM01)
    End Function
    Public Shared Function TextDM10() As String
        Return NameOf(TextDM10)
    End Function
    Public Shared Function TextDM11() As String
        Return NameOf(TextDM11)
    End Function
    Public Shared Function TextDN00() As String
        Return NameOf(TextDN00)
    End Function
    Public Shared Function TextDN01() As String
        Return NameOf(TextDN01)
    End Function
    Public Shared Function TextDN10() As String
        Return NameOf(TextDN10)
    End Function
    Public Shared Function TextDN11() As String
        Return NameOf(TextDN11)
    End Function
    Public Shared Function TextDO00() As String
        Return NameOf(TextDO00)
    End Function
    Public Shared Function TextDO01() As String
        Return NameOf(TextDO01)
    End Function
    Public Shared Function TextDO10() As String
        Return NameOf(TextDO10)
    End Function
    Public Shared Function TextDO11() As String
        Return NameOf(TextDO11)
    End Function
    Public Shared Function TextDP00() As String
        Return NameOf(TextDP00)
    End Function
    Public Shared Function TextDP01() As String
        Return NameOf(TextDP01)
    End Function
    Public Shared Function TextDP10() As String
        Return NameOf(TextDP10)
    End Function
    Public Shared Function TextDP11() As String
        Return NameOf(TextDP11)
    End Function
    Public Shared Function TextDQ00() As String
        Return NameOf(TextDQ00)
    End Function
    Public Shared Function TextDQ01() As String
        Return NameOf(TextDQ01)
    End Function
    Public Shared Function TextDQ10() As String
        Return NameOf(TextDQ10)
    End Function
    Public Shared Function TextDQ11() As String
        Return NameOf(TextDQ11)
    End Function
    Public Shared Function TextDR00() As String
        Return NameOf(TextDR00)
    End Function
    Public Shared Function TextDR01() As String
        Return NameOf(TextDR01)
    End Function
    Public Shared Function TextDR10() As String
        Return NameOf(TextDR10)
    End Function
    Public Shared Function TextDR11() As String
        Return NameOf(TextDR11)
    End Function
    Public Shared Function TextDS00() As String
        Return NameOf(TextDS00)
    End Function
    Public Shared Function TextDS01() As String
        Return NameOf(TextDS01)
    End Function
    Public Shared Function TextDS10() As String
        Return NameOf(TextDS10)
    End Function
    Public Shared Function TextDS11() As String
        Return NameOf(TextDS11)
    End Function
    Public Shared Function TextDT00() As String
        Return NameOf(TextDT00)
    End Function
    Public Shared Function TextDT01() As String
        Return NameOf(TextDT01)
    End Function
    Public Shared Function TextDT10() As String
        Return NameOf(TextDT10)
    End Function
    Public Shared Function TextDT11() As String
        Return NameOf(TextDT11)
    End Function
    Public Shared Function TextDU00() As String
        Return NameOf(TextDU00)
    End Function
    Public Shared Function TextDU01() As String
        Return NameOf(TextDU01)
    End Function
    Public Shared Function TextDU10() As String
        Return NameOf(TextDU10)
    End Function
    Public Shared Function TextDU11() As String
        Return NameOf(TextDU11)
    End Function
    Public Shared Function TextDV00() As String
        Return NameOf(TextDV00)
    End Function
    Public Shared Function TextDV01() As String
        Return NameOf(TextDV01)
    End Function
    Public Shared Function TextDV10() As String
        Return NameOf(TextDV10)
    End Function
    Public Shared Function TextDV11() As String
        Return NameOf(TextDV11)
    End Function
    Public Shared Function TextDW00() As String
        Return NameOf(TextDW00)
    End Function
    Public Shared Function TextDW01() As String
        Return NameOf(TextDW01)
    End Function
    Public Shared Function TextDW10() As String
        Return NameOf(TextDW10)
    End Function
    Public Shared Function TextDW11() As String
        Return NameOf(TextDW11)
    End Function
    Public Shared Function TextDX00() As String
        Return NameOf(TextDX00)
    End Function
    Public Shared Function TextDX01() As String
        Return NameOf(TextDX01)
    End Function
    Public Shared Function TextDX10() As String
        Return NameOf(TextDX10)
    End Function
    Public Shared Function TextDX11() As String
        Return NameOf(TextDX11)
    End Function
    Public Shared Function TextDY00() As String
        Return NameOf(TextDY00)
    End Function
    Public Shared Function TextDY01() As String
        Return NameOf(TextDY01)
    End Function
    Public Shared Function TextDY10() As String
        Return NameOf(TextDY10)
    End Function
    Public Shared Function TextDY11() As String
        Return NameOf(TextDY11)
    End Function
    Public Shared Function TextDZ00() As String
        Return NameOf(TextDZ00)
    End Function
    Public Shared Function TextDZ01() As String
        Return NameOf(TextDZ01)
    End Function
    Public Shared Function TextDZ10() As String
        Return NameOf(TextDZ10)
    End Function
    Public Shared Function TextDZ11() As String
        Return NameOf(TextDZ11)
    End Function
    ''' <summary>
    ''' The TextEA to TextET sets hold only the endings 10 and 11, e.g. "TextEA10".
    ''' </summary>
    Public Shared Function TextEA10() As String
        Return NameOf(TextEA10)
    End Function
    Public Shared Function TextEA11() As String
        Return NameOf(TextEA11)
    End Function
    Public Shared Function TextEB10() As String
        Return NameOf(TextEB10)
    End Function
    Public Shared Function TextEB11() As String
        Return NameOf(TextEB11)
    End Function
    Public Shared Function TextEC10() As String
        Return NameOf(TextEC10)
    End Function
    Public Shared Function TextEC11() As String
        Return NameOf(TextEC11)
    End Function
    Public Shared Function TextED10() As String
        Return NameOf(TextED10)
    End Function
    Public Shared Function TextED11() As String
        Return NameOf(TextED11)
    End Function
    Public Shared Function TextEE10() As String
        Return NameOf(TextEE10)
    End Function
    Public Shared Function TextEE11() As String
        Return NameOf(TextEE11)
    End Function
    Public Shared Function TextEF10() As String
        Return NameOf(TextEF10)
    End Function
    Public Shared Function TextEF11() As String
        Return NameOf(TextEF11)
    End Function
    Public Shared Function TextEG10() As String
        Return NameOf(TextEG10)
    End Function
    Public Shared Function TextEG11() As String
        Return NameOf(TextEG11)
    End Function
    Public Shared Function TextEH10() As String
        Return NameOf(TextEH10)
    End Function
    Public Shared Function TextEH11() As String
        Return NameOf(TextEH11)
    End Function
    Public Shared Function TextEI10() As String
        Return NameOf(TextEI10)
    End Function
    Public Shared Function TextEI11() As String
        Return NameOf(TextEI11)
    End Function
    Public Shared Function TextEJ10() As String
        Return NameOf(TextEJ10)
    End Function
    Public Shared Function TextEJ11() As String
        Return NameOf(TextEJ11)
    End Function
    Public Shared Function TextEK10() As String
        Return NameOf(TextEK10)
    End Function
    Public Shared Function TextEK11() As String
        Return NameOf(TextEK11)
    End Function
    Public Shared Function TextEL10() As String
        Return NameOf(TextEL10)
    End Function
    Public Shared Function TextEL11() As String
        Return NameOf(TextEL11)
    End Function
    Public Shared Function TextEM10() As String
        Return NameOf(TextEM10)
    End Function
    Public Shared Function TextEM11() As String
        Return NameOf(TextEM11)
    End Function
    Public Shared Function TextEN10() As String
        Return NameOf(TextEN10)
    End Function
    Public Shared Function TextEN11() As String
        Return NameOf(TextEN11)
    End Function
    Public Shared Function TextEO10() As String
        Return NameOf(TextEO10)
    End Function
    Public Shared Function TextEO11() As String
        Return NameOf(TextEO11)
    End Function
    Public Shared Function TextEP10() As String
        Return NameOf(TextEP10)
    End Function
    Public Shared Function TextEP11() As String
        Return NameOf(TextEP11)
    End Function
    Public Shared Function TextEQ10() As String
        Return NameOf(TextEQ10)
    End Function
    Public Shared Function TextEQ11() As String
        Return NameOf(TextEQ11)
    End Function
    Public Shared Function TextER10() As String
        Return NameOf(TextER10)
    End Function
    Public Shared Function TextER11() As String
        Return NameOf(TextER11)
    End Function
    Public Shared Function TextES10() As String
        Return NameOf(TextES10)
    End Function
    Public Shared Function TextES11() As String
        Return NameOf(TextES11)
    End Function
    Public Shared Function TextET10() As String
        Return NameOf(TextET10)
    End Function
    Public Shared Function TextET11() As String
        Return NameOf(TextET11)
    End Function
    ''' <summary>
    ''' TextG0 has one letter and one digit after "Text".
    ''' </summary>
    Public Shared Function TextG0() As String
        Return NameOf(TextG0)
    End Function
    ''' <summary>
    ''' TextJ0 to TextZ1 run through 17 letters, each with the digits 0 and 1.
    ''' </summary>
    Public Shared Function TextJ0() As String
        Return NameOf(TextJ0)
    End Function
    Public Shared Function TextJ1() As String
        Return NameOf(TextJ1)
    End Function
    Public Shared Function TextK0() As String
        Return NameOf(TextK0)
    End Function
    Public Shared Function TextK1() As String
        Return NameOf(TextK1)
    End Function
    Public Shared Function TextL0() As String
        Return NameOf(TextL0)
    End Function
    Public Shared Function TextL1() As String
        Return NameOf(TextL1)
    End Function
    Public Shared Function TextM0() As String
        Return NameOf(TextM0)
    End Function
    Public Shared Function TextM1() As String
        Return NameOf(TextM1)
    End Function
    Public Shared Function TextN0() As String
        Return NameOf(TextN0)
    End Function
    Public Shared Function TextN1() As String
        Return NameOf(TextN1)
    End Function
    Public Shared Function TextO0() As String
        Return NameOf(TextO0)
    End Function
    Public Shared Function TextO1() As String
        Return NameOf(TextO1)
    End Function
    Public Shared Function TextP0() As String
        Return NameOf(TextP0)
    End Function
    Public Shared Function TextP1() As String
        Return NameOf(TextP1)
    End Function
    Public Shared Function TextQ0() As String
        Return NameOf(TextQ0)
    End Function
    Public Shared Function TextQ1() As String
        Return NameOf(TextQ1)
    End Function
    Public Shared Function TextR0() As String
        Return NameOf(TextR0)
    End Function
    Public Shared Function TextR1() As String
        Return NameOf(TextR1)
    End Function
    Public Shared Function TextS0() As String
        Return NameOf(TextS0)
    End Function
    Public Shared Function TextS1() As String
        Return NameOf(TextS1)
    End Function
    Public Shared Function TextT0() As String
        Return NameOf(TextT0)
    End Function
    Public Shared Function TextT1() As String
        Return NameOf(TextT1)
    End Function
    Public Shared Function TextU0() As String
        Return NameOf(TextU0)
    End Function
    Public Shared Function TextU1() As String
        Return NameOf(TextU1)
    End Function
    Public Shared Function TextV0() As String
        Return NameOf(TextV0)
    End Function
    Public Shared Function TextV1() As String
        Return NameOf(TextV1)
    End Function
    ''' <summary>
    ''' TextValueName sits among the Text series by alphabet but has no letter-and-digit ending; its
    ''' result is "TextValueName".
    ''' </summary>
    Public Shared Function TextValueName() As String
        Return NameOf(TextValueName)
    End Function
    Public Shared Function TextW0() As String
        Return NameOf(TextW0)
    End Function
    Public Shared Function TextW1() As String
        Return NameOf(TextW1)
    End Function
    Public Shared Function TextX0() As String
        Return NameOf(TextX0)
    End Function
    Public Shared Function TextX1() As String
        Return NameOf(TextX1)
    End Function
    Public Shared Function TextY0() As String
        Return NameOf(TextY0)
    End Function
    Public Shared Function TextY1() As String
        Return NameOf(TextY1)
    End Function
    Public Shared Function TextZ0() As String
        Return NameOf(TextZ0)
    End Function
    Public Shared Function TextZ1() As String
        Return NameOf(TextZ1)
    End Function
    ''' <summary>
    ''' ThemeKey, ThemeSubKey and ThemeValue share "Theme".
    ''' </summary>
    Public Shared Function ThemeKey() As String
        Return NameOf(ThemeKey)
    End Function
    Public Shared Function ThemeSubKey() As String
        Return NameOf(ThemeSubKey)
    End Function
    Public Shared Function ThemeValue() As String
        Return NameOf(ThemeValue)
    End Function
    ''' <summary>
    ''' ThirdBarKey, ThirdComboBoxKey, ThirdRootPath and ThirdSubKey share "Third".
    ''' </summary>
    Public Shared Function ThirdBarKey() As String
        Return NameOf(ThirdBarKey)
    End Function
    Public Shared Function ThirdComboBoxKey() As String
        Return NameOf(ThirdComboBoxKey)
    End Function
    Public Shared Function ThirdRootPath() As String
        Return NameOf(ThirdRootPath)
    End Function
    Public Shared Function ThirdSubKey() As String
        Return NameOf(ThirdSubKey)
    End Function
    ''' <summary>
    ''' TileLockValue shares "TileLock" with the EnableTileLock pair.
    ''' </summary>
    Public Shared Function TileLockValue() As String
        Return NameOf(TileLockValue)
    End Function
    ''' <summary>
    ''' TimeLanguage repeats the five Accounts-style endings.
    ''' </summary>
    Public Shared Function TimeLanguageCaption() As String
        Return NameOf(TimeLanguageCaption)
    End Function
    Public Shared Function TimeLanguageCommand() As String
        Return NameOf(TimeLanguageCommand)
    End Function
    Public Shared Function TimeLanguageCommandKey() As String
        Return NameOf(TimeLanguageCommandKey)
    End Function
    Public Shared Function TimeLanguageItemKey() As String
        Return NameOf(TimeLanguageItemKey)
    End Function
    Public Shared Function TimeLanguageItemName() As String
        Return NameOf(TimeLanguageItemName)
    End Function
    ''' <summary>
    ''' ToastKey and ToastValue are a Key and Value pair.
    ''' </summary>
    Public Shared Function ToastKey() As String
        Return NameOf(ToastKey)
    End Function
    Public Shared Function ToastValue() As String
        Return NameOf(ToastValue)
    End Function
    ''' <summary>
    ''' TopMarginBarKey lacks "Track", unlike the other three margin keys.
    ''' </summary>
    Public Shared Function TopMarginBarKey() As String
        Return NameOf(TopMarginBarKey)
    End Function
    ''' <summary>
    ''' TransparencyValue; UseIncreasedTaskbarTransparencyOff and On share "Transparency".
    ''' </summary>
    Public Shared Function TransparencyValue() As String
        Return NameOf(TransparencyValue)
    End Function
    ''' <summary>
    ''' Travel repeats the five Finance-style endings.
    ''' </summary>
    Public Shared Function TravelCheckBoxOff() As String
        Return NameOf(TravelCheckBoxOff)
    End Function
    Public Shared Function TravelCheckBoxOn() As String
        Return NameOf(TravelCheckBoxOn)
    End Function
    Public Shared Function TravelComboBoxKey() As String
        Return NameOf(TravelComboBoxKey)
    End Function
    Public Shared Function TravelComboKey() As String
        Return NameOf(TravelComboKey)
    End Function
    Public Shared Function TravelKey() As String
        Return NameOf(TravelKey)
    End Function
    ''' <summary>
    ''' TroubleshootingThisPcCheckBoxOff and On are a ThisPcCheckBox pair.
    ''' </summary>
    Public Shared Function TroubleshootingThisPcCheckBoxOff() As String
        Return NameOf(TroubleshootingThisPcCheckBoxOff)
    End Function
    Public Shared Function TroubleshootingThisPcCheckBoxOn() As String
        Return NameOf(TroubleshootingThisPcCheckBoxOn)
    End Function
    ''' <summary>
    ''' TurnOffAutomaticTerminationKey and Value are a Key and Value pair.
    ''' </summary>
    Public Shared Function TurnOffAutomaticTerminationKey() As String
        Return NameOf(TurnOffAutomaticTerminationKey)
    End Function
    Public Shared Function TurnOffAutomaticTerminationValue() As String
        Return NameOf(TurnOffAutomaticTerminationValue)
    End Function
    ''' <summary>
    ''' TurnOffSearchIndexerOff and On contain "Off" twice, once in the stem and once as the switch
    ''' word.
    ''' </summary>
    Public Shared Function TurnOffSearchIndexerOff() As String
        Return NameOf(TurnOffSearchIndexerOff)
    End Function
    Public Shared Function TurnOffSearchIndexerOn() As String
        Return NameOf(TurnOffSearchIndexerOn)
    End Function
    ''' <summary>
    ''' TurnOffUserSwitchingKey, Off and On form a triple; "TurnOffUserSwitchingOff" also contains
    ''' "Off" twice.
    ''' </summary>
    Public Shared Function TurnOffUserSwitchingKey() As String
        Return NameOf(TurnOffUserSwitchingKey)
    End Function
    Public Shared Function TurnOffUserSwitchingOff() As String
        Return NameOf(TurnOffUserSwitchingOff)
    End Function
    Public Shared Function TurnOffUserSwitchingOn() As String
        Return NameOf(TurnOffUserSwitchingOn)
    End Function
    ''' <summary>
    ''' TurnOnSmartScreenFilterStoreOff and On have "On" inside the stem as well.
    ''' </summary>
    Public Shared Function TurnOnSmartScreenFilterStoreOff() As String
        Return NameOf(TurnOnSmartScreenFilterStoreOff)
    End Function
    Public Shared Function TurnOnSmartScreenFilterStoreOn() As String
        Return NameOf(TurnOnSmartScreenFilterStoreOn)
    End Function
    ''' <summary>
    ''' U returns the one character "U".
    ''' </summary>
    Public Shared Function U() As String
        Return NameOf(U)
    End Function
    ''' <summary>
    ''' UpdateSecurity repeats the five Accounts-style endings.
    ''' </summary>
    Public Shared Function UpdateSecurityCaption() As String
        Return NameOf(UpdateSecurityCaption)
    End Function
    Public Shared Function UpdateSecurityCommand() As String
        Return NameOf(UpdateSecurityCommand)
    End Function
    Public Shared Function UpdateSecurityCommandKey() As String
        Return NameOf(UpdateSecurityCommandKey)
    End Function
    Public Shared Function UpdateSecurityItemKey() As String
        Return NameOf(UpdateSecurityItemKey)
    End Function
    Public Shared Function UpdateSecurityItemName() As String
        Return NameOf(UpdateSecurityItemName)
    End Function
    ''' <summary>
    ''' UseAutoPlayForAllKey and UseAutoPlayForAllValue are a Key and Value pair.
    ''' </summary>
    Public Shared Function UseAutoPlayForAllKey() As String
        Return NameOf(UseAutoPlayForAllKey)
    End Function
    Public Shared Function UseAutoPlayForAllValue() As String
        Return NameOf(UseAutoPlayForAllValue)
    End Function
    ''' <summary>
    ''' UseClearTypeKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function UseClearTypeKey() As String
        Return NameOf(UseClearTypeKey)
    End Function
    Public Shared Function UseClearTypeOff() As String
        Return NameOf(UseClearTypeOff)
    End Function
    Public Shared Function UseClearTypeOn() As String
        Return NameOf(UseClearTypeOn)
    End Function
    ''' <summary>
    ''' UseIncreasedTaskbarTransparencyOff and On are a bare pair.
    ''' </summary>
    Public Shared Function UseIncreasedTaskbarTransparencyOff() As String
        Return NameOf(UseIncreasedTaskbarTransparencyOff)
    End Function
    Public Shared Function UseIncreasedTaskbarTransparencyOn() As String
        Return NameOf(UseIncreasedTaskbarTransparencyOn)
    End Function
    ''' <summary>
    ''' UseNewBatteryFlyoutOff and On, then UseNewVolumeOff and On, are bare pairs.
    ''' </summary>
    Public Shared Function UseNewBatteryFlyoutOff() As String
        Return NameOf(UseNewBatteryFlyoutOff)
    End Function
    Public Shared Function UseNewBatteryFlyoutOn() As String
        Return NameOf(UseNewBatteryFlyoutOn)
    End Function
    Public Shared Function UseNewVolumeOff() As String
        Return NameOf(UseNewVolumeOff)
    End Function
    Public Shared Function UseNewVolumeOn() As String
        Return NameOf(UseNewVolumeOn)
    End Function
    ''' <summary>
    ''' UserAccountAccessKey is singular, while UserAccountsThisPcCheckBoxOff and On use "Accounts".
    ''' </summary>
    Public Shared Function UserAccountAccessKey() As String
        Return NameOf(UserAccountAccessKey)
    End Function
    Public Shared Function UserAccountsThisPcCheckBoxOff() As String
        Return NameOf(UserAccountsThisPcCheckBoxOff)
    End Function
    Public Shared Function UserAccountsThisPcCheckBoxOn() As String
        Return NameOf(UserAccountsThisPcCheckBoxOn)
    End Function
    ''' <summary>
    ''' UserBaseKey, UserCurrentVersionKey, UserSettingsKey, UserSwitchingKey and UserSwitchingValue
    ''' share "User".
    ''' </summary>
    Public Shared Function UserBaseKey() As String
        Return NameOf(UserBaseKey)
    End Function
    Public Shared Function UserCurrentVersionKey() As String
        Return NameOf(UserCurrentVersionKey)
    End Function
    Public Shared Function UserSettingsKey() As String
        Return NameOf(UserSettingsKey)
    End Function
    Public Shared Function UserSwitchingKey() As String
        Return NameOf(UserSwitchingKey)
    End Function
    Public Shared Function UserSwitchingValue() As String
        Return NameOf(UserSwitchingValue)
    End Function
    ''' <summary>
    ''' UseSmallTaskbarIconsKey and UseSmallTaskbarIconsValue are a Key and Value pair.
    ''' </summary>
    Public Shared Function UseSmallTaskbarIconsKey() As String
        Return NameOf(UseSmallTaskbarIconsKey)
    End Function
    Public Shared Function UseSmallTaskbarIconsValue() As String
        Return NameOf(UseSmallTaskbarIconsValue)
    End Function
    ''' <summary>
    ''' UseSoftwareRenderingKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function UseSoftwareRenderingKey() As String
        Return NameOf(UseSoftwareRenderingKey)
    End Function
    Public Shared Function UseSoftwareRenderingOff() As String
        Return NameOf(UseSoftwareRenderingOff)
    End Function
    Public Shared Function UseSoftwareRenderingOn() As String
        Return NameOf(UseSoftwareRenderingOn)
    End Function
    ''' <summary>
    ''' UseThosePicsWhichOff and On are a bare pair.
    ''' </summary>
    Public Shared Function UseThosePicsWhichOff() As String
        Return NameOf(UseThosePicsWhichOff)
    End Function
    Public Shared Function UseThosePicsWhichOn() As String
        Return NameOf(UseThosePicsWhichOn)
    End Function
    ''' <summary>
    ''' VersionValue returns the letters "VersionValue" with no digits, so it cannot be parsed as a
    ''' version.
    ''' </summary>
    Public Shared Function VersionValue() As String
        Return NameOf(VersionValue)
    End Function
    ''' <summary>
    ''' Video repeats the five Finance-style endings in the singular; VideosThisPcOff and On use
    ''' "Videos".
    ''' </summary>
    Public Shared Function VideoCheckBoxOff() As String
        Return NameOf(VideoCheckBoxOff)
    End Function
    Public Shared Function VideoCheckBoxOn() As String
        Return NameOf(VideoCheckBoxOn)
    End Function
    Public Shared Function VideoComboBoxKey() As String
        Return NameOf(VideoComboBoxKey)
    End Function
    Public Shared Function VideoComboKey() As String
        Return NameOf(VideoComboKey)
    End Function
    Public Shared Function VideoKey() As String
        Return NameOf(VideoKey)
    End Function
    Public Shared Function VideosThisPcOff() As String
        Return NameOf(VideosThisPcOff)
    End Function
    Public Shared Function VideosThisPcOn() As String
        Return NameOf(VideosThisPcOn)
    End Function
    ''' <summary>
    ''' VolumeIconOff and On; VolumeKey, VolumeSubKey and VolumeValue share "Volume".
    ''' </summary>
    Public Shared Function VolumeIconOff() As String
        Return NameOf(VolumeIconOff)
    End Function
    Public Shared Function VolumeIconOn() As String
        Return NameOf(VolumeIconOn)
    End Function
    Public Shared Function VolumeKey() As String
        Return NameOf(VolumeKey)
    End Function
    Public Shared Function VolumeSubKey() As String
        Return NameOf(VolumeSubKey)
    End Function
    Public Shared Function VolumeValue() As String
        Return NameOf(VolumeValue)
    End Function
    ''' <summary>
    ''' VU returns "VU".
    ''' </summary>
    Public Shared Function VU() As String
        Return NameOf(VU)
    End Function
    ''' <summary>
    ''' WarnOnClosingMultipleTabsKey, Off and On form a triple.
    ''' </summary>
    Public Shared Function WarnOnClosingMultipleTabsKey() As String
        Return NameOf(WarnOnClosingMultipleTabsKey)
    End Function
    Public Shared Function WarnOnClosingMultipleTabsOff() As String
        Return NameOf(WarnOnClosingMultipleTabsOff)
    End Function
    Public Shared Function WarnOnClosingMultipleTabsOn() As String
        Return NameOf(WarnOnClosingMultipleTabsOn)
    End Function
    ''' <summary>
    ''' wD returns "wD".
    ''' </summary>
    Public Shared Function wD() As String
        Return NameOf(wD)
    End Function
    ''' <summary>
    ''' The Wd members give Key and Value pairs for FullScan, Open, QuickScan, Settings and Update,
    ''' five pairs in all.
    ''' </summary>
    Public Shared Function WdFullScanKey() As String
        Return NameOf(WdFullScanKey)
    End Function
    Public Shared Function WdFullScanValue() As String
        Return NameOf(WdFullScanValue)
    End Function
    Public Shared Function WdOpenKey() As String
        Return NameOf(WdOpenKey)
    End Function
    Public Shared Function WdOpenValue() As String
        Return NameOf(WdOpenValue)
    End Function
    Public Shared Function WdQuickScanKey() As String
        Return NameOf(WdQuickScanKey)
    End Function
    Public Shared Function WdQuickScanValue() As String
        Return NameOf(WdQuickScanValue)
    End Function
    Public Shared Function WdSettingsKey() As String
        Return NameOf(WdSettingsKey)
    End Function
    Public Shared Function WdSettingsValue() As String
        Return NameOf(WdSettingsValue)
    End Function
    Public Shared Function WdUpdateKey() As String
        Return NameOf(WdUpdateKey)
    End Function
    Public Shared Function WdUpdateValue() As String
        Return NameOf(WdUpdateValue)
    End Function
    ''' <summary>
    ''' Weather repeats the five Finance-style endings.
    ''' </summary>
    Public Shared Function WeatherCheckBoxOff() As String
        Return NameOf(WeatherCheckBoxOff)
    End Function
    Public Shared Function WeatherCheckBoxOn() As String
        Return NameOf(WeatherCheckBoxOn)
    End Function
    Public Shared Function WeatherComboBoxKey() As String
        Return NameOf(WeatherComboBoxKey)
    End Function
    Public Shared Function WeatherComboKey() As String
        Return NameOf(WeatherComboKey)
    End Function
    Public Shared Function WeatherKey() As String
        Return NameOf(WeatherKey)
    End Function
    ''' <summary>
    ''' WebSearchValueName shares "WebSearch" with the DisableWebSearch triple.
    ''' </summary>
    Public Shared Function WebSearchValueName() As String
        Return NameOf(WebSearchValueName)
    End Function
    ''' <summary>
    ''' wi returns "wi".
    ''' </summary>
    Public Shared Function wi() As String
        Return NameOf(wi)
    End Function
    ''' <summary>
    ''' WiFiSenseKey and WiFiSenseValueName share "WiFiSense".
    ''' </summary>
    Public Shared Function WiFiSenseKey() As String
        Return NameOf(WiFiSenseKey)
    End Function
    Public Shared Function WiFiSenseValueName() As String
        Return NameOf(WiFiSenseValueName)
    End Function
    ''' <summary>
    ''' WindowMetricsKey returns "WindowMetricsKey", with "Window" in the singular.
    ''' </summary>
    Public Shared Function WindowMetricsKey() As String
        Return NameOf(WindowMetricsKey)
    End Function
    ''' <summary>
    ''' WindowsPoliciesKey and WindowsSubKey share "Windows".
    ''' </summary>
    Public Shared Function WindowsPoliciesKey() As String
        Return NameOf(WindowsPoliciesKey)
    End Function
    Public Shared Function WindowsSubKey() As String
        Return NameOf(WindowsSubKey)
    End Function
    ''' <summary>
    ''' WindowsUpdate repeats the five Calculator-style endings.
    ''' </summary>
    Public Shared Function WindowsUpdateComboKey() As String
        Return NameOf(WindowsUpdateComboKey)
    End Function
    Public Shared Function WindowsUpdateCommand() As String
        Return NameOf(WindowsUpdateCommand)
    End Function
    Public Shared Function WindowsUpdateKey() As String
        Return NameOf(WindowsUpdateKey)
    End Function
    Public Shared Function WindowsUpdateText() As String
        Return NameOf(WindowsUpdateText)
    End Function
    Public Shared Function WindowsUpdateValue() As String
        Return NameOf(WindowsUpdateValue)
    End Function
    ''' <summary>
    ''' WmpComboKey, WmpKey and WmpValue share "Wmp".
    ''' </summary>
    Public Shared Function WmpComboKey() As String
        Return NameOf(WmpComboKey)
    End Function
    Public Shared Function WmpKey() As String
        Return NameOf(WmpKey)
    End Function
    Public Shared Function WmpValue() As String
        Return NameOf(WmpValue)
    End Function
    ''' <summary>
    ''' Wp returns "Wp".
    ''' </summary>
    Public Shared Function Wp() As String
        Return NameOf(Wp)
    End Function
    Public Shared Function wT() As String
        Return NameOf(wT)
    End Function
    Public Shared Function wta() As String
        Return NameOf(wta)
    End Function
    Public Shared Function wU() As String
        Return NameOf(wU)
    End Function
    Public Shared Function wy() As String
        Return NameOf(wy)
    End Function
    Public Shared Function wZ() As String
        Return NameOf(wZ)
    End Function
    Public Shared Function wza() As String
        Return NameOf(wza)
    End Function
    ''' <summary>
    ''' XA to XM are two-letter capitals, most with a partner ending in "a", such as Xaa; each
    ''' returns its own spelling.
    ''' </summary>
    Public Shared Function XA() As String
        Return NameOf(XA)
    End Function
    Public Shared Function Xaa() As String
        Return NameOf(Xaa)
    End Function
    Public Shared Function Xb() As String
        Return NameOf(Xb)
    End Function
    Public Shared Function XBa() As String
        Return NameOf(XBa)
    End Function
    Public Shared Function XC() As String
        Return NameOf(XC)
    End Function
    Public Shared Function Xca() As String
        Return NameOf(Xca)
    End Function
    Public Shared Function XD() As String
        Return NameOf(XD)
    End Function
    Public Shared Function Xda() As String
        Return NameOf(Xda)
    End Function
    Public Shared Function XE() As String
        Return NameOf(XE)
    End Function
    Public Shared Function Xea() As String
        Return NameOf(Xea)
    End Function
    Public Shared Function XF() As String
        Return NameOf(XF)
    End Function
    Public Shared Function Xfa() As String
        Return NameOf(Xfa)
    End Function
    Public Shared Function XG() As String
        Return NameOf(XG)
    End Function
    Public Shared Function Xga() As String
        Return NameOf(Xga)
    End Function
    Public Shared Function XH() As String
        Return NameOf(XH)
    End Function
    Public Shared Function Xha() As String
        Return NameOf(Xha)
    End Function
    Public Shared Function XI() As String
        Return NameOf(XI)
    End Function
    Public Shared Function Xia() As String
        Return NameOf(Xia)
    End Function
    Public Shared Function Xja() As String
        Return NameOf(Xja)
    End Function
    Public Shared Function XK() As String
        Return NameOf(XK)
    End Function
    Public Shared Function Xka() As String
        Return NameOf(Xka)
    End Function
    Public Shared Function XL() As String
        Return NameOf(XL)
    End Function
    Public Shared Function Xla() As String
        Return NameOf(Xla)
    End Function
    ''' <summary>
    ''' XM is the last member; the class declares only parameterless Shared functions like this one.
    ''' </summary>
    Public Shared Function XM() As String
        Return NameOf(XM)
    End Function
End Class
