''' <summary>
''' Loading the form fills its grid with the match list, and the button opens the settings window as
''' a modal dialog that is disposed once closed.
''' </summary>
Public Class application
    Private Sub application_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillControlsWithData()
    End Sub

    ' Lists the matches from My.Settings.dbConnectionString, kick-offs moved from UTC to the chosen zone.
    Public Sub FillControlsWithData()
        Dim matches As New DataTable
        ' The |DataDirectory| token becomes the application's base directory, so the database path
        ' resolves there.
        Dim connectionString As String = My.Settings.dbConnectionString.Replace("|DataDirectory|", AppDomain.CurrentDomain.BaseDirectory)
        Using adapter As New OdbcDataAdapter("SELECT * FROM matches ORDER BY number", connectionString)
            adapter.Fill(matches)
        End Using
        For Each match As DataRow In matches.Rows
            ' Zone 11 leaves kick-offs as stored, and zone 0 turns 4 PM into 5 AM. The table is
            ' reloaded on every call, so repeated calls never shift twice.
            match("kickoff") = CDate(match("kickoff")).AddHours(timeZone - 11)
        Next
        DataGridView1.DataSource = matches
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Using settings As New formSetting
            settings.ShowDialog()
        End Using
    End Sub
End Class
