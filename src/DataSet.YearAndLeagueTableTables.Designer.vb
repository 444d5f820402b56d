Partial Public Class DataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class YearDataTable
        Inherits Global.System.Data.TypedTableBase(Of YearRow)
        
        Private columnIDYear As Global.System.Data.DataColumn
        
        Private columnYear As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Year"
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
        Public ReadOnly Property IDYearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YearColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYear
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As YearRow
            Get
                Return CType(Me.Rows(index),YearRow)
            End Get
        End Property
        
        Public Event YearRowChanging As YearRowChangeEventHandler
        
        Public Event YearRowChanged As YearRowChangeEventHandler
        
        Public Event YearRowDeleting As YearRowChangeEventHandler
        
        Public Event YearRowDeleted As YearRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddYearRow(ByVal row As YearRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddYearRow(ByVal Year As Long) As YearRow
            Dim rowYearRow As YearRow = CType(Me.NewRow,YearRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Year}
            rowYearRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowYearRow)
            Return rowYearRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDYear(ByVal IDYear As Long) As YearRow
            Return CType(Me.Rows.Find(New Object() {IDYear}),YearRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As YearDataTable = CType(MyBase.Clone,YearDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New YearDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDYear = MyBase.Columns("IDYear")
            Me.columnYear = MyBase.Columns("Year")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDYear = New Global.System.Data.DataColumn("IDYear", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDYear)
            Me.columnYear = New Global.System.Data.DataColumn("Year", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYear)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDYear}, true))
            Me.columnIDYear.AutoIncrement = true
            Me.columnIDYear.AutoIncrementSeed = -1
            Me.columnIDYear.AutoIncrementStep = -1
            Me.columnIDYear.AllowDBNull = false
            Me.columnIDYear.Unique = true
            Me.columnYear.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewYearRow() As YearRow
            Return CType(Me.NewRow,YearRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New YearRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(YearRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.YearRowChangedEvent) Is Nothing) Then
                RaiseEvent YearRowChanged(Me, New YearRowChangeEvent(CType(e.Row,YearRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.YearRowChangingEvent) Is Nothing) Then
                RaiseEvent YearRowChanging(Me, New YearRowChangeEvent(CType(e.Row,YearRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.YearRowDeletedEvent) Is Nothing) Then
                RaiseEvent YearRowDeleted(Me, New YearRowChangeEvent(CType(e.Row,YearRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.YearRowDeletingEvent) Is Nothing) Then
                RaiseEvent YearRowDeleting(Me, New YearRowChangeEvent(CType(e.Row,YearRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveYearRow(ByVal row As YearRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet = New DataSet
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "YearDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class LeagueTableDataTable
        Inherits Global.System.Data.TypedTableBase(Of LeagueTableRow)
        
        Private columnIDLeagueTable As Global.System.Data.DataColumn
        
        Private columnIDYear As Global.System.Data.DataColumn
        
        Private columnvlSettings As Global.System.Data.DataColumn
        
        Private columnIDTeam As Global.System.Data.DataColumn
        
        Private columnMatchPLayed As Global.System.Data.DataColumn
        
        Private columnWins As Global.System.Data.DataColumn
        
        Private columnDraws As Global.System.Data.DataColumn
        
        Private columnLoses As Global.System.Data.DataColumn
        
        Private columnGoalsFor As Global.System.Data.DataColumn
        
        Private columnGoalsAgainst As Global.System.Data.DataColumn
        
        Private columnScore As Global.System.Data.DataColumn
        
        Private columnPoints As Global.System.Data.DataColumn
        
        Private columnLeagueReputation As Global.System.Data.DataColumn
        
        Private columnStreak As Global.System.Data.DataColumn
        
        Private columnIDManager As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LeagueTable"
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
        Public ReadOnly Property IDLeagueTableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDLeagueTable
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
        Public ReadOnly Property LosesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLoses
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
        Public ReadOnly Property LeagueReputationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeagueReputation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StreakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStreak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDManagerColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIDManager
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As LeagueTableRow
            Get
                Return CType(Me.Rows(index),LeagueTableRow)
            End Get
        End Property
        
        Public Event LeagueTableRowChanging As LeagueTableRowChangeEventHandler
        
        Public Event LeagueTableRowChanged As LeagueTableRowChangeEventHandler
        
        Public Event LeagueTableRowDeleting As LeagueTableRowChangeEventHandler
        
        Public Event LeagueTableRowDeleted As LeagueTableRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddLeagueTableRow(ByVal row As LeagueTableRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddLeagueTableRow(ByVal IDYear As Long, ByVal vlSettings As Integer, ByVal IDTeam As Long, ByVal MatchPLayed As Long, ByVal Wins As Long, ByVal Draws As Long, ByVal Loses As Long, ByVal GoalsFor As Long, ByVal GoalsAgainst As Long, ByVal Score As Long, ByVal Points As Long, ByVal LeagueReputation As Long, ByVal Streak As Long, ByVal IDManager As Long) As LeagueTableRow
            Dim rowLeagueTableRow As LeagueTableRow = CType(Me.NewRow,LeagueTableRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, IDYear, vlSettings, IDTeam, MatchPLayed, Wins, Draws, Loses, GoalsFor, GoalsAgainst, Score, Points, LeagueReputation, Streak, IDManager}
            rowLeagueTableRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLeagueTableRow)
            Return rowLeagueTableRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIDLeagueTable(ByVal IDLeagueTable As Long) As LeagueTableRow
            Return CType(Me.Rows.Find(New Object() {IDLeagueTable}),LeagueTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LeagueTableDataTable = CType(MyBase.Clone,LeagueTableDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LeagueTableDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIDLeagueTable = MyBase.Columns("IDLeagueTable")
            Me.columnIDYear = MyBase.Columns("IDYear")
            Me.columnvlSettings = MyBase.Columns("vlSettings")
            Me.columnIDTeam = MyBase.Columns("IDTeam")
            Me.columnMatchPLayed = MyBase.Columns("MatchPLayed")
            Me.columnWins = MyBase.Columns("Wins")
            Me.columnDraws = MyBase.Columns("Draws")
            Me.columnLoses = MyBase.Columns("Loses")
            Me.columnGoalsFor = MyBase.Columns("GoalsFor")
            Me.columnGoalsAgainst = MyBase.Columns("GoalsAgainst")
            Me.columnScore = MyBase.Columns("Score")
            Me.columnPoints = MyBase.Columns("Points")
            Me.columnLeagueReputation = MyBase.Columns("LeagueReputation")
            Me.columnStreak = MyBase.Columns("Streak")
            Me.columnIDManager = MyBase.Columns("IDManager")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIDLeagueTable = New Global.System.Data.DataColumn("IDLeagueTable", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDLeagueTable)
            Me.columnIDYear = New Global.System.Data.DataColumn("IDYear", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDYear)
            Me.columnvlSettings = New Global.System.Data.DataColumn("vlSettings", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvlSettings)
            Me.columnIDTeam = New Global.System.Data.DataColumn("IDTeam", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDTeam)
            Me.columnMatchPLayed = New Global.System.Data.DataColumn("MatchPLayed", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMatchPLayed)
            Me.columnWins = New Global.System.Data.DataColumn("Wins", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWins)
            Me.columnDraws = New Global.System.Data.DataColumn("Draws", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDraws)
            Me.columnLoses = New Global.System.Data.DataColumn("Loses", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLoses)
            Me.columnGoalsFor = New Global.System.Data.DataColumn("GoalsFor", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoalsFor)
            Me.columnGoalsAgainst = New Global.System.Data.DataColumn("GoalsAgainst", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGoalsAgainst)
            Me.columnScore = New Global.System.Data.DataColumn("Score", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScore)
            Me.columnPoints = New Global.System.Data.DataColumn("Points", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPoints)
            Me.columnLeagueReputation = New Global.System.Data.DataColumn("LeagueReputation", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeagueReputation)
            Me.columnStreak = New Global.System.Data.DataColumn("Streak", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStreak)
            Me.columnIDManager = New Global.System.Data.DataColumn("IDManager", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIDManager)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIDLeagueTable}, true))
            Me.columnIDLeagueTable.AutoIncrement = true
            Me.columnIDLeagueTable.AutoIncrementSeed = -1
            Me.columnIDLeagueTable.AutoIncrementStep = -1
            Me.columnIDLeagueTable.AllowDBNull = false
            Me.columnIDLeagueTable.Unique = true
            Me.columnIDYear.AllowDBNull = false
            Me.columnvlSettings.AllowDBNull = false
            Me.columnIDTeam.AllowDBNull = false
            Me.columnIDManager.AllowDBNull = false
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewLeagueTableRow() As LeagueTableRow
            Return CType(Me.NewRow,LeagueTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LeagueTableRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LeagueTableRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.LeagueTableRowChangedEvent) Is Nothing) Then
                RaiseEvent LeagueTableRowChanged(Me, New LeagueTableRowChangeEvent(CType(e.Row,LeagueTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.LeagueTableRowChangingEvent) Is Nothing) Then
                RaiseEvent LeagueTableRowChanging(Me, New LeagueTableRowChangeEvent(CType(e.Row,LeagueTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.LeagueTableRowDeletedEvent) Is Nothing) Then
                RaiseEvent LeagueTableRowDeleted(Me, New LeagueTableRowChangeEvent(CType(e.Row,LeagueTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.LeagueTableRowDeletingEvent) Is Nothing) Then
                RaiseEvent LeagueTableRowDeleting(Me, New LeagueTableRowChangeEvent(CType(e.Row,LeagueTableRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveLeagueTableRow(ByVal row As LeagueTableRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
