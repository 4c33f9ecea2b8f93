' Offers a restart on closing when a registry flag says tweaks were applied, then clears that
' flag. The experience score label is read from WinSAT assessment XML. Two helpers clear or set
' one bit of the UserPreferencesMask binary value.
Imports System.IO
Imports Microsoft.Win32
Imports System.ServiceProcess
Imports System.Runtime.InteropServices
Imports System.Xml.Linq
Partial Public Class App1
    Inherits System.Windows.Forms.Form

    Private Sub App1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' GetValue yields 0 when Applied is absent, so only a stored 1 prompts.
        If My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").GetValue("Applied", 0) = 1 Then
            If MsgBox("Since you have applied tweaks, we recommend that you restart your computer." & Environment.NewLine & Environment.NewLine & "Do you want to restart now?", MsgBoxStyle.YesNo + MsgBoxStyle.Information) = vbYes Then
                Dim item As Object
                Dim Service As Object

                Service = GetObject("Winmgmts:{impersonationLevel=impersonate,(Debug,Shutdown)}")
                For Each item In Service.InstancesOf("Win32_OperatingSystem")
                    ' Flags 6 combine reboot (2) and forced (4).
                    item.Win32Shutdown(6, 0)
                Next
            End If
        End If
        ' Runs whatever the answer, so the prompt returns only after tweaks are applied again.
        My.Computer.Registry.CurrentUser.OpenSubKey("Software", True).CreateSubKey("Ultimate Windows Tweaker").SetValue("Applied", 0)
    End Sub

    Private Sub ShowExperienceIndex()
        ' Each matching file overwrites the label, so the last one wins; with none the label is
        ' unchanged.
        For Each currentFile As String In IO.Directory.GetFiles("C:\Windows\Performance\WinSAT\DataStore\", "*Formal.Assessment (Initial).WinSAT.xml", SearchOption.TopDirectoryOnly)
            Try
                Dim assessment As XDocument = XDocument.Load(currentFile, LoadOptions.SetBaseUri)
                ' Without a SystemScore element this is Nothing, leaving a blank score.
                Dim systemScore = (From el In assessment.Descendants("SystemScore") Select el.Value).FirstOrDefault
                wei.Text = systemScore & " Windows Experience Index"
            Catch ex As Exception
                wei.Text = "Not Available"
            End Try
        Next
    End Sub


    Private Sub ClearAnimationBit()
        Dim mask As Byte() = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "UserPreferencesMask", Nothing)
        ' Clears only bit 0x02 of the fifth byte, e.g. 0x12 becomes 0x10.
        mask(4) = mask(4) And Not &H2
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "UserPreferencesMask", mask)
    End Sub
    Private Sub SetAnimationBit()
        Dim mask As Byte() = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "UserPreferencesMask", Nothing)
        ' Sets that bit, e.g. 0x10 becomes 0x12.
        mask(4) = mask(4) Or &H2
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\Desktop", "UserPreferencesMask", mask)
    End Sub


End Class
