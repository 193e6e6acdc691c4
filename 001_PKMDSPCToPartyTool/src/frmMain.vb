' Loads a Pokémon file picked by the user, shows its species number, nickname, trainer, held item,
' images and types, then writes it back in the Generation_4_Party or Generation_4 size format.
' Load and save both pass the library a flag that is true when the file name ends in .BIN, in any
' letter case.
Imports PokemonDSLib

Public Class frmMain
    Dim PKM As PokemonLib.Pokemon = Nothing

    Private Sub btnLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad.Click
        If fileOpen.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        If fileOpen.FileName = "" Then Exit Sub

        ' The last four characters are upper-cased, so "mon.bin" gives ".BIN" and a true flag.
        PKM = PokemonLib.OpenPKMFile(fileOpen.FileName, UCase(fileOpen.FileName.Substring(fileOpen.FileName.Length - 4, 4)) = ".BIN")
        ' Cleared first because the second type image is only set below, so an earlier file's
        ' image would otherwise remain.
        Me.pbType2.Image = Nothing

        lblOut.Text = "# " & PKM.Species.ID.ToString("000") & vbCrLf
        lblOut.Text &= PKM.Nickname & " (" & PKM.Species.Name & ")" & vbCrLf
        lblOut.Text &= "OT: " & PKM.Trainer.Name & " #" & PKM.Trainer.ID.ToString("00000") & vbCrLf
        lblOut.Text &= "Item: "
        If PKM.Item.Value > 0 Then
            lblOut.Text &= PKM.Item.Name & vbCrLf
        Else
            lblOut.Text &= "None" & vbCrLf
        End If

        Me.pbSprite.Image = PKM.Sprite
        Me.pbIcon.Image = PKM.BoxIcon
        Me.pbType1.Image = PKM.BaseStats.Type(0).Image
        If PKM.BaseStats.Type(0).Value <> PKM.BaseStats.Type(1).Value Then Me.pbType2.Image = PKM.BaseStats.Type(1).Image
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Saving does nothing until a file has been loaded.
        If PKM Is Nothing Then Exit Sub
        Me.saveFile.FileName = PKM.Species.Name
        If saveFile.ShowDialog = Windows.Forms.DialogResult.Cancel Then Exit Sub
        If saveFile.FileName = "" Then Exit Sub

        ' The radio button picks the party or non-party size format.
        If rdParty.Checked = True Then
            PKM.Export(saveFile.FileName, UCase(saveFile.FileName.Substring(saveFile.FileName.Length - 4, 4)) = ".BIN", PokemonLib.PKM_Size_Formats.Generation_4_Party)
        Else
            PKM.Export(saveFile.FileName, UCase(saveFile.FileName.Substring(saveFile.FileName.Length - 4, 4)) = ".BIN", PokemonLib.PKM_Size_Formats.Generation_4)
        End If
    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        PokemonDSLib.PokemonLib.InitializeDictionaries()
    End Sub
End Class
