' Builds a day-guessing quiz from TebakDay.txt. Field initializers read and split the file when
' the form is created, and Load parses each line into the label, choice and answer arrays. Button7
' then places one TebakKata control per question, filled from those arrays and the matching
' ImageList1 image.
Imports System.IO
Public Class tesTebakDay

    ''' <summary>
    ''' Trailing CR and LF characters are trimmed first so a final newline does not produce an empty
    ''' last question; the arrays below share this upper bound.
    ''' </summary>
    Private xSoal() As String = Split(System.IO.File.ReadAllText("TebakDay.txt").TrimEnd(vbCrLf.ToCharArray()), vbNewLine)
    Private xLabelSoal(UBound(xSoal)) As String
    Private xPilihan(UBound(xSoal)) As String
    Private xJawaban(UBound(xSoal)) As Integer
    Private xPicture(UBound(xSoal)) As Integer

    Private xPlayer As String = startStudy.NamaUser
    Private xUrutanUser As Integer = startStudy.UrutanUser

  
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

    Private Sub Button6_Click(sender As System.Object, e As System.EventArgs) Handles Button6.Click
        Me.Close()
        startStudy.Show()
    End Sub
    ''' <summary>
    ''' Shuffles in place: each position i takes a random element from i to the end, so three items
    ''' draw from 0–2 and then from 1–2.
    ''' </summary>
    Sub RandomizeArray(ByVal items() As String)

        Dim nLast As Integer = items.Length - 1
        Dim Rnd As New Random
        Dim i As Integer
        Dim j As Integer
        Dim temp As String

        For i = 0 To nLast - 1
            '0 until nLast - 1
            j = Rnd.Next(i, nLast + 1)
            temp = items(i)
            items(i) = items(j)
            items(j) = temp
        Next

    End Sub
    Private Sub Button7_Click(sender As System.Object, e As System.EventArgs) Handles Button7.Click
        RandomizeArray(xSoal)
        For i = 0 To UBound(xLabelSoal)
            Dim clSoal As New TebakKata
            xLabelSoal.Reverse()
            With clSoal
                ' Centers the control horizontally; every question is placed at this same spot,
                ' 150 pixels down.
                .Left = Me.Width / 2 - clSoal.Width / 2
                .Top = 150
                .Soal = xLabelSoal(i)
                .Jawaban = xJawaban(i)
                .Pilihan = xPilihan(i)
                .nomer = i
                .status = "day"
                .refreshSoal(Me.ImageList1.Images(i))
            End With
            Me.Controls.Add(clSoal)
        Next
        ' Hiding the button stops the questions from being added a second time.
        Button7.Visible = False
        Label7.Visible = False

    End Sub

    Private Sub tesTebak_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        For i = 0 To UBound(xSoal)
            ' Each line needs five comma fields: a label, three choices, and an answer in field 4
            ' that must convert to Integer.
            Dim Pecah() As String = Split(xSoal(i), ",")
            xLabelSoal(i) = Pecah(0)
            xJawaban(i) = Pecah(4)
            xPilihan(i) = Pecah(1) & "," & Pecah(2) & "," & Pecah(3)
            xPicture(i) = i
        Next


    End Sub
End Class
