Partial Public Module PokemonLib

#Region "Enums"
    ''' <summary>The game's language values; each has a country name and a language name.</summary>
    Public Enum Countries
        Japan = 1
        Japanese = 1
        USUKAUS = 2
        English = 2
        France = 3
        French = 3
        Italy = 4
        Italian = 4
        Germany = 5
        German = 5
        Spain = 7
        Spanish = 7
        SouthKorea = 8
        Korean = 8
    End Enum

    ''' <summary>Origin games. Sinnoh is the Platinum value: dlgTrainer shows the Platinum trainer for it.</summary>
    Public Enum Hometowns
        Sapphire = 1
        Ruby = 2
        Emerald = 3
        FireRed = 4
        LeafGreen = 5
        HeartGold = 7
        SoulSilver = 8
        Diamond = 10
        Pearl = 11
        Platinum = 12
        Sinnoh = 12
        ColosseumXD = 15
    End Enum

    Public Enum Genders
        Male = 0
        Female = 1
        Genderless = 2
    End Enum

    ''' <summary>Met-location indices (locations.tsv). LandsEdge is the place an egg is received, the Day-Care Couple.</summary>
    Public Enum DSLocations
        MysteryZone = 0
        LandsEdge = 2000
    End Enum

    ''' <summary>
    ''' Indexed by the Countries value, so values 0 and 6, which have no enum name, map to empty
    ''' strings; mmCountry.Name returns "" for any value past index 8 instead of indexing out of
    ''' range.
    ''' </summary>
    Private ReadOnly CountryNames As String() = {"", "Japan", "USA / UK / AUS", "France", "Italy", "Germany", "", "Spain", "South Korea"}
    ''' <summary>
    ''' Indexed by the Hometowns value; the empty entries at 0, 6, 9, 13 and 14 keep the gaps in the
    ''' enum aligned, and index 15 is the last one, Colosseum/XD.
    ''' </summary>
    Private ReadOnly HometownNames As String() = {"", "Sapphire", "Ruby", "Emerald", "FireRed", "LeafGreen", "", "HeartGold", "SoulSilver", "", "Diamond", "Pearl", "Platinum", "", "", "Colosseum/XD"}
    ''' <summary>
    ''' Status looks this up as StatusNames(bit - 3) for status bits 3 to 7, so bit 3 and bit 7 both
    ''' give the "stPoison" picture; sleep comes from the low three bits and has no entry here.
    ''' </summary>
    Private ReadOnly StatusNames As String() = {"stPoison", "stBurn", "stFrozen", "stParalysis", "stPoison"}
    ''' <summary>
    ''' Entry i is bit i Mod 32 of the 32-bit word at RibbonOffsets(i \ 32). The 84 entries fill the
    ''' first two words and bits 0 to 19 of the third; the contest names appear twice, so
    ''' Ribbons.Names can hold duplicates.
    ''' </summary>
    Private ReadOnly RibbonNames As String() = { _
        "Sinnoh Champ", "Ability", "Great Ability", "Double Ability", "Multi Ability", "Pair Ability", "World Ability", "Alert", _
        "Shock", "Downcast", "Careless", "Relax", "Snooze", "Smile", "Gorgeous", "Royal", _
        "Gorgeous Royal", "Footprint", "Record", "Event", "Legend", "World Champion", "Birthday", "Special", _
        "Souvenir", "Wishing", "Classic", "Premier", "", "", "", "", _
        "Cool", "Cool Super", "Cool Hyper", "Cool Master", "Beauty", "Beauty Super", "Beauty Hyper", "Beauty Master", _
        "Cute", "Cute Super", "Cute Hyper", "Cute Master", "Smart", "Smart Super", "Smart Hyper", "Smart Master", _
        "Tough", "Tough Super", "Tough Hyper", "Tough Master", "Champion", "Winning", "Victory", "Artist", _
        "Effort", "Battle Champion", "Regional Champion", "National Champion", "Country", "National", "Earth", "World", _
        "Cool", "Cool Great", "Cool Ultra", "Cool Master", "Beauty", "Beauty Great", "Beauty Ultra", "Beauty Master", _
        "Cute", "Cute Great", "Cute Ultra", "Cute Master", "Smart", "Smart Great", "Smart Ultra", "Smart Master", _
        "Tough", "Tough Great", "Tough Ultra", "Tough Master"}
    Private ReadOnly RibbonOffsets As Integer() = {&H24, &H3C, &H60}
#End Region

    ''' <summary>
    ''' A creature: its decrypted data in block order A, B, C, D, with the party part after it.
    ''' Every property reads or writes that data.
    ''' </summary>
    Public Class Pokemon
        ''' <summary>
        ''' 236 bytes, indices 0 to &amp;HEB. The stored part is the first &amp;H88 (136) bytes, and
        ''' every offset below &amp;H88 lies in it; BattleStats and Status read the party part after
        ''' it.
        ''' </summary>
        Friend Data(&HEB) As Byte
        ''' <summary>True when the party part holds level and stats (a 236-byte file or PC_to_Party).</summary>
        Friend IsParty As Boolean

        ''' <summary>
        ''' Leaves all 236 bytes zero and IsParty False, so a new creature starts as species 0 with
        ''' empty text, dates and locations.
        ''' </summary>
        Public Sub New()
        End Sub

        ''' <summary>
        ''' Copies at most 236 bytes, so shorter input leaves the tail zero. IsParty is set from the
        ''' length alone: a 136-byte array gives False and a 236-byte array gives True.
        ''' </summary>
        Friend Sub New(ByVal bytes As Byte())
            Array.Copy(bytes, Data, Math.Min(bytes.Length, Data.Length))
            IsParty = bytes.Length > &H88
        End Sub

        ''' <summary>
        ''' Reads two bytes in the machine's byte order, which matches SetU16's low-byte-first
        ''' writes on little-endian hosts.
        ''' </summary>
        Friend Function U16(ByVal offset As Integer) As UShort
            Return BitConverter.ToUInt16(Data, offset)
        End Function

        ''' <summary>
        ''' Only the low 16 bits are kept, low byte first: &amp;H1234 writes &amp;H34 then &amp;H12,
        ''' and -1 writes &amp;HFF, &amp;HFF.
        ''' </summary>
        Friend Sub SetU16(ByVal offset As Integer, ByVal value As Integer)
            Data(offset) = value And &HFF
            Data(offset + 1) = (value >> 8) And &HFF
        End Sub

        Private Function ReadDate(ByVal offset As Integer) As Date
            ' A zero month byte means no date stored, and Nothing gives the default Date. A zero
            ' day byte is raised to 1, and a month byte above 12 makes the Date constructor throw.
            If Data(offset + 1) = 0 Then Return Nothing
            Return New Date(2000 + Data(offset), Data(offset + 1), Math.Max(1, CInt(Data(offset + 2))))
        End Function

        Private Sub WriteDate(ByVal offset As Integer, ByVal value As Date)
            ' Any year before 2000, including the default Date that ReadDate returns for an empty
            ' field, clears all three bytes, so an empty date survives a read and a write
            ' unchanged.
            If value.Year < 2000 Then
                Array.Clear(Data, offset, 3)
            Else
                Data(offset) = value.Year - 2000
                Data(offset + 1) = value.Month
                Data(offset + 2) = value.Day
            End If
        End Sub

        ''' <summary>Writes the file; size says stored (136) or party (236) form, encrypted the game's form.</summary>
        Public Sub Export(ByVal path As String, ByVal encrypted As Boolean, ByVal size As PKM_Size_Formats)
            Dim bytes As Byte() = ToBytes(size)
            ' Encryption comes after ToBytes, so the checksum is computed over the plain bytes,
            ' which is the order the encrypted form needs.
            If encrypted Then bytes = EncryptPKM(bytes)
            IO.File.WriteAllBytes(path, bytes)
        End Sub

        ''' <summary>The plain file bytes in the given form, with a new checksum.</summary>
        Friend Function ToBytes(ByVal size As PKM_Size_Formats) As Byte()
            Dim p As Pokemon = Me
            ' A party-size request for a stored creature goes through PC_to_Party, so the party
            ' bytes are filled in instead of copying the zero tail of Data.
            If size = PKM_Size_Formats.Generation_4_Party And Not IsParty Then p = PC_to_Party(Me)
            ' The PKM_Size_Formats value is used directly as the byte count: an upper bound of
            ' size - 1 gives an array of exactly size bytes.
            Dim bytes(size - 1) As Byte
            Array.Copy(p.Data, bytes, bytes.Length)
            ' The checksum goes only into the copy, at bytes 6 and 7 with the low byte first; Data
            ' keeps whatever checksum it held before.
            Dim sum As UShort = Checksum(bytes)
            bytes(6) = sum And &HFF
            bytes(7) = sum >> 8
            Return bytes
        End Function

        Public Property PID As UInteger
            Get
                ' The PID feeds Gender (its low byte), Shiny (both of its halves) and the nature
                ' in TrainerMemo (PID Mod 25).
                Return BitConverter.ToUInt32(Data, 0)
            End Get
            Set(ByVal value As UInteger)
                BitConverter.GetBytes(value).CopyTo(Data, 0)
            End Set
        End Property

        Public Property Species As mSpecies
            Get
                ' Each get builds a new mSpecies, so changing the ID of the returned object does
                ' not touch Data; assign it back through the setter. The same holds for every
                ' property here that returns an object.
                Return New mSpecies(U16(8))
            End Get
            Set(ByVal value As mSpecies)
                ' Writes only the species ID. EXP, form, ability and the party stats keep their
                ' old bytes, so Level and Gender are recomputed for the new species from the old
                ' values.
                SetU16(8, value.ID)
            End Set
        End Property

        Public ReadOnly Property Item As mItems
            Get
                Return New mItems(U16(&HA), False)
            End Get
        End Property

        Public Property Trainer As mTrainer
            Get
                ' Name is 8 characters at &H68, and gender is bit 7 of &H84, which shares its byte
                ' with the met level. The Platinum flag is derived from the hometown byte equal to
                ' Sinnoh (12); it is not stored with the trainer.
                Return New mTrainer(ReadText(Data, &H68, 8), New mGender(Data(&H84) >> 7), U16(&HC), U16(&HE), Data(&H5F) = Hometowns.Sinnoh)
            End Get
            Set(ByVal value As mTrainer)
                WriteText(Data, &H68, 8, value.Name)
                SetU16(&HC, value.ID)
                SetU16(&HE, value.SID)
                ' Masking with &H7F keeps the met level in the low seven bits. Only Female sets
                ' bit 7, so a Genderless trainer is written as male, and the setter ignores
                ' value.Platinum.
                Data(&H84) = (Data(&H84) And &H7F) Or (If(value.Gender.Value = Genders.Female, &H80, 0))
            End Set
        End Property

        Public ReadOnly Property EXP As UInteger
            Get
                ' A 32-bit EXP total; Level, TNL and TNLPercent are all derived from it and the
                ' species' growth.
                Return BitConverter.ToUInt32(Data, &H10)
            End Get
        End Property

        Public ReadOnly Property Tameness As Byte
            Get
                Return Data(&H14)
            End Get
        End Property

        Public ReadOnly Property Ability As mAbility
            Get
                Return New mAbility(Data(&H15))
            End Get
        End Property

        Public ReadOnly Property EVs As mStats
            Get
                ' Six EV bytes from &H18 to &H1D in the mStats constructor's order: HP, Attack,
                ' Defense, Speed, SpAttack, SpDefense.
                Return New mStats(Data(&H18), Data(&H19), Data(&H1A), Data(&H1B), Data(&H1C), Data(&H1D))
            End Get
        End Property

        Public ReadOnly Property Condition As mCondition
            Get
                Return New mCondition With {.Cool = Data(&H1E), .Beauty = Data(&H1F), .Cute = Data(&H20), .Smart = Data(&H21), .Tough = Data(&H22), .Sheen = Data(&H23)}
            End Get
        End Property

        ''' <summary>The ribbons the creature has, in bit order: set 1 (24), Hoenn (3C), Sinnoh contest (60).</summary>
        Public ReadOnly Property Ribbons As mRibbons
            Get
                Dim r As New mRibbons
                For i As Integer = 0 To RibbonNames.Length - 1
                    ' Shifting binds tighter than And, so this tests bit i Mod 32 of the chosen
                    ' word. For example, i = 40 reads the word at &H3C, bit 8, which is "Cute".
                    If (BitConverter.ToUInt32(Data, RibbonOffsets(i \ 32)) >> (i Mod 32) And 1) = 1 Then
                        r.Names.Add(RibbonNames(i))
                        ' The picture name is the lowercased ribbon name with spaces turned into
                        ' underscores: "Cute Super" becomes "cute_super".
                        r.Images.Add(Picture(LCase(RibbonNames(i)).Replace(" ", "_")))
                    End If
                Next
                Return r
            End Get
        End Property

        Public Property Moves As mMoves()
            Get
                Dim m(3) As mMoves
                For i As Integer = 0 To 3
                    ' Move IDs sit at &H28 + 2i, current PP at &H30 + i and PP Ups at &H34 + i.
                    ' The PP Up byte goes to the constructor, so TotalPP includes the boosts.
                    m(i) = New mMoves(U16(&H28 + 2 * i), Data(&H34 + i))
                    m(i).CurrentPP = Data(&H30 + i)
                Next
                Return m
            End Get
            Set(ByVal value As mMoves())
                ' Writes only each move's ID and current PP and needs four non-null entries. PP
                ' Ups are changed only through mM1PPUp to mM4PPUp, and TotalPP is never stored.
                For i As Integer = 0 To 3
                    SetU16(&H28 + 2 * i, value(i).Value)
                    Data(&H30 + i) = value(i).CurrentPP
                Next
            End Set
        End Property

        Public Property mM1PPUp As Byte
            Get
                ' The same byte that Moves passes as move 1's PP Up count; mM2PPUp to mM4PPUp
                ' cover &H35 to &H37.
                Return Data(&H34)
            End Get
            Set(ByVal value As Byte)
                Data(&H34) = value
            End Set
        End Property

        Public Property mM2PPUp As Byte
            Get
                Return Data(&H35)
            End Get
            Set(ByVal value As Byte)
                Data(&H35) = value
            End Set
        End Property

        Public Property mM3PPUp As Byte
            Get
                Return Data(&H36)
            End Get
            Set(ByVal value As Byte)
                Data(&H36) = value
            End Set
        End Property

        Public Property mM4PPUp As Byte
            Get
                Return Data(&H37)
            End Get
            Set(ByVal value As Byte)
                Data(&H37) = value
            End Set
        End Property

        Public ReadOnly Property IVs As mStats
            Get
                Dim w As UInteger = BitConverter.ToUInt32(Data, &H38)
                ' Six 5-bit fields with HP in the lowest bits, in the order HP, Attack, Defense,
                ' Speed, SpAttack, SpDefense. Bits 30 and 31 are not IVs: &H3FFFFFFF gives all 31
                ' with the egg bit clear.
                Return New mStats(w And 31, (w >> 5) And 31, (w >> 10) And 31, (w >> 15) And 31, (w >> 20) And 31, (w >> 25) And 31)
            End Get
        End Property

        Public ReadOnly Property IsEgg As Boolean
            Get
                ' Bit 6 of byte &H3B is bit 30 of the IV word read at &H38.
                Return (Data(&H3B) And &H40) <> 0
            End Get
        End Property

        Public Property Nickname As String
            Get
                ' Eleven characters at &H48; the text encoding belongs to ReadText and WriteText.
                Return ReadText(Data, &H48, 11)
            End Get
            Set(ByVal value As String)
                WriteText(Data, &H48, 11, value)
            End Set
        End Property

        Public Property Origins As mOrigins
            Get
                Dim o As New mOrigins
                o.Country = New mmCountry(Data(&H17))
                o.Hometown = New mmHometown(Data(&H5F))
                ' The egg's received place is stored twice, once in Diamond/Pearl's field (&H7E)
                ' and once in Platinum's (&H44); mMet.Name chooses between them.
                o.Egg.EggDate = ReadDate(&H78)
                o.Egg.Location = New mMet(U16(&H7E), U16(&H44))
                o.DateMet = ReadDate(&H7B)
                o.Location = New mMet(U16(&H80), U16(&H46))
                ' Only the low seven bits hold the met level; bit 7 is the trainer's gender.
                o.Level = Data(&H84) And &H7F
                Return o
            End Get
            Set(ByVal value As mOrigins)
                ' Every member of value must be non-null. A fresh mOrigins meets this, and it
                ' writes country and hometown 0, cleared dates and location 0 in both fields.
                Data(&H17) = value.Country.Value
                Data(&H5F) = value.Hometown.Value
                WriteDate(&H78, value.Egg.EggDate)
                SetU16(&H7E, value.Egg.Location.dpLocation)
                SetU16(&H44, value.Egg.Location.ptLocation)
                WriteDate(&H7B, value.DateMet)
                SetU16(&H80, value.Location.dpLocation)
                SetU16(&H46, value.Location.ptLocation)
                ' The gender bit is kept. The level is cut to seven bits, so 130 is stored as 2.
                Data(&H84) = (Data(&H84) And &H80) Or (value.Level And &H7F)
            End Set
        End Property

        Public Property Ball As mItems
            Get
                ' A single byte, so a ball index above 255 does not fit when set; IsBall marks the
                ' item as a ball for the object only.
                Return New mItems(Data(&H83), True)
            End Get
            Set(ByVal value As mItems)
                Data(&H83) = value.Value
            End Set
        End Property

        Public ReadOnly Property BaseStats As mBaseStats
            Get
                ' Rebuilt from the species row on every call, and called each time by Gender,
                ' Sprite and BoxIcon.
                Return New mBaseStats(Species.ID)
            End Get
        End Property

        Public ReadOnly Property Level As Integer
            Get
                ' Derived from EXP and the species' growth, not read from the party bytes, so it
                ' changes when Species or EXP changes.
                Return LevelFromEXP(GrowthOf(Species.ID), EXP)
            End Get
        End Property

        ''' <summary>EXP still needed for the next level; 0 at level 100.</summary>
        Public ReadOnly Property TNL As Integer
            Get
                Dim lv As Integer = Level
                If lv = 100 Then Return 0
                ' The EXP threshold of the next level minus the EXP already held.
                Return EXPForLevel(GrowthOf(Species.ID), lv + 1) - EXP
            End Get
        End Property

        ''' <summary>TNL as a fraction of TNL + EXP, from 0 to 1.</summary>
        Public ReadOnly Property TNLPercent As Double
            Get
                Dim left As Integer = TNL
                ' Guards the division when both values are zero. Otherwise, for example, TNL 300
                ' with EXP 100 gives 300 / 400 = 0.75.
                If left + EXP = 0 Then Return 0
                Return left / (left + EXP)
            End Get
        End Property

        ''' <summary>From the species' gender ratio and the PID's low byte.</summary>
        Public ReadOnly Property Gender As mGender
            Get
                Dim ratio As Integer = BaseStats.GenderRatio
                ' A ratio of 255 means genderless and 254 means always female. A ratio of 0 is
                ' never female because ratio > 0 fails, and other ratios compare the PID's low
                ' byte: with ratio 31, a low byte of 30 is female and 31 is male.
                If ratio = 255 Then Return New mGender(Genders.Genderless)
                If ratio = 254 Or (ratio > 0 And (PID And &HFF) < ratio) Then Return New mGender(Genders.Female)
                Return New mGender(Genders.Male)
            End Get
        End Property

        Public ReadOnly Property Shiny As Boolean
            Get
                ' XORs the trainer ID, secret ID and both PID halves and tests for below 8: TID
                ' &H1234, SID 0 and PID &H12340005 give 5, which is shiny.
                Return (U16(&HC) Xor U16(&HE) Xor (PID >> 16) Xor (PID And &HFFFF)) < 8
            End Get
        End Property

        Public ReadOnly Property HiddenPower As mHiddenPower
            Get
                Dim iv As mStats = IVs
                Dim values As Integer() = {iv.HP, iv.Attack, iv.Defense, iv.Speed, iv.SpAttack, iv.SpDefense}
                Dim t As Integer = 0, p As Integer = 0
                For i As Integer = 0 To 5
                    ' Collects bit 0 of each IV into t and bit 1 into p, with HP as bit 0 and
                    ' SpDefense as bit 5.
                    t += (values(i) And 1) << i
                    p += ((values(i) >> 1) And 1) << i
                Next
                ' Scales t from 0–63 down to 0–15. The type value then skips one index: t up to 7
                ' gives 1 to 8, and t from 8 gives 10 to 17. Power runs from 30 to 70; all IVs at
                ' 31 give type 17 and power 70.
                t = t * 15 \ 63
                Return New mHiddenPower With {.Power = p * 40 \ 63 + 30, .Type = New mType(If(t <= 7, t + 1, t + 2))}
            End Get
        End Property

        ''' <summary>Level, HP and stats of the party part; zeros for a stored creature.</summary>
        Public ReadOnly Property BattleStats As mBattleStats
            Get
                ' Reads the party part in this order: CurrentHP, MaxHP, Attack, Defense, Speed,
                ' SpAttack, SpDefense. These bytes are zero unless they were loaded or built by
                ' PC_to_Party.
                Dim c As New mCurrentStats With {.CurrentHP = U16(&H8E), .MaxHP = U16(&H90), .Attack = U16(&H92), .Defense = U16(&H94), _
                                                 .Speed = U16(&H96), .SpAttack = U16(&H98), .SpDefense = U16(&H9A)}
                Return New mBattleStats With {.Current = c}
            End Get
        End Property

        ''' <summary>The party status picture: sleep, poison, burn, freeze, paralysis or toxic; Nothing when healthy.</summary>
        Public ReadOnly Property Status As mPicture
            Get
                Dim s As Byte = Data(&H88)
                ' Any of the low three bits set means sleep and is checked first. Otherwise the
                ' lowest set bit from 3 to 7 wins: &H18 has bits 3 and 4 set and gives stPoison.
                ' Value always carries the raw byte.
                If (s And 7) <> 0 Then Return New mPicture(s, Picture("stSleep"))
                For i As Integer = 3 To 7
                    If (s >> i And 1) = 1 Then Return New mPicture(s, Picture(StatusNames(i - 3)))
                Next
                Return New mPicture(s, Nothing)
            End Get
        End Property

        ''' <summary>Marks in the marked colour where set, else in the unmarked colour.</summary>
        Public Function Markings(ByVal markedColor As Color, ByVal unmarkedColor As Color) As _mMarkings
            ' Bits 0 to 5 of &H16 are, in order, Circle, Triangle, Square, Heart, Star and
            ' Diamond; each call recolors fresh pictures.
            Dim b As Byte = Data(&H16)
            Dim m As New _mMarkings
            m.Circle = Mark("Circle", b And 1, markedColor, unmarkedColor)
            m.Triangle = Mark("Triangle", b >> 1 And 1, markedColor, unmarkedColor)
            m.Square = Mark("Square", b >> 2 And 1, markedColor, unmarkedColor)
            m.Heart = Mark("Heart", b >> 3 And 1, markedColor, unmarkedColor)
            m.Star = Mark("Star", b >> 4 And 1, markedColor, unmarkedColor)
            m.Diamond = Mark("Diamond", b >> 5 And 1, markedColor, unmarkedColor)
            Return m
        End Function

        Private Function Mark(ByVal name As String, ByVal marked As Integer, ByVal markedColor As Color, ByVal unmarkedColor As Color) As mPicture
            Dim bmp As Bitmap = Picture(name)
            Dim c As Color = If(marked = 1, markedColor, unmarkedColor)
            If bmp IsNot Nothing Then
                ' Recolors the returned bitmap in place: every pixel that is not fully transparent
                ' takes the chosen colour and keeps its own alpha, so the shape's anti-aliasing
                ' stays. A missing picture gives a Nothing image.
                For x As Integer = 0 To bmp.Width - 1
                    For y As Integer = 0 To bmp.Height - 1
                        Dim a As Integer = bmp.GetPixel(x, y).A
                        If a > 0 Then bmp.SetPixel(x, y, Color.FromArgb(a, c))
                    Next
                Next
            End If
            Return New mPicture(marked, bmp)
        End Function

        ''' <summary>Resource _ + species as 000 + female 0/1 + shiny 0/1, and the form when it is not 0.</summary>
        Public ReadOnly Property Sprite As Bitmap
            Get
                If IsEgg Then Return Picture("Egg")
                ' The form sits in the top five bits of &H40.
                Dim form As Integer = Data(&H40) >> 3
                ' Species 25, female, not shiny, form 2 gives "_025102"; with form 0 the suffix is
                ' dropped, giving "_02510".
                Return Picture("_" & Species.ID.ToString("000") & If(Gender.Value = Genders.Female, "1", "0") & If(Shiny, "1", "0") & If(form > 0, form.ToString, ""))
            End Get
        End Property

        Public ReadOnly Property BoxIcon As Bitmap
            Get
                If IsEgg Then Return Picture("BoxEgg")
                ' Unlike Sprite, this always appends the form, even 0: species 25 in form 0 gives
                ' "Box0250".
                Return Picture("Box" & Species.ID.ToString("000") & (Data(&H40) >> 3))
            End Get
        End Property

        ''' <summary>Nature, met date, place and level as the game's memo shows them; for an egg, when and where it was received.</summary>
        Public ReadOnly Property TrainerMemo As String
            Get
                Dim o As mOrigins = Origins
                ' An egg shows only its received date and place; the met date, place and level are
                ' left out.
                If IsEgg Then Return "Egg received." & vbNewLine & MemoDate(o.Egg.EggDate) & vbNewLine & o.Egg.Location.Name
                ' The nature comes from PID Mod 25 as a row key, so a PID of 30 gives nature 5.
                Return dPKMNatures(PID Mod 25)(0) & " nature." & vbNewLine & MemoDate(o.DateMet) & vbNewLine & o.Location.Name & vbNewLine & "Met at Lv. " & o.Level & "."
            End Get
        End Property

        Private Function MemoDate(ByVal d As Date) As String
            ' The invariant culture keeps English month abbreviations whatever the machine's
            ' locale; the format gives the abbreviated month with a dot, the day without a leading
            ' zero and a four-digit year.
            Return d.ToString("MMM. d, yyyy", Globalization.CultureInfo.InvariantCulture)
        End Function
    End Class

#Region "Parts of a creature"
    Public Class mPicture
        Public Value As Integer
        Public Image As Bitmap
        Public Sub New(ByVal value As Integer, ByVal image As Bitmap)
            Me.Value = value
            Me.Image = image
        End Sub
    End Class

    Public Class mSpecies
        Public ID As UShort
        Public Sub New(ByVal id As UShort)
            Me.ID = id
        End Sub
        Public ReadOnly Property Name As String
            Get
                ' Column 0 of the species row is the name; mBaseStats reads the other columns of
                ' the same row.
                Return dPKMSpecies(ID)(0)
            End Get
        End Property
    End Class

    Public Class mType
        Public Value As Integer
        Public Sub New(ByVal value As Integer)
            Me.Value = value
        End Sub
        Public ReadOnly Property Image As Bitmap
            Get
                ' Two digits, zero-padded: type 5 loads "Type05".
                Return Picture("Type" & Value.ToString("00"))
            End Get
        End Property
    End Class

    Public Class mBaseStats
        Public Type(1) As mType
        Public HP, Attack, Defense, Speed, SpAttack, SpDefense, GenderRatio As Integer
        Public Sub New(ByVal species As Integer)
            Dim s As String() = dPKMSpecies(species)
            Type(0) = New mType(TypeIndex(s(1)))
            Type(1) = New mType(TypeIndex(s(2)))
            ' Row columns 3 to 8 are the base stats in mStats order, and column 10 is the gender
            ' ratio, the value Gender tests against 254 and 255. The text cells are converted to
            ' numbers implicitly.
            HP = s(3) : Attack = s(4) : Defense = s(5) : Speed = s(6) : SpAttack = s(7) : SpDefense = s(8) : GenderRatio = s(10)
        End Sub
    End Class

    Public Class mStats
        Public HP, Attack, Defense, Speed, SpAttack, SpDefense As Integer
        ''' <summary>
        ''' Speed comes before the two special stats, the same order as the EV bytes and the IV
        ''' fields.
        ''' </summary>
        Public Sub New(ByVal hp As Integer, ByVal attack As Integer, ByVal defense As Integer, ByVal speed As Integer, ByVal spAttack As Integer, ByVal spDefense As Integer)
            Me.HP = hp : Me.Attack = attack : Me.Defense = defense : Me.Speed = speed : Me.SpAttack = spAttack : Me.SpDefense = spDefense
        End Sub
    End Class

    Public Class mCurrentStats
        Public MaxHP, CurrentHP, Attack, Defense, Speed, SpAttack, SpDefense As Integer
    End Class

    Public Class mBattleStats
        Public Current As mCurrentStats
    End Class

    Public Class mCondition
        Public Cool, Beauty, Cute, Smart, Tough, Sheen As Integer
    End Class

    Public Class mHiddenPower
        Public Power As Integer
        Public Type As mType
    End Class

    Public Class mRibbons
        Public Names As New List(Of String)
        Public Images As New List(Of Bitmap)
    End Class

    Public Class _mMarkings
        Public Circle, Square, Triangle, Heart, Diamond, Star As mPicture
    End Class

    Public Class mAbility
        Public Value As Integer
        Public Sub New(ByVal value As Integer)
            Me.Value = value
        End Sub
        Public ReadOnly Property Name As String
            Get
                ' Column 0 of the ability row is the name and column 1 is the description.
                Return dPKMAbilities(Value)(0)
            End Get
        End Property
        Public ReadOnly Property Description As String
            Get
                Return dPKMAbilities(Value)(1)
            End Get
        End Property
    End Class

    Public Class mItems
        Public Value As UShort
        Public IsBall As Boolean
        Public Sub New(ByVal value As UShort, ByVal isBall As Boolean)
            Me.Value = value
            Me.IsBall = isBall
        End Sub
        Public ReadOnly Property Name As String
            Get
                ' An unknown item index gives "" instead of throwing.
                Return If(dPKMItems.ContainsKey(Value), dPKMItems(Value), "")
            End Get
        End Property
        Public ReadOnly Property Image As Bitmap
            Get
                ' Zero-padded to three digits: item 4 loads "Item004".
                Return Picture("Item" & Value.ToString("000"))
            End Get
        End Property
    End Class

    Public Class mGender
        Public Value As Genders
        Public Sub New(ByVal value As Genders)
            Me.Value = value
        End Sub
        Public ReadOnly Property Image As Bitmap
            Get
                ' Genderless has no symbol.
                If Value = Genders.Genderless Then Return Nothing
                Return Picture(If(Value = Genders.Female, "PKM_Female", "PKM_Male"))
            End Get
        End Property
    End Class

    Public Class mTrainer
        Public Name As String = ""
        ''' <summary>
        ''' Defaults to an empty name, a male trainer and IDs 0; the Platinum flag is false.
        ''' </summary>
        Public Gender As New mGender(Genders.Male)
        Public ID, SID As UShort
        ''' <summary>True for the Platinum trainer picture, else Diamond and Pearl's.</summary>
        Public Platinum As Boolean
        Public Sub New()
        End Sub
        Public Sub New(ByVal name As String, ByVal gender As mGender, ByVal id As UShort, ByVal sid As UShort, ByVal platinum As Boolean)
            Me.Name = name : Me.Gender = gender : Me.ID = id : Me.SID = sid : Me.Platinum = platinum
        End Sub
        Public ReadOnly Property Image As Bitmap
            Get
                ' For example "PtFemaleTrainer" or "DPMaleTrainer".
                Return Picture(If(Platinum, "Pt", "DP") & If(Gender.Value = Genders.Female, "Female", "Male") & "Trainer")
            End Get
        End Property
    End Class

    Public Class mMoves
        Public Value As Integer
        Public TotalPP, CurrentPP As Byte
        Public Sub New()
        End Sub
        Public Sub New(ByVal index As Integer)
            ' No PP Ups, so TotalPP equals the base PP. The parameterless New leaves Value and
            ' TotalPP at 0.
            Me.New(index, 0)
        End Sub
        ''' <summary>Each PP Up adds a fifth of the base PP.</summary>
        Friend Sub New(ByVal index As Integer, ByVal ppUps As Integer)
            Value = index
            ' Integer division: base PP 35 with 3 PP Ups gives 35 + 105 \ 5 = 56.
            TotalPP = BasePP + BasePP * ppUps \ 5
        End Sub
        Private ReadOnly Property Row As String()
            Get
                ' Every property looks the row up again. Its columns are name, type, category,
                ' power, accuracy, base PP and description.
                Return dPKMMoves(Value)
            End Get
        End Property
        Public ReadOnly Property Name As String
            Get
                Return Row(0)
            End Get
        End Property
        Public ReadOnly Property Type As mType
            Get
                Return New mType(TypeIndex(Row(1)))
            End Get
        End Property
        Public ReadOnly Property BattleCategory As mPicture
            Get
                ' Maps the category text to 0, 1 or 2 and to the pictures "physical", "special" or
                ' "other"; any other text gives -1, and indexing the picture names then throws.
                Dim c As Integer = Array.IndexOf({"Physical", "Special", "Status"}, Row(2))
                Return New mPicture(c, Picture({"physical", "special", "other"}(c)))
            End Get
        End Property
        Public ReadOnly Property Power As Integer
            Get
                Return Row(3)
            End Get
        End Property
        Public ReadOnly Property Accuracy As Integer
            Get
                Return Row(4)
            End Get
        End Property
        Public ReadOnly Property BasePP As Byte
            Get
                Return Row(5)
            End Get
        End Property
        Public ReadOnly Property Description As String
            Get
                Return Row(6)
            End Get
        End Property
    End Class
#End Region

#Region "Origins"
    Public Class mmCountry
        Public Value As Countries
        Public Sub New(ByVal value As Countries)
            Me.Value = value
        End Sub
        Public ReadOnly Property Name As String
            Get
                ' Value 6, or anything past 8, gives "".
                Return If(Value < CountryNames.Length, CountryNames(Value), "")
            End Get
        End Property
    End Class

    Public Class mmHometown
        Public Value As Hometowns
        Public Sub New(ByVal value As Hometowns)
            Me.Value = value
        End Sub
        Public ReadOnly Property Name As String
            Get
                ' Values that are gaps in the enum, such as 6 or 9, give "", and so does anything
                ' past 15.
                Return If(Value < HometownNames.Length, HometownNames(Value), "")
            End Get
        End Property
    End Class

    ''' <summary>A met place as Diamond/Pearl store it and as Platinum stores it; Platinum's wins when set.</summary>
    Public Class mMet
        Public dpLocation, ptLocation As DSLocations
        Public Sub New(ByVal dpLocation As DSLocations, ByVal ptLocation As DSLocations)
            Me.dpLocation = dpLocation
            Me.ptLocation = ptLocation
        End Sub
        Public ReadOnly Property Name As String
            Get
                ' Platinum's field wins whenever it is non-zero: dp 0 with pt 2000 looks up
                ' LandsEdge. A place missing from the table gives "".
                Dim l As DSLocations = If(ptLocation <> 0, ptLocation, dpLocation)
                Return If(dpLocations.ContainsKey(l), dpLocations(l), "")
            End Get
        End Property
    End Class

    Public Class mEgg
        Public EggDate As Date
        ''' <summary>
        ''' The location starts as 0 in both fields, and the date starts as the default Date, which
        ''' WriteDate stores as cleared bytes.
        ''' </summary>
        Public Location As New mMet(0, 0)
    End Class

    Public Class mOrigins
        ''' <summary>
        ''' Every member starts non-null, so a new mOrigins can go straight to Pokemon.Origins'
        ''' setter.
        ''' </summary>
        Public Country As New mmCountry(0)
        Public Hometown As New mmHometown(0)
        Public Egg As New mEgg
        Public DateMet As Date
        Public Location As New mMet(0, 0)
        ''' <summary>The met level.</summary>
        Public Level As Byte
    End Class
#End Region

End Module
