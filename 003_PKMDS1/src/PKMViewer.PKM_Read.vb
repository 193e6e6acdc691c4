' Shows one loaded PKM record on a tabbed viewer form, and lets the user choose which file feeds
' it. PKM_Read copies the shared PKM's fields into labels, progress bars and picture boxes. It
' runs after every load: a dropped file, the first file of a folder picked with btnLoadDir, or
' Up/Down stepping through that folder's list. btnLoadDir_Click sets the folder state (dir,
' strDIRPKMs, DirPKMIndex, TotalDirPKMs, strFileName) that PKMViewer_KeyDown later reads, so
' stepping works only after a folder load. Left/Right keys cycle the tabs, and AddMenu writes a
' name and a command path into two HKEY_CLASSES_ROOT keys.
Imports System
Imports Microsoft.VisualBasic
Imports Microsoft.Win32
Imports System.IO
Imports PokemonDSLib
Imports PokemonDSLib.PokemonLib
Imports System.Drawing


Partial Public Class PKMViewer
    Inherits System.Windows.Forms.Form

#Region "Methods"

    ''' <summary>
    ''' Reads the form-level PKM and writes it to the controls in one pass. Any exception in the
    ''' body is caught, so fields after the failing line keep their earlier contents.
    ''' </summary>
    Public Sub PKM_Read()
        Try
#Region "Initializing"
            Dim newImage As Bitmap
            BlankStuff()
            InitializeDictionaries()
            pbSprite.Image = PKM.Sprite
            lblCountry.Text = PKM.Origins.Country.Name
            lblHometown.Text = PKM.Origins.Hometown.Name
            pbPKRS.Image = Nothing
#End Region

            'Return if PKM is an Egg
            If PKM.IsEgg Then Return

            ' A current stat above 999 or not above 0 means the battle stats are not usable as
            ' stored, so PKM is swapped for the result of PC_to_Party before anything else is
            ' shown. For example, MaxHP 0 triggers the swap, while all six stats in 1..999 keep
            ' PKM as loaded.
            If PKM.BattleStats.Current.MaxHP > 999 Or PKM.BattleStats.Current.Attack > 999 _
            Or PKM.BattleStats.Current.Defense > 999 Or PKM.BattleStats.Current.Speed > 999 _
            Or PKM.BattleStats.Current.SpAttack > 999 Or PKM.BattleStats.Current.SpDefense > 999 _
            Or PKM.BattleStats.Current.MaxHP <= 0 Or PKM.BattleStats.Current.Attack <= 0 _
            Or PKM.BattleStats.Current.Defense <= 0 Or PKM.BattleStats.Current.Speed <= 0 _
            Or PKM.BattleStats.Current.SpAttack <= 0 Or PKM.BattleStats.Current.SpDefense <= 0 Then
                PKM = PC_to_Party(PKM)
            End If
            pbGender.Image = PKM.Gender.Image
            ' ShinyStar's white pixels are made transparent before display; non-shiny records
            ' leave pbShiny untouched.
            If PKM.Shiny Then
                newImage = ShinyStar
                newImage.MakeTransparent(Color.White)
                pbShiny.Image = newImage
            End If
            ' At level 100 the bar is emptied. Otherwise the bar spans the whole level, and its
            ' value is the part already earned. For example, EXP 800, TNL 200 and TNLPercent 0.2
            ' give Maximum 1000 and Value 1000 - 200 = 800.
            If PKM.Level = 100 Then
                pbTNL.Value = 0
            Else
                pbTNL.Maximum = PKM.TNL + PKM.EXP
                pbTNL.Minimum = 0
                pbTNL.Value = Convert.ToInt32(pbTNL.Maximum - (PKM.TNLPercent * pbTNL.Maximum))
            End If
            ' Zero-padded display: trainer ID 123 becomes "00123" and species 25 becomes "025".
            lblIDNo.Text = PKM.Trainer.ID.ToString("00000")
            lblPokdexNo.Text = PKM.Species.ID.ToString("000")
            ' Maximum is set before Value so the value is checked against the new range. A
            ' CurrentHP above MaxHP would throw and end in the Catch.
            pbHP.Maximum = PKM.BattleStats.Current.MaxHP
            pbHP.Value = PKM.BattleStats.Current.CurrentHP
            ' Item value 0 stands for no held item; in that case only the label changes and pbItem
            ' is not set.
            If PKM.Item.Value > 0 Then
                lblHeldItem.Text = PKM.Item.Name
                pbItem.Image = PKM.Item.Image
            Else
                lblHeldItem.Text = "No Item"
            End If
            pbBall.Image = PKM.Ball.Image
            ' Move slot 0 is always written. Slots 1 to 3 are written only when their Value is
            ' above 0, so an empty slot keeps whatever its controls already held.
            lblCMove1Name.Text = PKM.Moves(0).Name
            If PKM.Moves(1).Value > 0 Then lblCMove2Name.Text = PKM.Moves(1).Name
            If PKM.Moves(2).Value > 0 Then lblCMove3Name.Text = PKM.Moves(2).Name
            If PKM.Moves(3).Value > 0 Then lblCMove4Name.Text = PKM.Moves(3).Name
            lblAbility.Text = PKM.Ability.Name & vbNewLine & vbNewLine & PKM.Ability.Description
            lblAttack.Text = PKM.BattleStats.Current.Attack
            lblContestMoves1.Text = ""
            lblContestMoves2.Text = ""
            lblContestMoves3.Text = ""
            lblContestMoves4.Text = ""
            lblDefense.Text = PKM.BattleStats.Current.Defense
            lblHP.Text = PKM.BattleStats.Current.CurrentHP & " / " & PKM.BattleStats.Current.MaxHP
            lblMoves1.Text = PKM.Moves(0).Description
            If PKM.Moves(1).Value > 0 Then lblMoves2.Text = PKM.Moves(1).Description
            If PKM.Moves(2).Value > 0 Then lblMoves3.Text = PKM.Moves(2).Description
            If PKM.Moves(3).Value > 0 Then lblMoves4.Text = PKM.Moves(3).Description
            lblMove1Name.Text = PKM.Moves(0).Name
            ' Power 0 or 1 is shown as "-". Accuracy is stored as a whole number, so 95 becomes
            ' 0.95 and "p0" prints it as 95 percent with no decimals; accuracy 0 is shown as "-".
            If (PKM.Moves(0).Power = 1) Or (PKM.Moves(0).Power = 0) Then
                lblMove1Pwr.Text = "Power: -"
            Else
                lblMove1Pwr.Text = "Power: " & PKM.Moves(0).Power
            End If
            If PKM.Moves(0).Accuracy = 0 Then
                lblMove1Acc.Text = "Accuracy: -"
            Else
                lblMove1Acc.Text = "Accuracy: " & (PKM.Moves(0).Accuracy / 100).ToString("p0")
            End If
            pbMove1Type.Image = PKM.Moves(0).Type.Image
            ' Same name, power, accuracy and type-image rules as slot 0, applied only when the
            ' slot holds a move. The blocks for slots 3 and 4 repeat this.
            If PKM.Moves(1).Value > 0 Then
                lblMove2Name.Text = PKM.Moves(1).Name
                If (PKM.Moves(1).Power = 1) Or (PKM.Moves(1).Power = 0) Then
                    lblMove2Pwr.Text = "Power: -"
                Else
                    lblMove2Pwr.Text = "Power: " & PKM.Moves(1).Power
                End If
                If PKM.Moves(1).Accuracy = 0 Then
                    lblMove2Acc.Text = "Accuracy: -"
                Else
                    lblMove2Acc.Text = "Accuracy: " & (PKM.Moves(1).Accuracy / 100).ToString("p0")
                End If
                pbMove2Type.Image = PKM.Moves(1).Type.Image
            End If
            If PKM.Moves(2).Value > 0 Then
                lblMove3Name.Text = PKM.Moves(2).Name
                If (PKM.Moves(2).Power = 1) Or (PKM.Moves(2).Power = 0) Then
                    lblMove3Pwr.Text = "Power: -"
                Else
                    lblMove3Pwr.Text = "Power: " & PKM.Moves(2).Power
                End If
                If PKM.Moves(2).Accuracy = 0 Then
                    lblMove3Acc.Text = "Accuracy: -"
                Else
                    lblMove3Acc.Text = "Accuracy: " & (PKM.Moves(2).Accuracy / 100).ToString("p0")
                End If
                pbMove3Type.Image = PKM.Moves(2).Type.Image
            End If
            If PKM.Moves(3).Value > 0 Then
                lblMove4Name.Text = PKM.Moves(3).Name
                If (PKM.Moves(3).Power = 1) Or (PKM.Moves(3).Power = 0) Then
                    lblMove4Pwr.Text = "Power: -"
                Else
                    lblMove4Pwr.Text = "Power: " & PKM.Moves(3).Power
                End If
                If PKM.Moves(3).Accuracy = 0 Then
                    lblMove4Acc.Text = "Accuracy: -"
                Else
                    lblMove4Acc.Text = "Accuracy: " & (PKM.Moves(3).Accuracy / 100).ToString("p0")
                End If
                pbMove4Type.Image = PKM.Moves(3).Type.Image
            End If
            lblName.Text = UCase(PKM.Species.Name)
            lblNickName.Text = PKM.Nickname
            ' The original trainer's name is coloured by trainer gender: red for Female, blue for
            ' any other value.
            If PKM.Trainer.Gender.Value = Genders.Female Then
                lblOT.ForeColor = Color.Red
            Else
                lblOT.ForeColor = Color.Blue
            End If
            lblOT.Text = PKM.Trainer.Name
            ' Ribbon i goes to the control named "pbRib" & (i + 1), so ribbon 0 fills pbRib1. If a
            ' name has no PictureBox, TryCast yields Nothing, the assignment throws, and the
            ' remaining fields are skipped via the Catch.
            For i = 0 To PKM.Ribbons.Names.Count - 1
                TryCast(Me.GetControlByName("pbRib" & (i + 1).ToString), PictureBox).Image = PKM.Ribbons.Images(i)
                TryCast(Me.GetControlByName("pbRib" & (i + 1).ToString), PictureBox).Tag = PKM.Ribbons.Names(i)
            Next
            lblRibCount.Text = PKM.Ribbons.Names.Count
            lblSpAtk.Text = PKM.BattleStats.Current.SpAttack
            lblSpDef.Text = PKM.BattleStats.Current.SpDefense
            lblSpeed.Text = PKM.BattleStats.Current.Speed
            pbType1.Image = PKM.BaseStats.Type(0).Image
            ' A second type image is drawn only when the two type values differ; equal values mean
            ' the species has a single type.
            If PKM.BaseStats.Type(1).Value <> PKM.BaseStats.Type(0).Value Then pbType2.Image = PKM.BaseStats.Type(1).Image
            ' Condition values go straight into the bars, so each must lie inside the range that
            ' bar was given.
            pbBeauty.Value = PKM.Condition.Beauty
            pbCool.Value = PKM.Condition.Cool
            pbCute.Value = PKM.Condition.Cute
            pbSheen.Value = PKM.Condition.Sheen
            pbSmart.Value = PKM.Condition.Smart
            pbTough.Value = PKM.Condition.Tough
            lblLevel.Text = "Lv. " & PKM.Level
            lblEXP.Text = PKM.EXP
            lblTNL.Text = PKM.TNL
            ' Condition bytes are shown as a share of 255, so 128 gives 0.502 and prints as 50
            ' percent. Friendship below uses the same scale.
            lblBeauty.Text = (PKM.Condition.Beauty / 255).ToString("p0")
            lblCool.Text = (PKM.Condition.Cool / 255).ToString("p0")
            lblCute.Text = (PKM.Condition.Cute / 255).ToString("p0")
            lblTough.Text = (PKM.Condition.Tough / 255).ToString("p0")
            lblSmart.Text = (PKM.Condition.Smart / 255).ToString("p0")
            lblSheen.Text = (PKM.Condition.Sheen / 255).ToString("p0")
            pbMove1Var.Image = PKM.Moves(0).BattleCategory.Image
            If PKM.Moves(1).Value > 0 Then pbMove2Var.Image = PKM.Moves(1).BattleCategory.Image
            If PKM.Moves(2).Value > 0 Then pbMove3Var.Image = PKM.Moves(2).BattleCategory.Image
            If PKM.Moves(3).Value > 0 Then pbMove4Var.Image = PKM.Moves(3).BattleCategory.Image
            lblMove1PP.Text = PKM.Moves(0).CurrentPP & " / " & PKM.Moves(0).TotalPP
            If PKM.Moves(1).Value > 0 Then lblMove2PP.Text = PKM.Moves(1).CurrentPP & " / " & PKM.Moves(1).TotalPP
            If PKM.Moves(2).Value > 0 Then lblMove3PP.Text = PKM.Moves(2).CurrentPP & " / " & PKM.Moves(2).TotalPP
            If PKM.Moves(3).Value > 0 Then lblMove4PP.Text = PKM.Moves(3).CurrentPP & " / " & PKM.Moves(3).TotalPP
            lblAtkIV.Text = PKM.IVs.Attack
            lblAtkEV.Text = PKM.EVs.Attack
            lblHPIV.Text = PKM.IVs.HP
            lblHPEV.Text = PKM.EVs.HP
            lblDefIV.Text = PKM.IVs.Defense
            lblDefEV.Text = PKM.EVs.Defense
            lblSpdEV.Text = PKM.EVs.Speed
            lblSpdIV.Text = PKM.IVs.Speed
            lblSpAtkEV.Text = PKM.EVs.SpAttack
            lblSpAtkIV.Text = PKM.IVs.SpAttack
            lblSpDefIV.Text = PKM.IVs.SpDefense
            lblSpDefEV.Text = PKM.EVs.SpDefense
            lblHiddenPowerPower.Text = "Power: " & PKM.HiddenPower.Power
            lblHiddenPowerType.Text = "Type: "
            lblWurmpleEvo.Text = ""
            lblFriendship.Text = (PKM.Tameness / 255).ToString("p0")
            pbHiddenPowerType.Image = PKM.HiddenPower.Type.Image
            ' PID is shown twice on two lines, in decimal and in hex; 255 shows as "255" and "FF".
            lblPID.Text = PKM.PID & vbNewLine & Hex(PKM.PID)
            lblSecretID.Text = PKM.Trainer.SID.ToString("00000")
            lblLocation.Text = ""
            ' The marking set is built from two colours, and each of the six shapes supplies its
            ' own image.
            Dim m As PokemonDSLib.PokemonLib._mMarkings
            m = PKM.Markings(Color.Black, Color.Gray)
            pbCircle.Image = m.Circle.Image
            pbSquare.Image = m.Square.Image
            pbTriangle.Image = m.Triangle.Image
            pbHeart.Image = m.Heart.Image
            pbDiamond.Image = m.Diamond.Image
            pbStar.Image = m.Star.Image
            pbStatus.Image = PKM.Status.Image

        Catch ex As Exception
            ' The caption carries Err.Number, which the Catch sets from the caught exception.
            MessageBox.Show(ex.Message, "Error " & Err.Number & ":", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Runs both after a normal finish and after a caught exception. It does not run after the
        ' egg early return, since Return leaves the Sub.
        lblTrainerMemo.Text = PKM.TrainerMemo
    End Sub
#Region "Form events"
    ''' <summary>
    ''' Drop handling is split: DragEnter decides whether a drop is allowed, and DragDrop then loads
    ''' the file.
    ''' </summary>
    Private Sub PKMViewer_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragDrop
        OpenDroppedFile(sender, e)
    End Sub

    Private Sub PKMViewer_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Me.DragEnter
        AcceptFileDrop(sender, e)
    End Sub

    Private Sub PKMViewer_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' The Integer count is used as a Boolean, so any non-zero count passes. Only the form at
        ' index 0 is checked and closed, and only when its name is "ToastForm".
        If Application.OpenForms.Count Then
            If Application.OpenForms.Item(0).Name = "ToastForm" Then
                Application.OpenForms.Item(0).Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Left and Right step through the tabs, wrapping at both ends. With seven tabs, Right on index
    ''' 6 goes to 0 and Left on 0 goes to 6. SuppressKeyPress stops the key from reaching other
    ''' handlers once it is used.
    ''' </summary>
    Private Sub PKMViewer_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim i As Integer
        i = TabControl1.SelectedIndex
        Select Case i
            Case 0
                If e.KeyCode = Keys.Left Then
                    TabControl1.SelectedIndex = (TabControl1.TabCount) - 1
                    e.SuppressKeyPress = True
                End If
            Case (TabControl1.TabCount) - 1
                If e.KeyCode = Keys.Right Then
                    TabControl1.SelectedIndex = 0
                    e.SuppressKeyPress = True
                End If

            Case Else
                If e.KeyCode = Keys.Left Then
                    TabControl1.SelectedIndex -= 1
                    e.SuppressKeyPress = True
                ElseIf e.KeyCode = Keys.Right Then
                    TabControl1.SelectedIndex += 1
                    e.SuppressKeyPress = True
                End If
        End Select

        ' Up moves forward through the folder list and Down moves back, each wrapping at the ends.
        ' dir is True only while a chosen folder's .pkm files are listed.
        If dir Then
            Select Case e.KeyCode
                Case Keys.Up
                    ' Up on the last index wraps to the first file; otherwise the index goes up by
                    ' one and the title gets the new position.
                    If DirPKMIndex = strDIRPKMs.Length - 1 Then
                        strFileName = strDIRPKMs(0)
                        DirPKMIndex = 0
                    Else
                        DirPKMIndex += 1
                        strFileName = strDIRPKMs(DirPKMIndex)
                        Me.Text = Me.Text & " - " & DirPKMIndex & " / " & TotalDirPKMs
                    End If
                    ' Files whose last four characters are ".BIN" in any case are opened in bin
                    ' mode, so "x.bin" passes True and "x.pkm" passes False. The new PKM is then
                    ' shown at once by PKM_Read.
                    PKM = OpenPKMFile(strFileName, UCase(strFileName.Substring(strFileName.Length - 4, 4)) = ".BIN")
                    PKM_Read()
                    e.SuppressKeyPress = True
                Case Keys.Down
                    ' Down on index 0 wraps to the last file; otherwise the index goes down by
                    ' one.
                    If DirPKMIndex = 0 Then
                        strFileName = strDIRPKMs(strDIRPKMs.Length - 1)
                        DirPKMIndex = strDIRPKMs.Length - 1
                    Else
                        DirPKMIndex -= 1
                        strFileName = strDIRPKMs(DirPKMIndex)
                        Me.Text = Me.Text & " - " & DirPKMIndex & " / " & TotalDirPKMs
                    End If
                    PKM = OpenPKMFile(strFileName, UCase(strFileName.Substring(strFileName.Length - 4, 4)) = ".BIN")
                    PKM_Read()
                    e.SuppressKeyPress = True
            End Select
        End If
    End Sub

    Private Sub AcceptFileDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)

        ' Only file-list drops get the Copy effect. Any other data gets None, so the form's
        ' DragDrop does not fire for it.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub


    Private Sub OpenDroppedFile(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs)
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim boolBin As Boolean
            ' Only the first of several dropped files is opened; the rest are ignored.
            strFileName = e.Data.GetData(DataFormats.FileDrop)(0)
            boolBin = (UCase(strFileName.Substring(strFileName.Length - 4, 4)) = ".BIN")
            PKM = OpenPKMFile(strFileName, boolBin)
            PKM_Read()
        End If
    End Sub


    ''' <summary>
    ''' Mirrors the form-level tab wrap but with fixed indices, suppressing the key so the tab
    ''' control does not also move.
    ''' </summary>
    Private Sub TabControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        'turns off selection sound on the tab control
        If TabControl1.SelectedIndex = 0 And e.KeyCode = Keys.Left Then
            ' Index 6 is the last tab, so this wrap is only right with exactly seven tabs.
            ' PKMViewer_KeyDown uses TabCount instead.
            TabControl1.SelectedIndex = 6
            e.SuppressKeyPress = True
        End If
        If TabControl1.SelectedIndex = 6 And e.KeyCode = Keys.Right Then
            TabControl1.SelectedIndex = 0
            e.SuppressKeyPress = True
        End If

    End Sub

    Private Sub btnLoadDir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnLoadDir.Click
        Try
            Dim dirPath As String = ""
            ' The dialog's result is not checked. A cancelled dialog leaves SelectedPath empty,
            ' which the next test treats as no choice.
            Using Fld As New FolderBrowserDialog
                Fld.ShowDialog()
                If Fld.SelectedPath = "" Then
                    Exit Sub
                Else
                    ' dir is set before the file search and turned back off when the folder has no
                    ' .pkm files, so KeyDown never steps through an empty list.
                    dir = True
                    dirPath = Fld.SelectedPath & "\"
                    Dim di As New IO.DirectoryInfo(Fld.SelectedPath)
                    ' Only files directly inside the chosen folder are listed; subfolders are not
                    ' searched.
                    Dim diar1 As IO.FileInfo() = di.GetFiles("*.pkm")
                    If diar1.Length = 0 Then
                        MsgBox("No .pkm files were found in the chosen directory.", MsgBoxStyle.OkOnly, "Error")
                        dir = False
                        Exit Sub
                    End If


                    ' The list is resized to the file count and filled with full paths, folder
                    ' plus "\" plus file name.
                    ReDim strDIRPKMs(diar1.Length - 1)
                    For i = 0 To diar1.Length - 1
                        strDIRPKMs(i) = dirPath & diar1(i).Name

                    Next
                End If
            End Using

            ' Loading always starts at the first file, index 0. With 5 files the title gains " - 0
            ' / 5".
            strFileName = strDIRPKMs(0)
            TotalDirPKMs = strDIRPKMs.Length
            DirPKMIndex = 0

            Me.Text = Me.Text & " - " & DirPKMIndex & " / " & TotalDirPKMs
            ' Same ".BIN" suffix test as the keyboard path, then the first file is shown.
            PKM = OpenPKMFile(strFileName, UCase(strFileName.Substring(strFileName.Length - 4, 4)) = ".BIN")
            PKM_Read()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "Error " & Err.Number & ":")
        End Try
        ' Focus goes back to the form so that later arrow keys are handled by PKMViewer_KeyDown.
        Me.Focus()

    End Sub


    ''' <summary>
    ''' These handlers hand focus back to the form so arrow keys keep driving tab and file
    ''' navigation.
    ''' </summary>
    Private Sub ckMute_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Focus()
    End Sub

    Private Sub ckMute_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Focus()
    End Sub

    Private Sub Button1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Me.Focus()
    End Sub

    Private Sub btnLoadDir_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnLoadDir.MouseUp
        Me.Focus()
    End Sub

#End Region
#Region "Registry File Menu Item"

    ''' <summary>
    ''' Sets the default value of the MenuName key to txtName and the default value of the Command
    ''' key to txtPath, creating either key if needed. A failure, such as denied registry access, is
    ''' shown in full in a message box.
    ''' </summary>
    Private Sub AddMenu(ByVal txtName As String, ByVal txtPath As String)
        Dim reg As RegistryKey = Nothing
        Dim regCommand As RegistryKey = Nothing
        Try
            ' Create the item name and item path
            reg = Registry.ClassesRoot.CreateSubKey(MenuName)
            If reg IsNot Nothing Then reg.SetValue("", txtName)
            regCommand = Registry.ClassesRoot.CreateSubKey(Command)
            If regCommand IsNot Nothing Then regCommand.SetValue("", txtPath)
        Catch ex As Exception
            MessageBox.Show(Me, ex.ToString())
        Finally
            ' Each key is closed in Finally, so a handle opened before an exception is still
            ' released.
            If reg IsNot Nothing Then reg.Close()
            If regCommand IsNot Nothing Then regCommand.Close()
        End Try
    End Sub
#End Region
#End Region
End Class
