' A wizard step that collects where, when and in which game a Pokémon was obtained and stores the
' answers in the shared PKM object. Nearly every control handler copies PKM.Origins into a local,
' changes one field and assigns it back, so PKM stays current as the user edits. The Load handler
' fills the lists and selects defaults, which fires those same handlers and seeds PKM before any
' user input. Next copies the dates and hometown and closes with OK. Any other close is refused by
' the FormClosing handler unless the Cancel button set the readytoclose flag.
Imports PokemonDSLib

Public Class dlgOrigins

    ''' <summary>
    ''' Shared, so the Pokémon being built stays reachable as dlgOrigins.PKM after the dialog
    ''' closes, and every handler here writes into this one object.
    ''' </summary>
    Public Shared PKM As New PokemonLib.Pokemon

    ''' <summary>
    ''' Only btnNext and a confirmed Cancel set this to True. Until then, FormClosing cancels every
    ''' close attempt.
    ''' </summary>
    Private readytoclose As Boolean = False


    Private Sub btnNext_Click(sender As System.Object, e As System.EventArgs) Handles btnNext.Click
        ' Set before Me.Close so that dlgOrigins_FormClosing lets this close go through.
        readytoclose = True
        Dim o As PokemonLib.mOrigins = PKM.Origins
        With o
            ' The egg date is copied only while eggDTP is enabled, and CheckBox1 turns it on or
            ' off.
            If eggDTP.Enabled = True Then .Egg.EggDate = eggDTP.Value
            .DateMet = metDTP.Value
            ' Select Case True runs the first branch whose radio button is checked. If none is
            ' checked, Hometown keeps its previous value.
            Select Case True
                Case rdRuby.Checked
                    .Hometown = New PokemonLib.mmHometown(PokemonLib.Hometowns.Ruby)
                Case rdSapphire.Checked
                    .Hometown = New PokemonLib.mmHometown(PokemonLib.Hometowns.Sapphire)
                Case rdEmerald.Checked
                    .Hometown = New PokemonLib.mmHometown(PokemonLib.Hometowns.Emerald)
                Case rdFireRed.Checked
                    .Hometown = New PokemonLib.mmHometown(PokemonLib.Hometowns.FireRed)
                Case rdLeafGreen.Checked
                    .Hometown = New PokemonLib.mmHometown(PokemonLib.Hometowns.LeafGreen)
                Case rdDiamond.Checked
                    .Hometown = New PokemonLib.mmHometown(PokemonLib.Hometowns.Diamond)
                Case rdPearl.Checked
                    .Hometown = New PokemonLib.mmHometown(PokemonLib.Hometowns.Pearl)
                Case rdPlatinum.Checked
                    .Hometown = New PokemonLib.mmHometown(PokemonLib.Hometowns.Platinum)
                Case rdHeartGold.Checked
                    .Hometown = New PokemonLib.mmHometown(PokemonLib.Hometowns.HeartGold)
                Case rdSoulSilver.Checked
                    .Hometown = New PokemonLib.mmHometown(PokemonLib.Hometowns.SoulSilver)
            End Select
        End With
        ' Assigning the local back keeps the edits whether Origins hands out a copy or a shared
        ' instance.
        PKM.Origins = o
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(sender As System.Object, e As System.EventArgs) Handles Cancel_Button.Click
        ' Application.Exit ends the whole program, not just this dialog. readytoclose is set first
        ' so this form's FormClosing does not block the exit.
        If MessageBox.Show("Cancel the Pokémon generation process and lose unsaved data?", "Cancel", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = Windows.Forms.DialogResult.Yes Then
            readytoclose = True
            Me.DialogResult = Windows.Forms.DialogResult.Cancel
            Application.Exit()
        End If
    End Sub

    Private Sub dlgOrigins_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If readytoclose = False Then
            MessageBox.Show("Please use the Cancel button to end this wizard.", "Close", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            e.Cancel = True
        End If
    End Sub

    Private Sub dlgOrigins_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This must run before the dictionaries below are read.
        PokemonLib.InitializeDictionaries()

        'populate locations
        lstEggLoc.Items.AddRange(PokemonLib.dpLocations.Values.ToArray)
        lstMetLoc.Items.AddRange(PokemonLib.dpLocations.Values.ToArray)
        'set locations to first
        lstEggLoc.SelectedIndex = 0
        lstMetLoc.SelectedIndex = 0

        'populate balls
        For item As UShort = 1 To 16
            lstBalls.Items.Add(PokemonLib.dPKMItems(item))
        Next
        ' This fires lstBalls_SelectedIndexChanged, which sets PKM.Ball to item key 1.
        lstBalls.SelectedIndex = 0
    End Sub

#Region "Game Handlers"
    Private Sub rdRS_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdSapphire.CheckedChanged, rdRuby.CheckedChanged
    End Sub

    Private Sub rdE_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdEmerald.CheckedChanged
    End Sub

    Private Sub rdFRLG_CheckedChanged(sender As System.Object, e As EventArgs) Handles rdLeafGreen.CheckedChanged, rdFireRed.CheckedChanged
    End Sub

    Private Sub rdDP_CheckedChanged(sender As Object, e As System.EventArgs) Handles rdDiamond.CheckedChanged, rdPearl.CheckedChanged
        ' CheckedChanged fires both for the button being unchecked and for the one being checked,
        ' so this test reloads only for the newly selected button. Clearing the lists drops their
        ' selection, and PKM keeps its earlier locations until the user picks again.
        If sender.checked = True Then
            lstEggLoc.Items.Clear()
            lstMetLoc.Items.Clear()
            lstEggLoc.Items.AddRange(PokemonLib.dpLocations.Values.ToArray)
            lstMetLoc.Items.AddRange(PokemonLib.dpLocations.Values.ToArray)
        End If
    End Sub

    Private Sub rdPt_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdPlatinum.CheckedChanged
        ' This does the same reload as the Diamond/Pearl handler, run when Platinum becomes
        ' checked.
        If sender.checked = True Then
            lstEggLoc.Items.Clear()
            lstMetLoc.Items.Clear()
            lstEggLoc.Items.AddRange(PokemonLib.dpLocations.Values.ToArray)
            lstMetLoc.Items.AddRange(PokemonLib.dpLocations.Values.ToArray)
        End If
    End Sub

    Private Sub rdHGSS_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdHeartGold.CheckedChanged, rdSoulSilver.CheckedChanged
    End Sub
#End Region

#Region "Metadata Handlers"


    Private Sub lstEggLoc_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lstEggLoc.SelectedIndexChanged
        ' Clearing the lists during a game switch raises this event with no selection, and this
        ' guard skips that case.
        If lstEggLoc.SelectedItem Is Nothing Then Exit Sub
        Dim o As PokemonLib.mOrigins = PKM.Origins
        ' The display text is matched by a linear scan to find its key. For Platinum the key fills
        ' both mMet arguments; for any other game the second argument is MysteryZone. If nothing
        ' matches, Egg.Location is left as it was.
        If rdPlatinum.Checked = True Then
            ' If two keys share a name, the first match wins.
            For Each entry In PokemonLib.dpLocations
                If entry.Value = lstEggLoc.SelectedItem.ToString Then
                    o.Egg.Location = New PokemonLib.mMet(entry.Key, entry.Key)
                    Exit For
                End If
            Next
        Else
            For Each entry In PokemonLib.dpLocations
                If entry.Value = lstEggLoc.SelectedItem.ToString Then
                    o.Egg.Location = New PokemonLib.mMet(entry.Key, PokemonLib.DSLocations.MysteryZone)
                    Exit For
                End If
            Next
        End If
        PKM.Origins = o
    End Sub

    Private Sub eggDTP_ValueChanged(sender As System.Object, e As System.EventArgs) Handles eggDTP.ValueChanged
        Dim o As PokemonLib.mOrigins = PKM.Origins
        ' This also runs when CheckBox1 or code changes the value, so PKM always mirrors the
        ' picker.
        o.Egg.EggDate = eggDTP.Value
        PKM.Origins = o
    End Sub

    Private Sub lstMetLoc_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lstMetLoc.SelectedIndexChanged
        If lstMetLoc.SelectedItem Is Nothing Then Exit Sub
        Dim o As PokemonLib.mOrigins = PKM.Origins
        ' This uses the same name-to-key lookup and Platinum rule as the egg handler, but writes
        ' the met location.
        If rdPlatinum.Checked = True Then
            For Each entry In PokemonLib.dpLocations
                If entry.Value = lstMetLoc.SelectedItem.ToString Then
                    o.Location = New PokemonLib.mMet(entry.Key, entry.Key)
                    Exit For
                End If
            Next
        Else
            For Each entry In PokemonLib.dpLocations
                If entry.Value = lstMetLoc.SelectedItem.ToString Then
                    o.Location = New PokemonLib.mMet(entry.Key, PokemonLib.DSLocations.MysteryZone)
                    Exit For
                End If
            Next
        End If
        PKM.Origins = o
    End Sub

    Private Sub metDTP_ValueChanged(sender As System.Object, e As System.EventArgs) Handles metDTP.ValueChanged
        Dim o As PokemonLib.mOrigins = PKM.Origins
        o.DateMet = metDTP.Value
        PKM.Origins = o
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' A checked box means an egg: the egg location and date become editable, while the ball
        ' and met level are locked to the values set below.
        lstEggLoc.Enabled = sender.checked
        eggDTP.Enabled = sender.checked
        lstBalls.Enabled = Not sender.checked
        numMetLevel.Enabled = Not sender.checked
        If sender.checked = True Then
            ' This fires numMetLevel_ValueChanged, which stores level 0 in PKM.Origins.
            numMetLevel.Value = 0
            ' Index 3 maps to ball key 4 through the +1 offset in lstBalls_SelectedIndexChanged.
            lstBalls.SelectedIndex = 3
            ' The loop does not exit on a match, so the last matching entry is selected. Each
            ' selection fires lstEggLoc_SelectedIndexChanged, which stores that location's key.
            For i As Integer = 0 To lstEggLoc.Items.Count - 1
                If lstEggLoc.Items(i) = PokemonLib.dpLocations(PokemonLib.DSLocations.LandsEdge) Then
                    lstEggLoc.SelectedIndex = i
                End If
            Next
        Else
            ' Selecting entry 0 fires the egg-location handler first. The date and location it
            ' stored are then cleared and written back to PKM.
            Dim o As PokemonLib.mOrigins = PKM.Origins
            With o
                For i As Integer = 0 To lstEggLoc.Items.Count - 1
                    If lstEggLoc.Items(i) = PokemonLib.dpLocations(PokemonLib.DSLocations.MysteryZone) Then
                        lstEggLoc.SelectedIndex = i
                    End If
                Next
                .Egg.EggDate = Nothing
                .Egg.Location = New PokemonLib.mMet(Nothing, Nothing)
            End With
            PKM.Origins = o
        End If
    End Sub

    Private Sub numMetLevel_ValueChanged(sender As System.Object, e As System.EventArgs) Handles numMetLevel.ValueChanged
        Dim o As PokemonLib.mOrigins = PKM.Origins
        ' NumericUpDown.Value is a Decimal and is converted implicitly to the type of Level.
        o.Level = numMetLevel.Value
        PKM.Origins = o
    End Sub
#End Region

#Region "Country Handlers"
    Private Sub rdJAP_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdJAP.CheckedChanged
        Dim o As PokemonLib.mOrigins = PKM.Origins
        ' Each country handler writes the country tied to its own button into PKM.Origins, using
        ' the same copy, edit and write-back pattern.
        o.Country = New PokemonLib.mmCountry(PokemonLib.Countries.Japan)
        PKM.Origins = o
    End Sub

    Private Sub rdENG_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdENG.CheckedChanged
        Dim o As PokemonLib.mOrigins = PKM.Origins
        o.Country = New PokemonLib.mmCountry(PokemonLib.Countries.USUKAUS)
        PKM.Origins = o
    End Sub

    Private Sub rdSPA_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdSPA.CheckedChanged
        Dim o As PokemonLib.mOrigins = PKM.Origins
        o.Country = New PokemonLib.mmCountry(PokemonLib.Countries.Spain)
        PKM.Origins = o
    End Sub

    Private Sub rdGER_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdGER.CheckedChanged
        Dim o As PokemonLib.mOrigins = PKM.Origins
        o.Country = New PokemonLib.mmCountry(PokemonLib.Countries.Germany)
        PKM.Origins = o
    End Sub

    Private Sub rdITA_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdITA.CheckedChanged
        Dim o As PokemonLib.mOrigins = PKM.Origins
        o.Country = New PokemonLib.mmCountry(PokemonLib.Countries.Italy)
        PKM.Origins = o
    End Sub

    Private Sub rdFRA_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdFRA.CheckedChanged
        Dim o As PokemonLib.mOrigins = PKM.Origins
        o.Country = New PokemonLib.mmCountry(PokemonLib.Countries.France)
        PKM.Origins = o
    End Sub

    Private Sub rdKOR_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles rdKOR.CheckedChanged
        Dim o As PokemonLib.mOrigins = PKM.Origins
        o.Country = New PokemonLib.mmCountry(PokemonLib.Countries.SouthKorea)
        PKM.Origins = o
    End Sub
#End Region

#Region "Other Handlers"
    Private Sub lstBalls_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles lstBalls.SelectedIndexChanged
        ' Adding 1 turns the list position into the item key: index 0 gives key 1, and index 3
        ' gives key 4. The new ball's image is then shown in pbBall.
        PKM.Ball = New PokemonLib.mItems(lstBalls.SelectedIndex + 1, True)
        pbBall.Image = PKM.Ball.Image
    End Sub
#End Region

End Class
