Partial Public Class PKMViewer
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Container passed to the toolTipInfo constructor in InitializeComponent.
	''' </summary>
	Private components As System.ComponentModel.IContainer

	''' <summary>
	''' Builds every control before the form is shown or loaded.
	''' </summary>
	Public Sub New()
		InitializeComponent()
	End Sub

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PKMViewer))
		Me.pbSprite = New System.Windows.Forms.PictureBox
		Me.GroupBox35 = New System.Windows.Forms.GroupBox
		Me.GroupBox42 = New System.Windows.Forms.GroupBox
		Me.lblSpdEV = New System.Windows.Forms.Label
		Me.GroupBox43 = New System.Windows.Forms.GroupBox
		Me.lblSpDefEV = New System.Windows.Forms.Label
		Me.GroupBox44 = New System.Windows.Forms.GroupBox
		Me.lblSpAtkEV = New System.Windows.Forms.Label
		Me.GroupBox45 = New System.Windows.Forms.GroupBox
		Me.lblDefEV = New System.Windows.Forms.Label
		Me.GroupBox46 = New System.Windows.Forms.GroupBox
		Me.lblAtkEV = New System.Windows.Forms.Label
		Me.GroupBox47 = New System.Windows.Forms.GroupBox
		Me.lblHPEV = New System.Windows.Forms.Label
		Me.TabPage7 = New System.Windows.Forms.TabPage
		Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
		Me.pbRib80 = New System.Windows.Forms.PictureBox
		Me.pbRib79 = New System.Windows.Forms.PictureBox
		Me.pbRib78 = New System.Windows.Forms.PictureBox
		Me.pbRib77 = New System.Windows.Forms.PictureBox
		Me.pbRib76 = New System.Windows.Forms.PictureBox
		Me.pbRib75 = New System.Windows.Forms.PictureBox
		Me.pbRib74 = New System.Windows.Forms.PictureBox
		Me.pbRib73 = New System.Windows.Forms.PictureBox
		Me.pbRib72 = New System.Windows.Forms.PictureBox
		Me.pbRib71 = New System.Windows.Forms.PictureBox
		Me.pbRib70 = New System.Windows.Forms.PictureBox
		Me.pbRib69 = New System.Windows.Forms.PictureBox
		Me.pbRib68 = New System.Windows.Forms.PictureBox
		Me.pbRib67 = New System.Windows.Forms.PictureBox
		Me.pbRib66 = New System.Windows.Forms.PictureBox
		Me.pbRib65 = New System.Windows.Forms.PictureBox
		Me.pbRib64 = New System.Windows.Forms.PictureBox
		Me.pbRib63 = New System.Windows.Forms.PictureBox
		Me.pbRib62 = New System.Windows.Forms.PictureBox
		Me.pbRib61 = New System.Windows.Forms.PictureBox
		Me.pbRib60 = New System.Windows.Forms.PictureBox
		Me.pbRib59 = New System.Windows.Forms.PictureBox
		Me.pbRib58 = New System.Windows.Forms.PictureBox
		Me.pbRib57 = New System.Windows.Forms.PictureBox
		Me.pbRib56 = New System.Windows.Forms.PictureBox
		Me.pbRib55 = New System.Windows.Forms.PictureBox
		Me.pbRib54 = New System.Windows.Forms.PictureBox
		Me.pbRib53 = New System.Windows.Forms.PictureBox
		Me.pbRib52 = New System.Windows.Forms.PictureBox
		Me.pbRib51 = New System.Windows.Forms.PictureBox
		Me.pbRib50 = New System.Windows.Forms.PictureBox
		Me.pbRib49 = New System.Windows.Forms.PictureBox
		Me.pbRib48 = New System.Windows.Forms.PictureBox
		Me.pbRib47 = New System.Windows.Forms.PictureBox
		Me.pbRib46 = New System.Windows.Forms.PictureBox
		Me.pbRib45 = New System.Windows.Forms.PictureBox
		Me.pbRib44 = New System.Windows.Forms.PictureBox
		Me.pbRib43 = New System.Windows.Forms.PictureBox
		Me.pbRib42 = New System.Windows.Forms.PictureBox
		Me.pbRib41 = New System.Windows.Forms.PictureBox
		Me.pbRib40 = New System.Windows.Forms.PictureBox
		Me.pbRib39 = New System.Windows.Forms.PictureBox
		Me.pbRib38 = New System.Windows.Forms.PictureBox
		Me.pbRib37 = New System.Windows.Forms.PictureBox
		Me.pbRib36 = New System.Windows.Forms.PictureBox
		Me.pbRib35 = New System.Windows.Forms.PictureBox
		Me.pbRib34 = New System.Windows.Forms.PictureBox
		Me.pbRib33 = New System.Windows.Forms.PictureBox
		Me.pbRib32 = New System.Windows.Forms.PictureBox
		Me.pbRib31 = New System.Windows.Forms.PictureBox
		Me.pbRib30 = New System.Windows.Forms.PictureBox
		Me.pbRib29 = New System.Windows.Forms.PictureBox
		Me.pbRib28 = New System.Windows.Forms.PictureBox
		Me.pbRib27 = New System.Windows.Forms.PictureBox
		Me.pbRib26 = New System.Windows.Forms.PictureBox
		Me.pbRib25 = New System.Windows.Forms.PictureBox
		Me.pbRib24 = New System.Windows.Forms.PictureBox
		Me.pbRib23 = New System.Windows.Forms.PictureBox
		Me.pbRib22 = New System.Windows.Forms.PictureBox
		Me.pbRib21 = New System.Windows.Forms.PictureBox
		Me.pbRib20 = New System.Windows.Forms.PictureBox
		Me.pbRib19 = New System.Windows.Forms.PictureBox
		Me.pbRib18 = New System.Windows.Forms.PictureBox
		Me.pbRib17 = New System.Windows.Forms.PictureBox
		Me.pbRib16 = New System.Windows.Forms.PictureBox
		Me.pbRib15 = New System.Windows.Forms.PictureBox
		Me.pbRib14 = New System.Windows.Forms.PictureBox
		Me.pbRib13 = New System.Windows.Forms.PictureBox
		Me.pbRib12 = New System.Windows.Forms.PictureBox
		Me.pbRib11 = New System.Windows.Forms.PictureBox
		Me.pbRib10 = New System.Windows.Forms.PictureBox
		Me.pbRib9 = New System.Windows.Forms.PictureBox
		Me.pbRib8 = New System.Windows.Forms.PictureBox
		Me.pbRib7 = New System.Windows.Forms.PictureBox
		Me.pbRib6 = New System.Windows.Forms.PictureBox
		Me.pbRib5 = New System.Windows.Forms.PictureBox
		Me.pbRib4 = New System.Windows.Forms.PictureBox
		Me.pbRib3 = New System.Windows.Forms.PictureBox
		Me.pbRib2 = New System.Windows.Forms.PictureBox
		Me.pbRib1 = New System.Windows.Forms.PictureBox
		Me.GroupBox26 = New System.Windows.Forms.GroupBox
		Me.lblCMove1Name = New System.Windows.Forms.Label
		Me.lblContestMoves1 = New System.Windows.Forms.Label
		Me.TabPage8 = New System.Windows.Forms.TabPage
		Me.GroupBox34 = New System.Windows.Forms.GroupBox
		Me.GroupBox41 = New System.Windows.Forms.GroupBox
		Me.lblSpdIV = New System.Windows.Forms.Label
		Me.GroupBox40 = New System.Windows.Forms.GroupBox
		Me.lblSpDefIV = New System.Windows.Forms.Label
		Me.GroupBox39 = New System.Windows.Forms.GroupBox
		Me.lblSpAtkIV = New System.Windows.Forms.Label
		Me.GroupBox38 = New System.Windows.Forms.GroupBox
		Me.lblDefIV = New System.Windows.Forms.Label
		Me.GroupBox37 = New System.Windows.Forms.GroupBox
		Me.lblAtkIV = New System.Windows.Forms.Label
		Me.GroupBox36 = New System.Windows.Forms.GroupBox
		Me.lblHPIV = New System.Windows.Forms.Label
		Me.lblCMove2Name = New System.Windows.Forms.Label
		Me.GroupBox28 = New System.Windows.Forms.GroupBox
		Me.lblBeauty = New System.Windows.Forms.Label
		Me.pbBeauty = New System.Windows.Forms.ProgressBar
		Me.GroupBox25 = New System.Windows.Forms.GroupBox
		Me.lblContestMoves2 = New System.Windows.Forms.Label
		Me.lblCute = New System.Windows.Forms.Label
		Me.GroupBox29 = New System.Windows.Forms.GroupBox
		Me.pbCute = New System.Windows.Forms.ProgressBar
		Me.lblTough = New System.Windows.Forms.Label
		Me.lblSmart = New System.Windows.Forms.Label
		Me.pbSmart = New System.Windows.Forms.ProgressBar
		Me.GroupBox27 = New System.Windows.Forms.GroupBox
		Me.lblCool = New System.Windows.Forms.Label
		Me.pbCool = New System.Windows.Forms.ProgressBar
		Me.lblCMove4Name = New System.Windows.Forms.Label
		Me.lblCMove3Name = New System.Windows.Forms.Label
		Me.lblContestMoves3 = New System.Windows.Forms.Label
		Me.GroupBox24 = New System.Windows.Forms.GroupBox
		Me.lblContestMoves4 = New System.Windows.Forms.Label
		Me.TabPage6 = New System.Windows.Forms.TabPage
		Me.GroupBox23 = New System.Windows.Forms.GroupBox
		Me.lblHometown = New System.Windows.Forms.Label
		Me.lblWurmpleEvo = New System.Windows.Forms.Label
		Me.GroupBox4 = New System.Windows.Forms.GroupBox
		Me.pbStatus = New System.Windows.Forms.PictureBox
		Me.pbPKRSBig = New System.Windows.Forms.PictureBox
		Me.pbPKRS = New System.Windows.Forms.PictureBox
		Me.pbShiny = New System.Windows.Forms.PictureBox
		Me.pbGender = New System.Windows.Forms.PictureBox
		Me.lblLevel = New System.Windows.Forms.Label
		Me.lblNickName = New System.Windows.Forms.Label
		Me.pbBall = New System.Windows.Forms.PictureBox
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.pbDiamond = New System.Windows.Forms.PictureBox
		Me.pbStar = New System.Windows.Forms.PictureBox
		Me.pbHeart = New System.Windows.Forms.PictureBox
		Me.pbSquare = New System.Windows.Forms.PictureBox
		Me.pbTriangle = New System.Windows.Forms.PictureBox
		Me.pbCircle = New System.Windows.Forms.PictureBox
		Me.GroupBox48 = New System.Windows.Forms.GroupBox
		Me.pbHiddenPowerType = New System.Windows.Forms.PictureBox
		Me.lblHiddenPowerPower = New System.Windows.Forms.Label
		Me.GroupBox33 = New System.Windows.Forms.GroupBox
		Me.lblHiddenPowerType = New System.Windows.Forms.Label
		Me.pbItem = New System.Windows.Forms.PictureBox
		Me.GroupBox54 = New System.Windows.Forms.GroupBox
		Me.lblLocation = New System.Windows.Forms.Label
		Me.GroupBox8 = New System.Windows.Forms.GroupBox
		Me.lblHeldItem = New System.Windows.Forms.Label
		Me.GroupBox49 = New System.Windows.Forms.GroupBox
		Me.lblFriendship = New System.Windows.Forms.Label
		Me.GroupBox50 = New System.Windows.Forms.GroupBox
		Me.GroupBox52 = New System.Windows.Forms.GroupBox
		Me.lblSecretID = New System.Windows.Forms.Label
		Me.lblCountry = New System.Windows.Forms.Label
		Me.GroupBox51 = New System.Windows.Forms.GroupBox
		Me.lblPID = New System.Windows.Forms.Label
		Me.TabPage9 = New System.Windows.Forms.TabPage
		Me.GroupBox53 = New System.Windows.Forms.GroupBox
		Me.GroupBox30 = New System.Windows.Forms.GroupBox
		Me.lblPokdexNo = New System.Windows.Forms.Label
		Me.pbTough = New System.Windows.Forms.ProgressBar
		Me.GroupBox15 = New System.Windows.Forms.GroupBox
		Me.pbTNL = New System.Windows.Forms.ProgressBar
		Me.lblTNL = New System.Windows.Forms.Label
		Me.lblName = New System.Windows.Forms.Label
		Me.TabPage2 = New System.Windows.Forms.TabPage
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.lblTrainerMemo = New System.Windows.Forms.Label
		Me.GroupBox14 = New System.Windows.Forms.GroupBox
		Me.lblEXP = New System.Windows.Forms.Label
		Me.pbType2 = New System.Windows.Forms.PictureBox
		Me.pbType1 = New System.Windows.Forms.PictureBox
		Me.TabPage3 = New System.Windows.Forms.TabPage
		Me.GroupBox16 = New System.Windows.Forms.GroupBox
		Me.lblAbility = New System.Windows.Forms.Label
		Me.GroupBox17 = New System.Windows.Forms.GroupBox
		Me.lblSpeed = New System.Windows.Forms.Label
		Me.GroupBox18 = New System.Windows.Forms.GroupBox
		Me.lblSpDef = New System.Windows.Forms.Label
		Me.GroupBox19 = New System.Windows.Forms.GroupBox
		Me.lblSpAtk = New System.Windows.Forms.Label
		Me.GroupBox20 = New System.Windows.Forms.GroupBox
		Me.lblDefense = New System.Windows.Forms.Label
		Me.GroupBox21 = New System.Windows.Forms.GroupBox
		Me.lblAttack = New System.Windows.Forms.Label
		Me.GroupBox22 = New System.Windows.Forms.GroupBox
		Me.pbHP = New System.Windows.Forms.ProgressBar
		Me.lblHP = New System.Windows.Forms.Label
		Me.GroupBox13 = New System.Windows.Forms.GroupBox
		Me.lblIDNo = New System.Windows.Forms.Label
		Me.lblOT = New System.Windows.Forms.Label
		Me.GroupBox12 = New System.Windows.Forms.GroupBox
		Me.TabControl1 = New System.Windows.Forms.TabControl
		Me.TabPage1 = New System.Windows.Forms.TabPage
		Me.GroupBox11 = New System.Windows.Forms.GroupBox
		Me.GroupBox10 = New System.Windows.Forms.GroupBox
		Me.GroupBox9 = New System.Windows.Forms.GroupBox
		Me.TabPage4 = New System.Windows.Forms.TabPage
		Me.GroupBox7 = New System.Windows.Forms.GroupBox
		Me.lblMove4PP = New System.Windows.Forms.Label
		Me.pbMove4Var = New System.Windows.Forms.PictureBox
		Me.pbMove4Type = New System.Windows.Forms.PictureBox
		Me.lblMove4Acc = New System.Windows.Forms.Label
		Me.lblMove4Pwr = New System.Windows.Forms.Label
		Me.lblMove4Name = New System.Windows.Forms.Label
		Me.lblMoves4 = New System.Windows.Forms.Label
		Me.GroupBox6 = New System.Windows.Forms.GroupBox
		Me.lblMove3PP = New System.Windows.Forms.Label
		Me.pbMove3Var = New System.Windows.Forms.PictureBox
		Me.pbMove3Type = New System.Windows.Forms.PictureBox
		Me.lblMove3Acc = New System.Windows.Forms.Label
		Me.lblMove3Pwr = New System.Windows.Forms.Label
		Me.lblMove3Name = New System.Windows.Forms.Label
		Me.lblMoves3 = New System.Windows.Forms.Label
		Me.GroupBox5 = New System.Windows.Forms.GroupBox
		Me.lblMove2PP = New System.Windows.Forms.Label
		Me.pbMove2Var = New System.Windows.Forms.PictureBox
		Me.pbMove2Type = New System.Windows.Forms.PictureBox
		Me.lblMove2Acc = New System.Windows.Forms.Label
		Me.lblMove2Pwr = New System.Windows.Forms.Label
		Me.lblMove2Name = New System.Windows.Forms.Label
		Me.lblMoves2 = New System.Windows.Forms.Label
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.lblMove1PP = New System.Windows.Forms.Label
		Me.pbMove1Var = New System.Windows.Forms.PictureBox
		Me.pbMove1Type = New System.Windows.Forms.PictureBox
		Me.lblMove1Acc = New System.Windows.Forms.Label
		Me.lblMove1Pwr = New System.Windows.Forms.Label
		Me.lblMove1Name = New System.Windows.Forms.Label
		Me.lblMoves1 = New System.Windows.Forms.Label
		Me.TabPage5 = New System.Windows.Forms.TabPage
		Me.GroupBox32 = New System.Windows.Forms.GroupBox
		Me.lblSheen = New System.Windows.Forms.Label
		Me.pbSheen = New System.Windows.Forms.ProgressBar
		Me.GroupBox31 = New System.Windows.Forms.GroupBox
		Me.btnLoad = New System.Windows.Forms.Button
		Me.btnLoadDir = New System.Windows.Forms.Button
		Me.fileOpen = New System.Windows.Forms.OpenFileDialog
		Me.toolTipInfo = New System.Windows.Forms.ToolTip(Me.components)
		Me.lblRibCount = New System.Windows.Forms.Label
		Me.GroupBox55 = New System.Windows.Forms.GroupBox
		CType(Me.pbSprite, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox35.SuspendLayout
		Me.GroupBox42.SuspendLayout
		Me.GroupBox43.SuspendLayout
		Me.GroupBox44.SuspendLayout
		Me.GroupBox45.SuspendLayout
		Me.GroupBox46.SuspendLayout
		Me.GroupBox47.SuspendLayout
		Me.TabPage7.SuspendLayout
		Me.TableLayoutPanel1.SuspendLayout
		CType(Me.pbRib80, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib79, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib78, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib77, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib76, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib75, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib74, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib73, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib72, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib71, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib70, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib69, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib68, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib67, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib66, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib65, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib64, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib63, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib62, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib61, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib60, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib59, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib58, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib57, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib56, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib55, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib54, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib53, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib52, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib51, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib50, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib49, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib48, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib47, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib46, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib45, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib44, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib43, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib42, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib41, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib40, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib39, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib38, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib37, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib36, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib35, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib34, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib33, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib32, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib31, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib30, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib29, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib28, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib27, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib26, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib25, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib24, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib23, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib22, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib21, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib20, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib19, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib18, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib17, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib16, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib15, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib14, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib13, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib12, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib11, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib10, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib9, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib8, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib7, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib6, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib5, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib4, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib3, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbRib1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox26.SuspendLayout
		Me.TabPage8.SuspendLayout
		Me.GroupBox34.SuspendLayout
		Me.GroupBox41.SuspendLayout
		Me.GroupBox40.SuspendLayout
		Me.GroupBox39.SuspendLayout
		Me.GroupBox38.SuspendLayout
		Me.GroupBox37.SuspendLayout
		Me.GroupBox36.SuspendLayout
		Me.GroupBox28.SuspendLayout
		Me.GroupBox25.SuspendLayout
		Me.GroupBox29.SuspendLayout
		Me.GroupBox27.SuspendLayout
		Me.GroupBox24.SuspendLayout
		Me.TabPage6.SuspendLayout
		Me.GroupBox23.SuspendLayout
		Me.GroupBox4.SuspendLayout
		CType(Me.pbStatus, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbPKRSBig, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbPKRS, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbShiny, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbGender, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbBall, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox2.SuspendLayout
		CType(Me.pbDiamond, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbStar, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbHeart, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbSquare, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbTriangle, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbCircle, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox48.SuspendLayout
		CType(Me.pbHiddenPowerType, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox33.SuspendLayout
		CType(Me.pbItem, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox54.SuspendLayout
		Me.GroupBox8.SuspendLayout
		Me.GroupBox49.SuspendLayout
		Me.GroupBox50.SuspendLayout
		Me.GroupBox52.SuspendLayout
		Me.GroupBox51.SuspendLayout
		Me.TabPage9.SuspendLayout
		Me.GroupBox53.SuspendLayout
		Me.GroupBox30.SuspendLayout
		Me.GroupBox15.SuspendLayout
		Me.TabPage2.SuspendLayout
		Me.GroupBox1.SuspendLayout
		Me.GroupBox14.SuspendLayout
		CType(Me.pbType2, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbType1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage3.SuspendLayout
		Me.GroupBox16.SuspendLayout
		Me.GroupBox17.SuspendLayout
		Me.GroupBox18.SuspendLayout
		Me.GroupBox19.SuspendLayout
		Me.GroupBox20.SuspendLayout
		Me.GroupBox21.SuspendLayout
		Me.GroupBox22.SuspendLayout
		Me.GroupBox13.SuspendLayout
		Me.GroupBox12.SuspendLayout
		Me.TabControl1.SuspendLayout
		Me.TabPage1.SuspendLayout
		Me.GroupBox11.SuspendLayout
		Me.GroupBox10.SuspendLayout
		Me.GroupBox9.SuspendLayout
		Me.TabPage4.SuspendLayout
		Me.GroupBox7.SuspendLayout
		CType(Me.pbMove4Var, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbMove4Type, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox6.SuspendLayout
		CType(Me.pbMove3Var, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbMove3Type, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox5.SuspendLayout
		CType(Me.pbMove2Var, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbMove2Type, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox3.SuspendLayout
		CType(Me.pbMove1Var, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.pbMove1Type, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.TabPage5.SuspendLayout
		Me.GroupBox32.SuspendLayout
		Me.GroupBox31.SuspendLayout
		Me.GroupBox55.SuspendLayout
		Me.SuspendLayout
		'
		'pbSprite
		'
		Me.pbSprite.Location = New System.Drawing.Point(27, 74)
		Me.pbSprite.Name = "pbSprite"
		Me.pbSprite.Size = New System.Drawing.Size(80, 80)
		Me.pbSprite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbSprite.TabIndex = 1
		Me.pbSprite.TabStop = false
		'
		'GroupBox35
		'
		Me.GroupBox35.Controls.Add(Me.GroupBox42)
		Me.GroupBox35.Controls.Add(Me.GroupBox43)
		Me.GroupBox35.Controls.Add(Me.GroupBox44)
		Me.GroupBox35.Controls.Add(Me.GroupBox45)
		Me.GroupBox35.Controls.Add(Me.GroupBox46)
		Me.GroupBox35.Controls.Add(Me.GroupBox47)
		Me.GroupBox35.Dock = System.Windows.Forms.DockStyle.Right
		Me.GroupBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox35.Location = New System.Drawing.Point(295, 0)
		Me.GroupBox35.Name = "GroupBox35"
		Me.GroupBox35.Size = New System.Drawing.Size(289, 434)
		Me.GroupBox35.TabIndex = 4
		Me.GroupBox35.TabStop = false
		Me.GroupBox35.Text = "EVs"
		'
		'GroupBox42
		'
		Me.GroupBox42.Controls.Add(Me.lblSpdEV)
		Me.GroupBox42.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox42.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox42.Location = New System.Drawing.Point(3, 357)
		Me.GroupBox42.Name = "GroupBox42"
		Me.GroupBox42.Size = New System.Drawing.Size(283, 67)
		Me.GroupBox42.TabIndex = 11
		Me.GroupBox42.TabStop = false
		Me.GroupBox42.Text = "Speed"
		'
		'lblSpdEV
		'
		Me.lblSpdEV.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblSpdEV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSpdEV.Location = New System.Drawing.Point(3, 19)
		Me.lblSpdEV.Name = "lblSpdEV"
		Me.lblSpdEV.Size = New System.Drawing.Size(277, 45)
		Me.lblSpdEV.TabIndex = 1
		Me.lblSpdEV.Text = "Label12"
		Me.lblSpdEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox43
		'
		Me.GroupBox43.Controls.Add(Me.lblSpDefEV)
		Me.GroupBox43.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox43.Location = New System.Drawing.Point(3, 290)
		Me.GroupBox43.Name = "GroupBox43"
		Me.GroupBox43.Size = New System.Drawing.Size(283, 67)
		Me.GroupBox43.TabIndex = 10
		Me.GroupBox43.TabStop = false
		Me.GroupBox43.Text = "Sp. Def"
		'
		'lblSpDefEV
		'
		Me.lblSpDefEV.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblSpDefEV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSpDefEV.Location = New System.Drawing.Point(3, 19)
		Me.lblSpDefEV.Name = "lblSpDefEV"
		Me.lblSpDefEV.Size = New System.Drawing.Size(277, 45)
		Me.lblSpDefEV.TabIndex = 1
		Me.lblSpDefEV.Text = "Label11"
		Me.lblSpDefEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox44
		'
		Me.GroupBox44.Controls.Add(Me.lblSpAtkEV)
		Me.GroupBox44.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox44.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox44.Location = New System.Drawing.Point(3, 223)
		Me.GroupBox44.Name = "GroupBox44"
		Me.GroupBox44.Size = New System.Drawing.Size(283, 67)
		Me.GroupBox44.TabIndex = 9
		Me.GroupBox44.TabStop = false
		Me.GroupBox44.Text = "Sp. Atk"
		'
		'lblSpAtkEV
		'
		Me.lblSpAtkEV.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblSpAtkEV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSpAtkEV.Location = New System.Drawing.Point(3, 19)
		Me.lblSpAtkEV.Name = "lblSpAtkEV"
		Me.lblSpAtkEV.Size = New System.Drawing.Size(277, 45)
		Me.lblSpAtkEV.TabIndex = 1
		Me.lblSpAtkEV.Text = "Label10"
		Me.lblSpAtkEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox45
		'
		Me.GroupBox45.Controls.Add(Me.lblDefEV)
		Me.GroupBox45.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox45.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox45.Location = New System.Drawing.Point(3, 156)
		Me.GroupBox45.Name = "GroupBox45"
		Me.GroupBox45.Size = New System.Drawing.Size(283, 67)
		Me.GroupBox45.TabIndex = 8
		Me.GroupBox45.TabStop = false
		Me.GroupBox45.Text = "Defense"
		'
		'lblDefEV
		'
		Me.lblDefEV.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblDefEV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDefEV.Location = New System.Drawing.Point(3, 19)
		Me.lblDefEV.Name = "lblDefEV"
		Me.lblDefEV.Size = New System.Drawing.Size(277, 45)
		Me.lblDefEV.TabIndex = 1
		Me.lblDefEV.Text = "Label9"
		Me.lblDefEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox46
		'
		Me.GroupBox46.Controls.Add(Me.lblAtkEV)
		Me.GroupBox46.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox46.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox46.Location = New System.Drawing.Point(3, 89)
		Me.GroupBox46.Name = "GroupBox46"
		Me.GroupBox46.Size = New System.Drawing.Size(283, 67)
		Me.GroupBox46.TabIndex = 7
		Me.GroupBox46.TabStop = false
		Me.GroupBox46.Text = "Attack"
		'
		'lblAtkEV
		'
		Me.lblAtkEV.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblAtkEV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAtkEV.Location = New System.Drawing.Point(3, 19)
		Me.lblAtkEV.Name = "lblAtkEV"
		Me.lblAtkEV.Size = New System.Drawing.Size(277, 45)
		Me.lblAtkEV.TabIndex = 1
		Me.lblAtkEV.Text = "Label8"
		Me.lblAtkEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox47
		'
		Me.GroupBox47.Controls.Add(Me.lblHPEV)
		Me.GroupBox47.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox47.Location = New System.Drawing.Point(3, 22)
		Me.GroupBox47.Name = "GroupBox47"
		Me.GroupBox47.Size = New System.Drawing.Size(283, 67)
		Me.GroupBox47.TabIndex = 6
		Me.GroupBox47.TabStop = false
		Me.GroupBox47.Text = "HP"
		'
		'lblHPEV
		'
		Me.lblHPEV.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblHPEV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHPEV.Location = New System.Drawing.Point(3, 19)
		Me.lblHPEV.Name = "lblHPEV"
		Me.lblHPEV.Size = New System.Drawing.Size(277, 45)
		Me.lblHPEV.TabIndex = 1
		Me.lblHPEV.Text = "Label7"
		Me.lblHPEV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'TabPage7
		'
		Me.TabPage7.Controls.Add(Me.GroupBox55)
		Me.TabPage7.Controls.Add(Me.TableLayoutPanel1)
		Me.TabPage7.Location = New System.Drawing.Point(4, 22)
		Me.TabPage7.Name = "TabPage7"
		Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage7.Size = New System.Drawing.Size(584, 434)
		Me.TabPage7.TabIndex = 6
		Me.TabPage7.Text = "Ribbons"
		Me.TabPage7.ToolTipText = "The ribbons earned by the Pokémon."
		Me.TabPage7.UseVisualStyleBackColor = true
		'
		'TableLayoutPanel1
		'
		Me.TableLayoutPanel1.ColumnCount = 8
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
		Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib80, 7, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib79, 6, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib78, 5, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib77, 4, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib76, 3, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib75, 2, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib74, 1, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib73, 0, 9)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib72, 7, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib71, 6, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib70, 5, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib69, 4, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib68, 3, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib67, 2, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib66, 1, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib65, 0, 8)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib64, 7, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib63, 6, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib62, 5, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib61, 4, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib60, 3, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib59, 2, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib58, 1, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib57, 0, 7)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib56, 7, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib55, 6, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib54, 5, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib53, 4, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib52, 3, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib51, 2, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib50, 1, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib49, 0, 6)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib48, 7, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib47, 6, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib46, 5, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib45, 4, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib44, 3, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib43, 2, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib42, 1, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib41, 0, 5)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib40, 7, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib39, 6, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib38, 5, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib37, 4, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib36, 3, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib35, 2, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib34, 1, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib33, 0, 4)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib32, 7, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib31, 6, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib30, 5, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib29, 4, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib28, 3, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib27, 2, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib26, 1, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib25, 0, 3)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib24, 7, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib23, 6, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib22, 5, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib21, 4, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib20, 3, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib19, 2, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib18, 1, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib17, 0, 2)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib16, 7, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib15, 6, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib14, 5, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib13, 4, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib12, 3, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib11, 2, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib10, 1, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib9, 0, 1)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib8, 7, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib7, 6, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib6, 5, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib5, 4, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib4, 3, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib3, 2, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib2, 1, 0)
		Me.TableLayoutPanel1.Controls.Add(Me.pbRib1, 0, 0)
		Me.TableLayoutPanel1.Location = New System.Drawing.Point(6, 6)
		Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
		Me.TableLayoutPanel1.RowCount = 10
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10!))
		Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10!))
		Me.TableLayoutPanel1.Size = New System.Drawing.Size(504, 420)
		Me.TableLayoutPanel1.TabIndex = 0
		'
		'pbRib80
		'
		Me.pbRib80.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib80.Location = New System.Drawing.Point(444, 381)
		Me.pbRib80.Name = "pbRib80"
		Me.pbRib80.Size = New System.Drawing.Size(57, 36)
		Me.pbRib80.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib80.TabIndex = 79
		Me.pbRib80.TabStop = false
		'
		'pbRib79
		'
		Me.pbRib79.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib79.Location = New System.Drawing.Point(381, 381)
		Me.pbRib79.Name = "pbRib79"
		Me.pbRib79.Size = New System.Drawing.Size(57, 36)
		Me.pbRib79.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib79.TabIndex = 78
		Me.pbRib79.TabStop = false
		'
		'pbRib78
		'
		Me.pbRib78.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib78.Location = New System.Drawing.Point(318, 381)
		Me.pbRib78.Name = "pbRib78"
		Me.pbRib78.Size = New System.Drawing.Size(57, 36)
		Me.pbRib78.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib78.TabIndex = 77
		Me.pbRib78.TabStop = false
		'
		'pbRib77
		'
		Me.pbRib77.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib77.Location = New System.Drawing.Point(255, 381)
		Me.pbRib77.Name = "pbRib77"
		Me.pbRib77.Size = New System.Drawing.Size(57, 36)
		Me.pbRib77.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib77.TabIndex = 76
		Me.pbRib77.TabStop = false
		'
		'pbRib76
		'
		Me.pbRib76.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib76.Location = New System.Drawing.Point(192, 381)
		Me.pbRib76.Name = "pbRib76"
		Me.pbRib76.Size = New System.Drawing.Size(57, 36)
		Me.pbRib76.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib76.TabIndex = 75
		Me.pbRib76.TabStop = false
		'
		'pbRib75
		'
		Me.pbRib75.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib75.Location = New System.Drawing.Point(129, 381)
		Me.pbRib75.Name = "pbRib75"
		Me.pbRib75.Size = New System.Drawing.Size(57, 36)
		Me.pbRib75.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib75.TabIndex = 74
		Me.pbRib75.TabStop = false
		'
		'pbRib74
		'
		Me.pbRib74.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib74.Location = New System.Drawing.Point(66, 381)
		Me.pbRib74.Name = "pbRib74"
		Me.pbRib74.Size = New System.Drawing.Size(57, 36)
		Me.pbRib74.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib74.TabIndex = 73
		Me.pbRib74.TabStop = false
		'
		'pbRib73
		'
		Me.pbRib73.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib73.Location = New System.Drawing.Point(3, 381)
		Me.pbRib73.Name = "pbRib73"
		Me.pbRib73.Size = New System.Drawing.Size(57, 36)
		Me.pbRib73.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib73.TabIndex = 72
		Me.pbRib73.TabStop = false
		'
		'pbRib72
		'
		Me.pbRib72.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib72.Location = New System.Drawing.Point(444, 339)
		Me.pbRib72.Name = "pbRib72"
		Me.pbRib72.Size = New System.Drawing.Size(57, 36)
		Me.pbRib72.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib72.TabIndex = 71
		Me.pbRib72.TabStop = false
		'
		'pbRib71
		'
		Me.pbRib71.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib71.Location = New System.Drawing.Point(381, 339)
		Me.pbRib71.Name = "pbRib71"
		Me.pbRib71.Size = New System.Drawing.Size(57, 36)
		Me.pbRib71.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib71.TabIndex = 70
		Me.pbRib71.TabStop = false
		'
		'pbRib70
		'
		Me.pbRib70.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib70.Location = New System.Drawing.Point(318, 339)
		Me.pbRib70.Name = "pbRib70"
		Me.pbRib70.Size = New System.Drawing.Size(57, 36)
		Me.pbRib70.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib70.TabIndex = 69
		Me.pbRib70.TabStop = false
		'
		'pbRib69
		'
		Me.pbRib69.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib69.Location = New System.Drawing.Point(255, 339)
		Me.pbRib69.Name = "pbRib69"
		Me.pbRib69.Size = New System.Drawing.Size(57, 36)
		Me.pbRib69.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib69.TabIndex = 68
		Me.pbRib69.TabStop = false
		'
		'pbRib68
		'
		Me.pbRib68.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib68.Location = New System.Drawing.Point(192, 339)
		Me.pbRib68.Name = "pbRib68"
		Me.pbRib68.Size = New System.Drawing.Size(57, 36)
		Me.pbRib68.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib68.TabIndex = 67
		Me.pbRib68.TabStop = false
		'
		'pbRib67
		'
		Me.pbRib67.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib67.Location = New System.Drawing.Point(129, 339)
		Me.pbRib67.Name = "pbRib67"
		Me.pbRib67.Size = New System.Drawing.Size(57, 36)
		Me.pbRib67.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib67.TabIndex = 66
		Me.pbRib67.TabStop = false
		'
		'pbRib66
		'
		Me.pbRib66.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib66.Location = New System.Drawing.Point(66, 339)
		Me.pbRib66.Name = "pbRib66"
		Me.pbRib66.Size = New System.Drawing.Size(57, 36)
		Me.pbRib66.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib66.TabIndex = 65
		Me.pbRib66.TabStop = false
		'
		'pbRib65
		'
		Me.pbRib65.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib65.Location = New System.Drawing.Point(3, 339)
		Me.pbRib65.Name = "pbRib65"
		Me.pbRib65.Size = New System.Drawing.Size(57, 36)
		Me.pbRib65.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib65.TabIndex = 64
		Me.pbRib65.TabStop = false
		'
		'pbRib64
		'
		Me.pbRib64.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib64.Location = New System.Drawing.Point(444, 297)
		Me.pbRib64.Name = "pbRib64"
		Me.pbRib64.Size = New System.Drawing.Size(57, 36)
		Me.pbRib64.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib64.TabIndex = 63
		Me.pbRib64.TabStop = false
		'
		'pbRib63
		'
		Me.pbRib63.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib63.Location = New System.Drawing.Point(381, 297)
		Me.pbRib63.Name = "pbRib63"
		Me.pbRib63.Size = New System.Drawing.Size(57, 36)
		Me.pbRib63.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib63.TabIndex = 62
		Me.pbRib63.TabStop = false
		'
		'pbRib62
		'
		Me.pbRib62.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib62.Location = New System.Drawing.Point(318, 297)
		Me.pbRib62.Name = "pbRib62"
		Me.pbRib62.Size = New System.Drawing.Size(57, 36)
		Me.pbRib62.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib62.TabIndex = 61
		Me.pbRib62.TabStop = false
		'
		'pbRib61
		'
		Me.pbRib61.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib61.Location = New System.Drawing.Point(255, 297)
		Me.pbRib61.Name = "pbRib61"
		Me.pbRib61.Size = New System.Drawing.Size(57, 36)
		Me.pbRib61.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib61.TabIndex = 60
		Me.pbRib61.TabStop = false
		'
		'pbRib60
		'
		Me.pbRib60.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib60.Location = New System.Drawing.Point(192, 297)
		Me.pbRib60.Name = "pbRib60"
		Me.pbRib60.Size = New System.Drawing.Size(57, 36)
		Me.pbRib60.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib60.TabIndex = 59
		Me.pbRib60.TabStop = false
		'
		'pbRib59
		'
		Me.pbRib59.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib59.Location = New System.Drawing.Point(129, 297)
		Me.pbRib59.Name = "pbRib59"
		Me.pbRib59.Size = New System.Drawing.Size(57, 36)
		Me.pbRib59.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib59.TabIndex = 58
		Me.pbRib59.TabStop = false
		'
		'pbRib58
		'
		Me.pbRib58.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib58.Location = New System.Drawing.Point(66, 297)
		Me.pbRib58.Name = "pbRib58"
		Me.pbRib58.Size = New System.Drawing.Size(57, 36)
		Me.pbRib58.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib58.TabIndex = 57
		Me.pbRib58.TabStop = false
		'
		'pbRib57
		'
		Me.pbRib57.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib57.Location = New System.Drawing.Point(3, 297)
		Me.pbRib57.Name = "pbRib57"
		Me.pbRib57.Size = New System.Drawing.Size(57, 36)
		Me.pbRib57.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib57.TabIndex = 56
		Me.pbRib57.TabStop = false
		'
		'pbRib56
		'
		Me.pbRib56.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib56.Location = New System.Drawing.Point(444, 255)
		Me.pbRib56.Name = "pbRib56"
		Me.pbRib56.Size = New System.Drawing.Size(57, 36)
		Me.pbRib56.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib56.TabIndex = 55
		Me.pbRib56.TabStop = false
		'
		'pbRib55
		'
		Me.pbRib55.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib55.Location = New System.Drawing.Point(381, 255)
		Me.pbRib55.Name = "pbRib55"
		Me.pbRib55.Size = New System.Drawing.Size(57, 36)
		Me.pbRib55.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib55.TabIndex = 54
		Me.pbRib55.TabStop = false
		'
		'pbRib54
		'
		Me.pbRib54.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib54.Location = New System.Drawing.Point(318, 255)
		Me.pbRib54.Name = "pbRib54"
		Me.pbRib54.Size = New System.Drawing.Size(57, 36)
		Me.pbRib54.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib54.TabIndex = 53
		Me.pbRib54.TabStop = false
		'
		'pbRib53
		'
		Me.pbRib53.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib53.Location = New System.Drawing.Point(255, 255)
		Me.pbRib53.Name = "pbRib53"
		Me.pbRib53.Size = New System.Drawing.Size(57, 36)
		Me.pbRib53.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib53.TabIndex = 52
		Me.pbRib53.TabStop = false
		'
		'pbRib52
		'
		Me.pbRib52.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib52.Location = New System.Drawing.Point(192, 255)
		Me.pbRib52.Name = "pbRib52"
		Me.pbRib52.Size = New System.Drawing.Size(57, 36)
		Me.pbRib52.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib52.TabIndex = 51
		Me.pbRib52.TabStop = false
		'
		'pbRib51
		'
		Me.pbRib51.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib51.Location = New System.Drawing.Point(129, 255)
		Me.pbRib51.Name = "pbRib51"
		Me.pbRib51.Size = New System.Drawing.Size(57, 36)
		Me.pbRib51.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib51.TabIndex = 50
		Me.pbRib51.TabStop = false
		'
		'pbRib50
		'
		Me.pbRib50.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib50.Location = New System.Drawing.Point(66, 255)
		Me.pbRib50.Name = "pbRib50"
		Me.pbRib50.Size = New System.Drawing.Size(57, 36)
		Me.pbRib50.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib50.TabIndex = 49
		Me.pbRib50.TabStop = false
		'
		'pbRib49
		'
		Me.pbRib49.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib49.Location = New System.Drawing.Point(3, 255)
		Me.pbRib49.Name = "pbRib49"
		Me.pbRib49.Size = New System.Drawing.Size(57, 36)
		Me.pbRib49.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib49.TabIndex = 48
		Me.pbRib49.TabStop = false
		'
		'pbRib48
		'
		Me.pbRib48.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib48.Location = New System.Drawing.Point(444, 213)
		Me.pbRib48.Name = "pbRib48"
		Me.pbRib48.Size = New System.Drawing.Size(57, 36)
		Me.pbRib48.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib48.TabIndex = 47
		Me.pbRib48.TabStop = false
		'
		'pbRib47
		'
		Me.pbRib47.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib47.Location = New System.Drawing.Point(381, 213)
		Me.pbRib47.Name = "pbRib47"
		Me.pbRib47.Size = New System.Drawing.Size(57, 36)
		Me.pbRib47.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib47.TabIndex = 46
		Me.pbRib47.TabStop = false
		'
		'pbRib46
		'
		Me.pbRib46.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib46.Location = New System.Drawing.Point(318, 213)
		Me.pbRib46.Name = "pbRib46"
		Me.pbRib46.Size = New System.Drawing.Size(57, 36)
		Me.pbRib46.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib46.TabIndex = 45
		Me.pbRib46.TabStop = false
		'
		'pbRib45
		'
		Me.pbRib45.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib45.Location = New System.Drawing.Point(255, 213)
		Me.pbRib45.Name = "pbRib45"
		Me.pbRib45.Size = New System.Drawing.Size(57, 36)
		Me.pbRib45.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib45.TabIndex = 44
		Me.pbRib45.TabStop = false
		'
		'pbRib44
		'
		Me.pbRib44.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib44.Location = New System.Drawing.Point(192, 213)
		Me.pbRib44.Name = "pbRib44"
		Me.pbRib44.Size = New System.Drawing.Size(57, 36)
		Me.pbRib44.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib44.TabIndex = 43
		Me.pbRib44.TabStop = false
		'
		'pbRib43
		'
		Me.pbRib43.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib43.Location = New System.Drawing.Point(129, 213)
		Me.pbRib43.Name = "pbRib43"
		Me.pbRib43.Size = New System.Drawing.Size(57, 36)
		Me.pbRib43.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib43.TabIndex = 42
		Me.pbRib43.TabStop = false
		'
		'pbRib42
		'
		Me.pbRib42.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib42.Location = New System.Drawing.Point(66, 213)
		Me.pbRib42.Name = "pbRib42"
		Me.pbRib42.Size = New System.Drawing.Size(57, 36)
		Me.pbRib42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib42.TabIndex = 41
		Me.pbRib42.TabStop = false
		'
		'pbRib41
		'
		Me.pbRib41.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib41.Location = New System.Drawing.Point(3, 213)
		Me.pbRib41.Name = "pbRib41"
		Me.pbRib41.Size = New System.Drawing.Size(57, 36)
		Me.pbRib41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib41.TabIndex = 40
		Me.pbRib41.TabStop = false
		'
		'pbRib40
		'
		Me.pbRib40.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib40.Location = New System.Drawing.Point(444, 171)
		Me.pbRib40.Name = "pbRib40"
		Me.pbRib40.Size = New System.Drawing.Size(57, 36)
		Me.pbRib40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib40.TabIndex = 39
		Me.pbRib40.TabStop = false
		'
		'pbRib39
		'
		Me.pbRib39.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib39.Location = New System.Drawing.Point(381, 171)
		Me.pbRib39.Name = "pbRib39"
		Me.pbRib39.Size = New System.Drawing.Size(57, 36)
		Me.pbRib39.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib39.TabIndex = 38
		Me.pbRib39.TabStop = false
		'
		'pbRib38
		'
		Me.pbRib38.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib38.Location = New System.Drawing.Point(318, 171)
		Me.pbRib38.Name = "pbRib38"
		Me.pbRib38.Size = New System.Drawing.Size(57, 36)
		Me.pbRib38.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib38.TabIndex = 37
		Me.pbRib38.TabStop = false
		'
		'pbRib37
		'
		Me.pbRib37.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib37.Location = New System.Drawing.Point(255, 171)
		Me.pbRib37.Name = "pbRib37"
		Me.pbRib37.Size = New System.Drawing.Size(57, 36)
		Me.pbRib37.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib37.TabIndex = 36
		Me.pbRib37.TabStop = false
		'
		'pbRib36
		'
		Me.pbRib36.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib36.Location = New System.Drawing.Point(192, 171)
		Me.pbRib36.Name = "pbRib36"
		Me.pbRib36.Size = New System.Drawing.Size(57, 36)
		Me.pbRib36.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib36.TabIndex = 35
		Me.pbRib36.TabStop = false
		'
		'pbRib35
		'
		Me.pbRib35.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib35.Location = New System.Drawing.Point(129, 171)
		Me.pbRib35.Name = "pbRib35"
		Me.pbRib35.Size = New System.Drawing.Size(57, 36)
		Me.pbRib35.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib35.TabIndex = 34
		Me.pbRib35.TabStop = false
		'
		'pbRib34
		'
		Me.pbRib34.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib34.Location = New System.Drawing.Point(66, 171)
		Me.pbRib34.Name = "pbRib34"
		Me.pbRib34.Size = New System.Drawing.Size(57, 36)
		Me.pbRib34.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib34.TabIndex = 33
		Me.pbRib34.TabStop = false
		'
		'pbRib33
		'
		Me.pbRib33.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib33.Location = New System.Drawing.Point(3, 171)
		Me.pbRib33.Name = "pbRib33"
		Me.pbRib33.Size = New System.Drawing.Size(57, 36)
		Me.pbRib33.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib33.TabIndex = 32
		Me.pbRib33.TabStop = false
		'
		'pbRib32
		'
		Me.pbRib32.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib32.Location = New System.Drawing.Point(444, 129)
		Me.pbRib32.Name = "pbRib32"
		Me.pbRib32.Size = New System.Drawing.Size(57, 36)
		Me.pbRib32.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib32.TabIndex = 31
		Me.pbRib32.TabStop = false
		'
		'pbRib31
		'
		Me.pbRib31.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib31.Location = New System.Drawing.Point(381, 129)
		Me.pbRib31.Name = "pbRib31"
		Me.pbRib31.Size = New System.Drawing.Size(57, 36)
		Me.pbRib31.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib31.TabIndex = 30
		Me.pbRib31.TabStop = false
		'
		'pbRib30
		'
		Me.pbRib30.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib30.Location = New System.Drawing.Point(318, 129)
		Me.pbRib30.Name = "pbRib30"
		Me.pbRib30.Size = New System.Drawing.Size(57, 36)
		Me.pbRib30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib30.TabIndex = 29
		Me.pbRib30.TabStop = false
		'
		'pbRib29
		'
		Me.pbRib29.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib29.Location = New System.Drawing.Point(255, 129)
		Me.pbRib29.Name = "pbRib29"
		Me.pbRib29.Size = New System.Drawing.Size(57, 36)
		Me.pbRib29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib29.TabIndex = 28
		Me.pbRib29.TabStop = false
		'
		'pbRib28
		'
		Me.pbRib28.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib28.Location = New System.Drawing.Point(192, 129)
		Me.pbRib28.Name = "pbRib28"
		Me.pbRib28.Size = New System.Drawing.Size(57, 36)
		Me.pbRib28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib28.TabIndex = 27
		Me.pbRib28.TabStop = false
		'
		'pbRib27
		'
		Me.pbRib27.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib27.Location = New System.Drawing.Point(129, 129)
		Me.pbRib27.Name = "pbRib27"
		Me.pbRib27.Size = New System.Drawing.Size(57, 36)
		Me.pbRib27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib27.TabIndex = 26
		Me.pbRib27.TabStop = false
		'
		'pbRib26
		'
		Me.pbRib26.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib26.Location = New System.Drawing.Point(66, 129)
		Me.pbRib26.Name = "pbRib26"
		Me.pbRib26.Size = New System.Drawing.Size(57, 36)
		Me.pbRib26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib26.TabIndex = 25
		Me.pbRib26.TabStop = false
		'
		'pbRib25
		'
		Me.pbRib25.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib25.Location = New System.Drawing.Point(3, 129)
		Me.pbRib25.Name = "pbRib25"
		Me.pbRib25.Size = New System.Drawing.Size(57, 36)
		Me.pbRib25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib25.TabIndex = 24
		Me.pbRib25.TabStop = false
		'
		'pbRib24
		'
		Me.pbRib24.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib24.Location = New System.Drawing.Point(444, 87)
		Me.pbRib24.Name = "pbRib24"
		Me.pbRib24.Size = New System.Drawing.Size(57, 36)
		Me.pbRib24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib24.TabIndex = 23
		Me.pbRib24.TabStop = false
		'
		'pbRib23
		'
		Me.pbRib23.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib23.Location = New System.Drawing.Point(381, 87)
		Me.pbRib23.Name = "pbRib23"
		Me.pbRib23.Size = New System.Drawing.Size(57, 36)
		Me.pbRib23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib23.TabIndex = 22
		Me.pbRib23.TabStop = false
		'
		'pbRib22
		'
		Me.pbRib22.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib22.Location = New System.Drawing.Point(318, 87)
		Me.pbRib22.Name = "pbRib22"
		Me.pbRib22.Size = New System.Drawing.Size(57, 36)
		Me.pbRib22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib22.TabIndex = 21
		Me.pbRib22.TabStop = false
		'
		'pbRib21
		'
		Me.pbRib21.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib21.Location = New System.Drawing.Point(255, 87)
		Me.pbRib21.Name = "pbRib21"
		Me.pbRib21.Size = New System.Drawing.Size(57, 36)
		Me.pbRib21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib21.TabIndex = 20
		Me.pbRib21.TabStop = false
		'
		'pbRib20
		'
		Me.pbRib20.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib20.Location = New System.Drawing.Point(192, 87)
		Me.pbRib20.Name = "pbRib20"
		Me.pbRib20.Size = New System.Drawing.Size(57, 36)
		Me.pbRib20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib20.TabIndex = 19
		Me.pbRib20.TabStop = false
		'
		'pbRib19
		'
		Me.pbRib19.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib19.Location = New System.Drawing.Point(129, 87)
		Me.pbRib19.Name = "pbRib19"
		Me.pbRib19.Size = New System.Drawing.Size(57, 36)
		Me.pbRib19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib19.TabIndex = 18
		Me.pbRib19.TabStop = false
		'
		'pbRib18
		'
		Me.pbRib18.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib18.Location = New System.Drawing.Point(66, 87)
		Me.pbRib18.Name = "pbRib18"
		Me.pbRib18.Size = New System.Drawing.Size(57, 36)
		Me.pbRib18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib18.TabIndex = 17
		Me.pbRib18.TabStop = false
		'
		'pbRib17
		'
		Me.pbRib17.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib17.Location = New System.Drawing.Point(3, 87)
		Me.pbRib17.Name = "pbRib17"
		Me.pbRib17.Size = New System.Drawing.Size(57, 36)
		Me.pbRib17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib17.TabIndex = 16
		Me.pbRib17.TabStop = false
		'
		'pbRib16
		'
		Me.pbRib16.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib16.Location = New System.Drawing.Point(444, 45)
		Me.pbRib16.Name = "pbRib16"
		Me.pbRib16.Size = New System.Drawing.Size(57, 36)
		Me.pbRib16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib16.TabIndex = 15
		Me.pbRib16.TabStop = false
		'
		'pbRib15
		'
		Me.pbRib15.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib15.Location = New System.Drawing.Point(381, 45)
		Me.pbRib15.Name = "pbRib15"
		Me.pbRib15.Size = New System.Drawing.Size(57, 36)
		Me.pbRib15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib15.TabIndex = 14
		Me.pbRib15.TabStop = false
		'
		'pbRib14
		'
		Me.pbRib14.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib14.Location = New System.Drawing.Point(318, 45)
		Me.pbRib14.Name = "pbRib14"
		Me.pbRib14.Size = New System.Drawing.Size(57, 36)
		Me.pbRib14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib14.TabIndex = 13
		Me.pbRib14.TabStop = false
		'
		'pbRib13
		'
		Me.pbRib13.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib13.Location = New System.Drawing.Point(255, 45)
		Me.pbRib13.Name = "pbRib13"
		Me.pbRib13.Size = New System.Drawing.Size(57, 36)
		Me.pbRib13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib13.TabIndex = 12
		Me.pbRib13.TabStop = false
		'
		'pbRib12
		'
		Me.pbRib12.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib12.Location = New System.Drawing.Point(192, 45)
		Me.pbRib12.Name = "pbRib12"
		Me.pbRib12.Size = New System.Drawing.Size(57, 36)
		Me.pbRib12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib12.TabIndex = 11
		Me.pbRib12.TabStop = false
		'
		'pbRib11
		'
		Me.pbRib11.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib11.Location = New System.Drawing.Point(129, 45)
		Me.pbRib11.Name = "pbRib11"
		Me.pbRib11.Size = New System.Drawing.Size(57, 36)
		Me.pbRib11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib11.TabIndex = 10
		Me.pbRib11.TabStop = false
		'
		'pbRib10
		'
		Me.pbRib10.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib10.Location = New System.Drawing.Point(66, 45)
		Me.pbRib10.Name = "pbRib10"
		Me.pbRib10.Size = New System.Drawing.Size(57, 36)
		Me.pbRib10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib10.TabIndex = 9
		Me.pbRib10.TabStop = false
		'
		'pbRib9
		'
		Me.pbRib9.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib9.Location = New System.Drawing.Point(3, 45)
		Me.pbRib9.Name = "pbRib9"
		Me.pbRib9.Size = New System.Drawing.Size(57, 36)
		Me.pbRib9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib9.TabIndex = 8
		Me.pbRib9.TabStop = false
		'
		'pbRib8
		'
		Me.pbRib8.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib8.Location = New System.Drawing.Point(444, 3)
		Me.pbRib8.Name = "pbRib8"
		Me.pbRib8.Size = New System.Drawing.Size(57, 36)
		Me.pbRib8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib8.TabIndex = 7
		Me.pbRib8.TabStop = false
		'
		'pbRib7
		'
		Me.pbRib7.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib7.Location = New System.Drawing.Point(381, 3)
		Me.pbRib7.Name = "pbRib7"
		Me.pbRib7.Size = New System.Drawing.Size(57, 36)
		Me.pbRib7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib7.TabIndex = 6
		Me.pbRib7.TabStop = false
		'
		'pbRib6
		'
		Me.pbRib6.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib6.Location = New System.Drawing.Point(318, 3)
		Me.pbRib6.Name = "pbRib6"
		Me.pbRib6.Size = New System.Drawing.Size(57, 36)
		Me.pbRib6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib6.TabIndex = 5
		Me.pbRib6.TabStop = false
		'
		'pbRib5
		'
		Me.pbRib5.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib5.Location = New System.Drawing.Point(255, 3)
		Me.pbRib5.Name = "pbRib5"
		Me.pbRib5.Size = New System.Drawing.Size(57, 36)
		Me.pbRib5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib5.TabIndex = 4
		Me.pbRib5.TabStop = false
		'
		'pbRib4
		'
		Me.pbRib4.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib4.Location = New System.Drawing.Point(192, 3)
		Me.pbRib4.Name = "pbRib4"
		Me.pbRib4.Size = New System.Drawing.Size(57, 36)
		Me.pbRib4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib4.TabIndex = 3
		Me.pbRib4.TabStop = false
		'
		'pbRib3
		'
		Me.pbRib3.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib3.Location = New System.Drawing.Point(129, 3)
		Me.pbRib3.Name = "pbRib3"
		Me.pbRib3.Size = New System.Drawing.Size(57, 36)
		Me.pbRib3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib3.TabIndex = 2
		Me.pbRib3.TabStop = false
		'
		'pbRib2
		'
		Me.pbRib2.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib2.Location = New System.Drawing.Point(66, 3)
		Me.pbRib2.Name = "pbRib2"
		Me.pbRib2.Size = New System.Drawing.Size(57, 36)
		Me.pbRib2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib2.TabIndex = 1
		Me.pbRib2.TabStop = false
		'
		'pbRib1
		'
		Me.pbRib1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pbRib1.Location = New System.Drawing.Point(3, 3)
		Me.pbRib1.Name = "pbRib1"
		Me.pbRib1.Size = New System.Drawing.Size(57, 36)
		Me.pbRib1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbRib1.TabIndex = 0
		Me.pbRib1.TabStop = false
		'
		'GroupBox26
		'
		Me.GroupBox26.Controls.Add(Me.lblCMove1Name)
		Me.GroupBox26.Controls.Add(Me.lblContestMoves1)
		Me.GroupBox26.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox26.Location = New System.Drawing.Point(3, 3)
		Me.GroupBox26.Name = "GroupBox26"
		Me.GroupBox26.Size = New System.Drawing.Size(578, 106)
		Me.GroupBox26.TabIndex = 11
		Me.GroupBox26.TabStop = false
		Me.GroupBox26.Text = "Move 1"
		'
		'lblCMove1Name
		'
		Me.lblCMove1Name.AutoSize = true
		Me.lblCMove1Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCMove1Name.Location = New System.Drawing.Point(6, 19)
		Me.lblCMove1Name.Name = "lblCMove1Name"
		Me.lblCMove1Name.Size = New System.Drawing.Size(65, 20)
		Me.lblCMove1Name.TabIndex = 2
		Me.lblCMove1Name.Text = "LABEL"
		'
		'lblContestMoves1
		'
		Me.lblContestMoves1.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblContestMoves1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblContestMoves1.Location = New System.Drawing.Point(3, 58)
		Me.lblContestMoves1.Name = "lblContestMoves1"
		Me.lblContestMoves1.Size = New System.Drawing.Size(572, 45)
		Me.lblContestMoves1.TabIndex = 0
		'
		'TabPage8
		'
		Me.TabPage8.Controls.Add(Me.GroupBox35)
		Me.TabPage8.Controls.Add(Me.GroupBox34)
		Me.TabPage8.Location = New System.Drawing.Point(4, 22)
		Me.TabPage8.Name = "TabPage8"
		Me.TabPage8.Size = New System.Drawing.Size(584, 434)
		Me.TabPage8.TabIndex = 7
		Me.TabPage8.Text = "Advanced Info - Stats"
		Me.TabPage8.ToolTipText = "Hidden information about the Pokémon's battle stats."
		Me.TabPage8.UseVisualStyleBackColor = true
		'
		'GroupBox34
		'
		Me.GroupBox34.Controls.Add(Me.GroupBox41)
		Me.GroupBox34.Controls.Add(Me.GroupBox40)
		Me.GroupBox34.Controls.Add(Me.GroupBox39)
		Me.GroupBox34.Controls.Add(Me.GroupBox38)
		Me.GroupBox34.Controls.Add(Me.GroupBox37)
		Me.GroupBox34.Controls.Add(Me.GroupBox36)
		Me.GroupBox34.Dock = System.Windows.Forms.DockStyle.Left
		Me.GroupBox34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox34.Location = New System.Drawing.Point(0, 0)
		Me.GroupBox34.Name = "GroupBox34"
		Me.GroupBox34.Size = New System.Drawing.Size(289, 434)
		Me.GroupBox34.TabIndex = 3
		Me.GroupBox34.TabStop = false
		Me.GroupBox34.Text = "IVs"
		'
		'GroupBox41
		'
		Me.GroupBox41.Controls.Add(Me.lblSpdIV)
		Me.GroupBox41.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox41.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox41.Location = New System.Drawing.Point(3, 357)
		Me.GroupBox41.Name = "GroupBox41"
		Me.GroupBox41.Size = New System.Drawing.Size(283, 67)
		Me.GroupBox41.TabIndex = 5
		Me.GroupBox41.TabStop = false
		Me.GroupBox41.Text = "Speed"
		'
		'lblSpdIV
		'
		Me.lblSpdIV.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblSpdIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSpdIV.Location = New System.Drawing.Point(3, 19)
		Me.lblSpdIV.Name = "lblSpdIV"
		Me.lblSpdIV.Size = New System.Drawing.Size(277, 45)
		Me.lblSpdIV.TabIndex = 1
		Me.lblSpdIV.Text = "Label6"
		Me.lblSpdIV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox40
		'
		Me.GroupBox40.Controls.Add(Me.lblSpDefIV)
		Me.GroupBox40.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox40.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox40.Location = New System.Drawing.Point(3, 290)
		Me.GroupBox40.Name = "GroupBox40"
		Me.GroupBox40.Size = New System.Drawing.Size(283, 67)
		Me.GroupBox40.TabIndex = 4
		Me.GroupBox40.TabStop = false
		Me.GroupBox40.Text = "Sp. Def"
		'
		'lblSpDefIV
		'
		Me.lblSpDefIV.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblSpDefIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSpDefIV.Location = New System.Drawing.Point(3, 19)
		Me.lblSpDefIV.Name = "lblSpDefIV"
		Me.lblSpDefIV.Size = New System.Drawing.Size(277, 45)
		Me.lblSpDefIV.TabIndex = 1
		Me.lblSpDefIV.Text = "Label5"
		Me.lblSpDefIV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox39
		'
		Me.GroupBox39.Controls.Add(Me.lblSpAtkIV)
		Me.GroupBox39.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox39.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox39.Location = New System.Drawing.Point(3, 223)
		Me.GroupBox39.Name = "GroupBox39"
		Me.GroupBox39.Size = New System.Drawing.Size(283, 67)
		Me.GroupBox39.TabIndex = 3
		Me.GroupBox39.TabStop = false
		Me.GroupBox39.Text = "Sp. Atk"
		'
		'lblSpAtkIV
		'
		Me.lblSpAtkIV.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblSpAtkIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSpAtkIV.Location = New System.Drawing.Point(3, 19)
		Me.lblSpAtkIV.Name = "lblSpAtkIV"
		Me.lblSpAtkIV.Size = New System.Drawing.Size(277, 45)
		Me.lblSpAtkIV.TabIndex = 1
		Me.lblSpAtkIV.Text = "Label4"
		Me.lblSpAtkIV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox38
		'
		Me.GroupBox38.Controls.Add(Me.lblDefIV)
		Me.GroupBox38.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox38.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox38.Location = New System.Drawing.Point(3, 156)
		Me.GroupBox38.Name = "GroupBox38"
		Me.GroupBox38.Size = New System.Drawing.Size(283, 67)
		Me.GroupBox38.TabIndex = 2
		Me.GroupBox38.TabStop = false
		Me.GroupBox38.Text = "Defense"
		'
		'lblDefIV
		'
		Me.lblDefIV.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblDefIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDefIV.Location = New System.Drawing.Point(3, 19)
		Me.lblDefIV.Name = "lblDefIV"
		Me.lblDefIV.Size = New System.Drawing.Size(277, 45)
		Me.lblDefIV.TabIndex = 1
		Me.lblDefIV.Text = "Label3"
		Me.lblDefIV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox37
		'
		Me.GroupBox37.Controls.Add(Me.lblAtkIV)
		Me.GroupBox37.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox37.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox37.Location = New System.Drawing.Point(3, 89)
		Me.GroupBox37.Name = "GroupBox37"
		Me.GroupBox37.Size = New System.Drawing.Size(283, 67)
		Me.GroupBox37.TabIndex = 1
		Me.GroupBox37.TabStop = false
		Me.GroupBox37.Text = "Attack"
		'
		'lblAtkIV
		'
		Me.lblAtkIV.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblAtkIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAtkIV.Location = New System.Drawing.Point(3, 19)
		Me.lblAtkIV.Name = "lblAtkIV"
		Me.lblAtkIV.Size = New System.Drawing.Size(277, 45)
		Me.lblAtkIV.TabIndex = 1
		Me.lblAtkIV.Text = "Label2"
		Me.lblAtkIV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox36
		'
		Me.GroupBox36.Controls.Add(Me.lblHPIV)
		Me.GroupBox36.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox36.Location = New System.Drawing.Point(3, 22)
		Me.GroupBox36.Name = "GroupBox36"
		Me.GroupBox36.Size = New System.Drawing.Size(283, 67)
		Me.GroupBox36.TabIndex = 0
		Me.GroupBox36.TabStop = false
		Me.GroupBox36.Text = "HP"
		'
		'lblHPIV
		'
		Me.lblHPIV.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblHPIV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHPIV.Location = New System.Drawing.Point(3, 19)
		Me.lblHPIV.Name = "lblHPIV"
		Me.lblHPIV.Size = New System.Drawing.Size(277, 45)
		Me.lblHPIV.TabIndex = 0
		Me.lblHPIV.Text = "Label1"
		Me.lblHPIV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblCMove2Name
		'
		Me.lblCMove2Name.AutoSize = true
		Me.lblCMove2Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCMove2Name.Location = New System.Drawing.Point(6, 19)
		Me.lblCMove2Name.Name = "lblCMove2Name"
		Me.lblCMove2Name.Size = New System.Drawing.Size(65, 20)
		Me.lblCMove2Name.TabIndex = 3
		Me.lblCMove2Name.Text = "LABEL"
		'
		'GroupBox28
		'
		Me.GroupBox28.Controls.Add(Me.lblBeauty)
		Me.GroupBox28.Controls.Add(Me.pbBeauty)
		Me.GroupBox28.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox28.ForeColor = System.Drawing.Color.Blue
		Me.GroupBox28.Location = New System.Drawing.Point(3, 74)
		Me.GroupBox28.Name = "GroupBox28"
		Me.GroupBox28.Size = New System.Drawing.Size(578, 71)
		Me.GroupBox28.TabIndex = 1
		Me.GroupBox28.TabStop = false
		Me.GroupBox28.Text = "Beauty"
		'
		'lblBeauty
		'
		Me.lblBeauty.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblBeauty.ForeColor = System.Drawing.SystemColors.ActiveCaption
		Me.lblBeauty.Location = New System.Drawing.Point(3, 48)
		Me.lblBeauty.Name = "lblBeauty"
		Me.lblBeauty.Size = New System.Drawing.Size(572, 20)
		Me.lblBeauty.TabIndex = 1
		Me.lblBeauty.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'pbBeauty
		'
		Me.pbBeauty.Dock = System.Windows.Forms.DockStyle.Top
		Me.pbBeauty.Location = New System.Drawing.Point(3, 22)
		Me.pbBeauty.Maximum = 255
		Me.pbBeauty.Name = "pbBeauty"
		Me.pbBeauty.Size = New System.Drawing.Size(572, 24)
		Me.pbBeauty.Style = System.Windows.Forms.ProgressBarStyle.Continuous
		Me.pbBeauty.TabIndex = 0
		'
		'GroupBox25
		'
		Me.GroupBox25.Controls.Add(Me.lblCMove2Name)
		Me.GroupBox25.Controls.Add(Me.lblContestMoves2)
		Me.GroupBox25.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox25.Location = New System.Drawing.Point(3, 109)
		Me.GroupBox25.Name = "GroupBox25"
		Me.GroupBox25.Size = New System.Drawing.Size(578, 106)
		Me.GroupBox25.TabIndex = 9
		Me.GroupBox25.TabStop = false
		Me.GroupBox25.Text = "Move 2"
		'
		'lblContestMoves2
		'
		Me.lblContestMoves2.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblContestMoves2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblContestMoves2.Location = New System.Drawing.Point(3, 58)
		Me.lblContestMoves2.Name = "lblContestMoves2"
		Me.lblContestMoves2.Size = New System.Drawing.Size(572, 45)
		Me.lblContestMoves2.TabIndex = 2
		'
		'lblCute
		'
		Me.lblCute.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblCute.Location = New System.Drawing.Point(3, 48)
		Me.lblCute.Name = "lblCute"
		Me.lblCute.Size = New System.Drawing.Size(572, 20)
		Me.lblCute.TabIndex = 1
		Me.lblCute.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox29
		'
		Me.GroupBox29.Controls.Add(Me.lblCute)
		Me.GroupBox29.Controls.Add(Me.pbCute)
		Me.GroupBox29.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox29.ForeColor = System.Drawing.Color.HotPink
		Me.GroupBox29.Location = New System.Drawing.Point(3, 145)
		Me.GroupBox29.Name = "GroupBox29"
		Me.GroupBox29.Size = New System.Drawing.Size(578, 71)
		Me.GroupBox29.TabIndex = 2
		Me.GroupBox29.TabStop = false
		Me.GroupBox29.Text = "Cute"
		'
		'pbCute
		'
		Me.pbCute.Dock = System.Windows.Forms.DockStyle.Top
		Me.pbCute.Location = New System.Drawing.Point(3, 22)
		Me.pbCute.Maximum = 255
		Me.pbCute.Name = "pbCute"
		Me.pbCute.Size = New System.Drawing.Size(572, 24)
		Me.pbCute.Style = System.Windows.Forms.ProgressBarStyle.Continuous
		Me.pbCute.TabIndex = 0
		'
		'lblTough
		'
		Me.lblTough.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblTough.Location = New System.Drawing.Point(3, 48)
		Me.lblTough.Name = "lblTough"
		Me.lblTough.Size = New System.Drawing.Size(572, 20)
		Me.lblTough.TabIndex = 1
		Me.lblTough.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblSmart
		'
		Me.lblSmart.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblSmart.Location = New System.Drawing.Point(3, 48)
		Me.lblSmart.Name = "lblSmart"
		Me.lblSmart.Size = New System.Drawing.Size(572, 20)
		Me.lblSmart.TabIndex = 1
		Me.lblSmart.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'pbSmart
		'
		Me.pbSmart.Dock = System.Windows.Forms.DockStyle.Top
		Me.pbSmart.Location = New System.Drawing.Point(3, 22)
		Me.pbSmart.Maximum = 255
		Me.pbSmart.Name = "pbSmart"
		Me.pbSmart.Size = New System.Drawing.Size(572, 24)
		Me.pbSmart.Style = System.Windows.Forms.ProgressBarStyle.Continuous
		Me.pbSmart.TabIndex = 0
		'
		'GroupBox27
		'
		Me.GroupBox27.Controls.Add(Me.lblCool)
		Me.GroupBox27.Controls.Add(Me.pbCool)
		Me.GroupBox27.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox27.ForeColor = System.Drawing.Color.DarkOrange
		Me.GroupBox27.Location = New System.Drawing.Point(3, 3)
		Me.GroupBox27.Name = "GroupBox27"
		Me.GroupBox27.Size = New System.Drawing.Size(578, 71)
		Me.GroupBox27.TabIndex = 0
		Me.GroupBox27.TabStop = false
		Me.GroupBox27.Text = "Cool"
		'
		'lblCool
		'
		Me.lblCool.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblCool.Location = New System.Drawing.Point(3, 48)
		Me.lblCool.Name = "lblCool"
		Me.lblCool.Size = New System.Drawing.Size(572, 20)
		Me.lblCool.TabIndex = 1
		Me.lblCool.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'pbCool
		'
		Me.pbCool.Dock = System.Windows.Forms.DockStyle.Top
		Me.pbCool.Location = New System.Drawing.Point(3, 22)
		Me.pbCool.Maximum = 255
		Me.pbCool.Name = "pbCool"
		Me.pbCool.Size = New System.Drawing.Size(572, 24)
		Me.pbCool.Style = System.Windows.Forms.ProgressBarStyle.Continuous
		Me.pbCool.TabIndex = 0
		'
		'lblCMove4Name
		'
		Me.lblCMove4Name.AutoSize = true
		Me.lblCMove4Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCMove4Name.Location = New System.Drawing.Point(6, 19)
		Me.lblCMove4Name.Name = "lblCMove4Name"
		Me.lblCMove4Name.Size = New System.Drawing.Size(65, 20)
		Me.lblCMove4Name.TabIndex = 5
		Me.lblCMove4Name.Text = "LABEL"
		'
		'lblCMove3Name
		'
		Me.lblCMove3Name.AutoSize = true
		Me.lblCMove3Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblCMove3Name.Location = New System.Drawing.Point(6, 19)
		Me.lblCMove3Name.Name = "lblCMove3Name"
		Me.lblCMove3Name.Size = New System.Drawing.Size(65, 20)
		Me.lblCMove3Name.TabIndex = 4
		Me.lblCMove3Name.Text = "LABEL"
		'
		'lblContestMoves3
		'
		Me.lblContestMoves3.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblContestMoves3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblContestMoves3.Location = New System.Drawing.Point(3, 58)
		Me.lblContestMoves3.Name = "lblContestMoves3"
		Me.lblContestMoves3.Size = New System.Drawing.Size(572, 45)
		Me.lblContestMoves3.TabIndex = 3
		'
		'GroupBox24
		'
		Me.GroupBox24.Controls.Add(Me.lblCMove3Name)
		Me.GroupBox24.Controls.Add(Me.lblContestMoves3)
		Me.GroupBox24.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox24.Location = New System.Drawing.Point(3, 215)
		Me.GroupBox24.Name = "GroupBox24"
		Me.GroupBox24.Size = New System.Drawing.Size(578, 106)
		Me.GroupBox24.TabIndex = 10
		Me.GroupBox24.TabStop = false
		Me.GroupBox24.Text = "Move 3"
		'
		'lblContestMoves4
		'
		Me.lblContestMoves4.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblContestMoves4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblContestMoves4.Location = New System.Drawing.Point(3, 58)
		Me.lblContestMoves4.Name = "lblContestMoves4"
		Me.lblContestMoves4.Size = New System.Drawing.Size(572, 45)
		Me.lblContestMoves4.TabIndex = 4
		'
		'TabPage6
		'
		Me.TabPage6.Controls.Add(Me.GroupBox23)
		Me.TabPage6.Controls.Add(Me.GroupBox24)
		Me.TabPage6.Controls.Add(Me.GroupBox25)
		Me.TabPage6.Controls.Add(Me.GroupBox26)
		Me.TabPage6.Location = New System.Drawing.Point(4, 22)
		Me.TabPage6.Name = "TabPage6"
		Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage6.Size = New System.Drawing.Size(584, 434)
		Me.TabPage6.TabIndex = 5
		Me.TabPage6.Text = "Contest Moves"
		Me.TabPage6.ToolTipText = "The effects of the Pokémon's moves in a contest."
		Me.TabPage6.UseVisualStyleBackColor = true
		'
		'GroupBox23
		'
		Me.GroupBox23.Controls.Add(Me.lblCMove4Name)
		Me.GroupBox23.Controls.Add(Me.lblContestMoves4)
		Me.GroupBox23.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox23.Location = New System.Drawing.Point(3, 321)
		Me.GroupBox23.Name = "GroupBox23"
		Me.GroupBox23.Size = New System.Drawing.Size(578, 106)
		Me.GroupBox23.TabIndex = 12
		Me.GroupBox23.TabStop = false
		Me.GroupBox23.Text = "Move 4"
		'
		'lblHometown
		'
		Me.lblHometown.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblHometown.Location = New System.Drawing.Point(3, 19)
		Me.lblHometown.Name = "lblHometown"
		Me.lblHometown.Size = New System.Drawing.Size(149, 42)
		Me.lblHometown.TabIndex = 0
		Me.lblHometown.Text = "Label1"
		Me.lblHometown.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblWurmpleEvo
		'
		Me.lblWurmpleEvo.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblWurmpleEvo.Location = New System.Drawing.Point(3, 19)
		Me.lblWurmpleEvo.Name = "lblWurmpleEvo"
		Me.lblWurmpleEvo.Size = New System.Drawing.Size(149, 42)
		Me.lblWurmpleEvo.TabIndex = 1
		Me.lblWurmpleEvo.Text = "Label2"
		Me.lblWurmpleEvo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox4
		'
		Me.GroupBox4.Controls.Add(Me.pbStatus)
		Me.GroupBox4.Controls.Add(Me.pbPKRSBig)
		Me.GroupBox4.Controls.Add(Me.pbPKRS)
		Me.GroupBox4.Controls.Add(Me.pbShiny)
		Me.GroupBox4.Controls.Add(Me.pbGender)
		Me.GroupBox4.Controls.Add(Me.lblLevel)
		Me.GroupBox4.Controls.Add(Me.lblNickName)
		Me.GroupBox4.Controls.Add(Me.pbSprite)
		Me.GroupBox4.Controls.Add(Me.pbBall)
		Me.GroupBox4.Controls.Add(Me.GroupBox2)
		Me.GroupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox4.Location = New System.Drawing.Point(2, 12)
		Me.GroupBox4.Name = "GroupBox4"
		Me.GroupBox4.Size = New System.Drawing.Size(161, 246)
		Me.GroupBox4.TabIndex = 12
		Me.GroupBox4.TabStop = false
		Me.GroupBox4.Text = "Pokémon Image"
		'
		'pbStatus
		'
		Me.pbStatus.Location = New System.Drawing.Point(113, 86)
		Me.pbStatus.Name = "pbStatus"
		Me.pbStatus.Size = New System.Drawing.Size(40, 14)
		Me.pbStatus.TabIndex = 11
		Me.pbStatus.TabStop = false
		'
		'pbPKRSBig
		'
		Me.pbPKRSBig.Location = New System.Drawing.Point(48, 160)
		Me.pbPKRSBig.Name = "pbPKRSBig"
		Me.pbPKRSBig.Size = New System.Drawing.Size(40, 14)
		Me.pbPKRSBig.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbPKRSBig.TabIndex = 10
		Me.pbPKRSBig.TabStop = false
		'
		'pbPKRS
		'
		Me.pbPKRS.Location = New System.Drawing.Point(113, 106)
		Me.pbPKRS.Name = "pbPKRS"
		Me.pbPKRS.Size = New System.Drawing.Size(21, 21)
		Me.pbPKRS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbPKRS.TabIndex = 9
		Me.pbPKRS.TabStop = false
		'
		'pbShiny
		'
		Me.pbShiny.Location = New System.Drawing.Point(113, 133)
		Me.pbShiny.Name = "pbShiny"
		Me.pbShiny.Size = New System.Drawing.Size(21, 21)
		Me.pbShiny.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbShiny.TabIndex = 8
		Me.pbShiny.TabStop = false
		'
		'pbGender
		'
		Me.pbGender.Anchor = System.Windows.Forms.AnchorStyles.Right
		Me.pbGender.Location = New System.Drawing.Point(149, 22)
		Me.pbGender.Name = "pbGender"
		Me.pbGender.Size = New System.Drawing.Size(6, 10)
		Me.pbGender.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbGender.TabIndex = 7
		Me.pbGender.TabStop = false
		'
		'lblLevel
		'
		Me.lblLevel.Location = New System.Drawing.Point(10, 43)
		Me.lblLevel.Name = "lblLevel"
		Me.lblLevel.Size = New System.Drawing.Size(133, 25)
		Me.lblLevel.TabIndex = 6
		Me.lblLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblNickName
		'
		Me.lblNickName.Location = New System.Drawing.Point(24, 19)
		Me.lblNickName.Name = "lblNickName"
		Me.lblNickName.Size = New System.Drawing.Size(119, 18)
		Me.lblNickName.TabIndex = 3
		Me.lblNickName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'pbBall
		'
		Me.pbBall.Location = New System.Drawing.Point(2, 19)
		Me.pbBall.Name = "pbBall"
		Me.pbBall.Size = New System.Drawing.Size(18, 18)
		Me.pbBall.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbBall.TabIndex = 2
		Me.pbBall.TabStop = false
		'
		'GroupBox2
		'
		Me.GroupBox2.Controls.Add(Me.pbDiamond)
		Me.GroupBox2.Controls.Add(Me.pbStar)
		Me.GroupBox2.Controls.Add(Me.pbHeart)
		Me.GroupBox2.Controls.Add(Me.pbSquare)
		Me.GroupBox2.Controls.Add(Me.pbTriangle)
		Me.GroupBox2.Controls.Add(Me.pbCircle)
		Me.GroupBox2.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox2.Location = New System.Drawing.Point(3, 180)
		Me.GroupBox2.Name = "GroupBox2"
		Me.GroupBox2.Size = New System.Drawing.Size(155, 63)
		Me.GroupBox2.TabIndex = 5
		Me.GroupBox2.TabStop = false
		Me.GroupBox2.Text = "Markings"
		'
		'pbDiamond
		'
		Me.pbDiamond.Location = New System.Drawing.Point(120, 33)
		Me.pbDiamond.Name = "pbDiamond"
		Me.pbDiamond.Size = New System.Drawing.Size(10, 10)
		Me.pbDiamond.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.pbDiamond.TabIndex = 5
		Me.pbDiamond.TabStop = false
		'
		'pbStar
		'
		Me.pbStar.Location = New System.Drawing.Point(100, 33)
		Me.pbStar.Name = "pbStar"
		Me.pbStar.Size = New System.Drawing.Size(10, 10)
		Me.pbStar.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.pbStar.TabIndex = 4
		Me.pbStar.TabStop = false
		'
		'pbHeart
		'
		Me.pbHeart.Location = New System.Drawing.Point(80, 33)
		Me.pbHeart.Name = "pbHeart"
		Me.pbHeart.Size = New System.Drawing.Size(10, 10)
		Me.pbHeart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.pbHeart.TabIndex = 3
		Me.pbHeart.TabStop = false
		'
		'pbSquare
		'
		Me.pbSquare.Location = New System.Drawing.Point(60, 33)
		Me.pbSquare.Name = "pbSquare"
		Me.pbSquare.Size = New System.Drawing.Size(10, 10)
		Me.pbSquare.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.pbSquare.TabIndex = 2
		Me.pbSquare.TabStop = false
		'
		'pbTriangle
		'
		Me.pbTriangle.Location = New System.Drawing.Point(40, 33)
		Me.pbTriangle.Name = "pbTriangle"
		Me.pbTriangle.Size = New System.Drawing.Size(10, 10)
		Me.pbTriangle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.pbTriangle.TabIndex = 1
		Me.pbTriangle.TabStop = false
		'
		'pbCircle
		'
		Me.pbCircle.Location = New System.Drawing.Point(20, 33)
		Me.pbCircle.Name = "pbCircle"
		Me.pbCircle.Size = New System.Drawing.Size(10, 10)
		Me.pbCircle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
		Me.pbCircle.TabIndex = 0
		Me.pbCircle.TabStop = false
		'
		'GroupBox48
		'
		Me.GroupBox48.Controls.Add(Me.lblWurmpleEvo)
		Me.GroupBox48.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox48.Location = New System.Drawing.Point(3, 213)
		Me.GroupBox48.Name = "GroupBox48"
		Me.GroupBox48.Size = New System.Drawing.Size(155, 64)
		Me.GroupBox48.TabIndex = 1
		Me.GroupBox48.TabStop = false
		Me.GroupBox48.Text = "Wurmple Evolution"
		'
		'pbHiddenPowerType
		'
		Me.pbHiddenPowerType.Location = New System.Drawing.Point(68, 19)
		Me.pbHiddenPowerType.Name = "pbHiddenPowerType"
		Me.pbHiddenPowerType.Size = New System.Drawing.Size(38, 16)
		Me.pbHiddenPowerType.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbHiddenPowerType.TabIndex = 2
		Me.pbHiddenPowerType.TabStop = false
		'
		'lblHiddenPowerPower
		'
		Me.lblHiddenPowerPower.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblHiddenPowerPower.Location = New System.Drawing.Point(3, 41)
		Me.lblHiddenPowerPower.Name = "lblHiddenPowerPower"
		Me.lblHiddenPowerPower.Size = New System.Drawing.Size(127, 33)
		Me.lblHiddenPowerPower.TabIndex = 1
		Me.lblHiddenPowerPower.Text = "Label5"
		Me.lblHiddenPowerPower.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'
		'GroupBox33
		'
		Me.GroupBox33.Controls.Add(Me.lblHometown)
		Me.GroupBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox33.Location = New System.Drawing.Point(3, 73)
		Me.GroupBox33.Name = "GroupBox33"
		Me.GroupBox33.Size = New System.Drawing.Size(155, 64)
		Me.GroupBox33.TabIndex = 0
		Me.GroupBox33.TabStop = false
		Me.GroupBox33.Text = "Original Game"
		'
		'lblHiddenPowerType
		'
		Me.lblHiddenPowerType.Location = New System.Drawing.Point(3, 16)
		Me.lblHiddenPowerType.Name = "lblHiddenPowerType"
		Me.lblHiddenPowerType.Size = New System.Drawing.Size(59, 19)
		Me.lblHiddenPowerType.TabIndex = 0
		Me.lblHiddenPowerType.Text = "Label3"
		Me.lblHiddenPowerType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'pbItem
		'
		Me.pbItem.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.pbItem.Location = New System.Drawing.Point(3, 50)
		Me.pbItem.Name = "pbItem"
		Me.pbItem.Size = New System.Drawing.Size(155, 50)
		Me.pbItem.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbItem.TabIndex = 1
		Me.pbItem.TabStop = false
		'
		'GroupBox54
		'
		Me.GroupBox54.Controls.Add(Me.lblLocation)
		Me.GroupBox54.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox54.Location = New System.Drawing.Point(4, 370)
		Me.GroupBox54.Name = "GroupBox54"
		Me.GroupBox54.Size = New System.Drawing.Size(156, 40)
		Me.GroupBox54.TabIndex = 14
		Me.GroupBox54.TabStop = false
		Me.GroupBox54.Text = "Location"
		'
		'lblLocation
		'
		Me.lblLocation.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblLocation.Location = New System.Drawing.Point(3, 19)
		Me.lblLocation.Name = "lblLocation"
		Me.lblLocation.Size = New System.Drawing.Size(150, 18)
		Me.lblLocation.TabIndex = 0
		Me.lblLocation.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox8
		'
		Me.GroupBox8.Controls.Add(Me.pbItem)
		Me.GroupBox8.Controls.Add(Me.lblHeldItem)
		Me.GroupBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox8.Location = New System.Drawing.Point(2, 264)
		Me.GroupBox8.Name = "GroupBox8"
		Me.GroupBox8.Size = New System.Drawing.Size(161, 103)
		Me.GroupBox8.TabIndex = 13
		Me.GroupBox8.TabStop = false
		Me.GroupBox8.Text = "Held Item"
		'
		'lblHeldItem
		'
		Me.lblHeldItem.Dock = System.Windows.Forms.DockStyle.Top
		Me.lblHeldItem.Location = New System.Drawing.Point(3, 19)
		Me.lblHeldItem.Name = "lblHeldItem"
		Me.lblHeldItem.Size = New System.Drawing.Size(155, 28)
		Me.lblHeldItem.TabIndex = 0
		Me.lblHeldItem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox49
		'
		Me.GroupBox49.Controls.Add(Me.pbHiddenPowerType)
		Me.GroupBox49.Controls.Add(Me.lblHiddenPowerPower)
		Me.GroupBox49.Controls.Add(Me.lblHiddenPowerType)
		Me.GroupBox49.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox49.Location = New System.Drawing.Point(164, 143)
		Me.GroupBox49.Name = "GroupBox49"
		Me.GroupBox49.Size = New System.Drawing.Size(133, 77)
		Me.GroupBox49.TabIndex = 2
		Me.GroupBox49.TabStop = false
		Me.GroupBox49.Text = "Hidden Power"
		'
		'lblFriendship
		'
		Me.lblFriendship.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblFriendship.Location = New System.Drawing.Point(3, 19)
		Me.lblFriendship.Name = "lblFriendship"
		Me.lblFriendship.Size = New System.Drawing.Size(149, 42)
		Me.lblFriendship.TabIndex = 1
		Me.lblFriendship.Text = "Label4"
		Me.lblFriendship.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox50
		'
		Me.GroupBox50.Controls.Add(Me.lblFriendship)
		Me.GroupBox50.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox50.Location = New System.Drawing.Point(3, 143)
		Me.GroupBox50.Name = "GroupBox50"
		Me.GroupBox50.Size = New System.Drawing.Size(155, 64)
		Me.GroupBox50.TabIndex = 3
		Me.GroupBox50.TabStop = false
		Me.GroupBox50.Text = "Friendship"
		'
		'GroupBox52
		'
		Me.GroupBox52.Controls.Add(Me.lblSecretID)
		Me.GroupBox52.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox52.Location = New System.Drawing.Point(3, 3)
		Me.GroupBox52.Name = "GroupBox52"
		Me.GroupBox52.Size = New System.Drawing.Size(155, 64)
		Me.GroupBox52.TabIndex = 5
		Me.GroupBox52.TabStop = false
		Me.GroupBox52.Text = "Secret ID"
		'
		'lblSecretID
		'
		Me.lblSecretID.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblSecretID.Location = New System.Drawing.Point(3, 19)
		Me.lblSecretID.Name = "lblSecretID"
		Me.lblSecretID.Size = New System.Drawing.Size(149, 42)
		Me.lblSecretID.TabIndex = 0
		Me.lblSecretID.Text = "Label1"
		Me.lblSecretID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'lblCountry
		'
		Me.lblCountry.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblCountry.Location = New System.Drawing.Point(3, 19)
		Me.lblCountry.Name = "lblCountry"
		Me.lblCountry.Size = New System.Drawing.Size(149, 42)
		Me.lblCountry.TabIndex = 0
		Me.lblCountry.Text = "Label1"
		Me.lblCountry.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox51
		'
		Me.GroupBox51.Controls.Add(Me.lblCountry)
		Me.GroupBox51.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox51.Location = New System.Drawing.Point(164, 73)
		Me.GroupBox51.Name = "GroupBox51"
		Me.GroupBox51.Size = New System.Drawing.Size(155, 64)
		Me.GroupBox51.TabIndex = 4
		Me.GroupBox51.TabStop = false
		Me.GroupBox51.Text = "Original Country"
		'
		'lblPID
		'
		Me.lblPID.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblPID.Location = New System.Drawing.Point(3, 19)
		Me.lblPID.Name = "lblPID"
		Me.lblPID.Size = New System.Drawing.Size(149, 42)
		Me.lblPID.TabIndex = 0
		Me.lblPID.Text = "Label1"
		Me.lblPID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'TabPage9
		'
		Me.TabPage9.Controls.Add(Me.GroupBox53)
		Me.TabPage9.Controls.Add(Me.GroupBox52)
		Me.TabPage9.Controls.Add(Me.GroupBox51)
		Me.TabPage9.Controls.Add(Me.GroupBox50)
		Me.TabPage9.Controls.Add(Me.GroupBox49)
		Me.TabPage9.Controls.Add(Me.GroupBox48)
		Me.TabPage9.Controls.Add(Me.GroupBox33)
		Me.TabPage9.Location = New System.Drawing.Point(4, 22)
		Me.TabPage9.Name = "TabPage9"
		Me.TabPage9.Size = New System.Drawing.Size(584, 434)
		Me.TabPage9.TabIndex = 8
		Me.TabPage9.Text = "Advanced Info - Misc."
		Me.TabPage9.ToolTipText = "Hidden general information about the Pokémon."
		Me.TabPage9.UseVisualStyleBackColor = true
		'
		'GroupBox53
		'
		Me.GroupBox53.Controls.Add(Me.lblPID)
		Me.GroupBox53.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox53.Location = New System.Drawing.Point(161, 3)
		Me.GroupBox53.Name = "GroupBox53"
		Me.GroupBox53.Size = New System.Drawing.Size(155, 64)
		Me.GroupBox53.TabIndex = 6
		Me.GroupBox53.TabStop = false
		Me.GroupBox53.Text = "PID Value"
		'
		'GroupBox30
		'
		Me.GroupBox30.Controls.Add(Me.lblSmart)
		Me.GroupBox30.Controls.Add(Me.pbSmart)
		Me.GroupBox30.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox30.ForeColor = System.Drawing.Color.Green
		Me.GroupBox30.Location = New System.Drawing.Point(3, 216)
		Me.GroupBox30.Name = "GroupBox30"
		Me.GroupBox30.Size = New System.Drawing.Size(578, 71)
		Me.GroupBox30.TabIndex = 3
		Me.GroupBox30.TabStop = false
		Me.GroupBox30.Text = "Smart"
		'
		'lblPokdexNo
		'
		Me.lblPokdexNo.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblPokdexNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblPokdexNo.Location = New System.Drawing.Point(3, 19)
		Me.lblPokdexNo.Name = "lblPokdexNo"
		Me.lblPokdexNo.Size = New System.Drawing.Size(572, 39)
		Me.lblPokdexNo.TabIndex = 0
		Me.lblPokdexNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'pbTough
		'
		Me.pbTough.Dock = System.Windows.Forms.DockStyle.Top
		Me.pbTough.Location = New System.Drawing.Point(3, 22)
		Me.pbTough.Maximum = 255
		Me.pbTough.Name = "pbTough"
		Me.pbTough.Size = New System.Drawing.Size(572, 24)
		Me.pbTough.Style = System.Windows.Forms.ProgressBarStyle.Continuous
		Me.pbTough.TabIndex = 0
		'
		'GroupBox15
		'
		Me.GroupBox15.Controls.Add(Me.pbTNL)
		Me.GroupBox15.Controls.Add(Me.lblTNL)
		Me.GroupBox15.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox15.Location = New System.Drawing.Point(3, 369)
		Me.GroupBox15.Name = "GroupBox15"
		Me.GroupBox15.Size = New System.Drawing.Size(578, 61)
		Me.GroupBox15.TabIndex = 6
		Me.GroupBox15.TabStop = false
		Me.GroupBox15.Text = "To Next Lv."
		'
		'pbTNL
		'
		Me.pbTNL.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
					Or System.Windows.Forms.AnchorStyles.Left)  _
					Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.pbTNL.Location = New System.Drawing.Point(95, 23)
		Me.pbTNL.Name = "pbTNL"
		Me.pbTNL.Size = New System.Drawing.Size(477, 23)
		Me.pbTNL.TabIndex = 2
		'
		'lblTNL
		'
		Me.lblTNL.Dock = System.Windows.Forms.DockStyle.Left
		Me.lblTNL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTNL.Location = New System.Drawing.Point(3, 19)
		Me.lblTNL.Name = "lblTNL"
		Me.lblTNL.Size = New System.Drawing.Size(86, 39)
		Me.lblTNL.TabIndex = 1
		Me.lblTNL.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblName
		'
		Me.lblName.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblName.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblName.Location = New System.Drawing.Point(3, 19)
		Me.lblName.Name = "lblName"
		Me.lblName.Size = New System.Drawing.Size(572, 39)
		Me.lblName.TabIndex = 1
		Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'TabPage2
		'
		Me.TabPage2.Controls.Add(Me.GroupBox1)
		Me.TabPage2.Location = New System.Drawing.Point(4, 22)
		Me.TabPage2.Name = "TabPage2"
		Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage2.Size = New System.Drawing.Size(584, 434)
		Me.TabPage2.TabIndex = 0
		Me.TabPage2.Text = "Trainer Memo"
		Me.TabPage2.ToolTipText = "Information on the Pokémon's personality and origins."
		Me.TabPage2.UseVisualStyleBackColor = true
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.lblTrainerMemo)
		Me.GroupBox1.Dock = System.Windows.Forms.DockStyle.Fill
		Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(578, 428)
		Me.GroupBox1.TabIndex = 4
		Me.GroupBox1.TabStop = false
		Me.GroupBox1.Text = "Trainer Memo"
		'
		'lblTrainerMemo
		'
		Me.lblTrainerMemo.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblTrainerMemo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTrainerMemo.Location = New System.Drawing.Point(3, 19)
		Me.lblTrainerMemo.Name = "lblTrainerMemo"
		Me.lblTrainerMemo.Size = New System.Drawing.Size(572, 406)
		Me.lblTrainerMemo.TabIndex = 3
		'
		'GroupBox14
		'
		Me.GroupBox14.Controls.Add(Me.lblEXP)
		Me.GroupBox14.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox14.Location = New System.Drawing.Point(3, 308)
		Me.GroupBox14.Name = "GroupBox14"
		Me.GroupBox14.Size = New System.Drawing.Size(578, 61)
		Me.GroupBox14.TabIndex = 5
		Me.GroupBox14.TabStop = false
		Me.GroupBox14.Text = "Exp. Points"
		'
		'lblEXP
		'
		Me.lblEXP.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblEXP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblEXP.Location = New System.Drawing.Point(3, 19)
		Me.lblEXP.Name = "lblEXP"
		Me.lblEXP.Size = New System.Drawing.Size(572, 39)
		Me.lblEXP.TabIndex = 1
		Me.lblEXP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'pbType2
		'
		Me.pbType2.Location = New System.Drawing.Point(51, 26)
		Me.pbType2.Name = "pbType2"
		Me.pbType2.Size = New System.Drawing.Size(38, 16)
		Me.pbType2.TabIndex = 1
		Me.pbType2.TabStop = false
		'
		'pbType1
		'
		Me.pbType1.Location = New System.Drawing.Point(7, 26)
		Me.pbType1.Name = "pbType1"
		Me.pbType1.Size = New System.Drawing.Size(38, 16)
		Me.pbType1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbType1.TabIndex = 0
		Me.pbType1.TabStop = false
		'
		'TabPage3
		'
		Me.TabPage3.Controls.Add(Me.GroupBox16)
		Me.TabPage3.Controls.Add(Me.GroupBox17)
		Me.TabPage3.Controls.Add(Me.GroupBox18)
		Me.TabPage3.Controls.Add(Me.GroupBox19)
		Me.TabPage3.Controls.Add(Me.GroupBox20)
		Me.TabPage3.Controls.Add(Me.GroupBox21)
		Me.TabPage3.Controls.Add(Me.GroupBox22)
		Me.TabPage3.Location = New System.Drawing.Point(4, 22)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage3.Size = New System.Drawing.Size(584, 434)
		Me.TabPage3.TabIndex = 3
		Me.TabPage3.Text = "Pokémon Skills"
		Me.TabPage3.ToolTipText = "The Pokémon's stats and Ability in battle."
		Me.TabPage3.UseVisualStyleBackColor = true
		'
		'GroupBox16
		'
		Me.GroupBox16.Controls.Add(Me.lblAbility)
		Me.GroupBox16.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox16.Location = New System.Drawing.Point(3, 333)
		Me.GroupBox16.Name = "GroupBox16"
		Me.GroupBox16.Size = New System.Drawing.Size(578, 93)
		Me.GroupBox16.TabIndex = 13
		Me.GroupBox16.TabStop = false
		Me.GroupBox16.Text = "Ability"
		'
		'lblAbility
		'
		Me.lblAbility.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblAbility.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAbility.Location = New System.Drawing.Point(3, 19)
		Me.lblAbility.Name = "lblAbility"
		Me.lblAbility.Size = New System.Drawing.Size(572, 71)
		Me.lblAbility.TabIndex = 1
		Me.lblAbility.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupBox17
		'
		Me.GroupBox17.Controls.Add(Me.lblSpeed)
		Me.GroupBox17.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox17.Location = New System.Drawing.Point(3, 278)
		Me.GroupBox17.Name = "GroupBox17"
		Me.GroupBox17.Size = New System.Drawing.Size(578, 55)
		Me.GroupBox17.TabIndex = 12
		Me.GroupBox17.TabStop = false
		Me.GroupBox17.Text = "Speed"
		'
		'lblSpeed
		'
		Me.lblSpeed.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblSpeed.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSpeed.Location = New System.Drawing.Point(3, 19)
		Me.lblSpeed.Name = "lblSpeed"
		Me.lblSpeed.Size = New System.Drawing.Size(572, 33)
		Me.lblSpeed.TabIndex = 1
		Me.lblSpeed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupBox18
		'
		Me.GroupBox18.Controls.Add(Me.lblSpDef)
		Me.GroupBox18.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox18.Location = New System.Drawing.Point(3, 223)
		Me.GroupBox18.Name = "GroupBox18"
		Me.GroupBox18.Size = New System.Drawing.Size(578, 55)
		Me.GroupBox18.TabIndex = 11
		Me.GroupBox18.TabStop = false
		Me.GroupBox18.Text = "Sp. Def"
		'
		'lblSpDef
		'
		Me.lblSpDef.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblSpDef.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSpDef.Location = New System.Drawing.Point(3, 19)
		Me.lblSpDef.Name = "lblSpDef"
		Me.lblSpDef.Size = New System.Drawing.Size(572, 33)
		Me.lblSpDef.TabIndex = 1
		Me.lblSpDef.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupBox19
		'
		Me.GroupBox19.Controls.Add(Me.lblSpAtk)
		Me.GroupBox19.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox19.Location = New System.Drawing.Point(3, 168)
		Me.GroupBox19.Name = "GroupBox19"
		Me.GroupBox19.Size = New System.Drawing.Size(578, 55)
		Me.GroupBox19.TabIndex = 10
		Me.GroupBox19.TabStop = false
		Me.GroupBox19.Text = "Sp. Atk"
		'
		'lblSpAtk
		'
		Me.lblSpAtk.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblSpAtk.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblSpAtk.Location = New System.Drawing.Point(3, 19)
		Me.lblSpAtk.Name = "lblSpAtk"
		Me.lblSpAtk.Size = New System.Drawing.Size(572, 33)
		Me.lblSpAtk.TabIndex = 1
		Me.lblSpAtk.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupBox20
		'
		Me.GroupBox20.Controls.Add(Me.lblDefense)
		Me.GroupBox20.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox20.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox20.Location = New System.Drawing.Point(3, 113)
		Me.GroupBox20.Name = "GroupBox20"
		Me.GroupBox20.Size = New System.Drawing.Size(578, 55)
		Me.GroupBox20.TabIndex = 9
		Me.GroupBox20.TabStop = false
		Me.GroupBox20.Text = "Defense"
		'
		'lblDefense
		'
		Me.lblDefense.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblDefense.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblDefense.Location = New System.Drawing.Point(3, 19)
		Me.lblDefense.Name = "lblDefense"
		Me.lblDefense.Size = New System.Drawing.Size(572, 33)
		Me.lblDefense.TabIndex = 1
		Me.lblDefense.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupBox21
		'
		Me.GroupBox21.Controls.Add(Me.lblAttack)
		Me.GroupBox21.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox21.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox21.Location = New System.Drawing.Point(3, 58)
		Me.GroupBox21.Name = "GroupBox21"
		Me.GroupBox21.Size = New System.Drawing.Size(578, 55)
		Me.GroupBox21.TabIndex = 8
		Me.GroupBox21.TabStop = false
		Me.GroupBox21.Text = "Attack"
		'
		'lblAttack
		'
		Me.lblAttack.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblAttack.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblAttack.Location = New System.Drawing.Point(3, 19)
		Me.lblAttack.Name = "lblAttack"
		Me.lblAttack.Size = New System.Drawing.Size(572, 33)
		Me.lblAttack.TabIndex = 1
		Me.lblAttack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupBox22
		'
		Me.GroupBox22.Controls.Add(Me.pbHP)
		Me.GroupBox22.Controls.Add(Me.lblHP)
		Me.GroupBox22.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox22.Location = New System.Drawing.Point(3, 3)
		Me.GroupBox22.Name = "GroupBox22"
		Me.GroupBox22.Size = New System.Drawing.Size(578, 55)
		Me.GroupBox22.TabIndex = 7
		Me.GroupBox22.TabStop = false
		Me.GroupBox22.Text = "HP"
		'
		'pbHP
		'
		Me.pbHP.Location = New System.Drawing.Point(85, 19)
		Me.pbHP.Name = "pbHP"
		Me.pbHP.Size = New System.Drawing.Size(487, 23)
		Me.pbHP.TabIndex = 1
		'
		'lblHP
		'
		Me.lblHP.Dock = System.Windows.Forms.DockStyle.Left
		Me.lblHP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblHP.Location = New System.Drawing.Point(3, 19)
		Me.lblHP.Name = "lblHP"
		Me.lblHP.Size = New System.Drawing.Size(76, 33)
		Me.lblHP.TabIndex = 0
		Me.lblHP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupBox13
		'
		Me.GroupBox13.Controls.Add(Me.lblIDNo)
		Me.GroupBox13.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox13.Location = New System.Drawing.Point(3, 247)
		Me.GroupBox13.Name = "GroupBox13"
		Me.GroupBox13.Size = New System.Drawing.Size(578, 61)
		Me.GroupBox13.TabIndex = 4
		Me.GroupBox13.TabStop = false
		Me.GroupBox13.Text = "ID No."
		'
		'lblIDNo
		'
		Me.lblIDNo.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblIDNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblIDNo.Location = New System.Drawing.Point(3, 19)
		Me.lblIDNo.Name = "lblIDNo"
		Me.lblIDNo.Size = New System.Drawing.Size(572, 39)
		Me.lblIDNo.TabIndex = 1
		Me.lblIDNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lblOT
		'
		Me.lblOT.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblOT.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblOT.Location = New System.Drawing.Point(3, 19)
		Me.lblOT.Name = "lblOT"
		Me.lblOT.Size = New System.Drawing.Size(572, 39)
		Me.lblOT.TabIndex = 1
		Me.lblOT.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'GroupBox12
		'
		Me.GroupBox12.Controls.Add(Me.lblOT)
		Me.GroupBox12.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox12.Location = New System.Drawing.Point(3, 186)
		Me.GroupBox12.Name = "GroupBox12"
		Me.GroupBox12.Size = New System.Drawing.Size(578, 61)
		Me.GroupBox12.TabIndex = 3
		Me.GroupBox12.TabStop = false
		Me.GroupBox12.Text = "Original Trainer"
		'
		'TabControl1
		'
		Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom)  _
					Or System.Windows.Forms.AnchorStyles.Left)  _
					Or System.Windows.Forms.AnchorStyles.Right),System.Windows.Forms.AnchorStyles)
		Me.TabControl1.Controls.Add(Me.TabPage1)
		Me.TabControl1.Controls.Add(Me.TabPage2)
		Me.TabControl1.Controls.Add(Me.TabPage3)
		Me.TabControl1.Controls.Add(Me.TabPage4)
		Me.TabControl1.Controls.Add(Me.TabPage5)
		Me.TabControl1.Controls.Add(Me.TabPage6)
		Me.TabControl1.Controls.Add(Me.TabPage7)
		Me.TabControl1.Controls.Add(Me.TabPage8)
		Me.TabControl1.Controls.Add(Me.TabPage9)
		Me.TabControl1.Location = New System.Drawing.Point(169, 0)
		Me.TabControl1.Name = "TabControl1"
		Me.TabControl1.SelectedIndex = 0
		Me.TabControl1.Size = New System.Drawing.Size(592, 460)
		Me.TabControl1.TabIndex = 1
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.GroupBox15)
		Me.TabPage1.Controls.Add(Me.GroupBox14)
		Me.TabPage1.Controls.Add(Me.GroupBox13)
		Me.TabPage1.Controls.Add(Me.GroupBox12)
		Me.TabPage1.Controls.Add(Me.GroupBox11)
		Me.TabPage1.Controls.Add(Me.GroupBox10)
		Me.TabPage1.Controls.Add(Me.GroupBox9)
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(584, 434)
		Me.TabPage1.TabIndex = 2
		Me.TabPage1.Text = "Pokémon Info"
		Me.TabPage1.ToolTipText = "Basic information about the Pokémon."
		Me.TabPage1.UseVisualStyleBackColor = true
		'
		'GroupBox11
		'
		Me.GroupBox11.Controls.Add(Me.pbType2)
		Me.GroupBox11.Controls.Add(Me.pbType1)
		Me.GroupBox11.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox11.Location = New System.Drawing.Point(3, 125)
		Me.GroupBox11.Name = "GroupBox11"
		Me.GroupBox11.Size = New System.Drawing.Size(578, 61)
		Me.GroupBox11.TabIndex = 2
		Me.GroupBox11.TabStop = false
		Me.GroupBox11.Text = "Type"
		'
		'GroupBox10
		'
		Me.GroupBox10.Controls.Add(Me.lblName)
		Me.GroupBox10.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox10.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox10.Location = New System.Drawing.Point(3, 64)
		Me.GroupBox10.Name = "GroupBox10"
		Me.GroupBox10.Size = New System.Drawing.Size(578, 61)
		Me.GroupBox10.TabIndex = 1
		Me.GroupBox10.TabStop = false
		Me.GroupBox10.Text = "Name"
		'
		'GroupBox9
		'
		Me.GroupBox9.Controls.Add(Me.lblPokdexNo)
		Me.GroupBox9.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox9.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox9.Location = New System.Drawing.Point(3, 3)
		Me.GroupBox9.Name = "GroupBox9"
		Me.GroupBox9.Size = New System.Drawing.Size(578, 61)
		Me.GroupBox9.TabIndex = 0
		Me.GroupBox9.TabStop = false
		Me.GroupBox9.Text = "Pokédex No."
		'
		'TabPage4
		'
		Me.TabPage4.Controls.Add(Me.GroupBox7)
		Me.TabPage4.Controls.Add(Me.GroupBox6)
		Me.TabPage4.Controls.Add(Me.GroupBox5)
		Me.TabPage4.Controls.Add(Me.GroupBox3)
		Me.TabPage4.Location = New System.Drawing.Point(4, 22)
		Me.TabPage4.Name = "TabPage4"
		Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage4.Size = New System.Drawing.Size(584, 434)
		Me.TabPage4.TabIndex = 1
		Me.TabPage4.Text = "Battle Moves"
		Me.TabPage4.ToolTipText = "The attacks known by this Pokémon."
		Me.TabPage4.UseVisualStyleBackColor = true
		'
		'GroupBox7
		'
		Me.GroupBox7.Controls.Add(Me.lblMove4PP)
		Me.GroupBox7.Controls.Add(Me.pbMove4Var)
		Me.GroupBox7.Controls.Add(Me.pbMove4Type)
		Me.GroupBox7.Controls.Add(Me.lblMove4Acc)
		Me.GroupBox7.Controls.Add(Me.lblMove4Pwr)
		Me.GroupBox7.Controls.Add(Me.lblMove4Name)
		Me.GroupBox7.Controls.Add(Me.lblMoves4)
		Me.GroupBox7.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox7.Location = New System.Drawing.Point(3, 321)
		Me.GroupBox7.Name = "GroupBox7"
		Me.GroupBox7.Size = New System.Drawing.Size(578, 106)
		Me.GroupBox7.TabIndex = 8
		Me.GroupBox7.TabStop = false
		Me.GroupBox7.Text = "Move 4"
		'
		'lblMove4PP
		'
		Me.lblMove4PP.AutoSize = true
		Me.lblMove4PP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove4PP.Location = New System.Drawing.Point(259, 19)
		Me.lblMove4PP.Name = "lblMove4PP"
		Me.lblMove4PP.Size = New System.Drawing.Size(60, 20)
		Me.lblMove4PP.TabIndex = 13
		Me.lblMove4PP.Text = "LABEL"
		'
		'pbMove4Var
		'
		Me.pbMove4Var.Location = New System.Drawing.Point(495, 36)
		Me.pbMove4Var.Name = "pbMove4Var"
		Me.pbMove4Var.Size = New System.Drawing.Size(38, 16)
		Me.pbMove4Var.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbMove4Var.TabIndex = 9
		Me.pbMove4Var.TabStop = false
		'
		'pbMove4Type
		'
		Me.pbMove4Type.Location = New System.Drawing.Point(495, 14)
		Me.pbMove4Type.Name = "pbMove4Type"
		Me.pbMove4Type.Size = New System.Drawing.Size(38, 16)
		Me.pbMove4Type.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbMove4Type.TabIndex = 8
		Me.pbMove4Type.TabStop = false
		'
		'lblMove4Acc
		'
		Me.lblMove4Acc.AutoSize = true
		Me.lblMove4Acc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove4Acc.Location = New System.Drawing.Point(360, 19)
		Me.lblMove4Acc.Name = "lblMove4Acc"
		Me.lblMove4Acc.Size = New System.Drawing.Size(60, 20)
		Me.lblMove4Acc.TabIndex = 7
		Me.lblMove4Acc.Text = "LABEL"
		'
		'lblMove4Pwr
		'
		Me.lblMove4Pwr.AutoSize = true
		Me.lblMove4Pwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove4Pwr.Location = New System.Drawing.Point(144, 19)
		Me.lblMove4Pwr.Name = "lblMove4Pwr"
		Me.lblMove4Pwr.Size = New System.Drawing.Size(60, 20)
		Me.lblMove4Pwr.TabIndex = 6
		Me.lblMove4Pwr.Text = "LABEL"
		'
		'lblMove4Name
		'
		Me.lblMove4Name.AutoSize = true
		Me.lblMove4Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove4Name.Location = New System.Drawing.Point(6, 19)
		Me.lblMove4Name.Name = "lblMove4Name"
		Me.lblMove4Name.Size = New System.Drawing.Size(65, 20)
		Me.lblMove4Name.TabIndex = 5
		Me.lblMove4Name.Text = "LABEL"
		'
		'lblMoves4
		'
		Me.lblMoves4.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblMoves4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMoves4.Location = New System.Drawing.Point(3, 58)
		Me.lblMoves4.Name = "lblMoves4"
		Me.lblMoves4.Size = New System.Drawing.Size(572, 45)
		Me.lblMoves4.TabIndex = 4
		'
		'GroupBox6
		'
		Me.GroupBox6.Controls.Add(Me.lblMove3PP)
		Me.GroupBox6.Controls.Add(Me.pbMove3Var)
		Me.GroupBox6.Controls.Add(Me.pbMove3Type)
		Me.GroupBox6.Controls.Add(Me.lblMove3Acc)
		Me.GroupBox6.Controls.Add(Me.lblMove3Pwr)
		Me.GroupBox6.Controls.Add(Me.lblMove3Name)
		Me.GroupBox6.Controls.Add(Me.lblMoves3)
		Me.GroupBox6.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox6.Location = New System.Drawing.Point(3, 215)
		Me.GroupBox6.Name = "GroupBox6"
		Me.GroupBox6.Size = New System.Drawing.Size(578, 106)
		Me.GroupBox6.TabIndex = 5
		Me.GroupBox6.TabStop = false
		Me.GroupBox6.Text = "Move 3"
		'
		'lblMove3PP
		'
		Me.lblMove3PP.AutoSize = true
		Me.lblMove3PP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove3PP.Location = New System.Drawing.Point(259, 19)
		Me.lblMove3PP.Name = "lblMove3PP"
		Me.lblMove3PP.Size = New System.Drawing.Size(60, 20)
		Me.lblMove3PP.TabIndex = 13
		Me.lblMove3PP.Text = "LABEL"
		'
		'pbMove3Var
		'
		Me.pbMove3Var.Location = New System.Drawing.Point(495, 36)
		Me.pbMove3Var.Name = "pbMove3Var"
		Me.pbMove3Var.Size = New System.Drawing.Size(38, 16)
		Me.pbMove3Var.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbMove3Var.TabIndex = 9
		Me.pbMove3Var.TabStop = false
		'
		'pbMove3Type
		'
		Me.pbMove3Type.Location = New System.Drawing.Point(495, 14)
		Me.pbMove3Type.Name = "pbMove3Type"
		Me.pbMove3Type.Size = New System.Drawing.Size(38, 16)
		Me.pbMove3Type.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbMove3Type.TabIndex = 8
		Me.pbMove3Type.TabStop = false
		'
		'lblMove3Acc
		'
		Me.lblMove3Acc.AutoSize = true
		Me.lblMove3Acc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove3Acc.Location = New System.Drawing.Point(360, 19)
		Me.lblMove3Acc.Name = "lblMove3Acc"
		Me.lblMove3Acc.Size = New System.Drawing.Size(60, 20)
		Me.lblMove3Acc.TabIndex = 7
		Me.lblMove3Acc.Text = "LABEL"
		'
		'lblMove3Pwr
		'
		Me.lblMove3Pwr.AutoSize = true
		Me.lblMove3Pwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove3Pwr.Location = New System.Drawing.Point(144, 19)
		Me.lblMove3Pwr.Name = "lblMove3Pwr"
		Me.lblMove3Pwr.Size = New System.Drawing.Size(60, 20)
		Me.lblMove3Pwr.TabIndex = 6
		Me.lblMove3Pwr.Text = "LABEL"
		'
		'lblMove3Name
		'
		Me.lblMove3Name.AutoSize = true
		Me.lblMove3Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove3Name.Location = New System.Drawing.Point(6, 19)
		Me.lblMove3Name.Name = "lblMove3Name"
		Me.lblMove3Name.Size = New System.Drawing.Size(65, 20)
		Me.lblMove3Name.TabIndex = 5
		Me.lblMove3Name.Text = "LABEL"
		'
		'lblMoves3
		'
		Me.lblMoves3.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblMoves3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMoves3.Location = New System.Drawing.Point(3, 58)
		Me.lblMoves3.Name = "lblMoves3"
		Me.lblMoves3.Size = New System.Drawing.Size(572, 45)
		Me.lblMoves3.TabIndex = 3
		'
		'GroupBox5
		'
		Me.GroupBox5.Controls.Add(Me.lblMove2PP)
		Me.GroupBox5.Controls.Add(Me.pbMove2Var)
		Me.GroupBox5.Controls.Add(Me.pbMove2Type)
		Me.GroupBox5.Controls.Add(Me.lblMove2Acc)
		Me.GroupBox5.Controls.Add(Me.lblMove2Pwr)
		Me.GroupBox5.Controls.Add(Me.lblMove2Name)
		Me.GroupBox5.Controls.Add(Me.lblMoves2)
		Me.GroupBox5.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox5.Location = New System.Drawing.Point(3, 109)
		Me.GroupBox5.Name = "GroupBox5"
		Me.GroupBox5.Size = New System.Drawing.Size(578, 106)
		Me.GroupBox5.TabIndex = 4
		Me.GroupBox5.TabStop = false
		Me.GroupBox5.Text = "Move 2"
		'
		'lblMove2PP
		'
		Me.lblMove2PP.AutoSize = true
		Me.lblMove2PP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove2PP.Location = New System.Drawing.Point(259, 19)
		Me.lblMove2PP.Name = "lblMove2PP"
		Me.lblMove2PP.Size = New System.Drawing.Size(60, 20)
		Me.lblMove2PP.TabIndex = 13
		Me.lblMove2PP.Text = "LABEL"
		'
		'pbMove2Var
		'
		Me.pbMove2Var.Location = New System.Drawing.Point(495, 36)
		Me.pbMove2Var.Name = "pbMove2Var"
		Me.pbMove2Var.Size = New System.Drawing.Size(38, 16)
		Me.pbMove2Var.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbMove2Var.TabIndex = 9
		Me.pbMove2Var.TabStop = false
		'
		'pbMove2Type
		'
		Me.pbMove2Type.Location = New System.Drawing.Point(495, 14)
		Me.pbMove2Type.Name = "pbMove2Type"
		Me.pbMove2Type.Size = New System.Drawing.Size(38, 16)
		Me.pbMove2Type.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbMove2Type.TabIndex = 8
		Me.pbMove2Type.TabStop = false
		'
		'lblMove2Acc
		'
		Me.lblMove2Acc.AutoSize = true
		Me.lblMove2Acc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove2Acc.Location = New System.Drawing.Point(360, 19)
		Me.lblMove2Acc.Name = "lblMove2Acc"
		Me.lblMove2Acc.Size = New System.Drawing.Size(60, 20)
		Me.lblMove2Acc.TabIndex = 7
		Me.lblMove2Acc.Text = "LABEL"
		'
		'lblMove2Pwr
		'
		Me.lblMove2Pwr.AutoSize = true
		Me.lblMove2Pwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove2Pwr.Location = New System.Drawing.Point(144, 19)
		Me.lblMove2Pwr.Name = "lblMove2Pwr"
		Me.lblMove2Pwr.Size = New System.Drawing.Size(60, 20)
		Me.lblMove2Pwr.TabIndex = 6
		Me.lblMove2Pwr.Text = "LABEL"
		'
		'lblMove2Name
		'
		Me.lblMove2Name.AutoSize = true
		Me.lblMove2Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove2Name.Location = New System.Drawing.Point(6, 19)
		Me.lblMove2Name.Name = "lblMove2Name"
		Me.lblMove2Name.Size = New System.Drawing.Size(65, 20)
		Me.lblMove2Name.TabIndex = 5
		Me.lblMove2Name.Text = "LABEL"
		'
		'lblMoves2
		'
		Me.lblMoves2.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblMoves2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMoves2.Location = New System.Drawing.Point(3, 58)
		Me.lblMoves2.Name = "lblMoves2"
		Me.lblMoves2.Size = New System.Drawing.Size(572, 45)
		Me.lblMoves2.TabIndex = 2
		'
		'GroupBox3
		'
		Me.GroupBox3.Controls.Add(Me.lblMove1PP)
		Me.GroupBox3.Controls.Add(Me.pbMove1Var)
		Me.GroupBox3.Controls.Add(Me.pbMove1Type)
		Me.GroupBox3.Controls.Add(Me.lblMove1Acc)
		Me.GroupBox3.Controls.Add(Me.lblMove1Pwr)
		Me.GroupBox3.Controls.Add(Me.lblMove1Name)
		Me.GroupBox3.Controls.Add(Me.lblMoves1)
		Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox3.Location = New System.Drawing.Point(3, 3)
		Me.GroupBox3.Name = "GroupBox3"
		Me.GroupBox3.Size = New System.Drawing.Size(578, 106)
		Me.GroupBox3.TabIndex = 7
		Me.GroupBox3.TabStop = false
		Me.GroupBox3.Text = "Move 1"
		'
		'lblMove1PP
		'
		Me.lblMove1PP.AutoSize = true
		Me.lblMove1PP.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove1PP.Location = New System.Drawing.Point(259, 19)
		Me.lblMove1PP.Name = "lblMove1PP"
		Me.lblMove1PP.Size = New System.Drawing.Size(60, 20)
		Me.lblMove1PP.TabIndex = 11
		Me.lblMove1PP.Text = "LABEL"
		'
		'pbMove1Var
		'
		Me.pbMove1Var.Location = New System.Drawing.Point(495, 36)
		Me.pbMove1Var.Name = "pbMove1Var"
		Me.pbMove1Var.Size = New System.Drawing.Size(38, 16)
		Me.pbMove1Var.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbMove1Var.TabIndex = 5
		Me.pbMove1Var.TabStop = false
		'
		'pbMove1Type
		'
		Me.pbMove1Type.Location = New System.Drawing.Point(495, 14)
		Me.pbMove1Type.Name = "pbMove1Type"
		Me.pbMove1Type.Size = New System.Drawing.Size(38, 16)
		Me.pbMove1Type.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
		Me.pbMove1Type.TabIndex = 4
		Me.pbMove1Type.TabStop = false
		'
		'lblMove1Acc
		'
		Me.lblMove1Acc.AutoSize = true
		Me.lblMove1Acc.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove1Acc.Location = New System.Drawing.Point(360, 19)
		Me.lblMove1Acc.Name = "lblMove1Acc"
		Me.lblMove1Acc.Size = New System.Drawing.Size(60, 20)
		Me.lblMove1Acc.TabIndex = 3
		Me.lblMove1Acc.Text = "LABEL"
		'
		'lblMove1Pwr
		'
		Me.lblMove1Pwr.AutoSize = true
		Me.lblMove1Pwr.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove1Pwr.Location = New System.Drawing.Point(144, 19)
		Me.lblMove1Pwr.Name = "lblMove1Pwr"
		Me.lblMove1Pwr.Size = New System.Drawing.Size(60, 20)
		Me.lblMove1Pwr.TabIndex = 2
		Me.lblMove1Pwr.Text = "LABEL"
		'
		'lblMove1Name
		'
		Me.lblMove1Name.AutoSize = true
		Me.lblMove1Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMove1Name.Location = New System.Drawing.Point(6, 19)
		Me.lblMove1Name.Name = "lblMove1Name"
		Me.lblMove1Name.Size = New System.Drawing.Size(65, 20)
		Me.lblMove1Name.TabIndex = 1
		Me.lblMove1Name.Text = "LABEL"
		'
		'lblMoves1
		'
		Me.lblMoves1.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblMoves1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblMoves1.Location = New System.Drawing.Point(3, 58)
		Me.lblMoves1.Name = "lblMoves1"
		Me.lblMoves1.Size = New System.Drawing.Size(572, 45)
		Me.lblMoves1.TabIndex = 0
		'
		'TabPage5
		'
		Me.TabPage5.Controls.Add(Me.GroupBox32)
		Me.TabPage5.Controls.Add(Me.GroupBox31)
		Me.TabPage5.Controls.Add(Me.GroupBox30)
		Me.TabPage5.Controls.Add(Me.GroupBox29)
		Me.TabPage5.Controls.Add(Me.GroupBox28)
		Me.TabPage5.Controls.Add(Me.GroupBox27)
		Me.TabPage5.Location = New System.Drawing.Point(4, 22)
		Me.TabPage5.Name = "TabPage5"
		Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage5.Size = New System.Drawing.Size(584, 434)
		Me.TabPage5.TabIndex = 4
		Me.TabPage5.Text = "Pokémon Condition"
		Me.TabPage5.ToolTipText = "The Pokémon's contest stats."
		Me.TabPage5.UseVisualStyleBackColor = true
		'
		'GroupBox32
		'
		Me.GroupBox32.Controls.Add(Me.lblSheen)
		Me.GroupBox32.Controls.Add(Me.pbSheen)
		Me.GroupBox32.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox32.ForeColor = System.Drawing.Color.Black
		Me.GroupBox32.Location = New System.Drawing.Point(3, 358)
		Me.GroupBox32.Name = "GroupBox32"
		Me.GroupBox32.Size = New System.Drawing.Size(578, 71)
		Me.GroupBox32.TabIndex = 5
		Me.GroupBox32.TabStop = false
		Me.GroupBox32.Text = "Sheen"
		'
		'lblSheen
		'
		Me.lblSheen.Dock = System.Windows.Forms.DockStyle.Bottom
		Me.lblSheen.Location = New System.Drawing.Point(3, 48)
		Me.lblSheen.Name = "lblSheen"
		Me.lblSheen.Size = New System.Drawing.Size(572, 20)
		Me.lblSheen.TabIndex = 1
		Me.lblSheen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'pbSheen
		'
		Me.pbSheen.Dock = System.Windows.Forms.DockStyle.Top
		Me.pbSheen.Location = New System.Drawing.Point(3, 22)
		Me.pbSheen.Maximum = 255
		Me.pbSheen.Name = "pbSheen"
		Me.pbSheen.Size = New System.Drawing.Size(572, 24)
		Me.pbSheen.Style = System.Windows.Forms.ProgressBarStyle.Continuous
		Me.pbSheen.TabIndex = 0
		'
		'GroupBox31
		'
		Me.GroupBox31.Controls.Add(Me.lblTough)
		Me.GroupBox31.Controls.Add(Me.pbTough)
		Me.GroupBox31.Dock = System.Windows.Forms.DockStyle.Top
		Me.GroupBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox31.ForeColor = System.Drawing.Color.Gold
		Me.GroupBox31.Location = New System.Drawing.Point(3, 287)
		Me.GroupBox31.Name = "GroupBox31"
		Me.GroupBox31.Size = New System.Drawing.Size(578, 71)
		Me.GroupBox31.TabIndex = 4
		Me.GroupBox31.TabStop = false
		Me.GroupBox31.Text = "Tough"
		'
		'btnLoad
		'
		Me.btnLoad.Location = New System.Drawing.Point(12, 425)
		Me.btnLoad.Name = "btnLoad"
		Me.btnLoad.Size = New System.Drawing.Size(70, 23)
		Me.btnLoad.TabIndex = 0
		Me.btnLoad.Text = "&Load"
		Me.btnLoad.UseVisualStyleBackColor = true
		'
		'btnLoadDir
		'
		Me.btnLoadDir.Location = New System.Drawing.Point(85, 425)
		Me.btnLoadDir.Name = "btnLoadDir"
		Me.btnLoadDir.Size = New System.Drawing.Size(70, 23)
		Me.btnLoadDir.TabIndex = 1
		Me.btnLoadDir.Text = "Load &Dir"
		Me.btnLoadDir.UseVisualStyleBackColor = true
		'
		'fileOpen
		'
		Me.fileOpen.DefaultExt = "pkm"
		Me.fileOpen.Filter = "PKM Files|*.pkm|BIN Files|*.Bin|All Files|*.*"
		'
		'lblRibCount
		'
		Me.lblRibCount.Dock = System.Windows.Forms.DockStyle.Fill
		Me.lblRibCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 12!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblRibCount.Location = New System.Drawing.Point(3, 19)
		Me.lblRibCount.Name = "lblRibCount"
		Me.lblRibCount.Size = New System.Drawing.Size(55, 30)
		Me.lblRibCount.TabIndex = 1
		Me.lblRibCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'GroupBox55
		'
		Me.GroupBox55.Controls.Add(Me.lblRibCount)
		Me.GroupBox55.Font = New System.Drawing.Font("Microsoft Sans Serif", 10!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.GroupBox55.Location = New System.Drawing.Point(516, 6)
		Me.GroupBox55.Name = "GroupBox55"
		Me.GroupBox55.Size = New System.Drawing.Size(61, 52)
		Me.GroupBox55.TabIndex = 2
		Me.GroupBox55.TabStop = false
		Me.GroupBox55.Text = "Total"
		'
		'PKMViewer
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(762, 460)
		Me.Controls.Add(Me.btnLoad)
		Me.Controls.Add(Me.btnLoadDir)
		Me.Controls.Add(Me.GroupBox4)
		Me.Controls.Add(Me.GroupBox54)
		Me.Controls.Add(Me.GroupBox8)
		Me.Controls.Add(Me.TabControl1)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
		Me.KeyPreview = true
		Me.MaximizeBox = false
		Me.Name = "PKMViewer"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.Text = "Pokémon Deluxe Suite"
		CType(Me.pbSprite, System.ComponentModel.ISupportInitialize).EndInit
		Me.GroupBox35.ResumeLayout(false)
		Me.GroupBox42.ResumeLayout(false)
		Me.GroupBox43.ResumeLayout(false)
		Me.GroupBox44.ResumeLayout(false)
		Me.GroupBox45.ResumeLayout(false)
		Me.GroupBox46.ResumeLayout(false)
		Me.GroupBox47.ResumeLayout(false)
		Me.TabPage7.ResumeLayout(false)
		Me.TableLayoutPanel1.ResumeLayout(false)
		CType(Me.pbRib80, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib79, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib78, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib77, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib76, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib75, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib74, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib73, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib72, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib71, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib70, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib69, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib68, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib67, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib66, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib65, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib64, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib63, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib62, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib61, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib60, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib59, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib58, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib57, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib56, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib55, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib54, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib53, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib52, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib51, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib50, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib49, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib48, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib47, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib46, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib45, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib44, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib43, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib42, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib41, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib40, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib39, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib38, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib37, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib36, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib35, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib34, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib33, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib32, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib31, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib30, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib29, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib28, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib27, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib26, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib25, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib24, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib23, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib22, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib21, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib20, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib19, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib18, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib17, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib16, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib15, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib14, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib13, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib12, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib11, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib10, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib9, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib8, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib7, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib6, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib5, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib4, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib3, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib2, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbRib1, System.ComponentModel.ISupportInitialize).EndInit
		Me.GroupBox26.ResumeLayout(false)
		Me.GroupBox26.PerformLayout
		Me.TabPage8.ResumeLayout(false)
		Me.GroupBox34.ResumeLayout(false)
		Me.GroupBox41.ResumeLayout(false)
		Me.GroupBox40.ResumeLayout(false)
		Me.GroupBox39.ResumeLayout(false)
		Me.GroupBox38.ResumeLayout(false)
		Me.GroupBox37.ResumeLayout(false)
		Me.GroupBox36.ResumeLayout(false)
		Me.GroupBox28.ResumeLayout(false)
		Me.GroupBox25.ResumeLayout(false)
		Me.GroupBox25.PerformLayout
		Me.GroupBox29.ResumeLayout(false)
		Me.GroupBox27.ResumeLayout(false)
		Me.GroupBox24.ResumeLayout(false)
		Me.GroupBox24.PerformLayout
		Me.TabPage6.ResumeLayout(false)
		Me.GroupBox23.ResumeLayout(false)
		Me.GroupBox23.PerformLayout
		Me.GroupBox4.ResumeLayout(false)
		CType(Me.pbStatus, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbPKRSBig, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbPKRS, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbShiny, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbGender, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbBall, System.ComponentModel.ISupportInitialize).EndInit
		Me.GroupBox2.ResumeLayout(false)
		CType(Me.pbDiamond, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbStar, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbHeart, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbSquare, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbTriangle, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbCircle, System.ComponentModel.ISupportInitialize).EndInit
		Me.GroupBox48.ResumeLayout(false)
		CType(Me.pbHiddenPowerType, System.ComponentModel.ISupportInitialize).EndInit
		Me.GroupBox33.ResumeLayout(false)
		CType(Me.pbItem, System.ComponentModel.ISupportInitialize).EndInit
		Me.GroupBox54.ResumeLayout(false)
		Me.GroupBox8.ResumeLayout(false)
		Me.GroupBox49.ResumeLayout(false)
		Me.GroupBox50.ResumeLayout(false)
		Me.GroupBox52.ResumeLayout(false)
		Me.GroupBox51.ResumeLayout(false)
		Me.TabPage9.ResumeLayout(false)
		Me.GroupBox53.ResumeLayout(false)
		Me.GroupBox30.ResumeLayout(false)
		Me.GroupBox15.ResumeLayout(false)
		Me.TabPage2.ResumeLayout(false)
		Me.GroupBox1.ResumeLayout(false)
		Me.GroupBox14.ResumeLayout(false)
		CType(Me.pbType2, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbType1, System.ComponentModel.ISupportInitialize).EndInit
		Me.TabPage3.ResumeLayout(false)
		Me.GroupBox16.ResumeLayout(false)
		Me.GroupBox17.ResumeLayout(false)
		Me.GroupBox18.ResumeLayout(false)
		Me.GroupBox19.ResumeLayout(false)
		Me.GroupBox20.ResumeLayout(false)
		Me.GroupBox21.ResumeLayout(false)
		Me.GroupBox22.ResumeLayout(false)
		Me.GroupBox13.ResumeLayout(false)
		Me.GroupBox12.ResumeLayout(false)
		Me.TabControl1.ResumeLayout(false)
		Me.TabPage1.ResumeLayout(false)
		Me.GroupBox11.ResumeLayout(false)
		Me.GroupBox10.ResumeLayout(false)
		Me.GroupBox9.ResumeLayout(false)
		Me.TabPage4.ResumeLayout(false)
		Me.GroupBox7.ResumeLayout(false)
		Me.GroupBox7.PerformLayout
		CType(Me.pbMove4Var, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbMove4Type, System.ComponentModel.ISupportInitialize).EndInit
		Me.GroupBox6.ResumeLayout(false)
		Me.GroupBox6.PerformLayout
		CType(Me.pbMove3Var, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbMove3Type, System.ComponentModel.ISupportInitialize).EndInit
		Me.GroupBox5.ResumeLayout(false)
		Me.GroupBox5.PerformLayout
		CType(Me.pbMove2Var, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbMove2Type, System.ComponentModel.ISupportInitialize).EndInit
		Me.GroupBox3.ResumeLayout(false)
		Me.GroupBox3.PerformLayout
		CType(Me.pbMove1Var, System.ComponentModel.ISupportInitialize).EndInit
		CType(Me.pbMove1Type, System.ComponentModel.ISupportInitialize).EndInit
		Me.TabPage5.ResumeLayout(false)
		Me.GroupBox32.ResumeLayout(false)
		Me.GroupBox31.ResumeLayout(false)
		Me.GroupBox55.ResumeLayout(false)
		Me.ResumeLayout(false)

	End Sub

End Class
