Imports JavaneseFun

Public Class MenuTests
    <Fact>
    Sub MainFormOpensWithStartDisabledAndLeadsToMenuStartAndUser()
        Fresh()
        Forms.Form1.Show()
        Assert.False(Forms.Form1.Button1.Enabled)
        Klik(Forms.Form1.Button2)
        Assert.True(Forms.FormUser.Visible)
        ' START is enabled directly so it can be clicked without loading a player through
        ' UserLoad.
        Forms.Form1.Button1.Enabled = True
        Klik(Forms.Form1.Button1)
        Assert.False(Forms.Form1.Visible)
        Assert.NotNull(Open(Of menuStart)())
    End Sub

    <Fact>
    Sub MenuStartLeadsToStudyStoryAndBack()
        Fresh()
        Dim menu As New menuStart
        menu.Show()
        Klik(menu.Button1)
        ' menuStart closes itself, while startStudy is a default instance that is shown rather
        ' than created.
        Assert.True(menu.IsDisposed)
        Assert.True(Forms.startStudy.Visible)

        ' A new menuStart is needed for each check, since every button closes the one clicked.
        menu = New menuStart
        menu.Show()
        Klik(menu.Button2)
        Assert.NotNull(Open(Of menuStory)())

        menu = New menuStart
        menu.Show()
        Klik(menu.Button4)
        Assert.True(Forms.Form1.Visible)
    End Sub

    <Fact>
    Sub EachStoryOpensFromItsPictureAndButtonAndGoesBack()
        OpensAndGoesBack(Of storyTimun)("PictureBox1")
        OpensAndGoesBack(Of storyTimun)("Button2")
        OpensAndGoesBack(Of storyRoro)("PictureBox2")
        OpensAndGoesBack(Of storyRoro)("Button1")
    End Sub

    ''' <summary>
    ''' Opens menuStory and clicks the named opener, then expects the menu disposed and a visible T.
    ''' Clicking T's Button4 must then dispose T and show a new menuStory.
    ''' </summary>
    Private Sub OpensAndGoesBack(Of T As Form)(ByVal opener As String)
        Fresh()
        Dim menu As New menuStory
        menu.Show()
        ' Controls looks a name up only among direct children, so each opener must sit on the form
        ' itself.
        Klik(menu.Controls(opener))
        Assert.True(menu.IsDisposed)
        Dim tale As T = Open(Of T)()
        Klik(tale.Controls("Button4"))
        Assert.True(tale.IsDisposed)
        Assert.NotNull(Open(Of menuStory)())
    End Sub
End Class
