<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StorageBoxControl
    Inherits System.Windows.Forms.UserControl

    'Dispose overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(StorageBoxControl))
        Me.boxPanel = New System.Windows.Forms.Panel
        Me.gbBoxName = New System.Windows.Forms.GroupBox
        Me.Slot1 = New PokemonDSLib.PKM_Slot
        Me.Slot2 = New PokemonDSLib.PKM_Slot
        Me.Slot3 = New PokemonDSLib.PKM_Slot
        Me.Slot4 = New PokemonDSLib.PKM_Slot
        Me.Slot5 = New PokemonDSLib.PKM_Slot
        Me.Slot6 = New PokemonDSLib.PKM_Slot
        Me.Slot12 = New PokemonDSLib.PKM_Slot
        Me.Slot11 = New PokemonDSLib.PKM_Slot
        Me.Slot10 = New PokemonDSLib.PKM_Slot
        Me.Slot9 = New PokemonDSLib.PKM_Slot
        Me.Slot8 = New PokemonDSLib.PKM_Slot
        Me.Slot7 = New PokemonDSLib.PKM_Slot
        Me.Slot18 = New PokemonDSLib.PKM_Slot
        Me.Slot17 = New PokemonDSLib.PKM_Slot
        Me.Slot16 = New PokemonDSLib.PKM_Slot
        Me.Slot15 = New PokemonDSLib.PKM_Slot
        Me.Slot14 = New PokemonDSLib.PKM_Slot
        Me.Slot13 = New PokemonDSLib.PKM_Slot
        Me.Slot24 = New PokemonDSLib.PKM_Slot
        Me.Slot23 = New PokemonDSLib.PKM_Slot
        Me.Slot22 = New PokemonDSLib.PKM_Slot
        Me.Slot21 = New PokemonDSLib.PKM_Slot
        Me.Slot20 = New PokemonDSLib.PKM_Slot
        Me.Slot19 = New PokemonDSLib.PKM_Slot
        Me.Slot30 = New PokemonDSLib.PKM_Slot
        Me.Slot29 = New PokemonDSLib.PKM_Slot
        Me.Slot28 = New PokemonDSLib.PKM_Slot
        Me.Slot27 = New PokemonDSLib.PKM_Slot
        Me.Slot26 = New PokemonDSLib.PKM_Slot
        Me.Slot25 = New PokemonDSLib.PKM_Slot
        Me.boxPanel.SuspendLayout()
        Me.gbBoxName.SuspendLayout()
        CType(Me.Slot1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Slot25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'boxPanel
        '
        Me.boxPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.boxPanel.Controls.Add(Me.Slot30)
        Me.boxPanel.Controls.Add(Me.Slot29)
        Me.boxPanel.Controls.Add(Me.Slot28)
        Me.boxPanel.Controls.Add(Me.Slot27)
        Me.boxPanel.Controls.Add(Me.Slot26)
        Me.boxPanel.Controls.Add(Me.Slot25)
        Me.boxPanel.Controls.Add(Me.Slot24)
        Me.boxPanel.Controls.Add(Me.Slot23)
        Me.boxPanel.Controls.Add(Me.Slot22)
        Me.boxPanel.Controls.Add(Me.Slot21)
        Me.boxPanel.Controls.Add(Me.Slot20)
        Me.boxPanel.Controls.Add(Me.Slot19)
        Me.boxPanel.Controls.Add(Me.Slot18)
        Me.boxPanel.Controls.Add(Me.Slot17)
        Me.boxPanel.Controls.Add(Me.Slot16)
        Me.boxPanel.Controls.Add(Me.Slot15)
        Me.boxPanel.Controls.Add(Me.Slot14)
        Me.boxPanel.Controls.Add(Me.Slot13)
        Me.boxPanel.Controls.Add(Me.Slot12)
        Me.boxPanel.Controls.Add(Me.Slot11)
        Me.boxPanel.Controls.Add(Me.Slot10)
        Me.boxPanel.Controls.Add(Me.Slot9)
        Me.boxPanel.Controls.Add(Me.Slot8)
        Me.boxPanel.Controls.Add(Me.Slot7)
        Me.boxPanel.Controls.Add(Me.Slot6)
        Me.boxPanel.Controls.Add(Me.Slot5)
        Me.boxPanel.Controls.Add(Me.Slot4)
        Me.boxPanel.Controls.Add(Me.Slot3)
        Me.boxPanel.Controls.Add(Me.Slot2)
        Me.boxPanel.Controls.Add(Me.Slot1)
        Me.boxPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.boxPanel.Location = New System.Drawing.Point(0, 13)
        Me.boxPanel.Name = "boxPanel"
        Me.boxPanel.Size = New System.Drawing.Size(194, 157)
        Me.boxPanel.TabIndex = 2
        '
        'gbBoxName
        '
        Me.gbBoxName.Controls.Add(Me.boxPanel)
        Me.gbBoxName.Location = New System.Drawing.Point(0, 0)
        Me.gbBoxName.Name = "gbBoxName"
        Me.gbBoxName.Padding = New System.Windows.Forms.Padding(0)
        Me.gbBoxName.Size = New System.Drawing.Size(194, 170)
        Me.gbBoxName.TabIndex = 7
        Me.gbBoxName.TabStop = False
        Me.gbBoxName.Text = "Storage"
        '
        'Slot1
        '
        Me.Slot1._Pokemon = CType(resources.GetObject("Slot1._Pokemon"), PokemonLib.Pokemon)
        Me.Slot1.BackColor = System.Drawing.Color.Transparent
        Me.Slot1.Location = New System.Drawing.Point(0, -5)
        Me.Slot1.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot1.Name = "Slot1"
        Me.Slot1.Size = New System.Drawing.Size(32, 32)
        Me.Slot1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot1.TabIndex = 3
        Me.Slot1.TabStop = False
        '
        'Slot2
        '
        Me.Slot2._Pokemon = CType(resources.GetObject("Slot2._Pokemon"), PokemonLib.Pokemon)
        Me.Slot2.BackColor = System.Drawing.Color.Transparent
        Me.Slot2.Location = New System.Drawing.Point(32, -5)
        Me.Slot2.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot2.Name = "Slot2"
        Me.Slot2.Size = New System.Drawing.Size(32, 32)
        Me.Slot2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot2.TabIndex = 4
        Me.Slot2.TabStop = False
        '
        'Slot3
        '
        Me.Slot3._Pokemon = CType(resources.GetObject("Slot3._Pokemon"), PokemonLib.Pokemon)
        Me.Slot3.BackColor = System.Drawing.Color.Transparent
        Me.Slot3.Location = New System.Drawing.Point(64, -5)
        Me.Slot3.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot3.Name = "Slot3"
        Me.Slot3.Size = New System.Drawing.Size(32, 32)
        Me.Slot3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot3.TabIndex = 5
        Me.Slot3.TabStop = False
        '
        'Slot4
        '
        Me.Slot4._Pokemon = CType(resources.GetObject("Slot4._Pokemon"), PokemonLib.Pokemon)
        Me.Slot4.BackColor = System.Drawing.Color.Transparent
        Me.Slot4.Location = New System.Drawing.Point(96, -5)
        Me.Slot4.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot4.Name = "Slot4"
        Me.Slot4.Size = New System.Drawing.Size(32, 32)
        Me.Slot4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot4.TabIndex = 6
        Me.Slot4.TabStop = False
        '
        'Slot5
        '
        Me.Slot5._Pokemon = CType(resources.GetObject("Slot5._Pokemon"), PokemonLib.Pokemon)
        Me.Slot5.BackColor = System.Drawing.Color.Transparent
        Me.Slot5.Location = New System.Drawing.Point(128, -5)
        Me.Slot5.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot5.Name = "Slot5"
        Me.Slot5.Size = New System.Drawing.Size(32, 32)
        Me.Slot5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot5.TabIndex = 7
        Me.Slot5.TabStop = False
        '
        'Slot6
        '
        Me.Slot6._Pokemon = CType(resources.GetObject("Slot6._Pokemon"), PokemonLib.Pokemon)
        Me.Slot6.BackColor = System.Drawing.Color.Transparent
        Me.Slot6.Location = New System.Drawing.Point(160, -5)
        Me.Slot6.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot6.Name = "Slot6"
        Me.Slot6.Size = New System.Drawing.Size(32, 32)
        Me.Slot6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot6.TabIndex = 8
        Me.Slot6.TabStop = False
        '
        'Slot12
        '
        Me.Slot12._Pokemon = CType(resources.GetObject("Slot12._Pokemon"), PokemonLib.Pokemon)
        Me.Slot12.BackColor = System.Drawing.Color.Transparent
        Me.Slot12.Location = New System.Drawing.Point(160, 27)
        Me.Slot12.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot12.Name = "Slot12"
        Me.Slot12.Size = New System.Drawing.Size(32, 32)
        Me.Slot12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot12.TabIndex = 14
        Me.Slot12.TabStop = False
        '
        'Slot11
        '
        Me.Slot11._Pokemon = CType(resources.GetObject("Slot11._Pokemon"), PokemonLib.Pokemon)
        Me.Slot11.BackColor = System.Drawing.Color.Transparent
        Me.Slot11.Location = New System.Drawing.Point(128, 27)
        Me.Slot11.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot11.Name = "Slot11"
        Me.Slot11.Size = New System.Drawing.Size(32, 32)
        Me.Slot11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot11.TabIndex = 13
        Me.Slot11.TabStop = False
        '
        'Slot10
        '
        Me.Slot10._Pokemon = CType(resources.GetObject("Slot10._Pokemon"), PokemonLib.Pokemon)
        Me.Slot10.BackColor = System.Drawing.Color.Transparent
        Me.Slot10.Location = New System.Drawing.Point(96, 27)
        Me.Slot10.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot10.Name = "Slot10"
        Me.Slot10.Size = New System.Drawing.Size(32, 32)
        Me.Slot10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot10.TabIndex = 12
        Me.Slot10.TabStop = False
        '
        'Slot9
        '
        Me.Slot9._Pokemon = CType(resources.GetObject("Slot9._Pokemon"), PokemonLib.Pokemon)
        Me.Slot9.BackColor = System.Drawing.Color.Transparent
        Me.Slot9.Location = New System.Drawing.Point(64, 27)
        Me.Slot9.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot9.Name = "Slot9"
        Me.Slot9.Size = New System.Drawing.Size(32, 32)
        Me.Slot9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot9.TabIndex = 11
        Me.Slot9.TabStop = False
        '
        'Slot8
        '
        Me.Slot8._Pokemon = CType(resources.GetObject("Slot8._Pokemon"), PokemonLib.Pokemon)
        Me.Slot8.BackColor = System.Drawing.Color.Transparent
        Me.Slot8.Location = New System.Drawing.Point(32, 27)
        Me.Slot8.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot8.Name = "Slot8"
        Me.Slot8.Size = New System.Drawing.Size(32, 32)
        Me.Slot8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot8.TabIndex = 10
        Me.Slot8.TabStop = False
        '
        'Slot7
        '
        Me.Slot7._Pokemon = CType(resources.GetObject("Slot7._Pokemon"), PokemonLib.Pokemon)
        Me.Slot7.BackColor = System.Drawing.Color.Transparent
        Me.Slot7.Location = New System.Drawing.Point(0, 27)
        Me.Slot7.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot7.Name = "Slot7"
        Me.Slot7.Size = New System.Drawing.Size(32, 32)
        Me.Slot7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot7.TabIndex = 9
        Me.Slot7.TabStop = False
        '
        'Slot18
        '
        Me.Slot18._Pokemon = CType(resources.GetObject("Slot18._Pokemon"), PokemonLib.Pokemon)
        Me.Slot18.BackColor = System.Drawing.Color.Transparent
        Me.Slot18.Location = New System.Drawing.Point(160, 59)
        Me.Slot18.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot18.Name = "Slot18"
        Me.Slot18.Size = New System.Drawing.Size(32, 32)
        Me.Slot18.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot18.TabIndex = 20
        Me.Slot18.TabStop = False
        '
        'Slot17
        '
        Me.Slot17._Pokemon = CType(resources.GetObject("Slot17._Pokemon"), PokemonLib.Pokemon)
        Me.Slot17.BackColor = System.Drawing.Color.Transparent
        Me.Slot17.Location = New System.Drawing.Point(128, 59)
        Me.Slot17.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot17.Name = "Slot17"
        Me.Slot17.Size = New System.Drawing.Size(32, 32)
        Me.Slot17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot17.TabIndex = 19
        Me.Slot17.TabStop = False
        '
        'Slot16
        '
        Me.Slot16._Pokemon = CType(resources.GetObject("Slot16._Pokemon"), PokemonLib.Pokemon)
        Me.Slot16.BackColor = System.Drawing.Color.Transparent
        Me.Slot16.Location = New System.Drawing.Point(96, 59)
        Me.Slot16.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot16.Name = "Slot16"
        Me.Slot16.Size = New System.Drawing.Size(32, 32)
        Me.Slot16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot16.TabIndex = 18
        Me.Slot16.TabStop = False
        '
        'Slot15
        '
        Me.Slot15._Pokemon = CType(resources.GetObject("Slot15._Pokemon"), PokemonLib.Pokemon)
        Me.Slot15.BackColor = System.Drawing.Color.Transparent
        Me.Slot15.Location = New System.Drawing.Point(64, 59)
        Me.Slot15.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot15.Name = "Slot15"
        Me.Slot15.Size = New System.Drawing.Size(32, 32)
        Me.Slot15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot15.TabIndex = 17
        Me.Slot15.TabStop = False
        '
        'Slot14
        '
        Me.Slot14._Pokemon = CType(resources.GetObject("Slot14._Pokemon"), PokemonLib.Pokemon)
        Me.Slot14.BackColor = System.Drawing.Color.Transparent
        Me.Slot14.Location = New System.Drawing.Point(32, 59)
        Me.Slot14.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot14.Name = "Slot14"
        Me.Slot14.Size = New System.Drawing.Size(32, 32)
        Me.Slot14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot14.TabIndex = 16
        Me.Slot14.TabStop = False
        '
        'Slot13
        '
        Me.Slot13._Pokemon = CType(resources.GetObject("Slot13._Pokemon"), PokemonLib.Pokemon)
        Me.Slot13.BackColor = System.Drawing.Color.Transparent
        Me.Slot13.Location = New System.Drawing.Point(0, 59)
        Me.Slot13.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot13.Name = "Slot13"
        Me.Slot13.Size = New System.Drawing.Size(32, 32)
        Me.Slot13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot13.TabIndex = 15
        Me.Slot13.TabStop = False
        '
        'Slot24
        '
        Me.Slot24._Pokemon = CType(resources.GetObject("Slot24._Pokemon"), PokemonLib.Pokemon)
        Me.Slot24.BackColor = System.Drawing.Color.Transparent
        Me.Slot24.Location = New System.Drawing.Point(160, 91)
        Me.Slot24.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot24.Name = "Slot24"
        Me.Slot24.Size = New System.Drawing.Size(32, 32)
        Me.Slot24.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot24.TabIndex = 26
        Me.Slot24.TabStop = False
        '
        'Slot23
        '
        Me.Slot23._Pokemon = CType(resources.GetObject("Slot23._Pokemon"), PokemonLib.Pokemon)
        Me.Slot23.BackColor = System.Drawing.Color.Transparent
        Me.Slot23.Location = New System.Drawing.Point(128, 91)
        Me.Slot23.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot23.Name = "Slot23"
        Me.Slot23.Size = New System.Drawing.Size(32, 32)
        Me.Slot23.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot23.TabIndex = 25
        Me.Slot23.TabStop = False
        '
        'Slot22
        '
        Me.Slot22._Pokemon = CType(resources.GetObject("Slot22._Pokemon"), PokemonLib.Pokemon)
        Me.Slot22.BackColor = System.Drawing.Color.Transparent
        Me.Slot22.Location = New System.Drawing.Point(96, 91)
        Me.Slot22.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot22.Name = "Slot22"
        Me.Slot22.Size = New System.Drawing.Size(32, 32)
        Me.Slot22.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot22.TabIndex = 24
        Me.Slot22.TabStop = False
        '
        'Slot21
        '
        Me.Slot21._Pokemon = CType(resources.GetObject("Slot21._Pokemon"), PokemonLib.Pokemon)
        Me.Slot21.BackColor = System.Drawing.Color.Transparent
        Me.Slot21.Location = New System.Drawing.Point(64, 91)
        Me.Slot21.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot21.Name = "Slot21"
        Me.Slot21.Size = New System.Drawing.Size(32, 32)
        Me.Slot21.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot21.TabIndex = 23
        Me.Slot21.TabStop = False
        '
        'Slot20
        '
        Me.Slot20._Pokemon = CType(resources.GetObject("Slot20._Pokemon"), PokemonLib.Pokemon)
        Me.Slot20.BackColor = System.Drawing.Color.Transparent
        Me.Slot20.Location = New System.Drawing.Point(32, 91)
        Me.Slot20.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot20.Name = "Slot20"
        Me.Slot20.Size = New System.Drawing.Size(32, 32)
        Me.Slot20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot20.TabIndex = 22
        Me.Slot20.TabStop = False
        '
        'Slot19
        '
        Me.Slot19._Pokemon = CType(resources.GetObject("Slot19._Pokemon"), PokemonLib.Pokemon)
        Me.Slot19.BackColor = System.Drawing.Color.Transparent
        Me.Slot19.Location = New System.Drawing.Point(0, 91)
        Me.Slot19.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot19.Name = "Slot19"
        Me.Slot19.Size = New System.Drawing.Size(32, 32)
        Me.Slot19.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot19.TabIndex = 21
        Me.Slot19.TabStop = False
        '
        'Slot30
        '
        Me.Slot30._Pokemon = CType(resources.GetObject("Slot30._Pokemon"), PokemonLib.Pokemon)
        Me.Slot30.BackColor = System.Drawing.Color.Transparent
        Me.Slot30.Location = New System.Drawing.Point(160, 123)
        Me.Slot30.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot30.Name = "Slot30"
        Me.Slot30.Size = New System.Drawing.Size(32, 32)
        Me.Slot30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot30.TabIndex = 32
        Me.Slot30.TabStop = False
        '
        'Slot29
        '
        Me.Slot29._Pokemon = CType(resources.GetObject("Slot29._Pokemon"), PokemonLib.Pokemon)
        Me.Slot29.BackColor = System.Drawing.Color.Transparent
        Me.Slot29.Location = New System.Drawing.Point(128, 123)
        Me.Slot29.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot29.Name = "Slot29"
        Me.Slot29.Size = New System.Drawing.Size(32, 32)
        Me.Slot29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot29.TabIndex = 31
        Me.Slot29.TabStop = False
        '
        'Slot28
        '
        Me.Slot28._Pokemon = CType(resources.GetObject("Slot28._Pokemon"), PokemonLib.Pokemon)
        Me.Slot28.BackColor = System.Drawing.Color.Transparent
        Me.Slot28.Location = New System.Drawing.Point(96, 123)
        Me.Slot28.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot28.Name = "Slot28"
        Me.Slot28.Size = New System.Drawing.Size(32, 32)
        Me.Slot28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot28.TabIndex = 30
        Me.Slot28.TabStop = False
        '
        'Slot27
        '
        Me.Slot27._Pokemon = CType(resources.GetObject("Slot27._Pokemon"), PokemonLib.Pokemon)
        Me.Slot27.BackColor = System.Drawing.Color.Transparent
        Me.Slot27.Location = New System.Drawing.Point(64, 123)
        Me.Slot27.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot27.Name = "Slot27"
        Me.Slot27.Size = New System.Drawing.Size(32, 32)
        Me.Slot27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot27.TabIndex = 29
        Me.Slot27.TabStop = False
        '
        'Slot26
        '
        Me.Slot26._Pokemon = CType(resources.GetObject("Slot26._Pokemon"), PokemonLib.Pokemon)
        Me.Slot26.BackColor = System.Drawing.Color.Transparent
        Me.Slot26.Location = New System.Drawing.Point(32, 123)
        Me.Slot26.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot26.Name = "Slot26"
        Me.Slot26.Size = New System.Drawing.Size(32, 32)
        Me.Slot26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot26.TabIndex = 28
        Me.Slot26.TabStop = False
        '
        'Slot25
        '
        Me.Slot25._Pokemon = CType(resources.GetObject("Slot25._Pokemon"), PokemonLib.Pokemon)
        Me.Slot25.BackColor = System.Drawing.Color.Transparent
        Me.Slot25.Location = New System.Drawing.Point(0, 123)
        Me.Slot25.Margin = New System.Windows.Forms.Padding(0)
        Me.Slot25.Name = "Slot25"
        Me.Slot25.Size = New System.Drawing.Size(32, 32)
        Me.Slot25.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.Slot25.TabIndex = 27
        Me.Slot25.TabStop = False
        '
        'StorageBoxControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.gbBoxName)
        Me.Name = "StorageBoxControl"
        Me.Size = New System.Drawing.Size(200, 176)
        Me.boxPanel.ResumeLayout(False)
        Me.gbBoxName.ResumeLayout(False)
        CType(Me.Slot1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Slot25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents boxPanel As System.Windows.Forms.Panel
    Friend WithEvents Slot1 As PokemonDSLib.PKM_Slot
    Friend WithEvents gbBoxName As System.Windows.Forms.GroupBox
    Friend WithEvents Slot30 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot29 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot28 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot27 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot26 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot25 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot24 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot23 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot22 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot21 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot20 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot19 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot18 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot17 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot16 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot15 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot14 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot13 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot12 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot11 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot10 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot9 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot8 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot7 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot6 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot5 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot4 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot3 As PokemonDSLib.PKM_Slot
    Friend WithEvents Slot2 As PokemonDSLib.PKM_Slot

End Class
