''' <summary>
''' Setup form that loads shared game settings into five rows of controls when shown, hides the rows
''' beyond the chosen player count, and writes every row back to the shared settings when Start is
''' clicked before closing. Levels are stored 1-based at indexes 1 to 5 of the setting arrays, while
''' combo indexes are 0-based.
''' </summary>
Public Class FormSetUp
    Dim CmbAIs() As ComboBox, CmbBluffs() As ComboBox, ChkGuess() As CheckBox, CmbAims() As ComboBox, LblNames() As Label
    Private Sub FormSetUp_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown

        CmbAIs = {CmbAI1, CmbAI2, CmbAI3, CmbAI4, CmbAI5}
        CmbBluffs = {CmbBluff1, CmbBluff2, CmbBluff3, CmbBluff4, CmbBluff5}
        ChkGuess = {ChkGuess1, ChkGuess2, ChkGuess3, ChkGuess4, ChkGuess5}
        CmbAims = {CmbAim1, CmbAim2, CmbAim3, CmbAim4, CmbAim5}
        LblNames = {LblName1, LblName2, LblName3, LblName4, LblName5}


        ' The player count is offset by 3, so 3 players maps to index 0.
        CmbPlayerNum.SelectedIndex = PlayerNum - 3

        For i = 0 To 4

            CmbAIs(i).SelectedIndex = AI_Level(i + 1) - 1
            CmbBluffs(i).SelectedIndex = Bluff_Level(i + 1) - 1
            ChkGuess(i).Checked = UseGuess(i + 1)
            CmbAims(i).SelectedIndex = AIM_Level(i + 1) - 1

        Next
    End Sub


    Private Sub CmbPlayerNum_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CmbPlayerNum.SelectedIndexChanged
        For i = 0 To 4

            ' Shows SelectedIndex + 2 rows, which is one fewer than the player count; index 1 (4
            ' players) shows rows 0 to 2.
            If i < CmbPlayerNum.SelectedIndex + 2 Then
                CmbAIs(i).Visible = True
                CmbBluffs(i).Visible = True
                ChkGuess(i).Visible = True
                CmbAims(i).Visible = True
                LblNames(i).Visible = True
            Else
                CmbAIs(i).Visible = False
                CmbBluffs(i).Visible = False
                ChkGuess(i).Visible = False
                CmbAims(i).Visible = False
                LblNames(i).Visible = False
            End If

        Next


    End Sub

    Private Sub BtnStart_Click(sender As System.Object, e As System.EventArgs) Handles BtnStart.Click
        PlayerNum = CmbPlayerNum.SelectedIndex + 3

        ' Hidden rows are saved as well, so their earlier choices are kept.
        For i = 0 To 4
            AI_Level(i + 1) = CmbAIs(i).SelectedIndex + 1
            Bluff_Level(i + 1) = CmbBluffs(i).SelectedIndex + 1
            UseGuess(i + 1) = ChkGuess(i).Checked
            AIM_Level(i + 1) = CmbAims(i).SelectedIndex + 1
        Next

        Me.Close()
    End Sub

    Private Sub CmbAI_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CmbAI1.SelectedIndexChanged, CmbAI2.SelectedIndexChanged, CmbAI3.SelectedIndexChanged, CmbAI4.SelectedIndexChanged, CmbAI5.SelectedIndexChanged
    End Sub
End Class
