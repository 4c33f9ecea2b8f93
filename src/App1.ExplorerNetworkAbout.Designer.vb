Partial Class App1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(App1))
        Me.createrestorecontext.TabIndex = 0
        Me.createrestorecontext.Text = "Create Restore Point"
        Me.createrestorecontext.UseVisualStyleBackColor = True
        Me.cmd.AutoSize = True
        Me.cmd.Location = New System.Drawing.Point(17, 141)
        Me.cmd.Name = "cmd"
        Me.cmd.Size = New System.Drawing.Size(142, 23)
        Me.cmd.TabIndex = 0
        Me.cmd.Text = "Command Prompt"
        Me.cmd.UseVisualStyleBackColor = True
        Me.calculator.AutoSize = True
        Me.calculator.Location = New System.Drawing.Point(17, 77)
        Me.calculator.Name = "calculator"
        Me.calculator.Size = New System.Drawing.Size(89, 23)
        Me.calculator.TabIndex = 0
        Me.calculator.Text = "Calculator"
        Me.calculator.UseVisualStyleBackColor = True
        Me.contextmenuapply.AutoSize = True
        Me.contextmenuapply.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.contextmenuapply.FlatAppearance.BorderSize = 2
        Me.contextmenuapply.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.contextmenuapply.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.contextmenuapply.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.contextmenuapply.Location = New System.Drawing.Point(651, 498)
        Me.contextmenuapply.Margin = New System.Windows.Forms.Padding(2)
        Me.contextmenuapply.Name = "contextmenuapply"
        Me.contextmenuapply.Size = New System.Drawing.Size(84, 33)
        Me.contextmenuapply.TabIndex = 4
        Me.contextmenuapply.Text = "Apply"
        Me.contextmenuapply.UseVisualStyleBackColor = True
        Me.FileExplorer2.Controls.Add(Me.GroupBox20)
        Me.FileExplorer2.Location = New System.Drawing.Point(4, 26)
        Me.FileExplorer2.Name = "FileExplorer2"
        Me.FileExplorer2.Padding = New System.Windows.Forms.Padding(3)
        Me.FileExplorer2.Size = New System.Drawing.Size(740, 538)
        Me.FileExplorer2.TabIndex = 22
        Me.FileExplorer2.Text = "File Explorer"
        Me.FileExplorer2.UseVisualStyleBackColor = True
        Me.GroupBox20.Controls.Add(Me.addmoveto)
        Me.GroupBox20.Controls.Add(Me.addscanwithdefender)
        Me.GroupBox20.Controls.Add(Me.addcopyto)
        Me.GroupBox20.Controls.Add(Me.addopencommand)
        Me.GroupBox20.Controls.Add(Me.addtakeownership)
        Me.GroupBox20.Location = New System.Drawing.Point(15, 10)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(714, 115)
        Me.GroupBox20.TabIndex = 17
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Context Menu Tweaks"
        Me.addmoveto.AutoSize = True
        Me.addmoveto.Location = New System.Drawing.Point(405, 56)
        Me.addmoveto.Margin = New System.Windows.Forms.Padding(2)
        Me.addmoveto.Name = "addmoveto"
        Me.addmoveto.Size = New System.Drawing.Size(277, 23)
        Me.addmoveto.TabIndex = 0
        Me.addmoveto.Text = "Add ""Move To..."" Option To Every Object"
        Me.ToolTip12.SetToolTip(Me.addmoveto, "This tweak does the same as its name.")
        Me.addmoveto.UseVisualStyleBackColor = True
        Me.addscanwithdefender.AutoSize = True
        Me.addscanwithdefender.Location = New System.Drawing.Point(10, 85)
        Me.addscanwithdefender.Margin = New System.Windows.Forms.Padding(2)
        Me.addscanwithdefender.Name = "addscanwithdefender"
        Me.addscanwithdefender.Size = New System.Drawing.Size(368, 23)
        Me.addscanwithdefender.TabIndex = 0
        Me.addscanwithdefender.Text = "Add ""Scan With Windows Defender"" To Folder And Files"
        Me.addscanwithdefender.UseVisualStyleBackColor = True
        Me.addcopyto.AutoSize = True
        Me.addcopyto.Location = New System.Drawing.Point(10, 56)
        Me.addcopyto.Margin = New System.Windows.Forms.Padding(2)
        Me.addcopyto.Name = "addcopyto"
        Me.addcopyto.Size = New System.Drawing.Size(274, 23)
        Me.addcopyto.TabIndex = 0
        Me.addcopyto.Text = "Add ""Copy To..."" Option To Every Object"
        Me.ToolTip12.SetToolTip(Me.addcopyto, "This tweak does the same as its name.")
        Me.addcopyto.UseVisualStyleBackColor = True
        Me.addopencommand.AutoSize = True
        Me.addopencommand.Location = New System.Drawing.Point(405, 26)
        Me.addopencommand.Margin = New System.Windows.Forms.Padding(2)
        Me.addopencommand.Name = "addopencommand"
        Me.addopencommand.Size = New System.Drawing.Size(307, 23)
        Me.addopencommand.TabIndex = 0
        Me.addopencommand.Text = "Add ""Open Command Window Here"" Option "
        Me.ToolTip12.SetToolTip(Me.addopencommand, "This tweak does the same as its name.")
        Me.addopencommand.UseVisualStyleBackColor = True
        Me.addtakeownership.AutoSize = True
        Me.addtakeownership.Location = New System.Drawing.Point(10, 26)
        Me.addtakeownership.Margin = New System.Windows.Forms.Padding(2)
        Me.addtakeownership.Name = "addtakeownership"
        Me.addtakeownership.Size = New System.Drawing.Size(338, 23)
        Me.addtakeownership.TabIndex = 0
        Me.addtakeownership.Text = "Add ""Take Ownership"" Option To Files And Folders"
        Me.ToolTip12.SetToolTip(Me.addtakeownership, "This tweak does the same as its name.")
        Me.addtakeownership.UseVisualStyleBackColor = True
        Me.Additional.Controls.Add(Me.useautoplayforall)
        Me.Additional.Controls.Add(Me.scrollbarwidth)
        Me.Additional.Controls.Add(Me.GroupBox19)
        Me.Additional.Controls.Add(Me.cursorblinkingtime)
        Me.Additional.Controls.Add(Me.blinkingcursorwidth)
        Me.Additional.Controls.Add(Me.Label44)
        Me.Additional.Controls.Add(Me.Label23)
        Me.Additional.Controls.Add(Me.Label22)
        Me.Additional.Controls.Add(Me.GroupBox13)
        Me.Additional.Controls.Add(Me.dpiscale)
        Me.Additional.Controls.Add(Me.DomainUpDown2)
        Me.Additional.Controls.Add(Me.turnoffautomatictermination)
        Me.Additional.Controls.Add(Me.usesmalltaskbaricons)
        Me.Additional.Controls.Add(Me.showballoons)
        Me.Additional.Controls.Add(Me.Label39)
        Me.Additional.Controls.Add(Me.Label18)
        Me.Additional.Controls.Add(Me.hideinactiveicons)
        Me.Additional.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Additional.Location = New System.Drawing.Point(4, 26)
        Me.Additional.Margin = New System.Windows.Forms.Padding(2)
        Me.Additional.Name = "Additional"
        Me.Additional.Size = New System.Drawing.Size(740, 538)
        Me.Additional.TabIndex = 12
        Me.Additional.Text = "Network"
        Me.Additional.UseVisualStyleBackColor = True
        Me.useautoplayforall.AutoSize = True
        Me.useautoplayforall.Location = New System.Drawing.Point(12, 14)
        Me.useautoplayforall.Margin = New System.Windows.Forms.Padding(2)
        Me.useautoplayforall.Name = "useautoplayforall"
        Me.useautoplayforall.Size = New System.Drawing.Size(274, 23)
        Me.useautoplayforall.TabIndex = 22
        Me.useautoplayforall.Text = "Use Autoplay For All Media And Devices"
        Me.ToolTip12.SetToolTip(Me.useautoplayforall, "By using this option, Autoplay can be enabled for each type of media and devices.")
        Me.useautoplayforall.UseVisualStyleBackColor = True
        Me.scrollbarwidth.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.scrollbarwidth.Location = New System.Drawing.Point(147, 175)
        Me.scrollbarwidth.Maximum = 1000
        Me.scrollbarwidth.Minimum = 100
        Me.scrollbarwidth.Name = "scrollbarwidth"
        Me.scrollbarwidth.Size = New System.Drawing.Size(550, 50)
        Me.scrollbarwidth.TabIndex = 21
        Me.scrollbarwidth.TickStyle = System.Windows.Forms.TickStyle.None
        Me.scrollbarwidth.Value = 100
        Me.GroupBox19.Controls.Add(Me.integratetodesktop)
        Me.GroupBox19.Controls.Add(Me.runonstartup)
        Me.GroupBox19.Controls.Add(Me.autorestart)
        Me.GroupBox19.Location = New System.Drawing.Point(11, 406)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(715, 110)
        Me.GroupBox19.TabIndex = 20
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Ultimate Windows Tweaker Options"
        Me.integratetodesktop.AutoSize = True
        Me.integratetodesktop.Location = New System.Drawing.Point(10, 81)
        Me.integratetodesktop.Name = "integratetodesktop"
        Me.integratetodesktop.Size = New System.Drawing.Size(264, 23)
        Me.integratetodesktop.TabIndex = 5
        Me.integratetodesktop.Text = "Integrate With Desktop Context Menu"
        Me.integratetodesktop.UseVisualStyleBackColor = True
        Me.runonstartup.AutoSize = True
        Me.runonstartup.Location = New System.Drawing.Point(10, 54)
        Me.runonstartup.Name = "runonstartup"
        Me.runonstartup.Size = New System.Drawing.Size(283, 23)
        Me.runonstartup.TabIndex = 0
        Me.runonstartup.Text = "Automatically Start When Windows Starts"
        Me.runonstartup.UseVisualStyleBackColor = True
        Me.autorestart.AutoSize = True
        Me.autorestart.Location = New System.Drawing.Point(10, 26)
        Me.autorestart.Name = "autorestart"
        Me.autorestart.Size = New System.Drawing.Size(467, 23)
        Me.autorestart.TabIndex = 0
        Me.autorestart.Text = "Automatically Restart Windows Explorer When ""Apply"" Button Is Clicked"
        Me.autorestart.UseVisualStyleBackColor = True
        Me.cursorblinkingtime.Location = New System.Drawing.Point(633, 107)
        Me.cursorblinkingtime.Margin = New System.Windows.Forms.Padding(2)
        Me.cursorblinkingtime.Maximum = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.cursorblinkingtime.Name = "cursorblinkingtime"
        Me.cursorblinkingtime.Size = New System.Drawing.Size(52, 25)
        Me.cursorblinkingtime.TabIndex = 18
        Me.blinkingcursorwidth.Location = New System.Drawing.Point(633, 77)
        Me.blinkingcursorwidth.Margin = New System.Windows.Forms.Padding(2)
        Me.blinkingcursorwidth.Maximum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.blinkingcursorwidth.Name = "blinkingcursorwidth"
        Me.blinkingcursorwidth.Size = New System.Drawing.Size(52, 25)
        Me.blinkingcursorwidth.TabIndex = 19
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(24, 179)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(109, 19)
        Me.Label44.TabIndex = 16
        Me.Label44.Text = "Scroll Bar Width:"
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(412, 110)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(138, 19)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "Cursor Blinking Time:"
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(412, 79)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(146, 19)
        Me.Label22.TabIndex = 17
        Me.Label22.Text = "Blinking Cursor Width:"
        Me.GroupBox13.Controls.Add(Me.Preventnetworkautodiscovery)
        Me.GroupBox13.Controls.Add(Me.hideentire)
        Me.GroupBox13.Controls.Add(Me.disabledefaultadminand)
        Me.GroupBox13.Controls.Add(Me.setglobalnetworkoff)
        Me.GroupBox13.Controls.Add(Me.enablentlm2)
        Me.GroupBox13.Controls.Add(Me.DisablerecentsharesinNetworkPlaces)
        Me.GroupBox13.Controls.Add(Me.HidecomputerfromtheBrowserlist)
        Me.GroupBox13.Controls.Add(Me.Restrictaccessoveranonymousconnections)
        Me.GroupBox13.Controls.Add(Me.EnabletheNetworkAdapterOnboardProcessor)
        Me.GroupBox13.Location = New System.Drawing.Point(12, 224)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox13.Size = New System.Drawing.Size(715, 167)
        Me.GroupBox13.TabIndex = 15
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "Network Tweaks"
        Me.Preventnetworkautodiscovery.AutoSize = True
        Me.Preventnetworkautodiscovery.Location = New System.Drawing.Point(433, 26)
        Me.Preventnetworkautodiscovery.Margin = New System.Windows.Forms.Padding(2)
        Me.Preventnetworkautodiscovery.Name = "Preventnetworkautodiscovery"
        Me.Preventnetworkautodiscovery.Size = New System.Drawing.Size(230, 23)
        Me.Preventnetworkautodiscovery.TabIndex = 5
        Me.Preventnetworkautodiscovery.Text = "Prevent Network Auto-Discovery"
        Me.ToolTip12.SetToolTip(Me.Preventnetworkautodiscovery, resources.GetString("Preventnetworkautodiscovery.ToolTip"))
        Me.Preventnetworkautodiscovery.UseVisualStyleBackColor = True
        Me.hideentire.AutoSize = True
        Me.hideentire.Location = New System.Drawing.Point(10, 132)
        Me.hideentire.Margin = New System.Windows.Forms.Padding(2)
        Me.hideentire.Name = "hideentire"
        Me.hideentire.Size = New System.Drawing.Size(344, 23)
        Me.hideentire.TabIndex = 5
        Me.hideentire.Text = "Hide Entire Network From Network Neighbourhood"
        Me.hideentire.UseVisualStyleBackColor = True
        Me.disabledefaultadminand.AutoSize = True
        Me.disabledefaultadminand.Location = New System.Drawing.Point(10, 106)
        Me.disabledefaultadminand.Margin = New System.Windows.Forms.Padding(2)
        Me.disabledefaultadminand.Name = "disabledefaultadminand"
        Me.disabledefaultadminand.Size = New System.Drawing.Size(339, 23)
        Me.disabledefaultadminand.TabIndex = 5
        Me.disabledefaultadminand.Text = "Disable Default Admin And Disk Drive Share Server"
        Me.ToolTip12.SetToolTip(Me.disabledefaultadminand, "It simply disables fileshares that are active on most versions of Windows.")
        Me.disabledefaultadminand.UseVisualStyleBackColor = True
        Me.setglobalnetworkoff.AutoSize = True
        Me.setglobalnetworkoff.Location = New System.Drawing.Point(433, 108)
        Me.setglobalnetworkoff.Margin = New System.Windows.Forms.Padding(2)
        Me.setglobalnetworkoff.Name = "setglobalnetworkoff"
        Me.setglobalnetworkoff.Size = New System.Drawing.Size(244, 23)
        Me.setglobalnetworkoff.TabIndex = 5
        Me.setglobalnetworkoff.Text = "Set Global Network/Internet Offline"
        Me.ToolTip12.SetToolTip(Me.setglobalnetworkoff, "This option will make Internet Explorer run in offline mode.")
        Me.setglobalnetworkoff.UseVisualStyleBackColor = True
        Me.enablentlm2.AutoSize = True
        Me.enablentlm2.Location = New System.Drawing.Point(433, 79)
        Me.enablentlm2.Margin = New System.Windows.Forms.Padding(2)
        Me.enablentlm2.Name = "enablentlm2"
        Me.enablentlm2.Size = New System.Drawing.Size(174, 23)
        Me.enablentlm2.TabIndex = 5
        Me.enablentlm2.Text = "Enable NTLM 2 Support"
        Me.ToolTip12.SetToolTip(Me.enablentlm2, "NT LAN Manager 2 (NTLM 2) enhances NTLM security by hardening the protocol against" & _
        " many spoofing attacks, and adding the ability for a server to authenticate to t" & _
        "he client.")
        Me.enablentlm2.UseVisualStyleBackColor = True
        Me.DisablerecentsharesinNetworkPlaces.AutoSize = True
        Me.DisablerecentsharesinNetworkPlaces.Location = New System.Drawing.Point(10, 79)
        Me.DisablerecentsharesinNetworkPlaces.Margin = New System.Windows.Forms.Padding(2)
        Me.DisablerecentsharesinNetworkPlaces.Name = "DisablerecentsharesinNetworkPlaces"
        Me.DisablerecentsharesinNetworkPlaces.Size = New System.Drawing.Size(274, 23)
        Me.DisablerecentsharesinNetworkPlaces.TabIndex = 5
        Me.DisablerecentsharesinNetworkPlaces.Text = "Disable Recent Shares In Network Places"
        Me.ToolTip12.SetToolTip(Me.DisablerecentsharesinNetworkPlaces, "This restriction stops remote shared folders from being added to Network Places.")
        Me.DisablerecentsharesinNetworkPlaces.UseVisualStyleBackColor = True
        Me.HidecomputerfromtheBrowserlist.AutoSize = True
        Me.HidecomputerfromtheBrowserlist.Location = New System.Drawing.Point(433, 53)
        Me.HidecomputerfromtheBrowserlist.Margin = New System.Windows.Forms.Padding(2)
        Me.HidecomputerfromtheBrowserlist.Name = "HidecomputerfromtheBrowserlist"
        Me.HidecomputerfromtheBrowserlist.Size = New System.Drawing.Size(262, 23)
        Me.HidecomputerfromtheBrowserlist.TabIndex = 5
        Me.HidecomputerfromtheBrowserlist.Text = "Hide Computer From The Browser List"
        Me.ToolTip12.SetToolTip(Me.HidecomputerfromtheBrowserlist, "If you have a secure server or workstation you wish to hide from the general brow" & _
        "ser list, then enable this setting. ")
        Me.HidecomputerfromtheBrowserlist.UseVisualStyleBackColor = True
        Me.Restrictaccessoveranonymousconnections.AutoSize = True
        Me.Restrictaccessoveranonymousconnections.Location = New System.Drawing.Point(10, 53)
        Me.Restrictaccessoveranonymousconnections.Margin = New System.Windows.Forms.Padding(2)
        Me.Restrictaccessoveranonymousconnections.Name = "Restrictaccessoveranonymousconnections"
        Me.Restrictaccessoveranonymousconnections.Size = New System.Drawing.Size(309, 23)
        Me.Restrictaccessoveranonymousconnections.TabIndex = 5
        Me.Restrictaccessoveranonymousconnections.Text = "Restrict Access Over Anonymous Connections"
        Me.ToolTip12.SetToolTip(Me.Restrictaccessoveranonymousconnections, "Windows 8 has a feature where anonymous users can list domain user names and enu" & _
        "merate share names. Users who want to enhance security may optionally restrict t" & _
        "his functionality. ")
        Me.Restrictaccessoveranonymousconnections.UseVisualStyleBackColor = True
        Me.EnabletheNetworkAdapterOnboardProcessor.AutoSize = True
        Me.EnabletheNetworkAdapterOnboardProcessor.Location = New System.Drawing.Point(10, 26)
        Me.EnabletheNetworkAdapterOnboardProcessor.Margin = New System.Windows.Forms.Padding(2)
        Me.EnabletheNetworkAdapterOnboardProcessor.Name = "EnabletheNetworkAdapterOnboardProcessor"
        Me.EnabletheNetworkAdapterOnboardProcessor.Size = New System.Drawing.Size(325, 23)
        Me.EnabletheNetworkAdapterOnboardProcessor.TabIndex = 5
        Me.EnabletheNetworkAdapterOnboardProcessor.Text = "Enable The Network Adapter Onboard Processor"
        Me.ToolTip12.SetToolTip(Me.EnabletheNetworkAdapterOnboardProcessor, "If your network adapter has an integrated processor, it can help process some net" & _
        "working functions. This can help free up your main CPU for other tasks and increa" & _
        "se performance. ")
        Me.EnabletheNetworkAdapterOnboardProcessor.UseVisualStyleBackColor = True
        Me.dpiscale.Items.Add("200")
        Me.dpiscale.Items.Add("199")
        Me.dpiscale.Items.Add("198")
        Me.dpiscale.Items.Add("197")
        Me.dpiscale.Items.Add("196")
        Me.dpiscale.Items.Add("195")
        Me.dpiscale.Items.Add("194")
        Me.dpiscale.Items.Add("193")
        Me.dpiscale.Items.Add("192")
        Me.dpiscale.Items.Add("191")
        Me.dpiscale.Items.Add("190")
        Me.dpiscale.Items.Add("189")
        Me.dpiscale.Items.Add("188")
        Me.dpiscale.Items.Add("187")
        Me.dpiscale.Items.Add("186")
        Me.dpiscale.Items.Add("185")
        Me.dpiscale.Items.Add("184")
        Me.dpiscale.Items.Add("183")
        Me.dpiscale.Items.Add("182")
        Me.dpiscale.Items.Add("181")
        Me.dpiscale.Items.Add("180")
        Me.dpiscale.Items.Add("179")
        Me.dpiscale.Items.Add("178")
        Me.dpiscale.Items.Add("177")
        Me.dpiscale.Items.Add("176")
        Me.dpiscale.Items.Add("175")
        Me.dpiscale.Items.Add("174")
        Me.dpiscale.Items.Add("173")
        Me.dpiscale.Items.Add("172")
        Me.dpiscale.Items.Add("171")
        Me.dpiscale.Items.Add("170")
        Me.dpiscale.Items.Add("169")
        Me.dpiscale.Items.Add("168")
        Me.dpiscale.Items.Add("167")
        Me.dpiscale.Items.Add("166")
        Me.dpiscale.Items.Add("165")
        Me.dpiscale.Items.Add("164")
        Me.dpiscale.Items.Add("163")
        Me.dpiscale.Items.Add("162")
        Me.dpiscale.Items.Add("161")
        Me.dpiscale.Items.Add("160")
        Me.dpiscale.Items.Add("159")
        Me.dpiscale.Items.Add("158")
        Me.dpiscale.Items.Add("157")
        Me.dpiscale.Items.Add("156")
        Me.dpiscale.Items.Add("155")
        Me.dpiscale.Items.Add("154")
        Me.dpiscale.Items.Add("153")
        Me.dpiscale.Items.Add("152")
        Me.dpiscale.Items.Add("151")
        Me.dpiscale.Items.Add("150")
        Me.dpiscale.Items.Add("149")
        Me.dpiscale.Items.Add("148")
        Me.dpiscale.Items.Add("147")
        Me.dpiscale.Items.Add("146")
        Me.dpiscale.Items.Add("145")
        Me.dpiscale.Items.Add("144")
        Me.dpiscale.Items.Add("143")
        Me.dpiscale.Items.Add("142")
        Me.dpiscale.Items.Add("141")
        Me.dpiscale.Items.Add("140")
        Me.dpiscale.Items.Add("139")
        Me.dpiscale.Items.Add("138")
        Me.dpiscale.Items.Add("137")
        Me.dpiscale.Items.Add("136")
        Me.dpiscale.Items.Add("135")
        Me.dpiscale.Items.Add("134")
        Me.dpiscale.Items.Add("133")
        Me.dpiscale.Items.Add("132")
        Me.dpiscale.Items.Add("131")
        Me.dpiscale.Items.Add("130")
        Me.dpiscale.Items.Add("129")
        Me.dpiscale.Items.Add("128")
        Me.dpiscale.Items.Add("127")
        Me.dpiscale.Items.Add("126")
        Me.dpiscale.Items.Add("125")
        Me.dpiscale.Items.Add("124")
        Me.dpiscale.Items.Add("123")
        Me.dpiscale.Items.Add("122")
        Me.dpiscale.Items.Add("121")
        Me.dpiscale.Items.Add("120")
        Me.dpiscale.Items.Add("119")
        Me.dpiscale.Items.Add("118")
        Me.dpiscale.Items.Add("117")
        Me.dpiscale.Items.Add("116")
        Me.dpiscale.Items.Add("115")
        Me.dpiscale.Items.Add("114")
        Me.dpiscale.Items.Add("113")
        Me.dpiscale.Items.Add("112")
        Me.dpiscale.Items.Add("111")
        Me.dpiscale.Items.Add("110")
        Me.dpiscale.Items.Add("109")
        Me.dpiscale.Items.Add("108")
        Me.dpiscale.Items.Add("107")
        Me.dpiscale.Items.Add("106")
        Me.dpiscale.Items.Add("105")
        Me.dpiscale.Items.Add("104")
        Me.dpiscale.Items.Add("103")
        Me.dpiscale.Items.Add("102")
        Me.dpiscale.Items.Add("101")
        Me.dpiscale.Items.Add("100")
        Me.dpiscale.Items.Add("99")
        Me.dpiscale.Items.Add("98")
        Me.dpiscale.Items.Add("97")
        Me.dpiscale.Items.Add("96")
        Me.dpiscale.Location = New System.Drawing.Point(633, 14)
        Me.dpiscale.Margin = New System.Windows.Forms.Padding(2)
        Me.dpiscale.Name = "dpiscale"
        Me.dpiscale.Size = New System.Drawing.Size(52, 25)
        Me.dpiscale.TabIndex = 12
        Me.DomainUpDown2.Items.Add("30")
        Me.DomainUpDown2.Items.Add("29")
        Me.DomainUpDown2.Items.Add("28")
        Me.DomainUpDown2.Items.Add("27")
        Me.DomainUpDown2.Items.Add("26")
        Me.DomainUpDown2.Items.Add("25")
        Me.DomainUpDown2.Items.Add("24")
        Me.DomainUpDown2.Items.Add("23")
        Me.DomainUpDown2.Items.Add("22")
        Me.DomainUpDown2.Items.Add("21")
        Me.DomainUpDown2.Items.Add("20")
        Me.DomainUpDown2.Items.Add("19")
        Me.DomainUpDown2.Items.Add("18")
        Me.DomainUpDown2.Items.Add("17")
        Me.DomainUpDown2.Items.Add("16")
        Me.DomainUpDown2.Items.Add("15")
        Me.DomainUpDown2.Items.Add("14")
        Me.DomainUpDown2.Items.Add("13")
        Me.DomainUpDown2.Items.Add("12")
        Me.DomainUpDown2.Items.Add("11")
        Me.DomainUpDown2.Items.Add("10")
        Me.DomainUpDown2.Items.Add("9")
        Me.DomainUpDown2.Items.Add("8")
        Me.DomainUpDown2.Items.Add("7")
        Me.DomainUpDown2.Items.Add("6")
        Me.DomainUpDown2.Items.Add("5")
        Me.DomainUpDown2.Items.Add("4")
        Me.DomainUpDown2.Items.Add("3")
        Me.DomainUpDown2.Items.Add("2")
        Me.DomainUpDown2.Items.Add("1")
        Me.DomainUpDown2.Location = New System.Drawing.Point(633, 45)
        Me.DomainUpDown2.Margin = New System.Windows.Forms.Padding(2)
        Me.DomainUpDown2.Name = "DomainUpDown2"
        Me.DomainUpDown2.Size = New System.Drawing.Size(52, 25)
        Me.DomainUpDown2.TabIndex = 12
        Me.turnoffautomatictermination.AutoSize = True
        Me.turnoffautomatictermination.Location = New System.Drawing.Point(12, 132)
        Me.turnoffautomatictermination.Margin = New System.Windows.Forms.Padding(2)
        Me.turnoffautomatictermination.Name = "turnoffautomatictermination"
        Me.turnoffautomatictermination.Size = New System.Drawing.Size(301, 23)
        Me.turnoffautomatictermination.TabIndex = 7
        Me.turnoffautomatictermination.Text = "Turn Off Automatic Applications Termination"
        Me.ToolTip12.SetToolTip(Me.turnoffautomatictermination, resources.GetString("turnoffautomatictermination.ToolTip"))
        Me.turnoffautomatictermination.UseVisualStyleBackColor = True
        Me.usesmalltaskbaricons.AutoSize = True
        Me.usesmalltaskbaricons.Location = New System.Drawing.Point(12, 43)
        Me.usesmalltaskbaricons.Margin = New System.Windows.Forms.Padding(2)
        Me.usesmalltaskbaricons.Name = "usesmalltaskbaricons"
        Me.usesmalltaskbaricons.Size = New System.Drawing.Size(174, 23)
        Me.usesmalltaskbaricons.TabIndex = 8
        Me.usesmalltaskbaricons.Text = "Use Small Taskbar Icons"
        Me.ToolTip12.SetToolTip(Me.usesmalltaskbaricons, "It will make taskbar icons look smaller")
        Me.usesmalltaskbaricons.UseVisualStyleBackColor = True
        Me.showballoons.AutoSize = True
        Me.showballoons.Location = New System.Drawing.Point(12, 73)
        Me.showballoons.Margin = New System.Windows.Forms.Padding(2)
        Me.showballoons.Name = "showballoons"
        Me.showballoons.Size = New System.Drawing.Size(238, 23)
        Me.showballoons.TabIndex = 6
        Me.showballoons.Text = "Show Balloons In Notification Area"
        Me.ToolTip12.SetToolTip(Me.showballoons, "This option tweaks the viewing property of messages that appear from notification " & _
        "area tray")
        Me.showballoons.UseVisualStyleBackColor = True
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(412, 14)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(80, 19)
        Me.Label39.TabIndex = 11
        Me.Label39.Text = "DPI Scaling:"
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(412, 46)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(178, 19)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Number of Jump List Items:"
        Me.hideinactiveicons.AutoSize = True
        Me.hideinactiveicons.Location = New System.Drawing.Point(12, 103)
        Me.hideinactiveicons.Margin = New System.Windows.Forms.Padding(2)
        Me.hideinactiveicons.Name = "hideinactiveicons"
        Me.hideinactiveicons.Size = New System.Drawing.Size(285, 23)
        Me.hideinactiveicons.TabIndex = 5
        Me.hideinactiveicons.Text = "Hide Inactive Icons From Notification Area"
        Me.ToolTip12.SetToolTip(Me.hideinactiveicons, "This option will hide those icons from notification area which are not being used")
        Me.hideinactiveicons.UseVisualStyleBackColor = True
        Me.About.Controls.Add(Me.LinkLabel5)
        Me.About.Controls.Add(Me.LinkLabel4)
        Me.About.Controls.Add(Me.LinkLabel3)
        Me.About.Controls.Add(Me.LinkLabel6)
        Me.About.Controls.Add(Me.LinkLabel2)
        Me.About.Controls.Add(Me.LinkLabel1)
        Me.About.Controls.Add(Me.Label47)
        Me.About.Controls.Add(Me.Label48)
        Me.About.Controls.Add(Me.Label43)
        Me.About.Controls.Add(Me.Label42)
        Me.About.Controls.Add(Me.Label29)
        Me.About.Controls.Add(Me.Label28)
        Me.About.Controls.Add(Me.Label10)
        Me.About.Controls.Add(Me.RichTextBox2)
        Me.About.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.About.Location = New System.Drawing.Point(4, 26)
        Me.About.Margin = New System.Windows.Forms.Padding(2)
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(740, 538)
        Me.About.TabIndex = 14
        Me.About.Text = "About"
        Me.About.UseVisualStyleBackColor = True
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel5.Location = New System.Drawing.Point(558, 495)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(91, 19)
        Me.LinkLabel5.TabIndex = 3
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "Report A Bug"
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel4.Location = New System.Drawing.Point(420, 495)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(125, 19)
        Me.LinkLabel4.TabIndex = 3
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "Check For Updates"
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel3.Location = New System.Drawing.Point(246, 495)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(158, 19)
        Me.LinkLabel3.TabIndex = 3
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "Support @ SELREFEN Forums"
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel6.Location = New System.Drawing.Point(156, 495)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(80, 19)
        Me.LinkLabel6.TabIndex = 3
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "Home Page"
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel2.Location = New System.Drawing.Point(94, 461)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(80, 19)
        Me.LinkLabel2.TabIndex = 3
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "Cyratra Prinevex"
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.LinkLabel1.Location = New System.Drawing.Point(94, 428)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(123, 19)
        Me.LinkLabel1.TabIndex = 3
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Contoso Labs"
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(542, 495)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(12, 19)
        Me.Label47.TabIndex = 2
        Me.Label47.Text = "|"
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(234, 495)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(12, 19)
        Me.Label48.TabIndex = 2
        Me.Label48.Text = "|"
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(404, 495)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(12, 19)
        Me.Label43.TabIndex = 2
        Me.Label43.Text = "|"
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(19, 495)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(137, 19)
        Me.Label42.TabIndex = 2
        Me.Label42.Text = "Feedback && Support:"
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(19, 461)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(55, 19)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "Author:"
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(19, 428)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(68, 19)
        Me.Label28.TabIndex = 2
        Me.Label28.Text = "Publisher:"
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.Label10.Location = New System.Drawing.Point(15, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(283, 25)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Ultimate Windows Tweaker 3.0.0.0"
        Me.RichTextBox2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RichTextBox2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.RichTextBox2.Location = New System.Drawing.Point(17, 49)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Size = New System.Drawing.Size(705, 363)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.Text = resources.GetString("RichTextBox2.Text")
        Me.SplitContainer1.Location = New System.Drawing.Point(-3, 0)
        Me.SplitContainer1.Margin = New System.Windows.Forms.Padding(2)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Panel1.BackColor = System.Drawing.Color.DarkGreen
        Me.SplitContainer1.Panel1.BackgroundImage = CType(resources.GetObject("SplitContainer1.Panel1.BackgroundImage"), System.Drawing.Image)
        Me.SplitContainer1.Panel1.Controls.Add(Me.PictureBox3)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label21)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sideadditional)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sidecontextmenu)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sideabout)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sideie)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sidesecurity)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sideperformance)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sideuser)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sidesysinfo)
        Me.SplitContainer1.Panel1.Controls.Add(Me.sidecustomiza)
        Me.SplitContainer1.Panel1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SplitContainer1.Panel2Collapsed = True
        Me.SplitContainer1.Panel2MinSize = 0
        Me.SplitContainer1.Size = New System.Drawing.Size(216, 650)
        Me.SplitContainer1.SplitterDistance = 68
        Me.SplitContainer1.SplitterWidth = 3
        Me.SplitContainer1.TabIndex = 1
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(65, 450)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(79, 79)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 12.75!)
        Me.Label21.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Label21.Location = New System.Drawing.Point(24, 541)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(170, 25)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Contoso Labs"
        Me.sideadditional.ActiveLinkColor = System.Drawing.Color.White
        Me.sideadditional.AutoSize = True
        Me.sideadditional.BackColor = System.Drawing.Color.Transparent
        Me.sideadditional.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sideadditional.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sideadditional.LinkColor = System.Drawing.Color.White
        Me.sideadditional.Location = New System.Drawing.Point(20, 290)
        Me.sideadditional.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sideadditional.Name = "sideadditional"
        Me.sideadditional.Size = New System.Drawing.Size(94, 25)
        Me.sideadditional.TabIndex = 0
        Me.sideadditional.TabStop = True
        Me.sideadditional.Text = "Additional"
        Me.sidecontextmenu.ActiveLinkColor = System.Drawing.Color.White
        Me.sidecontextmenu.AutoSize = True
        Me.sidecontextmenu.BackColor = System.Drawing.Color.Transparent
        Me.sidecontextmenu.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sidecontextmenu.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sidecontextmenu.LinkColor = System.Drawing.Color.White
        Me.sidecontextmenu.Location = New System.Drawing.Point(20, 253)
        Me.sidecontextmenu.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sidecontextmenu.Name = "sidecontextmenu"
        Me.sidecontextmenu.Size = New System.Drawing.Size(123, 25)
        Me.sidecontextmenu.TabIndex = 0
        Me.sidecontextmenu.TabStop = True
        Me.sidecontextmenu.Text = "Context Menu"
        Me.sideabout.ActiveLinkColor = System.Drawing.Color.White
        Me.sideabout.AutoSize = True
        Me.sideabout.BackColor = System.Drawing.Color.Transparent
        Me.sideabout.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sideabout.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sideabout.LinkColor = System.Drawing.Color.White
        Me.sideabout.Location = New System.Drawing.Point(20, 328)
        Me.sideabout.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sideabout.Name = "sideabout"
        Me.sideabout.Size = New System.Drawing.Size(62, 25)
        Me.sideabout.TabIndex = 0
        Me.sideabout.TabStop = True
        Me.sideabout.Text = "About"
        Me.sideie.ActiveLinkColor = System.Drawing.Color.White
        Me.sideie.AutoSize = True
        Me.sideie.BackColor = System.Drawing.Color.Transparent
        Me.sideie.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sideie.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sideie.LinkColor = System.Drawing.Color.White
        Me.sideie.Location = New System.Drawing.Point(20, 215)
        Me.sideie.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sideie.Name = "sideie"
        Me.sideie.Size = New System.Drawing.Size(142, 25)
    End Sub
End Class
