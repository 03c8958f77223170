Partial Class App1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeContextMenus()
        ' Height 19 is the row height of every entry in this block. Rows are placed 27 pixels
        ' apart, so each row leaves 8 pixels of space below it before the next one starts.
        Me.modAlarmsClock.Size = New System.Drawing.Size(109, 19)
        ' Every entry in this block uses TabIndex 12 and every position combo uses 11. Where they
        ' share a parent, Tab reaches all the combos before any entry. Ties within each group are
        ' settled by position in the Controls collection, not by TabIndex.
        Me.modAlarmsClock.TabIndex = 12
        ' The doubled ampersand stops Windows Forms from reading & as a mnemonic prefix, so the
        ' caption shows as Alarms & Clock. A single & would hide itself and underline the next
        ' letter instead.
        Me.modAlarmsClock.Text = "Alarms && Clock"
        ' With visual styles active, the background is painted from the current theme rather than
        ' from BackColor. Each entry sets this flag, so they all blend with the page behind them.
        Me.modAlarmsClock.UseVisualStyleBackColor = True
        '
        'modEdge
        '
        Me.modEdge.AutoSize = True
        ' Left-column rows step by 27 from y = 64: News 64, Travel 91, Maps 118, People 145, Mail
        ' 172, Music 199, Money 226, Edge 253. Inserting a row means shifting every later entry
        ' and its combo down by 27.
        Me.modEdge.Location = New System.Drawing.Point(15, 253)
        Me.modEdge.Name = "modEdge"
        ' Because AutoSize is on, this Size is recomputed from caption and font at run time. 106 x
        ' 19 is only the last measured result for "Microsoft Edge", so editing the width here has
        ' no lasting effect.
        Me.modEdge.Size = New System.Drawing.Size(106, 19)
        Me.modEdge.TabIndex = 12
        Me.modEdge.Text = "Microsoft Edge"
        Me.modEdge.UseVisualStyleBackColor = True
        '
        'modfinance
        '
        Me.modfinance.AutoSize = True
        ' Money sits one 27-pixel step above Edge (226 + 27 = 253). Its combo cbfinance is at 224,
        ' two pixels higher, so the 19-pixel entry and the 23-pixel combo share a centre line: 226
        ' + 9.5 = 224 + 11.5 = 235.5.
        Me.modfinance.Location = New System.Drawing.Point(15, 226)
        ' The Name string is what Control.Name and keyed Controls lookups see. It stays
        ' "modfinance" even though the visible caption is Money, so changing the caption alone
        ' does not affect code that finds the entry by name.
        Me.modfinance.Name = "modfinance"
        Me.modfinance.Size = New System.Drawing.Size(63, 19)
        Me.modfinance.TabIndex = 12
        Me.modfinance.Text = "Money"
        Me.modfinance.UseVisualStyleBackColor = True
        '
        'modmusic
        '
        Me.modmusic.AutoSize = True
        ' Music is the sixth left row, 199 = 64 + 5 x 27. Its combo cbmusic is at 197, keeping the
        ' two-pixel offset used for every left-hand pair.
        Me.modmusic.Location = New System.Drawing.Point(15, 199)
        Me.modmusic.Name = "modmusic"
        Me.modmusic.Size = New System.Drawing.Size(58, 19)
        Me.modmusic.TabIndex = 12
        Me.modmusic.Text = "Music"
        Me.modmusic.UseVisualStyleBackColor = True
        '
        'modmail
        '
        Me.modmail.AutoSize = True
        ' Mail is at 172, directly under People at 145. cbmail at 170 is its position combo.
        Me.modmail.Location = New System.Drawing.Point(15, 172)
        Me.modmail.Name = "modmail"
        Me.modmail.Size = New System.Drawing.Size(49, 19)
        Me.modmail.TabIndex = 12
        Me.modmail.Text = "Mail"
        Me.modmail.UseVisualStyleBackColor = True
        '
        'modpeople
        '
        Me.modpeople.AutoSize = True
        ' People at 145 pairs with cbpeople at 143 by vertical position. Nothing but matching
        ' coordinates ties an entry to its combo in this layout.
        Me.modpeople.Location = New System.Drawing.Point(15, 145)
        Me.modpeople.Name = "modpeople"
        Me.modpeople.Size = New System.Drawing.Size(62, 19)
        Me.modpeople.TabIndex = 12
        Me.modpeople.Text = "People"
        Me.modpeople.UseVisualStyleBackColor = True
        '
        'modmaps
        '
        Me.modmaps.AutoSize = True
        ' Left entries start at x = 15 and left combos at x = 165. The widest caption measured
        ' here, Alarms && Clock at 109 pixels, ends at 15 + 109 = 124, which leaves 41 pixels of
        ' clearance before its combo.
        Me.modmaps.Location = New System.Drawing.Point(15, 118)
        Me.modmaps.Name = "modmaps"
        Me.modmaps.Size = New System.Drawing.Size(55, 19)
        Me.modmaps.TabIndex = 12
        Me.modmaps.Text = "Maps"
        Me.modmaps.UseVisualStyleBackColor = True
        '
        'modtravel
        '
        Me.modtravel.AutoSize = True
        ' Travel is the second row at 91; cbtravel sits at 89.
        Me.modtravel.Location = New System.Drawing.Point(15, 91)
        Me.modtravel.Name = "modtravel"
        Me.modtravel.Size = New System.Drawing.Size(56, 19)
        Me.modtravel.TabIndex = 12
        Me.modtravel.Text = "Travel"
        Me.modtravel.UseVisualStyleBackColor = True
        '
        'cbOneNote
        '
        Me.cbOneNote.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbOneNote.FormattingEnabled = True
        ' Item order fixes the index mapping: Top is 0, Middle 1, Bottom 2. Any code that reads or
        ' sets SelectedIndex depends on this order, which is why every position combo repeats the
        ' same three strings in the same sequence.
        Me.cbOneNote.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' Right-hand combos sit at x = 529 in 27-pixel steps: cbgames 64, cbweather 91, cbsports
        ' 118, cbcalender 145, cbvideo 172, cbstore 199, cbreadinglist 226, cbSettings 253,
        ' cbOneNote 280. Each is two pixels lower than its left-hand counterpart, for example
        ' cbgames at 64 against cbnews at 62.
        Me.cbOneNote.Location = New System.Drawing.Point(529, 280)
        Me.cbOneNote.Name = "cbOneNote"
        ' For a DropDownList combo, the height comes from the control's font, not from this value.
        ' 23 is what the box reports, so changing the second number does not make it taller. Width
        ' 122 is shared by every position combo in this block.
        Me.cbOneNote.Size = New System.Drawing.Size(122, 23)
        Me.cbOneNote.TabIndex = 11
        '
        'cbSettings
        '
        Me.cbSettings.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ' FormattingEnabled lets the box apply Format events or a FormatString when it draws
        ' items. The items are plain strings, so they display exactly as written.
        Me.cbSettings.FormattingEnabled = True
        Me.cbSettings.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbSettings at 253 is one step above cbOneNote at 280, the lowest right-hand combo, whose
        ' bottom edge is at 280 + 23 = 303.
        Me.cbSettings.Location = New System.Drawing.Point(529, 253)
        Me.cbSettings.Name = "cbSettings"
        Me.cbSettings.Size = New System.Drawing.Size(122, 23)
        Me.cbSettings.TabIndex = 11
        '
        'cbreadinglist
        '
        Me.cbreadinglist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbreadinglist.FormattingEnabled = True
        Me.cbreadinglist.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbreadinglist at 226 is the seventh right-hand combo, 64 + 6 x 27.
        Me.cbreadinglist.Location = New System.Drawing.Point(529, 226)
        Me.cbreadinglist.Name = "cbreadinglist"
        Me.cbreadinglist.Size = New System.Drawing.Size(122, 23)
        Me.cbreadinglist.TabIndex = 11
        '
        'cbstore
        '
        Me.cbstore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbstore.FormattingEnabled = True
        Me.cbstore.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbstore at 199 is on the same row height as the Music entry on the left.
        Me.cbstore.Location = New System.Drawing.Point(529, 199)
        Me.cbstore.Name = "cbstore"
        Me.cbstore.Size = New System.Drawing.Size(122, 23)
        Me.cbstore.TabIndex = 11
        '
        'modnews
        '
        Me.modnews.AutoSize = True
        ' News is the top left row at y = 64, and cbnews is at 62. The headers at y = 29 are 25
        ' pixels tall and end at 54, leaving 10 pixels before this row.
        Me.modnews.Location = New System.Drawing.Point(15, 64)
        Me.modnews.Name = "modnews"
        Me.modnews.Size = New System.Drawing.Size(55, 19)
        Me.modnews.TabIndex = 12
        Me.modnews.Text = "News"
        Me.modnews.UseVisualStyleBackColor = True
        '
        'cbvideo
        '
        Me.cbvideo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbvideo.FormattingEnabled = True
        Me.cbvideo.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbvideo at 172 is the fifth right-hand combo.
        Me.cbvideo.Location = New System.Drawing.Point(529, 172)
        Me.cbvideo.Name = "cbvideo"
        Me.cbvideo.Size = New System.Drawing.Size(122, 23)
        Me.cbvideo.TabIndex = 11
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        ' 14.25! is a Single literal, marked by the ! type character. Only family and size are
        ' passed, so style, unit and character set take the Font constructor's defaults, which
        ' gives a plain 14.25-point header.
        Me.Label63.Font = New System.Drawing.Font("Segoe UI Light", 14.25!)
        ' The four headers at y = 29 line up over the columns. Item sits at 15 and Position at 161
        ' over the left entries and combos; Item sits at 381 and Position at 526 over the right
        ' ones. Moving a column means moving its two headers with it.
        Me.Label63.Location = New System.Drawing.Point(381, 29)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(48, 25)
        Me.Label63.TabIndex = 10
        Me.Label63.Text = "Item"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        ' This constructor spells out regular style, point units and the GDI character-set byte
        ' instead of relying on defaults. 9.75 points makes this line slightly larger than
        ' ordinary control text.
        Me.Label66.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(11, 7)
        Me.Label66.Name = "Label66"
        ' Label66 starts at x = 11 and is 434 wide, so it ends at 445. Its bottom edge, 7 + 17 =
        ' 24, stays above the headers that start at y = 29.
        Me.Label66.Size = New System.Drawing.Size(434, 17)
        Me.Label66.TabIndex = 10
        Me.Label66.Text = "Use Following Options To Add Universal Apps To Desktop Context Menu:"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Segoe UI Light", 14.25!)
        ' The left Item header sits at x = 15, the same x as the entries below it, so the header
        ' and its column align on their left edges.
        Me.Label61.Location = New System.Drawing.Point(15, 29)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(48, 25)
        Me.Label61.TabIndex = 10
        Me.Label61.Text = "Item"
        '
        'cbcalender
        '
        Me.cbcalender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbcalender.FormattingEnabled = True
        Me.cbcalender.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbcalender at 145 is the fourth right-hand combo, 64 + 3 x 27.
        Me.cbcalender.Location = New System.Drawing.Point(529, 145)
        Me.cbcalender.Name = "cbcalender"
        Me.cbcalender.Size = New System.Drawing.Size(122, 23)
        Me.cbcalender.TabIndex = 11
        '
        'cbsports
        '
        Me.cbsports.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbsports.FormattingEnabled = True
        Me.cbsports.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbsports at 118 is the third right-hand combo.
        Me.cbsports.Location = New System.Drawing.Point(529, 118)
        Me.cbsports.Name = "cbsports"
        Me.cbsports.Size = New System.Drawing.Size(122, 23)
        Me.cbsports.TabIndex = 11
        '
        'cbweather
        '
        Me.cbweather.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbweather.FormattingEnabled = True
        Me.cbweather.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbweather at 91 is the second right-hand combo.
        Me.cbweather.Location = New System.Drawing.Point(529, 91)
        Me.cbweather.Name = "cbweather"
        Me.cbweather.Size = New System.Drawing.Size(122, 23)
        Me.cbweather.TabIndex = 11
        '
        'cbgames
        '
        Me.cbgames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbgames.FormattingEnabled = True
        Me.cbgames.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbgames at 64 heads the right-hand combos at the same y as the News entry, not two
        ' pixels above it as the left combos are.
        Me.cbgames.Location = New System.Drawing.Point(529, 64)
        Me.cbgames.Name = "cbgames"
        Me.cbgames.Size = New System.Drawing.Size(122, 23)
        Me.cbgames.TabIndex = 11
        '
        'cbAlarmsClock
        '
        Me.cbAlarmsClock.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbAlarmsClock.FormattingEnabled = True
        Me.cbAlarmsClock.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbAlarmsClock at 278 continues the left step, 251 + 27 = 278. It is the last left combo
        ' and ends at 278 + 23 = 301.
        Me.cbAlarmsClock.Location = New System.Drawing.Point(165, 278)
        Me.cbAlarmsClock.Name = "cbAlarmsClock"
        Me.cbAlarmsClock.Size = New System.Drawing.Size(122, 23)
        Me.cbAlarmsClock.TabIndex = 11
        '
        'cbedge
        '
        Me.cbedge.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbedge.FormattingEnabled = True
        Me.cbedge.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbedge at 251 is two pixels above the Edge entry at 253, which centres both on 262.5.
        Me.cbedge.Location = New System.Drawing.Point(165, 251)
        Me.cbedge.Name = "cbedge"
        Me.cbedge.Size = New System.Drawing.Size(122, 23)
        Me.cbedge.TabIndex = 11
        '
        'cbfinance
        '
        Me.cbfinance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbfinance.FormattingEnabled = True
        Me.cbfinance.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbfinance at 224 pairs with the Money entry at 226.
        Me.cbfinance.Location = New System.Drawing.Point(165, 224)
        Me.cbfinance.Name = "cbfinance"
        Me.cbfinance.Size = New System.Drawing.Size(122, 23)
        Me.cbfinance.TabIndex = 11
        '
        'cbmusic
        '
        Me.cbmusic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmusic.FormattingEnabled = True
        Me.cbmusic.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbmusic at 197 pairs with the Music entry at 199.
        Me.cbmusic.Location = New System.Drawing.Point(165, 197)
        Me.cbmusic.Name = "cbmusic"
        Me.cbmusic.Size = New System.Drawing.Size(122, 23)
        Me.cbmusic.TabIndex = 11
        '
        'cbmail
        '
        Me.cbmail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmail.FormattingEnabled = True
        Me.cbmail.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbmail at 170 pairs with the Mail entry at 172.
        Me.cbmail.Location = New System.Drawing.Point(165, 170)
        Me.cbmail.Name = "cbmail"
        Me.cbmail.Size = New System.Drawing.Size(122, 23)
        Me.cbmail.TabIndex = 11
        '
        'cbpeople
        '
        Me.cbpeople.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbpeople.FormattingEnabled = True
        Me.cbpeople.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbpeople at 143 pairs with the People entry at 145.
        Me.cbpeople.Location = New System.Drawing.Point(165, 143)
        Me.cbpeople.Name = "cbpeople"
        Me.cbpeople.Size = New System.Drawing.Size(122, 23)
        Me.cbpeople.TabIndex = 11
        '
        'cbmaps
        '
        Me.cbmaps.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmaps.FormattingEnabled = True
        Me.cbmaps.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbmaps at 116 pairs with the Maps entry at 118.
        Me.cbmaps.Location = New System.Drawing.Point(165, 116)
        Me.cbmaps.Name = "cbmaps"
        Me.cbmaps.Size = New System.Drawing.Size(122, 23)
        Me.cbmaps.TabIndex = 11
        '
        'cbtravel
        '
        Me.cbtravel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbtravel.FormattingEnabled = True
        Me.cbtravel.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbtravel at 89 pairs with the Travel entry at 91.
        Me.cbtravel.Location = New System.Drawing.Point(165, 89)
        Me.cbtravel.Name = "cbtravel"
        Me.cbtravel.Size = New System.Drawing.Size(122, 23)
        Me.cbtravel.TabIndex = 11
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Segoe UI Light", 14.25!)
        ' The right Position header at 526 sits three pixels left of the combos it heads at 529.
        Me.Label62.Location = New System.Drawing.Point(526, 29)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(74, 25)
        Me.Label62.TabIndex = 9
        Me.Label62.Text = "Position"
        '
        'cbnews
        '
        Me.cbnews.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbnews.FormattingEnabled = True
        Me.cbnews.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbnews at 62 is the first left combo. Each later left combo adds 27 to this value.
        Me.cbnews.Location = New System.Drawing.Point(165, 62)
        Me.cbnews.Name = "cbnews"
        Me.cbnews.Size = New System.Drawing.Size(122, 23)
        Me.cbnews.TabIndex = 11
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Segoe UI Light", 14.25!)
        ' The left Position header at 161 sits four pixels left of the combos it heads at 165.
        Me.Label60.Location = New System.Drawing.Point(161, 29)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(74, 25)
        Me.Label60.TabIndex = 9
        Me.Label60.Text = "Position"
        '
        'DesktopContextMenu
        '
        Me.DesktopContextMenu.Controls.Add(Me.ScreenSnip)
        ' Children are added in this order, and the first one added ends up at the front of the
        ' z-order. No two children overlap, so the order matters mainly where TabIndex values tie,
        ' as among the many children with TabIndex 0 below.
        Me.DesktopContextMenu.Controls.Add(Me.godmode)
        Me.DesktopContextMenu.Controls.Add(Me.restartdesktop)
        Me.DesktopContextMenu.Controls.Add(Me.shutdowndesktop)
        Me.DesktopContextMenu.Controls.Add(Me.clearclipboard)
        Me.DesktopContextMenu.Controls.Add(Me.cbScreenSnip)
        Me.DesktopContextMenu.Controls.Add(Me.cbsnipping)
        Me.DesktopContextMenu.Controls.Add(Me.cbresmon)
        Me.DesktopContextMenu.Controls.Add(Me.cbremote)
        Me.DesktopContextMenu.Controls.Add(Me.cbregedit)
        Me.DesktopContextMenu.Controls.Add(Me.cbpowershell)
        Me.DesktopContextMenu.Controls.Add(Me.cbpaint)
        Me.DesktopContextMenu.Controls.Add(Me.cbgodmode)
        Me.DesktopContextMenu.Controls.Add(Me.cbrestart)
        Me.DesktopContextMenu.Controls.Add(Me.cbshutdown)
        Me.DesktopContextMenu.Controls.Add(Me.cbclearclip)
        Me.DesktopContextMenu.Controls.Add(Me.cbWindowsUpdate)
        Me.DesktopContextMenu.Controls.Add(Me.cbwmp)
        Me.DesktopContextMenu.Controls.Add(Me.cbonscreen)
        Me.DesktopContextMenu.Controls.Add(Me.cbnotepad)
        Me.DesktopContextMenu.Controls.Add(Me.cbnarrator)
        Me.DesktopContextMenu.Controls.Add(Me.cbsystemrestore)
        Me.DesktopContextMenu.Controls.Add(Me.cbmagnifier)
        Me.DesktopContextMenu.Controls.Add(Me.cbtaskmgr)
        Me.DesktopContextMenu.Controls.Add(Me.cbie)
        Me.DesktopContextMenu.Controls.Add(Me.cbcreatecontext)
        Me.DesktopContextMenu.Controls.Add(Me.cbControlPanel)
        Me.DesktopContextMenu.Controls.Add(Me.cbCharacterMap)
        Me.DesktopContextMenu.Controls.Add(Me.cbCmdAdmin)
        Me.DesktopContextMenu.Controls.Add(Me.cbcmd)
        Me.DesktopContextMenu.Controls.Add(Me.cbcalculator)
        Me.DesktopContextMenu.Controls.Add(Me.Label55)
        Me.DesktopContextMenu.Controls.Add(Me.Label54)
        Me.DesktopContextMenu.Controls.Add(Me.Label53)
        Me.DesktopContextMenu.Controls.Add(Me.Label52)
        Me.DesktopContextMenu.Controls.Add(Me.snipping)
        Me.DesktopContextMenu.Controls.Add(Me.resmon)
        Me.DesktopContextMenu.Controls.Add(Me.remotedesktop)
        Me.DesktopContextMenu.Controls.Add(Me.regedit)
        Me.DesktopContextMenu.Controls.Add(Me.windowsUpdate)
        Me.DesktopContextMenu.Controls.Add(Me.powershell)
        Me.DesktopContextMenu.Controls.Add(Me.wmp)
        Me.DesktopContextMenu.Controls.Add(Me.paint1)
        Me.DesktopContextMenu.Controls.Add(Me.onscreen)
        Me.DesktopContextMenu.Controls.Add(Me.notepad)
        Me.DesktopContextMenu.Controls.Add(Me.narrator)
        Me.DesktopContextMenu.Controls.Add(Me.systemrestore)
        Me.DesktopContextMenu.Controls.Add(Me.taskmgr)
        Me.DesktopContextMenu.Controls.Add(Me.magnifier)
        Me.DesktopContextMenu.Controls.Add(Me.controlPanel)
        Me.DesktopContextMenu.Controls.Add(Me.iecontext)
        Me.DesktopContextMenu.Controls.Add(Me.characterMap)
        Me.DesktopContextMenu.Controls.Add(Me.CMDAdmin)
        Me.DesktopContextMenu.Controls.Add(Me.createrestorecontext)
        Me.DesktopContextMenu.Controls.Add(Me.cmd1)
        Me.DesktopContextMenu.Controls.Add(Me.calculator)
        ' Location (4, 24) and Size 669 x 486 are repeated for DesktopContextMenu2 and
        ' OtherContextMenus, and Additional uses the same Location, so these pages occupy the same
        ' area inside their parent.
        Me.DesktopContextMenu.Location = New System.Drawing.Point(4, 24)
        Me.DesktopContextMenu.Name = "DesktopContextMenu"
        ' Padding only moves docked or layout-managed children. Every child here has an absolute
        ' Location, so the 3-pixel padding does not shift them. DesktopContextMenu2 sets no
        ' Padding at all.
        Me.DesktopContextMenu.Padding = New System.Windows.Forms.Padding(3)
        Me.DesktopContextMenu.Size = New System.Drawing.Size(669, 486)
        Me.DesktopContextMenu.TabIndex = 18
        ' Text is the caption shown for this page. Code that refers to the page by name uses
        ' "DesktopContextMenu", which is independent of this caption.
        Me.DesktopContextMenu.Text = "Desktop Context Menu"
        Me.DesktopContextMenu.UseVisualStyleBackColor = True
        '
        'ScreenSnip
        '
        Me.ScreenSnip.AutoSize = True
        ' Right-column rows step by 28 from y = 47: Paint 47, Powershell 75, Registry Editor 103,
        ' Remote Desktop 131, Resource Monitor 159, Restart 187, Shutdown 215, Snipping Tool 243,
        ' Screen Snip 271, System Restore 299, Task Manager 327, Windows Media Player 355, Windows
        ' Update 383. That is thirteen rows.
        Me.ScreenSnip.Location = New System.Drawing.Point(380, 271)
        Me.ScreenSnip.Name = "ScreenSnip"
        Me.ScreenSnip.Size = New System.Drawing.Size(87, 19)
        ' With TabIndex 9, Screen Snip is the last tab stop on this page. The order is: the
        ' TabIndex 0 entries first, then the combos at 6, then the four entries at 8, then this
        ' one.
        Me.ScreenSnip.TabIndex = 9
        Me.ScreenSnip.Text = "Screen Snip"
        Me.ScreenSnip.UseVisualStyleBackColor = True
        '
        'godmode
        '
        Me.godmode.AutoSize = True
        ' Left-column rows step by 28 from y = 48: God Mode 48, Calculator 76, Clear Clipboard
        ' 104, Command Prompt 132, CMD (Admin) 160, Character Map 188, Control Panel 216, Create
        ' Restore Point 244, Internet Explorer 272, Magnifier 300, Narrator 328, Notepad 356,
        ' On-Screen Keyboard 384. That is thirteen rows, matching the right column.
        Me.godmode.Location = New System.Drawing.Point(15, 48)
        Me.godmode.Name = "godmode"
        Me.godmode.Size = New System.Drawing.Size(137, 19)
        ' TabIndex 8 is shared by godmode, restartdesktop, shutdowndesktop and clearclipboard.
        ' These four are reached after every combo at 6, and among themselves they follow their
        ' Controls order.
        Me.godmode.TabIndex = 8
        Me.godmode.Text = "All Tasks (God Mode)"
        Me.godmode.UseVisualStyleBackColor = True
        '
        'restartdesktop
        '
        Me.restartdesktop.AutoSize = True
        ' Restart at 187 sits between Resource Monitor at 159 and Shutdown at 215, one 28-pixel
        ' step from each. Its combo cbrestart is at 183.
        Me.restartdesktop.Location = New System.Drawing.Point(380, 187)
        Me.restartdesktop.Name = "restartdesktop"
        Me.restartdesktop.Size = New System.Drawing.Size(62, 19)
        Me.restartdesktop.TabIndex = 8
        Me.restartdesktop.Text = "Restart"
        Me.restartdesktop.UseVisualStyleBackColor = True
        '
        'shutdowndesktop
        '
        Me.shutdowndesktop.AutoSize = True
        ' Shutdown at 215 pairs with cbshutdown at 211.
        Me.shutdowndesktop.Location = New System.Drawing.Point(380, 215)
        Me.shutdowndesktop.Name = "shutdowndesktop"
        Me.shutdowndesktop.Size = New System.Drawing.Size(80, 19)
        Me.shutdowndesktop.TabIndex = 8
        Me.shutdowndesktop.Text = "Shutdown"
        Me.shutdowndesktop.UseVisualStyleBackColor = True
        '
        'clearclipboard
        '
        Me.clearclipboard.AutoSize = True
        ' Clear Clipboard is the third left row, 48 + 2 x 28 = 104. Its combo cbclearclip is at
        ' 102.
        Me.clearclipboard.Location = New System.Drawing.Point(15, 104)
        Me.clearclipboard.Name = "clearclipboard"
        Me.clearclipboard.Size = New System.Drawing.Size(108, 19)
        Me.clearclipboard.TabIndex = 8
        Me.clearclipboard.Text = "Clear Clipboard"
        Me.clearclipboard.UseVisualStyleBackColor = True
        '
        'cbScreenSnip
        '
        Me.cbScreenSnip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbScreenSnip.FormattingEnabled = True
        Me.cbScreenSnip.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' Right-hand combos sit four pixels above their rows, for example cbScreenSnip at 267 for
        ' Screen Snip at 271. Left-hand combos sit two above, for example cbgodmode at 46 for
        ' godmode at 48. The left pairs share a centre line; the right pairs' centres are 278.5
        ' and 280.5.
        Me.cbScreenSnip.Location = New System.Drawing.Point(529, 267)
        Me.cbScreenSnip.Name = "cbScreenSnip"
        Me.cbScreenSnip.Size = New System.Drawing.Size(122, 23)
        ' Every position combo on this page uses TabIndex 6, so Tab visits them as one group,
        ' ordered by their Controls sequence.
        Me.cbScreenSnip.TabIndex = 6
        '
        'cbsnipping
        '
        Me.cbsnipping.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbsnipping.FormattingEnabled = True
        Me.cbsnipping.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbsnipping at 239 pairs with Snipping Tool at 243.
        Me.cbsnipping.Location = New System.Drawing.Point(529, 239)
        Me.cbsnipping.Name = "cbsnipping"
        Me.cbsnipping.Size = New System.Drawing.Size(122, 23)
        Me.cbsnipping.TabIndex = 6
        '
        'cbresmon
        '
        Me.cbresmon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbresmon.FormattingEnabled = True
        Me.cbresmon.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbresmon at 155 pairs with Resource Monitor at 159.
        Me.cbresmon.Location = New System.Drawing.Point(528, 155)
        Me.cbresmon.Name = "cbresmon"
        Me.cbresmon.Size = New System.Drawing.Size(122, 23)
        Me.cbresmon.TabIndex = 6
        '
        'cbremote
        '
        Me.cbremote.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbremote.FormattingEnabled = True
        Me.cbremote.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbremote at 127 pairs with Remote Desktop at 131.
        Me.cbremote.Location = New System.Drawing.Point(528, 127)
        Me.cbremote.Name = "cbremote"
        Me.cbremote.Size = New System.Drawing.Size(122, 23)
        Me.cbremote.TabIndex = 6
        '
        'cbregedit
        '
        Me.cbregedit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbregedit.FormattingEnabled = True
        Me.cbregedit.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbregedit at 99 pairs with Registry Editor at 103.
        Me.cbregedit.Location = New System.Drawing.Point(528, 99)
        Me.cbregedit.Name = "cbregedit"
        Me.cbregedit.Size = New System.Drawing.Size(122, 23)
        Me.cbregedit.TabIndex = 6
        '
        'cbpowershell
        '
        Me.cbpowershell.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbpowershell.FormattingEnabled = True
        Me.cbpowershell.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbpowershell at 71 pairs with Powershell at 75.
        Me.cbpowershell.Location = New System.Drawing.Point(528, 71)
        Me.cbpowershell.Name = "cbpowershell"
        Me.cbpowershell.Size = New System.Drawing.Size(122, 23)
        Me.cbpowershell.TabIndex = 6
        '
        'cbpaint
        '
        Me.cbpaint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbpaint.FormattingEnabled = True
        Me.cbpaint.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbpaint at 43 is the top right-hand combo, paired with Paint at 47.
        Me.cbpaint.Location = New System.Drawing.Point(528, 43)
        Me.cbpaint.Name = "cbpaint"
        Me.cbpaint.Size = New System.Drawing.Size(123, 23)
        Me.cbpaint.TabIndex = 6
        '
        'cbgodmode
        '
        Me.cbgodmode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbgodmode.FormattingEnabled = True
        Me.cbgodmode.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbgodmode at 46 is the top left-hand combo. Later left combos add 28 each: 74, 102, 130
        ' and so on, down to 382.
        Me.cbgodmode.Location = New System.Drawing.Point(163, 46)
        Me.cbgodmode.Name = "cbgodmode"
        Me.cbgodmode.Size = New System.Drawing.Size(122, 23)
        Me.cbgodmode.TabIndex = 6
        '
        'cbrestart
        '
        Me.cbrestart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbrestart.FormattingEnabled = True
        Me.cbrestart.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbrestart.Location = New System.Drawing.Point(529, 183)
        Me.cbrestart.Name = "cbrestart"
        Me.cbrestart.Size = New System.Drawing.Size(122, 23)
        Me.cbrestart.TabIndex = 6
        '
        'cbshutdown
        '
        Me.cbshutdown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbshutdown.FormattingEnabled = True
        Me.cbshutdown.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbshutdown at 211 pairs with Shutdown at 215.
        Me.cbshutdown.Location = New System.Drawing.Point(529, 211)
        Me.cbshutdown.Name = "cbshutdown"
        Me.cbshutdown.Size = New System.Drawing.Size(122, 23)
        Me.cbshutdown.TabIndex = 6
        '
        'cbclearclip
        '
        Me.cbclearclip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbclearclip.FormattingEnabled = True
        Me.cbclearclip.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbclearclip at 102 pairs with Clear Clipboard at 104.
        Me.cbclearclip.Location = New System.Drawing.Point(163, 102)
        Me.cbclearclip.Name = "cbclearclip"
        Me.cbclearclip.Size = New System.Drawing.Size(122, 23)
        Me.cbclearclip.TabIndex = 6
        '
        'cbWindowsUpdate
        '
        Me.cbWindowsUpdate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbWindowsUpdate.FormattingEnabled = True
        Me.cbWindowsUpdate.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbWindowsUpdate at 379 is the lowest right-hand combo. Its bottom edge is at 379 + 23 =
        ' 402, leaving 84 pixels to the page's height of 486.
        Me.cbWindowsUpdate.Location = New System.Drawing.Point(529, 379)
        Me.cbWindowsUpdate.Name = "cbWindowsUpdate"
        Me.cbWindowsUpdate.Size = New System.Drawing.Size(122, 23)
        Me.cbWindowsUpdate.TabIndex = 6
        '
        'cbwmp
        '
        Me.cbwmp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwmp.FormattingEnabled = True
        Me.cbwmp.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbwmp at 351 pairs with Windows Media Player at 355.
        Me.cbwmp.Location = New System.Drawing.Point(529, 351)
        Me.cbwmp.Name = "cbwmp"
        Me.cbwmp.Size = New System.Drawing.Size(122, 23)
        Me.cbwmp.TabIndex = 6
        '
        'cbonscreen
        '
        Me.cbonscreen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbonscreen.FormattingEnabled = True
        Me.cbonscreen.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbonscreen at 382 is the lowest left-hand combo and ends at 405, the lowest edge on this
        ' page.
        Me.cbonscreen.Location = New System.Drawing.Point(163, 382)
        Me.cbonscreen.Name = "cbonscreen"
        Me.cbonscreen.Size = New System.Drawing.Size(122, 23)
        Me.cbonscreen.TabIndex = 6
        '
        'cbnotepad
        '
        Me.cbnotepad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbnotepad.FormattingEnabled = True
        Me.cbnotepad.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbnotepad at 354 pairs with Notepad at 356.
        Me.cbnotepad.Location = New System.Drawing.Point(163, 354)
        Me.cbnotepad.Name = "cbnotepad"
        Me.cbnotepad.Size = New System.Drawing.Size(122, 23)
        Me.cbnotepad.TabIndex = 6
        '
        'cbnarrator
        '
        Me.cbnarrator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbnarrator.FormattingEnabled = True
        Me.cbnarrator.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbnarrator at 326 pairs with Narrator at 328.
        Me.cbnarrator.Location = New System.Drawing.Point(163, 326)
        Me.cbnarrator.Name = "cbnarrator"
        Me.cbnarrator.Size = New System.Drawing.Size(122, 23)
        Me.cbnarrator.TabIndex = 6
        '
        'cbsystemrestore
        '
        Me.cbsystemrestore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbsystemrestore.FormattingEnabled = True
        Me.cbsystemrestore.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbsystemrestore at 295 pairs with System Restore at 299.
        Me.cbsystemrestore.Location = New System.Drawing.Point(529, 295)
        Me.cbsystemrestore.Name = "cbsystemrestore"
        Me.cbsystemrestore.Size = New System.Drawing.Size(122, 23)
        Me.cbsystemrestore.TabIndex = 6
        '
        'cbmagnifier
        '
        Me.cbmagnifier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmagnifier.FormattingEnabled = True
        Me.cbmagnifier.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbmagnifier at 298 pairs with Magnifier at 300.
        Me.cbmagnifier.Location = New System.Drawing.Point(163, 298)
        Me.cbmagnifier.Name = "cbmagnifier"
        Me.cbmagnifier.Size = New System.Drawing.Size(122, 23)
        Me.cbmagnifier.TabIndex = 6
        '
        'cbtaskmgr
        '
        Me.cbtaskmgr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbtaskmgr.FormattingEnabled = True
        Me.cbtaskmgr.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbtaskmgr at 323 pairs with Task Manager at 327.
        Me.cbtaskmgr.Location = New System.Drawing.Point(529, 323)
        Me.cbtaskmgr.Name = "cbtaskmgr"
        Me.cbtaskmgr.Size = New System.Drawing.Size(122, 23)
        Me.cbtaskmgr.TabIndex = 6
        '
        'cbie
        '
        Me.cbie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbie.FormattingEnabled = True
        Me.cbie.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbie at 270 pairs with the Internet Explorer entry, iecontext, at 272. The link between
        ' them is position only.
        Me.cbie.Location = New System.Drawing.Point(163, 270)
        Me.cbie.Name = "cbie"
        Me.cbie.Size = New System.Drawing.Size(122, 23)
        Me.cbie.TabIndex = 6
        '
        'cbcreatecontext
        '
        Me.cbcreatecontext.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbcreatecontext.FormattingEnabled = True
        Me.cbcreatecontext.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbcreatecontext at 242 pairs with createrestorecontext at 244. The names differ, but the
        ' rows match.
        Me.cbcreatecontext.Location = New System.Drawing.Point(163, 242)
        Me.cbcreatecontext.Name = "cbcreatecontext"
        Me.cbcreatecontext.Size = New System.Drawing.Size(122, 23)
        Me.cbcreatecontext.TabIndex = 6
        '
        'cbControlPanel
        '
        Me.cbControlPanel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbControlPanel.FormattingEnabled = True
        Me.cbControlPanel.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbControlPanel at 214 pairs with controlPanel at 216.
        Me.cbControlPanel.Location = New System.Drawing.Point(163, 214)
        Me.cbControlPanel.Name = "cbControlPanel"
        Me.cbControlPanel.Size = New System.Drawing.Size(122, 23)
        Me.cbControlPanel.TabIndex = 6
        '
        'cbCharacterMap
        '
        Me.cbCharacterMap.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCharacterMap.FormattingEnabled = True
        Me.cbCharacterMap.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbCharacterMap at 186 pairs with characterMap at 188.
        Me.cbCharacterMap.Location = New System.Drawing.Point(163, 186)
        Me.cbCharacterMap.Name = "cbCharacterMap"
        Me.cbCharacterMap.Size = New System.Drawing.Size(122, 23)
        Me.cbCharacterMap.TabIndex = 6
        '
        'cbCmdAdmin
        '
        Me.cbCmdAdmin.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbCmdAdmin.FormattingEnabled = True
        Me.cbCmdAdmin.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbCmdAdmin at 158 pairs with the CMDAdmin entry at 160.
        Me.cbCmdAdmin.Location = New System.Drawing.Point(163, 158)
        Me.cbCmdAdmin.Name = "cbCmdAdmin"
        Me.cbCmdAdmin.Size = New System.Drawing.Size(122, 23)
        Me.cbCmdAdmin.TabIndex = 6
        '
        'cbcmd
        '
        Me.cbcmd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbcmd.FormattingEnabled = True
        Me.cbcmd.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbcmd at 130 pairs with cmd1 at 132, the Command Prompt entry.
        Me.cbcmd.Location = New System.Drawing.Point(163, 130)
        Me.cbcmd.Name = "cbcmd"
        Me.cbcmd.Size = New System.Drawing.Size(122, 23)
        Me.cbcmd.TabIndex = 6
        '
        'cbcalculator
        '
        Me.cbcalculator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbcalculator.FormattingEnabled = True
        Me.cbcalculator.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' cbcalculator at 74 pairs with calculator at 76, the second left row.
        Me.cbcalculator.Location = New System.Drawing.Point(163, 74)
        Me.cbcalculator.Name = "cbcalculator"
        Me.cbcalculator.Size = New System.Drawing.Size(122, 23)
        Me.cbcalculator.TabIndex = 6
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Segoe UI Light", 14.25!)
        ' Headers on this page sit at y = 8. At 25 pixels tall they end at 33, leaving 14 pixels
        ' before the first row at 47.
        Me.Label55.Location = New System.Drawing.Point(552, 8)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(74, 25)
        ' The four header texts contain no ampersand, so no mnemonic is attached to them.
        Me.Label55.TabIndex = 5
        Me.Label55.Text = "Position"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Segoe UI Light", 14.25!)
        ' The right Item header at 375 sits five pixels left of the entries at 380.
        Me.Label54.Location = New System.Drawing.Point(375, 8)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(48, 25)
        Me.Label54.TabIndex = 5
        Me.Label54.Text = "Item"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Segoe UI Light", 14.25!)
        ' The left Position header at 182 sits 19 pixels right of the combos at 163. The right
        ' Position header at 552 sits 24 pixels right of its combos.
        Me.Label53.Location = New System.Drawing.Point(182, 8)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(74, 25)
        Me.Label53.TabIndex = 5
        Me.Label53.Text = "Position"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Segoe UI Light", 14.25!)
        ' The left Item header at 15 shares its x with the left entries below it.
        Me.Label52.Location = New System.Drawing.Point(15, 8)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(48, 25)
        Me.Label52.TabIndex = 5
        Me.Label52.Text = "Item"
        '
        'snipping
        '
        Me.snipping.AutoSize = True
        ' TabIndex 0 is shared by most entries on this page, so Tab walks them in Controls order,
        ' which follows the sequence of Add calls above rather than screen position.
        Me.snipping.Location = New System.Drawing.Point(380, 243)
        Me.snipping.Name = "snipping"
        Me.snipping.Size = New System.Drawing.Size(98, 19)
        Me.snipping.TabIndex = 0
        Me.snipping.Text = "Snipping Tool"
        Me.snipping.UseVisualStyleBackColor = True
        '
        'resmon
        '
        Me.resmon.AutoSize = True
        Me.resmon.Location = New System.Drawing.Point(380, 159)
        Me.resmon.Name = "resmon"
        Me.resmon.Size = New System.Drawing.Size(120, 19)
        Me.resmon.TabIndex = 0
        Me.resmon.Text = "Resource Monitor"
        Me.resmon.UseVisualStyleBackColor = True
        '
        'remotedesktop
        '
        Me.remotedesktop.AutoSize = True
        Me.remotedesktop.Location = New System.Drawing.Point(380, 131)
        Me.remotedesktop.Name = "remotedesktop"
        Me.remotedesktop.Size = New System.Drawing.Size(113, 19)
        Me.remotedesktop.TabIndex = 0
        Me.remotedesktop.Text = "Remote Desktop"
        Me.remotedesktop.UseVisualStyleBackColor = True
        '
        'regedit
        '
        Me.regedit.AutoSize = True
        Me.regedit.Location = New System.Drawing.Point(380, 103)
        Me.regedit.Name = "regedit"
        Me.regedit.Size = New System.Drawing.Size(102, 19)
        Me.regedit.TabIndex = 0
        Me.regedit.Text = "Registry Editor"
        Me.regedit.UseVisualStyleBackColor = True
        '
        'windowsUpdate
        '
        Me.windowsUpdate.AutoSize = True
        ' Windows Update at 383 is the bottom right row, 47 + 12 x 28.
        Me.windowsUpdate.Location = New System.Drawing.Point(380, 383)
        Me.windowsUpdate.Name = "windowsUpdate"
        Me.windowsUpdate.Size = New System.Drawing.Size(116, 19)
        Me.windowsUpdate.TabIndex = 0
        Me.windowsUpdate.Text = "Windows Update"
        Me.windowsUpdate.UseVisualStyleBackColor = True
        '
        'powershell
        '
        Me.powershell.AutoSize = True
        Me.powershell.Location = New System.Drawing.Point(380, 75)
        Me.powershell.Name = "powershell"
        Me.powershell.Size = New System.Drawing.Size(83, 19)
        Me.powershell.TabIndex = 0
        Me.powershell.Text = "Powershell"
        Me.powershell.UseVisualStyleBackColor = True
        '
        'wmp
        '
        Me.wmp.AutoSize = True
        ' At 146 pixels, Windows Media Player is the widest right-hand caption. It ends at 380 +
        ' 146 = 526, three pixels before the combos at 529.
        Me.wmp.Location = New System.Drawing.Point(380, 355)
        Me.wmp.Name = "wmp"
        Me.wmp.Size = New System.Drawing.Size(146, 19)
        Me.wmp.TabIndex = 0
        Me.wmp.Text = "Windows Media Player"
        Me.wmp.UseVisualStyleBackColor = True
        '
        'paint1
        '
        Me.paint1.AutoSize = True
        ' The caption reads Paint while the Name is "paint1". Code that finds the entry by name
        ' must use "paint1".
        Me.paint1.Location = New System.Drawing.Point(380, 47)
        Me.paint1.Name = "paint1"
        Me.paint1.Size = New System.Drawing.Size(53, 19)
        Me.paint1.TabIndex = 0
        Me.paint1.Text = "Paint"
        Me.paint1.UseVisualStyleBackColor = True
        '
        'onscreen
        '
        Me.onscreen.AutoSize = True
        ' On-Screen Keyboard, at 135 wide, ends at 15 + 135 = 150, which leaves 13 pixels before
        ' cbonscreen at 163.
        Me.onscreen.Location = New System.Drawing.Point(15, 384)
        Me.onscreen.Name = "onscreen"
        Me.onscreen.Size = New System.Drawing.Size(135, 19)
        Me.onscreen.TabIndex = 0
        Me.onscreen.Text = "On-Screen Keyboard"
        Me.onscreen.UseVisualStyleBackColor = True
        '
        'notepad
        '
        Me.notepad.AutoSize = True
        Me.notepad.Location = New System.Drawing.Point(15, 356)
        Me.notepad.Name = "notepad"
        Me.notepad.Size = New System.Drawing.Size(72, 19)
        Me.notepad.TabIndex = 0
        Me.notepad.Text = "Notepad"
        Me.notepad.UseVisualStyleBackColor = True
        '
        'narrator
        '
        Me.narrator.AutoSize = True
        Me.narrator.Location = New System.Drawing.Point(15, 328)
        Me.narrator.Name = "narrator"
        Me.narrator.Size = New System.Drawing.Size(70, 19)
        Me.narrator.TabIndex = 0
        Me.narrator.Text = "Narrator"
        Me.narrator.UseVisualStyleBackColor = True
        '
        'systemrestore
        '
        Me.systemrestore.AutoSize = True
        ' System Restore at 299 is the tenth right row.
        Me.systemrestore.Location = New System.Drawing.Point(380, 299)
        Me.systemrestore.Name = "systemrestore"
        Me.systemrestore.Size = New System.Drawing.Size(106, 19)
        Me.systemrestore.TabIndex = 0
        Me.systemrestore.Text = "System Restore"
        Me.systemrestore.UseVisualStyleBackColor = True
        '
        'taskmgr
        '
        Me.taskmgr.AutoSize = True
        Me.taskmgr.Location = New System.Drawing.Point(380, 327)
        Me.taskmgr.Name = "taskmgr"
        Me.taskmgr.Size = New System.Drawing.Size(98, 19)
        Me.taskmgr.TabIndex = 0
        Me.taskmgr.Text = "Task Manager"
        Me.taskmgr.UseVisualStyleBackColor = True
        '
        'magnifier
        '
        Me.magnifier.AutoSize = True
        Me.magnifier.Location = New System.Drawing.Point(15, 300)
        Me.magnifier.Name = "magnifier"
        Me.magnifier.Size = New System.Drawing.Size(77, 19)
        Me.magnifier.TabIndex = 0
        Me.magnifier.Text = "Magnifier"
        Me.magnifier.UseVisualStyleBackColor = True
        '
        'controlPanel
        '
        Me.controlPanel.AutoSize = True
        Me.controlPanel.Location = New System.Drawing.Point(15, 216)
        Me.controlPanel.Name = "controlPanel"
        Me.controlPanel.Size = New System.Drawing.Size(98, 19)
        Me.controlPanel.TabIndex = 0
        Me.controlPanel.Text = "Control Panel"
        Me.controlPanel.UseVisualStyleBackColor = True
        '
        'iecontext
        '
        Me.iecontext.AutoSize = True
        ' Internet Explorer at 272 is the ninth left row, 48 + 8 x 28.
        Me.iecontext.Location = New System.Drawing.Point(15, 272)
        Me.iecontext.Name = "iecontext"
        Me.iecontext.Size = New System.Drawing.Size(113, 19)
        Me.iecontext.TabIndex = 0
        Me.iecontext.Text = "Internet Explorer"
        Me.iecontext.UseVisualStyleBackColor = True
        '
        'characterMap
        '
        Me.characterMap.AutoSize = True
        Me.characterMap.Location = New System.Drawing.Point(15, 188)
        Me.characterMap.Name = "characterMap"
        Me.characterMap.Size = New System.Drawing.Size(104, 19)
        Me.characterMap.TabIndex = 0
        Me.characterMap.Text = "Character Map"
        Me.characterMap.UseVisualStyleBackColor = True
        '
        'CMDAdmin
        '
        Me.CMDAdmin.AutoSize = True
        ' The caption CMD (Admin) contains no ampersand, so it is displayed exactly as written.
        Me.CMDAdmin.Location = New System.Drawing.Point(15, 160)
        Me.CMDAdmin.Name = "CMDAdmin"
        Me.CMDAdmin.Size = New System.Drawing.Size(100, 19)
        Me.CMDAdmin.TabIndex = 0
        Me.CMDAdmin.Text = "CMD (Admin)"
        Me.CMDAdmin.UseVisualStyleBackColor = True
        '
        'createrestorecontext
        '
        Me.createrestorecontext.AutoSize = True
        ' At 133 wide, Create Restore Point ends at 148, 15 pixels before its combo at 163.
        Me.createrestorecontext.Location = New System.Drawing.Point(15, 244)
        Me.createrestorecontext.Name = "createrestorecontext"
        Me.createrestorecontext.Size = New System.Drawing.Size(133, 19)
        Me.createrestorecontext.TabIndex = 0
        Me.createrestorecontext.Text = "Create Restore Point"
        Me.createrestorecontext.UseVisualStyleBackColor = True
        '
        'cmd1
        '
        Me.cmd1.AutoSize = True
        ' Command Prompt at 132 is the fourth left row.
        Me.cmd1.Location = New System.Drawing.Point(15, 132)
        Me.cmd1.Name = "cmd1"
        Me.cmd1.Size = New System.Drawing.Size(126, 19)
        Me.cmd1.TabIndex = 0
        Me.cmd1.Text = "Command Prompt"
        Me.cmd1.UseVisualStyleBackColor = True
        '
        'calculator
        '
        Me.calculator.AutoSize = True
        ' Calculator at 76 is the second left row, one 28-pixel step below God Mode.
        Me.calculator.Location = New System.Drawing.Point(15, 76)
        Me.calculator.Name = "calculator"
        Me.calculator.Size = New System.Drawing.Size(80, 19)
        Me.calculator.TabIndex = 0
        Me.calculator.Text = "Calculator"
        Me.calculator.UseVisualStyleBackColor = True
        '
        'DesktopContextMenu2
        '
        Me.DesktopContextMenu2.Controls.Add(Me.GroupBox17)
        ' The four group boxes are stacked vertically: GroupBox21 spans 15 to 103, GroupBox20 114
        ' to 198, GroupBox27 205 to 300, and GroupBox17 306 to 434. The add order differs from
        ' screen order, which only matters for ties in tab order.
        Me.DesktopContextMenu2.Controls.Add(Me.GroupBox27)
        Me.DesktopContextMenu2.Controls.Add(Me.GroupBox20)
        Me.DesktopContextMenu2.Controls.Add(Me.GroupBox21)
        Me.DesktopContextMenu2.Location = New System.Drawing.Point(4, 24)
        Me.DesktopContextMenu2.Name = "DesktopContextMenu2"
        Me.DesktopContextMenu2.Size = New System.Drawing.Size(669, 486)
        ' DesktopContextMenu2 uses the same page area as DesktopContextMenu but sets no Padding.
        ' None of its children are docked, so this makes no visible difference.
        Me.DesktopContextMenu2.TabIndex = 23
        Me.DesktopContextMenu2.Text = "Desktop Context Menu 2"
        Me.DesktopContextMenu2.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.SApps)
        Me.GroupBox17.Controls.Add(Me.SSearch)
        Me.GroupBox17.Controls.Add(Me.SCortana)
        Me.GroupBox17.Controls.Add(Me.SGaming)
        Me.GroupBox17.Controls.Add(Me.SPhone)
        Me.GroupBox17.Controls.Add(Me.SNetworkInternet)
        Me.GroupBox17.Controls.Add(Me.SDevices)
        Me.GroupBox17.Controls.Add(Me.STimeLang)
        Me.GroupBox17.Controls.Add(Me.SAccounts)
        Me.GroupBox17.Controls.Add(Me.SUpdateSecurity)
        Me.GroupBox17.Controls.Add(Me.SPrivacy)
        Me.GroupBox17.Controls.Add(Me.SEaseOfAccess)
        Me.GroupBox17.Controls.Add(Me.SPersonalization)
        Me.GroupBox17.Controls.Add(Me.SSystem)
        ' GroupBox17 is the lowest box. Its bottom edge at 306 + 128 = 434 leaves 52 pixels to the
        ' page height of 486.
        Me.GroupBox17.Location = New System.Drawing.Point(16, 306)
        Me.GroupBox17.Name = "GroupBox17"
        ' The widest entry in the right column, Personalization, starts at 506 and is 106 wide, so
        ' it ends at 612, inside the 635-pixel box width.
        Me.GroupBox17.Size = New System.Drawing.Size(635, 128)
        Me.GroupBox17.TabIndex = 20
        ' TabStop False keeps the group box itself out of the tab sequence, so focus moves
        ' directly to its entries.
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Settings"
        '
        'SApps
        '
        Me.SApps.AutoSize = True
        ' Settings entries sit in columns at x = 13, 178, 336 and 506, in rows 25 pixels apart at
        ' y = 22, 47, 72 and 97. Only the first two columns use the fourth row, for Search and
        ' Apps, which makes fourteen entries.
        Me.SApps.Location = New System.Drawing.Point(178, 97)
        Me.SApps.Name = "SApps"
        Me.SApps.Size = New System.Drawing.Size(53, 19)
        ' Nine Settings entries share TabIndex 0. After them, Tab goes to Phone 1, Gaming 2,
        ' Cortana 3, Search 4 and Apps 5.
        Me.SApps.TabIndex = 5
        Me.SApps.Text = "Apps"
        Me.SApps.UseVisualStyleBackColor = True
        '
        'SSearch
        '
        Me.SSearch.AutoSize = True
        Me.SSearch.Location = New System.Drawing.Point(13, 97)
        Me.SSearch.Name = "SSearch"
        Me.SSearch.Size = New System.Drawing.Size(61, 19)
        Me.SSearch.TabIndex = 4
        Me.SSearch.Text = "Search"
        Me.SSearch.UseVisualStyleBackColor = True
        '
        'SCortana
        '
        Me.SCortana.AutoSize = True
        ' Cortana at (506, 72) is the third row of the rightmost column.
        Me.SCortana.Location = New System.Drawing.Point(506, 72)
        Me.SCortana.Name = "SCortana"
        Me.SCortana.Size = New System.Drawing.Size(68, 19)
        Me.SCortana.TabIndex = 3
        Me.SCortana.Text = "Cortana"
        Me.SCortana.UseVisualStyleBackColor = True
        '
        'SGaming
        '
        Me.SGaming.AutoSize = True
        ' Gaming at (336, 72) is the third row of the third column.
        Me.SGaming.Location = New System.Drawing.Point(336, 72)
        Me.SGaming.Name = "SGaming"
        Me.SGaming.Size = New System.Drawing.Size(68, 19)
        Me.SGaming.TabIndex = 2
        Me.SGaming.Text = "Gaming"
        Me.SGaming.UseVisualStyleBackColor = True
        '
        'SPhone
        '
        Me.SPhone.AutoSize = True
        Me.SPhone.Location = New System.Drawing.Point(178, 72)
        Me.SPhone.Name = "SPhone"
        Me.SPhone.Size = New System.Drawing.Size(60, 19)
        Me.SPhone.TabIndex = 1
        Me.SPhone.Text = "Phone"
        Me.SPhone.UseVisualStyleBackColor = True
        '
        'SNetworkInternet
        '
        Me.SNetworkInternet.AutoSize = True
        ' The doubled ampersand displays as Network & Internet with no mnemonic underline.
        Me.SNetworkInternet.Location = New System.Drawing.Point(336, 22)
        Me.SNetworkInternet.Name = "SNetworkInternet"
        Me.SNetworkInternet.Size = New System.Drawing.Size(128, 19)
        Me.SNetworkInternet.TabIndex = 0
        Me.SNetworkInternet.Text = "Network && Internet"
        Me.SNetworkInternet.UseVisualStyleBackColor = True
        '
        'SDevices
        '
        Me.SDevices.AutoSize = True
        Me.SDevices.Location = New System.Drawing.Point(178, 22)
        Me.SDevices.Name = "SDevices"
        Me.SDevices.Size = New System.Drawing.Size(66, 19)
        Me.SDevices.TabIndex = 0
        Me.SDevices.Text = "Devices"
        Me.SDevices.UseVisualStyleBackColor = True
        '
        'STimeLang
        '
        Me.STimeLang.AutoSize = True
        ' The doubled ampersand displays as Time & Language.
        Me.STimeLang.Location = New System.Drawing.Point(178, 47)
        Me.STimeLang.Name = "STimeLang"
        Me.STimeLang.Size = New System.Drawing.Size(120, 19)
        Me.STimeLang.TabIndex = 0
        Me.STimeLang.Text = "Time && Language"
        Me.STimeLang.UseVisualStyleBackColor = True
        '
        'SAccounts
        '
        Me.SAccounts.AutoSize = True
        Me.SAccounts.Location = New System.Drawing.Point(13, 47)
        Me.SAccounts.Name = "SAccounts"
        Me.SAccounts.Size = New System.Drawing.Size(76, 19)
        Me.SAccounts.TabIndex = 0
        Me.SAccounts.Text = "Accounts"
        Me.SAccounts.UseVisualStyleBackColor = True
        '
        'SUpdateSecurity
        '
        Me.SUpdateSecurity.AutoSize = True
        ' The doubled ampersand displays as Update & Security.
        Me.SUpdateSecurity.Location = New System.Drawing.Point(13, 72)
        Me.SUpdateSecurity.Name = "SUpdateSecurity"
        Me.SUpdateSecurity.Size = New System.Drawing.Size(122, 19)
        Me.SUpdateSecurity.TabIndex = 0
        Me.SUpdateSecurity.Text = "Update && Security"
        Me.SUpdateSecurity.UseVisualStyleBackColor = True
        '
        'SPrivacy
        '
        Me.SPrivacy.AutoSize = True
        Me.SPrivacy.Location = New System.Drawing.Point(506, 47)
        Me.SPrivacy.Name = "SPrivacy"
        Me.SPrivacy.Size = New System.Drawing.Size(64, 19)
        Me.SPrivacy.TabIndex = 0
        Me.SPrivacy.Text = "Privacy"
        Me.SPrivacy.UseVisualStyleBackColor = True
        '
        'SEaseOfAccess
        '
        Me.SEaseOfAccess.AutoSize = True
        Me.SEaseOfAccess.Location = New System.Drawing.Point(336, 47)
        Me.SEaseOfAccess.Name = "SEaseOfAccess"
        Me.SEaseOfAccess.Size = New System.Drawing.Size(104, 19)
        Me.SEaseOfAccess.TabIndex = 0
        Me.SEaseOfAccess.Text = "Ease Of Access"
        Me.SEaseOfAccess.UseVisualStyleBackColor = True
        '
        'SPersonalization
        '
        Me.SPersonalization.AutoSize = True
        Me.SPersonalization.Location = New System.Drawing.Point(506, 22)
        Me.SPersonalization.Name = "SPersonalization"
        Me.SPersonalization.Size = New System.Drawing.Size(106, 19)
        Me.SPersonalization.TabIndex = 0
        Me.SPersonalization.Text = "Personalization"
        Me.SPersonalization.UseVisualStyleBackColor = True
        '
        'SSystem
        '
        Me.SSystem.AutoSize = True
        ' Coordinates inside a group box are relative to the box. With GroupBox17 at (16, 306),
        ' this top-left entry at (13, 22) lands at (29, 328) on the page.
        Me.SSystem.Location = New System.Drawing.Point(13, 22)
        Me.SSystem.Name = "SSystem"
        Me.SSystem.Size = New System.Drawing.Size(64, 19)
        Me.SSystem.TabIndex = 0
        Me.SSystem.Text = "System"
        Me.SSystem.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.RemoveCommandLink)
        ' GroupBox27 holds two buttons, two captions and two combos. Its Controls order decides
        ' tab order among the children that share TabIndex values.
        Me.GroupBox27.Controls.Add(Me.AddCommandLink)
        Me.GroupBox27.Controls.Add(Me.Label68)
        Me.GroupBox27.Controls.Add(Me.Label67)
        Me.GroupBox27.Controls.Add(Me.positioncombo)
        Me.GroupBox27.Controls.Add(Me.drivescombo)
        ' GroupBox27 starts at 205, seven pixels below GroupBox20's bottom at 198, and is 95 tall.
        Me.GroupBox27.Location = New System.Drawing.Point(16, 205)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(635, 95)
        Me.GroupBox27.TabIndex = 19
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "Drives"
        '
        'RemoveCommandLink
        '
        Me.RemoveCommandLink.FlatStyle = System.Windows.Forms.FlatStyle.System
        ' The image member is cleared to Nothing, so the control is created with no picture.
        Me.RemoveCommandLink.image = Nothing
        ' Add ends at 375 + 113 = 488, 18 pixels before Remove at 506. Remove ends at 506 + 112 =
        ' 618, inside the 635-pixel box.
        Me.RemoveCommandLink.Location = New System.Drawing.Point(506, 29)
        Me.RemoveCommandLink.Name = "RemoveCommandLink"
        ' At 43 pixels tall, the buttons span y 29 to 72 inside the box, roughly covering both
        ' combo rows at 24 and 60.
        Me.RemoveCommandLink.Size = New System.Drawing.Size(112, 43)
        ' Both buttons use TabIndex 2, so their relative tab order comes from their position in
        ' the Controls collection.
        Me.RemoveCommandLink.TabIndex = 2
        Me.RemoveCommandLink.Text = "Remove"
        Me.RemoveCommandLink.UseVisualStyleBackColor = True
        '
        'AddCommandLink
        '
        Me.AddCommandLink.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.AddCommandLink.image = Nothing
        Me.AddCommandLink.Location = New System.Drawing.Point(375, 29)
        Me.AddCommandLink.Name = "AddCommandLink"
        Me.AddCommandLink.Size = New System.Drawing.Size(113, 43)
        Me.AddCommandLink.TabIndex = 2
        Me.AddCommandLink.Text = "Add"
        Me.AddCommandLink.UseVisualStyleBackColor = True
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        ' The Position: caption is 15 tall at y = 63, centred at 70.5. positioncombo at 60 is
        ' centred at 71.5, one pixel lower.
        Me.Label68.Location = New System.Drawing.Point(10, 63)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(53, 15)
        Me.Label68.TabIndex = 1
        Me.Label68.Text = "Position:"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        ' The drive caption is 122 wide and ends at 10 + 122 = 132, 40 pixels before the combos at
        ' x = 172.
        Me.Label67.Location = New System.Drawing.Point(10, 27)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(122, 15)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "Please choose a drive:"
        '
        'positioncombo
        '
        Me.positioncombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.positioncombo.FormattingEnabled = True
        ' The same three items in the same order as the other position combos: Top is 0, Middle 1,
        ' Bottom 2.
        Me.positioncombo.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.positioncombo.Location = New System.Drawing.Point(172, 60)
        Me.positioncombo.Name = "positioncombo"
        Me.positioncombo.Size = New System.Drawing.Size(158, 23)
        Me.positioncombo.TabIndex = 0
        '
        'drivescombo
        '
        Me.drivescombo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.drivescombo.FormattingEnabled = True
        ' No items are added to drivescombo here, so the list starts empty and SelectedIndex is -1
        ' until items are added.
        Me.drivescombo.Location = New System.Drawing.Point(172, 24)
        Me.drivescombo.Name = "drivescombo"
        Me.drivescombo.Size = New System.Drawing.Size(158, 23)
        Me.drivescombo.TabIndex = 0
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.addmoveto)
        ' The four entries form a 2 x 2 grid, with x at 9 and 367 and y at 23 and 50.
        Me.GroupBox20.Controls.Add(Me.addcopyto)
        Me.GroupBox20.Controls.Add(Me.addopencommand)
        Me.GroupBox20.Controls.Add(Me.addtakeownership)
        ' GroupBox20 at 114, with height 84, ends at 198. It is 637 wide, two pixels wider than
        ' GroupBox17 and GroupBox27.
        Me.GroupBox20.Location = New System.Drawing.Point(16, 114)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(637, 84)
        Me.GroupBox20.TabIndex = 18
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Context Menu Tweaks"
        '
        'addmoveto
        '
        Me.addmoveto.AutoSize = True
        Me.addmoveto.Location = New System.Drawing.Point(367, 50)
        ' Margin only influences layout panels and designer snaplines. Each entry here has an
        ' absolute Location, so the 2-pixel margin does not move it.
        Me.addmoveto.Margin = New System.Windows.Forms.Padding(2)
        Me.addmoveto.Name = "addmoveto"
        Me.addmoveto.Size = New System.Drawing.Size(239, 19)
        Me.addmoveto.TabIndex = 0
        ' Doubled quotes inside a VB string produce one literal quote, so the caption reads Add
        ' "Move To..." Option To Every Object.
        Me.addmoveto.Text = "Add ""Move To..."" Option To Every Object"
        ' SetToolTip attaches text to this entry through the shared ToolTip12 component. One
        ' ToolTip instance serves all four entries in the group, each given the same sentence.
        Me.ToolTip12.SetToolTip(Me.addmoveto, "This tweak does the same as its name.")
        Me.addmoveto.UseVisualStyleBackColor = True
        '
        'addcopyto
        '
        Me.addcopyto.AutoSize = True
        Me.addcopyto.Location = New System.Drawing.Point(9, 50)
        Me.addcopyto.Margin = New System.Windows.Forms.Padding(2)
        Me.addcopyto.Name = "addcopyto"
        Me.addcopyto.Size = New System.Drawing.Size(237, 19)
        Me.addcopyto.TabIndex = 0
        Me.addcopyto.Text = "Add ""Copy To..."" Option To Every Object"
        Me.ToolTip12.SetToolTip(Me.addcopyto, "This tweak does the same as its name.")
        Me.addcopyto.UseVisualStyleBackColor = True
        '
        'addopencommand
        '
        Me.addopencommand.AutoSize = True
        Me.addopencommand.Location = New System.Drawing.Point(367, 23)
        Me.addopencommand.Margin = New System.Windows.Forms.Padding(2)
        Me.addopencommand.Name = "addopencommand"
        ' At 268 wide, this entry ends at 367 + 268 = 635, two pixels inside the 637-pixel box.
        Me.addopencommand.Size = New System.Drawing.Size(268, 19)
        Me.addopencommand.TabIndex = 0
        Me.addopencommand.Text = "Add ""Open Command Window Here"" Option "
        Me.ToolTip12.SetToolTip(Me.addopencommand, "This tweak does the same as its name.")
        Me.addopencommand.UseVisualStyleBackColor = True
        '
        'addtakeownership
        '
        Me.addtakeownership.AutoSize = True
        Me.addtakeownership.Location = New System.Drawing.Point(9, 23)
        Me.addtakeownership.Margin = New System.Windows.Forms.Padding(2)
        Me.addtakeownership.Name = "addtakeownership"
        ' Take Ownership, 291 wide, ends at 9 + 291 = 300, 67 pixels before the second column at
        ' 367.
        Me.addtakeownership.Size = New System.Drawing.Size(291, 19)
        Me.addtakeownership.TabIndex = 0
        Me.addtakeownership.Text = "Add ""Take Ownership"" Option To Files And Folders"
        Me.ToolTip12.SetToolTip(Me.addtakeownership, "This tweak does the same as its name.")
        Me.addtakeownership.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.wdfullscan)
        ' The Defender entries share one row at y = 22, ordered by x as Open 13, Quick Scan 127,
        ' Full Scan 271, Update 403 and Settings 526. A single position combo sits below them for
        ' the whole group.
        Me.GroupBox21.Controls.Add(Me.wdquickscan)
        Me.GroupBox21.Controls.Add(Me.wdsettings)
        Me.GroupBox21.Controls.Add(Me.wdupdate)
        Me.GroupBox21.Controls.Add(Me.wdopen)
        ' Unlike the first page, where each entry has its own position combo, this group has only
        ' cbdefender.
        Me.GroupBox21.Controls.Add(Me.cbdefender)
        Me.GroupBox21.Controls.Add(Me.Label57)
        Me.GroupBox21.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox21.Name = "GroupBox21"
        ' GroupBox21 is the top box: it starts at 15 and is 88 tall, ending at 103.
        Me.GroupBox21.Size = New System.Drawing.Size(637, 88)
        Me.GroupBox21.TabIndex = 8
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Windows Defender"
        '
        'wdfullscan
        '
        Me.wdfullscan.AutoSize = True
        Me.wdfullscan.Location = New System.Drawing.Point(271, 22)
        Me.wdfullscan.Name = "wdfullscan"
        Me.wdfullscan.Size = New System.Drawing.Size(73, 19)
        Me.wdfullscan.TabIndex = 0
        Me.wdfullscan.Text = "Full Scan"
        Me.wdfullscan.UseVisualStyleBackColor = True
        '
        'wdquickscan
        '
        Me.wdquickscan.AutoSize = True
        Me.wdquickscan.Location = New System.Drawing.Point(127, 22)
        Me.wdquickscan.Name = "wdquickscan"
        Me.wdquickscan.Size = New System.Drawing.Size(85, 19)
        Me.wdquickscan.TabIndex = 0
        Me.wdquickscan.Text = "Quick Scan"
        Me.wdquickscan.UseVisualStyleBackColor = True
        '
        'wdsettings
        '
        Me.wdsettings.AutoSize = True
        ' Settings at 526, 68 wide, ends at 594 inside the 637-pixel box.
        Me.wdsettings.Location = New System.Drawing.Point(526, 22)
        Me.wdsettings.Name = "wdsettings"
        Me.wdsettings.Size = New System.Drawing.Size(68, 19)
        Me.wdsettings.TabIndex = 0
        Me.wdsettings.Text = "Settings"
        Me.wdsettings.UseVisualStyleBackColor = True
        '
        'wdupdate
        '
        Me.wdupdate.AutoSize = True
        Me.wdupdate.Location = New System.Drawing.Point(403, 22)
        Me.wdupdate.Name = "wdupdate"
        Me.wdupdate.Size = New System.Drawing.Size(64, 19)
        Me.wdupdate.TabIndex = 0
        Me.wdupdate.Text = "Update"
        Me.wdupdate.UseVisualStyleBackColor = True
        '
        'wdopen
        '
        Me.wdopen.AutoSize = True
        Me.wdopen.Location = New System.Drawing.Point(13, 22)
        Me.wdopen.Name = "wdopen"
        Me.wdopen.Size = New System.Drawing.Size(55, 19)
        Me.wdopen.TabIndex = 0
        Me.wdopen.Text = "Open"
        Me.wdopen.UseVisualStyleBackColor = True
        '
        'cbdefender
        '
        Me.cbdefender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbdefender.FormattingEnabled = True
        Me.cbdefender.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        ' Label57 is 78 wide from x = 194 and ends at 272, so cbdefender at 285 starts 13 pixels
        ' to its right. Their centres, 67.5 and 68.5, are one pixel apart.
        Me.cbdefender.Location = New System.Drawing.Point(285, 57)
        Me.cbdefender.Name = "cbdefender"
        Me.cbdefender.Size = New System.Drawing.Size(122, 23)
        ' cbdefender has TabIndex 6 while the Defender entries use 0, so Tab reaches all five
        ' entries before the combo.
        Me.cbdefender.TabIndex = 6
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        ' The caption uses the same 14.25-point light font as the column headers on the other
        ' pages.
        Me.Label57.Font = New System.Drawing.Font("Segoe UI Light", 14.25!)
        Me.Label57.Location = New System.Drawing.Point(194, 55)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(78, 25)
        Me.Label57.TabIndex = 5
        Me.Label57.Text = "Position:"
        '
        'OtherContextMenus
        '
        Me.OtherContextMenus.Controls.Add(Me.GroupBox32)
        ' GroupBox32 is added before GroupBox30 but sits below it on screen. The boxes span 10 to
        ' 136 and 143 to 246 and do not overlap.
        Me.OtherContextMenus.Controls.Add(Me.GroupBox30)
        Me.OtherContextMenus.Location = New System.Drawing.Point(4, 24)
        Me.OtherContextMenus.Name = "OtherContextMenus"
        ' As on the first page, Padding(3) has no visible effect because every child uses an
        ' absolute Location.
        Me.OtherContextMenus.Padding = New System.Windows.Forms.Padding(3)
        Me.OtherContextMenus.Size = New System.Drawing.Size(669, 486)
        Me.OtherContextMenus.TabIndex = 24
        Me.OtherContextMenus.Text = "Other Context Menus"
        Me.OtherContextMenus.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.NewPS1)
        Me.GroupBox32.Controls.Add(Me.NewCMD)
        Me.GroupBox32.Controls.Add(Me.NewREG)
        Me.GroupBox32.Controls.Add(Me.NewBAT)
        Me.GroupBox32.Controls.Add(Me.NewVBS)
        Me.GroupBox32.Controls.Add(Me.NewBitmap)
        Me.GroupBox32.Controls.Add(Me.NewCompressed)
        Me.GroupBox32.Controls.Add(Me.NewTextDocument)
        Me.GroupBox32.Controls.Add(Me.NewRTF)
        ' GroupBox32 at 12, 143 starts seven pixels below GroupBox30's bottom at 136.
        Me.GroupBox32.Location = New System.Drawing.Point(12, 143)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(641, 103)
        Me.GroupBox32.TabIndex = 2
        Me.GroupBox32.TabStop = False
        ' Doubled quotes make the caption read Customize "New Menu".
        Me.GroupBox32.Text = "Customize ""New Menu"""
        '
        'NewPS1
        '
        Me.NewPS1.AutoSize = True
        ' The New menu entries form a grid of three columns at x = 13, 232 and 442 and three rows
        ' at about 23, 49 and 74. The first row is Rich Text Format, Text Document and Compressed
        ' folder; the second is Bitmap Image, .vbs and .bat; the third is .reg, .cmd and .ps1.
        Me.NewPS1.Location = New System.Drawing.Point(442, 74)
        Me.NewPS1.Name = "NewPS1"
        Me.NewPS1.Size = New System.Drawing.Size(47, 19)
        ' Five entries share TabIndex 3, so .ps1, .cmd, .reg, .bat and .vbs are visited last, in
        ' Controls order.
        Me.NewPS1.TabIndex = 3
        Me.NewPS1.Text = ".ps1"
        Me.NewPS1.UseVisualStyleBackColor = True
        '
        'NewCMD
        '
        Me.NewCMD.AutoSize = True
        Me.NewCMD.Location = New System.Drawing.Point(232, 74)
        Me.NewCMD.Name = "NewCMD"
        Me.NewCMD.Size = New System.Drawing.Size(53, 19)
        Me.NewCMD.TabIndex = 3
        Me.NewCMD.Text = ".cmd"
        Me.NewCMD.UseVisualStyleBackColor = True
        '
        'NewREG
        '
        Me.NewREG.AutoSize = True
        Me.NewREG.Location = New System.Drawing.Point(13, 74)
        Me.NewREG.Name = "NewREG"
        Me.NewREG.Size = New System.Drawing.Size(46, 19)
        Me.NewREG.TabIndex = 3
        Me.NewREG.Text = ".reg"
        Me.NewREG.UseVisualStyleBackColor = True
        '
        'NewBAT
        '
        Me.NewBAT.AutoSize = True
        Me.NewBAT.Location = New System.Drawing.Point(442, 49)
        Me.NewBAT.Name = "NewBAT"
        Me.NewBAT.Size = New System.Drawing.Size(46, 19)
        Me.NewBAT.TabIndex = 3
        Me.NewBAT.Text = ".bat"
        Me.NewBAT.UseVisualStyleBackColor = True
        '
        'NewVBS
        '
        Me.NewVBS.AutoSize = True
        Me.NewVBS.Location = New System.Drawing.Point(232, 49)
        Me.NewVBS.Name = "NewVBS"
        Me.NewVBS.Size = New System.Drawing.Size(47, 19)
        Me.NewVBS.TabIndex = 3
        Me.NewVBS.Text = ".vbs"
        Me.NewVBS.UseVisualStyleBackColor = True
        '
        'NewBitmap
        '
        Me.NewBitmap.AutoSize = True
        Me.NewBitmap.Location = New System.Drawing.Point(13, 49)
        Me.NewBitmap.Name = "NewBitmap"
        Me.NewBitmap.Size = New System.Drawing.Size(100, 19)
        Me.NewBitmap.TabIndex = 2
        Me.NewBitmap.Text = "Bitmap Image"
        Me.NewBitmap.UseVisualStyleBackColor = True
        '
        'NewCompressed
        '
        Me.NewCompressed.AutoSize = True
        Me.NewCompressed.Location = New System.Drawing.Point(442, 24)
        Me.NewCompressed.Name = "NewCompressed"
        ' Compressed (zipped) folder is the widest entry in the box and ends at 442 + 172 = 614,
        ' inside the 641-pixel width.
        Me.NewCompressed.Size = New System.Drawing.Size(172, 19)
        Me.NewCompressed.TabIndex = 1
        Me.NewCompressed.Text = "Compressed (zipped) folder"
        Me.NewCompressed.UseVisualStyleBackColor = True
        '
        'NewTextDocument
        '
        Me.NewTextDocument.AutoSize = True
        Me.NewTextDocument.Location = New System.Drawing.Point(232, 23)
        Me.NewTextDocument.Name = "NewTextDocument"
        Me.NewTextDocument.Size = New System.Drawing.Size(106, 19)
        Me.NewTextDocument.TabIndex = 0
        Me.NewTextDocument.Text = "Text Document"
        Me.NewTextDocument.UseVisualStyleBackColor = True
        '
        'NewRTF
        '
        Me.NewRTF.AutoSize = True
        Me.NewRTF.Location = New System.Drawing.Point(13, 23)
        Me.NewRTF.Name = "NewRTF"
        Me.NewRTF.Size = New System.Drawing.Size(114, 19)
        Me.NewRTF.TabIndex = 0
        Me.NewRTF.Text = "Rich Text Format"
        Me.NewRTF.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.ShareOCM)
        ' GroupBox30 holds eight entries in two columns at x = 13 and 442, with rows at 23, 48, 73
        ' and 98. It has no position combo, so each entry is a plain on or off choice.
        Me.GroupBox30.Controls.Add(Me.RestorePreviousVersions)
        Me.GroupBox30.Controls.Add(Me.GiveAccessTo)
        Me.GroupBox30.Controls.Add(Me.IncludeInLibrary)
        Me.GroupBox30.Controls.Add(Me.Remove3DBuilder)
        Me.GroupBox30.Controls.Add(Me.CastToDevice)
        Me.GroupBox30.Controls.Add(Me.ScanWithWindowsDef)
        Me.GroupBox30.Controls.Add(Me.Edit3DPaint)
        ' GroupBox30 at 12, 10 with height 126 ends at 136.
        Me.GroupBox30.Location = New System.Drawing.Point(12, 10)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(641, 126)
        Me.GroupBox30.TabIndex = 1
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "Remove Defaults"
        '
        'ShareOCM
        '
        Me.ShareOCM.AutoSize = True
        Me.ShareOCM.Location = New System.Drawing.Point(442, 98)
        Me.ShareOCM.Name = "ShareOCM"
        Me.ShareOCM.Size = New System.Drawing.Size(55, 19)
        ' Tab order in this box: the four entries at 0 first, then Include In Library 1, Give
        ' Access To 2, Restore Previous Versions 3 and Share 4.
        Me.ShareOCM.TabIndex = 4
        Me.ShareOCM.Text = "Share"
        Me.ShareOCM.UseVisualStyleBackColor = True
        '
        'RestorePreviousVersions
        '
        Me.RestorePreviousVersions.AutoSize = True
        Me.RestorePreviousVersions.Location = New System.Drawing.Point(13, 98)
        Me.RestorePreviousVersions.Name = "RestorePreviousVersions"
        Me.RestorePreviousVersions.Size = New System.Drawing.Size(159, 19)
        Me.RestorePreviousVersions.TabIndex = 3
        Me.RestorePreviousVersions.Text = "Restore Previous Versions"
        Me.RestorePreviousVersions.UseVisualStyleBackColor = True
        '
        'GiveAccessTo
        '
        Me.GiveAccessTo.AutoSize = True
        Me.GiveAccessTo.Location = New System.Drawing.Point(442, 73)
        Me.GiveAccessTo.Name = "GiveAccessTo"
        Me.GiveAccessTo.Size = New System.Drawing.Size(103, 19)
        Me.GiveAccessTo.TabIndex = 2
        Me.GiveAccessTo.Text = "Give Access To"
        Me.GiveAccessTo.UseVisualStyleBackColor = True
        '
        'IncludeInLibrary
        '
        Me.IncludeInLibrary.AutoSize = True
        Me.IncludeInLibrary.Location = New System.Drawing.Point(13, 73)
        Me.IncludeInLibrary.Name = "IncludeInLibrary"
        Me.IncludeInLibrary.Size = New System.Drawing.Size(117, 19)
        Me.IncludeInLibrary.TabIndex = 1
        Me.IncludeInLibrary.Text = "Include In Library"
        Me.IncludeInLibrary.UseVisualStyleBackColor = True
        '
        'Remove3DBuilder
        '
        Me.Remove3DBuilder.AutoSize = True
        Me.Remove3DBuilder.Location = New System.Drawing.Point(13, 23)
        Me.Remove3DBuilder.Name = "Remove3DBuilder"
        Me.Remove3DBuilder.Size = New System.Drawing.Size(153, 19)
        Me.Remove3DBuilder.TabIndex = 0
        ' The caption 3D Print With 3D Builder differs from the Name "Remove3DBuilder". Name
        ' lookups must use the Name.
        Me.Remove3DBuilder.Text = "3D Print With 3D Builder"
        Me.Remove3DBuilder.UseVisualStyleBackColor = True
        '
        'CastToDevice
        '
        Me.CastToDevice.AutoSize = True
        Me.CastToDevice.Location = New System.Drawing.Point(442, 48)
        Me.CastToDevice.Name = "CastToDevice"
        Me.CastToDevice.Size = New System.Drawing.Size(102, 19)
        Me.CastToDevice.TabIndex = 0
        Me.CastToDevice.Text = "Cast To Device"
        Me.CastToDevice.UseVisualStyleBackColor = True
        '
        'ScanWithWindowsDef
        '
        Me.ScanWithWindowsDef.AutoSize = True
        Me.ScanWithWindowsDef.Location = New System.Drawing.Point(442, 23)
        Me.ScanWithWindowsDef.Name = "ScanWithWindowsDef"
        Me.ScanWithWindowsDef.Size = New System.Drawing.Size(182, 19)
        Me.ScanWithWindowsDef.TabIndex = 0
        ' At 182 wide, this entry ends at 442 + 182 = 624, inside the 641-pixel box.
        Me.ScanWithWindowsDef.Text = "Scan With Windows Defender"
        Me.ScanWithWindowsDef.UseVisualStyleBackColor = True
        '
        'Edit3DPaint
        '
        Me.Edit3DPaint.AutoSize = True
        Me.Edit3DPaint.Location = New System.Drawing.Point(13, 48)
        Me.Edit3DPaint.Name = "Edit3DPaint"
        Me.Edit3DPaint.Size = New System.Drawing.Size(121, 19)
        Me.Edit3DPaint.TabIndex = 0
        Me.Edit3DPaint.Text = "Edit With Paint 3D"
        Me.Edit3DPaint.UseVisualStyleBackColor = True
        '
        'Additional
        '
        Me.Additional.Controls.Add(Me.TextScrollWidth)
        ' Additional receives sixteen children, whose order here sets their z-order and breaks
        ' ties in tab order.
        Me.Additional.Controls.Add(Me.Label1)
        Me.Additional.Controls.Add(Me.useautoplayforall)
        Me.Additional.Controls.Add(Me.OEMInfo)
        Me.Additional.Controls.Add(Me.EnableWinPhoto)
        Me.Additional.Controls.Add(Me.scrollbarwidth)
        Me.Additional.Controls.Add(Me.GroupBox19)
        Me.Additional.Controls.Add(Me.cursorblinkingtime)
        Me.Additional.Controls.Add(Me.blinkingcursorwidth)
        Me.Additional.Controls.Add(Me.Label44)
        Me.Additional.Controls.Add(Me.Label23)
        Me.Additional.Controls.Add(Me.Label22)
        Me.Additional.Controls.Add(Me.GroupBox13)
        Me.Additional.Controls.Add(Me.turnoffautomatictermination)
        Me.Additional.Controls.Add(Me.usesmalltaskbaricons)
        Me.Additional.Controls.Add(Me.hideinactiveicons)
        ' A Font set on a container is inherited by every child that does not set its own, so
        ' children without an explicit Font take Segoe UI 9 from here.
        Me.Additional.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        ' Additional uses the same Location, (4, 24), as the other pages.
        Me.Additional.Location = New System.Drawing.Point(4, 24)
        ' As with the entries in GroupBox20, this 2-pixel Margin affects only layout panels and
        ' snaplines, not an absolutely placed control.
        Me.Additional.Margin = New System.Windows.Forms.Padding(2)
        ' "Additional" is the string that Control.Name and keyed Controls lookups use for this
        ' page.
        Me.Additional.Name = "Additional"
    End Sub

End Class
