Imports RetroFootballManager.My

''' <summary>
''' xUnit builds a new instance for each test, so each test gets its own FreshDatabase path, and
''' tests run one at a time.
''' </summary>
Public Class CupTests
    Inherits FreshDatabase

    ''' <summary>
    ''' This field is made after FreshDatabase's constructor sets the path, so it creates the test's
    ''' database before the form opens it.
    ''' </summary>
    Private ReadOnly db As New DBrfm()

    ''' <summary>Starts the main window as the program does, on a new default instance and the state a new process has.</summary>
    Private Shared Function Start() As MainForm
        ' Dropping the default instance makes the next read build a new MainForm. The shared
        ' progress fields are zeroed as in a new process, and Load then replaces them with what
        ' Settings holds.
        MyProject.Forms.MainForm = Nothing
        MainForm.stLeagueCupRound = 0
        MainForm.stLeagueCupDrawing = 0
        MainForm.stLeagueCup2ndGame = 0
        Dim form As MainForm = MyProject.Forms.MainForm
        form.Show()
        Return form
    End Function

    Private Shared Sub NextRound(ByVal form As MainForm, ByVal clicks As Integer)
        For i As Integer = 1 To clicks
            form.ManilaBNextRound.PerformClick()
        Next
    End Sub

    Private Function ActiveTeams() As Integer()
        Return db.CupLeagueGetTeamsToArrayList(1, NewGame.vlSettings, MainForm.stIDYear, 0, 0).Cast(Of Integer)().OrderBy(Function(t) t).ToArray()
    End Function

    Private Function Games(ByVal round As Integer, ByVal vlRounds As Integer) As DataSet.RoundsRow()
        Return db.RoundsGetGames(NewGame.vlSettings, MainForm.stIDYear, round, vlRounds).ToArray()
    End Function

    <Fact>
    Public Sub SetUpPutsBothLeaguesTeamsInTheCup()
        Dim form As MainForm = Start()
        ' A new database puts 20 teams, IDs 1 to 20, from both leagues into the cup, with the
        ' first draw still to come.
        Assert.Equal(Enumerable.Range(1, 20), ActiveTeams())
        Assert.Equal(Enumerable.Range(1, 20), form.LeagueCup.LeagueCupTeams.Cast(Of Integer)().OrderBy(Function(t) t))
        Assert.Equal(1, MainForm.stLeagueCupDrawing)
    End Sub

    <Fact>
    Public Sub QualifyingDrawStoresBothLegsOfTwiceTheSurplusTeamsEachOnce()
        Dim form As MainForm = Start()
        ' This is taken before the click. With 20 teams LeagueCupZbytek is 4, so the first 8 teams
        ' of the list (twice 4) are expected to form the four ties.
        Dim drawable = form.LeagueCup.LeagueCupTeams.Cast(Of Integer)().Take(8).OrderBy(Function(t) t)
        NextRound(form, 1)

        Assert.Equal("Qalifying Round", form.TextBoxHeader1.Text)
        Dim firstLegs = Games(1, 2), returnLegs = Games(1, 3)
        Assert.Equal(4, firstLegs.Length)
        Assert.Equal(drawable, firstLegs.SelectMany(Function(g) {CInt(g.IDTeamHome), CInt(g.IDTeamAway)}).OrderBy(Function(t) t))
        ' Each return leg must be a first leg with home and away swapped. Comparing sorted
        ' "home-away" keys checks the pairing one to one.
        Assert.Equal(firstLegs.Select(Function(g) g.IDTeamHome & "-" & g.IDTeamAway).OrderBy(Function(s) s),
                     returnLegs.Select(Function(g) g.IDTeamAway & "-" & g.IDTeamHome).OrderBy(Function(s) s))
        Assert.Equal(4, form.ActionTextBox1.Lines.Count(Function(l) l <> ""))
    End Sub

    <Fact>
    Public Sub PlayingARoundsTwoLegsKnocksOneTeamATieOut()
        Dim form As MainForm = Start()
        ' Three clicks play the draw, the first legs and the return legs; four losers leave 16
        ' teams.
        NextRound(form, 3)

        Dim left As Integer() = ActiveTeams()
        Assert.Equal(16, left.Length)
        Assert.Equal(left, form.LeagueCup.LeagueCupTeams.Cast(Of Integer)().OrderBy(Function(t) t))
        Dim returnLegs = Games(1, 3)
        For Each firstLeg In Games(1, 2)
            Dim returnLeg = returnLegs.Single(Function(g) g.IDTeamHome = firstLeg.IDTeamAway)
            Dim goalsHome As Long = firstLeg.GoalsHome + returnLeg.GoalsAway, goalsAway As Long = firstLeg.GoalsAway + returnLeg.GoalsHome
            Dim homeIn As Boolean = left.Contains(CInt(firstLeg.IDTeamHome))
            Assert.NotEqual(homeIn, left.Contains(CInt(firstLeg.IDTeamAway)))
            ' Only a decided aggregate is checked, since level ties are settled at random.
            If goalsHome <> goalsAway Then Assert.Equal(goalsHome > goalsAway, homeIn)
        Next
        Assert.Equal(2, MainForm.stLeagueCupRound)
        Assert.Equal(1, MainForm.stLeagueCupDrawing)
    End Sub

    <Fact>
    Public Sub NewStartAfterASavedStepResumesTheSameRound()
        Dim form As MainForm = Start()
        ' The test stops after the first legs, whose progress is saved to Settings.
        NextRound(form, 2)
        Dim teams As Integer() = form.LeagueCup.LeagueCupTeams.Cast(Of Integer)().ToArray()

        form = Start()
        Assert.Equal(teams, form.LeagueCup.LeagueCupTeams.Cast(Of Integer)())
        NextRound(form, 1)
        ' The resumed form plays the return legs of the same qualifying round rather than drawing
        ' anew, and round 2 has no games yet.
        Assert.Equal("Qalifying Round, return legs", form.TextBoxHeader2.Text)
        Assert.Equal(16, form.LeagueCup.LeagueCupTeams.Count)
        Assert.Empty(Games(2, 2))
    End Sub

    <Fact>
    Public Sub DrawsCanPairEachPoolsLastTeamFirst()
        Start()
        Dim cup As New Cups()
        For Each qualifying As Boolean In {True, False}
            ' Four teams: the qualifying draw's pools are 1, 2 and 3, 4; a round's are 4, 3 and 2, 1.
            Dim lastTeams As Integer() = If(qualifying, {2, 4}, {1, 3})
            Dim drawn As Boolean = False, attempts As Integer = 0
            Do
                attempts += 1
                ' Each attempt uses a new round number, so Games reads only that attempt's draw.
                ' The four teams are restored before every draw.
                MainForm.stLeagueCupRound += 1
                cup.LeagueCupTeams = New ArrayList({1, 2, 3, 4})
                If qualifying Then
                    ' With four teams and LeagueCupZbytek 2, all four take part in the qualifying
                    ' draw.
                    cup.LeagueCupZbytek = 2
                    cup.LeagueCupQalifyingRoundDraw(NewGame.vlSettings, MainForm.stIDYear)
                Else
                    cup.LeagueCupRoundDraw(NewGame.vlSettings, MainForm.stIDYear)
                End If
                Dim first As DataSet.RoundsRow = Games(MainForm.stLeagueCupRound, 2).First()
                drawn = lastTeams.Contains(CInt(first.IDTeamHome)) OrElse lastTeams.Contains(CInt(first.IDTeamAway))
            Loop Until drawn OrElse attempts = 8
            Assert.True(drawn)
        Next
    End Sub

    <Theory>
    <InlineData(1, -1, -1, "kept")>
    <InlineData(2, 1, 0, "Final Round")>
    <InlineData(3, 2, 1, "Qalifying Round")>
    <InlineData(4, 2, 0, "Semi Final Round")>
    <InlineData(5, 3, 1, "Qalifying Round")>
    <InlineData(8, 3, 0, "Quarter Final Round")>
    <InlineData(16, 4, 0, "kept")>
    <InlineData(20, 5, 4, "Qalifying Round")>
    <InlineData(40, 6, 8, "Qalifying Round")>
    <InlineData(64, 6, 0, "kept")>
    <InlineData(128, -1, -1, "kept")>
    Public Sub ZbytekCupSetsRoundsSurplusAndRoundName(ByVal nrTeams As Integer, ByVal rounds As Integer, ByVal surplus As Integer, ByVal name As String)
        Dim cup As New Cups()
        MainForm.LeagueCupRoundName = "kept"
        ' LeagueCupRoundName is set to "kept" first, so an expected "kept" means ZbytekCup left it
        ' alone. For example, 40 teams give 6 rounds and 8 for LeagueCupZbytek, while 1 or 128
        ' teams give -1 for both.
        cup.ZbytekCup(nrTeams)
        Assert.Equal(rounds, cup.LeagueCupNrRounds)
        Assert.Equal(surplus, cup.LeagueCupZbytek)
        Assert.Equal(name, MainForm.LeagueCupRoundName)
    End Sub

    <Theory>
    <InlineData(1, -1)>
    <InlineData(2, 1)>
    <InlineData(3, 2)>
    <InlineData(5, 3)>
    <InlineData(16, 4)>
    <InlineData(20, 5)>
    <InlineData(40, 6)>
    <InlineData(64, 6)>
    <InlineData(128, -1)>
    Public Sub LeagueCupNrRoundsSetCountsTheRounds(ByVal nrTeams As Integer, ByVal rounds As Integer)
        Dim cup As New Cups()
        ' LeagueCupNrRoundsSet alone yields the same round counts as ZbytekCup does for these team
        ' numbers.
        cup.LeagueCupNrRoundsSet(nrTeams)
        Assert.Equal(rounds, cup.LeagueCupNrRounds)
    End Sub

End Class
