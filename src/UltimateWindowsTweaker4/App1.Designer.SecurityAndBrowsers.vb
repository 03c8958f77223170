Partial Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This method only assigns layout, text and tooltip properties; it creates no controls. Every
    ''' Me.x it touches, ToolTip12 included, must already hold an instance when it runs, or the
    ''' first assignment to that field throws NullReferenceException. DebuggerStepThrough tells the
    ''' debugger to step over the whole method rather than into it, so single-stepping from the
    ''' caller passes these assignments in one step.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSecurityAndBrowsers()
        ' Location is in pixels, relative to the client area of the container the control sits in,
        ' not to the form. The check boxes in this first block form two columns, at x = 20 and x =
        ' 419, which are 399 pixels apart. Rows fall every 32 pixels: 16, 48, 80, 112, 144 and
        ' 176.
        Me.disableapplicationtel.Location = New System.Drawing.Point(419, 176)
        Me.disableapplicationtel.Name = "disableapplicationtel"
        ' AutoSize is not switched on for this check box in this method, unlike its neighbours
        ' below. So 182 by 19 is the fixed box it draws in, and a longer Text would be cut off
        ' instead of widening the control.
        Me.disableapplicationtel.Size = New System.Drawing.Size(182, 19)
        ' Many controls in this method share TabIndex 0. Windows Forms orders keyboard focus
        ' inside one parent by TabIndex and breaks ties by each control's position in the parent's
        ' Controls collection. Equal values are legal, but they leave the Tab order to insertion
        ' order.
        Me.disableapplicationtel.TabIndex = 0
        Me.disableapplicationtel.Text = "Disable Application Telemetry"
        ' One ToolTip12 component serves every control on these pages. SetToolTip stores the text
        ' per control, so calling it again for the same control replaces the earlier text rather
        ' than adding a second tip.
        Me.ToolTip12.SetToolTip(Me.disableapplicationtel, "Application Telemetry tracks usage of annonymous apps and programs.")
        Me.disableapplicationtel.UseVisualStyleBackColor = True
        '
        'disableinventorycollector
        '
        Me.disableinventorycollector.AutoSize = True
        ' This is the second row from the bottom of the right-hand column. Because AutoSize is on
        ' here, the check box's width follows its Text.
        Me.disableinventorycollector.Location = New System.Drawing.Point(419, 144)
        Me.disableinventorycollector.Name = "disableinventorycollector"
        ' With AutoSize True the control recomputes its width and height from Text and Font
        ' whenever either changes. This Size is therefore only the starting value: changing the
        ' Text to something longer is enough to widen the check box, and nothing else needs
        ' editing.
        Me.disableinventorycollector.Size = New System.Drawing.Size(168, 19)
        Me.disableinventorycollector.TabIndex = 0
        Me.disableinventorycollector.Text = "Disable Inventory Collector"
        Me.ToolTip12.SetToolTip(Me.disableinventorycollector, "Inventory Collector collects data about apps,drivers, devices etc.")
        Me.disableinventorycollector.UseVisualStyleBackColor = True
        '
        'Disablestepsrecorder
        '
        Me.Disablestepsrecorder.AutoSize = True
        Me.Disablestepsrecorder.Location = New System.Drawing.Point(419, 112)
        Me.Disablestepsrecorder.Name = "Disablestepsrecorder"
        Me.Disablestepsrecorder.Size = New System.Drawing.Size(145, 19)
        Me.Disablestepsrecorder.TabIndex = 0
        Me.Disablestepsrecorder.Text = "Disable Steps Recorder"
        ' The ampersand and underscore join two string constants across a physical line break, so
        ' the tooltip is one continuous string. The split falls mid-word, which has no effect on
        ' what is displayed.
        Me.ToolTip12.SetToolTip(Me.Disablestepsrecorder, "Steps Recorder tracks various user movements like user copied a file, pasted it" & _
        " etc. It may also track sensitive input.")
        Me.Disablestepsrecorder.UseVisualStyleBackColor = True
        '
        'disablewindowsfeedback
        '
        Me.disablewindowsfeedback.AutoSize = True
        ' The right-hand column of this block has controls at 16, 48, 112, 144 and 176. Its 80 row
        ' is left empty, so this check box is followed by a 64-pixel jump to Disablestepsrecorder.
        Me.disablewindowsfeedback.Location = New System.Drawing.Point(419, 48)
        Me.disablewindowsfeedback.Name = "disablewindowsfeedback"
        Me.disablewindowsfeedback.Size = New System.Drawing.Size(219, 19)
        Me.disablewindowsfeedback.TabIndex = 0
        Me.disablewindowsfeedback.Text = "Disable Windows Feedback Requests"
        Me.ToolTip12.SetToolTip(Me.disablewindowsfeedback, "By default, Windows asks for your feedback in 2-4 days.")
        Me.disablewindowsfeedback.UseVisualStyleBackColor = True
        '
        'disablecortana
        '
        Me.disablecortana.AutoSize = True
        ' The left-hand column, at x = 20, is filled at every row from 16 to 176. Read in
        ' declaration order from here it runs upward: 176, 144, 112, 80, 48, then
        ' disableapptelemetry at 16.
        Me.disablecortana.Location = New System.Drawing.Point(20, 176)
        Me.disablecortana.Name = "disablecortana"
        Me.disablecortana.Size = New System.Drawing.Size(109, 19)
        Me.disablecortana.TabIndex = 0
        Me.disablecortana.Text = "Disable Cortana"
        Me.ToolTip12.SetToolTip(Me.disablecortana, "If already activated, it will disable personal voice-assistant Cortana.")
        Me.disablecortana.UseVisualStyleBackColor = True
        '
        'Disablewebsearch
        '
        Me.Disablewebsearch.AutoSize = True
        Me.Disablewebsearch.Location = New System.Drawing.Point(20, 144)
        Me.Disablewebsearch.Name = "Disablewebsearch"
        Me.Disablewebsearch.Size = New System.Drawing.Size(198, 19)
        Me.Disablewebsearch.TabIndex = 0
        Me.Disablewebsearch.Text = "Disable Taskbar Bing Web Search"
        ' Like the other concatenated tooltips, this one is a single string at run time. Any edit
        ' to the wording can move the split point freely, as long as both pieces stay inside
        ' quotes.
        Me.ToolTip12.SetToolTip(Me.Disablewebsearch, "In Windows 10 Taskbar, you can search for local files as well as web. This will " & _
        "help you disable web results.")
        Me.Disablewebsearch.UseVisualStyleBackColor = True
        '
        'disablehanddatasharing
        '
        Me.disablehanddatasharing.AutoSize = True
        Me.disablehanddatasharing.Location = New System.Drawing.Point(20, 112)
        Me.disablehanddatasharing.Name = "disablehanddatasharing"
        Me.disablehanddatasharing.Size = New System.Drawing.Size(203, 19)
        Me.disablehanddatasharing.TabIndex = 0
        Me.disablehanddatasharing.Text = "Disable Handwriting Data Sharing"
        Me.ToolTip12.SetToolTip(Me.disablehanddatasharing, "If you use handwriting tool, this tweak will save your handwriting data from bein" & _
        "g shared.")
        Me.disablehanddatasharing.UseVisualStyleBackColor = True
        '
        'disableandresetadid
        '
        Me.disableandresetadid.AutoSize = True
        Me.disableandresetadid.Location = New System.Drawing.Point(20, 80)
        Me.disableandresetadid.Name = "disableandresetadid"
        Me.disableandresetadid.Size = New System.Drawing.Size(197, 19)
        Me.disableandresetadid.TabIndex = 0
        Me.disableandresetadid.Text = "Disable And Reset Advertising ID"
        Me.ToolTip12.SetToolTip(Me.disableandresetadid, "Advertising ID helps you identify and keeps track of advertising data.")
        Me.disableandresetadid.UseVisualStyleBackColor = True
        '
        'disablebiometrics
        '
        Me.disablebiometrics.AutoSize = True
        Me.disablebiometrics.Location = New System.Drawing.Point(20, 48)
        Me.disablebiometrics.Name = "disablebiometrics"
        Me.disablebiometrics.Size = New System.Drawing.Size(123, 19)
        Me.disablebiometrics.TabIndex = 0
        Me.disablebiometrics.Text = "Disable Biometrics"
        Me.ToolTip12.SetToolTip(Me.disablebiometrics, "This will disable any type of biometrics for this device.")
        Me.disablebiometrics.UseVisualStyleBackColor = True
        '
        'DisableWinUpdateSharing
        '
        Me.DisableWinUpdateSharing.AutoSize = True
        ' This check box heads the right-hand column at y = 16, level with disableapptelemetry at
        ' the top of the left-hand column. Each row of this block therefore pairs one left and one
        ' right control at the same height, except the empty right-hand row at 80.
        Me.DisableWinUpdateSharing.Location = New System.Drawing.Point(419, 16)
        Me.DisableWinUpdateSharing.Name = "DisableWinUpdateSharing"
        Me.DisableWinUpdateSharing.Size = New System.Drawing.Size(200, 19)
        Me.DisableWinUpdateSharing.TabIndex = 0
        Me.DisableWinUpdateSharing.Text = "Disable Windows Update Sharing"
        Me.ToolTip12.SetToolTip(Me.DisableWinUpdateSharing, "Stop Windows Update from being shared over Internet using this tweak.")
        Me.DisableWinUpdateSharing.UseVisualStyleBackColor = True
        '
        'disableapptelemetry
        '
        Me.disableapptelemetry.AutoSize = True
        Me.disableapptelemetry.Location = New System.Drawing.Point(20, 16)
        Me.disableapptelemetry.Name = "disableapptelemetry"
        Me.disableapptelemetry.Size = New System.Drawing.Size(118, 19)
        Me.disableapptelemetry.TabIndex = 0
        Me.disableapptelemetry.Text = "Disable Telemetry"
        Me.ToolTip12.SetToolTip(Me.disableapptelemetry, "It detects diagonostic and usage data of user and sends to Microsoft.")
        Me.disableapptelemetry.UseVisualStyleBackColor = True
        '
        'Security
        '
        Me.Security.Controls.Add(Me.GroupBox11)
        Me.Security.Controls.Add(Me.GroupBox4)
        ' The 9.0! literal is a Single because of the ! suffix. Font is an ambient property:
        ' children that set no Font of their own inherit this 9-point Segoe UI, and none of the
        ' controls on this page sets one in this method.
        Me.Security.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        ' Location (4, 24) and Size 669 by 486 are identical for all four tab pages set up in this
        ' method: Security, IE, MicrosoftEdge and UniversalApps. Content laid out against one
        ' page's height fits the others.
        Me.Security.Location = New System.Drawing.Point(4, 24)
        ' Margin is read by layout containers such as FlowLayoutPanel and by alignment guides.
        ' Controls placed with absolute Location values, as everything here is, are not moved by
        ' it.
        Me.Security.Margin = New System.Windows.Forms.Padding(2)
        Me.Security.Name = "Security"
        Me.Security.Size = New System.Drawing.Size(669, 486)
        ' For a tab page, TabIndex does not decide its place in the tab strip. That place comes
        ' from the page's order in the owning TabControl's TabPages collection.
        Me.Security.TabIndex = 5
        Me.Security.Text = "Security Settings"
        ' With UseVisualStyleBackColor True, the page paints the themed tab-page background rather
        ' than its BackColor whenever visual styles are active.
        Me.Security.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label2)
        Me.GroupBox11.Controls.Add(Me.disableonedrive)
        Me.GroupBox11.Controls.Add(Me.turnoffuser)
        Me.GroupBox11.Controls.Add(Me.disablewindowsdefender)
        Me.GroupBox11.Controls.Add(Me.disabledisplayper)
        Me.GroupBox11.Controls.Add(Me.disableaccesstotaskbarcon)
        Me.GroupBox11.Controls.Add(Me.disablewinupdate)
        Me.GroupBox11.Controls.Add(Me.disablewinmobilitycenter)
        Me.GroupBox11.Controls.Add(Me.disablechangingwallpaper)
        Me.GroupBox11.Controls.Add(Me.restrictaccesstotaskbarandstart)
        Me.GroupBox11.Controls.Add(Me.disableexplorercontextmenu)
        Me.GroupBox11.Controls.Add(Me.disablewinerrorreporting)
        ' GroupBox11 starts at y = 238 and is 188 tall, so it ends at 426, inside the 486-pixel
        ' page. GroupBox4 above it ends at 10 + 224 = 234, leaving a 4-pixel gap between the two
        ' boxes.
        Me.GroupBox11.Location = New System.Drawing.Point(9, 238)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Name = "GroupBox11"
        ' Padding shrinks the area a container gives to docked or anchored layout. Children placed
        ' purely by Location, as all of this group's children are, keep their positions whatever
        ' value it has.
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Size = New System.Drawing.Size(654, 188)
        Me.GroupBox11.TabIndex = 1
        ' With TabStop False, the group box itself never takes focus. Tab moves straight into its
        ' children and visits them in their own TabIndex order.
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Windows"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(11, 145)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(349, 35)
        Me.Label2.TabIndex = 19
        ' The second string piece is indented differently from the other continuations.
        ' Indentation after a line continuation is ignored, so the result is the same single
        ' string.
        Me.Label2.Text = "To disable automatic downloading of Windows Updates (not recommended), you can di" & _
    "sable Windows Update Service."
        '
        'disableonedrive
        '
        Me.disableonedrive.AutoSize = True
        ' disableonedrive shares the 115 row with disablewindowsdefender in the left-hand column.
        ' Together they are the bottom pair of the two-column grid before the lower row at
        ' 145–150.
        Me.disableonedrive.Location = New System.Drawing.Point(379, 115)
        Me.disableonedrive.Margin = New System.Windows.Forms.Padding(2)
        Me.disableonedrive.Name = "disableonedrive"
        Me.disableonedrive.Size = New System.Drawing.Size(116, 19)
        ' Tab order inside GroupBox11 follows TabIndex, not position on screen. The trace runs:
        ' disablewinupdate (3), turnoffuser (5), then the five controls with 10 in Controls order,
        ' which are disabledisplayper, disableaccesstotaskbarcon, disablechangingwallpaper,
        ' restrictaccesstotaskbarandstart and disableexplorercontextmenu. After them come
        ' disableonedrive (11), disablewindowsdefender (12), disablewinmobilitycenter (14) and
        ' disablewinerrorreporting (18).
        Me.disableonedrive.TabIndex = 11
        Me.disableonedrive.Text = "Disable OneDrive"
        Me.ToolTip12.SetToolTip(Me.disableonedrive, "Disabling OneDrive may also disable any syncing. You may also lose some data whic" & _
        "h was transferred to your system.")
        Me.disableonedrive.UseVisualStyleBackColor = True
        '
        'turnoffuser
        '
        Me.turnoffuser.AutoSize = True
        ' turnoffuser is the second row (y = 46) of the right-hand column. It pairs with
        ' disableaccesstotaskbarcon at the same height on the left.
        Me.turnoffuser.Location = New System.Drawing.Point(379, 46)
        Me.turnoffuser.Margin = New System.Windows.Forms.Padding(2)
        Me.turnoffuser.Name = "turnoffuser"
        Me.turnoffuser.Size = New System.Drawing.Size(143, 19)
        Me.turnoffuser.TabIndex = 5
        Me.turnoffuser.Text = "Turn Off User Tracking"
        Me.ToolTip12.SetToolTip(Me.turnoffuser, "This will prevent the system from tracking the user activities like showing recen" & _
        "ts in jumplists etc.")
        Me.turnoffuser.UseVisualStyleBackColor = True
        '
        'disablewindowsdefender
        '
        Me.disablewindowsdefender.AutoSize = True
        Me.disablewindowsdefender.Location = New System.Drawing.Point(14, 115)
        Me.disablewindowsdefender.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewindowsdefender.Name = "disablewindowsdefender"
        Me.disablewindowsdefender.Size = New System.Drawing.Size(167, 19)
        Me.disablewindowsdefender.TabIndex = 12
        Me.disablewindowsdefender.Text = "Disable Windows Defender"
        Me.ToolTip12.SetToolTip(Me.disablewindowsdefender, "If you don't have any other security tool, we don't recomment disabling Defender." & _
        "")
        Me.disablewindowsdefender.UseVisualStyleBackColor = True
        '
        'disabledisplayper
        '
        Me.disabledisplayper.AutoSize = True
        ' The right-hand column of GroupBox11 from top to bottom is disablechangingwallpaper (23),
        ' turnoffuser (46), disabledisplayper (69), disablewinmobilitycenter (92), disableonedrive
        ' (115) and disablewinupdate (150).
        Me.disabledisplayper.Location = New System.Drawing.Point(379, 69)
        Me.disabledisplayper.Margin = New System.Windows.Forms.Padding(2)
        Me.disabledisplayper.Name = "disabledisplayper"
        Me.disabledisplayper.Size = New System.Drawing.Size(188, 19)
        Me.disabledisplayper.TabIndex = 10
        Me.disabledisplayper.Text = "Disable Display Personalization"
        Me.ToolTip12.SetToolTip(Me.disabledisplayper, "This will simply disable access to Personalization settings.")
        Me.disabledisplayper.UseVisualStyleBackColor = True
        '
        'disableaccesstotaskbarcon
        '
        Me.disableaccesstotaskbarcon.AutoSize = True
        ' The left-hand column of GroupBox11 from top to bottom is disableexplorercontextmenu
        ' (23), disableaccesstotaskbarcon (46), restrictaccesstotaskbarandstart (69),
        ' disablewinerrorreporting (92), disablewindowsdefender (115) and Label2 (145).
        Me.disableaccesstotaskbarcon.Location = New System.Drawing.Point(14, 46)
        Me.disableaccesstotaskbarcon.Margin = New System.Windows.Forms.Padding(2)
        Me.disableaccesstotaskbarcon.Name = "disableaccesstotaskbarcon"
        Me.disableaccesstotaskbarcon.Size = New System.Drawing.Size(239, 19)
        Me.disableaccesstotaskbarcon.TabIndex = 10
        Me.disableaccesstotaskbarcon.Text = "Disable Access To Taskbar Context Menu"
        Me.ToolTip12.SetToolTip(Me.disableaccesstotaskbarcon, "This option will simply restrict taskbar's right click menu from opening")
        Me.disableaccesstotaskbarcon.UseVisualStyleBackColor = True
        '
        'disablewinupdate
        '
        Me.disablewinupdate.AutoSize = True
        ' disablewinupdate is placed 35 pixels below disableonedrive rather than the usual 23.
        ' That puts it level with Label2 at y = 145, whose text refers to the Windows Update
        ' Service.
        Me.disablewinupdate.Location = New System.Drawing.Point(379, 150)
        Me.disablewinupdate.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinupdate.Name = "disablewinupdate"
        Me.disablewinupdate.Size = New System.Drawing.Size(197, 19)
        Me.disablewinupdate.TabIndex = 3
        Me.disablewinupdate.Text = "Disable Windows Update Service"
        Me.ToolTip12.SetToolTip(Me.disablewinupdate, "If you want to stop automatic update downloads, this option may help.")
        Me.disablewinupdate.UseVisualStyleBackColor = True
        '
        'disablewinmobilitycenter
        '
        Me.disablewinmobilitycenter.AutoSize = True
        Me.disablewinmobilitycenter.Location = New System.Drawing.Point(379, 92)
        Me.disablewinmobilitycenter.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinmobilitycenter.Name = "disablewinmobilitycenter"
        Me.disablewinmobilitycenter.Size = New System.Drawing.Size(201, 19)
        Me.disablewinmobilitycenter.TabIndex = 14
        Me.disablewinmobilitycenter.Text = "Disable Windows Mobility Center"
        Me.ToolTip12.SetToolTip(Me.disablewinmobilitycenter, "This will simply disable access to Windows Mobility Center.")
        Me.disablewinmobilitycenter.UseVisualStyleBackColor = True
        '
        'disablechangingwallpaper
        '
        Me.disablechangingwallpaper.AutoSize = True
        ' The right-hand column of GroupBox11 starts at y = 23, the same top row as
        ' disableexplorercontextmenu on the left.
        Me.disablechangingwallpaper.Location = New System.Drawing.Point(379, 23)
        Me.disablechangingwallpaper.Margin = New System.Windows.Forms.Padding(2)
        Me.disablechangingwallpaper.Name = "disablechangingwallpaper"
        Me.disablechangingwallpaper.Size = New System.Drawing.Size(175, 19)
        Me.disablechangingwallpaper.TabIndex = 10
        Me.disablechangingwallpaper.Text = "Disable Changing Wallpaper"
        Me.ToolTip12.SetToolTip(Me.disablechangingwallpaper, "It will disable any action to bring changes to desktop background.")
        Me.disablechangingwallpaper.UseVisualStyleBackColor = True
        '
        'restrictaccesstotaskbarandstart
        '
        Me.restrictaccesstotaskbarandstart.AutoSize = True
        Me.restrictaccesstotaskbarandstart.Location = New System.Drawing.Point(14, 69)
        Me.restrictaccesstotaskbarandstart.Margin = New System.Windows.Forms.Padding(2)
        Me.restrictaccesstotaskbarandstart.Name = "restrictaccesstotaskbarandstart"
        Me.restrictaccesstotaskbarandstart.Size = New System.Drawing.Size(217, 19)
        Me.restrictaccesstotaskbarandstart.TabIndex = 10
        Me.restrictaccesstotaskbarandstart.Text = "Restrict Access To Taskbar Properties"
        Me.ToolTip12.SetToolTip(Me.restrictaccesstotaskbarandstart, "It will not let Taskbar and Start Menu Properties open")
        Me.restrictaccesstotaskbarandstart.UseVisualStyleBackColor = True
        '
        'disableexplorercontextmenu
        '
        Me.disableexplorercontextmenu.AutoSize = True
        Me.disableexplorercontextmenu.Location = New System.Drawing.Point(14, 23)
        Me.disableexplorercontextmenu.Margin = New System.Windows.Forms.Padding(2)
        Me.disableexplorercontextmenu.Name = "disableexplorercontextmenu"
        Me.disableexplorercontextmenu.Size = New System.Drawing.Size(197, 19)
        Me.disableexplorercontextmenu.TabIndex = 10
        Me.disableexplorercontextmenu.Text = "Disable Explorer's Context Menu"
        Me.ToolTip12.SetToolTip(Me.disableexplorercontextmenu, "This will simply disable access to the explorer's right-click menu")
        Me.disableexplorercontextmenu.UseVisualStyleBackColor = True
        '
        'disablewinerrorreporting
        '
        Me.disablewinerrorreporting.AutoSize = True
        ' With TabIndex 18, the highest of any focusable control in GroupBox11, this check box is
        ' the last one Tab reaches in the group. Label2 has 19, but a label is skipped by Tab.
        Me.disablewinerrorreporting.Location = New System.Drawing.Point(14, 92)
        Me.disablewinerrorreporting.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinerrorreporting.Name = "disablewinerrorreporting"
        Me.disablewinerrorreporting.Size = New System.Drawing.Size(199, 19)
        Me.disablewinerrorreporting.TabIndex = 18
        Me.disablewinerrorreporting.Text = "Disable Windows Error Reporting"
        Me.ToolTip12.SetToolTip(Me.disablewinerrorreporting, "This will simply disable Windows Error Reporting.")
        Me.disablewinerrorreporting.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.DisableTimeline)
        Me.GroupBox4.Controls.Add(Me.disablesnapins)
        Me.GroupBox4.Controls.Add(Me.disableadminshares)
        Me.GroupBox4.Controls.Add(Me.disablefolderoptionsmenu)
        Me.GroupBox4.Controls.Add(Me.disableencryptingfile)
        Me.GroupBox4.Controls.Add(Me.disablesysrestore)
        Me.GroupBox4.Controls.Add(Me.disablecmndprompt)
        Me.GroupBox4.Controls.Add(Me.disablewinkeyshortcuts)
        Me.GroupBox4.Controls.Add(Me.disabletskmngr)
        Me.GroupBox4.Controls.Add(Me.disablecontrlpanel)
        Me.GroupBox4.Controls.Add(Me.disableautologon)
        Me.GroupBox4.Controls.Add(Me.disabletheability)
        Me.GroupBox4.Controls.Add(Me.disabletheabilityofshutdown)
        Me.GroupBox4.Controls.Add(Me.disableuseraccountcontrol)
        Me.GroupBox4.Controls.Add(Me.disableregedit)
        ' GroupBox4 spans y = 10 to 234 on the Security page. Its lowest child, DisableTimeline at
        ' 192 and 19 tall, ends 13 pixels above the group box's bottom edge at 224.
        Me.GroupBox4.Location = New System.Drawing.Point(9, 10)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(654, 224)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Primary Functioning"
        '
        'DisableTimeline
        '
        Me.DisableTimeline.AutoSize = True
        ' DisableTimeline does not set Margin in this method, unlike the other check boxes in this
        ' group. The margin has no effect on the absolute Location used here.
        Me.DisableTimeline.Location = New System.Drawing.Point(14, 192)
        Me.DisableTimeline.Name = "DisableTimeline"
        Me.DisableTimeline.Size = New System.Drawing.Size(154, 19)
        Me.DisableTimeline.TabIndex = 11
        Me.DisableTimeline.Text = "Disable Timeline Feature"
        Me.ToolTip12.SetToolTip(Me.DisableTimeline, "Timeline feature introduced in version 1803 collects user activity and shows at o" & _
        "ne place.")
        Me.DisableTimeline.UseVisualStyleBackColor = True
        '
        'disablesnapins
        '
        Me.disablesnapins.AutoSize = True
        ' The right-hand column of GroupBox4 from top to bottom is disableuseraccountcontrol (23),
        ' disabletheabilityofshutdown (48), disabletheability (72), disableencryptingfile (96),
        ' disablesysrestore (119), disablesnapins (144) and disablefolderoptionsmenu (168). The
        ' 192 row on this side is empty.
        Me.disablesnapins.Location = New System.Drawing.Point(379, 144)
        Me.disablesnapins.Margin = New System.Windows.Forms.Padding(2)
        Me.disablesnapins.Name = "disablesnapins"
        Me.disablesnapins.Size = New System.Drawing.Size(146, 19)
        Me.disablesnapins.TabIndex = 7
        Me.disablesnapins.Text = "Disable MMC Snap-ins"
        Me.ToolTip12.SetToolTip(Me.disablesnapins, "This option disables Microsoft Management Consoles. MMC is a GUI-based applicatio" & _
        "n in which consoles (Collection of Admin. Tools) can be created and saved.")
        Me.disablesnapins.UseVisualStyleBackColor = True
        '
        'disableadminshares
        '
        Me.disableadminshares.AutoSize = True
        ' The left-hand column of GroupBox4 from top to bottom is disableregedit (23),
        ' disablecontrlpanel (48), disabletskmngr (72), disablewinkeyshortcuts (96),
        ' disablecmndprompt (119), disableautologon (144), disableadminshares (168) and
        ' DisableTimeline (192).
        Me.disableadminshares.Location = New System.Drawing.Point(14, 168)
        Me.disableadminshares.Margin = New System.Windows.Forms.Padding(2)
        Me.disableadminshares.Name = "disableadminshares"
        Me.disableadminshares.Size = New System.Drawing.Size(259, 19)
        ' TabIndex 7 is shared by disablesnapins, disableadminshares and disableencryptingfile.
        ' Among those three, Tab goes in Controls order: disablesnapins, then disableadminshares,
        ' then disableencryptingfile. This jumps between the two columns.
        Me.disableadminshares.TabIndex = 7
        Me.disableadminshares.Text = "Disable Administrative Shares (e.g. ADMIN$)"
        Me.ToolTip12.SetToolTip(Me.disableadminshares, "This option disables the creation of network share folders like ADMIN$ etc.")
        Me.disableadminshares.UseVisualStyleBackColor = True
        '
        'disablefolderoptionsmenu
        '
        Me.disablefolderoptionsmenu.AutoSize = True
        Me.disablefolderoptionsmenu.Location = New System.Drawing.Point(379, 168)
        Me.disablefolderoptionsmenu.Margin = New System.Windows.Forms.Padding(2)
        Me.disablefolderoptionsmenu.Name = "disablefolderoptionsmenu"
        Me.disablefolderoptionsmenu.Size = New System.Drawing.Size(210, 19)
        Me.disablefolderoptionsmenu.TabIndex = 10
        Me.disablefolderoptionsmenu.Text = "Disable File Explorer Options Menu"
        Me.ToolTip12.SetToolTip(Me.disablefolderoptionsmenu, "It will disable File Explorer Options (formerly Folder Options).")
        Me.disablefolderoptionsmenu.UseVisualStyleBackColor = True
        '
        'disableencryptingfile
        '
        Me.disableencryptingfile.AutoSize = True
        Me.disableencryptingfile.Location = New System.Drawing.Point(379, 96)
        Me.disableencryptingfile.Margin = New System.Windows.Forms.Padding(2)
        Me.disableencryptingfile.Name = "disableencryptingfile"
        Me.disableencryptingfile.Size = New System.Drawing.Size(186, 19)
        Me.disableencryptingfile.TabIndex = 7
        Me.disableencryptingfile.Text = "Disable Encrypting File System"
        Me.ToolTip12.SetToolTip(Me.disableencryptingfile, "This disables Encrypting File System which is responsible for securing data on NT" & _
        "FS Volumes. However, system will get faster.")
        Me.disableencryptingfile.UseVisualStyleBackColor = True
        '
        'disablesysrestore
        '
        Me.disablesysrestore.AutoSize = True
        Me.disablesysrestore.Location = New System.Drawing.Point(379, 119)
        Me.disablesysrestore.Margin = New System.Windows.Forms.Padding(2)
        Me.disablesysrestore.Name = "disablesysrestore"
        Me.disablesysrestore.Size = New System.Drawing.Size(224, 19)
        Me.disablesysrestore.TabIndex = 6
        Me.disablesysrestore.Text = "Disable System Restore Configuration"
        ' Three constant pieces are joined into one tooltip string. Only the whole joined string
        ' is stored against the control.
        Me.ToolTip12.SetToolTip(Me.disablesysrestore, "This option simply disables System Restore Configuration. You will still be able " & _
        "to create a restore point and restore to an earlier point but won't be able to c" & _
        "hange the configuration.")
        Me.disablesysrestore.UseVisualStyleBackColor = True
        '
        'disablecmndprompt
        '
        Me.disablecmndprompt.AutoSize = True
        Me.disablecmndprompt.Location = New System.Drawing.Point(14, 119)
        Me.disablecmndprompt.Margin = New System.Windows.Forms.Padding(2)
        Me.disablecmndprompt.Name = "disablecmndprompt"
        Me.disablecmndprompt.Size = New System.Drawing.Size(167, 19)
        Me.disablecmndprompt.TabIndex = 4
        Me.disablecmndprompt.Text = "Disable Command Prompt"
        Me.ToolTip12.SetToolTip(Me.disablecmndprompt, "This option simply disables Command Prompt.")
        Me.disablecmndprompt.UseVisualStyleBackColor = True
        '
        'disablewinkeyshortcuts
        '
        Me.disablewinkeyshortcuts.AutoSize = True
        Me.disablewinkeyshortcuts.Location = New System.Drawing.Point(14, 96)
        Me.disablewinkeyshortcuts.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinkeyshortcuts.Name = "disablewinkeyshortcuts"
        Me.disablewinkeyshortcuts.Size = New System.Drawing.Size(160, 19)
        Me.disablewinkeyshortcuts.TabIndex = 3
        Me.disablewinkeyshortcuts.Text = "Disable WinKey Shortcuts"
        Me.ToolTip12.SetToolTip(Me.disablewinkeyshortcuts, "This option simply disables keyboard shortcuts.")
        Me.disablewinkeyshortcuts.UseVisualStyleBackColor = True
        '
        'disabletskmngr
        '
        Me.disabletskmngr.AutoSize = True
        Me.disabletskmngr.Location = New System.Drawing.Point(14, 72)
        Me.disabletskmngr.Margin = New System.Windows.Forms.Padding(2)
        Me.disabletskmngr.Name = "disabletskmngr"
        Me.disabletskmngr.Size = New System.Drawing.Size(139, 19)
        Me.disabletskmngr.TabIndex = 2
        Me.disabletskmngr.Text = "Disable Task Manager"
        Me.ToolTip12.SetToolTip(Me.disabletskmngr, "This option will simply disable Task Manager")
        Me.disabletskmngr.UseVisualStyleBackColor = True
        '
        'disablecontrlpanel
        '
        Me.disablecontrlpanel.AutoSize = True
        Me.disablecontrlpanel.Location = New System.Drawing.Point(14, 48)
        Me.disablecontrlpanel.Margin = New System.Windows.Forms.Padding(2)
        Me.disablecontrlpanel.Name = "disablecontrlpanel"
        Me.disablecontrlpanel.Size = New System.Drawing.Size(139, 19)
        Me.disablecontrlpanel.TabIndex = 1
        Me.disablecontrlpanel.Text = "Disable Control Panel"
        Me.ToolTip12.SetToolTip(Me.disablecontrlpanel, "This option simply disables Control Panel.")
        Me.disablecontrlpanel.UseVisualStyleBackColor = True
        '
        'disableautologon
        '
        Me.disableautologon.AutoSize = True
        Me.disableautologon.Location = New System.Drawing.Point(14, 144)
        Me.disableautologon.Margin = New System.Windows.Forms.Padding(2)
        Me.disableautologon.Name = "disableautologon"
        Me.disableautologon.Size = New System.Drawing.Size(269, 19)
        ' Five controls in GroupBox4 share TabIndex 0. Ties resolve by Controls order, so the
        ' first Tab stop in the group is disableautologon at y = 144, not disableregedit at the
        ' top left. After the five zeros the trace continues with disablecontrlpanel (1),
        ' disabletskmngr (2), disablewinkeyshortcuts (3), disablecmndprompt (4), disablesysrestore
        ' (6), the three with 7, disablefolderoptionsmenu (10) and DisableTimeline (11).
        Me.disableautologon.TabIndex = 0
        Me.disableautologon.Text = "Disable The Auto Logon Shift Override Feature"
        Me.ToolTip12.SetToolTip(Me.disableautologon, "This option disables overriding the automatic login feature by pressing SHIFT but" & _
        "ton.")
        Me.disableautologon.UseVisualStyleBackColor = True
        '
        'disabletheability
        '
        Me.disabletheability.AutoSize = True
        Me.disabletheability.Location = New System.Drawing.Point(379, 72)
        Me.disabletheability.Margin = New System.Windows.Forms.Padding(2)
        Me.disabletheability.Name = "disabletheability"
        Me.disabletheability.Size = New System.Drawing.Size(150, 19)
        Me.disabletheability.TabIndex = 0
        Me.disabletheability.Text = "Disable Sign Out Ability"
        Me.ToolTip12.SetToolTip(Me.disabletheability, "This option removes Log Off option from system.")
        Me.disabletheability.UseVisualStyleBackColor = True
        '
        'disabletheabilityofshutdown
        '
        Me.disabletheabilityofshutdown.AutoSize = True
        Me.disabletheabilityofshutdown.Location = New System.Drawing.Point(379, 48)
        Me.disabletheabilityofshutdown.Margin = New System.Windows.Forms.Padding(2)
        Me.disabletheabilityofshutdown.Name = "disabletheabilityofshutdown"
        Me.disabletheabilityofshutdown.Size = New System.Drawing.Size(158, 19)
        Me.disabletheabilityofshutdown.TabIndex = 0
        Me.disabletheabilityofshutdown.Text = "Disable Shutdown Ability"
        Me.ToolTip12.SetToolTip(Me.disabletheabilityofshutdown, "This option removes the Shutdown option from system.")
        Me.disabletheabilityofshutdown.UseVisualStyleBackColor = True
        '
        'disableuseraccountcontrol
        '
        Me.disableuseraccountcontrol.AutoSize = True
        Me.disableuseraccountcontrol.Location = New System.Drawing.Point(379, 23)
        Me.disableuseraccountcontrol.Margin = New System.Windows.Forms.Padding(2)
        Me.disableuseraccountcontrol.Name = "disableuseraccountcontrol"
        Me.disableuseraccountcontrol.Size = New System.Drawing.Size(181, 19)
        Me.disableuseraccountcontrol.TabIndex = 0
        Me.disableuseraccountcontrol.Text = "Disable User Account Control"
        Me.ToolTip12.SetToolTip(Me.disableuseraccountcontrol, "This options simply disables User Account Control.")
        Me.disableuseraccountcontrol.UseVisualStyleBackColor = True
        '
        'disableregedit
        '
        Me.disableregedit.AutoSize = True
        Me.disableregedit.FlatAppearance.CheckedBackColor = System.Drawing.Color.Lime
        Me.disableregedit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Coral
        Me.disableregedit.Location = New System.Drawing.Point(14, 23)
        Me.disableregedit.Margin = New System.Windows.Forms.Padding(2)
        Me.disableregedit.Name = "disableregedit"
        Me.disableregedit.Size = New System.Drawing.Size(143, 19)
        Me.disableregedit.TabIndex = 0
        Me.disableregedit.Text = "Disable Registry Editor"
        Me.ToolTip12.SetToolTip(Me.disableregedit, "This simply disables Registry Editor.")
        Me.disableregedit.UseVisualStyleBackColor = True
        '
        'IE
        '
        Me.IE.Controls.Add(Me.GroupBox14)
        Me.IE.Controls.Add(Me.GroupBox8)
        Me.IE.Controls.Add(Me.GroupBox3)
        Me.IE.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.IE.Location = New System.Drawing.Point(4, 24)
        Me.IE.Margin = New System.Windows.Forms.Padding(2)
        Me.IE.Name = "IE"
        Me.IE.Size = New System.Drawing.Size(669, 486)
        Me.IE.TabIndex = 17
        Me.IE.Text = "Internet Explorer"
        Me.IE.UseVisualStyleBackColor = True
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.enablesmartscreen)
        Me.GroupBox14.Controls.Add(Me.enabledom)
        Me.GroupBox14.Controls.Add(Me.usesoftwarerendering)
        Me.GroupBox14.Controls.Add(Me.showhttpserror)
        Me.GroupBox14.Controls.Add(Me.disablescriptdebug)
        Me.GroupBox14.Controls.Add(Me.enablethirdparty)
        Me.GroupBox14.Controls.Add(Me.disableactivescripting)
        Me.GroupBox14.Controls.Add(Me.disablescriptingofjava)
        ' Unlike the Security page's group boxes, GroupBox14 sets no Margin or Padding in this
        ' method, so it keeps the control defaults.
        Me.GroupBox14.Location = New System.Drawing.Point(8, 332)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(650, 133)
        Me.GroupBox14.TabIndex = 15
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Advanced"
        '
        'enablesmartscreen
        '
        Me.enablesmartscreen.AutoSize = True
        Me.enablesmartscreen.Location = New System.Drawing.Point(402, 101)
        Me.enablesmartscreen.Margin = New System.Windows.Forms.Padding(2)
        Me.enablesmartscreen.Name = "enablesmartscreen"
        Me.enablesmartscreen.Size = New System.Drawing.Size(159, 19)
        Me.enablesmartscreen.TabIndex = 10
        Me.enablesmartscreen.Text = "Enable SmartScreen Filter"
        Me.ToolTip12.SetToolTip(Me.enablesmartscreen, "This filter will restrict most of the viruses and malwares from coming to your Wi" & _
        "ndows.")
        Me.enablesmartscreen.UseVisualStyleBackColor = True
        '
        'enabledom
        '
        Me.enabledom.AutoSize = True
        Me.enabledom.Location = New System.Drawing.Point(402, 76)
        Me.enabledom.Margin = New System.Windows.Forms.Padding(2)
        Me.enabledom.Name = "enabledom"
        Me.enabledom.Size = New System.Drawing.Size(135, 19)
        Me.enabledom.TabIndex = 10
        Me.enabledom.Text = "Enable DOM Storage"
        Me.ToolTip12.SetToolTip(Me.enabledom, "It is a web application software method and protocols used for storing data in a " & _
        "web browser.")
        Me.enabledom.UseVisualStyleBackColor = True
        '
        'usesoftwarerendering
        '
        Me.usesoftwarerendering.AutoSize = True
        Me.usesoftwarerendering.Location = New System.Drawing.Point(13, 76)
        Me.usesoftwarerendering.Margin = New System.Windows.Forms.Padding(2)
        Me.usesoftwarerendering.Name = "usesoftwarerendering"
        Me.usesoftwarerendering.Size = New System.Drawing.Size(291, 19)
        Me.usesoftwarerendering.TabIndex = 10
        Me.usesoftwarerendering.Text = "Use Software Rendering Instead Of GPU Rendering"
        ' ChrW(13) and ChrW(10) append a carriage return and line feed to the tooltip text. The
        ' stored string therefore ends with a line break that the other tooltips do not have.
        Me.ToolTip12.SetToolTip(Me.usesoftwarerendering, "This option allow either Software or GPU Rendering for graphics." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.usesoftwarerendering.UseVisualStyleBackColor = True
        '
        'showhttpserror
        '
        Me.showhttpserror.AutoSize = True
        Me.showhttpserror.Location = New System.Drawing.Point(402, 23)
        Me.showhttpserror.Margin = New System.Windows.Forms.Padding(2)
        Me.showhttpserror.Name = "showhttpserror"
        Me.showhttpserror.Size = New System.Drawing.Size(125, 19)
        Me.showhttpserror.TabIndex = 10
        Me.showhttpserror.Text = "Show HTTPS Errors"
        Me.ToolTip12.SetToolTip(Me.showhttpserror, "IE will show HTTPS errors if occured when this option is chosen.")
        Me.showhttpserror.UseVisualStyleBackColor = True
        '
        'disablescriptdebug
        '
        Me.disablescriptdebug.AutoSize = True
        Me.disablescriptdebug.Location = New System.Drawing.Point(402, 50)
        Me.disablescriptdebug.Margin = New System.Windows.Forms.Padding(2)
        Me.disablescriptdebug.Name = "disablescriptdebug"
        Me.disablescriptdebug.Size = New System.Drawing.Size(159, 19)
        Me.disablescriptdebug.TabIndex = 10
        Me.disablescriptdebug.Text = "Disable Script Debugging"
        Me.ToolTip12.SetToolTip(Me.disablescriptdebug, "This allows to stop run-time errors when errors on websites occur.")
        Me.disablescriptdebug.UseVisualStyleBackColor = True
        '
        'enablethirdparty
        '
        Me.enablethirdparty.AutoSize = True
        Me.enablethirdparty.Location = New System.Drawing.Point(13, 101)
        Me.enablethirdparty.Margin = New System.Windows.Forms.Padding(2)
        Me.enablethirdparty.Name = "enablethirdparty"
        Me.enablethirdparty.Size = New System.Drawing.Size(227, 19)
        Me.enablethirdparty.TabIndex = 10
        Me.enablethirdparty.Text = "Enable Third-Party Browser Extensions"
        Me.ToolTip12.SetToolTip(Me.enablethirdparty, "Control if third-party extensions can be installed.")
        Me.enablethirdparty.UseVisualStyleBackColor = True
        '
        'disableactivescripting
        '
        Me.disableactivescripting.AutoSize = True
        Me.disableactivescripting.Location = New System.Drawing.Point(13, 23)
        Me.disableactivescripting.Margin = New System.Windows.Forms.Padding(2)
        Me.disableactivescripting.Name = "disableactivescripting"
        Me.disableactivescripting.Size = New System.Drawing.Size(242, 19)
        ' Tab order in GroupBox14 puts all six controls with TabIndex 10 first, in Controls order:
        ' enablesmartscreen, enabledom, usesoftwarerendering, showhttpserror, disablescriptdebug
        ' and enablethirdparty. Next comes disablescriptingofjava (11) and last this top-left
        ' check box (12).
        Me.disableactivescripting.TabIndex = 12
        Me.disableactivescripting.Text = "Disable Active Scripting for Internet Zone"
        Me.ToolTip12.SetToolTip(Me.disableactivescripting, "Active Scripting is used to implement component-based scripting support and allows" & _
        " installation of other scripting engines.")
        Me.disableactivescripting.UseVisualStyleBackColor = True
        '
        'disablescriptingofjava
        '
        Me.disablescriptingofjava.AutoSize = True
        Me.disablescriptingofjava.Location = New System.Drawing.Point(13, 50)
        Me.disablescriptingofjava.Margin = New System.Windows.Forms.Padding(2)
        Me.disablescriptingofjava.Name = "disablescriptingofjava"
        Me.disablescriptingofjava.Size = New System.Drawing.Size(288, 19)
        Me.disablescriptingofjava.TabIndex = 11
        Me.disablescriptingofjava.Text = "Disable Scripting of Java Applets for Internet Zone"
        Me.ToolTip12.SetToolTip(Me.disablescriptingofjava, "It will disable Javascript.")
        Me.disablescriptingofjava.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.showtabsbelowaddress)
        Me.GroupBox8.Controls.Add(Me.notifywhendownloadcompletes)
        Me.GroupBox8.Controls.Add(Me.speedupie)
        Me.GroupBox8.Controls.Add(Me.enablesomooth)
        Me.GroupBox8.Controls.Add(Me.enabledonottrac)
        Me.GroupBox8.Controls.Add(Me.enableautoim)
        Me.GroupBox8.Controls.Add(Me.allowrunningexec)
        Me.GroupBox8.Controls.Add(Me.checkexecsign)
        Me.GroupBox8.Controls.Add(Me.loadinfullscreen)
        Me.GroupBox8.Controls.Add(Me.warnonclosingmultiple)
        Me.GroupBox8.Controls.Add(Me.autohidetabbar)
        Me.GroupBox8.Controls.Add(Me.clearcacheon)
        ' 136 + 190 = 326, which leaves a 6-pixel gap to GroupBox14 at 332 and 4 pixels above it
        ' to GroupBox3's bottom edge at 132.
        Me.GroupBox8.Location = New System.Drawing.Point(8, 136)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(650, 190)
        Me.GroupBox8.TabIndex = 14
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Tabs and Misc."
        '
        'showtabsbelowaddress
        '
        Me.showtabsbelowaddress.AutoSize = True
        Me.showtabsbelowaddress.Location = New System.Drawing.Point(13, 23)
        Me.showtabsbelowaddress.Margin = New System.Windows.Forms.Padding(2)
        Me.showtabsbelowaddress.Name = "showtabsbelowaddress"
        Me.showtabsbelowaddress.Size = New System.Drawing.Size(181, 19)
        ' GroupBox8's lowest TabIndex values are warnonclosingmultiple (4), speedupie (5), this
        ' check box (6), notifywhendownloadcompletes (8) and autohidetabbar (9). All six controls
        ' with 10 follow, then clearcacheon (13). Tab therefore starts in the right-hand column.
        Me.showtabsbelowaddress.TabIndex = 6
        Me.showtabsbelowaddress.Text = "Show Tabs Below Address Bar"
        Me.ToolTip12.SetToolTip(Me.showtabsbelowaddress, "It will make tabs be shown below the address bar.")
        Me.showtabsbelowaddress.UseVisualStyleBackColor = True
        '
        'notifywhendownloadcompletes
        '
        Me.notifywhendownloadcompletes.AutoSize = True
        Me.notifywhendownloadcompletes.Location = New System.Drawing.Point(13, 51)
        Me.notifywhendownloadcompletes.Margin = New System.Windows.Forms.Padding(2)
        Me.notifywhendownloadcompletes.Name = "notifywhendownloadcompletes"
        Me.notifywhendownloadcompletes.Size = New System.Drawing.Size(210, 19)
        Me.notifywhendownloadcompletes.TabIndex = 8
        Me.notifywhendownloadcompletes.Text = "Notify When Download Completes"
        Me.ToolTip12.SetToolTip(Me.notifywhendownloadcompletes, "By using this, a notification will be shown when a download completes.")
        Me.notifywhendownloadcompletes.UseVisualStyleBackColor = True
        '
        'speedupie
        '
        Me.speedupie.AutoSize = True
        Me.speedupie.Location = New System.Drawing.Point(402, 78)
        Me.speedupie.Margin = New System.Windows.Forms.Padding(2)
        Me.speedupie.Name = "speedupie"
        Me.speedupie.Size = New System.Drawing.Size(231, 19)
        Me.speedupie.TabIndex = 5
        Me.speedupie.Text = "Allow Allocating Additional Bandwidth"
        Me.ToolTip12.SetToolTip(Me.speedupie, "This will allow allocating additional bandwidth and moderately improve your Inter" & _
        "net browsing speed.")
        Me.speedupie.UseVisualStyleBackColor = True
        '
        'enablesomooth
        '
        Me.enablesomooth.AutoSize = True
        Me.enablesomooth.Location = New System.Drawing.Point(402, 155)
        Me.enablesomooth.Margin = New System.Windows.Forms.Padding(2)
        Me.enablesomooth.Name = "enablesomooth"
        Me.enablesomooth.Size = New System.Drawing.Size(155, 19)
        Me.enablesomooth.TabIndex = 10
        Me.enablesomooth.Text = "Enable Smooth Scrolling"
        Me.ToolTip12.SetToolTip(Me.enablesomooth, "It makes scrolling smooth in IE to enhance user experience.")
        Me.enablesomooth.UseVisualStyleBackColor = True
        '
        'enabledonottrac
        '
        Me.enabledonottrac.AutoSize = True
        Me.enabledonottrac.Location = New System.Drawing.Point(402, 103)
        Me.enabledonottrac.Margin = New System.Windows.Forms.Padding(2)
        Me.enabledonottrac.Name = "enabledonottrac"
        Me.enabledonottrac.Size = New System.Drawing.Size(132, 19)
        Me.enabledonottrac.TabIndex = 10
        Me.enabledonottrac.Text = "Enable Do Not Track"
        Me.ToolTip12.SetToolTip(Me.enabledonottrac, "Do Not Track is a service which restricts websites from tracing your location.")
        Me.enabledonottrac.UseVisualStyleBackColor = True
        '
        'enableautoim
        '
        Me.enableautoim.AutoSize = True
        Me.enableautoim.Location = New System.Drawing.Point(402, 129)
        Me.enableautoim.Margin = New System.Windows.Forms.Padding(2)
        Me.enableautoim.Name = "enableautoim"
        Me.enableautoim.Size = New System.Drawing.Size(172, 19)
        Me.enableautoim.TabIndex = 10
        Me.enableautoim.Text = "Enable Auto Image Resizing"
        Me.ToolTip12.SetToolTip(Me.enableautoim, "Images will be automatically resized if it is checked.")
        Me.enableautoim.UseVisualStyleBackColor = True
        '
        'allowrunningexec
        '
        Me.allowrunningexec.AutoSize = True
        Me.allowrunningexec.Location = New System.Drawing.Point(13, 158)
        Me.allowrunningexec.Margin = New System.Windows.Forms.Padding(2)
        Me.allowrunningexec.Name = "allowrunningexec"
        Me.allowrunningexec.Size = New System.Drawing.Size(283, 19)
        Me.allowrunningexec.TabIndex = 10
        Me.allowrunningexec.Text = "Allow Running Executable With Invalid Signature"
        Me.ToolTip12.SetToolTip(Me.allowrunningexec, "This option will allow downloaded executable with invalid signature run.")
        Me.allowrunningexec.UseVisualStyleBackColor = True
        '
        'checkexecsign
        '
        Me.checkexecsign.AutoSize = True
        ' checkexecsign and allowrunningexec are the bottom two rows of the left-hand column, at
        ' 131 and 158. Both have TabIndex 10, so their Tab order comes from Controls order:
        ' checkexecsign is added after allowrunningexec.
        Me.checkexecsign.Location = New System.Drawing.Point(13, 131)
        Me.checkexecsign.Margin = New System.Windows.Forms.Padding(2)
        Me.checkexecsign.Name = "checkexecsign"
        Me.checkexecsign.Size = New System.Drawing.Size(256, 19)
        Me.checkexecsign.TabIndex = 10
        Me.checkexecsign.Text = "Check Executable's Signature On Download"
        Me.ToolTip12.SetToolTip(Me.checkexecsign, "When an executable is downloaded in IE, it will be checked if it is signed or not" & _
        ".")
        Me.checkexecsign.UseVisualStyleBackColor = True
        '
        'loadinfullscreen
        '
        Me.loadinfullscreen.AutoSize = True
        Me.loadinfullscreen.Location = New System.Drawing.Point(13, 104)
        Me.loadinfullscreen.Margin = New System.Windows.Forms.Padding(2)
        Me.loadinfullscreen.Name = "loadinfullscreen"
        Me.loadinfullscreen.Size = New System.Drawing.Size(208, 19)
        Me.loadinfullscreen.TabIndex = 10
        Me.loadinfullscreen.Text = "Always Load IE In FullScreen Mode"
        Me.ToolTip12.SetToolTip(Me.loadinfullscreen, "From next startup, IE will load up in fullscreen mode.")
        Me.loadinfullscreen.UseVisualStyleBackColor = True
        '
        'warnonclosingmultiple
        '
        Me.warnonclosingmultiple.AutoSize = True
        Me.warnonclosingmultiple.Location = New System.Drawing.Point(402, 52)
        Me.warnonclosingmultiple.Margin = New System.Windows.Forms.Padding(2)
        Me.warnonclosingmultiple.Name = "warnonclosingmultiple"
        Me.warnonclosingmultiple.Size = New System.Drawing.Size(189, 19)
        Me.warnonclosingmultiple.TabIndex = 4
        Me.warnonclosingmultiple.Text = "Warn On Closing Multiple Tabs"
        Me.ToolTip12.SetToolTip(Me.warnonclosingmultiple, "A notification will be shown when multiple tabs are opened and you close IE.")
        Me.warnonclosingmultiple.UseVisualStyleBackColor = True
        '
        'autohidetabbar
        '
        Me.autohidetabbar.AutoSize = True
        Me.autohidetabbar.Location = New System.Drawing.Point(13, 78)
        Me.autohidetabbar.Margin = New System.Windows.Forms.Padding(2)
        Me.autohidetabbar.Name = "autohidetabbar"
        Me.autohidetabbar.Size = New System.Drawing.Size(273, 19)
        Me.autohidetabbar.TabIndex = 9
        Me.autohidetabbar.Text = "Autohide the Tab Bar When In Fullscreen Mode"
        Me.ToolTip12.SetToolTip(Me.autohidetabbar, "When IE is in fullscreen mode, tab bar will automatically hide")
        Me.autohidetabbar.UseVisualStyleBackColor = True
        '
        'clearcacheon
        '
        Me.clearcacheon.AutoSize = True
        Me.clearcacheon.Location = New System.Drawing.Point(402, 26)
        Me.clearcacheon.Margin = New System.Windows.Forms.Padding(2)
        Me.clearcacheon.Name = "clearcacheon"
        Me.clearcacheon.Size = New System.Drawing.Size(161, 19)
        Me.clearcacheon.TabIndex = 13
        Me.clearcacheon.Text = "Clear Cache On Every Exit"
        Me.ToolTip12.SetToolTip(Me.clearcacheon, "It will make history deleted every time you exit IE.")
        Me.clearcacheon.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.enablecaret)
        Me.GroupBox3.Controls.Add(Me.homepage)
        Me.GroupBox3.Controls.Add(Me.usecleartype)
        Me.GroupBox3.Controls.Add(Me.Label35)
        Me.GroupBox3.Controls.Add(Me.enablesuggeste)
        Me.GroupBox3.Controls.Add(Me.enablemenubar)
        Me.GroupBox3.Controls.Add(Me.disablecompati)
        Me.GroupBox3.Location = New System.Drawing.Point(8, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(650, 127)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "General"
        '
        'enablecaret
        '
        Me.enablecaret.AutoSize = True
        Me.enablecaret.Location = New System.Drawing.Point(13, 71)
        Me.enablecaret.Margin = New System.Windows.Forms.Padding(2)
        Me.enablecaret.Name = "enablecaret"
        Me.enablecaret.Size = New System.Drawing.Size(294, 19)
        Me.enablecaret.TabIndex = 0
        Me.enablecaret.Text = "Enable Caret Browsing For New Tabs And Windows"
        Me.ToolTip12.SetToolTip(Me.enablecaret, "Caret Browsing feature enables a movable cursor in web pages, allowing you to sel" & _
        "ect text with the keyboard.")
        Me.enablecaret.UseVisualStyleBackColor = True
        '
        'homepage
        '
        Me.homepage.Location = New System.Drawing.Point(368, 18)
        Me.homepage.Name = "homepage"
        Me.homepage.Size = New System.Drawing.Size(235, 23)
        ' Tab order in GroupBox3 runs through the three check boxes with TabIndex 0 in Controls
        ' order: enablecaret, enablesuggeste, then enablemenubar. It then reaches Label35 (1,
        ' which a label skips), homepage (2), usecleartype (7) and disablecompati (13).
        Me.homepage.TabIndex = 2
        '
        'usecleartype
        '
        Me.usecleartype.AutoSize = True
        Me.usecleartype.Location = New System.Drawing.Point(13, 94)
        Me.usecleartype.Margin = New System.Windows.Forms.Padding(2)
        Me.usecleartype.Name = "usecleartype"
        Me.usecleartype.Size = New System.Drawing.Size(126, 19)
        Me.usecleartype.TabIndex = 7
        Me.usecleartype.Text = "Use ClearType Font"
        Me.ToolTip12.SetToolTip(Me.usecleartype, "It enabled IE to use clear looking font.")
        Me.usecleartype.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        ' Label35 is auto-sized, so its 69-pixel width follows the "Homepage:" text. It ends at x
        ' = 279 + 69 = 348, 20 pixels left of homepage at 368. Its y of 22 is 4 below the field's
        ' 18, which lines the text up with the field's text.
        Me.Label35.Location = New System.Drawing.Point(279, 22)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(69, 15)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Homepage:"
        '
        'enablesuggeste
        '
        Me.enablesuggeste.AutoSize = True
        Me.enablesuggeste.Location = New System.Drawing.Point(13, 46)
        Me.enablesuggeste.Margin = New System.Windows.Forms.Padding(2)
        Me.enablesuggeste.Name = "enablesuggeste"
        Me.enablesuggeste.Size = New System.Drawing.Size(146, 19)
        Me.enablesuggeste.TabIndex = 0
        Me.enablesuggeste.Text = "Enable Suggested Sites"
        Me.ToolTip12.SetToolTip(Me.enablesuggeste, "Suggested Sites is an online service which suggests new sites based on the histor" & _
        "y of IE.")
        Me.enablesuggeste.UseVisualStyleBackColor = True
        '
        'enablemenubar
        '
        Me.enablemenubar.AutoSize = True
        Me.enablemenubar.Location = New System.Drawing.Point(13, 22)
        Me.enablemenubar.Margin = New System.Windows.Forms.Padding(2)
        Me.enablemenubar.Name = "enablemenubar"
        Me.enablemenubar.Size = New System.Drawing.Size(115, 19)
        Me.enablemenubar.TabIndex = 0
        Me.enablemenubar.Text = "Enable Menu Bar"
        Me.ToolTip12.SetToolTip(Me.enablemenubar, "It enables the File, Edit, View etc. options in IE")
        Me.enablemenubar.UseVisualStyleBackColor = True
        '
        'disablecompati
        '
        Me.disablecompati.AutoSize = True
        Me.disablecompati.Location = New System.Drawing.Point(400, 91)
        Me.disablecompati.Margin = New System.Windows.Forms.Padding(2)
        Me.disablecompati.Name = "disablecompati"
        Me.disablecompati.Size = New System.Drawing.Size(160, 19)
        Me.disablecompati.TabIndex = 13
        Me.disablecompati.Text = "Disable Compatibility List"
        Me.ToolTip12.SetToolTip(Me.disablecompati, "It will simply disable adding sites to the list of compatiblity view.")
        Me.disablecompati.UseVisualStyleBackColor = True
        '
        'MicrosoftEdge
        '
        Me.MicrosoftEdge.Controls.Add(Me.DoYouWantToCloseAllTabs)
        Me.MicrosoftEdge.Controls.Add(Me.Label7)
        Me.MicrosoftEdge.Controls.Add(Me.Label36)
        Me.MicrosoftEdge.Controls.Add(Me.EdgeDownloadLocation)
        Me.MicrosoftEdge.Controls.Add(Me.Label34)
        Me.MicrosoftEdge.Controls.Add(Me.EdgeDefaultDownloadLocation)
        Me.MicrosoftEdge.Controls.Add(Me.TextHideDelay)
        Me.MicrosoftEdge.Controls.Add(Me.Label18)
        Me.MicrosoftEdge.Controls.Add(Me.TextShowDelay)
        Me.MicrosoftEdge.Controls.Add(Me.Label33)
        Me.MicrosoftEdge.Controls.Add(Me.DisableEdgeTabPre)
        Me.MicrosoftEdge.Controls.Add(Me.TabPreShowDelay)
        Me.MicrosoftEdge.Controls.Add(Me.TabPreHideDelay)
        Me.MicrosoftEdge.Location = New System.Drawing.Point(4, 24)
        Me.MicrosoftEdge.Name = "MicrosoftEdge"
        Me.MicrosoftEdge.Size = New System.Drawing.Size(669, 486)
        Me.MicrosoftEdge.TabIndex = 26
        Me.MicrosoftEdge.Text = "Microsoft Edge"
        Me.MicrosoftEdge.UseVisualStyleBackColor = True
        '
        'DoYouWantToCloseAllTabs
        '
        Me.DoYouWantToCloseAllTabs.AutoSize = True
        Me.DoYouWantToCloseAllTabs.Location = New System.Drawing.Point(341, 117)
        Me.DoYouWantToCloseAllTabs.Name = "DoYouWantToCloseAllTabs"
        Me.DoYouWantToCloseAllTabs.Size = New System.Drawing.Size(293, 19)
        Me.DoYouWantToCloseAllTabs.TabIndex = 35
        ' Inside a string literal, a doubled quote stands for one quote character. The displayed
        ' text therefore contains the prompt wrapped in ordinary quotation marks.
        Me.DoYouWantToCloseAllTabs.Text = "Enable ""Do you want to close all the tabs?"" prompt"
        Me.ToolTip12.SetToolTip(Me.DoYouWantToCloseAllTabs, "If you've previously disabled this closing prompt and want to enable it again, us" & _
        "e this tweak")
        Me.DoYouWantToCloseAllTabs.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(13, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(237, 15)
        Me.Label7.TabIndex = 23
        Me.Label7.Text = "Microsoft Edge Default Download Location:"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(618, 88)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(23, 15)
        Me.Label36.TabIndex = 33
        Me.Label36.Text = "ms"
        '
        'EdgeDownloadLocation
        '
        Me.EdgeDownloadLocation.Enabled = False
        Me.EdgeDownloadLocation.Location = New System.Drawing.Point(266, 20)
        Me.EdgeDownloadLocation.Name = "EdgeDownloadLocation"
        Me.EdgeDownloadLocation.Size = New System.Drawing.Size(272, 23)
        Me.EdgeDownloadLocation.TabIndex = 25
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(618, 56)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(23, 15)
        Me.Label34.TabIndex = 34
        Me.Label34.Text = "ms"
        '
        'EdgeDefaultDownloadLocation
        '
        Me.EdgeDefaultDownloadLocation.BackColor = System.Drawing.Color.DodgerBlue
        Me.EdgeDefaultDownloadLocation.FlatAppearance.BorderSize = 0
        ' MouseDownBackColor equals BackColor, so pressing the button shows its normal colour.
        ' Only hovering changes the look, to RoyalBlue.
        Me.EdgeDefaultDownloadLocation.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.EdgeDefaultDownloadLocation.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.EdgeDefaultDownloadLocation.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.EdgeDefaultDownloadLocation.ForeColor = System.Drawing.Color.White
        Me.EdgeDefaultDownloadLocation.Location = New System.Drawing.Point(558, 19)
        Me.EdgeDefaultDownloadLocation.Name = "EdgeDefaultDownloadLocation"
        Me.EdgeDefaultDownloadLocation.Size = New System.Drawing.Size(83, 26)
        Me.EdgeDefaultDownloadLocation.TabIndex = 24
        Me.EdgeDefaultDownloadLocation.Text = "Change"
        ' UseVisualStyleBackColor must stay False for the DodgerBlue BackColor to show. With True,
        ' the themed button background would be painted instead.
        Me.EdgeDefaultDownloadLocation.UseVisualStyleBackColor = False
        '
        'TextHideDelay
        '
        Me.TextHideDelay.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.TextHideDelay.Location = New System.Drawing.Point(556, 83)
        ' Minimum is left at its default of 0, so the box accepts 0 to 5000, the same range as the
        ' TabPreHideDelay slider. A value valid in one is valid in the other. With the 10 step,
        ' the arrows walk 0, 10, …, 5000, which is 501 values, but typed values such as 1234 are
        ' still accepted.
        Me.TextHideDelay.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.TextHideDelay.Name = "TextHideDelay"
        ' At 57 pixels wide, the box ends at 556 + 57 = 613. The "ms" label Label36 starts 5
        ' pixels later at 618.
        Me.TextHideDelay.Size = New System.Drawing.Size(57, 23)
        Me.TextHideDelay.TabIndex = 31
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(15, 56)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(173, 15)
        Me.Label18.TabIndex = 28
        Me.Label18.Text = "Adjust Tab Preview Show Delay:"
        ' Label18 and the TabPreShowDelay slider carry the same tooltip text, so hovering either
        ' the caption or the slider shows the explanation.
        Me.ToolTip12.SetToolTip(Me.Label18, "Adjust the time to show preview after hovering on any tab.")
        '
        'TextShowDelay
        '
        Me.TextShowDelay.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        ' TextShowDelay shares the show-delay row with Label18 and TabPreShowDelay. The slider
        ' spans 208 to 550, leaving 6 pixels before this box at 556. Label34's "ms" at 618 follows
        ' it.
        Me.TextShowDelay.Location = New System.Drawing.Point(556, 51)
        Me.TextShowDelay.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.TextShowDelay.Name = "TextShowDelay"
        Me.TextShowDelay.Size = New System.Drawing.Size(57, 23)
        ' TextShowDelay has TabIndex 32 and TextHideDelay has 31, so Tab reaches the hide-delay
        ' box before the show-delay box even though the latter is drawn above it.
        Me.TextShowDelay.TabIndex = 32
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(15, 87)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(169, 15)
        Me.Label33.TabIndex = 27
        Me.Label33.Text = "Adjust Tab Preview Hide Delay:"
        ' The hide-delay caption repeats the slider's tooltip text, set again on TabPreHideDelay
        ' below, so both targets show the same hint.
        Me.ToolTip12.SetToolTip(Me.Label33, "Adjust the time delay to hide tab preview once it loses focus.")
        '
        'DisableEdgeTabPre
        '
        Me.DisableEdgeTabPre.AutoSize = True
        Me.DisableEdgeTabPre.Location = New System.Drawing.Point(19, 117)
        Me.DisableEdgeTabPre.Name = "DisableEdgeTabPre"
        Me.DisableEdgeTabPre.Size = New System.Drawing.Size(158, 19)
        Me.DisableEdgeTabPre.TabIndex = 26
        Me.DisableEdgeTabPre.Text = "Disable Edge Tab Preview"
        Me.ToolTip12.SetToolTip(Me.DisableEdgeTabPre, "On mouse over a tab, Edge shows a preview. Show/hide that preview using this twea" & _
        "k.")
        Me.DisableEdgeTabPre.UseVisualStyleBackColor = True
        '
        'TabPreShowDelay
        '
        Me.TabPreShowDelay.AutoSize = False
        Me.TabPreShowDelay.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' LargeChange 100 is the step for Page Up, Page Down and clicks on the track, so 0 to 5000
        ' takes 50 large steps. SmallChange stays at its default of 1, so arrow keys move one unit
        ' at a time, finer than the 10 step of the matching numeric box.
        Me.TabPreShowDelay.LargeChange = 100
        Me.TabPreShowDelay.Location = New System.Drawing.Point(208, 53)
        ' Minimum and Value keep their defaults of 0, giving the range 0 to 5000. Assigning a
        ' Value outside that range throws ArgumentOutOfRangeException, so any code copying a
        ' number into this slider must stay within it.
        Me.TabPreShowDelay.Maximum = 5000
        Me.TabPreShowDelay.Name = "TabPreShowDelay"
        Me.TabPreShowDelay.Size = New System.Drawing.Size(342, 25)
        Me.TabPreShowDelay.TabIndex = 30
        ' TickStyle None removes the tick marks. The 25-pixel height then only has to fit the
        ' thumb and track.
        Me.TabPreShowDelay.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ToolTip12.SetToolTip(Me.TabPreShowDelay, "Adjust the time to show preview after hovering on any tab.")
        '
        'TabPreHideDelay
        '
        Me.TabPreHideDelay.AutoSize = False
        Me.TabPreHideDelay.BackColor = System.Drawing.SystemColors.ControlLightLight
        ' The hide-delay slider mirrors the show-delay slider: same 100 large step, same 0–5000
        ' range and same 342-pixel width. It is placed 31 pixels lower, at y = 84.
        Me.TabPreHideDelay.LargeChange = 100
        Me.TabPreHideDelay.Location = New System.Drawing.Point(208, 84)
        Me.TabPreHideDelay.Maximum = 5000
        Me.TabPreHideDelay.Name = "TabPreHideDelay"
        Me.TabPreHideDelay.Size = New System.Drawing.Size(342, 25)
        Me.TabPreHideDelay.TabIndex = 29
        Me.TabPreHideDelay.TickStyle = System.Windows.Forms.TickStyle.None
        Me.ToolTip12.SetToolTip(Me.TabPreHideDelay, "Adjust the time delay to hide tab preview once it loses focus.")
        '
        'UniversalApps
        '
        Me.UniversalApps.Controls.Add(Me.GroupBox23)
        Me.UniversalApps.Controls.Add(Me.modOneNote)
        Me.UniversalApps.Controls.Add(Me.modSettings)
        Me.UniversalApps.Controls.Add(Me.modreadinglist)
        Me.UniversalApps.Controls.Add(Me.modStore)
        Me.UniversalApps.Controls.Add(Me.modVideo)
        Me.UniversalApps.Controls.Add(Me.modCalender)
        Me.UniversalApps.Controls.Add(Me.modSports)
        Me.UniversalApps.Controls.Add(Me.modweather)
        Me.UniversalApps.Controls.Add(Me.modgames)
        Me.UniversalApps.Controls.Add(Me.modAlarmsClock)
        Me.UniversalApps.Controls.Add(Me.modEdge)
        Me.UniversalApps.Controls.Add(Me.modfinance)
        Me.UniversalApps.Controls.Add(Me.modmusic)
        Me.UniversalApps.Controls.Add(Me.modmail)
        Me.UniversalApps.Controls.Add(Me.modpeople)
        Me.UniversalApps.Controls.Add(Me.modmaps)
        Me.UniversalApps.Controls.Add(Me.modtravel)
        ' The cb-prefixed controls are added after all the mod-prefixed ones except modnews. They
        ' therefore sit later in the Controls collection, behind those controls in z-order if any
        ' overlap.
        Me.UniversalApps.Controls.Add(Me.cbOneNote)
        Me.UniversalApps.Controls.Add(Me.cbSettings)
        Me.UniversalApps.Controls.Add(Me.cbreadinglist)
        Me.UniversalApps.Controls.Add(Me.cbstore)
        Me.UniversalApps.Controls.Add(Me.modnews)
        Me.UniversalApps.Controls.Add(Me.cbvideo)
        Me.UniversalApps.Controls.Add(Me.Label63)
        Me.UniversalApps.Controls.Add(Me.Label66)
        Me.UniversalApps.Controls.Add(Me.Label61)
        Me.UniversalApps.Controls.Add(Me.cbcalender)
        Me.UniversalApps.Controls.Add(Me.cbsports)
        Me.UniversalApps.Controls.Add(Me.cbweather)
        Me.UniversalApps.Controls.Add(Me.cbgames)
        Me.UniversalApps.Controls.Add(Me.cbAlarmsClock)
        Me.UniversalApps.Controls.Add(Me.cbedge)
        Me.UniversalApps.Controls.Add(Me.cbfinance)
        Me.UniversalApps.Controls.Add(Me.cbmusic)
        Me.UniversalApps.Controls.Add(Me.cbmail)
        Me.UniversalApps.Controls.Add(Me.cbpeople)
        Me.UniversalApps.Controls.Add(Me.cbmaps)
        Me.UniversalApps.Controls.Add(Me.cbtravel)
        Me.UniversalApps.Controls.Add(Me.Label62)
        Me.UniversalApps.Controls.Add(Me.cbnews)
        Me.UniversalApps.Controls.Add(Me.Label60)
        Me.UniversalApps.Location = New System.Drawing.Point(4, 24)
        Me.UniversalApps.Name = "UniversalApps"
        ' Padding(3) on the tab page reserves 3 pixels on each side for docked content. Children
        ' placed by absolute Location, as here, are unaffected.
        Me.UniversalApps.Padding = New System.Windows.Forms.Padding(3)
        Me.UniversalApps.Size = New System.Drawing.Size(669, 486)
        Me.UniversalApps.TabIndex = 21
        Me.UniversalApps.Text = "Universal Apps"
        Me.UniversalApps.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.currenticonsize)
        Me.GroupBox23.Controls.Add(Me.iconsize)
        Me.GroupBox23.Controls.Add(Me.Label64)
        Me.GroupBox23.Controls.Add(Me.convertintoTiles)
        Me.GroupBox23.Location = New System.Drawing.Point(15, 335)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(641, 90)
        Me.GroupBox23.TabIndex = 13
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Desktop Icons As Tiles"
        '
        'currenticonsize
        '
        Me.currenticonsize.Increment = New Decimal(New Integer() {2, 0, 0, 0})
        Me.currenticonsize.Location = New System.Drawing.Point(563, 57)
        ' Maximum is set before Value, and both Maximum and Minimum are set before Value. Setting
        ' Value to an out-of-range number, for example 130 under this 120 maximum, throws
        ' ArgumentOutOfRangeException. A typed entry outside 30–120 is clamped to the nearer limit
        ' when the box validates it.
        Me.currenticonsize.Maximum = New Decimal(New Integer() {120, 0, 0, 0})
        Me.currenticonsize.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.currenticonsize.Name = "currenticonsize"
        Me.currenticonsize.Size = New System.Drawing.Size(48, 23)
        Me.currenticonsize.TabIndex = 3
        ' Value starts equal to Minimum, so the down arrow has no effect until the value has been
        ' raised.
        Me.currenticonsize.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'iconsize
        '
        Me.iconsize.AutoSize = False
        Me.iconsize.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.iconsize.Location = New System.Drawing.Point(81, 59)
        ' Order matters here: a TrackBar starts with the range 0 to 10. Assigning Value = 30
        ' before Maximum would throw ArgumentOutOfRangeException. Raising Maximum to 120 first,
        ' then Minimum to 30, makes the final Value of 30 legal.
        Me.iconsize.Maximum = 120
        Me.iconsize.Minimum = 30
        Me.iconsize.Name = "iconsize"
        Me.iconsize.Size = New System.Drawing.Size(475, 25)
        Me.iconsize.TabIndex = 2
        Me.iconsize.TickStyle = System.Windows.Forms.TickStyle.None
        Me.iconsize.Value = 30
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        ' Label64 is auto-sized to 56 pixels, so it ends at x = 66. The slider starts 15 pixels
        ' later at 81.
        Me.Label64.Location = New System.Drawing.Point(10, 59)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(56, 15)
        Me.Label64.TabIndex = 1
        Me.Label64.Text = "Icon Size:"
        '
        'convertintoTiles
        '
        Me.convertintoTiles.AutoSize = True
        ' convertintoTiles gets no tooltip in this method, unlike most check boxes on the other
        ' pages. Hovering it shows nothing from ToolTip12.
        Me.convertintoTiles.Location = New System.Drawing.Point(13, 26)
        Me.convertintoTiles.Name = "convertintoTiles"
        Me.convertintoTiles.Size = New System.Drawing.Size(195, 19)
        Me.convertintoTiles.TabIndex = 0
        Me.convertintoTiles.Text = "Convert Desktop Icons Into Tiles"
        Me.convertintoTiles.UseVisualStyleBackColor = True
        '
        'modOneNote
        '
        Me.modOneNote.AutoSize = True
        ' The mod-prefixed check boxes in the right-hand column sit at x = 378, with rows 27
        ' pixels apart from 65 to 281: 65, 92, 119, 146, 173, 200, 227, 254 and 281. That is nine
        ' rows, and all nine share TabIndex 12, so Tab visits them in Controls order.
        Me.modOneNote.Location = New System.Drawing.Point(378, 281)
        Me.modOneNote.Name = "modOneNote"
        Me.modOneNote.Size = New System.Drawing.Size(74, 19)
        Me.modOneNote.TabIndex = 12
        Me.modOneNote.Text = "OneNote"
        Me.modOneNote.UseVisualStyleBackColor = True
        '
        'modSettings
        '
        Me.modSettings.AutoSize = True
        Me.modSettings.Location = New System.Drawing.Point(378, 254)
        Me.modSettings.Name = "modSettings"
        Me.modSettings.Size = New System.Drawing.Size(68, 19)
        Me.modSettings.TabIndex = 12
        Me.modSettings.Text = "Settings"
        Me.modSettings.UseVisualStyleBackColor = True
        '
        'modreadinglist
        '
        Me.modreadinglist.AutoSize = True
        Me.modreadinglist.Location = New System.Drawing.Point(378, 227)
        Me.modreadinglist.Name = "modreadinglist"
        Me.modreadinglist.Size = New System.Drawing.Size(90, 19)
        Me.modreadinglist.TabIndex = 12
        Me.modreadinglist.Text = "Reading List"
        Me.modreadinglist.UseVisualStyleBackColor = True
        '
        'modStore
        '
        Me.modStore.AutoSize = True
        Me.modStore.Location = New System.Drawing.Point(378, 200)
        Me.modStore.Name = "modStore"
        Me.modStore.Size = New System.Drawing.Size(53, 19)
        Me.modStore.TabIndex = 12
        Me.modStore.Text = "Store"
        Me.modStore.UseVisualStyleBackColor = True
        '
        'modVideo
        '
        Me.modVideo.AutoSize = True
        Me.modVideo.Location = New System.Drawing.Point(378, 173)
        Me.modVideo.Name = "modVideo"
        Me.modVideo.Size = New System.Drawing.Size(78, 19)
        Me.modVideo.TabIndex = 12
        ' In a check box caption, a single ampersand marks the next character as an access key and
        ' is not drawn. Writing it twice displays one literal ampersand, so the caption reads
        ' "Film & TV".
        Me.modVideo.Text = "Film && TV"
        Me.modVideo.UseVisualStyleBackColor = True
        '
        'modCalender
        '
        Me.modCalender.AutoSize = True
        Me.modCalender.Location = New System.Drawing.Point(378, 146)
        Me.modCalender.Name = "modCalender"
        Me.modCalender.Size = New System.Drawing.Size(73, 19)
        Me.modCalender.TabIndex = 12
        Me.modCalender.Text = "Calendar"
        Me.modCalender.UseVisualStyleBackColor = True
        '
        'modSports
        '
        Me.modSports.AutoSize = True
        Me.modSports.Location = New System.Drawing.Point(378, 119)
        Me.modSports.Name = "modSports"
        Me.modSports.Size = New System.Drawing.Size(59, 19)
        Me.modSports.TabIndex = 12
        Me.modSports.Text = "Sports"
        Me.modSports.UseVisualStyleBackColor = True
        '
        'modweather
        '
        Me.modweather.AutoSize = True
        Me.modweather.Location = New System.Drawing.Point(378, 92)
        Me.modweather.Name = "modweather"
        Me.modweather.Size = New System.Drawing.Size(70, 19)
        Me.modweather.TabIndex = 12
        Me.modweather.Text = "Weather"
        Me.modweather.UseVisualStyleBackColor = True
        '
        'modgames
        '
        Me.modgames.AutoSize = True
        Me.modgames.Location = New System.Drawing.Point(378, 65)
        Me.modgames.Name = "modgames"
        Me.modgames.Size = New System.Drawing.Size(62, 19)
        Me.modgames.TabIndex = 12
        Me.modgames.Text = "Games"
        Me.modgames.UseVisualStyleBackColor = True
        '
        'modAlarmsClock
        '
        Me.modAlarmsClock.AutoSize = True
        ' modAlarmsClock starts the left-hand column at x = 15. Its y of 280 puts it within a
        ' pixel of modOneNote's row at 281 in the right-hand column.
        Me.modAlarmsClock.Location = New System.Drawing.Point(15, 280)
        Me.modAlarmsClock.Name = "modAlarmsClock"
    End Sub

End Class
