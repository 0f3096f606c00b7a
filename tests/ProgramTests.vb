<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' The program's own windows, as formModule creates and shows them, under Xvfb.
Public Class ProgramTests
    ''' <summary>
    ''' xUnit builds one instance per test, so every test starts from the SQLite database under the
    ''' base directory and zone 11, which leaves stored kick-offs unshifted.
    ''' </summary>
    Public Sub New()
        Euro_2012.My.MySettings.Default("dbConnectionString") = "Driver=SQLite3;Database=|DataDirectory|/db.sqlite3"
        formModule.timeZone = 11
    End Sub

    <Fact>
    Public Sub SplashFillsItsProgressBarAndCloses()
        ' ShowDialog blocks until the splash is hidden, so the bar is read at its final value.
        formSplash.ShowDialog()
        Assert.Equal(160, formSplash.splashProgressBar.Value)
        Assert.False(formSplash.Visible)
    End Sub

    <Fact>
    Public Sub MainWindowListsTheMatchesInTheChosenZone()
        formApp.Show()
        Assert.Equal(31, formApp.DataGridView1.Rows.Count)
        Assert.Equal("Poland", formApp.DataGridView1.Rows(0).Cells("home").Value)
        Assert.Equal(#6/8/2012 4:00:00 PM#, formApp.DataGridView1.Rows(0).Cells("kickoff").Value)
        formModule.timeZone = 0
        ' Changing timeZone alone leaves the grid as it was; reloading moves the 4 PM kick-off
        ' back 11 hours.
        formApp.FillControlsWithData()
        Assert.Equal(#6/8/2012 5:00:00 AM#, formApp.DataGridView1.Rows(0).Cells("kickoff").Value)
    End Sub

    <Fact>
    Public Sub SettingsMovesTheKickOffsByTheChosenZone()
        formApp.Show()
        Dim selected As Integer = -1
        ' The settings dialog blocks inside PerformClick, so this timer, ticking in the dialog's
        ' message loop, finds it, records its preselected index, picks entry 14 and confirms.
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim settings = System.Windows.Forms.Application.OpenForms.OfType(Of formSetting)().FirstOrDefault()
                If settings Is Nothing Then Return
                timer.Stop()
                selected = settings.ListBox1.SelectedIndex
                settings.ListBox1.SelectedIndex = 14
                settings.Button1.PerformClick()
            End Sub
        timer.Start()
        formApp.Button1.PerformClick()
        Assert.Equal(11, selected)
        Assert.Equal(#6/8/2012 7:00:00 PM#, formApp.DataGridView1.Rows(0).Cells("kickoff").Value)
    End Sub
End Class
