Imports JavaneseFun

Public Class StudyTests
    <Fact>
    Sub NextShowsTheSentencesInTurnAndCheckShowsTheAnswer()
        Fresh()
        Forms.startStudy.Show()
        Dim panel As PanelAcak = Forms.startStudy.PanelAcak1
        Dim kalimat() As String = Lines("Acak.txt")
        ' One NEXT more than there are lines: the last goes round to the first line.
        For i As Integer = 0 To kalimat.Length
            Klik(Forms.startStudy.Button5)
            ' Each line is the sentence, a comma, then the text that checking puts in Label2.
            Dim parts() As String = kalimat(i Mod kalimat.Length).Split(","c)
            ' Words are compared sorted, since the tiles and combo lists may hold them in any
            ' order.
            Dim words = parts(0).Split(" "c).OrderBy(Function(w) w)
            ' There are four tiles, so every sentence in Acak.txt must have exactly four words.
            Assert.Equal(words, {panel.AcakKata1, panel.AcakKata2, panel.AcakKata3, panel.AcakKata4}.Select(Function(t) t.Label1.Text).OrderBy(Function(w) w))
            For Each combo As ComboBox In {panel.ComboBox1, panel.ComboBox2, panel.ComboBox3, panel.ComboBox4}
                Assert.Equal(words, combo.Items.Cast(Of String)().OrderBy(Function(w) w))
            Next
            Klik(panel.btnCek)
            ' btnCek must show the whole sentence in lblCheck.
            Assert.Equal(parts(0), panel.lblCheck.Text)
            Assert.Equal(parts(1), panel.Label2.Text)
        Next
    End Sub

    <Fact>
    Sub NextGoesRoundWhenTheSentenceFileEndsWithALineBreak()
        Fresh()
        Dim kalimat() As String = Lines("Acak.txt")
        ' startStudy trims the trailing break before splitting, so no empty sentence appears. With
        ' 3 lines, 4 clicks give indexes 0, 1, 2, 0.
        IO.File.AppendAllText("Acak.txt", vbCrLf)
        Forms.startStudy.Show()
        For i As Integer = 0 To kalimat.Length
            Klik(Forms.startStudy.Button5)
        Next
        Klik(Forms.startStudy.PanelAcak1.btnCek)
        Assert.Equal(kalimat(0).Split(","c)(0), Forms.startStudy.PanelAcak1.lblCheck.Text)
    End Sub

    <Fact>
    Sub EachButtonHidesTheStudyScreenAndOpensItsWindow()
        Fresh()
        Opens(Of tesTebakAnimal)(Forms.startStudy.Button1)
        Opens(Of tesTebakBody)(Forms.startStudy.Button2)
        Opens(Of tesTebakDay)(Forms.startStudy.Button3)
        Opens(Of menuStart)(Forms.startStudy.Button4)
    End Sub

    ''' <summary>
    ''' The button must hide, not dispose, the default startStudy, so the same instance can be shown
    ''' again for the next button.
    ''' </summary>
    Private Sub Opens(Of T As Form)(ByVal button As Button)
        Forms.startStudy.Show()
        Klik(button)
        Assert.False(Forms.startStudy.Visible)
        Assert.False(Forms.startStudy.IsDisposed)
        Assert.NotNull(Open(Of T)())
    End Sub
End Class
