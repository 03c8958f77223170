Partial Public Class App1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' WithEvents lets methods in any part of App1 attach to these controls with a Handles clause,
    ''' and assigning a new control to a field moves those handlers from the old control to the new
    ''' one.
    ''' </summary>
    Friend WithEvents DisableAppAccessCalender As CheckBox
    Friend WithEvents DisableAppAccessCamera As CheckBox
    Friend WithEvents DisableAppAccessMicrophone As CheckBox
    Friend WithEvents DisableAppAccessMessages As CheckBox
    Friend WithEvents DisableAppAccessUserAccount As CheckBox
    Friend WithEvents EnableSharePage As CheckBox
    Friend WithEvents LinkLabel9 As LinkLabel
    Friend WithEvents viewWEI As ButtonExtended.CommandLink
    Friend WithEvents DisableInkWorkspace As CheckBox
    Friend WithEvents EnableAutoComplete As CheckBox
    Friend WithEvents DisableTaskbarAndStartJumplists As CheckBox
    Friend WithEvents CheckByDefaultDoForAllCurrent As CheckBox
    Friend WithEvents GroupBox29 As GroupBox
    ''' <summary>
    ''' Radio buttons exclude each other only within the container they share, so moving one to
    ''' another container lets it be checked alongside these.
    ''' </summary>
    Friend WithEvents DDcopy As RadioButton
    ''' <summary>
    ''' When one radio button becomes checked and a sibling is cleared automatically, CheckedChanged
    ''' fires on both, so a shared handler sees each switch twice.
    ''' </summary>
    Friend WithEvents DDcreateshort As RadioButton
    Friend WithEvents DDmove As RadioButton
    Friend WithEvents DDdef As RadioButton
    Friend WithEvents Remove3DBuilder As CheckBox
    Friend WithEvents GroupBox30 As GroupBox
    Friend WithEvents CastToDevice As CheckBox
    Friend WithEvents ScanWithWindowsDef As CheckBox
    Friend WithEvents Edit3DPaint As CheckBox
    Friend WithEvents DoYouWantToCloseAllTabs As CheckBox
    Friend WithEvents HideWinDefenderIcon As CheckBox
    Friend WithEvents ShowSecondsInClock As CheckBox
    Friend WithEvents DisableLiveTiles As CheckBox
    ''' <summary>
    ''' Declared As New, so this Button exists as soon as App1 is constructed, while the other
    ''' fields here stay Nothing until something assigns them.
    ''' </summary>
    Friend WithEvents ExecutiveInfoBar As New Button
    ''' <summary>
    ''' A ComboBox's SelectedIndex is -1 and its SelectedItem is Nothing while no item is selected.
    ''' </summary>
    Friend WithEvents cbCharacterMap As ComboBox
    Friend WithEvents characterMap As CheckBox
    Friend WithEvents cbControlPanel As ComboBox
    Friend WithEvents controlPanel As CheckBox
    Friend WithEvents cbWindowsUpdate As ComboBox
    Friend WithEvents windowsUpdate As CheckBox
End Class
