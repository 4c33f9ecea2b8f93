Partial Class App1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(App1))
        usernameslide.Margin = New System.Windows.Forms.Padding(2)
        usernameslide.Maximum = 5000
        usernameslide.Name = "usernameslide"
        usernameslide.Size = New System.Drawing.Size(335, 50)
        usernameslide.TabIndex = 1
        usernameslide.TickFrequency = 5
        usernameslide.TickStyle = System.Windows.Forms.TickStyle.None
        righttoleft1.BackColor = System.Drawing.SystemColors.ButtonHighlight
        righttoleft1.Location = New System.Drawing.Point(291, 104)
        righttoleft1.Margin = New System.Windows.Forms.Padding(2)
        righttoleft1.Maximum = 5000
        righttoleft1.Name = "righttoleft1"
        righttoleft1.Size = New System.Drawing.Size(335, 50)
        righttoleft1.TabIndex = 1
        righttoleft1.TickFrequency = 5
        righttoleft1.TickStyle = System.Windows.Forms.TickStyle.None
        lefttoright.BackColor = System.Drawing.SystemColors.ButtonHighlight
        lefttoright.Location = New System.Drawing.Point(291, 62)
        lefttoright.Margin = New System.Windows.Forms.Padding(2)
        lefttoright.Maximum = 5000
        lefttoright.Name = "lefttoright"
        lefttoright.Size = New System.Drawing.Size(335, 50)
        lefttoright.TabIndex = 1
        lefttoright.TickFrequency = 5
        lefttoright.TickStyle = System.Windows.Forms.TickStyle.None
        playstartanimation.AutoSize = True
        playstartanimation.Location = New System.Drawing.Point(11, 26)
        playstartanimation.Margin = New System.Windows.Forms.Padding(2)
        playstartanimation.Name = "playstartanimation"
        playstartanimation.Size = New System.Drawing.Size(543, 23)
        playstartanimation.TabIndex = 0
        playstartanimation.Text = "Play Start Screen Animations On Logon As Well As Every Time Start Screen Is Show" & _
    "n"
        ToolTip12.SetToolTip(Me.playstartanimation, resources.GetString("playstartanimation.ToolTip"))
        playstartanimation.UseVisualStyleBackColor = True
        Label38.AutoSize = True
        Label38.Location = New System.Drawing.Point(7, 188)
        Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label38.Name = "Label38"
        Label38.Size = New System.Drawing.Size(223, 19)
        Label38.TabIndex = 0
        Label38.Text = "User Picture Slide Animation Offset"
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(7, 144)
        Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(211, 19)
        Label37.TabIndex = 0
        Label37.Text = "Username Slide Animation Offset"
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(7, 103)
        Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(219, 19)
        Label36.TabIndex = 0
        Label36.Text = "Right To Left Tile Animation Offset"
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(7, 62)
        Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(219, 19)
        Label33.TabIndex = 0
        Label33.Text = "Left To Right Tile Animation Offset"
        Start2.Controls.Add(Me.GroupBox24)
        Start2.Controls.Add(Me.GroupBox22)
        Start2.Controls.Add(Me.enableaccesstocamera)
        Start2.Controls.Add(Me.showmoreapps)
        Start2.Controls.Add(Me.hidepower)
        Start2.Controls.Add(Me.hideminimizebutton)
        Start2.Location = New System.Drawing.Point(4, 26)
        Start2.Name = "Start2"
        Start2.Padding = New System.Windows.Forms.Padding(3)
        Start2.Size = New System.Drawing.Size(740, 538)
        Start2.TabIndex = 20
        Start2.Text = "Start Screen 2"
        Start2.UseVisualStyleBackColor = True
        GroupBox24.Controls.Add(Me.Label65)
        GroupBox24.Controls.Add(Me.enableAnimations)
        GroupBox24.Controls.Add(Me.disableAnimations)
        GroupBox24.Location = New System.Drawing.Point(15, 245)
        GroupBox24.Name = "GroupBox24"
        GroupBox24.Size = New System.Drawing.Size(710, 105)
        GroupBox24.TabIndex = 2
        GroupBox24.TabStop = False
        GroupBox24.Text = "Start Screen Animations"
        Label65.AutoSize = True
        Label65.Font = New System.Drawing.Font("Segoe UI Semilight", 9.692307!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label65.Location = New System.Drawing.Point(14, 25)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(614, 20)
        Label65.TabIndex = 1
        Label65.Text = "Disabling Start Screen Animations May Also Disable Some Other Animations Like Loa" & _
    "ding Bar"
        enableAnimations.AutoSize = True
        enableAnimations.Location = New System.Drawing.Point(463, 56)
        enableAnimations.Name = "enableAnimations"
        enableAnimations.Size = New System.Drawing.Size(224, 31)
        enableAnimations.TabIndex = 0
        enableAnimations.Text = "Enable Start Screen Animations" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        enableAnimations.UseVisualStyleBackColor = True
        disableAnimations.AutoSize = True
        disableAnimations.Location = New System.Drawing.Point(17, 56)
        disableAnimations.Name = "disableAnimations"
        disableAnimations.Size = New System.Drawing.Size(291, 31)
        disableAnimations.TabIndex = 0
        disableAnimations.Text = "Disable Start Screen Animations Completely"
        disableAnimations.UseVisualStyleBackColor = True
        GroupBox22.Controls.Add(Me.LinkLabel7)
        GroupBox22.Controls.Add(Me.Label59)
        GroupBox22.Controls.Add(Me.Label58)
        GroupBox22.Controls.Add(Me.hideall)
        GroupBox22.Controls.Add(Me.showsignout)
        GroupBox22.Controls.Add(Me.showlock)
        GroupBox22.Controls.Add(Me.showsleep)
        GroupBox22.Controls.Add(Me.showhibernate)
        GroupBox22.Location = New System.Drawing.Point(15, 72)
        GroupBox22.Name = "GroupBox22"
        GroupBox22.Size = New System.Drawing.Size(710, 156)
        GroupBox22.TabIndex = 1
        GroupBox22.TabStop = False
        GroupBox22.Text = "Customize Flyout Menu"
        LinkLabel7.AutoSize = True
        LinkLabel7.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        LinkLabel7.Location = New System.Drawing.Point(543, 125)
        LinkLabel7.Name = "LinkLabel7"
        LinkLabel7.Size = New System.Drawing.Size(143, 19)
        LinkLabel7.TabIndex = 2
        LinkLabel7.TabStop = True
        LinkLabel7.Text = "What is Flyout Menu?"
        Label59.AutoSize = True
        Label59.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label59.Location = New System.Drawing.Point(14, 108)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(391, 17)
        Label59.TabIndex = 1
        Label59.Text = "- Hiding all options will also hide the Power Button From Start Screen"
        Label58.AutoSize = True
        Label58.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label58.Location = New System.Drawing.Point(14, 130)
        Label58.Name = "Label58"
        Label58.Size = New System.Drawing.Size(390, 17)
        Label58.TabIndex = 1
        Label58.Text = "- Here Power Options means Hibernate, Sleep, Shutdown and Restart"
        hideall.AutoSize = True
        hideall.Location = New System.Drawing.Point(463, 53)
        hideall.Name = "hideall"
        hideall.Size = New System.Drawing.Size(242, 23)
        hideall.TabIndex = 0
        hideall.Text = "Hide All Options Of Power Options"
        hideall.UseVisualStyleBackColor = True
        showsignout.AutoSize = True
        showsignout.Location = New System.Drawing.Point(463, 26)
        showsignout.Name = "showsignout"
        showsignout.Size = New System.Drawing.Size(254, 23)
        showsignout.TabIndex = 0
        showsignout.Text = "Show Sign Out Option In User Menu"
        showsignout.UseVisualStyleBackColor = True
        showlock.AutoSize = True
        showlock.Location = New System.Drawing.Point(14, 79)
        showlock.Name = "showlock"
        showlock.Size = New System.Drawing.Size(228, 23)
        showlock.TabIndex = 0
        showlock.Text = "Show Lock Option In User Menu"
        showlock.UseVisualStyleBackColor = True
        showsleep.AutoSize = True
        showsleep.Location = New System.Drawing.Point(14, 53)
        showsleep.Name = "showsleep"
        showsleep.Size = New System.Drawing.Size(255, 23)
        showsleep.TabIndex = 0
        showsleep.Text = "Show Sleep Option In Power Options"
        showsleep.UseVisualStyleBackColor = True
        showhibernate.AutoSize = True
        showhibernate.Location = New System.Drawing.Point(14, 26)
        showhibernate.Name = "showhibernate"
        showhibernate.Size = New System.Drawing.Size(283, 23)
        showhibernate.TabIndex = 0
        showhibernate.Text = "Show Hibernate Option In Power Options"
        showhibernate.UseVisualStyleBackColor = True
        enableaccesstocamera.AutoSize = True
        enableaccesstocamera.Location = New System.Drawing.Point(15, 43)
        enableaccesstocamera.Name = "enableaccesstocamera"
        enableaccesstocamera.Size = New System.Drawing.Size(281, 23)
        enableaccesstocamera.TabIndex = 0
        enableaccesstocamera.Text = "Enable Access To Camera On Lock Screen"
        ToolTip12.SetToolTip(Me.enableaccesstocamera, "After using this option, you can pull down the lock screen to access the camera o" & _
        "f your device. Remember, pulling up the lock screen will unlock the Windows.")
        enableaccesstocamera.UseVisualStyleBackColor = True
        showmoreapps.AutoSize = True
        showmoreapps.Location = New System.Drawing.Point(478, 43)
        showmoreapps.Name = "showmoreapps"
        showmoreapps.Size = New System.Drawing.Size(213, 23)
        showmoreapps.TabIndex = 0
        showmoreapps.Text = "Show More Apps In ""All Apps"""
        ToolTip12.SetToolTip(Me.showmoreapps, "By default, in Windows 8.1 Update 1, apps shown per column are less. Using this o" & _
        "ption, you can increase the no. of apps to be shown per column.")
        showmoreapps.UseVisualStyleBackColor = True
        hidepower.AutoSize = True
        hidepower.Location = New System.Drawing.Point(478, 15)
        hidepower.Name = "hidepower"
        hidepower.Size = New System.Drawing.Size(257, 23)
        hidepower.TabIndex = 0
        hidepower.Text = "Hide Power Button From Start Screen"
        ToolTip12.SetToolTip(Me.hidepower, resources.GetString("hidepower.ToolTip"))
        hidepower.UseVisualStyleBackColor = True
        hideminimizebutton.AutoSize = True
        hideminimizebutton.Location = New System.Drawing.Point(15, 15)
        hideminimizebutton.Name = "hideminimizebutton"
        hideminimizebutton.Size = New System.Drawing.Size(400, 23)
        hideminimizebutton.TabIndex = 0
        hideminimizebutton.Text = "Hide Minimize Button From Title Bar Of Windows Store Apps"
        ToolTip12.SetToolTip(Me.hideminimizebutton, "Windows 8.1 Update 1 introduces Title Bar for Windows Store Apps. This tweak will" & _
        " hide the Minimize button from that title bar. Hence Modern Apps will also becom" & _
        "e hidden from Taskbar.")
        hideminimizebutton.UseVisualStyleBackColor = True
        ThisPc.Controls.Add(Me.Label56)
        ThisPc.Controls.Add(Me.thispcapply)
        ThisPc.Controls.Add(Me.controlpanelthispc)
        ThisPc.Controls.Add(Me.personalizationthispc)
        ThisPc.Controls.Add(Me.windowsupdatesthispc)
        ThisPc.Controls.Add(Me.recyclebinthispc)
        ThisPc.Controls.Add(Me.programsandfeaturesthispc)
        ThisPc.Controls.Add(Me.troubleshootingthispc)
        ThisPc.Controls.Add(Me.folderoptionsthispc)
        ThisPc.Controls.Add(Me.networksharing)
        ThisPc.Controls.Add(Me.poweroptions)
        ThisPc.Controls.Add(Me.Useraccountsthispc)
        ThisPc.Controls.Add(Me.modernsearch)
        ThisPc.Controls.Add(Me.onedrive)
        ThisPc.Controls.Add(Me.displaythispc)
        ThisPc.Controls.Add(Me.sysrestorethispc)
        ThisPc.Controls.Add(Me.actioncenterthispc)
        ThisPc.Controls.Add(Me.systemthispc)
        ThisPc.Location = New System.Drawing.Point(4, 26)
        ThisPc.Name = "ThisPc"
        ThisPc.Padding = New System.Windows.Forms.Padding(3)
        ThisPc.Size = New System.Drawing.Size(740, 538)
        ThisPc.TabIndex = 19
        ThisPc.Text = "This PC"
        ThisPc.UseVisualStyleBackColor = True
        Label56.AutoSize = True
        Label56.Font = New System.Drawing.Font("Segoe UI Light", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label56.Location = New System.Drawing.Point(8, 8)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(599, 23)
        Label56.TabIndex = 6
        Label56.Text = "Please use options given below to Add/Remove useful system settings in This PC:"
        thispcapply.AutoSize = True
        thispcapply.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        thispcapply.FlatAppearance.BorderSize = 2
        thispcapply.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        thispcapply.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        thispcapply.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        thispcapply.Location = New System.Drawing.Point(651, 498)
        thispcapply.Margin = New System.Windows.Forms.Padding(2)
        thispcapply.Name = "thispcapply"
        thispcapply.Size = New System.Drawing.Size(84, 33)
        thispcapply.TabIndex = 5
        thispcapply.Text = "Apply"
        thispcapply.UseVisualStyleBackColor = True
        controlpanelthispc.AutoSize = True
        controlpanelthispc.Location = New System.Drawing.Point(534, 301)
        controlpanelthispc.Name = "controlpanelthispc"
        controlpanelthispc.Size = New System.Drawing.Size(111, 23)
        controlpanelthispc.TabIndex = 0
        controlpanelthispc.Text = "Control Panel"
        controlpanelthispc.UseVisualStyleBackColor = True
        personalizationthispc.AutoSize = True
        personalizationthispc.Location = New System.Drawing.Point(534, 265)
        personalizationthispc.Name = "personalizationthispc"
        personalizationthispc.Size = New System.Drawing.Size(120, 23)
        personalizationthispc.TabIndex = 0
        personalizationthispc.Text = "Personalization"
        personalizationthispc.UseVisualStyleBackColor = True
        windowsupdatesthispc.AutoSize = True
        windowsupdatesthispc.Location = New System.Drawing.Point(21, 301)
        windowsupdatesthispc.Name = "windowsupdatesthispc"
        windowsupdatesthispc.Size = New System.Drawing.Size(133, 23)
        windowsupdatesthispc.TabIndex = 0
        windowsupdatesthispc.Text = "Windows Update"
        windowsupdatesthispc.UseVisualStyleBackColor = True
        recyclebinthispc.AutoSize = True
        recyclebinthispc.Location = New System.Drawing.Point(21, 265)
        recyclebinthispc.Name = "recyclebinthispc"
        recyclebinthispc.Size = New System.Drawing.Size(95, 23)
        recyclebinthispc.TabIndex = 0
        recyclebinthispc.Text = "Recycle Bin"
        recyclebinthispc.UseVisualStyleBackColor = True
        programsandfeaturesthispc.AutoSize = True
        programsandfeaturesthispc.Location = New System.Drawing.Point(21, 229)
        programsandfeaturesthispc.Name = "programsandfeaturesthispc"
        programsandfeaturesthispc.Size = New System.Drawing.Size(170, 23)
        programsandfeaturesthispc.TabIndex = 0
        programsandfeaturesthispc.Text = "Programs and Features"
        programsandfeaturesthispc.UseVisualStyleBackColor = True
        troubleshootingthispc.AutoSize = True
        troubleshootingthispc.Location = New System.Drawing.Point(21, 194)
        troubleshootingthispc.Name = "troubleshootingthispc"
        troubleshootingthispc.Size = New System.Drawing.Size(128, 23)
        troubleshootingthispc.TabIndex = 0
        troubleshootingthispc.Text = "Troubleshooting"
        troubleshootingthispc.UseVisualStyleBackColor = True
        folderoptionsthispc.AutoSize = True
        folderoptionsthispc.Location = New System.Drawing.Point(21, 158)
        folderoptionsthispc.Name = "folderoptionsthispc"
        folderoptionsthispc.Size = New System.Drawing.Size(119, 23)
        folderoptionsthispc.TabIndex = 0
        folderoptionsthispc.Text = "Folder Options"
        folderoptionsthispc.UseVisualStyleBackColor = True
        networksharing.AutoSize = True
        networksharing.Location = New System.Drawing.Point(21, 122)
        networksharing.Name = "networksharing"
        networksharing.Size = New System.Drawing.Size(202, 23)
        networksharing.TabIndex = 0
        networksharing.Text = "Network and Sharing Center"
        networksharing.UseVisualStyleBackColor = True
        poweroptions.AutoSize = True
        poweroptions.Location = New System.Drawing.Point(21, 87)
        poweroptions.Name = "poweroptions"
        poweroptions.Size = New System.Drawing.Size(119, 23)
        poweroptions.TabIndex = 0
        poweroptions.Text = "Power Options"
        poweroptions.UseVisualStyleBackColor = True
        Useraccountsthispc.AutoSize = True
        Useraccountsthispc.Location = New System.Drawing.Point(534, 229)
        Useraccountsthispc.Name = "Useraccountsthispc"
        Useraccountsthispc.Size = New System.Drawing.Size(116, 23)
        Useraccountsthispc.TabIndex = 0
        Useraccountsthispc.Text = "User Accounts"
        Useraccountsthispc.UseVisualStyleBackColor = True
        modernsearch.AutoSize = True
        modernsearch.Location = New System.Drawing.Point(534, 194)
        modernsearch.Name = "modernsearch"
        modernsearch.Size = New System.Drawing.Size(121, 23)
        modernsearch.TabIndex = 0
        modernsearch.Text = "Modern Search"
        modernsearch.UseVisualStyleBackColor = True
        onedrive.AutoSize = True
        onedrive.Location = New System.Drawing.Point(534, 158)
        onedrive.Name = "onedrive"
        onedrive.Size = New System.Drawing.Size(209, 23)
        onedrive.TabIndex = 0
        onedrive.Text = "OneDrive (Formerly SkyDrive)"
        onedrive.UseVisualStyleBackColor = True
        displaythispc.AutoSize = True
        displaythispc.Location = New System.Drawing.Point(534, 122)
        displaythispc.Name = "displaythispc"
        displaythispc.Size = New System.Drawing.Size(72, 23)
        displaythispc.TabIndex = 0
        displaythispc.Text = "Display"
        displaythispc.UseVisualStyleBackColor = True
        sysrestorethispc.AutoSize = True
        sysrestorethispc.Location = New System.Drawing.Point(534, 87)
        sysrestorethispc.Name = "sysrestorethispc"
        sysrestorethispc.Size = New System.Drawing.Size(122, 23)
        sysrestorethispc.TabIndex = 0
        sysrestorethispc.Text = "System Restore"
        sysrestorethispc.UseVisualStyleBackColor = True
        actioncenterthispc.AutoSize = True
        actioncenterthispc.Location = New System.Drawing.Point(534, 51)
        actioncenterthispc.Name = "actioncenterthispc"
        actioncenterthispc.Size = New System.Drawing.Size(112, 23)
        actioncenterthispc.TabIndex = 0
        actioncenterthispc.Text = "Action Center"
        actioncenterthispc.UseVisualStyleBackColor = True
        systemthispc.AutoSize = True
        systemthispc.Location = New System.Drawing.Point(21, 51)
        systemthispc.Name = "systemthispc"
        systemthispc.Size = New System.Drawing.Size(72, 23)
        systemthispc.TabIndex = 0
        systemthispc.Text = "System"
        systemthispc.UseVisualStyleBackColor = True
        UserAccounts.Controls.Add(Me.GroupBox10)
        UserAccounts.Controls.Add(Me.GroupBox2)
        UserAccounts.Controls.Add(Me.GroupBox1)
        UserAccounts.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        UserAccounts.Location = New System.Drawing.Point(4, 26)
        UserAccounts.Margin = New System.Windows.Forms.Padding(2)
        UserAccounts.Name = "UserAccounts"
        UserAccounts.Size = New System.Drawing.Size(740, 538)
        UserAccounts.TabIndex = 4
        UserAccounts.Text = "User Accounts"
        UserAccounts.UseVisualStyleBackColor = True
        GroupBox10.Controls.Add(Me.ComboBox1)
        GroupBox10.Controls.Add(Me.Label27)
        GroupBox10.Location = New System.Drawing.Point(12, 456)
        GroupBox10.Margin = New System.Windows.Forms.Padding(2)
        GroupBox10.Name = "GroupBox10"
        GroupBox10.Padding = New System.Windows.Forms.Padding(2)
        GroupBox10.Size = New System.Drawing.Size(709, 70)
        GroupBox10.TabIndex = 9
        GroupBox10.TabStop = False
        GroupBox10.Text = "System Failure"
        ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        ComboBox1.FormattingEnabled = True
        ComboBox1.Items.AddRange(New Object() {"Automatically restart", "Show BSOD (Blue Screen of death)"})
        ComboBox1.Location = New System.Drawing.Point(369, 26)
        ComboBox1.Margin = New System.Windows.Forms.Padding(2)
        ComboBox1.Name = "ComboBox1"
        ComboBox1.Size = New System.Drawing.Size(220, 25)
        ComboBox1.TabIndex = 1
        Label27.AutoSize = True
        Label27.Location = New System.Drawing.Point(10, 29)
        Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label27.Name = "Label27"
        Label27.Size = New System.Drawing.Size(349, 19)
        Label27.TabIndex = 0
        Label27.Text = "What should be done on system failure due to an error:"
        GroupBox2.Controls.Add(Me.Label4)
        GroupBox2.Controls.Add(Me.RichTextBox1)
        GroupBox2.Controls.Add(Me.TextBox1)
        GroupBox2.Controls.Add(Me.Label8)
        GroupBox2.Controls.Add(Me.Label9)
        GroupBox2.Location = New System.Drawing.Point(12, 322)
        GroupBox2.Margin = New System.Windows.Forms.Padding(2)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Padding = New System.Windows.Forms.Padding(2)
        GroupBox2.Size = New System.Drawing.Size(709, 127)
        GroupBox2.TabIndex = 5
        GroupBox2.TabStop = False
        GroupBox2.Text = "Logon Message"
        Label4.Location = New System.Drawing.Point(434, 19)
        Label4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(265, 104)
        Label4.TabIndex = 4
        Label4.Text = "(Leave fields blank If you want to disable message in logon)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Both f" & _
    "ields must be filled in order to show message)"
        RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        RichTextBox1.Location = New System.Drawing.Point(248, 69)
        RichTextBox1.Margin = New System.Windows.Forms.Padding(2)
        RichTextBox1.Name = "RichTextBox1"
        RichTextBox1.Size = New System.Drawing.Size(126, 50)
        RichTextBox1.TabIndex = 3
        RichTextBox1.Text = ""
        TextBox1.Location = New System.Drawing.Point(248, 26)
        TextBox1.Margin = New System.Windows.Forms.Padding(2)
        TextBox1.Name = "TextBox1"
        TextBox1.Size = New System.Drawing.Size(126, 25)
        TextBox1.TabIndex = 2
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(15, 79)
        Label8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(169, 19)
        Label8.TabIndex = 1
        Label8.Text = "Text of Message after Title"
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(15, 31)
        Label9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(108, 19)
        Label9.TabIndex = 0
        Label9.Text = "Title of Message"
        GroupBox1.Controls.Add(Me.Button6)
        GroupBox1.Controls.Add(Me.disablecad)
        GroupBox1.Controls.Add(Me.enableverbose)
        GroupBox1.Controls.Add(Me.enabledetectionof)
        GroupBox1.Controls.Add(Me.enableadminapproval)
        GroupBox1.Controls.Add(Me.enablevirtualization)
        GroupBox1.Controls.Add(Me.disableswitching)
        GroupBox1.Controls.Add(Me.disableupdatinggroup)
        GroupBox1.Controls.Add(Me.CheckBox4)
        GroupBox1.Controls.Add(Me.CheckBox3)
        GroupBox1.Controls.Add(Me.CheckBox2)
        GroupBox1.Controls.Add(Me.CheckBox1)
        GroupBox1.Location = New System.Drawing.Point(12, 4)
        GroupBox1.Margin = New System.Windows.Forms.Padding(2)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Padding = New System.Windows.Forms.Padding(2)
        GroupBox1.Size = New System.Drawing.Size(709, 308)
        GroupBox1.TabIndex = 3
        GroupBox1.TabStop = False
        GroupBox1.Text = "Tweaks"
        Button6.AutoSize = True
        Button6.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Button6.FlatAppearance.BorderSize = 2
        Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Button6.Location = New System.Drawing.Point(437, 262)
        Button6.Name = "Button6"
        Button6.Size = New System.Drawing.Size(260, 33)
        Button6.TabIndex = 7
        Button6.Text = "Change User Account Control Settings"
        Button6.UseVisualStyleBackColor = True
        disablecad.AutoSize = True
        disablecad.Location = New System.Drawing.Point(12, 277)
        disablecad.Margin = New System.Windows.Forms.Padding(2)
        disablecad.Name = "disablecad"
        disablecad.Size = New System.Drawing.Size(331, 23)
        disablecad.TabIndex = 3
        disablecad.Text = "Require Users To Press CTRL+ALT+DEL To Logon"
        ToolTip12.SetToolTip(Me.disablecad, "CTRL+ALT+DEL would be required to press in order to login")
        disablecad.UseVisualStyleBackColor = True
        enableverbose.AutoSize = True
        enableverbose.Location = New System.Drawing.Point(12, 251)
        enableverbose.Margin = New System.Windows.Forms.Padding(2)
        enableverbose.Name = "enableverbose"
        enableverbose.Size = New System.Drawing.Size(229, 23)
        enableverbose.TabIndex = 3
        enableverbose.Text = "Enable Verbose Logon Messages"
        ToolTip12.SetToolTip(Me.enableverbose, "This tweak allows all the actions that are being taken to be shown during shutdow" & _
        "n, sign out or sign in.")
        enableverbose.UseVisualStyleBackColor = True
        enabledetectionof.AutoSize = True
        enabledetectionof.Location = New System.Drawing.Point(12, 227)
        enabledetectionof.Margin = New System.Windows.Forms.Padding(2)
        enabledetectionof.Name = "enabledetectionof"
        enabledetectionof.Size = New System.Drawing.Size(461, 23)
        enabledetectionof.TabIndex = 3
        enabledetectionof.Text = "Enable Detections Of Application Installation And Prompt For Elevation"
        ToolTip12.SetToolTip(Me.enabledetectionof, "After using this, Application installation packages that require an elevation of " & _
        "privilege to install will be heuristically detected and trigger the configured e" & _
        "levation prompt.")
        enabledetectionof.UseVisualStyleBackColor = True
        enableadminapproval.AutoSize = True
        enableadminapproval.Location = New System.Drawing.Point(12, 201)
        enableadminapproval.Margin = New System.Windows.Forms.Padding(2)
        enableadminapproval.Name = "enableadminapproval"
        enableadminapproval.Size = New System.Drawing.Size(426, 23)
        enableadminapproval.TabIndex = 3
        enableadminapproval.Text = "Enable Admin Approval Mode For Built-In Administrator Account"
        ToolTip12.SetToolTip(Me.enableadminapproval, "After using this tweak, any operation that requires elevation of privilege will p" & _
        "rompt the user to approve the operation.")
        enableadminapproval.UseVisualStyleBackColor = True
        enablevirtualization.AutoSize = True
        enablevirtualization.Location = New System.Drawing.Point(12, 176)
        enablevirtualization.Margin = New System.Windows.Forms.Padding(2)
        enablevirtualization.Name = "enablevirtualization"
        enablevirtualization.Size = New System.Drawing.Size(460, 23)
        enablevirtualization.TabIndex = 3
        enablevirtualization.Text = "Enable Virtualize File And Registry Write Failures To Per-User Locations"
        ToolTip12.SetToolTip(Me.enablevirtualization, "This security setting enables the redirection of legacy application write failure" & _
        "s to defined locations in both the registry and file system.")
        enablevirtualization.UseVisualStyleBackColor = True
        disableswitching.AutoSize = True
        disableswitching.Location = New System.Drawing.Point(12, 150)
        disableswitching.Margin = New System.Windows.Forms.Padding(2)
        disableswitching.Name = "disableswitching"
        disableswitching.Size = New System.Drawing.Size(349, 23)
        disableswitching.TabIndex = 3
        disableswitching.Text = "Disable Switching To Secure Desktop While Elevating"
        ToolTip12.SetToolTip(Me.disableswitching, "When UAC prompts open for an application, you must need to either allow or deny t" & _
        "he app to run in order to access other apps. Using this option, you can disable " & _
        "this behaviour")
        disableswitching.UseVisualStyleBackColor = True
        disableupdatinggroup.AutoSize = True
        disableupdatinggroup.Location = New System.Drawing.Point(12, 125)
        disableupdatinggroup.Margin = New System.Windows.Forms.Padding(2)
        disableupdatinggroup.Name = "disableupdatinggroup"
        disableupdatinggroup.Size = New System.Drawing.Size(287, 23)
        disableupdatinggroup.TabIndex = 3
        disableupdatinggroup.Text = "Disable Updating Group Policy On Startup"
        ToolTip12.SetToolTip(Me.disableupdatinggroup, "It will make startup faster by disabling group policy's update process")
        disableupdatinggroup.UseVisualStyleBackColor = True
        CheckBox4.AutoSize = True
        CheckBox4.Location = New System.Drawing.Point(12, 99)
        CheckBox4.Margin = New System.Windows.Forms.Padding(2)
        CheckBox4.Name = "CheckBox4"
        CheckBox4.Size = New System.Drawing.Size(303, 23)
        CheckBox4.TabIndex = 6
        CheckBox4.Text = "Remove Shutdown Tasks From Logon Screen"
        ToolTip12.SetToolTip(Me.CheckBox4, "This option will remove the shutdown button present in the login screen")
        CheckBox4.UseVisualStyleBackColor = True
        CheckBox3.AutoSize = True
        CheckBox3.Location = New System.Drawing.Point(12, 74)
        CheckBox3.Margin = New System.Windows.Forms.Padding(2)
        CheckBox3.Name = "CheckBox3"
        CheckBox3.Size = New System.Drawing.Size(503, 23)
        CheckBox3.TabIndex = 5
        CheckBox3.Text = "Use Smart Card To Login (You must have one else you won't be able to login)"
        ToolTip12.SetToolTip(Me.CheckBox3, "Make absolutely sure before using this option. You must have a smart card in orde" & _
        "r to log in.")
        CheckBox3.UseVisualStyleBackColor = True
        CheckBox2.AutoSize = True
        CheckBox2.Location = New System.Drawing.Point(12, 49)
        CheckBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CheckBox2.Name = "CheckBox2"
        CheckBox2.Size = New System.Drawing.Size(311, 23)
        CheckBox2.TabIndex = 1
        CheckBox2.Text = "Make User Enter Username While Logging On"
        ToolTip12.SetToolTip(Me.CheckBox2, "This option makes user enter password as well as username to log in ")
        CheckBox2.UseVisualStyleBackColor = True
        CheckBox1.AutoSize = True
        CheckBox1.Location = New System.Drawing.Point(12, 24)
        CheckBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New System.Drawing.Size(330, 23)
        CheckBox1.TabIndex = 0
        CheckBox1.Text = "Display Last Logon Information On Logon Screen"
        ToolTip12.SetToolTip(Me.CheckBox1, "This option shows all the information about when someone last logged in the PC")
        CheckBox1.UseVisualStyleBackColor = True
        Performance.Controls.Add(Me.GroupBox12)
        Performance.Controls.Add(Me.turnoffsearchindexer)
        Performance.Controls.Add(Me.disableautomaticfolderviewdis)
        Performance.Controls.Add(Me.alwaysunloaddlls)
        Performance.Controls.Add(Me.restartshellauto)
        Performance.Controls.Add(Me.disablesmooth)
        Performance.Controls.Add(Me.increasepriorityof)
        Performance.Controls.Add(Me.disablewinupdate)
        Performance.Controls.Add(Me.disableprinterspool)
        Performance.Controls.Add(Me.disablesuperfe)
        Performance.Controls.Add(Me.disableprefetchser)
        Performance.Controls.Add(Me.disablewinsecuritycenterservice)
        Performance.Controls.Add(Me.disabletabletinout)
        Performance.Controls.Add(Me.disablewintime)
        Performance.Controls.Add(Me.autoendnonrespon)
        Performance.Controls.Add(Me.third)
        Performance.Controls.Add(Me.second)
        Performance.Controls.Add(Me.thirdbar)
        Performance.Controls.Add(Me.first)
        Performance.Controls.Add(Me.Label26)
        Performance.Controls.Add(Me.secondbar)
        Performance.Controls.Add(Me.Label25)
        Performance.Controls.Add(Me.firstbar)
        Performance.Controls.Add(Me.Label24)
        Performance.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Performance.Location = New System.Drawing.Point(4, 26)
        Performance.Margin = New System.Windows.Forms.Padding(2)
        Performance.Name = "Performance"
        Performance.Size = New System.Drawing.Size(740, 538)
        Performance.TabIndex = 9
        Performance.Text = "Performance Tweaks"
        Performance.UseVisualStyleBackColor = True
        GroupBox12.Controls.Add(Me.eightmb)
        GroupBox12.Controls.Add(Me.sixmb)
        GroupBox12.Controls.Add(Me.fourmb)
        GroupBox12.Controls.Add(Me.threemb)
        GroupBox12.Controls.Add(Me.twomb)
        GroupBox12.Controls.Add(Me.onemb)
        GroupBox12.Controls.Add(Me.halfmb)
        GroupBox12.Controls.Add(Me.chothaimb)
        GroupBox12.Location = New System.Drawing.Point(15, 409)
        GroupBox12.Margin = New System.Windows.Forms.Padding(2)
        GroupBox12.Name = "GroupBox12"
        GroupBox12.Padding = New System.Windows.Forms.Padding(2)
        GroupBox12.Size = New System.Drawing.Size(258, 110)
        GroupBox12.TabIndex = 4
        GroupBox12.TabStop = False
        GroupBox12.Text = "Choose L2 Cache"
        eightmb.AutoSize = True
        eightmb.Location = New System.Drawing.Point(95, 78)
        eightmb.Margin = New System.Windows.Forms.Padding(2)
        eightmb.Name = "eightmb"
        eightmb.Size = New System.Drawing.Size(60, 23)
        eightmb.TabIndex = 0
        eightmb.TabStop = True
        eightmb.Text = "8 MB"
        eightmb.UseVisualStyleBackColor = True
        sixmb.AutoSize = True
        sixmb.Location = New System.Drawing.Point(14, 78)
        sixmb.Margin = New System.Windows.Forms.Padding(2)
        sixmb.Name = "sixmb"
        sixmb.Size = New System.Drawing.Size(60, 23)
        sixmb.TabIndex = 0
        sixmb.TabStop = True
        sixmb.Text = "6 MB"
        sixmb.UseVisualStyleBackColor = True
        fourmb.AutoSize = True
        fourmb.Location = New System.Drawing.Point(185, 50)
        fourmb.Margin = New System.Windows.Forms.Padding(2)
        fourmb.Name = "fourmb"
        fourmb.Size = New System.Drawing.Size(60, 23)
        fourmb.TabIndex = 0
        fourmb.TabStop = True
        fourmb.Text = "4 MB"
        fourmb.UseVisualStyleBackColor = True
        threemb.AutoSize = True
        threemb.Location = New System.Drawing.Point(95, 50)
        threemb.Margin = New System.Windows.Forms.Padding(2)
        threemb.Name = "threemb"
        threemb.Size = New System.Drawing.Size(60, 23)
        threemb.TabIndex = 0
        threemb.TabStop = True
        threemb.Text = "3 MB"
        threemb.UseVisualStyleBackColor = True
        twomb.AutoSize = True
        twomb.Location = New System.Drawing.Point(14, 50)
        twomb.Margin = New System.Windows.Forms.Padding(2)
        twomb.Name = "twomb"
        twomb.Size = New System.Drawing.Size(60, 23)
        twomb.TabIndex = 0
        twomb.TabStop = True
        twomb.Text = "2 MB"
        twomb.UseVisualStyleBackColor = True
        onemb.AutoSize = True
        onemb.Location = New System.Drawing.Point(185, 25)
        onemb.Margin = New System.Windows.Forms.Padding(2)
        onemb.Name = "onemb"
        onemb.Size = New System.Drawing.Size(60, 23)
        onemb.TabIndex = 0
        onemb.TabStop = True
        onemb.Text = "1 MB"
        onemb.UseVisualStyleBackColor = True
        halfmb.AutoSize = True
        halfmb.Location = New System.Drawing.Point(95, 25)
        halfmb.Margin = New System.Windows.Forms.Padding(2)
        halfmb.Name = "halfmb"
        halfmb.Size = New System.Drawing.Size(71, 23)
        halfmb.TabIndex = 0
        halfmb.TabStop = True
        halfmb.Text = "512 KB"
        halfmb.UseVisualStyleBackColor = True
        chothaimb.AutoSize = True
        chothaimb.Location = New System.Drawing.Point(14, 25)
        chothaimb.Margin = New System.Windows.Forms.Padding(2)
        chothaimb.Name = "chothaimb"
        chothaimb.Size = New System.Drawing.Size(71, 23)
        chothaimb.TabIndex = 0
        chothaimb.TabStop = True
        chothaimb.Text = "256 KB"
        chothaimb.UseVisualStyleBackColor = True
        turnoffsearchindexer.AutoSize = True
        turnoffsearchindexer.Location = New System.Drawing.Point(15, 322)
        turnoffsearchindexer.Margin = New System.Windows.Forms.Padding(2)
        turnoffsearchindexer.Name = "turnoffsearchindexer"
        turnoffsearchindexer.Size = New System.Drawing.Size(172, 23)
        turnoffsearchindexer.TabIndex = 3
        turnoffsearchindexer.Text = "Turn Off Search Indexer"
        ToolTip12.SetToolTip(Me.turnoffsearchindexer, "Search Indexer is a Windows feature that handles indexing of files for Windows Se" & _
        "arch, which fuels the file search engine.")
        turnoffsearchindexer.UseVisualStyleBackColor = True
        disableautomaticfolderviewdis.AutoSize = True
        disableautomaticfolderviewdis.Location = New System.Drawing.Point(15, 296)
        disableautomaticfolderviewdis.Margin = New System.Windows.Forms.Padding(2)
        disableautomaticfolderviewdis.Name = "disableautomaticfolderviewdis"
        disableautomaticfolderviewdis.Size = New System.Drawing.Size(277, 23)
        disableautomaticfolderviewdis.TabIndex = 3
        disableautomaticfolderviewdis.Text = "Disable Automatic Folder View Discovery"
        ToolTip12.SetToolTip(Me.disableautomaticfolderviewdis, "This option will disable setting the automatic folder view according to files pres" & _
        "ent in folder")
        disableautomaticfolderviewdis.UseVisualStyleBackColor = True
        alwaysunloaddlls.AutoSize = True
        alwaysunloaddlls.Location = New System.Drawing.Point(15, 269)
        alwaysunloaddlls.Margin = New System.Windows.Forms.Padding(2)
        alwaysunloaddlls.Name = "alwaysunloaddlls"
        alwaysunloaddlls.Size = New System.Drawing.Size(279, 23)
        alwaysunloaddlls.TabIndex = 3
        alwaysunloaddlls.Text = "Always Unload DLLs To Free Up Memory"
        ToolTip12.SetToolTip(Me.alwaysunloaddlls, "This option will unload some unused DLL files to fast up the operating system")
        alwaysunloaddlls.UseVisualStyleBackColor = True
        restartshellauto.AutoSize = True
        restartshellauto.Location = New System.Drawing.Point(15, 243)
        restartshellauto.Margin = New System.Windows.Forms.Padding(2)
        restartshellauto.Name = "restartshellauto"
        restartshellauto.Size = New System.Drawing.Size(296, 23)
        restartshellauto.TabIndex = 3
        restartshellauto.Text = "Restart Shell Automatically After Some Error"
        ToolTip12.SetToolTip(Me.restartshellauto, "When some error occurs, this option will help you restarting the Windows Explorer")
        restartshellauto.UseVisualStyleBackColor = True
        disablesmooth.AutoSize = True
        disablesmooth.Location = New System.Drawing.Point(15, 375)
        disablesmooth.Margin = New System.Windows.Forms.Padding(2)
        disablesmooth.Name = "disablesmooth"
        disablesmooth.Size = New System.Drawing.Size(179, 23)
        disablesmooth.TabIndex = 3
        disablesmooth.Text = "Disable Smooth Scrolling"
        ToolTip12.SetToolTip(Me.disablesmooth, "It will disable the smooth scrolling feature of File Explorer to increase perform" & _
        "ance.")
        disablesmooth.UseVisualStyleBackColor = True
        increasepriorityof.AutoSize = True
        increasepriorityof.Location = New System.Drawing.Point(15, 349)
        increasepriorityof.Margin = New System.Windows.Forms.Padding(2)
        increasepriorityof.Name = "increasepriorityof"
        increasepriorityof.Size = New System.Drawing.Size(180, 23)
        increasepriorityof.TabIndex = 3
        increasepriorityof.Text = "Increase Priority Of IRQ8"
        ToolTip12.SetToolTip(Me.increasepriorityof, "This will simply make some programs work faster.")
        increasepriorityof.UseVisualStyleBackColor = True
        disablewinupdate.AutoSize = True
        disablewinupdate.Location = New System.Drawing.Point(432, 375)
        disablewinupdate.Margin = New System.Windows.Forms.Padding(2)
        disablewinupdate.Name = "disablewinupdate"
        disablewinupdate.Size = New System.Drawing.Size(227, 23)
        disablewinupdate.TabIndex = 3
        disablewinupdate.Text = "Disable Windows Update Service"
        ToolTip12.SetToolTip(Me.disablewinupdate, "As name states, it will disable Windows Update Service.")
        disablewinupdate.UseVisualStyleBackColor = True
        disableprinterspool.AutoSize = True
        disableprinterspool.Location = New System.Drawing.Point(432, 349)
        disableprinterspool.Margin = New System.Windows.Forms.Padding(2)
        disableprinterspool.Name = "disableprinterspool"
        disableprinterspool.Size = New System.Drawing.Size(220, 23)
        disableprinterspool.TabIndex = 3
        disableprinterspool.Text = "Disable Printer Spooling Service"
        ToolTip12.SetToolTip(Me.disableprinterspool, "Printer Spooling service controls the print jobs. Disabling this service will caus" & _
        "e printers not be shown.")
        disableprinterspool.UseVisualStyleBackColor = True
        disablesuperfe.AutoSize = True
        disablesuperfe.Location = New System.Drawing.Point(432, 322)
        disablesuperfe.Margin = New System.Windows.Forms.Padding(2)
        disablesuperfe.Name = "disablesuperfe"
        disablesuperfe.Size = New System.Drawing.Size(187, 23)
        disablesuperfe.TabIndex = 3
        disablesuperfe.Text = "Disable Superfetch Service"
        ToolTip12.SetToolTip(Me.disablesuperfe, "Disabling superfetch service on a hard disk drive will slow down the boot but it " & _
        "would be beneficial for SSD users.")
        disablesuperfe.UseVisualStyleBackColor = True
        disableprefetchser.AutoSize = True
        disableprefetchser.Location = New System.Drawing.Point(432, 296)
        disableprefetchser.Margin = New System.Windows.Forms.Padding(2)
        disableprefetchser.Name = "disableprefetchser"
        disableprefetchser.Size = New System.Drawing.Size(172, 23)
        disableprefetchser.TabIndex = 3
        disableprefetchser.Text = "Disable Prefetch Service"
        ToolTip12.SetToolTip(Me.disableprefetchser, "Prefetch service boost up the startup of programs however it increases Windows Bo" & _
        "ot Time. Using this option, the boot time will increase.")
        disableprefetchser.UseVisualStyleBackColor = True
        disablewinsecuritycenterservice.AutoSize = True
        disablewinsecuritycenterservice.Location = New System.Drawing.Point(432, 269)
        disablewinsecuritycenterservice.Margin = New System.Windows.Forms.Padding(2)
        disablewinsecuritycenterservice.Name = "disablewinsecuritycenterservice"
        disablewinsecuritycenterservice.Size = New System.Drawing.Size(275, 23)
        disablewinsecuritycenterservice.TabIndex = 3
    End Sub

End Class
