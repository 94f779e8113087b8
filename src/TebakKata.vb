''' <summary>
''' One question of a picture quiz: the picture, its label and three choices. The quiz forms
''' place every question at the same spot, so NEXT, which hides this one, uncovers the next.
''' </summary>
Public Class TebakKata
    Public Property Soal As String
    Public Property Jawaban As Integer
    Public Property Pilihan As String
    Public Property nomer As Integer
    Public Property status As String

    Public Sub refreshSoal(ByVal xGambar As Image)
        Dim xPilihan() As String = Split(Pilihan, ",")
        PictureBox1.Image = xGambar
        lblSoal.Text = Soal
        Button1.Text = xPilihan(0)
        Button2.Text = xPilihan(1)
        Button3.Text = xPilihan(2)
        lblNomer.Text = nomer + 1
        lblSalah.Visible = False
        Siph1.Visible = False
        btnNext.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click, Button3.Click
        ' Jawaban counts the choices from 1.
        If Array.IndexOf({Button1, Button2, Button3}, sender) + 1 = Jawaban Then
            lblSalah.Visible = False
            Siph1.Visible = True
            btnNext.Visible = True
        Else
            lblSalah.Visible = True
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        Me.Visible = False
    End Sub
End Class
