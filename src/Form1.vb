''' <summary>
''' The main window. START stays disabled until UserLoad loads a player.
''' </summary>
Public Class Form1
    Private xPlayer As String
    Private xUrutanUser As Integer

    Public Property NamaUser() As String
        Get
            NamaUser = xPlayer
        End Get
        Set(ByVal xPlayer As String)
            ' The parameter shadows the field, so Me. is needed to store the value rather than
            ' assign the parameter to itself.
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

    ''' <summary>
    ''' This hides the form instead of closing it, because menuStart's Button4 shows the default
    ''' Form1 again, and it should still hold its player.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        Dim in1 As New menuStart
        in1.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' This opens the default FormUser instance, so clicking again brings back the same window.
        FormUser.Show()
    End Sub
End Class
