' Loads picture-guessing questions from TebakAnimal.txt, one per line, and shows them as TebakKata
' controls. The constructor reads the lines and sizes four parallel arrays to match. The Load
' handler parses each line into those arrays. Button7 then builds one control per entry, so Load
' must run before Button7 is clicked. Button6 closes the form and returns to startStudy.
Imports System.IO
Public Class tesTebakAnimal
    Private xSoal() As String
    Private xLabelSoal() As String
    Private xPilihan() As String
    Private xJawaban() As Integer
    Private xPicture() As Integer
    Private xPlayer As String
    Private xUrutanUser As Integer

    Sub New()

        ' Trailing CR/LF characters are trimmed first so that a final newline does not produce an
        ' empty last entry, which would fail to parse in Load.
        xSoal = Split(File.ReadAllText("TebakAnimal.txt").TrimEnd(vbCrLf.ToCharArray()), vbNewLine)
        ReDim xLabelSoal(UBound(xSoal))
        ReDim xPilihan(UBound(xSoal))
        ReDim xJawaban(UBound(xSoal))
        ReDim xPicture(UBound(xSoal))
        ' The player name and order are copied from startStudy when the form is constructed; the
        ' properties below can replace them afterwards.
        xPlayer = startStudy.NamaUser
        xUrutanUser = startStudy.UrutanUser

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    
    Public Property NamaUser() As String
        Get
            Return xPlayer
        End Get
        Set(ByVal value As String)
            xPlayer = value
        End Set
    End Property
    Public Property UrutanUser() As Integer
        Get
            Return xUrutanUser
        End Get
        Set(ByVal value As Integer)
            xUrutanUser = value
        End Set
    End Property
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
        startStudy.Show()
    End Sub
    ''' <summary>
    ''' Shuffles in place by swapping each slot i with a random slot j in i..max_index. Random.Next
    ''' excludes its upper bound, hence max_index + 1. Arrays of zero or one element are left
    ''' unchanged.
    ''' </summary>
    Sub RandomizeArray(ByVal items() As String)
        Dim max_index As Integer = items.Length - 1
        Dim rnd As New Random
        For i As Integer = 0 To max_index - 1
            Dim j As Integer = rnd.Next(i, max_index + 1)
            Dim temp As String = items(i)
            items(i) = items(j)
            items(j) = temp
        Next i
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        RandomizeArray(xSoal)
        For i As Integer = 0 To UBound(xLabelSoal)
            Dim clSoal As New TebakKata()
            xLabelSoal.Reverse()
            ' Centers the control horizontally: a form 800 wide and a control 300 wide give Left
            ' 250. Every control gets the same Left and Top.
            clSoal.Left = (Me.Width / 2) - (clSoal.Width / 2)
            clSoal.Top = 150
            clSoal.Soal = xLabelSoal(i)
            clSoal.Jawaban = xJawaban(i)
            clSoal.Pilihan = xPilihan(i)
            clSoal.nomer = i
            clSoal.status = "animal"
            ' The image index follows the question index, so ImageList1 needs at least as many
            ' images as the file has lines.
            clSoal.refreshSoal(ImageList1.Images(i))
            Me.Controls.Add(clSoal)
        Next
        Button7.Visible = False
        Label7.Visible = False
    End Sub
    Private Sub tesTebak_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        For i As Integer = 0 To UBound(xSoal)
            Dim parts() As String
            ' Each line needs at least five comma-separated fields, the fifth numeric; "X,a,b,c,2"
            ' gives label "X", choices "a,b,c" and answer 2.
            parts = Split(xSoal(i), ",")

            xLabelSoal(i) = parts(0)
            xJawaban(i) = CInt(parts(4))
            xPilihan(i) = parts(1) & "," & parts(2) & "," & parts(3)
            xPicture(i) = i
        Next
    End Sub


End Class
