Public Class FormTable

    Private Sub FormTable_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        DealCards()
    End Sub

    ''' <summary>
    ''' A hand card is played once: it leaves the hand, and SelectCard disables the rest until the
    ''' next turn's reveal. The position is the last digit of the box's name.
    ''' </summary>
    Private Sub pctHand_Click(sender As Object, e As EventArgs) Handles pctHand1.Click, pctHand2.Click, pctHand3.Click, pctHand4.Click
        sender.Visible = False
        SelectCard(Strings.Right(sender.Name, 1))
    End Sub

    Private Sub pctHandChip_Click(sender As Object, e As EventArgs) Handles pctHandChip1.Click, pctHandChip2.Click, pctHandChip3.Click
        SelectChip(Strings.Right(sender.Name, 1))
    End Sub

    Private Sub pctWitness_Click(sender As Object, e As EventArgs) Handles pctWitness1.Click, pctWitness2.Click, pctWitness3.Click, pctWitness4.Click, pctWitness5.Click, pctWitness6.Click, pctWitness7.Click
        SelectWitness(Strings.Right(sender.Name, 1))
    End Sub

    ''' <summary>
    ''' Runs the seat at PlayIndex: a bot accuses and the timer goes on, the human's seat waits for
    ''' SelectChip and SelectWitness.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        If PlaySeq(PlayIndex) = 1 Then
            Phase2Human()
        Else
            PlayPhase2(PlaySeq(PlayIndex))
            NextSeat()
        End If
    End Sub

    ''' <summary>
    ''' After a reveal the accusations start. After turn 3 (Turn 4) the round is revealed and Turn
    ''' becomes 5; then the round's results show, and the next round is dealt or, after round 3,
    ''' the standings show and the table closes.
    ''' </summary>
    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        btnNext.Enabled = False
        If Turn <= 3 Then
            StartPhase2()
        ElseIf Turn = 4 Then
            Turn += 1                                                    '真相公開済み
            EndRound()
        Else
            FormPoint.ShowDialog(Me)
            If Round < 3 Then
                Round += 1
                DealCards()
            Else
                FormEnd.ShowDialog(Me)
                Close()
            End If
        End If
    End Sub
End Class
