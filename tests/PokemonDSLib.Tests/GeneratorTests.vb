Imports PKMDS_Pokémon_Generator_by_Talsarix

''' <summary>The generator's job (part 004) and the Action Replay code rules it rests on.</summary>
Public Class GeneratorTests
    Public Sub New()
        ' The tables are loaded once. Constructing the test class again for each test returns at
        ' once.
        InitializeDictionaries()
    End Sub

    Friend Shared Function Control(ByVal form As Form, ByVal name As String) As Object
        ' Looks up a non-public instance property by name. A misspelt name makes GetProperty
        ' return Nothing, so the GetValue call fails.
        Return form.GetType.GetProperty(name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(form)
    End Function

    Private Shared Function Code(ByVal buttons As Integer, ByVal box As Integer, ByVal slot As Integer) As String()
        ' Every code is built from the same pika.pkm creature for Platinum, English, PC boxes.
        ' Only the button mask, box and slot vary.
        Dim p As Pokemon = OpenPKMFile("Data/pika.pkm", False)
        Return New ARDSManager().PKMToARDS(p, buttons, ARDSManager.Games.Platinum, Countries.English, ARDSManager.PKMSaveAreas.PC_Boxes, box, slot, 0).Split({vbCrLf}, StringSplitOptions.None)
    End Function

    <Fact>
    Public Sub GeneratorStepsShareOneCreatureAndShowItsCode()
        ' The dialogs below do not receive the creature as an argument. It is handed over through
        ' their shared PKM fields, so each step sees the changes of the one before.
        Dim PKM As New Pokemon With {.Species = New mSpecies(25)}
        ' The origins step writes into the creature it is handed: its designer checks Japan.
        dlgOrigins.PKM = PKM
        ' Constructing and disposing the dialog is enough: the designer's defaults write into the
        ' creature without the dialog being shown.
        Using origins As New dlgOrigins
        End Using
        Assert.Equal(Countries.Japan, PKM.Origins.Country.Value)
        ' The output's designer chooses Diamond, Japan, Start and Select; Box 3, slot 1.
        frmOutput.PKM = PKM
        Using output As New frmOutput
            Control(output, "lstBox").SelectedIndex = 2
            Dim lines As String() = Control(output, "txtCode").Text.Split({vbCrLf}, StringSplitOptions.None)
            Assert.Equal({"94000130 FFF30000", "B21C6588 00000000", "B0000004 00000000", "E000E350 00000088"}, lines.Take(4).ToArray)
            ' That is 4 header lines, 17 data lines (136 bytes at 8 per line) and 1 terminating
            ' line.
            Assert.Equal(4 + 17 + 1, lines.Length)
        End Using
    End Sub

    <Fact>
    Public Sub OriginsStepSetsAnEggOnlyWhileMetAsEggIsTicked()
        Dim PKM As New Pokemon With {.Species = New mSpecies(25)}
        ' Egg year, egg place (7E, 44) and met place (80); "Mystery Zone" is both 0 and 2012.
        Dim places = Function() String.Join(" ", PKM.Origins.Egg.EggDate.Year, CInt(PKM.Origins.Egg.Location.dpLocation), CInt(PKM.Origins.Egg.Location.ptLocation), CInt(PKM.Origins.Location.dpLocation))
        dlgOrigins.PKM = PKM
        Using origins As New dlgOrigins
            origins.Show()
            ' Before the box is ticked, the year is 1 and all three places are 0.
            Assert.Equal("1 0 0 0", places())
            Control(origins, "CheckBox1").Checked = True
            Control(origins, "eggDTP").Value = New Date(2010, 5, 6)
            ' Ticking the box and picking a date sets the egg year and one egg place. Both other
            ' places stay 0.
            Assert.Equal("2010 2000 0 0", places())
            Control(origins, "CheckBox1").Checked = False
            ' Unticking restores every value to what it was before, not just the ticked fields.
            Assert.Equal("1 0 0 0", places())
        End Using
    End Sub

    <Fact>
    Public Sub MovesStepGivesANewMoveItsOwnPP()
        Dim PKM As New Pokemon With {.Species = New mSpecies(25)}
        dlgMoves.PKM = PKM
        Using moves As New dlgMoves
            moves.Show()
            Control(moves, "lstMove1").SelectedIndex = 1
            ' This PP edit is overwritten when slot 2 changes, which the assertion shows by
            ' expecting 35 rather than 10.
            Control(moves, "numMove1CurPP").Value = 10
            ' Pound (35 PP) in slot 1, then Karate Chop (25 PP) in slot 2: both are refilled.
            Control(moves, "lstMove2").SelectedIndex = 2
            Assert.Equal({35, 25}, PKM.Moves.Take(2).Select(Function(m) CInt(m.CurrentPP)).ToArray)
        End Using
    End Sub

    <Fact>
    Public Sub ActivatorsClearTheChosenButtonsBits()
        ' With the all-ones mask, the first line has a different form from the 94000130 button
        ' line seen with FCFF.
        Assert.Equal("B2101D40 00000000", Code(&HFFFF, 0, 0)(0))
        ' The mask appears unchanged as the upper half of the second word.
        Assert.Equal("94000130 FCFF0000", Code(&HFCFF, 0, 0)(0))
        ' X is in the firmware's copy; with A as well, both lines stand.
        Assert.Equal({"94000130 FFFE0000", "927FFFA8 FBFF0000"}, Code(&HFBFE, 0, 0).Take(2).ToArray)
    End Sub

    <Fact>
    Public Sub TheCopyGoesToTheSlotAndCarriesTheEncryptedForm()
        ' Box index 17 and slot index 29 are the last slot of the last box.
        Dim lines As String() = Code(&HFFFF, 17, 29)
        ' Box 18 slot 30: CF44 + 17 x FF0 + 29 x 88.
        Assert.Equal("E001ED9C 00000088", lines(1))
        Dim data As Byte() = EncryptPKM(IO.File.ReadAllBytes("Data/pika.pkm"))
        ' The data lines start at index 2. Each holds two 32-bit words of the encrypted creature,
        ' printed as 8 hex digits.
        Assert.Equal(BitConverter.ToUInt32(data, 0).ToString("X8") & " " & BitConverter.ToUInt32(data, 4).ToString("X8"), lines(2))
        ' Index 18 is the 17th data line, holding bytes 128 to 135.
        Assert.Equal(BitConverter.ToUInt32(data, 128).ToString("X8") & " " & BitConverter.ToUInt32(data, 132).ToString("X8"), lines(18))
        ' The last line closes the code.
        Assert.Equal("D2000000 00000000", lines(19))
    End Sub

    <Fact>
    Public Sub AnUnknownRegionOrGameHasNoCode()
        Dim p As Pokemon = OpenPKMFile("Data/pika.pkm", False)
        ' Country 0 here and game 0 below are each rejected with an ArgumentException instead of
        ' producing a code.
        Assert.Throws(Of ArgumentException)(Function() New ARDSManager().PKMToARDS(p, &HFFFF, ARDSManager.Games.Diamond, 0, ARDSManager.PKMSaveAreas.PC_Boxes, 0, 0, 0))
        Assert.Throws(Of ArgumentException)(Function() New ARDSManager().PKMToARDS(p, &HFFFF, 0, Countries.English, ARDSManager.PKMSaveAreas.PC_Boxes, 0, 0, 0))
    End Sub
End Class
