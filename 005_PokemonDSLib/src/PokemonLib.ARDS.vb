Partial Public Module PokemonLib

    ''' <summary>A PC box, 0-based.</summary>
    Public Enum PCBoxes
        Box1 = 0
        Box2
        Box3
        Box4
        Box5
        Box6
        Box7
        Box8
        Box9
        Box10
        Box11
        Box12
        Box13
        Box14
        Box15
        Box16
        Box17
        Box18
    End Enum

    ''' <summary>A slot of a PC box, 0-based.</summary>
    Public Enum PCSlots
        Slot1 = 0
        Slot2
        Slot3
        Slot4
        Slot5
        Slot6
        Slot7
        Slot8
        Slot9
        Slot10
        Slot11
        Slot12
        Slot13
        Slot14
        Slot15
        Slot16
        Slot17
        Slot18
        Slot19
        Slot20
        Slot21
        Slot22
        Slot23
        Slot24
        Slot25
        Slot26
        Slot27
        Slot28
        Slot29
        Slot30
    End Enum

    ''' <summary>Action Replay DS codes that write a creature into a PC box slot (FORMATS.md §4).</summary>
    Public Class ARDSManager

        ''' <summary>The games a code is made for; the values are their origin-game values.</summary>
        Public Enum Games
            Diamond = 10
            Pearl = 11
            Platinum = 12
        End Enum

        ''' <summary>
        ''' Button bits, 0 while pressed: A to L are KEYINPUT's bits 0 to 9, X and Y bits 10 and 11
        ''' of the firmware's copy. A code's value clears the bits of the buttons that start it.
        ''' </summary>
        <Flags()> Public Enum DSButtons
            A = 1
            B = 2
            [Select] = 4
            Start = 8
            Right = 16
            Left = 32
            Up = 64
            Down = 128
            R = 256
            L = 512
            X = 1024
            Y = 2048
        End Enum

        Public Enum PKMSaveAreas
            PC_Boxes = 0
        End Enum

        ''' <summary>
        ''' The code that writes the creature's encrypted 136-byte form into the box and slot:
        ''' activator lines for the chosen buttons, the save pointer of that game and language,
        ''' the copy, and the end line. partySlot is for a party area; the PC boxes don't use it.
        ''' </summary>
        Public Function PKMToARDS(ByVal PKM As Pokemon, ByVal buttons As DSButtons, ByVal game As Games, ByVal region As Countries, _
                                  ByVal area As PKMSaveAreas, ByVal box As PCBoxes, ByVal slot As PCSlots, ByVal partySlot As Integer) As String
            Dim pointers As Dictionary(Of Countries, Integer)
            Dim start As Integer
            Select Case game
                Case Games.Platinum
                    ' Japanese, Spanish, Italian and Korean pointers are UNCONFIRMED (FORMATS.md).
                    pointers = New Dictionary(Of Countries, Integer) From {{Countries.English, &H2101D40}, {Countries.French, &H2101F20}, {Countries.German, &H2101EE0}, _
                        {Countries.Japanese, &H2101140}, {Countries.Spanish, &H2101F40}, {Countries.Italian, &H2101EA0}, {Countries.Korean, &H2102C40}}
                    start = &HCF44
                Case Games.Diamond, Games.Pearl
                    ' The double pointer, the one known for every language; its values and the box
                    ' offset are UNCONFIRMED (FORMATS.md).
                    pointers = New Dictionary(Of Countries, Integer) From {{Countries.English, &H21C4D28}, {Countries.French, &H21C4EA8}, {Countries.German, &H21C4E68}, _
                        {Countries.Japanese, &H21C6588}, {Countries.Spanish, &H21C4EC8}, {Countries.Italian, &H21C4E08}, {Countries.Korean, &H21C2328}}
                    start = &HC370
                Case Else
                    Throw New ArgumentException("No code is known for this game.")
            End Select
            If Not pointers.ContainsKey(region) Then Throw New ArgumentException("No code is known for this region.")

            Dim lines As New List(Of String)
            If (buttons And &H3FF) <> &H3FF Then lines.Add("94000130 " & ((buttons Or &HFC00) And &HFFFF).ToString("X4") & "0000")
            If (buttons And &HC00) <> &HC00 Then lines.Add("927FFFA8 " & ((buttons Or &H3FF) And &HFFFF).ToString("X4") & "0000")
            lines.Add("B" & (pointers(region) And &HFFFFFFF).ToString("X7") & " 00000000")
            If game <> Games.Platinum Then lines.Add("B0000004 00000000")
            lines.Add("E0" & (start + box * &HFF0 + slot * &H88).ToString("X6") & " 00000088")
            Dim data As Byte() = EncryptPKM(PKM.ToBytes(PKM_Size_Formats.Generation_4))
            For i As Integer = 0 To data.Length - 1 Step 8
                lines.Add(BitConverter.ToUInt32(data, i).ToString("X8") & " " & BitConverter.ToUInt32(data, i + 4).ToString("X8"))
            Next
            lines.Add("D2000000 00000000")
            Return String.Join(vbCrLf, lines)
        End Function
    End Class

End Module
