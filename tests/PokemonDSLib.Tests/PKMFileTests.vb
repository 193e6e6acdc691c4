''' <summary>The PC To Party tool's job (part 001) and the creature file rules it rests on.</summary>
Public Class PKMFileTests
    Public Sub New()
        InitializeDictionaries()
    End Sub

    Private Shared Function Temp(ByVal name As String) As String
        Return IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N") & name)
    End Function

    <Fact>
    Public Sub PCToPartyToolOpensAndSavesBothForms()
        ' As frmMain: a plain .pkm and an encrypted .bin, then Save as party .bin and PC .pkm.
        Dim pika As Pokemon = OpenPKMFile("Data/pika.pkm", False)
        Assert.Equal("025", pika.Species.ID.ToString("000"))
        Assert.Equal("NICKNAME (Pikachu)", pika.Nickname & " (" & pika.Species.Name & ")")
        Assert.Equal("name #01234", pika.Trainer.Name & " #" & pika.Trainer.ID.ToString("00000"))
        Assert.Equal(0, pika.Item.Value)
        Dim bulby As Pokemon = OpenPKMFile("Data/bulby.bin", True)
        Assert.Equal("BULBY (Bulbasaur)", bulby.Nickname & " (" & bulby.Species.Name & ")")
        Assert.Equal("Master Ball", bulby.Item.Name)

        Dim party As String = Temp(".bin"), pc As String = Temp(".pkm")
        pika.Export(party, True, PKM_Size_Formats.Generation_4_Party)
        bulby.Export(pc, False, PKM_Size_Formats.Generation_4)
        Assert.Equal(236, New IO.FileInfo(party).Length)
        Assert.Equal(136, New IO.FileInfo(pc).Length)
        Dim again As Pokemon = OpenPKMFile(party, True)
        Assert.Equal("NICKNAME", again.Nickname)
        ' Pikachu, 1000 EXP (Medium Fast: level 10), all IVs 31, no EVs, Gentle nature (PID mod 25 = 21: Defense lowered).
        Assert.Equal(10, again.Level)
        Dim c As mCurrentStats = again.BattleStats.Current
        Assert.Equal({30, 30, 19, 12, 26, 18}, {c.MaxHP, c.CurrentHP, c.Attack, c.Defense, c.Speed, c.SpAttack})
        Assert.Equal(1234, OpenPKMFile(pc, False).Trainer.ID)
    End Sub

    <Fact>
    Public Sub SaveBeforeAnyFileIsOpenedDoesNothing()
        Using tool As New PKMDS_PC_To_Party_Tool.frmMain
            tool.Show()
            ' Save is enabled before Load: with no creature it ends without asking for a file.
            GeneratorTests.Control(tool, "btnSave").PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub ExportWritesChecksumAndEncryptionRoundTrips()
        Dim bulby As Pokemon = OpenPKMFile("Data/bulby.bin", True)
        Dim plain As String = Temp(".pkm")
        bulby.Export(plain, False, PKM_Size_Formats.Generation_4_Party)
        Dim bytes As Byte() = IO.File.ReadAllBytes(plain)
        Assert.Equal(Checksum(bytes), BitConverter.ToUInt16(bytes, 6))
        ' Encrypting again gives the file the other tool wrote, byte for byte.
        Assert.Equal(IO.File.ReadAllBytes("Data/bulby.bin"), EncryptPKM(bytes))
        Assert.Equal(bytes, DecryptPKM(EncryptPKM(bytes)))
    End Sub

    <Fact>
    Public Sub LevelComesFromTheGrowthTable()
        ' Level 100 totals of each group, and one EXP short of a level.
        Assert.Equal({1000000, 600000, 1640000, 1059860, 800000, 1250000}, Enumerable.Range(0, 6).Select(Function(g) EXPForLevel(g, 100)).ToArray)
        Assert.Equal(100, LevelFromEXP(3, 1059860))
        Assert.Equal(9, LevelFromEXP(0, 999))
        Assert.Equal(1, LevelFromEXP(5, 0))
    End Sub

    <Fact>
    Public Sub StatsFollowNature()
        ' Bulbasaur, level 19 (5000 EXP, Medium Slow), IVs 31: PID mod 25 = 0 is Hardy (neutral);
        ' PID 3 is Adamant, raising Attack and lowering Sp. Atk.
        Dim bulby As Pokemon = OpenPKMFile("Data/bulby.bin", True)
        bulby.PID = 3
        Dim c As mCurrentStats = PC_to_Party(bulby).BattleStats.Current
        Assert.Equal({51, 31, 29, 27, 31}, {c.MaxHP, c.Attack, c.Defense, c.Speed, c.SpAttack})
    End Sub

    <Fact>
    Public Sub AFileOfTheWrongSizeIsRefused()
        Dim path As String = Temp(".pkm")
        IO.File.WriteAllBytes(path, New Byte(99) {})
        Assert.Throws(Of IO.InvalidDataException)(Function() OpenPKMFile(path, False))
    End Sub
End Class
