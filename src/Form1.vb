Imports CyUSB
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Class-level Dim fields are Private, the same as those declared with Private. Both kinds are
    ''' reachable only from within this class.
    ''' </summary>
    Dim disableArray As Integer()

    Dim clicked_Btn As Button 'used by timer event
    Dim ignTimerType As Boolean
    ''' <summary>
    ''' SByte holds only -128 to 127. With Visual Basic's default overflow checks, assigning 128 or
    ''' more raises an OverflowException instead of wrapping.
    ''' </summary>
    Dim igntimerValue As SByte

    ''' <summary>
    ''' A FileStream keeps its file handle open until Close or Dispose runs. While it stays open,
    ''' another stream that asks for exclusive access to the same file fails.
    ''' </summary>
    Dim xmlFileStream As System.IO.FileStream
    Dim currFilePath As String


    Private BtnNum As Integer
    Private BtnNumVal As Integer

    Dim TestStruct As ButtonConfig
    '
    ' Used for usb communications
    '
    Private usbDevices As USBDeviceList
    Private IxlatoUSBDevice As CyHidDevice

    ''' <summary>
    ''' Controls on this form belong to the thread that created them. Code running on this thread
    ''' must reach them through Invoke or BeginInvoke, not directly.
    ''' </summary>
    Private DeviceThread As System.Threading.Thread

    Dim TestForm As Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NullBtn As System.Windows.Forms.Button
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox

End Class
