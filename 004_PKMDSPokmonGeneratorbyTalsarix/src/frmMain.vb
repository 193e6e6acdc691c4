Imports PokemonDSLib

''' <summary>
''' The wizard's first step and its driver: pick the species, then Next takes the one creature
''' through origins, trainer and moves, and ends on the output.
''' </summary>
Public Class frmMain
    Public PKM As New PokemonLib.Pokemon
    Public theOrigins As PokemonLib.mOrigins

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        PokemonLib.InitializeDictionaries()
        For species As Integer = 1 To PokemonLib.dPKMSpecies.Keys.Last
            lstSpecies.Items.Add(PokemonLib.dPKMSpecies(species)(0))
        Next
        lstSpecies.SelectedIndex = 0
    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNext.Click
        PKM.Species = New PokemonLib.mSpecies(lstSpecies.SelectedIndex + 1)
        PKM.Nickname = UCase(PKM.Species.Name)
        dlgOrigins.PKM = PKM
        If dlgOrigins.ShowDialog() <> DialogResult.OK Then Return
        theOrigins = PKM.Origins
        dlgTrainer.PKM = PKM
        If dlgTrainer.ShowDialog() <> DialogResult.OK Then Return
        If dlgMoves.ShowDialog() <> DialogResult.OK Then Return
        frmOutput.Show()
    End Sub
End Class
