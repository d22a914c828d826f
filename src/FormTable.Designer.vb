<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTable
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
        Me.components = New System.ComponentModel.Container()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.flpLine1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pctAccuseChip1_1 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip1_2 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip1_3 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip1_4 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip1_5 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip1_6 = New System.Windows.Forms.PictureBox()
        Me.pnlLine1 = New System.Windows.Forms.Panel()
        Me.pctWitness1 = New System.Windows.Forms.PictureBox()
        Me.pctHideSituation1 = New System.Windows.Forms.PictureBox()
        Me.pnlOpen1 = New System.Windows.Forms.Panel()
        Me.pctOpenSituation1_1 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation1_2 = New System.Windows.Forms.PictureBox()
        Me.flpLine2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pctAccuseChip2_1 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip2_2 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip2_3 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip2_4 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip2_5 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip2_6 = New System.Windows.Forms.PictureBox()
        Me.pnlLine2 = New System.Windows.Forms.Panel()
        Me.pctWitness2 = New System.Windows.Forms.PictureBox()
        Me.pctHideSituation2 = New System.Windows.Forms.PictureBox()
        Me.pnlOpen2 = New System.Windows.Forms.Panel()
        Me.pctOpenSituation2_1 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation2_2 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation2_3 = New System.Windows.Forms.PictureBox()
        Me.flpLine3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pctAccuseChip3_1 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip3_2 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip3_3 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip3_4 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip3_5 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip3_6 = New System.Windows.Forms.PictureBox()
        Me.pnlLine3 = New System.Windows.Forms.Panel()
        Me.pctWitness3 = New System.Windows.Forms.PictureBox()
        Me.pctHideSituation3 = New System.Windows.Forms.PictureBox()
        Me.pnlOpen3 = New System.Windows.Forms.Panel()
        Me.pctOpenSituation3_1 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation3_2 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation3_3 = New System.Windows.Forms.PictureBox()
        Me.flpLine4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pctAccuseChip4_1 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip4_2 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip4_3 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip4_4 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip4_5 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip4_6 = New System.Windows.Forms.PictureBox()
        Me.pnlLine4 = New System.Windows.Forms.Panel()
        Me.pctWitness4 = New System.Windows.Forms.PictureBox()
        Me.pctHideSituation4 = New System.Windows.Forms.PictureBox()
        Me.pnlOpen4 = New System.Windows.Forms.Panel()
        Me.pctOpenSituation4_1 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation4_2 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation4_3 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation4_4 = New System.Windows.Forms.PictureBox()
        Me.flpLine5 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pctAccuseChip5_1 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip5_2 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip5_3 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip5_4 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip5_5 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip5_6 = New System.Windows.Forms.PictureBox()
        Me.pnlLine5 = New System.Windows.Forms.Panel()
        Me.pctWitness5 = New System.Windows.Forms.PictureBox()
        Me.pctHideSituation5 = New System.Windows.Forms.PictureBox()
        Me.pnlOpen5 = New System.Windows.Forms.Panel()
        Me.pctOpenSituation5_1 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation5_2 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation5_3 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation5_4 = New System.Windows.Forms.PictureBox()
        Me.flpLine6 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pctAccuseChip6_1 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip6_2 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip6_3 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip6_4 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip6_5 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip6_6 = New System.Windows.Forms.PictureBox()
        Me.pnlLine6 = New System.Windows.Forms.Panel()
        Me.pctWitness6 = New System.Windows.Forms.PictureBox()
        Me.pctHideSituation6 = New System.Windows.Forms.PictureBox()
        Me.pnlOpen6 = New System.Windows.Forms.Panel()
        Me.pctOpenSituation6_1 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation6_2 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation6_3 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation6_4 = New System.Windows.Forms.PictureBox()
        Me.flpLine7 = New System.Windows.Forms.FlowLayoutPanel()
        Me.pctAccuseChip7_1 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip7_2 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip7_3 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip7_4 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip7_5 = New System.Windows.Forms.PictureBox()
        Me.pctAccuseChip7_6 = New System.Windows.Forms.PictureBox()
        Me.pnlLine7 = New System.Windows.Forms.Panel()
        Me.pctWitness7 = New System.Windows.Forms.PictureBox()
        Me.pctHideSituation7 = New System.Windows.Forms.PictureBox()
        Me.pnlOpen7 = New System.Windows.Forms.Panel()
        Me.pctOpenSituation7_1 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation7_2 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation7_3 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation7_4 = New System.Windows.Forms.PictureBox()
        Me.pctOpenSituation7_5 = New System.Windows.Forms.PictureBox()
        Me.pctLastHideSituation = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.pnlPlayer1 = New System.Windows.Forms.Panel()
        Me.lblPlayer1 = New System.Windows.Forms.Label()
        Me.lblPoint1 = New System.Windows.Forms.Label()
        Me.pctPlayerMark1 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation1_1 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation1_2 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation1_3 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation1_4 = New System.Windows.Forms.PictureBox()
        Me.pctPlaySituation1 = New System.Windows.Forms.PictureBox()
        Me.pnlPlayer2 = New System.Windows.Forms.Panel()
        Me.lblPlayer2 = New System.Windows.Forms.Label()
        Me.lblPoint2 = New System.Windows.Forms.Label()
        Me.pctPlayerMark2 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation2_1 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation2_2 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation2_3 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation2_4 = New System.Windows.Forms.PictureBox()
        Me.pctPlaySituation2 = New System.Windows.Forms.PictureBox()
        Me.pnlPlayer3 = New System.Windows.Forms.Panel()
        Me.lblPlayer3 = New System.Windows.Forms.Label()
        Me.lblPoint3 = New System.Windows.Forms.Label()
        Me.pctPlayerMark3 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation3_1 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation3_2 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation3_3 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation3_4 = New System.Windows.Forms.PictureBox()
        Me.pctPlaySituation3 = New System.Windows.Forms.PictureBox()
        Me.pnlPlayer4 = New System.Windows.Forms.Panel()
        Me.lblPlayer4 = New System.Windows.Forms.Label()
        Me.lblPoint4 = New System.Windows.Forms.Label()
        Me.pctPlayerMark4 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation4_1 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation4_2 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation4_3 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation4_4 = New System.Windows.Forms.PictureBox()
        Me.pctPlaySituation4 = New System.Windows.Forms.PictureBox()
        Me.pnlPlayer5 = New System.Windows.Forms.Panel()
        Me.lblPlayer5 = New System.Windows.Forms.Label()
        Me.lblPoint5 = New System.Windows.Forms.Label()
        Me.pctPlayerMark5 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation5_1 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation5_2 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation5_3 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation5_4 = New System.Windows.Forms.PictureBox()
        Me.pctPlaySituation5 = New System.Windows.Forms.PictureBox()
        Me.pnlPlayer6 = New System.Windows.Forms.Panel()
        Me.lblPlayer6 = New System.Windows.Forms.Label()
        Me.lblPoint6 = New System.Windows.Forms.Label()
        Me.pctPlayerMark6 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation6_1 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation6_2 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation6_3 = New System.Windows.Forms.PictureBox()
        Me.pctPanelSituation6_4 = New System.Windows.Forms.PictureBox()
        Me.pctPlaySituation6 = New System.Windows.Forms.PictureBox()
        Me.pnlHand = New System.Windows.Forms.Panel()
        Me.pctHand1 = New System.Windows.Forms.PictureBox()
        Me.pctHand2 = New System.Windows.Forms.PictureBox()
        Me.pctHand3 = New System.Windows.Forms.PictureBox()
        Me.pctHand4 = New System.Windows.Forms.PictureBox()
        Me.pctHandChip1 = New System.Windows.Forms.PictureBox()
        Me.pctHandChip2 = New System.Windows.Forms.PictureBox()
        Me.pctHandChip3 = New System.Windows.Forms.PictureBox()
        Me.lblMSG = New System.Windows.Forms.Label()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.ListLog = New System.Windows.Forms.ListBox()
        Me.pctDmyCard = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.flpLine1.SuspendLayout()
        Me.pnlLine1.SuspendLayout()
        Me.pnlOpen1.SuspendLayout()
        Me.flpLine2.SuspendLayout()
        Me.pnlLine2.SuspendLayout()
        Me.pnlOpen2.SuspendLayout()
        Me.flpLine3.SuspendLayout()
        Me.pnlLine3.SuspendLayout()
        Me.pnlOpen3.SuspendLayout()
        Me.flpLine4.SuspendLayout()
        Me.pnlLine4.SuspendLayout()
        Me.pnlOpen4.SuspendLayout()
        Me.flpLine5.SuspendLayout()
        Me.pnlLine5.SuspendLayout()
        Me.pnlOpen5.SuspendLayout()
        Me.flpLine6.SuspendLayout()
        Me.pnlLine6.SuspendLayout()
        Me.pnlOpen6.SuspendLayout()
        Me.flpLine7.SuspendLayout()
        Me.pnlLine7.SuspendLayout()
        Me.pnlOpen7.SuspendLayout()
        Me.TableLayoutPanel3.SuspendLayout()
        Me.pnlPlayer1.SuspendLayout()
        Me.pnlPlayer2.SuspendLayout()
        Me.pnlPlayer3.SuspendLayout()
        Me.pnlPlayer4.SuspendLayout()
        Me.pnlPlayer5.SuspendLayout()
        Me.pnlPlayer6.SuspendLayout()
        Me.pnlHand.SuspendLayout()
        CType(Me.pctAccuseChip1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip1_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctWitness1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHideSituation1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip2_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip2_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctWitness2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHideSituation2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip3_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip3_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip3_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip3_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctWitness3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHideSituation3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation3_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip4_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip4_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip4_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip4_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctWitness4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHideSituation4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation4_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation4_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip5_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip5_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip5_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip5_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctWitness5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHideSituation5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation5_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation5_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip6_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip6_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip6_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip6_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip6_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip6_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctWitness6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHideSituation6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation6_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation6_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation6_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation6_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip7_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip7_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip7_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip7_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip7_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctAccuseChip7_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctWitness7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHideSituation7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation7_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation7_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation7_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation7_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctOpenSituation7_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctLastHideSituation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPlayerMark1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPlaySituation1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPlayerMark2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation2_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPlaySituation2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPlayerMark3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation3_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation3_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation3_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation3_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPlaySituation3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPlayerMark4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation4_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation4_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPlaySituation4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPlayerMark5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation5_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation5_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPlaySituation5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPlayerMark6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation6_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation6_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation6_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPanelSituation6_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctPlaySituation6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHand1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHand2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHand3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHand4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHandChip1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHandChip2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctHandChip3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pctDmyCard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.pnlHand, 0, 2)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 3
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 55.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 25.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1100, 700)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 8
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel2.Controls.Add(Me.flpLine1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlLine1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlOpen1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.flpLine2, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlLine2, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlOpen2, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.flpLine3, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlLine3, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlOpen3, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.flpLine4, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlLine4, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlOpen4, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.flpLine5, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlLine5, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlOpen5, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.flpLine6, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlLine6, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlOpen6, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.flpLine7, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlLine7, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlOpen7, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.pctLastHideSituation, 7, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 35.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 45.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1094, 379)
        Me.TableLayoutPanel2.TabIndex = 1
        '
        'flpLine1
        '
        Me.flpLine1.Controls.Add(Me.pctAccuseChip1_1)
        Me.flpLine1.Controls.Add(Me.pctAccuseChip1_2)
        Me.flpLine1.Controls.Add(Me.pctAccuseChip1_3)
        Me.flpLine1.Controls.Add(Me.pctAccuseChip1_4)
        Me.flpLine1.Controls.Add(Me.pctAccuseChip1_5)
        Me.flpLine1.Controls.Add(Me.pctAccuseChip1_6)
        Me.flpLine1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpLine1.Location = New System.Drawing.Point(3, 3)
        Me.flpLine1.Name = "flpLine1"
        Me.flpLine1.Size = New System.Drawing.Size(130, 69)
        Me.flpLine1.TabIndex = 2
        '
        'pctAccuseChip1_1
        '
        Me.pctAccuseChip1_1.Location = New System.Drawing.Point(2, 2)
        Me.pctAccuseChip1_1.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip1_1.Name = "pctAccuseChip1_1"
        Me.pctAccuseChip1_1.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip1_1.TabIndex = 3
        '
        'pctAccuseChip1_2
        '
        Me.pctAccuseChip1_2.Location = New System.Drawing.Point(66, 2)
        Me.pctAccuseChip1_2.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip1_2.Name = "pctAccuseChip1_2"
        Me.pctAccuseChip1_2.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip1_2.TabIndex = 4
        '
        'pctAccuseChip1_3
        '
        Me.pctAccuseChip1_3.Location = New System.Drawing.Point(2, 23)
        Me.pctAccuseChip1_3.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip1_3.Name = "pctAccuseChip1_3"
        Me.pctAccuseChip1_3.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip1_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip1_3.TabIndex = 5
        '
        'pctAccuseChip1_4
        '
        Me.pctAccuseChip1_4.Location = New System.Drawing.Point(66, 23)
        Me.pctAccuseChip1_4.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip1_4.Name = "pctAccuseChip1_4"
        Me.pctAccuseChip1_4.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip1_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip1_4.TabIndex = 6
        '
        'pctAccuseChip1_5
        '
        Me.pctAccuseChip1_5.Location = New System.Drawing.Point(2, 44)
        Me.pctAccuseChip1_5.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip1_5.Name = "pctAccuseChip1_5"
        Me.pctAccuseChip1_5.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip1_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip1_5.TabIndex = 7
        '
        'pctAccuseChip1_6
        '
        Me.pctAccuseChip1_6.Location = New System.Drawing.Point(66, 44)
        Me.pctAccuseChip1_6.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip1_6.Name = "pctAccuseChip1_6"
        Me.pctAccuseChip1_6.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip1_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip1_6.TabIndex = 8
        '
        'pnlLine1
        '
        Me.pnlLine1.Controls.Add(Me.pctHideSituation1)
        Me.pnlLine1.Controls.Add(Me.pctWitness1)
        Me.pnlLine1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLine1.Location = New System.Drawing.Point(3, 78)
        Me.pnlLine1.Name = "pnlLine1"
        Me.pnlLine1.Size = New System.Drawing.Size(130, 126)
        Me.pnlLine1.TabIndex = 9
        '
        'pctWitness1
        '
        Me.pctWitness1.Location = New System.Drawing.Point(3, 3)
        Me.pctWitness1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctWitness1.Name = "pctWitness1"
        Me.pctWitness1.Size = New System.Drawing.Size(64, 90)
        Me.pctWitness1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctWitness1.TabIndex = 10
        '
        'pctHideSituation1
        '
        Me.pctHideSituation1.Location = New System.Drawing.Point(70, 3)
        Me.pctHideSituation1.BackgroundImage = My.Resources.Resources.SB1
        Me.pctHideSituation1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pctHideSituation1.Name = "pctHideSituation1"
        Me.pctHideSituation1.Size = New System.Drawing.Size(64, 90)
        Me.pctHideSituation1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctHideSituation1.TabIndex = 11
        '
        'pnlOpen1
        '
        Me.pnlOpen1.Controls.Add(Me.pctOpenSituation1_2)
        Me.pnlOpen1.Controls.Add(Me.pctOpenSituation1_1)
        Me.pnlOpen1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOpen1.Location = New System.Drawing.Point(3, 210)
        Me.pnlOpen1.Name = "pnlOpen1"
        Me.pnlOpen1.Size = New System.Drawing.Size(130, 166)
        Me.pnlOpen1.TabIndex = 12
        '
        'pctOpenSituation1_1
        '
        Me.pctOpenSituation1_1.Location = New System.Drawing.Point(3, 3)
        Me.pctOpenSituation1_1.Name = "pctOpenSituation1_1"
        Me.pctOpenSituation1_1.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation1_1.TabIndex = 13
        '
        'pctOpenSituation1_2
        '
        Me.pctOpenSituation1_2.Location = New System.Drawing.Point(3, 21)
        Me.pctOpenSituation1_2.Name = "pctOpenSituation1_2"
        Me.pctOpenSituation1_2.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation1_2.TabIndex = 14
        '
        'flpLine2
        '
        Me.flpLine2.Controls.Add(Me.pctAccuseChip2_1)
        Me.flpLine2.Controls.Add(Me.pctAccuseChip2_2)
        Me.flpLine2.Controls.Add(Me.pctAccuseChip2_3)
        Me.flpLine2.Controls.Add(Me.pctAccuseChip2_4)
        Me.flpLine2.Controls.Add(Me.pctAccuseChip2_5)
        Me.flpLine2.Controls.Add(Me.pctAccuseChip2_6)
        Me.flpLine2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpLine2.Location = New System.Drawing.Point(139, 3)
        Me.flpLine2.Name = "flpLine2"
        Me.flpLine2.Size = New System.Drawing.Size(130, 69)
        Me.flpLine2.TabIndex = 15
        '
        'pctAccuseChip2_1
        '
        Me.pctAccuseChip2_1.Location = New System.Drawing.Point(2, 2)
        Me.pctAccuseChip2_1.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip2_1.Name = "pctAccuseChip2_1"
        Me.pctAccuseChip2_1.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip2_1.TabIndex = 16
        '
        'pctAccuseChip2_2
        '
        Me.pctAccuseChip2_2.Location = New System.Drawing.Point(66, 2)
        Me.pctAccuseChip2_2.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip2_2.Name = "pctAccuseChip2_2"
        Me.pctAccuseChip2_2.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip2_2.TabIndex = 17
        '
        'pctAccuseChip2_3
        '
        Me.pctAccuseChip2_3.Location = New System.Drawing.Point(2, 23)
        Me.pctAccuseChip2_3.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip2_3.Name = "pctAccuseChip2_3"
        Me.pctAccuseChip2_3.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip2_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip2_3.TabIndex = 18
        '
        'pctAccuseChip2_4
        '
        Me.pctAccuseChip2_4.Location = New System.Drawing.Point(66, 23)
        Me.pctAccuseChip2_4.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip2_4.Name = "pctAccuseChip2_4"
        Me.pctAccuseChip2_4.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip2_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip2_4.TabIndex = 19
        '
        'pctAccuseChip2_5
        '
        Me.pctAccuseChip2_5.Location = New System.Drawing.Point(2, 44)
        Me.pctAccuseChip2_5.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip2_5.Name = "pctAccuseChip2_5"
        Me.pctAccuseChip2_5.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip2_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip2_5.TabIndex = 20
        '
        'pctAccuseChip2_6
        '
        Me.pctAccuseChip2_6.Location = New System.Drawing.Point(66, 44)
        Me.pctAccuseChip2_6.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip2_6.Name = "pctAccuseChip2_6"
        Me.pctAccuseChip2_6.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip2_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip2_6.TabIndex = 21
        '
        'pnlLine2
        '
        Me.pnlLine2.Controls.Add(Me.pctHideSituation2)
        Me.pnlLine2.Controls.Add(Me.pctWitness2)
        Me.pnlLine2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLine2.Location = New System.Drawing.Point(139, 78)
        Me.pnlLine2.Name = "pnlLine2"
        Me.pnlLine2.Size = New System.Drawing.Size(130, 126)
        Me.pnlLine2.TabIndex = 22
        '
        'pctWitness2
        '
        Me.pctWitness2.Location = New System.Drawing.Point(3, 3)
        Me.pctWitness2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctWitness2.Name = "pctWitness2"
        Me.pctWitness2.Size = New System.Drawing.Size(64, 90)
        Me.pctWitness2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctWitness2.TabIndex = 23
        '
        'pctHideSituation2
        '
        Me.pctHideSituation2.Location = New System.Drawing.Point(70, 3)
        Me.pctHideSituation2.BackgroundImage = My.Resources.Resources.SB2
        Me.pctHideSituation2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pctHideSituation2.Name = "pctHideSituation2"
        Me.pctHideSituation2.Size = New System.Drawing.Size(64, 90)
        Me.pctHideSituation2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctHideSituation2.TabIndex = 24
        '
        'pnlOpen2
        '
        Me.pnlOpen2.Controls.Add(Me.pctOpenSituation2_3)
        Me.pnlOpen2.Controls.Add(Me.pctOpenSituation2_2)
        Me.pnlOpen2.Controls.Add(Me.pctOpenSituation2_1)
        Me.pnlOpen2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOpen2.Location = New System.Drawing.Point(139, 210)
        Me.pnlOpen2.Name = "pnlOpen2"
        Me.pnlOpen2.Size = New System.Drawing.Size(130, 166)
        Me.pnlOpen2.TabIndex = 25
        '
        'pctOpenSituation2_1
        '
        Me.pctOpenSituation2_1.Location = New System.Drawing.Point(3, 3)
        Me.pctOpenSituation2_1.Name = "pctOpenSituation2_1"
        Me.pctOpenSituation2_1.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation2_1.TabIndex = 26
        '
        'pctOpenSituation2_2
        '
        Me.pctOpenSituation2_2.Location = New System.Drawing.Point(3, 21)
        Me.pctOpenSituation2_2.Name = "pctOpenSituation2_2"
        Me.pctOpenSituation2_2.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation2_2.TabIndex = 27
        '
        'pctOpenSituation2_3
        '
        Me.pctOpenSituation2_3.Location = New System.Drawing.Point(3, 39)
        Me.pctOpenSituation2_3.Name = "pctOpenSituation2_3"
        Me.pctOpenSituation2_3.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation2_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation2_3.TabIndex = 28
        '
        'flpLine3
        '
        Me.flpLine3.Controls.Add(Me.pctAccuseChip3_1)
        Me.flpLine3.Controls.Add(Me.pctAccuseChip3_2)
        Me.flpLine3.Controls.Add(Me.pctAccuseChip3_3)
        Me.flpLine3.Controls.Add(Me.pctAccuseChip3_4)
        Me.flpLine3.Controls.Add(Me.pctAccuseChip3_5)
        Me.flpLine3.Controls.Add(Me.pctAccuseChip3_6)
        Me.flpLine3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpLine3.Location = New System.Drawing.Point(275, 3)
        Me.flpLine3.Name = "flpLine3"
        Me.flpLine3.Size = New System.Drawing.Size(130, 69)
        Me.flpLine3.TabIndex = 29
        '
        'pctAccuseChip3_1
        '
        Me.pctAccuseChip3_1.Location = New System.Drawing.Point(2, 2)
        Me.pctAccuseChip3_1.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip3_1.Name = "pctAccuseChip3_1"
        Me.pctAccuseChip3_1.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip3_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip3_1.TabIndex = 30
        '
        'pctAccuseChip3_2
        '
        Me.pctAccuseChip3_2.Location = New System.Drawing.Point(66, 2)
        Me.pctAccuseChip3_2.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip3_2.Name = "pctAccuseChip3_2"
        Me.pctAccuseChip3_2.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip3_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip3_2.TabIndex = 31
        '
        'pctAccuseChip3_3
        '
        Me.pctAccuseChip3_3.Location = New System.Drawing.Point(2, 23)
        Me.pctAccuseChip3_3.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip3_3.Name = "pctAccuseChip3_3"
        Me.pctAccuseChip3_3.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip3_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip3_3.TabIndex = 32
        '
        'pctAccuseChip3_4
        '
        Me.pctAccuseChip3_4.Location = New System.Drawing.Point(66, 23)
        Me.pctAccuseChip3_4.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip3_4.Name = "pctAccuseChip3_4"
        Me.pctAccuseChip3_4.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip3_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip3_4.TabIndex = 33
        '
        'pctAccuseChip3_5
        '
        Me.pctAccuseChip3_5.Location = New System.Drawing.Point(2, 44)
        Me.pctAccuseChip3_5.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip3_5.Name = "pctAccuseChip3_5"
        Me.pctAccuseChip3_5.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip3_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip3_5.TabIndex = 34
        '
        'pctAccuseChip3_6
        '
        Me.pctAccuseChip3_6.Location = New System.Drawing.Point(66, 44)
        Me.pctAccuseChip3_6.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip3_6.Name = "pctAccuseChip3_6"
        Me.pctAccuseChip3_6.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip3_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip3_6.TabIndex = 35
        '
        'pnlLine3
        '
        Me.pnlLine3.Controls.Add(Me.pctHideSituation3)
        Me.pnlLine3.Controls.Add(Me.pctWitness3)
        Me.pnlLine3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLine3.Location = New System.Drawing.Point(275, 78)
        Me.pnlLine3.Name = "pnlLine3"
        Me.pnlLine3.Size = New System.Drawing.Size(130, 126)
        Me.pnlLine3.TabIndex = 36
        '
        'pctWitness3
        '
        Me.pctWitness3.Location = New System.Drawing.Point(3, 3)
        Me.pctWitness3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctWitness3.Name = "pctWitness3"
        Me.pctWitness3.Size = New System.Drawing.Size(64, 90)
        Me.pctWitness3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctWitness3.TabIndex = 37
        '
        'pctHideSituation3
        '
        Me.pctHideSituation3.Location = New System.Drawing.Point(70, 3)
        Me.pctHideSituation3.BackgroundImage = My.Resources.Resources.SB3
        Me.pctHideSituation3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pctHideSituation3.Name = "pctHideSituation3"
        Me.pctHideSituation3.Size = New System.Drawing.Size(64, 90)
        Me.pctHideSituation3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctHideSituation3.TabIndex = 38
        '
        'pnlOpen3
        '
        Me.pnlOpen3.Controls.Add(Me.pctOpenSituation3_3)
        Me.pnlOpen3.Controls.Add(Me.pctOpenSituation3_2)
        Me.pnlOpen3.Controls.Add(Me.pctOpenSituation3_1)
        Me.pnlOpen3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOpen3.Location = New System.Drawing.Point(275, 210)
        Me.pnlOpen3.Name = "pnlOpen3"
        Me.pnlOpen3.Size = New System.Drawing.Size(130, 166)
        Me.pnlOpen3.TabIndex = 39
        '
        'pctOpenSituation3_1
        '
        Me.pctOpenSituation3_1.Location = New System.Drawing.Point(3, 3)
        Me.pctOpenSituation3_1.Name = "pctOpenSituation3_1"
        Me.pctOpenSituation3_1.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation3_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation3_1.TabIndex = 40
        '
        'pctOpenSituation3_2
        '
        Me.pctOpenSituation3_2.Location = New System.Drawing.Point(3, 21)
        Me.pctOpenSituation3_2.Name = "pctOpenSituation3_2"
        Me.pctOpenSituation3_2.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation3_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation3_2.TabIndex = 41
        '
        'pctOpenSituation3_3
        '
        Me.pctOpenSituation3_3.Location = New System.Drawing.Point(3, 39)
        Me.pctOpenSituation3_3.Name = "pctOpenSituation3_3"
        Me.pctOpenSituation3_3.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation3_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation3_3.TabIndex = 42
        '
        'flpLine4
        '
        Me.flpLine4.Controls.Add(Me.pctAccuseChip4_1)
        Me.flpLine4.Controls.Add(Me.pctAccuseChip4_2)
        Me.flpLine4.Controls.Add(Me.pctAccuseChip4_3)
        Me.flpLine4.Controls.Add(Me.pctAccuseChip4_4)
        Me.flpLine4.Controls.Add(Me.pctAccuseChip4_5)
        Me.flpLine4.Controls.Add(Me.pctAccuseChip4_6)
        Me.flpLine4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpLine4.Location = New System.Drawing.Point(411, 3)
        Me.flpLine4.Name = "flpLine4"
        Me.flpLine4.Size = New System.Drawing.Size(130, 69)
        Me.flpLine4.TabIndex = 43
        '
        'pctAccuseChip4_1
        '
        Me.pctAccuseChip4_1.Location = New System.Drawing.Point(2, 2)
        Me.pctAccuseChip4_1.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip4_1.Name = "pctAccuseChip4_1"
        Me.pctAccuseChip4_1.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip4_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip4_1.TabIndex = 44
        '
        'pctAccuseChip4_2
        '
        Me.pctAccuseChip4_2.Location = New System.Drawing.Point(66, 2)
        Me.pctAccuseChip4_2.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip4_2.Name = "pctAccuseChip4_2"
        Me.pctAccuseChip4_2.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip4_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip4_2.TabIndex = 45
        '
        'pctAccuseChip4_3
        '
        Me.pctAccuseChip4_3.Location = New System.Drawing.Point(2, 23)
        Me.pctAccuseChip4_3.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip4_3.Name = "pctAccuseChip4_3"
        Me.pctAccuseChip4_3.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip4_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip4_3.TabIndex = 46
        '
        'pctAccuseChip4_4
        '
        Me.pctAccuseChip4_4.Location = New System.Drawing.Point(66, 23)
        Me.pctAccuseChip4_4.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip4_4.Name = "pctAccuseChip4_4"
        Me.pctAccuseChip4_4.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip4_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip4_4.TabIndex = 47
        '
        'pctAccuseChip4_5
        '
        Me.pctAccuseChip4_5.Location = New System.Drawing.Point(2, 44)
        Me.pctAccuseChip4_5.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip4_5.Name = "pctAccuseChip4_5"
        Me.pctAccuseChip4_5.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip4_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip4_5.TabIndex = 48
        '
        'pctAccuseChip4_6
        '
        Me.pctAccuseChip4_6.Location = New System.Drawing.Point(66, 44)
        Me.pctAccuseChip4_6.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip4_6.Name = "pctAccuseChip4_6"
        Me.pctAccuseChip4_6.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip4_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip4_6.TabIndex = 49
        '
        'pnlLine4
        '
        Me.pnlLine4.Controls.Add(Me.pctHideSituation4)
        Me.pnlLine4.Controls.Add(Me.pctWitness4)
        Me.pnlLine4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLine4.Location = New System.Drawing.Point(411, 78)
        Me.pnlLine4.Name = "pnlLine4"
        Me.pnlLine4.Size = New System.Drawing.Size(130, 126)
        Me.pnlLine4.TabIndex = 50
        '
        'pctWitness4
        '
        Me.pctWitness4.Location = New System.Drawing.Point(3, 3)
        Me.pctWitness4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctWitness4.Name = "pctWitness4"
        Me.pctWitness4.Size = New System.Drawing.Size(64, 90)
        Me.pctWitness4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctWitness4.TabIndex = 51
        '
        'pctHideSituation4
        '
        Me.pctHideSituation4.Location = New System.Drawing.Point(70, 3)
        Me.pctHideSituation4.BackgroundImage = My.Resources.Resources.SB4
        Me.pctHideSituation4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pctHideSituation4.Name = "pctHideSituation4"
        Me.pctHideSituation4.Size = New System.Drawing.Size(64, 90)
        Me.pctHideSituation4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctHideSituation4.TabIndex = 52
        '
        'pnlOpen4
        '
        Me.pnlOpen4.Controls.Add(Me.pctOpenSituation4_4)
        Me.pnlOpen4.Controls.Add(Me.pctOpenSituation4_3)
        Me.pnlOpen4.Controls.Add(Me.pctOpenSituation4_2)
        Me.pnlOpen4.Controls.Add(Me.pctOpenSituation4_1)
        Me.pnlOpen4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOpen4.Location = New System.Drawing.Point(411, 210)
        Me.pnlOpen4.Name = "pnlOpen4"
        Me.pnlOpen4.Size = New System.Drawing.Size(130, 166)
        Me.pnlOpen4.TabIndex = 53
        '
        'pctOpenSituation4_1
        '
        Me.pctOpenSituation4_1.Location = New System.Drawing.Point(3, 3)
        Me.pctOpenSituation4_1.Name = "pctOpenSituation4_1"
        Me.pctOpenSituation4_1.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation4_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation4_1.TabIndex = 54
        '
        'pctOpenSituation4_2
        '
        Me.pctOpenSituation4_2.Location = New System.Drawing.Point(3, 21)
        Me.pctOpenSituation4_2.Name = "pctOpenSituation4_2"
        Me.pctOpenSituation4_2.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation4_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation4_2.TabIndex = 55
        '
        'pctOpenSituation4_3
        '
        Me.pctOpenSituation4_3.Location = New System.Drawing.Point(3, 39)
        Me.pctOpenSituation4_3.Name = "pctOpenSituation4_3"
        Me.pctOpenSituation4_3.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation4_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation4_3.TabIndex = 56
        '
        'pctOpenSituation4_4
        '
        Me.pctOpenSituation4_4.Location = New System.Drawing.Point(3, 57)
        Me.pctOpenSituation4_4.Name = "pctOpenSituation4_4"
        Me.pctOpenSituation4_4.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation4_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation4_4.TabIndex = 57
        '
        'flpLine5
        '
        Me.flpLine5.Controls.Add(Me.pctAccuseChip5_1)
        Me.flpLine5.Controls.Add(Me.pctAccuseChip5_2)
        Me.flpLine5.Controls.Add(Me.pctAccuseChip5_3)
        Me.flpLine5.Controls.Add(Me.pctAccuseChip5_4)
        Me.flpLine5.Controls.Add(Me.pctAccuseChip5_5)
        Me.flpLine5.Controls.Add(Me.pctAccuseChip5_6)
        Me.flpLine5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpLine5.Location = New System.Drawing.Point(547, 3)
        Me.flpLine5.Name = "flpLine5"
        Me.flpLine5.Size = New System.Drawing.Size(130, 69)
        Me.flpLine5.TabIndex = 58
        '
        'pctAccuseChip5_1
        '
        Me.pctAccuseChip5_1.Location = New System.Drawing.Point(2, 2)
        Me.pctAccuseChip5_1.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip5_1.Name = "pctAccuseChip5_1"
        Me.pctAccuseChip5_1.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip5_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip5_1.TabIndex = 59
        '
        'pctAccuseChip5_2
        '
        Me.pctAccuseChip5_2.Location = New System.Drawing.Point(66, 2)
        Me.pctAccuseChip5_2.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip5_2.Name = "pctAccuseChip5_2"
        Me.pctAccuseChip5_2.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip5_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip5_2.TabIndex = 60
        '
        'pctAccuseChip5_3
        '
        Me.pctAccuseChip5_3.Location = New System.Drawing.Point(2, 23)
        Me.pctAccuseChip5_3.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip5_3.Name = "pctAccuseChip5_3"
        Me.pctAccuseChip5_3.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip5_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip5_3.TabIndex = 61
        '
        'pctAccuseChip5_4
        '
        Me.pctAccuseChip5_4.Location = New System.Drawing.Point(66, 23)
        Me.pctAccuseChip5_4.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip5_4.Name = "pctAccuseChip5_4"
        Me.pctAccuseChip5_4.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip5_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip5_4.TabIndex = 62
        '
        'pctAccuseChip5_5
        '
        Me.pctAccuseChip5_5.Location = New System.Drawing.Point(2, 44)
        Me.pctAccuseChip5_5.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip5_5.Name = "pctAccuseChip5_5"
        Me.pctAccuseChip5_5.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip5_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip5_5.TabIndex = 63
        '
        'pctAccuseChip5_6
        '
        Me.pctAccuseChip5_6.Location = New System.Drawing.Point(66, 44)
        Me.pctAccuseChip5_6.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip5_6.Name = "pctAccuseChip5_6"
        Me.pctAccuseChip5_6.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip5_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip5_6.TabIndex = 64
        '
        'pnlLine5
        '
        Me.pnlLine5.Controls.Add(Me.pctHideSituation5)
        Me.pnlLine5.Controls.Add(Me.pctWitness5)
        Me.pnlLine5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLine5.Location = New System.Drawing.Point(547, 78)
        Me.pnlLine5.Name = "pnlLine5"
        Me.pnlLine5.Size = New System.Drawing.Size(130, 126)
        Me.pnlLine5.TabIndex = 65
        '
        'pctWitness5
        '
        Me.pctWitness5.Location = New System.Drawing.Point(3, 3)
        Me.pctWitness5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctWitness5.Name = "pctWitness5"
        Me.pctWitness5.Size = New System.Drawing.Size(64, 90)
        Me.pctWitness5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctWitness5.TabIndex = 66
        '
        'pctHideSituation5
        '
        Me.pctHideSituation5.Location = New System.Drawing.Point(70, 3)
        Me.pctHideSituation5.BackgroundImage = My.Resources.Resources.SB5
        Me.pctHideSituation5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pctHideSituation5.Name = "pctHideSituation5"
        Me.pctHideSituation5.Size = New System.Drawing.Size(64, 90)
        Me.pctHideSituation5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctHideSituation5.TabIndex = 67
        '
        'pnlOpen5
        '
        Me.pnlOpen5.Controls.Add(Me.pctOpenSituation5_4)
        Me.pnlOpen5.Controls.Add(Me.pctOpenSituation5_3)
        Me.pnlOpen5.Controls.Add(Me.pctOpenSituation5_2)
        Me.pnlOpen5.Controls.Add(Me.pctOpenSituation5_1)
        Me.pnlOpen5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOpen5.Location = New System.Drawing.Point(547, 210)
        Me.pnlOpen5.Name = "pnlOpen5"
        Me.pnlOpen5.Size = New System.Drawing.Size(130, 166)
        Me.pnlOpen5.TabIndex = 68
        '
        'pctOpenSituation5_1
        '
        Me.pctOpenSituation5_1.Location = New System.Drawing.Point(3, 3)
        Me.pctOpenSituation5_1.Name = "pctOpenSituation5_1"
        Me.pctOpenSituation5_1.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation5_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation5_1.TabIndex = 69
        '
        'pctOpenSituation5_2
        '
        Me.pctOpenSituation5_2.Location = New System.Drawing.Point(3, 21)
        Me.pctOpenSituation5_2.Name = "pctOpenSituation5_2"
        Me.pctOpenSituation5_2.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation5_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation5_2.TabIndex = 70
        '
        'pctOpenSituation5_3
        '
        Me.pctOpenSituation5_3.Location = New System.Drawing.Point(3, 39)
        Me.pctOpenSituation5_3.Name = "pctOpenSituation5_3"
        Me.pctOpenSituation5_3.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation5_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation5_3.TabIndex = 71
        '
        'pctOpenSituation5_4
        '
        Me.pctOpenSituation5_4.Location = New System.Drawing.Point(3, 57)
        Me.pctOpenSituation5_4.Name = "pctOpenSituation5_4"
        Me.pctOpenSituation5_4.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation5_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation5_4.TabIndex = 72
        '
        'flpLine6
        '
        Me.flpLine6.Controls.Add(Me.pctAccuseChip6_1)
        Me.flpLine6.Controls.Add(Me.pctAccuseChip6_2)
        Me.flpLine6.Controls.Add(Me.pctAccuseChip6_3)
        Me.flpLine6.Controls.Add(Me.pctAccuseChip6_4)
        Me.flpLine6.Controls.Add(Me.pctAccuseChip6_5)
        Me.flpLine6.Controls.Add(Me.pctAccuseChip6_6)
        Me.flpLine6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpLine6.Location = New System.Drawing.Point(683, 3)
        Me.flpLine6.Name = "flpLine6"
        Me.flpLine6.Size = New System.Drawing.Size(130, 69)
        Me.flpLine6.TabIndex = 73
        '
        'pctAccuseChip6_1
        '
        Me.pctAccuseChip6_1.Location = New System.Drawing.Point(2, 2)
        Me.pctAccuseChip6_1.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip6_1.Name = "pctAccuseChip6_1"
        Me.pctAccuseChip6_1.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip6_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip6_1.TabIndex = 74
        '
        'pctAccuseChip6_2
        '
        Me.pctAccuseChip6_2.Location = New System.Drawing.Point(66, 2)
        Me.pctAccuseChip6_2.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip6_2.Name = "pctAccuseChip6_2"
        Me.pctAccuseChip6_2.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip6_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip6_2.TabIndex = 75
        '
        'pctAccuseChip6_3
        '
        Me.pctAccuseChip6_3.Location = New System.Drawing.Point(2, 23)
        Me.pctAccuseChip6_3.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip6_3.Name = "pctAccuseChip6_3"
        Me.pctAccuseChip6_3.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip6_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip6_3.TabIndex = 76
        '
        'pctAccuseChip6_4
        '
        Me.pctAccuseChip6_4.Location = New System.Drawing.Point(66, 23)
        Me.pctAccuseChip6_4.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip6_4.Name = "pctAccuseChip6_4"
        Me.pctAccuseChip6_4.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip6_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip6_4.TabIndex = 77
        '
        'pctAccuseChip6_5
        '
        Me.pctAccuseChip6_5.Location = New System.Drawing.Point(2, 44)
        Me.pctAccuseChip6_5.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip6_5.Name = "pctAccuseChip6_5"
        Me.pctAccuseChip6_5.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip6_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip6_5.TabIndex = 78
        '
        'pctAccuseChip6_6
        '
        Me.pctAccuseChip6_6.Location = New System.Drawing.Point(66, 44)
        Me.pctAccuseChip6_6.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip6_6.Name = "pctAccuseChip6_6"
        Me.pctAccuseChip6_6.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip6_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip6_6.TabIndex = 79
        '
        'pnlLine6
        '
        Me.pnlLine6.Controls.Add(Me.pctHideSituation6)
        Me.pnlLine6.Controls.Add(Me.pctWitness6)
        Me.pnlLine6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLine6.Location = New System.Drawing.Point(683, 78)
        Me.pnlLine6.Name = "pnlLine6"
        Me.pnlLine6.Size = New System.Drawing.Size(130, 126)
        Me.pnlLine6.TabIndex = 80
        '
        'pctWitness6
        '
        Me.pctWitness6.Location = New System.Drawing.Point(3, 3)
        Me.pctWitness6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctWitness6.Name = "pctWitness6"
        Me.pctWitness6.Size = New System.Drawing.Size(64, 90)
        Me.pctWitness6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctWitness6.TabIndex = 81
        '
        'pctHideSituation6
        '
        Me.pctHideSituation6.Location = New System.Drawing.Point(70, 3)
        Me.pctHideSituation6.BackgroundImage = My.Resources.Resources.SB6
        Me.pctHideSituation6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pctHideSituation6.Name = "pctHideSituation6"
        Me.pctHideSituation6.Size = New System.Drawing.Size(64, 90)
        Me.pctHideSituation6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctHideSituation6.TabIndex = 82
        '
        'pnlOpen6
        '
        Me.pnlOpen6.Controls.Add(Me.pctOpenSituation6_4)
        Me.pnlOpen6.Controls.Add(Me.pctOpenSituation6_3)
        Me.pnlOpen6.Controls.Add(Me.pctOpenSituation6_2)
        Me.pnlOpen6.Controls.Add(Me.pctOpenSituation6_1)
        Me.pnlOpen6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOpen6.Location = New System.Drawing.Point(683, 210)
        Me.pnlOpen6.Name = "pnlOpen6"
        Me.pnlOpen6.Size = New System.Drawing.Size(130, 166)
        Me.pnlOpen6.TabIndex = 83
        '
        'pctOpenSituation6_1
        '
        Me.pctOpenSituation6_1.Location = New System.Drawing.Point(3, 3)
        Me.pctOpenSituation6_1.Name = "pctOpenSituation6_1"
        Me.pctOpenSituation6_1.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation6_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation6_1.TabIndex = 84
        '
        'pctOpenSituation6_2
        '
        Me.pctOpenSituation6_2.Location = New System.Drawing.Point(3, 21)
        Me.pctOpenSituation6_2.Name = "pctOpenSituation6_2"
        Me.pctOpenSituation6_2.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation6_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation6_2.TabIndex = 85
        '
        'pctOpenSituation6_3
        '
        Me.pctOpenSituation6_3.Location = New System.Drawing.Point(3, 39)
        Me.pctOpenSituation6_3.Name = "pctOpenSituation6_3"
        Me.pctOpenSituation6_3.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation6_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation6_3.TabIndex = 86
        '
        'pctOpenSituation6_4
        '
        Me.pctOpenSituation6_4.Location = New System.Drawing.Point(3, 57)
        Me.pctOpenSituation6_4.Name = "pctOpenSituation6_4"
        Me.pctOpenSituation6_4.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation6_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation6_4.TabIndex = 87
        '
        'flpLine7
        '
        Me.flpLine7.Controls.Add(Me.pctAccuseChip7_1)
        Me.flpLine7.Controls.Add(Me.pctAccuseChip7_2)
        Me.flpLine7.Controls.Add(Me.pctAccuseChip7_3)
        Me.flpLine7.Controls.Add(Me.pctAccuseChip7_4)
        Me.flpLine7.Controls.Add(Me.pctAccuseChip7_5)
        Me.flpLine7.Controls.Add(Me.pctAccuseChip7_6)
        Me.flpLine7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.flpLine7.Location = New System.Drawing.Point(819, 3)
        Me.flpLine7.Name = "flpLine7"
        Me.flpLine7.Size = New System.Drawing.Size(130, 69)
        Me.flpLine7.TabIndex = 88
        '
        'pctAccuseChip7_1
        '
        Me.pctAccuseChip7_1.Location = New System.Drawing.Point(2, 2)
        Me.pctAccuseChip7_1.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip7_1.Name = "pctAccuseChip7_1"
        Me.pctAccuseChip7_1.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip7_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip7_1.TabIndex = 89
        '
        'pctAccuseChip7_2
        '
        Me.pctAccuseChip7_2.Location = New System.Drawing.Point(66, 2)
        Me.pctAccuseChip7_2.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip7_2.Name = "pctAccuseChip7_2"
        Me.pctAccuseChip7_2.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip7_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip7_2.TabIndex = 90
        '
        'pctAccuseChip7_3
        '
        Me.pctAccuseChip7_3.Location = New System.Drawing.Point(2, 23)
        Me.pctAccuseChip7_3.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip7_3.Name = "pctAccuseChip7_3"
        Me.pctAccuseChip7_3.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip7_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip7_3.TabIndex = 91
        '
        'pctAccuseChip7_4
        '
        Me.pctAccuseChip7_4.Location = New System.Drawing.Point(66, 23)
        Me.pctAccuseChip7_4.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip7_4.Name = "pctAccuseChip7_4"
        Me.pctAccuseChip7_4.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip7_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip7_4.TabIndex = 92
        '
        'pctAccuseChip7_5
        '
        Me.pctAccuseChip7_5.Location = New System.Drawing.Point(2, 44)
        Me.pctAccuseChip7_5.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip7_5.Name = "pctAccuseChip7_5"
        Me.pctAccuseChip7_5.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip7_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip7_5.TabIndex = 93
        '
        'pctAccuseChip7_6
        '
        Me.pctAccuseChip7_6.Location = New System.Drawing.Point(66, 44)
        Me.pctAccuseChip7_6.Margin = New System.Windows.Forms.Padding(2)
        Me.pctAccuseChip7_6.Name = "pctAccuseChip7_6"
        Me.pctAccuseChip7_6.Size = New System.Drawing.Size(60, 17)
        Me.pctAccuseChip7_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctAccuseChip7_6.TabIndex = 94
        '
        'pnlLine7
        '
        Me.pnlLine7.Controls.Add(Me.pctHideSituation7)
        Me.pnlLine7.Controls.Add(Me.pctWitness7)
        Me.pnlLine7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlLine7.Location = New System.Drawing.Point(819, 78)
        Me.pnlLine7.Name = "pnlLine7"
        Me.pnlLine7.Size = New System.Drawing.Size(130, 126)
        Me.pnlLine7.TabIndex = 95
        '
        'pctWitness7
        '
        Me.pctWitness7.Location = New System.Drawing.Point(3, 3)
        Me.pctWitness7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctWitness7.Name = "pctWitness7"
        Me.pctWitness7.Size = New System.Drawing.Size(64, 90)
        Me.pctWitness7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctWitness7.TabIndex = 96
        '
        'pctHideSituation7
        '
        Me.pctHideSituation7.Location = New System.Drawing.Point(70, 3)
        Me.pctHideSituation7.BackgroundImage = My.Resources.Resources.SB7
        Me.pctHideSituation7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pctHideSituation7.Name = "pctHideSituation7"
        Me.pctHideSituation7.Size = New System.Drawing.Size(64, 90)
        Me.pctHideSituation7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctHideSituation7.TabIndex = 97
        '
        'pnlOpen7
        '
        Me.pnlOpen7.Controls.Add(Me.pctOpenSituation7_5)
        Me.pnlOpen7.Controls.Add(Me.pctOpenSituation7_4)
        Me.pnlOpen7.Controls.Add(Me.pctOpenSituation7_3)
        Me.pnlOpen7.Controls.Add(Me.pctOpenSituation7_2)
        Me.pnlOpen7.Controls.Add(Me.pctOpenSituation7_1)
        Me.pnlOpen7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlOpen7.Location = New System.Drawing.Point(819, 210)
        Me.pnlOpen7.Name = "pnlOpen7"
        Me.pnlOpen7.Size = New System.Drawing.Size(130, 166)
        Me.pnlOpen7.TabIndex = 98
        '
        'pctOpenSituation7_1
        '
        Me.pctOpenSituation7_1.Location = New System.Drawing.Point(3, 3)
        Me.pctOpenSituation7_1.Name = "pctOpenSituation7_1"
        Me.pctOpenSituation7_1.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation7_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation7_1.TabIndex = 99
        '
        'pctOpenSituation7_2
        '
        Me.pctOpenSituation7_2.Location = New System.Drawing.Point(3, 21)
        Me.pctOpenSituation7_2.Name = "pctOpenSituation7_2"
        Me.pctOpenSituation7_2.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation7_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation7_2.TabIndex = 100
        '
        'pctOpenSituation7_3
        '
        Me.pctOpenSituation7_3.Location = New System.Drawing.Point(3, 39)
        Me.pctOpenSituation7_3.Name = "pctOpenSituation7_3"
        Me.pctOpenSituation7_3.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation7_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation7_3.TabIndex = 101
        '
        'pctOpenSituation7_4
        '
        Me.pctOpenSituation7_4.Location = New System.Drawing.Point(3, 57)
        Me.pctOpenSituation7_4.Name = "pctOpenSituation7_4"
        Me.pctOpenSituation7_4.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation7_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation7_4.TabIndex = 102
        '
        'pctOpenSituation7_5
        '
        Me.pctOpenSituation7_5.Location = New System.Drawing.Point(3, 75)
        Me.pctOpenSituation7_5.Name = "pctOpenSituation7_5"
        Me.pctOpenSituation7_5.Size = New System.Drawing.Size(64, 90)
        Me.pctOpenSituation7_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctOpenSituation7_5.TabIndex = 103
        '
        'pctLastHideSituation
        '
        Me.pctLastHideSituation.Location = New System.Drawing.Point(955, 78)
        Me.pctLastHideSituation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pctLastHideSituation.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pctLastHideSituation.Name = "pctLastHideSituation"
        Me.pctLastHideSituation.Size = New System.Drawing.Size(136, 126)
        Me.pctLastHideSituation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctLastHideSituation.TabIndex = 104
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.ColumnCount = 6
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 16.66667!))
        Me.TableLayoutPanel3.Controls.Add(Me.pnlPlayer1, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.pnlPlayer2, 1, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.pnlPlayer3, 2, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.pnlPlayer4, 3, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.pnlPlayer5, 4, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.pnlPlayer6, 5, 0)
        Me.TableLayoutPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(3, 388)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.RowCount = 1
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(1094, 169)
        Me.TableLayoutPanel3.TabIndex = 105
        '
        'pnlPlayer1
        '
        Me.pnlPlayer1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPlayer1.Controls.Add(Me.pctPlaySituation1)
        Me.pnlPlayer1.Controls.Add(Me.pctPanelSituation1_4)
        Me.pnlPlayer1.Controls.Add(Me.pctPanelSituation1_3)
        Me.pnlPlayer1.Controls.Add(Me.pctPanelSituation1_2)
        Me.pnlPlayer1.Controls.Add(Me.pctPanelSituation1_1)
        Me.pnlPlayer1.Controls.Add(Me.pctPlayerMark1)
        Me.pnlPlayer1.Controls.Add(Me.lblPoint1)
        Me.pnlPlayer1.Controls.Add(Me.lblPlayer1)
        Me.pnlPlayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPlayer1.Location = New System.Drawing.Point(3, 3)
        Me.pnlPlayer1.Name = "pnlPlayer1"
        Me.pnlPlayer1.Size = New System.Drawing.Size(176, 163)
        Me.pnlPlayer1.TabIndex = 106
        '
        'lblPlayer1
        '
        Me.lblPlayer1.AutoSize = True
        Me.lblPlayer1.Location = New System.Drawing.Point(3, 3)
        Me.lblPlayer1.Name = "lblPlayer1"
        Me.lblPlayer1.Size = New System.Drawing.Size(41, 12)
        Me.lblPlayer1.TabIndex = 107
        Me.lblPlayer1.Text = "あなた"
        '
        'lblPoint1
        '
        Me.lblPoint1.AutoSize = True
        Me.lblPoint1.Location = New System.Drawing.Point(3, 20)
        Me.lblPoint1.Name = "lblPoint1"
        Me.lblPoint1.Size = New System.Drawing.Size(53, 12)
        Me.lblPoint1.TabIndex = 108
        Me.lblPoint1.Text = "Score:00"
        '
        'pctPlayerMark1
        '
        Me.pctPlayerMark1.Location = New System.Drawing.Point(135, 3)
        Me.pctPlayerMark1.Image = My.Resources.Resources.C1
        Me.pctPlayerMark1.Name = "pctPlayerMark1"
        Me.pctPlayerMark1.Size = New System.Drawing.Size(36, 36)
        Me.pctPlayerMark1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPlayerMark1.TabIndex = 109
        '
        'pctPanelSituation1_1
        '
        Me.pctPanelSituation1_1.Location = New System.Drawing.Point(3, 44)
        Me.pctPanelSituation1_1.Name = "pctPanelSituation1_1"
        Me.pctPanelSituation1_1.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation1_1.TabIndex = 110
        '
        'pctPanelSituation1_2
        '
        Me.pctPanelSituation1_2.Location = New System.Drawing.Point(29, 44)
        Me.pctPanelSituation1_2.Name = "pctPanelSituation1_2"
        Me.pctPanelSituation1_2.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation1_2.TabIndex = 111
        '
        'pctPanelSituation1_3
        '
        Me.pctPanelSituation1_3.Location = New System.Drawing.Point(55, 44)
        Me.pctPanelSituation1_3.Name = "pctPanelSituation1_3"
        Me.pctPanelSituation1_3.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation1_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation1_3.TabIndex = 112
        '
        'pctPanelSituation1_4
        '
        Me.pctPanelSituation1_4.Location = New System.Drawing.Point(81, 44)
        Me.pctPanelSituation1_4.Name = "pctPanelSituation1_4"
        Me.pctPanelSituation1_4.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation1_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation1_4.TabIndex = 113
        '
        'pctPlaySituation1
        '
        Me.pctPlaySituation1.Location = New System.Drawing.Point(107, 44)
        Me.pctPlaySituation1.Name = "pctPlaySituation1"
        Me.pctPlaySituation1.Size = New System.Drawing.Size(64, 90)
        Me.pctPlaySituation1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPlaySituation1.TabIndex = 114
        '
        'pnlPlayer2
        '
        Me.pnlPlayer2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPlayer2.Controls.Add(Me.pctPlaySituation2)
        Me.pnlPlayer2.Controls.Add(Me.pctPanelSituation2_4)
        Me.pnlPlayer2.Controls.Add(Me.pctPanelSituation2_3)
        Me.pnlPlayer2.Controls.Add(Me.pctPanelSituation2_2)
        Me.pnlPlayer2.Controls.Add(Me.pctPanelSituation2_1)
        Me.pnlPlayer2.Controls.Add(Me.pctPlayerMark2)
        Me.pnlPlayer2.Controls.Add(Me.lblPoint2)
        Me.pnlPlayer2.Controls.Add(Me.lblPlayer2)
        Me.pnlPlayer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPlayer2.Location = New System.Drawing.Point(185, 3)
        Me.pnlPlayer2.Name = "pnlPlayer2"
        Me.pnlPlayer2.Size = New System.Drawing.Size(176, 163)
        Me.pnlPlayer2.TabIndex = 115
        '
        'lblPlayer2
        '
        Me.lblPlayer2.AutoSize = True
        Me.lblPlayer2.Location = New System.Drawing.Point(3, 3)
        Me.lblPlayer2.Name = "lblPlayer2"
        Me.lblPlayer2.Size = New System.Drawing.Size(41, 12)
        Me.lblPlayer2.TabIndex = 116
        Me.lblPlayer2.Text = "Bot1"
        '
        'lblPoint2
        '
        Me.lblPoint2.AutoSize = True
        Me.lblPoint2.Location = New System.Drawing.Point(3, 20)
        Me.lblPoint2.Name = "lblPoint2"
        Me.lblPoint2.Size = New System.Drawing.Size(53, 12)
        Me.lblPoint2.TabIndex = 117
        Me.lblPoint2.Text = "Score:00"
        '
        'pctPlayerMark2
        '
        Me.pctPlayerMark2.Location = New System.Drawing.Point(135, 3)
        Me.pctPlayerMark2.Image = My.Resources.Resources.C2
        Me.pctPlayerMark2.Name = "pctPlayerMark2"
        Me.pctPlayerMark2.Size = New System.Drawing.Size(36, 36)
        Me.pctPlayerMark2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPlayerMark2.TabIndex = 118
        '
        'pctPanelSituation2_1
        '
        Me.pctPanelSituation2_1.Location = New System.Drawing.Point(3, 44)
        Me.pctPanelSituation2_1.Name = "pctPanelSituation2_1"
        Me.pctPanelSituation2_1.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation2_1.TabIndex = 119
        '
        'pctPanelSituation2_2
        '
        Me.pctPanelSituation2_2.Location = New System.Drawing.Point(29, 44)
        Me.pctPanelSituation2_2.Name = "pctPanelSituation2_2"
        Me.pctPanelSituation2_2.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation2_2.TabIndex = 120
        '
        'pctPanelSituation2_3
        '
        Me.pctPanelSituation2_3.Location = New System.Drawing.Point(55, 44)
        Me.pctPanelSituation2_3.Name = "pctPanelSituation2_3"
        Me.pctPanelSituation2_3.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation2_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation2_3.TabIndex = 121
        '
        'pctPanelSituation2_4
        '
        Me.pctPanelSituation2_4.Location = New System.Drawing.Point(81, 44)
        Me.pctPanelSituation2_4.Name = "pctPanelSituation2_4"
        Me.pctPanelSituation2_4.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation2_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation2_4.TabIndex = 122
        '
        'pctPlaySituation2
        '
        Me.pctPlaySituation2.Location = New System.Drawing.Point(107, 44)
        Me.pctPlaySituation2.Name = "pctPlaySituation2"
        Me.pctPlaySituation2.Size = New System.Drawing.Size(64, 90)
        Me.pctPlaySituation2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPlaySituation2.TabIndex = 123
        '
        'pnlPlayer3
        '
        Me.pnlPlayer3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPlayer3.Controls.Add(Me.pctPlaySituation3)
        Me.pnlPlayer3.Controls.Add(Me.pctPanelSituation3_4)
        Me.pnlPlayer3.Controls.Add(Me.pctPanelSituation3_3)
        Me.pnlPlayer3.Controls.Add(Me.pctPanelSituation3_2)
        Me.pnlPlayer3.Controls.Add(Me.pctPanelSituation3_1)
        Me.pnlPlayer3.Controls.Add(Me.pctPlayerMark3)
        Me.pnlPlayer3.Controls.Add(Me.lblPoint3)
        Me.pnlPlayer3.Controls.Add(Me.lblPlayer3)
        Me.pnlPlayer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPlayer3.Location = New System.Drawing.Point(367, 3)
        Me.pnlPlayer3.Name = "pnlPlayer3"
        Me.pnlPlayer3.Size = New System.Drawing.Size(176, 163)
        Me.pnlPlayer3.TabIndex = 124
        '
        'lblPlayer3
        '
        Me.lblPlayer3.AutoSize = True
        Me.lblPlayer3.Location = New System.Drawing.Point(3, 3)
        Me.lblPlayer3.Name = "lblPlayer3"
        Me.lblPlayer3.Size = New System.Drawing.Size(41, 12)
        Me.lblPlayer3.TabIndex = 125
        Me.lblPlayer3.Text = "Bot2"
        '
        'lblPoint3
        '
        Me.lblPoint3.AutoSize = True
        Me.lblPoint3.Location = New System.Drawing.Point(3, 20)
        Me.lblPoint3.Name = "lblPoint3"
        Me.lblPoint3.Size = New System.Drawing.Size(53, 12)
        Me.lblPoint3.TabIndex = 126
        Me.lblPoint3.Text = "Score:00"
        '
        'pctPlayerMark3
        '
        Me.pctPlayerMark3.Location = New System.Drawing.Point(135, 3)
        Me.pctPlayerMark3.Image = My.Resources.Resources.C3
        Me.pctPlayerMark3.Name = "pctPlayerMark3"
        Me.pctPlayerMark3.Size = New System.Drawing.Size(36, 36)
        Me.pctPlayerMark3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPlayerMark3.TabIndex = 127
        '
        'pctPanelSituation3_1
        '
        Me.pctPanelSituation3_1.Location = New System.Drawing.Point(3, 44)
        Me.pctPanelSituation3_1.Name = "pctPanelSituation3_1"
        Me.pctPanelSituation3_1.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation3_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation3_1.TabIndex = 128
        '
        'pctPanelSituation3_2
        '
        Me.pctPanelSituation3_2.Location = New System.Drawing.Point(29, 44)
        Me.pctPanelSituation3_2.Name = "pctPanelSituation3_2"
        Me.pctPanelSituation3_2.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation3_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation3_2.TabIndex = 129
        '
        'pctPanelSituation3_3
        '
        Me.pctPanelSituation3_3.Location = New System.Drawing.Point(55, 44)
        Me.pctPanelSituation3_3.Name = "pctPanelSituation3_3"
        Me.pctPanelSituation3_3.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation3_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation3_3.TabIndex = 130
        '
        'pctPanelSituation3_4
        '
        Me.pctPanelSituation3_4.Location = New System.Drawing.Point(81, 44)
        Me.pctPanelSituation3_4.Name = "pctPanelSituation3_4"
        Me.pctPanelSituation3_4.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation3_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation3_4.TabIndex = 131
        '
        'pctPlaySituation3
        '
        Me.pctPlaySituation3.Location = New System.Drawing.Point(107, 44)
        Me.pctPlaySituation3.Name = "pctPlaySituation3"
        Me.pctPlaySituation3.Size = New System.Drawing.Size(64, 90)
        Me.pctPlaySituation3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPlaySituation3.TabIndex = 132
        '
        'pnlPlayer4
        '
        Me.pnlPlayer4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPlayer4.Controls.Add(Me.pctPlaySituation4)
        Me.pnlPlayer4.Controls.Add(Me.pctPanelSituation4_4)
        Me.pnlPlayer4.Controls.Add(Me.pctPanelSituation4_3)
        Me.pnlPlayer4.Controls.Add(Me.pctPanelSituation4_2)
        Me.pnlPlayer4.Controls.Add(Me.pctPanelSituation4_1)
        Me.pnlPlayer4.Controls.Add(Me.pctPlayerMark4)
        Me.pnlPlayer4.Controls.Add(Me.lblPoint4)
        Me.pnlPlayer4.Controls.Add(Me.lblPlayer4)
        Me.pnlPlayer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPlayer4.Location = New System.Drawing.Point(549, 3)
        Me.pnlPlayer4.Name = "pnlPlayer4"
        Me.pnlPlayer4.Size = New System.Drawing.Size(176, 163)
        Me.pnlPlayer4.TabIndex = 133
        '
        'lblPlayer4
        '
        Me.lblPlayer4.AutoSize = True
        Me.lblPlayer4.Location = New System.Drawing.Point(3, 3)
        Me.lblPlayer4.Name = "lblPlayer4"
        Me.lblPlayer4.Size = New System.Drawing.Size(41, 12)
        Me.lblPlayer4.TabIndex = 134
        Me.lblPlayer4.Text = "Bot3"
        '
        'lblPoint4
        '
        Me.lblPoint4.AutoSize = True
        Me.lblPoint4.Location = New System.Drawing.Point(3, 20)
        Me.lblPoint4.Name = "lblPoint4"
        Me.lblPoint4.Size = New System.Drawing.Size(53, 12)
        Me.lblPoint4.TabIndex = 135
        Me.lblPoint4.Text = "Score:00"
        '
        'pctPlayerMark4
        '
        Me.pctPlayerMark4.Location = New System.Drawing.Point(135, 3)
        Me.pctPlayerMark4.Image = My.Resources.Resources.C4
        Me.pctPlayerMark4.Name = "pctPlayerMark4"
        Me.pctPlayerMark4.Size = New System.Drawing.Size(36, 36)
        Me.pctPlayerMark4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPlayerMark4.TabIndex = 136
        '
        'pctPanelSituation4_1
        '
        Me.pctPanelSituation4_1.Location = New System.Drawing.Point(3, 44)
        Me.pctPanelSituation4_1.Name = "pctPanelSituation4_1"
        Me.pctPanelSituation4_1.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation4_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation4_1.TabIndex = 137
        '
        'pctPanelSituation4_2
        '
        Me.pctPanelSituation4_2.Location = New System.Drawing.Point(29, 44)
        Me.pctPanelSituation4_2.Name = "pctPanelSituation4_2"
        Me.pctPanelSituation4_2.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation4_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation4_2.TabIndex = 138
        '
        'pctPanelSituation4_3
        '
        Me.pctPanelSituation4_3.Location = New System.Drawing.Point(55, 44)
        Me.pctPanelSituation4_3.Name = "pctPanelSituation4_3"
        Me.pctPanelSituation4_3.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation4_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation4_3.TabIndex = 139
        '
        'pctPanelSituation4_4
        '
        Me.pctPanelSituation4_4.Location = New System.Drawing.Point(81, 44)
        Me.pctPanelSituation4_4.Name = "pctPanelSituation4_4"
        Me.pctPanelSituation4_4.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation4_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation4_4.TabIndex = 140
        '
        'pctPlaySituation4
        '
        Me.pctPlaySituation4.Location = New System.Drawing.Point(107, 44)
        Me.pctPlaySituation4.Name = "pctPlaySituation4"
        Me.pctPlaySituation4.Size = New System.Drawing.Size(64, 90)
        Me.pctPlaySituation4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPlaySituation4.TabIndex = 141
        '
        'pnlPlayer5
        '
        Me.pnlPlayer5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPlayer5.Controls.Add(Me.pctPlaySituation5)
        Me.pnlPlayer5.Controls.Add(Me.pctPanelSituation5_4)
        Me.pnlPlayer5.Controls.Add(Me.pctPanelSituation5_3)
        Me.pnlPlayer5.Controls.Add(Me.pctPanelSituation5_2)
        Me.pnlPlayer5.Controls.Add(Me.pctPanelSituation5_1)
        Me.pnlPlayer5.Controls.Add(Me.pctPlayerMark5)
        Me.pnlPlayer5.Controls.Add(Me.lblPoint5)
        Me.pnlPlayer5.Controls.Add(Me.lblPlayer5)
        Me.pnlPlayer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPlayer5.Location = New System.Drawing.Point(731, 3)
        Me.pnlPlayer5.Name = "pnlPlayer5"
        Me.pnlPlayer5.Size = New System.Drawing.Size(176, 163)
        Me.pnlPlayer5.TabIndex = 142
        '
        'lblPlayer5
        '
        Me.lblPlayer5.AutoSize = True
        Me.lblPlayer5.Location = New System.Drawing.Point(3, 3)
        Me.lblPlayer5.Name = "lblPlayer5"
        Me.lblPlayer5.Size = New System.Drawing.Size(41, 12)
        Me.lblPlayer5.TabIndex = 143
        Me.lblPlayer5.Text = "Bot4"
        '
        'lblPoint5
        '
        Me.lblPoint5.AutoSize = True
        Me.lblPoint5.Location = New System.Drawing.Point(3, 20)
        Me.lblPoint5.Name = "lblPoint5"
        Me.lblPoint5.Size = New System.Drawing.Size(53, 12)
        Me.lblPoint5.TabIndex = 144
        Me.lblPoint5.Text = "Score:00"
        '
        'pctPlayerMark5
        '
        Me.pctPlayerMark5.Location = New System.Drawing.Point(135, 3)
        Me.pctPlayerMark5.Image = My.Resources.Resources.C5
        Me.pctPlayerMark5.Name = "pctPlayerMark5"
        Me.pctPlayerMark5.Size = New System.Drawing.Size(36, 36)
        Me.pctPlayerMark5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPlayerMark5.TabIndex = 145
        '
        'pctPanelSituation5_1
        '
        Me.pctPanelSituation5_1.Location = New System.Drawing.Point(3, 44)
        Me.pctPanelSituation5_1.Name = "pctPanelSituation5_1"
        Me.pctPanelSituation5_1.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation5_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation5_1.TabIndex = 146
        '
        'pctPanelSituation5_2
        '
        Me.pctPanelSituation5_2.Location = New System.Drawing.Point(29, 44)
        Me.pctPanelSituation5_2.Name = "pctPanelSituation5_2"
        Me.pctPanelSituation5_2.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation5_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation5_2.TabIndex = 147
        '
        'pctPanelSituation5_3
        '
        Me.pctPanelSituation5_3.Location = New System.Drawing.Point(55, 44)
        Me.pctPanelSituation5_3.Name = "pctPanelSituation5_3"
        Me.pctPanelSituation5_3.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation5_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation5_3.TabIndex = 148
        '
        'pctPanelSituation5_4
        '
        Me.pctPanelSituation5_4.Location = New System.Drawing.Point(81, 44)
        Me.pctPanelSituation5_4.Name = "pctPanelSituation5_4"
        Me.pctPanelSituation5_4.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation5_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation5_4.TabIndex = 149
        '
        'pctPlaySituation5
        '
        Me.pctPlaySituation5.Location = New System.Drawing.Point(107, 44)
        Me.pctPlaySituation5.Name = "pctPlaySituation5"
        Me.pctPlaySituation5.Size = New System.Drawing.Size(64, 90)
        Me.pctPlaySituation5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPlaySituation5.TabIndex = 150
        '
        'pnlPlayer6
        '
        Me.pnlPlayer6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPlayer6.Controls.Add(Me.pctPlaySituation6)
        Me.pnlPlayer6.Controls.Add(Me.pctPanelSituation6_4)
        Me.pnlPlayer6.Controls.Add(Me.pctPanelSituation6_3)
        Me.pnlPlayer6.Controls.Add(Me.pctPanelSituation6_2)
        Me.pnlPlayer6.Controls.Add(Me.pctPanelSituation6_1)
        Me.pnlPlayer6.Controls.Add(Me.pctPlayerMark6)
        Me.pnlPlayer6.Controls.Add(Me.lblPoint6)
        Me.pnlPlayer6.Controls.Add(Me.lblPlayer6)
        Me.pnlPlayer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlPlayer6.Location = New System.Drawing.Point(913, 3)
        Me.pnlPlayer6.Name = "pnlPlayer6"
        Me.pnlPlayer6.Size = New System.Drawing.Size(176, 163)
        Me.pnlPlayer6.TabIndex = 151
        '
        'lblPlayer6
        '
        Me.lblPlayer6.AutoSize = True
        Me.lblPlayer6.Location = New System.Drawing.Point(3, 3)
        Me.lblPlayer6.Name = "lblPlayer6"
        Me.lblPlayer6.Size = New System.Drawing.Size(41, 12)
        Me.lblPlayer6.TabIndex = 152
        Me.lblPlayer6.Text = "Bot5"
        '
        'lblPoint6
        '
        Me.lblPoint6.AutoSize = True
        Me.lblPoint6.Location = New System.Drawing.Point(3, 20)
        Me.lblPoint6.Name = "lblPoint6"
        Me.lblPoint6.Size = New System.Drawing.Size(53, 12)
        Me.lblPoint6.TabIndex = 153
        Me.lblPoint6.Text = "Score:00"
        '
        'pctPlayerMark6
        '
        Me.pctPlayerMark6.Location = New System.Drawing.Point(135, 3)
        Me.pctPlayerMark6.Image = My.Resources.Resources.C6
        Me.pctPlayerMark6.Name = "pctPlayerMark6"
        Me.pctPlayerMark6.Size = New System.Drawing.Size(36, 36)
        Me.pctPlayerMark6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPlayerMark6.TabIndex = 154
        '
        'pctPanelSituation6_1
        '
        Me.pctPanelSituation6_1.Location = New System.Drawing.Point(3, 44)
        Me.pctPanelSituation6_1.Name = "pctPanelSituation6_1"
        Me.pctPanelSituation6_1.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation6_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation6_1.TabIndex = 155
        '
        'pctPanelSituation6_2
        '
        Me.pctPanelSituation6_2.Location = New System.Drawing.Point(29, 44)
        Me.pctPanelSituation6_2.Name = "pctPanelSituation6_2"
        Me.pctPanelSituation6_2.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation6_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation6_2.TabIndex = 156
        '
        'pctPanelSituation6_3
        '
        Me.pctPanelSituation6_3.Location = New System.Drawing.Point(55, 44)
        Me.pctPanelSituation6_3.Name = "pctPanelSituation6_3"
        Me.pctPanelSituation6_3.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation6_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation6_3.TabIndex = 157
        '
        'pctPanelSituation6_4
        '
        Me.pctPanelSituation6_4.Location = New System.Drawing.Point(81, 44)
        Me.pctPanelSituation6_4.Name = "pctPanelSituation6_4"
        Me.pctPanelSituation6_4.Size = New System.Drawing.Size(24, 34)
        Me.pctPanelSituation6_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPanelSituation6_4.TabIndex = 158
        '
        'pctPlaySituation6
        '
        Me.pctPlaySituation6.Location = New System.Drawing.Point(107, 44)
        Me.pctPlaySituation6.Name = "pctPlaySituation6"
        Me.pctPlaySituation6.Size = New System.Drawing.Size(64, 90)
        Me.pctPlaySituation6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctPlaySituation6.TabIndex = 159
        '
        'pnlHand
        '
        Me.pnlHand.Controls.Add(Me.ListLog)
        Me.pnlHand.Controls.Add(Me.btnNext)
        Me.pnlHand.Controls.Add(Me.lblMSG)
        Me.pnlHand.Controls.Add(Me.pctHandChip3)
        Me.pnlHand.Controls.Add(Me.pctHandChip2)
        Me.pnlHand.Controls.Add(Me.pctHandChip1)
        Me.pnlHand.Controls.Add(Me.pctHand4)
        Me.pnlHand.Controls.Add(Me.pctHand3)
        Me.pnlHand.Controls.Add(Me.pctHand2)
        Me.pnlHand.Controls.Add(Me.pctHand1)
        Me.pnlHand.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlHand.Location = New System.Drawing.Point(3, 563)
        Me.pnlHand.Name = "pnlHand"
        Me.pnlHand.Size = New System.Drawing.Size(1094, 134)
        Me.pnlHand.TabIndex = 160
        '
        'pctHand1
        '
        Me.pctHand1.Location = New System.Drawing.Point(3, 3)
        Me.pctHand1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctHand1.Name = "pctHand1"
        Me.pctHand1.Size = New System.Drawing.Size(64, 90)
        Me.pctHand1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctHand1.TabIndex = 161
        '
        'pctHand2
        '
        Me.pctHand2.Location = New System.Drawing.Point(71, 3)
        Me.pctHand2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctHand2.Name = "pctHand2"
        Me.pctHand2.Size = New System.Drawing.Size(64, 90)
        Me.pctHand2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctHand2.TabIndex = 162
        '
        'pctHand3
        '
        Me.pctHand3.Location = New System.Drawing.Point(139, 3)
        Me.pctHand3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctHand3.Name = "pctHand3"
        Me.pctHand3.Size = New System.Drawing.Size(64, 90)
        Me.pctHand3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctHand3.TabIndex = 163
        '
        'pctHand4
        '
        Me.pctHand4.Location = New System.Drawing.Point(207, 3)
        Me.pctHand4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctHand4.Name = "pctHand4"
        Me.pctHand4.Size = New System.Drawing.Size(64, 90)
        Me.pctHand4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctHand4.TabIndex = 164
        '
        'pctHandChip1
        '
        Me.pctHandChip1.Location = New System.Drawing.Point(280, 3)
        Me.pctHandChip1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctHandChip1.Image = My.Resources.Resources.C1_1
        Me.pctHandChip1.Name = "pctHandChip1"
        Me.pctHandChip1.Size = New System.Drawing.Size(44, 44)
        Me.pctHandChip1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctHandChip1.TabIndex = 165
        '
        'pctHandChip2
        '
        Me.pctHandChip2.Location = New System.Drawing.Point(330, 3)
        Me.pctHandChip2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctHandChip2.Image = My.Resources.Resources.C1_2
        Me.pctHandChip2.Name = "pctHandChip2"
        Me.pctHandChip2.Size = New System.Drawing.Size(44, 44)
        Me.pctHandChip2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctHandChip2.TabIndex = 166
        '
        'pctHandChip3
        '
        Me.pctHandChip3.Location = New System.Drawing.Point(380, 3)
        Me.pctHandChip3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pctHandChip3.Image = My.Resources.Resources.C1_3
        Me.pctHandChip3.Name = "pctHandChip3"
        Me.pctHandChip3.Size = New System.Drawing.Size(44, 44)
        Me.pctHandChip3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctHandChip3.TabIndex = 167
        '
        'lblMSG
        '
        Me.lblMSG.AutoSize = True
        Me.lblMSG.Location = New System.Drawing.Point(280, 56)
        Me.lblMSG.Name = "lblMSG"
        Me.lblMSG.Size = New System.Drawing.Size(0, 12)
        Me.lblMSG.TabIndex = 168
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(280, 80)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(100, 30)
        Me.btnNext.TabIndex = 169
        Me.btnNext.Text = "次へ"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'ListLog
        '
        Me.ListLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListLog.FormattingEnabled = True
        Me.ListLog.ItemHeight = 12
        Me.ListLog.Location = New System.Drawing.Point(640, 3)
        Me.ListLog.Name = "ListLog"
        Me.ListLog.Size = New System.Drawing.Size(451, 124)
        Me.ListLog.TabIndex = 170
        '
        'pctDmyCard
        '
        Me.pctDmyCard.Location = New System.Drawing.Point(0, 0)
        Me.pctDmyCard.Visible = False
        Me.pctDmyCard.Name = "pctDmyCard"
        Me.pctDmyCard.Size = New System.Drawing.Size(64, 90)
        Me.pctDmyCard.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pctDmyCard.TabIndex = 171
        '
        'Timer1
        '
        Me.Timer1.Interval = 500
        '
        'FormTable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 700)
        Me.Controls.Add(Me.pctDmyCard)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Name = "FormTable"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WitnessSim"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.flpLine1.ResumeLayout(False)
        Me.pnlLine1.ResumeLayout(False)
        Me.pnlOpen1.ResumeLayout(False)
        Me.flpLine2.ResumeLayout(False)
        Me.pnlLine2.ResumeLayout(False)
        Me.pnlOpen2.ResumeLayout(False)
        Me.flpLine3.ResumeLayout(False)
        Me.pnlLine3.ResumeLayout(False)
        Me.pnlOpen3.ResumeLayout(False)
        Me.flpLine4.ResumeLayout(False)
        Me.pnlLine4.ResumeLayout(False)
        Me.pnlOpen4.ResumeLayout(False)
        Me.flpLine5.ResumeLayout(False)
        Me.pnlLine5.ResumeLayout(False)
        Me.pnlOpen5.ResumeLayout(False)
        Me.flpLine6.ResumeLayout(False)
        Me.pnlLine6.ResumeLayout(False)
        Me.pnlOpen6.ResumeLayout(False)
        Me.flpLine7.ResumeLayout(False)
        Me.pnlLine7.ResumeLayout(False)
        Me.pnlOpen7.ResumeLayout(False)
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.pnlPlayer1.ResumeLayout(False)
        Me.pnlPlayer1.PerformLayout()
        Me.pnlPlayer2.ResumeLayout(False)
        Me.pnlPlayer2.PerformLayout()
        Me.pnlPlayer3.ResumeLayout(False)
        Me.pnlPlayer3.PerformLayout()
        Me.pnlPlayer4.ResumeLayout(False)
        Me.pnlPlayer4.PerformLayout()
        Me.pnlPlayer5.ResumeLayout(False)
        Me.pnlPlayer5.PerformLayout()
        Me.pnlPlayer6.ResumeLayout(False)
        Me.pnlPlayer6.PerformLayout()
        Me.pnlHand.ResumeLayout(False)
        Me.pnlHand.PerformLayout()
        CType(Me.pctAccuseChip1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip1_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctWitness1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHideSituation1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip2_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip2_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctWitness2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHideSituation2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip3_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip3_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip3_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip3_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctWitness3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHideSituation3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation3_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip4_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip4_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip4_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip4_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctWitness4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHideSituation4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation4_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation4_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip5_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip5_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip5_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip5_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctWitness5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHideSituation5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation5_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation5_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip6_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip6_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip6_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip6_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip6_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip6_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctWitness6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHideSituation6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation6_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation6_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation6_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation6_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip7_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip7_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip7_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip7_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip7_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctAccuseChip7_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctWitness7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHideSituation7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation7_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation7_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation7_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation7_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctOpenSituation7_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctLastHideSituation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPlayerMark1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation1_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPlaySituation1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPlayerMark2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation2_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPlaySituation2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPlayerMark3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation3_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation3_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation3_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation3_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPlaySituation3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPlayerMark4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation4_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation4_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPlaySituation4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPlayerMark5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation5_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation5_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPlaySituation5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPlayerMark6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation6_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation6_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation6_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPanelSituation6_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctPlaySituation6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHand1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHand2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHand3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHand4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHandChip1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHandChip2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctHandChip3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pctDmyCard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents flpLine1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pctAccuseChip1_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip1_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip1_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip1_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip1_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip1_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlLine1 As System.Windows.Forms.Panel
    Friend WithEvents pctWitness1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctHideSituation1 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlOpen1 As System.Windows.Forms.Panel
    Friend WithEvents pctOpenSituation1_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation1_2 As System.Windows.Forms.PictureBox
    Friend WithEvents flpLine2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pctAccuseChip2_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip2_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip2_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip2_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip2_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip2_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlLine2 As System.Windows.Forms.Panel
    Friend WithEvents pctWitness2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctHideSituation2 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlOpen2 As System.Windows.Forms.Panel
    Friend WithEvents pctOpenSituation2_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation2_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation2_3 As System.Windows.Forms.PictureBox
    Friend WithEvents flpLine3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pctAccuseChip3_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip3_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip3_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip3_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip3_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip3_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlLine3 As System.Windows.Forms.Panel
    Friend WithEvents pctWitness3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctHideSituation3 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlOpen3 As System.Windows.Forms.Panel
    Friend WithEvents pctOpenSituation3_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation3_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation3_3 As System.Windows.Forms.PictureBox
    Friend WithEvents flpLine4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pctAccuseChip4_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip4_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip4_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip4_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip4_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip4_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlLine4 As System.Windows.Forms.Panel
    Friend WithEvents pctWitness4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctHideSituation4 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlOpen4 As System.Windows.Forms.Panel
    Friend WithEvents pctOpenSituation4_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation4_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation4_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation4_4 As System.Windows.Forms.PictureBox
    Friend WithEvents flpLine5 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pctAccuseChip5_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip5_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip5_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip5_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip5_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip5_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlLine5 As System.Windows.Forms.Panel
    Friend WithEvents pctWitness5 As System.Windows.Forms.PictureBox
    Friend WithEvents pctHideSituation5 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlOpen5 As System.Windows.Forms.Panel
    Friend WithEvents pctOpenSituation5_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation5_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation5_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation5_4 As System.Windows.Forms.PictureBox
    Friend WithEvents flpLine6 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pctAccuseChip6_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip6_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip6_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip6_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip6_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip6_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlLine6 As System.Windows.Forms.Panel
    Friend WithEvents pctWitness6 As System.Windows.Forms.PictureBox
    Friend WithEvents pctHideSituation6 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlOpen6 As System.Windows.Forms.Panel
    Friend WithEvents pctOpenSituation6_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation6_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation6_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation6_4 As System.Windows.Forms.PictureBox
    Friend WithEvents flpLine7 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents pctAccuseChip7_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip7_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip7_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip7_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip7_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pctAccuseChip7_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlLine7 As System.Windows.Forms.Panel
    Friend WithEvents pctWitness7 As System.Windows.Forms.PictureBox
    Friend WithEvents pctHideSituation7 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlOpen7 As System.Windows.Forms.Panel
    Friend WithEvents pctOpenSituation7_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation7_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation7_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation7_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctOpenSituation7_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pctLastHideSituation As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents pnlPlayer1 As System.Windows.Forms.Panel
    Friend WithEvents lblPlayer1 As System.Windows.Forms.Label
    Friend WithEvents lblPoint1 As System.Windows.Forms.Label
    Friend WithEvents pctPlayerMark1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation1_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation1_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation1_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation1_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPlaySituation1 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlPlayer2 As System.Windows.Forms.Panel
    Friend WithEvents lblPlayer2 As System.Windows.Forms.Label
    Friend WithEvents lblPoint2 As System.Windows.Forms.Label
    Friend WithEvents pctPlayerMark2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation2_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation2_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation2_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation2_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPlaySituation2 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlPlayer3 As System.Windows.Forms.Panel
    Friend WithEvents lblPlayer3 As System.Windows.Forms.Label
    Friend WithEvents lblPoint3 As System.Windows.Forms.Label
    Friend WithEvents pctPlayerMark3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation3_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation3_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation3_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation3_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPlaySituation3 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlPlayer4 As System.Windows.Forms.Panel
    Friend WithEvents lblPlayer4 As System.Windows.Forms.Label
    Friend WithEvents lblPoint4 As System.Windows.Forms.Label
    Friend WithEvents pctPlayerMark4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation4_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation4_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation4_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation4_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPlaySituation4 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlPlayer5 As System.Windows.Forms.Panel
    Friend WithEvents lblPlayer5 As System.Windows.Forms.Label
    Friend WithEvents lblPoint5 As System.Windows.Forms.Label
    Friend WithEvents pctPlayerMark5 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation5_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation5_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation5_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation5_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPlaySituation5 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlPlayer6 As System.Windows.Forms.Panel
    Friend WithEvents lblPlayer6 As System.Windows.Forms.Label
    Friend WithEvents lblPoint6 As System.Windows.Forms.Label
    Friend WithEvents pctPlayerMark6 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation6_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation6_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation6_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPanelSituation6_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctPlaySituation6 As System.Windows.Forms.PictureBox
    Friend WithEvents pnlHand As System.Windows.Forms.Panel
    Friend WithEvents pctHand1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctHand2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctHand3 As System.Windows.Forms.PictureBox
    Friend WithEvents pctHand4 As System.Windows.Forms.PictureBox
    Friend WithEvents pctHandChip1 As System.Windows.Forms.PictureBox
    Friend WithEvents pctHandChip2 As System.Windows.Forms.PictureBox
    Friend WithEvents pctHandChip3 As System.Windows.Forms.PictureBox
    Friend WithEvents lblMSG As System.Windows.Forms.Label
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents ListLog As System.Windows.Forms.ListBox
    Friend WithEvents pctDmyCard As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
