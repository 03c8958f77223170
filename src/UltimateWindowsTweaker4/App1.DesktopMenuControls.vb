Partial Public Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every control here is declared WithEvents, so Handles clauses can bind to it, and assigning
    ''' a new instance to the field moves those handlers from the old control to the new one.
    ''' </summary>
    Friend WithEvents EnableNtlm2 As System.Windows.Forms.CheckBox

    Friend WithEvents SetGlobalNetworkOff As System.Windows.Forms.CheckBox

    Friend WithEvents DisableDefaultAdminAnd As System.Windows.Forms.CheckBox

    Friend WithEvents HideEntire As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' RestoreLastOpened, EnableCheckBox and DeletePageFile are each read by ExportExplorerSection,
    ''' which writes one line per box whether it is checked or not, so renaming one of them means
    ''' changing that section too.
    ''' </summary>
    Friend WithEvents RestoreLastOpened As System.Windows.Forms.CheckBox

    Friend WithEvents EnableCheckBox As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' DisableSuperFetch and DisablePrinterSpool feed ExportPerformance, which names both fields
    ''' directly when it writes its check box lines.
    ''' </summary>
    Friend WithEvents DisableSuperFetch As System.Windows.Forms.CheckBox

    Friend WithEvents DisablePrinterSpool As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' ExportSecurity reads this box last, so its line closes the security section of an exported
    ''' file.
    ''' </summary>
    Friend WithEvents DisableWinUpdate As System.Windows.Forms.CheckBox

    Friend WithEvents DeletePageFile As System.Windows.Forms.CheckBox

    Friend WithEvents IntegrateToDesktop As System.Windows.Forms.CheckBox

    Friend WithEvents LinkLabel5 As System.Windows.Forms.LinkLabel

    Friend WithEvents Label47 As System.Windows.Forms.Label

    Friend WithEvents LinkLabel6 As System.Windows.Forms.LinkLabel


    ''' <summary>
    ''' Unlike the tweak check boxes around it, this is a Button, so it has no on/off state of its
    ''' own.
    ''' </summary>
    Friend WithEvents RemoveShortArrows As System.Windows.Forms.Button

    Friend WithEvents WeiLabel As System.Windows.Forms.Label

    ''' <summary>
    ''' Like every field here this is Friend, so other code in the same assembly can reach the tab
    ''' page and its controls directly, not only App1 itself.
    ''' </summary>
    Friend WithEvents DesktopContextMenuTab As System.Windows.Forms.TabPage

    ''' <summary>
    ''' The check boxes and combo boxes below come in pairs named after the same program. Keep both
    ''' of a pair when adding, renaming or removing one.
    ''' </summary>
    Friend WithEvents CalculatorCheck As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' This is the second half of the Calculator pair, and its SelectedItem is Nothing whenever no
    ''' entry is selected.
    ''' </summary>
    Friend WithEvents CalculatorCombo As System.Windows.Forms.ComboBox

    Friend WithEvents Label53 As System.Windows.Forms.Label

    Friend WithEvents Label52 As System.Windows.Forms.Label

    Friend WithEvents CmdCombo As System.Windows.Forms.ComboBox

    Friend WithEvents CmdCheck As System.Windows.Forms.CheckBox

    Friend WithEvents IeCombo As System.Windows.Forms.ComboBox

    Friend WithEvents IeContextCheck As System.Windows.Forms.CheckBox

    Friend WithEvents MagnifierCombo As System.Windows.Forms.ComboBox

    Friend WithEvents MagnifierCheck As System.Windows.Forms.CheckBox

    Friend WithEvents NarratorCombo As System.Windows.Forms.ComboBox

    Friend WithEvents NarratorCheck As System.Windows.Forms.CheckBox

    Friend WithEvents NotepadCombo As System.Windows.Forms.ComboBox

    Friend WithEvents NotepadCheck As System.Windows.Forms.CheckBox

    Friend WithEvents OnScreenCombo As System.Windows.Forms.ComboBox

    Friend WithEvents OnScreenCheck As System.Windows.Forms.CheckBox

    Friend WithEvents PaintCombo As System.Windows.Forms.ComboBox

    Friend WithEvents PaintCheck As System.Windows.Forms.CheckBox

    Friend WithEvents PowerShellCombo As System.Windows.Forms.ComboBox

    Friend WithEvents PowerShellCheck As System.Windows.Forms.CheckBox

    Friend WithEvents RegeditCombo As System.Windows.Forms.ComboBox

    Friend WithEvents RegeditCheck As System.Windows.Forms.CheckBox

    Friend WithEvents RemoteCombo As System.Windows.Forms.ComboBox

    Friend WithEvents RemoteDesktopCheck As System.Windows.Forms.CheckBox
End Class
