<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives Form1 on the test's own thread, as a user would through the screen.</summary>
Module Ui

    ''' <summary>Opens Form1 with a new, empty device folder; plugs the device in first if asked.</summary>
    Function OpenForm1(Optional plugged As Boolean = False) As Form1
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Environment.SetEnvironmentVariable("CYUSB_DEVICES", folder)
        If plugged Then File.WriteAllText(DeviceFile(), "Test Controller" & Environment.NewLine)
        Dim form As New Form1()
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Function DeviceFile() As String
        Return Path.Combine(Environment.GetEnvironmentVariable("CYUSB_DEVICES"), "FE1E-1001")
    End Function

    ''' <summary>Picks a tab and raises the tab control's Click, as a click on its header does.</summary>
    Sub ClickTab(form As Form1, index As Integer)
        form.ActBtnTab.SelectedIndex = index
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form.ActBtnTab, {EventArgs.Empty})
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

End Module
