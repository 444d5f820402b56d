Imports System.Data

Public Class DataTests
    Inherits FreshDatabase

    <Fact>
    Public Sub EachAdapterInsertsReadsUpdatesAndDeletesARow()
        ' Each of the ten adapters is run through its generated Insert, Update and Delete with
        ' values 7, then 8. The row count must end where it started.
        Dim db As New DBrfm()
        Assert.True(IO.File.Exists(DBrfm.DatabasePath))
        For Each adapter As Object In Adapters(db)
            ' Because adapter is Object, GetData and Update bind late to each adapter's own typed
            ' method.
            Dim table As DataTable = adapter.GetData()
            Dim before As Integer = table.Rows.Count
            Dim row As DataRow = table.NewRow()
            SetValues(row, 7)
            Assert.Equal(1, Run(adapter, "Insert", row))

            ' The inserted row is expected at index before, after every existing row.
            row = adapter.GetData().Rows(before)
            AssertValues(row, 7)
            SetValues(row, 8)
            Assert.Equal(1, Run(adapter, "Update", row))

            table = adapter.GetData()
            row = table.Rows(before)
            AssertValues(row, 8)
            Assert.Equal(1, Run(adapter, "Delete", row))
            Assert.Equal(before, adapter.GetData().Rows.Count)
        Next
    End Sub

    <Fact>
    Public Sub EachAdapterSavesATablesChangesToRowsWhoseNullableValuesWereNull()
        ' Changes are saved through Update(table) here. The added rows set only non-null,
        ' non-autoincrement columns, so their nullable columns are still DBNull when they are
        ' later updated and deleted.
        Dim db As New DBrfm()
        For Each adapter As Object In Adapters(db)
            Dim table As DataTable = adapter.GetData()
            Dim before As Integer = table.Rows.Count
            For Each value As Integer In {7, 9}
                Dim row As DataRow = table.NewRow()
                For Each column As DataColumn In table.Columns
                    If Not column.AllowDBNull AndAlso Not column.AutoIncrement Then row(column) = If(column.DataType Is GetType(String), "v" & value, CObj(value))
                Next
                table.Rows.Add(row)
            Next
            ' Two rows are inserted; afterwards one modified row and one deleted row make two
            ' changes again.
            Assert.Equal(2, adapter.Update(table))

            table = adapter.GetData()
            SetValues(table.Rows(before), 8)
            table.Rows(before + 1).Delete()
            Assert.Equal(2, adapter.Update(table))
            table = adapter.GetData()
            Assert.Equal(before + 1, table.Rows.Count)
            AssertValues(table.Rows(before), 8)
        Next
    End Sub

    Private Shared Function Adapters(ByVal db As DBrfm) As Object()
        Return {db.CupsAdapter, db.CupsTeamsAdapter, db.LeagueTableAdapter, db.ManagerHistoryAdapter, db.ManagerAdapter,
                db.ReputationsAdapter, db.RoundsAdapter, db.ScheduleAdapter, db.SettingsAdapter, db.TeamsAdapter}
    End Function

    ''' <summary>Calls the adapter's own Insert, Update or Delete with the row's values, and its original values for the Original_ arguments.</summary>
    Private Shared Function Run(ByVal adapter As Object, ByVal name As String, ByVal row As DataRow) As Integer
        ' The overload with the most parameters is the one taking every column and every Original_
        ' value.
        Dim method = adapter.GetType().GetMethods().Where(Function(m) m.Name = name).OrderBy(Function(m) m.GetParameters().Length).Last()
        ' A parameter named Original_X reads column X (the name after its first 9 characters) in
        ' its Original version, and others read the current value. Example: Original_IDTeam reads
        ' IDTeam as loaded.
        Return method.Invoke(adapter, method.GetParameters().Select(Function(p) If(p.Name.StartsWith("Original_"), row(p.Name.Substring(9), DataRowVersion.Original), row(p.Name))).ToArray())
    End Function

    Private Shared Sub SetValues(ByVal row As DataRow, ByVal value As Integer)
        For Each column As DataColumn In row.Table.Columns
            If Not column.AutoIncrement Then row(column) = If(column.DataType Is GetType(String), "v" & value, CObj(value))
        Next
    End Sub

    Private Shared Sub AssertValues(ByVal row As DataRow, ByVal value As Integer)
        For Each column As DataColumn In row.Table.Columns
            ' Values are compared as strings, so integer, long and other numeric columns all match
            ' CStr(value).
            If Not column.AutoIncrement Then Assert.Equal(If(column.DataType Is GetType(String), "v" & value, CStr(value)), CStr(row(column)))
        Next
    End Sub

End Class
