Partial Public Class App1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeUserAccountsAndPerformance()
        ' Creates a resource manager bound to the App1 type, which looks up values stored in the
        ' form's embedded resources by key. Here it is read only through GetString, for tooltip
        ' texts kept under keys such as "disableswitching.ToolTip" instead of inline literals.
        ' GetString returns Nothing for a missing key, so renaming a control's resource entry
        ' without updating the key here leaves that control with no tooltip text rather than
        ' raising an error.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(App1))
        ' With UseVisualStyleBackColor set to True, the background is painted by the current
        ' visual style and any BackColor is ignored. This procedure sets it to False only on the
        ' buttons that must show a DodgerBlue fill (inactivecolor, enableAnimations,
        ' disableAnimations); every other control leaves it True.
        Me.HideWinDefenderIcon.UseVisualStyleBackColor = True
        Me.DisableInkWorkspace.AutoSize = True
        ' Locations are pixel offsets from the top-left of the parent container, not the form. The
        ' x value 447 forms a right-hand column with GroupBox9, useIncreasedTaskbarTransparency,
        ' EnableSharePage and AppsUseLightTheme, with rows 23 px apart: 194, 217, 240, 263. Moving
        ' one row means shifting the others to keep that spacing.
        Me.DisableInkWorkspace.Location = New System.Drawing.Point(447, 240)
        Me.DisableInkWorkspace.Name = "DisableInkWorkspace"
        ' Because AutoSize is True, this size is recalculated from the caption and font whenever
        ' the control lays out. The recorded 196x19 is only the last measured result, so editing
        ' it by hand has no lasting effect; changing the Text is what changes the width.
        Me.DisableInkWorkspace.Size = New System.Drawing.Size(196, 19)
        ' TabIndex sets keyboard focus order only among controls in the same container. It is
        ' ordered against siblings such as EnableSharePage (20) and DisableQuickAction (18), not
        ' against controls on other pages.
        Me.DisableInkWorkspace.TabIndex = 21
        Me.DisableInkWorkspace.Text = "Disable Windows Ink Workspace"
        ' Every tooltip in this procedure goes through ToolTip12, so one component holds the hover
        ' text for all these controls. Each SetToolTip call pairs a control with a string, and a
        ' later call for the same control replaces the earlier text rather than adding a second
        ' one.
        Me.ToolTip12.SetToolTip(Me.DisableInkWorkspace, "Windows Ink workspace includes pen related features like Sticky Notes etc")
        Me.DisableInkWorkspace.UseVisualStyleBackColor = True
        '
        'EnableSharePage
        '
        Me.EnableSharePage.AutoSize = True
        ' EnableSharePage sits one 23 px row above DisableInkWorkspace in the right-hand column
        ' (217 versus 240). Its TabIndex of 20, one below 21, keeps Tab moving down the column in
        ' reading order.
        Me.EnableSharePage.Location = New System.Drawing.Point(447, 217)
        Me.EnableSharePage.Name = "EnableSharePage"
        Me.EnableSharePage.Size = New System.Drawing.Size(180, 19)
        Me.EnableSharePage.TabIndex = 20
        Me.EnableSharePage.Text = "Enable Share Page In Settings"
        ' Tooltip strings are plain literals shown as written. Only the texts read through
        ' resources.GetString come from the resource file, so only those can differ per culture.
        Me.ToolTip12.SetToolTip(Me.EnableSharePage, "This will enable a new page to control Sharing options in Settings->System.")
        Me.EnableSharePage.UseVisualStyleBackColor = True
        '
        'DisableQuickAction
        '
        Me.DisableQuickAction.AutoSize = True
        ' Left-hand column at x 13, 23 px per row: dontreplacecmd at 194, narrowdown at 217, this
        ' control at 240. It lines up row for row with the right-hand column at x 447, which uses
        ' the same y values.
        Me.DisableQuickAction.Location = New System.Drawing.Point(13, 240)
        Me.DisableQuickAction.Name = "DisableQuickAction"
        Me.DisableQuickAction.Size = New System.Drawing.Size(269, 19)
        Me.DisableQuickAction.TabIndex = 18
        Me.DisableQuickAction.Text = "Disable Quick Action Buttons In Action Center"
        ' The designer splits long literals and joins the pieces with &. Splits can fall mid-word,
        ' so an edit must keep the pieces adjoining: "Action " & "Center." yields one string with
        ' a single space, and deleting or adding a space at either edge changes the displayed
        ' text.
        Me.ToolTip12.SetToolTip(Me.DisableQuickAction, "When in collapsed mode, this tweak disables all quick action buttons from Action " &
        "Center.")
        Me.DisableQuickAction.UseVisualStyleBackColor = True
        '
        'inactivecolor
        '
        Me.inactivecolor.BackColor = System.Drawing.Color.DodgerBlue
        ' FlatAppearance values only take effect because FlatStyle is Flat further down. A
        ' BorderSize of 0 removes the outline, leaving the button as a solid DodgerBlue block.
        Me.inactivecolor.FlatAppearance.BorderSize = 0
        ' The pressed colour equals the normal BackColor, so clicking shows no visual change. Only
        ' hovering swaps to RoyalBlue through MouseOverBackColor.
        Me.inactivecolor.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.inactivecolor.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        ' FlatStyle.Flat lets this button draw itself from BackColor and the FlatAppearance
        ' colours. Under the system or standard styles those custom colours would not be used.
        Me.inactivecolor.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.inactivecolor.ForeColor = System.Drawing.Color.White
        ' The button at (216, 290) is 35 px tall and Label6 at (20, 299) is 15 px tall. Their
        ' vertical centres come to 290 + 17.5 = 307.5 and 299 + 7.5 = 306.5, so the label reads as
        ' level with the button. Moving either control means shifting the other by the same amount
        ' to keep them aligned.
        Me.inactivecolor.Location = New System.Drawing.Point(216, 290)
        Me.inactivecolor.Name = "inactivecolor"
        Me.inactivecolor.Size = New System.Drawing.Size(118, 35)
        Me.inactivecolor.TabIndex = 16
        Me.inactivecolor.Text = "Click To Change"
        ' The same sentence is registered for Label6, so hovering either the caption or the button
        ' shows identical help. An edit to one text needs the matching edit to the other.
        Me.ToolTip12.SetToolTip(Me.inactivecolor, "When a program window isn't focused, it has different title bar color than the ac" &
        "tive one.")
        ' Set to False so that the DodgerBlue BackColor assigned above is actually painted. With
        ' True, the visual style's background would replace it and the white ForeColor text could
        ' become hard to read.
        Me.inactivecolor.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        ' Label6 has no keyboard role of its own. Its TabIndex of 15, one below inactivecolor's
        ' 16, still matters: a label passes a mnemonic press on to the next control in tab order.
        Me.Label6.Location = New System.Drawing.Point(20, 299)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(187, 15)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Customize Inactive Title Bar Color:"
        Me.ToolTip12.SetToolTip(Me.Label6, "When a program window isn't focused, it has different title bar color than the ac" &
        "tive one.")
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.ShowRecentFiles)
        ' Controls.Add order decides each child's index in the collection, and that index is its
        ' z-order. The designer writes these calls in reverse of the visual stacking, so
        ' reordering the lines can change which overlapping control draws on top and how ties in
        ' TabIndex are settled.
        Me.GroupBox9.Controls.Add(Me.ShowFreqFolders)
        ' GroupBox24 at x 13, GroupBox12 at x 230 and this box at x 447 are each 202 px wide,
        ' giving equal 15 px gaps: 13 + 202 = 215 to 230, and 230 + 202 = 432 to 447. All three
        ' start at y 92 and share the height of 95.
        Me.GroupBox9.Location = New System.Drawing.Point(447, 92)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(202, 95)
        Me.GroupBox9.TabIndex = 14
        ' TabStop is False so the group box itself never takes focus. Tab passes straight to its
        ' child checkboxes, and the box's TabIndex of 14 only places its children in the page's
        ' overall order.
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Quick Access"
        '
        'ShowRecentFiles
        '
        Me.ShowRecentFiles.AutoSize = True
        ' Child locations are measured from the group box's own top-left, not the page. Rows at y
        ' 23 and 55 are 32 px apart, the same inner layout GroupBox12 uses for its two checkboxes.
        Me.ShowRecentFiles.Location = New System.Drawing.Point(17, 55)
        Me.ShowRecentFiles.Name = "ShowRecentFiles"
        Me.ShowRecentFiles.Size = New System.Drawing.Size(130, 19)
        ' ShowRecentFiles and ShowFreqFolders both have TabIndex 9. When indexes tie, focus order
        ' falls back to the container's collection order, so the order of the Controls.Add lines
        ' above decides which is reached first.
        Me.ShowRecentFiles.TabIndex = 9
        ' Inside a VB string literal a doubled quote stands for one quote character, so the
        ' caption shows as Show "Recent Files". Writing a single quote there would end the
        ' literal.
        Me.ShowRecentFiles.Text = "Show ""Recent Files"""
        Me.ToolTip12.SetToolTip(Me.ShowRecentFiles, "Windows 10 shows Recently opened files by default in Quick Access View.")
        Me.ShowRecentFiles.UseVisualStyleBackColor = True
        '
        'ShowFreqFolders
        '
        Me.ShowFreqFolders.AutoSize = True
        Me.ShowFreqFolders.Location = New System.Drawing.Point(17, 23)
        Me.ShowFreqFolders.Name = "ShowFreqFolders"
        Me.ShowFreqFolders.Size = New System.Drawing.Size(156, 19)
        Me.ShowFreqFolders.TabIndex = 9
        Me.ShowFreqFolders.Text = "Show ""Frequent Folders"""
        Me.ToolTip12.SetToolTip(Me.ShowFreqFolders, "Windows 10 shows Frequently visited folders by default in Quick Access View.")
        Me.ShowFreqFolders.UseVisualStyleBackColor = True
        '
        'AppsUseLightTheme
        '
        Me.AppsUseLightTheme.AutoSize = True
        Me.AppsUseLightTheme.Location = New System.Drawing.Point(447, 263)
        Me.AppsUseLightTheme.Name = "AppsUseLightTheme"
        Me.AppsUseLightTheme.Size = New System.Drawing.Size(127, 19)
        ' TabIndex 0 puts this checkbox ahead of its neighbours (13, 20, 21) in Tab order even
        ' though it is the lowest row on screen, because focus order follows TabIndex and not
        ' position.
        Me.AppsUseLightTheme.TabIndex = 0
        Me.AppsUseLightTheme.Text = "Enable Dark Theme"
        ' As with the other tooltips, the caption and the help text are separate strings. Changing
        ' the caption's wording does not update the tooltip, and each has to be kept in step by
        ' hand.
        Me.ToolTip12.SetToolTip(Me.AppsUseLightTheme, "This tweak will enable dark theme for system and supported apps like Voice Record" &
        "er etc.")
        Me.AppsUseLightTheme.UseVisualStyleBackColor = True
        '
        'useIncreasedTaskbarTransparency
        '
        Me.useIncreasedTaskbarTransparency.AutoSize = True
        Me.useIncreasedTaskbarTransparency.Location = New System.Drawing.Point(447, 194)
        Me.useIncreasedTaskbarTransparency.Name = "useIncreasedTaskbarTransparency"
        ' At 212 px this is one of the widest captions in the x 447 column: 447 + 212 = 659, which
        ' stays inside the 669 px tab page width used by the page containers below. A longer
        ' caption would run past that edge, because AutoSize grows the control without wrapping.
        Me.useIncreasedTaskbarTransparency.Size = New System.Drawing.Size(212, 19)
        Me.useIncreasedTaskbarTransparency.TabIndex = 13
        Me.useIncreasedTaskbarTransparency.Text = "Use Increased Taskbar Transparency"
        Me.ToolTip12.SetToolTip(Me.useIncreasedTaskbarTransparency, "Windows 10 comes with two types of taskbar transparency. This tweak toggles betwe" &
        "en them")
        Me.useIncreasedTaskbarTransparency.UseVisualStyleBackColor = True
        '
        'narrowdown
        '
        Me.narrowdown.AutoSize = True
        ' narrowdown's 337 px width is recomputed from the caption. Starting at x 13 it ends at
        ' 350, clear of the right column at 447. The widest left-hand caption, dontreplacecmd at
        ' 360 px, ends at 373.
        Me.narrowdown.Location = New System.Drawing.Point(13, 217)
        Me.narrowdown.Name = "narrowdown"
        Me.narrowdown.Size = New System.Drawing.Size(337, 19)
        Me.narrowdown.TabIndex = 12
        Me.narrowdown.Text = "Narrow Down Context Menus Of Desktop And File Explorer"
        Me.ToolTip12.SetToolTip(Me.narrowdown, "This tweak decreases the width of specified context menus so they don't look weir" &
        "d.")
        Me.narrowdown.UseVisualStyleBackColor = True
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.UseNewBatteryFlyout)
        Me.GroupBox12.Controls.Add(Me.UseNewVolume)
        ' GroupBox12 is the middle of the three 202x95 boxes. Its children at y 23 and 55 mirror
        ' GroupBox9 so the rows line up across all three boxes.
        Me.GroupBox12.Location = New System.Drawing.Point(230, 92)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(202, 95)
        Me.GroupBox12.TabIndex = 11
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Windows 8/10 Style"
        '
        'UseNewBatteryFlyout
        '
        Me.UseNewBatteryFlyout.AutoSize = True
        Me.UseNewBatteryFlyout.Location = New System.Drawing.Point(17, 23)
        Me.UseNewBatteryFlyout.Name = "UseNewBatteryFlyout"
        Me.UseNewBatteryFlyout.Size = New System.Drawing.Size(148, 19)
        ' UseNewBatteryFlyout and UseNewVolume share TabIndex 10, so tab order between them is
        ' settled by their order in GroupBox12's Controls collection, just as in GroupBox9.
        Me.UseNewBatteryFlyout.TabIndex = 10
        Me.UseNewBatteryFlyout.Text = "Use New Battery Flyout"
        Me.ToolTip12.SetToolTip(Me.UseNewBatteryFlyout, "Windows 10 comes with a new and redesigned battery flyout. Disable it using this " &
        "tweak.")
        Me.UseNewBatteryFlyout.UseVisualStyleBackColor = True
        '
        'UseNewVolume
        '
        Me.UseNewVolume.AutoSize = True
        Me.UseNewVolume.Location = New System.Drawing.Point(17, 55)
        Me.UseNewVolume.Name = "UseNewVolume"
        Me.UseNewVolume.Size = New System.Drawing.Size(158, 19)
        Me.UseNewVolume.TabIndex = 10
        Me.UseNewVolume.Text = "Use New Volume Control"
        ' This tooltip describes getting the older control, while the caption says "Use New". The
        ' two strings are independent, and whatever the checkbox does is decided by code that
        ' handles it, not by either text.
        Me.ToolTip12.SetToolTip(Me.UseNewVolume, "Get the old Windows 8 like Volume Control.")
        Me.UseNewVolume.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.enableAnimations)
        Me.GroupBox24.Controls.Add(Me.disableAnimations)
        ' GroupBox24 holds two buttons rather than checkboxes. disableAnimations sits at y 20 and
        ' enableAnimations at y 55, each 28 px tall, leaving 55 - (20 + 28) = 7 px between them.
        Me.GroupBox24.Location = New System.Drawing.Point(13, 92)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(202, 95)
        Me.GroupBox24.TabIndex = 2
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Start Animations"
        '
        'enableAnimations
        '
        Me.enableAnimations.AutoSize = True
        Me.enableAnimations.BackColor = System.Drawing.Color.DodgerBlue
        ' Same colour scheme as inactivecolor. FlatAppearance.BorderSize is not set here, so it
        ' keeps its default of 1 and this button shows a thin outline that inactivecolor does not.
        Me.enableAnimations.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.enableAnimations.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.enableAnimations.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.enableAnimations.ForeColor = System.Drawing.Color.White
        Me.enableAnimations.Location = New System.Drawing.Point(14, 55)
        Me.enableAnimations.Name = "enableAnimations"
        ' AutoSize is True, so the 172x28 size is a measured value. Both animation buttons record
        ' the same 172 px width, so they appear equally wide at this caption length.
        Me.enableAnimations.Size = New System.Drawing.Size(172, 28)
        Me.enableAnimations.TabIndex = 0
        ' ChrW(13) & ChrW(10) appends a carriage return and line feed after the caption. The
        ' stored Text therefore ends with a line break, and any code that compares this button's
        ' Text to a plain string must account for those two extra characters.
        Me.enableAnimations.Text = "Enable Start Animations" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.enableAnimations.UseVisualStyleBackColor = False
        '
        'disableAnimations
        '
        Me.disableAnimations.AutoSize = True
        Me.disableAnimations.BackColor = System.Drawing.Color.DodgerBlue
        Me.disableAnimations.FlatAppearance.MouseDownBackColor = System.Drawing.Color.DodgerBlue
        Me.disableAnimations.FlatAppearance.MouseOverBackColor = System.Drawing.Color.RoyalBlue
        Me.disableAnimations.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.disableAnimations.ForeColor = System.Drawing.Color.White
        Me.disableAnimations.Location = New System.Drawing.Point(14, 20)
        Me.disableAnimations.Name = "disableAnimations"
        Me.disableAnimations.Size = New System.Drawing.Size(172, 28)
        ' Both animation buttons have TabIndex 0 inside GroupBox24, so their tab order comes from
        ' the Controls.Add order above, where enableAnimations is added first.
        Me.disableAnimations.TabIndex = 0
        Me.disableAnimations.Text = "Disable Start Animations"
        Me.disableAnimations.UseVisualStyleBackColor = False
        '
        'dontreplacecmd
        '
        Me.dontreplacecmd.AutoSize = True
        Me.dontreplacecmd.Location = New System.Drawing.Point(13, 194)
        ' Margin only affects controls inside layout containers that honour it, and designer
        ' snaplines. With an absolute Location, Padding(2) does not move this checkbox.
        Me.dontreplacecmd.Margin = New System.Windows.Forms.Padding(2)
        Me.dontreplacecmd.Name = "dontreplacecmd"
        Me.dontreplacecmd.Size = New System.Drawing.Size(360, 19)
        Me.dontreplacecmd.TabIndex = 7
        Me.dontreplacecmd.Text = "Show Command Prompt Instead of PowerShell In Win+X Menu"
        Me.ToolTip12.SetToolTip(Me.dontreplacecmd, "WinX Menu is the menu which is shown when you right-click Start Button.")
        Me.dontreplacecmd.UseVisualStyleBackColor = True
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.hideall)
        ' Five checkboxes are placed in a two-row grid: showhibernate (13,23), showsleep (295,22),
        ' showlock (550,23) on the first row, and showsignout (12,48), hideall (295,48) on the
        ' second. The 1 px offsets in the first row are as recorded.
        Me.GroupBox22.Controls.Add(Me.showsignout)
        Me.GroupBox22.Controls.Add(Me.showlock)
        Me.GroupBox22.Controls.Add(Me.showsleep)
        Me.GroupBox22.Controls.Add(Me.showhibernate)
        Me.GroupBox22.Location = New System.Drawing.Point(13, 6)
        Me.GroupBox22.Name = "GroupBox22"
        ' At 643 px wide from x 13, the box ends at 656 on the 669 px page, so it spans nearly the
        ' full width above the three 202 px boxes at y 92. Its height of 81 ends at 6 + 81 = 87,
        ' leaving 5 px before them.
        Me.GroupBox22.Size = New System.Drawing.Size(643, 81)
        Me.GroupBox22.TabIndex = 1
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Customize Power Menu And User Menu"
        '
        'hideall
        '
        Me.hideall.AutoSize = True
        Me.hideall.Location = New System.Drawing.Point(295, 48)
        Me.hideall.Name = "hideall"
        Me.hideall.Size = New System.Drawing.Size(225, 19)
        ' All five checkboxes in GroupBox22 carry TabIndex 0, so tab order among them depends
        ' entirely on the Controls.Add order above (hideall first, showhibernate last). None of
        ' these five has a tooltip registered.
        Me.hideall.TabIndex = 0
        Me.hideall.Text = "Hide All Options From Power Options"
        Me.hideall.UseVisualStyleBackColor = True
        '
        'showsignout
        '
        Me.showsignout.AutoSize = True
        Me.showsignout.Location = New System.Drawing.Point(12, 48)
        Me.showsignout.Name = "showsignout"
        Me.showsignout.Size = New System.Drawing.Size(104, 19)
        Me.showsignout.TabIndex = 0
        Me.showsignout.Text = "Show Sign Out"
        Me.showsignout.UseVisualStyleBackColor = True
        '
        'showlock
        '
        Me.showlock.AutoSize = True
        Me.showlock.Location = New System.Drawing.Point(550, 23)
        Me.showlock.Name = "showlock"
        Me.showlock.Size = New System.Drawing.Size(83, 19)
        Me.showlock.TabIndex = 0
        Me.showlock.Text = "Show Lock"
        Me.showlock.UseVisualStyleBackColor = True
        '
        'showsleep
        '
        Me.showsleep.AutoSize = True
        Me.showsleep.Location = New System.Drawing.Point(295, 22)
        Me.showsleep.Name = "showsleep"
        Me.showsleep.Size = New System.Drawing.Size(86, 19)
        Me.showsleep.TabIndex = 0
        Me.showsleep.Text = "Show Sleep"
        Me.showsleep.UseVisualStyleBackColor = True
        '
        'showhibernate
        '
        Me.showhibernate.AutoSize = True
        Me.showhibernate.Location = New System.Drawing.Point(13, 23)
        Me.showhibernate.Name = "showhibernate"
        Me.showhibernate.Size = New System.Drawing.Size(110, 19)
        Me.showhibernate.TabIndex = 0
        Me.showhibernate.Text = "Show Hibernate"
        Me.showhibernate.UseVisualStyleBackColor = True
        '
        'ThisPc
        '
        Me.ThisPc.Controls.Add(Me.GroupBox26)
        ' The This PC page holds a heading label, fourteen shortcut checkboxes in two columns, and
        ' a group box of folder checkboxes. Left column at x 19 and right column at x 484, both
        ' stepping 32 px from y 46 to 238 (46, 78, 110, 142, 174, 206, 238), giving seven rows per
        ' column.
        Me.ThisPc.Controls.Add(Me.Label56)
        Me.ThisPc.Controls.Add(Me.controlpanelthispc)
        Me.ThisPc.Controls.Add(Me.personalizationthispc)
        Me.ThisPc.Controls.Add(Me.recyclebinthispc)
        Me.ThisPc.Controls.Add(Me.programsandfeaturesthispc)
        Me.ThisPc.Controls.Add(Me.troubleshootingthispc)
        Me.ThisPc.Controls.Add(Me.folderoptionsthispc)
        Me.ThisPc.Controls.Add(Me.networksharing)
        Me.ThisPc.Controls.Add(Me.poweroptions)
        Me.ThisPc.Controls.Add(Me.Useraccountsthispc)
        Me.ThisPc.Controls.Add(Me.onedrive)
        Me.ThisPc.Controls.Add(Me.displaythispc)
        Me.ThisPc.Controls.Add(Me.sysrestorethispc)
        Me.ThisPc.Controls.Add(Me.actioncenterthispc)
        Me.ThisPc.Controls.Add(Me.systemthispc)
        ' ThisPc, UserAccounts, Performance and Privacy all use Location (4, 24) and Size 669x486,
        ' so they fill the same area and only one shows at a time. Their TabIndex values (19, 4,
        ' 9, 25) order them only relative to their siblings in the shared container.
        Me.ThisPc.Location = New System.Drawing.Point(4, 24)
        Me.ThisPc.Name = "ThisPc"
        ' Padding(3) shrinks the area used for docked or anchored-fill children. The children here
        ' are placed at absolute locations, so it does not shift them.
        Me.ThisPc.Padding = New System.Windows.Forms.Padding(3)
        Me.ThisPc.Size = New System.Drawing.Size(669, 486)
        Me.ThisPc.TabIndex = 19
        Me.ThisPc.Text = "This PC"
        Me.ThisPc.UseVisualStyleBackColor = True
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.ObjectsThisPC)
        Me.GroupBox26.Controls.Add(Me.downloadsthispc)
        Me.GroupBox26.Controls.Add(Me.documentsthispc)
        Me.GroupBox26.Controls.Add(Me.videosthispc)
        Me.GroupBox26.Controls.Add(Me.picturesthispc)
        Me.GroupBox26.Controls.Add(Me.musicthispc)
        Me.GroupBox26.Controls.Add(Me.desktopthispc)
        ' 39 + 591 = 630 leaves 669 - 630 = 39 px on the right, so the box is horizontally centred
        ' on the page. It starts at y 314, below the last shortcut row at 238. Resizing it means
        ' adjusting the x value by half the change to keep it centred.
        Me.GroupBox26.Location = New System.Drawing.Point(39, 314)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(591, 131)
        Me.GroupBox26.TabIndex = 7
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Customize Inbuilt Folders"
        '
        'ObjectsThisPC
        '
        Me.ObjectsThisPC.AutoSize = True
        ' Inside GroupBox26 the folder checkboxes form a grid with columns at x 18, 253 and 473
        ' and rows at y 27, 60 and 93 (33 px apart). ObjectsThisPC is alone on the third row, in
        ' the first column.
        Me.ObjectsThisPC.Location = New System.Drawing.Point(18, 93)
        Me.ObjectsThisPC.Name = "ObjectsThisPC"
        Me.ObjectsThisPC.Size = New System.Drawing.Size(83, 19)
        ' ObjectsThisPC has TabIndex 1 while the six other folder checkboxes share 0, so Tab
        ' visits all six before reaching it. The order among the six follows GroupBox26's
        ' Controls.Add order.
        Me.ObjectsThisPC.TabIndex = 1
        Me.ObjectsThisPC.Text = "3D Objects"
        Me.ObjectsThisPC.UseVisualStyleBackColor = True
        '
        'downloadsthispc
        '
        Me.downloadsthispc.AutoSize = True
        Me.downloadsthispc.Location = New System.Drawing.Point(473, 27)
        Me.downloadsthispc.Name = "downloadsthispc"
        Me.downloadsthispc.Size = New System.Drawing.Size(85, 19)
        Me.downloadsthispc.TabIndex = 0
        Me.downloadsthispc.Text = "Downloads"
        Me.downloadsthispc.UseVisualStyleBackColor = True
        '
        'documentsthispc
        '
        Me.documentsthispc.AutoSize = True
        Me.documentsthispc.Location = New System.Drawing.Point(253, 27)
        Me.documentsthispc.Name = "documentsthispc"
        Me.documentsthispc.Size = New System.Drawing.Size(87, 19)
        Me.documentsthispc.TabIndex = 0
        Me.documentsthispc.Text = "Documents"
        Me.documentsthispc.UseVisualStyleBackColor = True
        '
        'videosthispc
        '
        Me.videosthispc.AutoSize = True
        Me.videosthispc.Location = New System.Drawing.Point(473, 60)
        Me.videosthispc.Name = "videosthispc"
        Me.videosthispc.Size = New System.Drawing.Size(61, 19)
        Me.videosthispc.TabIndex = 0
        Me.videosthispc.Text = "Videos"
        Me.videosthispc.UseVisualStyleBackColor = True
        '
        'picturesthispc
        '
        Me.picturesthispc.AutoSize = True
        Me.picturesthispc.Location = New System.Drawing.Point(253, 60)
        Me.picturesthispc.Name = "picturesthispc"
        Me.picturesthispc.Size = New System.Drawing.Size(68, 19)
        Me.picturesthispc.TabIndex = 0
        Me.picturesthispc.Text = "Pictures"
        Me.picturesthispc.UseVisualStyleBackColor = True
        '
        'musicthispc
        '
        Me.musicthispc.AutoSize = True
        Me.musicthispc.Location = New System.Drawing.Point(18, 60)
        Me.musicthispc.Name = "musicthispc"
        Me.musicthispc.Size = New System.Drawing.Size(58, 19)
        Me.musicthispc.TabIndex = 0
        Me.musicthispc.Text = "Music"
        Me.musicthispc.UseVisualStyleBackColor = True
        '
        'desktopthispc
        '
        Me.desktopthispc.AutoSize = True
        Me.desktopthispc.Location = New System.Drawing.Point(18, 27)
        Me.desktopthispc.Name = "desktopthispc"
        Me.desktopthispc.Size = New System.Drawing.Size(69, 19)
        Me.desktopthispc.TabIndex = 0
        Me.desktopthispc.Text = "Desktop"
        Me.desktopthispc.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        ' The ! suffix makes 11.25 a Single literal, which the Font constructor takes as the em
        ' size in points. Setting a Font directly on Label56 overrides the font it would otherwise
        ' inherit from its container, making it larger than the checkbox captions.
        Me.Label56.Font = New System.Drawing.Font("Segoe UI Light", 11.25!)
        Me.Label56.Location = New System.Drawing.Point(7, 7)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(511, 20)
        Me.Label56.TabIndex = 6
        ' At AutoSize width 511 from x 7, the label ends at 518, inside the 669 px page.
        ' Lengthening the text widens it on one line, since auto-sized labels do not wrap.
        Me.Label56.Text = "Please use options given below to Add/Remove useful system settings in This PC:"
        '
        'controlpanelthispc
        '
        Me.controlpanelthispc.AutoSize = True
        ' controlpanelthispc shares row y 174 with troubleshootingthispc in the left column. Every
        ' shortcut checkbox here has TabIndex 0, so tab order across both columns comes from the
        ' ThisPc Controls.Add order, not from screen position.
        Me.controlpanelthispc.Location = New System.Drawing.Point(484, 174)
        Me.controlpanelthispc.Name = "controlpanelthispc"
        Me.controlpanelthispc.Size = New System.Drawing.Size(98, 19)
        Me.controlpanelthispc.TabIndex = 0
        Me.controlpanelthispc.Text = "Control Panel"
        Me.controlpanelthispc.UseVisualStyleBackColor = True
        '
        'personalizationthispc
        '
        Me.personalizationthispc.AutoSize = True
        Me.personalizationthispc.Location = New System.Drawing.Point(484, 238)
        Me.personalizationthispc.Name = "personalizationthispc"
        Me.personalizationthispc.Size = New System.Drawing.Size(106, 19)
        Me.personalizationthispc.TabIndex = 0
        Me.personalizationthispc.Text = "Personalization"
        Me.personalizationthispc.UseVisualStyleBackColor = True
        '
        'recyclebinthispc
        '
        Me.recyclebinthispc.AutoSize = True
        Me.recyclebinthispc.Location = New System.Drawing.Point(19, 238)
        Me.recyclebinthispc.Name = "recyclebinthispc"
        Me.recyclebinthispc.Size = New System.Drawing.Size(86, 19)
        Me.recyclebinthispc.TabIndex = 0
        Me.recyclebinthispc.Text = "Recycle Bin"
        Me.recyclebinthispc.UseVisualStyleBackColor = True
        '
        'programsandfeaturesthispc
        '
        Me.programsandfeaturesthispc.AutoSize = True
        Me.programsandfeaturesthispc.Location = New System.Drawing.Point(19, 206)
        Me.programsandfeaturesthispc.Name = "programsandfeaturesthispc"
        Me.programsandfeaturesthispc.Size = New System.Drawing.Size(147, 19)
        Me.programsandfeaturesthispc.TabIndex = 0
        Me.programsandfeaturesthispc.Text = "Programs and Features"
        Me.programsandfeaturesthispc.UseVisualStyleBackColor = True
        '
        'troubleshootingthispc
        '
        Me.troubleshootingthispc.AutoSize = True
        Me.troubleshootingthispc.Location = New System.Drawing.Point(19, 174)
        Me.troubleshootingthispc.Name = "troubleshootingthispc"
        Me.troubleshootingthispc.Size = New System.Drawing.Size(112, 19)
        Me.troubleshootingthispc.TabIndex = 0
        Me.troubleshootingthispc.Text = "Troubleshooting"
        Me.troubleshootingthispc.UseVisualStyleBackColor = True
        '
        'folderoptionsthispc
        '
        Me.folderoptionsthispc.AutoSize = True
        Me.folderoptionsthispc.Location = New System.Drawing.Point(19, 142)
        Me.folderoptionsthispc.Name = "folderoptionsthispc"
        Me.folderoptionsthispc.Size = New System.Drawing.Size(135, 19)
        Me.folderoptionsthispc.TabIndex = 0
        Me.folderoptionsthispc.Text = "File Explorer Options"
        Me.folderoptionsthispc.UseVisualStyleBackColor = True
        '
        'networksharing
        '
        Me.networksharing.AutoSize = True
        Me.networksharing.Location = New System.Drawing.Point(19, 110)
        Me.networksharing.Name = "networksharing"
        Me.networksharing.Size = New System.Drawing.Size(175, 19)
        Me.networksharing.TabIndex = 0
        Me.networksharing.Text = "Network and Sharing Center"
        Me.networksharing.UseVisualStyleBackColor = True
        '
        'poweroptions
        '
        Me.poweroptions.AutoSize = True
        Me.poweroptions.Location = New System.Drawing.Point(19, 78)
        Me.poweroptions.Name = "poweroptions"
        Me.poweroptions.Size = New System.Drawing.Size(104, 19)
        Me.poweroptions.TabIndex = 0
        Me.poweroptions.Text = "Power Options"
        Me.poweroptions.UseVisualStyleBackColor = True
        '
        'Useraccountsthispc
        '
        Me.Useraccountsthispc.AutoSize = True
        ' Useraccountsthispc and programsandfeaturesthispc share row y 206. The recorded widths
        ' (102 and 147) are measured values, because AutoSize is on.
        Me.Useraccountsthispc.Location = New System.Drawing.Point(484, 206)
        Me.Useraccountsthispc.Name = "Useraccountsthispc"
        Me.Useraccountsthispc.Size = New System.Drawing.Size(102, 19)
        Me.Useraccountsthispc.TabIndex = 0
        Me.Useraccountsthispc.Text = "User Accounts"
        Me.Useraccountsthispc.UseVisualStyleBackColor = True
        '
        'onedrive
        '
        Me.onedrive.AutoSize = True
        Me.onedrive.Location = New System.Drawing.Point(484, 142)
        Me.onedrive.Name = "onedrive"
        Me.onedrive.Size = New System.Drawing.Size(75, 19)
        Me.onedrive.TabIndex = 0
        Me.onedrive.Text = "OneDrive"
        Me.onedrive.UseVisualStyleBackColor = True
        '
        'displaythispc
        '
        Me.displaythispc.AutoSize = True
        Me.displaythispc.Location = New System.Drawing.Point(484, 110)
        Me.displaythispc.Name = "displaythispc"
        Me.displaythispc.Size = New System.Drawing.Size(64, 19)
        Me.displaythispc.TabIndex = 0
        Me.displaythispc.Text = "Display"
        Me.displaythispc.UseVisualStyleBackColor = True
        '
        'sysrestorethispc
        '
        Me.sysrestorethispc.AutoSize = True
        Me.sysrestorethispc.Location = New System.Drawing.Point(484, 78)
        Me.sysrestorethispc.Name = "sysrestorethispc"
        Me.sysrestorethispc.Size = New System.Drawing.Size(106, 19)
        Me.sysrestorethispc.TabIndex = 0
        Me.sysrestorethispc.Text = "System Restore"
        Me.sysrestorethispc.UseVisualStyleBackColor = True
        '
        'actioncenterthispc
        '
        Me.actioncenterthispc.AutoSize = True
        Me.actioncenterthispc.Location = New System.Drawing.Point(484, 46)
        Me.actioncenterthispc.Name = "actioncenterthispc"
        Me.actioncenterthispc.Size = New System.Drawing.Size(99, 19)
        Me.actioncenterthispc.TabIndex = 0
        Me.actioncenterthispc.Text = "Action Center"
        Me.actioncenterthispc.UseVisualStyleBackColor = True
        '
        'systemthispc
        '
        Me.systemthispc.AutoSize = True
        Me.systemthispc.Location = New System.Drawing.Point(19, 46)
        Me.systemthispc.Name = "systemthispc"
        Me.systemthispc.Size = New System.Drawing.Size(64, 19)
        Me.systemthispc.TabIndex = 0
        Me.systemthispc.Text = "System"
        Me.systemthispc.UseVisualStyleBackColor = True
        '
        'UserAccounts
        '
        Me.UserAccounts.Controls.Add(Me.GroupBox10)
        Me.UserAccounts.Controls.Add(Me.GroupBox2)
        Me.UserAccounts.Controls.Add(Me.GroupBox1)
        ' A font set on the container is inherited by child controls that do not set their own, so
        ' Segoe UI 9 pt applies to everything in UserAccounts. Changing it here resizes every
        ' auto-sized caption on the page.
        Me.UserAccounts.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.UserAccounts.Location = New System.Drawing.Point(4, 24)
        Me.UserAccounts.Margin = New System.Windows.Forms.Padding(2)
        Me.UserAccounts.Name = "UserAccounts"
        Me.UserAccounts.Size = New System.Drawing.Size(669, 486)
        Me.UserAccounts.TabIndex = 4
        Me.UserAccounts.Text = "User Accounts"
        Me.UserAccounts.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ComboBox1)
        Me.GroupBox10.Controls.Add(Me.Label27)
        ' The three group boxes stack down the page: GroupBox1 from 4 to 283, GroupBox2 from 292
        ' to 407, and this box from 413 to 477, inside the 486 px page height. Growing any box
        ' requires moving the ones below it.
        Me.GroupBox10.Location = New System.Drawing.Point(11, 413)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Size = New System.Drawing.Size(642, 64)
        Me.GroupBox10.TabIndex = 9
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "System Failure"
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        ' Items are added in this order, so index 0 is "Automatically restart" and index 1 is
        ' "Show BSOD (Blue Screen of death)". Code that works by SelectedIndex relies on this
        ' order, so inserting or reordering entries changes what each index means.
        Me.ComboBox1.Items.AddRange(New Object() {"Automatically restart", "Show BSOD (Blue Screen of death)"})
        Me.ComboBox1.Location = New System.Drawing.Point(334, 23)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(247, 23)
        Me.ComboBox1.TabIndex = 1
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(9, 26)
        ' Padding(2, 0, 2, 0) is left, top, right, bottom. The labels get horizontal margin only,
        ' while GroupBox10 itself uses 2 on all four sides.
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(297, 15)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "What should be done on system failure due to an error:"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.RichTextBox1)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(11, 292)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox2.Size = New System.Drawing.Size(642, 115)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Logon Message"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(393, 17)
        Me.Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(240, 94)
        Me.Label4.TabIndex = 4
        ' Each ChrW(13) & ChrW(10) pair is a carriage return and line feed. Two pairs in a row end
        ' point 1 and leave one blank line before "2. Both fields...".
        Me.Label4.Text = "1. Leave fields blank If you want to disable message in logon." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2. Both" &
    " fields must be filled in order to show message."
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ' Both input fields start at x 174 and are 186 px wide, so they line up in one column. The
        ' title TextBox sits at y 23 beside Label9 (y 28), and the taller RichTextBox spans y 63
        ' to 108 beside Label8 (y 72).
        Me.RichTextBox1.Location = New System.Drawing.Point(174, 63)
        Me.RichTextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(186, 45)
        Me.RichTextBox1.TabIndex = 3
        ' Both fields start empty. Per the note in Label4, leaving them blank is the way to turn
        ' the logon message off, and both must be filled for a message to show.
        Me.RichTextBox1.Text = ""
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(174, 23)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(186, 23)
        ' TextBox1 (TabIndex 2) comes before RichTextBox1 (TabIndex 3) in Tab order, matching
        ' top-to-bottom reading. The labels hold indexes 0 and 1.
        Me.TextBox1.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 72)
        Me.Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(143, 15)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Text of Message after Title"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 28)
        Me.Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 15)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Title of Message"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CommandLink3)
        ' GroupBox1 holds thirteen controls: ten checkboxes in a left column at x 11 and three
        ' large buttons in a right column at x 430. The buttons sit at y 21, 109 and 197, 70 px
        ' tall, so each gap is 88 - 70 = 18 px. The last button ends at 267, inside the box's
        ' height of 279.
        Me.GroupBox1.Controls.Add(Me.CommandLink1)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.disablecad)
        Me.GroupBox1.Controls.Add(Me.enableverbose)
        Me.GroupBox1.Controls.Add(Me.enabledetectionof)
        Me.GroupBox1.Controls.Add(Me.enableadminapproval)
        Me.GroupBox1.Controls.Add(Me.enablevirtualization)
        Me.GroupBox1.Controls.Add(Me.disableswitching)
        Me.GroupBox1.Controls.Add(Me.disableupdatinggroup)
        Me.GroupBox1.Controls.Add(Me.CheckBox4)
        Me.GroupBox1.Controls.Add(Me.CheckBox2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 4)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox1.Size = New System.Drawing.Size(642, 279)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Tweaks"
        '
        'CommandLink3
        '
        Me.CommandLink3.FlatStyle = System.Windows.Forms.FlatStyle.System
        ' The property is spelled image in lower case on this control type and is used as it
        ' stands. Nothing means no picture is shown.
        Me.CommandLink3.image = Nothing
        Me.CommandLink3.Location = New System.Drawing.Point(430, 109)
        Me.CommandLink3.Name = "CommandLink3"
        Me.CommandLink3.Size = New System.Drawing.Size(203, 70)
        Me.CommandLink3.TabIndex = 8
        Me.CommandLink3.Text = "Disable Built-In Administrator Account"
        Me.CommandLink3.UseVisualStyleBackColor = True
        '
        'CommandLink1
        '
        Me.CommandLink1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CommandLink1.image = Nothing
        Me.CommandLink1.Location = New System.Drawing.Point(430, 21)
        Me.CommandLink1.Name = "CommandLink1"
        Me.CommandLink1.Size = New System.Drawing.Size(203, 70)
        ' CommandLink1, CommandLink3 and Button6 all have TabIndex 8, so their tab order comes
        ' from GroupBox1's Controls.Add order (CommandLink3 first), not their top-to-bottom
        ' position.
        Me.CommandLink1.TabIndex = 8
        Me.CommandLink1.Text = "Enable Built-In Administrator Account"
        Me.CommandLink1.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button6.image = Nothing
        Me.Button6.Location = New System.Drawing.Point(430, 197)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(203, 70)
        Me.Button6.TabIndex = 8
        Me.Button6.Text = "Change User Account Control Settings"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'disablecad
        '
        Me.disablecad.AutoSize = True
        ' The left-column checkbox rows run at y 22, 44, 67, 89, 112, 135, 157, 180, 202 and 226,
        ' steps of 22 to 24 px. A new row must slot between these values and push the rest down.
        Me.disablecad.Location = New System.Drawing.Point(11, 226)
        Me.disablecad.Margin = New System.Windows.Forms.Padding(2)
        Me.disablecad.Name = "disablecad"
        Me.disablecad.Size = New System.Drawing.Size(279, 19)
        ' Seven checkboxes share TabIndex 3, while CheckBox1, CheckBox2 and CheckBox4 have 0, 1
        ' and 6. Tab order within the shared index follows collection order.
        Me.disablecad.TabIndex = 3
        Me.disablecad.Text = "Require Users To Press CTRL+ALT+DEL To Logon"
        Me.ToolTip12.SetToolTip(Me.disablecad, "CTRL+ALT+DEL would be required to press in order to login")
        Me.disablecad.UseVisualStyleBackColor = True
        '
        'enableverbose
        '
        Me.enableverbose.AutoSize = True
        Me.enableverbose.Location = New System.Drawing.Point(11, 202)
        Me.enableverbose.Margin = New System.Windows.Forms.Padding(2)
        Me.enableverbose.Name = "enableverbose"
        Me.enableverbose.Size = New System.Drawing.Size(196, 19)
        Me.enableverbose.TabIndex = 3
        Me.enableverbose.Text = "Enable Verbose Logon Messages"
        Me.ToolTip12.SetToolTip(Me.enableverbose, "This tweak allows all the actions that are being taken to be shown during shutdow" &
        "n, sign out or sign in.")
        Me.enableverbose.UseVisualStyleBackColor = True
        '
        'enabledetectionof
        '
        Me.enabledetectionof.AutoSize = True
        Me.enabledetectionof.Location = New System.Drawing.Point(11, 180)
        Me.enabledetectionof.Margin = New System.Windows.Forms.Padding(2)
        Me.enabledetectionof.Name = "enabledetectionof"
        ' At 400 px, the widest caption in this column ends at 11 + 400 = 411, leaving 19 px
        ' before the buttons at x 430. A longer caption would run under them, since AutoSize grows
        ' the control without wrapping.
        Me.enabledetectionof.Size = New System.Drawing.Size(400, 19)
        Me.enabledetectionof.TabIndex = 3
        Me.enabledetectionof.Text = "Enable Detections Of Application Installation And Prompt For Elevation"
        Me.ToolTip12.SetToolTip(Me.enabledetectionof, "After using this, Application installation packages that require an elevation of " &
        "privilege to install will be heuristically detected and trigger the configured e" &
        "levation prompt.")
        Me.enabledetectionof.UseVisualStyleBackColor = True
        '
        'enableadminapproval
        '
        Me.enableadminapproval.AutoSize = True
        Me.enableadminapproval.Location = New System.Drawing.Point(11, 157)
        Me.enableadminapproval.Margin = New System.Windows.Forms.Padding(2)
        Me.enableadminapproval.Name = "enableadminapproval"
        Me.enableadminapproval.Size = New System.Drawing.Size(371, 19)
        Me.enableadminapproval.TabIndex = 3
        Me.enableadminapproval.Text = "Enable Admin Approval Mode For Built-In Administrator Account"
        Me.ToolTip12.SetToolTip(Me.enableadminapproval, "After using this tweak, any operation that requires elevation of privilege will p" &
        "rompt the user to approve the operation.")
        Me.enableadminapproval.UseVisualStyleBackColor = True
        '
        'enablevirtualization
        '
        Me.enablevirtualization.AutoSize = True
        Me.enablevirtualization.Location = New System.Drawing.Point(11, 135)
        Me.enablevirtualization.Margin = New System.Windows.Forms.Padding(2)
        Me.enablevirtualization.Name = "enablevirtualization"
        Me.enablevirtualization.Size = New System.Drawing.Size(394, 19)
        Me.enablevirtualization.TabIndex = 3
        Me.enablevirtualization.Text = "Enable Virtualize File And Registry Write Failures To Per-User Locations"
        Me.ToolTip12.SetToolTip(Me.enablevirtualization, "This security setting enables the redirection of legacy application write failure" &
        "s to defined locations in both the registry and file system.")
        Me.enablevirtualization.UseVisualStyleBackColor = True
        '
        'disableswitching
        '
        Me.disableswitching.AutoSize = True
        Me.disableswitching.Location = New System.Drawing.Point(11, 112)
        Me.disableswitching.Margin = New System.Windows.Forms.Padding(2)
        Me.disableswitching.Name = "disableswitching"
        Me.disableswitching.Size = New System.Drawing.Size(302, 19)
        Me.disableswitching.TabIndex = 3
        Me.disableswitching.Text = "Disable Switching To Secure Desktop While Elevating"
        ' The tooltip text for disableswitching is read from resources instead of a literal. To
        ' change it, edit the resource entry under this key; this line only names the key.
        Me.ToolTip12.SetToolTip(Me.disableswitching, resources.GetString("disableswitching.ToolTip"))
        Me.disableswitching.UseVisualStyleBackColor = True
        '
        'disableupdatinggroup
        '
        Me.disableupdatinggroup.AutoSize = True
        Me.disableupdatinggroup.Location = New System.Drawing.Point(11, 89)
        Me.disableupdatinggroup.Margin = New System.Windows.Forms.Padding(2)
        Me.disableupdatinggroup.Name = "disableupdatinggroup"
        Me.disableupdatinggroup.Size = New System.Drawing.Size(247, 19)
        Me.disableupdatinggroup.TabIndex = 3
        Me.disableupdatinggroup.Text = "Disable Updating Group Policy On Startup"
        Me.ToolTip12.SetToolTip(Me.disableupdatinggroup, "It will make startup faster by disabling group policy's update process")
        Me.disableupdatinggroup.UseVisualStyleBackColor = True
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(11, 67)
        Me.CheckBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(262, 19)
        Me.CheckBox4.TabIndex = 6
        Me.CheckBox4.Text = "Remove Shutdown Tasks From Logon Screen"
        Me.ToolTip12.SetToolTip(Me.CheckBox4, "This option will remove the shutdown button present in the login screen")
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(11, 44)
        ' CheckBox1 and CheckBox2 use Padding(2, 3, 2, 3) while the other checkboxes use
        ' Padding(2). This only matters inside a layout panel; at absolute positions the rows
        ' still sit where Location puts them.
        Me.CheckBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(266, 19)
        Me.CheckBox2.TabIndex = 1
        Me.CheckBox2.Text = "Make User Enter Username While Logging On"
        Me.ToolTip12.SetToolTip(Me.CheckBox2, "This option makes user enter password as well as username to log in ")
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(11, 22)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(285, 19)
        Me.CheckBox1.TabIndex = 0
        Me.CheckBox1.Text = "Display Last Logon Information On Logon Screen"
        Me.ToolTip12.SetToolTip(Me.CheckBox1, "This option shows all the information about when someone last logged in the PC")
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Performance
        '
        Me.Performance.Controls.Add(Me.DisableEdgeTabPreloading)
        ' The Performance page pairs three sliders with three numeric boxes, each row headed by a
        ' label, followed by two columns of checkboxes and two large buttons along the bottom.
        Me.Performance.Controls.Add(Me.DisableEdgePreloading)
        Me.Performance.Controls.Add(Me.third)
        Me.Performance.Controls.Add(Me.second)
        Me.Performance.Controls.Add(Me.first)
        Me.Performance.Controls.Add(Me.resmonper)
        Me.Performance.Controls.Add(Me.CommandLink2)
        Me.Performance.Controls.Add(Me.turnoffsearchindexer)
        Me.Performance.Controls.Add(Me.disableautomaticfolderviewdis)
        Me.Performance.Controls.Add(Me.restartshellauto)
        Me.Performance.Controls.Add(Me.disablesmooth)
        Me.Performance.Controls.Add(Me.increasepriorityof)
        Me.Performance.Controls.Add(Me.disableprinterspool)
        Me.Performance.Controls.Add(Me.disablesuperfe)
        Me.Performance.Controls.Add(Me.disableprefetchser)
        Me.Performance.Controls.Add(Me.disablewinsecuritycenterservice)
        Me.Performance.Controls.Add(Me.disabletabletinout)
        Me.Performance.Controls.Add(Me.disablewintime)
        Me.Performance.Controls.Add(Me.autoendnonrespon)
        Me.Performance.Controls.Add(Me.thirdbar)
        Me.Performance.Controls.Add(Me.Label26)
        Me.Performance.Controls.Add(Me.secondbar)
        Me.Performance.Controls.Add(Me.Label25)
        Me.Performance.Controls.Add(Me.firstbar)
        Me.Performance.Controls.Add(Me.Label24)
        Me.Performance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Performance.Location = New System.Drawing.Point(4, 24)
        Me.Performance.Margin = New System.Windows.Forms.Padding(2)
        Me.Performance.Name = "Performance"
        Me.Performance.Size = New System.Drawing.Size(669, 486)
        Me.Performance.TabIndex = 9
        Me.Performance.Text = "Performance Tweaks"
        Me.Performance.UseVisualStyleBackColor = True
        '
        'DisableEdgeTabPreloading
        '
        Me.DisableEdgeTabPreloading.AutoSize = True
        ' The Performance checkboxes use a left column at x 13 and a right column at x 391, both
        ' stepping 24 px from y 196 to 340. DisableEdgeTabPreloading and DisableEdgePreloading
        ' close the two columns on row 340.
        Me.DisableEdgeTabPreloading.Location = New System.Drawing.Point(13, 340)
        Me.DisableEdgeTabPreloading.Name = "DisableEdgeTabPreloading"
        Me.DisableEdgeTabPreloading.Size = New System.Drawing.Size(174, 19)
        Me.DisableEdgeTabPreloading.TabIndex = 7
        Me.DisableEdgeTabPreloading.Text = "Disable Edge Tab Preloading"
        Me.ToolTip12.SetToolTip(Me.DisableEdgeTabPreloading, "Windows 10 v1803+ loads Start page and New Tab page on Windows Startup so that Ed" &
        "ge may perform better. Disable it if you don't use Edge very often.")
        Me.DisableEdgeTabPreloading.UseVisualStyleBackColor = True
        '
        'DisableEdgePreloading
        '
        Me.DisableEdgePreloading.AutoSize = True
        Me.DisableEdgePreloading.Location = New System.Drawing.Point(391, 340)
        Me.DisableEdgePreloading.Name = "DisableEdgePreloading"
        Me.DisableEdgePreloading.Size = New System.Drawing.Size(207, 19)
        Me.DisableEdgePreloading.TabIndex = 6
        Me.DisableEdgePreloading.Text = "Disable Microsoft Edge Preloading"
        Me.ToolTip12.SetToolTip(Me.DisableEdgePreloading, "For fast startup of Edge, Windows 10 loads various Edge processes on Windows Star" &
        "tup which may decrease performance. Consider disabling it if you don't use Edge " &
        "very often.")
        Me.DisableEdgePreloading.UseVisualStyleBackColor = True
        '
        'third
        '
        Me.third.Location = New System.Drawing.Point(592, 148)
        ' This Decimal constructor takes four Integers: the low, middle and high 32 bits of a
        ' 96-bit whole number, and a flags word holding sign and scale. {5000, 0, 0, 0} is
        ' therefore the whole number 5000 with scale 0.
        Me.third.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        ' Maximum is assigned before Minimum and Value, so each assignment lands on a range that
        ' is already consistent. third allows 1000 to 5000, matching thirdbar.
        Me.third.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.third.Name = "third"
        Me.third.Size = New System.Drawing.Size(61, 23)
        Me.third.TabIndex = 5
        ' Value is set last so that 1000 already lies within Minimum..Maximum when assigned. The
        ' standard numeric and slider controls reject an out-of-range Value with an exception, so
        ' moving this line above the bounds would fail at startup.
        Me.third.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'second
        '
        Me.second.Location = New System.Drawing.Point(592, 87)
        ' second and secondbar both span 1000 to 20000, and first and firstbar do the same. Any
        ' value valid in one control of a pair is valid in the other.
        Me.second.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.second.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.second.Name = "second"
        Me.second.Size = New System.Drawing.Size(61, 23)
        Me.second.TabIndex = 5
        Me.second.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'first
        '
        Me.first.Location = New System.Drawing.Point(592, 29)
        Me.first.Maximum = New Decimal(New Integer() {20000, 0, 0, 0})
        Me.first.Minimum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.first.Name = "first"
        Me.first.Size = New System.Drawing.Size(61, 23)
        Me.first.TabIndex = 5
        Me.first.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'resmonper
        '
        Me.resmonper.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.resmonper.image = Nothing
        Me.resmonper.Location = New System.Drawing.Point(353, 413)
        Me.resmonper.Name = "resmonper"
        Me.resmonper.Size = New System.Drawing.Size(301, 60)
        ' SupplementalExplaination is a property of this control type, used with its spelling as
        ' it stands. It holds a secondary line of descriptive text set alongside the main Text.
        Me.resmonper.SupplementalExplaination = "Check which processes are consuming resources"
        Me.resmonper.TabIndex = 4
        Me.resmonper.Text = "Resource Monitor"
        Me.resmonper.UseVisualStyleBackColor = True
        '
        'CommandLink2
        '
        Me.CommandLink2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CommandLink2.image = Nothing
        ' The two buttons share the bottom row at y 413, 60 px tall, ending at 473 inside the 486
        ' px page. CommandLink2 spans x 11 to 299 and resmonper x 353 to 654.
        Me.CommandLink2.Location = New System.Drawing.Point(11, 413)
        Me.CommandLink2.Name = "CommandLink2"
        Me.CommandLink2.Size = New System.Drawing.Size(288, 60)
        Me.CommandLink2.SupplementalExplaination = "Open services.msc to manage running services"
        Me.CommandLink2.TabIndex = 4
        Me.CommandLink2.Text = "Services"
        Me.CommandLink2.UseVisualStyleBackColor = True
        '
        'turnoffsearchindexer
        '
        Me.turnoffsearchindexer.AutoSize = True
        Me.turnoffsearchindexer.Location = New System.Drawing.Point(13, 268)
        Me.turnoffsearchindexer.Margin = New System.Windows.Forms.Padding(2)
        Me.turnoffsearchindexer.Name = "turnoffsearchindexer"
        Me.turnoffsearchindexer.Size = New System.Drawing.Size(150, 19)
        Me.turnoffsearchindexer.TabIndex = 3
        Me.turnoffsearchindexer.Text = "Turn Off Search Indexer"
        Me.ToolTip12.SetToolTip(Me.turnoffsearchindexer, "Search Indexer is a Windows feature that handles indexing of files for Windows Se" &
        "arch, which fuels the file search engine. This will hugely improve the performan" &
        "ce but file search times may get longer")
        Me.turnoffsearchindexer.UseVisualStyleBackColor = True
        '
        'disableautomaticfolderviewdis
        '
        Me.disableautomaticfolderviewdis.AutoSize = True
        Me.disableautomaticfolderviewdis.Location = New System.Drawing.Point(13, 244)
        Me.disableautomaticfolderviewdis.Margin = New System.Windows.Forms.Padding(2)
        Me.disableautomaticfolderviewdis.Name = "disableautomaticfolderviewdis"
        Me.disableautomaticfolderviewdis.Size = New System.Drawing.Size(241, 19)
        Me.disableautomaticfolderviewdis.TabIndex = 3
        Me.disableautomaticfolderviewdis.Text = "Disable Automatic Folder View Discovery"
        Me.ToolTip12.SetToolTip(Me.disableautomaticfolderviewdis, "This option will disable setting the automatic folder view according to files pre" &
        "sent in folder. For low-end systems, file explorer may see an improvement in spe" &
        "ed.")
        Me.disableautomaticfolderviewdis.UseVisualStyleBackColor = True
        '
        'restartshellauto
        '
        Me.restartshellauto.AutoSize = True
        Me.restartshellauto.Location = New System.Drawing.Point(13, 220)
        Me.restartshellauto.Margin = New System.Windows.Forms.Padding(2)
        Me.restartshellauto.Name = "restartshellauto"
        Me.restartshellauto.Size = New System.Drawing.Size(257, 19)
        Me.restartshellauto.TabIndex = 3
        Me.restartshellauto.Text = "Restart Shell Automatically After Some Error"
        Me.ToolTip12.SetToolTip(Me.restartshellauto, "When some error occurs, this option will help you restarting the File Explorer. T" &
        "he possible advantage is that the system will run more smoothly.")
        Me.restartshellauto.UseVisualStyleBackColor = True
        '
        'disablesmooth
        '
        Me.disablesmooth.AutoSize = True
        Me.disablesmooth.Location = New System.Drawing.Point(13, 316)
        Me.disablesmooth.Margin = New System.Windows.Forms.Padding(2)
        Me.disablesmooth.Name = "disablesmooth"
        Me.disablesmooth.Size = New System.Drawing.Size(158, 19)
        Me.disablesmooth.TabIndex = 3
        Me.disablesmooth.Text = "Disable Smooth Scrolling"
        Me.ToolTip12.SetToolTip(Me.disablesmooth, "It will disable the smooth scrolling feature of File Explorer to increase perform" &
        "ance.")
        Me.disablesmooth.UseVisualStyleBackColor = True
        '
        'increasepriorityof
        '
        Me.increasepriorityof.AutoSize = True
        Me.increasepriorityof.Location = New System.Drawing.Point(13, 292)
        Me.increasepriorityof.Margin = New System.Windows.Forms.Padding(2)
        Me.increasepriorityof.Name = "increasepriorityof"
        Me.increasepriorityof.Size = New System.Drawing.Size(154, 19)
        Me.increasepriorityof.TabIndex = 3
        Me.increasepriorityof.Text = "Increase Priority Of IRQ8"
        ' Like disableswitching, increasepriorityof and disablesuperfe take their tooltip text
        ' from resources via keys named after the control plus ".ToolTip". Renaming a control in
        ' the designer needs the matching resource key renamed too.
        Me.ToolTip12.SetToolTip(Me.increasepriorityof, resources.GetString("increasepriorityof.ToolTip"))
        Me.increasepriorityof.UseVisualStyleBackColor = True
        '
        'disableprinterspool
        '
        Me.disableprinterspool.AutoSize = True
        Me.disableprinterspool.Location = New System.Drawing.Point(391, 316)
        Me.disableprinterspool.Margin = New System.Windows.Forms.Padding(2)
        Me.disableprinterspool.Name = "disableprinterspool"
        Me.disableprinterspool.Size = New System.Drawing.Size(192, 19)
        Me.disableprinterspool.TabIndex = 3
        Me.disableprinterspool.Text = "Disable Printer Spooling Service"
        ' The right-hand column at x 391 holds the service-related checkboxes from y 196 to 340,
        ' one per 24 px row. Their widths, the largest being 239, end before the numeric boxes'
        ' column at x 592.
        Me.ToolTip12.SetToolTip(Me.disableprinterspool, "Printer Spooling service controls the print jobs. Disabling this service will cau" &
        "se printers not be shown.")
        Me.disableprinterspool.UseVisualStyleBackColor = True
        '
        'disablesuperfe
        '
        Me.disablesuperfe.AutoSize = True
        Me.disablesuperfe.Location = New System.Drawing.Point(391, 292)
        Me.disablesuperfe.Margin = New System.Windows.Forms.Padding(2)
        Me.disablesuperfe.Name = "disablesuperfe"
        Me.disablesuperfe.Size = New System.Drawing.Size(164, 19)
        Me.disablesuperfe.TabIndex = 3
        Me.disablesuperfe.Text = "Disable Superfetch Service"
        Me.ToolTip12.SetToolTip(Me.disablesuperfe, resources.GetString("disablesuperfe.ToolTip"))
        Me.disablesuperfe.UseVisualStyleBackColor = True
        '
        'disableprefetchser
        '
        Me.disableprefetchser.AutoSize = True
        Me.disableprefetchser.Location = New System.Drawing.Point(391, 268)
        Me.disableprefetchser.Margin = New System.Windows.Forms.Padding(2)
        Me.disableprefetchser.Name = "disableprefetchser"
        Me.disableprefetchser.Size = New System.Drawing.Size(151, 19)
        Me.disableprefetchser.TabIndex = 3
        Me.disableprefetchser.Text = "Disable Prefetch Service"
        Me.ToolTip12.SetToolTip(Me.disableprefetchser, "Prefetch service boost up the startup of programs however it increases Windows Bo" &
        "ot Time.")
        Me.disableprefetchser.UseVisualStyleBackColor = True
        '
        'disablewinsecuritycenterservice
        '
        Me.disablewinsecuritycenterservice.AutoSize = True
        Me.disablewinsecuritycenterservice.Location = New System.Drawing.Point(391, 244)
        Me.disablewinsecuritycenterservice.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinsecuritycenterservice.Name = "disablewinsecuritycenterservice"
        Me.disablewinsecuritycenterservice.Size = New System.Drawing.Size(239, 19)
        Me.disablewinsecuritycenterservice.TabIndex = 3
        Me.disablewinsecuritycenterservice.Text = "Disable Windows Security Center Service"
        Me.ToolTip12.SetToolTip(Me.disablewinsecuritycenterservice, "It will disable Security Services of Windows itself (Not Recommended).")
        Me.disablewinsecuritycenterservice.UseVisualStyleBackColor = True
        '
        'disabletabletinout
        '
        Me.disabletabletinout.AutoSize = True
        Me.disabletabletinout.Location = New System.Drawing.Point(391, 220)
        Me.disabletabletinout.Margin = New System.Windows.Forms.Padding(2)
        Me.disabletabletinout.Name = "disabletabletinout"
        Me.disabletabletinout.Size = New System.Drawing.Size(169, 19)
        Me.disabletabletinout.TabIndex = 3
        Me.disabletabletinout.Text = "Disable Tablet Input Service"
        Me.ToolTip12.SetToolTip(Me.disabletabletinout, "It will disable the services related with on-screen keyboard.")
        Me.disabletabletinout.UseVisualStyleBackColor = True
        '
        'disablewintime
        '
        Me.disablewintime.AutoSize = True
        Me.disablewintime.Location = New System.Drawing.Point(391, 196)
        Me.disablewintime.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewintime.Name = "disablewintime"
        Me.disablewintime.Size = New System.Drawing.Size(185, 19)
        Me.disablewintime.TabIndex = 3
        Me.disablewintime.Text = "Disable Windows Time Service"
        Me.ToolTip12.SetToolTip(Me.disablewintime, "It will disable services related to Windows Time like synchronisation. A definite" &
        " performance improvement if you don't like the time to synchronize again and aga" &
        "in.")
        Me.disablewintime.UseVisualStyleBackColor = True
        '
        'autoendnonrespon
        '
        Me.autoendnonrespon.AutoSize = True
        Me.autoendnonrespon.Location = New System.Drawing.Point(13, 196)
        Me.autoendnonrespon.Margin = New System.Windows.Forms.Padding(2)
        Me.autoendnonrespon.Name = "autoendnonrespon"
        Me.autoendnonrespon.Size = New System.Drawing.Size(219, 19)
        Me.autoendnonrespon.TabIndex = 3
        ' Eleven checkboxes on this page share TabIndex 3. Tab order among them therefore follows
        ' the Performance Controls.Add order, so visual placement and Tab order can differ.
        Me.autoendnonrespon.Text = "Auto-End Non Responsive Programs"
        Me.ToolTip12.SetToolTip(Me.autoendnonrespon, "When a program becomes unresponsive, this option will help you in killing it. The" &
        " advantage here is that the used memory will be freed up and the whole system wi" &
        "ll become more responsive.")
        Me.autoendnonrespon.UseVisualStyleBackColor = True
        '
        'thirdbar
        '
        Me.thirdbar.AutoSize = False
        Me.thirdbar.BackColor = System.Drawing.Color.White
        Me.thirdbar.Location = New System.Drawing.Point(11, 150)
        Me.thirdbar.Margin = New System.Windows.Forms.Padding(2)
        ' Maximum is set before Minimum so the range never becomes inverted between assignments.
        ' Value follows both, for the same reason as in the numeric boxes.
        Me.thirdbar.Maximum = 5000
        Me.thirdbar.Minimum = 1000
        Me.thirdbar.Name = "thirdbar"
        Me.thirdbar.Size = New System.Drawing.Size(570, 33)
        Me.thirdbar.TabIndex = 1
        ' TickStyle None hides tick marks. With a 1000 to 5000 range, the default tick spacing of
        ' one unit would mean 4001 marks across about 570 px.
        Me.thirdbar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.thirdbar.Value = 1000
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        ' Each label sits above its slider: Label24 at y 8 over firstbar at 31, Label25 at 62 over
        ' secondbar at 89, Label26 at 119 over thirdbar at 150. The captions say the values are in
        ' milliseconds, so the 1000 minimum is one second.
        Me.Label26.Location = New System.Drawing.Point(9, 119)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(353, 15)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Waiting time to kill non-responding applications (in milliseconds)"
        '
        'secondbar
        '
        Me.secondbar.AutoSize = False
        Me.secondbar.BackColor = System.Drawing.Color.White
        Me.secondbar.Location = New System.Drawing.Point(11, 89)
        Me.secondbar.Margin = New System.Windows.Forms.Padding(2)
        ' secondbar and firstbar allow up to 20000 and thirdbar up to 5000, matching the numeric
        ' boxes beside them. The three starting values of 1000 sit at the bottom of each range.
        Me.secondbar.Maximum = 20000
        Me.secondbar.Minimum = 1000
        Me.secondbar.Name = "secondbar"
        Me.secondbar.Size = New System.Drawing.Size(570, 26)
        Me.secondbar.TabIndex = 1
        Me.secondbar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.secondbar.Value = 1000
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(9, 62)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(315, 15)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Waiting time to end services at shutdown (in milliseconds)"
        '
        'firstbar
        '
        Me.firstbar.AutoSize = False
        Me.firstbar.BackColor = System.Drawing.Color.White
        Me.firstbar.Location = New System.Drawing.Point(11, 31)
        Me.firstbar.Margin = New System.Windows.Forms.Padding(2)
        Me.firstbar.Maximum = 20000
        Me.firstbar.Minimum = 1000
        Me.firstbar.Name = "firstbar"
        Me.firstbar.Size = New System.Drawing.Size(570, 27)
        Me.firstbar.TabIndex = 1
        Me.firstbar.TickStyle = System.Windows.Forms.TickStyle.None
        Me.firstbar.Value = 1000
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(9, 8)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(403, 15)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Waiting time to kill applications timeout during shutdown (in milliseconds)"
        '
        'Privacy
        '
        Me.Privacy.Controls.Add(Me.DisableAppAccessUserAccount)
        ' Privacy lays out most of its checkboxes in two columns at x 20 and x 419, with rows 32
        ' px apart from y 208 to 304 (208, 240, 272, 304). Upper controls such as
        ' disablepasswordreveal at y 80 belong to the same right-hand column.
        Me.Privacy.Controls.Add(Me.DisableAppAccessMessages)
        Me.Privacy.Controls.Add(Me.DisableAppAccessMicrophone)
        Me.Privacy.Controls.Add(Me.DisableAppAccessCamera)
        Me.Privacy.Controls.Add(Me.DisableAppAccessCalender)
        Me.Privacy.Controls.Add(Me.DisableLocationAccess)
        Me.Privacy.Controls.Add(Me.DisableWiFiSense)
        Me.Privacy.Controls.Add(Me.DisableSyncSettings)
        Me.Privacy.Controls.Add(Me.Label3)
        Me.Privacy.Controls.Add(Me.disablepasswordreveal)
        Me.Privacy.Controls.Add(Me.disableapplicationtel)
        Me.Privacy.Controls.Add(Me.disableinventorycollector)
        Me.Privacy.Controls.Add(Me.Disablestepsrecorder)
        Me.Privacy.Controls.Add(Me.disablewindowsfeedback)
        Me.Privacy.Controls.Add(Me.disablecortana)
        Me.Privacy.Controls.Add(Me.Disablewebsearch)
        Me.Privacy.Controls.Add(Me.disablehanddatasharing)
        Me.Privacy.Controls.Add(Me.disableandresetadid)
        Me.Privacy.Controls.Add(Me.disablebiometrics)
        Me.Privacy.Controls.Add(Me.DisableWinUpdateSharing)
        Me.Privacy.Controls.Add(Me.disableapptelemetry)
        Me.Privacy.Location = New System.Drawing.Point(4, 24)
        Me.Privacy.Name = "Privacy"
        Me.Privacy.Size = New System.Drawing.Size(669, 486)
        Me.Privacy.TabIndex = 25
        Me.Privacy.Text = "Privacy"
        Me.Privacy.UseVisualStyleBackColor = True
        '
        'DisableAppAccessUserAccount
        '
        Me.DisableAppAccessUserAccount.AutoSize = True
        Me.DisableAppAccessUserAccount.Location = New System.Drawing.Point(419, 304)
        Me.DisableAppAccessUserAccount.Name = "DisableAppAccessUserAccount"
        Me.DisableAppAccessUserAccount.Size = New System.Drawing.Size(241, 19)
        ' The DisableAppAccess checkboxes carry TabIndex 10 to 14, and DisableLocationAccess and
        ' DisableWiFiSense carry 9 and 8. This gives them a distinct order, unlike the shared
        ' indexes on other pages.
        Me.DisableAppAccessUserAccount.TabIndex = 14
        Me.DisableAppAccessUserAccount.Text = "Disable App Access To User Account Info"
        Me.ToolTip12.SetToolTip(Me.DisableAppAccessUserAccount, "Turn off access to User Account Information for all apps.")
        Me.DisableAppAccessUserAccount.UseVisualStyleBackColor = True
        '
        'DisableAppAccessMessages
        '
        Me.DisableAppAccessMessages.AutoSize = True
        Me.DisableAppAccessMessages.Location = New System.Drawing.Point(20, 304)
        Me.DisableAppAccessMessages.Name = "DisableAppAccessMessages"
        Me.DisableAppAccessMessages.Size = New System.Drawing.Size(197, 19)
        Me.DisableAppAccessMessages.TabIndex = 13
        Me.DisableAppAccessMessages.Text = "Disable App Access To Messages"
        Me.ToolTip12.SetToolTip(Me.DisableAppAccessMessages, "Turn off access to Messages for all apps.")
        Me.DisableAppAccessMessages.UseVisualStyleBackColor = True
        '
        'DisableAppAccessMicrophone
        '
        Me.DisableAppAccessMicrophone.AutoSize = True
        Me.DisableAppAccessMicrophone.Location = New System.Drawing.Point(419, 272)
        Me.DisableAppAccessMicrophone.Name = "DisableAppAccessMicrophone"
        Me.DisableAppAccessMicrophone.Size = New System.Drawing.Size(211, 19)
        Me.DisableAppAccessMicrophone.TabIndex = 12
        Me.DisableAppAccessMicrophone.Text = "Disable App Access To Microphone"
        Me.ToolTip12.SetToolTip(Me.DisableAppAccessMicrophone, "Turn off access to Microphone for all apps.")
        Me.DisableAppAccessMicrophone.UseVisualStyleBackColor = True
        '
        'DisableAppAccessCamera
        '
        Me.DisableAppAccessCamera.AutoSize = True
        Me.DisableAppAccessCamera.Location = New System.Drawing.Point(20, 272)
        Me.DisableAppAccessCamera.Name = "DisableAppAccessCamera"
        Me.DisableAppAccessCamera.Size = New System.Drawing.Size(187, 19)
        Me.DisableAppAccessCamera.TabIndex = 11
        Me.DisableAppAccessCamera.Text = "Disable App Access To Camera"
        Me.ToolTip12.SetToolTip(Me.DisableAppAccessCamera, "Turn off access to Camera for all apps.")
        Me.DisableAppAccessCamera.UseVisualStyleBackColor = True
        '
        'DisableAppAccessCalender
        '
        Me.DisableAppAccessCalender.AutoSize = True
        Me.DisableAppAccessCalender.Location = New System.Drawing.Point(419, 240)
        Me.DisableAppAccessCalender.Name = "DisableAppAccessCalender"
        Me.DisableAppAccessCalender.Size = New System.Drawing.Size(193, 19)
        Me.DisableAppAccessCalender.TabIndex = 10
        Me.DisableAppAccessCalender.Text = "Disable App Access To Calender"
        Me.ToolTip12.SetToolTip(Me.DisableAppAccessCalender, "Turn off access to Calender for all apps.")
        Me.DisableAppAccessCalender.UseVisualStyleBackColor = True
        '
        'DisableLocationAccess
        '
        Me.DisableLocationAccess.AutoSize = True
        Me.DisableLocationAccess.Location = New System.Drawing.Point(20, 240)
        Me.DisableLocationAccess.Name = "DisableLocationAccess"
        Me.DisableLocationAccess.Size = New System.Drawing.Size(192, 19)
        Me.DisableLocationAccess.TabIndex = 9
        Me.DisableLocationAccess.Text = "Disable App Access To Location"
        Me.ToolTip12.SetToolTip(Me.DisableLocationAccess, "Turn off access to Location for all apps.")
        Me.DisableLocationAccess.UseVisualStyleBackColor = True
        '
        'DisableWiFiSense
        '
        Me.DisableWiFiSense.AutoSize = True
        Me.DisableWiFiSense.Location = New System.Drawing.Point(20, 208)
        Me.DisableWiFiSense.Name = "DisableWiFiSense"
        Me.DisableWiFiSense.Size = New System.Drawing.Size(128, 19)
        Me.DisableWiFiSense.TabIndex = 8
        Me.DisableWiFiSense.Text = "Disable Wi-Fi Sense"
        Me.ToolTip12.SetToolTip(Me.DisableWiFiSense, "WiFi Sense automatically connects to Public Hotspot which mayn't be secure leadin" &
        "g to privacy problems.")
        Me.DisableWiFiSense.UseVisualStyleBackColor = True
        '
        'DisableSyncSettings
        '
        Me.DisableSyncSettings.AutoSize = True
        Me.DisableSyncSettings.Location = New System.Drawing.Point(419, 208)
        Me.DisableSyncSettings.Name = "DisableSyncSettings"
        Me.DisableSyncSettings.Size = New System.Drawing.Size(170, 19)
        ' TabIndex 0 places DisableSyncSettings first in the Privacy page's Tab order, even though
        ' it sits at row y 208, below the other right-hand checkboxes.
        Me.DisableSyncSettings.TabIndex = 0
        Me.DisableSyncSettings.Text = "Disable Sync Of All Settings"
        Me.ToolTip12.SetToolTip(Me.DisableSyncSettings, "This tweak prevents synchronization of all Windows' settings to Microsoft servers" &
        ".")
        Me.DisableSyncSettings.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(8, 436)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(656, 40)
        Me.Label3.TabIndex = 7
        ' Joined with &, the two pieces form one sentence; the split falls inside the word
        ' "disable", so the pieces must stay adjoining when edited.
        Me.Label3.Text = "Data Collection can't be stopped completely however Ultimate Windows Tweaker can d" &
    "isable it to some extent. Some settings aren't applicable for Home users."
        '
        'disablepasswordreveal
        '
        Me.disablepasswordreveal.AutoSize = True
        ' disablepasswordreveal follows the right-hand column at x 419. Its Margin of 2 has no
        ' effect at this absolute position, as elsewhere on the page.
        Me.disablepasswordreveal.Location = New System.Drawing.Point(419, 80)
        Me.disablepasswordreveal.Margin = New System.Windows.Forms.Padding(2)
        Me.disablepasswordreveal.Name = "disablepasswordreveal"
        Me.disablepasswordreveal.Size = New System.Drawing.Size(193, 19)
        Me.disablepasswordreveal.TabIndex = 6
        Me.disablepasswordreveal.Text = "Disable Password Reveal Button"
        ' The continuation line's indentation is irrelevant to VB; only the & joining the two
        ' literals matters. Together they form one tooltip sentence, split inside the word "It".
        Me.ToolTip12.SetToolTip(Me.disablepasswordreveal, "Password Reveal button appears on login screen when you're typing the password. I" &
    "t unleashes the actual typed password.")
        Me.disablepasswordreveal.UseVisualStyleBackColor = True
        '
        'disableapplicationtel
        '
        Me.disableapplicationtel.AutoSize = True
    End Sub
End Class
