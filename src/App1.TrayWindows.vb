' Finds the taskbar clock's window handle through a chain of window-class lookups as the form's
' fields initialize, and frees the form's components on disposal.
Imports System.Runtime.InteropServices

Partial Public Class App1
    Inherits System.Windows.Forms.Form

#Region "Variables"

#Region "Clock Options"


    'Get the Tray Clock
    Dim WM_PAINT As Integer = &HF
    ''' <summary>
    ''' Fields initialize in order, so each lookup searches under the handle found on the line
    ''' before.
    ''' </summary>
    Dim shelltraywnd As Integer = FindWindowEx(0, 0, "shell_traywnd", vbNullString)
    Dim traynotifywnd As Integer = FindWindowEx(shelltraywnd, 0, "traynotifywnd", vbNullString)
    Dim trayclockwclass As Integer = FindWindowEx(traynotifywnd, 0, "trayclockwclass", vbNullString)

#End Region

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, not during finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Runs even if releasing the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
