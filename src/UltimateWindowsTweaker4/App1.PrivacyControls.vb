Partial Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' VB names ignore case, so the DisableWebSearch reset elsewhere in App1 refers to this same
    ''' field.
    ''' </summary>
    Friend WithEvents disableWebSearch As System.Windows.Forms.CheckBox
    Friend WithEvents backgroundWorker3 As System.ComponentModel.BackgroundWorker
    Friend WithEvents RestartExpAfter As System.Windows.Forms.CheckBox
    Friend WithEvents SEaseOfAccess As System.Windows.Forms.CheckBox
End Class
