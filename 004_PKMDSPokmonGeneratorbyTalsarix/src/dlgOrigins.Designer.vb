<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgOrigins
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
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.grpGames = New System.Windows.Forms.GroupBox()
        Me.rdSoulSilver = New System.Windows.Forms.RadioButton()
        Me.rdHeartGold = New System.Windows.Forms.RadioButton()
        Me.rdPlatinum = New System.Windows.Forms.RadioButton()
        Me.rdPearl = New System.Windows.Forms.RadioButton()
        Me.rdDiamond = New System.Windows.Forms.RadioButton()
        Me.rdLeafGreen = New System.Windows.Forms.RadioButton()
        Me.rdFireRed = New System.Windows.Forms.RadioButton()
        Me.rdEmerald = New System.Windows.Forms.RadioButton()
        Me.rdSapphire = New System.Windows.Forms.RadioButton()
        Me.rdRuby = New System.Windows.Forms.RadioButton()
        Me.grpEgg = New System.Windows.Forms.GroupBox()
        Me.eggDTP = New System.Windows.Forms.DateTimePicker()
        Me.lstEggLoc = New System.Windows.Forms.ComboBox()
        Me.grpMet = New System.Windows.Forms.GroupBox()
        Me.metDTP = New System.Windows.Forms.DateTimePicker()
        Me.lstMetLoc = New System.Windows.Forms.ComboBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.grpLevelMet = New System.Windows.Forms.GroupBox()
        Me.numMetLevel = New System.Windows.Forms.NumericUpDown()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.rdKOR = New System.Windows.Forms.RadioButton()
        Me.rdSPA = New System.Windows.Forms.RadioButton()
        Me.rdGER = New System.Windows.Forms.RadioButton()
        Me.rdJAP = New System.Windows.Forms.RadioButton()
        Me.rdFRA = New System.Windows.Forms.RadioButton()
        Me.rdITA = New System.Windows.Forms.RadioButton()
        Me.rdENG = New System.Windows.Forms.RadioButton()
        Me.grpBall = New System.Windows.Forms.GroupBox()
        Me.lstBalls = New System.Windows.Forms.ComboBox()
        Me.pbBall = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.grpGames.SuspendLayout()
        Me.grpEgg.SuspendLayout()
        Me.grpMet.SuspendLayout()
        Me.grpLevelMet.SuspendLayout()
        CType(Me.numMetLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.grpBall.SuspendLayout()
        CType(Me.pbBall, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnNext, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(264, 305)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 7
        '
        'btnNext
        '
        Me.btnNext.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNext.Location = New System.Drawing.Point(76, 3)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(67, 23)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = "&Next >"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(3, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 0
        Me.Cancel_Button.Text = "&Cancel"
        '
        'grpGames
        '
        Me.grpGames.Controls.Add(Me.rdSoulSilver)
        Me.grpGames.Controls.Add(Me.rdHeartGold)
        Me.grpGames.Controls.Add(Me.rdPlatinum)
        Me.grpGames.Controls.Add(Me.rdPearl)
        Me.grpGames.Controls.Add(Me.rdDiamond)
        Me.grpGames.Controls.Add(Me.rdLeafGreen)
        Me.grpGames.Controls.Add(Me.rdFireRed)
        Me.grpGames.Controls.Add(Me.rdEmerald)
        Me.grpGames.Controls.Add(Me.rdSapphire)
        Me.grpGames.Controls.Add(Me.rdRuby)
        Me.grpGames.Location = New System.Drawing.Point(12, 12)
        Me.grpGames.Name = "grpGames"
        Me.grpGames.Size = New System.Drawing.Size(174, 169)
        Me.grpGames.TabIndex = 0
        Me.grpGames.TabStop = False
        Me.grpGames.Text = "&Original Game"
        '
        'rdSoulSilver
        '
        Me.rdSoulSilver.AutoSize = True
        Me.rdSoulSilver.Enabled = False
        Me.rdSoulSilver.Location = New System.Drawing.Point(93, 124)
        Me.rdSoulSilver.Name = "rdSoulSilver"
        Me.rdSoulSilver.Size = New System.Drawing.Size(72, 17)
        Me.rdSoulSilver.TabIndex = 9
        Me.rdSoulSilver.Text = "SoulSil&ver"
        Me.rdSoulSilver.UseVisualStyleBackColor = True
        '
        'rdHeartGold
        '
        Me.rdHeartGold.AutoSize = True
        Me.rdHeartGold.Enabled = False
        Me.rdHeartGold.Location = New System.Drawing.Point(93, 101)
        Me.rdHeartGold.Name = "rdHeartGold"
        Me.rdHeartGold.Size = New System.Drawing.Size(73, 17)
        Me.rdHeartGold.TabIndex = 8
        Me.rdHeartGold.Text = "Heart&Gold"
        Me.rdHeartGold.UseVisualStyleBackColor = True
        '
        'rdPlatinum
        '
        Me.rdPlatinum.AutoSize = True
        Me.rdPlatinum.Location = New System.Drawing.Point(93, 78)
        Me.rdPlatinum.Name = "rdPlatinum"
        Me.rdPlatinum.Size = New System.Drawing.Size(65, 17)
        Me.rdPlatinum.TabIndex = 7
        Me.rdPlatinum.Text = "Pla&tinum"
        Me.rdPlatinum.UseVisualStyleBackColor = True
        '
        'rdPearl
        '
        Me.rdPearl.AutoSize = True
        Me.rdPearl.Location = New System.Drawing.Point(93, 55)
        Me.rdPearl.Name = "rdPearl"
        Me.rdPearl.Size = New System.Drawing.Size(49, 17)
        Me.rdPearl.TabIndex = 6
        Me.rdPearl.Text = "&Pearl"
        Me.rdPearl.UseVisualStyleBackColor = True
        '
        'rdDiamond
        '
        Me.rdDiamond.AutoSize = True
        Me.rdDiamond.Checked = True
        Me.rdDiamond.Location = New System.Drawing.Point(93, 32)
        Me.rdDiamond.Name = "rdDiamond"
        Me.rdDiamond.Size = New System.Drawing.Size(67, 17)
        Me.rdDiamond.TabIndex = 5
        Me.rdDiamond.TabStop = True
        Me.rdDiamond.Text = "&Diamond"
        Me.rdDiamond.UseVisualStyleBackColor = True
        '
        'rdLeafGreen
        '
        Me.rdLeafGreen.AutoSize = True
        Me.rdLeafGreen.Enabled = False
        Me.rdLeafGreen.Location = New System.Drawing.Point(12, 124)
        Me.rdLeafGreen.Name = "rdLeafGreen"
        Me.rdLeafGreen.Size = New System.Drawing.Size(75, 17)
        Me.rdLeafGreen.TabIndex = 4
        Me.rdLeafGreen.Text = "&LeafGreen"
        Me.rdLeafGreen.UseVisualStyleBackColor = True
        '
        'rdFireRed
        '
        Me.rdFireRed.AutoSize = True
        Me.rdFireRed.Enabled = False
        Me.rdFireRed.Location = New System.Drawing.Point(12, 101)
        Me.rdFireRed.Name = "rdFireRed"
        Me.rdFireRed.Size = New System.Drawing.Size(62, 17)
        Me.rdFireRed.TabIndex = 3
        Me.rdFireRed.Text = "&FireRed"
        Me.rdFireRed.UseVisualStyleBackColor = True
        '
        'rdEmerald
        '
        Me.rdEmerald.AutoSize = True
        Me.rdEmerald.Enabled = False
        Me.rdEmerald.Location = New System.Drawing.Point(12, 78)
        Me.rdEmerald.Name = "rdEmerald"
        Me.rdEmerald.Size = New System.Drawing.Size(63, 17)
        Me.rdEmerald.TabIndex = 2
        Me.rdEmerald.Text = "&Emerald"
        Me.rdEmerald.UseVisualStyleBackColor = True
        '
        'rdSapphire
        '
        Me.rdSapphire.AutoSize = True
        Me.rdSapphire.Enabled = False
        Me.rdSapphire.Location = New System.Drawing.Point(12, 55)
        Me.rdSapphire.Name = "rdSapphire"
        Me.rdSapphire.Size = New System.Drawing.Size(67, 17)
        Me.rdSapphire.TabIndex = 1
        Me.rdSapphire.Text = "&Sapphire"
        Me.rdSapphire.UseVisualStyleBackColor = True
        '
        'rdRuby
        '
        Me.rdRuby.AutoSize = True
        Me.rdRuby.Enabled = False
        Me.rdRuby.Location = New System.Drawing.Point(12, 32)
        Me.rdRuby.Name = "rdRuby"
        Me.rdRuby.Size = New System.Drawing.Size(50, 17)
        Me.rdRuby.TabIndex = 0
        Me.rdRuby.Text = "&Ruby"
        Me.rdRuby.UseVisualStyleBackColor = True
        '
        'grpEgg
        '
        Me.grpEgg.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEgg.Controls.Add(Me.eggDTP)
        Me.grpEgg.Controls.Add(Me.lstEggLoc)
        Me.grpEgg.Location = New System.Drawing.Point(192, 35)
        Me.grpEgg.Name = "grpEgg"
        Me.grpEgg.Size = New System.Drawing.Size(218, 70)
        Me.grpEgg.TabIndex = 2
        Me.grpEgg.TabStop = False
        Me.grpEgg.Text = "E&gg Info"
        '
        'eggDTP
        '
        Me.eggDTP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.eggDTP.Enabled = False
        Me.eggDTP.Location = New System.Drawing.Point(6, 43)
        Me.eggDTP.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.eggDTP.MinDate = New Date(2001, 1, 1, 0, 0, 0, 0)
        Me.eggDTP.Name = "eggDTP"
        Me.eggDTP.Size = New System.Drawing.Size(206, 20)
        Me.eggDTP.TabIndex = 1
        '
        'lstEggLoc
        '
        Me.lstEggLoc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstEggLoc.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.lstEggLoc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.lstEggLoc.Enabled = False
        Me.lstEggLoc.FormattingEnabled = True
        Me.lstEggLoc.Location = New System.Drawing.Point(6, 16)
        Me.lstEggLoc.Name = "lstEggLoc"
        Me.lstEggLoc.Size = New System.Drawing.Size(206, 21)
        Me.lstEggLoc.TabIndex = 0
        '
        'grpMet
        '
        Me.grpMet.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpMet.Controls.Add(Me.metDTP)
        Me.grpMet.Controls.Add(Me.lstMetLoc)
        Me.grpMet.Location = New System.Drawing.Point(192, 111)
        Me.grpMet.Name = "grpMet"
        Me.grpMet.Size = New System.Drawing.Size(218, 70)
        Me.grpMet.TabIndex = 3
        Me.grpMet.TabStop = False
        Me.grpMet.Text = "&Met Info"
        '
        'metDTP
        '
        Me.metDTP.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.metDTP.Location = New System.Drawing.Point(6, 43)
        Me.metDTP.MaxDate = New Date(2099, 12, 31, 0, 0, 0, 0)
        Me.metDTP.MinDate = New Date(2001, 1, 1, 0, 0, 0, 0)
        Me.metDTP.Name = "metDTP"
        Me.metDTP.Size = New System.Drawing.Size(206, 20)
        Me.metDTP.TabIndex = 1
        '
        'lstMetLoc
        '
        Me.lstMetLoc.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstMetLoc.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.lstMetLoc.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.lstMetLoc.FormattingEnabled = True
        Me.lstMetLoc.Location = New System.Drawing.Point(6, 16)
        Me.lstMetLoc.Name = "lstMetLoc"
        Me.lstMetLoc.Size = New System.Drawing.Size(206, 21)
        Me.lstMetLoc.TabIndex = 0
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(192, 12)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(81, 17)
        Me.CheckBox1.TabIndex = 1
        Me.CheckBox1.Text = "Met &As Egg"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'grpLevelMet
        '
        Me.grpLevelMet.Controls.Add(Me.numMetLevel)
        Me.grpLevelMet.Location = New System.Drawing.Point(305, 187)
        Me.grpLevelMet.Name = "grpLevelMet"
        Me.grpLevelMet.Size = New System.Drawing.Size(73, 47)
        Me.grpLevelMet.TabIndex = 5
        Me.grpLevelMet.TabStop = False
        Me.grpLevelMet.Text = "Met &Level"
        '
        'numMetLevel
        '
        Me.numMetLevel.Location = New System.Drawing.Point(6, 18)
        Me.numMetLevel.Name = "numMetLevel"
        Me.numMetLevel.Size = New System.Drawing.Size(56, 20)
        Me.numMetLevel.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdKOR)
        Me.GroupBox1.Controls.Add(Me.rdSPA)
        Me.GroupBox1.Controls.Add(Me.rdGER)
        Me.GroupBox1.Controls.Add(Me.rdJAP)
        Me.GroupBox1.Controls.Add(Me.rdFRA)
        Me.GroupBox1.Controls.Add(Me.rdITA)
        Me.GroupBox1.Controls.Add(Me.rdENG)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 187)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(287, 76)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Original &Country"
        '
        'rdKOR
        '
        Me.rdKOR.AutoSize = True
        Me.rdKOR.Location = New System.Drawing.Point(193, 42)
        Me.rdKOR.Name = "rdKOR"
        Me.rdKOR.Size = New System.Drawing.Size(84, 17)
        Me.rdKOR.TabIndex = 6
        Me.rdKOR.Text = "South &Korea"
        Me.rdKOR.UseVisualStyleBackColor = True
        '
        'rdSPA
        '
        Me.rdSPA.AutoSize = True
        Me.rdSPA.Location = New System.Drawing.Point(178, 19)
        Me.rdSPA.Name = "rdSPA"
        Me.rdSPA.Size = New System.Drawing.Size(52, 17)
        Me.rdSPA.TabIndex = 2
        Me.rdSPA.Text = "Spai&n"
        Me.rdSPA.UseVisualStyleBackColor = True
        '
        'rdGER
        '
        Me.rdGER.AutoSize = True
        Me.rdGER.Location = New System.Drawing.Point(6, 42)
        Me.rdGER.Name = "rdGER"
        Me.rdGER.Size = New System.Drawing.Size(67, 17)
        Me.rdGER.TabIndex = 3
        Me.rdGER.Text = "German&y"
        Me.rdGER.UseVisualStyleBackColor = True
        '
        'rdJAP
        '
        Me.rdJAP.AutoSize = True
        Me.rdJAP.Checked = True
        Me.rdJAP.Location = New System.Drawing.Point(6, 19)
        Me.rdJAP.Name = "rdJAP"
        Me.rdJAP.Size = New System.Drawing.Size(54, 17)
        Me.rdJAP.TabIndex = 0
        Me.rdJAP.TabStop = True
        Me.rdJAP.Text = "&Japan"
        Me.rdJAP.UseVisualStyleBackColor = True
        '
        'rdFRA
        '
        Me.rdFRA.AutoSize = True
        Me.rdFRA.Location = New System.Drawing.Point(129, 42)
        Me.rdFRA.Name = "rdFRA"
        Me.rdFRA.Size = New System.Drawing.Size(58, 17)
        Me.rdFRA.TabIndex = 5
        Me.rdFRA.Text = "&France"
        Me.rdFRA.UseVisualStyleBackColor = True
        '
        'rdITA
        '
        Me.rdITA.AutoSize = True
        Me.rdITA.Location = New System.Drawing.Point(79, 42)
        Me.rdITA.Name = "rdITA"
        Me.rdITA.Size = New System.Drawing.Size(44, 17)
        Me.rdITA.TabIndex = 4
        Me.rdITA.Text = "&Italy"
        Me.rdITA.UseVisualStyleBackColor = True
        '
        'rdENG
        '
        Me.rdENG.AutoSize = True
        Me.rdENG.Location = New System.Drawing.Point(66, 19)
        Me.rdENG.Name = "rdENG"
        Me.rdENG.Size = New System.Drawing.Size(106, 17)
        Me.rdENG.TabIndex = 1
        Me.rdENG.Text = "&USA / UK / AUS"
        Me.rdENG.UseVisualStyleBackColor = True
        '
        'grpBall
        '
        Me.grpBall.Controls.Add(Me.lstBalls)
        Me.grpBall.Controls.Add(Me.pbBall)
        Me.grpBall.Location = New System.Drawing.Point(12, 269)
        Me.grpBall.Name = "grpBall"
        Me.grpBall.Size = New System.Drawing.Size(201, 65)
        Me.grpBall.TabIndex = 6
        Me.grpBall.TabStop = False
        Me.grpBall.Text = "&Ball Caught In"
        '
        'lstBalls
        '
        Me.lstBalls.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lstBalls.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.lstBalls.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.lstBalls.FormattingEnabled = True
        Me.lstBalls.Location = New System.Drawing.Point(6, 22)
        Me.lstBalls.Name = "lstBalls"
        Me.lstBalls.Size = New System.Drawing.Size(151, 21)
        Me.lstBalls.TabIndex = 0
        '
        'pbBall
        '
        Me.pbBall.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pbBall.Location = New System.Drawing.Point(163, 19)
        Me.pbBall.Name = "pbBall"
        Me.pbBall.Size = New System.Drawing.Size(32, 32)
        Me.pbBall.TabIndex = 0
        Me.pbBall.TabStop = False
        '
        'dlgOrigins
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(422, 346)
        Me.Controls.Add(Me.grpBall)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grpLevelMet)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.grpMet)
        Me.Controls.Add(Me.grpEgg)
        Me.Controls.Add(Me.grpGames)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgOrigins"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pokémon Origins"
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.grpGames.ResumeLayout(False)
        Me.grpGames.PerformLayout()
        Me.grpEgg.ResumeLayout(False)
        Me.grpMet.ResumeLayout(False)
        Me.grpLevelMet.ResumeLayout(False)
        CType(Me.numMetLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpBall.ResumeLayout(False)
        CType(Me.pbBall, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents grpGames As System.Windows.Forms.GroupBox
    Friend WithEvents rdRuby As System.Windows.Forms.RadioButton
    Friend WithEvents rdSoulSilver As System.Windows.Forms.RadioButton
    Friend WithEvents rdHeartGold As System.Windows.Forms.RadioButton
    Friend WithEvents rdPlatinum As System.Windows.Forms.RadioButton
    Friend WithEvents rdPearl As System.Windows.Forms.RadioButton
    Friend WithEvents rdDiamond As System.Windows.Forms.RadioButton
    Friend WithEvents rdLeafGreen As System.Windows.Forms.RadioButton
    Friend WithEvents rdFireRed As System.Windows.Forms.RadioButton
    Friend WithEvents rdEmerald As System.Windows.Forms.RadioButton
    Friend WithEvents rdSapphire As System.Windows.Forms.RadioButton
    Friend WithEvents grpEgg As System.Windows.Forms.GroupBox
    Friend WithEvents eggDTP As System.Windows.Forms.DateTimePicker
    Friend WithEvents lstEggLoc As System.Windows.Forms.ComboBox
    Friend WithEvents grpMet As System.Windows.Forms.GroupBox
    Friend WithEvents metDTP As System.Windows.Forms.DateTimePicker
    Friend WithEvents lstMetLoc As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents grpLevelMet As System.Windows.Forms.GroupBox
    Friend WithEvents numMetLevel As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdKOR As System.Windows.Forms.RadioButton
    Friend WithEvents rdSPA As System.Windows.Forms.RadioButton
    Friend WithEvents rdGER As System.Windows.Forms.RadioButton
    Friend WithEvents rdJAP As System.Windows.Forms.RadioButton
    Friend WithEvents rdFRA As System.Windows.Forms.RadioButton
    Friend WithEvents rdITA As System.Windows.Forms.RadioButton
    Friend WithEvents rdENG As System.Windows.Forms.RadioButton
    Friend WithEvents grpBall As System.Windows.Forms.GroupBox
    Friend WithEvents lstBalls As System.Windows.Forms.ComboBox
    Friend WithEvents pbBall As System.Windows.Forms.PictureBox
End Class
