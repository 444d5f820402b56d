Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ManagerHistoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of ManagerHistoryRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddManagerHistoryRow(ByVal row As ManagerHistoryRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddManagerHistoryRow( _
                    ByVal vlManagerHistory As Long,  _
                    ByVal IDManager As Long,  _
                    ByVal IDYear As Long,  _
                    ByVal vlSettings As Long,  _
                    ByVal IDTeam As Long,  _
                    ByVal MatchPLayed As Long,  _
                    ByVal Wins As Long,  _
                    ByVal Draws As Long,  _
                    ByVal Losts As Long,  _
                    ByVal GoalsFor As Long,  _
                    ByVal GoalsAgainst As Long,  _
                    ByVal Score As Long,  _
                    ByVal Points As Long,  _
                    ByVal Reputation As Long,  _
                    ByVal vlHistory As Long,  _
                    ByVal LeagueWins As Long,  _
                    ByVal League2nd As Long,  _
                    ByVal CupWins As Long,  _
                    ByVal Cup2nd As Long,  _
                    ByVal CupWins2 As Long,  _
                    ByVal Cup2nd2 As Long,  _
                    ByVal SuperCupWins As Long,  _
                    ByVal SuperCup2nd As Long,  _
                    ByVal ChampLeagueWins As Long,  _
                    ByVal ChampLeague2nd As Long,  _
                    ByVal EuroLeagueWins As Long,  _
                    ByVal EuroLeague2nd As Long,  _
                    ByVal WorldCupWins As Long,  _
                    ByVal WorldCup2nd As Long,  _
                    ByVal EuroCupWins As Long,  _
                    ByVal EuroCup2nd As Long) As ManagerHistoryRow
            Dim rowManagerHistoryRow As ManagerHistoryRow = CType(Me.NewRow,ManagerHistoryRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, vlManagerHistory, IDManager, IDYear, vlSettings, IDTeam, MatchPLayed, Wins, Draws, Losts, GoalsFor, GoalsAgainst, Score, Points, Reputation, vlHistory, LeagueWins, League2nd, CupWins, Cup2nd, CupWins2, Cup2nd2, SuperCupWins, SuperCup2nd, ChampLeagueWins, ChampLeague2nd, EuroLeagueWins, EuroLeague2nd, WorldCupWins, WorldCup2nd, EuroCupWins, EuroCup2nd}
            rowManagerHistoryRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowManagerHistoryRow)
            Return rowManagerHistoryRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDManagerHistory(ByVal IDManagerHistory As Long) As ManagerHistoryRow
            Return CType(Me.Rows.Find(New Object() {IDManagerHistory}),ManagerHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ManagerHistoryDataTable = CType(MyBase.Clone,ManagerHistoryDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ManagerHistoryDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDManagerHistory = MyBase.Columns("IDManagerHistory")
            Me.columnvlManagerHistory = MyBase.Columns("vlManagerHistory")
            Me.columnIDManager = MyBase.Columns("IDManager")
            Me.columnIDYear = MyBase.Columns("IDYear")
            Me.columnvlSettings = MyBase.Columns("vlSettings")
            Me.columnIDTeam = MyBase.Columns("IDTeam")
            Me.columnMatchPLayed = MyBase.Columns("MatchPLayed")
            Me.columnWins = MyBase.Columns("Wins")
            Me.columnDraws = MyBase.Columns("Draws")
            Me.columnLosts = MyBase.Columns("Losts")
            Me.columnGoalsFor = MyBase.Columns("GoalsFor")
            Me.columnGoalsAgainst = MyBase.Columns("GoalsAgainst")
            Me.columnScore = MyBase.Columns("Score")
            Me.columnPoints = MyBase.Columns("Points")
            Me.columnReputation = MyBase.Columns("Reputation")
            Me.columnvlHistory = MyBase.Columns("vlHistory")
            Me.columnLeagueWins = MyBase.Columns("LeagueWins")
            Me.columnLeague2nd = MyBase.Columns("League2nd")
            Me.columnCupWins = MyBase.Columns("CupWins")
            Me.columnCup2nd = MyBase.Columns("Cup2nd")
            Me.columnCupWins2 = MyBase.Columns("CupWins2")
            Me.columnCup2nd2 = MyBase.Columns("Cup2nd2")
            Me.columnSuperCupWins = MyBase.Columns("SuperCupWins")
            Me.columnSuperCup2nd = MyBase.Columns("SuperCup2nd")
            Me.columnChampLeagueWins = MyBase.Columns("ChampLeagueWins")
            Me.columnChampLeague2nd = MyBase.Columns("ChampLeague2nd")
            Me.columnEuroLeagueWins = MyBase.Columns("EuroLeagueWins")
            Me.columnEuroLeague2nd = MyBase.Columns("EuroLeague2nd")
            Me.columnWorldCupWins = MyBase.Columns("WorldCupWins")
            Me.columnWorldCup2nd = MyBase.Columns("WorldCup2nd")
            Me.columnEuroCupWins = MyBase.Columns("EuroCupWins")
            Me.columnEuroCup2nd = MyBase.Columns("EuroCup2nd")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDManagerHistory = New Global.System.Data.DataColumn("IDManagerHistory", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDManagerHistory)
            Me.columnvlManagerHistory = New Global.System.Data.DataColumn("vlManagerHistory", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlManagerHistory)
            Me.columnIDManager = New Global.System.Data.DataColumn("IDManager", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDManager)
            Me.columnIDYear = New Global.System.Data.DataColumn("IDYear", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDYear)
            Me.columnvlSettings = New Global.System.Data.DataColumn("vlSettings", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlSettings)
            Me.columnIDTeam = New Global.System.Data.DataColumn("IDTeam", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDTeam)
            Me.columnMatchPLayed = New Global.System.Data.DataColumn("MatchPLayed", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchPLayed)
            Me.columnWins = New Global.System.Data.DataColumn("Wins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWins)
            Me.columnDraws = New Global.System.Data.DataColumn("Draws", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDraws)
            Me.columnLosts = New Global.System.Data.DataColumn("Losts", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLosts)
            Me.columnGoalsFor = New Global.System.Data.DataColumn("GoalsFor", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoalsFor)
            Me.columnGoalsAgainst = New Global.System.Data.DataColumn("GoalsAgainst", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoalsAgainst)
            Me.columnScore = New Global.System.Data.DataColumn("Score", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScore)
            Me.columnPoints = New Global.System.Data.DataColumn("Points", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoints)
            Me.columnReputation = New Global.System.Data.DataColumn("Reputation", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReputation)
            Me.columnvlHistory = New Global.System.Data.DataColumn("vlHistory", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlHistory)
            Me.columnLeagueWins = New Global.System.Data.DataColumn("LeagueWins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeagueWins)
            Me.columnLeague2nd = New Global.System.Data.DataColumn("League2nd", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeague2nd)
            Me.columnCupWins = New Global.System.Data.DataColumn("CupWins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCupWins)
            Me.columnCup2nd = New Global.System.Data.DataColumn("Cup2nd", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCup2nd)
            Me.columnCupWins2 = New Global.System.Data.DataColumn("CupWins2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCupWins2)
            Me.columnCup2nd2 = New Global.System.Data.DataColumn("Cup2nd2", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCup2nd2)
            Me.columnSuperCupWins = New Global.System.Data.DataColumn("SuperCupWins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuperCupWins)
            Me.columnSuperCup2nd = New Global.System.Data.DataColumn("SuperCup2nd", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSuperCup2nd)
            Me.columnChampLeagueWins = New Global.System.Data.DataColumn("ChampLeagueWins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChampLeagueWins)
            Me.columnChampLeague2nd = New Global.System.Data.DataColumn("ChampLeague2nd", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChampLeague2nd)
            Me.columnEuroLeagueWins = New Global.System.Data.DataColumn("EuroLeagueWins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEuroLeagueWins)
            Me.columnEuroLeague2nd = New Global.System.Data.DataColumn("EuroLeague2nd", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEuroLeague2nd)
            Me.columnWorldCupWins = New Global.System.Data.DataColumn("WorldCupWins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorldCupWins)
            Me.columnWorldCup2nd = New Global.System.Data.DataColumn("WorldCup2nd", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWorldCup2nd)
            Me.columnEuroCupWins = New Global.System.Data.DataColumn("EuroCupWins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEuroCupWins)
            Me.columnEuroCup2nd = New Global.System.Data.DataColumn("EuroCup2nd", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEuroCup2nd)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDManagerHistory}, true))
            Me.columnIDManagerHistory.AutoIncrement = true
            Me.columnIDManagerHistory.AutoIncrementSeed = -1
            Me.columnIDManagerHistory.AutoIncrementStep = -1
            Me.columnIDManagerHistory.AllowDBNull = false
            Me.columnIDManagerHistory.Unique = true
            Me.columnvlManagerHistory.AllowDBNull = false
            Me.columnIDManager.AllowDBNull = false
            Me.columnIDYear.AllowDBNull = false
            Me.columnvlSettings.AllowDBNull = false
            Me.columnIDTeam.AllowDBNull = false
            Me.columnvlHistory.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewManagerHistoryRow() As ManagerHistoryRow
            Return CType(Me.NewRow,ManagerHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ManagerHistoryRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ManagerHistoryRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ManagerHistoryRowChangedEvent) Is Nothing) Then
                RaiseEvent ManagerHistoryRowChanged(Me, New ManagerHistoryRowChangeEvent(CType(e.Row,ManagerHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ManagerHistoryRowChangingEvent) Is Nothing) Then
                RaiseEvent ManagerHistoryRowChanging(Me, New ManagerHistoryRowChangeEvent(CType(e.Row,ManagerHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ManagerHistoryRowDeletedEvent) Is Nothing) Then
                RaiseEvent ManagerHistoryRowDeleted(Me, New ManagerHistoryRowChangeEvent(CType(e.Row,ManagerHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ManagerHistoryRowDeletingEvent) Is Nothing) Then
                RaiseEvent ManagerHistoryRowDeleting(Me, New ManagerHistoryRowChangeEvent(CType(e.Row,ManagerHistoryRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveManagerHistoryRow(ByVal row As ManagerHistoryRow)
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
            attribute2.FixedValue = "ManagerHistoryDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CupsTeamsDataTable
        Inherits Global.System.Data.TypedTableBase(Of CupsTeamsRow)
        
        Private columnIDCupsTeams As Global.System.Data.DataColumn
        
        Private columnIDTeam As Global.System.Data.DataColumn
        
        Private columnvlSettings As Global.System.Data.DataColumn
        
        Private columnvlActive As Global.System.Data.DataColumn
        
        Private columnnrRounds As Global.System.Data.DataColumn
        
        Private columnIDYear As Global.System.Data.DataColumn
        
        Private columnvlCup As Global.System.Data.DataColumn
        
        Private columnvlCupsTeams As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CupsTeams"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDCupsTeamsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDCupsTeams
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDTeamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTeam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlSettingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlSettings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nrRoundsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnrRounds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlCupColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlCup
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlCupsTeamsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlCupsTeams
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As CupsTeamsRow
            Get
                Return CType(Me.Rows(index),CupsTeamsRow)
            End Get
        End Property
        
        Public Event CupsTeamsRowChanging As CupsTeamsRowChangeEventHandler
        
        Public Event CupsTeamsRowChanged As CupsTeamsRowChangeEventHandler
        
        Public Event CupsTeamsRowDeleting As CupsTeamsRowChangeEventHandler
        
        Public Event CupsTeamsRowDeleted As CupsTeamsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCupsTeamsRow(ByVal row As CupsTeamsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCupsTeamsRow(ByVal IDTeam As Long, ByVal vlSettings As Long, ByVal vlActive As Long, ByVal nrRounds As Long, ByVal IDYear As Long, ByVal vlCup As Long, ByVal vlCupsTeams As Long) As CupsTeamsRow
            Dim rowCupsTeamsRow As CupsTeamsRow = CType(Me.NewRow,CupsTeamsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, IDTeam, vlSettings, vlActive, nrRounds, IDYear, vlCup, vlCupsTeams}
            rowCupsTeamsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCupsTeamsRow)
            Return rowCupsTeamsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDCupsTeams(ByVal IDCupsTeams As Long) As CupsTeamsRow
            Return CType(Me.Rows.Find(New Object() {IDCupsTeams}),CupsTeamsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CupsTeamsDataTable = CType(MyBase.Clone,CupsTeamsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CupsTeamsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDCupsTeams = MyBase.Columns("IDCupsTeams")
            Me.columnIDTeam = MyBase.Columns("IDTeam")
            Me.columnvlSettings = MyBase.Columns("vlSettings")
            Me.columnvlActive = MyBase.Columns("vlActive")
            Me.columnnrRounds = MyBase.Columns("nrRounds")
            Me.columnIDYear = MyBase.Columns("IDYear")
            Me.columnvlCup = MyBase.Columns("vlCup")
            Me.columnvlCupsTeams = MyBase.Columns("vlCupsTeams")
        End Sub
        
    End Class
    
End Class
