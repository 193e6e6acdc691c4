<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.numPKMDefeated = New System.Windows.Forms.NumericUpDown()
        Me.numPKMCaught = New System.Windows.Forms.NumericUpDown()
        Me.numPKMEggs = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.numPKMRibbons = New System.Windows.Forms.NumericUpDown()
        Me.numPKMContests = New System.Windows.Forms.NumericUpDown()
        Me.numPKMFish = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.numTrapsTrigger = New System.Windows.Forms.NumericUpDown()
        Me.numTrapsHit = New System.Windows.Forms.NumericUpDown()
        Me.numGifts = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.numFossils = New System.Windows.Forms.NumericUpDown()
        Me.numSpheres = New System.Windows.Forms.NumericUpDown()
        Me.numUnderground = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.numBatPts = New System.Windows.Forms.NumericUpDown()
        Me.numCWiFiBat = New System.Windows.Forms.NumericUpDown()
        Me.numWiFiBat = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.numCLinkBat = New System.Windows.Forms.NumericUpDown()
        Me.numLinkBat = New System.Windows.Forms.NumericUpDown()
        Me.numCMultBat = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.numMultBat = New System.Windows.Forms.NumericUpDown()
        Me.numCDblBat = New System.Windows.Forms.NumericUpDown()
        Me.numDblBat = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.numCSnglBat = New System.Windows.Forms.NumericUpDown()
        Me.numSnglBat = New System.Windows.Forms.NumericUpDown()
        Me.numFlags = New System.Windows.Forms.NumericUpDown()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.fileOpen = New System.Windows.Forms.OpenFileDialog()
        Me.saveFile = New System.Windows.Forms.SaveFileDialog()
        CType(Me.numPKMDefeated, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPKMCaught, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPKMEggs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPKMRibbons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPKMContests, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numPKMFish, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTrapsTrigger, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numTrapsHit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numGifts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFossils, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSpheres, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numUnderground, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numBatPts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCWiFiBat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numWiFiBat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCLinkBat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numLinkBat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCMultBat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMultBat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCDblBat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numDblBat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numCSnglBat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numSnglBat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numFlags, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'numPKMDefeated
        '
        Me.numPKMDefeated.Enabled = False
        Me.numPKMDefeated.Location = New System.Drawing.Point(157, 27)
        Me.numPKMDefeated.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numPKMDefeated.Name = "numPKMDefeated"
        Me.numPKMDefeated.Size = New System.Drawing.Size(67, 20)
        Me.numPKMDefeated.TabIndex = 0
        '
        'numPKMCaught
        '
        Me.numPKMCaught.Enabled = False
        Me.numPKMCaught.Location = New System.Drawing.Point(157, 53)
        Me.numPKMCaught.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numPKMCaught.Name = "numPKMCaught"
        Me.numPKMCaught.Size = New System.Drawing.Size(67, 20)
        Me.numPKMCaught.TabIndex = 1
        '
        'numPKMEggs
        '
        Me.numPKMEggs.Enabled = False
        Me.numPKMEggs.Location = New System.Drawing.Point(157, 79)
        Me.numPKMEggs.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numPKMEggs.Name = "numPKMEggs"
        Me.numPKMEggs.Size = New System.Drawing.Size(67, 20)
        Me.numPKMEggs.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(51, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 13)
        Me.Label1.TabIndex = 24
        Me.Label1.Text = "Pokémon Defeated"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(62, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(89, 13)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Pokémon Caught"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(72, 81)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 13)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Pokémon Eggs"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(105, 159)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(46, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Ribbons"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(77, 133)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 13)
        Me.Label5.TabIndex = 31
        Me.Label5.Text = "Contests Won"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 107)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(139, 13)
        Me.Label6.TabIndex = 30
        Me.Label6.Text = "Pokémon Met While Fishing"
        '
        'numPKMRibbons
        '
        Me.numPKMRibbons.Enabled = False
        Me.numPKMRibbons.Location = New System.Drawing.Point(157, 157)
        Me.numPKMRibbons.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numPKMRibbons.Name = "numPKMRibbons"
        Me.numPKMRibbons.Size = New System.Drawing.Size(67, 20)
        Me.numPKMRibbons.TabIndex = 29
        '
        'numPKMContests
        '
        Me.numPKMContests.Enabled = False
        Me.numPKMContests.Location = New System.Drawing.Point(157, 131)
        Me.numPKMContests.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numPKMContests.Name = "numPKMContests"
        Me.numPKMContests.Size = New System.Drawing.Size(67, 20)
        Me.numPKMContests.TabIndex = 28
        '
        'numPKMFish
        '
        Me.numPKMFish.Enabled = False
        Me.numPKMFish.Location = New System.Drawing.Point(157, 105)
        Me.numPKMFish.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numPKMFish.Name = "numPKMFish"
        Me.numPKMFish.Size = New System.Drawing.Size(67, 20)
        Me.numPKMFish.TabIndex = 27
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(69, 315)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(82, 13)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "Traps Triggered"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(101, 289)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 13)
        Me.Label8.TabIndex = 43
        Me.Label8.Text = "Traps Hit"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(92, 263)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(59, 13)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "Gifts Given"
        '
        'numTrapsTrigger
        '
        Me.numTrapsTrigger.Enabled = False
        Me.numTrapsTrigger.Location = New System.Drawing.Point(157, 313)
        Me.numTrapsTrigger.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTrapsTrigger.Name = "numTrapsTrigger"
        Me.numTrapsTrigger.Size = New System.Drawing.Size(67, 20)
        Me.numTrapsTrigger.TabIndex = 41
        '
        'numTrapsHit
        '
        Me.numTrapsHit.Enabled = False
        Me.numTrapsHit.Location = New System.Drawing.Point(157, 287)
        Me.numTrapsHit.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTrapsHit.Name = "numTrapsHit"
        Me.numTrapsHit.Size = New System.Drawing.Size(67, 20)
        Me.numTrapsHit.TabIndex = 40
        '
        'numGifts
        '
        Me.numGifts.Enabled = False
        Me.numGifts.Location = New System.Drawing.Point(157, 261)
        Me.numGifts.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numGifts.Name = "numGifts"
        Me.numGifts.Size = New System.Drawing.Size(67, 20)
        Me.numGifts.TabIndex = 39
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(67, 237)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(84, 13)
        Me.Label10.TabIndex = 38
        Me.Label10.Text = "Fossils Obtained"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(59, 211)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(92, 13)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "Spheres Obtained"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(24, 185)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(127, 13)
        Me.Label12.TabIndex = 36
        Me.Label12.Text = "Players Met Underground"
        '
        'numFossils
        '
        Me.numFossils.Enabled = False
        Me.numFossils.Location = New System.Drawing.Point(157, 235)
        Me.numFossils.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numFossils.Name = "numFossils"
        Me.numFossils.Size = New System.Drawing.Size(67, 20)
        Me.numFossils.TabIndex = 35
        '
        'numSpheres
        '
        Me.numSpheres.Enabled = False
        Me.numSpheres.Location = New System.Drawing.Point(157, 209)
        Me.numSpheres.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numSpheres.Name = "numSpheres"
        Me.numSpheres.Size = New System.Drawing.Size(67, 20)
        Me.numSpheres.TabIndex = 34
        '
        'numUnderground
        '
        Me.numUnderground.Enabled = False
        Me.numUnderground.Location = New System.Drawing.Point(157, 183)
        Me.numUnderground.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numUnderground.Name = "numUnderground"
        Me.numUnderground.Size = New System.Drawing.Size(67, 20)
        Me.numUnderground.TabIndex = 33
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(335, 315)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(66, 13)
        Me.Label13.TabIndex = 68
        Me.Label13.Text = "Battle Points"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(251, 289)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(150, 13)
        Me.Label14.TabIndex = 67
        Me.Label14.Text = "Consecutive Wi-Fi Battle Wins"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(313, 263)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(88, 13)
        Me.Label15.TabIndex = 66
        Me.Label15.Text = "Wi-Fi Battle Wins"
        '
        'numBatPts
        '
        Me.numBatPts.Enabled = False
        Me.numBatPts.Location = New System.Drawing.Point(407, 313)
        Me.numBatPts.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numBatPts.Name = "numBatPts"
        Me.numBatPts.Size = New System.Drawing.Size(67, 20)
        Me.numBatPts.TabIndex = 65
        '
        'numCWiFiBat
        '
        Me.numCWiFiBat.Enabled = False
        Me.numCWiFiBat.Location = New System.Drawing.Point(407, 287)
        Me.numCWiFiBat.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numCWiFiBat.Name = "numCWiFiBat"
        Me.numCWiFiBat.Size = New System.Drawing.Size(67, 20)
        Me.numCWiFiBat.TabIndex = 64
        '
        'numWiFiBat
        '
        Me.numWiFiBat.Enabled = False
        Me.numWiFiBat.Location = New System.Drawing.Point(407, 261)
        Me.numWiFiBat.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numWiFiBat.Name = "numWiFiBat"
        Me.numWiFiBat.Size = New System.Drawing.Size(67, 20)
        Me.numWiFiBat.TabIndex = 63
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(230, 237)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(171, 13)
        Me.Label16.TabIndex = 62
        Me.Label16.Text = "Consecutive Link Multi Battle Wins"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(292, 211)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(109, 13)
        Me.Label17.TabIndex = 61
        Me.Label17.Text = "Link Multi Battle Wins"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(253, 185)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(148, 13)
        Me.Label18.TabIndex = 60
        Me.Label18.Text = "Consecutive Multi Battle Wins"
        '
        'numCLinkBat
        '
        Me.numCLinkBat.Enabled = False
        Me.numCLinkBat.Location = New System.Drawing.Point(407, 235)
        Me.numCLinkBat.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numCLinkBat.Name = "numCLinkBat"
        Me.numCLinkBat.Size = New System.Drawing.Size(67, 20)
        Me.numCLinkBat.TabIndex = 59
        '
        'numLinkBat
        '
        Me.numLinkBat.Enabled = False
        Me.numLinkBat.Location = New System.Drawing.Point(407, 209)
        Me.numLinkBat.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numLinkBat.Name = "numLinkBat"
        Me.numLinkBat.Size = New System.Drawing.Size(67, 20)
        Me.numLinkBat.TabIndex = 58
        '
        'numCMultBat
        '
        Me.numCMultBat.Enabled = False
        Me.numCMultBat.Location = New System.Drawing.Point(407, 183)
        Me.numCMultBat.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numCMultBat.Name = "numCMultBat"
        Me.numCMultBat.Size = New System.Drawing.Size(67, 20)
        Me.numCMultBat.TabIndex = 57
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(315, 159)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(86, 13)
        Me.Label19.TabIndex = 56
        Me.Label19.Text = "Multi Battle Wins"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(241, 133)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(160, 13)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "Consecutive Double Battle Wins"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(303, 107)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(98, 13)
        Me.Label21.TabIndex = 54
        Me.Label21.Text = "Double Battle Wins"
        '
        'numMultBat
        '
        Me.numMultBat.Enabled = False
        Me.numMultBat.Location = New System.Drawing.Point(407, 157)
        Me.numMultBat.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numMultBat.Name = "numMultBat"
        Me.numMultBat.Size = New System.Drawing.Size(67, 20)
        Me.numMultBat.TabIndex = 53
        '
        'numCDblBat
        '
        Me.numCDblBat.Enabled = False
        Me.numCDblBat.Location = New System.Drawing.Point(407, 131)
        Me.numCDblBat.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numCDblBat.Name = "numCDblBat"
        Me.numCDblBat.Size = New System.Drawing.Size(67, 20)
        Me.numCDblBat.TabIndex = 52
        '
        'numDblBat
        '
        Me.numDblBat.Enabled = False
        Me.numDblBat.Location = New System.Drawing.Point(407, 105)
        Me.numDblBat.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numDblBat.Name = "numDblBat"
        Me.numDblBat.Size = New System.Drawing.Size(67, 20)
        Me.numDblBat.TabIndex = 51
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(246, 81)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(155, 13)
        Me.Label22.TabIndex = 50
        Me.Label22.Text = "Consecutive Single Battle Wins"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(308, 55)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(93, 13)
        Me.Label23.TabIndex = 49
        Me.Label23.Text = "Single Battle Wins"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(323, 29)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(78, 13)
        Me.Label24.TabIndex = 48
        Me.Label24.Text = "Flags Captured"
        '
        'numCSnglBat
        '
        Me.numCSnglBat.Enabled = False
        Me.numCSnglBat.Location = New System.Drawing.Point(407, 79)
        Me.numCSnglBat.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numCSnglBat.Name = "numCSnglBat"
        Me.numCSnglBat.Size = New System.Drawing.Size(67, 20)
        Me.numCSnglBat.TabIndex = 47
        '
        'numSnglBat
        '
        Me.numSnglBat.Enabled = False
        Me.numSnglBat.Location = New System.Drawing.Point(407, 53)
        Me.numSnglBat.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numSnglBat.Name = "numSnglBat"
        Me.numSnglBat.Size = New System.Drawing.Size(67, 20)
        Me.numSnglBat.TabIndex = 46
        '
        'numFlags
        '
        Me.numFlags.Enabled = False
        Me.numFlags.Location = New System.Drawing.Point(407, 27)
        Me.numFlags.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numFlags.Name = "numFlags"
        Me.numFlags.Size = New System.Drawing.Size(67, 20)
        Me.numFlags.TabIndex = 45
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(487, 24)
        Me.MenuStrip1.TabIndex = 69
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadToolStripMenuItem, Me.SaveToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'LoadToolStripMenuItem
        '
        Me.LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        Me.LoadToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LoadToolStripMenuItem.Text = "Load"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'fileOpen
        '
        Me.fileOpen.DefaultExt = "Sav"
        Me.fileOpen.Filter = "SAV Files|*.sav|All Files|*.*"
        '
        'saveFile
        '
        Me.saveFile.DefaultExt = "Sav"
        Me.saveFile.Filter = "SAV Files|*.sav|All Files|*.*"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(487, 345)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.numBatPts)
        Me.Controls.Add(Me.numCWiFiBat)
        Me.Controls.Add(Me.numWiFiBat)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.numCLinkBat)
        Me.Controls.Add(Me.numLinkBat)
        Me.Controls.Add(Me.numCMultBat)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.numMultBat)
        Me.Controls.Add(Me.numCDblBat)
        Me.Controls.Add(Me.numDblBat)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.numCSnglBat)
        Me.Controls.Add(Me.numSnglBat)
        Me.Controls.Add(Me.numFlags)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.numTrapsTrigger)
        Me.Controls.Add(Me.numTrapsHit)
        Me.Controls.Add(Me.numGifts)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.numFossils)
        Me.Controls.Add(Me.numSpheres)
        Me.Controls.Add(Me.numUnderground)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.numPKMRibbons)
        Me.Controls.Add(Me.numPKMContests)
        Me.Controls.Add(Me.numPKMFish)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.numPKMEggs)
        Me.Controls.Add(Me.numPKMCaught)
        Me.Controls.Add(Me.numPKMDefeated)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "PKMDS Record Editor by Talsarix"
        CType(Me.numPKMDefeated, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPKMCaught, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPKMEggs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPKMRibbons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPKMContests, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numPKMFish, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTrapsTrigger, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numTrapsHit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numGifts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFossils, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSpheres, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numUnderground, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numBatPts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCWiFiBat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numWiFiBat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCLinkBat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numLinkBat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCMultBat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMultBat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCDblBat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numDblBat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numCSnglBat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numSnglBat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numFlags, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents numPKMDefeated As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPKMCaught As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPKMEggs As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents numPKMRibbons As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPKMContests As System.Windows.Forms.NumericUpDown
    Friend WithEvents numPKMFish As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents numTrapsTrigger As System.Windows.Forms.NumericUpDown
    Friend WithEvents numTrapsHit As System.Windows.Forms.NumericUpDown
    Friend WithEvents numGifts As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents numFossils As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSpheres As System.Windows.Forms.NumericUpDown
    Friend WithEvents numUnderground As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents numBatPts As System.Windows.Forms.NumericUpDown
    Friend WithEvents numCWiFiBat As System.Windows.Forms.NumericUpDown
    Friend WithEvents numWiFiBat As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents numCLinkBat As System.Windows.Forms.NumericUpDown
    Friend WithEvents numLinkBat As System.Windows.Forms.NumericUpDown
    Friend WithEvents numCMultBat As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents numMultBat As System.Windows.Forms.NumericUpDown
    Friend WithEvents numCDblBat As System.Windows.Forms.NumericUpDown
    Friend WithEvents numDblBat As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents numCSnglBat As System.Windows.Forms.NumericUpDown
    Friend WithEvents numSnglBat As System.Windows.Forms.NumericUpDown
    Friend WithEvents numFlags As System.Windows.Forms.NumericUpDown
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents fileOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents saveFile As System.Windows.Forms.SaveFileDialog

End Class
