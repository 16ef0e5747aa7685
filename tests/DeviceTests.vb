''' <summary>
''' Checks device programming and connection status using the USB library's device folder, where a
''' plugged-in device is a file whose first line is the product name and which gains one line of hex
''' per report written.
''' </summary>
Public Class DeviceTests

    <Fact>
    Sub ProgramDeviceSendsOneReportPerButton()
        Using form As Form1 = OpenForm1(plugged:=True)
            EditButton10(form)
            ' Combined with EditButton10's 5 seconds, Button10's timer becomes 5 minutes 5
            ' seconds, 305 seconds in all.
            form.timerMinVal.Text = "5"
            form.PrgToolStripBtn.PerformClick()

            ' Skip(1) drops the product-name line, leaving one line per report. Twenty-nine
            ' reports means one per button, so reports(9) is Button10's.
            Dim reports() As String = File.ReadAllLines(DeviceFile()).Skip(1).ToArray()
            ' Each report line is RptByteLen, 65 bytes: the 15 checked bytes plus these 50 zero
            ' bytes.
            Dim rest As String = String.Concat(Enumerable.Repeat(" 00", 50))
            Assert.Equal(29, reports.Length)
            Assert.Equal("00 0A 05 00 02 00 00 00 00 00 01 31 01 00 00" & rest, reports(9))
            Assert.Equal("00 19 00 00 00 00 00 00 00 00 01 00 00 00 04" & rest, reports(24))
            Assert.Equal("00 1A 00 00 00 00 00 1F 00 00 01 00 00 00 00" & rest, reports(25))
            Assert.Equal("Device Programmed Successfully", form.StatusBar.Text)
        End Using
    End Sub

    <Fact>
    Sub StatusFollowsTheDeviceBeingPluggedAndUnplugged()
        Using form As Form1 = OpenForm1()
            Assert.Equal("Device Disconnected", form.StatusBar.Text)
            Assert.False(form.PrgToolStripBtn.Enabled)

            File.WriteAllText(DeviceFile(), "Test Controller" & Environment.NewLine)
            ' Device arrival comes through a file watcher whose events are posted to the UI
            ' thread's context, so WaitFor must pump messages until the status changes.
            Assert.True(WaitFor(Function() form.StatusBar.Text = "Test Controller Connected"))
            Assert.True(form.PrgToolStripBtn.Enabled)
            Assert.Equal(Drawing.Color.Lime, form.miniLight1.BackColor)

            File.Delete(DeviceFile())
            Assert.True(WaitFor(Function() form.StatusBar.Text = "Device Disconnected"))
            Assert.False(form.PrgToolStripBtn.Enabled)
        End Using
    End Sub

End Class
