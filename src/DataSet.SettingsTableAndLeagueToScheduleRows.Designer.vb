Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SettingsDataTable
        Inherits Global.System.Data.TypedTableBase(Of SettingsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property S8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnS8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlLeagueCupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlLeagueCup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeagueCupRoundColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeagueCupRound
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeagueCupDrawingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeagueCupDrawing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeagueCup2ndGameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeagueCup2ndGame
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As SettingsRow
            Get
                Return CType(Me.Rows(index),SettingsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSettingsRow(ByVal row As SettingsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSettingsRow( _
                    ByVal vlSettings As Long,  _
                    ByVal SettingsName As String,  _
                    ByVal vlSchedule As Long,  _
                    ByVal IDYear As Long,  _
                    ByVal IDLeague As Long,  _
                    ByVal DebugMode As Long,  _
                    ByVal NrTeams As Long,  _
                    ByVal LastRound As Long,  _
                    ByVal NextRound As Long,  _
                    ByVal toChampionsLeague As Long,  _
                    ByVal toChampionsLeaguequalifiers As Long,  _
                    ByVal toEuropaLeague As Long,  _
                    ByVal toRelegation As Long,  _
                    ByVal toRelegationplayoff As Long,  _
                    ByVal toPromotion As Long,  _
                    ByVal toPromotionplayoff As Long,  _
                    ByVal SeasonGoals As Long,  _
                    ByVal S1 As Long,  _
                    ByVal S2 As Long,  _
                    ByVal S3 As Long,  _
                    ByVal S4 As Long,  _
                    ByVal S5 As Long,  _
                    ByVal S6 As Long,  _
                    ByVal S7 As Long,  _
                    ByVal S8 As Long,  _
                    ByVal vlLeagueCup As Long,  _
                    ByVal LeagueCupRound As Long,  _
                    ByVal LeagueCupDrawing As Long,  _
                    ByVal LeagueCup2ndGame As Long) As SettingsRow
            Dim rowSettingsRow As SettingsRow = CType(Me.NewRow,SettingsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, vlSettings, SettingsName, vlSchedule, IDYear, IDLeague, DebugMode, NrTeams, LastRound, NextRound, toChampionsLeague, toChampionsLeaguequalifiers, toEuropaLeague, toRelegation, toRelegationplayoff, toPromotion, toPromotionplayoff, SeasonGoals, S1, S2, S3, S4, S5, S6, S7, S8, vlLeagueCup, LeagueCupRound, LeagueCupDrawing, LeagueCup2ndGame}
            rowSettingsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSettingsRow)
            Return rowSettingsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDSettings(ByVal IDSettings As Long) As SettingsRow
            Return CType(Me.Rows.Find(New Object() {IDSettings}),SettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SettingsDataTable = CType(MyBase.Clone,SettingsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SettingsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDSettings = MyBase.Columns("IDSettings")
            Me.columnvlSettings = MyBase.Columns("vlSettings")
            Me.columnSettingsName = MyBase.Columns("SettingsName")
            Me.columnvlSchedule = MyBase.Columns("vlSchedule")
            Me.columnIDYear = MyBase.Columns("IDYear")
            Me.columnIDLeague = MyBase.Columns("IDLeague")
            Me.columnDebugMode = MyBase.Columns("DebugMode")
            Me.columnNrTeams = MyBase.Columns("NrTeams")
            Me.columnLastRound = MyBase.Columns("LastRound")
            Me.columnNextRound = MyBase.Columns("NextRound")
            Me.columntoChampionsLeague = MyBase.Columns("toChampionsLeague")
            Me.columntoChampionsLeaguequalifiers = MyBase.Columns("toChampionsLeaguequalifiers")
            Me.columntoEuropaLeague = MyBase.Columns("toEuropaLeague")
            Me.columntoRelegation = MyBase.Columns("toRelegation")
            Me.columntoRelegationplayoff = MyBase.Columns("toRelegationplayoff")
            Me.columntoPromotion = MyBase.Columns("toPromotion")
            Me.columntoPromotionplayoff = MyBase.Columns("toPromotionplayoff")
            Me.columnSeasonGoals = MyBase.Columns("SeasonGoals")
            Me.columnS1 = MyBase.Columns("S1")
            Me.columnS2 = MyBase.Columns("S2")
            Me.columnS3 = MyBase.Columns("S3")
            Me.columnS4 = MyBase.Columns("S4")
            Me.columnS5 = MyBase.Columns("S5")
            Me.columnS6 = MyBase.Columns("S6")
            Me.columnS7 = MyBase.Columns("S7")
            Me.columnS8 = MyBase.Columns("S8")
            Me.columnvlLeagueCup = MyBase.Columns("vlLeagueCup")
            Me.columnLeagueCupRound = MyBase.Columns("LeagueCupRound")
            Me.columnLeagueCupDrawing = MyBase.Columns("LeagueCupDrawing")
            Me.columnLeagueCup2ndGame = MyBase.Columns("LeagueCup2ndGame")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDSettings = New Global.System.Data.DataColumn("IDSettings", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDSettings)
            Me.columnvlSettings = New Global.System.Data.DataColumn("vlSettings", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlSettings)
            Me.columnSettingsName = New Global.System.Data.DataColumn("SettingsName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSettingsName)
            Me.columnvlSchedule = New Global.System.Data.DataColumn("vlSchedule", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlSchedule)
            Me.columnIDYear = New Global.System.Data.DataColumn("IDYear", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDYear)
            Me.columnIDLeague = New Global.System.Data.DataColumn("IDLeague", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDLeague)
            Me.columnDebugMode = New Global.System.Data.DataColumn("DebugMode", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebugMode)
            Me.columnNrTeams = New Global.System.Data.DataColumn("NrTeams", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNrTeams)
            Me.columnLastRound = New Global.System.Data.DataColumn("LastRound", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastRound)
            Me.columnNextRound = New Global.System.Data.DataColumn("NextRound", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextRound)
            Me.columntoChampionsLeague = New Global.System.Data.DataColumn("toChampionsLeague", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoChampionsLeague)
            Me.columntoChampionsLeaguequalifiers = New Global.System.Data.DataColumn("toChampionsLeaguequalifiers", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoChampionsLeaguequalifiers)
            Me.columntoEuropaLeague = New Global.System.Data.DataColumn("toEuropaLeague", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoEuropaLeague)
            Me.columntoRelegation = New Global.System.Data.DataColumn("toRelegation", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoRelegation)
            Me.columntoRelegationplayoff = New Global.System.Data.DataColumn("toRelegationplayoff", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoRelegationplayoff)
            Me.columntoPromotion = New Global.System.Data.DataColumn("toPromotion", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoPromotion)
            Me.columntoPromotionplayoff = New Global.System.Data.DataColumn("toPromotionplayoff", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoPromotionplayoff)
            Me.columnSeasonGoals = New Global.System.Data.DataColumn("SeasonGoals", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeasonGoals)
            Me.columnS1 = New Global.System.Data.DataColumn("S1", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS1)
            Me.columnS2 = New Global.System.Data.DataColumn("S2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS2)
            Me.columnS3 = New Global.System.Data.DataColumn("S3", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS3)
            Me.columnS4 = New Global.System.Data.DataColumn("S4", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS4)
            Me.columnS5 = New Global.System.Data.DataColumn("S5", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS5)
            Me.columnS6 = New Global.System.Data.DataColumn("S6", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS6)
            Me.columnS7 = New Global.System.Data.DataColumn("S7", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS7)
            Me.columnS8 = New Global.System.Data.DataColumn("S8", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnS8)
            Me.columnvlLeagueCup = New Global.System.Data.DataColumn("vlLeagueCup", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlLeagueCup)
            Me.columnLeagueCupRound = New Global.System.Data.DataColumn("LeagueCupRound", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeagueCupRound)
            Me.columnLeagueCupDrawing = New Global.System.Data.DataColumn("LeagueCupDrawing", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeagueCupDrawing)
            Me.columnLeagueCup2ndGame = New Global.System.Data.DataColumn("LeagueCup2ndGame", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeagueCup2ndGame)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDSettings}, true))
            Me.columnIDSettings.AutoIncrement = true
            Me.columnIDSettings.AutoIncrementSeed = -1
            Me.columnIDSettings.AutoIncrementStep = -1
            Me.columnIDSettings.AllowDBNull = false
            Me.columnIDSettings.Unique = true
            Me.columnvlSettings.AllowDBNull = false
            Me.columnSettingsName.AllowDBNull = false
            Me.columnSettingsName.MaxLength = 20
            Me.columnDebugMode.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSettingsRow() As SettingsRow
            Return CType(Me.NewRow,SettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SettingsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SettingsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.SettingsRowChangedEvent) Is Nothing) Then
                RaiseEvent SettingsRowChanged(Me, New SettingsRowChangeEvent(CType(e.Row,SettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.SettingsRowChangingEvent) Is Nothing) Then
                RaiseEvent SettingsRowChanging(Me, New SettingsRowChangeEvent(CType(e.Row,SettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.SettingsRowDeletedEvent) Is Nothing) Then
                RaiseEvent SettingsRowDeleted(Me, New SettingsRowChangeEvent(CType(e.Row,SettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.SettingsRowDeletingEvent) Is Nothing) Then
                RaiseEvent SettingsRowDeleting(Me, New SettingsRowChangeEvent(CType(e.Row,SettingsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSettingsRow(ByVal row As SettingsRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet = New DataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "SettingsDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class LeagueRow
        Inherits Global.System.Data.DataRow
        
        Private tableLeague As LeagueDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLeague = CType(Me.Table,LeagueDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDLeague() As Long
            Get
                Return CType(Me(Me.tableLeague.IDLeagueColumn),Long)
            End Get
            Set
                Me(Me.tableLeague.IDLeagueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeagueName() As String
            Get
                Return CType(Me(Me.tableLeague.LeagueNameColumn),String)
            End Get
            Set
                Me(Me.tableLeague.LeagueNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableLeague.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'League' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeague.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDNLeague() As Long
            Get
                Try 
                    Return CType(Me(Me.tableLeague.IDNLeagueColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDNLeague' in table 'League' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLeague.IDNLeagueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableLeague.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableLeague.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNLeagueNull() As Boolean
            Return Me.IsNull(Me.tableLeague.IDNLeagueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNLeagueNull()
            Me(Me.tableLeague.IDNLeagueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ManagerRow
        Inherits Global.System.Data.DataRow
        
        Private tableManager As ManagerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableManager = CType(Me.Table,ManagerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDManager() As Long
            Get
                Return CType(Me(Me.tableManager.IDManagerColumn),Long)
            End Get
            Set
                Me(Me.tableManager.IDManagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlManager() As Long
            Get
                Return CType(Me(Me.tableManager.vlManagerColumn),Long)
            End Get
            Set
                Me(Me.tableManager.vlManagerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ManagerName() As String
            Get
                Return CType(Me(Me.tableManager.ManagerNameColumn),String)
            End Get
            Set
                Me(Me.tableManager.ManagerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDTeam() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManager.IDTeamColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDTeam' in table 'Manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManager.IDTeamColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ManagerReputation() As Long
            Get
                Try 
                    Return CType(Me(Me.tableManager.ManagerReputationColumn),Long)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ManagerReputation' in table 'Manager' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableManager.ManagerReputationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDTeamNull() As Boolean
            Return Me.IsNull(Me.tableManager.IDTeamColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDTeamNull()
            Me(Me.tableManager.IDTeamColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsManagerReputationNull() As Boolean
            Return Me.IsNull(Me.tableManager.ManagerReputationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetManagerReputationNull()
            Me(Me.tableManager.ManagerReputationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ReputationsRow
        Inherits Global.System.Data.DataRow
        
        Private tableReputations As ReputationsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableReputations = CType(Me.Table,ReputationsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDReputations() As Long
            Get
                Return CType(Me(Me.tableReputations.IDReputationsColumn),Long)
            End Get
            Set
                Me(Me.tableReputations.IDReputationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReputationsText() As String
            Get
                Return CType(Me(Me.tableReputations.ReputationsTextColumn),String)
            End Get
            Set
                Me(Me.tableReputations.ReputationsTextColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Min() As Long
            Get
                Return CType(Me(Me.tableReputations.MinColumn),Long)
            End Get
            Set
                Me(Me.tableReputations.MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max() As Long
            Get
                Return CType(Me(Me.tableReputations.MaxColumn),Long)
            End Get
            Set
                Me(Me.tableReputations.MaxColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ScheduleRow
        Inherits Global.System.Data.DataRow
        
        Private tableSchedule As ScheduleDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSchedule = CType(Me.Table,ScheduleDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDSchedule() As Long
            Get
                Return CType(Me(Me.tableSchedule.IDScheduleColumn),Long)
            End Get
            Set
                Me(Me.tableSchedule.IDScheduleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property vlSchedule() As Integer
            Get
                Return CType(Me(Me.tableSchedule.vlScheduleColumn),Integer)
            End Get
            Set
                Me(Me.tableSchedule.vlScheduleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RoundNr() As Long
            Get
                Return CType(Me(Me.tableSchedule.RoundNrColumn),Long)
            End Get
            Set
                Me(Me.tableSchedule.RoundNrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDLeagueTableHome() As Long
            Get
                Return CType(Me(Me.tableSchedule.IDLeagueTableHomeColumn),Long)
            End Get
            Set
                Me(Me.tableSchedule.IDLeagueTableHomeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
