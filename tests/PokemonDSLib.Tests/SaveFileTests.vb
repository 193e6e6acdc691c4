''' <summary>The Record Editor's job (part 002) and the save rules it rests on.</summary>
Public Class SaveFileTests
    Public Sub New()
        InitializeDictionaries()
    End Sub

    ''' <summary>
    ''' A Diamond/Pearl save whose two halves hold Battle Points 100 and 200; the half given is the
    ''' newer one. Both halves have valid footers and CRCs.
    ''' </summary>
    Friend Shared Function MakeSave(ByVal newer As Integer) As Byte()
        ' The 0x80000-byte image is two halves of 0x40000; each half holds a 0xC100-byte general
        ' block followed by a 0x121E0-byte storage block.
        Dim d(&H7FFFF) As Byte
        For half As Integer = 0 To 1
            ' Half 0 stores 100 and half 1 stores 200 at 0x65F8, before Footer runs, so the CRC
            ' covers them.
            BitConverter.GetBytes(CUShort(100 + 100 * half)).CopyTo(d, half * &H40000 + &H65F8)
            Dim counter As Integer = If(half = newer, 5, 4)
            Footer(d, half * &H40000, &HC100, 0, counter)
            Footer(d, half * &H40000 + &HC100, &H121E0, 1, counter)
        Next
        Return d
    End Function

    Friend Shared Sub Footer(ByVal d As Byte(), ByVal start As Integer, ByVal size As Integer, ByVal id As Integer, ByVal counter As Integer)
        ' The footer fills the block's last 0x14 bytes, e.g. half 1's general block: 0x40000 +
        ' 0xC100 - 0x14 = 0x4C0EC.
        Dim f As Integer = start + size - &H14
        BitConverter.GetBytes(counter).CopyTo(d, f)
        BitConverter.GetBytes(counter).CopyTo(d, f + 4)
        BitConverter.GetBytes(size).CopyTo(d, f + 8)
        BitConverter.GetBytes(&H20060623).CopyTo(d, f + 12)
        BitConverter.GetBytes(CUShort(id)).CopyTo(d, f + 16)
        ' The CRC spans only the bytes before the footer, so any later data change needs Footer
        ' rerun.
        BitConverter.GetBytes(SaveCRC(d, start, size - &H14)).CopyTo(d, f + 18)
    End Sub

    Friend Shared Function Temp(ByVal bytes As Byte()) As String
        ' Each call gets a fresh unique name; files are left behind.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N") & ".sav")
        IO.File.WriteAllBytes(path, bytes)
        Return path
    End Function

    <Fact>
    Public Sub RecordEditorLoadsEditsAndSaves()
        ' As Form1: S is an Object, its records are read and set by name at run time.
        Dim path As String = Temp(MakeSave(1))
        Dim S As Object = OpenSaveFile(path, False)
        Assert.Equal(200, CInt(S.GeneralBlock.trBatPoints))
        S.GeneralBlock.trBatPoints = 777D
        ' 4000000000 exceeds Int32, so the round trip shows this field keeps 32-bit unsigned
        ' values.
        S.GeneralBlock.trFlagsCapt = 4000000000D
        S.GeneralBlock.trCnsWFBatWins = 42D
        S.SaveData(path)
        Dim again As Object = OpenSaveFile(path, False)
        Assert.Equal({777L, 4000000000L, 42L}, {CLng(again.GeneralBlock.trBatPoints), CLng(again.GeneralBlock.trFlagsCapt), CLng(again.GeneralBlock.trCnsWFBatWins)})
    End Sub

    <Fact>
    Public Sub CRCIsCCITTFalse()
        ' 0x29B1 is the standard check value of CRC-16/CCITT-FALSE over "123456789".
        Assert.Equal(&H29B1, CInt(SaveCRC(Text.Encoding.ASCII.GetBytes("123456789"), 0, 9)))
    End Sub

    <Fact>
    Public Sub TheNewerCopyIsCurrentAndABrokenOneFallsBackToTheBackup()
        Assert.Equal(100, CInt(OpenSaveFile(Temp(MakeSave(0)), False).GeneralBlock.trBatPoints))
        ' True reads the other, older half, here half 1 with 200.
        Assert.Equal(200, CInt(OpenSaveFile(Temp(MakeSave(0)), True).GeneralBlock.trBatPoints))
        Dim broken As Byte() = MakeSave(1)
        ' 0x40100 lies in half 1's general block, before its footer, breaking that CRC.
        broken(&H40100) = 1
        Dim path As String = Temp(broken)
        Assert.Throws(Of IO.InvalidDataException)(Function() OpenSaveFile(path, False))
        Assert.Equal(100, CInt(OpenSaveFile(path, True).GeneralBlock.trBatPoints))
    End Sub

    <Fact>
    Public Sub AFileOfTheWrongSizeIsNotASave()
        ' Half the expected 0x80000 bytes.
        Assert.Throws(Of IO.InvalidDataException)(Function() OpenSaveFile(Temp(New Byte(&H3FFFF) {}), False))
    End Sub
End Class
