''' <summary>
''' The library's game data and the Gen 4 creature file format (decryption, block order, checksum,
''' text, level and stats). Every program calls InitializeDictionaries before it reads a file.
''' </summary>
Partial Public Module PokemonLib

#Region "Game data"
    ''' <summary>Each table is keyed by its id; the value holds the other columns of its data file, name first.</summary>
    Public dPKMSpecies As New Dictionary(Of Integer, String())
    Public dPKMMoves As New Dictionary(Of Integer, String())
    Public dPKMAbilities As New Dictionary(Of Integer, String())
    Public dPKMNatures As New Dictionary(Of Integer, String())
    Public dPKMItems As New Dictionary(Of Integer, String)
    Public dpLocations As New Dictionary(Of DSLocations, String)
    Private dChars As New Dictionary(Of Integer, String)
    Private dCodes As New Dictionary(Of String, Integer)

    Private ReadOnly TypeNames As String() = {"Normal", "Fighting", "Flying", "Poison", "Ground", "Rock", "Bug", "Ghost", "Steel", "???", "Fire", "Water", "Grass", "Electric", "Psychic", "Ice", "Dragon", "Dark"}
    Private ReadOnly GrowthNames As String() = {"MediumFast", "Erratic", "Fluctuating", "MediumSlow", "Fast", "Slow"}

    ''' <summary>
    ''' Loads the data files shipped in the library once; a later call returns at once.
    ''' </summary>
    Public Sub InitializeDictionaries()
        If dPKMSpecies.Count > 0 Then Return
        dPKMSpecies(0) = {"", "???", "???", "0", "0", "0", "0", "0", "0", "MediumFast", "255"}
        For Each row In ReadTable("species.tsv") : dPKMSpecies(row(0)) = row.Skip(1).ToArray : Next
        dPKMMoves(0) = {"None", "???", "Status", "0", "0", "0", ""}
        For Each row In ReadTable("moves.tsv") : dPKMMoves(row(0)) = row.Skip(1).ToArray : Next
        dPKMAbilities(0) = {"", ""}
        For Each row In ReadTable("abilities.tsv") : dPKMAbilities(row(0)) = row.Skip(1).ToArray : Next
        For Each row In ReadTable("natures.tsv") : dPKMNatures(row(0)) = row.Skip(1).ToArray : Next
        For Each row In ReadTable("items.tsv") : dPKMItems(row(0)) = row(1) : Next
        For Each row In ReadTable("locations.tsv") : dpLocations(CType(CInt(row(0)), DSLocations)) = row(1) : Next
        For Each row In ReadTable("chars.tsv")
            dChars(Convert.ToInt32(row(0), 16)) = row(1)
            If Not dCodes.ContainsKey(row(1)) Then dCodes(row(1)) = Convert.ToInt32(row(0), 16)
        Next
    End Sub

    Private Function ReadTable(ByVal name As String) As List(Of String())
        Dim rows As New List(Of String())
        Using r As New IO.StreamReader(GetType(PokemonLib).Assembly.GetManifestResourceStream(name), Text.Encoding.UTF8)
            r.ReadLine()
            Do Until r.EndOfStream
                rows.Add(r.ReadLine().Split(vbTab))
            Loop
        End Using
        Return rows
    End Function

    Friend Function Picture(ByVal name As String) As Bitmap
        Return CType(My.Resources.ResourceManager.GetObject(name), Bitmap)
    End Function

    Public ReadOnly Property ShinyStar As Bitmap
        Get
            Return My.Resources.SHINY_PNG
        End Get
    End Property

    Private mHand1 As Cursor

    ''' <summary>
    ''' The Box_Hand_1 icon as a cursor, kept for the program's life: the storage box makes its
    ''' pointer from this handle, which must be a cursor's under Mono as under Windows.
    ''' </summary>
    Public ReadOnly Property _Hand1 As Cursor
        Get
            If mHand1 Is Nothing Then
                Dim s As New IO.MemoryStream
                My.Resources.Box_Hand_1.Save(s)
                s.Position = 0
                mHand1 = New Cursor(s)
            End If
            Return mHand1
        End Get
    End Property
#End Region

#Region "File format"
    Public Enum PKM_Size_Formats
        Generation_4 = &H88
        Generation_4_Party = &HEC
    End Enum

    Private ReadOnly BlockOrders As String() = {"ABCD", "ABDC", "ACBD", "ACDB", "ADBC", "ADCB", "BACD", "BADC", "BCAD", "BCDA", "BDAC", "BDCA", _
                                                "CABD", "CADB", "CBAD", "CBDA", "CDAB", "CDBA", "DABC", "DACB", "DBAC", "DBCA", "DCAB", "DCBA"}

    ''' <summary>Reads a 136-byte stored or 236-byte party file; encrypted is True for the game's own (.bin) form.</summary>
    Public Function OpenPKMFile(ByVal path As String, ByVal encrypted As Boolean) As Pokemon
        Dim bytes As Byte() = IO.File.ReadAllBytes(path)
        If bytes.Length <> PKM_Size_Formats.Generation_4 And bytes.Length <> PKM_Size_Formats.Generation_4_Party Then
            Throw New IO.InvalidDataException(IO.Path.GetFileName(path) & " is not a creature file: it has " & bytes.Length & " bytes, not 136 or 236.")
        End If
        If encrypted Then bytes = DecryptPKM(bytes)
        Return New Pokemon(bytes)
    End Function

    ''' <summary>The sum of the 64 words at 08 to 87 of the decrypted data.</summary>
    Public Function Checksum(ByVal data As Byte()) As UShort
        Dim sum As Integer = 0
        For i As Integer = 8 To &H86 Step 2
            sum = (sum + BitConverter.ToUInt16(data, i)) And &HFFFF
        Next
        Return sum
    End Function

    ''' <summary>Decrypts the game's form, then puts the four blocks back in A, B, C, D order.</summary>
    Public Function DecryptPKM(ByVal data As Byte()) As Byte()
        Dim d As Byte() = data.Clone()
        Crypt(d, 8, 64, BitConverter.ToUInt16(d, 6))
        If d.Length > &H88 Then Crypt(d, &H88, 50, BitConverter.ToUInt32(d, 0))
        Return Shuffle(d, False)
    End Function

    ''' <summary>Shuffles the blocks by the PID and encrypts them with the checksum, and the party part with the PID.</summary>
    Public Function EncryptPKM(ByVal data As Byte()) As Byte()
        Dim d As Byte() = Shuffle(data, True)
        Crypt(d, 8, 64, BitConverter.ToUInt16(d, 6))
        If d.Length > &H88 Then Crypt(d, &H88, 50, BitConverter.ToUInt32(d, 0))
        Return d
    End Function

    Private Sub Crypt(ByVal d As Byte(), ByVal start As Integer, ByVal words As Integer, ByVal seed As UInteger)
        Dim x As UInteger = seed
        For i As Integer = 0 To words - 1
            x = CUInt((CULng(x) * &H41C64E6DUL + &H6073UL) And &HFFFFFFFFUL)
            Dim w As Integer = BitConverter.ToUInt16(d, start + 2 * i) Xor (x >> 16)
            d(start + 2 * i) = w And &HFF
            d(start + 2 * i + 1) = w >> 8
        Next
    End Sub

    ''' <summary>Stored slot i holds block order(i): shuffling fills slot i from it, unshuffling puts it back.</summary>
    Private Function Shuffle(ByVal data As Byte(), ByVal toStored As Boolean) As Byte()
        Dim d As Byte() = data.Clone()
        Dim order As String = BlockOrders(((BitConverter.ToUInt32(data, 0) >> 13) And &H1F) Mod 24)
        For i As Integer = 0 To 3
            Dim block As Integer = Asc(order(i)) - Asc("A")
            If toStored Then
                Array.Copy(data, 8 + 32 * block, d, 8 + 32 * i, 32)
            Else
                Array.Copy(data, 8 + 32 * i, d, 8 + 32 * block, 32)
            End If
        Next
        Return d
    End Function

    ''' <summary>Gen 4 text: one code per character, ended by FFFF.</summary>
    Friend Function ReadText(ByVal d As Byte(), ByVal offset As Integer, ByVal units As Integer) As String
        Dim s As String = ""
        For i As Integer = 0 To units - 1
            Dim c As Integer = BitConverter.ToUInt16(d, offset + 2 * i)
            If c = &HFFFF Then Exit For
            s &= If(dChars.ContainsKey(c), dChars(c), "?")
        Next
        Return s
    End Function

    Friend Sub WriteText(ByVal d As Byte(), ByVal offset As Integer, ByVal units As Integer, ByVal text As String)
        Array.Clear(d, offset, units * 2)
        Dim n As Integer = Math.Min(text.Length, units - 1)
        For i As Integer = 0 To n
            Dim c As Integer = &HFFFF
            If i < n Then c = If(dCodes.ContainsKey(text(i)), dCodes(text(i)), &H1AC)
            d(offset + 2 * i) = c And &HFF
            d(offset + 2 * i + 1) = c >> 8
        Next
    End Sub
#End Region

#Region "Rules"
    ''' <summary>The EXP a growth group needs for level n (FORMATS.md); level 1 is 0.</summary>
    Public Function EXPForLevel(ByVal growth As Integer, ByVal n As Integer) As Integer
        If n <= 1 Then Return 0
        Dim c As Long = CLng(n) * n * n
        Select Case growth
            Case 1
                If n <= 50 Then Return c * (100 - n) \ 50
                If n <= 68 Then Return c * (150 - n) \ 100
                If n <= 98 Then Return c * ((1911 - 10 * n) \ 3) \ 500
                Return c * (160 - n) \ 100
            Case 2
                If n <= 15 Then Return c * ((n + 1) \ 3 + 24) \ 50
                If n <= 36 Then Return c * (n + 14) \ 50
                Return c * (n \ 2 + 32) \ 50
            Case 3
                Return 6 * c \ 5 - 15 * n * n + 100 * n - 140
            Case 4
                Return 4 * c \ 5
            Case 5
                Return 5 * c \ 4
            Case Else
                Return c
        End Select
    End Function

    ''' <summary>The largest level whose EXP is reached.</summary>
    Public Function LevelFromEXP(ByVal growth As Integer, ByVal exp As Long) As Integer
        For n As Integer = 100 To 2 Step -1
            If EXPForLevel(growth, n) <= exp Then Return n
        Next
        Return 1
    End Function

    Friend Function GrowthOf(ByVal species As Integer) As Integer
        Return Array.IndexOf(GrowthNames, dPKMSpecies(species)(9))
    End Function

    Friend Function TypeIndex(ByVal name As String) As Integer
        Return Array.IndexOf(TypeNames, name)
    End Function

    ''' <summary>
    ''' The party form of a creature: level from EXP, the five stats and HP from base stats, IVs,
    ''' EVs and nature, with current HP full. Export uses it for a stored creature saved as party.
    ''' </summary>
    Public Function PC_to_Party(ByVal PKM As Pokemon) As Pokemon
        Dim p As New Pokemon(PKM.Data)
        Dim level As Integer = PKM.Level
        Dim b As mBaseStats = PKM.BaseStats
        Dim iv As mStats = PKM.IVs, ev As mStats = PKM.EVs
        Dim bases As Integer() = {b.HP, b.Attack, b.Defense, b.Speed, b.SpAttack, b.SpDefense}
        Dim ivs As Integer() = {iv.HP, iv.Attack, iv.Defense, iv.Speed, iv.SpAttack, iv.SpDefense}
        Dim evs As Integer() = {ev.HP, ev.Attack, ev.Defense, ev.Speed, ev.SpAttack, ev.SpDefense}
        Dim nature As Integer = PKM.PID Mod 25
        For i As Integer = 0 To 5
            Dim s As Integer = (2 * bases(i) + ivs(i) + evs(i) \ 4) * level \ 100
            If i = 0 Then
                s = If(PKM.Species.ID = 292, 1, s + level + 10)
            Else
                Dim n As Integer = 100
                If nature \ 5 <> nature Mod 5 Then
                    If i - 1 = nature \ 5 Then n = 110
                    If i - 1 = nature Mod 5 Then n = 90
                End If
                s = (s + 5) * n \ 100
            End If
            p.SetU16(&H90 + 2 * i, s)
        Next
        p.Data(&H8C) = level
        p.SetU16(&H8E, p.U16(&H90))
        p.IsParty = True
        Return p
    End Function
#End Region

End Module
