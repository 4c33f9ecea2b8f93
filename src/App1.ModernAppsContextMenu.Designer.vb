Partial Class App1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        '
        'enablesuggeste
        '
        Me.enablesuggeste.UseVisualStyleBackColor = True
        '
        'enablemenubar
        '
        Me.enablemenubar.AutoSize = True
        Me.enablemenubar.Location = New System.Drawing.Point(14, 25)
        Me.enablemenubar.Margin = New System.Windows.Forms.Padding(2)
        Me.enablemenubar.Name = "enablemenubar"
        Me.enablemenubar.Size = New System.Drawing.Size(132, 23)
        Me.enablemenubar.TabIndex = 0
        Me.enablemenubar.Text = "Enable Menu Bar"
        ToolTip12.SetToolTip(Me.enablemenubar, "It enables the File, Edit, View etc. options in IE")
        Me.enablemenubar.UseVisualStyleBackColor = True
        '
        'disablecompati
        '
        Me.disablecompati.AutoSize = True
        Me.disablecompati.Location = New System.Drawing.Point(442, 100)
        Me.disablecompati.Margin = New System.Windows.Forms.Padding(2)
        Me.disablecompati.Name = "disablecompati"
        Me.disablecompati.Size = New System.Drawing.Size(182, 23)
        Me.disablecompati.TabIndex = 13
        Me.disablecompati.Text = "Disable Compatibility List"
        ToolTip12.SetToolTip(Me.disablecompati, "It will simply disable adding sites to the list of compatiblity view.")
        Me.disablecompati.UseVisualStyleBackColor = True
        '
        'ModernApps
        '
        Me.ModernApps.Controls.Add(Me.GroupBox23)
        Me.ModernApps.Controls.Add(Me.modreadinglist)
        Me.ModernApps.Controls.Add(Me.modStore)
        Me.ModernApps.Controls.Add(Me.modVideo)
        Me.ModernApps.Controls.Add(Me.modCalender)
        Me.ModernApps.Controls.Add(Me.modernclick)
        Me.ModernApps.Controls.Add(Me.modSports)
        Me.ModernApps.Controls.Add(Me.modweather)
        Me.ModernApps.Controls.Add(Me.modgames)
        Me.ModernApps.Controls.Add(Me.modfinance)
        Me.ModernApps.Controls.Add(Me.modmusic)
        Me.ModernApps.Controls.Add(Me.modmail)
        Me.ModernApps.Controls.Add(Me.modpeople)
        Me.ModernApps.Controls.Add(Me.modmaps)
        Me.ModernApps.Controls.Add(Me.modtravel)
        Me.ModernApps.Controls.Add(Me.cbreadinglist)
        Me.ModernApps.Controls.Add(Me.cbstore)
        Me.ModernApps.Controls.Add(Me.modnews)
        Me.ModernApps.Controls.Add(Me.cbvideo)
        Me.ModernApps.Controls.Add(Me.Label63)
        Me.ModernApps.Controls.Add(Me.Label66)
        Me.ModernApps.Controls.Add(Me.Label61)
        Me.ModernApps.Controls.Add(Me.cbcalender)
        Me.ModernApps.Controls.Add(Me.cbsports)
        Me.ModernApps.Controls.Add(Me.cbweather)
        Me.ModernApps.Controls.Add(Me.cbgames)
        Me.ModernApps.Controls.Add(Me.cbfinance)
        Me.ModernApps.Controls.Add(Me.cbmusic)
        Me.ModernApps.Controls.Add(Me.cbmail)
        Me.ModernApps.Controls.Add(Me.cbpeople)
        Me.ModernApps.Controls.Add(Me.cbmaps)
        Me.ModernApps.Controls.Add(Me.cbtravel)
        Me.ModernApps.Controls.Add(Me.Label62)
        Me.ModernApps.Controls.Add(Me.cbnews)
        Me.ModernApps.Controls.Add(Me.Label60)
        Me.ModernApps.Location = New System.Drawing.Point(4, 26)
        Me.ModernApps.Name = "ModernApps"
        Me.ModernApps.Padding = New System.Windows.Forms.Padding(3)
        Me.ModernApps.Size = New System.Drawing.Size(740, 538)
        Me.ModernApps.TabIndex = 21
        Me.ModernApps.Text = "Modern Apps"
        Me.ModernApps.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.iconsize)
        Me.GroupBox23.Controls.Add(Me.currenticonsize)
        Me.GroupBox23.Controls.Add(Me.Label64)
        Me.GroupBox23.Controls.Add(Me.convertintoTiles)
        Me.GroupBox23.Location = New System.Drawing.Point(17, 299)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(707, 99)
        Me.GroupBox23.TabIndex = 13
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "Desktop Icons As Tiles"
        '
        'iconsize
        '
        Me.iconsize.AutoSize = False
        Me.iconsize.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.iconsize.Location = New System.Drawing.Point(89, 65)
        Me.iconsize.Maximum = 120
        Me.iconsize.Minimum = 30
        Me.iconsize.Name = "iconsize"
        Me.iconsize.Size = New System.Drawing.Size(524, 28)
        Me.iconsize.TabIndex = 2
        Me.iconsize.TickStyle = System.Windows.Forms.TickStyle.None
        Me.iconsize.Value = 30
        '
        'currenticonsize
        '
        Me.currenticonsize.AutoSize = True
        Me.currenticonsize.Location = New System.Drawing.Point(619, 65)
        Me.currenticonsize.Name = "currenticonsize"
        Me.currenticonsize.Size = New System.Drawing.Size(0, 19)
        Me.currenticonsize.TabIndex = 1
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(11, 65)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(65, 19)
        Me.Label64.TabIndex = 1
        Me.Label64.Text = "Icon Size:"
        '
        'convertintoTiles
        '
        Me.convertintoTiles.AutoSize = True
        Me.convertintoTiles.Location = New System.Drawing.Point(14, 29)
        Me.convertintoTiles.Name = "convertintoTiles"
        Me.convertintoTiles.Size = New System.Drawing.Size(227, 23)
        Me.convertintoTiles.TabIndex = 0
        Me.convertintoTiles.Text = "Convert Desktop Icons Into Tiles"
        Me.convertintoTiles.UseVisualStyleBackColor = True
        '
        'modreadinglist
        '
        Me.modreadinglist.AutoSize = True
        Me.modreadinglist.Location = New System.Drawing.Point(424, 254)
        Me.modreadinglist.Name = "modreadinglist"
        Me.modreadinglist.Size = New System.Drawing.Size(102, 23)
        Me.modreadinglist.TabIndex = 12
        Me.modreadinglist.Text = "Reading List"
        Me.modreadinglist.UseVisualStyleBackColor = True
        '
        'modStore
        '
        Me.modStore.AutoSize = True
        Me.modStore.Location = New System.Drawing.Point(424, 225)
        Me.modStore.Name = "modStore"
        Me.modStore.Size = New System.Drawing.Size(60, 23)
        Me.modStore.TabIndex = 12
        Me.modStore.Text = "Store"
        Me.modStore.UseVisualStyleBackColor = True
        '
        'modVideo
        '
        Me.modVideo.AutoSize = True
        Me.modVideo.Location = New System.Drawing.Point(424, 194)
        Me.modVideo.Name = "modVideo"
        Me.modVideo.Size = New System.Drawing.Size(63, 23)
        Me.modVideo.TabIndex = 12
        Me.modVideo.Text = "Video"
        Me.modVideo.UseVisualStyleBackColor = True
        '
        'modCalender
        '
        Me.modCalender.AutoSize = True
        Me.modCalender.Location = New System.Drawing.Point(424, 163)
        Me.modCalender.Name = "modCalender"
        Me.modCalender.Size = New System.Drawing.Size(82, 23)
        Me.modCalender.TabIndex = 12
        Me.modCalender.Text = "Calendar"
        Me.modCalender.UseVisualStyleBackColor = True
        '
        'modernclick
        '
        Me.modernclick.AutoSize = True
        Me.modernclick.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.modernclick.FlatAppearance.BorderSize = 2
        Me.modernclick.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FloralWhite
        Me.modernclick.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.modernclick.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.modernclick.Location = New System.Drawing.Point(651, 498)
        Me.modernclick.Margin = New System.Windows.Forms.Padding(2)
        Me.modernclick.Name = "modernclick"
        Me.modernclick.Size = New System.Drawing.Size(84, 33)
        Me.modernclick.TabIndex = 4
        Me.modernclick.Text = "Apply"
        Me.modernclick.UseVisualStyleBackColor = True
        '
        'modSports
        '
        Me.modSports.AutoSize = True
        Me.modSports.Location = New System.Drawing.Point(424, 133)
        Me.modSports.Name = "modSports"
        Me.modSports.Size = New System.Drawing.Size(67, 23)
        Me.modSports.TabIndex = 12
        Me.modSports.Text = "Sports"
        Me.modSports.UseVisualStyleBackColor = True
        '
        'modweather
        '
        Me.modweather.AutoSize = True
        Me.modweather.Location = New System.Drawing.Point(424, 102)
        Me.modweather.Name = "modweather"
        Me.modweather.Size = New System.Drawing.Size(80, 23)
        Me.modweather.TabIndex = 12
        Me.modweather.Text = "Weather"
        Me.modweather.UseVisualStyleBackColor = True
        '
        'modgames
        '
        Me.modgames.AutoSize = True
        Me.modgames.Location = New System.Drawing.Point(424, 72)
        Me.modgames.Name = "modgames"
        Me.modgames.Size = New System.Drawing.Size(70, 23)
        Me.modgames.TabIndex = 12
        Me.modgames.Text = "Games"
        Me.modgames.UseVisualStyleBackColor = True
        '
        'modfinance
        '
        Me.modfinance.AutoSize = True
        Me.modfinance.Location = New System.Drawing.Point(17, 253)
        Me.modfinance.Name = "modfinance"
        Me.modfinance.Size = New System.Drawing.Size(74, 23)
        Me.modfinance.TabIndex = 12
        Me.modfinance.Text = "Finance"
        Me.modfinance.UseVisualStyleBackColor = True
        '
        'modmusic
        '
        Me.modmusic.AutoSize = True
        Me.modmusic.Location = New System.Drawing.Point(17, 223)
        Me.modmusic.Name = "modmusic"
        Me.modmusic.Size = New System.Drawing.Size(64, 23)
        Me.modmusic.TabIndex = 12
        Me.modmusic.Text = "Music"
        Me.modmusic.UseVisualStyleBackColor = True
        '
        'modmail
        '
        Me.modmail.AutoSize = True
        Me.modmail.Location = New System.Drawing.Point(17, 192)
        Me.modmail.Name = "modmail"
        Me.modmail.Size = New System.Drawing.Size(54, 23)
        Me.modmail.TabIndex = 12
        Me.modmail.Text = "Mail"
        Me.modmail.UseVisualStyleBackColor = True
        '
        'modpeople
        '
        Me.modpeople.AutoSize = True
        Me.modpeople.Location = New System.Drawing.Point(17, 162)
        Me.modpeople.Name = "modpeople"
        Me.modpeople.Size = New System.Drawing.Size(69, 23)
        Me.modpeople.TabIndex = 12
        Me.modpeople.Text = "People"
        Me.modpeople.UseVisualStyleBackColor = True
        '
        'modmaps
        '
        Me.modmaps.AutoSize = True
        Me.modmaps.Location = New System.Drawing.Point(17, 131)
        Me.modmaps.Name = "modmaps"
        Me.modmaps.Size = New System.Drawing.Size(62, 23)
        Me.modmaps.TabIndex = 12
        Me.modmaps.Text = "Maps"
        Me.modmaps.UseVisualStyleBackColor = True
        '
        'modtravel
        '
        Me.modtravel.AutoSize = True
        Me.modtravel.Location = New System.Drawing.Point(17, 100)
        Me.modtravel.Name = "modtravel"
        Me.modtravel.Size = New System.Drawing.Size(64, 23)
        Me.modtravel.TabIndex = 12
        Me.modtravel.Text = "Travel"
        Me.modtravel.UseVisualStyleBackColor = True
        '
        'cbreadinglist
        '
        Me.cbreadinglist.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbreadinglist.FormattingEnabled = True
        Me.cbreadinglist.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbreadinglist.Location = New System.Drawing.Point(590, 253)
        Me.cbreadinglist.Name = "cbreadinglist"
        Me.cbreadinglist.Size = New System.Drawing.Size(134, 25)
        Me.cbreadinglist.TabIndex = 11
        '
        'cbstore
        '
        Me.cbstore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbstore.FormattingEnabled = True
        Me.cbstore.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbstore.Location = New System.Drawing.Point(590, 223)
        Me.cbstore.Name = "cbstore"
        Me.cbstore.Size = New System.Drawing.Size(134, 25)
        Me.cbstore.TabIndex = 11
        '
        'modnews
        '
        Me.modnews.AutoSize = True
        Me.modnews.Location = New System.Drawing.Point(17, 70)
        Me.modnews.Name = "modnews"
        Me.modnews.Size = New System.Drawing.Size(61, 23)
        Me.modnews.TabIndex = 12
        Me.modnews.Text = "News"
        Me.modnews.UseVisualStyleBackColor = True
        '
        'cbvideo
        '
        Me.cbvideo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbvideo.FormattingEnabled = True
        Me.cbvideo.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbvideo.Location = New System.Drawing.Point(590, 192)
        Me.cbvideo.Name = "cbvideo"
        Me.cbvideo.Size = New System.Drawing.Size(134, 25)
        Me.cbvideo.TabIndex = 11
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(427, 32)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(52, 30)
        Me.Label63.TabIndex = 10
        Me.Label63.Text = "Item"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label61.Location = New System.Drawing.Point(17, 32)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(52, 30)
        Me.Label61.TabIndex = 10
        Me.Label61.Text = "Item"
        '
        'cbcalender
        '
        Me.cbcalender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbcalender.FormattingEnabled = True
        Me.cbcalender.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbcalender.Location = New System.Drawing.Point(590, 162)
        Me.cbcalender.Name = "cbcalender"
        Me.cbcalender.Size = New System.Drawing.Size(134, 25)
        Me.cbcalender.TabIndex = 11
        '
        'cbsports
        '
        Me.cbsports.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbsports.FormattingEnabled = True
        Me.cbsports.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbsports.Location = New System.Drawing.Point(590, 131)
        Me.cbsports.Name = "cbsports"
        Me.cbsports.Size = New System.Drawing.Size(134, 25)
        Me.cbsports.TabIndex = 11
        '
        'cbweather
        '
        Me.cbweather.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbweather.FormattingEnabled = True
        Me.cbweather.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbweather.Location = New System.Drawing.Point(590, 100)
        Me.cbweather.Name = "cbweather"
        Me.cbweather.Size = New System.Drawing.Size(134, 25)
        Me.cbweather.TabIndex = 11
        '
        'cbgames
        '
        Me.cbgames.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbgames.FormattingEnabled = True
        Me.cbgames.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbgames.Location = New System.Drawing.Point(590, 70)
        Me.cbgames.Name = "cbgames"
        Me.cbgames.Size = New System.Drawing.Size(134, 25)
        Me.cbgames.TabIndex = 11
        '
        'cbfinance
        '
        Me.cbfinance.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbfinance.FormattingEnabled = True
        Me.cbfinance.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbfinance.Location = New System.Drawing.Point(182, 251)
        Me.cbfinance.Name = "cbfinance"
        Me.cbfinance.Size = New System.Drawing.Size(134, 25)
        Me.cbfinance.TabIndex = 11
        '
        'cbmusic
        '
        Me.cbmusic.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmusic.FormattingEnabled = True
        Me.cbmusic.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbmusic.Location = New System.Drawing.Point(182, 221)
        Me.cbmusic.Name = "cbmusic"
        Me.cbmusic.Size = New System.Drawing.Size(134, 25)
        Me.cbmusic.TabIndex = 11
        '
        'cbmail
        '
        Me.cbmail.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmail.FormattingEnabled = True
        Me.cbmail.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbmail.Location = New System.Drawing.Point(182, 190)
        Me.cbmail.Name = "cbmail"
        Me.cbmail.Size = New System.Drawing.Size(134, 25)
        Me.cbmail.TabIndex = 11
        '
        'cbpeople
        '
        Me.cbpeople.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbpeople.FormattingEnabled = True
        Me.cbpeople.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbpeople.Location = New System.Drawing.Point(182, 160)
        Me.cbpeople.Name = "cbpeople"
        Me.cbpeople.Size = New System.Drawing.Size(134, 25)
        Me.cbpeople.TabIndex = 11
        '
        'cbmaps
        '
        Me.cbmaps.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmaps.FormattingEnabled = True
        Me.cbmaps.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbmaps.Location = New System.Drawing.Point(182, 129)
        Me.cbmaps.Name = "cbmaps"
        Me.cbmaps.Size = New System.Drawing.Size(134, 25)
        Me.cbmaps.TabIndex = 11
        '
        'cbtravel
        '
        Me.cbtravel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbtravel.FormattingEnabled = True
        Me.cbtravel.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbtravel.Location = New System.Drawing.Point(182, 98)
        Me.cbtravel.Name = "cbtravel"
        Me.cbtravel.Size = New System.Drawing.Size(134, 25)
        Me.cbtravel.TabIndex = 11
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label62.Location = New System.Drawing.Point(587, 32)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(80, 30)
        Me.Label62.TabIndex = 9
        Me.Label62.Text = "Position"
        '
        'cbnews
        '
        Me.cbnews.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbnews.FormattingEnabled = True
        Me.cbnews.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbnews.Location = New System.Drawing.Point(182, 68)
        Me.cbnews.Name = "cbnews"
        Me.cbnews.Size = New System.Drawing.Size(134, 25)
        Me.cbnews.TabIndex = 11
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(177, 32)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(80, 30)
        Me.Label60.TabIndex = 9
        Me.Label60.Text = "Position"
        '
        'DesktopContextMenu
        '
        Me.DesktopContextMenu.Controls.Add(Me.godmode)
        Me.DesktopContextMenu.Controls.Add(Me.restartdesktop)
        Me.DesktopContextMenu.Controls.Add(Me.shutdowndesktop)
        Me.DesktopContextMenu.Controls.Add(Me.clearclipboard)
        Me.DesktopContextMenu.Controls.Add(Me.GroupBox21)
        Me.DesktopContextMenu.Controls.Add(Me.cbsoundrecor)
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
        Me.DesktopContextMenu.Controls.Add(Me.cbwmp)
        Me.DesktopContextMenu.Controls.Add(Me.cbonscreen)
        Me.DesktopContextMenu.Controls.Add(Me.cbexplorer)
        Me.DesktopContextMenu.Controls.Add(Me.cbnotepad)
        Me.DesktopContextMenu.Controls.Add(Me.cbnarrator)
        Me.DesktopContextMenu.Controls.Add(Me.cbsystemrestore)
        Me.DesktopContextMenu.Controls.Add(Me.cbmagnifier)
        Me.DesktopContextMenu.Controls.Add(Me.cbtaskmgr)
        Me.DesktopContextMenu.Controls.Add(Me.cbie)
        Me.DesktopContextMenu.Controls.Add(Me.cbcreatecontext)
        Me.DesktopContextMenu.Controls.Add(Me.cbcmd)
        Me.DesktopContextMenu.Controls.Add(Me.cbstickynotes)
        Me.DesktopContextMenu.Controls.Add(Me.cbcalculator)
        Me.DesktopContextMenu.Controls.Add(Me.Label55)
        Me.DesktopContextMenu.Controls.Add(Me.Label54)
        Me.DesktopContextMenu.Controls.Add(Me.Label53)
        Me.DesktopContextMenu.Controls.Add(Me.Label52)
        Me.DesktopContextMenu.Controls.Add(Me.soundrecorder)
        Me.DesktopContextMenu.Controls.Add(Me.snipping)
        Me.DesktopContextMenu.Controls.Add(Me.resmon)
        Me.DesktopContextMenu.Controls.Add(Me.remotedesktop)
        Me.DesktopContextMenu.Controls.Add(Me.regedit)
        Me.DesktopContextMenu.Controls.Add(Me.powershell)
        Me.DesktopContextMenu.Controls.Add(Me.wmp)
        Me.DesktopContextMenu.Controls.Add(Me.paint1)
        Me.DesktopContextMenu.Controls.Add(Me.onscreen)
        Me.DesktopContextMenu.Controls.Add(Me.explorer)
        Me.DesktopContextMenu.Controls.Add(Me.notepad)
        Me.DesktopContextMenu.Controls.Add(Me.narrator)
        Me.DesktopContextMenu.Controls.Add(Me.systemrestore)
        Me.DesktopContextMenu.Controls.Add(Me.taskmgr)
        Me.DesktopContextMenu.Controls.Add(Me.magnifier)
        Me.DesktopContextMenu.Controls.Add(Me.iecontext)
        Me.DesktopContextMenu.Controls.Add(Me.stickynotes)
        Me.DesktopContextMenu.Controls.Add(Me.createrestorecontext)
        Me.DesktopContextMenu.Controls.Add(Me.cmd)
        Me.DesktopContextMenu.Controls.Add(Me.calculator)
        Me.DesktopContextMenu.Controls.Add(Me.contextmenuapply)
        Me.DesktopContextMenu.Location = New System.Drawing.Point(4, 26)
        Me.DesktopContextMenu.Name = "DesktopContextMenu"
        Me.DesktopContextMenu.Padding = New System.Windows.Forms.Padding(3)
        Me.DesktopContextMenu.Size = New System.Drawing.Size(740, 538)
        Me.DesktopContextMenu.TabIndex = 18
        Me.DesktopContextMenu.Text = "Desktop Context Menu"
        Me.DesktopContextMenu.UseVisualStyleBackColor = True
        '
        'godmode
        '
        Me.godmode.AutoSize = True
        Me.godmode.Location = New System.Drawing.Point(17, 46)
        Me.godmode.Name = "godmode"
        Me.godmode.Size = New System.Drawing.Size(158, 23)
        Me.godmode.TabIndex = 8
        Me.godmode.Text = "All Tasks (God Mode)"
        Me.godmode.UseVisualStyleBackColor = True
        '
        'restartdesktop
        '
        Me.restartdesktop.AutoSize = True
        Me.restartdesktop.Location = New System.Drawing.Point(433, 76)
        Me.restartdesktop.Name = "restartdesktop"
        Me.restartdesktop.Size = New System.Drawing.Size(71, 23)
        Me.restartdesktop.TabIndex = 8
        Me.restartdesktop.Text = "Restart"
        Me.restartdesktop.UseVisualStyleBackColor = True
        '
        'shutdowndesktop
        '
        Me.shutdowndesktop.AutoSize = True
        Me.shutdowndesktop.Location = New System.Drawing.Point(433, 108)
        Me.shutdowndesktop.Name = "shutdowndesktop"
        Me.shutdowndesktop.Size = New System.Drawing.Size(90, 23)
        Me.shutdowndesktop.TabIndex = 8
        Me.shutdowndesktop.Text = "Shutdown"
        Me.shutdowndesktop.UseVisualStyleBackColor = True
        '
        'clearclipboard
        '
        Me.clearclipboard.AutoSize = True
        Me.clearclipboard.Location = New System.Drawing.Point(17, 109)
        Me.clearclipboard.Name = "clearclipboard"
        Me.clearclipboard.Size = New System.Drawing.Size(122, 23)
        Me.clearclipboard.TabIndex = 8
        Me.clearclipboard.Text = "Clear Clipboard"
        Me.clearclipboard.UseVisualStyleBackColor = True
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.wdfullscan)
        Me.GroupBox21.Controls.Add(Me.wdquickscan)
        Me.GroupBox21.Controls.Add(Me.wdsettings)
        Me.GroupBox21.Controls.Add(Me.wdupdate)
        Me.GroupBox21.Controls.Add(Me.wdopen)
        Me.GroupBox21.Controls.Add(Me.cbdefender)
        Me.GroupBox21.Controls.Add(Me.Label57)
        Me.GroupBox21.Location = New System.Drawing.Point(433, 337)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(299, 150)
        Me.GroupBox21.TabIndex = 7
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "Windows Defender"
        '
        'wdfullscan
        '
        Me.wdfullscan.AutoSize = True
        Me.wdfullscan.Location = New System.Drawing.Point(181, 51)
        Me.wdfullscan.Name = "wdfullscan"
        Me.wdfullscan.Size = New System.Drawing.Size(81, 23)
        Me.wdfullscan.TabIndex = 0
        Me.wdfullscan.Text = "Full Scan"
        Me.wdfullscan.UseVisualStyleBackColor = True
        '
        'wdquickscan
        '
        Me.wdquickscan.AutoSize = True
        Me.wdquickscan.Location = New System.Drawing.Point(181, 24)
        Me.wdquickscan.Name = "wdquickscan"
        Me.wdquickscan.Size = New System.Drawing.Size(95, 23)
        Me.wdquickscan.TabIndex = 0
        Me.wdquickscan.Text = "Quick Scan"
        Me.wdquickscan.UseVisualStyleBackColor = True
        '
        'wdsettings
        '
        Me.wdsettings.AutoSize = True
        Me.wdsettings.Location = New System.Drawing.Point(15, 77)
        Me.wdsettings.Name = "wdsettings"
        Me.wdsettings.Size = New System.Drawing.Size(77, 23)
        Me.wdsettings.TabIndex = 0
        Me.wdsettings.Text = "Settings"
        Me.wdsettings.UseVisualStyleBackColor = True
        '
        'wdupdate
        '
        Me.wdupdate.AutoSize = True
        Me.wdupdate.Location = New System.Drawing.Point(15, 50)
        Me.wdupdate.Name = "wdupdate"
        Me.wdupdate.Size = New System.Drawing.Size(73, 23)
        Me.wdupdate.TabIndex = 0
        Me.wdupdate.Text = "Update"
        Me.wdupdate.UseVisualStyleBackColor = True
        '
        'wdopen
        '
        Me.wdopen.AutoSize = True
        Me.wdopen.Location = New System.Drawing.Point(15, 24)
        Me.wdopen.Name = "wdopen"
        Me.wdopen.Size = New System.Drawing.Size(62, 23)
        Me.wdopen.TabIndex = 0
        Me.wdopen.Text = "Open"
        Me.wdopen.UseVisualStyleBackColor = True
        '
        'cbdefender
        '
        Me.cbdefender.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbdefender.FormattingEnabled = True
        Me.cbdefender.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbdefender.Location = New System.Drawing.Point(140, 106)
        Me.cbdefender.Name = "cbdefender"
        Me.cbdefender.Size = New System.Drawing.Size(134, 25)
        Me.cbdefender.TabIndex = 6
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(36, 105)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(85, 30)
        Me.Label57.TabIndex = 5
        Me.Label57.Text = "Position:"
        '
        'cbsoundrecor
        '
        Me.cbsoundrecor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbsoundrecor.FormattingEnabled = True
        Me.cbsoundrecor.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbsoundrecor.Location = New System.Drawing.Point(597, 168)
        Me.cbsoundrecor.Name = "cbsoundrecor"
        Me.cbsoundrecor.Size = New System.Drawing.Size(134, 25)
        Me.cbsoundrecor.TabIndex = 6
        '
        'cbsnipping
        '
        Me.cbsnipping.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbsnipping.FormattingEnabled = True
        Me.cbsnipping.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbsnipping.Location = New System.Drawing.Point(597, 137)
        Me.cbsnipping.Name = "cbsnipping"
        Me.cbsnipping.Size = New System.Drawing.Size(134, 25)
        Me.cbsnipping.TabIndex = 6
        '
        'cbresmon
        '
        Me.cbresmon.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbresmon.FormattingEnabled = True
        Me.cbresmon.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbresmon.Location = New System.Drawing.Point(596, 42)
        Me.cbresmon.Name = "cbresmon"
        Me.cbresmon.Size = New System.Drawing.Size(134, 25)
        Me.cbresmon.TabIndex = 6
        '
        'cbremote
        '
        Me.cbremote.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbremote.FormattingEnabled = True
        Me.cbremote.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbremote.Location = New System.Drawing.Point(180, 485)
        Me.cbremote.Name = "cbremote"
        Me.cbremote.Size = New System.Drawing.Size(134, 25)
        Me.cbremote.TabIndex = 6
        '
        'cbregedit
        '
        Me.cbregedit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbregedit.FormattingEnabled = True
        Me.cbregedit.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbregedit.Location = New System.Drawing.Point(180, 454)
        Me.cbregedit.Name = "cbregedit"
        Me.cbregedit.Size = New System.Drawing.Size(134, 25)
        Me.cbregedit.TabIndex = 6
        '
        'cbpowershell
        '
        Me.cbpowershell.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbpowershell.FormattingEnabled = True
        Me.cbpowershell.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbpowershell.Location = New System.Drawing.Point(180, 422)
        Me.cbpowershell.Name = "cbpowershell"
        Me.cbpowershell.Size = New System.Drawing.Size(134, 25)
        Me.cbpowershell.TabIndex = 6
        '
        'cbpaint
        '
        Me.cbpaint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbpaint.FormattingEnabled = True
        Me.cbpaint.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbpaint.Location = New System.Drawing.Point(180, 390)
        Me.cbpaint.Name = "cbpaint"
        Me.cbpaint.Size = New System.Drawing.Size(134, 25)
        Me.cbpaint.TabIndex = 6
        '
        'cbgodmode
        '
        Me.cbgodmode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbgodmode.FormattingEnabled = True
        Me.cbgodmode.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbgodmode.Location = New System.Drawing.Point(180, 43)
        Me.cbgodmode.Name = "cbgodmode"
        Me.cbgodmode.Size = New System.Drawing.Size(134, 25)
        Me.cbgodmode.TabIndex = 6
        '
        'cbrestart
        '
        Me.cbrestart.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbrestart.FormattingEnabled = True
        Me.cbrestart.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbrestart.Location = New System.Drawing.Point(597, 73)
        Me.cbrestart.Name = "cbrestart"
        Me.cbrestart.Size = New System.Drawing.Size(134, 25)
        Me.cbrestart.TabIndex = 6
        '
        'cbshutdown
        '
        Me.cbshutdown.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbshutdown.FormattingEnabled = True
        Me.cbshutdown.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbshutdown.Location = New System.Drawing.Point(597, 105)
        Me.cbshutdown.Name = "cbshutdown"
        Me.cbshutdown.Size = New System.Drawing.Size(134, 25)
        Me.cbshutdown.TabIndex = 6
        '
        'cbclearclip
        '
        Me.cbclearclip.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbclearclip.FormattingEnabled = True
        Me.cbclearclip.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbclearclip.Location = New System.Drawing.Point(180, 106)
        Me.cbclearclip.Name = "cbclearclip"
        Me.cbclearclip.Size = New System.Drawing.Size(134, 25)
        Me.cbclearclip.TabIndex = 6
        '
        'cbwmp
        '
        Me.cbwmp.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbwmp.FormattingEnabled = True
        Me.cbwmp.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbwmp.Location = New System.Drawing.Point(597, 295)
        Me.cbwmp.Name = "cbwmp"
        Me.cbwmp.Size = New System.Drawing.Size(134, 25)
        Me.cbwmp.TabIndex = 6
        '
        'cbonscreen
        '
        Me.cbonscreen.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbonscreen.FormattingEnabled = True
        Me.cbonscreen.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbonscreen.Location = New System.Drawing.Point(180, 359)
        Me.cbonscreen.Name = "cbonscreen"
        Me.cbonscreen.Size = New System.Drawing.Size(134, 25)
        Me.cbonscreen.TabIndex = 6
        '
        'cbexplorer
        '
        Me.cbexplorer.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbexplorer.FormattingEnabled = True
        Me.cbexplorer.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbexplorer.Location = New System.Drawing.Point(180, 201)
        Me.cbexplorer.Name = "cbexplorer"
        Me.cbexplorer.Size = New System.Drawing.Size(134, 25)
        Me.cbexplorer.TabIndex = 6
        '
        'cbnotepad
        '
        Me.cbnotepad.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbnotepad.FormattingEnabled = True
        Me.cbnotepad.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbnotepad.Location = New System.Drawing.Point(180, 327)
        Me.cbnotepad.Name = "cbnotepad"
        Me.cbnotepad.Size = New System.Drawing.Size(134, 25)
        Me.cbnotepad.TabIndex = 6
        '
        'cbnarrator
        '
        Me.cbnarrator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbnarrator.FormattingEnabled = True
        Me.cbnarrator.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbnarrator.Location = New System.Drawing.Point(180, 296)
        Me.cbnarrator.Name = "cbnarrator"
        Me.cbnarrator.Size = New System.Drawing.Size(134, 25)
        Me.cbnarrator.TabIndex = 6
        '
        'cbsystemrestore
        '
        Me.cbsystemrestore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbsystemrestore.FormattingEnabled = True
        Me.cbsystemrestore.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbsystemrestore.Location = New System.Drawing.Point(597, 231)
        Me.cbsystemrestore.Name = "cbsystemrestore"
        Me.cbsystemrestore.Size = New System.Drawing.Size(134, 25)
        Me.cbsystemrestore.TabIndex = 6
        '
        'cbmagnifier
        '
        Me.cbmagnifier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbmagnifier.FormattingEnabled = True
        Me.cbmagnifier.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbmagnifier.Location = New System.Drawing.Point(180, 264)
        Me.cbmagnifier.Name = "cbmagnifier"
        Me.cbmagnifier.Size = New System.Drawing.Size(134, 25)
        Me.cbmagnifier.TabIndex = 6
        '
        'cbtaskmgr
        '
        Me.cbtaskmgr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbtaskmgr.FormattingEnabled = True
        Me.cbtaskmgr.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbtaskmgr.Location = New System.Drawing.Point(597, 263)
        Me.cbtaskmgr.Name = "cbtaskmgr"
        Me.cbtaskmgr.Size = New System.Drawing.Size(134, 25)
        Me.cbtaskmgr.TabIndex = 6
        '
        'cbie
        '
        Me.cbie.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbie.FormattingEnabled = True
        Me.cbie.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbie.Location = New System.Drawing.Point(180, 232)
        Me.cbie.Name = "cbie"
        Me.cbie.Size = New System.Drawing.Size(134, 25)
        Me.cbie.TabIndex = 6
        '
        'cbcreatecontext
        '
        Me.cbcreatecontext.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbcreatecontext.FormattingEnabled = True
        Me.cbcreatecontext.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbcreatecontext.Location = New System.Drawing.Point(180, 169)
        Me.cbcreatecontext.Name = "cbcreatecontext"
        Me.cbcreatecontext.Size = New System.Drawing.Size(134, 25)
        Me.cbcreatecontext.TabIndex = 6
        '
        'cbcmd
        '
        Me.cbcmd.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbcmd.FormattingEnabled = True
        Me.cbcmd.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbcmd.Location = New System.Drawing.Point(180, 138)
        Me.cbcmd.Name = "cbcmd"
        Me.cbcmd.Size = New System.Drawing.Size(134, 25)
        Me.cbcmd.TabIndex = 6
        '
        'cbstickynotes
        '
        Me.cbstickynotes.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbstickynotes.FormattingEnabled = True
        Me.cbstickynotes.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbstickynotes.Location = New System.Drawing.Point(597, 200)
        Me.cbstickynotes.Name = "cbstickynotes"
        Me.cbstickynotes.Size = New System.Drawing.Size(134, 25)
        Me.cbstickynotes.TabIndex = 6
        '
        'cbcalculator
        '
        Me.cbcalculator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbcalculator.FormattingEnabled = True
        Me.cbcalculator.Items.AddRange(New Object() {"Top", "Middle", "Bottom"})
        Me.cbcalculator.Location = New System.Drawing.Point(180, 74)
        Me.cbcalculator.Name = "cbcalculator"
        Me.cbcalculator.Size = New System.Drawing.Size(134, 25)
        Me.cbcalculator.TabIndex = 6
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(587, 9)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(80, 30)
        Me.Label55.TabIndex = 5
        Me.Label55.Text = "Position"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(427, 9)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(52, 30)
        Me.Label54.TabIndex = 5
        Me.Label54.Text = "Item"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(177, 9)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(80, 30)
        Me.Label53.TabIndex = 5
        Me.Label53.Text = "Position"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Segoe UI Light", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(17, 9)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(52, 30)
        Me.Label52.TabIndex = 5
        Me.Label52.Text = "Item"
        '
        'soundrecorder
        '
        Me.soundrecorder.AutoSize = True
        Me.soundrecorder.Location = New System.Drawing.Point(433, 171)
        Me.soundrecorder.Name = "soundrecorder"
        Me.soundrecorder.Size = New System.Drawing.Size(125, 23)
        Me.soundrecorder.TabIndex = 0
        Me.soundrecorder.Text = "Sound Recorder"
        Me.soundrecorder.UseVisualStyleBackColor = True
        '
        'snipping
        '
        Me.snipping.AutoSize = True
        Me.snipping.Location = New System.Drawing.Point(433, 140)
        Me.snipping.Name = "snipping"
        Me.snipping.Size = New System.Drawing.Size(111, 23)
        Me.snipping.TabIndex = 0
        Me.snipping.Text = "Snipping Tool"
        Me.snipping.UseVisualStyleBackColor = True
        '
        'resmon
        '
        Me.resmon.AutoSize = True
        Me.resmon.Location = New System.Drawing.Point(433, 45)
        Me.resmon.Name = "resmon"
        Me.resmon.Size = New System.Drawing.Size(137, 23)
        Me.resmon.TabIndex = 0
        Me.resmon.Text = "Resource Monitor"
        Me.resmon.UseVisualStyleBackColor = True
        '
        'remotedesktop
        '
        Me.remotedesktop.AutoSize = True
        Me.remotedesktop.Location = New System.Drawing.Point(17, 488)
        Me.remotedesktop.Name = "remotedesktop"
        Me.remotedesktop.Size = New System.Drawing.Size(130, 23)
        Me.remotedesktop.TabIndex = 0
        Me.remotedesktop.Text = "Remote Desktop"
        Me.remotedesktop.UseVisualStyleBackColor = True
        '
        'regedit
        '
        Me.regedit.AutoSize = True
        Me.regedit.Location = New System.Drawing.Point(17, 457)
        Me.regedit.Name = "regedit"
        Me.regedit.Size = New System.Drawing.Size(117, 23)
        Me.regedit.TabIndex = 0
        Me.regedit.Text = "Registry Editor"
        Me.regedit.UseVisualStyleBackColor = True
        '
        'powershell
        '
        Me.powershell.AutoSize = True
        Me.powershell.Location = New System.Drawing.Point(17, 425)
        Me.powershell.Name = "powershell"
        Me.powershell.Size = New System.Drawing.Size(93, 23)
        Me.powershell.TabIndex = 0
        Me.powershell.Text = "Powershell"
        Me.powershell.UseVisualStyleBackColor = True
        '
        'wmp
        '
        Me.wmp.AutoSize = True
        Me.wmp.Location = New System.Drawing.Point(433, 298)
        Me.wmp.Name = "wmp"
        Me.wmp.Size = New System.Drawing.Size(167, 23)
        Me.wmp.TabIndex = 0
        Me.wmp.Text = "Windows Media Player"
        Me.wmp.UseVisualStyleBackColor = True
        '
        'paint1
        '
        Me.paint1.AutoSize = True
        Me.paint1.Location = New System.Drawing.Point(17, 393)
        Me.paint1.Name = "paint1"
        Me.paint1.Size = New System.Drawing.Size(59, 23)
        Me.paint1.TabIndex = 0
        Me.paint1.Text = "Paint"
        Me.paint1.UseVisualStyleBackColor = True
        '
        'onscreen
        '
        Me.onscreen.AutoSize = True
        Me.onscreen.Location = New System.Drawing.Point(17, 362)
        Me.onscreen.Name = "onscreen"
        Me.onscreen.Size = New System.Drawing.Size(155, 23)
        Me.onscreen.TabIndex = 0
        Me.onscreen.Text = "On-Screen Keyboard"
        Me.onscreen.UseVisualStyleBackColor = True
        '
        'explorer
        '
        Me.explorer.AutoSize = True
        Me.explorer.Location = New System.Drawing.Point(17, 204)
        Me.explorer.Name = "explorer"
        Me.explorer.Size = New System.Drawing.Size(101, 23)
        Me.explorer.TabIndex = 0
        Me.explorer.Text = "File Explorer"
        Me.explorer.UseVisualStyleBackColor = True
        '
        'notepad
        '
        Me.notepad.AutoSize = True
        Me.notepad.Location = New System.Drawing.Point(17, 330)
        Me.notepad.Name = "notepad"
        Me.notepad.Size = New System.Drawing.Size(81, 23)
        Me.notepad.TabIndex = 0
        Me.notepad.Text = "Notepad"
        Me.notepad.UseVisualStyleBackColor = True
        '
        'narrator
        '
        Me.narrator.AutoSize = True
        Me.narrator.Location = New System.Drawing.Point(17, 299)
        Me.narrator.Name = "narrator"
        Me.narrator.Size = New System.Drawing.Size(80, 23)
        Me.narrator.TabIndex = 0
        Me.narrator.Text = "Narrator"
        Me.narrator.UseVisualStyleBackColor = True
        '
        'systemrestore
        '
        Me.systemrestore.AutoSize = True
        Me.systemrestore.Location = New System.Drawing.Point(433, 234)
        Me.systemrestore.Name = "systemrestore"
        Me.systemrestore.Size = New System.Drawing.Size(122, 23)
        Me.systemrestore.TabIndex = 0
        Me.systemrestore.Text = "System Restore"
        Me.systemrestore.UseVisualStyleBackColor = True
        '
        'taskmgr
        '
        Me.taskmgr.AutoSize = True
        Me.taskmgr.Location = New System.Drawing.Point(433, 266)
        Me.taskmgr.Name = "taskmgr"
        Me.taskmgr.Size = New System.Drawing.Size(114, 23)
        Me.taskmgr.TabIndex = 0
        Me.taskmgr.Text = "Task Manager"
        Me.taskmgr.UseVisualStyleBackColor = True
        '
        'magnifier
        '
        Me.magnifier.AutoSize = True
        Me.magnifier.Location = New System.Drawing.Point(17, 267)
        Me.magnifier.Name = "magnifier"
        Me.magnifier.Size = New System.Drawing.Size(86, 23)
        Me.magnifier.TabIndex = 0
        Me.magnifier.Text = "Magnifier"
        Me.magnifier.UseVisualStyleBackColor = True
        '
        'iecontext
        '
        Me.iecontext.AutoSize = True
        Me.iecontext.Location = New System.Drawing.Point(17, 235)
        Me.iecontext.Name = "iecontext"
        Me.iecontext.Size = New System.Drawing.Size(130, 23)
        Me.iecontext.TabIndex = 0
        Me.iecontext.Text = "Internet Explorer"
        Me.iecontext.UseVisualStyleBackColor = True
        '
        'stickynotes
        '
        Me.stickynotes.AutoSize = True
        Me.stickynotes.Location = New System.Drawing.Point(433, 203)
        Me.stickynotes.Name = "stickynotes"
        Me.stickynotes.Size = New System.Drawing.Size(103, 23)
        Me.stickynotes.TabIndex = 0
        Me.stickynotes.Text = "Sticky Notes"
        Me.stickynotes.UseVisualStyleBackColor = True
        '
        'createrestorecontext
        '
        Me.createrestorecontext.AutoSize = True
        Me.createrestorecontext.Location = New System.Drawing.Point(17, 172)
        Me.createrestorecontext.Name = "createrestorecontext"
        Me.createrestorecontext.Size = New System.Drawing.Size(154, 23)
    End Sub
End Class
