''' <summary>
''' The program's data class: opens RFM.db, makes it from the shipped RFM.sql when it is missing,
''' and hands each table adapter its connection.
''' </summary>
Public Class DBrfm

    ''' <summary>
    ''' Where RFM.db lies: the setting DatabaseFolder in the program's .config, by default the
    ''' program's own folder.
    ''' </summary>
    Public Shared Property DatabasePath As String = IO.Path.Combine(If(Configuration.ConfigurationManager.AppSettings("DatabaseFolder"), AppDomain.CurrentDomain.BaseDirectory), "RFM.db")

    Private ReadOnly connection As SQLite.SQLiteConnection

    Friend ReadOnly CupsAdapter As New DataSetTableAdapters.CupsTableAdapter
    Friend ReadOnly CupsTeamsAdapter As New DataSetTableAdapters.CupsTeamsTableAdapter
    Friend ReadOnly LeagueTableAdapter As New DataSetTableAdapters.LeagueTableTableAdapter
    Friend ReadOnly ManagerHistoryAdapter As New DataSetTableAdapters.ManagerHistoryTableAdapter
    Friend ReadOnly ManagerAdapter As New DataSetTableAdapters.ManagerTableAdapter
    Friend ReadOnly ReputationsAdapter As New DataSetTableAdapters.ReputationsTableAdapter
    Friend ReadOnly RoundsAdapter As New DataSetTableAdapters.RoundsTableAdapter
    Friend ReadOnly ScheduleAdapter As New DataSetTableAdapters.ScheduleTableAdapter
    Friend ReadOnly SettingsAdapter As New DataSetTableAdapters.SettingsTableAdapter
    Friend ReadOnly TeamsAdapter As New DataSetTableAdapters.TeamsTableAdapter

    Public Sub New()
        Dim isNew As Boolean = Not IO.File.Exists(DatabasePath)
        connection = New SQLite.SQLiteConnection("Data Source=" & DatabasePath)
        If isNew Then
            Using script As New IO.StreamReader(GetType(DBrfm).Assembly.GetManifestResourceStream("RetroFootballManager.RFM.sql"))
                connection.Open()
                Using command As New SQLite.SQLiteCommand(script.ReadToEnd(), connection)
                    command.ExecuteNonQuery()
                End Using
                connection.Close()
            End Using
        End If
        CupsAdapter.Connection = connection
        CupsTeamsAdapter.Connection = connection
        LeagueTableAdapter.Connection = connection
        ManagerHistoryAdapter.Connection = connection
        ManagerAdapter.Connection = connection
        ReputationsAdapter.Connection = connection
        RoundsAdapter.Connection = connection
        ScheduleAdapter.Connection = connection
        SettingsAdapter.Connection = connection
        TeamsAdapter.Connection = connection
    End Sub

End Class
