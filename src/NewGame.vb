''' <summary>
''' The game being played: vlSettings is the Settings of its first league, under which the league
''' cup holds its teams.
''' </summary>
Public Class NewGame

    Public Shared vlSettings As Integer

End Class
