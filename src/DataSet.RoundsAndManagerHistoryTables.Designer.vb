Option Strict Off
Option Explicit On

Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LeagueTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of LeagueTableRow)
        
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
            attribute2.FixedValue = "LeagueTableDataTable"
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
    Partial Public Class RoundsDataTable
        Inherits Global.System.Data.TypedTableBase(Of RoundsRow)
        
        Private columnIDRounds As Global.System.Data.DataColumn
        
        Private columnRoundNr As Global.System.Data.DataColumn
        
        Private columnIDTeamHome As Global.System.Data.DataColumn
        
        Private columnIDTeamAway As Global.System.Data.DataColumn
        
        Private columnIDYear As Global.System.Data.DataColumn
        
        Private columnGoalsHome As Global.System.Data.DataColumn
        
        Private columnGoalsAway As Global.System.Data.DataColumn
        
        Private columnvlSettings As Global.System.Data.DataColumn
        
        Private columnvlRounds As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Rounds"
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
        Public ReadOnly Property IDRoundsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDRounds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RoundNrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRoundNr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDTeamHomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTeamHome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDTeamAwayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTeamAway
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GoalsHomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoalsHome
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GoalsAwayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoalsAway
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlSettingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlSettings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlRoundsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlRounds
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As RoundsRow
            Get
                Return CType(Me.Rows(index),RoundsRow)
            End Get
        End Property
        
        Public Event RoundsRowChanging As RoundsRowChangeEventHandler
        
        Public Event RoundsRowChanged As RoundsRowChangeEventHandler
        
        Public Event RoundsRowDeleting As RoundsRowChangeEventHandler
        
        Public Event RoundsRowDeleted As RoundsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRoundsRow(ByVal row As RoundsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRoundsRow(ByVal RoundNr As Long, ByVal IDTeamHome As Long, ByVal IDTeamAway As Long, ByVal IDYear As Long, ByVal GoalsHome As Long, ByVal GoalsAway As Long, ByVal vlSettings As Long, ByVal vlRounds As Long) As RoundsRow
            Dim rowRoundsRow As RoundsRow = CType(Me.NewRow,RoundsRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, RoundNr, IDTeamHome, IDTeamAway, IDYear, GoalsHome, GoalsAway, vlSettings, vlRounds}
            rowRoundsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRoundsRow)
            Return rowRoundsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDRounds(ByVal IDRounds As Long) As RoundsRow
            Return CType(Me.Rows.Find(New Object() {IDRounds}),RoundsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RoundsDataTable = CType(MyBase.Clone,RoundsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RoundsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDRounds = MyBase.Columns("IDRounds")
            Me.columnRoundNr = MyBase.Columns("RoundNr")
            Me.columnIDTeamHome = MyBase.Columns("IDTeamHome")
            Me.columnIDTeamAway = MyBase.Columns("IDTeamAway")
            Me.columnIDYear = MyBase.Columns("IDYear")
            Me.columnGoalsHome = MyBase.Columns("GoalsHome")
            Me.columnGoalsAway = MyBase.Columns("GoalsAway")
            Me.columnvlSettings = MyBase.Columns("vlSettings")
            Me.columnvlRounds = MyBase.Columns("vlRounds")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDRounds = New Global.System.Data.DataColumn("IDRounds", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDRounds)
            Me.columnRoundNr = New Global.System.Data.DataColumn("RoundNr", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRoundNr)
            Me.columnIDTeamHome = New Global.System.Data.DataColumn("IDTeamHome", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDTeamHome)
            Me.columnIDTeamAway = New Global.System.Data.DataColumn("IDTeamAway", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDTeamAway)
            Me.columnIDYear = New Global.System.Data.DataColumn("IDYear", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDYear)
            Me.columnGoalsHome = New Global.System.Data.DataColumn("GoalsHome", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoalsHome)
            Me.columnGoalsAway = New Global.System.Data.DataColumn("GoalsAway", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoalsAway)
            Me.columnvlSettings = New Global.System.Data.DataColumn("vlSettings", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlSettings)
            Me.columnvlRounds = New Global.System.Data.DataColumn("vlRounds", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlRounds)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDRounds}, true))
            Me.columnIDRounds.AutoIncrement = true
            Me.columnIDRounds.AutoIncrementSeed = -1
            Me.columnIDRounds.AutoIncrementStep = -1
            Me.columnIDRounds.AllowDBNull = false
            Me.columnIDRounds.Unique = true
            Me.columnRoundNr.AllowDBNull = false
            Me.columnIDTeamHome.AllowDBNull = false
            Me.columnIDTeamAway.AllowDBNull = false
            Me.columnIDYear.AllowDBNull = false
            Me.columnvlSettings.AllowDBNull = false
            Me.columnvlRounds.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRoundsRow() As RoundsRow
            Return CType(Me.NewRow,RoundsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RoundsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RoundsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.RoundsRowChangedEvent) Is Nothing) Then
                RaiseEvent RoundsRowChanged(Me, New RoundsRowChangeEvent(CType(e.Row,RoundsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.RoundsRowChangingEvent) Is Nothing) Then
                RaiseEvent RoundsRowChanging(Me, New RoundsRowChangeEvent(CType(e.Row,RoundsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.RoundsRowDeletedEvent) Is Nothing) Then
                RaiseEvent RoundsRowDeleted(Me, New RoundsRowChangeEvent(CType(e.Row,RoundsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.RoundsRowDeletingEvent) Is Nothing) Then
                RaiseEvent RoundsRowDeleting(Me, New RoundsRowChangeEvent(CType(e.Row,RoundsRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRoundsRow(ByVal row As RoundsRow)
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
            attribute2.FixedValue = "RoundsDataTable"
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
    Partial Public Class ManagerHistoryDataTable
        Inherits Global.System.Data.TypedTableBase(Of ManagerHistoryRow)
        
        Private columnIDManagerHistory As Global.System.Data.DataColumn
        
        Private columnvlManagerHistory As Global.System.Data.DataColumn
        
        Private columnIDManager As Global.System.Data.DataColumn
        
        Private columnIDYear As Global.System.Data.DataColumn
        
        Private columnvlSettings As Global.System.Data.DataColumn
        
        Private columnIDTeam As Global.System.Data.DataColumn
        
        Private columnMatchPLayed As Global.System.Data.DataColumn
        
        Private columnWins As Global.System.Data.DataColumn
        
        Private columnDraws As Global.System.Data.DataColumn
        
        Private columnLosts As Global.System.Data.DataColumn
        
        Private columnGoalsFor As Global.System.Data.DataColumn
        
        Private columnGoalsAgainst As Global.System.Data.DataColumn
        
        Private columnScore As Global.System.Data.DataColumn
        
        Private columnPoints As Global.System.Data.DataColumn
        
        Private columnReputation As Global.System.Data.DataColumn
        
        Private columnvlHistory As Global.System.Data.DataColumn
        
        Private columnLeagueWins As Global.System.Data.DataColumn
        
        Private columnLeague2nd As Global.System.Data.DataColumn
        
        Private columnCupWins As Global.System.Data.DataColumn
        
        Private columnCup2nd As Global.System.Data.DataColumn
        
        Private columnCupWins2 As Global.System.Data.DataColumn
        
        Private columnCup2nd2 As Global.System.Data.DataColumn
        
        Private columnSuperCupWins As Global.System.Data.DataColumn
        
        Private columnSuperCup2nd As Global.System.Data.DataColumn
        
        Private columnChampLeagueWins As Global.System.Data.DataColumn
        
        Private columnChampLeague2nd As Global.System.Data.DataColumn
        
        Private columnEuroLeagueWins As Global.System.Data.DataColumn
        
        Private columnEuroLeague2nd As Global.System.Data.DataColumn
        
        Private columnWorldCupWins As Global.System.Data.DataColumn
        
        Private columnWorldCup2nd As Global.System.Data.DataColumn
        
        Private columnEuroCupWins As Global.System.Data.DataColumn
        
        Private columnEuroCup2nd As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ManagerHistory"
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
        Public ReadOnly Property IDManagerHistoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDManagerHistory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlManagerHistoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlManagerHistory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDManagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDManager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlSettingsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlSettings
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDTeamColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDTeam
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MatchPLayedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMatchPLayed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrawsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDraws
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LostsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLosts
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GoalsForColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoalsFor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GoalsAgainstColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGoalsAgainst
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ScoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScore
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PointsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoints
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReputationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReputation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property vlHistoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvlHistory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeagueWinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeagueWins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property League2ndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeague2nd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CupWinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCupWins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cup2ndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCup2nd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CupWins2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCupWins2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Cup2nd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCup2nd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SuperCupWinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuperCupWins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SuperCup2ndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSuperCup2nd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChampLeagueWinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChampLeagueWins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChampLeague2ndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChampLeague2nd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EuroLeagueWinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEuroLeagueWins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EuroLeague2ndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEuroLeague2nd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorldCupWinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorldCupWins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WorldCup2ndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWorldCup2nd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EuroCupWinsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEuroCupWins
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EuroCup2ndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEuroCup2nd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ManagerHistoryRow
            Get
                Return CType(Me.Rows(index),ManagerHistoryRow)
            End Get
        End Property
        
        Public Event ManagerHistoryRowChanging As ManagerHistoryRowChangeEventHandler
        
        Public Event ManagerHistoryRowChanged As ManagerHistoryRowChangeEventHandler
        
        Public Event ManagerHistoryRowDeleting As ManagerHistoryRowChangeEventHandler
        
        Public Event ManagerHistoryRowDeleted As ManagerHistoryRowChangeEventHandler
        
    End Class
    
End Class
