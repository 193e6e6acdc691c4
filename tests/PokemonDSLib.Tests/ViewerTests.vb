Imports PKM_DS1

''' <summary>The viewer's job (part 003) and the rules its tabs rest on.</summary>
Public Class ViewerTests
    Public Sub New()
        InitializeDictionaries()
    End Sub

    Private Shared Function Shown(ByVal viewer As PKMViewer, ByVal name As String) As String
        Return viewer.GetControlByName(name).Text
    End Function

    <Fact>
    Public Sub ViewerShowsEveryTabOfAFile()
        Dim viewer As New PKMViewer
        ' A stored (136-byte) file: the viewer computes its stats with PC_to_Party.
        viewer.PKM = OpenPKMFile("Data/pika.pkm", False)
        viewer.PKM_Read()
        Assert.Equal("PIKACHU", Shown(viewer, "lblName"))
        Assert.Equal("Lv. 10", Shown(viewer, "lblLevel"))
        Assert.Equal("30 / 30", Shown(viewer, "lblHP"))
        Assert.Equal("Gentle nature." & vbNewLine & "Mar. 15, 2008" & vbNewLine & "Route 201" & vbNewLine & "Met at Lv. 5.", Shown(viewer, "lblTrainerMemo"))
        Assert.Equal("Thunderbolt", Shown(viewer, "lblMove1Name"))
        ' A party file with a held item and two ribbons.
        viewer.PKM = OpenPKMFile("Data/bulby.bin", True)
        viewer.PKM_Read()
        Assert.Equal("100 / 120", Shown(viewer, "lblHP"))
        Assert.Equal("Master Ball", Shown(viewer, "lblHeldItem"))
        Assert.Equal("2", Shown(viewer, "lblRibCount"))
        Assert.Equal("Ability", CType(viewer.GetControlByName("pbRib2"), PictureBox).Tag)
        ' An egg shows only its sprite, country and hometown.
        viewer.PKM.Data(&H3B) = viewer.PKM.Data(&H3B) Or &H40
        viewer.PKM_Read()
        Assert.Equal("USA / UK / AUS", Shown(viewer, "lblCountry"))
        Assert.Equal("Diamond", Shown(viewer, "lblHometown"))
        Assert.Equal("", Shown(viewer, "lblName"))
    End Sub

    <Fact>
    Public Sub AFolderWithoutPKMFilesEndsFolderBrowsing()
        Dim empty As String = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid.ToString("N"))).FullName
        Using viewer As New PKMViewer, answer As New Timer With {.Interval = 200, .Enabled = True}
            viewer.Show()
            ' Chooses the empty folder (Mono's folder dialog keeps the path on the dialog its tree belongs to),
            ' then closes the "No .pkm files" message.
            AddHandler answer.Tick, Sub()
                                        For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
                                            If f Is viewer Then Continue For
                                            Dim tree As TreeView = f.Controls.OfType(Of TreeView).FirstOrDefault
                                            If tree IsNot Nothing Then CType(tree.GetType.GetField("parentDialog", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(tree), FolderBrowserDialog).SelectedPath = empty
                                            f.Controls.OfType(Of Button).First(Function(b) b.Text = "OK").PerformClick()
                                        Next
                                    End Sub
            GeneratorTests.Control(viewer, "btnLoadDir").PerformClick()
            ' No folder list was made, so Up must leave folder browsing alone.
            viewer.GetType.GetMethod("OnKeyDown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(viewer, {New KeyEventArgs(Keys.Up)})
        End Using
    End Sub

    <Fact>
    Public Sub HiddenPowerTakesTheLowBits()
        Dim p As Pokemon = OpenPKMFile("Data/pika.pkm", False)
        ' All IVs 31: every bit set, so Dark (17) at 70.
        Assert.Equal({17, 70}, {p.HiddenPower.Type.Value, p.HiddenPower.Power})
        ' All IVs 30: the type bits are 0 (Fighting, 1), the power bits all 1.
        BitConverter.GetBytes(&H3DEF7BDEUI).CopyTo(p.Data, &H38)
        Assert.Equal({1, 70}, {p.HiddenPower.Type.Value, p.HiddenPower.Power})
    End Sub

    <Fact>
    Public Sub GenderAndShininessComeFromThePID()
        Dim p As Pokemon = OpenPKMFile("Data/pika.pkm", False)
        ' Pikachu's ratio is 127: a PID low byte under it is female.
        p.PID = &HFF00007EUI
        Assert.Equal(Genders.Female, p.Gender.Value)
        p.PID = &HFF00007FUI
        Assert.Equal(Genders.Male, p.Gender.Value)
        p.Species = New mSpecies(81)
        Assert.Equal(Genders.Genderless, p.Gender.Value)
        ' TID 1234 xor SID 4321: shiny when the PID halves xor to within 7 of it.
        p.PID = (CUInt(1234 Xor 4321) << 16) Or 7UI
        Assert.True(p.Shiny)
        p.PID = (CUInt(1234 Xor 4321) << 16) Or 8UI
        Assert.False(p.Shiny)
    End Sub

    <Fact>
    Public Sub LevelAndTNLComeFromEXP()
        ' 1000 EXP, Medium Fast: level 10, 331 short of level 11 (1331).
        Dim p As Pokemon = OpenPKMFile("Data/pika.pkm", False)
        Assert.Equal({10, 331}, {p.Level, p.TNL})
        Assert.Equal(331 / 1331, p.TNLPercent, 6)
    End Sub

    <Fact>
    Public Sub RibbonsAndMarkingsFollowTheirBits()
        Dim p As Pokemon = OpenPKMFile("Data/pika.pkm", False)
        p.Data(&H27) = 8
        p.Data(&H3F) = &H80
        p.Data(&H60) = 2
        Assert.Equal({"Premier", "World", "Cool Great"}, p.Ribbons.Names.ToArray)
        p.Data(&H16) = &H21
        Dim m As _mMarkings = p.Markings(Color.Black, Color.Gray)
        Assert.Equal({1, 0, 0, 0, 0, 1}, {m.Circle.Value, m.Triangle.Value, m.Square.Value, m.Heart.Value, m.Star.Value, m.Diamond.Value})
    End Sub
End Class
