''' <summary>
''' Splash form that starts Timer1 with a 500 ms interval when it loads; on the tick it shows Form1
''' and then closes itself.
''' </summary>
Public NotInheritable Class SplashScreen1
    Private Sub SplashScreen1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Timer1.Interval = 500
        Timer1.Start()
    End Sub

    Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
        Form1.Show()
        Me.Close()
    End Sub

End Class
