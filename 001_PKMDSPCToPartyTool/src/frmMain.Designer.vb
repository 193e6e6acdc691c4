<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.btnLoad = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdParty = New System.Windows.Forms.RadioButton
        Me.rdPC = New System.Windows.Forms.RadioButton
        Me.btnSave = New System.Windows.Forms.Button
        Me.fileOpen = New System.Windows.Forms.OpenFileDialog
        Me.saveFile = New System.Windows.Forms.SaveFileDialog
        Me.lblOut = New System.Windows.Forms.Label
        Me.pbSprite = New System.Windows.Forms.PictureBox
        Me.pbIcon = New System.Windows.Forms.PictureBox
        Me.pbType1 = New System.Windows.Forms.PictureBox
        Me.pbType2 = New System.Windows.Forms.PictureBox
        Me.GroupBox1.SuspendLayout()
        CType(Me.pbSprite, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbType1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbType2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnLoad
        '
        Me.btnLoad.Location = New System.Drawing.Point(12, 12)
        Me.btnLoad.Name = "btnLoad"
        Me.btnLoad.Size = New System.Drawing.Size(240, 23)
        Me.btnLoad.TabIndex = 0
        Me.btnLoad.Text = "&Load"
        Me.btnLoad.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdParty)
        Me.GroupBox1.Controls.Add(Me.rdPC)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 183)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(240, 52)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Output Type"
        '
        'rdParty
        '
        Me.rdParty.AutoSize = True
        Me.rdParty.Location = New System.Drawing.Point(149, 19)
        Me.rdParty.Name = "rdParty"
        Me.rdParty.Size = New System.Drawing.Size(49, 17)
        Me.rdParty.TabIndex = 1
        Me.rdParty.TabStop = True
        Me.rdParty.Text = "Par&ty"
        Me.rdParty.UseVisualStyleBackColor = True
        '
        'rdPC
        '
        Me.rdPC.AutoSize = True
        Me.rdPC.Checked = True
        Me.rdPC.Location = New System.Drawing.Point(37, 19)
        Me.rdPC.Name = "rdPC"
        Me.rdPC.Size = New System.Drawing.Size(79, 17)
        Me.rdPC.TabIndex = 0
        Me.rdPC.TabStop = True
        Me.rdPC.Text = "P&C Storage"
        Me.rdPC.UseVisualStyleBackColor = True
        '
        'btnSave
        '
        Me.btnSave.Location = New System.Drawing.Point(12, 241)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(240, 23)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "&Save"
        Me.btnSave.UseVisualStyleBackColor = True
        '
        'fileOpen
        '
        Me.fileOpen.DefaultExt = "pkm"
        Me.fileOpen.Filter = "PKM Files|*.pkm|BIN Files|*.Bin|All Files|*.*"
        '
        'saveFile
        '
        Me.saveFile.DefaultExt = "pkm"
        Me.saveFile.Filter = "PKM Files|*.pkm|BIN Files|*.Bin|All Files|*.*"
        '
        'lblOut
        '
        Me.lblOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblOut.Location = New System.Drawing.Point(12, 38)
        Me.lblOut.Name = "lblOut"
        Me.lblOut.Size = New System.Drawing.Size(240, 56)
        Me.lblOut.TabIndex = 3
        Me.lblOut.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pbSprite
        '
        Me.pbSprite.Location = New System.Drawing.Point(94, 97)
        Me.pbSprite.Name = "pbSprite"
        Me.pbSprite.Size = New System.Drawing.Size(80, 80)
        Me.pbSprite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbSprite.TabIndex = 4
        Me.pbSprite.TabStop = False
        '
        'pbIcon
        '
        Me.pbIcon.Location = New System.Drawing.Point(56, 97)
        Me.pbIcon.Name = "pbIcon"
        Me.pbIcon.Size = New System.Drawing.Size(32, 32)
        Me.pbIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbIcon.TabIndex = 5
        Me.pbIcon.TabStop = False
        '
        'pbType1
        '
        Me.pbType1.Location = New System.Drawing.Point(180, 97)
        Me.pbType1.Name = "pbType1"
        Me.pbType1.Size = New System.Drawing.Size(72, 32)
        Me.pbType1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbType1.TabIndex = 6
        Me.pbType1.TabStop = False
        '
        'pbType2
        '
        Me.pbType2.Location = New System.Drawing.Point(180, 135)
        Me.pbType2.Name = "pbType2"
        Me.pbType2.Size = New System.Drawing.Size(72, 32)
        Me.pbType2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbType2.TabIndex = 7
        Me.pbType2.TabStop = False
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(264, 276)
        Me.Controls.Add(Me.pbType2)
        Me.Controls.Add(Me.pbType1)
        Me.Controls.Add(Me.pbIcon)
        Me.Controls.Add(Me.pbSprite)
        Me.Controls.Add(Me.lblOut)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnLoad)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "PKMDS PC To Party Tool"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.pbSprite, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbType1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbType2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnLoad As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents rdParty As System.Windows.Forms.RadioButton
    Friend WithEvents rdPC As System.Windows.Forms.RadioButton
    Friend WithEvents fileOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents saveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents lblOut As System.Windows.Forms.Label
    Friend WithEvents pbSprite As System.Windows.Forms.PictureBox
    Friend WithEvents pbIcon As System.Windows.Forms.PictureBox
    Friend WithEvents pbType1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbType2 As System.Windows.Forms.PictureBox

End Class
