Namespace DataSetTableAdapters
    
    <System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.ComponentModel.DataObjectAttribute(true)>  _
    Public Class RoundsTableAdapter
        Inherits System.ComponentModel.Component
        
        Private WithEvents _adapter As System.Data.SQLite.SQLiteDataAdapter
        
        Private _connection As System.Data.SQLite.SQLiteConnection
        
        Private _commandCollection() As System.Data.SQLite.SQLiteCommand
        
        Private _clearBeforeFill As Boolean
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As System.Data.SQLite.SQLiteDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As System.Data.SQLite.SQLiteConnection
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
                        CType(Me.CommandCollection(i),System.Data.SQLite.SQLiteCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As System.Data.SQLite.SQLiteCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New System.Data.SQLite.SQLiteDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "Rounds"
            tableMapping.ColumnMappings.Add("IDRounds", "IDRounds")
            tableMapping.ColumnMappings.Add("RoundNr", "RoundNr")
            tableMapping.ColumnMappings.Add("IDTeamHome", "IDTeamHome")
            tableMapping.ColumnMappings.Add("IDTeamAway", "IDTeamAway")
            tableMapping.ColumnMappings.Add("IDYear", "IDYear")
            tableMapping.ColumnMappings.Add("GoalsHome", "GoalsHome")
            tableMapping.ColumnMappings.Add("GoalsAway", "GoalsAway")
            tableMapping.ColumnMappings.Add("vlSettings", "vlSettings")
            tableMapping.ColumnMappings.Add("vlRounds", "vlRounds")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [Rounds] WHERE (([IDRounds] = @Original_IDRounds) AND ([RoundNr] = @"& _
                "Original_RoundNr) AND ([IDTeamHome] = @Original_IDTeamHome) AND ([IDTeamAway] = "& _
                "@Original_IDTeamAway) AND ([IDYear] = @Original_IDYear) AND ((@IsNull_GoalsHome "& _
                "= 1 AND [GoalsHome] IS NULL) OR ([GoalsHome] = @Original_GoalsHome)) AND ((@IsNu"& _
                "ll_GoalsAway = 1 AND [GoalsAway] IS NULL) OR ([GoalsAway] = @Original_GoalsAway)"& _
                ") AND ([vlSettings] = @Original_vlSettings) AND ([vlRounds] = @Original_vlRounds"& _
                "))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As System.Data.SQLite.SQLiteParameter = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDRounds"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDRounds"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_RoundNr"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "RoundNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDTeamHome"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDTeamHome"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDTeamAway"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDTeamAway"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDYear"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDYear"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_GoalsHome"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "GoalsHome"
            param.SourceColumnNullMapping = True
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_GoalsHome"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "GoalsHome"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_GoalsAway"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "GoalsAway"
            param.SourceColumnNullMapping = True
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_GoalsAway"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "GoalsAway"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_vlSettings"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "vlSettings"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_vlRounds"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "vlRounds"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [Rounds] ([RoundNr], [IDTeamHome], [IDTeamAway], [IDYear], [GoalsHome"& _
                "], [GoalsAway], [vlSettings], [vlRounds]) VALUES (@RoundNr, @IDTeamHome, @IDTeam"& _
                "Away, @IDYear, @GoalsHome, @GoalsAway, @vlSettings, @vlRounds)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@RoundNr"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "RoundNr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDTeamHome"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDTeamHome"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDTeamAway"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDTeamAway"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDYear"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDYear"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GoalsHome"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "GoalsHome"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GoalsAway"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "GoalsAway"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@vlSettings"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "vlSettings"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@vlRounds"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "vlRounds"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New System.Data.SQLite.SQLiteCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE [Rounds] SET [RoundNr] = @RoundNr, [IDTeamHome] = @IDTeamHome, [IDTeamAway"& _
                "] = @IDTeamAway, [IDYear] = @IDYear, [GoalsHome] = @GoalsHome, [GoalsAway] = @Go"& _
                "alsAway, [vlSettings] = @vlSettings, [vlRounds] = @vlRounds WHERE (([IDRounds] ="& _
                " @Original_IDRounds) AND ([RoundNr] = @Original_RoundNr) AND ([IDTeamHome] = @Or"& _
                "iginal_IDTeamHome) AND ([IDTeamAway] = @Original_IDTeamAway) AND ([IDYear] = @Or"& _
                "iginal_IDYear) AND ((@IsNull_GoalsHome = 1 AND [GoalsHome] IS NULL) OR ([GoalsHo"& _
                "me] = @Original_GoalsHome)) AND ((@IsNull_GoalsAway = 1 AND [GoalsAway] IS NULL)"& _
                " OR ([GoalsAway] = @Original_GoalsAway)) AND ([vlSettings] = @Original_vlSetting"& _
                "s) AND ([vlRounds] = @Original_vlRounds))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@RoundNr"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "RoundNr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDTeamHome"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDTeamHome"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDTeamAway"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDTeamAway"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IDYear"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDYear"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GoalsHome"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "GoalsHome"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@GoalsAway"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "GoalsAway"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@vlSettings"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "vlSettings"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@vlRounds"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "vlRounds"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDRounds"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDRounds"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_RoundNr"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "RoundNr"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDTeamHome"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDTeamHome"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDTeamAway"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDTeamAway"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_IDYear"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "IDYear"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_GoalsHome"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "GoalsHome"
            param.SourceColumnNullMapping = True
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_GoalsHome"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "GoalsHome"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@IsNull_GoalsAway"
            param.DbType = System.Data.DbType.Int32
            param.DbType = System.Data.DbType.Int32
            param.SourceColumn = "GoalsAway"
            param.SourceColumnNullMapping = True
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_GoalsAway"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "GoalsAway"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_vlSettings"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "vlSettings"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New System.Data.SQLite.SQLiteParameter()
            param.ParameterName = "@Original_vlRounds"
            param.DbType = System.Data.DbType.Int64
            param.DbType = System.Data.DbType.Int64
            param.SourceColumn = "vlRounds"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New System.Data.SQLite.SQLiteConnection()
            Me._connection.ConnectionString = "data source=""C:\Dokumenty\Visual Studio 2008\Projects\SQliteDBfiles\RFM.db"";Password=YOUR_DB_PASSWORD"
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New System.Data.SQLite.SQLiteCommand(0) {}
            Me._commandCollection(0) = New System.Data.SQLite.SQLiteCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT [IDRounds], [RoundNr], [IDTeamHome], [IDTeamAway], [IDYear], [GoalsHome], "& _
                "[GoalsAway], [vlSettings], [vlRounds] FROM [Rounds]"
            Me._commandCollection(0).CommandType = System.Data.CommandType.Text
        End Sub
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DataSet.RoundsDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DataSet.RoundsDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DataSet.RoundsDataTable = New DataSet.RoundsDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DataSet.RoundsDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DataSet) As Integer
            Return Me.Adapter.Update(dataSet, "Rounds")
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRow As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New System.Data.DataRow() {dataRow})
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_IDRounds As Long, ByVal Original_RoundNr As Long, ByVal Original_IDTeamHome As Long, ByVal Original_IDTeamAway As Long, ByVal Original_IDYear As Long, ByVal Original_GoalsHome As System.Nullable(Of Long), ByVal Original_GoalsAway As System.Nullable(Of Long), ByVal Original_vlSettings As Long, ByVal Original_vlRounds As Long) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_IDRounds,Object)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(Original_RoundNr,Object)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_IDTeamHome,Object)
            Me.Adapter.DeleteCommand.Parameters(3).Value = CType(Original_IDTeamAway,Object)
            Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_IDYear,Object)
            If (Original_GoalsHome.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_GoalsHome.Value,Object)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = System.DBNull.Value
            End If
            If (Original_GoalsAway.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_GoalsAway.Value,Object)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = System.DBNull.Value
            End If
            Me.Adapter.DeleteCommand.Parameters(9).Value = CType(Original_vlSettings,Object)
            Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_vlRounds,Object)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal RoundNr As Long, ByVal IDTeamHome As Long, ByVal IDTeamAway As Long, ByVal IDYear As Long, ByVal GoalsHome As System.Nullable(Of Long), ByVal GoalsAway As System.Nullable(Of Long), ByVal vlSettings As Long, ByVal vlRounds As Long) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(RoundNr,Object)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(IDTeamHome,Object)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(IDTeamAway,Object)
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(IDYear,Object)
            If (GoalsHome.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(GoalsHome.Value,Object)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (GoalsAway.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(GoalsAway.Value,Object)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = System.DBNull.Value
            End If
            Me.Adapter.InsertCommand.Parameters(6).Value = CType(vlSettings,Object)
            Me.Adapter.InsertCommand.Parameters(7).Value = CType(vlRounds,Object)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         System.ComponentModel.DataObjectMethodAttribute(System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal RoundNr As Long, ByVal IDTeamHome As Long, ByVal IDTeamAway As Long, ByVal IDYear As Long, ByVal GoalsHome As System.Nullable(Of Long), ByVal GoalsAway As System.Nullable(Of Long), ByVal vlSettings As Long, ByVal vlRounds As Long, ByVal Original_IDRounds As Long, ByVal Original_RoundNr As Long, ByVal Original_IDTeamHome As Long, ByVal Original_IDTeamAway As Long, ByVal Original_IDYear As Long, ByVal Original_GoalsHome As System.Nullable(Of Long), ByVal Original_GoalsAway As System.Nullable(Of Long), ByVal Original_vlSettings As Long, ByVal Original_vlRounds As Long) As Integer
            Me.Adapter.UpdateCommand.Parameters(0).Value = CType(RoundNr,Object)
            Me.Adapter.UpdateCommand.Parameters(1).Value = CType(IDTeamHome,Object)
            Me.Adapter.UpdateCommand.Parameters(2).Value = CType(IDTeamAway,Object)
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(IDYear,Object)
            If (GoalsHome.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(GoalsHome.Value,Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = System.DBNull.Value
            End If
            If (GoalsAway.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(GoalsAway.Value,Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(6).Value = CType(vlSettings,Object)
            Me.Adapter.UpdateCommand.Parameters(7).Value = CType(vlRounds,Object)
            Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_IDRounds,Object)
            Me.Adapter.UpdateCommand.Parameters(9).Value = CType(Original_RoundNr,Object)
            Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_IDTeamHome,Object)
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_IDTeamAway,Object)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_IDYear,Object)
            If (Original_GoalsHome.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(Original_GoalsHome.Value,Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(14).Value = System.DBNull.Value
            End If
            If (Original_GoalsAway.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(Original_GoalsAway.Value,Object)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(16).Value = System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(17).Value = CType(Original_vlSettings,Object)
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(Original_vlRounds,Object)
            Dim previousConnectionState As System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And System.Data.ConnectionState.Open)  _
                        <> System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
