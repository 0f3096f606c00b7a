''' <summary>
''' Shares both forms and the time zone index; main shows the splash, then the application, each
''' modally.
''' </summary>
Module formModule
    Public formSplash As New formIntro
    Public formApp As New application
    Public timeZone As Int16 = 11

    Public Sub main()
        formSplash.ShowDialog()
        formApp.ShowDialog()
    End Sub

End Module
