' Writes the form's desktop right-click menu choices, taken from its check boxes and position
' combo boxes, into the registry when the apply item is clicked. Most entries are a subkey of
' HKCR\DesktopBackground\Shell with an Icon value, a Position value and a Command subkey whose
' default value is the command line. A checked box writes or rewrites its subkey, and an unchecked
' one deletes its tree. The five Defender items work differently: each is a command stored under
' HKLM's Explorer CommandStore\Shell, and one WindowsDefender cascading entry lists the checked
' ones in its semicolon-separated SubCommands value. The blocks run in a fixed order inside one
' handler, and the Defender list edits rely on a snapshot of SubCommands taken before any of those
' blocks run.
Imports System.IO
Imports Microsoft.VisualBasic.VBMath
Imports System.Security.Cryptography
Imports System.Threading
Imports System.Drawing.Imaging
Imports System.Drawing
Imports System.ComponentModel

Partial Public Class App1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads every check box and combo box at the moment of the click and writes the matching
    ''' registry state. It reads existing registry values only to build the Defender SubCommands
    ''' list. Applying twice with the same choices gives the same result, because values are
    ''' overwritten and a Defender name that is already listed is not appended again. Writes to HKCR
    ''' and HKLM need rights to those hives. Without them, every write throws and is skipped by the
    ''' handler below.
    ''' </summary>
    Private Sub contextmenuapply_Click(sender As Object, e As EventArgs) Handles contextmenuapply.Click
        ' Any statement that fails is skipped and the next one runs. This covers a key OpenSubKey
        ' cannot find, a write denied to HKCR or HKLM, and a combo box with nothing selected.
        ' Every later block still runs, and so does the closing notification, which tells from Err
        ' whether a statement failed.
        On Error Resume Next
        ' Each standalone entry follows one pattern: a subkey named after the entry, an Icon
        ' value, a Command subkey whose default value (the empty value name) is the command line,
        ' and a Position value read from that entry's own combo box.
        If createrestorecontext.Checked = True Then
            ' Each statement reopens DesktopBackground\Shell by itself. CreateSubKey opens the
            ' entry when it already exists, so applying again overwrites the values instead of
            ' failing. If the Shell key cannot be opened for writing, OpenSubKey returns Nothing,
            ' the chained call throws, and the statement is skipped.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Create Restore Point").SetValue("Icon", "SystemPropertiesProtection.exe", Microsoft.Win32.RegistryValueKind.String)
            ' The command runs the script through WScript from the fixed path C:\RestorePoint.vbs,
            ' which the file write below fills. The menu command and the write must keep the same
            ' path.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Create Restore Point").CreateSubKey("Command").SetValue("", "WScript C:\RestorePoint.vbs", Microsoft.Win32.RegistryValueKind.String)
            ' Position is written after the icon and command. If the combo box has no selection,
            ' SelectedItem.ToString throws, and the entry still exists with its icon and command
            ' but has no Position.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Create Restore Point").SetValue("Position", cbcreatecontext.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
            ' The script text comes from the RestorePoint resource and is rewritten on every apply.
            ' Unchecking the option deletes only the registry key, not this file.
            IO.File.WriteAllText("C:\RestorePoint.vbs", My.Resources.RestorePoint)
        Else
            ' Passing False to DeleteSubKeyTree means a missing entry is not an error. Unchecking
            ' an item that was never applied therefore leaves Err untouched.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Create Restore Point", False)
        End If

        ' This runs only when at least one Defender item is checked. CreateSubKey makes the
        ' WindowsDefender key on the first apply, so its Position is set then too.
        If (wdopen.Checked = True) Or (wdsettings.Checked = True) Or (wdupdate.Checked = True) Or (wdquickscan.Checked = True) Or (wdfullscan.Checked = True) Then
            ' Position is written only here, once per apply, before the per-item blocks. When
            ' cbdefender has no selection, ToString throws after CreateSubKey has already run, so
            ' the key exists but gets no Position.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender").SetValue("Position", cbdefender.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        End If

        ' God Mode follows the standalone pattern and takes its icon from control.exe.
        If godmode.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("God Mode").SetValue("Icon", "control.exe", Microsoft.Win32.RegistryValueKind.String)
            ' The command passes explorer a shell::: path built from a class identifier in braces,
            ' so the entry opens that shell folder rather than a file.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("God Mode").CreateSubKey("Command").SetValue("", "explorer shell:::{ED7BA470-8E54-465E-825C-99712043E01C}", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("God Mode").SetValue("Position", cbgodmode.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            ' Deleting the tree also removes the Command subkey, so no separate delete is needed
            ' for it.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("God Mode", False)
        End If

        If restartdesktop.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Restart").SetValue("Icon", "imageres.dll,101", Microsoft.Win32.RegistryValueKind.String)
            ' The -r switch restarts the machine and -t 00 sets a zero-second wait, so choosing
            ' the entry restarts it at once.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Restart").CreateSubKey("Command").SetValue("", "Shutdown.exe -r -t 00", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Restart").SetValue("Position", cbrestart.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Restart", False)
        End If

        If shutdowndesktop.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Shutdown").SetValue("Icon", "imageres.dll,100", Microsoft.Win32.RegistryValueKind.String)
            ' The -s switch shuts the machine down instead of restarting it, and the zero timeout
            ' again means no delay.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Shutdown").CreateSubKey("Command").SetValue("", "Shutdown.exe -s -t 00", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Shutdown").SetValue("Position", cbshutdown.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Shutdown", False)
        End If

        ' Clear Clipboard is the only standalone entry written without an Icon value; it gets only
        ' a command and a Position.
        If clearclipboard.Checked = True Then
            ' The command pipes the output of echo off, which prints nothing, into clip, so the
            ' clipboard is left holding empty text.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Clear Clipboard").CreateSubKey("Command").SetValue("", "cmd.exe /c echo off | clip", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Clear Clipboard").SetValue("Position", cbclearclip.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Clear Clipboard", False)
        End If


        ' This snapshot of the Defender list is taken once, before any of the five blocks below
        ' edit it. The Contains checks read this copy, so a name appended by an earlier block is
        ' not seen by later checks. A missing value reads as "", so Contains finds nothing. No one
        ' of the five names is a substring of another, so each check matches only its own name.
        ' CreateSubKey here creates WindowsDefender even when no Defender item is checked, and the
        ' final delete removes it again in that case.
        Dim subCommands As String = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender").GetValue("SubCommands", "")

        ' This one writable handle serves every SubCommands read and write below, while the rest
        ' of the method reopens the Shell key for each statement. It is opened after the key was
        ' created above, so it is Nothing only when the open itself fails. In that case every
        ' defenderKey statement throws and is skipped.
        Dim defenderKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).OpenSubKey("WindowsDefender", True)

        ' Each Defender item has two halves: a command under HKLM CommandStore\Shell, keyed by its
        ' WD- name, and that same name listed in the SubCommands value of the HKCR WindowsDefender
        ' key. The two names must match exactly.
        If wdopen.Checked = True Then
            ' The default value of the CommandStore key is the text the submenu item shows.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-Open").SetValue("", ("Open"), Microsoft.Win32.RegistryValueKind.String)
            ' HasLUAShield is written as an empty string. Only Open and Settings get it; Update,
            ' Quick Scan and Full Scan do not.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-Open").SetValue("HasLUAShield", "", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-Open").SetValue("Icon", ("%ProgramFiles%\Windows Defender\EppManifest.dll"), Microsoft.Win32.RegistryValueKind.String)
            ' This is the only one of the five commands written as a bare unquoted path with no
            ' switch. The other four quote the executable path and add a switch.
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-Open").CreateSubKey("command").SetValue("", ("C:\Program Files\Windows Defender\MSASCui.exe"), Microsoft.Win32.RegistryValueKind.String)

            ' This bare CreateSubKey makes sure the cascading key exists and discards its result.
            ' The next two lines reopen the key to set Icon and MUIVerb, the label the cascading
            ' entry shows. Every checked Defender block rewrites these same two values.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender")
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender").SetValue("Icon", ("%ProgramFiles%\Windows Defender\EppManifest.dll"), Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender").SetValue("MUIVerb", ("Windows Defender"), Microsoft.Win32.RegistryValueKind.String)

            ' A name already listed takes the empty branch, so applying again does not duplicate
            ' it.
            If subCommands.Contains("WD-Open") = True Then

            Else
                ' GetValue returns Nothing when the value is missing, and VB compares Nothing as
                ' equal to "". A missing list and an empty list both start with the bare name and
                ' no leading separator.
                If defenderKey.GetValue("SubCommands") = "" Then
                    defenderKey.SetValue("SubCommands", ("WD-Open"), Microsoft.Win32.RegistryValueKind.String)
                Else
                    ' Appends to the current value, not to the snapshot. Example: start with no
                    ' value and check Open and Update. This block writes WD-Open, the Settings
                    ' removal leaves it unchanged, and the Update block appends to give
                    ' WD-Open;WD-Update.
                    defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands") & (";WD-Open"), Microsoft.Win32.RegistryValueKind.String)
                End If
            End If
        Else
            ' Removal first strips ";WD-Open" to cover any position after the first, then strips
            ' the bare name to cover the first position, and the separator it leaves in front. From
            ' "WD-Open;WD-Update" the second step leaves "WD-Update". A missing value counts as "".
            defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands", "").ToString.Replace(";WD-Open", ""), Microsoft.Win32.RegistryValueKind.String)
            ' GetValue needs no default here because the line above has just written the value.
            defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands").ToString.Replace("WD-Open", "").TrimStart(";"c), Microsoft.Win32.RegistryValueKind.String)
        End If

        ' Settings uses the same HKLM layout as Open, but its command quotes the executable path
        ' and passes -Settings.
        If wdsettings.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-Settings").SetValue("", ("Settings"), Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-Settings").SetValue("HasLUAShield", "", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-Settings").SetValue("Icon", ("%ProgramFiles%\Windows Defender\EppManifest.dll"), Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-Settings").CreateSubKey("command").SetValue("", """C:\Program Files\Windows Defender\MSASCui.exe"" -Settings", Microsoft.Win32.RegistryValueKind.String)

            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender")
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender").SetValue("Icon", ("%ProgramFiles%\Windows Defender\EppManifest.dll"), Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender").SetValue("MUIVerb", ("Windows Defender"), Microsoft.Win32.RegistryValueKind.String)

            If subCommands.Contains("WD-Settings") = True Then

            Else
                If defenderKey.GetValue("SubCommands") = "" Then
                    defenderKey.SetValue("SubCommands", ("WD-Settings"), Microsoft.Win32.RegistryValueKind.String)
                Else
                    defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands") & (";WD-Settings"), Microsoft.Win32.RegistryValueKind.String)
                End If
            End If
        Else
            ' Removal runs even when the name was never listed. Both Replace calls then find
            ' nothing, and the value is written back unchanged, so each unchecked item still
            ' writes SubCommands on every apply. From WD-Open;WD-Settings;WD-Update, the first
            ' Replace alone gives WD-Open;WD-Update.
            defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands", "").ToString.Replace(";WD-Settings", ""), Microsoft.Win32.RegistryValueKind.String)
            defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands").ToString.Replace("WD-Settings", "").TrimStart(";"c), Microsoft.Win32.RegistryValueKind.String)
        End If

        ' Update, Quick Scan and Full Scan differ from Settings only in their label and switch,
        ' and in having no HasLUAShield value.
        If wdupdate.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-Update").SetValue("", ("Update"), Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-Update").SetValue("Icon", ("%ProgramFiles%\Windows Defender\EppManifest.dll"), Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-Update").CreateSubKey("command").SetValue("", """C:\Program Files\Windows Defender\MSASCui.exe"" -Update", Microsoft.Win32.RegistryValueKind.String)

            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender")
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender").SetValue("Icon", ("%ProgramFiles%\Windows Defender\EppManifest.dll"), Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender").SetValue("MUIVerb", ("Windows Defender"), Microsoft.Win32.RegistryValueKind.String)

            If subCommands.Contains("WD-Update") = True Then

            Else
                If defenderKey.GetValue("SubCommands") = "" Then
                    defenderKey.SetValue("SubCommands", ("WD-Update"), Microsoft.Win32.RegistryValueKind.String)
                Else
                    defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands") & (";WD-Update"), Microsoft.Win32.RegistryValueKind.String)
                End If
            End If
        Else
            defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands", "").ToString.Replace(";WD-Update", ""), Microsoft.Win32.RegistryValueKind.String)
            ' TrimStart removes all leading semicolons at once, so after this step the value never
            ' begins with a separator.
            defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands").ToString.Replace("WD-Update", "").TrimStart(";"c), Microsoft.Win32.RegistryValueKind.String)
        End If

        If wdquickscan.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-QuickScan").SetValue("", ("Quick Scan"), Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-QuickScan").SetValue("Icon", ("%ProgramFiles%\Windows Defender\EppManifest.dll"), Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-QuickScan").CreateSubKey("command").SetValue("", """C:\Program Files\Windows Defender\MSASCui.exe"" -QuickScan", Microsoft.Win32.RegistryValueKind.String)

            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender")
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender").SetValue("Icon", ("%ProgramFiles%\Windows Defender\EppManifest.dll"), Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender").SetValue("MUIVerb", ("Windows Defender"), Microsoft.Win32.RegistryValueKind.String)

            ' Quick Scan is appended after whatever names are already present. New names added in
            ' one apply follow block order, and older names stay in front.
            If subCommands.Contains("WD-QuickScan") = True Then

            Else
                If defenderKey.GetValue("SubCommands") = "" Then
                    defenderKey.SetValue("SubCommands", ("WD-QuickScan"), Microsoft.Win32.RegistryValueKind.String)
                Else
                    defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands") & (";WD-QuickScan"), Microsoft.Win32.RegistryValueKind.String)
                End If
            End If
        Else
            defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands", "").ToString.Replace(";WD-QuickScan", ""), Microsoft.Win32.RegistryValueKind.String)
            ' When Quick Scan sits between two names, the first Replace removes it together with
            ' its leading separator, and the second Replace finds nothing left to change.
            defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands").ToString.Replace("WD-QuickScan", "").TrimStart(";"c), Microsoft.Win32.RegistryValueKind.String)
        End If

        If wdfullscan.Checked = True Then
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-FullScan").SetValue("", ("Full Scan"), Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-FullScan").SetValue("Icon", ("%ProgramFiles%\Windows Defender\EppManifest.dll"), Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\CommandStore\Shell", True).CreateSubKey("WD-FullScan").CreateSubKey("command").SetValue("", """C:\Program Files\Windows Defender\MSASCui.exe"" -FullScan", Microsoft.Win32.RegistryValueKind.String)

            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender")
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender").SetValue("Icon", ("%ProgramFiles%\Windows Defender\EppManifest.dll"), Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("WindowsDefender").SetValue("MUIVerb", ("Windows Defender"), Microsoft.Win32.RegistryValueKind.String)

            ' Full Scan is the last block to append, so a newly checked Full Scan always ends up
            ' at the end of the list.
            If subCommands.Contains("WD-FullScan") = True Then

            Else
                If defenderKey.GetValue("SubCommands") = "" Then
                    defenderKey.SetValue("SubCommands", ("WD-FullScan"), Microsoft.Win32.RegistryValueKind.String)
                Else
                    defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands") & (";WD-FullScan"), Microsoft.Win32.RegistryValueKind.String)
                End If
            End If
        Else
            defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands", "").ToString.Replace(";WD-FullScan", ""), Microsoft.Win32.RegistryValueKind.String)
            ' After this last removal pair, the list holds the checked names that were already
            ' listed or just appended, plus any other names the value already held.
            defenderKey.SetValue("SubCommands", defenderKey.GetValue("SubCommands").ToString.Replace("WD-FullScan", "").TrimStart(";"c), Microsoft.Win32.RegistryValueKind.String)
        End If

        ' When exactly one item is checked, SubCommands is overwritten with that single name.
        ' These blocks are mutually exclusive, so at most one of them runs.
        If wdopen.Checked = True And wdsettings.Checked = False And wdupdate.Checked = False And wdquickscan.Checked = False And wdfullscan.Checked = False Then
            ' Overwriting here also drops anything else the value held before, such as names that
            ' are not among these five.
            defenderKey.SetValue("SubCommands", ("WD-Open"), Microsoft.Win32.RegistryValueKind.String)
        End If
        If wdopen.Checked = False And wdsettings.Checked = False And wdupdate.Checked = True And wdquickscan.Checked = False And wdfullscan.Checked = False Then
            defenderKey.SetValue("SubCommands", ("WD-Update"), Microsoft.Win32.RegistryValueKind.String)
        End If
        If wdopen.Checked = False And wdsettings.Checked = True And wdupdate.Checked = False And wdquickscan.Checked = False And wdfullscan.Checked = False Then
            defenderKey.SetValue("SubCommands", ("WD-Settings"), Microsoft.Win32.RegistryValueKind.String)
        End If
        If wdopen.Checked = False And wdsettings.Checked = False And wdupdate.Checked = False And wdquickscan.Checked = True And wdfullscan.Checked = False Then
            defenderKey.SetValue("SubCommands", ("WD-QuickScan"), Microsoft.Win32.RegistryValueKind.String)
        End If
        If wdopen.Checked = False And wdsettings.Checked = False And wdupdate.Checked = False And wdquickscan.Checked = False And wdfullscan.Checked = True Then
            defenderKey.SetValue("SubCommands", ("WD-FullScan"), Microsoft.Win32.RegistryValueKind.String)
        End If

        ' With nothing checked, the whole cascading key is deleted, including the SubCommands
        ' edited above and its Icon, MUIVerb and Position. The five HKLM CommandStore entries
        ' written in earlier applies stay in place, because nothing in this method deletes them.
        If wdopen.Checked = False And wdsettings.Checked = False And wdupdate.Checked = False And wdquickscan.Checked = False And wdfullscan.Checked = False Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("WindowsDefender", False)
        End If

        ' From here on, every entry is standalone again and takes its icon from index 0 of its own
        ' executable.
        If calculator.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Calculator").SetValue("Icon", "calc.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Calculator").CreateSubKey("Command").SetValue("", "calc.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Calculator").SetValue("Position", cbcalculator.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Calculator", False)
        End If

        ' The subkey name Command Prompt contains a space, like several entries below. It is
        ' passed whole as the subkey name, and it must be repeated exactly in the delete branch.
        If cmd.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Command Prompt").SetValue("Icon", "cmd.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Command Prompt").CreateSubKey("Command").SetValue("", "cmd.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Command Prompt").SetValue("Position", cbcmd.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Command Prompt", False)
        End If

        If iecontext.Checked = True Then
            ' The icon is given through an environment-variable path, while the command is the
            ' bare name iexplore.exe. The two are written separately, so changing one does not
            ' change the other.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Internet Explorer").SetValue("Icon", "%ProgramFiles(x86)%\Internet Explorer\iexplore.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Internet Explorer").CreateSubKey("Command").SetValue("", "iexplore.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Internet Explorer").SetValue("Position", cbie.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Internet Explorer", False)
        End If

        If magnifier.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Magnifier").SetValue("Icon", "magnify.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Magnifier").CreateSubKey("Command").SetValue("", "magnify.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Magnifier").SetValue("Position", cbmagnifier.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Magnifier", False)
        End If

        If narrator.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Narrator").SetValue("Icon", "narrator.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Narrator").CreateSubKey("Command").SetValue("", "narrator.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Narrator").SetValue("Position", cbnarrator.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Narrator", False)
        End If

        If notepad.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Notepad").SetValue("Icon", "notepad.exe,0", Microsoft.Win32.RegistryValueKind.String)
            ' The command spells Notepad.exe with different capitals from the icon's notepad.exe.
            ' Windows file names are not case-sensitive, so both name the same file.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Notepad").CreateSubKey("Command").SetValue("", "Notepad.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Notepad").SetValue("Position", cbnotepad.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Notepad", False)
        End If

        If onscreen.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("On-Screen Keyboard").SetValue("Icon", "osk.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("On-Screen Keyboard").CreateSubKey("Command").SetValue("", "osk.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("On-Screen Keyboard").SetValue("Position", cbonscreen.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("On-Screen Keyboard", False)
        End If

        If paint1.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Paint").SetValue("Icon", "mspaint.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Paint").CreateSubKey("Command").SetValue("", "mspaint.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Paint").SetValue("Position", cbpaint.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Paint", False)
        End If

        If powershell.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Powershell").SetValue("Icon", "Powershell.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Powershell").CreateSubKey("Command").SetValue("", "Powershell.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Powershell").SetValue("Position", cbpowershell.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Powershell", False)
        End If

        If regedit.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Registry Editor").SetValue("Icon", "regedit.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Registry Editor").CreateSubKey("Command").SetValue("", "regedit.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Registry Editor").SetValue("Position", cbregedit.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Registry Editor", False)
        End If

        If remotedesktop.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Remote Desktop").SetValue("Icon", "mstsc.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Remote Desktop").CreateSubKey("Command").SetValue("", "mstsc.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Remote Desktop").SetValue("Position", cbremote.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Remote Desktop", False)
        End If

        If resmon.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Resource Monitor").SetValue("Icon", "perfmon.exe,0", Microsoft.Win32.RegistryValueKind.String)
            ' Resource Monitor is started through perfmon.exe with the /res switch, and its icon
            ' comes from perfmon.exe as well.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Resource Monitor").CreateSubKey("Command").SetValue("", "perfmon.exe /res", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Resource Monitor").SetValue("Position", cbresmon.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Resource Monitor", False)
        End If

        If snipping.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Snipping Tool").SetValue("Icon", "snippingtool.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Snipping Tool").CreateSubKey("Command").SetValue("", "snippingtool.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Snipping Tool").SetValue("Position", cbsnipping.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Snipping Tool", False)
        End If

        If soundrecorder.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Sound Recorder").SetValue("Icon", "soundrecorder.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Sound Recorder").CreateSubKey("Command").SetValue("", "soundrecorder.exe", Microsoft.Win32.RegistryValueKind.String)
            ' Each entry reads its own combo box, here the one named cbsoundrecor. A new entry
            ' needs its own control wired in the same way.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Sound Recorder").SetValue("Position", cbsoundrecor.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Sound Recorder", False)
        End If

        If stickynotes.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Sticky Notes").SetValue("Icon", "StikyNot.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Sticky Notes").CreateSubKey("Command").SetValue("", "StikyNot.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Sticky Notes").SetValue("Position", cbstickynotes.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Sticky Notes", False)
        End If

        If taskmgr.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Task Manager").SetValue("Icon", "taskmgr.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Task Manager").CreateSubKey("Command").SetValue("", "taskmgr.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Task Manager").SetValue("Position", cbtaskmgr.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Task Manager", False)
        End If

        ' This entry opens rstrui.exe directly, unlike the Create Restore Point entry at the top
        ' of the method, which runs the written script.
        If systemrestore.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("System Restore").SetValue("Icon", "rstrui.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("System Restore").CreateSubKey("Command").SetValue("", "rstrui.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("System Restore").SetValue("Position", cbsystemrestore.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("System Restore", False)
        End If

        If explorer.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Windows Explorer").SetValue("Icon", "explorer.exe,0", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Windows Explorer").CreateSubKey("Command").SetValue("", "explorer.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Windows Explorer").SetValue("Position", cbexplorer.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Windows Explorer", False)
        End If

        If wmp.Checked = True Then
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Windows Media Player").SetValue("Icon", "%ProgramFiles(x86)%\Windows Media Player\wmplayer.exe,0", Microsoft.Win32.RegistryValueKind.String)
            ' The icon points under the ProgramFiles(x86) variable, while the command uses a fixed
            ' C:\Program Files path. The two paths are written independently, so each must be kept
            ' up to date on its own.
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Windows Media Player").CreateSubKey("Command").SetValue("", "C:\Program Files\Windows Media Player\wmplayer.exe", Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Windows Media Player").SetValue("Position", cbwmp.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
        Else
            My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Windows Media Player", False)
        End If

        ' The tray icon is made visible before ShowAppliedBalloon is called, so it is on screen
        ' when the notification is requested.
        NotifyIcon1.Visible = True
        ' Err still holds the last error that was skipped, if there was one.
        ShowAppliedBalloon(Err.Number <> 0)
    End Sub

End Class
