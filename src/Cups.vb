''' <summary>
''' Runs a knockout league cup over a list of team ids loaded through DBrfm. LeagueCupStart or
''' LeagueCupReStart fills _LeagueCupTeams and calls ZbytekCup, which sets the round count and the
''' surplus (how far the team count exceeds the largest power of two at or below it). The two draw
''' methods read that list and surplus: they pair teams at random, show each pair in MainForm's text
''' boxes, store both legs through DBclass and set the surplus to 0. LeagueCupRoundEnd then drops
''' eliminated teams from the list and deactivates them in the database. State is shared through
''' these fields and MainForm's round fields, so the draws must run after a start method.
''' </summary>
Public Class Cups

    ''' <summary>
    ''' Every database read and write in the class goes through this one instance.
    ''' </summary>
    Private DBclass As New DBrfm
    ''' <summary>
    ''' Team ids still in the cup, in list order. The draws split it by position, and
    ''' LeagueCupRoundEnd removes losers from it.
    ''' </summary>
    Dim _LeagueCupTeams As New ArrayList
    Dim _LeagueCupNrRounds As Integer = Nothing
    ''' <summary>
    ''' Surplus, which is also the number of qualifying ties. It is -1 when the team count is
    ''' outside 2 to 127.
    ''' </summary>
    Dim _LeagueCupZbytek As Integer = Nothing
    Dim _LeagueCupNrTeams As Integer = Nothing

    Public Property LeagueCupTeams() As ArrayList
        Get
            Return _LeagueCupTeams
        End Get
        Set(ByVal Value As ArrayList)
            _LeagueCupTeams = Value
        End Set
    End Property

    ''' <summary>
    ''' Sum of MainForm's two team counters. LeagueCupReStart uses it in place of the loaded list
    ''' size.
    ''' </summary>
    Private Function NrTeamsL12() As Integer

        NrTeamsL12 = MainForm.stNrTeams + MainForm.stNrNTeams

    End Function

    Public Sub ZbytekCup(ByVal nrTeams As Integer)

        '----pokud je pocet tymu v cupu mensi nez 64, 32, 16, 8, 4, 2------
        If ((nrTeams / 64) >= 1 And (nrTeams / 64) < 2) Then
            _LeagueCupZbytek = nrTeams - 64
            _LeagueCupNrRounds = 6
        ElseIf ((nrTeams / 32) >= 1 And (nrTeams / 32) < 2) Then
            _LeagueCupZbytek = nrTeams - 32
            _LeagueCupNrRounds = 5
        ElseIf ((nrTeams / 16) >= 1 And (nrTeams / 16) < 2) Then
            _LeagueCupZbytek = nrTeams - 16
            _LeagueCupNrRounds = 4
        ElseIf ((nrTeams / 8) >= 1 And (nrTeams / 8) < 2) Then
            _LeagueCupZbytek = nrTeams - 8
            _LeagueCupNrRounds = 3
            MainForm.LeagueCupRoundName = "Quarter Final Round"
        ElseIf ((nrTeams / 4) >= 1 And (nrTeams / 4) < 2) Then
            _LeagueCupZbytek = nrTeams - 4
            _LeagueCupNrRounds = 2
            MainForm.LeagueCupRoundName = "Semi Final Round"
        ElseIf ((nrTeams / 2) >= 1 And (nrTeams / 2) < 2) Then
            _LeagueCupZbytek = nrTeams - 2
            _LeagueCupNrRounds = 1
            MainForm.LeagueCupRoundName = "Final Round"
        Else
            _LeagueCupNrRounds = -1
            _LeagueCupZbytek = -1
        End If

        ' A positive surplus adds a qualifying round, so 20 teams end with 5 rounds. When there is
        ' no surplus, the round name is set only for 2, 4 or 8 teams; 16, 32 and 64 keep
        ' MainForm's previous name.
        If _LeagueCupZbytek > 0 Then
            _LeagueCupNrRounds = _LeagueCupNrRounds + 1
            MainForm.LeagueCupRoundName = "Qalifying Round"
        End If

    End Sub

    Public Sub InsertLeagueCupTeams(ByVal vlCup As Integer, ByVal idYear As Integer, ByVal vl2nd As Integer)
        ' The two calls differ only in the last argument: MainForm.stvlNSettings when vl2nd is 1,
        ' otherwise NewGame.vlSettings.
        If vl2nd = 1 Then
            DBclass.CupLeagueTeamsInsert(vlCup, NewGame.vlSettings, idYear, 0, 0, 0, MainForm.stvlNSettings)
        Else
            DBclass.CupLeagueTeamsInsert(vlCup, NewGame.vlSettings, idYear, 0, 0, 0, NewGame.vlSettings)
        End If
    End Sub

    Public ReadOnly Property LeagueCupNrRounds() As Integer
        Get
            Return _LeagueCupNrRounds
        End Get
    End Property

    ''' <summary>
    ''' Same ranges as ZbytekCup, but the surplus stays local, so only the round count changes.
    ''' </summary>
    Public Sub LeagueCupNrRoundsSet(ByVal nrTeams As Integer)

        ' The local starts at 0 and stays 0 in the out-of-range branch, so a -1 round count is
        ' never incremented. The surplus field and the round name are left untouched.
        Dim LeagueCupZbytek As Integer

        If ((nrTeams / 64) >= 1 And (nrTeams / 64) < 2) Then
            _LeagueCupNrRounds = 6
            LeagueCupZbytek = nrTeams - 64
        ElseIf ((nrTeams / 32) >= 1 And (nrTeams / 32) < 2) Then
            _LeagueCupNrRounds = 5
            LeagueCupZbytek = nrTeams - 32
        ElseIf ((nrTeams / 16) >= 1 And (nrTeams / 16) < 2) Then
            _LeagueCupNrRounds = 4
            LeagueCupZbytek = nrTeams - 16
        ElseIf ((nrTeams / 8) >= 1 And (nrTeams / 8) < 2) Then
            _LeagueCupNrRounds = 3
            LeagueCupZbytek = nrTeams - 8
        ElseIf ((nrTeams / 4) >= 1 And (nrTeams / 4) < 2) Then
            _LeagueCupNrRounds = 2
            LeagueCupZbytek = nrTeams - 4
        ElseIf ((nrTeams / 2) >= 1 And (nrTeams / 2) < 2) Then
            _LeagueCupNrRounds = 1
            LeagueCupZbytek = nrTeams - 2
        Else
            _LeagueCupNrRounds = -1
        End If

        If LeagueCupZbytek > 0 Then
            _LeagueCupNrRounds = _LeagueCupNrRounds + 1
        End If

    End Sub

    Public Property LeagueCupZbytek() As Integer
        Get
            Return _LeagueCupZbytek
        End Get
        Set(ByVal Value As Integer)
            ' Lets callers overwrite the surplus directly. Both draws reset it to 0.
            _LeagueCupZbytek = Value
        End Set
    End Property

    Public Sub LeagueCupStart()

        ' Full reset before loading. MainForm's round, drawing and second-game fields are then set
        ' to 1, 1 and 0.
        _LeagueCupTeams.Clear()
        _LeagueCupNrRounds = 0
        _LeagueCupNrTeams = 0
        _LeagueCupZbytek = 0

        ' The assignment replaces the list object, so the Clear above only emptied the previous
        ' list.
        _LeagueCupTeams = DBclass.CupLeagueGetTeamsToArrayList(1, NewGame.vlSettings, MainForm.stIDYear, 0, 0)

        _LeagueCupNrTeams = _LeagueCupTeams.Count

        ZbytekCup(_LeagueCupNrTeams)

        MainForm.stLeagueCupRound = 1

        MainForm.stLeagueCupDrawing = 1

        MainForm.stLeagueCup2ndGame = 0

    End Sub

    Public Sub LeagueCupReStart(ByVal stLeagueCupRound As Integer)


        ' Reloads teams but leaves MainForm's round state as it was.
        _LeagueCupTeams.Clear()

        _LeagueCupTeams = DBclass.CupLeagueGetTeamsToArrayList(1, NewGame.vlSettings, MainForm.stIDYear, 0, 0)

        _LeagueCupNrTeams = _LeagueCupTeams.Count


        ZbytekCup(_LeagueCupNrTeams)

        ' Overwrites the round count ZbytekCup just set, using NrTeamsL12 rather than the loaded
        ' count. The surplus still reflects the loaded list.
        LeagueCupNrRoundsSet(NrTeamsL12)

    End Sub

    Public Sub LeagueCupQalifyingRoundDraw(ByVal vlSettings As Integer, ByVal idYear As Integer)

        Dim cycle As Integer
        Dim LeagueCupTemp As New ArrayList
        Dim LeagueCupZbytekTeams As ArrayList

        LeagueCupZbytekTeams = New ArrayList

        ' Takes the first 2 × surplus teams by position: the first surplus teams go to
        ' LeagueCupZbytekTeams and the next to LeagueCupTemp. Example: with 20 teams and surplus
        ' 4, positions 0–3 face 4–7 and the other 12 are not drawn. The list needs at least 2 ×
        ' surplus entries.
        For cycle = 0 To _LeagueCupZbytek * 2 - 1

            If cycle < _LeagueCupZbytek Then
                LeagueCupZbytekTeams.Add(_LeagueCupTeams(cycle))
            Else
                LeagueCupTemp.Add(_LeagueCupTeams(cycle))
            End If
        Next

        Dim rand As New Random
        Dim poriziNS As Integer = Nothing
        Dim poriziHostem As Integer = Nothing
        For cycle = 0 To _LeagueCupZbytek - 1

            ' A random index into each pool. Both chosen teams are removed after use, so each team
            ' is drawn once and the pools shrink in step.
            poriziNS = rand.Next(LeagueCupTemp.Count)
            poriziHostem = rand.Next(LeagueCupZbytekTeams.Count)

            Dim LeagueCupManagerH As String = ""
            Dim LeagueCupTeamH As String = ""
            Dim LeagueCupManagerA As String = ""
            Dim LeagueCupTeamA As String = ""
            ' Fills team and manager names by reference for the text boxes below.
            DBclass.GetLeagueTableRaw(LeagueCupTemp(poriziNS), vlSettings, idYear, LeagueCupTeamH, LeagueCupManagerH)
            DBclass.GetLeagueTableRaw(LeagueCupZbytekTeams(poriziHostem), vlSettings, idYear, LeagueCupTeamA, LeagueCupManagerA)

            MainForm.ActionTextBox1.Text += LeagueCupTeamH & vbCrLf
            MainForm.ActionTextBox2.Text += ":" & vbCrLf
            MainForm.ActionTextBox3.Text += LeagueCupTeamA & vbCrLf
            MainForm.TextBoxManagerH.Text += LeagueCupManagerH & vbCrLf
            MainForm.TextBoxManagerA.Text += LeagueCupManagerA & vbCrLf

            ' The LeagueCupTemp team hosts the first leg (flag 2) and the reversed fixture is
            ' stored with flag 3. Both legs use MainForm.stLeagueCupRound.
            DBclass.RoundsInsertGame(LeagueCupTemp(poriziNS), LeagueCupZbytekTeams(poriziHostem), vlSettings, idYear, 0, 0, 2, MainForm.stLeagueCupRound)
            'insert ke druhemu kolu
            DBclass.RoundsInsertGame(LeagueCupZbytekTeams(poriziHostem), LeagueCupTemp(poriziNS), vlSettings, idYear, 0, 0, 3, MainForm.stLeagueCupRound)

            LeagueCupTemp.RemoveAt(poriziNS)
            LeagueCupZbytekTeams.RemoveAt(poriziHostem)

            ' Blocks the calling thread for 500 ms after each pairing.
            Threading.Thread.Sleep(500)
        Next

        ' After the qualifying draw, LeagueCupZbytek reads 0.
        _LeagueCupZbytek = 0

    End Sub

    Public Sub LeagueCupRoundDraw(ByVal vlSettings As Integer, ByVal idYear As Integer)

        Dim cycle As Integer
        Dim LeagueCupTemp As New ArrayList
        Dim LeagueCupZbytekTeams As ArrayList

        LeagueCupZbytekTeams = New ArrayList

        'SPAROVANI


        'nejlepsi
        For cycle = _LeagueCupTeams.Count To 1 Step -1

            If cycle > (_LeagueCupTeams.Count) / 2 Then
                LeagueCupTemp.Add(_LeagueCupTeams(cycle - 1))
            Else
                LeagueCupZbytekTeams.Add(_LeagueCupTeams(cycle - 1))
            End If
        Next

        Dim rand As New Random
        Dim poriziNS As Integer = Nothing
        Dim poriziHostem As Integer = Nothing
        ' For an even count this equals each pool's size, so both pools empty together.
        For cycle = 0 To CInt(Math.Ceiling(_LeagueCupTeams.Count / 2)) - 1


            poriziNS = rand.Next(LeagueCupTemp.Count)
            poriziHostem = rand.Next(LeagueCupZbytekTeams.Count)

            Dim LeagueCupManagerH As String = ""
            Dim LeagueCupTeamH As String = ""
            Dim LeagueCupManagerA As String = ""
            Dim LeagueCupTeamA As String = ""
            DBclass.GetLeagueTableRaw(LeagueCupTemp(poriziNS), vlSettings, idYear, LeagueCupTeamH, LeagueCupManagerH)
            DBclass.GetLeagueTableRaw(LeagueCupZbytekTeams(poriziHostem), vlSettings, idYear, LeagueCupTeamA, LeagueCupManagerA)

            MainForm.ActionTextBox1.Text += LeagueCupTeamH & vbCrLf
            MainForm.ActionTextBox2.Text += ":" & vbCrLf
            MainForm.ActionTextBox3.Text += LeagueCupTeamA & vbCrLf
            MainForm.TextBoxManagerH.Text += LeagueCupManagerH & vbCrLf
            MainForm.TextBoxManagerA.Text += LeagueCupManagerA & vbCrLf

            DBclass.RoundsInsertGame(LeagueCupTemp(poriziNS), LeagueCupZbytekTeams(poriziHostem), vlSettings, idYear, 0, 0, 2, MainForm.stLeagueCupRound)
            'insert ke druhemu kolu
            DBclass.RoundsInsertGame(LeagueCupZbytekTeams(poriziHostem), LeagueCupTemp(poriziNS), vlSettings, idYear, 0, 0, 3, MainForm.stLeagueCupRound)

            LeagueCupTemp.RemoveAt(poriziNS)
            LeagueCupZbytekTeams.RemoveAt(poriziHostem)

            Threading.Thread.Sleep(500)
        Next

        ' Leaves the surplus at 0, as the qualifying draw does.
        _LeagueCupZbytek = 0

    End Sub

    ''' <summary>
    ''' For each eliminated id, finds its position, deactivates it through DBclass (arguments 1,
    ''' vlSettings, IDYear, 3, 0, id) and removes it. Each search rescans the list after the
    ''' previous removal, so the stored index always matches the current list.
    ''' </summary>
    Public Sub LeagueCupRoundEnd(ByVal nepostupujici As ArrayList)

        Dim cycle2, index As Integer

        For cycle As Integer = 0 To nepostupujici.Count - 1
            Dim poziceNepostupujiciho As Integer = nepostupujici(cycle)

            For cycle2 = 0 To _LeagueCupTeams.Count - 1
                Dim teamnepostupujici As Integer = _LeagueCupTeams(cycle2)
                ' On the first match the index is kept and control jumps to konec, skipping the
                ' lines below.
                If poziceNepostupujiciho = teamnepostupujici Then
                    index = cycle2
                    GoTo konec
                End If

            Next

            ' These lines run only when the scan ends without a match.
            Dim rozhodcapozice As Integer = _LeagueCupTeams.IndexOf(poziceNepostupujiciho)
            _LeagueCupTeams.RemoveAt(rozhodcapozice)

konec:
            DBclass.CupLeagueDeactivateTeams(1, NewGame.vlSettings, MainForm.stIDYear, 3, 0, poziceNepostupujiciho)
            _LeagueCupTeams.RemoveAt(index)
        Next

    End Sub

End Class
