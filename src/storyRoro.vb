''' <summary>
''' Story window whose Button4 closes it and reopens a new menuStory.
''' </summary>
Public Class storyRoro

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
        Dim in1 As New menuStory
        in1.Show()
    End Sub
End Class
