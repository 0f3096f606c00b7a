Public Class formIntro
    Private Sub formIntro_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Start the splash screen timer and show its progress
        'SplashTimer is a timer control with interval 50
        SplashTimer.Start()
        '/* Loading wait icon */
        Me.Cursor = Cursors.WaitCursor

        '/* Making Progress Bar ticking */
        splashProgressBar.Minimum = 0
        ' At 5 per 50 ms tick, 160 takes 32 ticks, about 1.6 seconds.
        splashProgressBar.Maximum = 160
        splashProgressBar.Value = 0
    End Sub
    
    Private Sub SplashTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SplashTimer.Tick
        ' with the splash screen timer tick, increment progress bar
        splashProgressBar.Increment(5)

        If splashProgressBar.Value = splashProgressBar.Maximum Then
            SplashTimer.Stop() '/* Stop Timming */
            '/* Load default cursor */
            Me.Cursor = Cursors.Default 
            Me.Close() '/* Close Splash or Intro Screen */
            
        End If

    End Sub

End Class
