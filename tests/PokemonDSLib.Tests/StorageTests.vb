''' <summary>The storage box control's job (part 005 and its example) and the storage rules.</summary>
Public Class StorageTests
    Private Const Storage As Integer = &H40000 + &HC100

    Public Sub New()
        InitializeDictionaries()
    End Sub

    ''' <summary>A save whose current storage holds the test creature in box 1 slot 5 and box 2 slot 30, and box names.</summary>
    Private Shared Function SaveWithBoxes() As DPSaveFile
        Dim d As Byte() = SaveFileTests.MakeSave(1)
        Dim pika As Byte() = EncryptPKM(IO.File.ReadAllBytes("Data/pika.pkm"))
        pika.CopyTo(d, Storage + 4 + 4 * &H88)
        pika.CopyTo(d, Storage + 4 + &HFF0 + 29 * &H88)
        WriteText(d, Storage + &H11EE4, 20, "MY BOX")
        WriteText(d, Storage + &H11EE4 + &H28, 20, "Ä-Z 2")
        SaveFileTests.Footer(d, Storage, &H121E0, 1, 5)
        Return OpenSaveFile(SaveFileTests.Temp(d), False)
    End Function

    <Fact>
    Public Sub StorageBoxControlShowsBoxOne()
        ' As the example: the control built on the save's first box.
        Dim box As New StorageBoxControl(SaveWithBoxes().StorageBoxes(0))
        Assert.Equal("MY BOX", box.GetControlByName("gbBoxName").Text)
        Assert.Equal(25, CInt(CType(box.GetControlByName("Slot5"), PKM_Slot)._Pokemon.Species.ID))
        Assert.NotNull(CType(box.GetControlByName("Slot5"), PKM_Slot).Image)
        Assert.Null(CType(box.GetControlByName("Slot4"), PKM_Slot).Image)
    End Sub

    <Fact>
    Public Sub SlotsAndNamesFollowTheStorageLayout()
        Dim boxes As StorageBox() = SaveWithBoxes().StorageBoxes
        Assert.Equal("NICKNAME", boxes(1).StoredPokemon(29).Nickname)
        Assert.Equal("Ä-Z 2", boxes(1).Name)
        ' An empty slot is a blank creature of species 0.
        Assert.Equal(0, CInt(boxes(1).StoredPokemon(28).Species.ID))
    End Sub
End Class
