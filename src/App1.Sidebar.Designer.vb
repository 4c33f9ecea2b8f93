Partial Class App1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(App1))
        '
        'sideie
        '
        Me.sideie.TabIndex = 0
        Me.sideie.TabStop = True
        Me.sideie.Text = "Internet Explorer"
        '
        'sidesecurity
        '
        Me.sidesecurity.ActiveLinkColor = System.Drawing.Color.White
        Me.sidesecurity.AutoSize = True
        Me.sidesecurity.BackColor = System.Drawing.Color.Transparent
        Me.sidesecurity.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sidesecurity.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sidesecurity.LinkColor = System.Drawing.Color.White
        Me.sidesecurity.Location = New System.Drawing.Point(20, 177)
        Me.sidesecurity.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sidesecurity.Name = "sidesecurity"
        Me.sidesecurity.Size = New System.Drawing.Size(74, 25)
        Me.sidesecurity.TabIndex = 0
        Me.sidesecurity.TabStop = True
        Me.sidesecurity.Text = "Security"
        '
        'sideperformance
        '
        Me.sideperformance.ActiveLinkColor = System.Drawing.Color.White
        Me.sideperformance.AutoSize = True
        Me.sideperformance.BackColor = System.Drawing.Color.Transparent
        Me.sideperformance.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sideperformance.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sideperformance.LinkColor = System.Drawing.Color.White
        Me.sideperformance.Location = New System.Drawing.Point(20, 140)
        Me.sideperformance.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sideperformance.Name = "sideperformance"
        Me.sideperformance.Size = New System.Drawing.Size(112, 25)
        Me.sideperformance.TabIndex = 0
        Me.sideperformance.TabStop = True
        Me.sideperformance.Text = "Performance"
        '
        'sideuser
        '
        Me.sideuser.ActiveLinkColor = System.Drawing.Color.White
        Me.sideuser.AutoSize = True
        Me.sideuser.BackColor = System.Drawing.Color.Transparent
        Me.sideuser.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sideuser.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sideuser.LinkColor = System.Drawing.Color.White
        Me.sideuser.Location = New System.Drawing.Point(20, 102)
        Me.sideuser.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sideuser.Name = "sideuser"
        Me.sideuser.Size = New System.Drawing.Size(125, 25)
        Me.sideuser.TabIndex = 0
        Me.sideuser.TabStop = True
        Me.sideuser.Text = "User Accounts"
        '
        'sidesysinfo
        '
        Me.sidesysinfo.ActiveLinkColor = System.Drawing.Color.White
        Me.sidesysinfo.AutoSize = True
        Me.sidesysinfo.BackColor = System.Drawing.Color.Transparent
        Me.sidesysinfo.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sidesysinfo.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sidesysinfo.LinkColor = System.Drawing.Color.White
        Me.sidesysinfo.Location = New System.Drawing.Point(20, 26)
        Me.sidesysinfo.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sidesysinfo.Name = "sidesysinfo"
        Me.sidesysinfo.Size = New System.Drawing.Size(169, 25)
        Me.sidesysinfo.TabIndex = 0
        Me.sidesysinfo.TabStop = True
        Me.sidesysinfo.Text = "System Information"
        '
        'sidecustomiza
        '
        Me.sidecustomiza.ActiveLinkColor = System.Drawing.Color.White
        Me.sidecustomiza.AutoSize = True
        Me.sidecustomiza.BackColor = System.Drawing.Color.Transparent
        Me.sidecustomiza.Font = New System.Drawing.Font("Segoe UI Symbol", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.sidecustomiza.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
        Me.sidecustomiza.LinkColor = System.Drawing.Color.White
        Me.sidecustomiza.Location = New System.Drawing.Point(20, 64)
        Me.sidecustomiza.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.sidecustomiza.Name = "sidecustomiza"
        Me.sidecustomiza.Size = New System.Drawing.Size(126, 25)
        Me.sidecustomiza.TabIndex = 0
        Me.sidecustomiza.TabStop = True
        Me.sidecustomiza.Text = "Customization"
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Button1.FlatAppearance.BorderSize = 2
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FloralWhite
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button1.Location = New System.Drawing.Point(874, 580)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 33)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "Apply"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Bitmaps|*.bmp"
        '
        'ToolTip12
        '
        Me.ToolTip12.AutoPopDelay = 10000
        Me.ToolTip12.InitialDelay = 500
        Me.ToolTip12.IsBalloon = True
        Me.ToolTip12.ReshowDelay = 100
        Me.ToolTip12.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.ToolTip12.ToolTipTitle = "What is this?"
        '
        'Button3
        '
        Me.Button3.AutoSize = True
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Button3.FlatAppearance.BorderSize = 2
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FloralWhite
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button3.Location = New System.Drawing.Point(777, 580)
        Me.Button3.Margin = New System.Windows.Forms.Padding(2)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(84, 33)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Close"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Button4.FlatAppearance.BorderSize = 2
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FloralWhite
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button4.Location = New System.Drawing.Point(639, 580)
        Me.Button4.Margin = New System.Windows.Forms.Padding(2)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(123, 33)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "Restore Defaults"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.AutoSize = True
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.DodgerBlue
        Me.Button5.FlatAppearance.BorderSize = 2
        Me.Button5.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FloralWhite
        Me.Button5.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DodgerBlue
        Me.Button5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Button5.Location = New System.Drawing.Point(219, 580)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(149, 33)
        Me.Button5.TabIndex = 4
        Me.Button5.Text = "Create Restore Point"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Ultimate Windows Tweaker"
        Me.NotifyIcon1.Visible = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Segoe UI Light", 10.25!)
        Me.Label66.Location = New System.Drawing.Point(12, 8)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(484, 21)
        Me.Label66.TabIndex = 10
        Me.Label66.Text = "Use Following Options To Add Modern Apps To Desktop Context Menu:"
        '
        'App1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(106.0!, 106.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(972, 623)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.TabControl1)
        Me.Font = New System.Drawing.Font("Segoe UI Semilight", 11.25!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "App1"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ultimate Windows Tweaker 3.1"
        Me.TabControl1.ResumeLayout(False)
        Me.SysInfo.ResumeLayout(False)
        Me.SysInfo.PerformLayout()
        Me.Taskbar1.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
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
        Me.ModernUI.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.notificationsdisplay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        CType(Me.slideshowdura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Start1.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.userpictureslide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.usernameslide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.righttoleft1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lefttoright, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Start2.ResumeLayout(False)
        Me.Start2.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.ThisPc.ResumeLayout(False)
        Me.ThisPc.PerformLayout()
        Me.UserAccounts.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Performance.ResumeLayout(False)
        Me.Performance.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        CType(Me.thirdbar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.secondbar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.firstbar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Security.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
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
        Me.ModernApps.ResumeLayout(False)
        Me.ModernApps.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.iconsize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DesktopContextMenu.ResumeLayout(False)
        Me.DesktopContextMenu.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.FileExplorer2.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.Additional.ResumeLayout(False)
        Me.Additional.PerformLayout()
        CType(Me.scrollbarwidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.cursorblinkingtime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.blinkingcursorwidth, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.About.ResumeLayout(False)
        Me.About.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
