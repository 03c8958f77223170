Partial Public Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over this method instead of into it, so only an
    ''' explicit breakpoint stops inside these property assignments. Each Location below is an
    ''' offset in pixels from the top-left corner of the control's parent container, not from the
    ''' form, and each Size is in pixels.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeTaskbarAndExplorer()


        ' Once the two thumbnail track bars are added to GroupBox7, their Locations (167,28) and
        ' (167,63) are measured from the group box's corner. Moving the group box moves them with
        ' it.
        GroupBox7.Controls.Add(minthumbnail)
        GroupBox7.Controls.Add(maxthumbnail)
        ' GroupBox7 starts at y=204 and is 257 high, so it ends at 461. GroupBox6 above it ends at
        ' 145+50=195, which leaves a 9-pixel gap. Its width of 653 starting at x=9 ends at 662,
        ' inside the 669-pixel page width used further down.
        GroupBox7.Location = New System.Drawing.Point(9, 204)
        GroupBox7.Margin = New System.Windows.Forms.Padding(2)
        GroupBox7.Name = "GroupBox7"
        ' Padding on a group box shrinks the display area used by docked children. Controls placed
        ' by absolute Location, as all of these are, ignore it.
        GroupBox7.Padding = New System.Windows.Forms.Padding(2)
        GroupBox7.Size = New System.Drawing.Size(653, 257)
        GroupBox7.TabIndex = 34
        ' With TabStop False, the Tab key never stops on the group box itself and goes straight to
        ' the focusable controls inside it.
        GroupBox7.TabStop = False
        GroupBox7.Text = "Taskbar Thumbnail"
        '
        'val
        '
        val.Location = New System.Drawing.Point(483, 224)
        ' The Decimal(Integer()) constructor reads the array as the low, middle and high 32-bit
        ' words of the value, followed by a flags word for sign and scale. So {9999,0,0,0} is a
        ' positive 9999 with no decimal places. With the NumericUpDown default Minimum of 0, val
        ' takes whole numbers from 0 to 9999. val sits at y=224, on the same row as delaytime
        ' (y=225) and Label11 "Delay Time" (y=223), and its Maximum equals delaytime.Maximum.
        val.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        val.Name = "val"
        ' A width of 59 pixels holds the four digits that 9999 needs next to the spin arrows. It
        ' is the width used by every spin box in this x=483 column.
        val.Size = New System.Drawing.Size(59, 23)
        ' All seven spin boxes in this column have TabIndex 58. When indexes are equal, WinForms
        ' falls back to each control's position in its parent's Controls collection, so changing
        ' one of these numbers reorders Tab navigation among them.
        val.TabIndex = 58
        '
        'slide5
        '
        slide5.Location = New System.Drawing.Point(483, 191)
        ' slide5 sits on the Right Margin row: y=191, beside rightmargin at y=194 and Label12 at
        ' y=191. Its Maximum of 250 equals rightmargin.Maximum, and with the default Minimum of 0
        ' both controls cover 0 to 250.
        slide5.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        slide5.Name = "slide5"
        slide5.Size = New System.Drawing.Size(59, 23)
        slide5.TabIndex = 58
        '
        'Button2
        '
        Button2.BackColor = System.Drawing.Color.DodgerBlue
        ' BorderColor is set, but the next line sets BorderSize to 0, so no border is drawn. The
        ' color only shows if the size is raised above zero.
        Button2.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Button2.FlatAppearance.BorderSize = 0
        ' MouseDownBackColor is the same as BackColor, so pressing the button changes nothing on
        ' screen. Only hovering gives feedback, through the RoyalBlue on the next line.
        Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        ' The FlatAppearance settings above take effect only with FlatStyle.Flat. Under the
        ' Standard or System styles they are ignored.
        Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button2.ForeColor = System.Drawing.Color.White
        ' Button2 starts at x=560, clear of the spin box column that ends at 483+59=542. It is 58
        ' high and 78 wide, which gives room for its two-word caption to wrap onto two lines.
        Button2.Location = New System.Drawing.Point(560, 105)
        Button2.Margin = New System.Windows.Forms.Padding(2)
        Button2.Name = "Button2"
        Button2.Size = New System.Drawing.Size(78, 58)
        Button2.TabIndex = 54
        Button2.Text = "Restore Defaults"
        ' With UseVisualStyleBackColor False, the DodgerBlue BackColor is painted. With True, the
        ' visual-style background would be drawn in its place.
        Button2.UseVisualStyleBackColor = False
        '
        'slide4
        '
        slide4.Location = New System.Drawing.Point(483, 158)
        ' slide4 sits on the Left Margin row: y=158, beside leftmargin at y=161 and Label13 at
        ' y=161. Its Maximum of 250 equals leftmargin.Maximum.
        slide4.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        slide4.Name = "slide4"
        slide4.Size = New System.Drawing.Size(59, 23)
        slide4.TabIndex = 58
        '
        'slide3
        '
        slide3.Location = New System.Drawing.Point(483, 125)
        ' slide3 sits on the Bottom Margin row: y=125, beside bottommargin at y=127 and Label15 at
        ' y=127. Its Maximum of 250 equals bottommargin.Maximum.
        slide3.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        slide3.Name = "slide3"
        slide3.Size = New System.Drawing.Size(59, 23)
        slide3.TabIndex = 58
        '
        'slide2
        '
        slide2.Location = New System.Drawing.Point(483, 92)
        ' slide2 sits on the Top Margin row: y=92, beside topmargin at y=95 and Label16 at y=95.
        ' Its Maximum of 250 equals topmargin.Maximum.
        slide2.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        slide2.Name = "slide2"
        slide2.Size = New System.Drawing.Size(59, 23)
        slide2.TabIndex = 58
        '
        'slide11
        '
        slide11.Location = New System.Drawing.Point(483, 59)
        ' slide11 sits on the Max Thumbnail Size row: y=59, beside maxthumbnail at y=63 and
        ' Label14 at y=65. Its Maximum of 512 equals maxthumbnail.Maximum, giving 0 to 512 with
        ' the default Minimum.
        slide11.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        slide11.Name = "slide11"
        slide11.Size = New System.Drawing.Size(59, 23)
        slide11.TabIndex = 58
        '
        'slide1
        '
        slide1.Location = New System.Drawing.Point(483, 26)
        ' slide1 sits on the Min Thumbnail Size row: y=26, beside minthumbnail at y=28 and Label17
        ' at y=31. Its Maximum of 512 equals minthumbnail.Maximum.
        slide1.Maximum = New Decimal(New Integer() {512, 0, 0, 0})
        slide1.Name = "slide1"
        slide1.Size = New System.Drawing.Size(59, 23)
        slide1.TabIndex = 58
        '
        'Label17
        '
        Label17.AutoSize = True
        Label17.Location = New System.Drawing.Point(8, 31)
        ' Margin is read by layout panels and by designer snaplines, not by absolute placement
        ' inside a group box. These values change spacing only if the label moves into such a
        ' panel.
        Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label17.Name = "Label17"
        Label17.Size = New System.Drawing.Size(111, 15)
        Label17.TabIndex = 40
        Label17.Text = "Min Thumbnail Size"
        '
        'delaytime
        '
        delaytime.AutoSize = False
        delaytime.BackColor = System.Drawing.SystemColors.ButtonHighlight
        delaytime.Location = New System.Drawing.Point(167, 225)
        delaytime.Margin = New System.Windows.Forms.Padding(2)
        ' Maximum is set before Minimum, and Value is set last, so the current value is inside the
        ' range at every step. A TrackBar throws ArgumentOutOfRangeException when Value is
        ' assigned outside Minimum..Maximum, so moving Value above these lines can fail at
        ' startup.
        delaytime.Maximum = 9999
        ' A Minimum of 1 means the bar can never report 0. Its full range is 1 to 9999.
        delaytime.Minimum = 1
        delaytime.Name = "delaytime"
        delaytime.Size = New System.Drawing.Size(307, 23)
        delaytime.TabIndex = 56
        ' TickStyle None draws no tick marks. With the default TickFrequency of 1, a range of 1 to
        ' 9999 would otherwise crowd thousands of ticks onto a 307-pixel track.
        delaytime.TickStyle = System.Windows.Forms.TickStyle.None
        ' Value equals Minimum, so the bar opens at its left end.
        delaytime.Value = 1
        '
        'Label16
        '
        Label16.AutoSize = True
        Label16.Location = New System.Drawing.Point(9, 95)
        Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label16.Name = "Label16"
        Label16.Size = New System.Drawing.Size(67, 15)
        Label16.TabIndex = 41
        Label16.Text = "Top Margin"
        '
        'rightmargin
        '
        rightmargin.AutoSize = False
        rightmargin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        rightmargin.Location = New System.Drawing.Point(167, 194)
        rightmargin.Margin = New System.Windows.Forms.Padding(2)
        ' A Maximum of 250 with the default Minimum of 0 gives 0 to 250, the same range as slide5
        ' on this row.
        rightmargin.Maximum = 250
        rightmargin.Name = "rightmargin"
        rightmargin.Size = New System.Drawing.Size(307, 27)
        ' Tab order among these bars follows their TabIndex values, not their vertical position.
        ' maxthumbnail (42) comes before minthumbnail (43), then bottommargin (44), topmargin
        ' (45), rightmargin (46), leftmargin (47), and finally delaytime (56).
        rightmargin.TabIndex = 46
        rightmargin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(9, 127)
        Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(88, 15)
        Label15.TabIndex = 36
        Label15.Text = "Bottom Margin"
        '
        'leftmargin
        '
        leftmargin.AutoSize = False
        leftmargin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        leftmargin.Location = New System.Drawing.Point(167, 161)
        leftmargin.Margin = New System.Windows.Forms.Padding(2)
        ' leftmargin also runs from 0 to 250. All four margin bars share this range, as do the
        ' slide2 to slide5 spin boxes beside them.
        leftmargin.Maximum = 250
        leftmargin.Name = "leftmargin"
        leftmargin.Size = New System.Drawing.Size(307, 29)
        leftmargin.TabIndex = 47
        leftmargin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(8, 65)
        Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(113, 15)
        Label14.TabIndex = 35
        Label14.Text = "Max Thumbnail Size"
        '
        'bottommargin
        '
        bottommargin.AutoSize = False
        bottommargin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        bottommargin.Location = New System.Drawing.Point(167, 127)
        bottommargin.Margin = New System.Windows.Forms.Padding(2)
        bottommargin.Maximum = 250
        bottommargin.Name = "bottommargin"
        bottommargin.Size = New System.Drawing.Size(307, 30)
        bottommargin.TabIndex = 44
        bottommargin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(9, 161)
        Label13.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(68, 15)
        Label13.TabIndex = 37
        Label13.Text = "Left Margin"
        '
        'topmargin
        '
        topmargin.AutoSize = False
        topmargin.BackColor = System.Drawing.SystemColors.ButtonHighlight
        topmargin.Location = New System.Drawing.Point(167, 95)
        topmargin.Margin = New System.Windows.Forms.Padding(2)
        topmargin.Maximum = 250
        topmargin.Name = "topmargin"
        topmargin.Size = New System.Drawing.Size(307, 28)
        topmargin.TabIndex = 45
        topmargin.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(9, 191)
        Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(76, 15)
        Label12.TabIndex = 39
        Label12.Text = "Right Margin"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(9, 223)
        Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(65, 15)
        Label11.TabIndex = 38
        Label11.Text = "Delay Time"
        '
        'minthumbnail
        '
        minthumbnail.AutoSize = False
        minthumbnail.BackColor = System.Drawing.SystemColors.ButtonHighlight
        minthumbnail.Location = New System.Drawing.Point(167, 28)
        minthumbnail.Margin = New System.Windows.Forms.Padding(2)
        ' minthumbnail and maxthumbnail both run from 0 to 512, twice the range of the margin bars
        ' below them.
        minthumbnail.Maximum = 512
        minthumbnail.Name = "minthumbnail"
        minthumbnail.Size = New System.Drawing.Size(307, 29)
        minthumbnail.TabIndex = 43
        minthumbnail.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'maxthumbnail
        '
        maxthumbnail.AutoSize = False
        maxthumbnail.BackColor = System.Drawing.SystemColors.ButtonHighlight
        maxthumbnail.Location = New System.Drawing.Point(167, 63)
        maxthumbnail.Margin = New System.Windows.Forms.Padding(2)
        maxthumbnail.Maximum = 512
        maxthumbnail.Name = "maxthumbnail"
        maxthumbnail.Size = New System.Drawing.Size(307, 28)
        maxthumbnail.TabIndex = 42
        maxthumbnail.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'GroupBox6
        '
        GroupBox6.Controls.Add(Taskbar)
        GroupBox6.Controls.Add(taskbuttons)
        ' GroupBox6 runs from y=145 to 195. GroupBox5 above it ends at 5+133=138, which leaves a
        ' 7-pixel gap.
        GroupBox6.Location = New System.Drawing.Point(9, 145)
        GroupBox6.Margin = New System.Windows.Forms.Padding(2)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        GroupBox6.Size = New System.Drawing.Size(653, 50)
        GroupBox6.TabIndex = 33
        GroupBox6.TabStop = False
        GroupBox6.Text = "Quick Actions (No need of clicking 'Apply')"
        '
        'Taskbar
        '
        Taskbar.AutoSize = True
        ' A transparent BackColor lets the group box background show behind the check box text.
        Taskbar.BackColor = System.Drawing.Color.Transparent
        ' Only this check box sets ForeColor explicitly. The others in these boxes inherit
        ' ForeColor from their parent.
        Taskbar.ForeColor = System.Drawing.Color.Black
        Taskbar.Location = New System.Drawing.Point(11, 21)
        Taskbar.Name = "Taskbar"
        Taskbar.Size = New System.Drawing.Size(111, 19)
        Taskbar.TabIndex = 23
        Taskbar.Text = "Remove Taskbar"
        ' ToolTip12 is a single shared component. SetToolTip stores one text per control, and
        ' calling it again for the same control replaces the earlier text instead of adding a
        ' second tip.
        ToolTip12.SetToolTip(Taskbar, "This will remove taskbar temporarily.")
        Taskbar.UseVisualStyleBackColor = False
        '
        'taskbuttons
        '
        taskbuttons.AutoSize = True
        taskbuttons.BackColor = System.Drawing.Color.Transparent
        taskbuttons.Location = New System.Drawing.Point(386, 21)
        taskbuttons.Name = "taskbuttons"
        taskbuttons.Size = New System.Drawing.Size(155, 19)
        taskbuttons.TabIndex = 25
        taskbuttons.Text = "Remove Taskbar Buttons"
        ToolTip12.SetToolTip(taskbuttons, "This will remove some of items of notification area temporarily.")
        taskbuttons.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        GroupBox5.Controls.Add(ShowSecondsInClock)
        GroupBox5.Controls.Add(ComboBox2)
        GroupBox5.Controls.Add(Label19)
        GroupBox5.Controls.Add(removeactioncenter)
        GroupBox5.Controls.Add(removebattery)
        GroupBox5.Controls.Add(clockforever)
        GroupBox5.Controls.Add(network)
        GroupBox5.Controls.Add(volume)
        GroupBox5.Controls.Add(notifyarea)
        ' GroupBox5 starts near the top of its parent at y=5 and, at 133 high, ends at 138. Its
        ' check boxes sit in rows y=22, 45 and 68 at x=11 and x=386, with the grouping combo row
        ' below them.
        GroupBox5.Location = New System.Drawing.Point(9, 5)
        GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        GroupBox5.Size = New System.Drawing.Size(653, 133)
        GroupBox5.TabIndex = 32
        GroupBox5.TabStop = False
        GroupBox5.Text = "Appearance"
        '
        'ShowSecondsInClock
        '
        ShowSecondsInClock.AutoSize = True
        ' ShowSecondsInClock continues the right column at x=386, one row (23 pixels) below
        ' removebattery at y=68.
        ShowSecondsInClock.Location = New System.Drawing.Point(386, 91)
        ShowSecondsInClock.Name = "ShowSecondsInClock"
        ShowSecondsInClock.Size = New System.Drawing.Size(190, 19)
        ShowSecondsInClock.TabIndex = 32
        ShowSecondsInClock.Text = "Show Seconds In Taskbar Clock"
        ToolTip12.SetToolTip(ShowSecondsInClock, "Enable seconds to be shown in clock present in Notifications Area")
        ShowSecondsInClock.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        ComboBox2.DropDownHeight = 90
        ' DropDownList stops the user from typing free text, so the selection is always one of the
        ' listed items. SelectedIndex is -1 until code or the user picks one.
        ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox2.FormattingEnabled = True
        ' With IntegralHeight False, the drop-down keeps the exact DropDownHeight instead of being
        ' trimmed to a whole number of item rows.
        ComboBox2.IntegralHeight = False
        ComboBox2.ItemHeight = 15
        ' AddRange appends in array order, and Sorted (set below) then keeps the list in
        ' alphabetical order. These three strings already start with A, G and N, so the indexes
        ' stay 0 "Always Group", 1 "Group When Taskbar Is Full" and 2 "Never Group". A new item
        ' would be inserted at its alphabetical place and could shift those indexes.
        ComboBox2.Items.AddRange(New Object() {"Always Group", "Group When Taskbar Is Full", "Never Group"})
        ComboBox2.Location = New System.Drawing.Point(167, 96)
        ComboBox2.Margin = New System.Windows.Forms.Padding(2)
        ComboBox2.Name = "ComboBox2"
        ComboBox2.Size = New System.Drawing.Size(204, 23)
        ComboBox2.Sorted = True
        ComboBox2.TabIndex = 16
        '
        'Label19
        '
        Label19.AutoSize = True
        ' Label19's 15-pixel text starts at y=100, so its centre is at 107.5. That matches
        ' ComboBox2, whose 23-pixel box starts at y=96 and also centres at 96+11.5=107.5, keeping
        ' label and box on one line.
        Label19.Location = New System.Drawing.Point(8, 100)
        Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(146, 15)
        Label19.TabIndex = 15
        Label19.Text = "Taskbar Buttons Grouping:"
        '
        'removeactioncenter
        '
        removeactioncenter.AutoSize = True
        removeactioncenter.BackColor = System.Drawing.Color.Transparent
        removeactioncenter.Location = New System.Drawing.Point(11, 68)
        ' The top and bottom margins of 1 change only designer snapline spacing here, because
        ' these check boxes are placed by absolute Location.
        removeactioncenter.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        removeactioncenter.Name = "removeactioncenter"
        removeactioncenter.Size = New System.Drawing.Size(295, 19)
        ' removeactioncenter, removebattery and clockforever all have TabIndex 27, so Tab visits
        ' them in the order they were added to GroupBox5. Tab starts at Label19 (15) and ComboBox2
        ' (16), then goes notifyarea (26), the three 27s, network (30), volume (31) and
        ' ShowSecondsInClock (32). The top-left volume box is reached late.
        removeactioncenter.TabIndex = 27
        removeactioncenter.Text = "Remove Action Center Icon From Notification Area"
        ToolTip12.SetToolTip(removeactioncenter, "It will remove Action Center option present in notification area.")
        removeactioncenter.UseVisualStyleBackColor = False
        '
        'removebattery
        '
        removebattery.AutoSize = True
        removebattery.BackColor = System.Drawing.Color.Transparent
        removebattery.Location = New System.Drawing.Point(386, 68)
        removebattery.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        removebattery.Name = "removebattery"
        removebattery.Size = New System.Drawing.Size(267, 19)
        removebattery.TabIndex = 27
        removebattery.Text = "Remove Battery Meter From Notification Area"
        ToolTip12.SetToolTip(removebattery, "It will remove battery icon from notification area.")
        removebattery.UseVisualStyleBackColor = False
        '
        'clockforever
        '
        clockforever.AutoSize = True
        clockforever.BackColor = System.Drawing.Color.Transparent
        clockforever.Location = New System.Drawing.Point(386, 45)
        clockforever.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        clockforever.Name = "clockforever"
        clockforever.Size = New System.Drawing.Size(226, 19)
        clockforever.TabIndex = 27
        clockforever.Text = "Remove Clock From Notification Area"
        ToolTip12.SetToolTip(clockforever, "It will remove Clock icon from notification area.")
        clockforever.UseVisualStyleBackColor = False
        '
        'network
        '
        network.AutoSize = True
        network.BackColor = System.Drawing.Color.Transparent
        ' The left column of GroupBox5 steps down 23 pixels per row: volume at 22, network at 45
        ' and removeactioncenter at 68. The right column uses the same rows at x=386.
        network.Location = New System.Drawing.Point(11, 45)
        network.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        network.Name = "network"
        network.Size = New System.Drawing.Size(267, 19)
        network.TabIndex = 30
        network.Text = "Remove Network Icon From Notification Area"
        ToolTip12.SetToolTip(network, "It will delete Network icon present in notification area.")
        network.UseVisualStyleBackColor = False
        '
        'volume
        '
        volume.AutoSize = True
        volume.BackColor = System.Drawing.Color.Transparent
        volume.Location = New System.Drawing.Point(11, 22)
        volume.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        volume.Name = "volume"
        volume.Size = New System.Drawing.Size(262, 19)
        volume.TabIndex = 31
        volume.Text = "Remove Volume Icon From Notification Area"
        ToolTip12.SetToolTip(volume, "It will remove Volume icon present in notification area.")
        volume.UseVisualStyleBackColor = False
        '
        'notifyarea
        '
        notifyarea.AutoSize = True
        notifyarea.BackColor = System.Drawing.Color.Transparent
        notifyarea.Location = New System.Drawing.Point(386, 22)
        notifyarea.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        notifyarea.Name = "notifyarea"
        notifyarea.Size = New System.Drawing.Size(162, 19)
        notifyarea.TabIndex = 26
        notifyarea.Text = "Remove Notification Area"
        ToolTip12.SetToolTip(notifyarea, "It will simply remove all objects present in notification area.")
        notifyarea.UseVisualStyleBackColor = False
        '
        'FileExplorer
        '
        FileExplorer.Controls.Add(ShowUserFolderInNavPane)
        FileExplorer.Controls.Add(RemoveDoubleBlueArrows)
        FileExplorer.Controls.Add(ShowOneDriveInNavPane)
        FileExplorer.Controls.Add(ShowLibrariesBeforeThisPC)
        FileExplorer.Controls.Add(RemoveDuplicateDrive)
        FileExplorer.Controls.Add(GroupBox31)
        FileExplorer.Controls.Add(GroupBox29)
        FileExplorer.Controls.Add(CheckByDefaultDoForAllCurrent)
        FileExplorer.Controls.Add(DisableTaskbarAndStartJumplists)
        FileExplorer.Controls.Add(EnableAutoComplete)
        FileExplorer.Controls.Add(GroupBox16)
        FileExplorer.Controls.Add(GroupBox25)
        FileExplorer.Controls.Add(removeshortarrows)
        FileExplorer.Controls.Add(delpagefile)
        FileExplorer.Controls.Add(disableaeropeek)
        FileExplorer.Controls.Add(ComboBox3)
        FileExplorer.Controls.Add(Label20)
        FileExplorer.Controls.Add(enablecheckbox)
        FileExplorer.Controls.Add(restorelastopened)
        FileExplorer.Controls.Add(lastactivewindow)
        FileExplorer.Controls.Add(showstatusbar)
        FileExplorer.Controls.Add(disableaerosnap)
        FileExplorer.Controls.Add(disableaeroshake)
        FileExplorer.Controls.Add(launchfoldersina)
        FileExplorer.Controls.Add(hidepreviewpane)
        FileExplorer.Controls.Add(disableinfotipfor)
        FileExplorer.Controls.Add(dontshowlowdisk)
        FileExplorer.Controls.Add(enableautocolorization)
        FileExplorer.Controls.Add(showwindowsversion)
        ' Every child that sets no Font of its own inherits this 9-point Segoe UI. Changing it
        ' resizes the text of all AutoSize check boxes on the page. Label5 sets its own 8-point
        ' font instead.
        FileExplorer.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        ' FileExplorer, UniversalUI and Windows_10 all use Location (4,24) and Size 669x486, so
        ' each page's content has to fit inside 669 by 486 pixels.
        FileExplorer.Location = New System.Drawing.Point(4, 24)
        FileExplorer.Margin = New System.Windows.Forms.Padding(2)
        FileExplorer.Name = "FileExplorer"
        FileExplorer.Size = New System.Drawing.Size(669, 486)
        FileExplorer.TabIndex = 11
        FileExplorer.Text = "File Explorer"
        FileExplorer.UseVisualStyleBackColor = True
        '
        'ShowUserFolderInNavPane
        '
        ShowUserFolderInNavPane.AutoSize = True
        ' The left column at x=16 steps down about 26 pixels per row: 11, 37, 64, 89, 115, 141,
        ' 167, 193, 219, 245, 271 and 297. The next step, 323, would still clear removeshortarrows
        ' at y=338.
        ShowUserFolderInNavPane.Location = New System.Drawing.Point(16, 297)
        ShowUserFolderInNavPane.Name = "ShowUserFolderInNavPane"
        ShowUserFolderInNavPane.Size = New System.Drawing.Size(220, 19)
        ShowUserFolderInNavPane.TabIndex = 31
        ShowUserFolderInNavPane.Text = "Show User Folder in Navigation Pane"
        ToolTip12.SetToolTip(ShowUserFolderInNavPane, "This tweak will remove the icon visible on compressed files/folders.")
        ShowUserFolderInNavPane.UseVisualStyleBackColor = True
        '
        'RemoveDoubleBlueArrows
        '
        RemoveDoubleBlueArrows.AutoSize = True
        RemoveDoubleBlueArrows.Location = New System.Drawing.Point(16, 271)
        RemoveDoubleBlueArrows.Name = "RemoveDoubleBlueArrows"
        RemoveDoubleBlueArrows.Size = New System.Drawing.Size(345, 19)
        RemoveDoubleBlueArrows.TabIndex = 30
        RemoveDoubleBlueArrows.Text = "Remove Double Blue Arrows From Compressed Files/Folders"
        ToolTip12.SetToolTip(RemoveDoubleBlueArrows, "This tweak will remove the icon visible on compressed files/folders.")
        RemoveDoubleBlueArrows.UseVisualStyleBackColor = True
        '
        'ShowOneDriveInNavPane
        '
        ShowOneDriveInNavPane.AutoSize = True
        ShowOneDriveInNavPane.Location = New System.Drawing.Point(16, 245)
        ShowOneDriveInNavPane.Name = "ShowOneDriveInNavPane"
        ShowOneDriveInNavPane.Size = New System.Drawing.Size(210, 19)
        ShowOneDriveInNavPane.TabIndex = 29
        ShowOneDriveInNavPane.Text = "Show OneDrive In Navigation Pane"
        ToolTip12.SetToolTip(ShowOneDriveInNavPane, "Show or hide OneDrive in left side pane of File Explorer")
        ShowOneDriveInNavPane.UseVisualStyleBackColor = True
        '
        'ShowLibrariesBeforeThisPC
        '
        ShowLibrariesBeforeThisPC.AutoSize = True
        ShowLibrariesBeforeThisPC.Location = New System.Drawing.Point(16, 219)
        ShowLibrariesBeforeThisPC.Name = "ShowLibrariesBeforeThisPC"
        ShowLibrariesBeforeThisPC.Size = New System.Drawing.Size(284, 19)
        ShowLibrariesBeforeThisPC.TabIndex = 28
        ShowLibrariesBeforeThisPC.Text = "Show Libraries Before This PC In Navigation Pane"
        ToolTip12.SetToolTip(ShowLibrariesBeforeThisPC, "In left pane of File Explorer, decide the position of Libraries and This PC.")
        ShowLibrariesBeforeThisPC.UseVisualStyleBackColor = True
        '
        'RemoveDuplicateDrive
        '
        RemoveDuplicateDrive.AutoSize = True
        ' The right column at x=397 follows the same 26-pixel rhythm from 11 to 245. GroupBox29
        ' starts at 273, just below it.
        RemoveDuplicateDrive.Location = New System.Drawing.Point(397, 245)
        RemoveDuplicateDrive.Name = "RemoveDuplicateDrive"
        RemoveDuplicateDrive.Size = New System.Drawing.Size(215, 19)
        RemoveDuplicateDrive.TabIndex = 27
        RemoveDuplicateDrive.Text = "Remove Duplicate Drive Letter Entry"
        ' The & operator with the _ line continuation joins the two literals into one constant
        ' when compiled. The split is only for line length, and the tooltip shows one unbroken
        ' sentence.
        ToolTip12.SetToolTip(RemoveDuplicateDrive, "Removes duplicate entries for removable drives from Navigation Pane of File Explo" & _
        "rer")
        RemoveDuplicateDrive.UseVisualStyleBackColor = True
        '
        'GroupBox31
        '
        GroupBox31.Controls.Add(DownloadsFE)
        GroupBox31.Controls.Add(QuickAccessFE)
        GroupBox31.Controls.Add(ThisPCFE)
        GroupBox31.Controls.Add(Label5)
        ' GroupBox31 spans y=363 to 474, under the 486-pixel page height. GroupBox29 above it ends
        ' at 273+84=357, which leaves 6 pixels between them.
        GroupBox31.Location = New System.Drawing.Point(397, 363)
        GroupBox31.Name = "GroupBox31"
        GroupBox31.Size = New System.Drawing.Size(248, 111)
        GroupBox31.TabIndex = 26
        GroupBox31.TabStop = False
        GroupBox31.Text = "File Explorer Startup"
        '
        'DownloadsFE
        '
        DownloadsFE.AutoSize = True
        ' DownloadsFE at (145,54) sits beside ThisPCFE at (11,55), and QuickAccessFE takes a
        ' second row at y=80. All three sit below Label5, which ends at 20+30=50.
        DownloadsFE.Location = New System.Drawing.Point(145, 54)
        DownloadsFE.Name = "DownloadsFE"
        DownloadsFE.Size = New System.Drawing.Size(84, 19)
        ' DownloadsFE, QuickAccessFE and ThisPCFE all have TabIndex 1. Their relative Tab order
        ' falls back to the order they were added to GroupBox31: DownloadsFE, then QuickAccessFE,
        ' then ThisPCFE.
        DownloadsFE.TabIndex = 1
        DownloadsFE.TabStop = True
        DownloadsFE.Text = "Downloads"
        DownloadsFE.UseVisualStyleBackColor = True
        '
        'QuickAccessFE
        '
        QuickAccessFE.AutoSize = True
        QuickAccessFE.Location = New System.Drawing.Point(11, 80)
        QuickAccessFE.Name = "QuickAccessFE"
        QuickAccessFE.Size = New System.Drawing.Size(95, 19)
        QuickAccessFE.TabIndex = 1
        QuickAccessFE.TabStop = True
        QuickAccessFE.Text = "Quick Access"
        QuickAccessFE.UseVisualStyleBackColor = True
        '
        'ThisPCFE
        '
        ThisPCFE.AutoSize = True
        ThisPCFE.Location = New System.Drawing.Point(11, 55)
        ThisPCFE.Name = "ThisPCFE"
        ThisPCFE.Size = New System.Drawing.Size(64, 19)
        ThisPCFE.TabIndex = 1
        ThisPCFE.TabStop = True
        ThisPCFE.Text = "This PC"
        ThisPCFE.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Label5.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Label5.Location = New System.Drawing.Point(8, 20)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(234, 30)
        Label5.TabIndex = 0
        Label5.Text = "Choose what folder appears on opening File Explorer:"
        '
        'GroupBox29
        '
        GroupBox29.Controls.Add(DDcopy)
        GroupBox29.Controls.Add(DDcreateshort)
        GroupBox29.Controls.Add(DDmove)
        GroupBox29.Controls.Add(DDdef)
        GroupBox29.Location = New System.Drawing.Point(397, 273)
        GroupBox29.Name = "GroupBox29"
        GroupBox29.Size = New System.Drawing.Size(248, 84)
        GroupBox29.TabIndex = 25
        GroupBox29.TabStop = False
        GroupBox29.Text = "Drag And Drop In Explorer"
        ' A tooltip set on the group box appears when the pointer rests on the box's own area. Its
        ' four children have no tip set here, so hovering over them shows nothing.
        ToolTip12.SetToolTip(GroupBox29, "When we drag files in a folder, it gets copied by default. Change this behavior h" & _
        "ere.")
        '
        'DDcopy
        '
        DDcopy.AutoSize = True
        DDcopy.Location = New System.Drawing.Point(178, 49)
        DDcopy.Name = "DDcopy"
        DDcopy.Size = New System.Drawing.Size(53, 19)
        ' The four DD controls all have TabIndex 0, so Tab visits them in their Add order: DDcopy,
        ' DDcreateshort, DDmove, DDdef.
        DDcopy.TabIndex = 0
        DDcopy.TabStop = True
        DDcopy.Text = "Copy"
        DDcopy.UseVisualStyleBackColor = True
        '
        'DDcreateshort
        '
        DDcreateshort.AutoSize = True
        DDcreateshort.Location = New System.Drawing.Point(11, 49)
        DDcreateshort.Name = "DDcreateshort"
        DDcreateshort.Size = New System.Drawing.Size(107, 19)
        DDcreateshort.TabIndex = 0
        DDcreateshort.TabStop = True
        DDcreateshort.Text = "Create Shortcut"
        DDcreateshort.UseVisualStyleBackColor = True
        '
        'DDmove
        '
        DDmove.AutoSize = True
        DDmove.Location = New System.Drawing.Point(178, 24)
        DDmove.Name = "DDmove"
        DDmove.Size = New System.Drawing.Size(55, 19)
        DDmove.TabIndex = 0
        DDmove.TabStop = True
        DDmove.Text = "Move"
        DDmove.UseVisualStyleBackColor = True
        '
        'DDdef
        '
        DDdef.AutoSize = True
        DDdef.Location = New System.Drawing.Point(11, 23)
        DDdef.Name = "DDdef"
        DDdef.Size = New System.Drawing.Size(63, 19)
        DDdef.TabIndex = 0
        DDdef.TabStop = True
        DDdef.Text = "Default"
        DDdef.UseVisualStyleBackColor = True
        '
        'CheckByDefaultDoForAllCurrent
        '
        CheckByDefaultDoForAllCurrent.AutoSize = True
        CheckByDefaultDoForAllCurrent.Location = New System.Drawing.Point(16, 193)
        CheckByDefaultDoForAllCurrent.Name = "CheckByDefaultDoForAllCurrent"
        CheckByDefaultDoForAllCurrent.Size = New System.Drawing.Size(272, 19)
        CheckByDefaultDoForAllCurrent.TabIndex = 24
        ' A doubled quote inside a Visual Basic string literal produces one quote character, so
        ' the caption reads Check By Default "Do this for all current items".
        CheckByDefaultDoForAllCurrent.Text = "Check By Default ""Do this for all current items"""
        ToolTip12.SetToolTip(CheckByDefaultDoForAllCurrent, "When you paste/move multiple files, sometimes it asks whether to perform for all " & _
        "files or single file.")
        CheckByDefaultDoForAllCurrent.UseVisualStyleBackColor = True
        '
        'DisableTaskbarAndStartJumplists
        '
        DisableTaskbarAndStartJumplists.AutoSize = True
        DisableTaskbarAndStartJumplists.Location = New System.Drawing.Point(397, 193)
        DisableTaskbarAndStartJumplists.Name = "DisableTaskbarAndStartJumplists"
        DisableTaskbarAndStartJumplists.Size = New System.Drawing.Size(210, 19)
        DisableTaskbarAndStartJumplists.TabIndex = 23
        DisableTaskbarAndStartJumplists.Text = "Disable Taskbar And Start Jumplists"
        ToolTip12.SetToolTip(DisableTaskbarAndStartJumplists, "Jumplist is a nifty feature which allows access to recently/frequently used files" & _
        " but may compromise privacy if other people use it.")
        DisableTaskbarAndStartJumplists.UseVisualStyleBackColor = True
        '
        'EnableAutoComplete
        '
        EnableAutoComplete.AutoSize = True
        EnableAutoComplete.Location = New System.Drawing.Point(397, 167)
        EnableAutoComplete.Name = "EnableAutoComplete"
        EnableAutoComplete.Size = New System.Drawing.Size(248, 19)
        EnableAutoComplete.TabIndex = 22
        EnableAutoComplete.Text = "Enable Auto-Complete And Auto-Suggest"
        ToolTip12.SetToolTip(EnableAutoComplete, "File Explorer has a feature which suggests you the file name while typing")
        EnableAutoComplete.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        GroupBox16.Controls.Add(showsuffix)
        GroupBox16.Controls.Add(removesuffix)
        ' GroupBox16 spans x=203 to 384 and GroupBox25 spans x=16 to 197, with 6 pixels between
        ' them. Both run from y=413 to 471 inside the 486-pixel page.
        GroupBox16.Location = New System.Drawing.Point(203, 413)
        GroupBox16.Name = "GroupBox16"
        GroupBox16.Size = New System.Drawing.Size(181, 58)
        GroupBox16.TabIndex = 21
        GroupBox16.TabStop = False
        ' The doubled quotes make the group box caption show "-Shortcut" in quotation marks,
        ' followed by Suffix.
        GroupBox16.Text = """-Shortcut"" Suffix"
        '
        'showsuffix
        '
        showsuffix.BackColor = System.Drawing.Color.DodgerBlue
        showsuffix.FlatAppearance.BorderSize = 0
        showsuffix.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        showsuffix.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        showsuffix.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        showsuffix.ForeColor = System.Drawing.Color.White
        ' showsuffix at x=95 and removesuffix at x=17 are each 67 wide, so the first button ends
        ' at 84 and an 11-pixel gap separates them. Button8 and Button7 in GroupBox25 use the same
        ' positions.
        showsuffix.Location = New System.Drawing.Point(95, 22)
        showsuffix.Name = "showsuffix"
        showsuffix.Size = New System.Drawing.Size(67, 26)
        ' showsuffix and removesuffix both have TabIndex 0, so their Tab order follows their Add
        ' order into GroupBox16: showsuffix first.
        showsuffix.TabIndex = 0
        showsuffix.Text = "Show"
        showsuffix.UseVisualStyleBackColor = False
        '
        'removesuffix
        '
        removesuffix.BackColor = System.Drawing.Color.DodgerBlue
        removesuffix.FlatAppearance.BorderSize = 0
        removesuffix.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        removesuffix.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        removesuffix.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        removesuffix.ForeColor = System.Drawing.Color.White
        removesuffix.Location = New System.Drawing.Point(17, 22)
        removesuffix.Name = "removesuffix"
        removesuffix.Size = New System.Drawing.Size(67, 26)
        removesuffix.TabIndex = 0
        removesuffix.Text = "Remove"
        removesuffix.UseVisualStyleBackColor = False
        '
        'GroupBox25
        '
        GroupBox25.Controls.Add(Button8)
        GroupBox25.Controls.Add(Button7)
        GroupBox25.Location = New System.Drawing.Point(16, 413)
        GroupBox25.Name = "GroupBox25"
        GroupBox25.Size = New System.Drawing.Size(181, 58)
        GroupBox25.TabIndex = 20
        GroupBox25.TabStop = False
        GroupBox25.Text = "Full Row Select Items Feature"
        '
        'Button8
        '
        Button8.AutoSize = True
        Button8.BackColor = System.Drawing.Color.DodgerBlue
        Button8.FlatAppearance.BorderSize = 0
        Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button8.ForeColor = System.Drawing.Color.White
        Button8.Location = New System.Drawing.Point(95, 22)
        Button8.Name = "Button8"
        Button8.Size = New System.Drawing.Size(67, 26)
        Button8.TabIndex = 0
        Button8.Text = "Disable"
        Button8.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Button7.AutoSize = True
        Button7.BackColor = System.Drawing.Color.DodgerBlue
        Button7.FlatAppearance.BorderSize = 0
        Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Button7.ForeColor = System.Drawing.Color.White
        Button7.Location = New System.Drawing.Point(17, 22)
        Button7.Name = "Button7"
        Button7.Size = New System.Drawing.Size(67, 26)
        Button7.TabIndex = 0
        Button7.Text = "Enable"
        Button7.UseVisualStyleBackColor = False
        '
        'removeshortarrows
        '
        removeshortarrows.BackColor = System.Drawing.Color.DodgerBlue
        removeshortarrows.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        removeshortarrows.FlatAppearance.BorderSize = 0
        removeshortarrows.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        removeshortarrows.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        removeshortarrows.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        removeshortarrows.ForeColor = System.Drawing.Color.White
        removeshortarrows.Location = New System.Drawing.Point(16, 338)
        removeshortarrows.Name = "removeshortarrows"
        removeshortarrows.Size = New System.Drawing.Size(285, 32)
        removeshortarrows.TabIndex = 19
        removeshortarrows.Text = "Remove Shortcut Arrows From Shortcut Icons"
        removeshortarrows.UseVisualStyleBackColor = False
        '
        'delpagefile
        '
        delpagefile.AutoSize = True
        delpagefile.Location = New System.Drawing.Point(397, 219)
        delpagefile.Name = "delpagefile"
        delpagefile.Size = New System.Drawing.Size(176, 19)
        ' delpagefile, enableautocolorization and showwindowsversion all have TabIndex 0 on this
        ' page. Their order among themselves falls back to their Add order, so delpagefile comes
        ' before the two top-left check boxes.
        delpagefile.TabIndex = 0
        delpagefile.Text = "Delete Pagefile At Shutdown"
        ToolTip12.SetToolTip(delpagefile, "This will help you protecting your unsecured data by deleting pagefile which cont" & _
        "ains that data.")
        delpagefile.UseVisualStyleBackColor = True
        '
        'disableaeropeek
        '
        disableaeropeek.AutoSize = True
        disableaeropeek.Location = New System.Drawing.Point(16, 64)
        disableaeropeek.Margin = New System.Windows.Forms.Padding(2)
        disableaeropeek.Name = "disableaeropeek"
        disableaeropeek.Size = New System.Drawing.Size(162, 19)
        disableaeropeek.TabIndex = 18
        disableaeropeek.Text = "Disable Aero Peek Feature"
        ToolTip12.SetToolTip(disableaeropeek, "This option will disable the preview of desktop when cursor is placed over 'Show " & _
        "Desktop' button (not clicked!).")
        disableaeropeek.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox3.FormattingEnabled = True
        ComboBox3.Items.AddRange(New Object() {"Before Labels", "After Labels", "Don't Show"})
        ' ComboBox3 starts at y=381 and is 23 high, so its centre is at 392.5. Label20 starts at
        ' y=386 and is 15 high, so its centre is at 393.5, keeping the caption level with the box.
        ComboBox3.Location = New System.Drawing.Point(151, 381)
        ComboBox3.Margin = New System.Windows.Forms.Padding(2)
        ComboBox3.Name = "ComboBox3"
        ComboBox3.Size = New System.Drawing.Size(179, 23)
        ComboBox3.TabIndex = 15
        '
        'Label20
        '
        Label20.AutoSize = True
        Label20.Location = New System.Drawing.Point(17, 386)
        Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label20.Name = "Label20"
        Label20.Size = New System.Drawing.Size(110, 15)
        Label20.TabIndex = 14
        Label20.Text = "Tweak Drive Letters:"
        '
        'enablecheckbox
        '
        enablecheckbox.AutoSize = True
        enablecheckbox.Location = New System.Drawing.Point(397, 141)
        enablecheckbox.Margin = New System.Windows.Forms.Padding(2)
        enablecheckbox.Name = "enablecheckbox"
        enablecheckbox.Size = New System.Drawing.Size(212, 19)
        ' Ten check boxes on this page are set to TabIndex 6 here: enablecheckbox,
        ' restorelastopened, lastactivewindow, showstatusbar, disableaerosnap, disableaeroshake,
        ' launchfoldersina, hidepreviewpane, disableinfotipfor and dontshowlowdisk. Tab visits
        ' them in their Add order, which jumps between the left and right columns rather than
        ' running down either one.
        enablecheckbox.TabIndex = 6
        enablecheckbox.Text = "Enable Check Boxes To Select Items"
        ToolTip12.SetToolTip(enablecheckbox, "This option enables check boxes for all files and folders in File Explorer so tha" & _
        "t they can be selected easily.")
        enablecheckbox.UseVisualStyleBackColor = True
        '
        'restorelastopened
        '
        restorelastopened.AutoSize = True
        restorelastopened.Location = New System.Drawing.Point(16, 167)
        restorelastopened.Margin = New System.Windows.Forms.Padding(2)
        restorelastopened.Name = "restorelastopened"
        restorelastopened.Size = New System.Drawing.Size(231, 19)
        restorelastopened.TabIndex = 6
        restorelastopened.Text = "Restore Last Opened Folders At Startup"
        ToolTip12.SetToolTip(restorelastopened, "This option controls if Windows will attempt to re-open any folders that were alr" & _
        "eady open when the system was turned off.")
        restorelastopened.UseVisualStyleBackColor = True
        '
        'lastactivewindow
        '
        lastactivewindow.AutoSize = True
        lastactivewindow.Location = New System.Drawing.Point(16, 141)
        lastactivewindow.Margin = New System.Windows.Forms.Padding(2)
        lastactivewindow.Name = "lastactivewindow"
        lastactivewindow.Size = New System.Drawing.Size(296, 19)
        lastactivewindow.TabIndex = 6
        lastactivewindow.Text = "Make Taskbar Button Switch To Last Active Window"
        ToolTip12.SetToolTip(lastactivewindow, "After applying this, when you click an application opened in Taskbar, last opened" & _
        " application will come forward.")
        lastactivewindow.UseVisualStyleBackColor = True
        '
        'showstatusbar
        '
        showstatusbar.AutoSize = True
        showstatusbar.Location = New System.Drawing.Point(397, 89)
        showstatusbar.Margin = New System.Windows.Forms.Padding(2)
        showstatusbar.Name = "showstatusbar"
        showstatusbar.Size = New System.Drawing.Size(190, 19)
        showstatusbar.TabIndex = 6
        showstatusbar.Text = "Show Status Bar In File Explorer"
        ToolTip12.SetToolTip(showstatusbar, "Status Bar shows information about currently selected file(s)")
        showstatusbar.UseVisualStyleBackColor = True
        '
        'disableaerosnap
        '
        disableaerosnap.AutoSize = True
        disableaerosnap.Location = New System.Drawing.Point(397, 63)
        disableaerosnap.Margin = New System.Windows.Forms.Padding(2)
        disableaerosnap.Name = "disableaerosnap"
        disableaerosnap.Size = New System.Drawing.Size(160, 19)
        disableaerosnap.TabIndex = 6
        disableaerosnap.Text = "Disable AeroSnap Feature"
        ToolTip12.SetToolTip(disableaerosnap, "Aero Snap is a feature of Windows 7 and later which allows you to fill the screen" & _
        " by dragging to the top left or top right corner")
        disableaerosnap.UseVisualStyleBackColor = True
        '
        'disableaeroshake
        '
        disableaeroshake.AutoSize = True
        ' disableaeroshake starts the right column at y=11, level with showwindowsversion at the
        ' top of the left column.
        disableaeroshake.Location = New System.Drawing.Point(397, 11)
        disableaeroshake.Margin = New System.Windows.Forms.Padding(2)
        disableaeroshake.Name = "disableaeroshake"
        disableaeroshake.Size = New System.Drawing.Size(164, 19)
        disableaeroshake.TabIndex = 6
        disableaeroshake.Text = "Disable Aeroshake Feature"
        ToolTip12.SetToolTip(disableaeroshake, "AeroShake is a way to minimize all open windows on your desktop except one that i" & _
        "s ""shaken.""")
        disableaeroshake.UseVisualStyleBackColor = True
        '
        'launchfoldersina
        '
        launchfoldersina.AutoSize = True
        launchfoldersina.Location = New System.Drawing.Point(397, 115)
        launchfoldersina.Margin = New System.Windows.Forms.Padding(2)
        launchfoldersina.Name = "launchfoldersina"
        launchfoldersina.Size = New System.Drawing.Size(221, 19)
        launchfoldersina.TabIndex = 6
        launchfoldersina.Text = "Launch Folders In A Separate Process"
        ToolTip12.SetToolTip(launchfoldersina, "It will prevent system freeze by making separate instances of Windows Explorer. H" & _
        "owever, it will consume more RAM.")
        launchfoldersina.UseVisualStyleBackColor = True
        '
        'hidepreviewpane
        '
        hidepreviewpane.AutoSize = True
        hidepreviewpane.Location = New System.Drawing.Point(397, 37)
        hidepreviewpane.Margin = New System.Windows.Forms.Padding(2)
        hidepreviewpane.Name = "hidepreviewpane"
        hidepreviewpane.Size = New System.Drawing.Size(124, 19)
        hidepreviewpane.TabIndex = 6
        hidepreviewpane.Text = "Hide Preview Pane"
        ToolTip12.SetToolTip(hidepreviewpane, "It hides the preview pane of File Explorer.")
        hidepreviewpane.UseVisualStyleBackColor = True
        '
        'disableinfotipfor
        '
        disableinfotipfor.AutoSize = True
        disableinfotipfor.Location = New System.Drawing.Point(16, 115)
        disableinfotipfor.Margin = New System.Windows.Forms.Padding(2)
        disableinfotipfor.Name = "disableinfotipfor"
        disableinfotipfor.Size = New System.Drawing.Size(180, 19)
        disableinfotipfor.TabIndex = 6
        disableinfotipfor.Text = "Disable Info Tip For Shortcuts"
        ToolTip12.SetToolTip(disableinfotipfor, "It will disable the location tip (when you hover) for shortcuts.")
        disableinfotipfor.UseVisualStyleBackColor = True
        '
        'dontshowlowdisk
        '
        dontshowlowdisk.AutoSize = True
        dontshowlowdisk.Location = New System.Drawing.Point(16, 89)
        dontshowlowdisk.Margin = New System.Windows.Forms.Padding(2)
        dontshowlowdisk.Name = "dontshowlowdisk"
        dontshowlowdisk.Size = New System.Drawing.Size(224, 19)
        dontshowlowdisk.TabIndex = 6
        dontshowlowdisk.Text = "Don't Show Low Disk Space Warnings"
        ToolTip12.SetToolTip(dontshowlowdisk, "When free space is low in a drive, Windows shows notification for it. This option" & _
        " will simply disable this notification.")
        dontshowlowdisk.UseVisualStyleBackColor = True
        '
        'enableautocolorization
        '
        enableautocolorization.AutoSize = True
        enableautocolorization.Location = New System.Drawing.Point(16, 37)
        enableautocolorization.Margin = New System.Windows.Forms.Padding(2)
        enableautocolorization.Name = "enableautocolorization"
        enableautocolorization.Size = New System.Drawing.Size(215, 19)
        enableautocolorization.TabIndex = 0
        enableautocolorization.Text = "Automatically Choose Accent Color"
        ToolTip12.SetToolTip(enableautocolorization, "This tweak allows Windows to automatically choose color for Taskbar, Start Menu e" & _
        "tc. based on wallpaper")
        enableautocolorization.UseVisualStyleBackColor = True
        '
        'showwindowsversion
        '
        showwindowsversion.AutoSize = True
        showwindowsversion.Location = New System.Drawing.Point(16, 11)
        showwindowsversion.Margin = New System.Windows.Forms.Padding(2)
        showwindowsversion.Name = "showwindowsversion"
        showwindowsversion.Size = New System.Drawing.Size(213, 19)
        showwindowsversion.TabIndex = 0
        showwindowsversion.Text = "Show Windows Version On Desktop"
        ToolTip12.SetToolTip(showwindowsversion, "After using this option, Windows Version including build number will become visibl" & _
        "e on the bottom right of the desktop.")
        showwindowsversion.UseVisualStyleBackColor = True
        '
        'UniversalUI
        '
        UniversalUI.Controls.Add(GroupBox18)
        UniversalUI.Controls.Add(GroupBox15)
        ' The Universal UI page sets the same 9-point Segoe UI font, so its children inherit it
        ' the same way the File Explorer children do.
        UniversalUI.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        UniversalUI.Location = New System.Drawing.Point(4, 24)
        UniversalUI.Margin = New System.Windows.Forms.Padding(2)
        UniversalUI.Name = "UniversalUI"
        UniversalUI.Size = New System.Drawing.Size(669, 486)
        UniversalUI.TabIndex = 16
        UniversalUI.Text = "Universal UI"
        UniversalUI.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        GroupBox18.Controls.Add(DisableBingWebResults)
        GroupBox18.Controls.Add(ResetLiveTileCache)
        GroupBox18.Controls.Add(DisableLiveTiles)
        GroupBox18.Controls.Add(setNotifDisplay)
        GroupBox18.Controls.Add(Label45)
        GroupBox18.Controls.Add(enablefirstsignin)
        GroupBox18.Controls.Add(turnonsmartscreenfilterstore)
        GroupBox18.Controls.Add(enabletilelock)
        GroupBox18.Controls.Add(disablelookfor)
        GroupBox18.Controls.Add(disabletoastnotify)
        GroupBox18.Controls.Add(disableyouhavenew)
        GroupBox18.Controls.Add(notificationsdisplay)
        ' GroupBox18 spans y=195 to 460. GroupBox15 above it ends at 6+184=190, which leaves a
        ' 5-pixel gap.
        GroupBox18.Location = New System.Drawing.Point(11, 195)
        GroupBox18.Name = "GroupBox18"
        GroupBox18.Size = New System.Drawing.Size(648, 265)
        GroupBox18.TabIndex = 7
        GroupBox18.TabStop = False
        GroupBox18.Text = "Miscellaneous"
        '
        'DisableBingWebResults
        '
        DisableBingWebResults.AutoSize = True
        ' DisableBingWebResults at y=232 is the lowest row in the box, ending at 232+19=251 inside
        ' the 265-pixel height.
        DisableBingWebResults.Location = New System.Drawing.Point(11, 232)
        DisableBingWebResults.Margin = New System.Windows.Forms.Padding(2)
        DisableBingWebResults.Name = "DisableBingWebResults"
        DisableBingWebResults.Size = New System.Drawing.Size(294, 19)
        DisableBingWebResults.TabIndex = 11
        DisableBingWebResults.Text = "Disable Bing Web Results in Cortana Search Results"
        ToolTip12.SetToolTip(DisableBingWebResults, "This tweak restricts Bing to local search results")
        DisableBingWebResults.UseVisualStyleBackColor = True
        '
        'ResetLiveTileCache
        '
        ResetLiveTileCache.AutoSize = True
        ' ResetLiveTileCache never sets FlatAppearance.BorderSize, so it keeps the flat-style
        ' default of 1 pixel. It draws a border where the other blue buttons, set to 0, draw none.
        ResetLiveTileCache.BackColor = System.Drawing.Color.DodgerBlue
        ResetLiveTileCache.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        ResetLiveTileCache.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        ResetLiveTileCache.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        ResetLiveTileCache.ForeColor = System.Drawing.Color.White
        ' ResetLiveTileCache spans y=202 to 234, just under DisableLiveTiles at x=470, which ends
        ' at 179+19=198.
        ResetLiveTileCache.Location = New System.Drawing.Point(470, 202)
        ResetLiveTileCache.Name = "ResetLiveTileCache"
        ResetLiveTileCache.Size = New System.Drawing.Size(139, 32)
        ResetLiveTileCache.TabIndex = 6
        ResetLiveTileCache.Text = "Reset Live Tile Cache"
        ToolTip12.SetToolTip(ResetLiveTileCache, "It will reset all the cache of Start Menu Live Tiles like news data, photos cache" & _
        " etc.")
        ResetLiveTileCache.UseVisualStyleBackColor = False
        '
        'DisableLiveTiles
        '
        DisableLiveTiles.AutoSize = True
        DisableLiveTiles.Location = New System.Drawing.Point(470, 179)
        DisableLiveTiles.Name = "DisableLiveTiles"
        DisableLiveTiles.Size = New System.Drawing.Size(131, 19)
        DisableLiveTiles.TabIndex = 10
        DisableLiveTiles.Text = "Disable All Live Tiles"
        ToolTip12.SetToolTip(DisableLiveTiles, "If you don't like those fancy live tiles in Start Menu, you can disable them")
        DisableLiveTiles.UseVisualStyleBackColor = True
        '
        'setNotifDisplay
        '
        setNotifDisplay.Location = New System.Drawing.Point(582, 140)
        ' setNotifDisplay takes 5 to 300, the same Minimum and Maximum as the notificationsdisplay
        ' track bar on the same row. Both limits are set before Value, because a NumericUpDown
        ' throws ArgumentOutOfRangeException when Value is assigned outside Minimum..Maximum.
        setNotifDisplay.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        setNotifDisplay.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        setNotifDisplay.Name = "setNotifDisplay"
        setNotifDisplay.Size = New System.Drawing.Size(56, 23)
        setNotifDisplay.TabIndex = 9
        ' The spin box opens at its Minimum of 5, the same starting value as
        ' notificationsdisplay.Value.
        setNotifDisplay.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label45
        '
        Label45.AutoSize = True
        ' Label45, the track bar and the spin box share one row. The label starts at x=12 and is
        ' 208 wide, so it ends at 220. The bar runs from 226 to 578 and the spin box from 582 to
        ' 638, inside the 648-pixel group box.
        Label45.Location = New System.Drawing.Point(12, 146)
        Label45.Name = "Label45"
        Label45.Size = New System.Drawing.Size(208, 15)
        Label45.TabIndex = 7
        Label45.Text = "Set Notifications Display Time (in sec):"
        '
        'enablefirstsignin
        '
        enablefirstsignin.AutoSize = True
        enablefirstsignin.Location = New System.Drawing.Point(11, 26)
        enablefirstsignin.Margin = New System.Windows.Forms.Padding(2)
        enablefirstsignin.Name = "enablefirstsignin"
        enablefirstsignin.Size = New System.Drawing.Size(376, 19)
        enablefirstsignin.TabIndex = 4
        enablefirstsignin.Text = "Enable First Sign-In Animation When New User Account Is Created"
        ToolTip12.SetToolTip(enablefirstsignin, "Use this to enable or disable the first sign in animation of every new user accou" & _
        "nt like Hi! Just A Moment! etc,")
        enablefirstsignin.UseVisualStyleBackColor = True
        '
        'turnonsmartscreenfilterstore
        '
        turnonsmartscreenfilterstore.AutoSize = True
        turnonsmartscreenfilterstore.Location = New System.Drawing.Point(11, 52)
        turnonsmartscreenfilterstore.Margin = New System.Windows.Forms.Padding(2)
        turnonsmartscreenfilterstore.Name = "turnonsmartscreenfilterstore"
        turnonsmartscreenfilterstore.Size = New System.Drawing.Size(299, 19)
        turnonsmartscreenfilterstore.TabIndex = 2
        turnonsmartscreenfilterstore.Text = "Turn On SmartScreen Filter For Windows Store Apps"
        ToolTip12.SetToolTip(turnonsmartscreenfilterstore, "Smartscreen filter for Windows Store apps will be used to scan the app for any vi" & _
        "ruses or malwares.")
        turnonsmartscreenfilterstore.UseVisualStyleBackColor = True
        '
        'enabletilelock
        '
        enabletilelock.AutoSize = True
        enabletilelock.Location = New System.Drawing.Point(11, 207)
        enabletilelock.Margin = New System.Windows.Forms.Padding(2)
        enabletilelock.Name = "enabletilelock"
        enabletilelock.Size = New System.Drawing.Size(284, 19)
        enabletilelock.TabIndex = 2
        enabletilelock.Text = "Lock Start Tiles So That They Can't Be Rearranged"
        ToolTip12.SetToolTip(enabletilelock, "It will lock start tiles so that they can't be rearranged.")
        enabletilelock.UseVisualStyleBackColor = True
        '
        'disablelookfor
        '
        disablelookfor.AutoSize = True
        disablelookfor.Location = New System.Drawing.Point(11, 78)
        disablelookfor.Margin = New System.Windows.Forms.Padding(2)
        disablelookfor.Name = "disablelookfor"
        disablelookfor.Size = New System.Drawing.Size(415, 19)
        disablelookfor.TabIndex = 2
        disablelookfor.Text = "Disable ""Look for an app in the Store"" When Unknown File Type Is Opened"
        ToolTip12.SetToolTip(disablelookfor, "When you open a file of unknown type, Windows suggests an option to ""Look for a" & _
        "n app in the Store"".")
        disablelookfor.UseVisualStyleBackColor = True
        '
        'disabletoastnotify
        '
        disabletoastnotify.AutoSize = True
        disabletoastnotify.Location = New System.Drawing.Point(11, 182)
        disabletoastnotify.Margin = New System.Windows.Forms.Padding(2)
        disabletoastnotify.Name = "disabletoastnotify"
        disabletoastnotify.Size = New System.Drawing.Size(165, 19)
        disabletoastnotify.TabIndex = 2
        disabletoastnotify.Text = "Disable Toast Notifications"
        ToolTip12.SetToolTip(disabletoastnotify, "Toast Notifications won't be shown for any application.")
        disabletoastnotify.UseVisualStyleBackColor = True
        '
        'disableyouhavenew
        '
        disableyouhavenew.AutoSize = True
        disableyouhavenew.Location = New System.Drawing.Point(11, 104)
        disableyouhavenew.Margin = New System.Windows.Forms.Padding(2)
        disableyouhavenew.Name = "disableyouhavenew"
        disableyouhavenew.Size = New System.Drawing.Size(401, 19)
        disableyouhavenew.TabIndex = 2
        disableyouhavenew.Text = "Disable ""You have new apps that can open this type of file"" Notification"
        ToolTip12.SetToolTip(disableyouhavenew, "When you open a file, Windows suggests alternative programs which can open the sa" & _
        "me file.")
        disableyouhavenew.UseVisualStyleBackColor = True
        '
        'notificationsdisplay
        '
        notificationsdisplay.AutoSize = False
        notificationsdisplay.BackColor = System.Drawing.SystemColors.ButtonHighlight
        notificationsdisplay.Location = New System.Drawing.Point(226, 143)
        ' Maximum is set first, then Minimum. Raising Minimum to 5 pulls the TrackBar default
        ' Value of 0 up to 5 before Value is assigned, so no step goes out of range. The result is
        ' 5 to 300, seconds according to Label45's caption.
        notificationsdisplay.Maximum = 300
        notificationsdisplay.Minimum = 5
        notificationsdisplay.Name = "notificationsdisplay"
        notificationsdisplay.Size = New System.Drawing.Size(352, 30)
        notificationsdisplay.TabIndex = 8
        notificationsdisplay.TickStyle = System.Windows.Forms.TickStyle.None
        notificationsdisplay.Value = 5
        '
        'GroupBox15
        '
        GroupBox15.Controls.Add(DisableLoginScreenBlur)
        GroupBox15.Controls.Add(disablechanginglockscreenim)
        GroupBox15.Controls.Add(slideshowdura)
        GroupBox15.Controls.Add(enableaccesstocamera)
        GroupBox15.Controls.Add(disablelockscr)
        GroupBox15.Controls.Add(Label31)
        GroupBox15.Controls.Add(enableuserswitching)
        GroupBox15.Controls.Add(Label32)
        GroupBox15.Controls.Add(Label30)
        GroupBox15.Controls.Add(usethosepicswhich)
        GroupBox15.Controls.Add(sevenonbattery)
        GroupBox15.Controls.Add(enableslideshow)
        GroupBox15.Location = New System.Drawing.Point(11, 6)
        GroupBox15.Margin = New System.Windows.Forms.Padding(2)
        GroupBox15.Name = "GroupBox15"
        GroupBox15.Padding = New System.Windows.Forms.Padding(2)
        GroupBox15.Size = New System.Drawing.Size(648, 184)
        GroupBox15.TabIndex = 5
        GroupBox15.TabStop = False
        GroupBox15.Text = "Lock Screen"
        '
        'DisableLoginScreenBlur
        '
        DisableLoginScreenBlur.AutoSize = True
        ' DisableLoginScreenBlur at y=144 is the lowest left-column row and ends at 163, inside
        ' the 184-pixel group box.
        DisableLoginScreenBlur.Location = New System.Drawing.Point(11, 144)
        DisableLoginScreenBlur.Name = "DisableLoginScreenBlur"
        DisableLoginScreenBlur.Size = New System.Drawing.Size(275, 19)
        DisableLoginScreenBlur.TabIndex = 4
        DisableLoginScreenBlur.Text = "Disable Login Screen Blur Effect (Fluent Design)"
        ToolTip12.SetToolTip(DisableLoginScreenBlur, "Windows 10 v1903 introduces a blurish effect in login screen which is a part of t" & _
        "he new design language i.e. Fluent Design.")
        DisableLoginScreenBlur.UseVisualStyleBackColor = True
        '
        'disablechanginglockscreenim
        '
        disablechanginglockscreenim.AutoSize = True
        disablechanginglockscreenim.Location = New System.Drawing.Point(11, 50)
        disablechanginglockscreenim.Margin = New System.Windows.Forms.Padding(2)
        disablechanginglockscreenim.Name = "disablechanginglockscreenim"
        disablechanginglockscreenim.Size = New System.Drawing.Size(221, 19)
        disablechanginglockscreenim.TabIndex = 0
        disablechanginglockscreenim.Text = "Disable Changing Lock Screen Image"
        ToolTip12.SetToolTip(disablechanginglockscreenim, "This option will restrict others from chaning lock screen image through PC Settin" & _
        "gs.")
        disablechanginglockscreenim.UseVisualStyleBackColor = True
        '
        'slideshowdura
        '
        slideshowdura.Location = New System.Drawing.Point(482, 104)
        slideshowdura.Margin = New System.Windows.Forms.Padding(2)
        slideshowdura.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        slideshowdura.Name = "slideshowdura"
        slideshowdura.Size = New System.Drawing.Size(39, 23)
        slideshowdura.TabIndex = 2
        ' Value is assigned after Maximum and lies inside 0..300, so the box opens at 1.
        slideshowdura.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'enableaccesstocamera
        '
        enableaccesstocamera.AutoSize = True
        enableaccesstocamera.Location = New System.Drawing.Point(11, 118)
        enableaccesstocamera.Name = "enableaccesstocamera"
        enableaccesstocamera.Size = New System.Drawing.Size(244, 19)
        enableaccesstocamera.TabIndex = 0
        enableaccesstocamera.Text = "Enable Access To Camera On Lock Screen"
        ToolTip12.SetToolTip(enableaccesstocamera, "Using this tweak, you can pull down the lock screen to access the camera of your " & _
        "device.")
        enableaccesstocamera.UseVisualStyleBackColor = True
        '
        'disablelockscr
        '
        disablelockscr.AutoSize = True
        disablelockscr.Location = New System.Drawing.Point(11, 23)
        disablelockscr.Margin = New System.Windows.Forms.Padding(2)
        disablelockscr.Name = "disablelockscr"
        disablelockscr.Size = New System.Drawing.Size(130, 19)
        disablelockscr.TabIndex = 0
        disablelockscr.Text = "Disable Lock Screen"
        ToolTip12.SetToolTip(disablelockscr, "Disable Lock Screen with one click. For version 1607, lock screen can't be disabl" & _
        "ed on reboot.")
        disablelockscr.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Label31.AutoSize = True
        ' Label31 and Label32 use Segoe UI Semilight 9.25 instead of inheriting the page font.
        ' With AutoSize on, their Size is measured from that font at run time.
        Label31.Font = New System.Drawing.Font("Segoe UI Semilight", 9.25!)
        Label31.Location = New System.Drawing.Point(526, 112)
        Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(52, 17)
        Label31.TabIndex = 1
        Label31.Text = "minutes"
        '
        'enableuserswitching
        '
        enableuserswitching.Location = New System.Drawing.Point(11, 74)
        enableuserswitching.Margin = New System.Windows.Forms.Padding(2)
        enableuserswitching.Name = "enableuserswitching"
        enableuserswitching.Size = New System.Drawing.Size(314, 39)
        enableuserswitching.TabIndex = 3
        enableuserswitching.Text = "Enable User Switching So That User List Appears On Logon"
        ToolTip12.SetToolTip(enableuserswitching, "It will make users list appear to choose on logon.")
        enableuserswitching.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Font = New System.Drawing.Font("Segoe UI Semilight", 9.25!)
        ' Label32 sits under the Label30/slideshowdura row. It starts at y=136 and, being 17 high,
        ' ends at 153, inside the group box.
        Label32.Location = New System.Drawing.Point(347, 136)
        Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(275, 17)
        Label32.TabIndex = 1
        Label32.Text = "(Set to 0 if you want to let slideshow always on)"
        '
        'Label30
        '
        Label30.AutoSize = True
        Label30.Location = New System.Drawing.Point(347, 107)
        Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label30.Name = "Label30"
        Label30.Size = New System.Drawing.Size(112, 15)
        Label30.TabIndex = 1
        Label30.Text = "Slideshow Duration:"
        '
        'usethosepicswhich
        '
        usethosepicswhich.AutoSize = True
        ' The right-column check boxes at x=351 sit at rows 23, 50 and 74, the same rows as
        ' disablelockscr, disablechanginglockscreenim and enableuserswitching on the left.
        usethosepicswhich.Location = New System.Drawing.Point(351, 74)
        usethosepicswhich.Margin = New System.Windows.Forms.Padding(2)
        usethosepicswhich.Name = "usethosepicswhich"
        usethosepicswhich.Size = New System.Drawing.Size(264, 19)
        usethosepicswhich.TabIndex = 0
        usethosepicswhich.Text = "Use Those Pictures Which Fits Best On Screen"
        ToolTip12.SetToolTip(usethosepicswhich, "This option will select the best pictures for slideshow to be shown.")
        usethosepicswhich.UseVisualStyleBackColor = True
        '
        'sevenonbattery
        '
        sevenonbattery.AutoSize = True
        sevenonbattery.Location = New System.Drawing.Point(351, 50)
        sevenonbattery.Margin = New System.Windows.Forms.Padding(2)
        sevenonbattery.Name = "sevenonbattery"
        sevenonbattery.Size = New System.Drawing.Size(204, 19)
        sevenonbattery.TabIndex = 0
        sevenonbattery.Text = "Enable Slideshow Even On Battery"
        ToolTip12.SetToolTip(sevenonbattery, "This option will let slideshow run even when your laptop is not on charging.")
        sevenonbattery.UseVisualStyleBackColor = True
        '
        'enableslideshow
        '
        enableslideshow.AutoSize = True
        enableslideshow.Location = New System.Drawing.Point(351, 23)
        enableslideshow.Margin = New System.Windows.Forms.Padding(2)
        enableslideshow.Name = "enableslideshow"
        enableslideshow.Size = New System.Drawing.Size(117, 19)
        enableslideshow.TabIndex = 0
        enableslideshow.Text = "Enable Slideshow"
        ToolTip12.SetToolTip(enableslideshow, "It will enable Slideshow of pictures given in PC Settings on Lock Screen.")
        enableslideshow.UseVisualStyleBackColor = True
        '
        'Windows_10
        '
        Windows_10.Controls.Add(HideWinDefenderIcon)
        Windows_10.Controls.Add(DisableInkWorkspace)
        Windows_10.Controls.Add(EnableSharePage)
        Windows_10.Controls.Add(DisableQuickAction)
        Windows_10.Controls.Add(inactivecolor)
        Windows_10.Controls.Add(Label6)
        Windows_10.Controls.Add(GroupBox9)
        Windows_10.Controls.Add(AppsUseLightTheme)
        Windows_10.Controls.Add(useIncreasedTaskbarTransparency)
        Windows_10.Controls.Add(narrowdown)
        Windows_10.Controls.Add(GroupBox12)
        Windows_10.Controls.Add(GroupBox24)
        Windows_10.Controls.Add(dontreplacecmd)
        Windows_10.Controls.Add(GroupBox22)
        ' This page gets the same Location and Size as the other two pages. It sets no Font here,
        ' so its children take the font it inherits.
        Windows_10.Location = New System.Drawing.Point(4, 24)
        Windows_10.Name = "Windows_10"
        Windows_10.Padding = New System.Windows.Forms.Padding(3)
        Windows_10.Size = New System.Drawing.Size(669, 486)
        Windows_10.TabIndex = 20
        Windows_10.Text = "Windows 10"
        Windows_10.UseVisualStyleBackColor = True
        '
        'HideWinDefenderIcon
        '
        HideWinDefenderIcon.AutoSize = True
        ' HideWinDefenderIcon at (13,263) is 19 high and ends at 282, well inside the 486-pixel
        ' page.
        HideWinDefenderIcon.Location = New System.Drawing.Point(13, 263)
        HideWinDefenderIcon.Name = "HideWinDefenderIcon"
        HideWinDefenderIcon.Size = New System.Drawing.Size(309, 19)
        HideWinDefenderIcon.TabIndex = 22
        HideWinDefenderIcon.Text = "Hide Windows Defender Icon From Notifications Area"
        ' As with the other long tips, & _ joins the two literals into one constant sentence when
        ' compiled.
        ToolTip12.SetToolTip(HideWinDefenderIcon, "Disable the persistent and annoying defender icon. Note that this doesn't disable " & _
        "Windows Defender but only icon.")
    End Sub

End Class
