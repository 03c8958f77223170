' Declares the form's combo boxes, check boxes, icon-size track bar and two background workers as
' WithEvents fields, so methods whose Handles clauses name these fields are wired to the events of
' whichever control is assigned.
Partial Public Class App1
    Inherits System.Windows.Forms.Form

    Friend WithEvents travelComboBox As ComboBox
    Friend WithEvents calendarCheckBox As CheckBox
    Friend WithEvents gamesCheckBox As CheckBox
    Friend WithEvents financeCheckBox As CheckBox
    Friend WithEvents mailCheckBox As CheckBox
    Friend WithEvents mapsCheckBox As CheckBox
    Friend WithEvents storeComboBox As ComboBox
    Friend WithEvents videoComboBox As ComboBox
    Friend WithEvents calendarComboBox As ComboBox
    Friend WithEvents sportsComboBox As ComboBox
    Friend WithEvents weatherComboBox As ComboBox
    Friend WithEvents gamesComboBox As ComboBox
    Friend WithEvents financeComboBox As ComboBox
    Friend WithEvents musicComboBox As ComboBox
    Friend WithEvents mailComboBox As ComboBox
    Friend WithEvents peopleComboBox As ComboBox
    Friend WithEvents mapsComboBox As ComboBox
    Friend WithEvents readingListComboBox As ComboBox
    Friend WithEvents iconSizeTrackBar As TrackBar
    Friend WithEvents createContextComboBox As ComboBox
    ''' <summary>
    ''' Until a BackgroundWorker is assigned, the field is Nothing and none of its Handles-bound
    ''' DoWork or RunWorkerCompleted handlers can run.
    ''' </summary>
    Friend WithEvents backgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents backgroundWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents downloadsThisPc As CheckBox
End Class
