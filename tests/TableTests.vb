Imports WitnessSim

''' <summary>
''' The tests run the table through its own handlers and Module1's routines, and read the results
''' back by reflection through TableHelper. Every test starts with NewTable because Module1's state
''' is shared static data that outlives a test.
''' </summary>
Public Class TableTests
    Private Shared Function CardText(ArrayName As String, ParamArray Index() As Integer) As String
        ' Gives a card as "Witness-Identity" so cards from different arrays compare as plain
        ' strings. With no Index, Part reads the structure field itself, as for LastHideSituation.
        Return Part(ArrayName, "Witness", Index) & "-" & Part(ArrayName, "Identity", Index)
    End Function

    ''' <summary>The card number of the card Player has just revealed.</summary>
    Private Shared Function Revealed(Player As Integer) As Integer
        ' Slot 0 of PlayerHand holds the card just revealed. Its witness and identity index
        ' Situation to get that card's number.
        Return Part("Situation", "CardNo", Part("PlayerHand", "Witness", Player, 0), Part("PlayerHand", "Identity", Player, 0))
    End Function

    <Fact>
    Public Sub SetUpALaysOutTheWitnessesOfFourPlayers()
        NewTable(4)
        FormPlay.Show()
        For Witness As Integer = 1 To 7
            ' With four players, witnesses 2 and 6 are out of play. Their panels are hidden and
            ' their columns autosize, so they take no width.
            Dim InPlay As Boolean = Witness <> 2 AndAlso Witness <> 6
            Assert.Equal(InPlay, FormPlay.Controls.Find("pnlLine" & Witness, True)(0).Visible)
            Assert.Equal(If(InPlay, SizeType.Percent, SizeType.AutoSize), FormPlay.TableLayoutPanel2.ColumnStyles(Witness - 1).SizeType)
        Next
        FormPlay.Close()
    End Sub

    <Fact>
    Public Sub DealGivesEveryCardOnce()
        NewTable(3)
        DealCards()
        ' The deal covers the hidden LastHideSituation card, one hidden card for each of witnesses
        ' 1, 3, 5 and 7, and 3 × 4 hand cards. After sorting, a missing or doubled card makes the
        ' list differ from the full set.
        Dim Cards As New List(Of String) From {CardText("LastHideSituation")}
        Dim Expected As New List(Of String)
        For Each Witness As Integer In {1, 3, 5, 7}
            Cards.Add(Witness & "-" & DirectCast(Field("HideSituation"), Integer())(Witness))
            For Identity As Integer = 1 To DirectCast(Field("SituationNum"), Integer())(Witness)
                Expected.Add(Witness & "-" & Identity)
            Next
        Next
        For Player As Integer = 1 To 3
            For Slot As Integer = 1 To 4
                Cards.Add(CardText("PlayerHand", Player, Slot))
            Next
            Assert.Equal({1, 2, 3, 4}, HandIndex(Player))
            Assert.Equal(3, PlayerChip(Player, 3))
        Next
        Cards.Sort()
        Expected.Sort()
        Assert.Equal(Expected, Cards)
    End Sub

    <Fact>
    Public Sub RevealPlaysTheClickedCardAndOrdersTheSeatsByCardNumber()
        NewTable(3)
        DealCards()
        ' Playing slot 2 removes 2 from HandIndex and marks that slot's witness 99. Each bot also
        ' reveals one card, leaving 3 in its hand.
        Click("pctHand_Click", FormPlay.pctHand2)
        Assert.Equal({1, 3, 4}, HandIndex(1))
        Assert.Equal(99, Part("PlayerHand", "Witness", 1, 2))
        ' PlaySeq lists the seats in ascending order of the card each player revealed.
        For Seat As Integer = 1 To 2
            Assert.True(Revealed(PlaySeq(Seat)) < Revealed(PlaySeq(Seat + 1)))
        Next
        Assert.All({2, 3}, Sub(Bot) Assert.Equal(3, HandIndex(Bot).Count))
    End Sub

    <Fact>
    Public Sub HumanAccusationPlacesTheChipAndOpensTheRevealedCard()
        NewTable(3)
        DealCards()
        Click("pctHand_Click", FormPlay.pctHand1)
        Dim Witness As Integer = Part("PlayerHand", "Witness", 1, 0)
        ' Moves the seat-1 player into the human's former seat before putting the human first, so
        ' PlaySeq keeps each player once. The search starts at index 1 because index 0 is unused.
        PlaySeq(Array.IndexOf(PlaySeq, 1, 1)) = PlaySeq(1)          'あなたが最初の席、後にBotが続く
        PlaySeq(1) = 1
        PlayIndex = 1
        ' With the human at PlayIndex, the tick calls Phase2Human and waits for the witness and
        ' chip clicks instead of moving to the next seat.
        Click("Timer1_Tick", FormPlay.Timer1)
        Click("pctWitness_Click", FormPlay.pctWitness5)
        Click("pctHandChip_Click", FormPlay.pctHandChip3)
        ' The first accusation on witness 5 fills its slot 1 and records chip 3 as the first point
        ' of that stack.
        Assert.Equal(1, Part("ChipOnWitness", "Player", 5, 1))
        Assert.Equal(3, DirectCast(Part("ChipOnWitness", "Point", 5, 1), Integer())(1))
        ' The revealed card's identity becomes the first and only open identity of its witness.
        Assert.Equal(1, DirectCast(Field("OpenSituationNum"), Integer())(Witness))
        Assert.Equal(Part("PlayerHand", "Identity", 1, 0), DirectCast(Field("OpenSituation"), Integer(,))(Witness, 1))
        ' While the bots' seats follow, a second accusation is not possible.
        Assert.False(FormPlay.pctHandChip1.Enabled)
        Assert.False(FormPlay.pctWitness1.Enabled)
    End Sub

    <Fact>
    Public Sub ThreeTurnsRunEverySeatOnceAndNextRevealsTheCulprit()
        NewTable(3)
        DealCards()
        ' A turn reveals a different hand slot, then btnNext starts the accusations. After that,
        ' each Timer1_Tick runs one seat: a bot seat plays and moves on, and the human seat needs
        ' a chip click and a witness click, here in that order.
        For Turn As Integer = 1 To 3
            Click("pctHand_Click", FormPlay.Controls.Find("pctHand" & Turn, True)(0))
            Click("btnNext_Click", FormPlay.btnNext)
            For Seat As Integer = 1 To 3                                'タイマー1回で1席
                Dim Human As Boolean = PlaySeq(PlayIndex) = 1
                Click("Timer1_Tick", FormPlay.Timer1)
                If Human Then
                    Click("pctHandChip_Click", FormPlay.Controls.Find("pctHandChip" & Turn, True)(0))
                    Click("pctWitness_Click", FormPlay.pctWitness1)
                End If
            Next
            Assert.Equal(Turn + 1, Module1.Turn)
        Next
        Dim Chips As Integer = 0
        For Witness As Integer = 1 To 7
            For Slot As Integer = 1 To 6
                Chips += Part("ChipOnWitness", "Count", Witness, Slot)
            Next
        Next
        ' Three players accusing once on each of three turns place 9 chips in all.
        Assert.Equal(9, Chips)
        For Player As Integer = 1 To 3
            ' Three reveals leave one of the four cards. A bot has also used all three chips, so
            ' its chip values sum to 0.
            Assert.Single(HandIndex(Player))
            If Player > 1 Then Assert.Equal(0, PlayerChip(Player, 1) + PlayerChip(Player, 2) + PlayerChip(Player, 3))
        Next
        Assert.True(FormPlay.btnNext.Enabled)
        ' Turn is now 4, so btnNext sets Turn to 5 and runs EndRound, which names the culprit.
        Click("btnNext_Click", FormPlay.btnNext)
        Assert.StartsWith("犯人は ", FormPlay.lblMSG.Text)
    End Sub

    <Fact>
    Public Sub EndRoundScoresCulpritFirstAccuserComplicityAndMisidentify()
        NewTable(6)
        DealCards()
        ' Hidden is the module's own array, so Array.Copy changes the deal in place. Index 0 is
        ' unused.
        Dim Hidden() As Integer = Field("HideSituation")
        Array.Copy({0, 3, 4, 1, 1, 1, 4, 1}, Hidden, 8)           'Mr.Redが犯人、共犯者と誤認あり
        ' Player 2 accuses witness 1 first with chip 3, and player 3 stacks chips 1 and 2 in slot
        ' 2. Only slot 1 earns CriminalFirst, so player 3 gets 3 points and no bonus.
        PutChips(1, 1, 2, 3)
        PutChips(1, 2, 3, 1, 2)
        PutChips(2, 1, 4, 3, 2)
        PutChips(6, 1, 5, 2)
        EndRound()
        Assert.Equal({3, 1, 0, 0}, {Point(2, 1).Criminal, Point(2, 1).CriminalFirst, Point(2, 1).Complicity, Point(2, 1).Misidentify})
        Assert.Equal({3, 0}, {Point(3, 1).Criminal, Point(3, 1).CriminalFirst})
        Assert.Equal(2, Point(4, 1).Complicity)
        Assert.Equal(-2, Point(5, 1).Misidentify)
        ' After one round, each total equals that round's sum: player 2 has 3 + 1 = 4.
        Assert.Equal({0, 4, 3, 2, -2, 0}, GamePoint.Skip(1))
    End Sub

    ''' <summary>Hidden holds the hidden identity of witnesses 1 to 7 with 6 players.</summary>
    <Theory>
    <InlineData("3111111", "Mr.Red")>
    <InlineData("2221511", "Mr.Red")>
    <InlineData("2241513", "Mrs.Green")>
    <InlineData("3333333", "Mr.Brown")>
    <InlineData("3224222", "Mrs.Green")>
    <InlineData("3221422", "Mr.Brown")>
    <InlineData("3224422", "Mr.Orange")>
    Public Sub EndRoundNamesTheCulpritByTheCards(Hidden As String, Culprit As String)
        NewTable(6)
        DealCards()
        For Witness As Integer = 1 To 7
            ' Each character gives the hidden identity of witness Witness, read by Val.
            DirectCast(Field("HideSituation"), Integer())(Witness) = Val(Hidden(Witness - 1))
        Next
        EndRound()
        Assert.StartsWith("犯人は " & Culprit & " です", FormPlay.lblMSG.Text)
    End Sub

    <Fact>
    Public Sub FormEndRanksTiedTotalsByRoundThree()
        NewTable(3)
        ' Players 1 and 2 tie on 5. Player 2 scored 3 Criminal in round 3 against player 1's 1,
        ' and ranks Winner.
        GamePoint(1) = 5
        Point(1, 3).Criminal = 1
        GamePoint(2) = 5
        Point(2, 3).Criminal = 3
        GamePoint(3) = 2
        Dim Standings As New FormEnd
        Standings.Show()
        Raise(Standings, "FormEnd_Activated", Standings)
        ' Ranks is a deferred query, so reading it again at the second assertion picks up the
        ' labels written by the second Activated.
        Dim Ranks = From Player In {1, 2, 3} Select Standings.Controls.Find("lblRank" & Player, True)(0).Text
        Assert.Equal({"2nd Place", "Winner", "Bottom"}, Ranks)
        ' Player 1 now leads alone. Players 2 and 3 tie on 5, and player 2's round-3 Criminal of 3
        ' beats player 3's 2.
        GamePoint(1) = 9  'a higher total listed before the tie
        Point(3, 3).Criminal = 2
        GamePoint(3) = 5
        Raise(Standings, "FormEnd_Activated", Standings)
        Assert.Equal({"Winner", "2nd Place", "Bottom"}, Ranks)
        Standings.Close()
    End Sub

    <Fact>
    Public Sub FormPointShowsTheRoundScoresOfEachPlayer()
        NewTable(5)
        DealCards()
        ' Witness 2 holds 0 and no chip is placed for player 4, so player 4 scores nothing.
        Array.Copy({0, 3, 0, 1, 1, 1, 4, 1}, DirectCast(Field("HideSituation"), Integer()), 8)  'Mr.Redが犯人、誤認あり
        PutChips(1, 1, 2, 3)
        PutChips(1, 2, 3, 1, 2)
        PutChips(6, 1, 5, 2)
        EndRound()
        Dim Results As New FormPoint
        Results.Show()
        Raise(Results, "FormPoint_Activated", Results)
        Dim Row = Function(Name As String, Player As Integer) Results.Controls.Find(Name & Player, True)(0)
        ' Each row joins a player's name, score details, round total and game total with "|".
        Dim Rows = From Player In {1, 2, 3, 4, 5} Select Row("lblPlayer", Player).Text & "|" & Row("lblScore", Player).Text & "|" & Row("lblRT", Player).Text & "|" & Row("lblGT", Player).Text
        Assert.Equal({"あなた||0|0",
                      PanelPlayerName(2).Text & "|告発ポイント(3),第一告発ボーナス(1)|4|4",
                      PanelPlayerName(3).Text & "|告発ポイント(3)|3|3",
                      PanelPlayerName(4).Text & "||0|0",
                      PanelPlayerName(5).Text & "|潜入捜査(-2)|-2|-2"}, Rows)
        Assert.True(Row("lblPlayer", 5).Visible)
        ' With five players, every label of row 6 stays hidden.
        Assert.False(Row("lblPlayer", 6).Visible Or Row("lblScore", 6).Visible Or Row("lblRT", 6).Visible Or Row("lblGT", 6).Visible)
        Results.Close()
    End Sub

    <Fact>
    Public Sub FormSetUpStartTakesThePlayerCountAndTheBotsSettings()
        PlayerNum = 3
        Dim SetUp As New FormSetUp
        SetUp.Show()
        ' Lets the form finish showing before the test changes its controls.
        Application.DoEvents()
        ' The asserts show that index 2 gives five players. For the bot settings, index 4 gives AI
        ' level 5 and index 3 gives bluff level 4.
        SetUp.CmbPlayerNum.SelectedIndex = 2
        SetUp.CmbAI4.SelectedIndex = 4
        SetUp.CmbBluff4.SelectedIndex = 3
        SetUp.ChkGuess4.Checked = True
        SetUp.BtnStart.PerformClick()
        Assert.Equal({5, 5, 4}, {PlayerNum, AI_Level(4), Bluff_Level(4)})
        Assert.True(UseGuess(4))
        ' Start disposes of the setup form once the settings are taken.
        Assert.True(SetUp.IsDisposed)
    End Sub
End Class
