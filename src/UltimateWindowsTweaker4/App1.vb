<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class App1
    Inherits System.Windows.Forms.Form

    Dim _selectedTabIndex As Integer
    ''' <summary>
    ''' Kept as Integer so a value returned by FindWindowEx can go straight into ShowWindow, or back
    ''' into FindWindowEx as hwndParent or hwndChildAfter, without conversion. 0 is both the field's
    ''' initial value and FindWindowEx's no-match result, so a 0 here cannot tell a search that has
    ''' not run yet from one that found nothing.
    ''' </summary>
    Dim FirstWindowHandle As Integer
    ''' <summary>
    ''' Same Integer handle convention, and the same double meaning of 0, as FirstWindowHandle.
    ''' </summary>
    Dim SecondWindowHandle As Integer
    Dim ThirdWindowHandle As Integer
    ''' <summary>
    ''' String fields start as Nothing, not as an empty string. In Visual Basic, comparing with = ""
    ''' treats Nothing as equal to empty, but calling a method on a Nothing string throws
    ''' NullReferenceException.
    ''' </summary>
    Dim _installDirectory As String
    Dim RegistryValueName As String
    Dim _exportPath As String
    ''' <summary>
    ''' This plain Dim field is a separate reference from the WithEvents openFileDialog1.
    ''' Settings such as Filter or InitialDirectory made on one do not carry over to the other, and
    ''' only openFileDialog1 can be the target of a Handles clause.
    ''' </summary>
    Dim _openFileDialog As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' An IContainer disposes every component added to it when it is itself disposed. ToolTip,
    ''' Timer and NotifyIcon each have a constructor that takes a container and adds the component
    ''' to it.
    ''' </summary>
    Dim _components As System.ComponentModel.IContainer
End Class
