Partial Class Search
    ''' <summary>
    ''' The running main window, whose controls the search walks.
    ''' </summary>
    Private ReadOnly Property frmMain As App1
        Get
            Return My.Forms.App1
        End Get
    End Property

    ' The side-bar sections whose names prefix a tab's caption in Label1 (where && shows one &).
    Private Const Appearance As String = "Customization > "
    Private Const Advanced As String = "Security && Privacy > "
    Private Const Others As String = "Context Menu > "
End Class
