<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormPoint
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.lblGT6 = New System.Windows.Forms.Label()
        Me.lblRT6 = New System.Windows.Forms.Label()
        Me.lblScore6 = New System.Windows.Forms.Label()
        Me.lblPlayer6 = New System.Windows.Forms.Label()
        Me.lblGT5 = New System.Windows.Forms.Label()
        Me.lblRT5 = New System.Windows.Forms.Label()
        Me.lblScore5 = New System.Windows.Forms.Label()
        Me.lblPlayer5 = New System.Windows.Forms.Label()
        Me.lblGT4 = New System.Windows.Forms.Label()
        Me.lblRT4 = New System.Windows.Forms.Label()
        Me.lblScore4 = New System.Windows.Forms.Label()
        Me.lblPlayer4 = New System.Windows.Forms.Label()
        Me.lblGT3 = New System.Windows.Forms.Label()
        Me.lblRT3 = New System.Windows.Forms.Label()
        Me.lblScore3 = New System.Windows.Forms.Label()
        Me.lblPlayer3 = New System.Windows.Forms.Label()
        Me.lblGT2 = New System.Windows.Forms.Label()
        Me.lblRT2 = New System.Windows.Forms.Label()
        Me.lblScore2 = New System.Windows.Forms.Label()
        Me.lblPlayer2 = New System.Windows.Forms.Label()
        Me.lblGT1 = New System.Windows.Forms.Label()
        Me.lblRT1 = New System.Windows.Forms.Label()
        Me.lblScore1 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblPlayer1 = New System.Windows.Forms.Label()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.AutoSize = True
        Me.TableLayoutPanel1.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel1.ColumnCount = 4
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel1.Controls.Add(Me.lblGT6, 3, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRT6, 2, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore6, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlayer6, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGT5, 3, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRT5, 2, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore5, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlayer5, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGT4, 3, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRT4, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore4, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlayer4, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGT3, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRT3, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore3, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlayer3, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGT2, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRT2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore2, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlayer2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.lblGT1, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblRT1, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.lblScore1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.lblPlayer1, 0, 1)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(352, 157)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'lblGT6
        '
        Me.lblGT6.AutoSize = True
        Me.lblGT6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGT6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblGT6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGT6.Location = New System.Drawing.Point(245, 135)
        Me.lblGT6.Margin = New System.Windows.Forms.Padding(1)
        Me.lblGT6.Name = "lblGT6"
        Me.lblGT6.Size = New System.Drawing.Size(106, 21)
        Me.lblGT6.TabIndex = 27
        Me.lblGT6.Text = "Label5"
        Me.lblGT6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRT6
        '
        Me.lblRT6.AutoSize = True
        Me.lblRT6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRT6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRT6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRT6.Location = New System.Drawing.Point(132, 135)
        Me.lblRT6.Margin = New System.Windows.Forms.Padding(1)
        Me.lblRT6.Name = "lblRT6"
        Me.lblRT6.Size = New System.Drawing.Size(111, 21)
        Me.lblRT6.TabIndex = 26
        Me.lblRT6.Text = "Label5"
        Me.lblRT6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblScore6
        '
        Me.lblScore6.AutoSize = True
        Me.lblScore6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore6.Location = New System.Drawing.Point(67, 135)
        Me.lblScore6.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore6.Name = "lblScore6"
        Me.lblScore6.Size = New System.Drawing.Size(63, 21)
        Me.lblScore6.TabIndex = 25
        Me.lblScore6.Text = "Label5"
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
        Me.lblGT5.Location = New System.Drawing.Point(245, 112)
        Me.lblGT5.Margin = New System.Windows.Forms.Padding(1)
        Me.lblGT5.Name = "lblGT5"
        Me.lblGT5.Size = New System.Drawing.Size(106, 21)
        Me.lblGT5.TabIndex = 23
        Me.lblGT5.Text = "Label5"
        Me.lblGT5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRT5
        '
        Me.lblRT5.AutoSize = True
        Me.lblRT5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRT5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRT5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRT5.Location = New System.Drawing.Point(132, 112)
        Me.lblRT5.Margin = New System.Windows.Forms.Padding(1)
        Me.lblRT5.Name = "lblRT5"
        Me.lblRT5.Size = New System.Drawing.Size(111, 21)
        Me.lblRT5.TabIndex = 22
        Me.lblRT5.Text = "Label5"
        Me.lblRT5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblScore5
        '
        Me.lblScore5.AutoSize = True
        Me.lblScore5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore5.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore5.Location = New System.Drawing.Point(67, 112)
        Me.lblScore5.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore5.Name = "lblScore5"
        Me.lblScore5.Size = New System.Drawing.Size(63, 21)
        Me.lblScore5.TabIndex = 21
        Me.lblScore5.Text = "Label5"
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
        Me.lblGT4.Location = New System.Drawing.Point(245, 89)
        Me.lblGT4.Margin = New System.Windows.Forms.Padding(1)
        Me.lblGT4.Name = "lblGT4"
        Me.lblGT4.Size = New System.Drawing.Size(106, 21)
        Me.lblGT4.TabIndex = 19
        Me.lblGT4.Text = "Label5"
        Me.lblGT4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRT4
        '
        Me.lblRT4.AutoSize = True
        Me.lblRT4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRT4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRT4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRT4.Location = New System.Drawing.Point(132, 89)
        Me.lblRT4.Margin = New System.Windows.Forms.Padding(1)
        Me.lblRT4.Name = "lblRT4"
        Me.lblRT4.Size = New System.Drawing.Size(111, 21)
        Me.lblRT4.TabIndex = 18
        Me.lblRT4.Text = "Label5"
        Me.lblRT4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblScore4
        '
        Me.lblScore4.AutoSize = True
        Me.lblScore4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore4.Location = New System.Drawing.Point(67, 89)
        Me.lblScore4.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore4.Name = "lblScore4"
        Me.lblScore4.Size = New System.Drawing.Size(63, 21)
        Me.lblScore4.TabIndex = 17
        Me.lblScore4.Text = "Label5"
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
        Me.lblGT3.Location = New System.Drawing.Point(245, 66)
        Me.lblGT3.Margin = New System.Windows.Forms.Padding(1)
        Me.lblGT3.Name = "lblGT3"
        Me.lblGT3.Size = New System.Drawing.Size(106, 21)
        Me.lblGT3.TabIndex = 15
        Me.lblGT3.Text = "Label5"
        Me.lblGT3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRT3
        '
        Me.lblRT3.AutoSize = True
        Me.lblRT3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRT3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRT3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRT3.Location = New System.Drawing.Point(132, 66)
        Me.lblRT3.Margin = New System.Windows.Forms.Padding(1)
        Me.lblRT3.Name = "lblRT3"
        Me.lblRT3.Size = New System.Drawing.Size(111, 21)
        Me.lblRT3.TabIndex = 14
        Me.lblRT3.Text = "Label5"
        Me.lblRT3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblScore3
        '
        Me.lblScore3.AutoSize = True
        Me.lblScore3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore3.Location = New System.Drawing.Point(67, 66)
        Me.lblScore3.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore3.Name = "lblScore3"
        Me.lblScore3.Size = New System.Drawing.Size(63, 21)
        Me.lblScore3.TabIndex = 13
        Me.lblScore3.Text = "Label5"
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
        Me.lblGT2.Location = New System.Drawing.Point(245, 43)
        Me.lblGT2.Margin = New System.Windows.Forms.Padding(1)
        Me.lblGT2.Name = "lblGT2"
        Me.lblGT2.Size = New System.Drawing.Size(106, 21)
        Me.lblGT2.TabIndex = 11
        Me.lblGT2.Text = "Label5"
        Me.lblGT2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRT2
        '
        Me.lblRT2.AutoSize = True
        Me.lblRT2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRT2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRT2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRT2.Location = New System.Drawing.Point(132, 43)
        Me.lblRT2.Margin = New System.Windows.Forms.Padding(1)
        Me.lblRT2.Name = "lblRT2"
        Me.lblRT2.Size = New System.Drawing.Size(111, 21)
        Me.lblRT2.TabIndex = 10
        Me.lblRT2.Text = "Label5"
        Me.lblRT2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblScore2
        '
        Me.lblScore2.AutoSize = True
        Me.lblScore2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore2.Location = New System.Drawing.Point(67, 43)
        Me.lblScore2.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore2.Name = "lblScore2"
        Me.lblScore2.Size = New System.Drawing.Size(63, 21)
        Me.lblScore2.TabIndex = 9
        Me.lblScore2.Text = "Label5"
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
        Me.lblGT1.Location = New System.Drawing.Point(245, 20)
        Me.lblGT1.Margin = New System.Windows.Forms.Padding(1)
        Me.lblGT1.Name = "lblGT1"
        Me.lblGT1.Size = New System.Drawing.Size(106, 21)
        Me.lblGT1.TabIndex = 7
        Me.lblGT1.Text = "Label5"
        Me.lblGT1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblRT1
        '
        Me.lblRT1.AutoSize = True
        Me.lblRT1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRT1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblRT1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRT1.Location = New System.Drawing.Point(132, 20)
        Me.lblRT1.Margin = New System.Windows.Forms.Padding(1)
        Me.lblRT1.Name = "lblRT1"
        Me.lblRT1.Size = New System.Drawing.Size(111, 21)
        Me.lblRT1.TabIndex = 6
        Me.lblRT1.Text = "Label5"
        Me.lblRT1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblScore1
        '
        Me.lblScore1.AutoSize = True
        Me.lblScore1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblScore1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblScore1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblScore1.Location = New System.Drawing.Point(67, 20)
        Me.lblScore1.Margin = New System.Windows.Forms.Padding(1)
        Me.lblScore1.Name = "lblScore1"
        Me.lblScore1.Size = New System.Drawing.Size(63, 21)
        Me.lblScore1.TabIndex = 5
        Me.lblScore1.Text = "Label5"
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
        Me.Label2.Size = New System.Drawing.Size(57, 19)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Score"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(134, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(107, 19)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Round Total"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(247, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(102, 19)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Game Total"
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
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(408, 238)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(108, 34)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.AutoSize = True
        Me.TableLayoutPanel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.btnClose, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(519, 275)
        Me.TableLayoutPanel2.TabIndex = 2
        '
        'FormPoint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.ClientSize = New System.Drawing.Size(519, 275)
        Me.ControlBox = False
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormPoint"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Form3"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblGT6 As System.Windows.Forms.Label
    Friend WithEvents lblRT6 As System.Windows.Forms.Label
    Friend WithEvents lblScore6 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer6 As System.Windows.Forms.Label
    Friend WithEvents lblGT5 As System.Windows.Forms.Label
    Friend WithEvents lblRT5 As System.Windows.Forms.Label
    Friend WithEvents lblScore5 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer5 As System.Windows.Forms.Label
    Friend WithEvents lblGT4 As System.Windows.Forms.Label
    Friend WithEvents lblRT4 As System.Windows.Forms.Label
    Friend WithEvents lblScore4 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer4 As System.Windows.Forms.Label
    Friend WithEvents lblGT3 As System.Windows.Forms.Label
    Friend WithEvents lblRT3 As System.Windows.Forms.Label
    Friend WithEvents lblScore3 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer3 As System.Windows.Forms.Label
    Friend WithEvents lblGT2 As System.Windows.Forms.Label
    Friend WithEvents lblRT2 As System.Windows.Forms.Label
    Friend WithEvents lblScore2 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer2 As System.Windows.Forms.Label
    Friend WithEvents lblGT1 As System.Windows.Forms.Label
    Friend WithEvents lblRT1 As System.Windows.Forms.Label
    Friend WithEvents lblScore1 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblPlayer1 As System.Windows.Forms.Label
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
End Class
