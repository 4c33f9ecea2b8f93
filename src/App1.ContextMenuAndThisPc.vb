' Keeps a set of option controls usable only while their governing checkboxes are ticked, writes
' the This PC item choices to the machine-wide registry, and rebuilds the tab strip for the
' context menu section. Each CheckedChanged handler copies one checkbox's state into the Enabled
' state of one paired control, so each pair stays in step whether the box is ticked by a click or
' by code. thispcapply_Click reads sixteen checkboxes in turn, adds or removes one registry key
' per box, and then shows a tray notice through ShowAppliedBalloon. sidecontextmenu_LinkClicked
' leaves TabControl1 with three pages, and TabControl1_Selected then decides whether Button1 shows
' for whichever page is selected.
Partial Public Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' After this runs, cbcalculator.Enabled equals calculator.Checked. CheckedChanged is raised
    ''' for changes made in code as well as for clicks, so setting Checked while restoring saved
    ''' choices also enables or disables the pair. Every handler below follows the same rule for its
    ''' own pair.
    ''' </summary>
    Private Sub calculator_CheckedChanged(sender As Object, e As EventArgs) Handles calculator.CheckedChanged

        ' Checked is a Boolean, so exactly one of the two branches runs on each change.
        If calculator.Checked = False Then
            cbcalculator.Enabled = False
        ElseIf calculator.Checked = True Then
            cbcalculator.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Unticking cmd greys out cbcmd but leaves cbcmd's own value as it was, so ticking cmd again
    ''' restores the earlier choice.
    ''' </summary>
    Private Sub cmd_CheckedChanged(sender As Object, e As EventArgs) Handles cmd.CheckedChanged

        If cmd.Checked = False Then
            cbcmd.Enabled = False
        ElseIf cmd.Checked = True Then
            cbcmd.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' The paired control is cbie, whose name does not follow the checkbox name, so renaming either
    ''' control means updating this handler for both.
    ''' </summary>
    Private Sub iecontext_CheckedChanged(sender As Object, e As EventArgs) Handles iecontext.CheckedChanged

        If iecontext.Checked = False Then
            cbie.Enabled = False
        ElseIf iecontext.Checked = True Then
            cbie.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same rule for magnifier and cbmagnifier.
    ''' </summary>
    Private Sub magnifier_CheckedChanged(sender As Object, e As EventArgs) Handles magnifier.CheckedChanged

        If magnifier.Checked = False Then
            cbmagnifier.Enabled = False
        ElseIf magnifier.Checked = True Then
            cbmagnifier.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same rule for narrator and cbnarrator.
    ''' </summary>
    Private Sub narrator_CheckedChanged(sender As Object, e As EventArgs) Handles narrator.CheckedChanged

        If narrator.Checked = False Then
            cbnarrator.Enabled = False
        ElseIf narrator.Checked = True Then
            cbnarrator.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same rule for notepad and cbnotepad.
    ''' </summary>
    Private Sub notepad_CheckedChanged(sender As Object, e As EventArgs) Handles notepad.CheckedChanged

        If notepad.Checked = False Then
            cbnotepad.Enabled = False
        ElseIf notepad.Checked = True Then
            cbnotepad.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same rule for onscreen and cbonscreen.
    ''' </summary>
    Private Sub onscreen_CheckedChanged(sender As Object, e As EventArgs) Handles onscreen.CheckedChanged

        If onscreen.Checked = False Then
            cbonscreen.Enabled = False
        ElseIf onscreen.Checked = True Then
            cbonscreen.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' The checkbox is paint1 but its pair is cbpaint; the names differ, so a rename must keep both
    ''' references here.
    ''' </summary>
    Private Sub paint1_CheckedChanged(sender As Object, e As EventArgs) Handles paint1.CheckedChanged

        If paint1.Checked = False Then
            cbpaint.Enabled = False
        ElseIf paint1.Checked = True Then
            cbpaint.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same rule for powershell and cbpowershell.
    ''' </summary>
    Private Sub powershell_CheckedChanged(sender As Object, e As EventArgs) Handles powershell.CheckedChanged

        If powershell.Checked = False Then
            cbpowershell.Enabled = False
        ElseIf powershell.Checked = True Then
            cbpowershell.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same rule for regedit and cbregedit.
    ''' </summary>
    Private Sub regedit_CheckedChanged(sender As Object, e As EventArgs) Handles regedit.CheckedChanged

        If regedit.Checked = False Then
            cbregedit.Enabled = False
        ElseIf regedit.Checked = True Then
            cbregedit.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' The pair here is cbremote, not a name built from remotedesktop.
    ''' </summary>
    Private Sub remotedesktop_CheckedChanged(sender As Object, e As EventArgs) Handles remotedesktop.CheckedChanged

        If remotedesktop.Checked = False Then
            cbremote.Enabled = False
        ElseIf remotedesktop.Checked = True Then
            cbremote.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same rule for resmon and cbresmon.
    ''' </summary>
    Private Sub resmon_CheckedChanged(sender As Object, e As EventArgs) Handles resmon.CheckedChanged

        If resmon.Checked = False Then
            cbresmon.Enabled = False
        ElseIf resmon.Checked = True Then
            cbresmon.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same rule for snipping and cbsnipping.
    ''' </summary>
    Private Sub snipping_CheckedChanged(sender As Object, e As EventArgs) Handles snipping.CheckedChanged

        If snipping.Checked = False Then
            cbsnipping.Enabled = False
        ElseIf snipping.Checked = True Then
            cbsnipping.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' The pair is cbsoundrecor, spelled as it stands; the handler must name that exact control.
    ''' </summary>
    Private Sub soundrecorder_CheckedChanged(sender As Object, e As EventArgs) Handles soundrecorder.CheckedChanged

        If soundrecorder.Checked = False Then
            cbsoundrecor.Enabled = False
        ElseIf soundrecorder.Checked = True Then
            cbsoundrecor.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same rule for stickynotes and cbstickynotes.
    ''' </summary>
    Private Sub stickynotes_CheckedChanged(sender As Object, e As EventArgs) Handles stickynotes.CheckedChanged

        If stickynotes.Checked = False Then
            cbstickynotes.Enabled = False
        ElseIf stickynotes.Checked = True Then
            cbstickynotes.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same rule for taskmgr and cbtaskmgr.
    ''' </summary>
    Private Sub taskmgr_CheckedChanged(sender As Object, e As EventArgs) Handles taskmgr.CheckedChanged

        If taskmgr.Checked = False Then
            cbtaskmgr.Enabled = False
        ElseIf taskmgr.Checked = True Then
            cbtaskmgr.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same rule for systemrestore and cbsystemrestore.
    ''' </summary>
    Private Sub systemrestore_CheckedChanged(sender As Object, e As EventArgs) Handles systemrestore.CheckedChanged

        If systemrestore.Checked = False Then
            cbsystemrestore.Enabled = False
        ElseIf systemrestore.Checked = True Then
            cbsystemrestore.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same rule for explorer and cbexplorer.
    ''' </summary>
    Private Sub explorer_CheckedChanged(sender As Object, e As EventArgs) Handles explorer.CheckedChanged

        If explorer.Checked = False Then
            cbexplorer.Enabled = False
        ElseIf explorer.Checked = True Then
            cbexplorer.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Same rule for wmp and cbwmp.
    ''' </summary>
    Private Sub wmp_CheckedChanged(sender As Object, e As EventArgs) Handles wmp.CheckedChanged

        If wmp.Checked = False Then
            cbwmp.Enabled = False
        ElseIf wmp.Checked = True Then
            cbwmp.Enabled = True
        Else

        End If

    End Sub


    ''' <summary>
    ''' Each of the sixteen checkboxes below owns one subkey under
    ''' HKLM\Software\Microsoft\Windows\CurrentVersion\Explorer\MyComputer\NameSpace, where Explorer
    ''' looks for extra items to list in This PC. A ticked box creates its subkey and an unticked
    ''' one deletes it, so after a run the keys follow the boxes whatever earlier runs did. For
    ''' example, pressing Apply twice with onedrive ticked leaves a single key, because CreateSubKey
    ''' opens a key that already exists. Writing under LocalMachine needs administrator rights;
    ''' without them each write raises an error that is skipped.
    ''' </summary>
    Private Sub thispcapply_Click(sender As Object, e As EventArgs) Handles thispcapply.Click
        ' If a statement fails, execution moves on to the next statement. A failing item therefore
        ' does not stop the remaining items, and the tray notice at the end is reached either way
        ' and tells from Err whether an item failed.
        On Error Resume Next

        If Useraccountsthispc.Checked = True Then

            ' OpenSubKey with True opens the Explorer key for writing. If it cannot be opened, the
            ' rest of this statement fails and execution moves on to the next If. The two
            ' CreateSubKey calls open MyComputer and NameSpace when they exist and create them
            ' otherwise.
            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{60632754-c523-4b62-b45c-4172da012619}")

        Else

            ' With False as its second argument, DeleteSubKey raises no error when the key is
            ' already absent, so unticking a box that was never applied changes nothing and leaves
            ' Err alone. The CreateSubKey calls before it still run, so this branch can create
            ' MyComputer and NameSpace even when nothing is added. A target key that has subkeys
            ' of its own makes DeleteSubKey raise an error instead, which is skipped and later
            ' reported through Err.
            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{60632754-c523-4b62-b45c-4172da012619}", False)

        End If

        ' Same create-or-delete pair for modernsearch. The key name in both branches must match
        ' exactly, or unticking the box leaves the created key in place.
        If modernsearch.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{2559a1f0-21d7-11d4-bdaf-00c04f60b9f0}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{2559a1f0-21d7-11d4-bdaf-00c04f60b9f0}", False)

        End If

        ' Same pattern for onedrive, with its own key name in both branches.
        If onedrive.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{8E74D236-7F35-4720-B138-1FED0B85EA75}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{8E74D236-7F35-4720-B138-1FED0B85EA75}", False)

        End If

        ' Same pattern for displaythispc.
        If displaythispc.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{C555438B-3C23-4769-A71F-B6D3D9B6053A}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{C555438B-3C23-4769-A71F-B6D3D9B6053A}", False)

        End If


        ' The blocks do not read what another block wrote, so their order does not matter, and a
        ' failure in one does not stop those after it.
        If sysrestorethispc.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{3f6bc534-dfa1-4ab4-ae54-ef25a74e0107}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{3f6bc534-dfa1-4ab4-ae54-ef25a74e0107}", False)

        End If

        ' Same pattern for actioncenterthispc.
        If actioncenterthispc.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{BB64F8A7-BEE7-4E1A-AB8D-7D8273F7FDB6}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{BB64F8A7-BEE7-4E1A-AB8D-7D8273F7FDB6}", False)

        End If

        ' Same pattern for controlpanelthispc.
        If controlpanelthispc.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{21EC2020-3AEA-1069-A2DD-08002B30309D}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{21EC2020-3AEA-1069-A2DD-08002B30309D}", False)

        End If

        ' Same pattern for personalizationthispc.
        If personalizationthispc.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{ED834ED6-4B5A-4bfe-8F11-A626DCB6A921}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{ED834ED6-4B5A-4bfe-8F11-A626DCB6A921}", False)

        End If

        ' Same pattern for windowsupdatesthispc.
        If windowsupdatesthispc.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{36eef7db-88ad-4e81-ad49-0e313f0c35f8}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{36eef7db-88ad-4e81-ad49-0e313f0c35f8}", False)

        End If

        ' Same pattern for recyclebinthispc.
        If recyclebinthispc.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{645FF040-5081-101B-9F08-00AA002F954E}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{645FF040-5081-101B-9F08-00AA002F954E}", False)

        End If

        ' Same pattern for programsandfeaturesthispc.
        If programsandfeaturesthispc.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{7b81be6a-ce2b-4676-a29e-eb907a5126c5}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{7b81be6a-ce2b-4676-a29e-eb907a5126c5}", False)

        End If

        ' Same pattern for troubleshootingthispc.
        If troubleshootingthispc.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{C58C4893-3BE0-4B45-ABB5-A63E4B8C8651}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{C58C4893-3BE0-4B45-ABB5-A63E4B8C8651}", False)

        End If

        ' Same pattern for folderoptionsthispc.
        If folderoptionsthispc.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{6DFD7C5C-2451-11d3-A299-00C04F8EF6AF}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{6DFD7C5C-2451-11d3-A299-00C04F8EF6AF}", False)

        End If

        ' Same pattern for systemthispc.
        If systemthispc.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{BB06C0E4-D293-4f75-8A90-CB05B6477EEE}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{BB06C0E4-D293-4f75-8A90-CB05B6477EEE}", False)

        End If

        ' Same pattern for poweroptions; a new item added to this page needs its own block like
        ' this one, with the same key name in both branches.
        If poweroptions.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{025A5937-A6BE-4686-A844-36FE4BEC8B6D}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{025A5937-A6BE-4686-A844-36FE4BEC8B6D}", False)

        End If

        ' Same pattern for networksharing, the last of the sixteen boxes.
        If networksharing.Checked = True Then

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").CreateSubKey("{8E908FC9-BECC-40f6-915B-F4CA0E70D03D}")

        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").DeleteSubKey("{8E908FC9-BECC-40f6-915B-F4CA0E70D03D}", False)

        End If


        ' The tray icon is made visible before the notice so that the notice has an icon to appear
        ' from.
        NotifyIcon1.Visible = True

        ' The operating system may apply its own display time. Err still holds the last error
        ' that was skipped, if there was one.
        ShowAppliedBalloon(Err.Number <> 0)

    End Sub

    ''' <summary>
    ''' The pair is cbclearclip; its name is shortened from clearclipboard, so keep both names in
    ''' step on a rename.
    ''' </summary>
    Private Sub clearclipboard_CheckedChanged(sender As Object, e As EventArgs) Handles clearclipboard.CheckedChanged

        If clearclipboard.Checked = False Then
            cbclearclip.Enabled = False
        ElseIf clearclipboard.Checked = True Then
            cbclearclip.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' The pair is cbshutdown.
    ''' </summary>
    Private Sub shutdowndesktop_CheckedChanged(sender As Object, e As EventArgs) Handles shutdowndesktop.CheckedChanged

        If shutdowndesktop.Checked = False Then
            cbshutdown.Enabled = False
        ElseIf shutdowndesktop.Checked = True Then
            cbshutdown.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' The pair is cbrestart.
    ''' </summary>
    Private Sub restartdesktop_CheckedChanged(sender As Object, e As EventArgs) Handles restartdesktop.CheckedChanged

        If restartdesktop.Checked = False Then
            cbrestart.Enabled = False
        ElseIf restartdesktop.Checked = True Then
            cbrestart.Enabled = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' This applies however a tab becomes selected. Button1 is hidden on the two pages whose
    ''' captions match below and shown on every other page.
    ''' </summary>
    Private Sub TabControl1_Selected(sender As Object, e As EventArgs) Handles TabControl1.Selected

        ' Or evaluates both comparisons; with two string tests this costs nothing. The test
        ' matches the caption text exactly, so renaming either tab's Text changes which pages hide
        ' Button1. The This PC page, for example, is applied through thispcapply instead.
        If TabControl1.SelectedTab.Text = "Desktop Context Menu" Or TabControl1.SelectedTab.Text = "This PC" Then
            Button1.Visible = False
        Else
            Button1.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Same rule for godmode and cbgodmode.
    ''' </summary>
    Private Sub godmode_CheckedChanged(sender As Object, e As EventArgs) Handles godmode.CheckedChanged

        If godmode.Checked = False Then
            cbgodmode.Enabled = False
        ElseIf godmode.Checked = True Then
            cbgodmode.Enabled = True
        Else

        End If

    End Sub


    ''' <summary>
    ''' Only shows an explanation in an information box; no setting is read or changed.
    ''' </summary>
    Private Sub LinkLabel7_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel7.LinkClicked

        MsgBox("Flyout menu is the modern style Context Menu. There are two common examples of Flyout menu. When you press Power button, the menu which shows Hibernate, Sleep, Shutdown etc. is a Flyout Menu. Another Example is the menu which is shown when you press your username present on Start Screen.", MsgBoxStyle.Information)

    End Sub

    Private Sub sidecontextmenu_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles sidecontextmenu.LinkClicked

        ' These three buttons are made visible whenever this link is clicked; nothing in this
        ' handler hides them again.
        Button5.Visible = True
        Button4.Visible = True
        Button3.Visible = True

        ' Each side link gets a new Font built from sidesysinfo's family and size, so all links
        ' share one face and size and only the style differs. Once this line replaces
        ' sidesysinfo's font, the lines below still read the same family and size from it.
        sidesysinfo.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Regular)
        sidecustomiza.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Regular)
        sideuser.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Regular)
        sideperformance.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Regular)
        sidesecurity.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Regular)
        sideadditional.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Regular)
        sideie.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Regular)
        sideabout.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Regular)
        ' Bold marks sidecontextmenu as the section now open, while every other side link above is
        ' set to regular.
        sidecontextmenu.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Bold)

        ' All sixteen pages are removed first, so only the pages added below remain, whatever
        ' section was open before.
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
        ' Pages appear in the order they are added: ModernApps first, then DesktopContextMenu,
        ' then FileExplorer2. Changing this order changes the tab order the user sees.
        TabControl1.TabPages.Add(ModernApps)
        TabControl1.TabPages.Add(DesktopContextMenu)
        TabControl1.TabPages.Add(FileExplorer2)
        ' Apply is hidden after the page is added: under Mono adding the first page selects it,
        ' and TabControl1.Selected then shows Apply.
        Button1.Visible = False


    End Sub


End Class
