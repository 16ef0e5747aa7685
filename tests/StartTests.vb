''' <summary>
''' Runs the whole application as at program start and checks that the splash screen appears before
''' Form1, and that Form1 starts untitled and disconnected because the device folder is new and
''' empty.
''' </summary>
Public Class StartTests

    <Fact>
    Sub ProgramStartShowsForm1AfterTheSplash()
        NewDeviceFolder()
        Dim title As String = Nothing, status As String = Nothing, splashSeen As Boolean = False
        Dim watch As New Timer() With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                ' A timer polls the open forms because Run blocks until the main form closes.
                ' splashSeen stays True once set, and closing Form1 ends Run.
                splashSeen = splashSeen Or Application.OpenForms.OfType(Of SplashScreen1).Any()
                Dim main As Form1 = Application.OpenForms.OfType(Of Form1).FirstOrDefault()
                If main IsNot Nothing AndAlso main.Visible Then
                    watch.Stop()
                    title = main.Text
                    status = main.StatusBar.Text
                    main.Close()
                End If
            End Sub
        watch.Start()
        Global.AlriNo.My.MyProject.Application.Run(New String() {})
        Assert.True(splashSeen)
        Assert.EndsWith(" -- Untitled File", title)
        Assert.Equal("Device Disconnected", status)
    End Sub

End Class
