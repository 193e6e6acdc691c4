<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstSpecies = New System.Windows.Forms.ComboBox
        Me.btnNext = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lstSpecies
        '
        Me.lstSpecies.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.lstSpecies.Location = New System.Drawing.Point(12, 12)
        Me.lstSpecies.Name = "lstSpecies"
        Me.lstSpecies.Size = New System.Drawing.Size(180, 21)
        Me.lstSpecies.TabIndex = 0
        '
        'btnNext
        '
        Me.btnNext.Location = New System.Drawing.Point(117, 45)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 1
        Me.btnNext.Text = "&Next >"
        '
        'frmMain
        '
        Me.AcceptButton = Me.btnNext
        Me.ClientSize = New System.Drawing.Size(204, 80)
        Me.Controls.Add(Me.lstSpecies)
        Me.Controls.Add(Me.btnNext)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "Pokémon Species"
        Me.ResumeLayout(False)
    End Sub
    Friend WithEvents lstSpecies As System.Windows.Forms.ComboBox
    Friend WithEvents btnNext As System.Windows.Forms.Button
End Class
