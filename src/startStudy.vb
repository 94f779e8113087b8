''' <summary>
''' The study screen: the three picture quizzes and the sentence puzzle. Used as its default
''' instance, so it hides, never closes, when it opens another window.
''' </summary>
Public Class startStudy
    Private xPlayer As String
    Private xUrutanUser As Integer
    Private xUrutanSoal As Integer = -1

    Public Property NamaUser() As String
        Get
            NamaUser = xPlayer
        End Get
        Set(ByVal xPlayer As String)
            Me.xPlayer = xPlayer
        End Set
    End Property

    Public Property UrutanUser() As Integer
        Get
            UrutanUser = xUrutanUser
        End Get
        Set(ByVal xUrutanUser As Integer)
            Me.xUrutanUser = xUrutanUser
        End Set
    End Property

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        Dim in1 As New tesTebakAnimal
        in1.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        Dim in1 As New tesTebakBody
        in1.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        Dim in1 As New tesTebakDay
        in1.Show()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Hide()
        Dim in1 As New menuStart
        in1.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' One sentence a line of Acak.txt; after the last line it starts again at the first.
        Dim xSoal() As String = Split(System.IO.File.ReadAllText("Acak.txt").TrimEnd(vbCrLf.ToCharArray()), vbNewLine)
        xUrutanSoal = (xUrutanSoal + 1) Mod xSoal.Length
        PanelAcak1.refreshSoal(xSoal(xUrutanSoal))
    End Sub
End Class
