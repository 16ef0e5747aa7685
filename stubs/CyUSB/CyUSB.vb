' Stand-in for the vendor's USB HID device library, which is not to be had here. Only the members
' the program calls. A device is plugged in while a file named VVVV-PPPP (VID and PID in hex)
' stands in the folder that CYUSB_DEVICES names; the file's first line is the product name, and
' each output report written to the device is appended to the file as one line of hex bytes.

Namespace CyUSB

    Public Class CyConst
        Public Const DEVICES_HID As Byte = 2
    End Class

    Public Class USBDeviceList
        Public Event DeviceAttached As EventHandler
        Public Event DeviceRemoved As EventHandler

        Private ReadOnly folder As String = Environment.GetEnvironmentVariable("CYUSB_DEVICES")
        Private ReadOnly context As SynchronizationContext
        Private ReadOnly watcher As FileSystemWatcher

        Public Sub New(mask As Byte)
            context = If(SynchronizationContext.Current, New SynchronizationContext())
            If Not String.IsNullOrEmpty(folder) AndAlso Directory.Exists(folder) Then
                watcher = New FileSystemWatcher(folder)
                AddHandler watcher.Created, Sub(s, e) context.Post(Sub(state) RaiseEvent DeviceAttached(Me, EventArgs.Empty), Nothing)
                AddHandler watcher.Deleted, Sub(s, e) context.Post(Sub(state) RaiseEvent DeviceRemoved(Me, EventArgs.Empty), Nothing)
                watcher.EnableRaisingEvents = True
            End If
        End Sub

        ''' <summary>The plugged-in device with this VID and PID, or Nothing.</summary>
        Default Public ReadOnly Property Item(VID As Integer, PID As Integer) As CyHidDevice
            Get
                If String.IsNullOrEmpty(folder) Then Return Nothing
                Dim path As String = System.IO.Path.Combine(folder, VID.ToString("X4") & "-" & PID.ToString("X4"))
                If Not File.Exists(path) Then Return Nothing
                Return New CyHidDevice(path)
            End Get
        End Property
    End Class

    Public Class CyHidDevice
        Private ReadOnly path As String
        Public ReadOnly Product As String
        Public ReadOnly Outputs As New OutputReport

        Friend Sub New(path As String)
            Me.path = path
            Product = If(File.ReadAllLines(path).FirstOrDefault(), "")
        End Sub

        ''' <summary>Sends Outputs.DataBuf; False when the device is gone.</summary>
        Public Function WriteOutput() As Boolean
            If Not File.Exists(path) Then Return False
            File.AppendAllText(path, BitConverter.ToString(Outputs.DataBuf).Replace("-", " ") & Environment.NewLine)
            Return True
        End Function
    End Class

    Public Class OutputReport
        ''' <summary>Report ID first, then the report's data.</summary>
        Public ReadOnly RptByteLen As Integer = 65
        Public ReadOnly DataBuf(64) As Byte
    End Class

End Namespace
