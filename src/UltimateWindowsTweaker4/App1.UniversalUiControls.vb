Partial Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these controls, not only
    ''' App1.
    ''' </summary>
    Friend WithEvents commandLink3 As ButtonExtended.CommandLink
    Friend WithEvents commandLink1 As ButtonExtended.CommandLink
    Friend WithEvents groupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents disableLocationAccess As System.Windows.Forms.CheckBox
End Class
