' Builds a word-ordering exercise from a question string of the form sentence, comma, extra text.
' refreshSoal splits that string, shuffles the sentence's first four words onto four labels and
' into four combo boxes, and saves the sentence and the extra text in xCheck and xJowo.
' btnCek_Click later shows both saved values, so refreshSoal must run first.
Imports System.Drawing.Drawing2D
Imports System.Drawing.Text
Public Class PanelAcak
    Dim xKalimat As String
    Public Property SoalKalimat() As String
        Get
            Return xKalimat
        End Get
        Set(ByVal value As String)
            xKalimat = value
        End Set
    End Property

    Dim xCheck As String
    Dim xJowo(2) As String
    Dim arr(4) As Integer
    Dim index As Integer

    Public Sub refreshSoal(ByVal xSoal As String)
        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()
        ComboBox3.Items.Clear()
        ComboBox4.Items.Clear()

        ComboBox1.Text = ""
        ComboBox2.Text = ""
        ComboBox3.Text = ""
        ComboBox4.Text = ""
        lblCheck.Text = ""

        ' The second comma-separated part is only read by btnCek_Click.
        xJowo = Split(xSoal, ",")

        ' At least four space-separated words are needed, or the label lines below fail.
        Dim kata As String() = Split(xJowo(0), " ")

        xCheck = xJowo(0)

        Dim List As New ArrayList()

        List.Clear()

        For i As Integer = 1 To 4 Step 1
            List.Add(i)
        Next

        Dim rnd As New Random()

        ' Each pass writes arr at the current list count (4, then 3, 2, 1), so arr(1..4) ends as a
        ' permutation of 1 to 4. For example, picking index 2 from {1,2,3,4} sets arr(4)=3. arr(0)
        ' is never set.
        Do While List.Count > 0

            index = rnd.[Next](0, List.Count)

            arr(List.Count) = CInt(List(index))  ' loads the random array

            List.RemoveAt(index)   ' this is needed to get differnt random values each time

        Loop

        AcakKata1.Label1.Text = kata(arr(1) - 1)
        AcakKata2.Label1.Text = kata(arr(2) - 1)
        AcakKata3.Label1.Text = kata(arr(3) - 1)
        AcakKata4.Label1.Text = kata(arr(4) - 1)

        For i As Integer = 1 To 4 Step 1
            ComboBox1.Items.Add(kata(arr(i) - 1))
            ComboBox2.Items.Add(kata(arr(i) - 1))
            ComboBox3.Items.Add(kata(arr(i) - 1))
            ComboBox4.Items.Add(kata(arr(i) - 1))
        Next

        btnCek.Visible = True

        ' The combo texts were cleared above, so this joins empty texts with spaces.
        SoalKalimat = ComboBox1.Text & " " & ComboBox2.Text & " " & ComboBox3.Text & " " & ComboBox4.Text
    End Sub

    Private Sub btnCek_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCek.Click

        lblCheck.Text = xCheck
        Label2.Text = xJowo(1)
    End Sub

    Private Sub PanelAcak_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        lblCheck.Text = ""
    End Sub
End Class
