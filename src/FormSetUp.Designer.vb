<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSetUp
    Inherits System.Windows.Forms.Form

    'form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSetUp))
        Me.CmbPlayerNum = New System.Windows.Forms.ComboBox()
        Me.BtnStart = New System.Windows.Forms.Button()
        Me.CmbAI1 = New System.Windows.Forms.ComboBox()
        Me.CmbAI2 = New System.Windows.Forms.ComboBox()
        Me.CmbAI3 = New System.Windows.Forms.ComboBox()
        Me.CmbAI4 = New System.Windows.Forms.ComboBox()
        Me.CmbAI5 = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CmbAim5 = New System.Windows.Forms.ComboBox()
        Me.ChkGuess5 = New System.Windows.Forms.CheckBox()
        Me.CmbBluff5 = New System.Windows.Forms.ComboBox()
        Me.LblName5 = New System.Windows.Forms.Label()
        Me.CmbAim4 = New System.Windows.Forms.ComboBox()
        Me.ChkGuess4 = New System.Windows.Forms.CheckBox()
        Me.CmbBluff4 = New System.Windows.Forms.ComboBox()
        Me.LblName4 = New System.Windows.Forms.Label()
        Me.CmbAim3 = New System.Windows.Forms.ComboBox()
        Me.ChkGuess3 = New System.Windows.Forms.CheckBox()
        Me.CmbBluff3 = New System.Windows.Forms.ComboBox()
        Me.CmbAim2 = New System.Windows.Forms.ComboBox()
        Me.ChkGuess2 = New System.Windows.Forms.CheckBox()
        Me.CmbBluff2 = New System.Windows.Forms.ComboBox()
        Me.LblName3 = New System.Windows.Forms.Label()
        Me.LblName2 = New System.Windows.Forms.Label()
        Me.CmbBluff1 = New System.Windows.Forms.ComboBox()
        Me.LblName1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CmbAim1 = New System.Windows.Forms.ComboBox()
        Me.ChkGuess1 = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CmbPlayerNum
        '
        Me.CmbPlayerNum.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPlayerNum.FormattingEnabled = True
        Me.CmbPlayerNum.Items.AddRange(New Object() {"3 Players", "4 Players", "5 Players", "6 Players"})
        Me.CmbPlayerNum.Location = New System.Drawing.Point(85, 28)
        Me.CmbPlayerNum.Name = "CmbPlayerNum"
        Me.CmbPlayerNum.Size = New System.Drawing.Size(87, 20)
        Me.CmbPlayerNum.TabIndex = 0
        '
        'BtnStart
        '
        Me.BtnStart.Location = New System.Drawing.Point(216, 251)
        Me.BtnStart.Name = "BtnStart"
        Me.BtnStart.Size = New System.Drawing.Size(74, 28)
        Me.BtnStart.TabIndex = 1
        Me.BtnStart.Text = "Start"
        Me.BtnStart.UseVisualStyleBackColor = True
        '
        'CmbAI1
        '
        Me.CmbAI1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAI1.FormattingEnabled = True
        Me.CmbAI1.Items.AddRange(New Object() {"Level 1", "Level 2", "Level 3", "Level 4", "Level 5"})
        Me.CmbAI1.Location = New System.Drawing.Point(43, 15)
        Me.CmbAI1.Name = "CmbAI1"
        Me.CmbAI1.Size = New System.Drawing.Size(87, 20)
        Me.CmbAI1.TabIndex = 2
        '
        'CmbAI2
        '
        Me.CmbAI2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAI2.FormattingEnabled = True
        Me.CmbAI2.Items.AddRange(New Object() {"Level 1", "Level 2", "Level 3", "Level 4", "Level 5"})
        Me.CmbAI2.Location = New System.Drawing.Point(43, 41)
        Me.CmbAI2.Name = "CmbAI2"
        Me.CmbAI2.Size = New System.Drawing.Size(87, 20)
        Me.CmbAI2.TabIndex = 3
        '
        'CmbAI3
        '
        Me.CmbAI3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAI3.FormattingEnabled = True
        Me.CmbAI3.Items.AddRange(New Object() {"Level 1", "Level 2", "Level 3", "Level 4", "Level 5"})
        Me.CmbAI3.Location = New System.Drawing.Point(43, 67)
        Me.CmbAI3.Name = "CmbAI3"
        Me.CmbAI3.Size = New System.Drawing.Size(87, 20)
        Me.CmbAI3.TabIndex = 4
        '
        'CmbAI4
        '
        Me.CmbAI4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAI4.FormattingEnabled = True
        Me.CmbAI4.Items.AddRange(New Object() {"Level 1", "Level 2", "Level 3", "Level 4", "Level 5"})
        Me.CmbAI4.Location = New System.Drawing.Point(43, 93)
        Me.CmbAI4.Name = "CmbAI4"
        Me.CmbAI4.Size = New System.Drawing.Size(87, 20)
        Me.CmbAI4.TabIndex = 5
        '
        'CmbAI5
        '
        Me.CmbAI5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAI5.FormattingEnabled = True
        Me.CmbAI5.Items.AddRange(New Object() {"Level 1", "Level 2", "Level 3", "Level 4", "Level 5"})
        Me.CmbAI5.Location = New System.Drawing.Point(43, 119)
        Me.CmbAI5.Name = "CmbAI5"
        Me.CmbAI5.Size = New System.Drawing.Size(87, 20)
        Me.CmbAI5.TabIndex = 6
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 0.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.CmbAim5, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.ChkGuess5, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbBluff5, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.LblName5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbAim4, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.ChkGuess4, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbBluff4, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.LblName4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbAim3, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ChkGuess3, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbBluff3, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbAim2, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.ChkGuess2, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbBluff2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.LblName3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.LblName2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbBluff1, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.LblName1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbAI1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbAI5, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbAI2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbAI4, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbAI3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CmbAim1, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.ChkGuess1, 3, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(21, 82)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 6
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(269, 142)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'CmbAim5
        '
        Me.CmbAim5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAim5.FormattingEnabled = True
        Me.CmbAim5.Items.AddRange(New Object() {"Point", "Rank", "Top"})
        Me.CmbAim5.Location = New System.Drawing.Point(272, 119)
        Me.CmbAim5.Name = "CmbAim5"
        Me.CmbAim5.Size = New System.Drawing.Size(1, 20)
        Me.CmbAim5.TabIndex = 31
        '
        'ChkGuess5
        '
        Me.ChkGuess5.AutoSize = True
        Me.ChkGuess5.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkGuess5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChkGuess5.Location = New System.Drawing.Point(229, 119)
        Me.ChkGuess5.Name = "ChkGuess5"
        Me.ChkGuess5.Size = New System.Drawing.Size(37, 20)
        Me.ChkGuess5.TabIndex = 30
        Me.ChkGuess5.UseVisualStyleBackColor = True
        '
        'CmbBluff5
        '
        Me.CmbBluff5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBluff5.FormattingEnabled = True
        Me.CmbBluff5.Items.AddRange(New Object() {"Never", "Rarely", "Sametimes", "Frequently", "Useally"})
        Me.CmbBluff5.Location = New System.Drawing.Point(136, 119)
        Me.CmbBluff5.Name = "CmbBluff5"
        Me.CmbBluff5.Size = New System.Drawing.Size(87, 20)
        Me.CmbBluff5.TabIndex = 29
        '
        'LblName5
        '
        Me.LblName5.AutoSize = True
        Me.LblName5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblName5.Location = New System.Drawing.Point(3, 116)
        Me.LblName5.Name = "LblName5"
        Me.LblName5.Size = New System.Drawing.Size(34, 26)
        Me.LblName5.TabIndex = 28
        Me.LblName5.Text = "Bot5"
        Me.LblName5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CmbAim4
        '
        Me.CmbAim4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAim4.FormattingEnabled = True
        Me.CmbAim4.Items.AddRange(New Object() {"Point", "Rank", "Top"})
        Me.CmbAim4.Location = New System.Drawing.Point(272, 93)
        Me.CmbAim4.Name = "CmbAim4"
        Me.CmbAim4.Size = New System.Drawing.Size(1, 20)
        Me.CmbAim4.TabIndex = 27
        '
        'ChkGuess4
        '
        Me.ChkGuess4.AutoSize = True
        Me.ChkGuess4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkGuess4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChkGuess4.Location = New System.Drawing.Point(229, 93)
        Me.ChkGuess4.Name = "ChkGuess4"
        Me.ChkGuess4.Size = New System.Drawing.Size(37, 20)
        Me.ChkGuess4.TabIndex = 26
        Me.ChkGuess4.UseVisualStyleBackColor = True
        '
        'CmbBluff4
        '
        Me.CmbBluff4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBluff4.FormattingEnabled = True
        Me.CmbBluff4.Items.AddRange(New Object() {"Never", "Rarely", "Sametimes", "Frequently", "Useally"})
        Me.CmbBluff4.Location = New System.Drawing.Point(136, 93)
        Me.CmbBluff4.Name = "CmbBluff4"
        Me.CmbBluff4.Size = New System.Drawing.Size(87, 20)
        Me.CmbBluff4.TabIndex = 25
        '
        'LblName4
        '
        Me.LblName4.AutoSize = True
        Me.LblName4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblName4.Location = New System.Drawing.Point(3, 90)
        Me.LblName4.Name = "LblName4"
        Me.LblName4.Size = New System.Drawing.Size(34, 26)
        Me.LblName4.TabIndex = 24
        Me.LblName4.Text = "Bot4"
        Me.LblName4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CmbAim3
        '
        Me.CmbAim3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAim3.FormattingEnabled = True
        Me.CmbAim3.Items.AddRange(New Object() {"Point", "Rank", "Top"})
        Me.CmbAim3.Location = New System.Drawing.Point(272, 67)
        Me.CmbAim3.Name = "CmbAim3"
        Me.CmbAim3.Size = New System.Drawing.Size(1, 20)
        Me.CmbAim3.TabIndex = 23
        '
        'ChkGuess3
        '
        Me.ChkGuess3.AutoSize = True
        Me.ChkGuess3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkGuess3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChkGuess3.Location = New System.Drawing.Point(229, 67)
        Me.ChkGuess3.Name = "ChkGuess3"
        Me.ChkGuess3.Size = New System.Drawing.Size(37, 20)
        Me.ChkGuess3.TabIndex = 22
        Me.ChkGuess3.UseVisualStyleBackColor = True
        '
        'CmbBluff3
        '
        Me.CmbBluff3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBluff3.FormattingEnabled = True
        Me.CmbBluff3.Items.AddRange(New Object() {"Never", "Rarely", "Sametimes", "Frequently", "Useally"})
        Me.CmbBluff3.Location = New System.Drawing.Point(136, 67)
        Me.CmbBluff3.Name = "CmbBluff3"
        Me.CmbBluff3.Size = New System.Drawing.Size(87, 20)
        Me.CmbBluff3.TabIndex = 21
        '
        'CmbAim2
        '
        Me.CmbAim2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAim2.FormattingEnabled = True
        Me.CmbAim2.Items.AddRange(New Object() {"Point", "Rank", "Top"})
        Me.CmbAim2.Location = New System.Drawing.Point(272, 41)
        Me.CmbAim2.Name = "CmbAim2"
        Me.CmbAim2.Size = New System.Drawing.Size(1, 20)
        Me.CmbAim2.TabIndex = 20
        '
        'ChkGuess2
        '
        Me.ChkGuess2.AutoSize = True
        Me.ChkGuess2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkGuess2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChkGuess2.Location = New System.Drawing.Point(229, 41)
        Me.ChkGuess2.Name = "ChkGuess2"
        Me.ChkGuess2.Size = New System.Drawing.Size(37, 20)
        Me.ChkGuess2.TabIndex = 19
        Me.ChkGuess2.UseVisualStyleBackColor = True
        '
        'CmbBluff2
        '
        Me.CmbBluff2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBluff2.FormattingEnabled = True
        Me.CmbBluff2.Items.AddRange(New Object() {"Never", "Rarely", "Sametimes", "Frequently", "Useally"})
        Me.CmbBluff2.Location = New System.Drawing.Point(136, 41)
        Me.CmbBluff2.Name = "CmbBluff2"
        Me.CmbBluff2.Size = New System.Drawing.Size(87, 20)
        Me.CmbBluff2.TabIndex = 18
        '
        'LblName3
        '
        Me.LblName3.AutoSize = True
        Me.LblName3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblName3.Location = New System.Drawing.Point(3, 64)
        Me.LblName3.Name = "LblName3"
        Me.LblName3.Size = New System.Drawing.Size(34, 26)
        Me.LblName3.TabIndex = 17
        Me.LblName3.Text = "Bot3"
        Me.LblName3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblName2
        '
        Me.LblName2.AutoSize = True
        Me.LblName2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblName2.Location = New System.Drawing.Point(3, 38)
        Me.LblName2.Name = "LblName2"
        Me.LblName2.Size = New System.Drawing.Size(34, 26)
        Me.LblName2.TabIndex = 16
        Me.LblName2.Text = "Bot2"
        Me.LblName2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CmbBluff1
        '
        Me.CmbBluff1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBluff1.FormattingEnabled = True
        Me.CmbBluff1.Items.AddRange(New Object() {"Never", "Rarely", "Sametimes", "Frequently", "Useally"})
        Me.CmbBluff1.Location = New System.Drawing.Point(136, 15)
        Me.CmbBluff1.Name = "CmbBluff1"
        Me.CmbBluff1.Size = New System.Drawing.Size(87, 20)
        Me.CmbBluff1.TabIndex = 13
        '
        'LblName1
        '
        Me.LblName1.AutoSize = True
        Me.LblName1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblName1.Location = New System.Drawing.Point(3, 12)
        Me.LblName1.Name = "LblName1"
        Me.LblName1.Size = New System.Drawing.Size(34, 26)
        Me.LblName1.TabIndex = 12
        Me.LblName1.Text = "Bot1"
        Me.LblName1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(272, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(1, 12)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "Aim"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(229, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 12)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Guess"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(136, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 12)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "Bluff"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(43, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(16, 12)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "AI"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(34, 12)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Name"
        '
        'CmbAim1
        '
        Me.CmbAim1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAim1.FormattingEnabled = True
        Me.CmbAim1.Items.AddRange(New Object() {"Point", "Rank", "Top"})
        Me.CmbAim1.Location = New System.Drawing.Point(272, 15)
        Me.CmbAim1.Name = "CmbAim1"
        Me.CmbAim1.Size = New System.Drawing.Size(1, 20)
        Me.CmbAim1.TabIndex = 14
        '
        'ChkGuess1
        '
        Me.ChkGuess1.AutoSize = True
        Me.ChkGuess1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkGuess1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ChkGuess1.Location = New System.Drawing.Point(229, 15)
        Me.ChkGuess1.Name = "ChkGuess1"
        Me.ChkGuess1.Size = New System.Drawing.Size(37, 20)
        Me.ChkGuess1.TabIndex = 15
        Me.ChkGuess1.UseVisualStyleBackColor = True
        '
        'FormSetUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(333, 291)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.BtnStart)
        Me.Controls.Add(Me.CmbPlayerNum)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormSetUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SetUp"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmbPlayerNum As System.Windows.Forms.ComboBox
    Friend WithEvents BtnStart As System.Windows.Forms.Button
    Friend WithEvents CmbAI1 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbAI2 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbAI3 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbAI4 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbAI5 As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents LblName1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmbBluff1 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbAim1 As System.Windows.Forms.ComboBox
    Friend WithEvents ChkGuess1 As System.Windows.Forms.CheckBox
    Friend WithEvents CmbAim5 As System.Windows.Forms.ComboBox
    Friend WithEvents ChkGuess5 As System.Windows.Forms.CheckBox
    Friend WithEvents CmbBluff5 As System.Windows.Forms.ComboBox
    Friend WithEvents LblName5 As System.Windows.Forms.Label
    Friend WithEvents CmbAim4 As System.Windows.Forms.ComboBox
    Friend WithEvents ChkGuess4 As System.Windows.Forms.CheckBox
    Friend WithEvents CmbBluff4 As System.Windows.Forms.ComboBox
    Friend WithEvents LblName4 As System.Windows.Forms.Label
    Friend WithEvents CmbAim3 As System.Windows.Forms.ComboBox
    Friend WithEvents ChkGuess3 As System.Windows.Forms.CheckBox
    Friend WithEvents CmbBluff3 As System.Windows.Forms.ComboBox
    Friend WithEvents CmbAim2 As System.Windows.Forms.ComboBox
    Friend WithEvents ChkGuess2 As System.Windows.Forms.CheckBox
    Friend WithEvents CmbBluff2 As System.Windows.Forms.ComboBox
    Friend WithEvents LblName3 As System.Windows.Forms.Label
    Friend WithEvents LblName2 As System.Windows.Forms.Label

End Class
