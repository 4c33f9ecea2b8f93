' Applies desktop and context-menu tweaks from the form's controls to the registry, and keeps each
' position combo box enabled only while its checkbox is ticked. The apply button writes the
' desktop view mode and icon size under the current user's Shell Bags key. It then adds or removes
' fourteen app launchers under the desktop background shell menu, one per checkbox, and ends every
' running EXPLORER process, waiting for each to exit. The CheckedChanged handlers only toggle
' Enabled, so a combo box keeps its selection while disabled and that selection is read again on
' the next apply. The animation buttons call ClearAnimationBit or SetAnimationBit and then show a
' sign-out notice.
Imports Microsoft.Win32
Partial Public Class App1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Steps run in a fixed order: view mode, icon size, each menu entry in turn, then the Explorer
	''' shutdown and the balloon. An exception in any registry call stops the handler there, so
	''' later entries are not written and Explorer is not touched.
	''' </summary>
	Private Sub modernclick_Click(sender As Object, e As EventArgs) Handles modernclick.Click
		If convertintoTiles.Checked = True Then

			' A ticked tiles box writes LogicalViewMode 2 and an unticked one writes 3, both as
			' DWORD. The Bags\1\Desktop key must already exist. OpenSubKey returns Nothing for a
			' missing key, and the chained SetValue would then throw before any later step runs.
			My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\Shell\Bags\1\Desktop", True).SetValue("LogicalViewMode", 2, Microsoft.Win32.RegistryValueKind.DWord)
		Else

			My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\Shell\Bags\1\Desktop", True).SetValue("LogicalViewMode", 3, Microsoft.Win32.RegistryValueKind.DWord)
		End If

		' The trackbar value is stored as it is, so the trackbar's own range is the range written.
		' For example, a thumb at 48 writes IconSize = 48.
		My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\Shell\Bags\1\Desktop", True).SetValue("IconSize", iconsize.Value, Microsoft.Win32.RegistryValueKind.DWord)



		If modreadinglist.Checked = True Then
			' A ticked entry becomes a verb key named after the app, with a Command subkey. The
			' subkey's default value (the empty name) holds the command line, which hands
			' explorer.exe the app's protocol URI. CreateSubKey opens a key that already exists,
			' so applying twice still leaves a single entry.
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Reading List").CreateSubKey("Command").SetValue("", "explorer.exe windowsreadinglist://", Microsoft.Win32.RegistryValueKind.String)

			' With no position selected the entry is added without one, as on the desktop menu page.
			If cbreadinglist.SelectedItem IsNot Nothing Then My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Reading List").SetValue("Position", cbreadinglist.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
		Else

			' Passing False to DeleteSubKeyTree means a missing entry raises no exception.
			' Applying with the box unticked therefore works whether or not the entry was ever
			' added. Removing the tree also removes the Command subkey and any Position value.
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Reading List", False)
		End If


		If modStore.Checked = True Then
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Store").CreateSubKey("Command").SetValue("", "explorer.exe ms-windows-store://", Microsoft.Win32.RegistryValueKind.String)

			' This follows the same pattern as Reading List. If no position is selected, a
			' Position value written by an earlier apply stays in place, because the existing key
			' is reopened rather than recreated.
			If cbstore.SelectedItem IsNot Nothing Then My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Store").SetValue("Position", cbstore.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
		Else

			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Store", False)
		End If


		If modVideo.Checked = True Then
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Video").CreateSubKey("Command").SetValue("", "explorer.exe microsoftvideo://", Microsoft.Win32.RegistryValueKind.String)

			If cbvideo.SelectedItem IsNot Nothing Then My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Video").SetValue("Position", cbvideo.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
		Else

			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Video", False)
		End If


		If modCalender.Checked = True Then
			' The key name Calender is spelled the same way in the create, position and delete
			' calls. Changing one spelling without the others would leave entries that unticking
			' no longer removes.
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Calender").CreateSubKey("Command").SetValue("", "explorer.exe wlcalendar://", Microsoft.Win32.RegistryValueKind.String)

			If cbcalender.SelectedItem IsNot Nothing Then My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Calender").SetValue("Position", cbcalender.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
		Else

			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Calender", False)
		End If


		If modSports.Checked = True Then
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Sports").CreateSubKey("Command").SetValue("", "explorer.exe bingsports://", Microsoft.Win32.RegistryValueKind.String)

			If cbsports.SelectedItem IsNot Nothing Then My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Sports").SetValue("Position", cbsports.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
		Else

			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Sports", False)
		End If


		If modweather.Checked = True Then
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Weather").CreateSubKey("Command").SetValue("", "explorer.exe bingweather://", Microsoft.Win32.RegistryValueKind.String)

			If cbweather.SelectedItem IsNot Nothing Then My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Weather").SetValue("Position", cbweather.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
		Else

			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Weather", False)
		End If


		If modgames.Checked = True Then
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Games").CreateSubKey("Command").SetValue("", "explorer.exe xboxgames://", Microsoft.Win32.RegistryValueKind.String)

			If cbgames.SelectedItem IsNot Nothing Then My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Games").SetValue("Position", cbgames.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
		Else

			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Games", False)
		End If


		If modfinance.Checked = True Then
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Finance").CreateSubKey("Command").SetValue("", "explorer.exe bingfinance://", Microsoft.Win32.RegistryValueKind.String)

			If cbfinance.SelectedItem IsNot Nothing Then My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Finance").SetValue("Position", cbfinance.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
		Else

			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Finance", False)
		End If


		If modmusic.Checked = True Then
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Music").CreateSubKey("Command").SetValue("", "explorer.exe microsoftmusic://", Microsoft.Win32.RegistryValueKind.String)

			If cbmusic.SelectedItem IsNot Nothing Then My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Music").SetValue("Position", cbmusic.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
		Else

			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Music", False)
		End If


		If modmail.Checked = True Then
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Mail").CreateSubKey("Command").SetValue("", "explorer.exe ms-mail://", Microsoft.Win32.RegistryValueKind.String)

			If cbmail.SelectedItem IsNot Nothing Then My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Mail").SetValue("Position", cbmail.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
		Else

			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Mail", False)
		End If


		If modpeople.Checked = True Then
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("People").CreateSubKey("Command").SetValue("", "explorer.exe wlpeople://", Microsoft.Win32.RegistryValueKind.String)

			If cbpeople.SelectedItem IsNot Nothing Then My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("People").SetValue("Position", cbpeople.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
		Else

			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("People", False)
		End If


		If modmaps.Checked = True Then
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Maps").CreateSubKey("Command").SetValue("", "explorer.exe bingmaps://", Microsoft.Win32.RegistryValueKind.String)

			If cbmaps.SelectedItem IsNot Nothing Then My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Maps").SetValue("Position", cbmaps.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
		Else

			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Maps", False)
		End If


		If modtravel.Checked = True Then
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Travel").CreateSubKey("Command").SetValue("", "explorer.exe bingtravel://", Microsoft.Win32.RegistryValueKind.String)

			If cbtravel.SelectedItem IsNot Nothing Then My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("Travel").SetValue("Position", cbtravel.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
		Else

			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("Travel", False)
		End If


		If modnews.Checked = True Then
			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("News").CreateSubKey("Command").SetValue("", "explorer.exe bingnews://", Microsoft.Win32.RegistryValueKind.String)

			If cbnews.SelectedItem IsNot Nothing Then My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).CreateSubKey("News").SetValue("Position", cbnews.SelectedItem.ToString, Microsoft.Win32.RegistryValueKind.String)
		Else

			My.Computer.Registry.ClassesRoot.OpenSubKey("DesktopBackground\Shell", True).DeleteSubKeyTree("News", False)
		End If


		' Kill only starts termination, so each process is polled until HasExited is true.
		' DoEvents keeps the form handling messages during the wait. A process that does not exit
		' keeps the handler in this loop.
		For Each p As Process In Process.GetProcessesByName("EXPLORER")
			p.Kill()
			While p.HasExited = False
				Application.DoEvents()
			End While
		Next p

		' ShowBalloonTip shows nothing while the tray icon is hidden, so the icon is made visible
		' first. The 10000 is the timeout in milliseconds.
		If NotifyIcon1.Visible = False Then
			NotifyIcon1.Visible = True
		End If
		NotifyIcon1.ShowBalloonTip(10000, "You're done!", "You have successfully applied the tweaks!", ToolTipIcon.Info)

	End Sub


	''' <summary>
	''' Each CheckedChanged handler below makes its position combo box usable only while its
	''' checkbox is ticked. A disabled box keeps its SelectedItem, but the apply handler's delete
	''' branch never reads it.
	''' </summary>
	Private Sub modnews_CheckedChanged(sender As Object, e As EventArgs) Handles modnews.CheckedChanged
		If modnews.Checked = False Then
			cbnews.Enabled = False
		Else
			cbnews.Enabled = True
		End If
	End Sub


	Private Sub modtravel_CheckedChanged(sender As Object, e As EventArgs) Handles modtravel.CheckedChanged
		If modtravel.Checked = False Then
			cbtravel.Enabled = False
		Else
			cbtravel.Enabled = True
		End If
	End Sub

	Private Sub modmaps_CheckedChanged(sender As Object, e As EventArgs) Handles modmaps.CheckedChanged
		If modmaps.Checked = False Then
			cbmaps.Enabled = False
		Else
			cbmaps.Enabled = True
		End If
	End Sub


	Private Sub modpeople_CheckedChanged(sender As Object, e As EventArgs) Handles modpeople.CheckedChanged
		If modpeople.Checked = False Then
			cbpeople.Enabled = False
		Else
			cbpeople.Enabled = True
		End If
	End Sub


	Private Sub modmail_CheckedChanged(sender As Object, e As EventArgs) Handles modmail.CheckedChanged
		If modmail.Checked = False Then
			cbmail.Enabled = False
		Else
			cbmail.Enabled = True
		End If
	End Sub


	Private Sub modmusic_CheckedChanged(sender As Object, e As EventArgs) Handles modmusic.CheckedChanged
		If modmusic.Checked = False Then
			cbmusic.Enabled = False
		Else
			cbmusic.Enabled = True
		End If
	End Sub


	Private Sub modfinance_CheckedChanged(sender As Object, e As EventArgs) Handles modfinance.CheckedChanged
		If modfinance.Checked = False Then
			cbfinance.Enabled = False
		Else
			cbfinance.Enabled = True
		End If
	End Sub


	Private Sub modgames_CheckedChanged(sender As Object, e As EventArgs) Handles modgames.CheckedChanged
		If modgames.Checked = False Then
			cbgames.Enabled = False
		Else
			cbgames.Enabled = True
		End If
	End Sub


	Private Sub modweather_CheckedChanged(sender As Object, e As EventArgs) Handles modweather.CheckedChanged
		If modweather.Checked = False Then
			cbweather.Enabled = False
		Else
			cbweather.Enabled = True
		End If
	End Sub


	Private Sub modSports_CheckedChanged(sender As Object, e As EventArgs) Handles modSports.CheckedChanged
		If modSports.Checked = False Then
			cbsports.Enabled = False
		Else
			cbsports.Enabled = True
		End If
	End Sub


	Private Sub modCalender_CheckedChanged(sender As Object, e As EventArgs) Handles modCalender.CheckedChanged
		If modCalender.Checked = False Then
			cbcalender.Enabled = False
		Else
			cbcalender.Enabled = True
		End If
	End Sub


	Private Sub modVideo_CheckedChanged(sender As Object, e As EventArgs) Handles modVideo.CheckedChanged
		If modVideo.Checked = False Then
			cbvideo.Enabled = False
		Else
			cbvideo.Enabled = True
		End If
	End Sub


	Private Sub modStore_CheckedChanged(sender As Object, e As EventArgs) Handles modStore.CheckedChanged
		If modStore.Checked = False Then
			cbstore.Enabled = False
		Else
			cbstore.Enabled = True
		End If
	End Sub

	Private Sub modreadinglist_CheckedChanged(sender As Object, e As EventArgs) Handles modreadinglist.CheckedChanged
		If modreadinglist.Checked = False Then
			cbreadinglist.Enabled = False
		Else
			cbreadinglist.Enabled = True
		End If
	End Sub

	''' <summary>
	''' Scroll fires as the thumb moves, so the label follows the value the apply button will write.
	''' The Integer is converted to text implicitly.
	''' </summary>
	Private Sub iconsize_Scroll(sender As Object, e As EventArgs) Handles iconsize.Scroll
		currenticonsize.Text = iconsize.Value
	End Sub

	''' <summary>
	''' ClearAnimationBit makes the change. The balloon tells the user a sign-out and sign-in is
	''' needed, and unlike the apply handler this one does not end Explorer.
	''' </summary>
	Private Sub disableAnimations_Click(sender As Object, e As EventArgs) Handles disableAnimations.Click
		ClearAnimationBit()
		NotifyIcon1.Visible = True
		NotifyIcon1.ShowBalloonTip(10000, "Success!", "To see changes, you need to sign out your account and then sign in.", ToolTipIcon.Info)
	End Sub

	''' <summary>
	''' Same flow as disableAnimations_Click, using SetAnimationBit in place of ClearAnimationBit.
	''' </summary>
	Private Sub enableAnimations_Click(sender As Object, e As EventArgs) Handles enableAnimations.Click
		SetAnimationBit()
		NotifyIcon1.Visible = True
		NotifyIcon1.ShowBalloonTip(10000, "Success!", "To see changes, you need to sign out your account and then sign in.", ToolTipIcon.Info)
	End Sub

	''' <summary>
	''' cbcreatecontext follows the same enable rule as the app entries' position boxes.
	''' </summary>
	Private Sub createrestorecontext_CheckedChanged(sender As Object, e As EventArgs) Handles createrestorecontext.CheckedChanged
		If createrestorecontext.Checked = False Then
			cbcreatecontext.Enabled = False
		Else
			cbcreatecontext.Enabled = True
		End If
	End Sub
End Class
