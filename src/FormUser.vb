''' <summary>
''' Lists the players of User.txt, one a line, and creates new ones. Used as its default
''' instance, since UserLoad reads FormUser.UrutanUser.
''' </summary>
Public Class FormUser
    Private xUrutanUser As Integer

    Public Property UrutanUser() As Integer
        Get
            UrutanUser = xUrutanUser
        End Get
        Set(ByVal xUrutanUser As Integer)
            Me.xUrutanUser = xUrutanUser
        End Set
    End Property

    Private Sub FormUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not System.IO.File.Exists("User.txt") Then
            Exit Sub
        End If
        Dim xIsi As String = System.IO.File.ReadAllText("User.txt")
        If xIsi <> "" Then
            For Each xBaris As String In Split(xIsi, vbNewLine)
                ListBox1.Items.Add(Split(xBaris, ",")(0))
            Next
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("Type a name first ( Tulisen jenengmu ).")
            Exit Sub
        End If
        ' Seven fields, as UserLoad rewrites them; the list holds one entry for each line of the file.
        Dim xBaris As String = TextBox1.Text & "," & Now() & ",0,0,0,0,0"
        If ListBox1.Items.Count > 0 Then
            xBaris = vbNewLine & xBaris
        End If
        System.IO.File.AppendAllText("User.txt", xBaris)
        ListBox1.Items.Add(TextBox1.Text)
        TextBox1.Text = ""
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ListBox1.SelectedIndex < 0 Then
            Exit Sub
        End If
        UrutanUser = ListBox1.SelectedIndex
        Dim in1 As New UserLoad
        in1.NamaUser = ListBox1.SelectedItem
        in1.lblUser.Text = ListBox1.SelectedItem
        in1.Show()
        Me.Close()
    End Sub
End Class
