Partial Class App1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'space
        '
        ToolTip12.SetToolTip(Me.space, "Clock present in taskbar will be shown in middle of Notification Area and it is " & _
                "temporary.")
        Me.space.UseVisualStyleBackColor = False
        '
        'clock
        '
        Me.clock.AutoSize = True
        Me.clock.BackColor = System.Drawing.Color.Transparent
        Me.clock.Location = New System.Drawing.Point(426, 22)
        Me.clock.Name = "clock"
        Me.clock.Size = New System.Drawing.Size(114, 23)
        Me.clock.TabIndex = 24
        Me.clock.Text = "Remove Clock"
        ToolTip12.SetToolTip(Me.clock, "This will remove the clock from taskbar temporarily.")
        Me.clock.UseVisualStyleBackColor = False
        '
        'taskbuttons
        '
        Me.taskbuttons.AutoSize = True
        Me.taskbuttons.BackColor = System.Drawing.Color.Transparent
        Me.taskbuttons.Location = New System.Drawing.Point(426, 46)
        Me.taskbuttons.Name = "taskbuttons"
        Me.taskbuttons.Size = New System.Drawing.Size(180, 23)
        Me.taskbuttons.TabIndex = 25
        Me.taskbuttons.Text = "Remove Taskbar Buttons"
        ToolTip12.SetToolTip(Me.taskbuttons, "This will remove some of items of notification area temporarily.")
        Me.taskbuttons.UseVisualStyleBackColor = False
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ComboBox2)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.removeactioncenter)
        Me.GroupBox5.Controls.Add(Me.removebattery)
        Me.GroupBox5.Controls.Add(Me.clockforever)
        Me.GroupBox5.Controls.Add(Me.network)
        Me.GroupBox5.Controls.Add(Me.volume)
        Me.GroupBox5.Controls.Add(Me.notifyarea)
        Me.GroupBox5.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(721, 147)
        Me.GroupBox5.TabIndex = 32
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Appearence"
        '
        'ComboBox2
        '
        Me.ComboBox2.DropDownHeight = 90
        Me.ComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.IntegralHeight = False
        Me.ComboBox2.ItemHeight = 17
        Me.ComboBox2.Items.AddRange(New Object() {"Always Group", "Group When Taskbar Is Full", "Never Group"})
        Me.ComboBox2.Location = New System.Drawing.Point(226, 106)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(244, 25)
        Me.ComboBox2.Sorted = True
        Me.ComboBox2.TabIndex = 16
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(9, 110)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(173, 19)
        Me.Label19.TabIndex = 15
        Me.Label19.Text = "Taskbar Buttons Grouping:"
        '
        'removeactioncenter
        '
        Me.removeactioncenter.AutoSize = True
        Me.removeactioncenter.BackColor = System.Drawing.Color.Transparent
        Me.removeactioncenter.Location = New System.Drawing.Point(12, 75)
        Me.removeactioncenter.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.removeactioncenter.Name = "removeactioncenter"
        Me.removeactioncenter.Size = New System.Drawing.Size(337, 23)
        Me.removeactioncenter.TabIndex = 27
        Me.removeactioncenter.Text = "Remove Action Center Icon From Notification Area"
        ToolTip12.SetToolTip(Me.removeactioncenter, "It will remove Action Center option present in notification area.")
        Me.removeactioncenter.UseVisualStyleBackColor = False
        '
        'removebattery
        '
        Me.removebattery.AutoSize = True
        Me.removebattery.BackColor = System.Drawing.Color.Transparent
        Me.removebattery.Location = New System.Drawing.Point(426, 75)
        Me.removebattery.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.removebattery.Name = "removebattery"
        Me.removebattery.Size = New System.Drawing.Size(308, 23)
        Me.removebattery.TabIndex = 27
        Me.removebattery.Text = "Remove Battery Meter From Notification Area"
        ToolTip12.SetToolTip(Me.removebattery, "It will remove battery icon from notification area.")
        Me.removebattery.UseVisualStyleBackColor = False
        '
        'clockforever
        '
        Me.clockforever.AutoSize = True
        Me.clockforever.BackColor = System.Drawing.Color.Transparent
        Me.clockforever.Location = New System.Drawing.Point(426, 50)
        Me.clockforever.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.clockforever.Name = "clockforever"
        Me.clockforever.Size = New System.Drawing.Size(256, 23)
        Me.clockforever.TabIndex = 27
        Me.clockforever.Text = "Remove Clock From Notification Area"
        ToolTip12.SetToolTip(Me.clockforever, "It will remove Clock icon from notification area.")
        Me.clockforever.UseVisualStyleBackColor = False
        '
        'network
        '
        Me.network.AutoSize = True
        Me.network.BackColor = System.Drawing.Color.Transparent
        Me.network.Location = New System.Drawing.Point(12, 50)
        Me.network.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.network.Name = "network"
        Me.network.Size = New System.Drawing.Size(305, 23)
        Me.network.TabIndex = 30
        Me.network.Text = "Remove Network Icon From Notification Area"
        ToolTip12.SetToolTip(Me.network, "It will delete Network icon present in notification area.")
        Me.network.UseVisualStyleBackColor = False
        '
        'volume
        '
        Me.volume.AutoSize = True
        Me.volume.BackColor = System.Drawing.Color.Transparent
        Me.volume.Location = New System.Drawing.Point(12, 25)
        Me.volume.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.volume.Name = "volume"
        Me.volume.Size = New System.Drawing.Size(300, 23)
        Me.volume.TabIndex = 31
        Me.volume.Text = "Remove Volume Icon From Notification Area"
        ToolTip12.SetToolTip(Me.volume, "It will remove Volume icon present in notification area.")
        Me.volume.UseVisualStyleBackColor = False
        '
        'notifyarea
        '
        Me.notifyarea.AutoSize = True
        Me.notifyarea.BackColor = System.Drawing.Color.Transparent
        Me.notifyarea.Location = New System.Drawing.Point(426, 25)
        Me.notifyarea.Margin = New System.Windows.Forms.Padding(2, 1, 2, 1)
        Me.notifyarea.Name = "notifyarea"
        Me.notifyarea.Size = New System.Drawing.Size(183, 23)
        Me.notifyarea.TabIndex = 26
        Me.notifyarea.Text = "Remove Notification Area"
        ToolTip12.SetToolTip(Me.notifyarea, "It will simply remove all objects present in notification area.")
        Me.notifyarea.UseVisualStyleBackColor = False
        '
        'FileExplorer
        '
        Me.FileExplorer.Controls.Add(Me.removeshortarrows)
        Me.FileExplorer.Controls.Add(Me.removeshortc)
        Me.FileExplorer.Controls.Add(Me.delpagefile)
        Me.FileExplorer.Controls.Add(Me.disableaeropeek)
        Me.FileExplorer.Controls.Add(Me.ComboBox3)
        Me.FileExplorer.Controls.Add(Me.Label20)
        Me.FileExplorer.Controls.Add(Me.changewindowpaddingsize)
        Me.FileExplorer.Controls.Add(Me.Label40)
        Me.FileExplorer.Controls.Add(Me.enablecheckbox)
        Me.FileExplorer.Controls.Add(Me.restorelastopened)
        Me.FileExplorer.Controls.Add(Me.lastactivewindow)
        Me.FileExplorer.Controls.Add(Me.showstatusbar)
        Me.FileExplorer.Controls.Add(Me.disableaerosnap)
        Me.FileExplorer.Controls.Add(Me.disableaeroshake)
        Me.FileExplorer.Controls.Add(Me.launchfoldersina)
        Me.FileExplorer.Controls.Add(Me.hidepreviewpane)
        Me.FileExplorer.Controls.Add(Me.disablefullrowsel)
        Me.FileExplorer.Controls.Add(Me.disableinfotipfor)
        Me.FileExplorer.Controls.Add(Me.dontshowlowdisk)
        Me.FileExplorer.Controls.Add(Me.enableautocolorization)
        Me.FileExplorer.Controls.Add(Me.showwindowsversion)
        Me.FileExplorer.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FileExplorer.Location = New System.Drawing.Point(4, 26)
        Me.FileExplorer.Margin = New System.Windows.Forms.Padding(2)
        Me.FileExplorer.Name = "FileExplorer"
        Me.FileExplorer.Size = New System.Drawing.Size(740, 538)
        Me.FileExplorer.TabIndex = 11
        Me.FileExplorer.Text = "File Explorer"
        Me.FileExplorer.UseVisualStyleBackColor = True
        '
        'removeshortarrows
        '
        Me.removeshortarrows.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.removeshortarrows.FlatAppearance.BorderSize = 2
        Me.removeshortarrows.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.removeshortarrows.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.removeshortarrows.Location = New System.Drawing.Point(18, 241)
        Me.removeshortarrows.Name = "removeshortarrows"
        Me.removeshortarrows.Size = New System.Drawing.Size(315, 36)
        Me.removeshortarrows.TabIndex = 19
        Me.removeshortarrows.Text = "Remove Shortcut Arrows From Shortcut Icons"
        Me.removeshortarrows.UseVisualStyleBackColor = True
        '
        'removeshortc
        '
        Me.removeshortc.AutoSize = True
        Me.removeshortc.Location = New System.Drawing.Point(446, 213)
        Me.removeshortc.Name = "removeshortc"
        Me.removeshortc.Size = New System.Drawing.Size(302, 23)
        Me.removeshortc.TabIndex = 0
        Me.removeshortc.Text = "Remove ""-Shortcut"" Suffix For New Shortcuts"
        ToolTip12.SetToolTip(Me.removeshortc, "New shortcuts won't have ""-Shortcut"" suffix after using this tweak.")
        Me.removeshortc.UseVisualStyleBackColor = True
        '
        'delpagefile
        '
        Me.delpagefile.AutoSize = True
        Me.delpagefile.Location = New System.Drawing.Point(18, 213)
        Me.delpagefile.Name = "delpagefile"
        Me.delpagefile.Size = New System.Drawing.Size(202, 23)
        Me.delpagefile.TabIndex = 0
        Me.delpagefile.Text = "Delete Pagefile At Shutdown"
        ToolTip12.SetToolTip(Me.delpagefile, "This will help you protecting your unsecured data by deleting pagefile which cont" & _
                "ains that data.")
        Me.delpagefile.UseVisualStyleBackColor = True
        '
        'disableaeropeek
        '
        Me.disableaeropeek.AutoSize = True
        Me.disableaeropeek.Location = New System.Drawing.Point(18, 70)
        Me.disableaeropeek.Margin = New System.Windows.Forms.Padding(2)
        Me.disableaeropeek.Name = "disableaeropeek"
        Me.disableaeropeek.Size = New System.Drawing.Size(188, 23)
        Me.disableaeropeek.TabIndex = 18
        Me.disableaeropeek.Text = "Disable Aero Peek Feature"
        ToolTip12.SetToolTip(Me.disableaeropeek, "This option will disable the preview of desktop when cursor is placed over 'Show " & _
                "Desktop' button (not clicked!) present in bottom right corner.")
        Me.disableaeropeek.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"Before Labels", "After Labels", "Don't Show"})
        Me.ComboBox3.Location = New System.Drawing.Point(166, 291)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(197, 25)
        Me.ComboBox3.TabIndex = 15
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(19, 297)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(132, 19)
        Me.Label20.TabIndex = 14
        Me.Label20.Text = "Tweak Drive Letters:"
        '
        'changewindowpaddingsize
        '
        Me.changewindowpaddingsize.Items.Add("50")
        Me.changewindowpaddingsize.Items.Add("49")
        Me.changewindowpaddingsize.Items.Add("48")
        Me.changewindowpaddingsize.Items.Add("47")
        Me.changewindowpaddingsize.Items.Add("46")
        Me.changewindowpaddingsize.Items.Add("45")
        Me.changewindowpaddingsize.Items.Add("44")
        Me.changewindowpaddingsize.Items.Add("43")
        Me.changewindowpaddingsize.Items.Add("42")
        Me.changewindowpaddingsize.Items.Add("41")
        Me.changewindowpaddingsize.Items.Add("40")
        Me.changewindowpaddingsize.Items.Add("39")
        Me.changewindowpaddingsize.Items.Add("38")
        Me.changewindowpaddingsize.Items.Add("37")
        Me.changewindowpaddingsize.Items.Add("36")
        Me.changewindowpaddingsize.Items.Add("35")
        Me.changewindowpaddingsize.Items.Add("34")
        Me.changewindowpaddingsize.Items.Add("33")
        Me.changewindowpaddingsize.Items.Add("32")
        Me.changewindowpaddingsize.Items.Add("31")
        Me.changewindowpaddingsize.Items.Add("30")
        Me.changewindowpaddingsize.Items.Add("29")
        Me.changewindowpaddingsize.Items.Add("28")
        Me.changewindowpaddingsize.Items.Add("27")
        Me.changewindowpaddingsize.Items.Add("26")
        Me.changewindowpaddingsize.Items.Add("25")
        Me.changewindowpaddingsize.Items.Add("24")
        Me.changewindowpaddingsize.Items.Add("23")
        Me.changewindowpaddingsize.Items.Add("22")
        Me.changewindowpaddingsize.Items.Add("21")
        Me.changewindowpaddingsize.Items.Add("20")
        Me.changewindowpaddingsize.Items.Add("19")
        Me.changewindowpaddingsize.Items.Add("18")
        Me.changewindowpaddingsize.Items.Add("17")
        Me.changewindowpaddingsize.Items.Add("16")
        Me.changewindowpaddingsize.Items.Add("15")
        Me.changewindowpaddingsize.Items.Add("14")
        Me.changewindowpaddingsize.Items.Add("13")
        Me.changewindowpaddingsize.Items.Add("12")
        Me.changewindowpaddingsize.Items.Add("11")
        Me.changewindowpaddingsize.Items.Add("10")
        Me.changewindowpaddingsize.Items.Add("9")
        Me.changewindowpaddingsize.Items.Add("8")
        Me.changewindowpaddingsize.Items.Add("7")
        Me.changewindowpaddingsize.Items.Add("6")
        Me.changewindowpaddingsize.Items.Add("5")
        Me.changewindowpaddingsize.Items.Add("4")
        Me.changewindowpaddingsize.Items.Add("3")
        Me.changewindowpaddingsize.Items.Add("2")
        Me.changewindowpaddingsize.Items.Add("1")
        Me.changewindowpaddingsize.Location = New System.Drawing.Point(671, 291)
        Me.changewindowpaddingsize.Name = "changewindowpaddingsize"
        Me.changewindowpaddingsize.Size = New System.Drawing.Size(51, 25)
        Me.changewindowpaddingsize.TabIndex = 8
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(443, 297)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(194, 19)
        Me.Label40.TabIndex = 7
        Me.Label40.Text = "Change Window Padding Size:"
        ToolTip12.SetToolTip(Me.Label40, "This feature, in short, used to increase the border width of all applications us" & _
                "ed by Windows.")
        '
        'enablecheckbox
        '
        Me.enablecheckbox.AutoSize = True
        Me.enablecheckbox.Location = New System.Drawing.Point(446, 185)
        Me.enablecheckbox.Margin = New System.Windows.Forms.Padding(2)
        Me.enablecheckbox.Name = "enablecheckbox"
        Me.enablecheckbox.Size = New System.Drawing.Size(244, 23)
        Me.enablecheckbox.TabIndex = 6
        Me.enablecheckbox.Text = "Enable Check Boxes To Select Items"
        ToolTip12.SetToolTip(Me.enablecheckbox, "This option enables check boxes for all files and folders in File Explorer so tha" & _
                "t they can be selected easily.")
        Me.enablecheckbox.UseVisualStyleBackColor = True
        '
        'restorelastopened
        '
        Me.restorelastopened.AutoSize = True
        Me.restorelastopened.Location = New System.Drawing.Point(18, 185)
        Me.restorelastopened.Margin = New System.Windows.Forms.Padding(2)
        Me.restorelastopened.Name = "restorelastopened"
        Me.restorelastopened.Size = New System.Drawing.Size(271, 23)
        Me.restorelastopened.TabIndex = 6
        Me.restorelastopened.Text = "Restore Last Opened Folders At Startup"
        ToolTip12.SetToolTip(Me.restorelastopened, "This option controls whether Windows will attempt to re-open any folders that wer" & _
                "e already open when the system was last shutdown.")
        Me.restorelastopened.UseVisualStyleBackColor = True
        '
        'lastactivewindow
        '
        Me.lastactivewindow.AutoSize = True
        Me.lastactivewindow.Location = New System.Drawing.Point(18, 156)
        Me.lastactivewindow.Margin = New System.Windows.Forms.Padding(2)
        Me.lastactivewindow.Name = "lastactivewindow"
        Me.lastactivewindow.Size = New System.Drawing.Size(345, 23)
        Me.lastactivewindow.TabIndex = 6
        Me.lastactivewindow.Text = "Make Taskbar Button Switch To Last Active Window"
        ToolTip12.SetToolTip(Me.lastactivewindow, "After applying this, when you click an application opened in Taskbar, last opened" & _
                " application will come forward.")
        Me.lastactivewindow.UseVisualStyleBackColor = True
        '
        'showstatusbar
        '
        Me.showstatusbar.AutoSize = True
        Me.showstatusbar.Location = New System.Drawing.Point(446, 127)
        Me.showstatusbar.Margin = New System.Windows.Forms.Padding(2)
        Me.showstatusbar.Name = "showstatusbar"
        Me.showstatusbar.Size = New System.Drawing.Size(220, 23)
        Me.showstatusbar.TabIndex = 6
        Me.showstatusbar.Text = "Show Status Bar In File Explorer"
        ToolTip12.SetToolTip(Me.showstatusbar, "Status Bar shows information about currently selected file(s)")
        Me.showstatusbar.UseVisualStyleBackColor = True
        '
        'disableaerosnap
        '
        Me.disableaerosnap.AutoSize = True
        Me.disableaerosnap.Location = New System.Drawing.Point(446, 98)
        Me.disableaerosnap.Margin = New System.Windows.Forms.Padding(2)
        Me.disableaerosnap.Name = "disableaerosnap"
        Me.disableaerosnap.Size = New System.Drawing.Size(185, 23)
        Me.disableaerosnap.TabIndex = 6
        Me.disableaerosnap.Text = "Disable AeroSnap Feature"
        ToolTip12.SetToolTip(Me.disableaerosnap, "Aero Snap is a feature of Windows 7 and later which allows you to fill the window" & _
                " by dragging to the top left or top right corner")
        Me.disableaerosnap.UseVisualStyleBackColor = True
        '
        'disableaeroshake
        '
        Me.disableaeroshake.AutoSize = True
        Me.disableaeroshake.Location = New System.Drawing.Point(446, 12)
        Me.disableaeroshake.Margin = New System.Windows.Forms.Padding(2)
        Me.disableaeroshake.Name = "disableaeroshake"
        Me.disableaeroshake.Size = New System.Drawing.Size(190, 23)
        Me.disableaeroshake.TabIndex = 6
        Me.disableaeroshake.Text = "Disable Aeroshake Feature"
        ToolTip12.SetToolTip(Me.disableaeroshake, "AeroShake is a way to minimize all open windows on your desktop except the one th" & _
                "at's ""shaken."" Just move a window up and down from title bar and all other windo" & _
                "ws should be minimised")
        Me.disableaeroshake.UseVisualStyleBackColor = True
        '
        'launchfoldersina
        '
        Me.launchfoldersina.AutoSize = True
        Me.launchfoldersina.Location = New System.Drawing.Point(446, 156)
        Me.launchfoldersina.Margin = New System.Windows.Forms.Padding(2)
        Me.launchfoldersina.Name = "launchfoldersina"
        Me.launchfoldersina.Size = New System.Drawing.Size(256, 23)
        Me.launchfoldersina.TabIndex = 6
        Me.launchfoldersina.Text = "Launch Folders In A Separate Process"
        ToolTip12.SetToolTip(Me.launchfoldersina, "It will prevent system freeze by making separate instances of Windows Explorer. H" & _
                "owever, it consumes some MBs of memory.")
        Me.launchfoldersina.UseVisualStyleBackColor = True
        '
        'hidepreviewpane
        '
        Me.hidepreviewpane.AutoSize = True
        Me.hidepreviewpane.Location = New System.Drawing.Point(446, 41)
        Me.hidepreviewpane.Margin = New System.Windows.Forms.Padding(2)
        Me.hidepreviewpane.Name = "hidepreviewpane"
        Me.hidepreviewpane.Size = New System.Drawing.Size(141, 23)
        Me.hidepreviewpane.TabIndex = 6
        Me.hidepreviewpane.Text = "Hide Preview Pane"
        ToolTip12.SetToolTip(Me.hidepreviewpane, "It hides the preview pane of File Explorer.")
        Me.hidepreviewpane.UseVisualStyleBackColor = True
        '
        'disablefullrowsel
        '
        Me.disablefullrowsel.AutoSize = True
        Me.disablefullrowsel.Location = New System.Drawing.Point(446, 70)
        Me.disablefullrowsel.Margin = New System.Windows.Forms.Padding(2)
        Me.disablefullrowsel.Name = "disablefullrowsel"
        Me.disablefullrowsel.Size = New System.Drawing.Size(204, 23)
        Me.disablefullrowsel.TabIndex = 6
        Me.disablefullrowsel.Text = "Disable Full Row Select Items"
        ToolTip12.SetToolTip(Me.disablefullrowsel, "Normally, when you select a file in File Explorer, the complete row gets selected" & _
                " when in details view. After using this, complete row willn't be selected.")
        Me.disablefullrowsel.UseVisualStyleBackColor = True
        '
        'disableinfotipfor
        '
        Me.disableinfotipfor.AutoSize = True
        Me.disableinfotipfor.Location = New System.Drawing.Point(18, 127)
        Me.disableinfotipfor.Margin = New System.Windows.Forms.Padding(2)
        Me.disableinfotipfor.Name = "disableinfotipfor"
        Me.disableinfotipfor.Size = New System.Drawing.Size(208, 23)
        Me.disableinfotipfor.TabIndex = 6
        Me.disableinfotipfor.Text = "Disable Info Tip For Shortcuts"
        ToolTip12.SetToolTip(Me.disableinfotipfor, "It will disable the location tip (when you hover) for shortcuts.")
        Me.disableinfotipfor.UseVisualStyleBackColor = True
        '
        'dontshowlowdisk
        '
        Me.dontshowlowdisk.AutoSize = True
        Me.dontshowlowdisk.Location = New System.Drawing.Point(18, 98)
        Me.dontshowlowdisk.Margin = New System.Windows.Forms.Padding(2)
        Me.dontshowlowdisk.Name = "dontshowlowdisk"
        Me.dontshowlowdisk.Size = New System.Drawing.Size(259, 23)
        Me.dontshowlowdisk.TabIndex = 6
        Me.dontshowlowdisk.Text = "Don't Show Low Disk Space Warnings"
        ToolTip12.SetToolTip(Me.dontshowlowdisk, "When free space is low in a drive, Windows shows notification for it. This option" & _
                " will simply disable this notification.")
        Me.dontshowlowdisk.UseVisualStyleBackColor = True
        '
        'enableautocolorization
        '
        Me.enableautocolorization.AutoSize = True
        Me.enableautocolorization.Location = New System.Drawing.Point(18, 41)
        Me.enableautocolorization.Margin = New System.Windows.Forms.Padding(2)
        Me.enableautocolorization.Name = "enableautocolorization"
        Me.enableautocolorization.Size = New System.Drawing.Size(181, 23)
        Me.enableautocolorization.TabIndex = 0
        Me.enableautocolorization.Text = "Enable Auto-Colorization"
        ToolTip12.SetToolTip(Me.enableautocolorization, "It's a feature of Windows 8 to automatically colourize Window Color the same as t" & _
                "hat of matching color of Wallpaper.")
        Me.enableautocolorization.UseVisualStyleBackColor = True
        '
        'showwindowsversion
        '
        Me.showwindowsversion.AutoSize = True
        Me.showwindowsversion.Location = New System.Drawing.Point(18, 12)
        Me.showwindowsversion.Margin = New System.Windows.Forms.Padding(2)
        Me.showwindowsversion.Name = "showwindowsversion"
        Me.showwindowsversion.Size = New System.Drawing.Size(249, 23)
        Me.showwindowsversion.TabIndex = 0
        Me.showwindowsversion.Text = "Show Windows Version On Desktop"
        ToolTip12.SetToolTip(Me.showwindowsversion, "After using this option, Windows Version including build number will become visib" & _
                "le on the bottom right of the desktop.")
        Me.showwindowsversion.UseVisualStyleBackColor = True
        '
        'ModernUI
        '
        Me.ModernUI.Controls.Add(Me.GroupBox18)
        Me.ModernUI.Controls.Add(Me.GroupBox15)
        Me.ModernUI.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ModernUI.Location = New System.Drawing.Point(4, 26)
        Me.ModernUI.Margin = New System.Windows.Forms.Padding(2)
        Me.ModernUI.Name = "ModernUI"
        Me.ModernUI.Size = New System.Drawing.Size(740, 538)
        Me.ModernUI.TabIndex = 16
        Me.ModernUI.Text = "Modern UI"
        Me.ModernUI.UseVisualStyleBackColor = True
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.clearrecentlistitems)
        Me.GroupBox18.Controls.Add(Me.Label46)
        Me.GroupBox18.Controls.Add(Me.Label45)
        Me.GroupBox18.Controls.Add(Me.enablefirstsignin)
        Me.GroupBox18.Controls.Add(Me.disablehibernate)
        Me.GroupBox18.Controls.Add(Me.disablepasswordreveal)
        Me.GroupBox18.Controls.Add(Me.turnonsmartscreenfilterstore)
        Me.GroupBox18.Controls.Add(Me.disablechangingstart)
        Me.GroupBox18.Controls.Add(Me.enabletilelock)
        Me.GroupBox18.Controls.Add(Me.disablelookfor)
        Me.GroupBox18.Controls.Add(Me.disabletoastnotify)
        Me.GroupBox18.Controls.Add(Me.disableyouhavenew)
        Me.GroupBox18.Controls.Add(Me.notificationsdisplay)
        Me.GroupBox18.Location = New System.Drawing.Point(12, 201)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(715, 318)
        Me.GroupBox18.TabIndex = 7
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "Miscellaneous"
        '
        'clearrecentlistitems
        '
        Me.clearrecentlistitems.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.clearrecentlistitems.FlatAppearance.BorderSize = 2
        Me.clearrecentlistitems.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.clearrecentlistitems.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.clearrecentlistitems.Location = New System.Drawing.Point(377, 194)
        Me.clearrecentlistitems.Name = "clearrecentlistitems"
        Me.clearrecentlistitems.Size = New System.Drawing.Size(318, 33)
        Me.clearrecentlistitems.TabIndex = 6
        Me.clearrecentlistitems.Text = "Clear ""Recent"" List Items Present In PC Settings"
        Me.clearrecentlistitems.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(638, 160)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(57, 19)
        Me.Label46.TabIndex = 9
        Me.Label46.Text = "Label46"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(19, 160)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(189, 19)
        Me.Label45.TabIndex = 7
        Me.Label45.Text = "Set Notifications Display Time"
        '
        'enablefirstsignin
        '
        Me.enablefirstsignin.AutoSize = True
        Me.enablefirstsignin.Location = New System.Drawing.Point(12, 29)
        Me.enablefirstsignin.Margin = New System.Windows.Forms.Padding(2)
        Me.enablefirstsignin.Name = "enablefirstsignin"
        Me.enablefirstsignin.Size = New System.Drawing.Size(436, 23)
        Me.enablefirstsignin.TabIndex = 4
        Me.enablefirstsignin.Text = "Enable First Sign-In Animation When New User Account Is Created"
        ToolTip12.SetToolTip(Me.enablefirstsignin, "Use this to enable or disable the first sign in animation of every new user accou" & _
                "nt like Hi! Just A Moment! etc,")
        Me.enablefirstsignin.UseVisualStyleBackColor = True
        '
        'disablehibernate
        '
        Me.disablehibernate.AutoSize = True
        Me.disablehibernate.Location = New System.Drawing.Point(12, 59)
        Me.disablehibernate.Margin = New System.Windows.Forms.Padding(2)
        Me.disablehibernate.Name = "disablehibernate"
        Me.disablehibernate.Size = New System.Drawing.Size(190, 23)
        Me.disablehibernate.TabIndex = 5
        Me.disablehibernate.Text = "Disable Hibernate Feature "
        ToolTip12.SetToolTip(Me.disablehibernate, "It will simply disable Hibernation.")
        Me.disablehibernate.UseVisualStyleBackColor = True
        '
        'disablepasswordreveal
        '
        Me.disablepasswordreveal.AutoSize = True
        Me.disablepasswordreveal.Location = New System.Drawing.Point(12, 284)
        Me.disablepasswordreveal.Margin = New System.Windows.Forms.Padding(2)
        Me.disablepasswordreveal.Name = "disablepasswordreveal"
        Me.disablepasswordreveal.Size = New System.Drawing.Size(223, 23)
        Me.disablepasswordreveal.TabIndex = 2
        Me.disablepasswordreveal.Text = "Disable Password Reveal Button"
        ToolTip12.SetToolTip(Me.disablepasswordreveal, "Password Reveal is a button which appear on login screen when you're typing the p" & _
                "assword. It helps in seeing the actually written password than dots.")
        Me.disablepasswordreveal.UseVisualStyleBackColor = True
        '
        'turnonsmartscreenfilterstore
        '
        Me.turnonsmartscreenfilterstore.AutoSize = True
        Me.turnonsmartscreenfilterstore.Location = New System.Drawing.Point(377, 284)
        Me.turnonsmartscreenfilterstore.Margin = New System.Windows.Forms.Padding(2)
        Me.turnonsmartscreenfilterstore.Name = "turnonsmartscreenfilterstore"
        Me.turnonsmartscreenfilterstore.Size = New System.Drawing.Size(348, 23)
        Me.turnonsmartscreenfilterstore.TabIndex = 2
        Me.turnonsmartscreenfilterstore.Text = "Turn On SmartScreen Filter For Windows Store Apps"
        ToolTip12.SetToolTip(Me.turnonsmartscreenfilterstore, "Smartscreen filter for Windows Store apps will be used to scan the app for any vi" & _
                "ruses or malwares.")
        Me.turnonsmartscreenfilterstore.UseVisualStyleBackColor = True
        '
        'disablechangingstart
        '
        Me.disablechangingstart.AutoSize = True
        Me.disablechangingstart.Location = New System.Drawing.Point(12, 256)
        Me.disablechangingstart.Margin = New System.Windows.Forms.Padding(2)
        Me.disablechangingstart.Name = "disablechangingstart"
        Me.disablechangingstart.Size = New System.Drawing.Size(289, 23)
        Me.disablechangingstart.TabIndex = 2
        Me.disablechangingstart.Text = "Disable Changing Start Screen Background"
        ToolTip12.SetToolTip(Me.disablechangingstart, "It will restrict changing Start Screen Background Image")
        Me.disablechangingstart.UseVisualStyleBackColor = True
        '
        'enabletilelock
        '
        Me.enabletilelock.AutoSize = True
        Me.enabletilelock.Location = New System.Drawing.Point(12, 229)
        Me.enabletilelock.Margin = New System.Windows.Forms.Padding(2)
        Me.enabletilelock.Name = "enabletilelock"
        Me.enabletilelock.Size = New System.Drawing.Size(375, 23)
        Me.enabletilelock.TabIndex = 2
        Me.enabletilelock.Text = "Lock Start Screen Tiles So That They Can't Be Rearranged"
        ToolTip12.SetToolTip(Me.enabletilelock, "It will lock start screen tiles so that they can't be rearranged.")
        Me.enabletilelock.UseVisualStyleBackColor = True
        '
        'disablelookfor
        '
        Me.disablelookfor.AutoSize = True
        Me.disablelookfor.Location = New System.Drawing.Point(12, 87)
        Me.disablelookfor.Margin = New System.Windows.Forms.Padding(2)
        Me.disablelookfor.Name = "disablelookfor"
        Me.disablelookfor.Size = New System.Drawing.Size(485, 23)
        Me.disablelookfor.TabIndex = 2
        Me.disablelookfor.Text = "Disable ""Look for an app in the Store"" When Unknown File Type Is Opened"
        ToolTip12.SetToolTip(Me.disablelookfor, "When you open a file of unknown type, you're greeted with a no. of suggestions be" & _
                "low which there is ""Look for an app in the Store"". This option will remove that.")
        Me.disablelookfor.UseVisualStyleBackColor = True
        '
        'disabletoastnotify
        '
        Me.disabletoastnotify.AutoSize = True
        Me.disabletoastnotify.Location = New System.Drawing.Point(12, 201)
        Me.disabletoastnotify.Margin = New System.Windows.Forms.Padding(2)
        Me.disabletoastnotify.Name = "disabletoastnotify"
        Me.disabletoastnotify.Size = New System.Drawing.Size(189, 23)
        Me.disabletoastnotify.TabIndex = 2
        Me.disabletoastnotify.Text = "Disable Toast Notifications"
        ToolTip12.SetToolTip(Me.disabletoastnotify, "Toast Notifications is a new feature of Windows 8 which shows notifications from " & _
                "Modern apps. This tweak will do the same as its name.")
        Me.disabletoastnotify.UseVisualStyleBackColor = True
        '
        'disableyouhavenew
        '
        Me.disableyouhavenew.AutoSize = True
        Me.disableyouhavenew.Location = New System.Drawing.Point(12, 116)
        Me.disableyouhavenew.Margin = New System.Windows.Forms.Padding(2)
        Me.disableyouhavenew.Name = "disableyouhavenew"
        Me.disableyouhavenew.Size = New System.Drawing.Size(462, 23)
        Me.disableyouhavenew.TabIndex = 2
        Me.disableyouhavenew.Text = "Disable ""You have new apps that can open this type of file"" Notification"
        ToolTip12.SetToolTip(Me.disableyouhavenew, "Toast Notifications is a new feature of Windows 8 which shows notifications from " & _
                "Modern apps. This tweak will do the same as its name.")
        Me.disableyouhavenew.UseVisualStyleBackColor = True
        '
        'notificationsdisplay
        '
        Me.notificationsdisplay.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.notificationsdisplay.Location = New System.Drawing.Point(222, 158)
        Me.notificationsdisplay.Maximum = 300
        Me.notificationsdisplay.Minimum = 5
        Me.notificationsdisplay.Name = "notificationsdisplay"
        Me.notificationsdisplay.Size = New System.Drawing.Size(397, 50)
        Me.notificationsdisplay.TabIndex = 8
        Me.notificationsdisplay.TickStyle = System.Windows.Forms.TickStyle.None
        Me.notificationsdisplay.Value = 5
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.disablechanginglockscreenim)
        Me.GroupBox15.Controls.Add(Me.slideshowdura)
        Me.GroupBox15.Controls.Add(Me.disablelockscr)
        Me.GroupBox15.Controls.Add(Me.Label31)
        Me.GroupBox15.Controls.Add(Me.enableuserswitching)
        Me.GroupBox15.Controls.Add(Me.Label32)
        Me.GroupBox15.Controls.Add(Me.Label30)
        Me.GroupBox15.Controls.Add(Me.usethosepicswhich)
        Me.GroupBox15.Controls.Add(Me.sevenonbattery)
        Me.GroupBox15.Controls.Add(Me.enableslideshow)
        Me.GroupBox15.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox15.Size = New System.Drawing.Size(715, 185)
        Me.GroupBox15.TabIndex = 5
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "Lock Screen"
        '
        'disablechanginglockscreenim
        '
        Me.disablechanginglockscreenim.AutoSize = True
        Me.disablechanginglockscreenim.Location = New System.Drawing.Point(12, 55)
        Me.disablechanginglockscreenim.Margin = New System.Windows.Forms.Padding(2)
        Me.disablechanginglockscreenim.Name = "disablechanginglockscreenim"
        Me.disablechanginglockscreenim.Size = New System.Drawing.Size(253, 23)
        Me.disablechanginglockscreenim.TabIndex = 0
        Me.disablechanginglockscreenim.Text = "Disable Changing Lock Screen Image"
        ToolTip12.SetToolTip(Me.disablechanginglockscreenim, "This option will restrict others from chaning lock screen image through PC Settin" & _
                "gs.")
        Me.disablechanginglockscreenim.UseVisualStyleBackColor = True
        '
        'slideshowdura
        '
        Me.slideshowdura.Location = New System.Drawing.Point(532, 115)
        Me.slideshowdura.Margin = New System.Windows.Forms.Padding(2)
        Me.slideshowdura.Maximum = New Decimal(New Integer() {300, 0, 0, 0})
        Me.slideshowdura.Name = "slideshowdura"
        Me.slideshowdura.Size = New System.Drawing.Size(43, 25)
        Me.slideshowdura.TabIndex = 2
        Me.slideshowdura.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'disablelockscr
        '
        Me.disablelockscr.AutoSize = True
        Me.disablelockscr.Location = New System.Drawing.Point(12, 26)
        Me.disablelockscr.Margin = New System.Windows.Forms.Padding(2)
        Me.disablelockscr.Name = "disablelockscr"
        Me.disablelockscr.Size = New System.Drawing.Size(148, 23)
        Me.disablelockscr.TabIndex = 0
        Me.disablelockscr.Text = "Disable Lock Screen"
        ToolTip12.SetToolTip(Me.disablelockscr, "It will simply disable Lock Screen presented at the start of Windows 8.1")
        Me.disablelockscr.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Segoe UI Semilight", 9.25!)
        Me.Label31.Location = New System.Drawing.Point(581, 124)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(57, 19)
        Me.Label31.TabIndex = 1
        Me.Label31.Text = "minutes"
        '
        'enableuserswitching
        '
        Me.enableuserswitching.Location = New System.Drawing.Point(12, 82)
        Me.enableuserswitching.Margin = New System.Windows.Forms.Padding(2)
        Me.enableuserswitching.Name = "enableuserswitching"
        Me.enableuserswitching.Size = New System.Drawing.Size(347, 43)
        Me.enableuserswitching.TabIndex = 3
        Me.enableuserswitching.Text = "Enable User Switching So That User List Appears On Logon"
        ToolTip12.SetToolTip(Me.enableuserswitching, "It will make users list appear to choose on logon.")
        Me.enableuserswitching.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Segoe UI Semilight", 9.25!)
        Me.Label32.Location = New System.Drawing.Point(383, 151)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(294, 19)
        Me.Label32.TabIndex = 1
        Me.Label32.Text = "(Set to 0 if you want to let slideshow always on)"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(383, 118)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(130, 19)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "Slideshow Duration:"
        '
        'usethosepicswhich
        '
        Me.usethosepicswhich.AutoSize = True
        Me.usethosepicswhich.Location = New System.Drawing.Point(387, 82)
        Me.usethosepicswhich.Margin = New System.Windows.Forms.Padding(2)
        Me.usethosepicswhich.Name = "usethosepicswhich"
        Me.usethosepicswhich.Size = New System.Drawing.Size(307, 23)
        Me.usethosepicswhich.TabIndex = 0
        Me.usethosepicswhich.Text = "Use Those Pictures Which Fits Best On Screen"
        ToolTip12.SetToolTip(Me.usethosepicswhich, "This option will select the best pictures for slideshow to be shown.")
        Me.usethosepicswhich.UseVisualStyleBackColor = True
        '
        'sevenonbattery
        '
        Me.sevenonbattery.AutoSize = True
        Me.sevenonbattery.Location = New System.Drawing.Point(387, 55)
        Me.sevenonbattery.Margin = New System.Windows.Forms.Padding(2)
        Me.sevenonbattery.Name = "sevenonbattery"
        Me.sevenonbattery.Size = New System.Drawing.Size(236, 23)
        Me.sevenonbattery.TabIndex = 0
        Me.sevenonbattery.Text = "Enable Slideshow Even On Battery"
        ToolTip12.SetToolTip(Me.sevenonbattery, "This option will let slideshow run even when your laptop is not on charging.")
        Me.sevenonbattery.UseVisualStyleBackColor = True
        '
        'enableslideshow
        '
        Me.enableslideshow.AutoSize = True
        Me.enableslideshow.Location = New System.Drawing.Point(387, 26)
        Me.enableslideshow.Margin = New System.Windows.Forms.Padding(2)
        Me.enableslideshow.Name = "enableslideshow"
        Me.enableslideshow.Size = New System.Drawing.Size(132, 23)
        Me.enableslideshow.TabIndex = 0
        Me.enableslideshow.Text = "Enable Slideshow"
        ToolTip12.SetToolTip(Me.enableslideshow, "It will enable Slideshow of pictures given in PC Settings on Lock Screen.")
        Me.enableslideshow.UseVisualStyleBackColor = True
        '
        'Start1
        '
        Me.Start1.Controls.Add(Me.GroupBox16)
        Me.Start1.Controls.Add(Me.GroupBox17)
        Me.Start1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Start1.Location = New System.Drawing.Point(4, 26)
        Me.Start1.Margin = New System.Windows.Forms.Padding(2)
        Me.Start1.Name = "Start1"
        Me.Start1.Size = New System.Drawing.Size(740, 538)
        Me.Start1.TabIndex = 13
        Me.Start1.Text = "Start Screen 1"
        Me.Start1.UseVisualStyleBackColor = True
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.dontreplacecmd)
        Me.GroupBox16.Controls.Add(Me.showcharms)
        Me.GroupBox16.Controls.Add(Me.showdesktopback)
        Me.GroupBox16.Controls.Add(Me.switchbtwrecentapps)
        Me.GroupBox16.Controls.Add(Me.listdesktopapps)
        Me.GroupBox16.Controls.Add(Me.gotodesktopinstead)
        Me.GroupBox16.Controls.Add(Me.showtheapps)
        Me.GroupBox16.Location = New System.Drawing.Point(11, 251)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(710, 231)
        Me.GroupBox16.TabIndex = 6
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "Navigation"
        '
        'dontreplacecmd
        '
        Me.dontreplacecmd.AutoSize = True
        Me.dontreplacecmd.Location = New System.Drawing.Point(11, 191)
        Me.dontreplacecmd.Margin = New System.Windows.Forms.Padding(2)
        Me.dontreplacecmd.Name = "dontreplacecmd"
        Me.dontreplacecmd.Size = New System.Drawing.Size(522, 23)
        Me.dontreplacecmd.TabIndex = 7
        Me.dontreplacecmd.Text = "Don't Replace Command Prompt With Windows PowerShell On The WinX Menu "
        ToolTip12.SetToolTip(Me.dontreplacecmd, "It control whether to show CMD or Windows PowerShell in WinX menu.")
        Me.dontreplacecmd.UseVisualStyleBackColor = True
        '
        'showcharms
        '
        Me.showcharms.AutoSize = True
        Me.showcharms.Location = New System.Drawing.Point(11, 26)
        Me.showcharms.Margin = New System.Windows.Forms.Padding(2)
        Me.showcharms.Name = "showcharms"
        Me.showcharms.Size = New System.Drawing.Size(370, 23)
        Me.showcharms.TabIndex = 6
        Me.showcharms.Text = "When I Point To Upper-Right Corner, Show The Charms"
        ToolTip12.SetToolTip(Me.showcharms, "It will help controlling charms bar from upper-right corner.")
        Me.showcharms.UseVisualStyleBackColor = True
        '
        'showdesktopback
        '
        Me.showdesktopback.AutoSize = True
        Me.showdesktopback.Location = New System.Drawing.Point(11, 163)
        Me.showdesktopback.Margin = New System.Windows.Forms.Padding(2)
        Me.showdesktopback.Name = "showdesktopback"
        Me.showdesktopback.Size = New System.Drawing.Size(366, 23)
        Me.showdesktopback.TabIndex = 8
        Me.showdesktopback.Text = "Show Desktop Background As Start Screen Background"
        ToolTip12.SetToolTip(Me.showdesktopback, "Start Screen's background image will be the same as desktop background image.")
        Me.showdesktopback.UseVisualStyleBackColor = True
        '
        'switchbtwrecentapps
        '
        Me.switchbtwrecentapps.AutoSize = True
        Me.switchbtwrecentapps.Location = New System.Drawing.Point(11, 53)
        Me.switchbtwrecentapps.Margin = New System.Windows.Forms.Padding(2)
        Me.switchbtwrecentapps.Name = "switchbtwrecentapps"
        Me.switchbtwrecentapps.Size = New System.Drawing.Size(427, 23)
        Me.switchbtwrecentapps.TabIndex = 5
        Me.switchbtwrecentapps.Text = "When I Click Upper-Left Corner, Switch Between My Recent Apps"
        ToolTip12.SetToolTip(Me.switchbtwrecentapps, "It will help controlling switching between recent apps.")
        Me.switchbtwrecentapps.UseVisualStyleBackColor = True
        '
        'listdesktopapps
        '
        Me.listdesktopapps.AutoSize = True
        Me.listdesktopapps.Location = New System.Drawing.Point(11, 135)
        Me.listdesktopapps.Margin = New System.Windows.Forms.Padding(2)
        Me.listdesktopapps.Name = "listdesktopapps"
        Me.listdesktopapps.Size = New System.Drawing.Size(468, 23)
        Me.listdesktopapps.TabIndex = 9
        Me.listdesktopapps.Text = "List Desktop Apps First In The Apps View When It's Sorted by Category "
        ToolTip12.SetToolTip(Me.listdesktopapps, "Whenever ""All Apps"" page is opened, desktop apps will be listed first.")
        Me.listdesktopapps.UseVisualStyleBackColor = True
        '
        'gotodesktopinstead
        '
        Me.gotodesktopinstead.AutoSize = True
        Me.gotodesktopinstead.Location = New System.Drawing.Point(11, 79)
        Me.gotodesktopinstead.Margin = New System.Windows.Forms.Padding(2)
        Me.gotodesktopinstead.Name = "gotodesktopinstead"
        Me.gotodesktopinstead.Size = New System.Drawing.Size(341, 23)
        Me.gotodesktopinstead.TabIndex = 11
        Me.gotodesktopinstead.Text = "Go To The Desktop Instead Of Start When I Sign In"
        ToolTip12.SetToolTip(Me.gotodesktopinstead, "This option will help to directly boot to desktop instead of Start Screen.")
        Me.gotodesktopinstead.UseVisualStyleBackColor = True
        '
        'showtheapps
        '
        Me.showtheapps.AutoSize = True
        Me.showtheapps.Location = New System.Drawing.Point(11, 108)
        Me.showtheapps.Margin = New System.Windows.Forms.Padding(2)
        Me.showtheapps.Name = "showtheapps"
        Me.showtheapps.Size = New System.Drawing.Size(364, 23)
        Me.showtheapps.TabIndex = 10
        Me.showtheapps.Text = "Show The Apps View Automatically When I Go To Start"
        ToolTip12.SetToolTip(Me.showtheapps, "After using this option, whenever you will open start screen, ""All Apps"" screen w" & _
                "ill be opened.")
        Me.showtheapps.UseVisualStyleBackColor = True
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.textuserpicture)
        Me.GroupBox17.Controls.Add(Me.textusernameslide)
        Me.GroupBox17.Controls.Add(Me.textrighttoleft)
        Me.GroupBox17.Controls.Add(Me.textlefttoright)
        Me.GroupBox17.Controls.Add(Me.userpictureslide)
        Me.GroupBox17.Controls.Add(Me.usernameslide)
        Me.GroupBox17.Controls.Add(Me.righttoleft1)
        Me.GroupBox17.Controls.Add(Me.lefttoright)
        Me.GroupBox17.Controls.Add(Me.playstartanimation)
        Me.GroupBox17.Controls.Add(Me.Label38)
        Me.GroupBox17.Controls.Add(Me.Label37)
        Me.GroupBox17.Controls.Add(Me.Label36)
        Me.GroupBox17.Controls.Add(Me.Label33)
        Me.GroupBox17.Location = New System.Drawing.Point(11, 6)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox17.Size = New System.Drawing.Size(710, 238)
        Me.GroupBox17.TabIndex = 5
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "Start Screen Animation"
        '
        'textuserpicture
        '
        Me.textuserpicture.Location = New System.Drawing.Point(642, 185)
        Me.textuserpicture.Name = "textuserpicture"
        Me.textuserpicture.Size = New System.Drawing.Size(53, 25)
        Me.textuserpicture.TabIndex = 2
        '
        'textusernameslide
        '
        Me.textusernameslide.Location = New System.Drawing.Point(642, 143)
        Me.textusernameslide.Name = "textusernameslide"
        Me.textusernameslide.Size = New System.Drawing.Size(53, 25)
        Me.textusernameslide.TabIndex = 2
        '
        'textrighttoleft
        '
        Me.textrighttoleft.Location = New System.Drawing.Point(642, 100)
        Me.textrighttoleft.Name = "textrighttoleft"
        Me.textrighttoleft.Size = New System.Drawing.Size(53, 25)
        Me.textrighttoleft.TabIndex = 2
        '
        'textlefttoright
        '
        Me.textlefttoright.Location = New System.Drawing.Point(642, 59)
        Me.textlefttoright.Name = "textlefttoright"
        Me.textlefttoright.Size = New System.Drawing.Size(53, 25)
        Me.textlefttoright.TabIndex = 2
        '
        'userpictureslide
        '
        Me.userpictureslide.AutoSize = False
        Me.userpictureslide.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.userpictureslide.Location = New System.Drawing.Point(291, 191)
        Me.userpictureslide.Margin = New System.Windows.Forms.Padding(2)
        Me.userpictureslide.Maximum = 5000
        Me.userpictureslide.Name = "userpictureslide"
        Me.userpictureslide.Size = New System.Drawing.Size(335, 31)
        Me.userpictureslide.TabIndex = 1
        Me.userpictureslide.TickFrequency = 5
        Me.userpictureslide.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'usernameslide
        '
        Me.usernameslide.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.usernameslide.Location = New System.Drawing.Point(291, 148)

    End Sub

End Class
