<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgMoves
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.pbMove4Type = New System.Windows.Forms.PictureBox()
        Me.lblMove4Desc = New System.Windows.Forms.Label()
        Me.GroupBox29 = New System.Windows.Forms.GroupBox()
        Me.lblMove4MaxPP = New System.Windows.Forms.Label()
        Me.numMove4PPUp = New System.Windows.Forms.NumericUpDown()
        Me.numMove4CurPP = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.pbMove4Cat = New System.Windows.Forms.PictureBox()
        Me.lstMove4 = New System.Windows.Forms.ComboBox()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.pbMove3Type = New System.Windows.Forms.PictureBox()
        Me.lblMove3Desc = New System.Windows.Forms.Label()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.lblMove3MaxPP = New System.Windows.Forms.Label()
        Me.numMove3PPUp = New System.Windows.Forms.NumericUpDown()
        Me.numMove3CurPP = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.pbMove3Cat = New System.Windows.Forms.PictureBox()
        Me.lstMove3 = New System.Windows.Forms.ComboBox()
        Me.GroupBox24 = New System.Windows.Forms.GroupBox()
        Me.pbMove2Type = New System.Windows.Forms.PictureBox()
        Me.lblMove2Desc = New System.Windows.Forms.Label()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.lblMove2MaxPP = New System.Windows.Forms.Label()
        Me.numMove2PPUp = New System.Windows.Forms.NumericUpDown()
        Me.numMove2CurPP = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pbMove2Cat = New System.Windows.Forms.PictureBox()
        Me.lstMove2 = New System.Windows.Forms.ComboBox()
        Me.GroupBox22 = New System.Windows.Forms.GroupBox()
        Me.pbMove1Type = New System.Windows.Forms.PictureBox()
        Me.lblMove1Desc = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.lblMove1MaxPP = New System.Windows.Forms.Label()
        Me.numMove1PPUp = New System.Windows.Forms.NumericUpDown()
        Me.numMove1CurPP = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pbMove1Cat = New System.Windows.Forms.PictureBox()
        Me.lstMove1 = New System.Windows.Forms.ComboBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.btnNext = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        CType(Me.pbMove4Type, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox29.SuspendLayout()
        CType(Me.numMove4PPUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMove4CurPP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMove4Cat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox26.SuspendLayout()
        CType(Me.pbMove3Type, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox27.SuspendLayout()
        CType(Me.numMove3PPUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMove3CurPP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMove3Cat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        CType(Me.pbMove2Type, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox25.SuspendLayout()
        CType(Me.numMove2PPUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMove2CurPP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMove2Cat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox22.SuspendLayout()
        CType(Me.pbMove1Type, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox23.SuspendLayout()
        CType(Me.numMove1PPUp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.numMove1CurPP, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbMove1Cat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.GroupBox28)
        Me.Panel1.Controls.Add(Me.GroupBox26)
        Me.Panel1.Controls.Add(Me.GroupBox24)
        Me.Panel1.Controls.Add(Me.GroupBox22)
        Me.Panel1.Location = New System.Drawing.Point(12, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(449, 405)
        Me.Panel1.TabIndex = 0
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.pbMove4Type)
        Me.GroupBox28.Controls.Add(Me.lblMove4Desc)
        Me.GroupBox28.Controls.Add(Me.GroupBox29)
        Me.GroupBox28.Controls.Add(Me.pbMove4Cat)
        Me.GroupBox28.Controls.Add(Me.lstMove4)
        Me.GroupBox28.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox28.Location = New System.Drawing.Point(0, 300)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(449, 100)
        Me.GroupBox28.TabIndex = 3
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Move 4"
        '
        'pbMove4Type
        '
        Me.pbMove4Type.Location = New System.Drawing.Point(154, 19)
        Me.pbMove4Type.Name = "pbMove4Type"
        Me.pbMove4Type.Size = New System.Drawing.Size(74, 21)
        Me.pbMove4Type.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbMove4Type.TabIndex = 9
        Me.pbMove4Type.TabStop = False
        '
        'lblMove4Desc
        '
        Me.lblMove4Desc.Location = New System.Drawing.Point(6, 43)
        Me.lblMove4Desc.Name = "lblMove4Desc"
        Me.lblMove4Desc.Size = New System.Drawing.Size(302, 54)
        Me.lblMove4Desc.TabIndex = 1
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.lblMove4MaxPP)
        Me.GroupBox29.Controls.Add(Me.numMove4PPUp)
        Me.GroupBox29.Controls.Add(Me.numMove4CurPP)
        Me.GroupBox29.Controls.Add(Me.Label10)
        Me.GroupBox29.Location = New System.Drawing.Point(314, 12)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(130, 82)
        Me.GroupBox29.TabIndex = 2
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "PP"
        '
        'lblMove4MaxPP
        '
        Me.lblMove4MaxPP.Location = New System.Drawing.Point(69, 21)
        Me.lblMove4MaxPP.Name = "lblMove4MaxPP"
        Me.lblMove4MaxPP.Size = New System.Drawing.Size(42, 20)
        Me.lblMove4MaxPP.TabIndex = 2
        Me.lblMove4MaxPP.Text = "0"
        Me.lblMove4MaxPP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numMove4PPUp
        '
        Me.numMove4PPUp.Location = New System.Drawing.Point(42, 47)
        Me.numMove4PPUp.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numMove4PPUp.Name = "numMove4PPUp"
        Me.numMove4PPUp.Size = New System.Drawing.Size(46, 20)
        Me.numMove4PPUp.TabIndex = 3
        '
        'numMove4CurPP
        '
        Me.numMove4CurPP.Location = New System.Drawing.Point(6, 21)
        Me.numMove4CurPP.Name = "numMove4CurPP"
        Me.numMove4CurPP.Size = New System.Drawing.Size(46, 20)
        Me.numMove4CurPP.TabIndex = 0
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(58, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(12, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "/"
        '
        'pbMove4Cat
        '
        Me.pbMove4Cat.Location = New System.Drawing.Point(234, 19)
        Me.pbMove4Cat.Name = "pbMove4Cat"
        Me.pbMove4Cat.Size = New System.Drawing.Size(74, 21)
        Me.pbMove4Cat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbMove4Cat.TabIndex = 3
        Me.pbMove4Cat.TabStop = False
        '
        'lstMove4
        '
        Me.lstMove4.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.lstMove4.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.lstMove4.FormattingEnabled = True
        Me.lstMove4.Location = New System.Drawing.Point(6, 19)
        Me.lstMove4.Name = "lstMove4"
        Me.lstMove4.Size = New System.Drawing.Size(142, 21)
        Me.lstMove4.TabIndex = 0
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.pbMove3Type)
        Me.GroupBox26.Controls.Add(Me.lblMove3Desc)
        Me.GroupBox26.Controls.Add(Me.GroupBox27)
        Me.GroupBox26.Controls.Add(Me.pbMove3Cat)
        Me.GroupBox26.Controls.Add(Me.lstMove3)
        Me.GroupBox26.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox26.Location = New System.Drawing.Point(0, 200)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(449, 100)
        Me.GroupBox26.TabIndex = 2
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Move 3"
        '
        'pbMove3Type
        '
        Me.pbMove3Type.Location = New System.Drawing.Point(154, 19)
        Me.pbMove3Type.Name = "pbMove3Type"
        Me.pbMove3Type.Size = New System.Drawing.Size(74, 21)
        Me.pbMove3Type.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbMove3Type.TabIndex = 9
        Me.pbMove3Type.TabStop = False
        '
        'lblMove3Desc
        '
        Me.lblMove3Desc.Location = New System.Drawing.Point(6, 43)
        Me.lblMove3Desc.Name = "lblMove3Desc"
        Me.lblMove3Desc.Size = New System.Drawing.Size(302, 54)
        Me.lblMove3Desc.TabIndex = 1
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.lblMove3MaxPP)
        Me.GroupBox27.Controls.Add(Me.numMove3PPUp)
        Me.GroupBox27.Controls.Add(Me.numMove3CurPP)
        Me.GroupBox27.Controls.Add(Me.Label7)
        Me.GroupBox27.Location = New System.Drawing.Point(314, 12)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(130, 82)
        Me.GroupBox27.TabIndex = 2
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "PP"
        '
        'lblMove3MaxPP
        '
        Me.lblMove3MaxPP.Location = New System.Drawing.Point(69, 21)
        Me.lblMove3MaxPP.Name = "lblMove3MaxPP"
        Me.lblMove3MaxPP.Size = New System.Drawing.Size(42, 20)
        Me.lblMove3MaxPP.TabIndex = 2
        Me.lblMove3MaxPP.Text = "0"
        Me.lblMove3MaxPP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numMove3PPUp
        '
        Me.numMove3PPUp.Location = New System.Drawing.Point(42, 47)
        Me.numMove3PPUp.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numMove3PPUp.Name = "numMove3PPUp"
        Me.numMove3PPUp.Size = New System.Drawing.Size(46, 20)
        Me.numMove3PPUp.TabIndex = 3
        '
        'numMove3CurPP
        '
        Me.numMove3CurPP.Location = New System.Drawing.Point(6, 21)
        Me.numMove3CurPP.Name = "numMove3CurPP"
        Me.numMove3CurPP.Size = New System.Drawing.Size(46, 20)
        Me.numMove3CurPP.TabIndex = 0
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(58, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(12, 13)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "/"
        '
        'pbMove3Cat
        '
        Me.pbMove3Cat.Location = New System.Drawing.Point(234, 19)
        Me.pbMove3Cat.Name = "pbMove3Cat"
        Me.pbMove3Cat.Size = New System.Drawing.Size(74, 21)
        Me.pbMove3Cat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbMove3Cat.TabIndex = 3
        Me.pbMove3Cat.TabStop = False
        '
        'lstMove3
        '
        Me.lstMove3.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.lstMove3.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.lstMove3.FormattingEnabled = True
        Me.lstMove3.Location = New System.Drawing.Point(6, 19)
        Me.lstMove3.Name = "lstMove3"
        Me.lstMove3.Size = New System.Drawing.Size(142, 21)
        Me.lstMove3.TabIndex = 0
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.pbMove2Type)
        Me.GroupBox24.Controls.Add(Me.lblMove2Desc)
        Me.GroupBox24.Controls.Add(Me.GroupBox25)
        Me.GroupBox24.Controls.Add(Me.pbMove2Cat)
        Me.GroupBox24.Controls.Add(Me.lstMove2)
        Me.GroupBox24.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox24.Location = New System.Drawing.Point(0, 100)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(449, 100)
        Me.GroupBox24.TabIndex = 1
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "Move 2"
        '
        'pbMove2Type
        '
        Me.pbMove2Type.Location = New System.Drawing.Point(154, 19)
        Me.pbMove2Type.Name = "pbMove2Type"
        Me.pbMove2Type.Size = New System.Drawing.Size(74, 21)
        Me.pbMove2Type.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbMove2Type.TabIndex = 9
        Me.pbMove2Type.TabStop = False
        '
        'lblMove2Desc
        '
        Me.lblMove2Desc.Location = New System.Drawing.Point(6, 43)
        Me.lblMove2Desc.Name = "lblMove2Desc"
        Me.lblMove2Desc.Size = New System.Drawing.Size(302, 54)
        Me.lblMove2Desc.TabIndex = 1
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.lblMove2MaxPP)
        Me.GroupBox25.Controls.Add(Me.numMove2PPUp)
        Me.GroupBox25.Controls.Add(Me.numMove2CurPP)
        Me.GroupBox25.Controls.Add(Me.Label4)
        Me.GroupBox25.Location = New System.Drawing.Point(314, 12)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(130, 82)
        Me.GroupBox25.TabIndex = 2
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "PP"
        '
        'lblMove2MaxPP
        '
        Me.lblMove2MaxPP.Location = New System.Drawing.Point(69, 21)
        Me.lblMove2MaxPP.Name = "lblMove2MaxPP"
        Me.lblMove2MaxPP.Size = New System.Drawing.Size(42, 20)
        Me.lblMove2MaxPP.TabIndex = 2
        Me.lblMove2MaxPP.Text = "0"
        Me.lblMove2MaxPP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numMove2PPUp
        '
        Me.numMove2PPUp.Location = New System.Drawing.Point(42, 47)
        Me.numMove2PPUp.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numMove2PPUp.Name = "numMove2PPUp"
        Me.numMove2PPUp.Size = New System.Drawing.Size(46, 20)
        Me.numMove2PPUp.TabIndex = 3
        '
        'numMove2CurPP
        '
        Me.numMove2CurPP.Location = New System.Drawing.Point(6, 21)
        Me.numMove2CurPP.Name = "numMove2CurPP"
        Me.numMove2CurPP.Size = New System.Drawing.Size(46, 20)
        Me.numMove2CurPP.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(58, 24)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(12, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "/"
        '
        'pbMove2Cat
        '
        Me.pbMove2Cat.Location = New System.Drawing.Point(234, 19)
        Me.pbMove2Cat.Name = "pbMove2Cat"
        Me.pbMove2Cat.Size = New System.Drawing.Size(74, 21)
        Me.pbMove2Cat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbMove2Cat.TabIndex = 3
        Me.pbMove2Cat.TabStop = False
        '
        'lstMove2
        '
        Me.lstMove2.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.lstMove2.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.lstMove2.FormattingEnabled = True
        Me.lstMove2.Location = New System.Drawing.Point(6, 19)
        Me.lstMove2.Name = "lstMove2"
        Me.lstMove2.Size = New System.Drawing.Size(142, 21)
        Me.lstMove2.TabIndex = 0
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.pbMove1Type)
        Me.GroupBox22.Controls.Add(Me.lblMove1Desc)
        Me.GroupBox22.Controls.Add(Me.GroupBox23)
        Me.GroupBox22.Controls.Add(Me.pbMove1Cat)
        Me.GroupBox22.Controls.Add(Me.lstMove1)
        Me.GroupBox22.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupBox22.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(449, 100)
        Me.GroupBox22.TabIndex = 0
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "Move 1"
        '
        'pbMove1Type
        '
        Me.pbMove1Type.Location = New System.Drawing.Point(154, 19)
        Me.pbMove1Type.Name = "pbMove1Type"
        Me.pbMove1Type.Size = New System.Drawing.Size(74, 21)
        Me.pbMove1Type.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbMove1Type.TabIndex = 9
        Me.pbMove1Type.TabStop = False
        '
        'lblMove1Desc
        '
        Me.lblMove1Desc.Location = New System.Drawing.Point(6, 43)
        Me.lblMove1Desc.Name = "lblMove1Desc"
        Me.lblMove1Desc.Size = New System.Drawing.Size(302, 54)
        Me.lblMove1Desc.TabIndex = 1
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.lblMove1MaxPP)
        Me.GroupBox23.Controls.Add(Me.numMove1PPUp)
        Me.GroupBox23.Controls.Add(Me.numMove1CurPP)
        Me.GroupBox23.Controls.Add(Me.Label1)
        Me.GroupBox23.Location = New System.Drawing.Point(314, 12)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(130, 82)
        Me.GroupBox23.TabIndex = 2
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "PP"
        '
        'lblMove1MaxPP
        '
        Me.lblMove1MaxPP.Location = New System.Drawing.Point(69, 21)
        Me.lblMove1MaxPP.Name = "lblMove1MaxPP"
        Me.lblMove1MaxPP.Size = New System.Drawing.Size(42, 20)
        Me.lblMove1MaxPP.TabIndex = 2
        Me.lblMove1MaxPP.Text = "0"
        Me.lblMove1MaxPP.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'numMove1PPUp
        '
        Me.numMove1PPUp.Location = New System.Drawing.Point(42, 47)
        Me.numMove1PPUp.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.numMove1PPUp.Name = "numMove1PPUp"
        Me.numMove1PPUp.Size = New System.Drawing.Size(46, 20)
        Me.numMove1PPUp.TabIndex = 3
        '
        'numMove1CurPP
        '
        Me.numMove1CurPP.Location = New System.Drawing.Point(6, 21)
        Me.numMove1CurPP.Name = "numMove1CurPP"
        Me.numMove1CurPP.Size = New System.Drawing.Size(46, 20)
        Me.numMove1CurPP.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(58, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(12, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "/"
        '
        'pbMove1Cat
        '
        Me.pbMove1Cat.Location = New System.Drawing.Point(234, 19)
        Me.pbMove1Cat.Name = "pbMove1Cat"
        Me.pbMove1Cat.Size = New System.Drawing.Size(74, 21)
        Me.pbMove1Cat.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.pbMove1Cat.TabIndex = 3
        Me.pbMove1Cat.TabStop = False
        '
        'lstMove1
        '
        Me.lstMove1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.lstMove1.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.lstMove1.FormattingEnabled = True
        Me.lstMove1.Location = New System.Drawing.Point(6, 19)
        Me.lstMove1.Name = "lstMove1"
        Me.lstMove1.Size = New System.Drawing.Size(142, 21)
        Me.lstMove1.TabIndex = 0
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.btnNext, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 0, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(315, 423)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'btnNext
        '
        Me.btnNext.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnNext.DialogResult = System.Windows.Forms.DialogResult.Cancel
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
        'dlgMoves
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(473, 464)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgMoves"
        Me.Text = "Pokémon Moves"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        CType(Me.pbMove4Type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        CType(Me.numMove4PPUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMove4CurPP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMove4Cat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox26.ResumeLayout(False)
        CType(Me.pbMove3Type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        CType(Me.numMove3PPUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMove3CurPP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMove3Cat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox24.ResumeLayout(False)
        CType(Me.pbMove2Type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        CType(Me.numMove2PPUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMove2CurPP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMove2Cat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox22.ResumeLayout(False)
        CType(Me.pbMove1Type, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        CType(Me.numMove1PPUp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.numMove1CurPP, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbMove1Cat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents pbMove4Type As System.Windows.Forms.PictureBox
    Friend WithEvents lblMove4Desc As System.Windows.Forms.Label
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMove4MaxPP As System.Windows.Forms.Label
    Friend WithEvents numMove4PPUp As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMove4CurPP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents pbMove4Cat As System.Windows.Forms.PictureBox
    Friend WithEvents lstMove4 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents pbMove3Type As System.Windows.Forms.PictureBox
    Friend WithEvents lblMove3Desc As System.Windows.Forms.Label
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMove3MaxPP As System.Windows.Forms.Label
    Friend WithEvents numMove3PPUp As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMove3CurPP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents pbMove3Cat As System.Windows.Forms.PictureBox
    Friend WithEvents lstMove3 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents pbMove2Type As System.Windows.Forms.PictureBox
    Friend WithEvents lblMove2Desc As System.Windows.Forms.Label
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMove2MaxPP As System.Windows.Forms.Label
    Friend WithEvents numMove2PPUp As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMove2CurPP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pbMove2Cat As System.Windows.Forms.PictureBox
    Friend WithEvents lstMove2 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents pbMove1Type As System.Windows.Forms.PictureBox
    Friend WithEvents lblMove1Desc As System.Windows.Forms.Label
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents lblMove1MaxPP As System.Windows.Forms.Label
    Friend WithEvents numMove1PPUp As System.Windows.Forms.NumericUpDown
    Friend WithEvents numMove1CurPP As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pbMove1Cat As System.Windows.Forms.PictureBox
    Friend WithEvents lstMove1 As System.Windows.Forms.ComboBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button

End Class
