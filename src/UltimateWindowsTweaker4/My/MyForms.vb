Namespace My
    Partial Friend Module MyProject
        Partial Friend Class MyForms
            ''' <summary>
            ''' The running main window.
            ''' </summary>
            Public ReadOnly Property MainForm As App1
                Get
                    ' App1 here is the form's default instance, so every caller of MainForm
                    ' reaches the same window.
                    Return App1
                End Get
            End Property
        End Class
    End Module
End Namespace
