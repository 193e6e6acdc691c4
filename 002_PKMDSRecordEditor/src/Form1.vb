Imports PokemonDSLib.PokemonLib

Public Class Form1

    ''' <summary>
    ''' S is typed Object, so GeneralBlock, SaveData and their fields are resolved only at run time.
    ''' A wrong member name shows up as a runtime error, not a build error.
    ''' </summary>
    Dim S As New Object

    Private Sub LoadToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadToolStripMenuItem.Click

        If fileOpen.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Return
        End If
        ' Stops here if the dialog returns an empty file name.
        If fileOpen.FileName = "" Then Return

        If IO.File.Exists(fileOpen.FileName) = False Then
            Return
        End If

        Try
            'Opens file, if it can't open it.... try to use backups.

            S = OpenSaveFile(fileOpen.FileName, False)

        Catch ex As Exception 'If something goes wrong

            'Tries to open file using Backups instead of normal file
            MsgBox(ex.Message)
            Try
                S = OpenSaveFile(fileOpen.FileName, True)
            Catch ex2 As Exception
                MsgBox(ex2.Message)
            End Try


        Finally
            ' Runs after either open attempt, so the form is refilled from whatever save S holds when
            ' the block ends.
            If TypeOf S Is DPSaveFile Then SetFormProperties()
        End Try


    End Sub

    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        If saveFile.ShowDialog() = Windows.Forms.DialogResult.Cancel Then
            Return
        End If
        If saveFile.FileName = "" Then Return

        ' Save only overwrites a file that already exists. A new name typed in the dialog returns
        ' without writing anything.
        If IO.File.Exists(saveFile.FileName) = False Then
            Return
        End If

        If TypeOf S Is DPSaveFile Then S.SaveData(saveFile.FileName)
    End Sub

    ''' <summary>
    ''' Runs once before the form is shown. numUnderground, numSpheres, numFossils, numGifts,
    ''' numTrapsHit, numTrapsTrigger and numFlags get a Maximum of UInt32.MaxValue (4294967295). The
    ''' other counters keep the designer's 65535.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitializeDictionaries()

        'Set Form Properties
        numUnderground.Maximum = UInt32.MaxValue
        numSpheres.Maximum = UInt32.MaxValue
        numFossils.Maximum = UInt32.MaxValue
        numGifts.Maximum = UInt32.MaxValue
        numTrapsHit.Maximum = UInt32.MaxValue
        numTrapsTrigger.Maximum = UInt32.MaxValue
        numFlags.Maximum = UInt32.MaxValue

    End Sub

    ''' <summary>
    ''' Fills every counter from S.GeneralBlock and then unlocks the controls. Setting Value raises
    ''' ValueChanged, so each field is written back to S unchanged. A NumericUpDown throws if Value
    ''' is set above its Maximum, so Form1_Load must raise the limits before this runs.
    ''' </summary>
    Sub SetFormProperties()
        Dim temp = S.GeneralBlock
        numBatPts.Value = temp.trBatPoints
        numCWiFiBat.Value = temp.trCnsWFBatWins
        numWiFiBat.Value = temp.trWFBatWins
        numCLinkBat.Value = temp.trCnsLnkMultBatWins
        numFlags.Value = temp.trFlagsCapt
        numSnglBat.Value = temp.trSnglBatWins
        numCSnglBat.Value = temp.trCnsSnglBatWins
        numDblBat.Value = temp.trDblBatWins
        numCDblBat.Value = temp.trCnsDblBatWins
        numMultBat.Value = temp.trMultBatWins
        numCMultBat.Value = temp.trCnsMultBatWins
        numLinkBat.Value = temp.trLnkMultBatWins
        numUnderground.Value = temp.trPlysMetUndgd
        numSpheres.Value = temp.trSphrsObtnd
        numFossils.Value = temp.trFossObtnd
        numGifts.Value = temp.trGiftsGvn
        numTrapsHit.Value = temp.trTrapsHit
        numTrapsTrigger.Value = temp.trTrapsTrgr

        ' The designer creates every control disabled. They are enabled only here, after a save is
        ' loaded, so the user cannot edit a counter before S holds a save.
        numBatPts.Enabled = True
        numCWiFiBat.Enabled = True
        numWiFiBat.Enabled = True
        numCLinkBat.Enabled = True
        numFlags.Enabled = True
        numSnglBat.Enabled = True
        numCSnglBat.Enabled = True
        numDblBat.Enabled = True
        numCDblBat.Enabled = True
        numMultBat.Enabled = True
        numCMultBat.Enabled = True
        numLinkBat.Enabled = True
        numUnderground.Enabled = True
        numSpheres.Enabled = True
        numFossils.Enabled = True
        numGifts.Enabled = True
        numTrapsHit.Enabled = True
        numTrapsTrigger.Enabled = True
        temp = Nothing
    End Sub

    Private Sub numBatPts_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numBatPts.ValueChanged
        ' sender.Value is a Decimal and is converted at run time to the field's type. Its range is
        ' limited by the control's Maximum.
        S.GeneralBlock.trBatPoints = sender.Value
    End Sub

    Private Sub numCWiFiBat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCWiFiBat.ValueChanged
        S.GeneralBlock.trCnsWFBatWins = sender.Value
    End Sub

    Private Sub numWiFiBat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numWiFiBat.ValueChanged
        S.GeneralBlock.trWFBatWins = sender.Value
    End Sub

    Private Sub numCLinkBat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCLinkBat.ValueChanged
        S.GeneralBlock.trCnsLnkMultBatWins = sender.Value
    End Sub

    Private Sub numFlags_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numFlags.ValueChanged
        S.GeneralBlock.trFlagsCapt = sender.Value
    End Sub

    Private Sub numSnglBat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSnglBat.ValueChanged
        S.GeneralBlock.trSnglBatWins = sender.Value
    End Sub

    Private Sub numCSnglBat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCSnglBat.ValueChanged
        S.GeneralBlock.trCnsSnglBatWins = sender.Value
    End Sub

    Private Sub numDblBat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numDblBat.ValueChanged
        S.GeneralBlock.trDblBatWins = sender.Value
    End Sub

    Private Sub numCDblBat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCDblBat.ValueChanged
        S.GeneralBlock.trCnsDblBatWins = sender.Value
    End Sub

    Private Sub numMultBat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMultBat.ValueChanged
        S.GeneralBlock.trMultBatWins = sender.Value
    End Sub

    Private Sub numCMultBat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numCMultBat.ValueChanged
        S.GeneralBlock.trCnsMultBatWins = sender.Value
    End Sub

    Private Sub numLinkBat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numLinkBat.ValueChanged
        S.GeneralBlock.trLnkMultBatWins = sender.Value
    End Sub

    Private Sub numUnderground_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numUnderground.ValueChanged
        S.GeneralBlock.trPlysMetUndgd = sender.Value
    End Sub

    Private Sub numSpheres_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numSpheres.ValueChanged
        S.GeneralBlock.trSphrsObtnd = sender.Value
    End Sub

    Private Sub numFossils_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numFossils.ValueChanged
        S.GeneralBlock.trFossObtnd = sender.Value
    End Sub

    Private Sub numGifts_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numGifts.ValueChanged
        S.GeneralBlock.trGiftsGvn = sender.Value
    End Sub

    Private Sub numTrapsHit_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numTrapsHit.ValueChanged
        S.GeneralBlock.trTrapsHit = sender.Value
    End Sub

    Private Sub numTrapsTrigger_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numTrapsTrigger.ValueChanged
        S.GeneralBlock.trTrapsTrgr = sender.Value
    End Sub

    Private Sub numPKMDefeated_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPKMDefeated.ValueChanged

    End Sub

    Private Sub numPKMCaught_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPKMCaught.ValueChanged

    End Sub

    Private Sub numPKMEggs_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPKMEggs.ValueChanged

    End Sub

    Private Sub numPKMFish_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPKMFish.ValueChanged

    End Sub

    Private Sub numPKMContests_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPKMContests.ValueChanged

    End Sub

    Private Sub numPKMRibbons_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numPKMRibbons.ValueChanged

    End Sub
End Class
