Partial Class App1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeAdditionalAndAbout()
        
        ' Builds the last three tab pages of the main tweaker window, the controls below the tab
        ' control, and then finishes the form itself. The Additional page gets a scroll-bar-width
        ' slider with a matching number box, cursor width and blink-time boxes, a group of network
        ' check boxes, and a group for the tweaker's own options. The troubleshooting and About
        ' pages get question rows, link labels and a read-only text box. Below the tabs come flat
        ' blue action buttons, a status label, a notification-area icon and a timer. The closing
        ' block calls EndInit on the numeric and slider controls and resumes layout for the
        ' containers, children before the form. resources reads the form's resource file, which
        ' supplies the About text and both icons.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(App1))
        ' The Additional page uses the same 669 by 486 size as the troubleshooting and About pages
        ' set below, so each page fills the same area.
        Me.Additional.Size = New System.Drawing.Size(669, 486)
        Me.Additional.TabIndex = 12
        Me.Additional.Text = "Additional"
        ' With this set to True the page paints with the visual-style tab background rather than
        ' its BackColor.
        Me.Additional.UseVisualStyleBackColor = True
        '
        'TextScrollWidth
        '
        Me.TextScrollWidth.Location = New System.Drawing.Point(593, 93)
        ' The four-integer Decimal constructor takes the low, middle and high 32-bit parts plus a
        ' flags word. Only the low part is set here and the flags are zero (positive, no decimal
        ' places), so this is exactly 1000. With the Minimum of 100 below, the range matches the
        ' scrollbarwidth slider's 100 to 1000, so any value from one control is in range for the
        ' other.
        Me.TextScrollWidth.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.TextScrollWidth.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.TextScrollWidth.Name = "TextScrollWidth"
        Me.TextScrollWidth.Size = New System.Drawing.Size(43, 23)
        Me.TextScrollWidth.TabIndex = 25
        ' The box starts at 100, equal to its Minimum, which puts it at the low end of its range,
        ' the same as the slider's starting Value of 100.
        Me.TextScrollWidth.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        ' Label1 sits at x 625, y 39, just right of the cursorblinkingtime box (x 573 to 620, y
        ' 36). This marks that box's value as milliseconds.
        Me.Label1.Location = New System.Drawing.Point(625, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 15)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "ms"
        '
        'useautoplayforall
        '
        Me.useautoplayforall.AutoSize = True
        Me.useautoplayforall.Location = New System.Drawing.Point(11, 13)
        Me.useautoplayforall.Margin = New System.Windows.Forms.Padding(2)
        Me.useautoplayforall.Name = "useautoplayforall"
        Me.useautoplayforall.Size = New System.Drawing.Size(237, 19)
        Me.useautoplayforall.TabIndex = 22
        Me.useautoplayforall.Text = "Use Autoplay For All Media And Devices"
        ' The trailing & "" adds nothing to the text; it only splits a long literal across lines.
        ' ToolTip12 is made inactive further down, so this balloon text, like the others set in
        ' this procedure, shows only after something sets Active to True.
        Me.ToolTip12.SetToolTip(Me.useautoplayforall, "By using this option, Autoplay can be enabled for each type of media and devices." &
        "")
        Me.useautoplayforall.UseVisualStyleBackColor = True
        '
        'OEMInfo
        '
        Me.OEMInfo.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.OEMInfo.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.OEMInfo.image = Nothing
        ' OEMInfo starts at y 372, six pixels under EnableWinPhoto (296 + 70 = 366). Its 101-pixel
        ' height ends at 473, inside the page's 486-pixel height.
        Me.OEMInfo.Location = New System.Drawing.Point(394, 372)
        Me.OEMInfo.Name = "OEMInfo"
        Me.OEMInfo.Size = New System.Drawing.Size(265, 101)
        Me.OEMInfo.SupplementalExplaination = "Change Manufacturer, Model etc, as well as Registered Owner/Organization informa" &
        "tion."
        Me.OEMInfo.TabIndex = 9
        ' A single & in WinForms control text marks the next letter as a keyboard mnemonic. The
        ' doubled && displays one literal ampersand, so the caption reads "Edit OEM & Registered
        ' Information".
        Me.OEMInfo.Text = "Edit OEM && Registered Information"
        Me.OEMInfo.UseVisualStyleBackColor = True
        '
        'EnableWinPhoto
        '
        Me.EnableWinPhoto.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.EnableWinPhoto.image = Nothing
        Me.EnableWinPhoto.Location = New System.Drawing.Point(394, 296)
        Me.EnableWinPhoto.Name = "EnableWinPhoto"
        Me.EnableWinPhoto.Size = New System.Drawing.Size(265, 70)
        Me.EnableWinPhoto.SupplementalExplaination = "Disabled by default, enable Photo Viewer in Windows 10."
        ' OEMInfo also uses TabIndex 9. When two TabIndex values are equal, the tab order falls
        ' back to the controls' order in their parent's Controls collection.
        Me.EnableWinPhoto.TabIndex = 9
        Me.EnableWinPhoto.Text = "Enable Windows Photo Viewer"
        Me.EnableWinPhoto.UseVisualStyleBackColor = True
        '
        'scrollbarwidth
        '
        Me.scrollbarwidth.AutoSize = False
        Me.scrollbarwidth.BackColor = System.Drawing.SystemColors.ButtonHighlight
        ' The slider spans x 133 to 585 (133 + 452). The TextScrollWidth box starts at x 593, two
        ' pixels higher at y 93, so the two read as one row with the Label44 caption at x 22.
        Me.scrollbarwidth.Location = New System.Drawing.Point(133, 95)
        ' Maximum is assigned before Minimum. Because of this, Minimum is never above Maximum
        ' during setup: the TrackBar default Maximum is 10, and raising Minimum to 100 first would
        ' have passed it.
        Me.scrollbarwidth.Maximum = 1000
        Me.scrollbarwidth.Minimum = 100
        Me.scrollbarwidth.Name = "scrollbarwidth"
        ' AutoSize is False just above, so this 28-pixel height is kept instead of being replaced
        ' by the TrackBar's own preferred height.
        Me.scrollbarwidth.Size = New System.Drawing.Size(452, 28)
        Me.scrollbarwidth.TabIndex = 21
        ' No tick marks are drawn. With the default TickFrequency of 1, the 100-to-1000 range
        ' would put 900 ticks into 452 pixels.
        Me.scrollbarwidth.TickStyle = System.Windows.Forms.TickStyle.None
        ' The slider starts at its Minimum of 100, matching the starting Value of the
        ' TextScrollWidth box.
        Me.scrollbarwidth.Value = 100
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.DisableUWTClosingPopup)
        Me.GroupBox19.Controls.Add(Me.RestartExpAfter)
        Me.GroupBox19.Controls.Add(Me.Import)
        Me.GroupBox19.Controls.Add(Me.integratetodesktop)
        Me.GroupBox19.Controls.Add(Me.Export)
        Me.GroupBox19.Controls.Add(Me.runonstartup)
        ' GroupBox19 covers x 10 to 384 and y 288 to 478 on the Additional page. This leaves a
        ' ten-pixel gap before the OEMInfo and EnableWinPhoto buttons, which start at x 394.
        Me.GroupBox19.Location = New System.Drawing.Point(10, 288)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(374, 190)
        Me.GroupBox19.TabIndex = 20
        ' With TabStop False the group box itself is skipped when tabbing, and focus goes straight
        ' to its child controls.
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Ultimate Windows Tweaker Options"
        '
        'DisableUWTClosingPopup
        '
        Me.DisableUWTClosingPopup.AutoSize = True
        ' The check boxes in GroupBox19 sit on a 25-pixel grid: runonstartup at 22,
        ' integratetodesktop at 47, RestartExpAfter at 72 and this one at 97. The Export and
        ' Import buttons start below them at y 112.
        Me.DisableUWTClosingPopup.Location = New System.Drawing.Point(9, 97)
        Me.DisableUWTClosingPopup.Name = "DisableUWTClosingPopup"
        Me.DisableUWTClosingPopup.Size = New System.Drawing.Size(173, 19)
        Me.DisableUWTClosingPopup.TabIndex = 27
        Me.DisableUWTClosingPopup.Text = "Disable UWT Closing Popup"
        Me.DisableUWTClosingPopup.UseVisualStyleBackColor = True
        '
        'RestartExpAfter
        '
        Me.RestartExpAfter.AutoSize = True
        Me.RestartExpAfter.Location = New System.Drawing.Point(9, 72)
        Me.RestartExpAfter.Name = "RestartExpAfter"
        Me.RestartExpAfter.Size = New System.Drawing.Size(325, 19)
        Me.RestartExpAfter.TabIndex = 26
        Me.RestartExpAfter.Text = "Restart Explorer After Applying Settings (Recommended)"
        Me.RestartExpAfter.UseVisualStyleBackColor = True
        '
        'Import
        '
        Me.Import.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Import.image = Nothing
        ' Import spans x 192 to 368 inside the 374-pixel-wide group, and Export spans x 7 to 183.
        ' This gives a nine-pixel gap between the two buttons and roughly equal margins at the
        ' group's edges.
        Me.Import.Location = New System.Drawing.Point(192, 112)
        Me.Import.Name = "Import"
        Me.Import.Size = New System.Drawing.Size(176, 74)
        Me.Import.SupplementalExplaination = "Import tweaks from INI file exported previously"
        ' Export shares TabIndex 25 with Import. Import was added to GroupBox19 before Export, and
        ' that collection order decides which of the two receives focus first.
        Me.Import.TabIndex = 25
        Me.Import.Text = "Import"
        Me.Import.UseVisualStyleBackColor = True
        '
        'integratetodesktop
        '
        Me.integratetodesktop.AutoSize = True
        Me.integratetodesktop.Location = New System.Drawing.Point(9, 47)
        Me.integratetodesktop.Name = "integratetodesktop"
        Me.integratetodesktop.Size = New System.Drawing.Size(226, 19)
        Me.integratetodesktop.TabIndex = 5
        Me.integratetodesktop.Text = "Integrate With Desktop Context Menu"
        Me.integratetodesktop.UseVisualStyleBackColor = True
        '
        'Export
        '
        Me.Export.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Export.image = Nothing
        Me.Export.Location = New System.Drawing.Point(7, 112)
        Me.Export.Name = "Export"
        Me.Export.Size = New System.Drawing.Size(176, 74)
        Me.Export.SupplementalExplaination = "Export tweaks and import on other systems"
        Me.Export.TabIndex = 25
        Me.Export.Text = "Export"
        Me.Export.UseVisualStyleBackColor = True
        '
        'runonstartup
        '
        Me.runonstartup.AutoSize = True
        Me.runonstartup.Location = New System.Drawing.Point(9, 22)
        Me.runonstartup.Name = "runonstartup"
        Me.runonstartup.Size = New System.Drawing.Size(245, 19)
        Me.runonstartup.TabIndex = 0
        Me.runonstartup.Text = "Automatically Start When Windows Starts"
        Me.runonstartup.UseVisualStyleBackColor = True
        '
        'cursorblinkingtime
        '
        Me.cursorblinkingtime.Location = New System.Drawing.Point(573, 36)
        Me.cursorblinkingtime.Margin = New System.Windows.Forms.Padding(2)
        ' Only Maximum is set, so Minimum and Value keep the NumericUpDown defaults of 0. The
        ' range is therefore 0 to 5000 milliseconds, the unit shown by the "ms" label beside the
        ' box.
        Me.cursorblinkingtime.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.cursorblinkingtime.Name = "cursorblinkingtime"
        Me.cursorblinkingtime.Size = New System.Drawing.Size(47, 23)
        Me.cursorblinkingtime.TabIndex = 18
        '
        'blinkingcursorwidth
        '
        Me.blinkingcursorwidth.Location = New System.Drawing.Point(573, 9)
        Me.blinkingcursorwidth.Margin = New System.Windows.Forms.Padding(2)
        ' As with the blink time, Minimum and Value stay at their default of 0, giving a range of
        ' 0 to 50.
        Me.blinkingcursorwidth.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.blinkingcursorwidth.Name = "blinkingcursorwidth"
        Me.blinkingcursorwidth.Size = New System.Drawing.Size(47, 23)
        Me.blinkingcursorwidth.TabIndex = 19
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(22, 98)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(94, 15)
        Me.Label44.TabIndex = 16
        Me.Label44.Text = "Scroll Bar Width:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(373, 39)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 15)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "Cursor Blinking Time:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        ' Label22 and Label23 both start at x 373 and their boxes at x 573. This leaves a fixed
        ' 200-pixel column for the captions; a longer caption would need the boxes moved right.
        Me.Label22.Location = New System.Drawing.Point(373, 11)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(126, 15)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "Blinking Cursor Width:"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.Preventnetworkautodiscovery)
        Me.GroupBox13.Controls.Add(Me.hideentire)
        Me.GroupBox13.Controls.Add(Me.disabledefaultadminand)
        Me.GroupBox13.Controls.Add(Me.setglobalnetworkoff)
        Me.GroupBox13.Controls.Add(Me.enablentlm2)
        Me.GroupBox13.Controls.Add(Me.DisablerecentsharesinNetworkPlaces)
        Me.GroupBox13.Controls.Add(Me.HidecomputerfromtheBrowserlist)
        Me.GroupBox13.Controls.Add(Me.Restrictaccessoveranonymousconnections)
        Me.GroupBox13.Controls.Add(Me.EnabletheNetworkAdapterOnboardProcessor)
        ' GroupBox13 spans y 128 to 280 (128 + 152), ending eight pixels above GroupBox19 at y
        ' 288. Horizontally it spans x 11 to 659, close to the page's 669-pixel width.
        Me.GroupBox13.Location = New System.Drawing.Point(11, 128)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Size = New System.Drawing.Size(648, 152)
        Me.GroupBox13.TabIndex = 15
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Network Tweaks"
        '
        'Preventnetworkautodiscovery
        '
        Me.Preventnetworkautodiscovery.AutoSize = True
        ' The network check boxes form two columns, x 9 and x 392, with rows near y 23, 48, 72, 96
        ' and 119. The right column has four entries and the left column has five.
        Me.Preventnetworkautodiscovery.Location = New System.Drawing.Point(392, 23)
        Me.Preventnetworkautodiscovery.Margin = New System.Windows.Forms.Padding(2)
        Me.Preventnetworkautodiscovery.Name = "Preventnetworkautodiscovery"
        Me.Preventnetworkautodiscovery.Size = New System.Drawing.Size(199, 19)
        ' All nine network check boxes share TabIndex 5. Their tab order therefore follows the
        ' order in which they were added to GroupBox13, starting with this box, not their
        ' positions on screen.
        Me.Preventnetworkautodiscovery.TabIndex = 5
        Me.Preventnetworkautodiscovery.Text = "Prevent Network Auto-Discovery"
        Me.ToolTip12.SetToolTip(Me.Preventnetworkautodiscovery, "Windows automatically tries to discover shared network resources by crawling netw" &
        "ork once LAN connectivity is established.")
        Me.Preventnetworkautodiscovery.UseVisualStyleBackColor = True
        '
        'hideentire
        '
        Me.hideentire.AutoSize = True
        Me.hideentire.Location = New System.Drawing.Point(9, 119)
        Me.hideentire.Margin = New System.Windows.Forms.Padding(2)
        Me.hideentire.Name = "hideentire"
        Me.hideentire.Size = New System.Drawing.Size(299, 19)
        Me.hideentire.TabIndex = 5
        Me.hideentire.Text = "Hide Entire Network From Network Neighbourhood"
        Me.ToolTip12.SetToolTip(Me.hideentire, "To prevent computers and devices on networks you connect to from being able to se" &
        "e your computer, you need to disable the network discovery setting.")
        Me.hideentire.UseVisualStyleBackColor = True
        '
        'disabledefaultadminand
        '
        Me.disabledefaultadminand.AutoSize = True
        Me.disabledefaultadminand.Location = New System.Drawing.Point(9, 96)
        Me.disabledefaultadminand.Margin = New System.Windows.Forms.Padding(2)
        Me.disabledefaultadminand.Name = "disabledefaultadminand"
        Me.disabledefaultadminand.Size = New System.Drawing.Size(291, 19)
        Me.disabledefaultadminand.TabIndex = 5
        Me.disabledefaultadminand.Text = "Disable Default Admin And Disk Drive Share Server"
        Me.ToolTip12.SetToolTip(Me.disabledefaultadminand, "It simply disables fileshares that are active on most versions of Windows.")
        Me.disabledefaultadminand.UseVisualStyleBackColor = True
        '
        'setglobalnetworkoff
        '
        Me.setglobalnetworkoff.AutoSize = True
        Me.setglobalnetworkoff.Location = New System.Drawing.Point(392, 98)
        Me.setglobalnetworkoff.Margin = New System.Windows.Forms.Padding(2)
        Me.setglobalnetworkoff.Name = "setglobalnetworkoff"
        Me.setglobalnetworkoff.Size = New System.Drawing.Size(212, 19)
        Me.setglobalnetworkoff.TabIndex = 5
        Me.setglobalnetworkoff.Text = "Set Global Network/Internet Offline"
        Me.ToolTip12.SetToolTip(Me.setglobalnetworkoff, "This option will make Internet Explorer run in offline mode.")
        Me.setglobalnetworkoff.UseVisualStyleBackColor = True
        '
        'enablentlm2
        '
        Me.enablentlm2.AutoSize = True
        Me.enablentlm2.Location = New System.Drawing.Point(392, 72)
        Me.enablentlm2.Margin = New System.Windows.Forms.Padding(2)
        Me.enablentlm2.Name = "enablentlm2"
        Me.enablentlm2.Size = New System.Drawing.Size(150, 19)
        Me.enablentlm2.TabIndex = 5
        Me.enablentlm2.Text = "Enable NTLM 2 Support"
        Me.ToolTip12.SetToolTip(Me.enablentlm2, "NT LAN Manager 2 (NTLM 2) enhances NTLM security by hardening the protocol agains" &
        "t many spoofing attacks.")
        Me.enablentlm2.UseVisualStyleBackColor = True
        '
        'DisablerecentsharesinNetworkPlaces
        '
        Me.DisablerecentsharesinNetworkPlaces.AutoSize = True
        Me.DisablerecentsharesinNetworkPlaces.Location = New System.Drawing.Point(9, 72)
        Me.DisablerecentsharesinNetworkPlaces.Margin = New System.Windows.Forms.Padding(2)
        Me.DisablerecentsharesinNetworkPlaces.Name = "DisablerecentsharesinNetworkPlaces"
        Me.DisablerecentsharesinNetworkPlaces.Size = New System.Drawing.Size(237, 19)
        Me.DisablerecentsharesinNetworkPlaces.TabIndex = 5
        Me.DisablerecentsharesinNetworkPlaces.Text = "Disable Recent Shares In Network Places"
        ' The three pieces are constant string literals joined with &. Constant expressions are
        ' combined into one string when the code is compiled, so splitting the text costs nothing
        ' at run time.
        Me.ToolTip12.SetToolTip(Me.DisablerecentsharesinNetworkPlaces, "When you open a document in the shared folder, Windows adds a shortcut of the sha" &
        "red folder to My Network Places. This tweak stops remote shared folders from bei" &
        "ng added to Network Places.")
        Me.DisablerecentsharesinNetworkPlaces.UseVisualStyleBackColor = True
        '
        'HidecomputerfromtheBrowserlist
        '
        Me.HidecomputerfromtheBrowserlist.AutoSize = True
        Me.HidecomputerfromtheBrowserlist.Location = New System.Drawing.Point(392, 48)
        Me.HidecomputerfromtheBrowserlist.Margin = New System.Windows.Forms.Padding(2)
        Me.HidecomputerfromtheBrowserlist.Name = "HidecomputerfromtheBrowserlist"
        Me.HidecomputerfromtheBrowserlist.Size = New System.Drawing.Size(227, 19)
        Me.HidecomputerfromtheBrowserlist.TabIndex = 5
        Me.HidecomputerfromtheBrowserlist.Text = "Hide Computer From The Browser List"
        Me.ToolTip12.SetToolTip(Me.HidecomputerfromtheBrowserlist, "If you have a secure server or workstation you wish to hide from the general brow" &
        "ser list, then enable this setting. ")
        Me.HidecomputerfromtheBrowserlist.UseVisualStyleBackColor = True
        '
        'Restrictaccessoveranonymousconnections
        '
        Me.Restrictaccessoveranonymousconnections.AutoSize = True
        Me.Restrictaccessoveranonymousconnections.Location = New System.Drawing.Point(9, 48)
        Me.Restrictaccessoveranonymousconnections.Margin = New System.Windows.Forms.Padding(2)
        Me.Restrictaccessoveranonymousconnections.Name = "Restrictaccessoveranonymousconnections"
        Me.Restrictaccessoveranonymousconnections.Size = New System.Drawing.Size(270, 19)
        Me.Restrictaccessoveranonymousconnections.TabIndex = 5
        Me.Restrictaccessoveranonymousconnections.Text = "Restrict Access Over Anonymous Connections"
        Me.ToolTip12.SetToolTip(Me.Restrictaccessoveranonymousconnections, "In Windows, anonymous users can list domain user names and enumerate share names" &
        ". This option helps in restricting it.")
        Me.Restrictaccessoveranonymousconnections.UseVisualStyleBackColor = True
        '
        'EnabletheNetworkAdapterOnboardProcessor
        '
        Me.EnabletheNetworkAdapterOnboardProcessor.AutoSize = True
        Me.EnabletheNetworkAdapterOnboardProcessor.Location = New System.Drawing.Point(9, 23)
        Me.EnabletheNetworkAdapterOnboardProcessor.Margin = New System.Windows.Forms.Padding(2)
        Me.EnabletheNetworkAdapterOnboardProcessor.Name = "EnabletheNetworkAdapterOnboardProcessor"
        Me.EnabletheNetworkAdapterOnboardProcessor.Size = New System.Drawing.Size(280, 19)
        Me.EnabletheNetworkAdapterOnboardProcessor.TabIndex = 5
        Me.EnabletheNetworkAdapterOnboardProcessor.Text = "Enable The Network Adapter Onboard Processor"
        Me.ToolTip12.SetToolTip(Me.EnabletheNetworkAdapterOnboardProcessor, "If your network adapter has an integrated processor, it can help free up your mai" &
        "n CPU and increase performance. ")
        Me.EnabletheNetworkAdapterOnboardProcessor.UseVisualStyleBackColor = True
        '
        'turnoffautomatictermination
        '
        Me.turnoffautomatictermination.AutoSize = True
        Me.turnoffautomatictermination.Location = New System.Drawing.Point(376, 64)
        Me.turnoffautomatictermination.Margin = New System.Windows.Forms.Padding(2)
        Me.turnoffautomatictermination.Name = "turnoffautomatictermination"
        Me.turnoffautomatictermination.Size = New System.Drawing.Size(264, 19)
        Me.turnoffautomatictermination.TabIndex = 7
        Me.turnoffautomatictermination.Text = "Turn Off Automatic Applications Termination"
        Me.ToolTip12.SetToolTip(Me.turnoffautomatictermination, "Windows comes with a feature which automatically closes all apps at shutdown, res" &
        "tart and sign out. It may cost unsaved work.")
        Me.turnoffautomatictermination.UseVisualStyleBackColor = True
        '
        'usesmalltaskbaricons
        '
        Me.usesmalltaskbaricons.AutoSize = True
        Me.usesmalltaskbaricons.Location = New System.Drawing.Point(11, 39)
        Me.usesmalltaskbaricons.Margin = New System.Windows.Forms.Padding(2)
        Me.usesmalltaskbaricons.Name = "usesmalltaskbaricons"
        Me.usesmalltaskbaricons.Size = New System.Drawing.Size(150, 19)
        Me.usesmalltaskbaricons.TabIndex = 8
        Me.usesmalltaskbaricons.Text = "Use Small Taskbar Icons"
        Me.ToolTip12.SetToolTip(Me.usesmalltaskbaricons, "It will make taskbar icons look smaller")
        Me.usesmalltaskbaricons.UseVisualStyleBackColor = True
        '
        'hideinactiveicons
        '
        Me.hideinactiveicons.AutoSize = True
        Me.hideinactiveicons.Location = New System.Drawing.Point(11, 64)
        Me.hideinactiveicons.Margin = New System.Windows.Forms.Padding(2)
        Me.hideinactiveicons.Name = "hideinactiveicons"
        Me.hideinactiveicons.Size = New System.Drawing.Size(250, 19)
        Me.hideinactiveicons.TabIndex = 5
        Me.hideinactiveicons.Text = "Hide Inactive Icons From Notification Area"
        Me.ToolTip12.SetToolTip(Me.hideinactiveicons, "This option will hide those icons from notification area which are not being used")
        Me.hideinactiveicons.UseVisualStyleBackColor = True
        '
        'TroubleshootUWT
        '
        Me.TroubleshootUWT.Controls.Add(Me.Button4)
        Me.TroubleshootUWT.Controls.Add(Me.Label41)
        Me.TroubleshootUWT.Controls.Add(Me.LinkLabel10)
        Me.TroubleshootUWT.Controls.Add(Me.Label40)
        Me.TroubleshootUWT.Controls.Add(Me.Solution2)
        Me.TroubleshootUWT.Controls.Add(Me.Label39)
        Me.TroubleshootUWT.Controls.Add(Me.Solution1)
        Me.TroubleshootUWT.Controls.Add(Me.Label38)
        ' Location (4, 24) and the 669 by 486 size match the About page below, so both pages
        ' occupy the tab control's display area in the same way.
        Me.TroubleshootUWT.Location = New System.Drawing.Point(4, 24)
        Me.TroubleshootUWT.Name = "TroubleshootUWT"
        Me.TroubleshootUWT.Padding = New System.Windows.Forms.Padding(3)
        Me.TroubleshootUWT.Size = New System.Drawing.Size(669, 486)
        Me.TroubleshootUWT.TabIndex = 22
        Me.TroubleshootUWT.Text = "Troubleshooting UWT"
        Me.TroubleshootUWT.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(560, 82)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(84, 30)
        Me.Button4.TabIndex = 8
        Me.Button4.Text = "Solution"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(16, 90)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(267, 15)
        Me.Label41.TabIndex = 7
        Me.Label41.Text = "3. Where is Restore Defaults option? I can't find it."
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        ' HoverUnderline draws the underline only while the pointer is over the link, leaving the
        ' text plain otherwise.
        Me.LinkLabel10.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel10.Location = New System.Drawing.Point(557, 325)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(74, 15)
        Me.LinkLabel10.TabIndex = 6
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "Support Link"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(16, 325)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(294, 15)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = "If you have any issues, you can reach out to us via this:"
        '
        'Solution2
        '
        Me.Solution2.Location = New System.Drawing.Point(560, 46)
        Me.Solution2.Name = "Solution2"
        Me.Solution2.Size = New System.Drawing.Size(84, 30)
        Me.Solution2.TabIndex = 1
        Me.Solution2.Text = "Solution"
        Me.Solution2.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(16, 54)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(364, 15)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "2. Why can't I create restore points directly from within the tweaker?"
        '
        'Solution1
        '
        Me.Solution1.Location = New System.Drawing.Point(560, 10)
        Me.Solution1.Name = "Solution1"
        Me.Solution1.Size = New System.Drawing.Size(84, 30)
        Me.Solution1.TabIndex = 1
        Me.Solution1.Text = "Solution"
        Me.Solution1.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(16, 18)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(165, 15)
        Me.Label38.TabIndex = 0
        Me.Label38.Text = "1. Tweaks not getting applied?"
        '
        'About
        '
        Me.About.Controls.Add(Me.LinkLabel5)
        Me.About.Controls.Add(Me.LinkLabel7)
        Me.About.Controls.Add(Me.LinkLabel4)
        Me.About.Controls.Add(Me.LinkLabel6)
        Me.About.Controls.Add(Me.LinkLabel2)
        Me.About.Controls.Add(Me.LinkLabel1)
        Me.About.Controls.Add(Me.Label47)
        Me.About.Controls.Add(Me.Label43)
        Me.About.Controls.Add(Me.Label42)
        Me.About.Controls.Add(Me.Label29)
        Me.About.Controls.Add(Me.Label28)
        Me.About.Controls.Add(Me.Label10)
        Me.About.Controls.Add(Me.RichTextBox2)
        ' Children that set no Font of their own inherit this 9-point font instead of the form's
        ' 11.25-point Semilight font. That is why most labels and links on this page render at 9
        ' points.
        Me.About.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.About.Location = New System.Drawing.Point(4, 24)
        Me.About.Margin = New System.Windows.Forms.Padding(2)
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(669, 486)
        Me.About.TabIndex = 14
        Me.About.Text = "About"
        Me.About.UseVisualStyleBackColor = True
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel5.Location = New System.Drawing.Point(342, 449)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(166, 15)
        Me.LinkLabel5.TabIndex = 3
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Report A Bug/Feature Request"
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        ' This Font overload fixes the unit as points and passes GDI character set 0, the ANSI
        ' set. At size 12 the Changelog link is larger than the 9-point page text, and it sits
        ' level with the 12-point heading Label10 at y 11.
        Me.LinkLabel7.Font = New System.Drawing.Font("Segoe UI Semilight", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        ' The link spans x 570 to 655 (570 + 85), which places its right edge at the right edge of
        ' RichTextBox2 (15 + 639 = 654).
        Me.LinkLabel7.Location = New System.Drawing.Point(570, 11)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(85, 21)
        Me.LinkLabel7.TabIndex = 3
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "Changelog"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel4.Location = New System.Drawing.Point(222, 449)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(106, 15)
        Me.LinkLabel4.TabIndex = 3
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Check For Updates"
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel6.Location = New System.Drawing.Point(139, 449)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(69, 15)
        Me.LinkLabel6.TabIndex = 3
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Home Page"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.Location = New System.Drawing.Point(83, 417)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(68, 15)
        Me.LinkLabel2.TabIndex = 3
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Jordan Reyes"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        ' This link sits on the Publisher row at x 83, to the right of its caption Label28 (x 15,
        ' y 388). The Developer row repeats the same layout 29 pixels lower at y 417.
        Me.LinkLabel1.Location = New System.Drawing.Point(83, 388)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(106, 15)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Contoso Publishing"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        ' The footer row at y 449 is built from separate labels with two-pixel gaps. LinkLabel6
        ' runs from x 139 to 208, then the bar at 210 to 220, then LinkLabel4 from 222 to 328,
        ' then this bar at 330 to 340, then LinkLabel5 from 342. Changing any link's text length
        ' means shifting everything after it.
        Me.Label47.Location = New System.Drawing.Point(330, 449)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(10, 15)
        Me.Label47.TabIndex = 2
        Me.Label47.Text = "|"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(210, 449)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(10, 15)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "|"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(15, 449)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(118, 15)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "Feedback && Support:"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(15, 417)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(63, 15)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Developer:"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(15, 388)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(59, 15)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Publisher:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label10.Location = New System.Drawing.Point(13, 11)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(248, 21)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Ultimate Windows Tweaker 3.0.0.0"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        ' The text box spans y 44 to 373 (44 + 329), ending fifteen pixels above the Publisher row
        ' at y 388.
        Me.RichTextBox2.Location = New System.Drawing.Point(15, 44)
        Me.RichTextBox2.Name = "RichTextBox2"
        ' ReadOnly stops the user from editing the text but still allows selecting and copying it.
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(639, 329)
        Me.RichTextBox2.TabIndex = 0
        ' The About text is kept in the form's resource file under the key RichTextBox2.Text.
        ' GetString returns Nothing when that key is absent, which leaves the box empty instead of
        ' raising an error.
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        ' BackColor takes effect here because FlatStyle is Flat and UseVisualStyleBackColor is
        ' False at the end of this block. MouseDownBackColor equals BackColor, so pressing the
        ' button shows no colour change, while hovering turns it RoyalBlue. Button3, Button5 and
        ' ExecutiveInfoBar repeat the same styling.
        Me.Button1.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button1.ForeColor = System.Drawing.Color.White
        ' Button1 spans x 772 to 872, leaving eight pixels before the 880-pixel client edge. Its
        ' bottom at 578 (548 + 30) leaves six pixels below. Because AutoSize is True, longer text
        ' widens the button past this size and can push it beyond those margins.
        Me.Button1.Location = New System.Drawing.Point(772, 548)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 30)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Apply Tweaks"
        ' This tooltip explains that the button applies only the page currently in view. Like
        ' every ToolTip12 text, it appears only while ToolTip12 is active.
        Me.ToolTip12.SetToolTip(Me.Button1, "Applies only to currently viewing section")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Bitmaps|*.bmp"
        '
        'ToolTip12
        '
        Me.ToolTip12.Active = False
        ' Active is set to False just above, so none of the ToolTip12 texts appear until something
        ' sets it to True. Once active, a balloon shows after 500 ms and stays up for 10 seconds.
        ' Moving to another control shows its balloon again after 100 ms.
        Me.ToolTip12.AutoPopDelay = 10000
        Me.ToolTip12.InitialDelay = 500
        ' Balloon style combined with the Info icon and the "What is this?" title gives every
        ' ToolTip12 entry the same framed look.
        Me.ToolTip12.IsBalloon = True
        Me.ToolTip12.ReshowDelay = 100
        Me.ToolTip12.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip12.ToolTipTitle = "What is this?"
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button3.ForeColor = System.Drawing.Color.White
        ' Close spans x 684 to 760, leaving a twelve-pixel gap before Apply Tweaks at x 772.
        Me.Button3.Location = New System.Drawing.Point(684, 548)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(76, 30)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.BackColor = System.Drawing.Color.DodgerBlue
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button5.ForeColor = System.Drawing.Color.White
        Me.Button5.Location = New System.Drawing.Point(198, 548)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(135, 30)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Create Restore Point"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Ultimate Windows Tweaker 4"
        ' Because Visible is True here, the icon appears in the notification area as soon as this
        ' line runs, before the form itself is shown.
        Me.NotifyIcon1.Visible = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'tooltip
        '
        Me.tooltip.AutoEllipsis = True
        Me.tooltip.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.tooltip.Location = New System.Drawing.Point(199, 522)
        Me.tooltip.Name = "tooltip"
        ' The status label spans x 199 to 872 (199 + 673), so its edges line up with Button5 on
        ' the left and Button1 on the right. AutoEllipsis, set just above, cuts longer text to fit
        ' those 673 pixels.
        Me.tooltip.Size = New System.Drawing.Size(673, 15)
        Me.tooltip.TabIndex = 5
        Me.tooltip.Text = "Jordan Reyes"
        '
        'ExecutiveInfoBar
        '
        Me.ExecutiveInfoBar.AutoSize = True
        Me.ExecutiveInfoBar.BackColor = System.Drawing.Color.DodgerBlue
        Me.ExecutiveInfoBar.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.ExecutiveInfoBar.FlatAppearance.BorderSize = 0
        Me.ExecutiveInfoBar.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.ExecutiveInfoBar.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.ExecutiveInfoBar.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ExecutiveInfoBar.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ExecutiveInfoBar.ForeColor = System.Drawing.Color.White
        ' The left group of buttons runs Button5 from x 198 to 333 and this button from x 351 to
        ' 486, an eighteen-pixel gap. Both are 135 pixels wide, so the pair looks uniform.
        Me.ExecutiveInfoBar.Location = New System.Drawing.Point(351, 548)
        Me.ExecutiveInfoBar.Margin = New System.Windows.Forms.Padding(2)
        Me.ExecutiveInfoBar.Name = "ExecutiveInfoBar"
        Me.ExecutiveInfoBar.Size = New System.Drawing.Size(135, 30)
        Me.ExecutiveInfoBar.TabIndex = 4
        Me.ExecutiveInfoBar.Text = "Extended Info Bar"
        Me.ExecutiveInfoBar.UseVisualStyleBackColor = False
        '
        'App1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        ' Scaling uses the current DPI over the 96 given in AutoScaleDimensions. At 144 DPI the
        ' factor is 1.5, so the 880 by 584 client area becomes 1320 by 876, and every location and
        ' size above scales by the same factor.
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        ' The client height of 584 fits the bottom row exactly: the buttons end at y 578 (548 +
        ' 30), leaving six pixels below them.
        Me.ClientSize = New System.Drawing.Size(880, 584)
        ' The index in the form's Controls collection is the z-order, with index 0 frontmost. The
        ' status label added first is therefore drawn above everything else, and TabControl1,
        ' added last, lies underneath all other controls.
        Me.Controls.Add(Me.tooltip)
        Me.Controls.Add(Me.ExecutiveInfoBar)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Segoe UI Semilight", 11.25!)
        ' FixedDialog stops resizing by dragging, and MaximizeBox False removes the maximize
        ' button. Together they keep the fixed pixel layout above from being stretched.
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        ' The icon comes from the same resource file as the notification icon. ShowIcon False
        ' keeps it out of the title bar.
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "App1"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ultimate Windows Tweaker 4.8"
        ' From here each container is resumed. ResumeLayout(False) re-enables layout without
        ' running it, and a following PerformLayout forces one layout pass immediately, which
        ' AutoSize children need to settle their sizes.
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        ' EndInit ends the initialisation phase of a control that implements ISupportInitialize,
        ' so any checks it deferred now run with all its properties set. Panel1 is resumed before
        ' its SplitContainer, so the panel's layout is settled first.
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.SysInfo.ResumeLayout(False)
        Me.SysInfo.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Taskbar1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        ' These value controls are closed out right after GroupBox7 resumes. Each EndInit checks
        ' only its own control's values, so their order among themselves does not change the
        ' result.
        CType(Me.val, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.slide1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.delaytime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rightmargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.leftmargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bottommargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.topmargin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.minthumbnail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.maxthumbnail, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.FileExplorer.ResumeLayout(False)
        Me.FileExplorer.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        ' GroupBox16 is resumed without a PerformLayout, as are a few other containers below. Its
        ' layout runs the next time one is triggered, for example by its parent's PerformLayout.
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.UniversalUI.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.setNotifDisplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.notificationsdisplay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.slideshowdura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Windows_10.ResumeLayout(False)
        Me.Windows_10.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.ThisPc.ResumeLayout(False)
        Me.ThisPc.PerformLayout()
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.UserAccounts.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Performance.ResumeLayout(False)
        Me.Performance.PerformLayout()
        ' As elsewhere, the number boxes and sliders are closed with EndInit right after their
        ' page resumes. Any value left outside its Minimum to Maximum range is brought back into
        ' range at this point.
        CType(Me.third, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.second, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.first, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.thirdbar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secondbar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.firstbar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Privacy.ResumeLayout(False)
        Me.Privacy.PerformLayout()
        Me.Security.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.IE.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.MicrosoftEdge.ResumeLayout(False)
        Me.MicrosoftEdge.PerformLayout()
        ' The four delay controls are closed together right after the MicrosoftEdge page resumes.
        CType(Me.TextHideDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextShowDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabPreShowDelay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabPreHideDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.UniversalApps.ResumeLayout(False)
        Me.UniversalApps.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.currenticonsize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.iconsize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DesktopContextMenu.ResumeLayout(False)
        Me.DesktopContextMenu.PerformLayout()
        Me.DesktopContextMenu2.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.OtherContextMenus.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        ' The Additional page resumes before its own number box and slider receive EndInit. Both
        ' hold a Value of 100 inside their 100 to 1000 range, so the checks in the next two calls
        ' leave them unchanged.
        Me.Additional.ResumeLayout(False)
        Me.Additional.PerformLayout()
        CType(Me.TextScrollWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.scrollbarwidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        ' cursorblinkingtime keeps its default Value of 0 within 0 to 5000, so this EndInit
        ' changes nothing. The same holds for blinkingcursorwidth, with its range of 0 to 50.
        CType(Me.cursorblinkingtime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blinkingcursorwidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.TroubleshootUWT.ResumeLayout(False)
        Me.TroubleshootUWT.PerformLayout()
        ' The About page resumes after the troubleshooting page. Both use PerformLayout because
        ' their labels and links are AutoSize.
        Me.About.ResumeLayout(False)
        Me.About.PerformLayout()
        ' The form itself is resumed last, after every child container, so its final PerformLayout
        ' sees the settled sizes of all pages and of the bottom row of buttons.
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
