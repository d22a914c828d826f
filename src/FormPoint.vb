''' <summary>
''' Shows a score table for one round with up to six player rows. Load binds four label arrays to
''' designer labels found by name. Each activation refills those labels from the shared values
''' Round, PlayerNum, PanelPlayerName, Point and GamePoint, and hides rows beyond PlayerNum.
''' </summary>
Public Class FormPoint
    ''' <summary>
    ''' Each array is used at indexes 1 to 6, so slot 0 stays empty.
    ''' </summary>
    Dim Player(6) As Label
    Dim Score(6) As Label
    Dim RoundTotal(6) As Label
    Dim GameTotal(6) As Label

    Private Sub FormPoint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim c() As Control
        For i = 1 To 6
            c = Me.Controls.Find("lblPlayer" & i.ToString, True)
            ' Taking c(0) requires a label with this name to exist; if none is found, Find returns
            ' an empty array and indexing throws.
            Player(i) = c(0)
            c = Me.Controls.Find("lblScore" & i.ToString, True)
            Score(i) = c(0)
            c = Me.Controls.Find("lblRT" & i.ToString, True)
            RoundTotal(i) = c(0)
            c = Me.Controls.Find("lblGT" & i.ToString, True)
            GameTotal(i) = c(0)
        Next
    End Sub

    ''' <summary>
    ''' This runs on every activation, so the table reflects the current Round each time the form
    ''' regains focus.
    ''' </summary>
    Private Sub FormPoint_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        Dim total As Integer
        Me.Text = "Round" & Round.ToString & "_Result"
        For i = 1 To 6
            If i <= PlayerNum Then
                Player(i).Text = PanelPlayerName(i).Text
                Score(i).Text = ""
                ' The total resets for each row. For example, Criminal 3 and CriminalFirst 2
                ' produce "告発ポイント(3),第一告発ボーナス(2)" and a total of 5.
                total = 0
                If Point(i, Round).Criminal > 0 Then
                    Score(i).Text &= "告発ポイント(" & Point(i, Round).Criminal.ToString & ")"
                    total += Point(i, Round).Criminal
                End If
                If Point(i, Round).CriminalFirst > 0 Then
                    Score(i).Text &= ",第一告発ボーナス(" & Point(i, Round).CriminalFirst.ToString & ")"
                    total += Point(i, Round).CriminalFirst
                End If
                If Point(i, Round).Complicity > 0 Then
                    If Score(i).Text <> "" Then Score(i).Text &= ","
                    Score(i).Text &= "共犯(" & Point(i, Round).Complicity.ToString & ")"
                    total += Point(i, Round).Complicity
                End If
                ' This checks for nonzero rather than positive, so a negative value is listed and
                ' lowers the total.
                If Point(i, Round).Misidentify <> 0 Then
                    If Score(i).Text <> "" Then Score(i).Text &= ","
                    Score(i).Text &= "潜入捜査(" & Point(i, Round).Misidentify.ToString & ")"
                    total += Point(i, Round).Misidentify
                End If
                RoundTotal(i).Text = total.ToString
                ' The game total is read as stored and is not derived from round totals here.
                GameTotal(i).Text = GamePoint(i).ToString
                Player(i).Visible = True
                Score(i).Visible = True
                RoundTotal(i).Visible = True
                GameTotal(i).Visible = True
            Else
                Player(i).Visible = False
                Score(i).Visible = False
                RoundTotal(i).Visible = False
                GameTotal(i).Visible = False
            End If
        Next
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
