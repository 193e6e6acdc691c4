Imports PokemonDSLib

''' <summary>
''' Example: shows box 1 of the Diamond/Pearl save given on the command line in the library's
''' StorageBoxControl. Drag a creature onto another slot to move or swap it.
''' </summary>
Public Class frmBox
    Inherits Form

    Public Sub New()
        Text = "Storage box example"
        PokemonLib.InitializeDictionaries()
        Dim save As PokemonLib.DPSaveFile = PokemonLib.OpenSaveFile(My.Application.CommandLineArgs(0), False)
        Dim box As New StorageBoxControl(save.StorageBoxes(0))
        Controls.Add(box)
        ClientSize = box.Size
    End Sub
End Class
