Partial Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field here starts as Nothing except alwaysUnloadDllsCheck, which is declared As New
    ''' and so exists once App1 is constructed.
    ''' </summary>
    Friend WithEvents label13 As System.Windows.Forms.Label
    ''' <summary>
    ''' A TrackBar's Value must lie between its Minimum and Maximum, and setting it outside that
    ''' range throws ArgumentOutOfRangeException, so a stored number outside the range fails when
    ''' assigned.
    ''' </summary>
    Friend WithEvents topMarginBar As System.Windows.Forms.TrackBar
    Friend WithEvents label12 As System.Windows.Forms.Label
    Friend WithEvents label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' minThumbnailBar and maxThumbnailBar are separate controls, and nothing in TrackBar keeps one
    ''' bar's Value below the other's.
    ''' </summary>
    Friend WithEvents minThumbnailBar As System.Windows.Forms.TrackBar
    Friend WithEvents maxThumbnailBar As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' ShowDialog returns DialogResult.OK only when a file was chosen; on Cancel, FileName keeps
    ''' whatever it held before.
    ''' </summary>
    Friend WithEvents openFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' A TabPage is shown only after it is added to a TabControl's TabPages collection.
    ''' </summary>
    Friend WithEvents performanceTab As System.Windows.Forms.TabPage
    Friend WithEvents firstBar As System.Windows.Forms.TrackBar
    Friend WithEvents secondBar As System.Windows.Forms.TrackBar
    Friend WithEvents label25 As System.Windows.Forms.Label
    Friend WithEvents thirdBar As System.Windows.Forms.TrackBar
    Friend WithEvents label26 As System.Windows.Forms.Label
    Friend WithEvents autoEndNonResponCheck As System.Windows.Forms.CheckBox
    Friend WithEvents restartShellAutoCheck As System.Windows.Forms.CheckBox
    Friend WithEvents alwaysUnloadDllsCheck As New System.Windows.Forms.CheckBox
    Friend WithEvents disableAutomaticFolderViewCheck As System.Windows.Forms.CheckBox
    Friend WithEvents comboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents removeActionCenterCheck As System.Windows.Forms.CheckBox
    Friend WithEvents groupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents disableUpdatingGroupCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Each LinkLabel raises LinkClicked when its link is clicked, which WithEvents lets a Handles
    ''' clause catch.
    ''' </summary>
    Friend WithEvents sidePerformanceLink As System.Windows.Forms.LinkLabel
    Friend WithEvents sideUserLink As System.Windows.Forms.LinkLabel
    Friend WithEvents sideCustomizaLink As System.Windows.Forms.LinkLabel
    Friend WithEvents sideSecurityLink As System.Windows.Forms.LinkLabel
    Friend WithEvents sideIeLink As System.Windows.Forms.LinkLabel
    Friend WithEvents sideSysInfoLink As System.Windows.Forms.LinkLabel
    Friend WithEvents fileExplorerTab As System.Windows.Forms.TabPage
    Friend WithEvents showWindowsVersionCheck As System.Windows.Forms.CheckBox
    Friend WithEvents enableAutoColorizationCheck As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Despite its name this is a Label, a visible control placed in the layout, not a ToolTip
    ''' component that shows text on hover.
    ''' </summary>
    Friend WithEvents toolTip As System.Windows.Forms.Label
    Friend WithEvents disableExplorerContextMenuCheck As System.Windows.Forms.CheckBox
    Friend WithEvents disableFolderOptionsMenuCheck As System.Windows.Forms.CheckBox
    Friend WithEvents restrictAccessToTaskbarAndStartCheck As System.Windows.Forms.CheckBox
    Friend WithEvents disableAccessToTaskbarConCheck As System.Windows.Forms.CheckBox
    Friend WithEvents sideAdditionalLink As System.Windows.Forms.LinkLabel
    Friend WithEvents additionalTab As System.Windows.Forms.TabPage
End Class
