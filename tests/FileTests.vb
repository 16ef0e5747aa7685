''' <summary>
''' Checks saving, New, Open and the About and Help windows through the toolbar. SaveTo sets the
''' current path and OpenFile calls the open routine directly, so no file dialog appears and each
''' test knows the exact file it wrote.
''' </summary>
Public Class FileTests

    <Fact>
    Sub SaveNewAndOpenBringTheButtonsBack()
        Using form As Form1 = OpenForm1()
            EditButton10(form)
            form.Button11.PerformClick()
            form.DBtn18ChkBox.Checked = True
            Dim file As String = SaveTo(form)

            ' Elements("Button")(9) is the tenth button, Button10.
            Dim button10 As XElement = XDocument.Load(file).Root.Elements("Button")(9)
            ' Ports and buttons are saved as strings of 0 and 1, one place per output or button.
            ' Outputs 1 and 3 give 1s in places 1 and 3, and Assign Btn 2 gives a 1 in place 2.
            Assert.Equal("10100000000000", button10.Element("ActivatePorts").Value)
            Assert.Equal("010000000000000000", button10.Element("ActivateButtons").Value)
            Assert.Equal("1", button10.Element("ActionButtonType").Value)
            ' The timer is saved in seconds: 1 minute 5 seconds is 60 + 5 = 65.
            Assert.Equal("65", button10.Element("TimerValue").Value)

            form.NewToolStripBtn.PerformClick()
            Assert.False(form.DBtn18ChkBox.Checked)

            OpenFile(form, file)
            Assert.Equal("IXLATO IntelliSiren™ -- " & file, form.Text)
            Assert.True(form.DBtn18ChkBox.Checked)
            AssertButton10(form)
        End Using
    End Sub

    <Fact>
    Sub NewPutsEveryButtonBackAtItsDefaults()
        Using form As Form1 = OpenForm1()
            ' A save made right after opening records the defaults. After edits to input 3's siren
            ' option and input 0's output and seconds, New must give a file identical to this one.
            Dim fresh As String = File.ReadAllText(SaveTo(form))
            Assert.Contains("<SirenOptions>4</SirenOptions>", fresh)
            Assert.Contains("<DeActivateButtons>111110000000000000</DeActivateButtons>", fresh)

            ClickTab(form, 4)
            form.InputSelectBox.SelectedIndex = 3
            form.SirenOptions.SelectedIndex = 1
            form.InputSelectBox.SelectedIndex = 0
            form.Port1ChkBox.Checked = True
            form.timerSecVal.Text = "9"
            form.NewToolStripBtn.PerformClick()

            Assert.EndsWith(" -- Untitled File", form.Text)
            Assert.Equal(fresh, File.ReadAllText(SaveTo(form)))
        End Using
    End Sub

    <Fact>
    Sub AFileThatCannotBeReadChangesNothing()
        Using form As Form1 = OpenForm1()
            EditButton10(form)
            Dim broken As String = Path.GetTempFileName()
            ' The root element is never closed, so loading the XML fails.
            File.WriteAllText(broken, "<IXLATOControlConfig><FlashMode>1</FlashMode>")

            ' Opening blocks until the box is dismissed, so MessageBoxCaption closes the box from
            ' a timer. Afterwards the title and Button10's Output 1 must be unchanged.
            Assert.Equal("Open File Failed", MessageBoxCaption(Sub() OpenFile(form, broken)))
            Assert.EndsWith(" -- Untitled File", form.Text)
            Assert.True(form.Port1ChkBox.Checked)
        End Using
    End Sub

    <Fact>
    Sub AboutAndHelpOpenTheirWindows()
        Using form As Form1 = OpenForm1()
            form.ToolStripButton8.PerformClick()
            Dim about As AboutIXLATO = Application.OpenForms.OfType(Of AboutIXLATO)().Single()
            Assert.Equal("Version 1.0.0.0", about.LabelVersion.Text)
            about.OKButton.PerformClick()
            Assert.Empty(Application.OpenForms.OfType(Of AboutIXLATO)())

            form.HelpToolStripButton.PerformClick()
            Application.OpenForms.OfType(Of IXLATOGuide)().Single().Close()
        End Using
    End Sub

End Class
