''' <summary>
''' Edits the shared timeZone as a list index, then refreshes the application form's data and
''' closes.
''' </summary>
Public Class formSetting
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Stores the raw index, so -1 when nothing is selected.
        timeZone = CType(ListBox1.SelectedIndex, Int16)
    End Sub

    Private Sub formSetting_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Also raises SelectedIndexChanged, which writes the same value back.
        ListBox1.SelectedIndex = timeZone
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        formApp.FillControlsWithData()
        Me.Close()
    End Sub
    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub
End Class
