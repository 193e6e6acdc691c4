Partial Public Module PokemonLib

    ''' <summary>
    ''' The file is read as two halves of &amp;H40000 bytes each. One is selected as current and the
    ''' other as backup, so the total must be exactly twice that.
    ''' </summary>
    Private Const SaveSize As Integer = &H80000
    Private Const GeneralSize As Integer = &HC100
    Private Const StorageSize As Integer = &H121E0
    ''' <summary>
    ''' This list is indexed by the wallpaper byte of a box. Each name is prefixed with "WP_" to
    ''' form a resource name, so the order of entries decides which picture each byte value gets.
    ''' </summary>
    Private ReadOnly WallpaperNames As String() = {"Forest", "City", "Desert", "Savanna", "Crag", "Volcano", "Snow", "Cave", "Beach", "Seafloor", "River", "Sky", _
                                                   "PokeCenter", "Machine", "Checks", "Simple", "Space", "Backyard", "Nostalgic", "Torchic", "Trio", "Pikapika", "Legend", "Team_Galactic"}

    ''' <summary>
    ''' Opens a Diamond/Pearl save: the current copies of the general and storage blocks, or the
    ''' backup copies when useBackup is True.
    ''' </summary>
    Public Function OpenSaveFile(ByVal path As String, ByVal useBackup As Boolean) As DPSaveFile
        ' The whole file is read into memory. The DPSaveFile constructor rejects any length other
        ' than SaveSize.
        Return New DPSaveFile(IO.File.ReadAllBytes(path), useBackup)
    End Function

    ''' <summary>CRC-16-CCITT: polynomial 1021, start FFFF, most significant bit first.</summary>
    Public Function SaveCRC(ByVal data As Byte(), ByVal start As Integer, ByVal length As Integer) As UShort
        ' The register is kept in an Integer and masked to 16 bits after every shift. It therefore
        ' never exceeds FFFF, and the implicit conversion to UShort on return cannot overflow.
        Dim crc As Integer = &HFFFF
        For i As Integer = start To start + length - 1
            ' Each input byte is XORed into the high byte of the register, which makes the bit
            ' processing most significant bit first.
            crc = crc Xor (CInt(data(i)) << 8)
            For b As Integer = 1 To 8
                ' When the top bit is set before the shift, the polynomial is XORed in after
                ' shifting. The mask then drops the bit that was shifted out.
                crc = If((crc And &H8000) <> 0, (crc << 1) Xor &H1021, crc << 1) And &HFFFF
            Next
        Next
        Return crc
    End Function

    Public Class DPSaveFile
        Friend Data As Byte()
        Friend GeneralOffset, StorageOffset As Integer
        Public GeneralBlock As DPGeneralBlock
        ''' <summary>
        ''' Upper bound 17 gives 18 boxes, indices 0 to 17, matching the loop in the constructor.
        ''' </summary>
        Public StorageBoxes(17) As StorageBox

        Friend Sub New(ByVal bytes As Byte(), ByVal useBackup As Boolean)
            ' With any other length, the half offsets and footer positions used below would fall
            ' outside the data or read the wrong bytes.
            If bytes.Length <> SaveSize Then Throw New IO.InvalidDataException("This is not a Diamond/Pearl save file: it has " & bytes.Length & " bytes, not 524288.")
            Data = bytes
            Dim current As Integer = NewerHalf()
            ' For example, if NewerHalf returns 1, a backup open uses half 0 and a normal open
            ' uses half 1.
            Dim half As Integer = If(useBackup, 1 - current, current)
            ' The general block sits at the very start of its half. Every later offset (footers,
            ' storage, DPGeneralBlock) is derived from this value.
            GeneralOffset = half * &H40000
            If Not GeneralValid(GeneralOffset) Then
                Throw New IO.InvalidDataException("The " & If(useBackup, "backup", "current") & " general block of this save fails its check.")
            End If
            ' The game takes the storage copy saved together with this general copy (same link counter).
            Dim link As UInteger = Footer(GeneralOffset, GeneralSize, &H14)
            Dim storageHalf As Integer = half
            ' The storage block follows the general block in each half, at GeneralSize from the
            ' half's start. It stays on the same half unless that half's link value differs and
            ' the other half's matches. For example, general link 7, own storage 6, other storage
            ' 7 gives the other half. If neither half matches, the same half is kept.
            If Footer(GeneralSize + half * &H40000, StorageSize, &H14) <> link AndAlso Footer(GeneralSize + (1 - half) * &H40000, StorageSize, &H14) = link Then storageHalf = 1 - half
            StorageOffset = GeneralSize + storageHalf * &H40000
            ' Both offsets must be set before this point. DPGeneralBlock reads through
            ' GeneralOffset on every access, and each StorageBox reads StorageOffset while it is
            ' constructed.
            GeneralBlock = New DPGeneralBlock(Me)
            For b As Integer = 0 To 17
                ' Each box copies and decrypts its slots here, once. Later changes to Data are not
                ' seen by these objects.
                StorageBoxes(b) = New StorageBox(Me, b)
            Next
        End Sub

        Private Function Footer(ByVal offset As Integer, ByVal size As Integer, ByVal back As Integer) As UInteger
            ' The 32-bit value is read at back bytes before the block's end. For the general block
            ' at offset 0 with back &H14, that is bytes C0EC to C0EF.
            Return BitConverter.ToUInt32(Data, offset + size - back)
        End Function

        ''' <summary>Size, magic, block id 0 and CRC of the general block's footer match.</summary>
        Private Function GeneralValid(ByVal offset As Integer) As Boolean
            ' Footer layout checked here: the size word at C100-C, the magic word at C100-8, the
            ' block id at C100-4 and the CRC at C100-2. The CRC covers only the C0EC bytes before
            ' the footer.
            Return Footer(offset, GeneralSize, &HC) = GeneralSize And Footer(offset, GeneralSize, 8) = &H20060623UI _
                And BitConverter.ToUInt16(Data, offset + GeneralSize - 4) = 0 _
                And BitConverter.ToUInt16(Data, offset + GeneralSize - 2) = SaveCRC(Data, offset, GeneralSize - &H14)
        End Function

        ''' <summary>The half (0 or 1) whose general block has the larger counters; FFFFFFFF was never written.</summary>
        Private Function NewerHalf() As Integer
            ' The counter at -&H14 is compared first. The counter at -&H10 is used only when the
            ' first counters are equal.
            For Each back As Integer In {&H14, &H10}
                ' Long is used so that -1 can stand for an unwritten FFFFFFFF and compare below
                ' every real counter. For example, a=5 and b=FFFFFFFF gives b=-1, so half 0 wins.
                Dim a As Long = Footer(0, GeneralSize, back), b As Long = Footer(&H40000, GeneralSize, back)
                If a = UInteger.MaxValue Then a = -1
                If b = UInteger.MaxValue Then b = -1
                If a <> b Then Return If(b > a, 1, 0)
            Next
            ' This is reached when both counter pairs are equal, including when both halves were
            ' never written. Half 0 is then taken.
            Return 0
        End Function

        ''' <summary>Writes the records back with a new CRC for the general block, then the whole file.</summary>
        Public Sub SaveData(ByVal path As String)
            ' The CRC uses the same range that GeneralValid checks, so a file written by SaveData
            ' reopens with this general block accepted.
            Dim crc As UShort = SaveCRC(Data, GeneralOffset, GeneralSize - &H14)
            ' BitConverter writes the CRC into the last two bytes of the block, where GeneralValid
            ' reads it back.
            BitConverter.GetBytes(crc).CopyTo(Data, GeneralOffset + GeneralSize - 2)
            ' The full 524288-byte buffer is written, both halves included. Property edits through
            ' GeneralBlock are already in Data at this point.
            IO.File.WriteAllBytes(path, Data)
        End Sub
    End Class

    ''' <summary>The trainer records of the general block; each property reads and writes the save's bytes.</summary>
    Public Class DPGeneralBlock
        ''' <summary>
        ''' No copy is held. Every property reads and writes S.Data directly at the general block
        ''' chosen when the save was opened.
        ''' </summary>
        Private ReadOnly S As DPSaveFile
        Friend Sub New(ByVal save As DPSaveFile)
            S = save
        End Sub

        ''' <summary>
        ''' The offset is relative to the start of the chosen general block, not the start of the
        ''' file.
        ''' </summary>
        Private Property U16(ByVal offset As Integer) As UShort
            Get
                Return BitConverter.ToUInt16(S.Data, S.GeneralOffset + offset)
            End Get
            Set(ByVal value As UShort)
                BitConverter.GetBytes(value).CopyTo(S.Data, S.GeneralOffset + offset)
            End Set
        End Property

        Private Property U32(ByVal offset As Integer) As UInteger
            Get
                Return BitConverter.ToUInt32(S.Data, S.GeneralOffset + offset)
            End Get
            Set(ByVal value As UInteger)
                BitConverter.GetBytes(value).CopyTo(S.Data, S.GeneralOffset + offset)
            End Set
        End Property

        ''' <summary>
        ''' Each property below maps a fixed offset inside the general block to a 16-bit or 32-bit
        ''' value through U16 or U32.
        ''' </summary>
        Public Property trBatPoints As UShort
            Get
                Return U16(&H65F8)
            End Get
            Set(ByVal value As UShort)
                U16(&H65F8) = value
            End Set
        End Property

        ' Battle Tower, mode m at 5FCA + 4m: the best streak, then the current streak. Taking the
        ' first as "wins" and the second as "consecutive wins" is UNCONFIRMED (FORMATS.md).
        Public Property trSnglBatWins As UShort
            Get
                Return U16(&H5FCA)
            End Get
            Set(ByVal value As UShort)
                U16(&H5FCA) = value
            End Set
        End Property

        Public Property trCnsSnglBatWins As UShort
            Get
                Return U16(&H5FCC)
            End Get
            Set(ByVal value As UShort)
                U16(&H5FCC) = value
            End Set
        End Property

        Public Property trDblBatWins As UShort
            Get
                Return U16(&H5FCE)
            End Get
            Set(ByVal value As UShort)
                U16(&H5FCE) = value
            End Set
        End Property

        Public Property trCnsDblBatWins As UShort
            Get
                Return U16(&H5FD0)
            End Get
            Set(ByVal value As UShort)
                U16(&H5FD0) = value
            End Set
        End Property

        Public Property trMultBatWins As UShort
            Get
                Return U16(&H5FD2)
            End Get
            Set(ByVal value As UShort)
                U16(&H5FD2) = value
            End Set
        End Property

        Public Property trCnsMultBatWins As UShort
            Get
                Return U16(&H5FD4)
            End Get
            Set(ByVal value As UShort)
                U16(&H5FD4) = value
            End Set
        End Property

        Public Property trLnkMultBatWins As UShort
            Get
                Return U16(&H5FD6)
            End Get
            Set(ByVal value As UShort)
                U16(&H5FD6) = value
            End Set
        End Property

        Public Property trCnsLnkMultBatWins As UShort
            Get
                Return U16(&H5FD8)
            End Get
            Set(ByVal value As UShort)
                U16(&H5FD8) = value
            End Set
        End Property

        Public Property trWFBatWins As UShort
            Get
                Return U16(&H5FDA)
            End Get
            Set(ByVal value As UShort)
                U16(&H5FDA) = value
            End Set
        End Property

        Public Property trCnsWFBatWins As UShort
            Get
                Return U16(&H5FDC)
            End Get
            Set(ByVal value As UShort)
                U16(&H5FDC) = value
            End Set
        End Property

        ''' <summary>
        ''' These 32-bit counters lie at 4-byte steps from 3A2C.
        ''' </summary>
        Public Property trPlysMetUndgd As UInteger
            Get
                Return U32(&H3A2C)
            End Get
            Set(ByVal value As UInteger)
                U32(&H3A2C) = value
            End Set
        End Property

        Public Property trGiftsGvn As UInteger
            Get
                Return U32(&H3A30)
            End Get
            Set(ByVal value As UInteger)
                U32(&H3A30) = value
            End Set
        End Property

        Public Property trSphrsObtnd As UInteger
            Get
                Return U32(&H3A38)
            End Get
            Set(ByVal value As UInteger)
                U32(&H3A38) = value
            End Set
        End Property

        Public Property trFossObtnd As UInteger
            Get
                Return U32(&H3A3C)
            End Get
            Set(ByVal value As UInteger)
                U32(&H3A3C) = value
            End Set
        End Property

        ' "Traps hit" here; whether the game means hit or avoided is UNCONFIRMED (FORMATS.md).
        Public Property trTrapsHit As UInteger
            Get
                Return U32(&H3A44)
            End Get
            Set(ByVal value As UInteger)
                U32(&H3A44) = value
            End Set
        End Property

        Public Property trTrapsTrgr As UInteger
            Get
                Return U32(&H3A48)
            End Get
            Set(ByVal value As UInteger)
                U32(&H3A48) = value
            End Set
        End Property

        Public Property trFlagsCapt As UInteger
            Get
                Return U32(&H3A60)
            End Get
            Set(ByVal value As UInteger)
                U32(&H3A60) = value
            End Set
        End Property
    End Class

    ''' <summary>One PC box of the save's current storage block.</summary>
    Public Class StorageBox
        Public Name As String
        Public Wallpaper As mPicture
        Public StoredPokemon(29) As Pokemon

        Friend Sub New(ByVal save As DPSaveFile, ByVal box As Integer)
            Dim d As Byte() = save.Data, start As Integer = save.StorageOffset
            ' Box names are 40 bytes apart (20 two-byte units). ReadText stops early at an FFFF
            ' code.
            Name = ReadText(d, start + &H11EE4 + box * &H28, 20)
            ' One wallpaper byte per box, stored consecutively from 121B4.
            Dim wp As Integer = d(start + &H121B4 + box)
            ' A byte beyond the name table still keeps its number, but gets Nothing as its
            ' picture.
            Wallpaper = New mPicture(wp, If(wp < WallpaperNames.Length, Picture("WP_" & WallpaperNames(wp)), Nothing))
            For s As Integer = 0 To 29
                ' Bounds 0 to &H87 give 136 bytes, the stored (non-party) creature size.
                Dim slot(&H87) As Byte
                ' Boxes are &HFF0 = 30 × &H88 bytes apart after a 4-byte lead, so slots run
                ' contiguously. For example, box 1 slot 2 starts at 4 + FF0 + 110 = 1104.
                Array.Copy(d, start + 4 + box * &HFF0 + s * &H88, slot, 0, &H88)
                ' An empty slot is all zeros; it stays a blank creature of species 0.
                StoredPokemon(s) = If(slot.All(Function(x) x = 0), New Pokemon, New Pokemon(DecryptPKM(slot)))
            Next
        End Sub
    End Class

End Module
