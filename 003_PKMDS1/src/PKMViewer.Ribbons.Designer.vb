Partial Class PKMViewer
    Inherits System.Windows.Forms.Form


    Friend WithEvents pbRib12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib9 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib2 As System.Windows.Forms.PictureBox
    Friend WithEvents toolTipInfo As System.Windows.Forms.ToolTip
    Friend WithEvents pbRib39 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib68 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib67 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib66 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib65 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib64 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib63 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib62 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib61 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib60 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib59 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib58 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib57 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib56 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib55 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib54 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib53 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib52 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib51 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib50 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib49 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib48 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib47 As System.Windows.Forms.PictureBox
    Friend WithEvents pbRib46 As System.Windows.Forms.PictureBox
End Class
