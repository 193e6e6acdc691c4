<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgTrainer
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
        Me.pbTrSprite = New System.Windows.Forms.PictureBox()
        Me.grpGender = New System.Windows.Forms.GroupBox()
        Me.rdFemale = New System.Windows.Forms.RadioButton()
        Me.rdMale = New System.Windows.Forms.RadioButton()
        Me.grpName = New System.Windows.Forms.GroupBox()
        Me.txtTrName = New System.Windows.Forms.TextBox()
        Me.grpTID = New System.Windows.Forms.GroupBox()
        Me.numTID = New System.Windows.Forms.NumericUpDown()
        Me.grpSID = New System.Windows.Forms.GroupBox()
        Me.numSID = New System.Windows.Forms.NumericUpDown()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.pbTrSprite, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpGender.SuspendLayout()
        Me.grpName.SuspendLayout()
        Me.grpTID.SuspendLayout()
        CType(Me.numTID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSID.SuspendLayout()
        CType(Me.numSID, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(112, 159)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 4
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
        'pbTrSprite
        '
        Me.pbTrSprite.Location = New System.Drawing.Point(12, 12)
        Me.pbTrSprite.Name = "pbTrSprite"
        Me.pbTrSprite.Size = New System.Drawing.Size(80, 80)
        Me.pbTrSprite.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbTrSprite.TabIndex = 8
        Me.pbTrSprite.TabStop = False
        '
        'grpGender
        '
        Me.grpGender.Controls.Add(Me.rdFemale)
        Me.grpGender.Controls.Add(Me.rdMale)
        Me.grpGender.Location = New System.Drawing.Point(98, 12)
        Me.grpGender.Name = "grpGender"
        Me.grpGender.Size = New System.Drawing.Size(72, 80)
        Me.grpGender.TabIndex = 0
        Me.grpGender.TabStop = False
        Me.grpGender.Text = "&Gender"
        '
        'rdFemale
        '
        Me.rdFemale.AutoSize = True
        Me.rdFemale.Location = New System.Drawing.Point(6, 42)
        Me.rdFemale.Name = "rdFemale"
        Me.rdFemale.Size = New System.Drawing.Size(59, 17)
        Me.rdFemale.TabIndex = 1
        Me.rdFemale.Text = "&Female"
        Me.rdFemale.UseVisualStyleBackColor = True
        '
        'rdMale
        '
        Me.rdMale.AutoSize = True
        Me.rdMale.Checked = True
        Me.rdMale.Location = New System.Drawing.Point(6, 19)
        Me.rdMale.Name = "rdMale"
        Me.rdMale.Size = New System.Drawing.Size(48, 17)
        Me.rdMale.TabIndex = 0
        Me.rdMale.TabStop = True
        Me.rdMale.Text = "&Male"
        Me.rdMale.UseVisualStyleBackColor = True
        '
        'grpName
        '
        Me.grpName.Controls.Add(Me.txtTrName)
        Me.grpName.Location = New System.Drawing.Point(12, 98)
        Me.grpName.Name = "grpName"
        Me.grpName.Size = New System.Drawing.Size(158, 52)
        Me.grpName.TabIndex = 1
        Me.grpName.TabStop = False
        Me.grpName.Text = "N&ame"
        '
        'txtTrName
        '
        Me.txtTrName.Location = New System.Drawing.Point(6, 19)
        Me.txtTrName.MaxLength = 7
        Me.txtTrName.Name = "txtTrName"
        Me.txtTrName.Size = New System.Drawing.Size(146, 20)
        Me.txtTrName.TabIndex = 0
        '
        'grpTID
        '
        Me.grpTID.Controls.Add(Me.numTID)
        Me.grpTID.Location = New System.Drawing.Point(176, 12)
        Me.grpTID.Name = "grpTID"
        Me.grpTID.Size = New System.Drawing.Size(86, 48)
        Me.grpTID.TabIndex = 2
        Me.grpTID.TabStop = False
        Me.grpTID.Text = "Trainer &ID"
        '
        'numTID
        '
        Me.numTID.Location = New System.Drawing.Point(6, 19)
        Me.numTID.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numTID.Name = "numTID"
        Me.numTID.Size = New System.Drawing.Size(73, 20)
        Me.numTID.TabIndex = 0
        '
        'grpSID
        '
        Me.grpSID.Controls.Add(Me.numSID)
        Me.grpSID.Location = New System.Drawing.Point(176, 66)
        Me.grpSID.Name = "grpSID"
        Me.grpSID.Size = New System.Drawing.Size(86, 48)
        Me.grpSID.TabIndex = 3
        Me.grpSID.TabStop = False
        Me.grpSID.Text = "&Secret ID"
        '
        'numSID
        '
        Me.numSID.Location = New System.Drawing.Point(6, 19)
        Me.numSID.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.numSID.Name = "numSID"
        Me.numSID.Size = New System.Drawing.Size(73, 20)
        Me.numSID.TabIndex = 0
        '
        'dlgTrainer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(270, 200)
        Me.Controls.Add(Me.grpSID)
        Me.Controls.Add(Me.grpTID)
        Me.Controls.Add(Me.grpName)
        Me.Controls.Add(Me.grpGender)
        Me.Controls.Add(Me.pbTrSprite)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgTrainer"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pokémon Trainer"
        Me.TableLayoutPanel1.ResumeLayout(False)
        CType(Me.pbTrSprite, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpGender.ResumeLayout(False)
        Me.grpGender.PerformLayout()
        Me.grpName.ResumeLayout(False)
        Me.grpName.PerformLayout()
        Me.grpTID.ResumeLayout(False)
        CType(Me.numTID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSID.ResumeLayout(False)
        CType(Me.numSID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents pbTrSprite As System.Windows.Forms.PictureBox
    Friend WithEvents grpGender As System.Windows.Forms.GroupBox
    Friend WithEvents rdFemale As System.Windows.Forms.RadioButton
    Friend WithEvents rdMale As System.Windows.Forms.RadioButton
    Friend WithEvents grpName As System.Windows.Forms.GroupBox
    Friend WithEvents txtTrName As System.Windows.Forms.TextBox
    Friend WithEvents grpTID As System.Windows.Forms.GroupBox
    Friend WithEvents numTID As System.Windows.Forms.NumericUpDown
    Friend WithEvents grpSID As System.Windows.Forms.GroupBox
    Friend WithEvents numSID As System.Windows.Forms.NumericUpDown

End Class
