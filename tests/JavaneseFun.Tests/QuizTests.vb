Imports JavaneseFun

Public Class QuizTests
    <Fact>
    Sub EachQuizAsksItsFileInOrderChecksTheAnswerAndGoesBack()
        Fresh()
        Asks(New tesTebakAnimal, "TebakAnimal.txt")
        Asks(New tesTebakBody, "TebakBody.txt")
        Asks(New tesTebakDay, "TebakDay.txt")
    End Sub

    <Fact>
    Sub AQuizFileEndingWithALineBreakAsksTheSameQuestions()
        Fresh()
        For Each file As String In {"TebakAnimal.txt", "TebakBody.txt", "TebakDay.txt"}
            ' A trailing line break must leave the six questions unchanged.
            IO.File.AppendAllText(file, vbCrLf)
        Next
        Asks(New tesTebakAnimal, "TebakAnimal.txt")
        Asks(New tesTebakBody, "TebakBody.txt")
        Asks(New tesTebakDay, "TebakDay.txt")
    End Sub

    ''' <summary>
    ''' Shows the quiz and clicks Button7, then checks six TebakKata questions against the file's
    ''' first six lines, a wrong answer, a right answer, NEXT, and Button6 back to startStudy.
    ''' </summary>
    Private Sub Asks(ByVal quiz As Form, ByVal file As String)
        quiz.Show()
        Klik(quiz.Controls("Button7"))
        Dim soal As List(Of TebakKata) = quiz.Controls.OfType(Of TebakKata)().ToList()
        Assert.Equal(6, soal.Count)
        For i As Integer = 0 To 5
            ' Each line is the label, three choices and the answer number counted from 1.
            Dim parts() As String = Lines(file)(i).Split(","c)
            Assert.Equal(parts(0), soal(i).lblSoal.Text)
            Assert.Equal(parts.Skip(1).Take(3), {soal(i).Button1.Text, soal(i).Button2.Text, soal(i).Button3.Text})
            Assert.Equal(CInt(parts(4)), soal(i).Jawaban)
        Next

        Dim pilihan() As Button = {soal(0).Button1, soal(0).Button2, soal(0).Button3}
        ' Jawaban Mod 3 never equals Jawaban - 1, so this button is wrong. For example, Jawaban 3
        ' clicks index 0, while the right answer is index 2.
        Klik(pilihan(soal(0).Jawaban Mod 3))
        Assert.True(soal(0).lblSalah.Visible)
        Assert.False(soal(0).Siph1.Visible)
        Klik(pilihan(soal(0).Jawaban - 1))
        Assert.True(soal(0).Siph1.Visible)
        Assert.True(soal(0).btnNext.Visible)
        Klik(soal(0).btnNext)
        Assert.False(soal(0).Visible)
        ' NEXT only hides the answered question, and the second one was visible beneath it
        ' already.
        Assert.True(soal(1).Visible)

        Klik(quiz.Controls("Button6"))
        Assert.True(quiz.IsDisposed)
        Assert.True(Forms.startStudy.Visible)
    End Sub
End Class
