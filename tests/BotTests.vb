Imports WitnessSim

Public Class BotTests
    ''' <summary>
    ''' A 3-player deal for Bot1 (player 2) at level 5 whose hand adds nothing to what it knows.
    ''' </summary>
    Private Shared Sub BotOne(Aim As Integer, Bluff As Integer, Guess As Boolean)
        NewTable(3)
        DealCards()
        AI_Level(1) = 5
        AIM_Level(1) = Aim
        Bluff_Level(1) = Bluff
        UseGuess(1) = Guess
        HandIndex(2).Clear()
    End Sub

    Private Shared Function BotOneAccuses() As Accuse
        Return CallModule("BotAccuse", 1)
    End Function

    <Fact>
    Public Sub RankAccusesTheOnlyPossibleCulpritWithTheHighestChip()
        BotOne(2, 1, False)
        Leave(1, 3)                                                 'Mr.Red(30)だけが犯人になれる
        Leave(3, 1)
        Leave(5, 1)
        Leave(7, 1)
        Dim Choice As Accuse = BotOneAccuses()
        Assert.Equal({1, 3}, {Choice.Witness, Choice.Chip})
        Assert.Equal(0, PlayerChip(2, 3))
    End Sub

    ''' <summary>With Bluff Usually, turn 1 accuses Mr.Orange, who cannot be the culprit.</summary>
    <Theory>
    <InlineData(1, 3, 1)>
    <InlineData(2, 1, 3)>
    Public Sub UsuallyBluffsOnTurnOneWithTheLowestChip(Turn As Integer, Witness As Integer, Chip As Integer)
        BotOne(2, 5, False)
        Leave(1, 3)
        Leave(3, 1)
        Leave(5, 1)
        Leave(7, 1)
        Module1.Turn = Turn
        Dim Choice As Accuse = BotOneAccuses()
        Assert.Equal({Witness, Chip}, {Choice.Witness, Choice.Chip})
        Assert.Equal(0, PlayerChip(2, Chip))
    End Sub

    ''' <summary>
    ''' Player 1 accused Mr.Brown holding one card of OpponentWitness. In the first case only the
    ''' card 1-3 explains it, which leaves Mr.Brown the culprit where Mr.Red and Mr.Brown tied. In
    ''' the second the card it explains is the last one Mr.Brown can hide (player 1 bluffed): the
    ''' guess leaves no combination and is dropped.
    ''' </summary>
    <Theory>
    <InlineData("13", "2", 1, 0)>
    <InlineData("1", "12", 7, 1)>
    Public Sub GuessReadsTheOpponentsLastAccusation(RedIds As String, BrownIds As String, OpponentWitness As Integer, BotBrownCard As Integer)
        BotOne(2, 1, True)
        Leave(1, RedIds.Select(Function(c) CInt(Val(c))).ToArray())
        Leave(3, 1)
        Leave(5, 1)
        Leave(7, BrownIds.Select(Function(c) CInt(Val(c))).ToArray())
        DirectCast(Field("LastOpenCard"), Array).SetValue(CallModule("SetExclude", 0), 1)
        DirectCast(Field("LastAccuse"), Accuse())(1) = New Accuse With {.Witness = 7, .Chip = 2}
        HandIndex(1).RemoveRange(1, 3)
        SetHand(1, 1, OpponentWitness, 3)
        If BotBrownCard > 0 Then
            HandIndex(2).Add(1)
            SetHand(2, 1, 7, BotBrownCard)
        End If
        Module1.Turn = 2
        PlaySeq(1) = 1
        PlaySeq(2) = 2
        PlaySeq(3) = 3
        Dim Choice As Accuse = BotOneAccuses()
        Assert.Equal({7, 3}, {Choice.Witness, Choice.Chip})
    End Sub

    ''' <summary>
    ''' Mr.Red and Mr.Brown can be the culprit: in half of the combinations each with Ids "13", in
    ''' two of three and one of three with "123". Bot2 (player 3) leads and has a chip on Leader.
    ''' </summary>
    <Theory>
    <InlineData("13", 1, 1, 7, 3)>
    <InlineData("13", 3, 7, 7, 3)>
    <InlineData("123", 3, 7, 7, 1)>
    <InlineData("13", 3, 3, 1, 3)>
    Public Sub AimPicksTheWitnessAndTheChip(RedIds As String, Aim As Integer, Leader As Integer, Witness As Integer, Chip As Integer)
        BotOne(Aim, 1, False)
        Leave(1, RedIds.Select(Function(c) CInt(Val(c))).ToArray())
        Leave(3, 1)
        Leave(5, 1)
        Leave(7, 1)
        GamePoint(3) = 5
        PutChips(Leader, 1, 3, 1)
        Dim Choice As Accuse = BotOneAccuses()
        Assert.Equal({Witness, Chip}, {Choice.Witness, Choice.Chip})
    End Sub

    <Fact>
    Public Sub RevealsTheHeldCardWithTheLowestNumber()
        BotOne(2, 1, False)
        HandIndex(2).AddRange({2, 3, 4})
        SetHand(2, 2, 7, 3)                                         '№30
        SetHand(2, 3, 3, 2)                                         '№2
        SetHand(2, 4, 5, 1)                                         '№11
        Assert.Equal(3, BotSelectNo(1))
    End Sub
End Class
