''' <summary>
''' Fills a results screen for up to six players. On load it finds the result labels by name and
''' stores them in per-player arrays. On every activation it fills each active player's name,
''' per-round point breakdown, game total and place from the shared PlayerNum, PanelPlayerName,
''' Point and GamePoint values, and hides the rows past PlayerNum. Load must run first so the arrays
''' are filled. Both buttons close the form, and only btnNext clears EndGame first.
''' </summary>
Public Class FormEnd
    ''' <summary>
    ''' Label arrays are indexed from 1 to 6 by player, with index 0 unused. Score is indexed by
    ''' round (1 to 3), then by player.
    ''' </summary>
    Dim Player(6) As Label
    Dim Score(3, 6) As Label
    Dim GameTotal(6) As Label
    Dim Rank(6) As Label

    Private Sub FormEnd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim i, j As Integer
        Dim c() As Control

        For i = 1 To 6
            ' Find searches child containers too. Taking c(0) assumes every named label exists and
            ' fails if one is missing.
            c = Me.Controls.Find("lblPlayer" & i.ToString, True)
            Player(i) = c(0)

            For j = 1 To 3
                c = Me.Controls.Find("lblScore" & j.ToString & "_" & i.ToString, True)
                Score(j, i) = c(0)
            Next
            c = Me.Controls.Find("lblGT" & i.ToString, True)
            GameTotal(i) = c(0)

            c = Me.Controls.Find("lblRank" & i.ToString, True)
            Rank(i) = c(0)
        Next
    End Sub

    ''' <summary>
    ''' Runs on each activation, not only once, so the labels are refreshed each time the form comes
    ''' back into view.
    ''' </summary>
    Private Sub FormEnd_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        Dim i, j As Integer
        Dim rank_place(6) As Integer
        Dim rank_text() As String = {"Winner", "2nd Place", "3rd Place", "4th Place", "5th Place"}

        For i = 1 To 6
            If i <= PlayerNum Then
                Player(i).Text = PanelPlayerName(i).Text
                Player(i).Visible = True

                For j = 1 To 3
                    ' Clears the label first because the parts below are appended with &=.
                    Score(j, i).Text = ""
                    If Point(i, j).Criminal > 0 Then Score(j, i).Text &= "告発ポイント(" & Point(i, j).Criminal.ToString() & ")"
                    If Point(i, j).CriminalFirst > 0 Then Score(j, i).Text &= ",第一告発ボーナス(" & Point(i, j).CriminalFirst.ToString() & ")"
                    If Point(i, j).Complicity > 0 Then
                        If Score(j, i).Text <> "" Then Score(j, i).Text &= ","
                        Score(j, i).Text &= "共犯(" & Point(i, j).Complicity.ToString() & ")"
                    End If
                    ' Uses <> rather than > so a negative value is also shown.
                    If Point(i, j).Misidentify <> 0 Then
                        If Score(j, i).Text <> "" Then Score(j, i).Text &= ","
                        Score(j, i).Text &= "潜入捜査(" & Point(i, j).Misidentify.ToString() & ")"
                    End If
                    Score(j, i).Visible = True
                Next

                GameTotal(i).Text = GamePoint(i).ToString()
                GameTotal(i).Visible = True

                ' rank_place counts the players who beat this one. Comparing a player with itself
                ' adds nothing, and tied players get the same place.
                rank_place(i) = 0
                For j = 1 To PlayerNum
                    If GamePoint(i) < GamePoint(j) Then
                        rank_place(i) += 1
                    ElseIf GamePoint(i) = GamePoint(j) Then
                        ' Equal totals are decided by the round-3 sum of all four point kinds. If
                        ' that sum is also equal, the lower CriminalFirst loses.
                        If (Point(i, 3).Criminal + Point(i, 3).CriminalFirst + Point(i, 3).Complicity + Point(i, 3).Misidentify) < (Point(j, 3).Criminal + Point(j, 3).CriminalFirst + Point(j, 3).Complicity + Point(j, 3).Misidentify) Then
                            rank_place(i) += 1
                        ElseIf (Point(i, 3).Criminal + Point(i, 3).CriminalFirst + Point(i, 3).Complicity + Point(i, 3).Misidentify) = (Point(j, 3).Criminal + Point(j, 3).CriminalFirst + Point(j, 3).Complicity + Point(j, 3).Misidentify) AndAlso
                        Point(i, 3).CriminalFirst < Point(j, 3).CriminalFirst Then
                            rank_place(i) += 1
                        End If
                    End If
                Next
                ' With 4 players and totals 10, 8, 8, 5, the two 8s each get 1 ("2nd Place"). The
                ' 5 gets 3, which is not below 3, so it shows "Bottom". This check also keeps the
                ' index inside the five-entry rank_text.
                If rank_place(i) < PlayerNum - 1 Then
                    Rank(i).Text = rank_text(rank_place(i))
                Else
                    Rank(i).Text = "Bottom"
                End If
                Rank(i).Visible = True
            Else
                Player(i).Visible = False
                For j = 1 To 3
                    Score(j, i).Visible = False
                Next
                GameTotal(i).Visible = False
                Rank(i).Visible = False
            End If
        Next

    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        ' btnEnd leaves EndGame as it was. Only this button clears it before closing.
        EndGame = False
        Me.Close()
    End Sub

    Private Sub btnEnd_Click(sender As Object, e As EventArgs) Handles btnEnd.Click
        Me.Close()
    End Sub
End Class
