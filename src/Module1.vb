' Runs one table of the deduction card game. SetUpA chooses which witnesses are in play and how
' many cards each has for the player count, and DealCards hides one card per witness and deals the
' rest. Each round then runs three turns, each a reveal phase (StartPhase1, SelectCard) followed
' by an accusation phase (StartPhase2, PlayPhase2, NextSeat), before EndRound turns the hidden
' cards over and scores the chips. Initial_Proc must first fill the Situation card table and bind
' the control arrays from FormPlay, because everything else reads them. The game state lives in
' module-level arrays indexed from 1 by witness (1–7), player (1–6) or chip (1–3), and index 0
' often serves as a scratch slot. JudgeCriminal turns one card per witness into a culprit; the
' bots enumerate every hidden-card combination consistent with what they know (MayCriminal,
' CountCases), and GuessProc replays opponents' past accusations to deduce their hands.
Partial Module Module1
    ''' <summary>
    ''' Names one situation card by its witness and by its identity, which is the second index into
    ''' Situation. SelectCard stamps both fields with 99 once a hand slot is revealed. A Witness of
    ''' 0 stands for no card, and the witness-by-witness exclusion checks never match it.
    ''' </summary>
    Private Structure SituationInfo
        Dim Witness As Integer　               '参考人番号
        Dim Identity As Integer　              '状況証拠実体番号　
    End Structure
    ''' <summary>
    ''' One entry of the card table that Initial_Proc fills. JudgeCriminal reads Role to pick the
    ''' rule, Value as a suspect's sin count or an evidence card's shift, and Target as the witness
    ''' that an evidence card shifts.
    ''' </summary>
    Private Structure SituationDetail
        Dim CardNo As Integer                 '状況カード №    
        Dim Role As String                    '状況カードの役割　suspect/evidence/confess等
        Dim Value As Integer                  '信頼度(疑惑カードの場合は罪数　信頼度は罪数-7と定義)
        Dim Target As Integer                 '状況証拠カードが指す罪人
        Dim Image As Image                    '状況カード画像
        Public Sub SetDetail(c As Integer, r As String, v As Integer, t As Integer, i As Image)
            CardNo = c
            Role = r
            Value = v
            Target = t
            Image = i
        End Sub
    End Structure
    ''' <summary>
    ''' A list of cards known not to be hidden. Entries 1 to Count are used and index 0 stays empty;
    ''' SetExclude and GuessProc allocate 33 entries (0 to 32).
    ''' </summary>
    Private Structure ExcludeInfo
        Dim Count As Integer
        Dim ExcludeSituation() As SituationInfo
    End Structure
    ''' <summary>
    ''' One accusation: the witness accused and the value of the chip spent on it (1 to 3). Witness
    ''' 0 means no accusation yet, and GuessProc uses that to skip a player.
    ''' </summary>
    Structure Accuse
        Dim Witness As Integer
        Dim Chip As Integer
    End Structure
    ''' <summary>
    ''' One player's stack of chips on a witness. Point(1 to Count) holds the chip values in the
    ''' order they were placed, and Player 0 marks an empty slot.
    ''' </summary>
    Private Structure ChipInfo
        Dim Player As Integer
        Dim Count As Integer
        Dim Point() As Integer
    End Structure
    ''' <summary>
    ''' Score breakdown per player and round, filled by EndRound; Misidentify is stored as a
    ''' negative number.
    ''' </summary>
    Structure PointDetail
        Dim Criminal As Integer
        Dim CriminalFirst As Integer
        Dim Complicity As Integer
        Dim Misidentify As Integer
    End Structure
    Private Structure GuessSituation
        Dim Situation As SituationInfo
        Dim Count As Integer
    End Structure
    ''' <summary>
    ''' A hypothetical hand kept by Guess_Check, with positions 1 to 3 mirroring psh(1 to 3); a
    ''' position with Witness 0 was not part of the hand.
    ''' </summary>
    Private Structure GuessHand
        Dim Situation() As SituationInfo
    End Structure

    '---------------------------------------グローバル変数------------------------------------
    Public FormPlay As FormTable　                                   'ウィンドウのフォーム
    Private TableChip(7) As FlowLayoutPanel　                        '各SituationLine左のチップランプ
    Private TableLine(7) As Panel　                                  '各SituationLine
    Private TableOpen(7) As Panel　                                  '各SituationLineのOpenSituationとHandSituation
    Private WitnessCard(7) As PictureBox　                           '参考人カード
    Private HideSituationCard(7) As PictureBox　                     '状況証拠カード
    ''' <summary>
    ''' A value of 0 keeps a witness out of play. Otherwise it is the number of identities the
    ''' witness has, which is the range 1..SituationNum(w) that the dealing and the combination
    ''' loops run over.
    ''' </summary>
    Private SituationNum(7) As Integer　                             '参考人毎の状況証拠カードNo,情報公開したら消す
    ''' <summary>
    ''' Hidden identity per witness, laid out like a combination, so EndRound can pass it straight
    ''' to JudgeCriminal.
    ''' </summary>
    Private HideSituation(7) As Integer　                            '参考人毎の真の状況証拠カード№
    ''' <summary>
    ''' Indexed by witness and identity, so a SituationInfo points straight into it.
    ''' </summary>
    Private Situation(7, 6) As SituationDetail                      '状況詳細
    Private AccuseChip(7, 6) As PictureBox                          '各参考人に置かれたチップの表示Box
    ''' <summary>
    ''' Slot 1 belongs to the first player who accused that witness, and EndRound gives that player
    ''' the extra point. Each player uses at most one slot per witness.
    ''' </summary>
    Private ChipOnWitness(7, 6) As ChipInfo                         '各参考人に置かれたチップの情報（置かれた順）
    ''' <summary>
    ''' OpenSituationNum(w) counts the cards in witness w's open row, and OpenSituation(w, 1..count)
    ''' holds their identities in arrival order, which SetExclude reads.
    ''' </summary>
    Private OpenSituationNum(7) As Integer                          '公開されている状況証拠カード枚数
    Private OpenSituationCard(7, 5) As PictureBox                   '公開されている状況証拠カード
    Private OpenSituation(7, 5) As Integer                          '公開されている状況証拠カード№

    Private WitnessName() As String = {"", "Mr.Red", "Mrs.Green", "Mr.Orange", "Dr.Blue", "Miss Yellow", "Mr.Purple", "Mr.Brown"}  '参考人名称
    Public PanelPlayerName(6) As Label　                            '名前パネルのプレイヤー名称
    Private PanelPoint(6) As Label　                                '名前パネルのポイント点数
    Private PanelMark(6) As PictureBox　                             '名前パネルのチップマーク
    Private PanelSituationCard(6, 4) As PictureBox　                 '名前パネルのプレイヤー所持状況カード
    Private PlaySituationCard(6) As PictureBox　                     '情報公開モードで公開した状況
    ''' <summary>
    ''' Slots 1 to 4 hold the dealt hand, sorted by witness and then by identity. Slot 0 holds the
    ''' card revealed this turn. Row 0 serves SortHand as a swap buffer.
    ''' </summary>
    Private PlayerHand(6, 4) As SituationInfo                       '手札 参考人と状況証拠カードの情報
    ''' <summary>
    ''' Holds c for chip c while it is unspent and 0 once it is spent, so the stored value is the
    ''' chip's score.
    ''' </summary>
    Private PlayerChip(6, 3) As Integer                             '各プレイヤーの所有チップ
    Public Point(6, 3) As PointDetail                               'プレイラウンドのポイント PointDetail
    Public GamePoint(6) As Integer                                  'ゲームポイント
    ''' <summary>
    ''' Slot numbers of a player's unrevealed cards, in ascending order. After the third reveal
    ''' exactly one slot remains, and EndRound shows that card.
    ''' </summary>
    Private HandIndex(6) As List(Of Integer)
    Private ChipImage(6, 3) As Image                                '所有チップの表示Image

    Private PlayerName() As String = {"", "あなた", "Bot1", "Bot2", "Bot3", "Bot4", "Bot5"}
    Public PlayerNum As Integer = 3　　　　　　　　　　　　　　　　　　　'プレイ人数　最初は3人
    Public AI_Level() As Integer = {0, 3, 3, 3, 3, 3}　              '各BOTのAIレベル
    Public Bluff_Level() As Integer = {0, 1, 1, 1, 1, 1}            '各BOTのブラフ準備確率
    Public AIM_Level() As Integer = {0, 1, 1, 1, 1, 1}              '各BOTのAim使用確率
    Private UseBluff(5) As Boolean                                  'その回のブラフ使用状況
    Private BluffWitness(5) As Integer
    Public UseGuess(5) As Boolean                                   'その回のGuess試行状況
    Private AimTarget(5) As Integer                                 'Aimのターゲット参考人
    Private LastAccuse(6) As Accuse                                 '前回の告発 LastAccuse(0)は1ラウンド目用の初期設定
    ''' <summary>
    ''' For each witness, the player who held slot 1 when this player last accused. Guess_Accuse
    ''' reads it to tell whether the first-accuser point was still open.
    ''' </summary>
    Private LastChip(6, 7) As Integer　　                            '前回の告発の結果、どの参考人がどのプレイヤーに支配されているか
    ''' <summary>
    ''' The public cards at this player's last accusation, as returned by SetExclude(0). Guess_Check
    ''' adds a hypothetical hand to it to replay the decision.
    ''' </summary>
    Private LastOpenCard(6) As ExcludeInfo　                        '前回の告発が行われた時点での公開情報
    Private HandSituationCard(4) As PictureBox　　                   'あなたの手にある状況カード
    Private HandChip(3) As PictureBox　　                            'あなたの手にあるチップ
    Private LastHideSituationCard As PictureBox　                   '前回の犯人の状況カード
    ''' <summary>
    ''' The leftover card that is neither hidden nor dealt. Only its witness is shown until
    ''' EndRound.
    ''' </summary>
    Private LastHideSituation As SituationInfo                      '前回の犯人カード情報
    Public Round As Integer　                                　      '現在のラウンド　
    Public Turn As Integer                                          '現在のターン VB6では本ターンから1ラウンド後のp1ターンまでを含む
    Public PlayIndex As Integer　　                                  '現在プレイ中の人　0:公開情報ラウンド　1:告発ラウンド
    Public EndGame As Boolean = False                               'ゲームが終わったかどうか
    ''' <summary>
    ''' PlaySeq(i) is the player whose revealed card has the i-th lowest card number, as set by
    ''' SelectCard; PlaySeq(0) is a swap buffer.
    ''' </summary>
    Public PlaySeq(6) As Integer　　　　　　　　　　　　　　　　　　　　　'対戦順序　PlaySeq(最初)=1
    Public SelectAccuse As Accuse　　　　　　　　　　　　　　　'あなたの告発

    Public WindowSize As Drawing.Size　　　　                         'ウィンドウのクライアントサイズ(初期設定時に設定)
    ''' <summary>
    ''' Runs JudgeCriminal on a fixed combination, with index 0 unused. With all seven witnesses in
    ''' play (six players), the combination holds suspects 16, 20 and 8 on witnesses 1, 3 and 4,
    ''' plus complicity, alibi, misidentify and an evidence card aimed at witness 5. Witness 5 holds
    ''' the alibi, so its count is 0 and the evidence card leaves it unchanged. The alibi rule then
    ''' picks the second highest count, 16, so the result is witness 1 with both flags True.
    ''' </summary>
    Public Sub test()
        Dim Determine As Integer
        Dim r1, r2 As Boolean
        Determine = JudgeCriminal({0, 2, 4, 2, 1, 4, 4, 5}, r1, r2)
        MsgBox("Criminal:" & Determine & ",Complicity:" & r1 & ",Misidentify:" & r2)
        Stop
    End Sub
    ''' <summary>
    ''' Resets the scores and lays out the table for PlayerNum. The card counts leave exactly 4 ×
    ''' PlayerNum + 1 cards after one hidden card per witness, which DealCards relies on. For three
    ''' players, 3 + 4 + 5 + 5 = 17 cards, minus 4 hidden, leaves 13 = 4 × 3 + 1.
    ''' </summary>
    Public Sub SetUpA()
        For pn As Integer = 1 To 6
            GamePoint(pn) = 0　　　　　　　　　　　　　　　　　　　　　　　'ゲーム全体のポイントを0に
            For i As Integer = 1 To 3
                Point(pn, i).Criminal = 0　　　　　　　　　　　　　　　　　　'集計値０で初期化
                Point(pn, i).CriminalFirst = 0
                Point(pn, i).Complicity = 0
                Point(pn, i).Misidentify = 0
            Next
        Next

        With FormPlay.TableLayoutPanel2 　　　　　　　　　　　　　　　　   '状況証拠情報リスト初期化
            For wn As Integer = 1 To 7
                SituationNum(wn) = 0
                TableChip(wn).Visible = False
                TableLine(wn).Visible = False
                TableOpen(wn).Visible = False
                ' Every column first shrinks to its content; only the columns of witnesses in play
                ' are switched back to a percentage below.
                .ColumnStyles(wn - 1).SizeType = SizeType.AutoSize
            Next

            ' Witnesses 1, 3, 5 and 7 are in play at every table of three or more. Witnesses 4, 6
            ' and 2 join at four, five and six players, and the card counts of witnesses 4, 6 and
            ' 7 grow with the table.
            If PlayerNum >= 3 Then
                WitnessCard(1).Image = My.Resources.W1　　                          'Witness1生成
                SituationNum(1) = 3
                WitnessCard(3).Image = My.Resources.W3                              'Witness3生成
                SituationNum(3) = 4
                WitnessCard(5).Image = My.Resources.W5                              'Witness5生成
                SituationNum(5) = 5
                If PlayerNum = 3 Then
                    WitnessCard(7).Image = My.Resources.W7_1                    　　'Mr Brown生成
                    SituationNum(7) = 5
                Else
                    WitnessCard(7).Image = My.Resources.W7_2                        '3捨不使用の場合
                    SituationNum(7) = 6
                End If
                For wn As Integer = 1 To 7 Step 2
                    TableChip(wn).Visible = True
                    TableLine(wn).Visible = True
                    TableOpen(wn).Visible = True
                    .ColumnStyles(wn - 1).SizeType = SizeType.Percent
                    ' PlayerNum + 2 columns share the width: PlayerNum + 1 witness columns plus
                    ' the column at index 7. Three players therefore give five columns of 20%
                    ' each.
                    .ColumnStyles(wn - 1).Width = 100 / (PlayerNum + 2)
                Next
                .ColumnStyles(7).SizeType = SizeType.Percent
                .ColumnStyles(7).Width = 100 / (PlayerNum + 2)
            End If

            If PlayerNum >= 4 Then
                If PlayerNum = 4 Then
                    WitnessCard(4).Image = My.Resources.W4_1　　                     'Witness4生成
                    SituationNum(4) = 4
                Else
                    WitnessCard(4).Image = My.Resources.W4_2                        'Witness4生成
                    SituationNum(4) = 5
                End If
                TableChip(4).Visible = True
                TableLine(4).Visible = True
                TableOpen(4).Visible = True
                .ColumnStyles(3).SizeType = SizeType.Percent
                .ColumnStyles(3).Width = 100 / (PlayerNum + 2)
            End If
            If PlayerNum >= 5 Then
                If PlayerNum = 5 Then
                    WitnessCard(6).Image = My.Resources.W6_1　　                     'Witness6生成
                    SituationNum(6) = 4
                Else
                    WitnessCard(6).Image = My.Resources.W6_2　　                     'Witness6生成
                    SituationNum(6) = 5
                End If
                TableChip(6).Visible = True
                TableLine(6).Visible = True
                TableOpen(6).Visible = True
                .ColumnStyles(5).SizeType = SizeType.Percent
                .ColumnStyles(5).Width = 100 / (PlayerNum + 2)
            End If

            If PlayerNum = 6 Then
                WitnessCard(2).Image = My.Resources.W2　　                          'Witness2生成
                SituationNum(2) = 4
                TableChip(2).Visible = True
                TableLine(2).Visible = True
                TableOpen(2).Visible = True
                .ColumnStyles(1).SizeType = SizeType.Percent
                .ColumnStyles(1).Width = 100 / (PlayerNum + 2)
            End If
        End With

        For pn As Integer = 1 To 6　
            If pn <= PlayerNum Then
                PanelPlayerName(pn).Visible = True                              'プレイヤー名(botの場合はレベル)
                ' Player 1's label text is left as it is. Bot n shows AI_Level(n), because the bot
                ' arrays are indexed by player number minus 1.
                If pn > 1 Then PanelPlayerName(pn).Text = "Bot" & (pn - 1).ToString & "(Level" & AI_Level(pn - 1).ToString & ")"
                PanelPoint(pn).Visible = True　　                               '得点
                PanelMark(pn).Visible = True　　                                'ディーラーマーク
                For i = 1 To 4                                                  'プレイヤー所持カード
                    PanelSituationCard(pn, i).Visible = True                    '所持状況証拠カード
                Next
                PlaySituationCard(pn).Visible = True
            Else
                PanelPlayerName(pn).Visible = False                             'プレイヤー名(botの場合はレベル)
                PanelPoint(pn).Visible = False　                                '得点
                PanelMark(pn).Visible = False　                                 'ディーラーマーク
                For i = 1 To 4                                                  'プレイヤー所持カード
                    PanelSituationCard(pn, i).Visible = False                   '所持状況証拠カード
                Next
                PlaySituationCard(pn).Visible = False
            End If
        Next

        FormPlay.ListLog.Items.Clear()                                          'ログリストクリア
        FormPlay.lblMSG.Text = ""

        ' Round also indexes the second dimension of the Point table, which covers rounds 1 to 3.
        Round = 1
        EndGame = True
    End Sub
    ''' <summary>
    ''' Exchange sort over slots 1 to 4, by witness and then by identity. GuessProc relies on this
    ''' order when it enumerates an opponent's same-witness cards in rising identity.
    ''' </summary>
    Sub SortHand(Player As Integer)     'プレイヤー手札を参考人№でソート
        For i As Integer = 1 To 3
            For k As Integer = i + 1 To 4
                If PlayerHand(Player, k).Witness < PlayerHand(Player, i).Witness Or (PlayerHand(Player, k).Witness = PlayerHand(Player, i).Witness And PlayerHand(Player, k).Identity < PlayerHand(Player, i).Identity) Then
                    ' PlayerHand(0, 0) is only a swap buffer here; row 0 belongs to no player.
                    PlayerHand(0, 0) = PlayerHand(Player, k)
                    PlayerHand(Player, k) = PlayerHand(Player, i)
                    PlayerHand(Player, i) = PlayerHand(0, 0)
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Deals a round: each witness in play gets a hidden card, the other cards are shuffled and
    ''' dealt 4 to each player, and the one card left lies face down until EndRound. Chips, chip
    ''' boxes, open rows and the last accusations start empty.
    ''' </summary>
    Public Sub DealCards()                                              'ラウンド開始時の配札
        Dim Deck As New List(Of SituationInfo)
        Dim Card As SituationInfo
        For s As Integer = 1 To 7
            If SituationNum(s) > 0 Then
                ' Picks the hidden identity in 1..SituationNum(s). With 5 identities, Int(Rnd() *
                ' 5) gives 0 to 4, so the result is 1 to 5.
                HideSituation(s) = Int(Rnd() * SituationNum(s)) + 1             '真の状況証拠カード
                HideSituationCard(s).Image = Nothing                            '裏面に戻す
                For i As Integer = 1 To SituationNum(s)
                    Card.Witness = s
                    Card.Identity = i
                    ' Inserting each card at a random place shuffles the deck.
                    If i <> HideSituation(s) Then Deck.Insert(Int(Rnd() * (Deck.Count + 1)), Card)
                Next
            End If
            OpenSituationNum(s) = 0
            For i As Integer = 1 To 6
                ' Point is an array field of a structure, so each slot needs its own new array. It
                ' has indexes 0 to 3, with chips stored at 1 to 3.
                ChipOnWitness(s, i) = New ChipInfo With {.Point = New Integer(3) {}}
                ' The 350 × 100 bitmap is the blank canvas that DrawAccuseChip paints marks and
                ' chips onto during the round.
                AccuseChip(s, i).Image = New Drawing.Bitmap(350, 100)           '3枚まで50～100px間隔で描画
                AccuseChip(s, i).Visible = False
                ' OpenSituationCard stops at index 5. Boxes that Initial_Proc did not find stay
                ' Nothing, so they are skipped.
                If i < 6 AndAlso OpenSituationCard(s, i) IsNot Nothing Then OpenSituationCard(s, i).Visible = False
            Next
        Next
        For Player As Integer = 1 To PlayerNum
            PlayerHand(Player, 0) = New SituationInfo
            For i As Integer = 1 To 4
                ' Player p takes deck entries 4p − 4 to 4p − 1, so player 2 gets entries 4 to 7.
                ' SetUpA's counts make the deck exactly one card longer than the hands need.
                PlayerHand(Player, i) = Deck(Player * 4 + i - 5)
            Next
            SortHand(Player)
            ' HandIndex must list slots in ascending order; the Remove in SelectCard keeps that
            ' order for GuessProc.
            HandIndex(Player) = New List(Of Integer) From {1, 2, 3, 4}
            For c As Integer = 1 To 3
                PlayerChip(Player, c) = c                                       'チップは全て未使用
            Next
        Next
        ' The one card left over is shown only through its witness's card back, so its witness is
        ' public and its identity is not.
        LastHideSituation = Deck(PlayerNum * 4)                                 '残りの1枚は伏せたまま
        LastHideSituationCard.Image = HideSituationCard(LastHideSituation.Witness).BackgroundImage
        ' Clearing LastAccuse sets every Witness to 0, so GuessProc ignores a player until that
        ' player accuses this round. LastChip restarts with no slot holders.
        Array.Clear(LastAccuse, 0, LastAccuse.Length)
        Array.Clear(LastChip, 0, LastChip.Length)
        For c As Integer = 1 To 3
            HandChip(c).Visible = True
        Next
        Turn = 1
        ' These read the hands just dealt, so they must run after the deal and before StartPhase1
        ' waits for the human's pick.
        HandVisible()
        PanelVisible()
        StartPhase1()
    End Sub
    Public Sub HandVisible()                    '対戦時の自分の手札を表示
        For i As Integer = 1 To 4
            ' Resolves each held card through Situation(witness, identity) to its face image.
            HandSituationCard(i).Image = Situation(PlayerHand(1, i).Witness, PlayerHand(1, i).Identity).Image
            HandSituationCard(i).Visible = True
        Next
    End Sub
    Sub PanelVisible()                           '対戦時の全プレイヤーの名前パネル、手札を表示(秘匿情報のため手札は裏面)
        Dim i As Integer
        For pn As Integer = 1 To PlayerNum
            PlaySituationCard(pn).Image = Nothing
            For i = 1 To 4
                ' The panel shows only the back image of the card's witness, so each card's
                ' witness is public while its identity stays secret; GuessProc builds on exactly
                ' this.
                PanelSituationCard(pn, i).Image = HideSituationCard(PlayerHand(pn, i).Witness).BackgroundImage
                PanelSituationCard(pn, i).Visible = True
            Next
            PanelPoint(pn).Text = "Score:" & GamePoint(pn).ToString("00")
        Next
    End Sub
    ''' <summary>
    ''' Opens a reveal turn for the human alone. Chips and witness cards are disabled, so only a
    ''' hand card can be picked, and SelectCard then chooses for the bots as well.
    ''' </summary>
    Sub StartPhase1()                           '公開情報フェーズの初期設定
        OutputLog("Round" & Round & ",Turn" & Turn & "【情報公開】")

        For i = 1 To 4
            HandSituationCard(i).Enabled = True     '自分の状況証拠カードを選択可に。
        Next
        For i = 1 To 3
            HandChip(i).Enabled = False             'HandChipを選択不可に。
        Next
        For i = 1 To 7
            WitnessCard(i).Enabled = False          'WitnessCardは選択不可に。
        Next
        FormPlay.lblMSG.Text = "公開する状況カードをクリックして下さい。"
        FormPlay.btnNext.Enabled = False
    End Sub
    ''' <summary>
    ''' Performs a whole reveal turn. Each player gives up one hand slot: the human gives up
    ''' SelectNo, and each bot gives up the slot from BotSelectNo. The card moves to slot 0, and the
    ''' seats are then ordered by the revealed card numbers.
    ''' </summary>
    Public Function SelectCard(SelectNo As Integer) As Boolean    '状況カードの選択結果に応じて公開処理
        Dim r As Integer
        For Player As Integer = 1 To PlayerNum
            If Player = 1 Then
                r = SelectNo
            Else
                r = BotSelectNo(Player - 1)
            End If
            ' The card is copied to slot 0 before its slot is stamped 99/99. The stamp only hides
            ' the slot on the panel; HandIndex decides which slots are still held.
            PlayerHand(Player, 0) = PlayerHand(Player, r)            　　　　            '0にselectnoのカード情報を格納
            PlayerHand(Player, r).Witness = 99
            PlayerHand(Player, r).Identity = 99
            ' The face image is copied so that DrawSeq paints its number on the copy and not on
            ' the shared card image.
            PlaySituationCard(Player).Image = New Drawing.Bitmap(Situation(PlayerHand(Player, 0).Witness, PlayerHand(Player, 0).Identity).Image)
            ' Remove drops the slot number r by value, not by position, so the remaining slots
            ' stay in ascending order.
            HandIndex(Player).Remove(r)
            OutputLog(PlayerName(Player) & "は№" & Situation(PlayerHand(Player, 0).Witness, PlayerHand(Player, 0).Identity).CardNo & "を公開")
        Next

        For i = 1 To 4
            HandSituationCard(i).Enabled = False　　　　　　                        '手札カードを選択不可に。
        Next

        For Player As Integer = 1 To PlayerNum
            For i = 1 To 4
                If PlayerHand(Player, i).Witness = 99 Then PanelSituationCard(Player, i).Visible = False
            Next
        Next

        For Player As Integer = 1 To PlayerNum                          '場の状況カードのソート
            PlaySeq(Player) = Player
        Next
        ' Exchange sort by card number. Card numbers run 1 to 32 without repeats, so the order has
        ' no ties. With revealed numbers 12 (player 1), 3 (player 2) and 20 (player 3), PlaySeq
        ' becomes 2, 1, 3.
        For i As Integer = 1 To PlayerNum - 1
            For j As Integer = i + 1 To PlayerNum
                If Situation(PlayerHand(PlaySeq(j), 0).Witness, PlayerHand(PlaySeq(j), 0).Identity).CardNo < Situation(PlayerHand(PlaySeq(i), 0).Witness, PlayerHand(PlaySeq(i), 0).Identity).CardNo Then
                    PlaySeq(0) = PlaySeq(j)
                    PlaySeq(j) = PlaySeq(i)
                    PlaySeq(i) = PlaySeq(0)
                End If
            Next
        Next
        For i As Integer = 1 To PlayerNum
            ' Paints 1, 2, 3 and so on onto each revealed card to show that order.
            DrawSeq(PlaySituationCard(PlaySeq(i)), i)
        Next
        FormPlay.btnNext.Enabled = True
        OutputLog("情報が公開されました")
        FormPlay.lblMSG.Text = "「次へ」ボタンをクリックして下さい。"
        Return True
    End Function
    ''' <summary>
    ''' BotNo counts bots from 1, so the bot is player BotNo + 1. Int(2 + Rnd() * 4) is 2 to 5, and
    ''' the bot picks at random when its AI_Level is below that draw. A level 3 bot therefore picks
    ''' at random half the time, level 5 never and level 1 always.
    ''' </summary>
    Function BotSelectNo(BotNo As Integer) As Integer           '情報公開局面のBotの処理　　　
        Dim n As Integer
        If AI_Level(BotNo) < Int(2 + Rnd() * 4) Then　                              'ランダム選択モード
            ' n is a 0-based position in HandIndex, and the value returned is the slot number
            ' stored at that position.
            n = Int(Rnd() * HandIndex(BotNo + 1).Count)
        Else                                                                        '状況判断モードその1　アタッチメントナンバー
            ' AI_SelectNo counts positions from 1, hence the − 1.
            n = AI_SelectNo(BotNo) - 1
        End If
        Return HandIndex(BotNo + 1)(n)
    End Function
    ''' <summary>
    ''' Picks the held card with the lowest card number: SelectCard orders the accusations by the
    ''' revealed numbers, and the first chip on the culprit earns the extra point. Returns its
    ''' 1-based position in HandIndex(BotNo + 1).
    ''' </summary>
    Private Function AI_SelectNo(BotNo As Integer) As Integer          'カード№が最小の状況カードを公開
        ' 99 is above every card number, since they run 1 to 32, so the first held card always
        ' sets the minimum. An empty HandIndex returns 0.
        Dim Min As Integer = 99
        Dim Card As SituationInfo
        Dim RtnVar As Integer
        For Num As Integer = 0 To HandIndex(BotNo + 1).Count - 1
            Card = PlayerHand(BotNo + 1, HandIndex(BotNo + 1)(Num))
            If Situation(Card.Witness, Card.Identity).CardNo < Min Then
                Min = Situation(Card.Witness, Card.Identity).CardNo
                RtnVar = Num + 1
            End If
        Next
        Return RtnVar
    End Function
    ''' <summary>
    ''' Paints the number onto the bitmap that SelectCard copied. Graphics.FromImage works in image
    ''' pixels, so the position is relative to the card image and not to the box.
    ''' </summary>
    Private Sub DrawSeq(OpenCard As PictureBox, Seq As Integer) '公開順序を描画
        Dim gh As Graphics = Graphics.FromImage(OpenCard.Image)
        Dim fo As New Font("MS UI Gothic", 150, FontStyle.Bold)
        gh.DrawString(Seq.ToString, fo, Brushes.Black, 180, 300)
        fo.Dispose()
        gh.Dispose()
    End Sub
    ''' <summary>
    ''' Hands the accusations to FormPlay's Timer1, starting from seat 1; NextSeat advances
    ''' PlayIndex after each accusation.
    ''' </summary>
    Public Sub StartPhase2()    '告発フェーズの初期設定
        OutputLog("Round" & Round & ",Turn" & Turn & "【告発】")
        PlayIndex = 1
        FormPlay.Timer1.Enabled = True
    End Sub
    ''' <summary>
    ''' Prepares the human's accusation. Chips and witness cards become clickable, and SelectAccuse
    ''' is cleared so that SelectChip and SelectWitness can fill it in either order.
    ''' </summary>
    Public Sub Phase2Human()                             '告発フェーズのHuman処理スタート  
        FormPlay.lblMSG.Text = "告発する参考人カードと告発チップをクリックして下さい。"
        For i = 1 To 3
            HandChip(i).Enabled = True                  'HandChipを選択可に
        Next
        For i = 1 To 7
            WitnessCard(i).Enabled = True　　　　　　　　'WitnessCardは選択可に。
        Next
        SelectAccuse.Witness = 0
        SelectAccuse.Chip = 0
    End Sub
    ''' <summary>
    ''' Whichever of chip and witness is picked second completes the accusation through subAccuse. A
    ''' first pick only gets a border, and picking another one moves the border.
    ''' </summary>
    Public Sub SelectChip(ChipNo As Integer)
        If SelectAccuse.Chip > 0 Then HandChip(SelectAccuse.Chip).BorderStyle = BorderStyle.None
        SelectAccuse.Chip = ChipNo
        If SelectAccuse.Witness > 0 Then
            subAccuse()
        Else
            HandChip(SelectAccuse.Chip).BorderStyle = BorderStyle.FixedSingle
        End If
    End Sub
    ''' <summary>
    ''' Same two-step pick as SelectChip, driven by the witness card.
    ''' </summary>
    Public Sub SelectWitness(Witness As Integer)
        If SelectAccuse.Witness > 0 Then WitnessCard(SelectAccuse.Witness).BorderStyle = BorderStyle.None
        SelectAccuse.Witness = Witness
        If SelectAccuse.Chip > 0 Then
            subAccuse()
        Else
            WitnessCard(Witness).BorderStyle = BorderStyle.FixedSingle
        End If
    End Sub
    ''' <summary>
    ''' Completes the human's accusation. The spent chip is hidden so it cannot be picked again,
    ''' PlayPhase2(1) records and draws the accusation, and input is shut before NextSeat hands
    ''' over.
    ''' </summary>
    Private Sub subAccuse()　　　               'HumanのPhase2:告発処理を分離
        WitnessCard(SelectAccuse.Witness).BorderStyle = BorderStyle.None
        HandChip(SelectAccuse.Chip).BorderStyle = BorderStyle.None
        HandChip(SelectAccuse.Chip).Visible = False
        PlayPhase2(1)
        For i = 1 To 7
            WitnessCard(i).Enabled = False                                 '告発後は選択不可に
            If i <= 3 Then HandChip(i).Enabled = False
        Next
        NextSeat()
    End Sub
    ''' <summary>
    ''' Moves on after a seat has accused, the human's in subAccuse or a bot's in FormTable's timer.
    ''' </summary>
    Public Sub NextSeat()
        ' Seats 1 to PlayerNum accuse once per turn. After the last seat the turn counter
        ' advances, and three turns make a round, since each player reveals three of four cards.
        If PlayIndex < PlayerNum Then
            PlayIndex += 1
            FormPlay.Timer1.Enabled = True
            FormPlay.lblMSG.Text = ""
        Else
            Turn += 1
            If Turn <= 3 Then
                ' Turns 2 and 3 go back to the reveal phase. After turn 3 each player has one card
                ' left, and the game waits on btnNext.
                StartPhase1()
            Else
                FormPlay.lblMSG.Text = "真相解明は「次へ」をクリックして下さい。"
                FormPlay.btnNext.Enabled = True
            End If
        End If

    End Sub
    ''' <summary>
    ''' Executes one player's accusation. It first saves what that player knew (LastAccuse,
    ''' LastChip, LastOpenCard) so that GuessProc can replay the decision later. It then stacks the
    ''' chip on the accused witness. Last, it moves the player's revealed card into the open row of
    ''' that card's own witness, which may differ from the accused witness.
    ''' </summary>
    Public Sub PlayPhase2(Player As Integer)       '告発実行
        Dim Sit As Integer
        Dim Accuse As Accuse
        Dim NewSlot As Boolean
        Dim Num As Integer
        If Player = 1 Then
            Accuse = SelectAccuse
        Else
            Accuse = BotAccuse(Player - 1)
        End If
        LastAccuse(Player) = Accuse                                 '前回の告発を保存
        ' Only slot 1's holder is saved, since that holder decides the first-accuser point;
        ' witness 0 is never in play.
        For Num = 0 To 7
            LastChip(Player, Num) = ChipOnWitness(Num, 1).Player    '各参考人を支配しているプレイヤーを保存
        Next
        ' BotNo 0 asks SetExclude for public cards only. The player's revealed card is already in
        ' slot 0, so it is included.
        LastOpenCard(Player) = SetExclude(0)                        '前回の告発が行われた時点での公開情報を保存(guess用)

        Dim ChipPos As Integer
        ' Slots fill from 1 and are never emptied during a round, so the player's own slot, if
        ' there is one, is found before the first empty slot. With at most six players, one of the
        ' six slots always qualifies.
        For Num = 1 To 6
            Dim Owner As Integer = ChipOnWitness(Accuse.Witness, Num).Player　           'チップが無い参考人を探す
            If Owner = 0 Then
                ChipOnWitness(Accuse.Witness, Num).Player = Player                      '【チップを新設】告発された参考人に告発者の印を付ける.
                ChipOnWitness(Accuse.Witness, Num).Point(1) = Accuse.Chip               　          '使ったチップカードの点数を記録
                ChipOnWitness(Accuse.Witness, Num).Count = 1                                  'ChipOnWitnessをインクリメント　
                ChipPos = 100　　　　　　　　　　　　　　　　　　　　　　　　　　　　　     'AccuseChip上のx座標
                NewSlot = True
                Exit For
            ElseIf Owner = Player Then                                                 '【チップを追加】自分のチップの上に追加
                ChipOnWitness(Accuse.Witness, Num).Count += 1                           　                'ChipOnWitnessをインクリメント　　
                ChipOnWitness(Accuse.Witness, Num).Point(ChipOnWitness(Accuse.Witness, Num).Count) = Accuse.Chip                                                               '使ったチップカードの点数を記録
                ' Marks on one slot are drawn at x = 100, 150 and 200 for the first, second and
                ' third chip.
                ChipPos = 100 + (ChipOnWitness(Accuse.Witness, Num).Count - 1) * 50         'AccuseChip上のx座標
                NewSlot = False
                Exit For
            End If
        Next
        ' The player's mark is drawn instead of the chip's value, so the value stays secret until
        ' EndRound. NewSlot wipes the canvas only for a fresh slot.
        DrawAccuseChip(AccuseChip(Accuse.Witness, Num), PanelMark(Player).Image, ChipPos, NewSlot)
        AccuseChip(Accuse.Witness, Num).Visible = True
        FormPlay.Refresh()

        Sit = PlayerHand(Player, 0).Witness　　　　　　　　　　　　　　                                             '【状況証拠カードの移動】
        ' OpenSituationNum is raised first, so MoveCard and the lines after it address the new
        ' box. One card of each witness is hidden, so at most SituationNum − 1 of its cards can be
        ' open, which keeps the index within five.
        OpenSituationNum(Sit) += 1　　　　　　　　　　　　　　　　　　　　　  '公開状況カードが表にアップ
        OpenSituation(Sit, OpenSituationNum(Sit)) = PlayerHand(Player, 0).Identity　　　　　　　　　　　　'公開されている状況証拠としてカード№を追加
        MoveCard(Player, Sit)
        OpenSituationCard(Sit, OpenSituationNum(Sit)).Image = Situation(Sit, PlayerHand(Player, 0).Identity).Image
        OpenSituationCard(Sit, OpenSituationNum(Sit)).Visible = True
        OpenSituationCard(Sit, OpenSituationNum(Sit)).BringToFront()
        ' Clearing the image shows that the card has left the player. The card itself stays in
        ' PlayerHand(Player, 0), where SetExclude and GuessProc read it until the next reveal.
        PlaySituationCard(Player).Image = Nothing
        FormPlay.Refresh()
        OutputLog(PlayerName(Player) & "は" & WitnessName(Accuse.Witness) & "を告発")

    End Sub
    ''' <summary>
    ''' Moves pctDmyCard from the player's field card to the new open-row box in 50 steps, with both
    ''' positions converted to form coordinates. The loop sleeps on the UI thread, so the form does
    ''' not respond while the card moves.
    ''' </summary>
    Private Sub MoveCard(Player As Integer, Witness As Integer)     '所有のカード上に来る状況証拠カードを移動開始位置に表示
        Dim FrameCount As Integer = 50
        Dim FrameWait As Integer = 1
        Dim dmy As PictureBox = FormPlay.pctDmyCard
        Dim sCard As PictureBox = PlaySituationCard(Player)
        Dim sPos As Drawing.Point = FormPlay.PointToClient(sCard.PointToScreen(sCard.ClientRectangle.Location))
        Dim sSize As Drawing.Size = sCard.Size
        Dim oCard As PictureBox = OpenSituationCard(Witness, OpenSituationNum(Witness))
        Dim oPos As Drawing.Point = FormPlay.PointToClient(oCard.PointToScreen(oCard.ClientRectangle.Location))
        Dim oSize As Drawing.Size = oCard.Size
        dmy.Location = sPos
        dmy.Size = sSize
        dmy.Image = Situation(Witness, PlayerHand(Player, 0).Identity).Image
        dmy.Visible = True

        For c As Integer = 1 To FrameCount
            ' The steps are linear. Going from x = 100 to x = 600, frame 10 sits at 100 + 10 × 500
            ' / 50 = 200, and frame 50 lands exactly on the target.
            dmy.Left = sPos.X + c * (oPos.X - sPos.X) / FrameCount
            dmy.Top = sPos.Y + c * (oPos.Y - sPos.Y) / FrameCount
            dmy.Height = sSize.Height + c * (oSize.Height - sSize.Height) / FrameCount
            dmy.Width = sSize.Width + c * (oSize.Width - sSize.Width) / FrameCount
            System.Threading.Thread.Sleep(FrameWait)
            dmy.Refresh()
        Next
        dmy.Visible = False
    End Sub
    ''' <summary>
    ''' Paints one image onto the box's canvas at x = Position, y = 0. BeClear wipes the canvas
    ''' first; it is used for the first image of a slot.
    ''' </summary>
    Private Sub DrawAccuseChip(AccuseChip As PictureBox, Chip As Image, Position As Integer, BeClear As Boolean) 'チップを参考人に移動して描画
        Dim g As Graphics = Graphics.FromImage(AccuseChip.Image)
        If BeClear Then g.Clear(Color.Transparent)
        g.DrawImage(Chip, Position, 0)
        AccuseChip.Refresh()
        g.Dispose()
    End Sub
    ''' <summary>
    ''' In random mode the bot picks among the witnesses that can still be the culprit, given its
    ''' own knowledge, and spends its lowest unspent chip. Otherwise AI_Accuse decides. Either way
    ''' the chosen chip is marked spent in PlayerChip.
    ''' </summary>
    Private Function BotAccuse(BotNo As Integer) As Accuse        'Bot告発モード   
        Dim Witness As Integer
        Dim Maylist As New List(Of Integer)
        Dim Exclude As ExcludeInfo
        ' The bot's knowledge is the public cards plus its own unrevealed hand. Hidden cards are
        ' never dealt, so the true combination always survives this exclusion.
        Exclude = SetExclude(BotNo)
        If AI_Level(BotNo) < Int(2 + Rnd() * 4) Then                             'ランダム告発モード
            For Witness = 1 To 7
                If SituationNum(Witness) > 0 AndAlso MayCriminal(Witness, Exclude) Then        '犯人の可能性の有る参考人を抽出
                    Maylist.Add(Witness)
                    ' Unaccused witnesses are listed twice, which doubles their weight. With
                    ' candidates 1 and 3 and only witness 3 unaccused, the list is 1, 3, 3, so 3
                    ' is picked two times in three.
                    If ChipOnWitness(Witness, 1).Player = 0 Then 　　　　　　　　　　　　　　　　　　　　　　　          '誰も告発していない参考人は優先的に
                        Maylist.Add(Witness)
                    End If
                End If
            Next
            BotAccuse.Witness = Maylist(Int(Rnd() * Maylist.Count))
            ' Takes the lowest unspent chip, since PlayerChip(p, n) equals n while chip n is
            ' unspent.
            For Num As Integer = 1 To 3
                If PlayerChip(BotNo + 1, Num) > 0 Then
                    BotAccuse.Chip = Num
                    PlayerChip(BotNo + 1, Num) = 0                                '告発に使うチップを消費
                    Exit For
                End If
            Next
        Else
            BotAccuse = AI_Accuse(BotNo, Exclude)　                        '状況判断モードその1　アタッチメントナンバー
            PlayerChip(BotNo + 1, BotAccuse.Chip) = 0                                '告発に使うチップを消費
        End If
    End Function
    ''' <summary>
    ''' The bot's judgment mode. Guess adds the cards GuessProc deduces to Exclude, unless they
    ''' leave no combination (an opponent bluffed). On turn 1 the bot may bluff on the lowest
    ''' witness that cannot be the culprit. Otherwise Aim picks the witness from the combinations
    ''' left: Point by the expected score EndRound would give, Rank by how often it is the culprit,
    ''' Top where the leading opponent has most chips. The highest unspent chip goes on a witness
    ''' that is the culprit in at least half of the combinations, else the lowest. Ties go to the
    ''' lower-numbered witness.
    ''' </summary>
    Private Function AI_Accuse(BotNo As Integer, Exclude As ExcludeInfo) As Accuse     '状況判断モードの告発
        Dim CriminalCount(7) As Integer
        Dim ComCase, MisCase As Integer
        Dim Total_Case As Integer
        Dim LowChip, HighChip As Integer
        Dim Max As Double = -100
        Dim Psbl As Double
        Dim Chip As Integer
        ' Scanning from 3 down, HighChip keeps the first unspent chip found and LowChip the last.
        ' With chips 1 and 3 left, both start at 3 and LowChip ends at 1. One chip is spent per
        ' turn and a round has three turns, so at least one chip is always left.
        For Num As Integer = 3 To 1 Step -1                                 '未使用チップの最小と最大
            If PlayerChip(BotNo + 1, Num) > 0 Then
                LowChip = Num
                If HighChip = 0 Then HighChip = Num
            End If
        Next
        If UseGuess(BotNo) Then                                             'Guessで推定したカードを除外条件に追加
            Dim Guessed As ExcludeInfo = GuessProc(BotNo, Exclude)
            Dim WithGuess As ExcludeInfo = Exclude
            ' ReDim Preserve gives WithGuess a new array, so the caller's Exclude array keeps its
            ' contents. The size Exclude.Count + Guessed.Count leaves room for every guessed card.
            ReDim Preserve WithGuess.ExcludeSituation(Exclude.Count + Guessed.Count)
            For Num As Integer = 1 To Guessed.Count
                WithGuess.Count += 1
                WithGuess.ExcludeSituation(WithGuess.Count) = Guessed.ExcludeSituation(Num)
            Next
            Total_Case = CountCases(WithGuess, CriminalCount, ComCase, MisCase)
            ' With no combination left an opponent bluffed, and the guess is dropped.
            If Total_Case > 0 Then Exclude = WithGuess
        End If
        ' A first call that found no combination counted nothing, so CriminalCount and the case
        ' totals are still zero for this second call. Without a guess, Total_Case is at least 1,
        ' because the true combination is never excluded.
        If Total_Case = 0 Then Total_Case = CountCases(Exclude, CriminalCount, ComCase, MisCase)

        ' The bluff chance is (Bluff_Level − 1) / 4, and bluffing is allowed only on turn 1. At
        ' level 1 the bot never bluffs, at level 3 it bluffs half the time, and at level 5 always.
        UseBluff(BotNo) = (Turn = 1 AndAlso Rnd() < (Bluff_Level(BotNo) - 1) / 4)   'ブラフはラウンド最初の告発のみ
        If UseBluff(BotNo) Then
            For s As Integer = 1 To 7
                ' The bot bluffs on the lowest-numbered witness with no surviving combination,
                ' using its lowest chip. If every witness is still possible, it falls through to
                ' Aim.
                If SituationNum(s) > 0 AndAlso Not MayCriminal(s, Exclude) Then    '犯人でありえない参考人を告発
                    BluffWitness(BotNo) = s
                    AI_Accuse.Witness = s
                    AI_Accuse.Chip = LowChip
                    Return AI_Accuse
                End If
            Next
        End If

        AimTarget(BotNo) = 0
        If AIM_Level(BotNo) = 2 Then                                        'Rank:犯人となる組合せが最多の参考人
            ' Max is reset to −1, so the first witness in play is taken even with a count of 0. A
            ' later witness wins only with a strictly larger count.
            Max = -1
            For s As Integer = 1 To 7
                If SituationNum(s) > 0 AndAlso CriminalCount(s) > Max Then
                    Max = CriminalCount(s)
                    AimTarget(BotNo) = s
                End If
            Next
        ElseIf AIM_Level(BotNo) = 3 Then                                    'Top:首位の相手のチップが最多の参考人
            Dim Leader, Most As Integer
            For Player As Integer = 1 To PlayerNum
                ' Leader is the opponent with the most game points; ties go to the lower player
                ' number.
                If Player <> BotNo + 1 AndAlso (Leader = 0 OrElse GamePoint(Player) > GamePoint(Leader)) Then Leader = Player
            Next
            For s As Integer = 1 To 7
                For Num As Integer = 1 To 6
                    If ChipOnWitness(s, Num).Player = Leader AndAlso ChipOnWitness(s, Num).Count > Most Then
                        Most = ChipOnWitness(s, Num).Count
                        AimTarget(BotNo) = s
                    End If
                Next
            Next
            ' Most starts at 0, so a leader with no chips out leaves AimTarget at 0. Either way, a
            ' 0 here hands the choice to the Point search.
            If CriminalCount(AimTarget(BotNo)) = 0 Then AimTarget(BotNo) = 0  '犯人の可能性が無ければPointと同じ
        End If
        ' Max is still −100 here, because a Rank target skips this block. The lowest score this
        ' loop can give is −3, for a certain misidentify on a 3 chip, so a witness in play is
        ' always chosen.
        If AimTarget(BotNo) = 0 Then                                        'Point:期待得点が最大の参考人
            For s As Integer = 1 To 7
                If SituationNum(s) > 0 Then
                    ' A witness that is the culprit in at least half of the combinations gets the
                    ' high chip: 6 of 12 qualifies, 5 of 12 does not.
                    Chip = If(CriminalCount(s) * 2 >= Total_Case, HighChip, LowChip)
                    ' The expected score follows EndRound: the culprit pays the chip, plus 1 while
                    ' nobody has a chip on s; complicity pays half of it and misidentify costs it.
                    Psbl = CriminalCount(s) / Total_Case * (Chip + If(ChipOnWitness(s, 1).Player = 0, 1, 0))
                    ' The complicity term pays Int(Chip / 2). A 3 chip pays 1, so 4 complicity
                    ' cases out of 12 add 0.33.
                    If s = 2 Then Psbl += ComCase / Total_Case * Int(Chip / 2)
                    If s = 6 Then Psbl -= MisCase / Total_Case * Chip
                    ' The strict > keeps the lower witness on a tie. For example, 6 of 12
                    ' combinations, chip 3 and an empty first slot score 6 / 12 × (3 + 1) = 2.0.
                    If Psbl > Max Then
                        Max = Psbl
                        AimTarget(BotNo) = s
                    End If
                End If
            Next
        End If
        AI_Accuse.Witness = AimTarget(BotNo)
        ' The same half-or-more rule picks the chip for whichever witness won, so Rank and Top
        ' targets get a chip by it too.
        AI_Accuse.Chip = If(CriminalCount(AimTarget(BotNo)) * 2 >= Total_Case, HighChip, LowChip)
    End Function
    ''' <summary>
    ''' Collects the cards known not to be hidden: every open-row card, every player's revealed
    ''' field card and, for a bot (BotNo &gt; 0), its own unrevealed hand. A field card that has
    ''' already moved to an open row appears twice, which the membership checks tolerate. A field
    ''' slot not yet revealed this round holds Witness 0 and matches nothing.
    ''' </summary>
    Private Function SetExclude(BotNo As Integer) As ExcludeInfo
        Dim ExcludeIn As ExcludeInfo
        ExcludeIn.Count = 0
        ExcludeIn.ExcludeSituation = New SituationInfo(32) {}
        For Witness As Integer = 1 To 7                                            '公開済みカードを除外条件に設定
            If SituationNum(Witness) > 0 Then
                For OpenNum As Integer = 1 To OpenSituationNum(Witness)
                    ExcludeIn.Count += 1
                    ExcludeIn.ExcludeSituation(ExcludeIn.Count).Witness = Witness
                    ExcludeIn.ExcludeSituation(ExcludeIn.Count).Identity = OpenSituation(Witness, OpenNum)
                Next
            End If
        Next
        For Pnum As Integer = 1 To PlayerNum                                     '公開された場の状況カードを除外条件に設定
            ExcludeIn.Count += 1
            ExcludeIn.ExcludeSituation(ExcludeIn.Count) = PlayerHand(Pnum, 0)
        Next
        If BotNo > 0 Then                                                       'Bot所有の状況カードを除外条件に設定
            For Num As Integer = 0 To HandIndex(BotNo + 1).Count - 1
                ExcludeIn.Count += 1
                ExcludeIn.ExcludeSituation(ExcludeIn.Count) = PlayerHand(BotNo + 1, HandIndex(BotNo + 1)(Num))
            Next
        End If
        Return ExcludeIn
    End Function
    ''' <summary>
    ''' Walks every combination of one identity per witness in play and skips any combination that
    ''' uses an excluded card. It returns True at the first combination where JudgeCriminal names
    ''' Witness. It also returns True where Witness is 2 and complicity holds, so witness 2 counts
    ''' as possible whenever it could pay as accomplice.
    ''' </summary>
    Private Function MayCriminal(Witness As Integer, Exclude As ExcludeInfo) As Boolean     '指定された参考人が犯人となる可能性が残る組合せの有無　  
        Dim CaseIdx(7) As Integer
        Dim Case_Ok As Boolean
        Dim bCom, bMis As Boolean　 'RtnVarにセットは使い難い
        Dim J1 As Integer
        Dim RtnVar As Boolean = False
        ' CaseIdx holds one identity per witness in play and starts at all ones; witnesses out of
        ' play stay 0 and are skipped.
        For J1 = 1 To 7
            If SituationNum(J1) > 0 Then
                CaseIdx(J1) = 1
            End If
        Next
        ' Each pass tests one combination. The loop stops after the step that carries through
        ' every witness and wraps them all back to 1, which is detected by J1 passing 7.
        Do
            Case_Ok = True
            For J1 = 1 To 7
                If SituationNum(J1) > 0 Then
                    For J2 As Integer = 1 To Exclude.Count
                        If Exclude.ExcludeSituation(J2).Witness = J1 And Exclude.ExcludeSituation(J2).Identity = CaseIdx(J1) Then
                            Case_Ok = False
                            Exit For
                        End If
                    Next
                End If
                If Not Case_Ok Then Exit For
            Next
            If Case_Ok Then
                If Witness = JudgeCriminal(CaseIdx, bCom, bMis) Then
                    RtnVar = True
                    Exit Do
                ElseIf Witness = 2 And bCom Then
                    RtnVar = True
                    Exit Do
                End If
            End If

            ' Odometer step with witness 1 as the fastest digit. For three players (witnesses 1,
            ' 3, 5, 7 with 3, 4, 5, 5 cards), w1 = 3, w3 = 1 rolls over to w1 = 1, w3 = 2.
            For J1 = 1 To 7
                If SituationNum(J1) > 0 Then
                    If CaseIdx(J1) < SituationNum(J1) Then
                        CaseIdx(J1) += 1
                        Exit For
                    Else
                        CaseIdx(J1) = 1
                    End If
                End If
            Next

        Loop Until J1 > 7 And CaseIdx(7) = 1
        Return RtnVar
    End Function
    ''' <summary>
    ''' Turns over every hidden card, the leftover card and each player's last held card, then
    ''' scores the round. Chips on the culprit pay their values, and the holder of the culprit's
    ''' slot 1 gets 1 more. Chips on witness 2 pay half their values when complicity holds, and
    ''' chips on witness 6 lose their values when misidentify holds.
    ''' </summary>
    Public Sub EndRound()                                                   'ラウンド終了時、真相情報の開示、ラウンド得点処理
        Dim i As Integer
        Dim chinfo As ChipInfo
        For s As Integer = 1 To 7                                           '告発されていた参考人を含む状況カードをめくる
            If SituationNum(s) > 0 Then
                HideSituationCard(s).Image = Situation(s, HideSituation(s)).Image　　　　　    　      '真相状況カードめくる
                HideSituationCard(s).BringToFront()
                For w As Integer = 1 To 6                                                        '状況カードのチップを移動
                    chinfo = ChipOnWitness(s, w)
                    For i = 1 To chinfo.Count
                        ' The marks are replaced by each player's chip images at x = 50, 150 and
                        ' 250; the first image wipes the canvas.
                        DrawAccuseChip(AccuseChip(s, w), ChipImage(chinfo.Player, chinfo.Point(i)), 50 + (i - 1) * 100, i = 1)
                    Next
                Next
            End If
        Next
        LastHideSituationCard.Image = Situation(LastHideSituation.Witness, LastHideSituation.Identity).Image

        For Player As Integer = 1 To PlayerNum
            ' HandIndex(Player)(0) is the one slot left after three reveals.
            PlaySituationCard(Player).Image = Situation(PlayerHand(Player, HandIndex(Player)(0)).Witness, PlayerHand(Player, HandIndex(Player)(0)).Identity).Image　        '場の状況カードをひっくり返す
        Next
        Dim Complicity As Boolean
        Dim Misidentify As Boolean
        ' HideSituation is laid out like CaseIdx, so the true combination is judged by the same
        ' rules the bots used.
        Dim Determine As Integer = JudgeCriminal(HideSituation, Complicity, Misidentify)
        Dim ChipTotal As Integer
        ' Empty slots have Player 0 and Count 0, so they only add 0 to the unused index 0 entries.
        ' Criminal is assigned rather than added, because a player owns at most one slot per
        ' witness.
        For s = 1 To 6
            ChipTotal = 0
            For c As Integer = 1 To ChipOnWitness(Determine, s).Count
                ChipTotal += ChipOnWitness(Determine, s).Point(c)
            Next
            Point(ChipOnWitness(Determine, s).Player, Round).Criminal = ChipTotal
            GamePoint(ChipOnWitness(Determine, s).Player) += ChipTotal
        Next
        ' The first-accuser point goes to the holder of slot 1, or to index 0 when nobody accused
        ' the culprit.
        Point(ChipOnWitness(Determine, 1).Player, Round).CriminalFirst = 1
        GamePoint(ChipOnWitness(Determine, 1).Player) += 1
        ' The complicity card belongs only to witness 2, so complicity can hold only at six
        ' players.
        If Complicity Then
            For s = 1 To 6                                                                                      '共犯者がいる場合
                ChipTotal = 0
                For c As Integer = 1 To ChipOnWitness(2, s).Count
                    ChipTotal += ChipOnWitness(2, s).Point(c)
                Next
                ' Int rounds down: chips 1 + 3 = 4 pay 2, and a lone 3 pays 1.
                Point(ChipOnWitness(2, s).Player, Round).Complicity = Int(ChipTotal / 2)
                GamePoint(ChipOnWitness(2, s).Player) += Int(ChipTotal / 2)
            Next
        End If
        ' The misidentify card belongs only to witness 6, so misidentify can hold only at five or
        ' more players.
        If Misidentify Then
            For s = 1 To 6                                                                               '誤認力がある場合
                ChipTotal = 0
                For c As Integer = 1 To ChipOnWitness(6, s).Count
                    ChipTotal += ChipOnWitness(6, s).Point(c)
                Next
                Point(ChipOnWitness(6, s).Player, Round).Misidentify = ChipTotal * -1
                GamePoint(ChipOnWitness(6, s).Player) -= ChipTotal
            Next
        End If
        FormPlay.lblMSG.Text = "犯人は " & WitnessName(Determine) & " です！「次へ」をクリックして下さい。"
        FormPlay.btnNext.Enabled = True
    End Sub
    ''' <summary>
    ''' Deduces cards held by opponents who have already accused this round. For each such opponent
    ''' it enumerates every possible set of identities for the cards still in hand, whose witnesses
    ''' are public. It replays the last accusation through Guess_Check and keeps the hands under
    ''' which Guess_Accuse predicts the accusation actually made. A position that holds the same
    ''' card in every kept hand is returned as known, and AI_Accuse adds it to the bot's exclusions.
    ''' </summary>
    Private Function GuessProc(BotNo As Integer, Exclude As ExcludeInfo) As ExcludeInfo
        Dim psh() As SituationInfo = New SituationInfo(3) {}
        Dim Guess As Boolean
        Dim exflg As Boolean = False
        Dim CardList As New List(Of GuessSituation)
        Dim HandList As New List(Of GuessHand)
        Dim InfoFound As Boolean
        Dim Num As Integer
        Dim StIdx As Integer
        Dim RtnVar As ExcludeInfo
        Dim Player As Integer
        RtnVar.Count = 0
        RtnVar.ExcludeSituation = New SituationInfo(32) {}
        ' exflg turns True once the bot's own place in PlaySeq is passed. For later players,
        ' psh(0) adds their current field card to the hypothetical hand, as if they still held it
        ' at their last accusation.
        For pe As Integer = 1 To PlayerNum                                                                                       '手順としては省略可
            HandList = New List(Of GuessHand)
            For i As Integer = 0 To 3
                psh(i) = New SituationInfo
            Next

            Player = PlaySeq(pe)
            If Player = BotNo + 1 Then
                exflg = True
            Else
                ' Witness 0 means no accusation this round, so there is nothing to replay.
                If LastAccuse(Player).Witness = 0 Then Continue For
                If exflg Then psh(0) = PlayerHand(Player, 0)
                ' Only the identity is unknown; the witness of each remaining card comes from the
                ' hand, whose backs the panel shows.
                psh(1).Witness = PlayerHand(Player, HandIndex(Player)(0)).Witness
                For h1 As Integer = 1 To SituationNum(psh(1).Witness)
                    psh(1).Identity = h1
                    InfoFound = False
                    ' Identities that the bot already knows are not hidden cannot be in that hand,
                    ' so they are skipped.
                    For Num = 1 To Exclude.Count　　　　　　　　　　　　　　　　　　　　　　　　　　　'除去対象外の場合は次に移る
                        If Exclude.ExcludeSituation(Num).Equals(psh(1)) Then
                            InfoFound = True
                            Exit For
                        End If
                    Next
                    If InfoFound Then Continue For
                    ' With one card left the search stops at this level; with two or three cards
                    ' it nests further.
                    If HandIndex(Player).Count < 2 Then                                                            '手元にカードが1枚の場合、⑨へ置く
                        Guess_Check(Player, psh, HandList)
                    Else
                        psh(2).Witness = PlayerHand(Player, HandIndex(Player)(1)).Witness　
                        If psh(2).Witness = psh(1).Witness Then
                            ' A card of the same witness starts above the previous identity,
                            ' matching SortHand's order, so each unordered hand is tried once.
                            ' Identities 1 and 3 are tried as (1, 3), never as (3, 1) or (1, 1).
                            StIdx = h1 + 1
                        Else
                            StIdx = 1
                        End If
                        For h2 As Integer = StIdx To SituationNum(psh(2).Witness)
                            psh(2).Identity = h2
                            InfoFound = False
                            For Num = 1 To Exclude.Count　　　　　　　　　　　　　　　　　　　　　　　　　　　'除去対象外の場合は次に移る
                                If Exclude.ExcludeSituation(Num).Equals(psh(2)) Then
                                    InfoFound = True
                                    Exit For
                                End If
                            Next
                            If InfoFound Then Continue For
                            If HandIndex(Player).Count < 3 Then                                                             '手元にカードが2枚の場合、⑧へ置く
                                Guess_Check(Player, psh, HandList)
                            Else
                                psh(3).Witness = PlayerHand(Player, HandIndex(Player)(2)).Witness　
                                If psh(3).Witness = psh(2).Witness Then
                                    StIdx = h2 + 1
                                Else
                                    StIdx = 1
                                End If
                                For h3 As Integer = StIdx To SituationNum(psh(3).Witness)
                                    psh(3).Identity = h3
                                    InfoFound = False
                                    For Num = 1 To Exclude.Count　　　　　　　　　　　　　　　　　　　　　　　　　　　'除去対象外の場合は次に移る
                                        If Exclude.ExcludeSituation(Num).Equals(psh(3)) Then
                                            InfoFound = True
                                            Exit For
                                        End If
                                    Next
                                    If Not InfoFound Then
                                        Guess_Check(Player, psh, HandList)                                         　　　　　　　　　  '３枚目から対象にガードを掛けるのは省略 
                                    End If
                                Next

                            End If
                        Next
                    End If
                Next
                ' Position i counts as known only if every kept hand has the identical card there,
                ' and with no kept hand nothing is deduced. Witness 0 marks a position the hand
                ' did not have.
                If HandList.Count > 0 Then
                    For i = 1 To 3
                        Guess = True                                                                        '確定している場合はExcludeに追加
                        psh(i) = HandList(0).Situation(i)
                        For Each Gh As GuessHand In HandList
                            If Not Gh.Situation(i).Equals(psh(i)) Then
                                Guess = False
                                Exit For
                            End If
                        Next
                        If Guess And psh(i).Witness > 0 Then
                            RtnVar.Count += 1
                            RtnVar.ExcludeSituation(RtnVar.Count) = psh(i)
                        End If
                    Next
                End If
                ' DoEvents lets the form repaint between players while the nested search runs.
                System.Windows.Forms.Application.DoEvents()
            End If
        Next
        Return RtnVar
    End Function
    ''' <summary>
    ''' Predicts which witness Player would accuse, given only the cards in Exclude, by expected
    ''' score. Chip in the result is always 2. The ratios divide by Total_Case, so at least one
    ''' combination must survive Exclude for the scores to be usable.
    ''' </summary>
    Private Function Guess_Accuse(Player As Integer, Exclude As ExcludeInfo) As Accuse　        'Guess告発　戻り値の遮断点を返すために戻り値はAccuse()  
        Dim CriminalCount(7) As Integer
        Dim J As Integer
        Dim J2 As Integer
        Dim ComCase, MisCase As Integer
        Dim Total_Case As Integer = CountCases(Exclude, CriminalCount, ComCase, MisCase)
        Dim Psbl(7) As Double
        Dim P_Cri As Double
        Dim P_Com As Double
        Dim P_Mis As Double
        Dim Val As Double
        Dim RtnVar As Accuse
        Dim MChipCnt As Double

        Val = -100
        For s As Integer = 1 To 7
            If SituationNum(s) > 0 Then
                P_Cri = CriminalCount(s) / Total_Case
                If s = 2 Then
                    P_Com = ComCase / Total_Case
                Else
                    P_Com = 0
                End If
                If s = 6 Then
                    P_Mis = MisCase / Total_Case
                Else
                    P_Mis = 0
                End If
                MChipCnt = 0
                ' J is the first-accuser bonus: it is 1 only if nobody held slot 1 of s when the
                ' player last accused.
                If LastChip(Player, s) = 0 Then
                    J = 1
                Else
                    J = 0
                    ' If the player already has chips on s from an accusation other than the last
                    ' one, each chip costs 0.01, a small penalty that moves the prediction away
                    ' from witnesses the player already backs. Two chips cost 0.02.
                    If LastAccuse(Player).Witness <> s Then
                        For J2 = 1 To 6
                            If ChipOnWitness(s, J2).Player = Player Then
                                MChipCnt = ChipOnWitness(s, J2).Count * 0.01
                                Exit For
                            End If
                        Next
                    End If
                End If
                J2 = 2
                ' The terms follow EndRound's scoring for a chip worth 2. The culprit pays the
                ' chip plus 1 for the first placer (J). The accomplice pays 2 / 2 = 1.
                ' Misidentify costs the chip, and J2 then subtracts the chip value. Example:
                ' culprit in 40% of cases, first slot already taken, no complicity or misidentify
                ' gives 0.4 × 2 − 2 = −1.2.
                Psbl(s) = P_Cri * (J2 + J) + P_Com * J2 / 2 - P_Mis * J2 - J2 - MChipCnt
                ' The strict < keeps the lowest-numbered witness on a tie.
                If Val < Psbl(s) Then
                    Val = Psbl(s)
                    RtnVar.Witness = s
                    RtnVar.Chip = J2
                End If
            End If
        Next
        Return RtnVar
    End Function　　　　　　　　　　　　　　
    ''' <summary>
    ''' Counts the combinations of hidden cards consistent with Exclude: how often each witness is
    ''' the culprit (CriminalCount), and how often complicity and misidentify hold. Returns the
    ''' number of combinations.
    ''' </summary>
    Private Function CountCases(Exclude As ExcludeInfo, CriminalCount() As Integer, ByRef ComCase As Integer, ByRef MisCase As Integer) As Integer
        Dim CaseIdx(7) As Integer
        Dim Case_Ok As Boolean
        Dim bCom, bMis As Boolean  'RtnVarにセットは使い難い
        Dim J1, J2 As Integer
        Dim RtnCriminal As Integer
        Dim Total_Case As Integer = 0
        ComCase = 0
        MisCase = 0
        For J1 = 1 To 7
            If SituationNum(J1) > 0 Then
                CaseIdx(J1) = 1
            End If
        Next
        ' This is the same odometer as MayCriminal, but every consistent combination is counted.
        ' With 6 players the witnesses hold 3, 4, 4, 5, 5, 5 and 6 identities, giving 36 000
        ' combinations per call, and GuessProc calls Guess_Accuse once per hypothetical hand.
        Do
            Case_Ok = True
            For J1 = 1 To 7
                If SituationNum(J1) > 0 Then
                    ' A combination is dropped as soon as any witness's identity matches an
                    ' excluded card.
                    For J2 = 1 To Exclude.Count
                        If Exclude.ExcludeSituation(J2).Witness = J1 And Exclude.ExcludeSituation(J2).Identity = CaseIdx(J1) Then
                            Case_Ok = False
                            Exit For
                        End If
                    Next
                End If
                If Not Case_Ok Then Exit For
            Next
            If Case_Ok Then
                RtnCriminal = JudgeCriminal(CaseIdx, bCom, bMis)
                ' CriminalCount is filled in place, so the caller must pass a zeroed array. A
                ' combination judged to have no culprit counts under index 0.
                CriminalCount(RtnCriminal) += 1
                If bCom Then ComCase += 1
                If bMis Then MisCase += 1
                Total_Case += 1
            End If

            For J1 = 1 To 7
                If SituationNum(J1) > 0 Then
                    If CaseIdx(J1) < SituationNum(J1) Then
                        CaseIdx(J1) += 1
                        Exit For
                    Else
                        CaseIdx(J1) = 1
                    End If
                End If
            Next

        Loop Until J1 > 7 And CaseIdx(7) = 1
        Return Total_Case
    End Function
    ''' <summary>
    ''' Adds one hypothetical hand to what Player saw when last accusing; positions 0 to 3 are used,
    ''' with Witness 0 marking an unused position. It predicts that accusation and keeps positions 1
    ''' to 3 in Handlist if the prediction matches the real one. Inside this method the parameter
    ''' Situation is the hypothetical hand, which hides the module's card table.
    ''' </summary>
    Private Sub Guess_Check(Player As Integer, Situation() As SituationInfo, Handlist As List(Of GuessHand))
        Dim Idx As Integer
        Dim Witness As Integer
        Dim WithHand As New ExcludeInfo
        Dim Gh As New GuessHand
        ReDim Gh.Situation(3)
        ' The structure copy shares the array of LastOpenCard(Player). Only the copy's Count
        ' grows, so the snapshot's own entries up to its Count stay intact, while the entries
        ' above them are rewritten on every call.
        WithHand = LastOpenCard(Player)
        For Idx = 0 To 3
            If Situation(Idx).Witness > 0 Then
                WithHand.Count += 1
                WithHand.ExcludeSituation(WithHand.Count) = Situation(Idx)
            End If
        Next
        ' Only the predicted witness is compared; the chip value is not.
        Witness = Guess_Accuse(Player, WithHand).Witness
        If LastAccuse(Player).Witness = Witness Then
            For Idx = 1 To 3
                Gh.Situation(Idx) = Situation(Idx)
            Next
            Handlist.Add(Gh)
        End If
    End Sub
    ''' <summary>
    ''' Scrolls so the newest line is visible.
    ''' </summary>
    Public Sub OutputLog(Text As String)  'ログ出力処理
        FormPlay.ListLog.Items.Add(Text)
        FormPlay.ListLog.TopIndex = FormPlay.ListLog.Items.Count - 1
    End Sub
    ''' <summary>
    ''' Fills the card table and binds the control arrays by looking each control up by name. It
    ''' must run once before SetUpA, which uses these arrays.
    ''' </summary>
    Public Sub Initial_Proc()   '初期設定
        Dim i As Integer
        ' The arguments are card number, role, value, target witness and image. Suspect values are
        ' distinct even sin counts, and evidence values shift the target's count by an odd amount.
        ' No shift brings a suspect to 0 or below; the smallest result is 4 − 3 = 1 on witness 2.
        Situation(1, 1).SetDetail(19, "suspect", 2, 0, My.Resources.S19)
        Situation(1, 2).SetDetail(6, "suspect", 16, 0, My.Resources.S06)
        Situation(1, 3).SetDetail(10, "suspect", 30, 0, My.Resources.S10)
        Situation(2, 1).SetDetail(17, "suspect", 4, 0, My.Resources.S17)
        Situation(2, 2).SetDetail(4, "suspect", 18, 0, My.Resources.S04)
        Situation(2, 3).SetDetail(12, "suspect", 32, 0, My.Resources.S12)
        ' Each non-suspect role belongs to one witness: complicity to 2, false evidence to 3,
        ' trick to 4, alibi to 5, misidentify to 6 and confess to 7. Each rule flag in
        ' JudgeCriminal is therefore set at most once.
        Situation(2, 4).SetDetail(27, "complicity", 0, 0, My.Resources.S27)
        Situation(3, 1).SetDetail(15, "suspect", 6, 0, My.Resources.S15)
        Situation(3, 2).SetDetail(2, "suspect", 20, 0, My.Resources.S02)
        Situation(3, 3).SetDetail(14, "suspect", 34, 0, My.Resources.S14)
        Situation(3, 4).SetDetail(31, "false evidence", 0, 0, My.Resources.S31)
        Situation(4, 1).SetDetail(13, "suspect", 8, 0, My.Resources.S13)
        Situation(4, 2).SetDetail(1, "suspect", 22, 0, My.Resources.S01)
        Situation(4, 3).SetDetail(16, "suspect", 36, 0, My.Resources.S16)
        Situation(4, 4).SetDetail(32, "trick", 0, 0, My.Resources.S32)
        Situation(4, 5).SetDetail(26, "evidence", -5, 6, My.Resources.S26)
        Situation(5, 1).SetDetail(11, "suspect", 10, 0, My.Resources.S11)
        Situation(5, 2).SetDetail(3, "suspect", 24, 0, My.Resources.S03)
        Situation(5, 3).SetDetail(18, "suspect", 38, 0, My.Resources.S18)
        Situation(5, 4).SetDetail(29, "alibi", 0, 0, My.Resources.S29)
        Situation(5, 5).SetDetail(25, "evidence", 7, 1, My.Resources.S25)
        Situation(6, 1).SetDetail(9, "suspect", 12, 0, My.Resources.S09)
        Situation(6, 2).SetDetail(5, "suspect", 26, 0, My.Resources.S05)
        Situation(6, 3).SetDetail(20, "suspect", 40, 0, My.Resources.S20)
        Situation(6, 4).SetDetail(28, "misidentify", 0, 0, My.Resources.S28)
        Situation(6, 5).SetDetail(23, "evidence", -3, 2, My.Resources.S23)
        Situation(7, 1).SetDetail(8, "suspect", 14, 0, My.Resources.S08)
        Situation(7, 2).SetDetail(7, "suspect", 28, 0, My.Resources.S07)
        Situation(7, 3).SetDetail(30, "confess", 0, 0, My.Resources.S30)
        Situation(7, 4).SetDetail(21, "evidence", 5, 3, My.Resources.S21)
        Situation(7, 5).SetDetail(24, "evidence", -7, 5, My.Resources.S24)
        Situation(7, 6).SetDetail(22, "evidence", 3, 4, My.Resources.S22)
        For i = 1 To 6
            For j As Integer = 1 To 3
                ' ChipImage(player, value) comes from resources named C<player>_<value>; EndRound
                ' uses it to show chip values.
                ChipImage(i, j) = My.Resources.ResourceManager.GetObject("C" & i.ToString & "_" & j.ToString)
            Next
        Next
        Dim PCont() As Control
        For i = 1 To 7
            ' Controls.Find returns an empty array when no control has the name, so each PCont(0)
            ' requires that control to exist.
            PCont = FormPlay.Controls.Find("flpLine" & i.ToString, True)
            TableChip(i) = PCont(0)
            PCont = FormPlay.Controls.Find("pnlLine" & i.ToString, True)
            TableLine(i) = PCont(0)
            PCont = FormPlay.Controls.Find("pctWitness" & i.ToString, True)
            WitnessCard(i) = PCont(0)
            PCont = FormPlay.Controls.Find("pctHideSituation" & i.ToString, True)
            HideSituationCard(i) = PCont(0)
            PCont = FormPlay.Controls.Find("pnlOpen" & i.ToString & "", True)
            TableOpen(i) = PCont(0)

            For j As Integer = 1 To 5
                PCont = FormPlay.Controls.Find("pctOpenSituation" & i.ToString & "_" & j.ToString, True)
                ' Open-row boxes are optional; a missing box stays Nothing, which DealCards checks
                ' before use.
                If PCont.Length > 0 Then OpenSituationCard(i, j) = PCont(0)
            Next
        Next
        For i = 1 To 6
            PCont = FormPlay.Controls.Find("lblPlayer" & i.ToString, True)
            PanelPlayerName(i) = PCont(0)
            PCont = FormPlay.Controls.Find("lblPoint" & i.ToString, True)
            PanelPoint(i) = PCont(0)
            PCont = FormPlay.Controls.Find("pctPlayerMark" & i.ToString, True)
            PanelMark(i) = PCont(0)
            PCont = FormPlay.Controls.Find("pctPlaySituation" & i.ToString, True)
            PlaySituationCard(i) = PCont(0)

            For j As Integer = 1 To 4
                PCont = FormPlay.Controls.Find("pctPanelSituation" & i.ToString & "_" & j.ToString, True)
                PanelSituationCard(i, j) = PCont(0)
            Next
        Next
        For i = 1 To 4
            PCont = FormPlay.Controls.Find("pctHand" & i.ToString, True)
            HandSituationCard(i) = PCont(0)
        Next
        For i = 1 To 3
            PCont = FormPlay.Controls.Find("pctHandChip" & i.ToString, True)
            HandChip(i) = PCont(0)
        Next
        For s As Integer = 1 To 7
            For c As Integer = 1 To 6
                PCont = FormPlay.Controls.Find("pctAccuseChip" & s.ToString & "_" & c.ToString, True)
                AccuseChip(s, c) = PCont(0)
            Next
        Next
        LastHideSituationCard = FormPlay.pctLastHideSituation
    End Sub
    ''' <summary>
    ''' Decides the culprit from one identity per witness in play. False evidence overrides
    ''' everything: the highest sin count wins, or the lowest with trick, and evidence and alibi are
    ''' ignored. Otherwise confess names witness 7. Otherwise evidence shifts the counts, and the
    ''' highest wins; alibi makes the second highest win, trick the lowest, and both together the
    ''' second lowest. Returns 0 when no witness qualifies.
    ''' </summary>
    Private Function JudgeCriminal(SituationCase() As Integer, ByRef Complicity As Boolean, ByRef Misidentify As Boolean) As Integer　    '帰着状況証拠に従う犯人№を返す

        ' 帰着状況証拠がEvidenceのHideSituation()を処理　　引数のSituationCaseは新カードを含んだ
        Dim chk(7), Eviw(7), Evit(7) As Integer
        Dim Fal As Boolean = False
        Dim Trk As Boolean = False
        Dim Con As Boolean = False
        Dim Ali As Boolean = False
        Complicity = False
        Misidentify = False
        Dim Situa As SituationDetail
        Dim tgt As Integer
        For tgt = 1 To 7
            If SituationNum(tgt) > 0 Then
                Situa = Situation(tgt, SituationCase(tgt))
                ' chk holds a witness's sin count, or 0 for a non-suspect card; Eviw and Evit hold
                ' an evidence card's target and shift.
                chk(tgt) = 0
                Eviw(tgt) = 0
                Evit(tgt) = 0

                Select Case Situa.Role
                    Case "suspect"
                        chk(tgt) = Situa.Value
                    Case "false evidence"
                        Fal = True
                    Case "confess"
                        Con = True
                    Case "trick"
                        Trk = True
                    Case "alibi"
                        Ali = True
                    Case "evidence"
                        Eviw(tgt) = Situa.Target
                        Evit(tgt) = Situa.Value
                    Case "complicity"
                        Complicity = True
                    Case "misidentify"
                        Misidentify = True
                End Select
            End If
        Next

        ' False evidence is checked first, so the evidence shifts below never apply when it is
        ' present.
        If Fal Then
            If Not Trk Then 'Trickカードなし
                Dim Max As Integer = 0
                Dim Det As Integer = 0
                For tgt = 1 To 7
                    ' Witness 1 holds only suspect cards and is in play at three or more players,
                    ' so chk(1) > 0 and the highest or lowest search always names a witness. The
                    ' second-place searches return 0 when only one witness has a suspect card.
                    If chk(tgt) > 0 And chk(tgt) > Max Then
                        Max = chk(tgt)
                        Det = tgt
                    End If
                Next
                tgt = Det
            Else
                Dim Max As Integer = 100
                Dim Det As Integer = 0
                For tgt = 1 To 7
                    If chk(tgt) > 0 And chk(tgt) < Max Then
                        Max = chk(tgt)
                        Det = tgt
                    End If
                Next
                tgt = Det
            End If
        ElseIf Con Then　　　　　　　　　　　　　　　　　　　　　　　　　　'confessカードが1枚の場合
            ' Confess makes witness 7 the culprit regardless of the counts.
            tgt = 7
        Else
            For tgt = 1 To 7
                ' Evidence shifts only a target that has a suspect card. For example, card 25 adds
                ' 7 to witness 1 and raises 16 to 23.
                If Eviw(tgt) > 0 And chk(Eviw(tgt)) > 0 Then 'evidenceカードは参考人が犯人である信頼度を変動させる
                    chk(Eviw(tgt)) += Evit(tgt)
                End If
            Next
            If Not Trk Then 'trickカードがないとき
                If Not Ali Then
                    Dim Max As Integer = 0
                    Dim Det As Integer = 0
                    For tgt = 1 To 7
                        If chk(tgt) > 0 And chk(tgt) > Max Then
                            Max = chk(tgt)
                            Det = tgt
                        End If
                    Next
                    tgt = Det
                Else
                    Dim Max As Integer = 0       '複数側の場合
                    Dim Mxd As Integer = 0
                    Dim Det As Integer = 0
                    Dim Dtd As Integer = 0
                    ' Keeps the top two: Max and Det track the highest, Mxd and Dtd the runner-up.
                    ' With counts 16 (w1), 20 (w3) and 14 (w7), Det becomes 1 after w1, and w3
                    ' pushes witness 1 down to runner-up. 14 beats neither, so witness 1 is
                    ' returned.
                    For tgt = 1 To 7
                        If chk(tgt) > 0 Then
                            If chk(tgt) > Max Then
                                Mxd = Max
                                Dtd = Det
                                Max = chk(tgt)
                                Det = tgt
                            ElseIf chk(tgt) > Mxd Then
                                Mxd = chk(tgt)
                                Dtd = tgt
                            End If
                        End If
                    Next
                    tgt = Dtd
                End If
            Else 'trickカードがある場合
                If Not Ali Then
                    Dim Max As Integer = 100
                    Dim Det As Integer = 0
                    For tgt = 1 To 7
                        If chk(tgt) > 0 And chk(tgt) < Max Then
                            Max = chk(tgt)
                            Det = tgt
                        End If
                    Next
                    tgt = Det
                Else
                    Dim Max As Integer = 100
                    Dim Det As Integer = 0
                    Dim Mxd As Integer = 100
                    Dim Dtd As Integer = 0
                    ' Mirror image for trick and alibi together: Max and Det track the lowest, Mxd
                    ' and Dtd the second lowest. Both start at 100, above any count in the table.
                    For tgt = 1 To 7
                        If chk(tgt) > 0 Then
                            If chk(tgt) < Max Then
                                Mxd = Max
                                Dtd = Det
                                Max = chk(tgt)
                                Det = tgt
                            ElseIf chk(tgt) < Mxd Then
                                Mxd = chk(tgt)
                                Dtd = tgt
                            End If
                        End If
                    Next
                    tgt = Dtd
                End If
            End If
        End If
        Return tgt
    End Function

End Module
