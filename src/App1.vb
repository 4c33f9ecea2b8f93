' Declares the controls of one tab page of the form, two process fields and three Win32 window
' functions, all in the designer half of a partial form class. The tab holds check boxes, a combo
' box and buttons in group boxes, and WithEvents lets Handles clauses in the class hook their
' events.
Imports System.Security.Principal
Imports Microsoft.Win32
Imports System.Drawing.Drawing2D
Imports System.Environment
Imports System.Windows.Forms
Imports System.Threading
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
 Partial Public Class App1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents FileExplorer2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents addmoveto As System.Windows.Forms.CheckBox
    Friend WithEvents addscanwithdefender As System.Windows.Forms.CheckBox
    Friend WithEvents addcopyto As System.Windows.Forms.CheckBox
    Friend WithEvents addopencommand As System.Windows.Forms.CheckBox
    Friend WithEvents addtakeownership As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents disableAnimations As System.Windows.Forms.Button
    Friend WithEvents enableAnimations As System.Windows.Forms.Button
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents cbcreatecontext As System.Windows.Forms.ComboBox
    Friend WithEvents createrestorecontext As System.Windows.Forms.CheckBox
    Friend WithEvents Label66 As System.Windows.Forms.Label

    ''' <summary>
    ''' Both are form-level, so any handler in the class can share them, and both stay Nothing until
    ''' assigned.
    ''' </summary>
    Dim myProcesses() As System.Diagnostics.Process
    Dim myProcess As System.Diagnostics.Process

    ''' <summary>
    ''' This takes the window handle as IntPtr while the next two use Integer, so a handle from
    ''' FindWindowEx must be converted before it is passed here.
    ''' </summary>
    Private Declare Function SendMessage Lib "USER32.DLL" Alias "SendMessage" (ByVal hwnd As IntPtr, ByVal msg As Integer, ByVal character As Integer, ByVal lpsText As IntPtr) As Integer
    ''' <summary>
    ''' Auto with LPTStr makes strings marshal as Unicode on Windows NT-based systems, so the wide
    ''' entry point is called.
    ''' </summary>
    Private Declare Auto Function FindWindowEx Lib "user32" (ByVal hWnd1 As Integer, ByVal hWnd2 As Integer, <MarshalAs(UnmanagedType.LPTStr)> ByVal lpsz1 As String, <MarshalAs(UnmanagedType.LPTStr)> ByVal lpsz2 As String) As Integer
    ''' <summary>
    ''' nCmdShow takes an SW_ constant, and the return value reports whether the window was visible
    ''' before the call.
    ''' </summary>
    Private Declare Auto Function ShowWindow Lib "user32" (ByVal hwnd As Integer, ByVal nCmdShow As Integer) As Integer

End Class
