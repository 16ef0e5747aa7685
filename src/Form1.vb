Imports CyUSB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Dim disableArray As Integer()

    Dim clicked_Btn As Button 'used by timer event
    Dim ignTimerType As Boolean
    ''' <summary>
    ''' Stored as SByte, so the value is limited to -128 through 127.
    ''' </summary>
    Dim igntimerValue As SByte

    Dim xmlFileStream As System.IO.FileStream
    Dim currFilePath As String


    Private BtnNum As Integer
    Private BtnNumVal As Integer

    Dim TestStruct As ButtonConfig
    '
    ' Used for usb communications
    '
    Private usbDevices As USBDeviceList
    ''' <summary>
    ''' Holds a CyUSB HID device, separate from the device list above, and is Nothing until
    ''' assigned.
    ''' </summary>
    Private IxlatoUSBDevice As CyHidDevice

    ''' <summary>
    ''' Code on this thread must not touch the form's controls directly, because Windows Forms
    ''' controls belong to the thread that created them.
    ''' </summary>
    Private DeviceThread As System.Threading.Thread

    Dim TestForm As Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses receive this button's events.
    ''' </summary>
    Friend WithEvents NullBtn As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox

End Class
