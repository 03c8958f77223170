Partial Public Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers bind through Handles clauses. Assigning a new control to one of
    ''' these fields moves those handlers to it.
    ''' </summary>
    Friend WithEvents travelLabel As Label
    Friend WithEvents modTravelCheck As CheckBox
    Friend WithEvents travelComboBox As ComboBox
    Friend WithEvents modStoreCheck As CheckBox
    Friend WithEvents modVideoCheck As CheckBox
    Friend WithEvents calendarCheckBox As CheckBox
    Friend WithEvents modSportsCheck As CheckBox
    Friend WithEvents modWeatherCheck As CheckBox
    Friend WithEvents gamesCheckBox As CheckBox
    Friend WithEvents financeCheckBox As CheckBox
    Friend WithEvents modMusicCheck As CheckBox
    Friend WithEvents mailCheckBox As CheckBox
    Friend WithEvents modPeopleCheck As CheckBox
    Friend WithEvents mapsCheckBox As CheckBox
    Friend WithEvents storeComboBox As ComboBox
    Friend WithEvents videoComboBox As ComboBox
    Friend WithEvents sectionLabel63 As Label
    Friend WithEvents calendarComboBox As ComboBox
    Friend WithEvents sportsComboBox As ComboBox
    Friend WithEvents weatherComboBox As ComboBox
    Friend WithEvents gamesComboBox As ComboBox
    Friend WithEvents financeComboBox As ComboBox
    Friend WithEvents musicComboBox As ComboBox
    Friend WithEvents mailComboBox As ComboBox
    Friend WithEvents peopleComboBox As ComboBox
    Friend WithEvents mapsComboBox As ComboBox
    Friend WithEvents mapsLabel62 As Label
    Friend WithEvents modReadingListCheck As CheckBox
    Friend WithEvents readingListComboBox As ComboBox
    Friend WithEvents appsGroupBox As GroupBox
    Friend WithEvents iconSizeTrackBar As TrackBar
    Friend WithEvents iconSizeLabel As Label
    Friend WithEvents convertIntoTilesCheck As CheckBox
    Friend WithEvents fileExplorer2Tab As TabPage
    Friend WithEvents animationsGroupBox As GroupBox
    Friend WithEvents disableAnimationsButton As Button
    Friend WithEvents enableAnimationsButton As Button
    Friend WithEvents createContextComboBox As ComboBox
    Friend WithEvents createRestoreContextCheck As CheckBox
    Friend WithEvents createContextLabel As Label
    ''' <summary>
    ''' DoWork runs on a thread-pool thread. Touch controls only from ProgressChanged or
    ''' RunWorkerCompleted, which run on the UI thread when RunWorkerAsync is called from it.
    ''' </summary>
    Friend WithEvents backgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents backgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents buttonGroupBox As GroupBox
    Friend WithEvents actionButton8 As Button
    Friend WithEvents actionButton7 As Button
    Friend WithEvents thisPcGroupBox As GroupBox
    Friend WithEvents desktopThisPcCheck As CheckBox
    Friend WithEvents downloadsThisPc As CheckBox
End Class
