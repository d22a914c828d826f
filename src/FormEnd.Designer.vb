<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormEnd
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblRank6 = New System.Windows.Forms.Label()
        Me.lblRank5 = New System.Windows.Forms.Label()
        Me.lblRank4 = New System.Windows.Forms.Label()
        Me.lblRank3 = New System.Windows.Forms.Label()
        Me.lblRank2 = New System.Windows.Forms.Label()
        Me.lblRank1 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lblScore3_6 = New System.Windows.Forms.Label()
        Me.lblScore3_5 = New System.Windows.Forms.Label()
        Me.lblScore3_4 = New System.Windows.Forms.Label()
        Me.lblScore3_3 = New System.Windows.Forms.Label()
        Me.lblScore3_2 = New System.Windows.Forms.Label()
        Me.lblScore3_1 = New System.Windows.Forms.Label()
        Me.lblScore2_6 = New System.Windows.Forms.Label()
        Me.lblScore2_5 = New System.Windows.Forms.Label()
        Me.lblScore2_4 = New System.Windows.Forms.Label()
        Me.lblScore2_3 = New System.Windows.Forms.Label()
        Me.lblScore2_2 = New System.Windows.Forms.Label()
        Me.lblScore2_1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblGT6 = New System.Windows.Forms.Label()
        Me.lblScore1_6 = New System.Windows.Forms.Label()
        Me.lblPlayer6 = New System.Windows.Forms.Label()
        Me.lblGT5 = New System.Windows.Forms.Label()
        Me.lblScore1_5 = New System.Windows.Forms.Label()
        Me.lblPlayer5 = New System.Windows.Forms.Label()
        Me.lblGT4 = New System.Windows.Forms.Label()
        Me.lblScore1_4 = New System.Windows.Forms.Label()
        Me.lblPlayer4 = New System.Windows.Forms.Label()
        Me.lblGT3 = New System.Windows.Forms.Label()
        Me.lblScore1_3 = New System.Windows.Forms.Label()
        Me.lblPlayer3 = New System.Windows.Forms.Label()
        Me.lblGT2 = New System.Windows.Forms.Label()
        Me.lblScore1_2 = New System.Windows.Forms.Label()
        Me.lblPlayer2 = New System.Windows.Forms.Label()
        Me.lblGT1 = New System.Windows.Forms.Label()
        Me.lblScore1_1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lblPlayer1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btnEnd = New System.Windows.Forms.Button()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel1, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(784, 309)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 6
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRank6, 5, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRank5, 5, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRank4, 5, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRank3, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRank2, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRank1, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label18, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore3_6, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore3_5, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore3_4, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore3_3, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore3_2, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore3_1, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore2_6, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore2_5, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore2_4, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore2_3, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore2_2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore2_1, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGT6, 4, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore1_6, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlayer6, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGT5, 4, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore1_5, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlayer5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGT4, 4, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore1_4, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlayer4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGT3, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore1_3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlayer3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGT2, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore1_2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlayer2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGT1, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore1_1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlayer1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 4, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(629, 157)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblRank6
        '
        Me.lblRank6.AutoSize = True
        Me.lblRank6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRank6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRank6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRank6.Location = New System.Drawing.Point(565, 135)
        Me.lblRank6.Margin = New System.Windows.Forms.Padding(1)
        Me.lblRank6.Name = "lblRank6"
        Me.lblRank6.Size = New System.Drawing.Size(63, 21)
        Me.lblRank6.TabIndex = 47
        Me.lblRank6.Text = "Label5"
        '
        'lblRank5
        '
        Me.lblRank5.AutoSize = True
        Me.lblRank5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRank5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRank5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRank5.Location = New System.Drawing.Point(565, 112)
        Me.lblRank5.Margin = New System.Windows.Forms.Padding(1)
        Me.lblRank5.Name = "lblRank5"
        Me.lblRank5.Size = New System.Drawing.Size(63, 21)
        Me.lblRank5.TabIndex = 46
        Me.lblRank5.Text = "Label5"
        '
        'lblRank4
        '
        Me.lblRank4.AutoSize = True
        Me.lblRank4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRank4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRank4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRank4.Location = New System.Drawing.Point(565, 89)
        Me.lblRank4.Margin = New System.Windows.Forms.Padding(1)
        Me.lblRank4.Name = "lblRank4"
        Me.lblRank4.Size = New System.Drawing.Size(63, 21)
        Me.lblRank4.TabIndex = 45
        Me.lblRank4.Text = "Label5"
        '
        'lblRank3
        '
        Me.lblRank3.AutoSize = True
        Me.lblRank3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRank3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRank3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRank3.Location = New System.Drawing.Point(565, 66)
        Me.lblRank3.Margin = New System.Windows.Forms.Padding(1)
        Me.lblRank3.Name = "lblRank3"
        Me.lblRank3.Size = New System.Drawing.Size(63, 21)
        Me.lblRank3.TabIndex = 44
        Me.lblRank3.Text = "Label5"
        '
        'lblRank2
        '
        Me.lblRank2.AutoSize = True
        Me.lblRank2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRank2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRank2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRank2.Location = New System.Drawing.Point(565, 43)
        Me.lblRank2.Margin = New System.Windows.Forms.Padding(1)
        Me.lblRank2.Name = "lblRank2"
        Me.lblRank2.Size = New System.Drawing.Size(63, 21)
        Me.lblRank2.TabIndex = 43
        Me.lblRank2.Text = "Label5"
        '
        'lblRank1
        '
        Me.lblRank1.AutoSize = True
        Me.lblRank1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRank1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRank1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRank1.Location = New System.Drawing.Point(565, 20)
        Me.lblRank1.Margin = New System.Windows.Forms.Padding(1)
        Me.lblRank1.Name = "lblRank1"
        Me.lblRank1.Size = New System.Drawing.Size(63, 21)
        Me.lblRank1.TabIndex = 42
        Me.lblRank1.Text = "Label5"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(567, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(49, 19)
        Me.Label18.TabIndex = 41
        Me.Label18.Text = "Rank"
        '
        'lblScore3_6
        '
        Me.lblScore3_6.AutoSize = True
        Me.lblScore3_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore3_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore3_6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore3_6.Location = New System.Drawing.Point(327, 135)
        Me.lblScore3_6.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore3_6.Name = "lblScore3_6"
        Me.lblScore3_6.Size = New System.Drawing.Size(128, 21)
        Me.lblScore3_6.TabIndex = 40
        Me.lblScore3_6.Text = "Label5"
        '
        'lblScore3_5
        '
        Me.lblScore3_5.AutoSize = True
        Me.lblScore3_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore3_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore3_5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore3_5.Location = New System.Drawing.Point(327, 112)
        Me.lblScore3_5.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore3_5.Name = "lblScore3_5"
        Me.lblScore3_5.Size = New System.Drawing.Size(128, 21)
        Me.lblScore3_5.TabIndex = 39
        Me.lblScore3_5.Text = "Label5"
        '
        'lblScore3_4
        '
        Me.lblScore3_4.AutoSize = True
        Me.lblScore3_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore3_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore3_4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore3_4.Location = New System.Drawing.Point(327, 89)
        Me.lblScore3_4.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore3_4.Name = "lblScore3_4"
        Me.lblScore3_4.Size = New System.Drawing.Size(128, 21)
        Me.lblScore3_4.TabIndex = 38
        Me.lblScore3_4.Text = "Label5"
        '
        'lblScore3_3
        '
        Me.lblScore3_3.AutoSize = True
        Me.lblScore3_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore3_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore3_3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore3_3.Location = New System.Drawing.Point(327, 66)
        Me.lblScore3_3.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore3_3.Name = "lblScore3_3"
        Me.lblScore3_3.Size = New System.Drawing.Size(128, 21)
        Me.lblScore3_3.TabIndex = 37
        Me.lblScore3_3.Text = "Label5"
        '
        'lblScore3_2
        '
        Me.lblScore3_2.AutoSize = True
        Me.lblScore3_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore3_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore3_2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore3_2.Location = New System.Drawing.Point(327, 43)
        Me.lblScore3_2.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore3_2.Name = "lblScore3_2"
        Me.lblScore3_2.Size = New System.Drawing.Size(128, 21)
        Me.lblScore3_2.TabIndex = 36
        Me.lblScore3_2.Text = "Label5"
        '
        'lblScore3_1
        '
        Me.lblScore3_1.AutoSize = True
        Me.lblScore3_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore3_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore3_1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore3_1.Location = New System.Drawing.Point(327, 20)
        Me.lblScore3_1.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore3_1.Name = "lblScore3_1"
        Me.lblScore3_1.Size = New System.Drawing.Size(128, 21)
        Me.lblScore3_1.TabIndex = 35
        Me.lblScore3_1.Text = "Label5"
        '
        'lblScore2_6
        '
        Me.lblScore2_6.AutoSize = True
        Me.lblScore2_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore2_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore2_6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore2_6.Location = New System.Drawing.Point(197, 135)
        Me.lblScore2_6.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore2_6.Name = "lblScore2_6"
        Me.lblScore2_6.Size = New System.Drawing.Size(128, 21)
        Me.lblScore2_6.TabIndex = 34
        Me.lblScore2_6.Text = "Label5"
        '
        'lblScore2_5
        '
        Me.lblScore2_5.AutoSize = True
        Me.lblScore2_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore2_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore2_5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore2_5.Location = New System.Drawing.Point(197, 112)
        Me.lblScore2_5.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore2_5.Name = "lblScore2_5"
        Me.lblScore2_5.Size = New System.Drawing.Size(128, 21)
        Me.lblScore2_5.TabIndex = 33
        Me.lblScore2_5.Text = "Label5"
        '
        'lblScore2_4
        '
        Me.lblScore2_4.AutoSize = True
        Me.lblScore2_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore2_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore2_4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore2_4.Location = New System.Drawing.Point(197, 89)
        Me.lblScore2_4.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore2_4.Name = "lblScore2_4"
        Me.lblScore2_4.Size = New System.Drawing.Size(128, 21)
        Me.lblScore2_4.TabIndex = 32
        Me.lblScore2_4.Text = "Label5"
        '
        'lblScore2_3
        '
        Me.lblScore2_3.AutoSize = True
        Me.lblScore2_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore2_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore2_3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore2_3.Location = New System.Drawing.Point(197, 66)
        Me.lblScore2_3.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore2_3.Name = "lblScore2_3"
        Me.lblScore2_3.Size = New System.Drawing.Size(128, 21)
        Me.lblScore2_3.TabIndex = 31
        Me.lblScore2_3.Text = "Label5"
        '
        'lblScore2_2
        '
        Me.lblScore2_2.AutoSize = True
        Me.lblScore2_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore2_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore2_2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore2_2.Location = New System.Drawing.Point(197, 43)
        Me.lblScore2_2.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore2_2.Name = "lblScore2_2"
        Me.lblScore2_2.Size = New System.Drawing.Size(128, 21)
        Me.lblScore2_2.TabIndex = 30
        Me.lblScore2_2.Text = "Label5"
        '
        'lblScore2_1
        '
        Me.lblScore2_1.AutoSize = True
        Me.lblScore2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore2_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore2_1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore2_1.Location = New System.Drawing.Point(197, 20)
        Me.lblScore2_1.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore2_1.Name = "lblScore2_1"
        Me.lblScore2_1.Size = New System.Drawing.Size(128, 21)
        Me.lblScore2_1.TabIndex = 29
        Me.lblScore2_1.Text = "Label5"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(329, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 19)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Round3 Score"
        '
        'lblGT6
        '
        Me.lblGT6.AutoSize = True
        Me.lblGT6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGT6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGT6.Location = New System.Drawing.Point(457, 135)
        Me.lblGT6.Margin = New System.Windows.Forms.Padding(1)
        Me.lblGT6.Name = "lblGT6"
        Me.lblGT6.Size = New System.Drawing.Size(106, 21)
        Me.lblGT6.TabIndex = 27
        Me.lblGT6.Text = "Label5"
        Me.lblGT6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblScore1_6
        '
        Me.lblScore1_6.AutoSize = True
        Me.lblScore1_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore1_6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore1_6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore1_6.Location = New System.Drawing.Point(67, 135)
        Me.lblScore1_6.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore1_6.Name = "lblScore1_6"
        Me.lblScore1_6.Size = New System.Drawing.Size(128, 21)
        Me.lblScore1_6.TabIndex = 25
        Me.lblScore1_6.Text = "Label5"
        '
        'lblPlayer6
        '
        Me.lblPlayer6.AutoSize = True
        Me.lblPlayer6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPlayer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlayer6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlayer6.Location = New System.Drawing.Point(1, 135)
        Me.lblPlayer6.Margin = New System.Windows.Forms.Padding(1)
        Me.lblPlayer6.Name = "lblPlayer6"
        Me.lblPlayer6.Size = New System.Drawing.Size(64, 21)
        Me.lblPlayer6.TabIndex = 24
        Me.lblPlayer6.Text = "Label5"
        '
        'lblGT5
        '
        Me.lblGT5.AutoSize = True
        Me.lblGT5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGT5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGT5.Location = New System.Drawing.Point(457, 112)
        Me.lblGT5.Margin = New System.Windows.Forms.Padding(1)
        Me.lblGT5.Name = "lblGT5"
        Me.lblGT5.Size = New System.Drawing.Size(106, 21)
        Me.lblGT5.TabIndex = 23
        Me.lblGT5.Text = "Label5"
        Me.lblGT5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblScore1_5
        '
        Me.lblScore1_5.AutoSize = True
        Me.lblScore1_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore1_5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore1_5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore1_5.Location = New System.Drawing.Point(67, 112)
        Me.lblScore1_5.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore1_5.Name = "lblScore1_5"
        Me.lblScore1_5.Size = New System.Drawing.Size(128, 21)
        Me.lblScore1_5.TabIndex = 21
        Me.lblScore1_5.Text = "Label5"
        '
        'lblPlayer5
        '
        Me.lblPlayer5.AutoSize = True
        Me.lblPlayer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPlayer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlayer5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlayer5.Location = New System.Drawing.Point(1, 112)
        Me.lblPlayer5.Margin = New System.Windows.Forms.Padding(1)
        Me.lblPlayer5.Name = "lblPlayer5"
        Me.lblPlayer5.Size = New System.Drawing.Size(64, 21)
        Me.lblPlayer5.TabIndex = 20
        Me.lblPlayer5.Text = "Label5"
        '
        'lblGT4
        '
        Me.lblGT4.AutoSize = True
        Me.lblGT4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGT4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGT4.Location = New System.Drawing.Point(457, 89)
        Me.lblGT4.Margin = New System.Windows.Forms.Padding(1)
        Me.lblGT4.Name = "lblGT4"
        Me.lblGT4.Size = New System.Drawing.Size(106, 21)
        Me.lblGT4.TabIndex = 19
        Me.lblGT4.Text = "Label5"
        Me.lblGT4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblScore1_4
        '
        Me.lblScore1_4.AutoSize = True
        Me.lblScore1_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore1_4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore1_4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore1_4.Location = New System.Drawing.Point(67, 89)
        Me.lblScore1_4.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore1_4.Name = "lblScore1_4"
        Me.lblScore1_4.Size = New System.Drawing.Size(128, 21)
        Me.lblScore1_4.TabIndex = 17
        Me.lblScore1_4.Text = "Label5"
        '
        'lblPlayer4
        '
        Me.lblPlayer4.AutoSize = True
        Me.lblPlayer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPlayer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlayer4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlayer4.Location = New System.Drawing.Point(1, 89)
        Me.lblPlayer4.Margin = New System.Windows.Forms.Padding(1)
        Me.lblPlayer4.Name = "lblPlayer4"
        Me.lblPlayer4.Size = New System.Drawing.Size(64, 21)
        Me.lblPlayer4.TabIndex = 16
        Me.lblPlayer4.Text = "Label5"
        '
        'lblGT3
        '
        Me.lblGT3.AutoSize = True
        Me.lblGT3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGT3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGT3.Location = New System.Drawing.Point(457, 66)
        Me.lblGT3.Margin = New System.Windows.Forms.Padding(1)
        Me.lblGT3.Name = "lblGT3"
        Me.lblGT3.Size = New System.Drawing.Size(106, 21)
        Me.lblGT3.TabIndex = 15
        Me.lblGT3.Text = "Label5"
        Me.lblGT3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblScore1_3
        '
        Me.lblScore1_3.AutoSize = True
        Me.lblScore1_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore1_3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore1_3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore1_3.Location = New System.Drawing.Point(67, 66)
        Me.lblScore1_3.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore1_3.Name = "lblScore1_3"
        Me.lblScore1_3.Size = New System.Drawing.Size(128, 21)
        Me.lblScore1_3.TabIndex = 13
        Me.lblScore1_3.Text = "Label5"
        '
        'lblPlayer3
        '
        Me.lblPlayer3.AutoSize = True
        Me.lblPlayer3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPlayer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlayer3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlayer3.Location = New System.Drawing.Point(1, 66)
        Me.lblPlayer3.Margin = New System.Windows.Forms.Padding(1)
        Me.lblPlayer3.Name = "lblPlayer3"
        Me.lblPlayer3.Size = New System.Drawing.Size(64, 21)
        Me.lblPlayer3.TabIndex = 12
        Me.lblPlayer3.Text = "Label5"
        '
        'lblGT2
        '
        Me.lblGT2.AutoSize = True
        Me.lblGT2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGT2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGT2.Location = New System.Drawing.Point(457, 43)
        Me.lblGT2.Margin = New System.Windows.Forms.Padding(1)
        Me.lblGT2.Name = "lblGT2"
        Me.lblGT2.Size = New System.Drawing.Size(106, 21)
        Me.lblGT2.TabIndex = 11
        Me.lblGT2.Text = "Label5"
        Me.lblGT2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblScore1_2
        '
        Me.lblScore1_2.AutoSize = True
        Me.lblScore1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore1_2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore1_2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore1_2.Location = New System.Drawing.Point(67, 43)
        Me.lblScore1_2.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore1_2.Name = "lblScore1_2"
        Me.lblScore1_2.Size = New System.Drawing.Size(128, 21)
        Me.lblScore1_2.TabIndex = 9
        Me.lblScore1_2.Text = "Label5"
        '
        'lblPlayer2
        '
        Me.lblPlayer2.AutoSize = True
        Me.lblPlayer2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPlayer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlayer2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlayer2.Location = New System.Drawing.Point(1, 43)
        Me.lblPlayer2.Margin = New System.Windows.Forms.Padding(1)
        Me.lblPlayer2.Name = "lblPlayer2"
        Me.lblPlayer2.Size = New System.Drawing.Size(64, 21)
        Me.lblPlayer2.TabIndex = 8
        Me.lblPlayer2.Text = "Label5"
        '
        'lblGT1
        '
        Me.lblGT1.AutoSize = True
        Me.lblGT1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGT1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGT1.Location = New System.Drawing.Point(457, 20)
        Me.lblGT1.Margin = New System.Windows.Forms.Padding(1)
        Me.lblGT1.Name = "lblGT1"
        Me.lblGT1.Size = New System.Drawing.Size(106, 21)
        Me.lblGT1.TabIndex = 7
        Me.lblGT1.Text = "Label5"
        Me.lblGT1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblScore1_1
        '
        Me.lblScore1_1.AutoSize = True
        Me.lblScore1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore1_1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore1_1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore1_1.Location = New System.Drawing.Point(67, 20)
        Me.lblScore1_1.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore1_1.Name = "lblScore1_1"
        Me.lblScore1_1.Size = New System.Drawing.Size(128, 21)
        Me.lblScore1_1.TabIndex = 5
        Me.lblScore1_1.Text = "Label5"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Player"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(69, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Round1 Score"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(199, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(124, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Round2 Score"
        '
        'lblPlayer1
        '
        Me.lblPlayer1.AutoSize = True
        Me.lblPlayer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblPlayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblPlayer1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblPlayer1.Location = New System.Drawing.Point(1, 20)
        Me.lblPlayer1.Margin = New System.Windows.Forms.Padding(1)
        Me.lblPlayer1.Name = "lblPlayer1"
        Me.lblPlayer1.Size = New System.Drawing.Size(64, 21)
        Me.lblPlayer1.TabIndex = 4
        Me.lblPlayer1.Text = "Label5"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(459, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Game Total"
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.AutoSize = True
        Me.FlowLayoutPanel1.Controls.Add(Me.btnEnd)
        Me.FlowLayoutPanel1.Controls.Add(Me.btnNext)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.RightToLeft
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 166)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(778, 40)
        Me.FlowLayoutPanel1.TabIndex = 1
        '
        'btnEnd
        '
        Me.btnEnd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnEnd.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnEnd.Location = New System.Drawing.Point(667, 3)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(108, 34)
        Me.btnEnd.TabIndex = 1
        Me.btnEnd.Text = "End Game"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnNext.Location = New System.Drawing.Point(553, 3)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(108, 34)
        Me.btnNext.TabIndex = 2
        Me.btnNext.Text = "Next Game"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'FormEnd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(784, 309)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Name = "FormEnd"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Game_Result"
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblGT6 As System.Windows.Forms.Label
    Friend WithEvents lblScore1_6 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer6 As System.Windows.Forms.Label
    Friend WithEvents lblGT5 As System.Windows.Forms.Label
    Friend WithEvents lblScore1_5 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer5 As System.Windows.Forms.Label
    Friend WithEvents lblGT4 As System.Windows.Forms.Label
    Friend WithEvents lblScore1_4 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer4 As System.Windows.Forms.Label
    Friend WithEvents lblGT3 As System.Windows.Forms.Label
    Friend WithEvents lblScore1_3 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer3 As System.Windows.Forms.Label
    Friend WithEvents lblGT2 As System.Windows.Forms.Label
    Friend WithEvents lblScore1_2 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer2 As System.Windows.Forms.Label
    Friend WithEvents lblScore1_1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer1 As System.Windows.Forms.Label
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents lblGT1 As System.Windows.Forms.Label
    Friend WithEvents lblRank6 As System.Windows.Forms.Label
    Friend WithEvents lblRank5 As System.Windows.Forms.Label
    Friend WithEvents lblRank4 As System.Windows.Forms.Label
    Friend WithEvents lblRank3 As System.Windows.Forms.Label
    Friend WithEvents lblRank2 As System.Windows.Forms.Label
    Friend WithEvents lblRank1 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lblScore3_6 As System.Windows.Forms.Label
    Friend WithEvents lblScore3_5 As System.Windows.Forms.Label
    Friend WithEvents lblScore3_4 As System.Windows.Forms.Label
    Friend WithEvents lblScore3_3 As System.Windows.Forms.Label
    Friend WithEvents lblScore3_2 As System.Windows.Forms.Label
    Friend WithEvents lblScore3_1 As System.Windows.Forms.Label
    Friend WithEvents lblScore2_6 As System.Windows.Forms.Label
    Friend WithEvents lblScore2_5 As System.Windows.Forms.Label
    Friend WithEvents lblScore2_4 As System.Windows.Forms.Label
    Friend WithEvents lblScore2_3 As System.Windows.Forms.Label
    Friend WithEvents lblScore2_2 As System.Windows.Forms.Label
    Friend WithEvents lblScore2_1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
