<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives Form1 on the test's own thread, as a user would through the screen.</summary>
Module Ui

    ''' <summary>Opens Form1 with a new, empty device folder; plugs the device in first if asked.</summary>
    Function OpenForm1(Optional plugged As Boolean = False) As Form1
        NewDeviceFolder()
        If plugged Then File.WriteAllText(DeviceFile(), "Test Controller" & Environment.NewLine)
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    ''' <summary>Points CYUSB_DEVICES at a new, empty folder: no device is plugged in.</summary>
    Sub NewDeviceFolder()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Environment.SetEnvironmentVariable("CYUSB_DEVICES", folder)
    End Sub

    Function DeviceFile() As String
        Return Path.Combine(Environment.GetEnvironmentVariable("CYUSB_DEVICES"), "FE1E-1001")
    End Function

    ''' <summary>Picks a tab and raises the tab control's Click, as a click on its header does.</summary>
    Sub ClickTab(form As Form1, index As Integer)
        form.ActBtnTab.SelectedIndex = index
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.ActBtnTab, {EventArgs.Empty})
    End Sub

    ''' <summary>Picks Button10 and sets Output 1, Output 3, Assign Btn 2, 1 minute 5 seconds, Manual Mode.</summary>
    Sub EditButton10(form As Form1)
        ClickTab(form, 2)
        form.Button10.PerformClick()
        form.Port1ChkBox.Checked = True
        form.Port3ChkBox.Checked = True
        form.ABtn2ChkBox.Checked = True
        form.timerMinVal.Text = "1"
        form.timerSecVal.Text = "5"
        form.ManMode.Checked = True
    End Sub

    ''' <summary>Picks Button10 again and checks that it shows what EditButton10 set.</summary>
    Sub AssertButton10(form As Form1)
        form.Button10.PerformClick()
        Assert.True(form.Port1ChkBox.Checked And form.Port3ChkBox.Checked And form.ABtn2ChkBox.Checked And form.ManMode.Checked)
        Assert.False(form.Port2ChkBox.Checked Or form.ABtn1ChkBox.Checked Or form.DBtn18ChkBox.Checked)
        Assert.Equal("1", form.timerMinVal.Text)
        Assert.Equal("5", form.timerSecVal.Text)
    End Sub

    ''' <summary>Runs the message loop until the condition holds or five seconds pass.</summary>
    Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim watch As Stopwatch = Stopwatch.StartNew()
        While Not condition() AndAlso watch.ElapsedMilliseconds < 5000
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
        Return condition()
    End Function

    ''' <summary>Saves through the toolbar to a new file, as Save does once a file is chosen.</summary>
    Function SaveTo(form As Form1) As String
        Dim file As String = Path.GetTempFileName()
        GetType(Form1).GetField("currFilePath", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, file)
        form.SaveToolStripBtn.PerformClick()
        Return file
    End Function

    ''' <summary>Opens a file as Open does once the dialog has chosen it.</summary>
    Sub OpenFile(form As Form1, file As String)
        GetType(Form1).GetMethod("OpenFile", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {file})
    End Sub

    ''' <summary>Runs an action that shows a message box, closes the box and returns its caption.</summary>
    Function MessageBoxCaption(action As Action) As String
        Dim caption As String = Nothing
        Dim watch As New Timer() With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.GetType().Name = "MessageBoxForm")
                If box IsNot Nothing Then
                    watch.Stop()
                    caption = box.Text
                    box.Close()
                End If
            End Sub
        watch.Start()
        action()
        watch.Stop()
        Return caption
    End Function

End Module
