' Creates a system restore point through WMI's SystemRestore class.
Set restore = GetObject("winmgmts:\\.\root\default:SystemRestore")
result = restore.CreateRestorePoint("Restore point from the desktop menu", 0, 100)
If result = 0 Then
    MsgBox "A restore point was created."
Else
    MsgBox "The restore point could not be created (error " & result & ")."
End If
