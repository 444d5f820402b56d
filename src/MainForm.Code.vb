Partial Public Class MainForm

    ''' <summary>
    ''' Each MainForm makes its own DBrfm while the form is built. If RFM.db is missing at
    ''' DatabasePath, that constructor creates it from the shipped script before Load reads it.
    ''' </summary>
    Private DBclass As New DBrfm

    ' The game's state, filled at start from RFM.db: the leagues' Settings and team counts, the
    ' season, and how far the league cup has come.
    Public Shared stvlNSettings, stNrTeams, stNrNTeams, stIDYear As Integer
    ''' <summary>
    ''' These fields mirror the cup columns of Settings. stLeagueCupRound is the RoundNr of the
    ''' Rounds rows in play, and stLeagueCupDrawing 1 means the next click draws. stLeagueCup2ndGame
    ''' 0 or 1 picks first legs (vlRounds 2) or return legs (vlRounds 3). Being Shared, they outlive
    ''' any one form.
    ''' </summary>
    Public Shared stLeagueCupRound, stLeagueCupDrawing, stLeagueCup2ndGame As Integer
    Public Shared LeagueCupRoundName As String

    Friend LeagueCup As Cups
    Private ReadOnly rand As New Random

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Load needs at least one Settings row, plus one whose IDLeague is the first row's
        ' IDNLeague. Otherwise settings(0), LeagueGetIDNLeague or First throws and the form does
        ' not load.
        Dim settings As DataSet.SettingsDataTable = DBclass.SettingsAdapter.GetData()
        Dim first As DataSet.SettingsRow = settings(0)
        Dim idNLeague As Integer = DBclass.LeagueGetIDNLeague(first.IDLeague)
        Dim second As DataSet.SettingsRow = settings.First(Function(s) s.IDLeague = idNLeague)
        NewGame.vlSettings = first.vlSettings
        stvlNSettings = second.vlSettings
        stNrTeams = first.NrTeams
        stNrNTeams = second.NrTeams
        stIDYear = first.IDYear
        stLeagueCupRound = first.LeagueCupRound
        stLeagueCupDrawing = first.LeagueCupDrawing
        stLeagueCup2ndGame = first.LeagueCup2ndGame

        LeagueCup = New Cups
        ' This reads the teams of cup 1 this season with vlActive 0 and vlCupsTeams 0. An empty
        ' list means the cup has not been set up, so the two InsertLeagueCupTeams calls set it up
        ' and the start is saved at once.
        Dim cupTeams As ArrayList = DBclass.CupLeagueGetTeamsToArrayList(1, NewGame.vlSettings, stIDYear, 0, 0)
        If cupTeams.Count = 0 Then
            LeagueCup.InsertLeagueCupTeams(1, stIDYear, 0)
            LeagueCup.InsertLeagueCupTeams(1, stIDYear, 1)
            LeagueCup.LeagueCupStart()
            LeagueCupSave()
        Else
            LeagueCupRoundName = "Round of " & cupTeams.Count
            LeagueCup.LeagueCupReStart(stLeagueCupRound)
        End If
    End Sub

    ''' <summary>
    ''' Plays the league cup one step a click: the draw of a round, then its first legs, then its
    ''' return legs, after which the losers are out. Once one team is left, it is the winner.
    ''' </summary>
    Private Sub ManilaBNextRound_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ManilaBNextRound.Click
        ' With one team left the cup is won, and with none it is empty. Either way the click
        ' changes nothing and saves nothing.
        If LeagueCup.LeagueCupTeams.Count < 2 Then Return

        If stLeagueCupDrawing = 1 Then
            TextBoxManagerH.Text = ""
            ActionTextBox1.Text = ""
            ActionTextBox2.Text = ""
            ActionTextBox3.Text = ""
            TextBoxManagerA.Text = ""
            ' ZbytekCup names only the brackets of eight or fewer and the qualifying round.
            LeagueCupRoundName = "Round of " & LeagueCup.LeagueCupTeams.Count
            LeagueCup.ZbytekCup(LeagueCup.LeagueCupTeams.Count)
            TextBoxHeader1.Text = LeagueCupRoundName
            ' A non-zero LeagueCupZbytek, as ZbytekCup sets for 20 teams (4), chooses the
            ' qualifying draw over a full round draw.
            If LeagueCup.LeagueCupZbytek > 0 Then
                LeagueCup.LeagueCupQalifyingRoundDraw(NewGame.vlSettings, stIDYear)
            Else
                LeagueCup.LeagueCupRoundDraw(NewGame.vlSettings, stIDYear)
            End If
            stLeagueCupDrawing = 0
        Else
            ' The leg is chosen by stLeagueCup2ndGame: 0 reads vlRounds 2 and 1 reads vlRounds 3,
            ' ordered by IDRounds.
            Dim games As DataSet.RoundsDataTable = DBclass.RoundsGetGames(NewGame.vlSettings, stIDYear, stLeagueCupRound, If(stLeagueCup2ndGame = 0, 2, 3))
            TextBoxHeader2.Text = LeagueCupRoundName & If(stLeagueCup2ndGame = 0, ", first legs", ", return legs")
            TextBoxMHLast.Text = ""
            TextBoxAction1Last.Text = ""
            TextBoxAction2Last.Text = ""
            TextBoxAction3Last.Text = ""
            TextBoxMALast.Text = ""
            For Each game As DataSet.RoundsRow In games
                ' Goals are 0 to 4 per side. They are set on the row as well as saved, so
                ' LeagueCupLosers sees the return legs' results in this same table.
                game.GoalsHome = rand.Next(5)
                game.GoalsAway = rand.Next(5)
                DBclass.RoundsSaveResult(game.IDRounds, game.GoalsHome, game.GoalsAway)
                Dim teamH As String = "", managerH As String = "", teamA As String = "", managerA As String = ""
                DBclass.GetLeagueTableRaw(game.IDTeamHome, NewGame.vlSettings, stIDYear, teamH, managerH)
                DBclass.GetLeagueTableRaw(game.IDTeamAway, NewGame.vlSettings, stIDYear, teamA, managerA)
                TextBoxMHLast.Text += managerH & vbCrLf
                TextBoxAction1Last.Text += teamH & vbCrLf
                TextBoxAction2Last.Text += game.GoalsHome & " : " & game.GoalsAway & vbCrLf
                TextBoxAction3Last.Text += teamA & vbCrLf
                TextBoxMALast.Text += managerA & vbCrLf
            Next

            If stLeagueCup2ndGame = 0 Then
                stLeagueCup2ndGame = 1
            Else
                ' This must run before stLeagueCupRound is advanced, since LeagueCupLosers reads
                ' this round's first legs by that number.
                LeagueCup.LeagueCupRoundEnd(LeagueCupLosers(games))
                stLeagueCupRound += 1
                stLeagueCupDrawing = 1
                stLeagueCup2ndGame = 0
                If LeagueCup.LeagueCupTeams.Count = 1 Then
                    Dim winner As String = "", manager As String = ""
                    DBclass.GetLeagueTableRaw(LeagueCup.LeagueCupTeams(0), NewGame.vlSettings, stIDYear, winner, manager)
                    TextBoxHeader1.Text = "League Cup winner: " & winner
                End If
            End If
        End If
        ' Progress is saved after every step, a draw included, so a new start resumes at the same
        ' step.
        LeagueCupSave()
    End Sub

    ''' <summary>
    ''' The team of each tie with fewer goals over both legs; on level goals, one of the two at random.
    ''' </summary>
    Private Function LeagueCupLosers(ByVal returnLegs As DataSet.RoundsDataTable) As ArrayList
        Dim firstLegs As DataSet.RoundsDataTable = DBclass.RoundsGetGames(NewGame.vlSettings, stIDYear, stLeagueCupRound, 2)
        Dim losers As New ArrayList
        For Each returnLeg As DataSet.RoundsRow In returnLegs
            ' A return leg is its first leg with home and away swapped. First throws if none
            ' matches.
            Dim firstLeg As DataSet.RoundsRow = firstLegs.First(Function(g) g.IDTeamHome = returnLeg.IDTeamAway AndAlso g.IDTeamAway = returnLeg.IDTeamHome)
            ' Totals are counted for the first leg's teams: its home team's goals are its
            ' first-leg home goals plus its return-leg away goals. Example: 2:1 then 1:1 gives 3
            ' against 2, so the first leg's away team is out.
            Dim goalsHome As Long = firstLeg.GoalsHome + returnLeg.GoalsAway
            Dim goalsAway As Long = firstLeg.GoalsAway + returnLeg.GoalsHome
            ' On level totals, rand.Next(2) = 0 knocks the home team out, so each side has half
            ' the chance.
            Dim homeOut As Boolean = If(goalsHome = goalsAway, rand.Next(2) = 0, goalsHome < goalsAway)
            losers.Add(CInt(If(homeOut, firstLeg.IDTeamHome, firstLeg.IDTeamAway)))
        Next
        Return losers
    End Function

    Private Sub LeagueCupSave()
        DBclass.SettingsLeagueCupSave(NewGame.vlSettings, stLeagueCupRound, stLeagueCupDrawing, stLeagueCup2ndGame)
    End Sub

    Private Sub MenuItemExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItemExit.Click
        Me.Close()
    End Sub

End Class
