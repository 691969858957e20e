Public Class StartTests

    Public Sub New()
        UI.Start()
    End Sub

    <Fact>
    Public Sub LoginShowsTheCommunityOnTheMainWindow()
        Dim m As TermOrgsMain = UI.LoggedIn()
        Assert.Equal("ACME", UI.Text(m, "labCommunity"))
        Assert.Equal("ALL", UI.Text(m, "labOrganization"))
        Assert.Equal(New String() {"LAGOS", "ABUJA"}, UI.Do(Function() m.lstGrp.Items.Cast(Of String).ToArray()))
        Assert.Contains("ALPHA BAR", UI.Do(Function() m.lstVen.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()))
        Assert.Equal(New String() {"AQU", "ASC", "MEA"}, UI.Do(Function() m.lstTid.Items.Cast(Of ListViewItem).Select(Function(i) i.Text).ToArray()))
        Dim tom As ListViewItem = UI.Do(Function() m.lstAvailableTellers.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = "TOM"))
        Assert.Equal("YES", tom.SubItems(3).Text)
        Assert.Equal("ALPHA BAR", tom.SubItems(5).Text)
    End Sub

    <Fact>
    Public Sub WrongPasswordShowsTheAnswerAndAsksAgain()
        Dim m As TermOrgsMain = UI.Do(Function() New TermOrgsMain)
        Dim r As IAsyncResult = UI.Begin(Sub() m.Show())
        UI.AnswerLogin(Seed.Cmy, Seed.User, "wrong")
        Dim again As Form = UI.WaitForm(Function(f) f Is qes AndAlso UI.Find(Of Label)(f, "labTitle").Text <> "ENTER COMMUNITY, USER AND PASSWORD")
        Assert.DoesNotContain("success", UI.Text(again, "labTitle"))
        UI.AnswerLogin(Seed.Cmy, Seed.User, Seed.Password)
        UI.Finish(r)
        Assert.Equal("ACME", UI.Text(m, "labCommunity"))
        UI.Do(Sub() m.Close())
    End Sub

    <Fact>
    Public Sub CancelAtTheLoginClosesTheMainWindow()
        Dim m As TermOrgsMain = UI.Do(Function() New TermOrgsMain)
        Dim r As IAsyncResult = UI.Begin(Sub() m.Show())
        UI.Click(UI.WaitForm(Function(f) f Is qes), "btnCancel")
        UI.Finish(r)
        Assert.True(UI.Do(Function() m.IsDisposed OrElse Not m.Visible))
    End Sub

End Class
