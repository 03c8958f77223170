' Implements a search window for the main form: it walks every control on frmMain in tab order,
' paints the ones whose text or tooltip contains the query light green, and lists their texts.
' Double-clicking a listed text finds the first control with that exact text or tooltip, selects
' its tab page and section, and shows the section path in Label1. The allTabsNames array and
' ListBox1 are filled together and cleared together on each search. searchTab remembers the tab
' shown when a search began so the search can return there. Closing resets every control's colour
' and re-opens the section of the selected tab.
Imports System.ComponentModel
Public Class Search
    <System.Runtime.InteropServices.DllImport("user32.dll", CharSet:=System.Runtime.InteropServices.CharSet.Auto)> _
    Private Shared Function SendMessage(ByVal hWnd As IntPtr, _
                                         ByVal msg As Integer, _
                                         ByVal wParam As Integer, _
                                         <System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.LPWStr)> ByVal lParam As String) As Int32

    End Function
    ''' <summary>
    ''' Holds one listed text per slot, with indices 0 to 100, so at most 101 matches reach the
    ''' list; later matches are still highlighted but not listed.
    ''' </summary>
    Private allTabsNames(100) As String
    Private searchTab As String
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Visits each control on frmMain in tab order, starting from the form itself. Buttons are
    ''' restored to DodgerBlue and every other control, containers included, to White, which removes
    ''' earlier search highlights.
    ''' </summary>
    Sub clearAll()
        Dim Control As Control
        Control = frmMain.GetNextControl(frmMain, True)
        While Not Control Is Nothing
            If Not TypeOf Control Is Button Then
                Control.BackColor = Color.White
            Else
                Control.BackColor = Color.DodgerBlue
            End If
            Control = frmMain.GetNextControl(Control, True)
        End While
    End Sub
    Private Sub Button9_Click(sender As Object, e As EventArgs) Handles Button9.Click
        ' Read before RemoveTab and AddTab run, so it names the tab that was shown when the search
        ' started.
        searchTab = frmMain.sectionTab.SelectedTab.Text
        frmMain.RemoveTab()
        frmMain.AddTab()
        clearAll()
        ListBox1.Items.Clear()
        ' Empties every slot so searchFor can fill results from index 0 again; otherwise old texts
        ' would stay and take up free slots.
        Array.Clear(allTabsNames, 0, allTabsNames.Length)
        searchFor(searchText.Text)
    End Sub
    Private Sub searchFor(ByVal query As String)
        Dim Control As Control
        Dim firstColor As Boolean = True
        Dim clearColor As Boolean = True
        Control = frmMain.GetNextControl(frmMain, True)
        While Not Control Is Nothing
            ' Container controls are skipped, so only leaf controls such as check boxes and labels
            ' can match.
            If Not TypeOf Control Is TabControl And Not TypeOf Control Is Form And Not TypeOf Control Is GroupBox And Not TypeOf Control Is TabPage Then
                Dim ctrlText As String = Control.Text

                Dim tipText As String = frmMain.toolTips.GetToolTip(Control)

                ' Case-insensitive substring test on either the visible text or the tooltip. For
                ' example, the query "menu" matches a control whose tooltip contains "Context
                ' Menu" even if its text does not.
                If ctrlText.ToLower.Contains(query.ToLower) Or tipText.ToLower.Contains(query.ToLower) Then
                    If firstColor Then
                        firstColor = False
                    End If
                    ' Writes the text into the first empty slot only: clearColor turns False after
                    ' one write, so each matching control adds one entry. Texts are not checked
                    ' for duplicates, so equal texts are listed twice.
                    For i As Integer = 0 To 100

                        If clearColor AndAlso allTabsNames(i) = Nothing Then
                            allTabsNames(i) = ctrlText
                            ListBox1.Items.Add(allTabsNames(i))
                            clearColor = False

                        End If
                    Next
                    Control.BackColor = Color.LightGreen

                End If
            End If
            ' Re-armed for each control so the next match can take a slot.
            clearColor = True
            Control = frmMain.GetNextControl(Control, True)
        End While
        ' The loop only ends when Control is Nothing, so no control is highlighted here; the call
        ' only goes back to the section of the tab remembered in searchTab.
        showApproTab(Control, searchTab)
    End Sub
    ''' <summary>
    ''' Climbs the parent chain to the enclosing TabPage and selects it in sectionTab. If the form
    ''' is reached first, the control is not on a page and nothing changes.
    ''' </summary>
    Private Sub SelectTabOfControl(ByVal c As Control)
        Dim parentCtrl As Control = c.Parent
        While Not TypeOf parentCtrl Is TabPage
            If TypeOf parentCtrl Is Form Then
                Return
            End If
            parentCtrl = parentCtrl.Parent
        End While
        frmMain.sectionTab.SelectedTab = parentCtrl
    End Sub

    Private Sub Search_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Sends the text "Search Section" to the search box's window handle as a wide string.
        SendMessage(searchText.Handle, &H1501, 0, "Search Section")
        ' Focus starts on the label rather than the search box.
        ActiveControl = Label1
        ' Aligns with the main form's left edge and offsets vertically by this window's own
        ' height.
        Location = New Point(frmMain.Location.X, frmMain.Location.Y + Size.Height)
    End Sub

    Private Sub ListBox1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles ListBox1.MouseDoubleClick
        Dim item As String = ListBox1.SelectedItem
        If item Is Nothing Then
            Return
        End If
        ' Rebuilds the tabs only when sectionTab holds fewer than 18 pages.
        If Not frmMain.sectionTab.TabCount >= 18 Then
            frmMain.RemoveTab()
            frmMain.AddTab()
        End If
        Dim Control As Control
        Control = frmMain.GetNextControl(frmMain, True)
        Dim tipText As String
        While Not Control Is Nothing
            If Not TypeOf Control Is TabControl And Not TypeOf Control Is Form And Not TypeOf Control Is GroupBox And Not TypeOf Control Is TabPage Then
                Dim ctrlText As String = Control.Text
                tipText = frmMain.toolTips.GetToolTip(Control)
                ' Whole-string, case-insensitive equality. Because list entries came from control
                ' texts, the first control in tab order with that text wins.
                If ctrlText.ToLower = item.ToLower Or tipText.ToLower = item.ToLower Then
                    SelectTabOfControl(Control)
                    Control.BackColor = Color.LightGreen
                    ' Leaving here keeps Control set, so showApproTab below can paint it again
                    ' after switching sections.
                    Exit While
                End If
            End If
            Control = frmMain.GetNextControl(Control, True)
        End While
        ' Uses the tab selected by SelectTabOfControl. If no control matched, it uses whatever tab
        ' was already selected.
        Label1.Text = GetSection(frmMain.sectionTab.SelectedTab.Text)
        showApproTab(Control, frmMain.sectionTab.SelectedTab.Text)
    End Sub
    ''' <summary>
    ''' Maps a tab caption to a sidebar link handler and a page index inside that section. For
    ''' example, Tweaks.PRIVACY opens the security section and then page 1. Any caption not listed
    ''' falls to the additional section, page 0. The SYSTEM case selects no page. The same mapping
    ''' appears in Search_Closing, so the two must be changed together.
    ''' </summary>
    Sub showApproTab(ByVal ctrl As Control, ByVal tab As String)
        Select Case tab
            Case Tweaks.SYSTEM
                frmMain.sidesysinfo_LinkClicked()
            Case Tweaks.FILEEXPLORER
                frmMain.sidecustomiza_LinkClicked()
                frmMain.sectionTab.SelectTab(2)

            Case Tweaks.TASKBAR
                frmMain.sidecustomiza_LinkClicked()
                frmMain.sectionTab.SelectTab(1)

            Case Tweaks.WINDOWS10
                frmMain.sidecustomiza_LinkClicked()
                frmMain.sectionTab.SelectTab(0)

            Case Tweaks.THISPC
                frmMain.sidecustomiza_LinkClicked()
                frmMain.sectionTab.SelectTab(4)

            Case Tweaks.UNIVERSALUI
                frmMain.sidecustomiza_LinkClicked()
                frmMain.sectionTab.SelectTab(3)

            Case Tweaks.USER
                frmMain.sideuser_LinkClicked()
                frmMain.sectionTab.SelectTab(0)

            Case Tweaks.PERFORMANCE
                frmMain.sideperformance_LinkClicked()
                frmMain.sectionTab.SelectTab(0)

            Case Tweaks.SECURITY
                frmMain.sidesecurity_LinkClicked()
                frmMain.sectionTab.SelectTab(0)

            Case Tweaks.PRIVACY
                frmMain.sidesecurity_LinkClicked()
                frmMain.sectionTab.SelectTab(1)

            Case Tweaks.INTERNETEXPLORER
                frmMain.sideie_LinkClicked()
                frmMain.sectionTab.SelectTab(0)

            Case Tweaks.UNIVERSALAPPS
                frmMain.sideunnamed_LinkClicked()
                frmMain.sectionTab.SelectTab(0)

            Case Tweaks.DESKTOPCONTEXTMENU2
                frmMain.sideunnamed_LinkClicked()
                frmMain.sectionTab.SelectTab(1)

            Case Tweaks.DESKTOPCONTEXTMENU
                frmMain.sideunnamed_LinkClicked()
                frmMain.sectionTab.SelectTab(2)

            Case Tweaks.OTHERCONTEXTMENUS
                frmMain.sideunnamed_LinkClicked()
                frmMain.sectionTab.SelectTab(3)

            Case Else
                frmMain.sideadditional_LinkClicked()
                frmMain.sectionTab.SelectTab(0)

        End Select
        ' Re-applies the highlight after navigation, since switching sections happens after the
        ' control was painted.
        If Not ctrl Is Nothing Then
            ctrl.BackColor = Color.LightGreen
        End If

    End Sub
    ''' <summary>
    ''' Builds the section path shown in Label1 by prefixing the caption with its group value. For
    ''' example, Tweaks.SECURITY yields Advanced + x, while SYSTEM and unlisted captions return the
    ''' caption unchanged.
    ''' </summary>
    Function GetSection(ByVal x As String)
        Dim Section As Object
        Select Case x
            Case Tweaks.SYSTEM
                Section = x
            Case Tweaks.TASKBAR, Tweaks.FILEEXPLORER, Tweaks.WINDOWS10, Tweaks.THISPC, Tweaks.UNIVERSALUI
                Section = Appearance + x
            Case Tweaks.SECURITY, Tweaks.PRIVACY
                Section = Advanced + x
            Case Tweaks.UNIVERSALAPPS, Tweaks.DESKTOPCONTEXTMENU2, Tweaks.DESKTOPCONTEXTMENU, Tweaks.OTHERCONTEXTMENUS
                Section = Others + x
            Case Else
                Section = x
        End Select
        Return Section
    End Function

    Private Sub Search_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Removes all search highlights before the window goes away.
        clearAll()
        ' Same caption-to-section mapping as showApproTab, without the highlight step, so the main
        ' form ends on the section of the currently selected tab.
        Select Case frmMain.sectionTab.SelectedTab.Text
            Case Tweaks.SYSTEM
                frmMain.sidesysinfo_LinkClicked()
            Case Tweaks.FILEEXPLORER
                frmMain.sidecustomiza_LinkClicked()
                frmMain.sectionTab.SelectTab(2)

            Case Tweaks.TASKBAR
                frmMain.sidecustomiza_LinkClicked()
                frmMain.sectionTab.SelectTab(1)

            Case Tweaks.WINDOWS10
                frmMain.sidecustomiza_LinkClicked()
                frmMain.sectionTab.SelectTab(0)

            Case Tweaks.THISPC
                frmMain.sidecustomiza_LinkClicked()
                frmMain.sectionTab.SelectTab(4)

            Case Tweaks.UNIVERSALUI
                frmMain.sidecustomiza_LinkClicked()
                frmMain.sectionTab.SelectTab(3)

            Case Tweaks.USER
                frmMain.sideuser_LinkClicked()
                frmMain.sectionTab.SelectTab(0)

            Case Tweaks.PERFORMANCE
                frmMain.sideperformance_LinkClicked()
                frmMain.sectionTab.SelectTab(0)

            Case Tweaks.SECURITY
                frmMain.sidesecurity_LinkClicked()
                frmMain.sectionTab.SelectTab(0)

            Case Tweaks.PRIVACY
                frmMain.sidesecurity_LinkClicked()
                frmMain.sectionTab.SelectTab(1)

            Case Tweaks.INTERNETEXPLORER
                frmMain.sideie_LinkClicked()
                frmMain.sectionTab.SelectTab(0)

            Case Tweaks.UNIVERSALAPPS
                frmMain.sideunnamed_LinkClicked()
                frmMain.sectionTab.SelectTab(0)
            Case Tweaks.DESKTOPCONTEXTMENU2
                frmMain.sideunnamed_LinkClicked()
                frmMain.sectionTab.SelectTab(1)
            Case Tweaks.DESKTOPCONTEXTMENU
                frmMain.sideunnamed_LinkClicked()
                frmMain.sectionTab.SelectTab(2)
            Case Tweaks.OTHERCONTEXTMENUS
                frmMain.sideunnamed_LinkClicked()
                frmMain.sectionTab.SelectTab(3)
            Case Else
                frmMain.sideadditional_LinkClicked()
                frmMain.sectionTab.SelectTab(0)

        End Select


    End Sub

    Private Sub searchText_TextChanged(sender As Object, e As EventArgs) Handles searchText.TextChanged
        ' An empty box disables the search button, so searchFor never runs with an empty query.
        If searchText.Text = vbNullString Then
            Button9.Enabled = False
        Else
            Button9.Enabled = True
        End If
    End Sub

    Private Sub searchText_KeyDown(sender As Object, e As KeyEventArgs) Handles searchText.KeyDown
        ' Enter in the search box triggers the same handler as clicking the button.
        If e.KeyValue = Keys.Enter Then
            Button9.PerformClick()
        End If
    End Sub
End Class
