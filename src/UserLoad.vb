' Rewrites User.txt for the user at line index xUrutanUser. Button1 keeps every line but rebuilds
' that user's line with its second field set to the current time, then passes the user on to Form1
' and startStudy. Button2 rewrites the file without that line and returns to FormUser. Both
' handlers read the whole file into xNama before deleting it, then append the lines back one by
' one.
Imports System.IO
Public Class UserLoad
    Private xUser(7) As String
    Private xDate(7) As String
    Private xNama() As String
    Private xPlayer As String
    Private xBaris As String

    ''' <summary>
    ''' Read once, when the form is constructed, so later changes on FormUser reach this form only
    ''' through the UrutanUser property.
    ''' </summary>
    Private xUrutanUser As Integer = FormUser.UrutanUser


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

    Dim temp As Object = 0
    Dim xIndex As Integer

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        xNama = Split(System.IO.File.ReadAllText("User.txt"), vbNewLine)
        ' Split before the delete; the line needs at least seven comma fields, since indexes 0 to
        ' 6 are used below.
        Dim Pecah() As String = Split(xNama(xUrutanUser), ",")

        File.Delete("User.txt")
        Dim xCount As Integer = 1


        For i = 0 To UBound(xNama)
            ' A file with no newline splits into one element, so this append recreates User.txt
            ' even when that single line is the one being dropped.
            If xNama.Count() = 1 Then
                System.IO.File.AppendAllText("User.txt", "")
            End If

            If i <> xUrutanUser Then
                ' xCount records whether anything has been written yet, so only later lines get a
                ' leading newline and the file never ends with one.
                If xCount = 1 Then
                    System.IO.File.AppendAllText("User.txt", xNama(i))
                    xCount = 2
                Else
                    System.IO.File.AppendAllText("User.txt", vbNewLine + xNama(i))
                End If

            ElseIf i = xUrutanUser Then
                If xCount = 1 Then
                    System.IO.File.AppendAllText("User.txt", Pecah(0) & "," & Now() & "," & Pecah(2) & "," & Pecah(3) & "," & Pecah(4) & "," & Pecah(5) & "," & Pecah(6))
                    xCount = 2
                Else
                    System.IO.File.AppendAllText("User.txt", vbNewLine & Pecah(0) & "," & Now() & "," & Pecah(2) & "," & Pecah(3) & "," & Pecah(4) & "," & Pecah(5) & "," & Pecah(6))
                End If
            End If
        Next

        ' Either branch leaves Form1 and its Button1 enabled.
        If Form1.Enabled = False Or Form1.Button1.Enabled = False Then

            Form1.Enabled = True
            Form1.Button1.Enabled = True
        Else
            Form1.Enabled = True
            Form1.Button1.Enabled = True
        End If
        startStudy.Close()
        Form1.lblPlayer.Text = lblUser.Text
        Form1.UrutanUser = xUrutanUser
        Form1.NamaUser = lblUser.Text
        startStudy.UrutanUser = xUrutanUser
        ' startStudy receives xPlayer as it stood before the next line sets it from lblUser.
        startStudy.NamaUser = xPlayer
        xPlayer = lblUser.Text
        Me.Close()


    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        xNama = Split(System.IO.File.ReadAllText("User.txt"), vbNewLine)
   

        File.Delete("User.txt")
        Dim xCount As Integer = 1


        For i = 0 To UBound(xNama)
            If xNama.Count() = 1 Then
                System.IO.File.AppendAllText("User.txt", "")
            End If

            ' Only the selected index is skipped; for lines "A", "B", "C" and index 1, the file
            ' becomes "A", a newline, then "C".
            If i <> xUrutanUser Then
                If xCount = 1 Then
                    System.IO.File.AppendAllText("User.txt", xNama(i))
                    xCount = 2
                Else
                    System.IO.File.AppendAllText("User.txt", vbNewLine + xNama(i))
                End If

            End If
        Next
        Me.Close()
        FormUser.Show()
    End Sub

    Private Sub UserLoad_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
