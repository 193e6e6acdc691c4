' Declares the PKMViewer form's child controls as fields: labels, picture boxes, progress bars,
' group boxes and tab pages. Each field is Friend WithEvents, so any code in the same assembly can
' reach it, and a method with a Handles clause on a field stays attached to whatever control the
' field currently holds. Because the class is Partial, these declarations merge at compile time
' with the form's other parts, and any part that names a base class must agree with Form.
Partial Public Class PKMViewer
    Inherits System.Windows.Forms.Form
#Region "Form Controls"
    ''' <summary>
    ''' Assigning a new control to a WithEvents field moves Handles-clause handlers from the old
    ''' instance to the new one. The assignment does not remove the old control from any Controls
    ''' collection.
    ''' </summary>
    Friend WithEvents pbSprite As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSpdEV As System.Windows.Forms.Label
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSpDefEV As System.Windows.Forms.Label
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSpAtkEV As System.Windows.Forms.Label
    Friend WithEvents GroupBox45 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDefEV As System.Windows.Forms.Label
    Friend WithEvents GroupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents lblAtkEV As System.Windows.Forms.Label
    Friend WithEvents GroupBox47 As System.Windows.Forms.GroupBox
    Friend WithEvents lblHPEV As System.Windows.Forms.Label
    ''' <summary>
    ''' A TabPage is shown only after it is added to a TabControl's TabPages collection. Declaring
    ''' the field does not place it on the form.
    ''' </summary>
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCMove1Name As System.Windows.Forms.Label
    Friend WithEvents lblContestMoves1 As System.Windows.Forms.Label
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox41 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A Label displays only the string in its Text property, so any number must be converted to a
    ''' string before it is assigned.
    ''' </summary>
    Friend WithEvents lblSpdIV As System.Windows.Forms.Label
    Friend WithEvents GroupBox40 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSpDefIV As System.Windows.Forms.Label
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSpAtkIV As System.Windows.Forms.Label
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents lblDefIV As System.Windows.Forms.Label
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents lblAtkIV As System.Windows.Forms.Label
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents lblHPIV As System.Windows.Forms.Label
    Friend WithEvents lblCMove2Name As System.Windows.Forms.Label
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents lblBeauty As System.Windows.Forms.Label
    ''' <summary>
    ''' ProgressBar.Value must lie between Minimum and Maximum, which are 0 and 100 by default. For
    ''' example, assigning 255 under the default bounds throws ArgumentOutOfRangeException, so
    ''' either Maximum is raised first or the value is clamped.
    ''' </summary>
    Friend WithEvents pbBeauty As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents lblContestMoves2 As System.Windows.Forms.Label
    Friend WithEvents lblCute As System.Windows.Forms.Label
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents pbCute As System.Windows.Forms.ProgressBar
    Friend WithEvents lblTough As System.Windows.Forms.Label
    Friend WithEvents lblSmart As System.Windows.Forms.Label
    Friend WithEvents pbSmart As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCool As System.Windows.Forms.Label
    Friend WithEvents pbCool As System.Windows.Forms.ProgressBar
    Friend WithEvents lblCMove4Name As System.Windows.Forms.Label
    Friend WithEvents lblCMove3Name As System.Windows.Forms.Label
    Friend WithEvents lblContestMoves3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents lblContestMoves4 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents lblHometown As System.Windows.Forms.Label
    Friend WithEvents lblWurmpleEvo As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Setting PictureBox.Image to Nothing leaves an empty box, so an icon can be cleared without
    ''' changing Visible.
    ''' </summary>
    Friend WithEvents pbStatus As System.Windows.Forms.PictureBox
    Friend WithEvents pbPKRSBig As System.Windows.Forms.PictureBox
    Friend WithEvents pbPKRS As System.Windows.Forms.PictureBox
    Friend WithEvents pbShiny As System.Windows.Forms.PictureBox
    Friend WithEvents pbGender As System.Windows.Forms.PictureBox
    Friend WithEvents lblLevel As System.Windows.Forms.Label
    Friend WithEvents lblNickName As System.Windows.Forms.Label
    Friend WithEvents pbBall As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The order of these declarations has no effect on layout or tab order. Those come from
    ''' control properties and from the order in which controls are added to their parents.
    ''' </summary>
    Friend WithEvents pbDiamond As System.Windows.Forms.PictureBox
    Friend WithEvents pbStar As System.Windows.Forms.PictureBox
    Friend WithEvents pbHeart As System.Windows.Forms.PictureBox
    Friend WithEvents pbSquare As System.Windows.Forms.PictureBox
    Friend WithEvents pbTriangle As System.Windows.Forms.PictureBox
    Friend WithEvents pbCircle As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox48 As System.Windows.Forms.GroupBox
    Friend WithEvents pbHiddenPowerType As System.Windows.Forms.PictureBox
    Friend WithEvents lblHiddenPowerPower As System.Windows.Forms.Label
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Because these fields are Friend, renaming or removing one also breaks any code elsewhere in
    ''' the assembly that refers to it by name.
    ''' </summary>
    Friend WithEvents lblHiddenPowerType As System.Windows.Forms.Label
#End Region
End Class
