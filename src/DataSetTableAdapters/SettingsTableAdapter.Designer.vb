Namespace DataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class SettingsTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As Global.System.Data.SQLite.SQLiteConnection
        
        Private _commandCollection() As Global.System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SQLite.SQLiteConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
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
                        CType(Me.CommandCollection(i),Global.System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Settings"
            tableMapping.ColumnMappings.Add("IDSettings", "IDSettings")
            tableMapping.ColumnMappings.Add("vlSettings", "vlSettings")
            tableMapping.ColumnMappings.Add("SettingsName", "SettingsName")
            tableMapping.ColumnMappings.Add("vlSchedule", "vlSchedule")
            tableMapping.ColumnMappings.Add("IDYear", "IDYear")
            tableMapping.ColumnMappings.Add("IDLeague", "IDLeague")
            tableMapping.ColumnMappings.Add("DebugMode", "DebugMode")
            tableMapping.ColumnMappings.Add("NrTeams", "NrTeams")
            tableMapping.ColumnMappings.Add("LastRound", "LastRound")
            tableMapping.ColumnMappings.Add("NextRound", "NextRound")
            tableMapping.ColumnMappings.Add("toChampionsLeague", "toChampionsLeague")
            tableMapping.ColumnMappings.Add("toChampionsLeaguequalifiers", "toChampionsLeaguequalifiers")
            tableMapping.ColumnMappings.Add("toEuropaLeague", "toEuropaLeague")
            tableMapping.ColumnMappings.Add("toRelegation", "toRelegation")
            tableMapping.ColumnMappings.Add("toRelegationplayoff", "toRelegationplayoff")
            tableMapping.ColumnMappings.Add("toPromotion", "toPromotion")
            tableMapping.ColumnMappings.Add("toPromotionplayoff", "toPromotionplayoff")
            tableMapping.ColumnMappings.Add("SeasonGoals", "SeasonGoals")
            tableMapping.ColumnMappings.Add("S1", "S1")
            tableMapping.ColumnMappings.Add("S2", "S2")
            tableMapping.ColumnMappings.Add("S3", "S3")
            tableMapping.ColumnMappings.Add("S4", "S4")
            tableMapping.ColumnMappings.Add("S5", "S5")
            tableMapping.ColumnMappings.Add("S6", "S6")
            tableMapping.ColumnMappings.Add("S7", "S7")
            tableMapping.ColumnMappings.Add("S8", "S8")
            tableMapping.ColumnMappings.Add("vlLeagueCup", "vlLeagueCup")
            tableMapping.ColumnMappings.Add("LeagueCupRound", "LeagueCupRound")
            tableMapping.ColumnMappings.Add("LeagueCupDrawing", "LeagueCupDrawing")
            tableMapping.ColumnMappings.Add("LeagueCup2ndGame", "LeagueCup2ndGame")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Settings] WHERE (([IDSettings] = @Original_IDSettings) AND ([vlSetti"& _ 
                "ngs] = @Original_vlSettings) AND ([SettingsName] = @Original_SettingsName) AND ("& _ 
                "(@IsNull_vlSchedule = 1 AND [vlSchedule] IS NULL) OR ([vlSchedule] = @Original_v"& _ 
                "lSchedule)) AND ((@IsNull_IDYear = 1 AND [IDYear] IS NULL) OR ([IDYear] = @Origi"& _ 
                "nal_IDYear)) AND ((@IsNull_IDLeague = 1 AND [IDLeague] IS NULL) OR ([IDLeague] ="& _ 
                " @Original_IDLeague)) AND ([DebugMode] = @Original_DebugMode) AND ((@IsNull_NrTea"& _ 
                "ms = 1 AND [NrTeams] IS NULL) OR ([NrTeams] = @Original_NrTeams)) AND ((@IsNull_L"& _ 
                "astRound = 1 AND [LastRound] IS NULL) OR ([LastRound] = @Original_LastRound)) AND"& _ 
                " ((@IsNull_NextRound = 1 AND [NextRound] IS NULL) OR ([NextRound] = @Original_Ne"& _ 
                "xtRound)) AND ((@IsNull_toChampionsLeague = 1 AND [toChampionsLeague] IS NULL) O"& _ 
                "R ([toChampionsLeague] = @Original_toChampionsLeague)) AND ((@IsNull_toChampions"& _ 
                "Leaguequalifiers = 1 AND [toChampionsLeaguequalifiers] IS NULL) OR ([toChampions"& _ 
                "Leaguequalifiers] = @Original_toChampionsLeaguequalifiers)) AND ((@IsNull_toEuro"& _ 
                "paLeague = 1 AND [toEuropaLeague] IS NULL) OR ([toEuropaLeague] = @Original_toEu"& _ 
                "ropaLeague)) AND ((@IsNull_toRelegation = 1 AND [toRelegation] IS NULL) OR ([toR"& _ 
                "elegation] = @Original_toRelegation)) AND ((@IsNull_toRelegationplayoff = 1 AND "& _ 
                "[toRelegationplayoff] IS NULL) OR ([toRelegationplayoff] = @Original_toRelegatio"& _ 
                "nplayoff)) AND ((@IsNull_toPromotion = 1 AND [toPromotion] IS NULL) OR ([toPromo"& _ 
                "tion] = @Original_toPromotion)) AND ((@IsNull_toPromotionplayoff = 1 AND [toProm"& _ 
                "otionplayoff] IS NULL) OR ([toPromotionplayoff] = @Original_toPromotionplayoff))"& _ 
                " AND ((@IsNull_SeasonGoals = 1 AND [SeasonGoals] IS NULL) OR ([SeasonGoals] = @O"& _ 
                "riginal_SeasonGoals)) AND ((@IsNull_S1 = 1 AND [S1] IS NULL) OR ([S1] = @Origina"& _ 
                "l_S1)) AND ((@IsNull_S2 = 1 AND [S2] IS NULL) OR ([S2] = @Original_S2)) AND ((@I"& _ 
                "sNull_S3 = 1 AND [S3] IS NULL) OR ([S3] = @Original_S3)) AND ((@IsNull_S4 = 1 AN"& _ 
                "D [S4] IS NULL) OR ([S4] = @Original_S4)) AND ((@IsNull_S5 = 1 AND [S5] IS NULL)"& _ 
                " OR ([S5] = @Original_S5)) AND ((@IsNull_S6 = 1 AND [S6] IS NULL) OR ([S6] = @Or"& _ 
                "iginal_S6)) AND ((@IsNull_S7 = 1 AND [S7] IS NULL) OR ([S7] = @Original_S7)) AND"& _ 
                " ((@IsNull_S8 = 1 AND [S8] IS NULL) OR ([S8] = @Original_S8)) AND ((@IsNull_vlLe"& _ 
                "agueCup = 1 AND [vlLeagueCup] IS NULL) OR ([vlLeagueCup] = @Original_vlLeagueCup"& _ 
                ")) AND ((@IsNull_LeagueCupRound = 1 AND [LeagueCupRound] IS NULL) OR ([LeagueCup"& _ 
                "Round] = @Original_LeagueCupRound)) AND ((@IsNull_LeagueCupDrawing = 1 AND [Leag"& _ 
                "ueCupDrawing] IS NULL) OR ([LeagueCupDrawing] = @Original_LeagueCupDrawing)) AND"& _ 
                " ((@IsNull_LeagueCup2ndGame = 1 AND [LeagueCup2ndGame] IS NULL) OR ([LeagueCup2n"& _ 
                "dGame] = @Original_LeagueCup2ndGame)))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.System.Data.SQLite.SQLiteParameter = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDSettings"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "IDSettings"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_vlSettings"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "vlSettings"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_SettingsName"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "SettingsName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_vlSchedule"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "vlSchedule"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_vlSchedule"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "vlSchedule"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_IDYear"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDYear"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDYear"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "IDYear"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_IDLeague"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDLeague"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDLeague"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "IDLeague"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_DebugMode"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "DebugMode"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_NrTeams"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "NrTeams"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_NrTeams"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "NrTeams"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_LastRound"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "LastRound"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_LastRound"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LastRound"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_NextRound"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "NextRound"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_NextRound"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "NextRound"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_toChampionsLeague"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "toChampionsLeague"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_toChampionsLeague"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toChampionsLeague"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_toChampionsLeaguequalifiers"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "toChampionsLeaguequalifiers"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_toChampionsLeaguequalifiers"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toChampionsLeaguequalifiers"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_toEuropaLeague"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "toEuropaLeague"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_toEuropaLeague"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toEuropaLeague"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_toRelegation"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "toRelegation"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_toRelegation"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toRelegation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_toRelegationplayoff"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "toRelegationplayoff"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_toRelegationplayoff"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toRelegationplayoff"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_toPromotion"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "toPromotion"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_toPromotion"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toPromotion"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_toPromotionplayoff"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "toPromotionplayoff"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_toPromotionplayoff"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toPromotionplayoff"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_SeasonGoals"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "SeasonGoals"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_SeasonGoals"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "SeasonGoals"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S1"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S1"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S1"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S2"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S2"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S2"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S3"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S3"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S3"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S4"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S4"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S4"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S5"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S5"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S5"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S6"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S6"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S6"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S7"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S7"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S7"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S7"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S8"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S8"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S8"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S8"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_vlLeagueCup"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "vlLeagueCup"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_vlLeagueCup"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "vlLeagueCup"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_LeagueCupRound"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "LeagueCupRound"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_LeagueCupRound"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LeagueCupRound"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_LeagueCupDrawing"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "LeagueCupDrawing"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_LeagueCupDrawing"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LeagueCupDrawing"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_LeagueCup2ndGame"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "LeagueCup2ndGame"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_LeagueCup2ndGame"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LeagueCup2ndGame"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Settings] ([vlSettings], [SettingsName], [vlSchedule], [IDYear], [ID"& _ 
                "League], [DebugMode], [NrTeams], [LastRound], [NextRound], [toChampionsLeague], "& _ 
                "[toChampionsLeaguequalifiers], [toEuropaLeague], [toRelegation], [toRelegationpl"& _ 
                "ayoff], [toPromotion], [toPromotionplayoff], [SeasonGoals], [S1], [S2], [S3], [S"& _ 
                "4], [S5], [S6], [S7], [S8], [vlLeagueCup], [LeagueCupRound], [LeagueCupDrawing],"& _ 
                " [LeagueCup2ndGame]) VALUES (@vlSettings, @SettingsName, @vlSchedule, @IDYear, @"& _ 
                "IDLeague, @DebugMode, @NrTeams, @LastRound, @NextRound, @toChampionsLeague, @toC"& _ 
                "hampionsLeaguequalifiers, @toEuropaLeague, @toRelegation, @toRelegationplayoff, "& _ 
                "@toPromotion, @toPromotionplayoff, @SeasonGoals, @S1, @S2, @S3, @S4, @S5, @S6, @"& _ 
                "S7, @S8, @vlLeagueCup, @LeagueCupRound, @LeagueCupDrawing, @LeagueCup2ndGame)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@vlSettings"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "vlSettings"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SettingsName"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "SettingsName"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@vlSchedule"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "vlSchedule"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDYear"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "IDYear"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDLeague"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "IDLeague"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DebugMode"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "DebugMode"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@NrTeams"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "NrTeams"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LastRound"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LastRound"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@NextRound"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "NextRound"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@toChampionsLeague"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toChampionsLeague"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@toChampionsLeaguequalifiers"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toChampionsLeaguequalifiers"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@toEuropaLeague"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toEuropaLeague"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@toRelegation"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toRelegation"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@toRelegationplayoff"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toRelegationplayoff"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@toPromotion"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toPromotion"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@toPromotionplayoff"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toPromotionplayoff"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SeasonGoals"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "SeasonGoals"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S1"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S1"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S2"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S2"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S3"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S3"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S4"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S4"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S5"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S5"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S6"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S6"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S7"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S7"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S8"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S8"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@vlLeagueCup"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "vlLeagueCup"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LeagueCupRound"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LeagueCupRound"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LeagueCupDrawing"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LeagueCupDrawing"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LeagueCup2ndGame"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LeagueCup2ndGame"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New Global.System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Settings] SET [vlSettings] = @vlSettings, [SettingsName] = @SettingsName,"& _ 
                " [vlSchedule] = @vlSchedule, [IDYear] = @IDYear, [IDLeague] = @IDLeague, [DebugM"& _ 
                "ode] = @DebugMode, [NrTeams] = @NrTeams, [LastRound] = @LastRound, [NextRound] ="& _ 
                " @NextRound, [toChampionsLeague] = @toChampionsLeague, [toChampionsLeaguequalifi"& _ 
                "ers] = @toChampionsLeaguequalifiers, [toEuropaLeague] = @toEuropaLeague, [toRele"& _ 
                "gation] = @toRelegation, [toRelegationplayoff] = @toRelegationplayoff, [toPromoti"& _ 
                "on] = @toPromotion, [toPromotionplayoff] = @toPromotionplayoff, [SeasonGoals] = @"& _ 
                "SeasonGoals, [S1] = @S1, [S2] = @S2, [S3] = @S3, [S4] = @S4, [S5] = @S5, [S6] = "& _ 
                "@S6, [S7] = @S7, [S8] = @S8, [vlLeagueCup] = @vlLeagueCup, [LeagueCupRound] = @L"& _ 
                "eagueCupRound, [LeagueCupDrawing] = @LeagueCupDrawing, [LeagueCup2ndGame] = @Lea"& _ 
                "gueCup2ndGame WHERE (([IDSettings] = @Original_IDSettings) AND ([vlSettings] = @"& _ 
                "Original_vlSettings) AND ([SettingsName] = @Original_SettingsName) AND ((@IsNull"& _ 
                "_vlSchedule = 1 AND [vlSchedule] IS NULL) OR ([vlSchedule] = @Original_vlSchedul"& _ 
                "e)) AND ((@IsNull_IDYear = 1 AND [IDYear] IS NULL) OR ([IDYear] = @Original_IDYe"& _ 
                "ar)) AND ((@IsNull_IDLeague = 1 AND [IDLeague] IS NULL) OR ([IDLeague] = @Origin"& _ 
                "al_IDLeague)) AND ([DebugMode] = @Original_DebugMode) AND ((@IsNull_NrTeams = 1 "& _ 
                "AND [NrTeams] IS NULL) OR ([NrTeams] = @Original_NrTeams)) AND ((@IsNull_LastRou"& _ 
                "nd = 1 AND [LastRound] IS NULL) OR ([LastRound] = @Original_LastRound)) AND ((@I"& _ 
                "sNull_NextRound = 1 AND [NextRound] IS NULL) OR ([NextRound] = @Original_NextRou"& _ 
                "nd)) AND ((@IsNull_toChampionsLeague = 1 AND [toChampionsLeague] IS NULL) OR ([t"& _ 
                "oChampionsLeague] = @Original_toChampionsLeague)) AND ((@IsNull_toChampionsLeagu"& _ 
                "equalifiers = 1 AND [toChampionsLeaguequalifiers] IS NULL) OR ([toChampionsLeagu"& _ 
                "equalifiers] = @Original_toChampionsLeaguequalifiers)) AND ((@IsNull_toEuropaLea"& _ 
                "gue = 1 AND [toEuropaLeague] IS NULL) OR ([toEuropaLeague] = @Original_toEuropaL"& _ 
                "eague)) AND ((@IsNull_toRelegation = 1 AND [toRelegation] IS NULL) OR ([toRelega"& _ 
                "tion] = @Original_toRelegation)) AND ((@IsNull_toRelegationplayoff = 1 AND [toRe"& _ 
                "legationplayoff] IS NULL) OR ([toRelegationplayoff] = @Original_toRelegationplay"& _ 
                "off)) AND ((@IsNull_toPromotion = 1 AND [toPromotion] IS NULL) OR ([toPromotion]"& _ 
                " = @Original_toPromotion)) AND ((@IsNull_toPromotionplayoff = 1 AND [toPromotion"& _ 
                "playoff] IS NULL) OR ([toPromotionplayoff] = @Original_toPromotionplayoff)) AND "& _ 
                "((@IsNull_SeasonGoals = 1 AND [SeasonGoals] IS NULL) OR ([SeasonGoals] = @Origin"& _ 
                "al_SeasonGoals)) AND ((@IsNull_S1 = 1 AND [S1] IS NULL) OR ([S1] = @Original_S1)"& _ 
                ") AND ((@IsNull_S2 = 1 AND [S2] IS NULL) OR ([S2] = @Original_S2)) AND ((@IsNull"& _ 
                "_S3 = 1 AND [S3] IS NULL) OR ([S3] = @Original_S3)) AND ((@IsNull_S4 = 1 AND [S4"& _ 
                "] IS NULL) OR ([S4] = @Original_S4)) AND ((@IsNull_S5 = 1 AND [S5] IS NULL) OR ("& _ 
                "[S5] = @Original_S5)) AND ((@IsNull_S6 = 1 AND [S6] IS NULL) OR ([S6] = @Origina"& _ 
                "l_S6)) AND ((@IsNull_S7 = 1 AND [S7] IS NULL) OR ([S7] = @Original_S7)) AND ((@Is"& _ 
                "Null_S8 = 1 AND [S8] IS NULL) OR ([S8] = @Original_S8)) AND ((@IsNull_vlLeagueCu"& _ 
                "p = 1 AND [vlLeagueCup] IS NULL) OR ([vlLeagueCup] = @Original_vlLeagueCup)) AND"& _ 
                " ((@IsNull_LeagueCupRound = 1 AND [LeagueCupRound] IS NULL) OR ([LeagueCupRound"& _ 
                "] = @Original_LeagueCupRound)) AND ((@IsNull_LeagueCupDrawing = 1 AND [LeagueCup"& _ 
                "Drawing] IS NULL) OR ([LeagueCupDrawing] = @Original_LeagueCupDrawing)) AND ((@I"& _ 
                "sNull_LeagueCup2ndGame = 1 AND [LeagueCup2ndGame] IS NULL) OR ([LeagueCup2ndGame"& _ 
                "] = @Original_LeagueCup2ndGame)))"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@vlSettings"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "vlSettings"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SettingsName"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "SettingsName"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@vlSchedule"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "vlSchedule"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDYear"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "IDYear"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDLeague"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "IDLeague"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@DebugMode"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "DebugMode"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@NrTeams"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "NrTeams"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LastRound"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LastRound"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@NextRound"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "NextRound"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@toChampionsLeague"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toChampionsLeague"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@toChampionsLeaguequalifiers"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toChampionsLeaguequalifiers"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@toEuropaLeague"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toEuropaLeague"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@toRelegation"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toRelegation"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@toRelegationplayoff"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toRelegationplayoff"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@toPromotion"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toPromotion"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@toPromotionplayoff"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toPromotionplayoff"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@SeasonGoals"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "SeasonGoals"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S1"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S1"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S2"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S2"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S3"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S3"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S4"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S4"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S5"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S5"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S6"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S6"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S7"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S7"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@S8"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S8"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@vlLeagueCup"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "vlLeagueCup"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LeagueCupRound"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LeagueCupRound"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LeagueCupDrawing"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LeagueCupDrawing"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@LeagueCup2ndGame"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LeagueCup2ndGame"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDSettings"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "IDSettings"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_vlSettings"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "vlSettings"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_SettingsName"
            param.DbType = Global.System.Data.DbType.[String]
            param.SourceColumn = "SettingsName"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_vlSchedule"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "vlSchedule"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_vlSchedule"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "vlSchedule"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_IDYear"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDYear"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDYear"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "IDYear"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_IDLeague"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "IDLeague"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDLeague"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "IDLeague"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_DebugMode"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "DebugMode"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_NrTeams"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "NrTeams"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_NrTeams"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "NrTeams"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_LastRound"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "LastRound"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_LastRound"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LastRound"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_NextRound"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "NextRound"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_NextRound"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "NextRound"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_toChampionsLeague"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "toChampionsLeague"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_toChampionsLeague"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toChampionsLeague"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_toChampionsLeaguequalifiers"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "toChampionsLeaguequalifiers"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_toChampionsLeaguequalifiers"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toChampionsLeaguequalifiers"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_toEuropaLeague"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "toEuropaLeague"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_toEuropaLeague"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toEuropaLeague"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_toRelegation"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "toRelegation"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_toRelegation"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toRelegation"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_toRelegationplayoff"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "toRelegationplayoff"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_toRelegationplayoff"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toRelegationplayoff"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_toPromotion"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "toPromotion"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_toPromotion"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toPromotion"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_toPromotionplayoff"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "toPromotionplayoff"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_toPromotionplayoff"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "toPromotionplayoff"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_SeasonGoals"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "SeasonGoals"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_SeasonGoals"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "SeasonGoals"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S1"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S1"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S1"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S1"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S2"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S2"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S2"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S2"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S3"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S3"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S3"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S3"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S4"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S4"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S4"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S4"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S5"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S5"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S5"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S5"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S6"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S6"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S6"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S6"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S7"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S7"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S7"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S7"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_S8"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "S8"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_S8"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "S8"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_vlLeagueCup"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "vlLeagueCup"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_vlLeagueCup"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "vlLeagueCup"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_LeagueCupRound"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "LeagueCupRound"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_LeagueCupRound"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LeagueCupRound"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_LeagueCupDrawing"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "LeagueCupDrawing"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_LeagueCupDrawing"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LeagueCupDrawing"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_LeagueCup2ndGame"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.DbType = Global.System.Data.DbType.[Int32]
            param.SourceColumn = "LeagueCup2ndGame"
            param.SourceColumnNullMapping = True
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New Global.System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_LeagueCup2ndGame"
            param.DbType = Global.System.Data.DbType.[Int64]
            param.DbType = Global.System.Data.DbType.[Int64]
            param.SourceColumn = "LeagueCup2ndGame"
            param.SourceVersion = Global.System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=""C:\Dokumenty\Visual Studio 2008\Projects\SQliteDBfiles\RFM.db"";Passw"& _ 
                "ord=<password>"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [IDSettings], [vlSettings], [SettingsName], [vlSchedule], [IDYear], [IDLea"& _ 
                "gue], [DebugMode], [NrTeams], [LastRound], [NextRound], [toChampionsLeague], [to"& _ 
                "ChampionsLeaguequalifiers], [toEuropaLeague], [toRelegation], [toRelegationplayo"& _ 
                "ff], [toPromotion], [toPromotionplayoff], [SeasonGoals], [S1], [S2], [S3], [S4],"& _ 
                " [S5], [S6], [S7], [S8], [vlLeagueCup], [LeagueCupRound], [LeagueCupDrawing], [L"& _ 
                "eagueCup2ndGame] FROM [Settings]"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet.SettingsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet.SettingsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet.SettingsDataTable = New DataSet.SettingsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet.SettingsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Settings")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_IDSettings As Long, ByVal Original_vlSettings As Long, ByVal Original_SettingsName As String, ByVal Original_vlSchedule As Global.System.Nullable(Of Long), ByVal Original_IDYear As Global.System.Nullable(Of Long), ByVal Original_IDLeague As Global.System.Nullable(Of Long), ByVal Original_DebugMode As Long, ByVal Original_NrTeams As Global.System.Nullable(Of Long), ByVal Original_LastRound As Global.System.Nullable(Of Long), ByVal Original_NextRound As Global.System.Nullable(Of Long), ByVal Original_toChampionsLeague As Global.System.Nullable(Of Long), ByVal Original_toChampionsLeaguequalifiers As Global.System.Nullable(Of Long), ByVal Original_toEuropaLeague As Global.System.Nullable(Of Long), ByVal Original_toRelegation As Global.System.Nullable(Of Long), ByVal Original_toRelegationplayoff As Global.System.Nullable(Of Long), ByVal Original_toPromotion As Global.System.Nullable(Of Long), ByVal Original_toPromotionplayoff As Global.System.Nullable(Of Long), ByVal Original_SeasonGoals As Global.System.Nullable(Of Long), ByVal Original_S1 As Global.System.Nullable(Of Long), ByVal Original_S2 As Global.System.Nullable(Of Long), ByVal Original_S3 As Global.System.Nullable(Of Long), ByVal Original_S4 As Global.System.Nullable(Of Long), ByVal Original_S5 As Global.System.Nullable(Of Long), ByVal Original_S6 As Global.System.Nullable(Of Long), ByVal Original_S7 As Global.System.Nullable(Of Long), ByVal Original_S8 As Global.System.Nullable(Of Long), ByVal Original_vlLeagueCup As Global.System.Nullable(Of Long), ByVal Original_LeagueCupRound As Global.System.Nullable(Of Long), ByVal Original_LeagueCupDrawing As Global.System.Nullable(Of Long), ByVal Original_LeagueCup2ndGame As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_IDSettings,Long)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_vlSettings,Long)
            If (Original_SettingsName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SettingsName")
            Else
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_SettingsName,String)
            End If
            If (Original_vlSchedule.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_vlSchedule.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_IDYear.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_IDYear.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_IDLeague.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_IDLeague.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_DebugMode,Long)
            If (Original_NrTeams.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(Original_NrTeams.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (Original_LastRound.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(Original_LastRound.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (Original_NextRound.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(Original_NextRound.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (Original_toChampionsLeague.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(Original_toChampionsLeague.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (Original_toChampionsLeaguequalifiers.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(Original_toChampionsLeaguequalifiers.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (Original_toEuropaLeague.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(Original_toEuropaLeague.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (Original_toRelegation.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(Original_toRelegation.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (Original_toRelegationplayoff.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(Original_toRelegationplayoff.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (Original_toPromotion.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(Original_toPromotion.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (Original_toPromotionplayoff.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(Original_toPromotionplayoff.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(29).Value = Global.System.DBNull.Value
            End If
            If (Original_SeasonGoals.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(Original_SeasonGoals.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (Original_S1.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(Original_S1.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Original_S2.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(Original_S2.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Original_S3.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(Original_S3.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (Original_S4.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = CType(Original_S4.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(39).Value = Global.System.DBNull.Value
            End If
            If (Original_S5.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = CType(Original_S5.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(40).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(41).Value = Global.System.DBNull.Value
            End If
            If (Original_S6.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = CType(Original_S6.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(42).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(43).Value = Global.System.DBNull.Value
            End If
            If (Original_S7.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = CType(Original_S7.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(44).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(45).Value = Global.System.DBNull.Value
            End If
            If (Original_S8.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = CType(Original_S8.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(46).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(47).Value = Global.System.DBNull.Value
            End If
            If (Original_vlLeagueCup.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = CType(Original_vlLeagueCup.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(48).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(49).Value = Global.System.DBNull.Value
            End If
            If (Original_LeagueCupRound.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = CType(Original_LeagueCupRound.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(50).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(51).Value = Global.System.DBNull.Value
            End If
            If (Original_LeagueCupDrawing.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = CType(Original_LeagueCupDrawing.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(52).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(53).Value = Global.System.DBNull.Value
            End If
            If (Original_LeagueCup2ndGame.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = CType(Original_LeagueCup2ndGame.Value,Long)
            Else
                Me.Adapter.DeleteCommand.Parameters(54).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(55).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal vlSettings As Long, ByVal SettingsName As String, ByVal vlSchedule As Global.System.Nullable(Of Long), ByVal IDYear As Global.System.Nullable(Of Long), ByVal IDLeague As Global.System.Nullable(Of Long), ByVal DebugMode As Long, ByVal NrTeams As Global.System.Nullable(Of Long), ByVal LastRound As Global.System.Nullable(Of Long), ByVal NextRound As Global.System.Nullable(Of Long), ByVal toChampionsLeague As Global.System.Nullable(Of Long), ByVal toChampionsLeaguequalifiers As Global.System.Nullable(Of Long), ByVal toEuropaLeague As Global.System.Nullable(Of Long), ByVal toRelegation As Global.System.Nullable(Of Long), ByVal toRelegationplayoff As Global.System.Nullable(Of Long), ByVal toPromotion As Global.System.Nullable(Of Long), ByVal toPromotionplayoff As Global.System.Nullable(Of Long), ByVal SeasonGoals As Global.System.Nullable(Of Long), ByVal S1 As Global.System.Nullable(Of Long), ByVal S2 As Global.System.Nullable(Of Long), ByVal S3 As Global.System.Nullable(Of Long), ByVal S4 As Global.System.Nullable(Of Long), ByVal S5 As Global.System.Nullable(Of Long), ByVal S6 As Global.System.Nullable(Of Long), ByVal S7 As Global.System.Nullable(Of Long), ByVal S8 As Global.System.Nullable(Of Long), ByVal vlLeagueCup As Global.System.Nullable(Of Long), ByVal LeagueCupRound As Global.System.Nullable(Of Long), ByVal LeagueCupDrawing As Global.System.Nullable(Of Long), ByVal LeagueCup2ndGame As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(vlSettings,Long)
            If (SettingsName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SettingsName")
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(SettingsName,String)
            End If
            If (vlSchedule.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(vlSchedule.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (IDYear.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(IDYear.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (IDLeague.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(IDLeague.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(DebugMode,Long)
            If (NrTeams.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(NrTeams.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (LastRound.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(LastRound.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (NextRound.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(NextRound.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (toChampionsLeague.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(toChampionsLeague.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (toChampionsLeaguequalifiers.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(toChampionsLeaguequalifiers.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (toEuropaLeague.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(toEuropaLeague.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (toRelegation.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(toRelegation.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (toRelegationplayoff.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(toRelegationplayoff.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (toPromotion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(toPromotion.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (toPromotionplayoff.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(toPromotionplayoff.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (SeasonGoals.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(SeasonGoals.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (S1.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(S1.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (S2.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(S2.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (S3.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(S3.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (S4.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(S4.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (S5.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(S5.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (S6.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(S6.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (S7.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(S7.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (S8.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(S8.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (vlLeagueCup.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(vlLeagueCup.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (LeagueCupRound.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(LeagueCupRound.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (LeagueCupDrawing.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(LeagueCupDrawing.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (LeagueCup2ndGame.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(LeagueCup2ndGame.Value,Long)
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal vlSettings As Long, ByVal SettingsName As String, ByVal vlSchedule As Global.System.Nullable(Of Long), ByVal IDYear As Global.System.Nullable(Of Long), ByVal IDLeague As Global.System.Nullable(Of Long), ByVal DebugMode As Long, ByVal NrTeams As Global.System.Nullable(Of Long), ByVal LastRound As Global.System.Nullable(Of Long), ByVal NextRound As Global.System.Nullable(Of Long), ByVal toChampionsLeague As Global.System.Nullable(Of Long), ByVal toChampionsLeaguequalifiers As Global.System.Nullable(Of Long), ByVal toEuropaLeague As Global.System.Nullable(Of Long), ByVal toRelegation As Global.System.Nullable(Of Long), ByVal toRelegationplayoff As Global.System.Nullable(Of Long), ByVal toPromotion As Global.System.Nullable(Of Long), ByVal toPromotionplayoff As Global.System.Nullable(Of Long), ByVal SeasonGoals As Global.System.Nullable(Of Long), ByVal S1 As Global.System.Nullable(Of Long), ByVal S2 As Global.System.Nullable(Of Long), ByVal S3 As Global.System.Nullable(Of Long), ByVal S4 As Global.System.Nullable(Of Long), ByVal S5 As Global.System.Nullable(Of Long), ByVal S6 As Global.System.Nullable(Of Long), ByVal S7 As Global.System.Nullable(Of Long), ByVal S8 As Global.System.Nullable(Of Long), ByVal vlLeagueCup As Global.System.Nullable(Of Long), ByVal LeagueCupRound As Global.System.Nullable(Of Long), ByVal LeagueCupDrawing As Global.System.Nullable(Of Long), ByVal LeagueCup2ndGame As Global.System.Nullable(Of Long), ByVal Original_IDSettings As Long, ByVal Original_vlSettings As Long, ByVal Original_SettingsName As String, ByVal Original_vlSchedule As Global.System.Nullable(Of Long), ByVal Original_IDYear As Global.System.Nullable(Of Long), ByVal Original_IDLeague As Global.System.Nullable(Of Long), ByVal Original_DebugMode As Long, ByVal Original_NrTeams As Global.System.Nullable(Of Long), ByVal Original_LastRound As Global.System.Nullable(Of Long), ByVal Original_NextRound As Global.System.Nullable(Of Long), ByVal Original_toChampionsLeague As Global.System.Nullable(Of Long), ByVal Original_toChampionsLeaguequalifiers As Global.System.Nullable(Of Long), ByVal Original_toEuropaLeague As Global.System.Nullable(Of Long), ByVal Original_toRelegation As Global.System.Nullable(Of Long), ByVal Original_toRelegationplayoff As Global.System.Nullable(Of Long), ByVal Original_toPromotion As Global.System.Nullable(Of Long), ByVal Original_toPromotionplayoff As Global.System.Nullable(Of Long), ByVal Original_SeasonGoals As Global.System.Nullable(Of Long), ByVal Original_S1 As Global.System.Nullable(Of Long), ByVal Original_S2 As Global.System.Nullable(Of Long), ByVal Original_S3 As Global.System.Nullable(Of Long), ByVal Original_S4 As Global.System.Nullable(Of Long), ByVal Original_S5 As Global.System.Nullable(Of Long), ByVal Original_S6 As Global.System.Nullable(Of Long), ByVal Original_S7 As Global.System.Nullable(Of Long), ByVal Original_S8 As Global.System.Nullable(Of Long), ByVal Original_vlLeagueCup As Global.System.Nullable(Of Long), ByVal Original_LeagueCupRound As Global.System.Nullable(Of Long), ByVal Original_LeagueCupDrawing As Global.System.Nullable(Of Long), ByVal Original_LeagueCup2ndGame As Global.System.Nullable(Of Long)) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(vlSettings,Long)
            If (SettingsName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("SettingsName")
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(SettingsName,String)
            End If
            If (vlSchedule.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(vlSchedule.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (IDYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(IDYear.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (IDLeague.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(IDLeague.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(DebugMode,Long)
            If (NrTeams.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(NrTeams.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (LastRound.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(LastRound.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (NextRound.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(NextRound.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (toChampionsLeague.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(toChampionsLeague.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (toChampionsLeaguequalifiers.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(toChampionsLeaguequalifiers.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (toEuropaLeague.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(toEuropaLeague.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (toRelegation.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(toRelegation.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (toRelegationplayoff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(toRelegationplayoff.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (toPromotion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(toPromotion.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (toPromotionplayoff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(toPromotionplayoff.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (SeasonGoals.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(SeasonGoals.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (S1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(S1.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (S2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(18).Value = CType(S2.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (S3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(19).Value = CType(S3.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (S4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(20).Value = CType(S4.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (S5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(21).Value = CType(S5.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (S6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(22).Value = CType(S6.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (S7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(23).Value = CType(S7.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (S8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(24).Value = CType(S8.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (vlLeagueCup.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(25).Value = CType(vlLeagueCup.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (LeagueCupRound.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(26).Value = CType(LeagueCupRound.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (LeagueCupDrawing.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(27).Value = CType(LeagueCupDrawing.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (LeagueCup2ndGame.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(28).Value = CType(LeagueCup2ndGame.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(29).Value = CType(Original_IDSettings,Long)
            Me.Adapter.UpdateCommand.Parameters(30).Value = CType(Original_vlSettings,Long)
            If (Original_SettingsName Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_SettingsName")
            Else
                Me.Adapter.UpdateCommand.Parameters(31).Value = CType(Original_SettingsName,String)
            End If
            If (Original_vlSchedule.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = CType(Original_vlSchedule.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(32).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (Original_IDYear.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = CType(Original_IDYear.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(34).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (Original_IDLeague.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = CType(Original_IDLeague.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(36).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(38).Value = CType(Original_DebugMode,Long)
            If (Original_NrTeams.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = CType(Original_NrTeams.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(39).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(40).Value = Global.System.DBNull.Value
            End If
            If (Original_LastRound.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = CType(Original_LastRound.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(41).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(42).Value = Global.System.DBNull.Value
            End If
            If (Original_NextRound.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = CType(Original_NextRound.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(43).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(44).Value = Global.System.DBNull.Value
            End If
            If (Original_toChampionsLeague.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = CType(Original_toChampionsLeague.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(45).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(46).Value = Global.System.DBNull.Value
            End If
            If (Original_toChampionsLeaguequalifiers.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = CType(Original_toChampionsLeaguequalifiers.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(47).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(48).Value = Global.System.DBNull.Value
            End If
            If (Original_toEuropaLeague.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = CType(Original_toEuropaLeague.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(49).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(50).Value = Global.System.DBNull.Value
            End If
            If (Original_toRelegation.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = CType(Original_toRelegation.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(51).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(52).Value = Global.System.DBNull.Value
            End If
            If (Original_toRelegationplayoff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = CType(Original_toRelegationplayoff.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(53).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(54).Value = Global.System.DBNull.Value
            End If
            If (Original_toPromotion.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = CType(Original_toPromotion.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(55).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(56).Value = Global.System.DBNull.Value
            End If
            If (Original_toPromotionplayoff.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = CType(Original_toPromotionplayoff.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(57).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(58).Value = Global.System.DBNull.Value
            End If
            If (Original_SeasonGoals.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = CType(Original_SeasonGoals.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(59).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (Original_S1.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = CType(Original_S1.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(61).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(62).Value = Global.System.DBNull.Value
            End If
            If (Original_S2.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = CType(Original_S2.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(63).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(64).Value = Global.System.DBNull.Value
            End If
            If (Original_S3.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = CType(Original_S3.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(65).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(66).Value = Global.System.DBNull.Value
            End If
            If (Original_S4.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = CType(Original_S4.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(67).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(68).Value = Global.System.DBNull.Value
            End If
            If (Original_S5.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = CType(Original_S5.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(69).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(70).Value = Global.System.DBNull.Value
            End If
            If (Original_S6.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = CType(Original_S6.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(71).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(72).Value = Global.System.DBNull.Value
            End If
            If (Original_S7.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = CType(Original_S7.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(73).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(74).Value = Global.System.DBNull.Value
            End If
            If (Original_S8.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = CType(Original_S8.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(75).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(76).Value = Global.System.DBNull.Value
            End If
            If (Original_vlLeagueCup.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = CType(Original_vlLeagueCup.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(77).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(78).Value = Global.System.DBNull.Value
            End If
            If (Original_LeagueCupRound.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = CType(Original_LeagueCupRound.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(79).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(80).Value = Global.System.DBNull.Value
            End If
            If (Original_LeagueCupDrawing.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = CType(Original_LeagueCupDrawing.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(81).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(82).Value = Global.System.DBNull.Value
            End If
            If (Original_LeagueCup2ndGame.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = CType(Original_LeagueCup2ndGame.Value,Long)
            Else
                Me.Adapter.UpdateCommand.Parameters(83).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(84).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
