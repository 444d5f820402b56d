Namespace DataSetTableAdapters

    <System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.ComponentModel.DataObjectAttribute(True)> _
    Public Class LeagueTableTableAdapter
        Inherits System.ComponentModel.Component
        ''' <summary>
        ''' The data adapter variable
        ''' </summary>
        Private WithEvents _adapter As System.Data.SQLite.SQLiteDataAdapter

        ''' <summary>
        ''' The connection variable
        ''' </summary>
        Private _connection As System.Data.SQLite.SQLiteConnection
        ''' <summary>
        ''' The commands used within the datamodule.
        ''' </summary>
        Private _commandCollection() As System.Data.SQLite.SQLiteCommand
        Private _clearBeforeFill As Boolean
        ''' <summary>
        ''' Initializes a new instance of the LeagueTableTableAdapter class.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub New()
            MyBase.New()
            Me.ClearBeforeFill = True
        End Sub
        ''' <summary>
        ''' The Adapter that is used to fill datatables and update the Database
        ''' </summary>
        ''' <value>System.Data.SQLite.SQLiteDataadapter</value>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private ReadOnly Property Adapter() As System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter()
                End If
                Return Me._adapter
            End Get
        End Property
        ''' <summary>
        ''' The connection of all the commands.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Property Connection() As System.Data.SQLite.SQLiteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection()
                End If
                Return Me._connection
            End Get
            Set(ByVal value As System.Data.SQLite.SQLiteConnection)
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i), System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        ''' <summary>
        ''' Collection of all commands
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected ReadOnly Property CommandCollection() As System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection()
                End If
                Return Me._commandCollection
            End Get
        End Property
        ''' <summary>
        ''' Should the fillDataTable method clear the datatable.
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
            Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set(ByVal value As Boolean)
                Me._clearBeforeFill = value
            End Set
        End Property
        ''' <summary>
        ''' Initizialse the data adapter of the class
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SQLite.SQLiteDataAdapter()

            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "LeagueTable"
            tableMapping.ColumnMappings.Add("IDLeagueTable", "IDLeagueTable")
            tableMapping.ColumnMappings.Add("IDYear", "IDYear")
            tableMapping.ColumnMappings.Add("vlSettings", "vlSettings")
            tableMapping.ColumnMappings.Add("IDTeam", "IDTeam")
            tableMapping.ColumnMappings.Add("MatchPLayed", "MatchPLayed")
            tableMapping.ColumnMappings.Add("Wins", "Wins")
            tableMapping.ColumnMappings.Add("Draws", "Draws")
            tableMapping.ColumnMappings.Add("Loses", "Loses")
            tableMapping.ColumnMappings.Add("GoalsFor", "GoalsFor")
            tableMapping.ColumnMappings.Add("GoalsAgainst", "GoalsAgainst")
            tableMapping.ColumnMappings.Add("Score", "Score")
            tableMapping.ColumnMappings.Add("Points", "Points")
            tableMapping.ColumnMappings.Add("LeagueReputation", "LeagueReputation")
            tableMapping.ColumnMappings.Add("Streak", "Streak")
            tableMapping.ColumnMappings.Add("IDManager", "IDManager")
            Me._adapter.TableMappings.Add(tableMapping)

            Me._adapter.DeleteCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [LeagueTable] WHERE (([IDLeagueTable] = @Original_IDLeagueTable) AND " & _
            "([IDYear] = @Original_IDYear) AND ([vlSettings] = @Original_vlSettings) AND ([ID" & _
            "Team] = @Original_IDTeam) AND ((@IsNull_MatchPLayed = 1 AND [MatchPLayed] IS NUL" & _
            "L) OR ([MatchPLayed] = @Original_MatchPLayed)) AND ((@IsNull_Wins = 1 AND [Wins]" & _
            " IS NULL) OR ([Wins] = @Original_Wins)) AND ((@IsNull_Draws = 1 AND [Draws] IS N" & _
            "ULL) OR ([Draws] = @Original_Draws)) AND ((@IsNull_Loses = 1 AND [Loses] IS NULL" & _
            ") OR ([Loses] = @Original_Loses)) AND ((@IsNull_GoalsFor = 1 AND [GoalsFor] IS N" & _
            "ULL) OR ([GoalsFor] = @Original_GoalsFor)) AND ((@IsNull_GoalsAgainst = 1 AND [G" & _
            "oalsAgainst] IS NULL) OR ([GoalsAgainst] = @Original_GoalsAgainst)) AND ((@IsNul" & _
            "l_Score = 1 AND [Score] IS NULL) OR ([Score] = @Original_Score)) AND ((@IsNull_Po" & _
            "ints = 1 AND [Points] IS NULL) OR ([Points] = @Original_Points)) AND ((@IsNull_L" & _
            "eagueReputation = 1 AND [LeagueReputation] IS NULL) OR ([LeagueReputation] = @Or" & _
            "iginal_LeagueReputation)) AND ((@IsNull_Streak = 1 AND [Streak] IS NULL) OR ([St" & _
            "reak] = @Original_Streak)) AND ([IDManager] = @Original_IDManager))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim _param As System.Data.SQLite.SQLiteParameter = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_IDLeagueTable"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "IDLeagueTable"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_IDYear"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "IDYear"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_vlSettings"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "vlSettings"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_IDTeam"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "IDTeam"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_MatchPLayed"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "MatchPLayed"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_MatchPLayed"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "MatchPLayed"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_Wins"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "Wins"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_Wins"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Wins"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_Draws"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "Draws"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_Draws"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Draws"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_Loses"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "Loses"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_Loses"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Loses"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_GoalsFor"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "GoalsFor"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_GoalsFor"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "GoalsFor"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_GoalsAgainst"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "GoalsAgainst"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_GoalsAgainst"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "GoalsAgainst"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_Score"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "Score"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_Score"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Score"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_Points"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "Points"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_Points"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Points"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_LeagueReputation"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "LeagueReputation"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_LeagueReputation"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "LeagueReputation"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_Streak"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "Streak"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_Streak"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Streak"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_IDManager"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "IDManager"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(_param)
            Me._adapter.InsertCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [LeagueTable] ([IDYear], [vlSettings], [IDTeam], [MatchPLayed], [Wins]" & _
            ", [Draws], [Loses], [GoalsFor], [GoalsAgainst], [Score], [Points], [LeagueReputa" & _
            "tion], [Streak], [IDManager]) VALUES (@IDYear, @vlSettings, @IDTeam, @MatchPLaye" & _
            "d, @Wins, @Draws, @Loses, @GoalsFor, @GoalsAgainst, @Score, @Points, @LeagueRepu" & _
            "tation, @Streak, @IDManager)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IDYear"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "IDYear"
            Me._adapter.InsertCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@vlSettings"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "vlSettings"
            Me._adapter.InsertCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IDTeam"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "IDTeam"
            Me._adapter.InsertCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@MatchPLayed"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "MatchPLayed"
            Me._adapter.InsertCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Wins"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Wins"
            Me._adapter.InsertCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Draws"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Draws"
            Me._adapter.InsertCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Loses"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Loses"
            Me._adapter.InsertCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@GoalsFor"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "GoalsFor"
            Me._adapter.InsertCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@GoalsAgainst"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "GoalsAgainst"
            Me._adapter.InsertCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Score"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Score"
            Me._adapter.InsertCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Points"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Points"
            Me._adapter.InsertCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@LeagueReputation"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "LeagueReputation"
            Me._adapter.InsertCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Streak"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Streak"
            Me._adapter.InsertCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IDManager"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "IDManager"
            Me._adapter.InsertCommand.Parameters.Add(_param)
            Me._adapter.UpdateCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [LeagueTable] SET [IDYear] = @IDYear, [vlSettings] = @vlSettings, [IDTeam] " & _
            "= @IDTeam, [MatchPLayed] = @MatchPLayed, [Wins] = @Wins, [Draws] = @Draws, [Lose" & _
            "s] = @Loses, [GoalsFor] = @GoalsFor, [GoalsAgainst] = @GoalsAgainst, [Score] = @S" & _
            "core, [Points] = @Points, [LeagueReputation] = @LeagueReputation, [Streak] = @Str" & _
            "eak, [IDManager] = @IDManager WHERE (([IDLeagueTable] = @Original_IDLeagueTable) " & _
            "AND ([IDYear] = @Original_IDYear) AND ([vlSettings] = @Original_vlSettings) AND (" & _
            "[IDTeam] = @Original_IDTeam) AND ((@IsNull_MatchPLayed = 1 AND [MatchPLayed] IS " & _
            "NULL) OR ([MatchPLayed] = @Original_MatchPLayed)) AND ((@IsNull_Wins = 1 AND [Wi" & _
            "ns] IS NULL) OR ([Wins] = @Original_Wins)) AND ((@IsNull_Draws = 1 AND [Draws] I" & _
            "S NULL) OR ([Draws] = @Original_Draws)) AND ((@IsNull_Loses = 1 AND [Loses] IS N" & _
            "ULL) OR ([Loses] = @Original_Loses)) AND ((@IsNull_GoalsFor = 1 AND [GoalsFor] I" & _
            "S NULL) OR ([GoalsFor] = @Original_GoalsFor)) AND ((@IsNull_GoalsAgainst = 1 AND" & _
            " [GoalsAgainst] IS NULL) OR ([GoalsAgainst] = @Original_GoalsAgainst)) AND ((@Is" & _
            "Null_Score = 1 AND [Score] IS NULL) OR ([Score] = @Original_Score)) AND ((@IsNull" & _
            "_Points = 1 AND [Points] IS NULL) OR ([Points] = @Original_Points)) AND ((@IsNull" & _
            "_LeagueReputation = 1 AND [LeagueReputation] IS NULL) OR ([LeagueReputation] = @" & _
            "Original_LeagueReputation)) AND ((@IsNull_Streak = 1 AND [Streak] IS NULL) OR ([" & _
            "Streak] = @Original_Streak)) AND ([IDManager] = @Original_IDManager))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IDYear"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "IDYear"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@vlSettings"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "vlSettings"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IDTeam"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "IDTeam"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@MatchPLayed"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "MatchPLayed"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Wins"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Wins"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Draws"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Draws"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Loses"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Loses"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@GoalsFor"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "GoalsFor"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@GoalsAgainst"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "GoalsAgainst"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Score"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Score"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Points"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Points"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@LeagueReputation"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "LeagueReputation"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Streak"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Streak"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IDManager"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "IDManager"
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_IDLeagueTable"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "IDLeagueTable"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_IDYear"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "IDYear"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_vlSettings"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "vlSettings"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_IDTeam"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "IDTeam"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_MatchPLayed"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "MatchPLayed"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_MatchPLayed"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "MatchPLayed"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_Wins"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "Wins"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_Wins"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Wins"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_Draws"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "Draws"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_Draws"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Draws"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_Loses"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "Loses"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_Loses"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Loses"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_GoalsFor"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "GoalsFor"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_GoalsFor"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "GoalsFor"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_GoalsAgainst"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "GoalsAgainst"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_GoalsAgainst"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "GoalsAgainst"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_Score"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "Score"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_Score"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Score"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_Points"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "Points"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_Points"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Points"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_LeagueReputation"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "LeagueReputation"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_LeagueReputation"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "LeagueReputation"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@IsNull_Streak"
            _param.DbType = System.Data.DbType.Int32
            _param.DbType = System.Data.DbType.Int32
            _param.SourceColumn = "Streak"
            _param.SourceColumnNullMapping = True
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_Streak"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "Streak"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)
            _param = New System.Data.SQLite.SQLiteParameter()
            _param.ParameterName = "@Original_IDManager"
            _param.DbType = System.Data.DbType.Int64
            _param.DbType = System.Data.DbType.Int64
            _param.SourceColumn = "IDManager"
            _param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(_param)

        End Sub


        ''' <summary>
        ''' Initialize the connection object used by the adapter
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitConnection()
            Me._connection = New System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=""C:\Dokumenty\Visual Studio 2008\Projects\SQliteDBfiles\RFM.db"";Password" & _
                        "=<password>"
        End Sub
        ''' <summary>
        ''' Initialize the command collection
        ''' </summary>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [IDLeagueTable], [IDYear], [vlSettings], [IDTeam], [MatchPLayed], [Wins], " & _
            "[Draws], [Loses], [GoalsFor], [GoalsAgainst], [Score], [Points], [LeagueReputati" & _
            "on], [Streak], [IDManager] FROM [LeagueTable]"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        ''' <summary>
        ''' Fill a <see cref="DataSet.LeagueTableDataTable"/> with Data
        ''' </summary>
        ''' <param name="dataTable">The LeagueTableDataTable to fill with data.</param>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, True)> _
        Public Overridable Function Fill(ByVal dataTable As DataSet.LeagueTableDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = True) Then
                dataTable.Clear()
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        ''' <summary>
        ''' Gets a LeagueTableDataTable filled with Data
        ''' </summary>
        ''' <returns>Data filled DataTable</returns>
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], True)> _
        Public Overridable Function GetData() As DataSet.LeagueTableDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet.LeagueTableDataTable = New DataSet.LeagueTableDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet.LeagueTableDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        ''' <param name="dataSet">the dataset</param>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "LeagueTable")
        End Function
        ''' <param name="dataRow">the dataRow</param>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        ''' <param name="dataRows">the dataRows</param>
        <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, True)> _
        Public Overridable Function Delete(ByVal Original_IDLeagueTable As Long, ByVal Original_IDYear As Long, ByVal Original_vlSettings As Integer, ByVal Original_IDTeam As Long, ByVal Original_MatchPLayed As Global.System.Nullable(Of Long), ByVal Original_Wins As Global.System.Nullable(Of Long), ByVal Original_Draws As Global.System.Nullable(Of Long), ByVal Original_Loses As Global.System.Nullable(Of Long), ByVal Original_GoalsFor As Global.System.Nullable(Of Long), ByVal Original_GoalsAgainst As Global.System.Nullable(Of Long), ByVal Original_Score As Global.System.Nullable(Of Long), ByVal Original_Points As Global.System.Nullable(Of Long), ByVal Original_LeagueReputation As Global.System.Nullable(Of Long), ByVal Original_Streak As Global.System.Nullable(Of Long), ByVal Original_IDManager As Long) As Integer


            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_IDLeagueTable, Long)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_IDYear, Long)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_vlSettings, Integer)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_IDTeam, Long)
            If (Original_MatchPLayed.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_MatchPLayed.Value, Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (Original_Wins.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_Wins.Value, Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (Original_Draws.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_Draws.Value, Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (Original_Loses.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_Loses.Value, Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (Original_GoalsFor.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_GoalsFor.Value, Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = System.DBNull.Value
            End If
            If (Original_GoalsAgainst.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_GoalsAgainst.Value, Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = System.DBNull.Value
            End If
            If (Original_Score.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_Score.Value, Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = System.DBNull.Value
            End If
            If (Original_Points.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_Points.Value, Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = System.DBNull.Value
            End If
            If (Original_LeagueReputation.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_LeagueReputation.Value, Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = System.DBNull.Value
            End If
            If (Original_Streak.HasValue = True) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0, Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_Streak.Value, Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1, Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_IDManager, Long)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And ConnectionState.Open) _
                        <> ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close()
                End If
            End Try
        End Function
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, True)> _
        Public Overridable Function Insert(ByVal IDYear As Long, ByVal vlSettings As Integer, ByVal IDTeam As Long, ByVal MatchPLayed As Global.System.Nullable(Of Long), ByVal Wins As Global.System.Nullable(Of Long), ByVal Draws As Global.System.Nullable(Of Long), ByVal Loses As Global.System.Nullable(Of Long), ByVal GoalsFor As Global.System.Nullable(Of Long), ByVal GoalsAgainst As Global.System.Nullable(Of Long), ByVal Score As Global.System.Nullable(Of Long), ByVal Points As Global.System.Nullable(Of Long), ByVal LeagueReputation As Global.System.Nullable(Of Long), ByVal Streak As Global.System.Nullable(Of Long), ByVal IDManager As Long) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(IDYear, Long)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(vlSettings, Integer)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(IDTeam, Long)
            If (MatchPLayed.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(MatchPLayed.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (Wins.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Wins.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (Draws.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(Draws.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (Loses.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(Loses.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (GoalsFor.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(GoalsFor.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (GoalsAgainst.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(GoalsAgainst.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (Score.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(Score.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (Points.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(Points.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (LeagueReputation.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(LeagueReputation.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (Streak.HasValue = True) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(Streak.Value, Long)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(13).Value = CType(IDManager, Long)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And ConnectionState.Open) _
                        <> ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close()
                End If
            End Try
        End Function
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
        System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, True)> _
        Public Overloads Overridable Function Update(ByVal IDYear As Long, ByVal vlSettings As Integer, ByVal IDTeam As Long, ByVal MatchPLayed As Global.System.Nullable(Of Long), ByVal Wins As Global.System.Nullable(Of Long), ByVal Draws As Global.System.Nullable(Of Long), ByVal Loses As Global.System.Nullable(Of Long), ByVal GoalsFor As Global.System.Nullable(Of Long), ByVal GoalsAgainst As Global.System.Nullable(Of Long), ByVal Score As Global.System.Nullable(Of Long), ByVal Points As Global.System.Nullable(Of Long), ByVal LeagueReputation As Global.System.Nullable(Of Long), ByVal Streak As Global.System.Nullable(Of Long), ByVal IDManager As Long, ByVal Original_IDLeagueTable As Long, ByVal Original_IDYear As Long, ByVal Original_vlSettings As Integer, ByVal Original_IDTeam As Long, ByVal Original_MatchPLayed As Global.System.Nullable(Of Long), ByVal Original_Wins As Global.System.Nullable(Of Long), ByVal Original_Draws As Global.System.Nullable(Of Long), ByVal Original_Loses As Global.System.Nullable(Of Long), ByVal Original_GoalsFor As Global.System.Nullable(Of Long), ByVal Original_GoalsAgainst As Global.System.Nullable(Of Long), ByVal Original_Score As Global.System.Nullable(Of Long), ByVal Original_Points As Global.System.Nullable(Of Long), ByVal Original_LeagueReputation As Global.System.Nullable(Of Long), ByVal Original_Streak As Global.System.Nullable(Of Long), ByVal Original_IDManager As Long) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(IDYear, Long)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(vlSettings, Integer)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(IDTeam, Long)
            If (MatchPLayed.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(MatchPLayed.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = System.DBNull.Value
            End If
            If (Wins.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(Wins.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (Draws.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(Draws.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            End If
            If (Loses.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Loses.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (GoalsFor.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(GoalsFor.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = System.DBNull.Value
            End If
            If (GoalsAgainst.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(GoalsAgainst.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = System.DBNull.Value
            End If
            If (Score.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Score.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = System.DBNull.Value
            End If
            If (Points.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Points.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = System.DBNull.Value
            End If
            If (LeagueReputation.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(LeagueReputation.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = System.DBNull.Value
            End If
            If (Streak.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Streak.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(IDManager, Long)
            Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_IDLeagueTable, Long)
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(Original_IDYear, Long)
            Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_vlSettings, Integer)
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_IDTeam, Long)
            If (Original_MatchPLayed.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(Original_MatchPLayed.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(19).Value = System.DBNull.Value
            End If
            If (Original_Wins.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(Original_Wins.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(21).Value = System.DBNull.Value
            End If
            If (Original_Draws.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(Original_Draws.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(23).Value = System.DBNull.Value
            End If
            If (Original_Loses.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(Original_Loses.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(25).Value = System.DBNull.Value
            End If
            If (Original_GoalsFor.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(Original_GoalsFor.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(27).Value = System.DBNull.Value
            End If
            If (Original_GoalsAgainst.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_GoalsAgainst.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(29).Value = System.DBNull.Value
            End If
            If (Original_Score.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_Score.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(30).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(31).Value = System.DBNull.Value
            End If
            If (Original_Points.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_Points.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = System.DBNull.Value
            End If
            If (Original_LeagueReputation.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_LeagueReputation.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = System.DBNull.Value
            End If
            If (Original_Streak.HasValue = True) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0, Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_Streak.Value, Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1, Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_IDManager, Long)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And ConnectionState.Open) _
                        <> ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open()
            End If
            Try
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close()
                End If
            End Try
        End Function
    End Class

End Namespace
