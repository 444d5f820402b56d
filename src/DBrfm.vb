''' <summary>
''' The program's data class: opens RFM.db, makes it from the shipped RFM.sql when it is missing,
''' and hands each table adapter its connection.
''' </summary>
Public Class DBrfm

    ''' <summary>
    ''' Where RFM.db lies: the setting DatabaseFolder in the program's .config, by default the
    ''' program's own folder.
    ''' </summary>
    Public Shared Property DatabasePath As String = IO.Path.Combine(If(Configuration.ConfigurationManager.AppSettings("DatabaseFolder"), AppDomain.CurrentDomain.BaseDirectory), "RFM.db")

    Private ReadOnly connection As SQLite.SQLiteConnection

    Friend ReadOnly CupsAdapter As New DataSetTableAdapters.CupsTableAdapter
    Friend ReadOnly CupsTeamsAdapter As New DataSetTableAdapters.CupsTeamsTableAdapter
    Friend ReadOnly LeagueTableAdapter As New DataSetTableAdapters.LeagueTableTableAdapter
    Friend ReadOnly ManagerHistoryAdapter As New DataSetTableAdapters.ManagerHistoryTableAdapter
    Friend ReadOnly ManagerAdapter As New DataSetTableAdapters.ManagerTableAdapter
    Friend ReadOnly ReputationsAdapter As New DataSetTableAdapters.ReputationsTableAdapter
    Friend ReadOnly RoundsAdapter As New DataSetTableAdapters.RoundsTableAdapter
    Friend ReadOnly ScheduleAdapter As New DataSetTableAdapters.ScheduleTableAdapter
    Friend ReadOnly SettingsAdapter As New DataSetTableAdapters.SettingsTableAdapter
    Friend ReadOnly TeamsAdapter As New DataSetTableAdapters.TeamsTableAdapter

    Public Sub New()
        Dim isNew As Boolean = Not IO.File.Exists(DatabasePath)
        connection = New SQLite.SQLiteConnection("Data Source=" & DatabasePath)
        If isNew Then
            Using script As New IO.StreamReader(GetType(DBrfm).Assembly.GetManifestResourceStream("RetroFootballManager.RFM.sql"))
                Execute(script.ReadToEnd())
            End Using
        End If
        CupsAdapter.Connection = connection
        CupsTeamsAdapter.Connection = connection
        LeagueTableAdapter.Connection = connection
        ManagerHistoryAdapter.Connection = connection
        ManagerAdapter.Connection = connection
        ReputationsAdapter.Connection = connection
        RoundsAdapter.Connection = connection
        ScheduleAdapter.Connection = connection
        SettingsAdapter.Connection = connection
        TeamsAdapter.Connection = connection
    End Sub

    ''' <summary>Runs SQL whose values @p0, @p1, ... are given in that order.</summary>
    Private Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        Using command As New SQLite.SQLiteCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            connection.Open()
            Try
                Return command.ExecuteNonQuery()
            Finally
                connection.Close()
            End Try
        End Using
    End Function

    ''' <summary>Fills a table with what a SELECT whose values @p0, @p1, ... are given in that order returns.</summary>
    Private Function Query(Of T As {DataTable, New})(ByVal sql As String, ByVal ParamArray values() As Object) As T
        Dim table As New T
        Using adapter As New SQLite.SQLiteDataAdapter(sql, connection)
            For i As Integer = 0 To values.Length - 1
                adapter.SelectCommand.Parameters.AddWithValue("@p" & i, values(i))
            Next
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ''' <summary>The league below a league: the League table's IDNLeague.</summary>
    Public Function LeagueGetIDNLeague(ByVal idLeague As Integer) As Integer
        Return Query(Of DataSet.LeagueDataTable)("SELECT * FROM [League] WHERE [IDLeague] = @p0", idLeague)(0).IDNLeague
    End Function

    ''' <summary>Saves the league cup's progress in the Settings of vlSettings.</summary>
    Public Sub SettingsLeagueCupSave(ByVal vlSettings As Integer, ByVal leagueCupRound As Integer, ByVal leagueCupDrawing As Integer, ByVal leagueCup2ndGame As Integer)
        Execute("UPDATE [Settings] SET [LeagueCupRound] = @p0, [LeagueCupDrawing] = @p1, [LeagueCup2ndGame] = @p2 WHERE [vlSettings] = @p3",
                leagueCupRound, leagueCupDrawing, leagueCup2ndGame, vlSettings)
    End Sub

    ''' <summary>
    ''' Puts the teams of the season's league table of teamsVlSettings into cup vlCup, held under
    ''' vlSettings. A cup team's vlActive stays 0 while it is in the cup.
    ''' </summary>
    Public Sub CupLeagueTeamsInsert(ByVal vlCup As Integer, ByVal vlSettings As Integer, ByVal idYear As Integer, ByVal vlActive As Integer, ByVal nrRounds As Integer, ByVal vlCupsTeams As Integer, ByVal teamsVlSettings As Integer)
        Execute("INSERT INTO [CupsTeams] ([IDTeam], [vlSettings], [vlActive], [nrRounds], [IDYear], [vlCup], [vlCupsTeams]) " &
                "SELECT [IDTeam], @p0, @p1, @p2, @p3, @p4, @p5 FROM [LeagueTable] WHERE [vlSettings] = @p6 AND [IDYear] = @p3",
                vlSettings, vlActive, nrRounds, idYear, vlCup, vlCupsTeams, teamsVlSettings)
    End Sub

    ''' <summary>The IDs of the cup's teams whose vlActive and vlCupsTeams are as given.</summary>
    Public Function CupLeagueGetTeamsToArrayList(ByVal vlCup As Integer, ByVal vlSettings As Integer, ByVal idYear As Integer, ByVal vlActive As Integer, ByVal vlCupsTeams As Integer) As ArrayList
        Dim teams As New ArrayList
        For Each team As DataSet.CupsTeamsRow In Query(Of DataSet.CupsTeamsDataTable)(
                "SELECT * FROM [CupsTeams] WHERE [vlCup] = @p0 AND [vlSettings] = @p1 AND [IDYear] = @p2 AND [vlActive] = @p3 AND [vlCupsTeams] = @p4 ORDER BY [IDCupsTeams]",
                vlCup, vlSettings, idYear, vlActive, vlCupsTeams)
            teams.Add(CInt(team.IDTeam))
        Next
        Return teams
    End Function

    ''' <summary>Knocks a team out of the cup: its vlActive becomes the one given.</summary>
    Public Sub CupLeagueDeactivateTeams(ByVal vlCup As Integer, ByVal vlSettings As Integer, ByVal idYear As Integer, ByVal vlActive As Integer, ByVal vlCupsTeams As Integer, ByVal idTeam As Integer)
        Execute("UPDATE [CupsTeams] SET [vlActive] = @p0 WHERE [vlCup] = @p1 AND [vlSettings] = @p2 AND [IDYear] = @p3 AND [vlCupsTeams] = @p4 AND [IDTeam] = @p5",
                vlActive, vlCup, vlSettings, idYear, vlCupsTeams, idTeam)
    End Sub

    ''' <summary>
    ''' The names of a team of the season and of its manager. The cup holds the teams of both
    ''' leagues under one vlSettings, so the team is looked for in every league.
    ''' </summary>
    Public Sub GetLeagueTableRaw(ByVal idTeam As Integer, ByVal vlSettings As Integer, ByVal idYear As Integer, ByRef teamName As String, ByRef managerName As String)
        Dim row As DataRow = Query(Of DataTable)(
            "SELECT [Teams].[TeamShortName], IFNULL([Manager].[ManagerName], '') AS [ManagerName] FROM [LeagueTable] " &
            "JOIN [Teams] ON [Teams].[IDTeam] = [LeagueTable].[IDTeam] LEFT JOIN [Manager] ON [Manager].[IDManager] = [LeagueTable].[IDManager] " &
            "WHERE [LeagueTable].[IDTeam] = @p0 AND [LeagueTable].[IDYear] = @p1", idTeam, idYear).Rows(0)
        teamName = row("TeamShortName")
        managerName = row("ManagerName")
    End Sub

    ''' <summary>Stores a game of round roundNr: vlRounds 2 is a tie's first leg, 3 its return leg.</summary>
    Public Sub RoundsInsertGame(ByVal idTeamHome As Integer, ByVal idTeamAway As Integer, ByVal vlSettings As Integer, ByVal idYear As Integer, ByVal goalsHome As Integer, ByVal goalsAway As Integer, ByVal vlRounds As Integer, ByVal roundNr As Integer)
        RoundsAdapter.Insert(roundNr, idTeamHome, idTeamAway, idYear, goalsHome, goalsAway, vlSettings, vlRounds)
    End Sub

    ''' <summary>The games of one leg (vlRounds) of round roundNr.</summary>
    Public Function RoundsGetGames(ByVal vlSettings As Integer, ByVal idYear As Integer, ByVal roundNr As Integer, ByVal vlRounds As Integer) As DataSet.RoundsDataTable
        Return Query(Of DataSet.RoundsDataTable)("SELECT * FROM [Rounds] WHERE [vlSettings] = @p0 AND [IDYear] = @p1 AND [RoundNr] = @p2 AND [vlRounds] = @p3 ORDER BY [IDRounds]",
                                                 vlSettings, idYear, roundNr, vlRounds)
    End Function

    ''' <summary>Stores the result of a game.</summary>
    Public Sub RoundsSaveResult(ByVal idRounds As Long, ByVal goalsHome As Integer, ByVal goalsAway As Integer)
        Execute("UPDATE [Rounds] SET [GoalsHome] = @p0, [GoalsAway] = @p1 WHERE [IDRounds] = @p2", goalsHome, goalsAway, idRounds)
    End Sub

End Class
