Public Class DeviceTests

    <Fact>
    Sub StatusFollowsTheDeviceBeingPluggedAndUnplugged()
        Using form As Form1 = OpenForm1()
            Assert.Equal("Device Disconnected", form.StatusBar.Text)
            Assert.False(form.PrgToolStripBtn.Enabled)

            File.WriteAllText(DeviceFile(), "Test Controller" & Environment.NewLine)
            Assert.True(WaitFor(Function() form.StatusBar.Text = "Test Controller Connected"))
            Assert.True(form.PrgToolStripBtn.Enabled)
            Assert.Equal(Drawing.Color.Lime, form.miniLight1.BackColor)

            File.Delete(DeviceFile())
            Assert.True(WaitFor(Function() form.StatusBar.Text = "Device Disconnected"))
            Assert.False(form.PrgToolStripBtn.Enabled)
        End Using
    End Sub

End Class
