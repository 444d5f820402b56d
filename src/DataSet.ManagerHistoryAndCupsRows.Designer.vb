Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ManagerHistoryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeagueWins() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.LeagueWinsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeagueWins' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.LeagueWinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property League2nd() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.League2ndColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'League2nd' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.League2ndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CupWins() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.CupWinsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CupWins' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.CupWinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cup2nd() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.Cup2ndColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cup2nd' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.Cup2ndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CupWins2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.CupWins2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CupWins2' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.CupWins2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cup2nd2() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.Cup2nd2Column),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cup2nd2' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.Cup2nd2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SuperCupWins() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.SuperCupWinsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SuperCupWins' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.SuperCupWinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SuperCup2nd() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.SuperCup2ndColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SuperCup2nd' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.SuperCup2ndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChampLeagueWins() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.ChampLeagueWinsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChampLeagueWins' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.ChampLeagueWinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChampLeague2nd() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.ChampLeague2ndColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChampLeague2nd' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.ChampLeague2ndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EuroLeagueWins() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.EuroLeagueWinsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EuroLeagueWins' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.EuroLeagueWinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EuroLeague2nd() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.EuroLeague2ndColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EuroLeague2nd' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.EuroLeague2ndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorldCupWins() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.WorldCupWinsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorldCupWins' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.WorldCupWinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WorldCup2nd() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.WorldCup2ndColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WorldCup2nd' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.WorldCup2ndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EuroCupWins() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.EuroCupWinsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EuroCupWins' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.EuroCupWinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EuroCup2nd() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.EuroCup2ndColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EuroCup2nd' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.EuroCup2ndColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatchPLayedNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.MatchPLayedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatchPLayedNull()
            Me(Me.tableManagerHistory.MatchPLayedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWinsNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.WinsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWinsNull()
            Me(Me.tableManagerHistory.WinsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrawsNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.DrawsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrawsNull()
            Me(Me.tableManagerHistory.DrawsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLostsNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.LostsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLostsNull()
            Me(Me.tableManagerHistory.LostsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoalsForNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.GoalsForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoalsForNull()
            Me(Me.tableManagerHistory.GoalsForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoalsAgainstNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.GoalsAgainstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoalsAgainstNull()
            Me(Me.tableManagerHistory.GoalsAgainstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScoreNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.ScoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScoreNull()
            Me(Me.tableManagerHistory.ScoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPointsNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.PointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPointsNull()
            Me(Me.tableManagerHistory.PointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReputationNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.ReputationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReputationNull()
            Me(Me.tableManagerHistory.ReputationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeagueWinsNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.LeagueWinsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeagueWinsNull()
            Me(Me.tableManagerHistory.LeagueWinsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeague2ndNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.League2ndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeague2ndNull()
            Me(Me.tableManagerHistory.League2ndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCupWinsNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.CupWinsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCupWinsNull()
            Me(Me.tableManagerHistory.CupWinsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCup2ndNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.Cup2ndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCup2ndNull()
            Me(Me.tableManagerHistory.Cup2ndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCupWins2Null() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.CupWins2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCupWins2Null()
            Me(Me.tableManagerHistory.CupWins2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCup2nd2Null() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.Cup2nd2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCup2nd2Null()
            Me(Me.tableManagerHistory.Cup2nd2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSuperCupWinsNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.SuperCupWinsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSuperCupWinsNull()
            Me(Me.tableManagerHistory.SuperCupWinsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSuperCup2ndNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.SuperCup2ndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSuperCup2ndNull()
            Me(Me.tableManagerHistory.SuperCup2ndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChampLeagueWinsNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.ChampLeagueWinsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChampLeagueWinsNull()
            Me(Me.tableManagerHistory.ChampLeagueWinsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChampLeague2ndNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.ChampLeague2ndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChampLeague2ndNull()
            Me(Me.tableManagerHistory.ChampLeague2ndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEuroLeagueWinsNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.EuroLeagueWinsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEuroLeagueWinsNull()
            Me(Me.tableManagerHistory.EuroLeagueWinsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEuroLeague2ndNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.EuroLeague2ndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEuroLeague2ndNull()
            Me(Me.tableManagerHistory.EuroLeague2ndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorldCupWinsNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.WorldCupWinsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorldCupWinsNull()
            Me(Me.tableManagerHistory.WorldCupWinsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWorldCup2ndNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.WorldCup2ndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWorldCup2ndNull()
            Me(Me.tableManagerHistory.WorldCup2ndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEuroCupWinsNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.EuroCupWinsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEuroCupWinsNull()
            Me(Me.tableManagerHistory.EuroCupWinsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEuroCup2ndNull() As Boolean
            Return Me.IsNull(Me.tableManagerHistory.EuroCup2ndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEuroCup2ndNull()
            Me(Me.tableManagerHistory.EuroCup2ndColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class CupsTeamsRow
        Inherits Global.System.Data.DataRow
        
        Private tableCupsTeams As CupsTeamsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCupsTeams = CType(Me.Table,CupsTeamsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDCupsTeams() As Long
            Get
                Return CType(Me(Me.tableCupsTeams.IDCupsTeamsColumn),Long)
            End Get
            Set
                Me(Me.tableCupsTeams.IDCupsTeamsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTeam() As Long
            Get
                Return CType(Me(Me.tableCupsTeams.IDTeamColumn),Long)
            End Get
            Set
                Me(Me.tableCupsTeams.IDTeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlSettings() As Long
            Get
                Return CType(Me(Me.tableCupsTeams.vlSettingsColumn),Long)
            End Get
            Set
                Me(Me.tableCupsTeams.vlSettingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlActive() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCupsTeams.vlActiveColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vlActive' in table 'CupsTeams' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCupsTeams.vlActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property nrRounds() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCupsTeams.nrRoundsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nrRounds' in table 'CupsTeams' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCupsTeams.nrRoundsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDYear() As Long
            Get
                Return CType(Me(Me.tableCupsTeams.IDYearColumn),Long)
            End Get
            Set
                Me(Me.tableCupsTeams.IDYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlCup() As Long
            Get
                Return CType(Me(Me.tableCupsTeams.vlCupColumn),Long)
            End Get
            Set
                Me(Me.tableCupsTeams.vlCupColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlCupsTeams() As Long
            Get
                Return CType(Me(Me.tableCupsTeams.vlCupsTeamsColumn),Long)
            End Get
            Set
                Me(Me.tableCupsTeams.vlCupsTeamsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvlActiveNull() As Boolean
            Return Me.IsNull(Me.tableCupsTeams.vlActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvlActiveNull()
            Me(Me.tableCupsTeams.vlActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnrRoundsNull() As Boolean
            Return Me.IsNull(Me.tableCupsTeams.nrRoundsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnrRoundsNull()
            Me(Me.tableCupsTeams.nrRoundsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class CupsRow
        Inherits Global.System.Data.DataRow
        
        Private tableCups As CupsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCups = CType(Me.Table,CupsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDCups() As Long
            Get
                Return CType(Me(Me.tableCups.IDCupsColumn),Long)
            End Get
            Set
                Me(Me.tableCups.IDCupsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlSettings() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCups.vlSettingsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vlSettings' in table 'Cups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCups.vlSettingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShortName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCups.ShortNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShortName' in table 'Cups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCups.ShortNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCups.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'Cups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCups.FullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlCups() As Long
            Get
                Try 
                    Return CType(Me(Me.tableCups.vlCupsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vlCups' in table 'Cups' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCups.vlCupsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsvlSettingsNull() As Boolean
            Return Me.IsNull(Me.tableCups.vlSettingsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetvlSettingsNull()
            Me(Me.tableCups.vlSettingsColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
