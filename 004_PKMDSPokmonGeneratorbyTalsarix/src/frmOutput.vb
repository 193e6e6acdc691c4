''' <summary>
''' Shows a generated Pokémon from the main form for export, either as a saved file or as a cheat
''' code that is rebuilt whenever an option on the form changes. On load it closes the main form,
''' selects the first PC box and presets the language and game radio buttons from the Pokémon's
''' recorded country and hometown. Each checkbox, radio button, box list and slot spinner handler
''' calls GetARDSCode, which reads the current form state, passes it with the shared Pokémon to
''' ARDSManager.PKMToARDS and writes the result into txtCode. Closing the form asks for confirmation
''' first.
''' </summary>
Public Class frmOutput

    ''' <summary>
    ''' Shared field set once from frmMain.PKM when the class's shared fields initialise, so this
    ''' form keeps its own reference to the Pokémon even after frmMain is closed on load.
    ''' </summary>
    Public Shared PKM As PokemonDSLib.PokemonLib.Pokemon = frmMain.PKM

    Private Sub frmOutput_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Cancel becomes True only when the user answers No; answering Yes lets the close go
        ' ahead.
        e.Cancel = MessageBox.Show("Cancel the Pokémon generation process and lose unsaved data?", "Cancel", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No
    End Sub

    Private Sub frmOutput_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The Pokémon was already taken into the shared PKM field, so closing the main form here
        ' does not remove it from this form.
        frmMain.Close()
        ' Setting the index raises lstBox_SelectedIndexChanged, so a first code is built now; each
        ' radio button checked below rebuilds it again.
        lstBox.SelectedIndex = 0

        ' A country with no matching case leaves every language button unchecked, and GetARDSCode
        ' then keeps gameRegion at its enum default.
        Select Case PKM.Origins.Country.Value
            Case PokemonDSLib.PokemonLib.Countries.English
                rdENG.Checked = True
            Case PokemonDSLib.PokemonLib.Countries.Japanese
                rdJAP.Checked = True
            Case PokemonDSLib.PokemonLib.Countries.French
                rdFRA.Checked = True
            Case PokemonDSLib.PokemonLib.Countries.German
                rdGER.Checked = True
            Case PokemonDSLib.PokemonLib.Countries.Italian
                rdITA.Checked = True
            Case PokemonDSLib.PokemonLib.Countries.Spanish
                rdSPA.Checked = True
            Case PokemonDSLib.PokemonLib.Countries.Korean
                rdKOR.Checked = True
        End Select
        ' Only Diamond, Pearl and Platinum are mapped; any other hometown leaves the game buttons
        ' as they are.
        Select Case PKM.Origins.Hometown.Value
            Case PokemonDSLib.PokemonLib.Hometowns.Diamond
                rdDiamond.Checked = True
            Case PokemonDSLib.PokemonLib.Hometowns.Pearl
                rdPearl.Checked = True
            Case PokemonDSLib.PokemonLib.Hometowns.Platinum
                rdPlatinum.Checked = True
        End Select
    End Sub

    Private Sub btnSaveFile_Click(sender As Object, e As EventArgs) Handles btnSaveFile.Click

        With Me.saveFile
            ' Proposes the species name as the default file name.
            .FileName = PKM.Species.Name
            If .ShowDialog() = Windows.Forms.DialogResult.Cancel Then Exit Sub
            ' Guards against an empty name even after the dialog returns OK.
            If .FileName = "" Then Exit Sub
        End With

        ' The second argument is True only when the last four characters, uppercased, equal
        ' ".BIN": "Pikachu.bin" gives True, "Pikachu.pkm" gives False. The size format is always
        ' Generation 4.
        PKM.Export(saveFile.FileName, UCase(saveFile.FileName.Substring(saveFile.FileName.Length - 4, 4)) = ".BIN", PokemonDSLib.PokemonLib.PKM_Size_Formats.Generation_4)
    End Sub

    Private Sub ckA_CheckedChanged(sender As Object, e As EventArgs) Handles ckA.CheckedChanged
        ' This handler and the ones below do no work of their own; any toggle rebuilds the whole
        ' code from the full form state.
        GetARDSCode()
    End Sub

    Private Sub ckB_CheckedChanged(sender As Object, e As EventArgs) Handles ckB.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub ckX_CheckedChanged(sender As Object, e As EventArgs) Handles ckX.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub ckY_CheckedChanged(sender As Object, e As EventArgs) Handles ckY.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub ckL_CheckedChanged(sender As Object, e As EventArgs) Handles ckL.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub ckR_CheckedChanged(sender As Object, e As EventArgs) Handles ckR.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub ckStart_CheckedChanged(sender As Object, e As EventArgs) Handles ckStart.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub ckSelect_CheckedChanged(sender As Object, e As EventArgs) Handles ckSelect.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdJAP_CheckedChanged(sender As Object, e As EventArgs) Handles rdJAP.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdENG_CheckedChanged(sender As Object, e As EventArgs) Handles rdENG.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdGER_CheckedChanged(sender As Object, e As EventArgs) Handles rdGER.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdITA_CheckedChanged(sender As Object, e As EventArgs) Handles rdITA.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdDiamond_CheckedChanged(sender As Object, e As EventArgs) Handles rdDiamond.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdPearl_CheckedChanged(sender As Object, e As EventArgs) Handles rdPearl.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdPlatinum_CheckedChanged(sender As Object, e As EventArgs) Handles rdPlatinum.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdHeartGold_CheckedChanged(sender As Object, e As EventArgs) Handles rdHeartGold.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdSoulSilver_CheckedChanged(sender As Object, e As EventArgs) Handles rdSoulSilver.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdLeafGreen_CheckedChanged(sender As Object, e As EventArgs) Handles rdLeafGreen.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdFireRed_CheckedChanged(sender As Object, e As EventArgs) Handles rdFireRed.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdEmerald_CheckedChanged(sender As Object, e As EventArgs) Handles rdEmerald.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdSapphire_CheckedChanged(sender As Object, e As EventArgs) Handles rdSapphire.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdRuby_CheckedChanged(sender As Object, e As EventArgs) Handles rdRuby.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdKOR_CheckedChanged(sender As Object, e As EventArgs) Handles rdKOR.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdSPA_CheckedChanged(sender As Object, e As EventArgs) Handles rdSPA.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub rdFRA_CheckedChanged(sender As Object, e As EventArgs) Handles rdFRA.CheckedChanged
        GetARDSCode()
    End Sub

    Private Sub lstBox_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstBox.SelectedIndexChanged
        GetARDSCode()
    End Sub

    Private Sub numSlot_ValueChanged(sender As Object, e As EventArgs) Handles numSlot.ValueChanged
        GetARDSCode()
    End Sub

    ''' <summary>
    ''' Builds a fresh ARDSManager on each call and turns the current form choices plus PKM into
    ''' cheat code text.
    ''' </summary>
    Public Sub GetARDSCode()
        Try
            Dim manager As PokemonDSLib.PokemonLib.ARDSManager = New PokemonDSLib.PokemonLib.ARDSManager

            Dim game As PokemonDSLib.PokemonLib.ARDSManager.Games
            ' Select Case True takes the first checked button in this order. Only Diamond, Pearl
            ' and Platinum set game; with HeartGold, SoulSilver or an older game checked, game
            ' keeps its enum default.
            Select Case True
                Case rdDiamond.Checked
                    game = PokemonDSLib.PokemonLib.ARDSManager.Games.Diamond
                Case rdPearl.Checked
                    game = PokemonDSLib.PokemonLib.ARDSManager.Games.Pearl
                Case rdPlatinum.Checked
                    game = PokemonDSLib.PokemonLib.ARDSManager.Games.Platinum
            End Select

            ' Starts with all 16 bits set; each checked key clears one bit: A bit 0, B bit 1,
            ' Select bit 2, Start bit 3, R bit 8, L bit 9, X bit 10, Y bit 11. For example, with A
            ' and Start checked, &HFFFF And &HFFFE And &HFFF7 gives &HFFF6.
            Dim buttons As PokemonDSLib.PokemonLib.ARDSManager.DSButtons = &HFFFF
            If ckA.Checked Then buttons = buttons And &HFFFE
            If ckB.Checked Then buttons = buttons And &HFFFD
            If ckX.Checked Then buttons = buttons And &HFBFF
            If ckY.Checked Then buttons = buttons And &HF7FF
            If ckL.Checked Then buttons = buttons And &HFDFF
            If ckR.Checked Then buttons = buttons And &HFEFF
            If ckStart.Checked Then buttons = buttons And &HFFF7
            If ckSelect.Checked Then buttons = buttons And &HFFFB

            Dim gameRegion As PokemonDSLib.PokemonLib.Countries
            ' The first checked language button wins; with none checked, gameRegion keeps its enum
            ' default.
            Select Case True
                Case rdENG.Checked
                    gameRegion = PokemonDSLib.PokemonLib.Countries.English
                Case rdGER.Checked
                    gameRegion = PokemonDSLib.PokemonLib.Countries.German
                Case rdJAP.Checked
                    gameRegion = PokemonDSLib.PokemonLib.Countries.Japanese
                Case rdKOR.Checked
                    gameRegion = PokemonDSLib.PokemonLib.Countries.Korean
                Case rdFRA.Checked
                    gameRegion = PokemonDSLib.PokemonLib.Countries.French
                Case rdSPA.Checked
                    gameRegion = PokemonDSLib.PokemonLib.Countries.Spanish
                Case rdITA.Checked
                    gameRegion = PokemonDSLib.PokemonLib.Countries.Italian
            End Select

            ' The target is always the PC boxes, never any other save area.
            Dim saveArea As PokemonDSLib.PokemonLib.ARDSManager.PKMSaveAreas = PokemonDSLib.PokemonLib.ARDSManager.PKMSaveAreas.PC_Boxes
            ' The list index is used directly as the box, so the first list entry is box 0.
            Dim pcBox As PokemonDSLib.PokemonLib.PCBoxes = lstBox.SelectedIndex
            ' The spinner counts from 1 on screen, but slots are zero-based: a spinner value of 1
            ' becomes slot 0.
            Dim pcSlot As PokemonDSLib.PokemonLib.PCSlots = numSlot.Value - 1

            ' The generated text replaces whatever txtCode held before.
            txtCode.Text = manager.PKMToARDS(PKM, buttons, game, gameRegion, saveArea, pcBox, pcSlot, 0)
        Catch ex As Exception
            ' Any exception while building the code clears the text box and shows no error
            ' message.
            txtCode.Text = ""
        End Try
    End Sub

End Class
