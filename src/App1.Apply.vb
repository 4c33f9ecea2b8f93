Partial Public Class App1
    Inherits System.Windows.Forms.Form

   ''' <summary>
   ''' Every control's state is written on each click, whether or not it changed. Checked and
   ''' unchecked both produce a write or a delete, so this is a full reapply, not a diff. There is
   ''' no rollback: a run that fails partway leaves earlier settings applied.
   ''' </summary>
   Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This handler stays in force for the whole method, so any statement that throws is
        ' noted and skipped and the next one runs. Three things commonly throw here. OpenSubKey
        ' returns Nothing for a missing key, and the chained call then fails. Writes under
        ' LocalMachine or ClassesRoot are refused without elevation. Text that cannot become a
        ' number fails conversion. In each case the setting is left as it was, and the balloon at
        ' the end says that some tweaks were not applied.
        Dim skipped As Boolean
        ' The Skip label at the end of this method sets skipped and resumes with the statement
        ' after the one that failed. A chained line is one statement, so if its first OpenSubKey
        ' returns Nothing, none of its later CreateSubKey or SetValue steps run. skipped is a
        ' local Boolean that starts each click as False, so failures from an earlier click never
        ' carry over.
        On Error GoTo Skip
        ' begin

        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").SetValue("Applied", 1)
        '1st Tab
        If hideall.Checked = True Then
            ' This step must stay ahead of the NoClose block further down, which reads
            ' disabletheabilityofshutdown. hideall has no registry write of its own and takes
            ' effect only through that control.
            disabletheabilityofshutdown.Checked = True
        Else
            ' Both branches assign disabletheabilityofshutdown. Whatever that control showed
            ' before the click is overwritten, and the NoClose write further down follows hideall
            ' alone.
            disabletheabilityofshutdown.Checked = False
        End If
        ' The polarity is inverted: a checked showsignout clears disabletheability. The
        ' StartMenuLogOff block further down reads that control, so this step must run first.
        If showsignout.Checked = True Then
            disabletheability.Checked = False
        Else
            ' Because both branches assign disabletheability, its own checkbox state never reaches
            ' StartMenuLogOff; showsignout alone decides it. For example, an unchecked showsignout
            ' sets disabletheability to True, and StartMenuLogOff is later written as 1.
            disabletheability.Checked = True
        End If

        ' Writes under LocalMachine need elevation. Without it, both branches are skipped and the
        ' flyout option stays as it was.
        If showlock.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("FlyoutMenuSettings").SetValue("ShowLockOption", 1, _
            Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Unchecking writes 0 instead of deleting the value, so after any successful run
            ' ShowLockOption exists with an explicit 1 or 0.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("FlyoutMenuSettings").SetValue("ShowLockOption", 0, _
            Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' The sleep and hibernate options follow the lock option exactly: 1 when checked, 0 when
        ' not, both as DWORD in the same FlyoutMenuSettings key. Each line reopens the key from
        ' the LocalMachine root, so a failure on one option does not prevent the others from being
        ' written.
        If showsleep.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("FlyoutMenuSettings").SetValue("ShowSleepOption", 1, _
            Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("FlyoutMenuSettings").SetValue("ShowSleepOption", 0, _
            Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If showhibernate.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("FlyoutMenuSettings").SetValue("ShowHibernateOption", 1, _
            Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("FlyoutMenuSettings").SetValue("ShowHibernateOption", 0, _
            Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' Unlike the flyout options, unchecking removes Layout_ShowMoreAPVApps instead of writing
        ' 0. The profile is then left in the same state as one that never had the value.
        If showmoreapps.Checked = True Then
            ' CreateSubKey creates Grid if it is missing, but only if ImmersiveShell itself
            ' exists. Otherwise OpenSubKey returns Nothing and the line is skipped.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell", True).CreateSubKey("Grid").SetValue("Layout_ShowMoreAPVApps", _
            1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' With False, DeleteValue does not throw when the value is already absent. Unchecking
            ' therefore works on a profile that never had the value.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell", True).CreateSubKey("Grid").DeleteValue("Layout_ShowMoreAPVApps", _
            False)
        End If
        ' AccessPage and Camera are both created on demand under LogonUI, so only LogonUI itself
        ' has to exist. Both states write CameraEnabled as a DWORD, 1 when checked and 0 when not.
        If enableaccesstocamera.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Authentication\LogonUI", True).CreateSubKey("AccessPage").CreateSubKey("Camera").SetValue("CameraEnabled", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Authentication\LogonUI", True).CreateSubKey("AccessPage").CreateSubKey("Camera").SetValue("CameraEnabled", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' The polarity is inverted: hiding writes 0 to the ShowPowerButtonOnStartScreen value.
        If hidepower.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell", True).CreateSubKey("Launcher").SetValue("Launcher_ShowPowerButtonOnStartScreen", _
            0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Launcher is created on demand under ImmersiveShell in both branches. As with Grid
            ' above, the write is skipped only when ImmersiveShell itself is missing.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell", True).CreateSubKey("Launcher").SetValue("Launcher_ShowPowerButtonOnStartScreen", _
            1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' A checked hideminimizebutton writes 0 to StoreAppsOnTaskbar.
        If hideminimizebutton.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("StoreAppsOnTaskbar", 0, _
            Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Advanced is opened, not created. If it is missing, both StoreAppsOnTaskbar writes
            ' are skipped and the handler records the failure.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("StoreAppsOnTaskbar", 1, _
            Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If addscanwithdefender.Checked = True Then
            ' There is no branch that removes this entry. Once it has been added, unchecking the
            ' box leaves the menu entry in place.
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("WindowsDefender")
            ' Each line reopens *\Shell and calls CreateSubKey for WindowsDefender again.
            ' CreateSubKey returns the existing key, so repeating it does not duplicate anything,
            ' and each line stays independent under the error handler.
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("WindowsDefender").SetValue("Icon", "%ProgramFiles%\Windows Defender\EppManifest.dll", Microsoft.Win32.RegistryValueKind.String)
            ' MUIVerb supplies the text the shell shows for this verb in the context menu.
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("WindowsDefender").SetValue("MUIVerb", "Scan With Windows Defender", Microsoft.Win32.RegistryValueKind.String)
            ' The Icon value above uses %ProgramFiles%, while this command uses a literal path.
            ' Any change to the install location has to be made in both places.
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("WindowsDefender").CreateSubKey("command").SetValue("", """C:\Program Files\Windows Defender\MpCmdRun.exe"" -scan -scantype 3 -SignatureUpdate -file %1", Microsoft.Win32.RegistryValueKind.String)
        End If


        ' begin 2nd tab
        If disablewinscripthost.Checked = True Then
            ' The box writes DisableAutoUpdate under the WindowsMediaPlayer policy key and creates
            ' that key if needed. Unchecking deletes the value, and passing False means a missing
            ' value raises no error.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft", True).CreateSubKey("WindowsMediaPlayer").SetValue("DisableAutoUpdate", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft", True).CreateSubKey("WindowsMediaPlayer").DeleteValue("DisableAutoUpdate", False)
        End If
        ' Checking adds an Ultimate Windows Tweaker verb under DesktopBackground\Shell. Its icon
        ' and its command both come from Application.ExecutablePath, so the entry points at
        ' wherever the program runs from at the time of this click. If the executable is moved,
        ' the stored path stays stale until Apply is run again with the box checked.
        If integratetodesktop.Checked = True Then

            On Error GoTo Skip 'this is to avoid it to screw up when creating something in the registry.
            ' DesktopBackground and its Shell subkey are opened, not created, so both must already
            ' exist. Only the verb key and its command subkey are created here.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground", True).OpenSubKey("Shell", True).CreateSubKey("Ultimate Windows Tweaker").SetValue("Icon", Application.ExecutablePath, Microsoft.Win32.RegistryValueKind.String)
            On Error GoTo Skip 'this is to avoid it to screw up when creating something in the registry.
            ' The default value of the command subkey holds what the shell runs for this verb, and
            ' here it is the running executable's path.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground", True).OpenSubKey("Shell", True).CreateSubKey("Ultimate Windows Tweaker").CreateSubKey("command").SetValue("", Application.ExecutablePath, Microsoft.Win32.RegistryValueKind.String)
            ''backup
            On Error GoTo Skip 'this is to avoid it to screw up when creating something in the registry.
            ' The app records the desktop-menu choice in its own key as the string "1" or "0",
            ' written in both branches.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").SetValue("context", "1")
        Else
            On Error GoTo Skip
            ' Passing False means a missing key raises no error, so unchecking an entry that was
            ' never added does not count as a failure.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground", True).OpenSubKey("Shell", True).DeleteSubKeyTree("Ultimate Windows Tweaker", False)
            On Error GoTo Skip
            ' The handler resumes at the next statement, so this flag is written whether or not
            ' the delete above succeeded.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").SetValue("context", "0")
        End If
        ' Both byte arrays are built on every click, before removeshortc is read. Only one of them
        ' is written to the Link value.
        Dim HexString As String, HexBytes As Byte()
        Dim HexString2 As String, HexBytes2 As Byte()
        Dim I, J As Integer
        ' HexString is eight characters long, so the ReDim below gives indexes 0 to 3.
        HexString = "00000000"
        ' Length \ 2 - 1 = 8 \ 2 - 1 = 3. ReDim therefore makes four bytes, all starting at zero.
        ReDim HexBytes(HexString.Length \ 2 - 1)
        For I = 0 To HexString.Length - 3 Step 2
            ' Each two-character slice is read as one hex byte, e.g. "0f" parses to 15. A non-hex
            ' pair throws and is skipped by the handler, leaving that byte at zero.
            HexBytes(I \ 2) = Byte.Parse(HexString.Substring(I, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
        Next I

        ' HexString2 has the same length as HexString, so HexBytes2 is also four bytes long.
        HexString2 = "19000000"
        ' Length \ 2 - 1 = 3, so the array has 4 bytes. The same loop bound applies, so the last
        ' pair is never parsed and that byte stays zero.
        ReDim HexBytes2(HexString2.Length \ 2 - 1)
        ' J takes 0, 2 and 4, reading the slices at those offsets into indexes 0, 1 and 2. Offset
        ' 6 lies beyond the bound of 5, so it is never read.
        For J = 0 To HexString2.Length - 3 Step 2
            HexBytes2(J \ 2) = Byte.Parse(HexString2.Substring(J, 2), System.Globalization.NumberStyles.AllowHexSpecifier)
        Next J

        ' Explorer is opened by its full path, not created. If the key is missing, neither byte
        ' array is written, and Link keeps whatever it held.
        If removeshortc.Checked = True Then
            ' The checked state writes the bytes parsed from HexString, the unchecked state those
            ' from HexString2, both as REG_BINARY.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).SetValue("Link", HexBytes, Microsoft.Win32.RegistryValueKind.Binary)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).SetValue("Link", HexBytes2, Microsoft.Win32.RegistryValueKind.Binary)
        End If


        '3rd Tab
        If delpagefile.Checked = True Then
            ' Memory Management is reached one OpenSubKey at a time, so all five keys must already
            ' exist. Checking writes ClearPageFileAtShutdown as 1, and unchecking deletes it.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("ClearPageFileAtShutdown", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).DeleteValue("ClearPageFileAtShutdown", False)
        End If

        If disablewinupdate.Checked = True Then
            ' A Start value of 4 is disabled and 2 is automatic. Changing the value does not stop
            ' or start a running service; it applies the next time the service manager starts
            ' services.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\wuauserv", True).SetValue("Start", 4, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Unchecking writes the automatic Start value 2 rather than restoring whatever Start
            ' type the service had before it was disabled.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\wuauserv", True).SetValue("Start", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' The Spooler and SysMain blocks use the same Start rule as wuauserv: 4 when checked, 2
        ' when not. The service key is opened, not created, so if a service is not installed, both
        ' of its branches are skipped.
        If disableprinterspool.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Spooler", True).SetValue("Start", 4, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Spooler", True).SetValue("Start", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disablesuperfe.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\SysMain", True).SetValue("Start", 4, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\SysMain", True).SetValue("Start", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Policies and WindowsUpdate are created on demand under the current user's CurrentVersion
        ' key, so checking works on a profile that lacks them. Unchecking deletes
        ' DisableWindowsUpdateAccess.
        If removecomplete.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("WindowsUpdate").SetValue("DisableWindowsUpdateAccess", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' The unchecked branch also creates Policies and WindowsUpdate before deleting.
            ' Unchecking can therefore leave empty keys behind on a profile that never had them.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("WindowsUpdate").DeleteValue("DisableWindowsUpdateAccess", False)
        End If
        ' WindowsUpdate and AU are created as needed under the machine Windows policy key.
        ' Checking writes NoAutoRebootWithLoggedOnUsers as 1.
        If disableautorestartaf.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("WindowsUpdate").CreateSubKey("AU").SetValue("NoAutoRebootWithLoggedOnUsers", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Key names are case-insensitive, so "Software" here opens the same key as "SOFTWARE"
            ' in the checked branch.
            My.Computer.Registry.LocalMachine.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("WindowsUpdate").CreateSubKey("AU").DeleteValue("NoAutoRebootWithLoggedOnUsers", False)
        End If
        ' NoWindowsUpdate goes under the current user's Policies\Explorer key, which CreateSubKey
        ' makes if it is missing. Unchecking deletes the value and does not write 0.
        If disablewinupdates.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoWindowsUpdate", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").DeleteValue("NoWindowsUpdate", False)
        End If
        ' Advanced is passed to CreateSubKey here, while other blocks open Explorer\Advanced by
        ' full path. Both reach the same key, and this form also works when Advanced is missing.
        If enablecheckbox.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Advanced").SetValue("AutoCheckSelect", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Advanced").SetValue("AutoCheckSelect", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' PersistBrowsers is deleted when unchecked, while AutoCheckSelect just above is written
        ' as 0. Each value keeps its own convention.
        If restorelastopened.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Advanced").SetValue("PersistBrowsers", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Advanced").DeleteValue("PersistBrowsers", False)
        End If
        ' Network is created under the machine Policies key, so only
        ' SOFTWARE\Microsoft\Windows\CurrentVersion\Policies has to exist. Like every LocalMachine
        ' write, this needs elevation.
        If hideentire.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("Network").SetValue("NoEntireNetwork", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Unchecking deletes NoEntireNetwork instead of writing 0.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("Network").DeleteValue("NoEntireNetwork", False)
        End If
        If disabledefaultadminand.Checked = True Then
            ' Both the Wks and Server share values are written here. AutoShareWks is written again
            ' further down by disableadminshares.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).CreateSubKey("LanmanServer").CreateSubKey("Parameters").SetValue("AutoShareWks", 1, Microsoft.Win32.RegistryValueKind.DWord)
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).CreateSubKey("LanmanServer").CreateSubKey("Parameters").SetValue("AutoShareServer", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Unchecking deletes both share values, but the disableadminshares block further down
            ' writes AutoShareWks again in both of its branches. After a full run, only
            ' AutoShareServer can stay deleted.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).CreateSubKey("LanmanServer").CreateSubKey("Parameters").DeleteValue("AutoShareWks", False)
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).CreateSubKey("LanmanServer").CreateSubKey("Parameters").DeleteValue("AutoShareServer", False)
        End If

        ' GlobalUserOffline lives directly in Internet Settings. That key is opened here, so it
        ' must exist; the CreateSubKey for it comes further down, before the
        ' MaxConnectionsPer1_0Server block.
        If setglobalnetworkoff.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).SetValue("GlobalUserOffline", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            ' Unchecking removes GlobalUserOffline instead of writing 0, and passing False means a
            ' missing value raises no error.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).DeleteValue("GlobalUserOffline", False)
        End If
        If enablentlm2.Checked = True Then
            ' Unchecking deletes LmCompatibilityLevel rather than writing a default.
            My.Computer.Registry.LocalMachine.OpenSubKey("System\CurrentControlSet\Control", True).CreateSubKey("Lsa").SetValue("LmCompatibilityLevel", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("System\CurrentControlSet\Control", True).CreateSubKey("Lsa").DeleteValue("LmCompatibilityLevel", False)
        End If
        ' A checked disablecad writes DisableCAD 0 and an unchecked one writes 1, so the box and
        ' the stored value are always opposite.
        If disablecad.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisableCAD", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else

            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisableCAD", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        '4th tab - begin
        If turnonsmartscreenfilterstore.Checked = True Then
            ' AppHost is created on demand. Checking writes EnableWebContentEvaluation as 1, and
            ' unchecking deletes it rather than writing 0.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("AppHost").SetValue("EnableWebContentEvaluation", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("AppHost").DeleteValue("EnableWebContentEvaluation", False)
        End If
        ' CredUI is created under the machine Windows policy key. Unlike most policy values here,
        ' unchecking writes 0 instead of deleting.
        If disablepasswordreveal.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("CredUI").SetValue("DisablePasswordReveal", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("CredUI").SetValue("DisablePasswordReveal", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Personalization is created on demand. NoChangingStartMenuBackground is 1 when checked
        ' and 0 when not.
        If disablechangingstart.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("Personalization").SetValue("NoChangingStartMenuBackground", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("Personalization").SetValue("NoChangingStartMenuBackground", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' When checked, removing Extended shows the command-prompt verb without Shift. If the
        ' Directory or Drive key is missing, OpenSubKey returns Nothing and that line is skipped.
        If addopencommand.Checked = True Then
            ''folders

            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell\cmd", True).DeleteValue("Extended", False)

            ' The Drive line is its own statement, so a missing Drive\Shell\cmd key does not undo
            ' or block the Directory change above.
            My.Computer.Registry.ClassesRoot.OpenSubKey("Drive\Shell\cmd", True).DeleteValue("Extended", False)


        Else
            ' Only the presence of Extended matters, so an empty string is enough to hide the verb
            ' unless Shift is held.
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell\cmd", True).SetValue("Extended", "", Microsoft.Win32.RegistryValueKind.String)

            ' As with the delete above, the Drive key is handled separately, so a missing key on
            ' one line leaves the other unaffected.
            My.Computer.Registry.ClassesRoot.OpenSubKey("Drive\Shell\cmd", True).SetValue("Extended", "", Microsoft.Win32.RegistryValueKind.String)
        End If
        If addmoveto.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex\ContextMenuHandlers", True).CreateSubKey("MoveToFolder")
            ' CreateSubKey opens the key when it exists, so calling it again here still yields a
            ' single key. The default value names the handler class.
            My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex\ContextMenuHandlers", True).CreateSubKey("MoveToFolder").SetValue("", "{C2FBB631-2971-11D1-A18C-00C04FD75D13}", Microsoft.Win32.RegistryValueKind.String)
        Else
            ' Passing False means that removing a handler key which was never added raises no
            ' error.
            My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex\ContextMenuHandlers", True).DeleteSubKeyTree("MoveToFolder", False)
        End If
        ' CopyToFolder mirrors MoveToFolder: checking creates the key and sets its default value
        ' to a handler class identifier, and unchecking deletes the whole key. ContextMenuHandlers
        ' is opened, not created, so it must already exist.
        If addcopyto.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex\ContextMenuHandlers", True).CreateSubKey("CopyToFolder")
            My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex\ContextMenuHandlers", True).CreateSubKey("CopyToFolder").SetValue("", "{C2FBB630-2971-11D1-A18C-00C04FD75D13}", Microsoft.Win32.RegistryValueKind.String)
        Else
            ' Passing False lets this run without error on a system where CopyToFolder was never
            ' added.
            My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex\ContextMenuHandlers", True).DeleteSubKeyTree("CopyToFolder", False)
        End If
        ' The %1 placeholders are quoted so that paths with spaces survive. With &&, icacls runs
        ' only if takeown succeeded.
        Dim takeowncmd As String = "cmd.exe /c takeown /f ""%1"" && icacls ""%1"" /grant administrators:F"
        If addtakeownership.Checked = True Then
            ' The verb key is named RunAs, which the shell runs elevated. HasLUAShield and
            ' NoWorkingDirectory matter only by being present, so their contents are empty.
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs")
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs").SetValue("", "Take Ownership", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs").SetValue("HasLUAShield", "", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs").SetValue("NoWorkingDirectory", "", Microsoft.Win32.RegistryValueKind.String)
            ' The command subkey is created under RunAs before its default value and
            ' IsolatedCommand are set on the next two lines.
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs").CreateSubKey("command")
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs").CreateSubKey("command").SetValue("", takeowncmd, Microsoft.Win32.RegistryValueKind.String)
            ' IsolatedCommand repeats the default command, so both values must be kept identical
            ' if the command changes.
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs").CreateSubKey("command").SetValue("IsolatedCommand", takeowncmd, Microsoft.Win32.RegistryValueKind.String)
            ' The Directory block repeats the six steps of the file block exactly, so files and
            ' folders get the same Take Ownership verb. A change to one block has to be made to
            ' the other.
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("RunAs")
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("RunAs").SetValue("", "Take Ownership", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("RunAs").SetValue("HasLUAShield", "", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("RunAs").SetValue("NoWorkingDirectory", "", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("RunAs").CreateSubKey("command")
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("RunAs").CreateSubKey("command").SetValue("", takeowncmd, Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("RunAs").CreateSubKey("command").SetValue("IsolatedCommand", takeowncmd, Microsoft.Win32.RegistryValueKind.String)
        Else
            ' Unchecking deletes the entire RunAs verb under * and Directory, including one that
            ' this code did not create. Passing False means a missing key raises no error.
            My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).DeleteSubKeyTree("RunAs", False)
            ' The Directory delete is a separate statement, so a failure on the * line above does
            ' not stop it.
            My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).DeleteSubKeyTree("RunAs", False)
        End If

        ' ShowStatusBar is written as 1 or 0 in Explorer\Advanced, which is opened and must exist.
        If showstatusbar.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("ShowStatusBar", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("ShowStatusBar", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' The Run entry is named UWT and holds the current executable path, so moving the program
        ' needs a fresh Apply with the box checked. Run is created if it is missing.
        If runonstartup.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Run").SetValue("UWT", Application.ExecutablePath, Microsoft.Win32.RegistryValueKind.String)
        Else
            ' Unchecking deletes UWT, and passing False means a profile without the entry raises
            ' no error.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Run").DeleteValue("UWT", False)
        End If
        ' CreateSubKey accepts the two-level path Policies\Explorer and creates each missing level
        ' before WAU is created under it.
        If disableaddfeatures.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies\Explorer").CreateSubKey("WAU").SetValue("Disabled", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies\Explorer").CreateSubKey("WAU").DeleteValue("Disabled", False)
        End If
        ' Explorer is created under the current user's Software\Policies\Microsoft\Windows key in
        ' both branches. The disableaeroshake block further down relies on that when it opens this
        ' key by path.
        If disablelookfor.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("Explorer").SetValue("NoUseStoreOpenWith", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("Explorer").DeleteValue("NoUseStoreOpenWith", False)
        End If
        ' CurrentVersion and PushNotifications are both created under the user's Windows policy
        ' key. NoToastApplicationNotification is 1 when checked and 0 when not.
        If disabletoastnotify.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("CurrentVersion").CreateSubKey("PushNotifications").SetValue("NoToastApplicationNotification", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("CurrentVersion").CreateSubKey("PushNotifications").SetValue("NoToastApplicationNotification", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' This value is written on every click from the control's current value, with no checkbox
        ' guarding it. An Apply therefore overwrites MessageDuration even when the control was
        ' never touched. Control Panel\Accessibility is opened and must exist.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Accessibility", True).SetValue("MessageDuration", notificationsdisplay.Value, Microsoft.Win32.RegistryValueKind.DWord)
        ' Both ScrollWidth and ScrollHeight take the same control value, with a leading minus and
        ' no scaling. For example, 255 is stored as the string "-255", which is 17 pixels at 15
        ' twips per pixel.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop\WindowMetrics", True).SetValue("ScrollWidth", "-" & scrollbarwidth.Value, Microsoft.Win32.RegistryValueKind.String)
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop\WindowMetrics", True).SetValue("ScrollHeight", "-" & scrollbarwidth.Value, Microsoft.Win32.RegistryValueKind.String)

        If autorestart.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").SetValue("autorestart", "1")
        Else
            ' autorestart is stored as a string, and the restart check at the end of this method
            ' reads it back.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").SetValue("autorestart", "0")
        End If
        ' System is created under the machine Policies key. VerboseStatus is written as 1 or 0.
        If enableverbose.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("VerboseStatus", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("VerboseStatus", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' DontUsePowerShellOnWinX is 1 when checked and 0 when not, in the same Explorer\Advanced
        ' key as the other taskbar values.
        If dontreplacecmd.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("DontUsePowerShellOnWinX", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("DontUsePowerShellOnWinX", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' The string "219" is converted to the DWORD 219 on write, because the value kind is
        ' DWord.
        If showdesktopback.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Accent", True).SetValue("MotionAccentId_v1.00", "219", Microsoft.Win32.RegistryValueKind.DWord)

        ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Accent", True).GetValue("MotionAccentId_v1.00", 200) >= 219 Then
            ' When showdesktopback is unchecked, the value is read with a default of 200. A
            ' missing value therefore compares as 200 and is left alone, and only a stored value
            ' of 219 or more reaches this delete. For example, 219 is removed, while 205 stays.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Accent", True).DeleteValue("MotionAccentId_v1.00", False)
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Accent", True).GetValue("MotionAccentId_v1.00", 200) > 219 Then
                My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Accent", True).DeleteValue("MotionAccentId_v1.00", False)
            End If
        End If
        ' StartPage is created on demand. This block and the two that follow write DesktopFirst,
        ' MakeAllAppsDefault and OpenAtLogon into it, each as a DWORD of 1 or 0.
        If listdesktopapps.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").SetValue("DesktopFirst", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").SetValue("DesktopFirst", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If showtheapps.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").SetValue("MakeAllAppsDefault", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").SetValue("MakeAllAppsDefault", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' A checked gotodesktopinstead writes OpenAtLogon 0, so the value is the opposite of the
        ' box.
        If gotodesktopinstead.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").SetValue("OpenAtLogon", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").SetValue("OpenAtLogon", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Explorer is created under the machine Windows policy key. NoNewAppAlert is written as 1
        ' when checked and deleted when not.
        If disableyouhavenew.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("Explorer").SetValue("NoNewAppAlert", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("Explorer").DeleteValue("NoNewAppAlert", False)
        End If

        ' PhishingFilter is created under the user's Internet Explorer key. EnabledV9 is 1 when
        ' checked and 0 when not.
        If enablesmartscreen.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("PhishingFilter").SetValue("EnabledV9", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("PhishingFilter").SetValue("EnabledV9", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Download is created on demand, and RunInvalidSignatures is written as a DWORD of 1 or 0.
        If allowrunningexec.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("Download").SetValue("RunInvalidSignatures", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("Download").SetValue("RunInvalidSignatures", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' CheckExeSignatures is stored as the string "yes" or "no" rather than a DWORD. Several
        ' Internet Explorer values below also use that form, so each block keeps the kind already
        ' used for its own value.
        If checkexecsign.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("Download").SetValue("CheckExeSignatures", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("Download").SetValue("CheckExeSignatures", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        ' Main is opened by path, not created, so every Main write from here on is skipped if the
        ' key is missing.
        If enableautoim.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Enable AutoImageResize", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Enable AutoImageResize", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        ' DOMStorage is a DWORD, unlike the yes/no strings written to the same Main key around it.
        If enabledom.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("DOMStorage", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("DOMStorage", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If enablesomooth.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("SmoothScroll", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("SmoothScroll", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If usesoftwarerendering.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("UseSWRender", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("UseSWRender", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' A checked showhttpserror writes "yes" to Friendly http errors, and an unchecked one
        ' writes "no".
        If showhttpserror.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Friendly http errors", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Friendly http errors", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        If disablescriptdebug.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("DisableScriptDebuggerIE", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("DisableScriptDebuggerIE", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        ' DoNotTrack is written as a DWORD of 1 or 0 in Internet Explorer\Main.
        If enabledonottrac.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("DoNotTrack", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("DoNotTrack", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Enable Browser Extensions takes "yes" or "no" as a string, matching the other string
        ' values in Main.
        If enablethirdparty.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Enable Browser Extensions", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Enable Browser Extensions", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        ' A checked disablecompati writes MSCompatibilityMode 0.
        If disablecompati.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("BrowserEmulation").SetValue("MSCompatibilityMode", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("BrowserEmulation").SetValue("MSCompatibilityMode", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' CaretBrowsing is created on demand, and EnableOnStartup is written as 1 or 0.
        If enablecaret.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("CaretBrowsing").SetValue("EnableOnStartup", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("CaretBrowsing").SetValue("EnableOnStartup", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' TabbedBrowsing is created on demand, and WarnOnClose is 1 when checked and 0 when not.
        If warnonclosingmultiple.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("TabbedBrowsing").SetValue("WarnOnClose", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("TabbedBrowsing").SetValue("WarnOnClose", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' Suggested Sites is opened, not created. If the key is missing, both Enabled writes are
        ' skipped.
        If enablesuggeste.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Suggested Sites", True).SetValue("Enabled", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Suggested Sites", True).SetValue("Enabled", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' OpenSubKey returns Nothing for a missing key, so this CreateSubKey ensures the key
        ' exists before the lines below open it by full path. Without it, both branches would be
        ' skipped on a system that lacks the key.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft", True).CreateSubKey("Internet Explorer").CreateSubKey("Main")
        ' The Main policy key was ensured by the CreateSubKey just above. Checking writes
        ' AlwaysShowMenus as 1, and unchecking deletes it.
        If enablemenubar.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Internet Explorer\Main", True).SetValue("AlwaysShowMenus", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Internet Explorer\Main", True).DeleteValue("AlwaysShowMenus", False)
        End If
        ' System is created under the machine Policies key on each of these user-account-control
        ' lines. EnableInstallerDetection is 1 or 0.
        If enabledetectionof.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("EnableInstallerDetection", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("EnableInstallerDetection", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' FilterAdministratorToken is written as 1 or 0 in the same machine System policy key.
        If enableadminapproval.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("FilterAdministratorToken", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("FilterAdministratorToken", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' EnableVirtualization is deleted when unchecked instead of being written as 0.
        If enablevirtualization.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("EnableVirtualization", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").DeleteValue("EnableVirtualization", False)
        End If
        ' A checked disableswitching writes PromptOnSecureDesktop 0.
        If disableswitching.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("PromptOnSecureDesktop", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").SetValue("PromptOnSecureDesktop", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' WindowMetrics is ensured before PaddedBorderWidth is written through OpenSubKey on the
        ' next line.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).CreateSubKey("WindowMetrics")

        ' The Text is converted implicitly to a number and scaled into twips at 15 per pixel. For
        ' example, "4" gives -60, stored as the string "-60". Text that is not numeric throws, and
        ' the old value stays.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop\WindowMetrics", True).SetValue("PaddedBorderWidth", CStr(changewindowpaddingsize.Text * -15), Microsoft.Win32.RegistryValueKind.String)

        ' A checked disableaerosnap writes the string "0", so the stored value is the opposite of
        ' the box. The value kind is String, not DWORD.
        If disableaerosnap.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).SetValue("WindowArrangementActive", "0", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).SetValue("WindowArrangementActive", "1", Microsoft.Win32.RegistryValueKind.String)
        End If
        ' SeparateProcess is written as 1 when checked and deleted when not.
        If launchfoldersina.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("SeparateProcess", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).DeleteValue("SeparateProcess", False)
        End If
        ' LastActiveClick follows the same rule: 1 when checked, deleted when not.
        If lastactivewindow.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("LastActiveClick", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).DeleteValue("LastActiveClick", False)
        End If
        ' This Explorer policy key is opened by path. The disablelookfor block above creates it
        ' with CreateSubKey in both branches, so it exists by now unless that line failed.
        If disableaeroshake.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows\Explorer", True).SetValue("NoWindowMinimizingShortcuts", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows\Explorer", True).DeleteValue("NoWindowMinimizingShortcuts", False)
        End If
        ' A checked disablesmooth writes SmoothScroll 0 under Control Panel\Desktop. This is a
        ' separate value from the Internet Explorer SmoothScroll above.
        If disablesmooth.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).SetValue("SmoothScroll", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).SetValue("SmoothScroll", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Policies\Explorer is created here so that the NoPreviewPane writes below find the key.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("Explorer")
        ' The Policies\Explorer key was created just above, so both NoPreviewPane branches can
        ' open it. Many later blocks open the same key by path and rely on this step.
        If hidepreviewpane.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True).SetValue("NoPreviewPane", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Policies\Explorer", True).SetValue("NoPreviewPane", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' A checked disablefullrowsel writes FullRowSelect 0.
        If disablefullrowsel.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("FullRowSelect", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).SetValue("FullRowSelect", 1, Microsoft.Win32.RegistryValueKind.DWord)

        End If
        ' The Text is passed with DWord kind, so it is converted to a 32-bit integer on write.
        ' Non-numeric text throws and LogPixels stays as it was.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).SetValue("LogPixels", dpiscale.Text, Microsoft.Win32.RegistryValueKind.DWord)
        ' UserSwitch is opened by its full LocalMachine path, so the whole chain must already
        ' exist. Enabled is written as 1 or 0.
        If enableuserswitching.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI\UserSwitch", True).SetValue("Enabled", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI\UserSwitch", True).SetValue("Enabled", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' Grid is opened by path here. The showmoreapps block near the top creates it in both
        ' branches, so it exists by now whenever ImmersiveShell does.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Grid", True).SetValue("Launcher_SessionLogin_IndividualTower_Offset", lefttoright.Value, Microsoft.Win32.RegistryValueKind.DWord)
        ' Like the offset above, this is written on every click from the slider's current value as
        ' a DWORD.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Grid", True).SetValue("Launcher_SessionLogin_Tower_Offset", righttoleft1.Value, Microsoft.Win32.RegistryValueKind.DWord)

        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Grid", True).SetValue("Launcher_SessionLogin_IconText_Offset", usernameslide.Value, Microsoft.Win32.RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Grid", True).SetValue("Launcher_SessionLogin_Icon_Offset", userpictureslide.Value, Microsoft.Win32.RegistryValueKind.DWord)

        ' Launcher_SessionLoginAnimation_OnShow is written as 1 or 0 into the same Grid key as the
        ' offsets.
        If playstartanimation.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Grid", True).SetValue("Launcher_SessionLoginAnimation_OnShow", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Grid", True).SetValue("Launcher_SessionLoginAnimation_OnShow", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If


        ' The Internet Settings key is ensured here before MaxConnectionsPer1_0Server is written
        ' through OpenSubKey below.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Internet Settings")
        If speedupie.Checked = True Then
            ' The string "10" is converted on write and stored as the DWORD 10.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).SetValue("MaxConnectionsPer1_0Server", "10", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).DeleteValue("MaxConnectionsPer1_0Server", False)
        End If
        ' The homepage text is written on every click. An empty text box stores an empty Start
        ' Page string rather than leaving the old one.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Start Page", homepage.Text, Microsoft.Win32.RegistryValueKind.String)

        ' MINIE is created first so that the ShowTabsBelowAddressBar writes below can open it.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("MINIE")
        ' ShowTabsBelowAddressBar is 1 when checked and 0 when not, in the MINIE key created just
        ' above.
        If showtabsbelowaddress.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\MINIE", True).SetValue("ShowTabsBelowAddressBar", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\MINIE", True).SetValue("ShowTabsBelowAddressBar", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' UseClearType takes "yes" or "no" as a string in Internet Explorer\Main.
        If usecleartype.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("UseClearType", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("UseClearType", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        If notifywhendownloadcompletes.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("NotifyDownloadComplete", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("NotifyDownloadComplete", "no", Microsoft.Win32.RegistryValueKind.String)
        End If

        If autohidetabbar.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Autohide", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Autohide", "no", Microsoft.Win32.RegistryValueKind.String)
        End If
        If loadinfullscreen.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Fullscreen", "yes", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).SetValue("Fullscreen", "no", Microsoft.Win32.RegistryValueKind.String)
        End If

        'Internet Explorer begin

        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).CreateSubKey("Zones").CreateSubKey("3")
        If disablescriptingofjava.Checked = True Then
            ' Zone 3 is the Internet zone. Within a zone key, a value of 3 disables the named
            ' action and 0 enables it.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3", True).SetValue("1402", 3, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3", True).SetValue("1402", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Value name 1400 in zone 3 follows the same rule as 1402 above: 3 when checked, 0 when
        ' not.
        If disableactivescripting.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3", True).SetValue("1400", 3, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3", True).SetValue("1400", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' Cache must exist before the Persistent write below opens it by path.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).CreateSubKey("Cache")
        ' A checked clearcacheon writes Persistent 0.
        If clearcacheon.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Cache", True).SetValue("Persistent", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Cache", True).SetValue("Persistent", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' EdgeUi is created first for the same reason. Both the DisableTRCorner and
        ' DisableTLCorner writes below open it with OpenSubKey and would otherwise be skipped.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("ImmersiveShell\EdgeUi")
        ' Showing the charms writes 0 to DisableTRCorner, since the value disables what the box
        ' enables.
        If showcharms.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("ImmersiveShell\EdgeUi", True).SetValue("DisableTRCorner", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("ImmersiveShell\EdgeUi", True).SetValue("DisableTRCorner", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' DisableTLCorner follows the same inverted rule as DisableTRCorner. A checked
        ' switchbtwrecentapps writes 0, and an unchecked one writes 1.
        If switchbtwrecentapps.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("ImmersiveShell\EdgeUi", True).SetValue("DisableTLCorner", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("ImmersiveShell\EdgeUi", True).SetValue("DisableTLCorner", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' SOFTWARE, Policies and Microsoft are each opened in turn, and WindowsStore is created
        ' under them. Checking writes RemoveWindowsStore as 1, and unchecking deletes it.
        If disablewinstore.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).CreateSubKey("WindowsStore").SetValue("RemoveWindowsStore", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).CreateSubKey("WindowsStore").DeleteValue("RemoveWindowsStore", False)
        End If
        ' Every level down to Policies\System is opened, not created, so the write only happens
        ' when that whole path already exists.
        If enablefirstsignin.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("EnableFirstLogonAnimation", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("EnableFirstLogonAnimation", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' The slider value is converted from minutes to milliseconds, e.g. 30 gives 1,800,000. A
        ' DWord write converts to a signed 32-bit value, so any product above 2,147,483,647
        ' (beyond about 35,791 minutes) throws and the old duration stays.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Lock Screen").SetValue("SlideshowDuration", (slideshowdura.Value * 60000), Microsoft.Win32.RegistryValueKind.DWord)
        'mins to ms
        If usethosepicswhich.Checked = True Then
            'enableslideshowoncamerapictures 
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Lock Screen").SetValue("SlideshowOptimizePhotoSelection", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Lock Screen").DeleteValue("SlideshowOptimizePhotoSelection", False)

        End If

        ' The lock-screen slideshow options share one pattern: a checked box writes DWORD 1, and
        ' an unchecked one deletes the value. Lock Screen is created by CreateSubKey on each line.
        If sevenonbattery.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Lock Screen").SetValue("SlideshowEnabledOnBattery", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Lock Screen").DeleteValue("SlideshowEnabledOnBattery", False)

        End If
        If enableslideshow.Checked = True Then
            'useslideshowonlockscreen
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Lock Screen").SetValue("SlideshowEnabled", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Lock Screen").DeleteValue("SlideshowEnabled", False)
        End If

        ' Personalization is created under the machine Windows policy key. NoLockScreen is 1 when
        ' checked and deleted when not, as is NoChangingLockScreen in the next block.
        If disablelockscr.Checked = True Then
            'disablelockscreen
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("Personalization").SetValue("NoLockScreen", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("Personalization").DeleteValue("NoLockScreen", False)
        End If
        If disablechanginglockscreenim.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("Personalization").SetValue("NoChangingLockScreen", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("Personalization").DeleteValue("NoChangingLockScreen", False)
        End If
        ' Explorer\Advanced under LocalMachine is opened level by level. NoNetCrawling is written
        ' as 1 or 0.
        If Preventnetworkautodiscovery.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("NoNetCrawling", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("NoNetCrawling", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' Policies and Explorer are created under the machine CurrentVersion key, and
        ' NoRecentDocsNetHood is 1 or 0.
        If DisablerecentsharesinNetworkPlaces.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoRecentDocsNetHood", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoRecentDocsNetHood", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Parameters is opened here. The disabledefaultadminand block above creates it with
        ' CreateSubKey in both branches, so it exists by now unless that line failed.
        If HidecomputerfromtheBrowserlist.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("LanmanServer", True).OpenSubKey("Parameters", True).SetValue("Hidden", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("LanmanServer", True).OpenSubKey("Parameters", True).SetValue("Hidden", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' RestrictAnonymous is written as 1 or 0 in the Lsa key, which is opened level by level.
        If Restrictaccessoveranonymousconnections.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Lsa", True).SetValue("RestrictAnonymous", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Lsa", True).SetValue("RestrictAnonymous", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' Enabling offload writes 0 to DisableTaskOffload, the opposite of the box.
        If EnabletheNetworkAdapterOnboardProcessor.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("Tcpip", True).OpenSubKey("Parameters", True).SetValue("DisableTaskOffload", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("Tcpip", True).OpenSubKey("Parameters", True).SetValue("DisableTaskOffload", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' HideSCAPower goes under the machine Policies\Explorer key, which is created if missing.
        ' Unchecking deletes the value.
        If removebattery.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideSCAPower", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").DeleteValue("HideSCAPower", False)
        End If

        ' Software\Policies\Microsoft\Windows\System is opened at every level, so if System is
        ' missing, nothing is written.
        If turnoffautomatictermination.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("System", True).SetValue("AllowBlockingAppsAtShutdown", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("System", True).DeleteValue("AllowBlockingAppsAtShutdown", False)
        End If


        ' The machine Policies\Explorer key is opened here. The removebattery block above creates
        ' it in both branches.
        If turnoffuser.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoInstrumentation", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).DeleteValue("NoInstrumentation", False)
        End If
        ' NoDispCPL is written as 1 or 0 in the machine Policies\System key. That key is opened
        ' here; the user-account-control blocks above create it.
        If disabledisplayper.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("NoDispCPL", 1, Microsoft.Win32.RegistryValueKind.DWord)

        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("NoDispCPL", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' A checked disableinfotipfor writes ShowInfoTip 0.
        If disableinfotipfor.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("ShowInfoTip", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("ShowInfoTip", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' PriorityControl is opened, and IRQ8Priority is written as 1 when checked and deleted
        ' when not.
        If increasepriorityof.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("PriorityControl", True).SetValue("IRQ8Priority", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("PriorityControl", True).DeleteValue("IRQ8Priority", False)
        End If

        ' Disabling writes EnablePrefetcher 0, and unchecking writes 3 rather than deleting the
        ' value.
        If disableprefetchser.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).OpenSubKey("PrefetchParameters", True).SetValue("EnablePrefetcher", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).OpenSubKey("PrefetchParameters", True).SetValue("EnablePrefetcher", 3, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' NtfsDisableEncryption is written as 1 or 0 in Control\FileSystem.
        If disableencryptingfile.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("FileSystem", True).SetValue("NtfsDisableEncryption", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("FileSystem", True).SetValue("NtfsDisableEncryption", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' These policy keys are opened with OpenSubKey, not CreateSubKey. If MobilityCenter does
        ' not exist, both branches are skipped and nothing is written. The same applies to the
        ' SoundRecorder, WindowsMediaCenter, InternetManagement and MMC blocks below.
        If disablewinmobilitycenter.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("MobilityCenter", True).SetValue("NoMobilityCenter", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("MobilityCenter", True).DeleteValue("NoMobilityCenter", False)
        End If
        If disablewinsoundrecorder.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("SoundRecorder", True).SetValue("Soundrec", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("SoundRecorder", True).DeleteValue("Soundrec", False)
        End If

        ' NoChangeStartMenu goes under the machine Policies\Explorer key as 1 or 0.
        If enabletilelock.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoChangeStartMenu", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoChangeStartMenu", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Windows Error Reporting under the current user is opened, not created. If it is missing,
        ' Disabled is not written.
        If disablewinerrorreporting.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Windows Error Reporting", True).SetValue("Disabled", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Windows Error Reporting", True).SetValue("Disabled", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disablewinmediacenter.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("WindowsMediaCenter", True).SetValue("MediaCenter", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("WindowsMediaCenter", True).DeleteValue("MediaCenter", False)
        End If

        If disableautologon.Checked = True Then
            ' Only the checked state writes here, so clearing the box leaves IgnoreShiftOveride at
            ' whatever it was before.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Winlogon", True).SetValue("IgnoreShiftOveride", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disableinternetcomm.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("InternetManagement", True).SetValue("RestrictCommunication", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("InternetManagement", True).SetValue("RestrictCommunication", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        If disablesnapins.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("MMC", True).SetValue("RestrictToPermittedSnapins", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("MMC", True).SetValue("RestrictToPermittedSnapins", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disableadminshares.Checked = True Then
            ' This writes AutoShareWks again after the disabledefaultadminand block above. Because
            ' it runs later, whatever it writes is what remains. AutoShareServer is only set by
            ' the earlier block.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("LanmanServer", True).OpenSubKey("Parameters", True).SetValue("AutoShareWks", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("LanmanServer", True).OpenSubKey("Parameters", True).SetValue("AutoShareWks", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' CaretWidth is written as a DWORD on every click from the current slider value. The
        ' Desktop key is opened level by level.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("CaretWidth", blinkingcursorwidth.Value, Microsoft.Win32.RegistryValueKind.DWord)

        ' CursorBlinkRate is stored as a string, while CaretWidth just above is a DWORD. Each
        ' keeps the kind already used for it.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("CursorBlinkRate", CStr(cursorblinkingtime.Value), Microsoft.Win32.RegistryValueKind.String)
        If disablehibernate.Checked = True Then
            ' Shell returns as soon as powercfg starts and does not wait for it. A refusal, such
            ' as one caused by missing elevation, is never seen here.
            Shell("powercfg -h off")
        Else
            ' Like the off command, this runs on every click with the box clear, not only when the
            ' box has changed. Shell's default window style starts powercfg minimized with focus.
            Shell("powercfg -h on")
        End If
        ' This block and the three after it, for TabletInputService, W32Time and WSearch, use the
        ' same Start rule as wuauserv: 4 when checked, 2 when not. Each service key is opened
        ' level by level, so a service that is not installed leaves its block unwritten.
        If disablewinsecuritycenterservice.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("wscsvc", True).SetValue("Start", 4, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("wscsvc", True).SetValue("Start", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        If disabletabletinout.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("TabletInputService", True).SetValue("Start", 4, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("TabletInputService", True).SetValue("Start", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        If disablewintime.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("W32Time", True).SetValue("Start", 4, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("W32Time", True).SetValue("Start", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If turnoffsearchindexer.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("WSearch", True).SetValue("Start", 4, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("WSearch", True).SetValue("Start", 2, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' This and many later blocks open Policies\Explorer under the current user by path. The
        ' CreateSubKey before the NoPreviewPane block makes sure it exists. disabletheability was
        ' reassigned from showsignout at the top, so a checked showsignout writes StartMenuLogOff
        ' 0 here.
        If disabletheability.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("StartMenuLogOff", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("StartMenuLogOff", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' disabletheabilityofshutdown was set from hideall at the top of this method. For example,
        ' a checked hideall writes NoClose 1 here, whatever that control showed before the click.
        If disabletheabilityofshutdown.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoClose", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoClose", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Policies\ActiveDesktop is opened, not created, so a profile without it skips both
        ' NoChangingWallpaper writes.
        If disablechangingwallpaper.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("ActiveDesktop", True).SetValue("NoChangingWallpaper", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("ActiveDesktop", True).SetValue("NoChangingWallpaper", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Disabling UAC writes EnableLUA 0; unchecking restores 1.
        If disableuseraccountcontrol.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("EnableLUA", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("EnableLUA", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' NoLowDiskSpaceChecks is written as 1 or 0 in the user's Policies\Explorer key.
        If dontshowlowdisk.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoLowDiskSpaceChecks", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoLowDiskSpaceChecks", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Autorun goes into the cdrom service key, which is opened level by level and written as 1
        ' or 0.
        If useautoplayforall.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("cdrom", True).SetValue("Autorun", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("cdrom", True).SetValue("Autorun", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disableaccesstotaskbarcon.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoTrayContextMenu", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoTrayContextMenu", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If restrictaccesstotaskbarandstart.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoSetTaskbar", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoSetTaskbar", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disablefolderoptionsmenu.Checked = True Then
            ' The checked branch creates the Policies\Explorer path, but the unchecked branch only
            ' opens it. Clearing the option on a profile without the key therefore writes nothing.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoFolderOptions", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoFolderOptions", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' NoViewContextMenu is 1 when checked and 0 when not, in the same user Policies\Explorer
        ' key.
        If disableexplorercontextmenu.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoViewContextMenu", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoViewContextMenu", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' AutoColorization is a DWORD of 1 or 0 in Control Panel\Desktop, next to several
        ' string-typed values in the same key.
        If enableautocolorization.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("AutoColorization", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("AutoColorization", 0, Microsoft.Win32.RegistryValueKind.DWord)

        End If
        ' PaintDesktopVersion is written as 1 or 0 in Control Panel\Desktop.
        If showwindowsversion.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("PaintDesktopVersion", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("PaintDesktopVersion", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' The match is on exact display text. Any other text, including an empty one, writes
        ' nothing and leaves ShowDriveLettersFirst unchanged. The mapping is After Labels to 0,
        ' Before Labels to 4, and Don't Show to 2.
        If ComboBox3.Text = "After Labels" Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).SetValue("ShowDriveLettersFirst", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            If ComboBox3.Text = "Before Labels" Then
                My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).SetValue("ShowDriveLettersFirst", 4, Microsoft.Win32.RegistryValueKind.DWord)
            Else
                If ComboBox3.Text = "Don't Show" Then
                    My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).SetValue("ShowDriveLettersFirst", 2, Microsoft.Win32.RegistryValueKind.DWord)
                End If
            End If
        End If
        ' DisablePreviewDesktop is 1 when checked and 0 when not.
        If disableaeropeek.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("DisablePreviewDesktop", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("DisablePreviewDesktop", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Only these three exact strings are mapped: Never Group to 2, Always Group to 0, Group
        ' When Taskbar Is Full to 1. Other text leaves TaskbarGlomLevel unchanged.
        If ComboBox2.Text = "Never Group" Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("TaskbarGlomLevel", 2, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            If ComboBox2.Text = "Always Group" Then
                My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("TaskbarGlomLevel", 0, Microsoft.Win32.RegistryValueKind.DWord)
            Else
                If ComboBox2.Text = "Group When Taskbar Is Full" Then
                    My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("TaskbarGlomLevel", 1, Microsoft.Win32.RegistryValueKind.DWord)
                End If
            End If
        End If

        ' A checked hideinactiveicons writes EnableAutoTray 1, and an unchecked one writes 0.
        If hideinactiveicons.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).SetValue("EnableAutoTray", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).SetValue("EnableAutoTray", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' DomainUpDown2.Text must be numeric to convert to a DWORD. Otherwise the write is skipped
        ' and Start_JumpListItems stays unchanged.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("Start_JumpListItems", DomainUpDown2.Text, Microsoft.Win32.RegistryValueKind.DWord)

        If showballoons.Checked = True Then
            ' Showing balloons writes 0 to TaskbarNoNotification.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("TaskbarNoNotification", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("TaskbarNoNotification", 1, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' TaskbarSmallIcons is written as 1 or 0 in Explorer\Advanced.
        If usesmalltaskbaricons.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("TaskbarSmallIcons", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).SetValue("TaskbarSmallIcons", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If

        ' The polarity is inverted: a checked disableupdatinggroup writes
        ' SynchronousUserGroupPolicy 0, and an unchecked one writes 1.
        If disableupdatinggroup.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("SynchronousUserGroupPolicy", 0, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("SynchronousUserGroupPolicy", 1, Microsoft.Win32.RegistryValueKind.DWord)

        End If
        If removeactioncenter.Checked = True Then
            ' The string "1" is stored as the DWORD 1 because the value kind forces conversion.
            ' The same holds for every quoted digit written with DWord kind below.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideSCAHealth", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").DeleteValue("HideSCAHealth", False)
        End If


        ' This reads SelectedItem rather than Text, unlike ComboBox2 and ComboBox3 below.
        ' SelectedItem is Nothing when no item is selected, and ToString on it throws.
        If ComboBox1.SelectedItem.ToString = "Automatically restart" Then

            ' Every selection other than exactly "Automatically restart" writes AutoReboot 0. A
            ' new item added to ComboBox1 would also write 0 unless it gets its own branch.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("CrashControl", True).SetValue("AutoReboot", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("CrashControl", True).SetValue("AutoReboot", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Policies and System are created under the machine CurrentVersion key on each of these
        ' logon lines. The string "1" or "0" becomes a DWORD.
        If CheckBox1.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisplayLastLogonInfo", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisplayLastLogonInfo", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' The caption is written on every click from TextBox1, so an empty box stores an empty
        ' legalnoticecaption.
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("legalnoticecaption", TextBox1.Text, Microsoft.Win32.RegistryValueKind.String)
        ' The notice text comes from RichTextBox1.Text, so any line breaks the user typed are
        ' stored in the string as they are.
        My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("legalnoticetext", RichTextBox1.Text, Microsoft.Win32.RegistryValueKind.String)

        ' dontdisplaylastusername is 1 when CheckBox2 is checked and 0 when not.
        If CheckBox2.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("dontdisplaylastusername", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("dontdisplaylastusername", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' scforceoption follows the same rule with CheckBox3.
        If CheckBox3.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("scforceoption", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("scforceoption", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If CheckBox4.Checked = True Then
            ' The polarity is inverted: a checked box writes shutdownwithoutlogon 0.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("shutdownwithoutlogon", "0", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("shutdownwithoutlogon", "1", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' Policies and System are created under the user's CurrentVersion key here, in both
        ' branches. Later blocks open that System key by path.
        If disableregedit.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisableRegistryTools", 1, Microsoft.Win32.RegistryValueKind.DWord)

        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisableRegistryTools", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disabletskmngr.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisableTaskMgr", "1", Microsoft.Win32.RegistryValueKind.DWord)

        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").SetValue("DisableTaskMgr", "0", Microsoft.Win32.RegistryValueKind.DWord)

        End If
        ' NoControlPanel is written under the machine Policies\Explorer key, which is created if
        ' missing.
        If disablecontrlpanel.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoControlPanel", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoControlPanel", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If disablecmndprompt.Checked = True Then
            ' System is created before DisableCMD is written through OpenSubKey on the next line.
            ' Both branches repeat this so that either value can be written on a fresh profile.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("System")
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("System", True).SetValue("DisableCMD", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("System")
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("System", True).SetValue("DisableCMD", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' NoWinKeys is written as 1 or 0 into the user Policies\Explorer key, which is opened by
        ' path.
        If disablewinkeyshortcuts.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoWinKeys", "1", Microsoft.Win32.RegistryValueKind.DWord)

        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).SetValue("NoWinKeys", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' The user's Policies\System key is opened here. The disableregedit and disabletskmngr
        ' blocks above create it in both branches, so it exists by now unless those lines failed.
        If disablecolorandappear.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("NoDispAppearancePage", 1, Microsoft.Win32.RegistryValueKind.DWord)

        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).SetValue("NoDispAppearancePage", 0, Microsoft.Win32.RegistryValueKind.DWord)

        End If

        If disablesysrestore.Checked = True Then
            ' SystemRestore is created first in both branches, so DisableConfig always has a key
            ' to land in.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).CreateSubKey("SystemRestore")
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("SystemRestore", True).SetValue("DisableConfig", "1", Microsoft.Win32.RegistryValueKind.DWord)

        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).CreateSubKey("SystemRestore")
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("SystemRestore", True).SetValue("DisableConfig", "0", Microsoft.Win32.RegistryValueKind.DWord)


        End If
        ' NoTrayItemsDisplay is written as 1 or 0, and Policies\Explorer is created if needed.
        If notifyarea.Checked = True Then

            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoTrayItemsDisplay", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("NoTrayItemsDisplay", "0", Microsoft.Win32.RegistryValueKind.DWord)
        End If
        ' HideClock is written as the string "1" or "0", which the DWord kind converts to a
        ' number.
        If clockforever.Checked = True Then

            My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideClock", "1", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideClock", "0", Microsoft.Win32.RegistryValueKind.DWord)

        End If
        If network.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft").OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideSCANetwork", "1", Microsoft.Win32.RegistryValueKind.DWord)
            ' The values stored in this key have the opposite polarity to the policy. Network is
            ' "0" when HideSCANetwork is "1", and "1" when it is "0". Vol below follows the same
            ' rule.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Taskbar Controller").SetValue("Network", "0")
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft").OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideSCANetwork", "0", Microsoft.Win32.RegistryValueKind.DWord)
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Taskbar Controller").SetValue("Network", "1")
        End If
        ' HideSCAVolume and Vol use the same opposite pairing as the network block, so the policy
        ' value and the controller value always differ.
        If volume.Checked = True Then
            My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft").OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideSCAVolume", "1", Microsoft.Win32.RegistryValueKind.DWord)
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Taskbar Controller").SetValue("Vol", "0")
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft").OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").SetValue("HideSCAVolume", "0", Microsoft.Win32.RegistryValueKind.DWord)
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Taskbar Controller").SetValue("Vol", "1")
        End If
        ' Each slider Text is converted to a DWORD on write. Any one that fails conversion is
        ' skipped on its own, without affecting the other margin and size values.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Taskband").SetValue("MinThumbSizePx", slide1.Text, Microsoft.Win32.RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Taskband").SetValue("MaxThumbSizePx", slide11.Text, Microsoft.Win32.RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Taskband").SetValue("RightMarginPx", slide5.Text, Microsoft.Win32.RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Taskband").SetValue("LeftMarginPx", slide4.Text, Microsoft.Win32.RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Taskband").SetValue("TopMarginPx", slide2.Text, Microsoft.Win32.RegistryValueKind.DWord)
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Taskband").SetValue("BottomMarginPx", slide3.Text, Microsoft.Win32.RegistryValueKind.DWord)
        ' ExtendedUIHoverTime is written as a DWORD on every click from delaytime.Value, and
        ' Advanced is created if missing.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Advanced").SetValue("ExtendedUIHoverTime", delaytime.Value, Microsoft.Win32.RegistryValueKind.DWord)
        ' Timeouts under Control Panel\Desktop are stored as strings in milliseconds, e.g. 2000
        ' becomes "2000".
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).CreateSubKey("Desktop").SetValue("WaitToKillAppTimeout", CStr(firstbar.Value), Microsoft.Win32.RegistryValueKind.String)
        ' This write goes to ControlSet001 directly rather than CurrentControlSet, and stores
        ' secondbar's value as a string.
        My.Computer.Registry.LocalMachine.OpenSubKey("System", True).OpenSubKey("ControlSet001", True).OpenSubKey("Control", True).SetValue("WaitToKillServiceTimeout", CStr(secondbar.Value), Microsoft.Win32.RegistryValueKind.String)
        ' HungAppTimeout is stored as a string from thirdbar.Value, like WaitToKillAppTimeout
        ' above.
        My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).CreateSubKey("Desktop").SetValue("HungAppTimeout", CStr(thirdbar.Value), Microsoft.Win32.RegistryValueKind.String)
        If autoendnonrespon.Checked = True Then

            ' With String kind, the integer 1 or 0 is stored as "1" or "0", matching the string
            ' type of the other Desktop values.
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("AutoEndTasks", "1", Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).SetValue("AutoEndTasks", "0", Microsoft.Win32.RegistryValueKind.String)
        End If
        If restartshellauto.Checked = True Then

            ' AutoRestartShell is written before Explorer may be killed below. It is stored, but
            ' this method never waits on it.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("CurrentVersion", True).OpenSubKey("WinLogon", True).SetValue("AutoRestartShell", 1, Microsoft.Win32.RegistryValueKind.DWord)
        Else
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("CurrentVersion", True).OpenSubKey("WinLogon", True).SetValue("AutoRestartShell", 0, Microsoft.Win32.RegistryValueKind.DWord)
        End If
        If alwaysunloaddlls.Checked = True Then
            ' The key is created first, then its default value is set to 1. Stored as String, that
            ' becomes "1".
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("AlwaysUnloadDLL")
            ' With String kind, the integer 1 is stored as "1" in the key's default value.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("AlwaysUnloadDLL", True).SetValue("", "1", Microsoft.Win32.RegistryValueKind.String)
        Else
            ' Unchecking still creates AlwaysUnloadDLL and writes "0" to its default value. The
            ' key is kept rather than deleted.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("AlwaysUnloadDLL")
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("AlwaysUnloadDLL", True).SetValue("", "0", Microsoft.Win32.RegistryValueKind.String)

        End If
        If disableautomaticfolderviewdis.Checked = True Then
            ' The whole Bags\AllFolders\Shell path is opened with OpenSubKey. If any level is
            ' missing, FolderType is neither set nor deleted.
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Classes", True).OpenSubKey("Local Settings", True).OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Shell", True).OpenSubKey("Bags", True).OpenSubKey("AllFolders", True).OpenSubKey("Shell", True).SetValue("FolderType", "NotSpecified", Microsoft.Win32.RegistryValueKind.String)

        Else
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Classes", True).OpenSubKey("Local Settings", True).OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Shell", True).OpenSubKey("Bags", True).OpenSubKey("AllFolders", True).OpenSubKey("Shell", True).DeleteValue("FolderType", False)

        End If
        If chothaimb.Checked = True Then

            ' This is a chain of radio buttons where the first checked one wins. The values are in
            ' kilobytes: halfmb writes 512, onemb 1024, eightmb 8192. If none is checked,
            ' SecondLevelDataCache keeps its current value. Each string is converted to a DWORD.
            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "256", Microsoft.Win32.RegistryValueKind.DWord)
        Else
            If halfmb.Checked = True Then

                My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "512", Microsoft.Win32.RegistryValueKind.DWord)
            Else
                If onemb.Checked = True Then

                    My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "1024", Microsoft.Win32.RegistryValueKind.DWord)
                Else
                    If twomb.Checked = True Then

                        My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "2048", Microsoft.Win32.RegistryValueKind.DWord)
                    Else
                        If threemb.Checked = True Then

                            My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "3072", Microsoft.Win32.RegistryValueKind.DWord)
                        Else
                            If fourmb.Checked = True Then

                                My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "4096", Microsoft.Win32.RegistryValueKind.DWord)
                            Else
                                If sixmb.Checked = True Then
                                    My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "6144", Microsoft.Win32.RegistryValueKind.DWord)
                                Else
                                    If eightmb.Checked = True Then
                                        My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).SetValue("SecondLevelDataCache", "8192", Microsoft.Win32.RegistryValueKind.DWord)
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If


            End If
        End If


        ' autorestart was just written above as the string "1" or "0". Comparing it to the number
        ' 1 relies on implicit string-to-number conversion. The default of 1 applies only when the
        ' value is missing, which happens only if both writes above failed.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").GetValue("autorestart", 1) = 1 Then
            Dim proc As Process

            ' This ends every Explorer process, not just one window. Each process is awaited
            ' before the next is killed. Application.DoEvents keeps the form painting, but it also
            ' processes clicks, so this handler can be entered again while the loop waits.
            For Each proc In Process.GetProcessesByName("EXPLORER")
                ' Kill only requests termination and returns without waiting, which is why
                ' HasExited is polled on the next line.
                proc.Kill()
                ' The loop spins on the UI thread until the process ends. It has no timeout, so a
                ' process that never exits keeps the method here.
                Do While Not proc.HasExited
                    Application.DoEvents()
                Loop
            Next
            ' The timer starts only after all Explorer processes have exited. Anything it does
            ' therefore runs with no Explorer process left from before.
            Timer1.Start()

        Else
            ' A balloon tip is only shown for a visible notify icon, so visibility is set before
            ' the call.
            If NotifyIcon1.Visible = False Then
                NotifyIcon1.Visible = True
            End If
            ' skipped says whether any statement above failed. The restart branch never shows this
            ' balloon.
            ShowAppliedBalloon(skipped)
        End If
        ' Exit Sub keeps a normal run from falling through into the Skip label, which would
        ' otherwise set skipped.
        Exit Sub
Skip:
        ' This is the only place skipped is set, so a single failure anywhere marks the whole run
        ' as partial.
        skipped = True
        ' Resume Next continues with the statement after the one that raised the error, so the
        ' rest of the settings are still attempted.
        Resume Next
    End Sub

    ''' <summary>
    ''' Ends an apply with a balloon: that the tweaks were applied, or, when a step failed and was
    ''' skipped, that some were not. 5000 is the requested display time in milliseconds.
    ''' </summary>
    Private Sub ShowAppliedBalloon(skipped As Boolean)
        ' The title, text and icon all depend on skipped. A failed run shows a warning icon, and a
        ' clean run shows an information icon.
        If skipped Then
            NotifyIcon1.ShowBalloonTip(5000, "Not all tweaks were applied", "Some tweaks could not be applied. Check your entries and run the program as administrator, then click Apply again.", ToolTipIcon.Warning)
        Else
            ' This message appears only when no statement raised an error. A line that was never
            ' reached because its branch was not taken does not count as a failure.
            NotifyIcon1.ShowBalloonTip(5000, "You're done!", "You have successfully applied the tweaks!", ToolTipIcon.Info)
        End If
    End Sub
End Class
