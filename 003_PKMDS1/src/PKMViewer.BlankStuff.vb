' Resets the PKMViewer form to an empty display so that nothing from the previously shown record
' survives into the next one. BlankStuff works directly on the form's controls: it restores the
' two progress bars to a fixed 0..10 range at zero, blanks label text and picture box images, and
' zeroes the contest progress bars. The 80 ribbon picture boxes are reached twice: once by name
' lookup to drop their images, and once by direct reference to reset their Tag values. The file
' also declares some of the ribbon picture boxes, a group box, the ribbon count label and a shared
' string field used by the partial class.
Imports System.Drawing

Partial Public Class PKMViewer
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so handlers elsewhere in the partial class can attach to these ribbon
    ''' boxes through Handles clauses.
    ''' </summary>
    Friend WithEvents pbRib45 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib44 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib43 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib42 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib41 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib40 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib80 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib79 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib78 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib77 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib76 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib75 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib74 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib73 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib72 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib71 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib70 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib69 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox55 As System.Windows.Forms.GroupBox
    Friend WithEvents lblRibCount As System.Windows.Forms.Label

    ''' <summary>
    ''' Shared, so a single value is held for every PKMViewer instance rather than one per form.
    ''' </summary>
    Private Shared strMusic As String = ""

    Private Sub BlankStuff()
        'Clear stuff from previous files

        '---MAIN TAB----
        pbTNL.Maximum = 10
        pbTNL.Minimum = 0
        pbTNL.Value = 0

        pbHP.Maximum = 10
        pbHP.Minimum = 0
        pbHP.Value = 0

        lblHeldItem.Text = ""
        pbStatus.Image = Nothing
        pbShiny.Image = Nothing
        pbItem.Image = Nothing
        pbSprite.Image = Nothing

        lblCMove1Name.Text = ""
        lblCMove2Name.Text = ""
        lblCMove3Name.Text = ""
        lblCMove4Name.Text = ""

        ' Each ribbon box is found by building its name, for example i = 7 gives "pbRib7". Every
        ' name from pbRib1 to pbRib80 must resolve to a PictureBox, because TryCast yields Nothing
        ' for anything else and the .Image access would then throw a NullReferenceException.
        For i As Integer = 1 To 80
            TryCast(GetControlByName("pbRib" & i.ToString), PictureBox).Image = Nothing
        Next

        ' Tags are reset to an empty string rather than Nothing, so any later code that reads a
        ' ribbon's Tag as text gets "" for every slot until a new record fills it.
        pbRib1.Tag = ""
        pbRib2.Tag = ""
        pbRib3.Tag = ""
        pbRib4.Tag = ""
        pbRib5.Tag = ""
        pbRib6.Tag = ""
        pbRib7.Tag = ""
        pbRib8.Tag = ""
        pbRib9.Tag = ""
        pbRib10.Tag = ""
        pbRib11.Tag = ""
        pbRib12.Tag = ""
        pbRib13.Tag = ""
        pbRib14.Tag = ""
        pbRib15.Tag = ""
        pbRib16.Tag = ""
        pbRib17.Tag = ""
        pbRib18.Tag = ""
        pbRib19.Tag = ""
        pbRib20.Tag = ""
        pbRib21.Tag = ""
        pbRib22.Tag = ""
        pbRib23.Tag = ""
        pbRib24.Tag = ""
        pbRib25.Tag = ""
        pbRib26.Tag = ""
        pbRib27.Tag = ""
        pbRib28.Tag = ""
        pbRib29.Tag = ""
        pbRib30.Tag = ""
        pbRib31.Tag = ""
        pbRib32.Tag = ""
        pbRib33.Tag = ""
        pbRib34.Tag = ""
        pbRib35.Tag = ""
        pbRib36.Tag = ""
        pbRib37.Tag = ""
        pbRib38.Tag = ""
        pbRib39.Tag = ""
        pbRib40.Tag = ""
        pbRib41.Tag = ""
        pbRib42.Tag = ""
        pbRib43.Tag = ""
        pbRib44.Tag = ""
        pbRib45.Tag = ""
        pbRib46.Tag = ""
        pbRib47.Tag = ""
        pbRib48.Tag = ""
        pbRib49.Tag = ""
        pbRib50.Tag = ""
        pbRib51.Tag = ""
        pbRib52.Tag = ""
        pbRib53.Tag = ""
        pbRib54.Tag = ""
        pbRib55.Tag = ""
        pbRib56.Tag = ""
        pbRib57.Tag = ""
        pbRib58.Tag = ""
        pbRib59.Tag = ""
        pbRib60.Tag = ""
        pbRib61.Tag = ""
        pbRib62.Tag = ""
        pbRib63.Tag = ""
        pbRib64.Tag = ""
        pbRib65.Tag = ""
        pbRib66.Tag = ""
        pbRib67.Tag = ""
        pbRib68.Tag = ""
        pbRib69.Tag = ""
        pbRib70.Tag = ""
        pbRib71.Tag = ""
        pbRib72.Tag = ""
        pbRib73.Tag = ""
        pbRib74.Tag = ""
        pbRib75.Tag = ""
        pbRib76.Tag = ""
        pbRib77.Tag = ""
        pbRib78.Tag = ""
        pbRib79.Tag = ""
        pbRib80.Tag = ""
        ' Cleared together with the ribbon images and tags, so the count can't disagree with the
        ' empty ribbon grid.
        lblRibCount.Text = ""

        lblAbility.Text = ""
        lblAttack.Text = ""

        lblContestMoves1.Text = ""
        lblContestMoves2.Text = ""
        lblContestMoves3.Text = ""
        lblContestMoves4.Text = ""

        lblDefense.Text = ""
        lblHP.Text = ""
        pbCircle.Image = Nothing
        pbDiamond.Image = Nothing
        pbHeart.Image = Nothing
        pbStar.Image = Nothing
        pbSquare.Image = Nothing
        pbTriangle.Image = Nothing
        lblMoves1.Text = ""
        lblMoves2.Text = ""
        lblMoves3.Text = ""
        lblMoves4.Text = ""
        lblMove1Name.Text = ""
        lblMove1Pwr.Text = ""
        lblMove1Acc.Text = ""
        pbMove1Type.Image = Nothing
        lblMove2Name.Text = ""
        lblMove2Pwr.Text = ""
        lblMove2Acc.Text = ""
        pbMove2Type.Image = Nothing
        lblMove3Name.Text = ""
        lblMove3Pwr.Text = ""
        lblMove3Acc.Text = ""
        pbMove3Type.Image = Nothing
        lblMove4Name.Text = ""
        lblMove4Pwr.Text = ""
        lblMove4Acc.Text = ""
        pbMove4Type.Image = Nothing
        lblName.Text = ""
        lblNickName.Text = ""
        ' Only the colour of the original-trainer label is restored to black here. Its text is
        ' left as it was.
        lblOT.ForeColor = Color.Black
        lblSpAtk.Text = ""
        lblSpDef.Text = ""
        lblSpeed.Text = ""
        lblTrainerMemo.Text = ""
        pbType1.Image = Nothing
        pbType2.Image = Nothing
        ' Only Value is reset on the contest bars, without touching their range, so 0 must already
        ' lie within each bar's Minimum..Maximum or the setter throws.
        pbBeauty.Value = 0
        pbCool.Value = 0
        pbCute.Value = 0
        pbGender.Image = Nothing
        pbPKRS.Image = Nothing
        pbSheen.Value = 0
        pbShiny.Image = Nothing
        pbSmart.Value = 0
        pbTough.Value = 0
        lblLevel.Text = ""
        lblEXP.Text = ""
        lblTNL.Text = ""
        lblBeauty.Text = ""
        lblCool.Text = ""
        lblCute.Text = ""
        lblTough.Text = ""
        lblSmart.Text = ""
        lblSheen.Text = ""
        ' The move category boxes are cleared through ImageLocation here and through Image at the
        ' end of the method. Resetting both means neither a loaded file path nor a directly
        ' assigned picture is left behind.
        pbMove1Var.ImageLocation = Nothing
        pbMove2Var.ImageLocation = Nothing
        pbMove3Var.ImageLocation = Nothing
        pbMove4Var.ImageLocation = Nothing
        lblMove1PP.Text = ""
        lblMove2PP.Text = ""
        lblMove3PP.Text = ""
        lblMove4PP.Text = ""
        lblAtkIV.Text = ""
        lblAtkEV.Text = ""
        lblHPIV.Text = ""
        lblHPEV.Text = ""
        lblDefIV.Text = ""
        lblDefEV.Text = ""
        lblSpdEV.Text = ""
        lblSpdIV.Text = ""
        lblSpAtkEV.Text = ""
        lblSpAtkIV.Text = ""
        lblSpDefIV.Text = ""
        lblSpDefEV.Text = ""
        lblHometown.Text = ""
        lblHiddenPowerPower.Text = ""
        lblHiddenPowerType.Text = ""
        lblWurmpleEvo.Text = ""
        lblFriendship.Text = ""
        pbHiddenPowerType.Image = Nothing
        lblCountry.Text = ""
        lblPID.Text = ""
        lblSecretID.Text = ""
        lblLocation.Text = ""
        pbMove1Var.Image = Nothing
        pbMove2Var.Image = Nothing
        pbMove3Var.Image = Nothing
        pbMove4Var.Image = Nothing
    End Sub

End Class
