' Starts the program: shows the splash form until it closes, seeds the random generator, and
' copies saved settings for five seats into shared arrays. It then plays rounds until EndGame is
' True. Each round makes a new table form, calls Initial_Proc, shows the setup form, calls SetUpA,
' then runs the table form. At the end it offers to save the settings.
Option Explicit On
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports System.Math


Module Program

    <STAThread()>
    Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(True)
        ' Application.Run blocks until the splash form closes, so the settings are loaded only
        ' after that.
        Application.Run(New FormSplash)
        Randomize()                                                     '毎回違う配札に
        ' Only indices 1 to 5 are filled from settings, one per seat.
        PlayerNum = My.Settings.PlayerNum
        AI_Level(1) = My.Settings.AI_Level1
        AI_Level(2) = My.Settings.AI_Level2
        AI_Level(3) = My.Settings.AI_Level3
        AI_Level(4) = My.Settings.AI_Level4
        AI_Level(5) = My.Settings.AI_Level5
        Bluff_Level(1) = My.Settings.Bluff_Level1
        Bluff_Level(2) = My.Settings.Bluff_Level2
        Bluff_Level(3) = My.Settings.Bluff_Level3
        Bluff_Level(4) = My.Settings.Bluff_Level4
        Bluff_Level(5) = My.Settings.Bluff_Level5
        UseGuess(1) = My.Settings.UseGuess1
        UseGuess(2) = My.Settings.UseGuess2
        UseGuess(3) = My.Settings.UseGuess3
        UseGuess(4) = My.Settings.UseGuess4
        UseGuess(5) = My.Settings.UseGuess5
        AIM_Level(1) = My.Settings.AIM_Level1
        AIM_Level(2) = My.Settings.AIM_Level2
        AIM_Level(3) = My.Settings.AIM_Level3
        AIM_Level(4) = My.Settings.AIM_Level4
        AIM_Level(5) = My.Settings.AIM_Level5
        ' The first round starts from the designed size of FormTable.
        WindowSize = FormTable.Size
        While EndGame = False
            ' A fresh table form is built each round, because a form shown by Application.Run is
            ' closed when that call returns.
            FormPlay = New FormTable()
            Initial_Proc()
            Application.Run(New FormSetUp())
            SetUpA()
            FormPlay.Size = WindowSize
            Application.Run(FormPlay)
            ' The size is kept so the next round's table opens at the size the user last left it.
            WindowSize = FormPlay.Size
        End While
        ' If the user answers No, any changes made during play are not written back.
        If MsgBox("Save Game Settings ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            My.Settings.PlayerNum = PlayerNum
            My.Settings.AI_Level1 = AI_Level(1)
            My.Settings.AI_Level2 = AI_Level(2)
            My.Settings.AI_Level3 = AI_Level(3)
            My.Settings.AI_Level4 = AI_Level(4)
            My.Settings.AI_Level5 = AI_Level(5)
            My.Settings.Bluff_Level1 = Bluff_Level(1)
            My.Settings.Bluff_Level2 = Bluff_Level(2)
            My.Settings.Bluff_Level3 = Bluff_Level(3)
            My.Settings.Bluff_Level4 = Bluff_Level(4)
            My.Settings.Bluff_Level5 = Bluff_Level(5)
            My.Settings.UseGuess1 = UseGuess(1)
            My.Settings.UseGuess2 = UseGuess(2)
            My.Settings.UseGuess3 = UseGuess(3)
            My.Settings.UseGuess4 = UseGuess(4)
            My.Settings.UseGuess5 = UseGuess(5)
            My.Settings.AIM_Level1 = AIM_Level(1)
            My.Settings.AIM_Level2 = AIM_Level(2)
            My.Settings.AIM_Level3 = AIM_Level(3)
            My.Settings.AIM_Level4 = AIM_Level(4)
            My.Settings.AIM_Level5 = AIM_Level(5)
            My.Settings.Save()
        End If

    End Sub
End Module
