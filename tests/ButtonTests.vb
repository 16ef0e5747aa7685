''' <summary>
''' Checks that Form1 keeps a separate set of options for each button and input, and enables its
''' option groups only once a button is picked. Each test opens a fresh form with no device, picks
''' tabs through ClickTab and buttons through PerformClick in the order a user would, and reads the
''' shared check boxes and fields only after the pick they concern. The same controls show whichever
''' button or input is picked.
''' </summary>
Public Class ButtonTests

    <Fact>
    Sub EachButtonKeepsItsOwnSettings()
        Using form As Form1 = OpenForm1()
            EditButton10(form)

            ' Button11 was never edited, so it must show the defaults: no outputs or assigned
            ' buttons, Standard Mode and a zero timer. AssertButton10 then proves that picking
            ' Button11 left Button10's settings intact.
            form.Button11.PerformClick()
            Assert.False(form.Port1ChkBox.Checked Or form.ABtn2ChkBox.Checked)
            Assert.True(form.StdMode.Checked)
            Assert.Equal("0", form.timerMinVal.Text)

            AssertButton10(form)
        End Using
    End Sub

    <Fact>
    Sub InputsKeepTheirSettingsAndIgnitionHasOnlyTheTimer()
        Using form As Form1 = OpenForm1()
            ClickTab(form, 4)
            ' Input 0 gets Output 2. Input 1 must not inherit it, and returning to input 0 must
            ' bring it back.
            form.InputSelectBox.SelectedIndex = 0
            form.Port2ChkBox.Checked = True
            form.InputSelectBox.SelectedIndex = 1
            Assert.False(form.Port2ChkBox.Checked)
            form.InputSelectBox.SelectedIndex = 0
            Assert.True(form.Port2ChkBox.Checked)
            form.ABtn2ChkBox.Checked = True
            ' Clear All empties every option of the picked input at once.
            form.clearAllBtn.PerformClick()
            Assert.False(form.Port2ChkBox.Checked Or form.ABtn2ChkBox.Checked)

            ' Park Kill (button 26) unassigns buttons 1 to 5 and takes nothing from the input before it.
            form.InputSelectBox.SelectedIndex = 4
            Assert.False(form.Port2ChkBox.Checked)
            Assert.True(form.DBtn01ChkBox.Checked And form.DBtn05ChkBox.Checked)
            Assert.False(form.DBtn06ChkBox.Checked)

            ' Index 7 is the ignition input, so only the timer group stays enabled.
            form.InputSelectBox.SelectedIndex = 7
            Assert.True(form.TimerGrpBox.Enabled)
            Assert.False(form.PortsGrpBox.Enabled Or form.ActBtnGrpBox.Enabled Or form.DBtnGrpBox.Enabled)

            ' Coming back to this tab clears the pick; Clear All then leaves button 21 alone.
            ClickTab(form, 3)
            form.Button21.PerformClick()
            form.Port2ChkBox.Checked = True
            ClickTab(form, 4)
            form.clearAllBtn.PerformClick()
            ClickTab(form, 3)
            form.Button21.PerformClick()
            Assert.True(form.Port2ChkBox.Checked)
        End Using
    End Sub

    <Fact>
    Sub TabSwitchDisablesTheOptionsUntilAButtonOfItsGroupIsPicked()
        Using form As Form1 = OpenForm1()
            ' Right after a tab switch nothing is picked, so the option groups are disabled while
            ' Clear All stays enabled.
            ClickTab(form, 2)
            Assert.False(form.SetBtnGrpBox.Enabled Or form.PortsGrpBox.Enabled Or form.TimerGrpBox.Enabled)
            Assert.True(form.clearAllBtn.Enabled)
            form.Button10.PerformClick()
            Assert.True(form.SetBtnGrpBox.Enabled And form.PortsGrpBox.Enabled And form.ActBtnGrpBox.Enabled And
                        form.DBtnGrpBox.Enabled And form.TimerGrpBox.Enabled And form.clearAllBtn.Enabled)

            ClickTab(form, 0)
            Assert.False(form.SirenTonesGrpBox.Enabled Or form.SetBtnGrpBox.Enabled)
            form.Button1.PerformClick()
            Assert.True(form.SirenTonesGrpBox.Enabled And form.SirenOptions.Enabled And form.SetBtnGrpBox.Enabled)
            ' Button1 is left on siren option 2. Button2 shows its own default, index 0, and
            ' picking Button1 again restores 2.
            form.SirenOptions.SelectedIndex = 2
            form.Button2.PerformClick()
            Assert.Equal(0, form.SirenOptions.SelectedIndex)
            form.Button1.PerformClick()
            Assert.Equal(2, form.SirenOptions.SelectedIndex)

            ClickTab(form, 1)
            Assert.False(form.LedFlashGrpBox.Enabled)
            form.Button6.PerformClick()
            Assert.True(form.LedFlashGrpBox.Enabled And form.LedFlashOptions.Enabled)

            ' On tab 3, Button19 enables the LED flash, timer and output groups together.
            ClickTab(form, 3)
            form.Button19.PerformClick()
            Assert.True(form.LedFlashGrpBox.Enabled And form.TimerGrpBox.Enabled And form.PortsGrpBox.Enabled)
        End Using
    End Sub

    <Fact>
    Sub AnEmptiedTimerBoxShowsZero()
        Using form As Form1 = OpenForm1()
            ClickTab(form, 2)
            form.Button10.PerformClick()
            ' The box is set to 5 and then emptied so that emptying is a real edit. An emptied
            ' minutes or seconds box must read 0 at once.
            form.timerSecVal.Text = "5"
            form.timerSecVal.Text = ""
            form.timerMinVal.Text = ""
            Assert.Equal("0", form.timerSecVal.Text)
            Assert.Equal("0", form.timerMinVal.Text)

            ' Switching away and back shows that the zero was kept for Button10, not only
            ' displayed.
            form.Button11.PerformClick()
            form.Button10.PerformClick()
            Assert.Equal("0", form.timerSecVal.Text)
        End Using
    End Sub

End Class
