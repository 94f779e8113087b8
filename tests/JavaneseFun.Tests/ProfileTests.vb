Imports JavaneseFun

Public Class ProfileTests
    ''' <summary>
    ''' Types a name into the default FormUser and clicks Button1, which appends one line to
    ''' User.txt.
    ''' </summary>
    Private Sub Tambah(ByVal nama As String)
        Forms.FormUser.TextBox1.Text = nama
        Klik(Forms.FormUser.Button1)
    End Sub

    <Fact>
    Sub NewWritesSevenFieldLinesAndABlankNameNothing()
        Fresh()
        Forms.FormUser.Show()
        Forms.FormUser.TextBox1.Text = "  "
        ' A blank name only raises a message box, which KlikMessageBox closes, and no file is
        ' created.
        Assert.True(KlikMessageBox(Forms.FormUser.Button1))
        Assert.False(IO.File.Exists("User.txt"))

        Tambah("Sari")
        Tambah("Budi")
        ' Lines splits on vbCrLf, so Budi's line relies on the separator FormUser adds only once
        ' the list already holds a name.
        Assert.Equal({"Sari", "Budi"}, Lines("User.txt").Select(Function(l) l.Split(","c)(0)))
        Assert.All(Lines("User.txt"), Sub(l) Assert.Equal(7, l.Split(","c).Length))
        Assert.Equal({"Sari", "Budi"}, Forms.FormUser.ListBox1.Items.Cast(Of String)())
    End Sub

    <Fact>
    Sub SelectThenLoadRewritesOnlyThePlayersTimeAndHandsThePlayerOn()
        Fresh()
        ' Two players with known fields, so any change other than Budi's second field shows up.
        IO.File.WriteAllText("User.txt", "Sari,t0,1,2,3,4,5" & vbCrLf & "Budi,t0,6,7,8,9,10")
        Forms.Form1.Show()
        Forms.FormUser.Show()
        ' With no selection Button2 returns early, so no UserLoad opens.
        Klik(Forms.FormUser.Button2)
        Assert.Null(Open(Of UserLoad)())

        Forms.FormUser.ListBox1.SelectedIndex = 1
        Klik(Forms.FormUser.Button2)
        Dim load As UserLoad = Open(Of UserLoad)()
        Assert.Equal("Budi", load.lblUser.Text)
        Klik(load.Button1)
        Dim budi() As String = Lines("User.txt")(1).Split(","c)
        Assert.Equal("Sari,t0,1,2,3,4,5", Lines("User.txt")(0))
        ' Every field but the second, the time, must come through the rewrite unchanged.
        Assert.Equal({"Budi", "6", "7", "8", "9", "10"}, budi.Take(1).Concat(budi.Skip(2)))
        Assert.NotEqual("t0", budi(1))
        Assert.Equal("Budi", Forms.Form1.lblPlayer.Text)
        Assert.True(Forms.Form1.Button1.Enabled)
        Assert.Equal("Budi", Forms.startStudy.NamaUser)
        ' UrutanUser is the list index, which is 1 for the file's second line.
        Assert.Equal(1, Forms.startStudy.UrutanUser)
    End Sub

    <Fact>
    Sub DeleteRemovesOnlyThatPlayerAndListsTheRest()
        Fresh()
        IO.File.WriteAllText("User.txt", "Sari,t0,0,0,0,0,0" & vbCrLf & "Budi,t0,0,0,0,0,0")
        ' Each pass deletes the first player, so after two passes the file is empty.
        For Each expected As String In {"Budi,t0,0,0,0,0,0", ""}
            Forms.FormUser.Show()
            Forms.FormUser.ListBox1.SelectedIndex = 0
            Klik(Forms.FormUser.Button2)
            Klik(Open(Of UserLoad)().Button2)
            Assert.Equal(expected, IO.File.ReadAllText("User.txt"))
            Assert.True(Forms.FormUser.Visible)
            ' Blank entries are dropped because an empty file still splits into one empty string.
            Assert.Equal(Lines("User.txt").Where(Function(l) l <> "").Select(Function(l) l.Split(","c)(0)), Forms.FormUser.ListBox1.Items.Cast(Of String)())
        Next
    End Sub
End Class
