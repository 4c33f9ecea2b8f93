Imports Microsoft.Win32
Imports System.Text.RegularExpressions
Imports System.Drawing.Text

Partial Public Class App1
    Inherits Form

    ''' <summary>
    ''' Handles the form's Load event. It refuses unsupported Windows versions, then reads each
    ''' setting from the registry and sets the matching control. Nothing is written except keys
    ''' created when absent and the icon copy. Controls whose value cannot be read keep their
    ''' designer state.
    ''' </summary>
    Private Sub App1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' These are substring tests on the operating system's full name. Any name containing "XP",
        ' "Vista" or the digit 7 stops the program here.
        If My.Computer.Info.OSFullName.Contains("XP") = True Or My.Computer.Info.OSFullName.Contains("Vista") = True Or My.Computer.Info.OSFullName.Contains("7") = True Then
            ' The message box is modal. Once it closes, End terminates the process at once, and no
            ' further form code runs.
            MsgBox("This program doesn't support this operating system! For Windows 7 and Vista, please use UWT 2.2!", MsgBoxStyle.Critical)
            End
        Else
            ' ShowExperienceIndex runs before Resume Next takes effect, so an exception it throws
            ' is not suppressed by this procedure.
            ShowExperienceIndex()
            ' ProductVersion comes from the assembly's version attributes.
            Label10.Text = "Ultimate Windows Tweaker " & Application.ProductVersion
            ' From here on every failing statement is skipped and execution carries on with the
            ' next one. A missing key, a denied registry write or a value a control rejects
            ' therefore leaves that control in its designer state instead of stopping the load.
            ' The version check and ShowExperienceIndex run before this line, so exceptions there
            ' are not suppressed.
            On Error Resume Next
            ' Makes sure the program's own settings key exists. The context and autorestart reads
            ' below also go through CreateSubKey on it.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker")
            ' The copy overwrites any existing file. This target path must stay identical to the
            ' string compared with Shell Icons value 29 further down, because that comparison
            ' decides which label the shortcut-arrow button shows.
            My.Computer.FileSystem.CopyFile(Application.StartupPath & "\empty.ico", "C:\ProgramData\empty.ico", True)
            ' The default of 3 makes an absent LogicalViewMode count as not tiles. Only a stored 2
            ' checks the box.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\Shell\Bags\1\Desktop", True).GetValue("LogicalViewMode", 3) = 2 Then
                ' Only True is ever assigned in this branch, never False, so a checkbox the
                ' designer left checked stays checked whatever the registry holds. The same
                ' one-way rule holds for every checkbox this procedure sets without an Else. The
                ' five Defender submenu boxes further down are the exception, because they are
                ' cleared explicitly.
                convertintoTiles.Checked = True
            End If
            ' IconSize defaults to 50. A value outside the slider's range throws and leaves the
            ' slider at its designer value.
            iconsize.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\Shell\Bags\1\Desktop", True).GetValue("IconSize", 50)
            ' Copies the slider value rather than the registry value, so the label always matches
            ' what the slider accepted.
            currenticonsize.Text = iconsize.Value
            ' The Position read comes before the existence test. When the Reading List key is
            ' missing, OpenSubKey returns Nothing and GetValue throws and is skipped. The Else
            ' branch below then forces "Middle" and disables the list. Every desktop menu entry
            ' that follows uses the same pattern.
            cbreadinglist.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Reading List", True).GetValue("Position", "Middle")
            ' GetSubKeyNames returns only the direct children of DesktopBackground\Shell. The LINQ
            ' Contains overload with OrdinalIgnoreCase scans that array, so a key named "reading
            ' list" counts but a key of that name nested deeper does not. This test alone decides
            ' the checkbox and whether the position list is disabled.
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Reading List", StringComparer.OrdinalIgnoreCase) = True Then
                modreadinglist.Checked = True
            Else
                ' With no key there is no stored position, so the list shows "Middle" and stays
                ' disabled.
                Me.cbreadinglist.SelectedItem = "Middle"
                ' This is the only place the procedure touches the list's Enabled state. When the
                ' key exists, the list keeps whatever Enabled value the designer gave it.
                Me.cbreadinglist.Enabled = False
            End If
            ' The Store entry repeats the Reading List steps with its own key name. The name
            ' appears twice, once in the Position read and once in the existence test, so both
            ' strings must change together or the list and the checkbox will describe different
            ' keys.
            cbstore.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Store", True).GetValue("Position", "Middle")
            ' Example: a Store key whose Position is "Top" passes "Top" to cbstore.SelectedItem
            ' and checks modStore. A Store key with no Position value passes "Middle" through the
            ' GetValue default, and the list stays enabled.
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Store", StringComparer.OrdinalIgnoreCase) = True Then
                modStore.Checked = True
            Else
                Me.cbstore.SelectedItem = "Middle"
                Me.cbstore.Enabled = False
            End If
            cbvideo.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Video", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Video", StringComparer.OrdinalIgnoreCase) = True Then
                modVideo.Checked = True
            Else
                Me.cbvideo.SelectedItem = "Middle"
                Me.cbvideo.Enabled = False
            End If
            ' The key name is matched as written here, "Calender", apart from letter case. A key
            ' under any other name is treated as absent, so the list gets "Middle" and is
            ' disabled.
            cbcalender.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Calender", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Calender", StringComparer.OrdinalIgnoreCase) = True Then
                modCalender.Checked = True
            Else
                Me.cbcalender.SelectedItem = "Middle"
                Me.cbcalender.Enabled = False
            End If
            cbsports.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Sports", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Sports", StringComparer.OrdinalIgnoreCase) = True Then
                modSports.Checked = True
            Else
                Me.cbsports.SelectedItem = "Middle"
                Me.cbsports.Enabled = False
            End If
            cbweather.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Weather", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Weather", StringComparer.OrdinalIgnoreCase) = True Then
                modweather.Checked = True
            Else
                Me.cbweather.SelectedItem = "Middle"
                Me.cbweather.Enabled = False
            End If
            ' Games, Finance, Music, Mail, People, Maps, Travel and News are read one after
            ' another, each independent of the others. A missing key affects only its own list and
            ' checkbox, and the next entry is still read.
            cbgames.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Games", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Games", StringComparer.OrdinalIgnoreCase) = True Then
                modgames.Checked = True
            Else
                Me.cbgames.SelectedItem = "Middle"
                Me.cbgames.Enabled = False
            End If
            cbfinance.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Finance", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Finance", StringComparer.OrdinalIgnoreCase) = True Then
                modfinance.Checked = True
            Else
                Me.cbfinance.SelectedItem = "Middle"
                Me.cbfinance.Enabled = False
            End If
            cbmusic.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Music", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Music", StringComparer.OrdinalIgnoreCase) = True Then
                modmusic.Checked = True
            Else
                Me.cbmusic.SelectedItem = "Middle"
                Me.cbmusic.Enabled = False
            End If
            cbmail.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Mail", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Mail", StringComparer.OrdinalIgnoreCase) = True Then
                modmail.Checked = True
            Else
                Me.cbmail.SelectedItem = "Middle"
                Me.cbmail.Enabled = False
            End If
            cbpeople.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("People", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("People", StringComparer.OrdinalIgnoreCase) = True Then
                modpeople.Checked = True
            Else
                Me.cbpeople.SelectedItem = "Middle"
                Me.cbpeople.Enabled = False
            End If
            cbmaps.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Maps", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Maps", StringComparer.OrdinalIgnoreCase) = True Then
                modmaps.Checked = True
            Else
                Me.cbmaps.SelectedItem = "Middle"
                Me.cbmaps.Enabled = False
            End If
            cbtravel.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Travel", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Travel", StringComparer.OrdinalIgnoreCase) = True Then
                modtravel.Checked = True
            Else
                Me.cbtravel.SelectedItem = "Middle"
                Me.cbtravel.Enabled = False
            End If
            ' News is the last app entry read from DesktopBackground\Shell. The shutdown flyout
            ' options that follow are read from LocalMachine instead of ClassesRoot.
            cbnews.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("News", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("News", StringComparer.OrdinalIgnoreCase) = True Then
                modnews.Checked = True
            Else
                Me.cbnews.SelectedItem = "Middle"
                Me.cbnews.Enabled = False
            End If
            ' Opening a LocalMachine key with write access fails for a process without
            ' administrator rights; under Resume Next the checkbox then stays unchecked.
            ' CreateSubKey also adds FlyoutMenuSettings when it is absent, so this read has the
            ' side effect of creating the key.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("FlyoutMenuSettings").GetValue("ShowLockOption", 0) = 1 Then
                showlock.Checked = True
            End If
            ' Each of the three flyout reads reopens Explorer and calls CreateSubKey again. The
            ' first call creates FlyoutMenuSettings when it is missing, and the later calls just
            ' open that key.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("FlyoutMenuSettings").GetValue("ShowSleepOption", 0) = 1 Then
                showsleep.Checked = True
            End If
            ' All three flyout options treat an absent value as 0, so none of these boxes is
            ' checked on a system that has never stored them.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("FlyoutMenuSettings").GetValue("ShowHibernateOption", 0) = 1 Then
                showhibernate.Checked = True
            End If
            ' StoreAppsOnTaskbar defaults to 1, so only an explicit 0 checks hideminimizebutton.
            ' Advanced is opened rather than created here, while later statements reach it through
            ' CreateSubKey.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).GetValue("StoreAppsOnTaskbar", 1) = 0 Then
                hideminimizebutton.Checked = True
            End If
            ' This looks under *\Shell, the menu shared by every file type, not under
            ' DesktopBackground\Shell. It is separate from the WindowsDefender desktop menu whose
            ' position and submenu are read further down.
            If My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).GetSubKeyNames.Contains("WindowsDefender", StringComparer.OrdinalIgnoreCase) = True Then
                addscanwithdefender.Checked = True
            End If
            ' Apply writes these four zero bytes when checked and 19 00 00 00 when not.
            If CType(My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).GetValue("Link", New Byte() {&H19, 0, 0, 0}), Byte()).SequenceEqual(New Byte() {0, 0, 0, 0}) = True Then
                removeshortc.Checked = True
            End If
            ' This CreateSubKey also makes sure ImmersiveShell\Grid exists for the
            ' Launcher_SessionLoginAnimation_OnShow read later on, which opens the same path with
            ' OpenSubKey only.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell", True).CreateSubKey("Grid").GetValue("Layout_ShowMoreAPVApps", 0) = 1 Then
                showmoreapps.Checked = True
            End If
            ' The default of 1 makes an absent CameraEnabled count as enabled, so the box starts
            ' checked.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Authentication\LogonUI", True).CreateSubKey("AccessPage").CreateSubKey("Camera").GetValue("CameraEnabled", 1) = 1 Then
                enableaccesstocamera.Checked = True
            End If
            ' Checked only when the value is explicitly 0. An absent value counts as the power
            ' button being shown.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell", True).CreateSubKey("Launcher").GetValue("Launcher_ShowPowerButtonOnStartScreen", 1) = 0 Then
                hidepower.Checked = True
            End If
            ' Only the Position of the Defender menu is loaded here. Its submenu checkboxes take
            ' their state from SubCommands further down.
            Me.cbdefender.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell\WindowsDefender", True).GetValue("Position", "Middle")
            ' The checkbox reflects only whether a subkey with this name exists under NameSpace.
            ' Contains ignores case, as the registry does: Mono stores key names in lower case.
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{60632754-c523-4b62-b45c-4172da012619}", StringComparer.OrdinalIgnoreCase) Then
                Useraccountsthispc.Checked = True
            End If
            ' Every NameSpace test repeats the whole chain: open Explorer, create MyComputer,
            ' create NameSpace, list the subkey names. The first chain creates any missing level,
            ' so the later ones only open existing keys.
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{2559a1f0-21d7-11d4-bdaf-00c04f60b9f0}", StringComparer.OrdinalIgnoreCase) Then
                modernsearch.Checked = True
            End If
            ' The GUID strings are compared as complete key names, braces included, so a key whose
            ' name lacks the braces does not match.
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{8E74D236-7F35-4720-B138-1FED0B85EA75}", StringComparer.OrdinalIgnoreCase) Then
                onedrive.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{C555438B-3C23-4769-A71F-B6D3D9B6053A}", StringComparer.OrdinalIgnoreCase) Then
                displaythispc.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{3f6bc534-dfa1-4ab4-ae54-ef25a74e0107}", StringComparer.OrdinalIgnoreCase) Then
                sysrestorethispc.Checked = True
            End If
            ' The tests are independent: each checkbox reflects only its own GUID, and an empty
            ' NameSpace key checks none of them.
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{BB64F8A7-BEE7-4E1A-AB8D-7D8273F7FDB6}", StringComparer.OrdinalIgnoreCase) Then
                actioncenterthispc.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{21EC2020-3AEA-1069-A2DD-08002B30309D}", StringComparer.OrdinalIgnoreCase) Then
                controlpanelthispc.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{ED834ED6-4B5A-4bfe-8F11-A626DCB6A921}", StringComparer.OrdinalIgnoreCase) Then
                personalizationthispc.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{36eef7db-88ad-4e81-ad49-0e313f0c35f8}", StringComparer.OrdinalIgnoreCase) Then
                windowsupdatesthispc.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{645FF040-5081-101B-9F08-00AA002F954E}", StringComparer.OrdinalIgnoreCase) Then
                recyclebinthispc.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{7b81be6a-ce2b-4676-a29e-eb907a5126c5}", StringComparer.OrdinalIgnoreCase) Then
                programsandfeaturesthispc.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{C58C4893-3BE0-4B45-ABB5-A63E4B8C8651}", StringComparer.OrdinalIgnoreCase) Then
                troubleshootingthispc.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{6DFD7C5C-2451-11d3-A299-00C04F8EF6AF}", StringComparer.OrdinalIgnoreCase) Then
                folderoptionsthispc.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{8E908FC9-BECC-40f6-915B-F4CA0E70D03D}", StringComparer.OrdinalIgnoreCase) Then
                networksharing.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{025A5937-A6BE-4686-A844-36FE4BEC8B6D}", StringComparer.OrdinalIgnoreCase) Then
                poweroptions.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("MyComputer").CreateSubKey("NameSpace").GetSubKeyNames.Contains("{BB06C0E4-D293-4f75-8A90-CB05B6477EEE}", StringComparer.OrdinalIgnoreCase) Then
                systemthispc.Checked = True
            End If

            ' The Defender key is opened once and reused for the five checks below. If it is
            ' missing, defenderKey is Nothing, and the SubCommands read further down then clears all
            ' five.
            Dim defenderKey As RegistryKey = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("WindowsDefender", True)
            Dim subCommands As String
            ' All five checks are substring tests on the same SubCommands text, so neither their
            ' order nor the separator matters. For example, "WD-Open;WD-Update" checks only wdopen
            ' and wdupdate.
            If defenderKey.GetValue("SubCommands", "").ToString().Contains("WD-Open") Then
                wdopen.Checked = True
            End If
            ' Because these are substring tests, a longer entry that merely contains the text
            ' "WD-Settings", such as "WD-SettingsX", also checks wdsettings.
            If defenderKey.GetValue("SubCommands", "").ToString().Contains("WD-Settings") Then
                wdsettings.Checked = True
            End If
            ' GetValue is called again for each of the five tests instead of once into a variable.
            ' The subCommands variable is filled only afterwards, for the emptiness check.
            If defenderKey.GetValue("SubCommands", "").ToString().Contains("WD-Update") Then
                wdupdate.Checked = True
            End If
            If defenderKey.GetValue("SubCommands", "").ToString().Contains("WD-QuickScan") Then
                wdquickscan.Checked = True
            End If
            If defenderKey.GetValue("SubCommands", "").ToString().Contains("WD-FullScan") Then
                wdfullscan.Checked = True
            End If
            ' If this read fails, subCommands keeps its initial Nothing, and in Visual Basic
            ' Nothing compares equal to "". So an empty SubCommands value and a missing
            ' WindowsDefender key both clear the five checkboxes set just above.
            subCommands = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell\WindowsDefender", True).GetValue("SubCommands", "")

            If (subCommands = "") Then
                wdopen.Checked = False
                wdsettings.Checked = False
                wdupdate.Checked = False
                wdquickscan.Checked = False
                wdfullscan.Checked = False
            End If
            ' disablewinscripthost follows the DisableAutoUpdate value of the WindowsMediaPlayer
            ' policy key under LocalMachine. CreateSubKey adds that policy key when it is missing,
            ' and an absent value counts as 0.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft", True).CreateSubKey("WindowsMediaPlayer").GetValue("DisableAutoUpdate", 0) = 1 Then
                disablewinscripthost.Checked = True
            End If
            ' The restore point, God Mode and tool entries below use the same pattern as the app
            ' entries above: position first, then the existence check.
            Me.cbcreatecontext.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Create Restore Point", True).GetValue("Position", "Middle")
            ' Example: a Create Restore Point key with Position "Bottom" passes "Bottom" to
            ' cbcreatecontext and checks createrestorecontext. With no such key the list gets
            ' "Middle" and is disabled, and the checkbox keeps its designer state.
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Create Restore Point", StringComparer.OrdinalIgnoreCase) = True Then
                createrestorecontext.Checked = True
            Else
                Me.cbcreatecontext.SelectedItem = "Middle"
                Me.cbcreatecontext.Enabled = False
            End If
            Me.cbgodmode.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("God Mode", True).GetValue("Position", "Middle")
            ' God Mode is looked up by this exact name with its space. A key named "GodMode" would
            ' not match, because the comparison ignores case but not spacing.
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("God Mode", StringComparer.OrdinalIgnoreCase) = True Then
                godmode.Checked = True
            Else
                Me.cbgodmode.SelectedItem = "Middle"
                Me.cbgodmode.Enabled = False
            End If
            Me.cbrestart.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Restart", True).GetValue("Position", "Middle")
            ' Restart and Shutdown below are two separate keys with separate lists and checkboxes,
            ' and neither read depends on the other.
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Restart", StringComparer.OrdinalIgnoreCase) = True Then
                restartdesktop.Checked = True
            Else
                Me.cbrestart.SelectedItem = "Middle"
                Me.cbrestart.Enabled = False
            End If
            Me.cbshutdown.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Shutdown", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Shutdown", StringComparer.OrdinalIgnoreCase) = True Then
                shutdowndesktop.Checked = True
            Else
                Me.cbshutdown.SelectedItem = "Middle"
                Me.cbshutdown.Enabled = False
            End If
            Me.cbclearclip.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Clear Clipboard", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Clear Clipboard", StringComparer.OrdinalIgnoreCase) = True Then
                clearclipboard.Checked = True
            Else
                Me.cbclearclip.SelectedItem = "Middle"
                Me.cbclearclip.Enabled = False
            End If
            Me.cbwmp.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Windows Media Player", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Windows Media Player", StringComparer.OrdinalIgnoreCase) = True Then
                wmp.Checked = True
            Else
                Me.cbwmp.SelectedItem = "Middle"
                Me.cbwmp.Enabled = False
            End If
            Me.cbexplorer.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Windows Explorer", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Windows Explorer", StringComparer.OrdinalIgnoreCase) = True Then
                explorer.Checked = True
            Else
                Me.cbexplorer.SelectedItem = "Middle"
                Me.cbexplorer.Enabled = False
            End If
            Me.cbsystemrestore.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("System Restore", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("System Restore", StringComparer.OrdinalIgnoreCase) = True Then
                systemrestore.Checked = True
            Else
                Me.cbsystemrestore.SelectedItem = "Middle"
                Me.cbsystemrestore.Enabled = False
            End If
            Me.cbtaskmgr.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Task Manager", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Task Manager", StringComparer.OrdinalIgnoreCase) = True Then
                taskmgr.Checked = True
            Else
                Me.cbtaskmgr.SelectedItem = "Middle"
                Me.cbtaskmgr.Enabled = False
            End If
            Me.cbstickynotes.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Sticky Notes", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Sticky Notes", StringComparer.OrdinalIgnoreCase) = True Then
                stickynotes.Checked = True
            Else
                Me.cbstickynotes.SelectedItem = "Middle"
                Me.cbstickynotes.Enabled = False
            End If
            Me.cbsoundrecor.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Sound Recorder", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Sound Recorder", StringComparer.OrdinalIgnoreCase) = True Then
                soundrecorder.Checked = True
            Else
                Me.cbsoundrecor.SelectedItem = "Middle"
                Me.cbsoundrecor.Enabled = False
            End If
            Me.cbsnipping.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Snipping Tool", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Snipping Tool", StringComparer.OrdinalIgnoreCase) = True Then
                snipping.Checked = True
            Else
                Me.cbsnipping.SelectedItem = "Middle"
                Me.cbsnipping.Enabled = False
            End If
            Me.cbresmon.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Resource Monitor", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Resource Monitor", StringComparer.OrdinalIgnoreCase) = True Then
                resmon.Checked = True
            Else
                Me.cbresmon.SelectedItem = "Middle"
                Me.cbresmon.Enabled = False
            End If
            Me.cbremote.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Remote Desktop", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Remote Desktop", StringComparer.OrdinalIgnoreCase) = True Then
                remotedesktop.Checked = True
            Else
                Me.cbremote.SelectedItem = "Middle"
                Me.cbremote.Enabled = False
            End If
            Me.cbregedit.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Registry Editor", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Registry Editor", StringComparer.OrdinalIgnoreCase) = True Then
                regedit.Checked = True
            Else
                Me.cbregedit.SelectedItem = "Middle"
                Me.cbregedit.Enabled = False
            End If
            ' The comparison ignores case, so a key named "PowerShell" also checks powershell and
            ' keeps cbpowershell enabled.
            Me.cbpowershell.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Powershell", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Powershell", StringComparer.OrdinalIgnoreCase) = True Then
                powershell.Checked = True
            Else
                Me.cbpowershell.SelectedItem = "Middle"
                Me.cbpowershell.Enabled = False
            End If
            Me.cbpaint.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Paint", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Paint", StringComparer.OrdinalIgnoreCase) = True Then
                paint1.Checked = True
            Else
                Me.cbpaint.SelectedItem = "Middle"
                Me.cbpaint.Enabled = False
            End If
            Me.cbonscreen.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("On-Screen Keyboard", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("On-Screen Keyboard", StringComparer.OrdinalIgnoreCase) = True Then
                onscreen.Checked = True
            Else
                Me.cbonscreen.SelectedItem = "Middle"
                Me.cbonscreen.Enabled = False
            End If
            Me.cbnotepad.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Notepad", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Notepad", StringComparer.OrdinalIgnoreCase) = True Then
                notepad.Checked = True
            Else
                Me.cbnotepad.SelectedItem = "Middle"
                Me.cbnotepad.Enabled = False
            End If
            Me.cbnarrator.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Narrator", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Narrator", StringComparer.OrdinalIgnoreCase) = True Then
                narrator.Checked = True
            Else
                Me.cbnarrator.SelectedItem = "Middle"
                Me.cbnarrator.Enabled = False
            End If
            ' Exact text match against the path the icon was copied to at start-up. Any other
            ' value, or no value, counts as arrows present, and the button then offers removal.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("Shell Icons").GetValue("29", "") = "C:\ProgramData\empty.ico" Then
                removeshortarrows.Text = "Restore Shortcut Arrows From Shortcut Icons"
            Else
                removeshortarrows.Text = "Remove Shortcut Arrows From Shortcut Icons"
            End If
            Me.cbmagnifier.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Magnifier", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Magnifier", StringComparer.OrdinalIgnoreCase) = True Then
                magnifier.Checked = True
            Else
                Me.cbmagnifier.SelectedItem = "Middle"
                Me.cbmagnifier.Enabled = False
            End If
            ' This Internet Explorer entry is a desktop menu key under ClassesRoot and drives
            ' iecontext. The browser settings read later come from Software\Microsoft\Internet
            ' Explorer under the current user instead.
            Me.cbie.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Internet Explorer", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Internet Explorer", StringComparer.OrdinalIgnoreCase) = True Then
                iecontext.Checked = True
            Else
                Me.cbie.SelectedItem = "Middle"
                Me.cbie.Enabled = False
            End If
            Me.cbcmd.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Command Prompt", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Command Prompt", StringComparer.OrdinalIgnoreCase) = True Then
                Me.cmd.Checked = True
            Else
                Me.cbcmd.SelectedItem = "Middle"
                Me.cbcmd.Enabled = False
            End If
            ' Calculator is the last desktop menu entry read. After it the procedure returns to
            ' the program's own settings key.
            Me.cbcalculator.SelectedItem = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("Calculator", True).GetValue("Position", "Middle")
            If My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).GetSubKeyNames.Contains("Calculator", StringComparer.OrdinalIgnoreCase) = True Then
                calculator.Checked = True
            Else
                Me.cbcalculator.SelectedItem = "Middle"
                Me.cbcalculator.Enabled = False
            End If
            ' The context value lives in the program's own key. Only 1 checks integratetodesktop.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").GetValue("context", 0) = 1 Then
                integratetodesktop.Checked = True
            End If
            ' ClearPageFileAtShutdown is read from the LocalMachine Memory Management key opened
            ' with write access. An absent value counts as 0, so only a stored 1 checks
            ' delpagefile.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Control\Session Manager\Memory Management", True).GetValue("ClearPageFileAtShutdown", 0) = 1 Then
                delpagefile.Checked = True
            End If
            ' Checked only when the service start type is 4, meaning disabled. An absent value is
            ' treated as 2, automatic start. The services read further down follow the same rule.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\wuauserv", True).GetValue("Start", 2) = 4 Then
                disablewinupdate.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\Spooler", True).GetValue("Start", 2) = 4 Then
                disableprinterspool.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM\CurrentControlSet\Services\SysMain", True).GetValue("Start", 2) = 4 Then
                disablesuperfe.Checked = True
            End If
            ' As a side effect of this read, CreateSubKey adds Policies and WindowsUpdate under
            ' the current user if they are missing.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("WindowsUpdate").GetValue("DisableWindowsUpdateAccess", 0) = 1 Then
                removecomplete.Checked = True
            End If
            ' CreateSubKey builds WindowsUpdate and then AU under the LocalMachine policy key when
            ' they are missing, so this single read can add two levels.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("WindowsUpdate").CreateSubKey("AU").GetValue("NoAutoRebootWithLoggedOnUsers", 0) = 1 Then
                disableautorestartaf.Checked = True
            End If
            ' This chain makes sure Policies\Explorer exists under the current user. The later
            ' reads of StartMenuLogOff, NoClose, NoFolderOptions, TaskbarNoNotification and others
            ' open that key with OpenSubKey and rely on it being there.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").GetValue("NoWindowsUpdate", 0) = 1 Then
                disablewinupdates.Checked = True
            End If
            ' Advanced is reached through CreateSubKey here, so it exists for the Advanced reads
            ' further down that only open it.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Advanced").GetValue("AutoCheckSelect", 0) = 1 Then
                enablecheckbox.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Advanced").GetValue("PersistBrowsers", 0) = 1 Then
                restorelastopened.Checked = True
            End If
            ' Network is created under the LocalMachine Policies key when it is absent. An absent
            ' NoEntireNetwork counts as 0.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("Network").GetValue("NoEntireNetwork", 0) = 1 Then
                hideentire.Checked = True
            End If
            ' This chain creates LanmanServer\Parameters when it is missing. The Hidden and
            ' AutoShareWks reads later open the same path with OpenSubKey and depend on it
            ' existing.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).CreateSubKey("LanmanServer").CreateSubKey("Parameters").GetValue("AutoShareServer", 0) = 1 Then
                disabledefaultadminand.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).GetValue("GlobalUserOffline", 0) = 1 Then
                setglobalnetworkoff.Checked = True
            End If
            ' Only a level of exactly 1 checks the box. Any other level leaves it unchecked.
            If My.Computer.Registry.LocalMachine.OpenSubKey("System\CurrentControlSet\Control", True).CreateSubKey("Lsa").GetValue("LmCompatibilityLevel", 0) = 1 Then
                enablentlm2.Checked = True
            End If
            ' An absent DisableCAD is treated as 1, so the box is checked only when the value is
            ' explicitly 0.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").GetValue("DisableCAD", 1) = 0 Then
                disablecad.Checked = True
            End If
            ' EnableWebContentEvaluation lives under a per-user AppHost key, which CreateSubKey
            ' adds when absent. Only a stored 1 checks the box.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("AppHost").GetValue("EnableWebContentEvaluation", 0) = 1 Then
                turnonsmartscreenfilterstore.Checked = True
            End If
            ' This policy and the next share the LocalMachine Software\Policies\Microsoft\Windows
            ' key. Each creates its own subkey, CredUI or Personalization, when it is missing.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("CredUI").GetValue("DisablePasswordReveal", 0) = 1 Then
                disablepasswordreveal.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("Personalization").GetValue("NoChangingStartMenuBackground", 0) = 1 Then
                disablechangingstart.Checked = True
            End If
            ' Checked when the cmd key has no "Extended" value. CreateSubKey makes an empty cmd
            ' key if none exists, so a missing key also counts as checked.
            If My.Computer.Registry.ClassesRoot.OpenSubKey("Directory\Shell", True).CreateSubKey("cmd").GetValueNames.Contains("Extended") = False Then
                addopencommand.Checked = True
            End If
            ' Compares the key's default value, read through the empty name, with this CLSID
            ' string. An absent default returns "" and leaves the box unchecked.
            If My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex", True).CreateSubKey("ContextMenuHandlers").CreateSubKey("CopyToFolder").GetValue("", "") = "{C2FBB630-2971-11D1-A18C-00C04FD75D13}" Then
                addcopyto.Checked = True
            End If
            ' Same check as the Copy To entry, but against the MoveToFolder key and its own CLSID
            ' string. The two strings differ, so each box depends only on its own key.
            If My.Computer.Registry.ClassesRoot.OpenSubKey("AllFileSystemObjects\shellex", True).CreateSubKey("ContextMenuHandlers").CreateSubKey("MoveToFolder").GetValue("", "") = "{C2FBB631-2971-11D1-A18C-00C04FD75D13}" Then
                addmoveto.Checked = True
            End If
            ' Checked only when the default value of the RunAs key is exactly "Take Ownership".
            If My.Computer.Registry.ClassesRoot.OpenSubKey("*\Shell", True).CreateSubKey("RunAs").GetValue("", "") = "Take Ownership" Then
                addtakeownership.Checked = True
            End If

            ' ShowStatusBar defaults to 1, so an absent value checks showstatusbar, and only an
            ' explicit 0 does not.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).GetValue("ShowStatusBar", 1) = 1 Then
                showstatusbar.Checked = True
            End If
            ' Checked only when the Run entry holds exactly the current executable path. After the
            ' program is moved or renamed, the box shows unchecked.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Run").GetValue("UWT", "") = Application.ExecutablePath Then
                runonstartup.Checked = True
            End If
            ' CreateSubKey accepts the two-level path "Policies\Explorer" in one call and creates
            ' both levels as needed, then WAU below them.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies\Explorer").CreateSubKey("WAU").GetValue("Disabled", 0) = 1 Then
                disableaddfeatures.Checked = True
            End If
            ' This is the Explorer key under Software\Policies, not the one under
            ' CurrentVersion\Policies read elsewhere. CreateSubKey adds it when it is missing.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("Explorer").GetValue("NoUseStoreOpenWith", 0) = 1 Then
                disablelookfor.Checked = True
            End If
            ' CurrentVersion and then PushNotifications are created under the per-user Windows
            ' policy key when missing, two levels in a row.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("CurrentVersion").CreateSubKey("PushNotifications").GetValue("NoToastApplicationNotification", 0) = 1 Then
                disabletoastnotify.Checked = True
            End If
            ' The result is discarded. The statement only creates the Accessibility key when it is
            ' absent, so the reads that follow find it.
            My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).CreateSubKey("Accessibility").GetValue("MessageDuration", "5")
            ' MessageDuration is a string of seconds. It is converted to a number for the slider
            ' and shown again with " sec" a few lines down.
            notificationsdisplay.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).CreateSubKey("Accessibility").GetValue("MessageDuration", "5")
            ' The numbers come from Environment.OSVersion at run time, not from the registry. For
            ' example, a Version of 6.3.9600 shows as "Version 6.3 and Build 9600".
            Me.Label41.Text = "Version " & Environment.OSVersion.Version.Major & "." & Environment.OSVersion.Version.Minor & " and Build " & Environment.OSVersion.Version.Build
            ' ServicePack is an empty string when no service pack is installed.
            Me.Label34.Text = Environment.OSVersion.ServicePack.ToString
            ' MessageDuration is read a third time here and joined as text, so the label shows the
            ' registry value itself. A stored "7" shows "7 sec" even if the slider rejected that
            ' value.
            Me.Label46.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).CreateSubKey("Accessibility").GetValue("MessageDuration", "5") & " sec"
            ' ScrollWidth is stored as a negative string, and multiplying by -1 makes it positive
            ' for the slider; the default "-255" becomes 255. A result outside the slider's range
            ' throws and leaves the slider unchanged.
            scrollbarwidth.Value = My.Computer.Registry.CurrentUser.CreateSubKey("Control Panel\Desktop\WindowMetrics").GetValue("ScrollWidth", "-255") * -1
            ' The default "1" is compared numerically with 1, so with no stored value the checkbox
            ' starts checked.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").GetValue("autorestart", "1") = 1 Then
                autorestart.Checked = True
            End If
            ' Called only for its side effect of making sure the ActiveDesktop policy key exists.
            ' The NoChangingWallpaper read further down opens it with OpenSubKey and needs it to
            ' be there.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("ActiveDesktop")

            ' Makes sure the Personalization policy key exists under LocalMachine. This needs
            ' write access there and is skipped silently without it.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("Personalization")

            ' Every page is removed first and only SysInfo is added back later, so the form opens
            ' showing the system information page alone.
            TabControl1.TabPages.Remove(SysInfo)
            ' Remove takes each page out of the collection without disposing it, which is why
            ' SysInfo can be added back later from the same field.
            TabControl1.TabPages.Remove(UserAccounts)
            TabControl1.TabPages.Remove(Taskbar1)
            TabControl1.TabPages.Remove(Security)
            TabControl1.TabPages.Remove(Performance)
            TabControl1.TabPages.Remove(FileExplorer)
            TabControl1.TabPages.Remove(Additional)
            TabControl1.TabPages.Remove(Start1)
            TabControl1.TabPages.Remove(About)
            TabControl1.TabPages.Remove(DesktopContextMenu)
            TabControl1.TabPages.Remove(ThisPc)
            TabControl1.TabPages.Remove(IE)
            TabControl1.TabPages.Remove(ModernUI)
            TabControl1.TabPages.Remove(Start2)
            TabControl1.TabPages.Remove(ModernApps)
            TabControl1.TabPages.Remove(FileExplorer2)

            ' These three buttons start hidden, and nothing later in this procedure shows them
            ' again.
            Me.Button5.Visible = False
            Me.Button4.Visible = False
            Me.Button3.Visible = False
            ' The side label of the page shown at start is bold and the others regular. All six
            ' fonts take their family and size from sidesysinfo, so the labels stay uniform only
            ' while that control's font is the reference.
            Me.sidesysinfo.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Bold)
            ' sidesysinfo has just received a new bold font with the same family and size. Reading
            ' its family and size again here therefore still yields the original values.
            Me.sidecustomiza.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Regular)
            Me.sideuser.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Regular)
            Me.sideperformance.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Regular)
            Me.sidesecurity.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Regular)
            Me.sidecontextmenu.Font = New Font(Me.sidesysinfo.Font.FontFamily, Me.sidesysinfo.Font.Size, FontStyle.Regular)
            ' CaretBrowsing is created under the per-user Internet Explorer key when absent. Only
            ' a stored 1 checks enablecaret.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("CaretBrowsing").GetValue("EnableOnStartup", 0) = 1 Then
                enablecaret.Checked = True
            End If
            ' EnabledV9 defaults to 1, so the box starts checked when PhishingFilter holds no
            ' value.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("PhishingFilter").GetValue("EnabledV9", 1) = 1 Then
                enablesmartscreen.Checked = True
            End If

            ' VerboseStatus is read from the LocalMachine System policy key, which this statement
            ' creates if missing. Later reads there, such as EnableFirstLogonAnimation and
            ' NoDispCPL, only open that key.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").GetValue("VerboseStatus", 0) = 1 Then
                enableverbose.Checked = True
            End If
            ' DontUsePowerShellOnWinX defaults to 1, so an absent value checks dontreplacecmd, and
            ' only an explicit 0 does not.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).GetValue("DontUsePowerShellOnWinX", 1) = 1 Then
                dontreplacecmd.Checked = True
            End If
            ' Compared as text: only "219" checks the box, and an absent value counts as "200".
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("Accent").GetValue("MotionAccentId_v1.00", "200") = "219" Then
                showdesktopback.Checked = True
            End If
            ' DesktopFirst, MakeAllAppsDefault and OpenAtLogon all sit in the StartPage key, which
            ' each of the three statements creates if missing.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").GetValue("DesktopFirst", 0) = 1 Then
                listdesktopapps.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").GetValue("MakeAllAppsDefault", 0) = 1 Then
                showtheapps.Checked = True
            End If
            ' This check is inverted. A stored 0 checks gotodesktopinstead, and the default of 1
            ' means an absent value does not.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer", True).CreateSubKey("StartPage").GetValue("OpenAtLogon", 1) = 0 Then
                gotodesktopinstead.Checked = True
            End If
            ' NoNewAppAlert is read from the LocalMachine Explorer policy key, which is created
            ' when absent. Only a stored 1 checks the box.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Policies\Microsoft\Windows", True).CreateSubKey("Explorer").GetValue("NoNewAppAlert", 0) = 1 Then
                disableyouhavenew.Checked = True
            End If
            ' These browser flags are stored as "yes"/"no" text. Here an absent value counts as
            ' "yes", so the box starts checked.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("Enable AutoImageResize", "yes") = "yes" Then
                enableautoim.Checked = True
            End If
            ' RunInvalidSignatures is compared as a number with 1, while CheckExeSignatures just
            ' below is compared with the text "yes". The two Download values therefore follow
            ' different conventions.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("Download").GetValue("RunInvalidSignatures", 1) = 1 Then
                allowrunningexec.Checked = True
            End If
            ' If CheckExeSignatures held a number instead of text, comparing it with "yes" would
            ' throw, because "yes" cannot be converted to a number.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("Download").GetValue("CheckExeSignatures", "yes") = "yes" Then
                checkexecsign.Checked = True
            End If
            ' UseSWRender defaults to 1, so an absent value checks usesoftwarerendering.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("UseSWRender", 1) = 1 Then
                usesoftwarerendering.Checked = True
            End If
            ' DOMStorage counts as 0 when absent, so only an explicit 1 checks enabledom.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("DOMStorage", 0) = 1 Then
                enabledom.Checked = True
            End If
            ' This SmoothScroll lives in the Internet Explorer Main key and defaults to 1. A value
            ' of the same name under Control Panel\Desktop is read separately for disablesmooth,
            ' with the opposite sense.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("SmoothScroll", 1) = 1 Then
                enablesomooth.Checked = True
            End If
            ' Same text convention, but an absent value counts as "no". Only an explicit "yes"
            ' checks the box.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("Friendly http errors", "no") = "yes" Then
                showhttpserror.Checked = True
            End If
            ' DoNotTrack defaults to 1, so the box starts checked when no value is stored.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("DoNotTrack", 1) = 1 Then
                enabledonottrac.Checked = True
            End If
            ' DisableScriptDebuggerIE uses the yes/no text convention with "no" as its default. A
            ' stored "no", or no value at all, does not check the box.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("DisableScriptDebuggerIE", "no") = "yes" Then
                disablescriptdebug.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("Enable Browser Extensions", "no") = "yes" Then
                enablethirdparty.Checked = True
            End If
            ' Checked only when compatibility mode is explicitly 0. An absent value counts as 1.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("BrowserEmulation").GetValue("MSCompatibilityMode", 1) = 0 Then
                disablecompati.Checked = True
            End If
            ' AlwaysShowMenus comes from the per-user Internet Explorer policy key, not from the
            ' browser's own Main key. CreateSubKey adds Internet Explorer and Main there when they
            ' are missing.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft", True).CreateSubKey("Internet Explorer").CreateSubKey("Main").GetValue("AlwaysShowMenus", 0) = 1 Then
                enablemenubar.Checked = True
            End If
            ' WarnOnClose defaults to 1, so the box starts checked when TabbedBrowsing holds no
            ' value.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("TabbedBrowsing").GetValue("WarnOnClose", 1) = 1 Then
                warnonclosingmultiple.Checked = True
            End If
            ' WindowArrangementActive is compared as a number, so a text value "0" converts to 0
            ' and checks disableaerosnap. An absent value counts as 1.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).GetValue("WindowArrangementActive", 1) = 0 Then
                disableaerosnap.Checked = True
            End If
            ' Enabled defaults to 0 here, so Suggested Sites must hold an explicit 1 to check the
            ' box.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("Suggested Sites").GetValue("Enabled", 0) = 1 Then
                enablesuggeste.Checked = True
            End If
            ' FullRowSelect defaults to 1, so the box is checked only when the value is explicitly
            ' 0.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).GetValue("FullRowSelect", 1) = 0 Then
                disablefullrowsel.Checked = True
            End If
            ' PromptOnSecureDesktop defaults to 1 and checks disableswitching only when it is
            ' explicitly 0. The next three reads use 0, 0 and 1 as defaults, so of them only
            ' enabledetectionof starts checked when its value is absent.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").GetValue("PromptOnSecureDesktop", 1) = 0 Then
                disableswitching.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").GetValue("EnableVirtualization", 0) = 1 Then
                enablevirtualization.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").GetValue("FilterAdministratorToken", 0) = 1 Then
                enableadminapproval.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Policies", True).CreateSubKey("System").GetValue("EnableInstallerDetection", 1) = 1 Then
                enabledetectionof.Checked = True
            End If
            ' PaddedBorderWidth is stored as a negative multiple of 15, so dividing by -15 gives a
            ' positive number. For example, -60 shows as 4, and an absent value shows 0.
            changewindowpaddingsize.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop\WindowMetrics", True).GetValue("PaddedBorderWidth", 0) / -15
            ' The tower and icon offsets default to 0 when absent. The ImmersiveShell\Grid path is
            ' created if it is missing.
            lefttoright.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("ImmersiveShell").CreateSubKey("Grid").GetValue("Launcher_SessionLogin_IndividualTower_Offset", 0)
            ' Like the lefttoright read above, each of these sliders takes the raw registry
            ' number. An out-of-range value throws and leaves that slider at its designer value.
            righttoleft1.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\", True).CreateSubKey("ImmersiveShell\Grid").GetValue("Launcher_SessionLogin_Tower_Offset", 0)
            usernameslide.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("ImmersiveShell\Grid").GetValue("Launcher_SessionLogin_IconText_Offset", 0)
            userpictureslide.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("ImmersiveShell\Grid").GetValue("Launcher_SessionLogin_Icon_Offset", 0)
            ' SeparateProcess and LastActiveClick are read from Advanced, which an earlier
            ' CreateSubKey made sure exists. Both count as 0 when absent.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).GetValue("SeparateProcess", 0) = 1 Then
                launchfoldersina.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Explorer\Advanced", True).GetValue("LastActiveClick", 0) = 1 Then
                lastactivewindow.Checked = True
            End If
            ' NoWindowMinimizingShortcuts sits in the per-user Software\Policies Explorer key,
            ' which the NoUseStoreOpenWith read above also creates.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Policies\Microsoft\Windows", True).CreateSubKey("Explorer").GetValue("NoWindowMinimizingShortcuts", 0) = 1 Then
                disableaeroshake.Checked = True
            End If
            ' This check is inverted. A stored 0 checks disablesmooth, and the default of 1 means
            ' an absent value does not.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).GetValue("SmoothScroll", 1) = 0 Then
                disablesmooth.Checked = True
            End If
            ' NoPreviewPane uses the per-user CurrentVersion\Policies\Explorer key, which
            ' CreateSubKey also makes here if needed.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").GetValue("NoPreviewPane", 0) = 1 Then
                hidepreviewpane.Checked = True
            End If
            ' LogPixels defaults to 96 when absent.
            dpiscale.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel\Desktop", True).GetValue("LogPixels", 96)
            ' LocalMachine.CreateSubKey creates the whole LogonUI path and UserSwitch if missing.
            ' It needs write access there, and without it the box stays unchecked.
            If My.Computer.Registry.LocalMachine.CreateSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Authentication\LogonUI").CreateSubKey("UserSwitch").GetValue("Enabled", 0) = 1 Then
                enableuserswitching.Checked = True
            End If
            ' The text boxes copy the slider values only after all four sliders are set. They show
            ' what each slider accepted, not the raw registry value.
            textlefttoright.Text = lefttoright.Value
            textrighttoleft.Text = righttoleft1.Value
            textusernameslide.Text = usernameslide.Value
            textuserpicture.Text = userpictureslide.Value
            ' Shows the literal text "Error" when no Start Page value is stored.
            homepage.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("Start Page", "Error")
            ' Grid is only opened here. It exists because earlier statements, including the
            ' showmoreapps read and the tower offset reads, reached it through CreateSubKey.
            ' Moving this read above all of them could make it fail on a system without the key.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\ImmersiveShell\Grid", True).GetValue("Launcher_SessionLoginAnimation_OnShow", 0) = 1 Then
                playstartanimation.Checked = True
            End If
            ' Checked only when exactly 10 connections per server are set. Any other number leaves
            ' it unchecked.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings", True).GetValue("MaxConnectionsPer1_0Server", 0) = 10 Then
                speedupie.Checked = True
            End If
            ' MINIE is created under the per-user Internet Explorer key if absent. Only a stored 1
            ' checks showtabsbelowaddress.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer", True).CreateSubKey("MINIE").GetValue("ShowTabsBelowAddressBar", 0) = 1 Then
                showtabsbelowaddress.Checked = True
            End If
            ' UseClearType, NotifyDownloadComplete, Autohide and Fullscreen all use the yes/no
            ' text convention. Of these, only NotifyDownloadComplete defaults to "yes", so it
            ' alone starts checked when its value is absent.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("UseClearType", "no") = "yes" Then
                usecleartype.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("NotifyDownloadComplete", "yes") = "yes" Then
                notifywhendownloadcompletes.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("Autohide", "no") = "yes" Then
                autohidetabbar.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Internet Explorer\Main", True).GetValue("Fullscreen", "no") = "yes" Then
                loadinfullscreen.Checked = True
            End If
            ' The box is checked only when the stored value is exactly 3. An absent value counts
            ' as 0. The next check uses the same rule.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3", True).GetValue("1402", 0) = 3 Then
                disablescriptingofjava.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Zones\3", True).GetValue("1400", 0) = 3 Then
                disableactivescripting.Checked = True
            End If
            ' Persistent defaults to 1, so clearcacheon is checked only when the Cache key
            ' explicitly holds 0.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Internet Settings\Cache", True).GetValue("Persistent", 1) = 0 Then
                clearcacheon.Checked = True
            End If
            ' This read creates EdgeUi if needed. It must stay before the DisableTLCorner read
            ' below, which only opens the key.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("ImmersiveShell\EdgeUi").GetValue("DisableTRCorner", 0) = 0 Then
                ' This check is inverted. showcharms is checked when DisableTRCorner is 0, and the
                ' default of 0 means an absent value checks it too.
                showcharms.Checked = True
            End If
            ' DisableTLCorner has the same inverted sense. A value of 0, or no value, checks
            ' switchbtwrecentapps, and any other value does not.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("ImmersiveShell\EdgeUi", True).GetValue("DisableTLCorner", 0) = 0 Then
                switchbtwrecentapps.Checked = True
            End If
            ' WindowsStore is created under the LocalMachine Policies\Microsoft key if missing.
            ' Only a stored 1 checks disablewinstore.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).CreateSubKey("WindowsStore").GetValue("RemoveWindowsStore", 0) = 1 Then
                disablewinstore.Checked = True
            End If
            ' This path is opened level by level and never created here. It exists because the
            ' DisableCAD and VerboseStatus reads above went through CreateSubKey on it. An absent
            ' value counts as 1 and checks enablefirstsignin.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).GetValue("EnableFirstLogonAnimation", 1) = 1 Then
                enablefirstsignin.Checked = True
            End If
            ' SlideshowDuration is in milliseconds, so dividing by 60000 gives minutes; for
            ' example, 1800000 becomes 30. Math.Round with zero digits rounds halves to even, so
            ' 90000 and 150000 both give 2. The default of 1 gives 0.
            slideshowdura.Value = Math.Round(My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Lock Screen", True).GetValue("SlideshowDuration", 1) / 60000, 0)
            ' The Lock Screen key is opened, not created. The duration read above and the three
            ' reads here all share it, and all four need it to exist.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Lock Screen", True).GetValue("SlideshowOptimizePhotoSelection", 0) = 1 Then
                usethosepicswhich.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Lock Screen", True).GetValue("SlideshowEnabledOnBattery", 0) = 1 Then
                sevenonbattery.Checked = True
            End If
            ' enableslideshow is the last Lock Screen value read, and its result later decides
            ' whether the other three Lock Screen controls are enabled.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Lock Screen", True).GetValue("SlideshowEnabled", 0) = 1 Then
                enableslideshow.Checked = True
            End If
            ' Personalization was already created by an earlier statement. This read calls
            ' CreateSubKey too, so it does not depend on that order.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("Personalization").GetValue("NoLockScreen", 0) = 1 Then
                disablelockscr.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("Personalization").GetValue("NoChangingLockScreen", 0) = 1 Then
                disablechanginglockscreenim.Checked = True
            End If
            ' NoNetCrawling is read from the LocalMachine Explorer\Advanced key, which is opened
            ' rather than created. Only a stored 1 checks the box.
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("NoNetCrawling", 0) = 1 Then
                Preventnetworkautodiscovery.Checked = True
            End If
            ' The LocalMachine CurrentVersion\Policies\Explorer key is only opened here. The
            ' HideSCAPower read a few lines down is the one that creates it, so on a system
            ' without the key this read fails first.
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoRecentDocsNetHood", 0) = 1 Then
                DisablerecentsharesinNetworkPlaces.Checked = True
            End If
            ' This opens LanmanServer\Parameters, which the AutoShareServer read created earlier.
            ' Only a stored 1 for Hidden checks the box.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("LanmanServer", True).OpenSubKey("Parameters", True).GetValue("Hidden", 0) = 1 Then
                HidecomputerfromtheBrowserlist.Checked = True
            End If
            ' Lsa was reached through CreateSubKey by the LmCompatibilityLevel read above, so this
            ' OpenSubKey chain finds it. RestrictAnonymous counts as 0 when absent.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Lsa", True).GetValue("RestrictAnonymous", 0) = 1 Then
                Restrictaccessoveranonymousconnections.Checked = True
            End If
            ' This check is inverted. A DisableTaskOffload of 0 checks
            ' EnabletheNetworkAdapterOnboardProcessor, and the default of 1 means an absent value
            ' does not.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("Tcpip", True).OpenSubKey("Parameters", True).GetValue("DisableTaskOffload", 1) = 0 Then
                EnabletheNetworkAdapterOnboardProcessor.Checked = True
            End If
            ' CreateSubKey adds Policies and Explorer under LocalMachine CurrentVersion when
            ' missing. This is the same key the NoRecentDocsNetHood read above only opens.
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").GetValue("HideSCAPower", 0) = 1 Then
                removebattery.Checked = True
            End If
            ' Software\Policies\Microsoft\Windows\System under LocalMachine is opened, not
            ' created, and no statement in this procedure creates it. It must already exist for
            ' this read to work.
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("System", True).GetValue("AllowBlockingAppsAtShutdown", 0) = 1 Then
                turnoffautomatictermination.Checked = True
            End If
            ' NoInstrumentation and the NoDispCPL read below open existing LocalMachine policy
            ' keys. Both count as 0 when absent.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoInstrumentation", 0) = 1 Then
                turnoffuser.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).GetValue("NoDispCPL", 0) = 1 Then
                disabledisplayper.Checked = True
            End If
            ' ShowInfoTip defaults to 1, so disableinfotipfor is checked only when the value is
            ' explicitly 0.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("ShowInfoTip", 1) = 0 Then
                disableinfotipfor.Checked = True
            End If
            ' IRQ8Priority is read from PriorityControl with a default of 0, so only a stored 1
            ' checks increasepriorityof.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("PriorityControl", True).GetValue("IRQ8Priority", 0) = 1 Then
                increasepriorityof.Checked = True
            End If
            ' EnablePrefetcher defaults to 3 here, so only an explicit 0 checks
            ' disableprefetchser. Values such as 1 or 2 do not.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).OpenSubKey("PrefetchParameters", True).GetValue("EnablePrefetcher", 3) = 0 Then
                disableprefetchser.Checked = True
            End If
            ' Creates MobilityCenter under the per-user policy key so the next statement, which
            ' only opens it, can read NoMobilityCenter. These two statements must stay in this
            ' order.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).CreateSubKey("MobilityCenter")
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("MobilityCenter", True).GetValue("NoMobilityCenter", 0) = 1 Then
                disablewinmobilitycenter.Checked = True
            End If
            ' Creates the SoundRecorder policy key so the Soundrec read below, which only uses
            ' OpenSubKey, can find it. This line must stay ahead of that read.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).CreateSubKey("SoundRecorder")
            ' Re-adds the one page visible at start-up. It must come after the removals above, or
            ' the page would be removed again.
            TabControl1.TabPages.Add(SysInfo)
            ' Apply is hidden after the page is added: under Mono adding the first page selects it,
            ' and TabControl1.Selected then shows Apply.
            Me.Button1.Visible = False
            ' NtfsDisableEncryption is read from the LocalMachine FileSystem key. Only a stored 1
            ' checks disableencryptingfile.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("FileSystem", True).GetValue("NtfsDisableEncryption", 0) = 1 Then
                disableencryptingfile.Checked = True
            End If

            ' The SoundRecorder key opened here was created a few statements above. Soundrec
            ' counts as 0 when absent.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("SoundRecorder", True).GetValue("Soundrec", 0) = 1 Then
                disablewinsoundrecorder.Checked = True
            End If
            ' CaretWidth defaults to 1 and CursorBlinkRate to 530. A value outside either
            ' control's range is rejected, and the control keeps its designer value.
            blinkingcursorwidth.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).GetValue("CaretWidth", 1)
            ' The stored value is assigned to the control directly. A text value such as "530" is
            ' converted to the number 530 first.
            cursorblinkingtime.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).GetValue("CursorBlinkRate", 530)
            ' Creates WindowsMediaCenter under the per-user policy key so the MediaCenter read on
            ' the next line can open it.
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).CreateSubKey("WindowsMediaCenter")
            If My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("WindowsMediaCenter", True).GetValue("MediaCenter", 0) = 1 Then
                disablewinmediacenter.Checked = True
            End If
            ' NoChangeStartMenu reads the LocalMachine CurrentVersion\Policies\Explorer key, which
            ' the HideSCAPower read above creates if it is missing.
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoChangeStartMenu", 0) = 1 Then
                enabletilelock.Checked = True
            End If
            ' Windows Error Reporting under the current user is opened, not created, so it must
            ' already exist for this read to succeed. An absent Disabled value counts as 0.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Windows Error Reporting", True).GetValue("Disabled", 0) = 1 Then
                disablewinerrorreporting.Checked = True
            End If
            ' The value name is matched exactly as written here. An absent value counts as 0.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Winlogon", True).GetValue("IgnoreShiftOveride", 0) = 1 Then
                disableautologon.Checked = True
            End If
            ' Creates InternetManagement for the RestrictCommunication read that follows, which
            ' opens the key without creating it.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).CreateSubKey("InternetManagement")
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("InternetManagement", True).GetValue("RestrictCommunication", 0) = 1 Then
                disableinternetcomm.Checked = True
            End If
            ' Same ordering rule as above: MMC is created here so the next statement can open it.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).CreateSubKey("MMC")
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("MMC", True).GetValue("RestrictToPermittedSnapins", 0) = 1 Then
                disablesnapins.Checked = True
            End If
            ' AutoShareWks defaults to 1, so disableadminshares is checked only by an explicit 0
            ' in the Parameters key created earlier.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("LanmanServer", True).OpenSubKey("Parameters", True).GetValue("AutoShareWks", 1) = 0 Then
                disableadminshares.Checked = True
            End If
            ' CreateSubKey adds Power under Control if missing. HibernateEnabled defaults to 1, so
            ' only a stored 0 checks disablehibernate.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).CreateSubKey("Power").GetValue("HibernateEnabled", 1) = 0 Then
                disablehibernate.Checked = True
            End If
            ' Service keys are opened, not created. For a service that is not installed, the read
            ' throws instead of adding a key for it.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("wscsvc", True).GetValue("Start", 2) = 4 Then
                disablewinsecuritycenterservice.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("TabletInputService", True).GetValue("Start", 2) = 4 Then
                disabletabletinout.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("W32Time", True).GetValue("Start", 2) = 4 Then
                disablewintime.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("WSearch", True).GetValue("Start", 2) = 4 Then
                turnoffsearchindexer.Checked = True
            End If
            ' StartMenuLogOff, NoClose and the other per-user Policies\Explorer values below open
            ' a key that the NoWindowsUpdate read created earlier. StartMenuLogOff also drives
            ' showsignout at the end of the procedure.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("StartMenuLogOff", 0) = 1 Then
                disabletheability.Checked = True
            End If
            ' NoClose feeds disabletheabilityofshutdown here, and through it hideall at the end of
            ' the procedure.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoClose", 0) = 1 Then
                disabletheabilityofshutdown.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("ActiveDesktop", True).GetValue("NoChangingWallpaper", 0) = 1 Then
                disablechangingwallpaper.Checked = True
            End If
            ' EnableLUA defaults to 1, so disableuseraccountcontrol is checked only when the value
            ' is explicitly 0.
            If My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).GetValue("EnableLUA", 1) = 0 Then
                disableuseraccountcontrol.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoLowDiskSpaceChecks", 0) = 1 Then
                dontshowlowdisk.Checked = True
            End If
            ' Autorun defaults to 1, so useautoplayforall is checked both for a stored 1 and for
            ' an absent value. The cdrom service key itself must exist.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Services", True).OpenSubKey("cdrom", True).GetValue("Autorun", 1) = 1 Then
                useautoplayforall.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoTrayContextMenu", 0) = 1 Then
                disableaccesstotaskbarcon.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoSetTaskbar", 0) = 1 Then
                restrictaccesstotaskbarandstart.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoFolderOptions", 0) = 1 Then
                disablefolderoptionsmenu.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("NoViewContextMenu", 0) = 1 Then
                disableexplorercontextmenu.Checked = True
            End If
            ' AutoColorization and the PaintDesktopVersion read below come from Control
            ' Panel\Desktop and count as 0 when absent.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).GetValue("AutoColorization", 0) = 1 Then
                enableautocolorization.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).GetValue("PaintDesktopVersion", 0) = 1 Then
                showwindowsversion.Checked = True
            End If
            ' Only 0, 4 and 2 are mapped, and any other value leaves ComboBox3 with its designer
            ' text. An absent value counts as 0 and shows "After Labels".
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).GetValue("ShowDriveLettersFirst", 0) = 0 Then
                ComboBox3.Text = "After Labels"
            ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).GetValue("ShowDriveLettersFirst", 0) = 4 Then
                ComboBox3.Text = "Before Labels"
            ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).GetValue("ShowDriveLettersFirst", 0) = 2 Then
                ComboBox3.Text = "Don't Show"
            End If
            ' Only 2, 0 and 1 are mapped. An absent value counts as 0 and shows "Always Group".
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("TaskbarGlomLevel", 0) = 2 Then
                ComboBox2.Text = "Never Group"
            ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("TaskbarGlomLevel", 0) = 0 Then
                ComboBox2.Text = "Always Group"
            ElseIf My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("TaskbarGlomLevel", 0) = 1 Then
                ComboBox2.Text = "Group When Taskbar Is Full"
            End If
            ' DisablePreviewDesktop counts as 0 when absent, so only a stored 1 checks
            ' disableaeropeek.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("DisablePreviewDesktop", 0) = 1 Then
                disableaeropeek.Checked = True
            End If
            ' EnableAutoTray defaults to 1, so hideinactiveicons starts checked when the value is
            ' absent.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).GetValue("EnableAutoTray", 1) = 1 Then
                hideinactiveicons.Checked = True
            End If
            ' Start_JumpListItems goes into the up-down control as text. The default 10 shows as
            ' "10", and any stored number is shown as it is.
            DomainUpDown2.Text = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("Start_JumpListItems", 10)
            ' This check is inverted: showballoons is checked when TaskbarNoNotification is 0 or
            ' absent.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("Explorer", True).GetValue("TaskbarNoNotification", 0) = 0 Then
                showballoons.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("TaskbarSmallIcons", 0) = 1 Then
                usesmalltaskbaricons.Checked = True
            End If
            ' SynchronousUserGroupPolicy defaults to 1, so disableupdatinggroup is checked only by
            ' an explicit 0.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).GetValue("SynchronousUserGroupPolicy", 1) = 0 Then
                disableupdatinggroup.Checked = True
            End If
            ' Each branch rereads the value. Only the listed sizes select a radio button; any
            ' other stored value leaves them as the designer set them. An absent value selects
            ' onemb through the "1024" default.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "256" Then
                chothaimb.Checked = True
            ElseIf My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "512" Then
                ' Example: a stored "512" fails the "256" test, is read again and checks halfmb. A
                ' DWORD 512 also matches, because comparing a number with text converts the text
                ' to a number.
                halfmb.Checked = True
            ElseIf My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "1024" Then
                onemb.Checked = True
            ElseIf My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "2048" Then
                twomb.Checked = True
            ElseIf My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "3072" Then
                threemb.Checked = True
            ElseIf My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "4096" Then
                fourmb.Checked = True
            ElseIf My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "6144" Then
                sixmb.Checked = True
            ElseIf My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("Session Manager", True).OpenSubKey("Memory Management", True).GetValue("SecondLevelDataCache", "1024") = "8192" Then
                eightmb.Checked = True
            End If
            ' HideSCAHealth is read from the per-user Policies\Explorer key, which is created here
            ' if missing.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").GetValue("HideSCAHealth", 0) = 1 Then
                removeactioncenter.Checked = True
            End If
            ' An absent AutoReboot counts as "1" and selects automatic restart. Any other value
            ' selects the second entry.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SYSTEM", True).OpenSubKey("CurrentControlSet", True).OpenSubKey("Control", True).OpenSubKey("CrashControl", True).GetValue("AutoReboot", "1") = "1" Then
                ComboBox1.SelectedItem = "Automatically restart"
            Else
                ' Example: a stored "0", or a DWORD 0, does not equal "1" and so selects the
                ' blue-screen entry.
                ComboBox1.SelectedItem = "Show BSOD (Blue Screen of death)"
            End If
            ' Bags, AllFolders and Shell are created one level at a time because each following
            ' line opens the previous level with OpenSubKey. All three must run before the
            ' FolderType read.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Classes", True).OpenSubKey("Local Settings", True).OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Shell", True).CreateSubKey("Bags")
            ' "SOFTWARE" and "Software" name the same key, because registry names ignore case.
            ' This line opens the Bags key created just above and adds AllFolders under it.
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Classes", True).OpenSubKey("Local Settings", True).OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Shell", True).OpenSubKey("Bags", True).CreateSubKey("AllFolders")
            My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Classes", True).OpenSubKey("Local Settings", True).OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Shell", True).OpenSubKey("Bags", True).OpenSubKey("AllFolders", True).CreateSubKey("Shell")
            ' Only the exact text "NotSpecified" checks the box. An absent value counts as "0".
            If My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Classes", True).OpenSubKey("Local Settings", True).OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("Shell", True).OpenSubKey("Bags", True).OpenSubKey("AllFolders", True).OpenSubKey("Shell", True).GetValue("FolderType", "0") = "NotSpecified" Then
                disableautomaticfolderviewdis.Checked = True
            End If
            ' Creates AlwaysUnloadDLL so the read of its default value on the next line has a key
            ' to open.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).CreateSubKey("AlwaysUnloadDLL")
            ' Reads the key's default value through the empty name. Only 1 checks the box.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("AlwaysUnloadDLL", True).GetValue("", 0) = 1 Then
                alwaysunloaddlls.Checked = True
            End If
            ' AutoEndTasks counts as 0 when absent. A stored 1, whether text or number, checks
            ' autoendnonrespon, because the comparison is numeric.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).GetValue("AutoEndTasks", 0) = 1 Then
                autoendnonrespon.Checked = True
            End If
            ' AutoRestartShell is read from the LocalMachine WinLogon key, and only a stored 1
            ' checks restartshellauto.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("CurrentVersion", True).OpenSubKey("WinLogon", True).GetValue("AutoRestartShell", 0) = 1 Then
                restartshellauto.Checked = True
            End If
            ' These timeouts are in milliseconds, read as strings and converted for the sliders.
            ' The defaults are 2000, 20000 and 5000.
            firstbar.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).GetValue("WaitToKillAppTimeout", "2000")
            ' This timeout is read from ControlSet001 under LocalMachine rather than from
            ' CurrentControlSet, and the key is opened with write access like the other
            ' LocalMachine reads here. A stored "20000" sets the slider to 20000 when that lies
            ' within its range.
            secondbar.Value = My.Computer.Registry.LocalMachine.OpenSubKey("System", True).OpenSubKey("ControlSet001", True).OpenSubKey("Control", True).GetValue("WaitToKillServiceTimeout", "20000")
            thirdbar.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Control Panel", True).OpenSubKey("Desktop", True).GetValue("HungAppTimeout", "5000")
            ' These labels copy the slider values after all three are set, so a rejected registry
            ' value shows the slider's designer value.
            first.Text = firstbar.Value
            second.Text = secondbar.Value
            third.Text = thirdbar.Value
            ' Ensures CurrentVersion\Policies\WindowsUpdate exists under the current user. The
            ' returned key is discarded.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).CreateSubKey("WindowsUpdate")
            ' Creates the program's taskbar key so the Space, Network and Vol reads further down
            ' can open it. When those values are absent, their "1" defaults leave the boxes
            ' unchecked.
            My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Taskbar Controller")
            ' Shows "Unavailable" when ProductName is absent.
            os.Text = My.Computer.Registry.LocalMachine.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).OpenSubKey("CurrentVersion", True).GetValue("ProductName", "Unavailable")
            ' Unlike most LocalMachine keys here, this one is opened read-only, so the processor
            ' name shows even without administrator rights. Only the first processor entry is
            ' read. With no default, a missing value leaves the text empty.
            processor.Text = My.Computer.Registry.LocalMachine.OpenSubKey("HARDWARE\DESCRIPTION\System\CentralProcessor\0").GetValue("ProcessorNameString")
            ' Is64BitOperatingSystem describes the operating system, not this process, so a 32-bit
            ' build of the program on 64-bit Windows still shows "64-bit".
            If Environment.Is64BitOperatingSystem = True Then
                Me.systype.Text = "64-bit"
            Else
                Me.systype.Text = "32-bit"
            End If
            ' TotalPhysicalMemory is in bytes. Dividing by 1024^2 gives megabytes, and the
            ' gigabyte figure divides those megabytes by 1024. So 8589934592 bytes shows as "8192
            ' MB/8 GB" and 4294967296 bytes as "4096 MB/4 GB".
            ram.Text = Math.Round(My.Computer.Info.TotalPhysicalMemory / 1024 ^ 2, 0) & " MB/" & Math.Round(My.Computer.Info.TotalPhysicalMemory / 1024 ^ 3, 0) & " GB"
            ' Environment.UserName is the account the process runs under, so a run elevated under
            ' another administrator account shows that account's name.
            username.Text = Environment.UserName
            ' MachineName is the computer's NetBIOS name as the runtime reports it.
            Compname.Text = Environment.MachineName
            ' The default is the string "0", compared numerically with 1, so an absent value
            ' leaves the box unchecked. The next two checks behave the same way.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").GetValue("DisplayLastLogonInfo", "0") = 1 Then
                Me.CheckBox1.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").GetValue("dontdisplaylastusername", "0") = 1 Then
                Me.CheckBox2.Checked = True
            End If
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").GetValue("scforceoption", "0") = 1 Then
                Me.CheckBox3.Checked = True
            End If
            ' This check is inverted: CheckBox4 is checked when shutdownwithoutlogon is 0. The
            ' default "0" means an absent value also checks it.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").GetValue("shutdownwithoutlogon", "0") = 0 Then
                Me.CheckBox4.Checked = True
            End If
            ' Both defaults are empty strings, so with no legal notice stored both fields start
            ' blank.
            TextBox1.Text = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).GetValue("legalnoticecaption", "")
            ' The caption and text both come from the LocalMachine System policy key. It is opened
            ' rather than created, and it exists because earlier reads created it.
            RichTextBox1.Text = My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).OpenSubKey("System", True).GetValue("legalnoticetext", "")
            ' DisableRegistryTools uses a number as its default, while DisableTaskMgr just below
            ' uses the text "0". Both are compared as numbers with 1, so the difference does not
            ' change the result.
            If My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").GetValue("DisableRegistryTools", 0) = 1 Then
                disableregedit.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("System").GetValue("DisableTaskMgr", "0") = 1 Then
                disabletskmngr.Checked = True
            End If
            ' NoControlPanel is read from the LocalMachine policy Explorer key, not the per-user
            ' one. An absent value counts as "0".
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").GetValue("NoControlPanel", "0") = 1 Then
                disablecontrlpanel.Checked = True
            End If
            ' DisableCMD lives under the per-user Software\Policies\Microsoft\Windows\System key,
            ' which CreateSubKey adds here. The Windows key above it is only opened.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).CreateSubKey("System").GetValue("DisableCMD", "0") = 1 Then
                disablecmndprompt.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).CreateSubKey("Explorer").GetValue("NoWinKeys", "0") = 1 Then
                disablewinkeyshortcuts.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Policies", True).CreateSubKey("System").GetValue("NoDispAppearancePage", 0) = 1 Then
                disablecolorandappear.Checked = True
            End If
            ' DisableConfig is compared with the text "1". A DWORD 1 matches too, because the
            ' comparison converts the text to a number.
            If My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE", True).OpenSubKey("Policies", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows NT", True).CreateSubKey("SystemRestore").GetValue("DisableConfig", "0") = "1" Then
                disablesysrestore.Checked = True
            End If
            ' NoTrayItemsDisplay and the HideClock read below are per-user Policies\Explorer
            ' values, and both count as 0 when absent.
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").GetValue("NoTrayItemsDisplay", 0) = 1 Then
                notifyarea.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software").OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).CreateSubKey("Policies").CreateSubKey("Explorer").GetValue("HideClock", 0) = 1 Then
                clockforever.Checked = True
            End If
            ' Stored as text. Only "0" checks the box, and an absent value counts as "1".
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Ultimate Taskbar Controller", True).GetValue("Space", "1") = "0" Then
                space.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Ultimate Taskbar Controller", True).GetValue("Network", "1") = "0" Then
                network.Checked = True
            End If
            If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Ultimate Taskbar Controller", True).GetValue("Vol", "1") = "0" Then
                volume.Checked = True
            End If
            ' The hover delay is read as a string defaulting to "400". val mirrors the slider on
            ' the next line.
            delaytime.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Advanced", True).GetValue("ExtendedUIHoverTime", "400")
            val.Text = delaytime.Value
            ' Taskband is opened, not created. When it does not exist, all six reads fail, the
            ' sliders keep their designer values, and the labels below show those values.
            minthumbnail.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Taskband", True).GetValue("MinThumbSizePx", "200")
            maxthumbnail.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Taskband", True).GetValue("MaxThumbSizePx", "200")
            topmargin.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Taskband", True).GetValue("TopMarginPx", "16")
            bottommargin.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Taskband", True).GetValue("BottomMarginPx", "16")
            leftmargin.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Taskband", True).GetValue("LeftMarginPx", "16")
            rightmargin.Value = My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).OpenSubKey("Microsoft", True).OpenSubKey("Windows", True).OpenSubKey("CurrentVersion", True).OpenSubKey("Explorer", True).OpenSubKey("Taskband", True).GetValue("RightMarginPx", "16")
            slide1.Text = minthumbnail.Value
            slide11.Text = maxthumbnail.Value
            slide2.Text = topmargin.Value
            slide3.Text = bottommargin.Value
            slide4.Text = leftmargin.Value
            slide5.Text = rightmargin.Value
            ' Must follow the SlideshowEnabled read. The duration, battery and photo-selection
            ' controls are enabled only when the slideshow checkbox ended up checked.
            If enableslideshow.Checked = True Then
                sevenonbattery.Enabled = True
                usethosepicswhich.Enabled = True
                slideshowdura.Enabled = True
            Else
                sevenonbattery.Enabled = False
                usethosepicswhich.Enabled = False
                slideshowdura.Enabled = False
            End If
        End If
        ' Runs after every read and outside the Else. showsignout is checked whenever the
        ' StartMenuLogOff policy did not check disabletheability. Neither box is ever unchecked
        ' here.
        If disabletheability.Checked = False Then
            showsignout.Checked = True
        End If
        ' hideall follows the NoClose result read into disabletheabilityofshutdown. It is only
        ' ever set here, never cleared.
        If disabletheabilityofshutdown.Checked = True Then
            hideall.Checked = True
        End If
    End Sub
End Class
