<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOutput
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
        Me.btnSaveFile = New System.Windows.Forms.Button()
        Me.saveFile = New System.Windows.Forms.SaveFileDialog()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtCode = New System.Windows.Forms.TextBox()
        Me.numSlot = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lstBox = New System.Windows.Forms.ComboBox()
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.rdKOR = New System.Windows.Forms.RadioButton()
        Me.rdSPA = New System.Windows.Forms.RadioButton()
        Me.rdGER = New System.Windows.Forms.RadioButton()
        Me.rdJAP = New System.Windows.Forms.RadioButton()
        Me.rdFRA = New System.Windows.Forms.RadioButton()
        Me.rdITA = New System.Windows.Forms.RadioButton()
        Me.rdENG = New System.Windows.Forms.RadioButton()
        Me.ckR = New System.Windows.Forms.CheckBox()
        Me.ckL = New System.Windows.Forms.CheckBox()
        Me.ckSelect = New System.Windows.Forms.CheckBox()
        Me.ckStart = New System.Windows.Forms.CheckBox()
        Me.ckY = New System.Windows.Forms.CheckBox()
        Me.ckX = New System.Windows.Forms.CheckBox()
        Me.ckB = New System.Windows.Forms.CheckBox()
        Me.ckA = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        CType(Me.numSlot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGames.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSaveFile
        '
        Me.btnSaveFile.Location = New System.Drawing.Point(12, 12)
        Me.btnSaveFile.Name = "btnSaveFile"
        Me.btnSaveFile.Size = New System.Drawing.Size(60, 34)
        Me.btnSaveFile.TabIndex = 0
        Me.btnSaveFile.Text = "Export As &PKM File"
        Me.btnSaveFile.UseVisualStyleBackColor = True
        '
        'saveFile
        '
        Me.saveFile.DefaultExt = "pkm"
        Me.saveFile.Filter = "PKM Files|*.pkm|BIN Files|*.Bin|All Files|*.*"
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.txtCode)
        Me.GroupBox1.Controls.Add(Me.numSlot)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.lstBox)
        Me.GroupBox1.Controls.Add(Me.grpGames)
        Me.GroupBox1.Controls.Add(Me.GroupBox2)
        Me.GroupBox1.Controls.Add(Me.ckR)
        Me.GroupBox1.Controls.Add(Me.ckL)
        Me.GroupBox1.Controls.Add(Me.ckSelect)
        Me.GroupBox1.Controls.Add(Me.ckStart)
        Me.GroupBox1.Controls.Add(Me.ckY)
        Me.GroupBox1.Controls.Add(Me.ckX)
        Me.GroupBox1.Controls.Add(Me.ckB)
        Me.GroupBox1.Controls.Add(Me.ckA)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 52)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(552, 345)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ARDS &Output"
        '
        'txtCode
        '
        Me.txtCode.Location = New System.Drawing.Point(200, 46)
        Me.txtCode.Multiline = True
        Me.txtCode.Name = "txtCode"
        Me.txtCode.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtCode.Size = New System.Drawing.Size(346, 293)
        Me.txtCode.TabIndex = 13
        '
        'numSlot
        '
        Me.numSlot.Location = New System.Drawing.Point(368, 23)
        Me.numSlot.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.numSlot.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.numSlot.Name = "numSlot"
        Me.numSlot.Size = New System.Drawing.Size(53, 20)
        Me.numSlot.TabIndex = 12
        Me.numSlot.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(327, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(35, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Slot #"
        '
        'lstBox
        '
        Me.lstBox.FormattingEnabled = True
        Me.lstBox.Items.AddRange(New Object() {"Box 1", "Box 2", "Box 3", "Box 4", "Box 5", "Box 6", "Box 7", "Box 8", "Box 9", "Box 10", "Box 11", "Box 12", "Box 13", "Box 14", "Box 15", "Box 16", "Box 17", "Box 18"})
        Me.lstBox.Location = New System.Drawing.Point(200, 19)
        Me.lstBox.Name = "lstBox"
        Me.lstBox.Size = New System.Drawing.Size(121, 21)
        Me.lstBox.TabIndex = 10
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
        Me.grpGames.Location = New System.Drawing.Point(6, 163)
        Me.grpGames.Name = "grpGames"
        Me.grpGames.Size = New System.Drawing.Size(174, 169)
        Me.grpGames.TabIndex = 9
        Me.grpGames.TabStop = False
        Me.grpGames.Text = "Output Ga&me"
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
        Me.rdHeartGold.TabIndex = 7
        Me.rdHeartGold.Text = "Heart&Gold"
        Me.rdHeartGold.UseVisualStyleBackColor = True
        '
        'rdPlatinum
        '
        Me.rdPlatinum.AutoSize = True
        Me.rdPlatinum.Location = New System.Drawing.Point(93, 78)
        Me.rdPlatinum.Name = "rdPlatinum"
        Me.rdPlatinum.Size = New System.Drawing.Size(65, 17)
        Me.rdPlatinum.TabIndex = 5
        Me.rdPlatinum.Text = "Pla&tinum"
        Me.rdPlatinum.UseVisualStyleBackColor = True
        '
        'rdPearl
        '
        Me.rdPearl.AutoSize = True
        Me.rdPearl.Location = New System.Drawing.Point(93, 55)
        Me.rdPearl.Name = "rdPearl"
        Me.rdPearl.Size = New System.Drawing.Size(49, 17)
        Me.rdPearl.TabIndex = 3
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
        Me.rdDiamond.TabIndex = 1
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
        Me.rdLeafGreen.TabIndex = 8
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
        Me.rdFireRed.TabIndex = 6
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
        Me.rdEmerald.TabIndex = 4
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
        Me.rdSapphire.TabIndex = 2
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
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdKOR)
        Me.GroupBox2.Controls.Add(Me.rdSPA)
        Me.GroupBox2.Controls.Add(Me.rdGER)
        Me.GroupBox2.Controls.Add(Me.rdJAP)
        Me.GroupBox2.Controls.Add(Me.rdFRA)
        Me.GroupBox2.Controls.Add(Me.rdITA)
        Me.GroupBox2.Controls.Add(Me.rdENG)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 65)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(188, 92)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "&Game Region"
        '
        'rdKOR
        '
        Me.rdKOR.AutoSize = True
        Me.rdKOR.Location = New System.Drawing.Point(64, 65)
        Me.rdKOR.Name = "rdKOR"
        Me.rdKOR.Size = New System.Drawing.Size(84, 17)
        Me.rdKOR.TabIndex = 6
        Me.rdKOR.Text = "South &Korea"
        Me.rdKOR.UseVisualStyleBackColor = True
        '
        'rdSPA
        '
        Me.rdSPA.AutoSize = True
        Me.rdSPA.Location = New System.Drawing.Point(6, 65)
        Me.rdSPA.Name = "rdSPA"
        Me.rdSPA.Size = New System.Drawing.Size(52, 17)
        Me.rdSPA.TabIndex = 5
        Me.rdSPA.Text = "Spai&n"
        Me.rdSPA.UseVisualStyleBackColor = True
        '
        'rdGER
        '
        Me.rdGER.AutoSize = True
        Me.rdGER.Location = New System.Drawing.Point(6, 42)
        Me.rdGER.Name = "rdGER"
        Me.rdGER.Size = New System.Drawing.Size(67, 17)
        Me.rdGER.TabIndex = 2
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
        Me.rdFRA.TabIndex = 4
        Me.rdFRA.Text = "&France"
        Me.rdFRA.UseVisualStyleBackColor = True
        '
        'rdITA
        '
        Me.rdITA.AutoSize = True
        Me.rdITA.Location = New System.Drawing.Point(79, 42)
        Me.rdITA.Name = "rdITA"
        Me.rdITA.Size = New System.Drawing.Size(44, 17)
        Me.rdITA.TabIndex = 3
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
        'ckR
        '
        Me.ckR.AutoSize = True
        Me.ckR.Location = New System.Drawing.Point(44, 42)
        Me.ckR.Name = "ckR"
        Me.ckR.Size = New System.Drawing.Size(34, 17)
        Me.ckR.TabIndex = 5
        Me.ckR.Text = "&R"
        Me.ckR.UseVisualStyleBackColor = True
        '
        'ckL
        '
        Me.ckL.AutoSize = True
        Me.ckL.Location = New System.Drawing.Point(6, 42)
        Me.ckL.Name = "ckL"
        Me.ckL.Size = New System.Drawing.Size(32, 17)
        Me.ckL.TabIndex = 4
        Me.ckL.Text = "&L"
        Me.ckL.UseVisualStyleBackColor = True
        '
        'ckSelect
        '
        Me.ckSelect.AutoSize = True
        Me.ckSelect.Checked = True
        Me.ckSelect.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckSelect.Location = New System.Drawing.Point(138, 42)
        Me.ckSelect.Name = "ckSelect"
        Me.ckSelect.Size = New System.Drawing.Size(56, 17)
        Me.ckSelect.TabIndex = 7
        Me.ckSelect.Text = "S&elect"
        Me.ckSelect.UseVisualStyleBackColor = True
        '
        'ckStart
        '
        Me.ckStart.AutoSize = True
        Me.ckStart.Checked = True
        Me.ckStart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ckStart.Location = New System.Drawing.Point(84, 42)
        Me.ckStart.Name = "ckStart"
        Me.ckStart.Size = New System.Drawing.Size(48, 17)
        Me.ckStart.TabIndex = 6
        Me.ckStart.Text = "S&tart"
        Me.ckStart.UseVisualStyleBackColor = True
        '
        'ckY
        '
        Me.ckY.AutoSize = True
        Me.ckY.Location = New System.Drawing.Point(123, 19)
        Me.ckY.Name = "ckY"
        Me.ckY.Size = New System.Drawing.Size(33, 17)
        Me.ckY.TabIndex = 3
        Me.ckY.Text = "&Y"
        Me.ckY.UseVisualStyleBackColor = True
        '
        'ckX
        '
        Me.ckX.AutoSize = True
        Me.ckX.Location = New System.Drawing.Point(84, 19)
        Me.ckX.Name = "ckX"
        Me.ckX.Size = New System.Drawing.Size(33, 17)
        Me.ckX.TabIndex = 2
        Me.ckX.Text = "&X"
        Me.ckX.UseVisualStyleBackColor = True
        '
        'ckB
        '
        Me.ckB.AutoSize = True
        Me.ckB.Location = New System.Drawing.Point(45, 19)
        Me.ckB.Name = "ckB"
        Me.ckB.Size = New System.Drawing.Size(33, 17)
        Me.ckB.TabIndex = 1
        Me.ckB.Text = "&B"
        Me.ckB.UseVisualStyleBackColor = True
        '
        'ckA
        '
        Me.ckA.AutoSize = True
        Me.ckA.Location = New System.Drawing.Point(6, 19)
        Me.ckA.Name = "ckA"
        Me.ckA.Size = New System.Drawing.Size(33, 17)
        Me.ckA.TabIndex = 0
        Me.ckA.Text = "&A"
        Me.ckA.UseVisualStyleBackColor = True
        '
        'frmOutput
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 409)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnSaveFile)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmOutput"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pokémon Output"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.numSlot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGames.ResumeLayout(False)
        Me.grpGames.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnSaveFile As System.Windows.Forms.Button
    Friend WithEvents saveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ckR As System.Windows.Forms.CheckBox
    Friend WithEvents ckL As System.Windows.Forms.CheckBox
    Friend WithEvents ckSelect As System.Windows.Forms.CheckBox
    Friend WithEvents ckStart As System.Windows.Forms.CheckBox
    Friend WithEvents ckY As System.Windows.Forms.CheckBox
    Friend WithEvents ckX As System.Windows.Forms.CheckBox
    Friend WithEvents ckB As System.Windows.Forms.CheckBox
    Friend WithEvents ckA As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdKOR As System.Windows.Forms.RadioButton
    Friend WithEvents rdSPA As System.Windows.Forms.RadioButton
    Friend WithEvents rdGER As System.Windows.Forms.RadioButton
    Friend WithEvents rdJAP As System.Windows.Forms.RadioButton
    Friend WithEvents rdFRA As System.Windows.Forms.RadioButton
    Friend WithEvents rdITA As System.Windows.Forms.RadioButton
    Friend WithEvents rdENG As System.Windows.Forms.RadioButton
    Friend WithEvents grpGames As System.Windows.Forms.GroupBox
    Friend WithEvents rdSoulSilver As System.Windows.Forms.RadioButton
    Friend WithEvents rdHeartGold As System.Windows.Forms.RadioButton
    Friend WithEvents rdPlatinum As System.Windows.Forms.RadioButton
    Friend WithEvents rdPearl As System.Windows.Forms.RadioButton
    Friend WithEvents rdDiamond As System.Windows.Forms.RadioButton
    Friend WithEvents rdLeafGreen As System.Windows.Forms.RadioButton
    Friend WithEvents rdFireRed As System.Windows.Forms.RadioButton
    Friend WithEvents rdEmerald As System.Windows.Forms.RadioButton
    Friend WithEvents rdSapphire As System.Windows.Forms.RadioButton
    Friend WithEvents rdRuby As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstBox As System.Windows.Forms.ComboBox
    Friend WithEvents txtCode As System.Windows.Forms.TextBox
    Friend WithEvents numSlot As System.Windows.Forms.NumericUpDown
End Class
