Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ScheduleRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDLeagueTableAway() As Long
            Get
                Return CType(Me(Me.tableSchedule.IDLeagueTableAwayColumn),Long)
            End Get
            Set
                Me(Me.tableSchedule.IDLeagueTableAwayColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TeamsRow
        Inherits Global.System.Data.DataRow
        
        Private tableTeams As TeamsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTeams = CType(Me.Table,TeamsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTeam() As Long
            Get
                Return CType(Me(Me.tableTeams.IDTeamColumn),Long)
            End Get
            Set
                Me(Me.tableTeams.IDTeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TeamFullName() As String
            Get
                Return CType(Me(Me.tableTeams.TeamFullNameColumn),String)
            End Get
            Set
                Me(Me.tableTeams.TeamFullNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TeamShortName() As String
            Get
                Return CType(Me(Me.tableTeams.TeamShortNameColumn),String)
            End Get
            Set
                Me(Me.tableTeams.TeamShortNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDLeague() As Long
            Get
                Try 
                    Return CType(Me(Me.tableTeams.IDLeagueColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDLeague' in table 'Teams' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTeams.IDLeagueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlTop() As Long
            Get
                Return CType(Me(Me.tableTeams.vlTopColumn),Long)
            End Get
            Set
                Me(Me.tableTeams.vlTopColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDLeagueNull() As Boolean
            Return Me.IsNull(Me.tableTeams.IDLeagueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDLeagueNull()
            Me(Me.tableTeams.IDLeagueColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class YearRow
        Inherits Global.System.Data.DataRow
        
        Private tableYear As YearDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableYear = CType(Me.Table,YearDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDYear() As Long
            Get
                Return CType(Me(Me.tableYear.IDYearColumn),Long)
            End Get
            Set
                Me(Me.tableYear.IDYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Year() As Long
            Get
                Return CType(Me(Me.tableYear.YearColumn),Long)
            End Get
            Set
                Me(Me.tableYear.YearColumn) = value
            End Set
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LeagueTableRow
        Inherits Global.System.Data.DataRow
        
        Private tableLeagueTable As LeagueTableDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLeagueTable = CType(Me.Table,LeagueTableDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDLeagueTable() As Long
            Get
                Return CType(Me(Me.tableLeagueTable.IDLeagueTableColumn),Long)
            End Get
            Set
                Me(Me.tableLeagueTable.IDLeagueTableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDYear() As Long
            Get
                Return CType(Me(Me.tableLeagueTable.IDYearColumn),Long)
            End Get
            Set
                Me(Me.tableLeagueTable.IDYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlSettings() As Integer
            Get
                Return CType(Me(Me.tableLeagueTable.vlSettingsColumn),Integer)
            End Get
            Set
                Me(Me.tableLeagueTable.vlSettingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTeam() As Long
            Get
                Return CType(Me(Me.tableLeagueTable.IDTeamColumn),Long)
            End Get
            Set
                Me(Me.tableLeagueTable.IDTeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MatchPLayed() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLeagueTable.MatchPLayedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchPLayed' in table 'LeagueTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeagueTable.MatchPLayedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wins() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLeagueTable.WinsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wins' in table 'LeagueTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeagueTable.WinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Draws() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLeagueTable.DrawsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Draws' in table 'LeagueTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeagueTable.DrawsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Loses() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLeagueTable.LosesColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Loses' in table 'LeagueTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeagueTable.LosesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoalsFor() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLeagueTable.GoalsForColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoalsFor' in table 'LeagueTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeagueTable.GoalsForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoalsAgainst() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLeagueTable.GoalsAgainstColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoalsAgainst' in table 'LeagueTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeagueTable.GoalsAgainstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Score() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLeagueTable.ScoreColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Score' in table 'LeagueTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeagueTable.ScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Points() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLeagueTable.PointsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Points' in table 'LeagueTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeagueTable.PointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeagueReputation() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLeagueTable.LeagueReputationColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeagueReputation' in table 'LeagueTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeagueTable.LeagueReputationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Streak() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLeagueTable.StreakColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Streak' in table 'LeagueTable' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeagueTable.StreakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDManager() As Long
            Get
                Return CType(Me(Me.tableLeagueTable.IDManagerColumn),Long)
            End Get
            Set
                Me(Me.tableLeagueTable.IDManagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMatchPLayedNull() As Boolean
            Return Me.IsNull(Me.tableLeagueTable.MatchPLayedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMatchPLayedNull()
            Me(Me.tableLeagueTable.MatchPLayedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWinsNull() As Boolean
            Return Me.IsNull(Me.tableLeagueTable.WinsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWinsNull()
            Me(Me.tableLeagueTable.WinsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrawsNull() As Boolean
            Return Me.IsNull(Me.tableLeagueTable.DrawsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrawsNull()
            Me(Me.tableLeagueTable.DrawsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLosesNull() As Boolean
            Return Me.IsNull(Me.tableLeagueTable.LosesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLosesNull()
            Me(Me.tableLeagueTable.LosesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoalsForNull() As Boolean
            Return Me.IsNull(Me.tableLeagueTable.GoalsForColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoalsForNull()
            Me(Me.tableLeagueTable.GoalsForColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoalsAgainstNull() As Boolean
            Return Me.IsNull(Me.tableLeagueTable.GoalsAgainstColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoalsAgainstNull()
            Me(Me.tableLeagueTable.GoalsAgainstColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScoreNull() As Boolean
            Return Me.IsNull(Me.tableLeagueTable.ScoreColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScoreNull()
            Me(Me.tableLeagueTable.ScoreColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPointsNull() As Boolean
            Return Me.IsNull(Me.tableLeagueTable.PointsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPointsNull()
            Me(Me.tableLeagueTable.PointsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeagueReputationNull() As Boolean
            Return Me.IsNull(Me.tableLeagueTable.LeagueReputationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeagueReputationNull()
            Me(Me.tableLeagueTable.LeagueReputationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStreakNull() As Boolean
            Return Me.IsNull(Me.tableLeagueTable.StreakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStreakNull()
            Me(Me.tableLeagueTable.StreakColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RoundsRow
        Inherits Global.System.Data.DataRow
        
        Private tableRounds As RoundsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRounds = CType(Me.Table,RoundsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDRounds() As Long
            Get
                Return CType(Me(Me.tableRounds.IDRoundsColumn),Long)
            End Get
            Set
                Me(Me.tableRounds.IDRoundsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RoundNr() As Long
            Get
                Return CType(Me(Me.tableRounds.RoundNrColumn),Long)
            End Get
            Set
                Me(Me.tableRounds.RoundNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTeamHome() As Long
            Get
                Return CType(Me(Me.tableRounds.IDTeamHomeColumn),Long)
            End Get
            Set
                Me(Me.tableRounds.IDTeamHomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTeamAway() As Long
            Get
                Return CType(Me(Me.tableRounds.IDTeamAwayColumn),Long)
            End Get
            Set
                Me(Me.tableRounds.IDTeamAwayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDYear() As Long
            Get
                Return CType(Me(Me.tableRounds.IDYearColumn),Long)
            End Get
            Set
                Me(Me.tableRounds.IDYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoalsHome() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRounds.GoalsHomeColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoalsHome' in table 'Rounds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRounds.GoalsHomeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoalsAway() As Long
            Get
                Try 
                    Return CType(Me(Me.tableRounds.GoalsAwayColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoalsAway' in table 'Rounds' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRounds.GoalsAwayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlSettings() As Long
            Get
                Return CType(Me(Me.tableRounds.vlSettingsColumn),Long)
            End Get
            Set
                Me(Me.tableRounds.vlSettingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlRounds() As Long
            Get
                Return CType(Me(Me.tableRounds.vlRoundsColumn),Long)
            End Get
            Set
                Me(Me.tableRounds.vlRoundsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoalsHomeNull() As Boolean
            Return Me.IsNull(Me.tableRounds.GoalsHomeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoalsHomeNull()
            Me(Me.tableRounds.GoalsHomeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGoalsAwayNull() As Boolean
            Return Me.IsNull(Me.tableRounds.GoalsAwayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGoalsAwayNull()
            Me(Me.tableRounds.GoalsAwayColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ManagerHistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableManagerHistory As ManagerHistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableManagerHistory = CType(Me.Table,ManagerHistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDManagerHistory() As Long
            Get
                Return CType(Me(Me.tableManagerHistory.IDManagerHistoryColumn),Long)
            End Get
            Set
                Me(Me.tableManagerHistory.IDManagerHistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlManagerHistory() As Long
            Get
                Return CType(Me(Me.tableManagerHistory.vlManagerHistoryColumn),Long)
            End Get
            Set
                Me(Me.tableManagerHistory.vlManagerHistoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDManager() As Long
            Get
                Return CType(Me(Me.tableManagerHistory.IDManagerColumn),Long)
            End Get
            Set
                Me(Me.tableManagerHistory.IDManagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDYear() As Long
            Get
                Return CType(Me(Me.tableManagerHistory.IDYearColumn),Long)
            End Get
            Set
                Me(Me.tableManagerHistory.IDYearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlSettings() As Long
            Get
                Return CType(Me(Me.tableManagerHistory.vlSettingsColumn),Long)
            End Get
            Set
                Me(Me.tableManagerHistory.vlSettingsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTeam() As Long
            Get
                Return CType(Me(Me.tableManagerHistory.IDTeamColumn),Long)
            End Get
            Set
                Me(Me.tableManagerHistory.IDTeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MatchPLayed() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.MatchPLayedColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MatchPLayed' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.MatchPLayedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Wins() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.WinsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Wins' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.WinsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Draws() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.DrawsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Draws' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.DrawsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Losts() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.LostsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Losts' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.LostsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoalsFor() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.GoalsForColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoalsFor' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.GoalsForColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GoalsAgainst() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.GoalsAgainstColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GoalsAgainst' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.GoalsAgainstColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Score() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.ScoreColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Score' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.ScoreColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Points() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.PointsColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Points' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.PointsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reputation() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManagerHistory.ReputationColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reputation' in table 'ManagerHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManagerHistory.ReputationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlHistory() As Long
            Get
                Return CType(Me(Me.tableManagerHistory.vlHistoryColumn),Long)
            End Get
            Set
                Me(Me.tableManagerHistory.vlHistoryColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
