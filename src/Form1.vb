' Sets up the main window: the constructor builds the controls, Dispose releases them, and the
' fields hold those controls plus state kept for a HID device, such as a notification handle,
' three file handles, the device path and detection and exclusive-access flags.
Option Explicit On
Option Strict On

Imports Microsoft.Win32.SafeHandles
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent creates and assigns the control fields, so until it has run every
    ''' WithEvents control field is Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form dispose even if disposing the component container
        ' throws.
        Try
            ' When disposing is False, as on a finalizer call, the managed components are left
            ' alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents B_CloseW As System.Windows.Forms.Button
    Friend WithEvents MI_Wiring As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents L_IT As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents RTB_SENT As System.Windows.Forms.RichTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RTB_Rec As System.Windows.Forms.RichTextBox
    Friend WithEvents RTB_USB_NF As System.Windows.Forms.RichTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents P_NoLogo As System.Windows.Forms.Panel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' This is a plain IntPtr rather than a SafeHandle, so nothing in this class releases it
    ''' automatically.
    ''' </summary>
    Private deviceNotificationHandle As IntPtr
    Private exclusiveAccess As Boolean
    Private hidHandle As Microsoft.Win32.SafeHandles.SafeFileHandle
    Private hidUsage As String
    Private myDeviceDetected As Boolean
    Private myDevicePathName As String
    Private readHandle As Microsoft.Win32.SafeHandles.SafeFileHandle
    Private writeHandle As Microsoft.Win32.SafeHandles.SafeFileHandle
    ''' <summary>
    ''' Each form instance creates its own three helper objects when it is constructed.
    ''' </summary>
    Dim MyDebugging As New Debugging
    Dim MyDeviceManagement As New DeviceManagement
    Dim MyHid As New Hid
End Class
