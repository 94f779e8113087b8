''' <summary>
''' Main menu. Each button closes this instance and then opens another window: the default
''' startStudy, a new menuStory, or the default Form1 again.
''' </summary>
Public Class menuStart

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
        startStudy.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
        Dim in1 As New menuStory
        in1.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
        Form1.Show()
    End Sub
End Class
