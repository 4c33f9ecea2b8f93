' Handles the events of the tweak form's controls. Sidebar links pick a section: each handler
' empties TabControl1, adds back only that section's pages, bolds its own link and shows or hides
' the bottom buttons. About and System Information hide those buttons, and every other section
' shows them. Sliders and their labels or text boxes mirror each other. The two reset buttons only
' move controls back to defaults and leave the writing to Apply. A few controls act at once: the
' taskbar boxes call ShowWindow, and some buttons edit the registry, run system tools or open web
' pages through explorer.exe.
Imports Microsoft.Win32

Partial Public Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts at once, with nothing stored: checking passes 0 and clearing passes 1 to ShowWindow for
    ''' the window held in shelltraywnd. CheckedChanged is raised whenever Checked changes, so this
    ''' also runs when code sets the box, not only on a click.
    ''' </summary>
    Private Sub Taskbar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Taskbar.CheckedChanged
        If Taskbar.Checked = True Then
            ShowWindow(shelltraywnd, 0)
        Else
            ShowWindow(shelltraywnd, 1)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern for trayclockwclass. space_CheckedChanged sends other commands to
    ''' this same window, so whichever of the two boxes changed last decides how it looks.
    ''' </summary>
    Private Sub clock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clock.CheckedChanged
        If clock.Checked = True Then
            ShowWindow(trayclockwclass, 0)
        Else
            ShowWindow(trayclockwclass, 1)
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern, with the window held in traynotifywnd.
    ''' </summary>
    Private Sub taskbuttons_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles taskbuttons.CheckedChanged
        If taskbuttons.Checked = True Then
            ShowWindow(traynotifywnd, 0)
        Else
            ShowWindow(traynotifywnd, 1)
        End If
    End Sub

    ''' <summary>
    ''' Works on the same trayclockwclass window as clock_CheckedChanged, but passes 3 when checked
    ''' and 2 when cleared. Button4_Click clears this box, which runs this handler with 2 if the box
    ''' was checked before.
    ''' </summary>
    Private Sub space_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles space.CheckedChanged
        If space.Checked = True Then
            ShowWindow(trayclockwclass, 3)
        Else
            ShowWindow(trayclockwclass, 2)
        End If
    End Sub

    ''' <summary>
    ''' Sets the two thumbnail sliders to 200, the four margin sliders to 16 and the delay slider to
    ''' 400; the strings are converted to Integer on assignment. A TrackBar raises Scroll only when
    ''' the user moves it, so these assignments leave the labels alone, and each label is written
    ''' below to match its slider. Nothing is saved here; the balloon, shown for seven seconds, asks
    ''' for Apply.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        minthumbnail.Value = "200"
        maxthumbnail.Value = "200"
        topmargin.Value = "16"
        bottommargin.Value = "16"
        leftmargin.Value = "16"
        rightmargin.Value = "16"
        delaytime.Value = "400"
        slide1.Text = "200"
        slide11.Text = "200"
        slide2.Text = "16"
        slide3.Text = "16"
        slide4.Text = "16"
        slide5.Text = "16"
        val.Text = "400"
        NotifyIcon1.ShowBalloonTip(7000, "Just Click Apply!", "Please click ""Apply"" button for changes to take place.", ToolTipIcon.Info)
    End Sub

    ''' <summary>
    ''' Shows the About page alone, the way System Information is shown: the bottom buttons hidden,
    ''' this link bold and the others regular.
    ''' </summary>
    Private Sub About_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sideabout.LinkClicked
        ' Runs the System Information handler first, which leaves the bottom buttons hidden, every
        ' link regular and only SysInfo on the strip. The following lines then change only what
        ' differs for About.
        sidesysinfo_LinkClicked(sender, e)
        sidesysinfo.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        ' Takes family and size from sidesysinfo.Font, which the line above has just replaced with
        ' a regular font of the same family and size, so all links keep one size.
        sideabout.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Bold)
        ' SysInfo is the only page the call above left on the strip, so swapping it for About
        ' leaves About alone.
        TabControl1.TabPages.Remove(SysInfo)
        TabControl1.TabPages.Add(About)
        ' Adding About to the emptied strip can raise the same selection that shows Apply, so
        ' Apply is hidden again after the Add, as in sidesysinfo_LinkClicked.
        Button1.Visible = False
    End Sub

    ''' <summary>
    ''' The publisher's name in the sidebar and on the About page, and the sidebar logo, open the
    ''' publisher's web page. Web pages open through explorer.exe, as the desktop menu's links do.
    ''' </summary>
    Private Sub Publisher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label21.Click, PictureBox3.Click, LinkLabel1.LinkClicked
        ' The address is passed as explorer.exe's argument. Process.Start returns once that
        ' process has started and does not wait for the page to load.
        Process.Start("explorer.exe", "https://contoso-labs.example/")
    End Sub

    Private Sub Author_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel2.LinkClicked
        ' Opens its page the same way Publisher_Click does; each link handler from here down to
        ' HomePage_LinkClicked differs only in the address it passes.
        Process.Start("explorer.exe", "https://cyratra-prinevex.example/")
    End Sub

    Private Sub Support_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel3.LinkClicked
        Process.Start("explorer.exe", "https://forums.selrefen.example/")
    End Sub

    Private Sub CheckForUpdates_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel4.LinkClicked
        Process.Start("explorer.exe", "https://contoso-labs.example/tweaker/updates")
    End Sub

    Private Sub ReportABug_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel5.LinkClicked
        Process.Start("explorer.exe", "https://contoso-labs.example/tweaker/report-a-bug")
    End Sub

    Private Sub HomePage_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel6.LinkClicked
        Process.Start("explorer.exe", "https://contoso-labs.example/tweaker/")
    End Sub

    ''' <summary>
    ''' Keeps slide1 in step while the user drags, because Scroll fires only on user moves. Any code
    ''' that sets minthumbnail.Value must write slide1 itself, as Button2_Click does. The Integer is
    ''' converted to text on assignment.
    ''' </summary>
    Private Sub minthumbnail_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles minthumbnail.Scroll
        slide1.Text = minthumbnail.Value
    End Sub

    Private Sub topmargin_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles topmargin.Scroll
        slide2.Text = topmargin.Value
    End Sub

    Private Sub bottommargin_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bottommargin.Scroll
        slide3.Text = bottommargin.Value
    End Sub

    Private Sub leftmargin_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles leftmargin.Scroll
        slide4.Text = leftmargin.Value
    End Sub

    Private Sub rightmargin_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rightmargin.Scroll
        slide5.Text = rightmargin.Value
    End Sub

    Private Sub maxthumbnail_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles maxthumbnail.Scroll
        slide11.Text = maxthumbnail.Value
    End Sub

    Private Sub delaytime_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delaytime.Scroll
        val.Text = delaytime.Value
    End Sub

    ''' <summary>
    ''' firstbar, secondbar and thirdbar work the same way. Button4_Click sets their values from
    ''' code, which raises no Scroll, and then writes first, second and third itself.
    ''' </summary>
    Private Sub firstbar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles firstbar.Scroll
        first.Text = firstbar.Value
    End Sub

    Private Sub secondbar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles secondbar.Scroll
        second.Text = secondbar.Value
    End Sub

    Private Sub thirdbar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles thirdbar.Scroll
        third.Text = thirdbar.Value
    End Sub

    ''' <summary>
    ''' Shows the notification display time in seconds, as App1_Load does.
    ''' </summary>
    Private Sub notificationsdisplay_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles notificationsdisplay.Scroll
        Label46.Text = notificationsdisplay.Value & " sec"
    End Sub

    Private Sub CheckBox5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Each OpenSubKey call opens the next level writable, so the last key can take SetValue.
        ' Because the kind is DWord, the string "3" is stored as the number 3.
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("WindowsUpdate", True).OpenSubKey("AutoUpdate", True).SetValue("AUOptions", "3", RegistryValueKind.DWord)
    End Sub


    ''' <summary>
    ''' Shows System Information alone. Each link's new Font takes its family and size from
    ''' sidesysinfo.Font, so only the style differs between links, and only the chosen one is bold.
    ''' Every section handler removes all sixteen pages before adding its own, so no page from the
    ''' previous section stays and none appears twice. About_LinkClicked calls this method and then
    ''' changes its result, so changes here reach About too.
    ''' </summary>
    Private Sub sidesysinfo_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sidesysinfo.LinkClicked
        ' Hides three bottom buttons. Apply (Button1) is hidden only at the end, for the reason
        ' given there.
        Button5.Visible = False
        Button4.Visible = False
        Button3.Visible = False
        sidesysinfo.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Bold)
        sidecustomiza.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideuser.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideperformance.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidesecurity.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideadditional.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideie.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideabout.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidecontextmenu.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)

        ' Clears the strip whatever section was shown before, so the Add below leaves SysInfo as
        ' the only page.
        TabControl1.TabPages.Remove(SysInfo)
        TabControl1.TabPages.Remove(UserAccounts)
        TabControl1.TabPages.Remove(Taskbar1)
        TabControl1.TabPages.Remove(Security)
        TabControl1.TabPages.Remove(Performance)
        TabControl1.TabPages.Remove(FileExplorer)
        TabControl1.TabPages.Remove(Additional)
        TabControl1.TabPages.Remove(Start1)
        TabControl1.TabPages.Remove(About)
        TabControl1.TabPages.Remove(ThisPc)
        TabControl1.TabPages.Remove(ModernUI)
        TabControl1.TabPages.Remove(IE)
        TabControl1.TabPages.Remove(DesktopContextMenu)
        TabControl1.TabPages.Remove(Start2)
        TabControl1.TabPages.Remove(ModernApps)
        TabControl1.TabPages.Remove(FileExplorer2)
        TabControl1.TabPages.Add(SysInfo)
        ' Apply is hidden after the page is added: under Mono adding the first page selects it,
        ' and TabControl1.Selected then shows Apply.
        Button1.Visible = False
    End Sub

    ''' <summary>
    ''' Customization is the one section with several pages. All four bottom buttons, Apply
    ''' included, are shown again, in case System Information or About hid them.
    ''' </summary>
    Private Sub sidecustomiza_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sidecustomiza.LinkClicked
        Button5.Visible = True
        Button4.Visible = True
        Button3.Visible = True
        Button1.Visible = True
        sidesysinfo.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidecustomiza.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Bold)
        sideuser.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideperformance.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidesecurity.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideadditional.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideie.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideabout.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidecontextmenu.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        TabControl1.TabPages.Remove(SysInfo)
        TabControl1.TabPages.Remove(UserAccounts)
        TabControl1.TabPages.Remove(Taskbar1)
        TabControl1.TabPages.Remove(Security)
        TabControl1.TabPages.Remove(Performance)
        TabControl1.TabPages.Remove(FileExplorer)
        TabControl1.TabPages.Remove(Additional)
        TabControl1.TabPages.Remove(Start1)
        TabControl1.TabPages.Remove(About)
        TabControl1.TabPages.Remove(ModernUI)
        TabControl1.TabPages.Remove(IE)
        TabControl1.TabPages.Remove(DesktopContextMenu)
        TabControl1.TabPages.Remove(ThisPc)
        TabControl1.TabPages.Remove(Start2)
        TabControl1.TabPages.Remove(ModernApps)
        TabControl1.TabPages.Remove(FileExplorer2)
        ' The order of these Add calls becomes the tab order, left to right. Taskbar1 goes first
        ' onto the empty strip, so it is the page selected on adding under Mono.
        TabControl1.TabPages.Add(Taskbar1)
        TabControl1.TabPages.Add(FileExplorer)
        TabControl1.TabPages.Add(ModernUI)
        TabControl1.TabPages.Add(Start1)
        TabControl1.TabPages.Add(Start2)
        TabControl1.TabPages.Add(ThisPc)
    End Sub

    ''' <summary>
    ''' User Accounts follows the same steps as sidecustomiza_LinkClicked, with sideuser bold and
    ''' only UserAccounts on the strip. The bottom buttons are shown again after System Information
    ''' or About hid them.
    ''' </summary>
    Private Sub sideuser_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sideuser.LinkClicked
        'Change section
        Button5.Visible = True
        Button4.Visible = True
        Button3.Visible = True
        Button1.Visible = True
        sidesysinfo.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidecustomiza.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideuser.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Bold)
        sideperformance.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidesecurity.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideadditional.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideie.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideabout.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidecontextmenu.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        TabControl1.TabPages.Remove(SysInfo)
        TabControl1.TabPages.Remove(UserAccounts)
        TabControl1.TabPages.Remove(Taskbar1)
        TabControl1.TabPages.Remove(Security)
        TabControl1.TabPages.Remove(Performance)
        TabControl1.TabPages.Remove(FileExplorer)
        TabControl1.TabPages.Remove(Additional)
        TabControl1.TabPages.Remove(Start1)
        TabControl1.TabPages.Remove(About)
        TabControl1.TabPages.Remove(ModernUI)
        TabControl1.TabPages.Remove(IE)
        TabControl1.TabPages.Remove(DesktopContextMenu)
        TabControl1.TabPages.Remove(ThisPc)
        TabControl1.TabPages.Remove(Start2)
        TabControl1.TabPages.Remove(ModernApps)
        TabControl1.TabPages.Remove(FileExplorer2)
        TabControl1.TabPages.Add(UserAccounts)
    End Sub

    ''' <summary>
    ''' Performance follows the same steps, with sideperformance bold and only the Performance page
    ''' added.
    ''' </summary>
    Private Sub sideperformance_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sideperformance.LinkClicked
        Button5.Visible = True
        Button4.Visible = True
        Button3.Visible = True
        Button1.Visible = True
        sidesysinfo.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidecustomiza.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideuser.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideperformance.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Bold)
        sidesecurity.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideadditional.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideie.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideabout.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidecontextmenu.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        TabControl1.TabPages.Remove(SysInfo)
        TabControl1.TabPages.Remove(UserAccounts)
        TabControl1.TabPages.Remove(Taskbar1)
        TabControl1.TabPages.Remove(Security)
        TabControl1.TabPages.Remove(Performance)
        TabControl1.TabPages.Remove(FileExplorer)
        TabControl1.TabPages.Remove(Additional)
        TabControl1.TabPages.Remove(Start1)
        TabControl1.TabPages.Remove(About)
        TabControl1.TabPages.Remove(ModernUI)
        TabControl1.TabPages.Remove(IE)
        TabControl1.TabPages.Remove(DesktopContextMenu)
        TabControl1.TabPages.Remove(ThisPc)
        TabControl1.TabPages.Remove(Start2)
        TabControl1.TabPages.Remove(ModernApps)
        TabControl1.TabPages.Remove(FileExplorer2)
        TabControl1.TabPages.Add(Performance)
    End Sub

    ''' <summary>
    ''' Security follows the same steps, with sidesecurity bold and only the Security page added.
    ''' </summary>
    Private Sub sidesecurity_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sidesecurity.LinkClicked
        Button5.Visible = True
        Button4.Visible = True
        Button3.Visible = True
        Button1.Visible = True
        sidesysinfo.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidecustomiza.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideuser.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideperformance.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidesecurity.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Bold)
        sideadditional.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideie.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideabout.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidecontextmenu.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        TabControl1.TabPages.Remove(SysInfo)
        TabControl1.TabPages.Remove(UserAccounts)
        TabControl1.TabPages.Remove(Taskbar1)
        TabControl1.TabPages.Remove(Security)
        TabControl1.TabPages.Remove(Performance)
        TabControl1.TabPages.Remove(FileExplorer)
        TabControl1.TabPages.Remove(Additional)
        TabControl1.TabPages.Remove(Start1)
        TabControl1.TabPages.Remove(About)
        TabControl1.TabPages.Remove(ModernUI)
        TabControl1.TabPages.Remove(IE)
        TabControl1.TabPages.Remove(DesktopContextMenu)
        TabControl1.TabPages.Remove(ThisPc)
        TabControl1.TabPages.Remove(Start2)
        TabControl1.TabPages.Remove(ModernApps)
        TabControl1.TabPages.Remove(FileExplorer2)
        TabControl1.TabPages.Add(Security)
    End Sub

    ''' <summary>
    ''' Additional follows the same steps, with sideadditional bold and only the Additional page
    ''' added.
    ''' </summary>
    Private Sub sideadditional_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sideadditional.LinkClicked
        Button5.Visible = True
        Button4.Visible = True
        Button3.Visible = True
        Button1.Visible = True
        sidesysinfo.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidecustomiza.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideuser.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideperformance.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidesecurity.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideadditional.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Bold)
        sideie.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideabout.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidecontextmenu.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        TabControl1.TabPages.Remove(SysInfo)
        TabControl1.TabPages.Remove(UserAccounts)
        TabControl1.TabPages.Remove(Taskbar1)
        TabControl1.TabPages.Remove(Security)
        TabControl1.TabPages.Remove(Performance)
        TabControl1.TabPages.Remove(FileExplorer)
        TabControl1.TabPages.Remove(Additional)
        TabControl1.TabPages.Remove(Start1)
        TabControl1.TabPages.Remove(About)
        TabControl1.TabPages.Remove(ModernUI)
        TabControl1.TabPages.Remove(IE)
        TabControl1.TabPages.Remove(DesktopContextMenu)
        TabControl1.TabPages.Remove(ThisPc)
        TabControl1.TabPages.Remove(Start2)
        TabControl1.TabPages.Remove(ModernApps)
        TabControl1.TabPages.Remove(FileExplorer2)
        TabControl1.TabPages.Add(Additional)
    End Sub

    Private Sub enableslideshow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enableslideshow.CheckedChanged
        ' The three slideshow options can be used only while the slideshow box is checked. This
        ' handler also runs on code changes. So when Button4_Click clears the options and then a
        ' checked slideshow box, this handler disables them as well.
        If enableslideshow.Checked Then
            sevenonbattery.Enabled = True
            usethosepicswhich.Enabled = True
            slideshowdura.Enabled = True
        Else
            sevenonbattery.Enabled = False
            usethosepicswhich.Enabled = False
            slideshowdura.Enabled = False

        End If
    End Sub


    ''' <summary>
    ''' Internet Explorer follows the same steps as the other sections, with sideie bold and only
    ''' the IE page added.
    ''' </summary>
    Private Sub sideie_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles sideie.LinkClicked
        Button5.Visible = True
        Button4.Visible = True
        Button3.Visible = True
        Button1.Visible = True
        sidesysinfo.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidecustomiza.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideuser.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideperformance.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidesecurity.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideadditional.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sideie.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Bold)
        sideabout.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        sidecontextmenu.Font = New System.Drawing.Font(sidesysinfo.Font.FontFamily, sidesysinfo.Font.Size, FontStyle.Regular)
        TabControl1.TabPages.Remove(SysInfo)
        TabControl1.TabPages.Remove(UserAccounts)
        TabControl1.TabPages.Remove(Taskbar1)
        TabControl1.TabPages.Remove(Security)
        TabControl1.TabPages.Remove(Performance)
        TabControl1.TabPages.Remove(FileExplorer)
        TabControl1.TabPages.Remove(Additional)
        TabControl1.TabPages.Remove(Start1)
        TabControl1.TabPages.Remove(About)
        TabControl1.TabPages.Remove(ModernUI)
        TabControl1.TabPages.Remove(IE)
        TabControl1.TabPages.Remove(DesktopContextMenu)
        TabControl1.TabPages.Remove(ThisPc)
        TabControl1.TabPages.Remove(Start2)
        TabControl1.TabPages.Remove(ModernApps)
        TabControl1.TabPages.Remove(FileExplorer2)
        TabControl1.TabPages.Add(IE)
    End Sub

    Private Sub lefttoright_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lefttoright.Scroll
        ' Scroll fills the text box, and its TextChanged handler then calls MoveSlider with that
        ' same number. Setting Value from code raises no Scroll, so the round trip ends there
        ' instead of looping.
        textlefttoright.Text = lefttoright.Value
    End Sub

    Private Sub righttoleft1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles righttoleft1.Scroll
        textrighttoleft.Text = righttoleft1.Value
    End Sub

    Private Sub usernameslide_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles usernameslide.Scroll
        textusernameslide.Text = usernameslide.Value
    End Sub

    Private Sub userpictureslide_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles userpictureslide.Scroll
        textuserpicture.Text = userpictureslide.Value
    End Sub

    ''' <summary>
    ''' Moves the slider to the number typed in the box. While the text is empty, not a whole
    ''' number or outside the slider's Minimum and Maximum, as it is partway through typing, the
    ''' slider stays where it is.
    ''' </summary>
    Private Sub MoveSlider(slider As TrackBar, text As String)
        Dim value As Integer
        ' TryParse accepts surrounding spaces but returns False for "3.5", "" or a number past
        ' Integer's range, leaving value at 0. The range check then keeps slider.Value from
        ' getting a number it would reject with an exception. On a slider from 0 to 100, " 75"
        ' moves it to 75, while "150" and "7x" leave it in place.
        If Integer.TryParse(text, value) AndAlso value >= slider.Minimum AndAlso value <= slider.Maximum Then slider.Value = value
    End Sub

    ''' <summary>
    ''' Each of these four text handlers feeds its own slider through MoveSlider. Button4_Click
    ''' resets those sliders by setting these texts rather than the slider values.
    ''' </summary>
    Private Sub textlefttoright_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textlefttoright.TextChanged
        MoveSlider(lefttoright, textlefttoright.Text)
    End Sub

    Private Sub textrighttoleft_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textrighttoleft.TextChanged
        MoveSlider(righttoleft1, textrighttoleft.Text)
    End Sub

    Private Sub textusernameslide_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textusernameslide.TextChanged
        MoveSlider(usernameslide, textusernameslide.Text)
    End Sub

    Private Sub textuserpicture_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles textuserpicture.TextChanged
        MoveSlider(userpictureslide, textuserpicture.Text)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Puts every tweak control back to the state App1_Load gives it when none of the values it
    ''' reads is stored (the default of each of its GetValue calls), but for the home page, which
    ''' it leaves as it is. Nothing is written here; Button2_Click resets the taskbar sliders and
    ''' asks for Apply.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        For Each box As CheckBox In {enableaccesstocamera, showstatusbar, autorestart, enablesmartscreen, dontreplacecmd, enableautoim, allowrunningexec,
                                     checkexecsign, usesoftwarerendering, enablesomooth, enabledonottrac, warnonclosingmultiple, enabledetectionof,
                                     notifywhendownloadcompletes, showcharms, switchbtwrecentapps, enablefirstsignin, useautoplayforall, hideinactiveicons,
                                     showballoons, CheckBox4, addopencommand, showsignout}
            ' Setting Checked raises CheckedChanged only when the value actually changes, so boxes
            ' already in the target state run no handler.
            box.Checked = True
        Next
        For Each box As CheckBox In {convertintoTiles, modreadinglist, modStore, modVideo, modCalender, modSports, modweather, modgames, modfinance,
                                     modmusic, modmail, modpeople, modmaps, modtravel, modnews, showlock, showsleep, showhibernate, hideminimizebutton,
                                     showmoreapps, hidepower, Useraccountsthispc, modernsearch, onedrive, displaythispc, sysrestorethispc, actioncenterthispc,
                                     controlpanelthispc, personalizationthispc, windowsupdatesthispc, recyclebinthispc, programsandfeaturesthispc,
                                     troubleshootingthispc, folderoptionsthispc, networksharing, poweroptions, systemthispc, wdopen, wdsettings, wdupdate,
                                     wdquickscan, wdfullscan, disablewinscripthost, createrestorecontext, godmode, restartdesktop, shutdowndesktop,
                                     clearclipboard, wmp, explorer, systemrestore, taskmgr, stickynotes, soundrecorder, snipping, resmon, remotedesktop,
                                     regedit, powershell, paint1, onscreen, notepad, narrator, magnifier, iecontext, cmd, calculator, integratetodesktop,
                                     delpagefile, disablewinupdate, disableprinterspool, disablesuperfe, removecomplete, disableautorestartaf,
                                     disablewinupdates, enablecheckbox, restorelastopened, hideentire, disabledefaultadminand, setglobalnetworkoff,
                                     enablentlm2, disablecad, turnonsmartscreenfilterstore, disablepasswordreveal, disablechangingstart, addcopyto, addmoveto,
                                     addtakeownership, runonstartup, disableaddfeatures, disablelookfor, disabletoastnotify, enablecaret, enableverbose,
                                     showdesktopback, listdesktopapps, showtheapps, gotodesktopinstead, disableyouhavenew, enabledom, showhttpserror,
                                     disablescriptdebug, enablethirdparty, disablecompati, enablemenubar, disableaerosnap, enablesuggeste, disablefullrowsel,
                                     disableswitching, enablevirtualization, enableadminapproval, launchfoldersina, lastactivewindow, disableaeroshake,
                                     disablesmooth, hidepreviewpane, enableuserswitching, playstartanimation, speedupie, showtabsbelowaddress, usecleartype,
                                     autohidetabbar, loadinfullscreen, disablescriptingofjava, disableactivescripting, clearcacheon, disablewinstore,
                                     usethosepicswhich, sevenonbattery, enableslideshow, disablelockscr, disablechanginglockscreenim, Preventnetworkautodiscovery,
                                     DisablerecentsharesinNetworkPlaces, HidecomputerfromtheBrowserlist, Restrictaccessoveranonymousconnections,
                                     EnabletheNetworkAdapterOnboardProcessor, removebattery, turnoffautomatictermination, turnoffuser, disabledisplayper,
                                     disableinfotipfor, increasepriorityof, disableprefetchser, disableencryptingfile, disablewinsoundrecorder, enabletilelock,
                                     disablewinerrorreporting, disableautologon, disablesnapins, disableadminshares, disablehibernate,
                                     disablewinsecuritycenterservice, disabletabletinout, disablewintime, turnoffsearchindexer, disabletheability,
                                     disabletheabilityofshutdown, hideall, disablechangingwallpaper, disableuseraccountcontrol, dontshowlowdisk,
                                     disableaccesstotaskbarcon, restrictaccesstotaskbarandstart, disablefolderoptionsmenu, disableexplorercontextmenu,
                                     enableautocolorization, showwindowsversion, usesmalltaskbaricons, disableupdatinggroup, removeactioncenter,
                                     disableautomaticfolderviewdis, alwaysunloaddlls, autoendnonrespon, restartshellauto, CheckBox1, CheckBox2, CheckBox3,
                                     disableregedit, disabletskmngr, disablecontrlpanel, disablecmndprompt, disablewinkeyshortcuts, disablecolorandappear,
                                     disablesysrestore, notifyarea, clockforever, space, network, volume, addscanwithdefender, disableaeropeek,
                                     disableinternetcomm, disablewinmediacenter, disablewinmobilitycenter, removeshortc}
            ' Some boxes cleared here have handlers in this file. Clearing space calls ShowWindow
            ' on the clock window with 2, and clearing enableslideshow disables its options.
            ' usethosepicswhich and sevenonbattery come before enableslideshow in the list, so
            ' they are cleared first and then disabled.
            box.Checked = False
        Next
        ' With no desktop menu entry stored, each position shows "Middle" and stays disabled.
        For Each position As ComboBox In {cbreadinglist, cbstore, cbvideo, cbcalender, cbsports, cbweather, cbgames, cbfinance, cbmusic, cbmail, cbpeople,
                                          cbmaps, cbtravel, cbnews, cbcreatecontext, cbgodmode, cbrestart, cbshutdown, cbclearclip, cbwmp, cbexplorer,
                                          cbsystemrestore, cbtaskmgr, cbstickynotes, cbsoundrecor, cbsnipping, cbresmon, cbremote, cbregedit, cbpowershell,
                                          cbpaint, cbonscreen, cbnotepad, cbnarrator, cbmagnifier, cbie, cbcmd, cbcalculator}
            position.SelectedItem = "Middle"
            position.Enabled = False
        Next
        ' cbdefender gets the same position, but unlike the boxes above its Enabled state is left
        ' as it was.
        cbdefender.SelectedItem = "Middle"
        onemb.Checked = True
        ComboBox1.SelectedItem = "Automatically restart"
        ComboBox2.Text = "Always Group"
        ComboBox3.Text = "After Labels"
        iconsize.Value = 50
        ' Setting a slider's Value from code raises no Scroll, so the label beside each slider is
        ' written right after its slider here and below.
        currenticonsize.Text = iconsize.Value
        notificationsdisplay.Value = 5
        Label46.Text = notificationsdisplay.Value & " sec"
        scrollbarwidth.Value = 255
        firstbar.Value = 2000
        secondbar.Value = 20000
        thirdbar.Value = 5000
        first.Text = firstbar.Value
        second.Text = secondbar.Value
        third.Text = thirdbar.Value
        ' Each of these text boxes moves its slider through its TextChanged handler.
        textlefttoright.Text = "0"
        textrighttoleft.Text = "0"
        textusernameslide.Text = "0"
        textuserpicture.Text = "0"
        slideshowdura.Value = 0
        blinkingcursorwidth.Value = 1
        cursorblinkingtime.Value = 530
        changewindowpaddingsize.Text = "0"
        dpiscale.Text = "96"
        DomainUpDown2.Text = "10"
        TextBox1.Text = ""
        RichTextBox1.Text = ""
        ' Called last so the taskbar sliders are reset too, and its Apply reminder is the balloon
        ' the user sees. sender and e are passed through unchanged.
        Button2_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Does what the button's label says. Remove points shortcut overlay icon 29 at the blank icon
    ''' that App1_Load copies to C:\ProgramData; Restore deletes that value again.
    ''' </summary>
    Private Sub removeshortarrows_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles removeshortarrows.Click
        ' The button's text is the only record of which action comes next. Only an exact match
        ' with the Remove label takes the first branch; any other text takes Restore.
        If removeshortarrows.Text = "Remove Shortcut Arrows From Shortcut Icons" Then
            ' Opening with True needs write access to HKEY_LOCAL_MACHINE; without it the call
            ' throws before the label is changed. CreateSubKey opens Shell Icons if it exists and
            ' creates it otherwise.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Shell Icons").SetValue("29", "C:\ProgramData\empty.ico", RegistryValueKind.String)
            removeshortarrows.Text = "Restore Shortcut Arrows From Shortcut Icons"
        Else
            ' Passing False makes DeleteValue quiet when value 29 is already absent, so Restore
            ' also works where it was never set.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Shell Icons").DeleteValue("29", False)
            removeshortarrows.Text = "Remove Shortcut Arrows From Shortcut Icons"
        End If
        ' The tray icon is made visible first, because a balloon can only come from a visible tray
        ' icon. Both branches end with the same message.
        NotifyIcon1.Visible = True
        NotifyIcon1.ShowBalloonTip(5000, "You're done!", "You have successfully applied the tweaks!", ToolTipIcon.Info)
    End Sub

    ''' <summary>
    ''' Writes the restore-point script and runs it, as the desktop menu's Create Restore Point
    ''' entry does.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' WriteAllText overwrites any earlier copy, so the script run is always the current
        ' resource. Shell starts WScript without waiting, so the method returns while the script
        ' may still be running.
        IO.File.WriteAllText("C:\RestorePoint.vbs", My.Resources.RestorePoint)
        Shell("WScript C:\RestorePoint.vbs")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Process.Start("UserAccountControlSettings.exe")
    End Sub

    ''' <summary>
    ''' Opens a command prompt that runs the System File Checker and stays open to show its result.
    ''' </summary>
    Private Sub sfcscan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sfcscan.Click
        ' No runas verb is given, so the prompt gets no elevation of its own and runs with
        ' whatever rights this program has.
        Process.Start("cmd.exe", "/k sfc /scannow")
    End Sub

    ''' <summary>
    ''' Restarts at once into the advanced startup options.
    ''' </summary>
    Private Sub recovery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles recovery.Click
        ' /f closes running applications without asking and /t 00 sets no delay, so unsaved work
        ' in other programs is lost at once.
        Process.Start("shutdown.exe", "/r /o /f /t 00")
    End Sub

    ''' <summary>
    ''' Clears the recent-items list that the shell keeps for the current user.
    ''' </summary>
    Private Sub clearrecentlistitems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clearrecentlistitems.Click
        ' Passing False makes DeleteSubKeyTree quiet when RecentDocs is already gone, so a second
        ' click does not throw. The key is removed together with all its subkeys, not just
        ' emptied.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).DeleteSubKeyTree("RecentDocs", False)
        ' Shows the same confirmation as removeshortarrows_Click, again making the tray icon
        ' visible first so the balloon can appear.
        NotifyIcon1.Visible = True
        NotifyIcon1.ShowBalloonTip(5000, "You're done!", "You have successfully applied the tweaks!", ToolTipIcon.Info)
    End Sub

End Class
