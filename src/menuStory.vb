''' <summary>
''' Menu form that closes itself and opens one of two story forms or the start menu, depending on
''' which control is clicked.
''' </summary>
Public Class menuStory

    Private Sub menuStory_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Clicking either PictureBox1 or Button2 opens storyTimun.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click, Button2.Click
        Me.Close()
        Dim in1 As New storyTimun
        in1.Show()

    End Sub

    ''' <summary>
    ''' Clicking either PictureBox2 or Button1 opens storyRoro.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click, Button1.Click
        Me.Close()
        Dim in1 As New storyRoro
        in1.Show()
    End Sub

    ''' <summary>
    ''' Button4 has no picture counterpart and returns to menuStart.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
        Dim in1 As New menuStart
        in1.Show()
    End Sub
End Class
