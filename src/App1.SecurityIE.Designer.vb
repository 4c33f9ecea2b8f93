Partial Class App1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'disablewinsecuritycenterservice
        '
        Me.disablewinsecuritycenterservice.Text = "Disable Windows Security Center Service"
        Me.ToolTip12.SetToolTip(Me.disablewinsecuritycenterservice, "It will disable Security Services of Windows itself (Not Recommended).")
        Me.disablewinsecuritycenterservice.UseVisualStyleBackColor = True
        '
        'disabletabletinout
        '
        Me.disabletabletinout.AutoSize = True
        Me.disabletabletinout.Location = New System.Drawing.Point(432, 243)
        Me.disabletabletinout.Margin = New System.Windows.Forms.Padding(2)
        Me.disabletabletinout.Name = "disabletabletinout"
        Me.disabletabletinout.Size = New System.Drawing.Size(196, 23)
        Me.disabletabletinout.TabIndex = 3
        Me.disabletabletinout.Text = "Disable Tablet Input Service"
        Me.ToolTip12.SetToolTip(Me.disabletabletinout, "It will disable the services related with on-screen keyboard.")
        Me.disabletabletinout.UseVisualStyleBackColor = True
        '
        'disablewintime
        '
        Me.disablewintime.AutoSize = True
        Me.disablewintime.Location = New System.Drawing.Point(432, 216)
        Me.disablewintime.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewintime.Name = "disablewintime"
        Me.disablewintime.Size = New System.Drawing.Size(211, 23)
        Me.disablewintime.TabIndex = 3
        Me.disablewintime.Text = "Disable Windows Time Service"
        Me.ToolTip12.SetToolTip(Me.disablewintime, "It will disable services related to Windows Time.")
        Me.disablewintime.UseVisualStyleBackColor = True
        '
        'autoendnonrespon
        '
        Me.autoendnonrespon.AutoSize = True
        Me.autoendnonrespon.Location = New System.Drawing.Point(15, 216)
        Me.autoendnonrespon.Margin = New System.Windows.Forms.Padding(2)
        Me.autoendnonrespon.Name = "autoendnonrespon"
        Me.autoendnonrespon.Size = New System.Drawing.Size(252, 23)
        Me.autoendnonrespon.TabIndex = 3
        Me.autoendnonrespon.Text = "Auto-End Non Responsive Programs"
        Me.ToolTip12.SetToolTip(Me.autoendnonrespon, "When a program becomes unresponsive, this option will help you in killing it")
        Me.autoendnonrespon.UseVisualStyleBackColor = True
        '
        'third
        '
        Me.third.AutoSize = True
        Me.third.Location = New System.Drawing.Point(652, 160)
        Me.third.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.third.Name = "third"
        Me.third.Size = New System.Drawing.Size(57, 19)
        Me.third.TabIndex = 2
        Me.third.Text = "Label25"
        '
        'second
        '
        Me.second.AutoSize = True
        Me.second.Location = New System.Drawing.Point(652, 100)
        Me.second.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.second.Name = "second"
        Me.second.Size = New System.Drawing.Size(57, 19)
        Me.second.TabIndex = 2
        Me.second.Text = "Label25"
        '
        'thirdbar
        '
        Me.thirdbar.BackColor = System.Drawing.Color.White
        Me.thirdbar.Location = New System.Drawing.Point(12, 165)
        Me.thirdbar.Margin = New System.Windows.Forms.Padding(2)
        Me.thirdbar.Maximum = 5000
        Me.thirdbar.Name = "thirdbar"
        Me.thirdbar.Size = New System.Drawing.Size(629, 50)
        Me.thirdbar.TabIndex = 1
        Me.thirdbar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'first
        '
        Me.first.AutoSize = True
        Me.first.Location = New System.Drawing.Point(652, 38)
        Me.first.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.first.Name = "first"
        Me.first.Size = New System.Drawing.Size(57, 19)
        Me.first.TabIndex = 2
        Me.first.Text = "Label25"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(10, 132)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(403, 19)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Waiting time to kill non-responding applications (in milliseconds)"
        '
        'secondbar
        '
        Me.secondbar.BackColor = System.Drawing.Color.White
        Me.secondbar.Location = New System.Drawing.Point(12, 100)
        Me.secondbar.Margin = New System.Windows.Forms.Padding(2)
        Me.secondbar.Maximum = 20000
        Me.secondbar.Name = "secondbar"
        Me.secondbar.Size = New System.Drawing.Size(629, 50)
        Me.secondbar.TabIndex = 1
        Me.secondbar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(10, 68)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(363, 19)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Waiting time to end services at shutdown (in milliseconds)"
        '
        'firstbar
        '
        Me.firstbar.BackColor = System.Drawing.Color.White
        Me.firstbar.Location = New System.Drawing.Point(12, 37)
        Me.firstbar.Margin = New System.Windows.Forms.Padding(2)
        Me.firstbar.Maximum = 20000
        Me.firstbar.Name = "firstbar"
        Me.firstbar.Size = New System.Drawing.Size(629, 50)
        Me.firstbar.TabIndex = 1
        Me.firstbar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(10, 9)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(461, 19)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Waiting time to kill applications timeout during shutdown (in milliseconds)"
        '
        'Security
        '
        Me.Security.Controls.Add(Me.GroupBox9)
        Me.Security.Controls.Add(Me.GroupBox11)
        Me.Security.Controls.Add(Me.GroupBox4)
        Me.Security.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Security.Location = New System.Drawing.Point(4, 26)
        Me.Security.Margin = New System.Windows.Forms.Padding(2)
        Me.Security.Name = "Security"
        Me.Security.Size = New System.Drawing.Size(740, 538)
        Me.Security.TabIndex = 5
        Me.Security.Text = "Security Settings"
        Me.Security.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.disablewinstore)
        Me.GroupBox9.Controls.Add(Me.disableaddfeatures)
        Me.GroupBox9.Controls.Add(Me.disablewinmobilitycenter)
        Me.GroupBox9.Controls.Add(Me.disableautorestartaf)
        Me.GroupBox9.Controls.Add(Me.removecomplete)
        Me.GroupBox9.Controls.Add(Me.disablewinupdates)
        Me.GroupBox9.Controls.Add(Me.disablewinsoundrecorder)
        Me.GroupBox9.Controls.Add(Me.disablewinscripthost)
        Me.GroupBox9.Controls.Add(Me.disablewinerrorreporting)
        Me.GroupBox9.Controls.Add(Me.disablewinmediacenter)
        Me.GroupBox9.Location = New System.Drawing.Point(10, 368)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Size = New System.Drawing.Size(722, 159)
        Me.GroupBox9.TabIndex = 2
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Windows"
        '
        'disablewinstore
        '
        Me.disablewinstore.AutoSize = True
        Me.disablewinstore.Location = New System.Drawing.Point(418, 78)
        Me.disablewinstore.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinstore.Name = "disablewinstore"
        Me.disablewinstore.Size = New System.Drawing.Size(168, 23)
        Me.disablewinstore.TabIndex = 10
        Me.disablewinstore.Text = "Disable Windows Store"
        Me.ToolTip12.SetToolTip(Me.disablewinstore, "This will simply disable access to Windows Store.")
        Me.disablewinstore.UseVisualStyleBackColor = True
        '
        'disableaddfeatures
        '
        Me.disableaddfeatures.AutoSize = True
        Me.disableaddfeatures.Location = New System.Drawing.Point(418, 52)
        Me.disableaddfeatures.Margin = New System.Windows.Forms.Padding(2)
        Me.disableaddfeatures.Name = "disableaddfeatures"
        Me.disableaddfeatures.Size = New System.Drawing.Size(258, 23)
        Me.disableaddfeatures.TabIndex = 10
        Me.disableaddfeatures.Text = "Disable ""Add Features To Windows 8"""
        Me.ToolTip12.SetToolTip(Me.disableaddfeatures, "It will disable the same option present in Control Panel")
        Me.disableaddfeatures.UseVisualStyleBackColor = True
        '
        'disablewinmobilitycenter
        '
        Me.disablewinmobilitycenter.AutoSize = True
        Me.disablewinmobilitycenter.Location = New System.Drawing.Point(418, 26)
        Me.disablewinmobilitycenter.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinmobilitycenter.Name = "disablewinmobilitycenter"
        Me.disablewinmobilitycenter.Size = New System.Drawing.Size(231, 23)
        Me.disablewinmobilitycenter.TabIndex = 10
        Me.disablewinmobilitycenter.Text = "Disable Windows Mobility Center"
        Me.ToolTip12.SetToolTip(Me.disablewinmobilitycenter, "This will simply disable access to Windows Mobility Center.")
        Me.disablewinmobilitycenter.UseVisualStyleBackColor = True
        '
        'disableautorestartaf
        '
        Me.disableautorestartaf.AutoSize = True
        Me.disableautorestartaf.Location = New System.Drawing.Point(16, 128)
        Me.disableautorestartaf.Margin = New System.Windows.Forms.Padding(2)
        Me.disableautorestartaf.Name = "disableautorestartaf"
        Me.disableautorestartaf.Size = New System.Drawing.Size(341, 23)
        Me.disableautorestartaf.TabIndex = 10
        Me.disableautorestartaf.Text = "Disable Automatic Restart After Windows Updating"
        Me.ToolTip12.SetToolTip(Me.disableautorestartaf, "Windows often adds a timer of about 10 minutes for installing updates by rebootin" & _
        "g Windows. This tweak will help disabling that automatic restarting.")
        Me.disableautorestartaf.UseVisualStyleBackColor = True
        '
        'removecomplete
        '
        Me.removecomplete.AutoSize = True
        Me.removecomplete.Location = New System.Drawing.Point(418, 103)
        Me.removecomplete.Margin = New System.Windows.Forms.Padding(2)
        Me.removecomplete.Name = "removecomplete"
        Me.removecomplete.Size = New System.Drawing.Size(318, 23)
        Me.removecomplete.TabIndex = 10
        Me.removecomplete.Text = "Remove Complete Access To Windows Updates"
        Me.ToolTip12.SetToolTip(Me.removecomplete, "This will remove access to all Windows Update features.")
        Me.removecomplete.UseVisualStyleBackColor = True
        '
        'disablewinupdates
        '
        Me.disablewinupdates.AutoSize = True
        Me.disablewinupdates.Location = New System.Drawing.Point(16, 103)
        Me.disablewinupdates.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinupdates.Name = "disablewinupdates"
        Me.disablewinupdates.Size = New System.Drawing.Size(187, 23)
        Me.disablewinupdates.TabIndex = 10
        Me.disablewinupdates.Text = "Disable Windows Updates"
        Me.ToolTip12.SetToolTip(Me.disablewinupdates, "It will simply disables all the functioning of Windows Updates.")
        Me.disablewinupdates.UseVisualStyleBackColor = True
        '
        'disablewinsoundrecorder
        '
        Me.disablewinsoundrecorder.AutoSize = True
        Me.disablewinsoundrecorder.Location = New System.Drawing.Point(16, 78)
        Me.disablewinsoundrecorder.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinsoundrecorder.Name = "disablewinsoundrecorder"
        Me.disablewinsoundrecorder.Size = New System.Drawing.Size(233, 23)
        Me.disablewinsoundrecorder.TabIndex = 10
        Me.disablewinsoundrecorder.Text = "Disable Windows Sound Recorder"
        Me.ToolTip12.SetToolTip(Me.disablewinsoundrecorder, "This will simply disable access to Windows Sound Recorder.")
        Me.disablewinsoundrecorder.UseVisualStyleBackColor = True
        '
        'disablewinscripthost
        '
        Me.disablewinscripthost.AutoSize = True
        Me.disablewinscripthost.Location = New System.Drawing.Point(418, 128)
        Me.disablewinscripthost.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinscripthost.Name = "disablewinscripthost"
        Me.disablewinscripthost.Size = New System.Drawing.Size(304, 23)
        Me.disablewinscripthost.TabIndex = 10
        Me.disablewinscripthost.Text = "Disable Windows Media Player Auto Updates"
        Me.ToolTip12.SetToolTip(Me.disablewinscripthost, "It will prevent Windows Media Player from automatically updating via internet.")
        Me.disablewinscripthost.UseVisualStyleBackColor = True
        '
        'disablewinerrorreporting
        '
        Me.disablewinerrorreporting.AutoSize = True
        Me.disablewinerrorreporting.Location = New System.Drawing.Point(16, 52)
        Me.disablewinerrorreporting.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinerrorreporting.Name = "disablewinerrorreporting"
        Me.disablewinerrorreporting.Size = New System.Drawing.Size(230, 23)
        Me.disablewinerrorreporting.TabIndex = 10
        Me.disablewinerrorreporting.Text = "Disable Windows Error Reporting"
        Me.ToolTip12.SetToolTip(Me.disablewinerrorreporting, "This will simply disable Windows Error Reporting.")
        Me.disablewinerrorreporting.UseVisualStyleBackColor = True
        '
        'disablewinmediacenter
        '
        Me.disablewinmediacenter.AutoSize = True
        Me.disablewinmediacenter.Location = New System.Drawing.Point(16, 26)
        Me.disablewinmediacenter.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinmediacenter.Name = "disablewinmediacenter"
        Me.disablewinmediacenter.Size = New System.Drawing.Size(219, 23)
        Me.disablewinmediacenter.TabIndex = 10
        Me.disablewinmediacenter.Text = "Disable Windows Media Center"
        Me.ToolTip12.SetToolTip(Me.disablewinmediacenter, "This will simply disable Windows Media Center if installed.")
        Me.disablewinmediacenter.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.turnoffuser)
        Me.GroupBox11.Controls.Add(Me.disabledisplayper)
        Me.GroupBox11.Controls.Add(Me.disableaccesstotaskbarcon)
        Me.GroupBox11.Controls.Add(Me.disablechangingwallpaper)
        Me.GroupBox11.Controls.Add(Me.restrictaccesstotaskbarandstart)
        Me.GroupBox11.Controls.Add(Me.disableexplorercontextmenu)
        Me.GroupBox11.Location = New System.Drawing.Point(10, 254)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox11.Size = New System.Drawing.Size(722, 107)
        Me.GroupBox11.TabIndex = 1
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Explorer and Taskbar"
        '
        'turnoffuser
        '
        Me.turnoffuser.AutoSize = True
        Me.turnoffuser.Location = New System.Drawing.Point(418, 53)
        Me.turnoffuser.Margin = New System.Windows.Forms.Padding(2)
        Me.turnoffuser.Name = "turnoffuser"
        Me.turnoffuser.Size = New System.Drawing.Size(166, 23)
        Me.turnoffuser.TabIndex = 5
        Me.turnoffuser.Text = "Turn Off User Tracking"
        Me.ToolTip12.SetToolTip(Me.turnoffuser, "This will prevent the system from tracking the user activities like showing recen" & _
                "ts in jumplists etc.")
        Me.turnoffuser.UseVisualStyleBackColor = True
        '
        'disabledisplayper
        '
        Me.disabledisplayper.AutoSize = True
        Me.disabledisplayper.Location = New System.Drawing.Point(418, 79)
        Me.disabledisplayper.Margin = New System.Windows.Forms.Padding(2)
        Me.disabledisplayper.Name = "disabledisplayper"
        Me.disabledisplayper.Size = New System.Drawing.Size(216, 23)
        Me.disabledisplayper.TabIndex = 10
        Me.disabledisplayper.Text = "Disable Display Personalization"
        Me.ToolTip12.SetToolTip(Me.disabledisplayper, "This will simply disable access to Personalization settings.")
        Me.disabledisplayper.UseVisualStyleBackColor = True
        '
        'disableaccesstotaskbarcon
        '
        Me.disableaccesstotaskbarcon.AutoSize = True
        Me.disableaccesstotaskbarcon.Location = New System.Drawing.Point(16, 52)
        Me.disableaccesstotaskbarcon.Margin = New System.Windows.Forms.Padding(2)
        Me.disableaccesstotaskbarcon.Name = "disableaccesstotaskbarcon"
        Me.disableaccesstotaskbarcon.Size = New System.Drawing.Size(278, 23)
        Me.disableaccesstotaskbarcon.TabIndex = 10
        Me.disableaccesstotaskbarcon.Text = "Disable Access To Taskbar Context Menu"
        Me.ToolTip12.SetToolTip(Me.disableaccesstotaskbarcon, "This option will simply restrict taskbar's right click menu from opening")
        Me.disableaccesstotaskbarcon.UseVisualStyleBackColor = True
        '
        'disablechangingwallpaper
        '
        Me.disablechangingwallpaper.AutoSize = True
        Me.disablechangingwallpaper.Location = New System.Drawing.Point(418, 26)
        Me.disablechangingwallpaper.Margin = New System.Windows.Forms.Padding(2)
        Me.disablechangingwallpaper.Name = "disablechangingwallpaper"
        Me.disablechangingwallpaper.Size = New System.Drawing.Size(200, 23)
        Me.disablechangingwallpaper.TabIndex = 10
        Me.disablechangingwallpaper.Text = "Disable Changing Wallpaper"
        Me.ToolTip12.SetToolTip(Me.disablechangingwallpaper, "It will disable any action to bring changes to desktop background.")
        Me.disablechangingwallpaper.UseVisualStyleBackColor = True
        '
        'restrictaccesstotaskbarandstart
        '
        Me.restrictaccesstotaskbarandstart.AutoSize = True
        Me.restrictaccesstotaskbarandstart.Location = New System.Drawing.Point(16, 79)
        Me.restrictaccesstotaskbarandstart.Margin = New System.Windows.Forms.Padding(2)
        Me.restrictaccesstotaskbarandstart.Name = "restrictaccesstotaskbarandstart"
        Me.restrictaccesstotaskbarandstart.Size = New System.Drawing.Size(355, 23)
        Me.restrictaccesstotaskbarandstart.TabIndex = 10
        Me.restrictaccesstotaskbarandstart.Text = "Restrict Access To Taskbar And Start Menu Properties"
        Me.ToolTip12.SetToolTip(Me.restrictaccesstotaskbarandstart, "It will not let Taskbar and Start Menu Properties open")
        Me.restrictaccesstotaskbarandstart.UseVisualStyleBackColor = True
        '
        'disableexplorercontextmenu
        '
        Me.disableexplorercontextmenu.AutoSize = True
        Me.disableexplorercontextmenu.Location = New System.Drawing.Point(16, 26)
        Me.disableexplorercontextmenu.Margin = New System.Windows.Forms.Padding(2)
        Me.disableexplorercontextmenu.Name = "disableexplorercontextmenu"
        Me.disableexplorercontextmenu.Size = New System.Drawing.Size(226, 23)
        Me.disableexplorercontextmenu.TabIndex = 10
        Me.disableexplorercontextmenu.Text = "Disable Explorer's Context Menu"
        Me.ToolTip12.SetToolTip(Me.disableexplorercontextmenu, "This will simply disable access to the explorer's right-click menu")
        Me.disableexplorercontextmenu.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.disableinternetcomm)
        Me.GroupBox4.Controls.Add(Me.disablesnapins)
        Me.GroupBox4.Controls.Add(Me.disableadminshares)
        Me.GroupBox4.Controls.Add(Me.disablefolderoptionsmenu)
        Me.GroupBox4.Controls.Add(Me.disableencryptingfile)
        Me.GroupBox4.Controls.Add(Me.disablesysrestore)
        Me.GroupBox4.Controls.Add(Me.disablecolorandappear)
        Me.GroupBox4.Controls.Add(Me.disablecmndprompt)
        Me.GroupBox4.Controls.Add(Me.disablewinkeyshortcuts)
        Me.GroupBox4.Controls.Add(Me.disabletskmngr)
        Me.GroupBox4.Controls.Add(Me.disablecontrlpanel)
        Me.GroupBox4.Controls.Add(Me.disableautologon)
        Me.GroupBox4.Controls.Add(Me.disabletheability)
        Me.GroupBox4.Controls.Add(Me.disabletheabilityofshutdown)
        Me.GroupBox4.Controls.Add(Me.disableuseraccountcontrol)
        Me.GroupBox4.Controls.Add(Me.disableregedit)
        Me.GroupBox4.Location = New System.Drawing.Point(10, 4)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox4.Size = New System.Drawing.Size(722, 247)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Primary Functioning"
        '
        'disableinternetcomm
        '
        Me.disableinternetcomm.AutoSize = True
        Me.disableinternetcomm.Location = New System.Drawing.Point(418, 106)
        Me.disableinternetcomm.Margin = New System.Windows.Forms.Padding(2)
        Me.disableinternetcomm.Name = "disableinternetcomm"
        Me.disableinternetcomm.Size = New System.Drawing.Size(226, 23)
        Me.disableinternetcomm.TabIndex = 7
        Me.disableinternetcomm.Text = "Disable Internet Communication"
        Me.ToolTip12.SetToolTip(Me.disableinternetcomm, "This simply disables the communication of the computer with Internet.")
        Me.disableinternetcomm.UseVisualStyleBackColor = True
        '
        'disablesnapins
        '
        Me.disablesnapins.AutoSize = True
        Me.disablesnapins.Location = New System.Drawing.Point(418, 159)
        Me.disablesnapins.Margin = New System.Windows.Forms.Padding(2)
        Me.disablesnapins.Name = "disablesnapins"
        Me.disablesnapins.Size = New System.Drawing.Size(168, 23)
        Me.disablesnapins.TabIndex = 7
        Me.disablesnapins.Text = "Disable MMC Snap-ins"
        Me.ToolTip12.SetToolTip(Me.disablesnapins, "This option disables Microsoft Management Consoles (MMC)")
        Me.disablesnapins.UseVisualStyleBackColor = True
        '
        'disableadminshares
        '
        Me.disableadminshares.AutoSize = True
        Me.disableadminshares.Location = New System.Drawing.Point(16, 212)
        Me.disableadminshares.Margin = New System.Windows.Forms.Padding(2)
        Me.disableadminshares.Name = "disableadminshares"
        Me.disableadminshares.Size = New System.Drawing.Size(299, 23)
        Me.disableadminshares.TabIndex = 7
        Me.disableadminshares.Text = "Disable Administrative Shares (e.g. ADMIN$)"
        Me.ToolTip12.SetToolTip(Me.disableadminshares, "This option disables the creation of network share folders like ADMIN$ etc.")
        Me.disableadminshares.UseVisualStyleBackColor = True
        '
        'disablefolderoptionsmenu
        '
        Me.disablefolderoptionsmenu.AutoSize = True
        Me.disablefolderoptionsmenu.Location = New System.Drawing.Point(418, 185)
        Me.disablefolderoptionsmenu.Margin = New System.Windows.Forms.Padding(2)
        Me.disablefolderoptionsmenu.Name = "disablefolderoptionsmenu"
        Me.disablefolderoptionsmenu.Size = New System.Drawing.Size(207, 23)
        Me.disablefolderoptionsmenu.TabIndex = 10
        Me.disablefolderoptionsmenu.Text = "Disable Folder Options Menu"
        Me.ToolTip12.SetToolTip(Me.disablefolderoptionsmenu, "It will disable Folder Options")
        Me.disablefolderoptionsmenu.UseVisualStyleBackColor = True
        '
        'disableencryptingfile
        '
        Me.disableencryptingfile.AutoSize = True
        Me.disableencryptingfile.Location = New System.Drawing.Point(418, 212)
        Me.disableencryptingfile.Margin = New System.Windows.Forms.Padding(2)
        Me.disableencryptingfile.Name = "disableencryptingfile"
        Me.disableencryptingfile.Size = New System.Drawing.Size(213, 23)
        Me.disableencryptingfile.TabIndex = 7
        Me.disableencryptingfile.Text = "Disable Encrypting File System"
        Me.ToolTip12.SetToolTip(Me.disableencryptingfile, "This option disables Encrypting File System which is responsible for securing dat" & _
                "a on NTFS Volumes. It will also decrease the load on processor.")
        Me.disableencryptingfile.UseVisualStyleBackColor = True
        '
        'disablesysrestore
        '
        Me.disablesysrestore.AutoSize = True
        Me.disablesysrestore.Location = New System.Drawing.Point(418, 132)
        Me.disablesysrestore.Margin = New System.Windows.Forms.Padding(2)
        Me.disablesysrestore.Name = "disablesysrestore"
        Me.disablesysrestore.Size = New System.Drawing.Size(258, 23)
        Me.disablesysrestore.TabIndex = 6
        Me.disablesysrestore.Text = "Disable System Restore Configuration"
        Me.ToolTip12.SetToolTip(Me.disablesysrestore, "This option simply disables System Restore Configuration.")
        Me.disablesysrestore.UseVisualStyleBackColor = True
        '
        'disablecolorandappear
        '
        Me.disablecolorandappear.AutoSize = True
        Me.disablecolorandappear.Location = New System.Drawing.Point(16, 159)
        Me.disablecolorandappear.Margin = New System.Windows.Forms.Padding(2)
        Me.disablecolorandappear.Name = "disablecolorandappear"
        Me.disablecolorandappear.Size = New System.Drawing.Size(267, 23)
        Me.disablecolorandappear.TabIndex = 5
        Me.disablecolorandappear.Text = "Disable Color And Appearence Settings"
        Me.ToolTip12.SetToolTip(Me.disablecolorandappear, "This option simply disables Color And Appearence Settings.")
        Me.disablecolorandappear.UseVisualStyleBackColor = True
        '
        'disablecmndprompt
        '
        Me.disablecmndprompt.AutoSize = True
        Me.disablecmndprompt.Location = New System.Drawing.Point(16, 132)
        Me.disablecmndprompt.Margin = New System.Windows.Forms.Padding(2)
        Me.disablecmndprompt.Name = "disablecmndprompt"
        Me.disablecmndprompt.Size = New System.Drawing.Size(190, 23)
        Me.disablecmndprompt.TabIndex = 4
        Me.disablecmndprompt.Text = "Disable Command Prompt"
        Me.ToolTip12.SetToolTip(Me.disablecmndprompt, "This option simply disables Command Prompt.")
        Me.disablecmndprompt.UseVisualStyleBackColor = True
        '
        'disablewinkeyshortcuts
        '
        Me.disablewinkeyshortcuts.AutoSize = True
        Me.disablewinkeyshortcuts.Location = New System.Drawing.Point(16, 106)
        Me.disablewinkeyshortcuts.Margin = New System.Windows.Forms.Padding(2)
        Me.disablewinkeyshortcuts.Name = "disablewinkeyshortcuts"
        Me.disablewinkeyshortcuts.Size = New System.Drawing.Size(184, 23)
        Me.disablewinkeyshortcuts.TabIndex = 3
        Me.disablewinkeyshortcuts.Text = "Disable WinKey Shortcuts"
        Me.ToolTip12.SetToolTip(Me.disablewinkeyshortcuts, "This option simply disables keyboard shortcuts.")
        Me.disablewinkeyshortcuts.UseVisualStyleBackColor = True
        '
        'disabletskmngr
        '
        Me.disabletskmngr.AutoSize = True
        Me.disabletskmngr.Location = New System.Drawing.Point(16, 79)
        Me.disabletskmngr.Margin = New System.Windows.Forms.Padding(2)
        Me.disabletskmngr.Name = "disabletskmngr"
        Me.disabletskmngr.Size = New System.Drawing.Size(162, 23)
        Me.disabletskmngr.TabIndex = 2
        Me.disabletskmngr.Text = "Disable Task Manager"
        Me.ToolTip12.SetToolTip(Me.disabletskmngr, "This option will simply disable Task Manager")
        Me.disabletskmngr.UseVisualStyleBackColor = True
        '
        'disablecontrlpanel
        '
        Me.disablecontrlpanel.AutoSize = True
        Me.disablecontrlpanel.Location = New System.Drawing.Point(16, 53)
        Me.disablecontrlpanel.Margin = New System.Windows.Forms.Padding(2)
        Me.disablecontrlpanel.Name = "disablecontrlpanel"
        Me.disablecontrlpanel.Size = New System.Drawing.Size(159, 23)
        Me.disablecontrlpanel.TabIndex = 1
        Me.disablecontrlpanel.Text = "Disable Control Panel"
        Me.ToolTip12.SetToolTip(Me.disablecontrlpanel, "This option simply disables Control Panel.")
        Me.disablecontrlpanel.UseVisualStyleBackColor = True
        '
        'disableautologon
        '
        Me.disableautologon.AutoSize = True
        Me.disableautologon.Location = New System.Drawing.Point(16, 185)
        Me.disableautologon.Margin = New System.Windows.Forms.Padding(2)
        Me.disableautologon.Name = "disableautologon"
        Me.disableautologon.Size = New System.Drawing.Size(313, 23)
        Me.disableautologon.TabIndex = 0
        Me.disableautologon.Text = "Disable The Auto Logon Shift Override Feature"
        Me.ToolTip12.SetToolTip(Me.disableautologon, "This option disables overriding the automatic login feature by pressing SHIFT but" & _
                "ton.")
        Me.disableautologon.UseVisualStyleBackColor = True
        '
        'disabletheability
        '
        Me.disabletheability.AutoSize = True
        Me.disabletheability.Location = New System.Drawing.Point(418, 79)
        Me.disabletheability.Margin = New System.Windows.Forms.Padding(2)
        Me.disabletheability.Name = "disabletheability"
        Me.disabletheability.Size = New System.Drawing.Size(217, 23)
        Me.disabletheability.TabIndex = 0
        Me.disabletheability.Text = "Disable The Ability To Sign Out"
        Me.ToolTip12.SetToolTip(Me.disabletheability, "This option removes Log Off option from system.")
        Me.disabletheability.UseVisualStyleBackColor = True
        '
        'disabletheabilityofshutdown
        '
        Me.disabletheabilityofshutdown.AutoSize = True
        Me.disabletheabilityofshutdown.Location = New System.Drawing.Point(418, 53)
        Me.disabletheabilityofshutdown.Margin = New System.Windows.Forms.Padding(2)
        Me.disabletheabilityofshutdown.Name = "disabletheabilityofshutdown"
        Me.disabletheabilityofshutdown.Size = New System.Drawing.Size(225, 23)
        Me.disabletheabilityofshutdown.TabIndex = 0
        Me.disabletheabilityofshutdown.Text = "Disable The Ability To Shutdown"
        Me.ToolTip12.SetToolTip(Me.disabletheabilityofshutdown, "This option removes the Shutdown option from system.")
        Me.disabletheabilityofshutdown.UseVisualStyleBackColor = True
        '
        'disableuseraccountcontrol
        '
        Me.disableuseraccountcontrol.AutoSize = True
        Me.disableuseraccountcontrol.Location = New System.Drawing.Point(418, 26)
        Me.disableuseraccountcontrol.Margin = New System.Windows.Forms.Padding(2)
        Me.disableuseraccountcontrol.Name = "disableuseraccountcontrol"
        Me.disableuseraccountcontrol.Size = New System.Drawing.Size(208, 23)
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
        Me.disableregedit.Location = New System.Drawing.Point(16, 26)
        Me.disableregedit.Margin = New System.Windows.Forms.Padding(2)
        Me.disableregedit.Name = "disableregedit"
        Me.disableregedit.Size = New System.Drawing.Size(165, 23)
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
        Me.IE.Location = New System.Drawing.Point(4, 26)
        Me.IE.Margin = New System.Windows.Forms.Padding(2)
        Me.IE.Name = "IE"
        Me.IE.Size = New System.Drawing.Size(740, 538)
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
        Me.GroupBox14.Location = New System.Drawing.Point(9, 367)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(718, 147)
        Me.GroupBox14.TabIndex = 15
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Advanced"
        '
        'enablesmartscreen
        '
        Me.enablesmartscreen.AutoSize = True
        Me.enablesmartscreen.Location = New System.Drawing.Point(444, 112)
        Me.enablesmartscreen.Margin = New System.Windows.Forms.Padding(2)
        Me.enablesmartscreen.Name = "enablesmartscreen"
        Me.enablesmartscreen.Size = New System.Drawing.Size(182, 23)
        Me.enablesmartscreen.TabIndex = 10
        Me.enablesmartscreen.Text = "Enable SmartScreen Filter"
        Me.ToolTip12.SetToolTip(Me.enablesmartscreen, "This filter will restrict most of the viruses and malwares from coming to your Wi" & _
                "ndows.")
        Me.enablesmartscreen.UseVisualStyleBackColor = True
        '
        'enabledom
        '
        Me.enabledom.AutoSize = True
        Me.enabledom.Location = New System.Drawing.Point(444, 84)
        Me.enabledom.Margin = New System.Windows.Forms.Padding(2)
        Me.enabledom.Name = "enabledom"
        Me.enabledom.Size = New System.Drawing.Size(157, 23)
        Me.enabledom.TabIndex = 10
        Me.enabledom.Text = "Enable DOM Storage"
        Me.ToolTip12.SetToolTip(Me.enabledom, "It is a web application software method and protocols used for storing data in a " & _
                "web browser.")
        Me.enabledom.UseVisualStyleBackColor = True
        '
        'usesoftwarerendering
        '
        Me.usesoftwarerendering.AutoSize = True
        Me.usesoftwarerendering.Location = New System.Drawing.Point(14, 84)
        Me.usesoftwarerendering.Margin = New System.Windows.Forms.Padding(2)
        Me.usesoftwarerendering.Name = "usesoftwarerendering"
        Me.usesoftwarerendering.Size = New System.Drawing.Size(340, 23)
        Me.usesoftwarerendering.TabIndex = 10
        Me.usesoftwarerendering.Text = "Use Software Rendering Instead Of GPU Rendering"
        Me.ToolTip12.SetToolTip(Me.usesoftwarerendering, "This option allow either Software or GPU Rendering for graphics." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10))
        Me.usesoftwarerendering.UseVisualStyleBackColor = True
        '
        'showhttpserror
        '
        Me.showhttpserror.AutoSize = True
        Me.showhttpserror.Location = New System.Drawing.Point(444, 26)
        Me.showhttpserror.Margin = New System.Windows.Forms.Padding(2)
        Me.showhttpserror.Name = "showhttpserror"
        Me.showhttpserror.Size = New System.Drawing.Size(144, 23)
        Me.showhttpserror.TabIndex = 10
        Me.showhttpserror.Text = "Show HTTPS Errors"
        Me.ToolTip12.SetToolTip(Me.showhttpserror, "IE will show HTTPS errors if occured when this option is chosen.")
        Me.showhttpserror.UseVisualStyleBackColor = True
        '
        'disablescriptdebug
        '
        Me.disablescriptdebug.AutoSize = True
        Me.disablescriptdebug.Location = New System.Drawing.Point(444, 55)
        Me.disablescriptdebug.Margin = New System.Windows.Forms.Padding(2)
        Me.disablescriptdebug.Name = "disablescriptdebug"
        Me.disablescriptdebug.Size = New System.Drawing.Size(182, 23)
        Me.disablescriptdebug.TabIndex = 10
        Me.disablescriptdebug.Text = "Disable Script Debugging"
        Me.ToolTip12.SetToolTip(Me.disablescriptdebug, "This allows to stop run-time errors when errors on websites occur.")
        Me.disablescriptdebug.UseVisualStyleBackColor = True
        '
        'enablethirdparty
        '
        Me.enablethirdparty.AutoSize = True
        Me.enablethirdparty.Location = New System.Drawing.Point(14, 112)
        Me.enablethirdparty.Margin = New System.Windows.Forms.Padding(2)
        Me.enablethirdparty.Name = "enablethirdparty"
        Me.enablethirdparty.Size = New System.Drawing.Size(262, 23)
        Me.enablethirdparty.TabIndex = 10
        Me.enablethirdparty.Text = "Enable Third-Party Browser Extensions"
        Me.ToolTip12.SetToolTip(Me.enablethirdparty, "Control if third-party extensions can be installed.")
        Me.enablethirdparty.UseVisualStyleBackColor = True
        '
        'disableactivescripting
        '
        Me.disableactivescripting.AutoSize = True
        Me.disableactivescripting.Location = New System.Drawing.Point(14, 26)
        Me.disableactivescripting.Margin = New System.Windows.Forms.Padding(2)
        Me.disableactivescripting.Name = "disableactivescripting"
        Me.disableactivescripting.Size = New System.Drawing.Size(279, 23)
        Me.disableactivescripting.TabIndex = 12
        Me.disableactivescripting.Text = "Disable Active Scripting for Internet Zone"
        Me.ToolTip12.SetToolTip(Me.disableactivescripting, "Active Scripting is the technology used in Windows to implement component-based s" & _
                "cripting support and allows installation of additional scripting engines in the " & _
                "form of COM modules.")
        Me.disableactivescripting.UseVisualStyleBackColor = True
        '
        'disablescriptingofjava
        '
        Me.disablescriptingofjava.AutoSize = True
        Me.disablescriptingofjava.Location = New System.Drawing.Point(14, 55)
        Me.disablescriptingofjava.Margin = New System.Windows.Forms.Padding(2)
        Me.disablescriptingofjava.Name = "disablescriptingofjava"
        Me.disablescriptingofjava.Size = New System.Drawing.Size(334, 23)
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
        Me.GroupBox8.Location = New System.Drawing.Point(9, 151)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(718, 210)
        Me.GroupBox8.TabIndex = 14
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Tabs and Misc."
        '
        'showtabsbelowaddress
        '
        Me.showtabsbelowaddress.AutoSize = True
        Me.showtabsbelowaddress.Location = New System.Drawing.Point(15, 26)
        Me.showtabsbelowaddress.Margin = New System.Windows.Forms.Padding(2)
        Me.showtabsbelowaddress.Name = "showtabsbelowaddress"
        Me.showtabsbelowaddress.Size = New System.Drawing.Size(210, 23)
        Me.showtabsbelowaddress.TabIndex = 6
        Me.showtabsbelowaddress.Text = "Show Tabs Below Address Bar"
        Me.ToolTip12.SetToolTip(Me.showtabsbelowaddress, "It will make tabs be shown below the address bar.")
        Me.showtabsbelowaddress.UseVisualStyleBackColor = True
        '
        'notifywhendownloadcompletes
        '
        Me.notifywhendownloadcompletes.AutoSize = True
        Me.notifywhendownloadcompletes.Location = New System.Drawing.Point(14, 56)
        Me.notifywhendownloadcompletes.Margin = New System.Windows.Forms.Padding(2)
        Me.notifywhendownloadcompletes.Name = "notifywhendownloadcompletes"
        Me.notifywhendownloadcompletes.Size = New System.Drawing.Size(240, 23)
        Me.notifywhendownloadcompletes.TabIndex = 8
        Me.notifywhendownloadcompletes.Text = "Notify When Download Completes"
        Me.ToolTip12.SetToolTip(Me.notifywhendownloadcompletes, "By using this, a notification will be shown when a download completes.")
        Me.notifywhendownloadcompletes.UseVisualStyleBackColor = True
        '
        'speedupie
        '
        Me.speedupie.AutoSize = True
        Me.speedupie.Location = New System.Drawing.Point(444, 86)
        Me.speedupie.Margin = New System.Windows.Forms.Padding(2)
        Me.speedupie.Name = "speedupie"
        Me.speedupie.Size = New System.Drawing.Size(260, 23)
        Me.speedupie.TabIndex = 5
        Me.speedupie.Text = "Allow Allocating Additional Bandwidth"
        Me.ToolTip12.SetToolTip(Me.speedupie, "This will allow allocating additional bandwidth and moderately improve your Inter" & _
                "net browsing speed.")
        Me.speedupie.UseVisualStyleBackColor = True
        '
        'enablesomooth
        '
        Me.enablesomooth.AutoSize = True
        Me.enablesomooth.Location = New System.Drawing.Point(444, 171)
        Me.enablesomooth.Margin = New System.Windows.Forms.Padding(2)
        Me.enablesomooth.Name = "enablesomooth"
        Me.enablesomooth.Size = New System.Drawing.Size(175, 23)
        Me.enablesomooth.TabIndex = 10
        Me.enablesomooth.Text = "Enable Smooth Scrolling"
        Me.ToolTip12.SetToolTip(Me.enablesomooth, "It makes scrolling smooth in IE to enhance user experience.")
        Me.enablesomooth.UseVisualStyleBackColor = True
        '
        'enabledonottrac
        '
        Me.enabledonottrac.AutoSize = True
        Me.enabledonottrac.Location = New System.Drawing.Point(444, 114)
        Me.enabledonottrac.Margin = New System.Windows.Forms.Padding(2)
        Me.enabledonottrac.Name = "enabledonottrac"
        Me.enabledonottrac.Size = New System.Drawing.Size(153, 23)
        Me.enabledonottrac.TabIndex = 10
        Me.enabledonottrac.Text = "Enable Do Not Track"
        Me.ToolTip12.SetToolTip(Me.enabledonottrac, "Do Not Track is a service which restricts websites from tracing your location.")
        Me.enabledonottrac.UseVisualStyleBackColor = True
        '
        'enableautoim
        '
        Me.enableautoim.AutoSize = True
        Me.enableautoim.Location = New System.Drawing.Point(444, 143)
        Me.enableautoim.Margin = New System.Windows.Forms.Padding(2)
        Me.enableautoim.Name = "enableautoim"
        Me.enableautoim.Size = New System.Drawing.Size(197, 23)
        Me.enableautoim.TabIndex = 10
        Me.enableautoim.Text = "Enable Auto Image Resizing"
        Me.ToolTip12.SetToolTip(Me.enableautoim, "Images will be automatically resized if it is checked.")
        Me.enableautoim.UseVisualStyleBackColor = True
        '
        'allowrunningexec
        '
        Me.allowrunningexec.AutoSize = True
        Me.allowrunningexec.Location = New System.Drawing.Point(15, 174)
        Me.allowrunningexec.Margin = New System.Windows.Forms.Padding(2)
        Me.allowrunningexec.Name = "allowrunningexec"
        Me.allowrunningexec.Size = New System.Drawing.Size(323, 23)
        Me.allowrunningexec.TabIndex = 10
        Me.allowrunningexec.Text = "Allow Running Executable With Invalid Signature"
        Me.ToolTip12.SetToolTip(Me.allowrunningexec, "This option will allow downloaded executable with invalid signature run.")
        Me.allowrunningexec.UseVisualStyleBackColor = True
        '
        'checkexecsign
        '
        Me.checkexecsign.AutoSize = True
        Me.checkexecsign.Location = New System.Drawing.Point(15, 145)
        Me.checkexecsign.Margin = New System.Windows.Forms.Padding(2)
        Me.checkexecsign.Name = "checkexecsign"
        Me.checkexecsign.Size = New System.Drawing.Size(293, 23)
        Me.checkexecsign.TabIndex = 10
        Me.checkexecsign.Text = "Check Executable's Signature On Download"
        Me.ToolTip12.SetToolTip(Me.checkexecsign, "When an executable is downloaded in IE, it will be checked if it is signed or not" & _
                ".")
        Me.checkexecsign.UseVisualStyleBackColor = True
        '
        'loadinfullscreen
        '
        Me.loadinfullscreen.AutoSize = True
        Me.loadinfullscreen.Location = New System.Drawing.Point(15, 115)
        Me.loadinfullscreen.Margin = New System.Windows.Forms.Padding(2)
        Me.loadinfullscreen.Name = "loadinfullscreen"
        Me.loadinfullscreen.Size = New System.Drawing.Size(240, 23)
        Me.loadinfullscreen.TabIndex = 10
        Me.loadinfullscreen.Text = "Always Load IE In FullScreen Mode"
        Me.ToolTip12.SetToolTip(Me.loadinfullscreen, "From next startup, IE will load up in fullscreen mode.")
        Me.loadinfullscreen.UseVisualStyleBackColor = True
        '
        'warnonclosingmultiple
        '
        Me.warnonclosingmultiple.AutoSize = True
        Me.warnonclosingmultiple.Location = New System.Drawing.Point(444, 57)
        Me.warnonclosingmultiple.Margin = New System.Windows.Forms.Padding(2)
        Me.warnonclosingmultiple.Name = "warnonclosingmultiple"
        Me.warnonclosingmultiple.Size = New System.Drawing.Size(219, 23)
        Me.warnonclosingmultiple.TabIndex = 4
        Me.warnonclosingmultiple.Text = "Warn On Closing Multiple Tabs"
        Me.ToolTip12.SetToolTip(Me.warnonclosingmultiple, "A notification will be shown when multiple tabs are opened and you close IE.")
        Me.warnonclosingmultiple.UseVisualStyleBackColor = True
        '
        'autohidetabbar
        '
        Me.autohidetabbar.AutoSize = True
        Me.autohidetabbar.Location = New System.Drawing.Point(14, 86)
        Me.autohidetabbar.Margin = New System.Windows.Forms.Padding(2)
        Me.autohidetabbar.Name = "autohidetabbar"
        Me.autohidetabbar.Size = New System.Drawing.Size(318, 23)
        Me.autohidetabbar.TabIndex = 9
        Me.autohidetabbar.Text = "Autohide the Tab Bar When In Fullscreen Mode"
        Me.ToolTip12.SetToolTip(Me.autohidetabbar, "When IE is in fullscreen mode, tab bar will automatically hide")
        Me.autohidetabbar.UseVisualStyleBackColor = True
        '
        'clearcacheon
        '
        Me.clearcacheon.AutoSize = True
        Me.clearcacheon.Location = New System.Drawing.Point(444, 29)
        Me.clearcacheon.Margin = New System.Windows.Forms.Padding(2)
        Me.clearcacheon.Name = "clearcacheon"
        Me.clearcacheon.Size = New System.Drawing.Size(185, 23)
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
        Me.GroupBox3.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(718, 141)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "General"
        '
        'enablecaret
        '
        Me.enablecaret.AutoSize = True
        Me.enablecaret.Location = New System.Drawing.Point(14, 78)
        Me.enablecaret.Margin = New System.Windows.Forms.Padding(2)
        Me.enablecaret.Name = "enablecaret"
        Me.enablecaret.Size = New System.Drawing.Size(341, 23)
        Me.enablecaret.TabIndex = 0
        Me.enablecaret.Text = "Enable Caret Browsing For New Tabs And Windows"
        Me.ToolTip12.SetToolTip(Me.enablecaret, "Caret Browsing feature enables a movable cursor in web pages, allowing you to sel" & _
                "ect text with the keyboard.")
        Me.enablecaret.UseVisualStyleBackColor = True
        '
        'homepage
        '
        Me.homepage.Location = New System.Drawing.Point(406, 20)
        Me.homepage.Name = "homepage"
        Me.homepage.Size = New System.Drawing.Size(259, 25)
        Me.homepage.TabIndex = 2
        '
        'usecleartype
        '
        Me.usecleartype.AutoSize = True
        Me.usecleartype.Location = New System.Drawing.Point(14, 104)
        Me.usecleartype.Margin = New System.Windows.Forms.Padding(2)
        Me.usecleartype.Name = "usecleartype"
        Me.usecleartype.Size = New System.Drawing.Size(147, 23)
        Me.usecleartype.TabIndex = 7
        Me.usecleartype.Text = "Use ClearType Font"
        Me.ToolTip12.SetToolTip(Me.usecleartype, "It enabled IE to use clear looking font.")
        Me.usecleartype.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(308, 25)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(79, 19)
        Me.Label35.TabIndex = 1
        Me.Label35.Text = "Homepage:"
        '
        'enablesuggeste
        '
        Me.enablesuggeste.AutoSize = True
        Me.enablesuggeste.Location = New System.Drawing.Point(14, 51)
        Me.enablesuggeste.Margin = New System.Windows.Forms.Padding(2)
        Me.enablesuggeste.Name = "enablesuggeste"
        Me.enablesuggeste.Size = New System.Drawing.Size(168, 23)
        Me.enablesuggeste.TabIndex = 0
        Me.enablesuggeste.Text = "Enable Suggested Sites"
        Me.ToolTip12.SetToolTip(Me.enablesuggeste, "Suggested Sites is an online service which suggests new sites based on the histor" & _
                "y of IE.")

    End Sub


End Class
