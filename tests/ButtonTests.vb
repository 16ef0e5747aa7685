Public Class ButtonTests

    <Fact>
    Sub EachButtonKeepsItsOwnSettings()
        Using form As Form1 = OpenForm1()
            ClickTab(form, 2)
            form.Button10.PerformClick()
            form.Port1ChkBox.Checked = True
            form.Port3ChkBox.Checked = True
            form.ABtn2ChkBox.Checked = True
            form.timerMinVal.Text = "1"
            form.timerSecVal.Text = "5"
            form.ManMode.Checked = True

            form.Button11.PerformClick()
            Assert.False(form.Port1ChkBox.Checked)
            Assert.False(form.ABtn2ChkBox.Checked)
            Assert.True(form.StdMode.Checked)
            Assert.Equal("0", form.timerMinVal.Text)

            form.Button10.PerformClick()
            Assert.True(form.Port1ChkBox.Checked)
            Assert.False(form.Port2ChkBox.Checked)
            Assert.True(form.Port3ChkBox.Checked)
            Assert.True(form.ABtn2ChkBox.Checked)
            Assert.True(form.ManMode.Checked)
            Assert.Equal("1", form.timerMinVal.Text)
            Assert.Equal("5", form.timerSecVal.Text)
        End Using
    End Sub

End Class
