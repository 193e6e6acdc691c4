''' <summary>
''' Shows one storage box as a panel of thirty slot controls and lets the user rearrange its Pokémon
''' by dragging one slot onto another. The constructor fills each slot from the box position
''' matching the number in its name, then applies the box wallpaper and name. Every slot shares one
''' set of mouse and drag handlers: MouseDown records the source in SlotOrigin, sets Dragging and
''' starts a blocking drag; DragEnter and DragLeave highlight or clear targets; DragDrop swaps the
''' two Pokémon. After a drop or mouse release SlotOrigin becomes a fresh slot placed in no panel,
''' so it matches no real slot.
''' </summary>
Public Class StorageBoxControl
    ''' <summary>
    ''' Source slot of the current drag; when idle it is an unplaced PKM_Slot, so reference checks
    ''' against sender fail for every real slot.
    ''' </summary>
    Private SlotOrigin As PKM_Slot
    Dim s As PokemonLib.DPSaveFile = Nothing
    ''' <summary>
    ''' True only while a drag started by this control is running; DragEnter accepts no target while
    ''' it is False.
    ''' </summary>
    Private Dragging As Boolean = False
    Public Sub New(ByVal _StorageBox As PokemonLib.StorageBox)
        MyBase.New()
        InitializeComponent()
        PokemonLib.InitializeDictionaries()
        ' Each slot must accept drops, or its DragEnter and DragDrop handlers would never fire.
        Me.Slot1.AllowDrop = True
        Me.Slot2.AllowDrop = True
        Me.Slot3.AllowDrop = True
        Me.Slot4.AllowDrop = True
        Me.Slot5.AllowDrop = True
        Me.Slot6.AllowDrop = True
        Me.Slot7.AllowDrop = True
        Me.Slot8.AllowDrop = True
        Me.Slot9.AllowDrop = True
        Me.Slot10.AllowDrop = True
        Me.Slot11.AllowDrop = True
        Me.Slot12.AllowDrop = True
        Me.Slot13.AllowDrop = True
        Me.Slot14.AllowDrop = True
        Me.Slot15.AllowDrop = True
        Me.Slot16.AllowDrop = True
        Me.Slot17.AllowDrop = True
        Me.Slot18.AllowDrop = True
        Me.Slot19.AllowDrop = True
        Me.Slot20.AllowDrop = True
        Me.Slot21.AllowDrop = True
        Me.Slot22.AllowDrop = True
        Me.Slot23.AllowDrop = True
        Me.Slot24.AllowDrop = True
        Me.Slot25.AllowDrop = True
        Me.Slot26.AllowDrop = True
        Me.Slot27.AllowDrop = True
        Me.Slot28.AllowDrop = True
        Me.Slot29.AllowDrop = True
        Me.Slot30.AllowDrop = True
        ' The position comes from the control name, e.g. Slot7 reads StoredPokemon(6); every
        ' control in boxPanel must be named SlotN, since any other name makes Integer.Parse throw.
        For Each Slot As Object In Me.boxPanel.Controls
            Slot._pokemon = _StorageBox.StoredPokemon(Integer.Parse(Slot.name.Replace("Slot", "")) - 1)
        Next
        ' A placeholder origin lets the handlers read and restyle SlotOrigin before any drag has
        ' begun.
        Me.SlotOrigin = New PKM_Slot
        Me.SlotOrigin.BackColor = Color.Transparent
        Me.SlotOrigin.BorderStyle = BorderStyle.None
        Me.boxPanel.Cursor = New Cursor(PokemonLib._Hand1.Handle)
        Me.boxPanel.BackgroundImage = _StorageBox.Wallpaper.Image
        Me.gbBoxName.Text = _StorageBox.Name
    End Sub
    Public Function GetControlByName(ByVal Name As String) As Control
        ' Finds a field named with a leading underscore, in any case and of any visibility; e.g.
        ' "Slot5" returns the value of a field "_Slot5" if one exists, else Nothing.
        Dim FI As Reflection.FieldInfo = Me.GetType.GetField("_" & Name, Reflection.BindingFlags.IgnoreCase Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)
        If FI Is Nothing Then
            Return Nothing
        Else
            Return FI.GetValue(Me)
        End If
    End Function
    Private Sub Slot_DragLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slot1.DragLeave, Slot10.DragLeave, Slot11.DragLeave, Slot12.DragLeave, Slot13.DragLeave, Slot14.DragLeave, Slot15.DragLeave, Slot16.DragLeave, Slot17.DragLeave, Slot18.DragLeave, Slot19.DragLeave, Slot2.DragLeave, Slot3.DragLeave, Slot4.DragLeave, Slot5.DragLeave, Slot6.DragLeave, Slot7.DragLeave, Slot8.DragLeave, Slot9.DragLeave, Slot20.DragLeave, Slot21.DragLeave, Slot22.DragLeave, Slot23.DragLeave, Slot24.DragLeave, Slot25.DragLeave, Slot26.DragLeave, Slot27.DragLeave, Slot28.DragLeave, Slot29.DragLeave, Slot30.DragLeave
        ' The source slot keeps its blue highlight while the drag passes over other slots.
        If sender Is Me.SlotOrigin Then Exit Sub
        sender.BackColor = Color.Transparent
        sender.BorderStyle = BorderStyle.None
    End Sub
    Private Sub Slot_mouseup(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Slot1.MouseUp, Slot10.MouseUp, Slot11.MouseUp, Slot12.MouseUp, Slot13.MouseUp, Slot14.MouseUp, Slot15.MouseUp, Slot16.MouseUp, Slot17.MouseUp, Slot18.MouseUp, Slot19.MouseUp, Slot2.MouseUp, Slot3.MouseUp, Slot4.MouseUp, Slot5.MouseUp, Slot6.MouseUp, Slot7.MouseUp, Slot8.MouseUp, Slot9.MouseUp, Slot20.MouseUp, Slot21.MouseUp, Slot22.MouseUp, Slot23.MouseUp, Slot24.MouseUp, Slot25.MouseUp, Slot26.MouseUp, Slot27.MouseUp, Slot28.MouseUp, Slot29.MouseUp, Slot30.MouseUp
        Me.Dragging = False
        Try
            Me.SlotOrigin.BackColor = Color.Transparent
            Me.SlotOrigin.BorderStyle = BorderStyle.None
            ' Replacing the origin ends the selection, so later DragEnter and DragDrop calls
            ' compare against an unplaced slot.
            Me.SlotOrigin = New PKM_Slot
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try

    End Sub
    Private Sub Slot_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Slot1.MouseDown, Slot10.MouseDown, Slot11.MouseDown, Slot12.MouseDown, Slot13.MouseDown, Slot14.MouseDown, Slot15.MouseDown, Slot16.MouseDown, Slot17.MouseDown, Slot18.MouseDown, Slot19.MouseDown, Slot2.MouseDown, Slot3.MouseDown, Slot4.MouseDown, Slot5.MouseDown, Slot6.MouseDown, Slot7.MouseDown, Slot8.MouseDown, Slot9.MouseDown, Slot20.MouseDown, Slot21.MouseDown, Slot22.MouseDown, Slot23.MouseDown, Slot24.MouseDown, Slot25.MouseDown, Slot26.MouseDown, Slot27.MouseDown, Slot28.MouseDown, Slot29.MouseDown, Slot30.MouseDown
        Try
            ' Clears the highlight left on an earlier source before this press is handled.
            If Me.SlotOrigin IsNot sender Then
                Me.SlotOrigin.BackColor = Color.Transparent
                Me.SlotOrigin.BorderStyle = BorderStyle.None
            End If
        Catch ex As Exception
            Console.WriteLine(ex.Message)
        End Try
        If sender Is Me Then Exit Sub
        If e.Button = MouseButtons.Left Then
            ' Only species ids 1 through 493 start a drag; an id of 0 or 494 and above leaves the
            ' slot untouched.
            If (sender._Pokemon.species.id > 0 And sender._Pokemon.species.id < 494) Then
                Try
                    ' Pressing the slot that is already the origin unmarks it instead of starting
                    ' another drag.
                    If Me.SlotOrigin IsNot sender Then
                        Me.Dragging = True
                        sender.BackColor = Color.LightSkyBlue
                        sender.BorderStyle = BorderStyle.FixedSingle
                        Me.SlotOrigin = sender
                        ' DoDragDrop returns only when the drag ends, so Dragging is cleared right
                        ' after it whether or not a drop happened.
                        sender.DoDragDrop(sender._Pokemon, DragDropEffects.Move)
                        Me.Dragging = False
                    Else
                        Me.Dragging = False
                        sender.BackColor = Color.Transparent
                        sender.BorderStyle = BorderStyle.None
                    End If
                Catch ex As Exception
                    Console.WriteLine(ex.Message)
                End Try
            End If
        End If
    End Sub
    Private Sub Slot_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Slot1.DragEnter, Slot10.DragEnter, Slot11.DragEnter, Slot12.DragEnter, Slot13.DragEnter, Slot14.DragEnter, Slot15.DragEnter, Slot16.DragEnter, Slot17.DragEnter, Slot18.DragEnter, Slot19.DragEnter, Slot2.DragEnter, Slot3.DragEnter, Slot4.DragEnter, Slot5.DragEnter, Slot6.DragEnter, Slot7.DragEnter, Slot8.DragEnter, Slot9.DragEnter, Slot20.DragEnter, Slot21.DragEnter, Slot22.DragEnter, Slot23.DragEnter, Slot24.DragEnter, Slot25.DragEnter, Slot26.DragEnter, Slot27.DragEnter, Slot28.DragEnter, Slot29.DragEnter, Slot30.DragEnter
        If Me.SlotOrigin Is sender Then Exit Sub
        ' Only drags from this control that carry a Pokemon object are accepted; without setting
        ' Move as the effect, DragDrop would not be raised on this slot.
        If Not Me.Dragging OrElse Not e.Data.GetDataPresent(GetType(PokemonLib.Pokemon)) Then Exit Sub
        sender.BackColor = Color.Orange
        sender.BorderStyle = BorderStyle.FixedSingle
        e.Effect = DragDropEffects.Move
    End Sub
    Private Sub Slot_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles Slot1.DragDrop, Slot10.DragDrop, Slot11.DragDrop, Slot12.DragDrop, Slot13.DragDrop, Slot14.DragDrop, Slot15.DragDrop, Slot16.DragDrop, Slot17.DragDrop, Slot18.DragDrop, Slot19.DragDrop, Slot2.DragDrop, Slot3.DragDrop, Slot4.DragDrop, Slot5.DragDrop, Slot6.DragDrop, Slot7.DragDrop, Slot8.DragDrop, Slot9.DragDrop, Slot20.DragDrop, Slot21.DragDrop, Slot22.DragDrop, Slot23.DragDrop, Slot24.DragDrop, Slot25.DragDrop, Slot26.DragDrop, Slot27.DragDrop, Slot28.DragDrop, Slot29.DragDrop, Slot30.DragDrop
        ' Dropping onto the source itself leaves both Pokémon in place and only clears the
        ' highlight.
        If Me.SlotOrigin Is sender Then
            Me.SlotOrigin.BackColor = Color.Transparent
            Me.SlotOrigin.BorderStyle = BorderStyle.None
            Exit Sub
        End If
        ' Swap, e.g. dragging Slot3 onto Slot7 gives Slot3 the Pokémon Slot7 held and Slot7 the
        ' dragged one; the origin must be written first because sender._Pokemon is overwritten
        ' next.
        Me.SlotOrigin._Pokemon = sender._pokemon
        sender._Pokemon = DirectCast(e.Data.GetData(GetType(PokemonLib.Pokemon)), PokemonLib.Pokemon)
        sender.BackColor = Color.Transparent
        sender.BorderStyle = BorderStyle.None
        Me.SlotOrigin.BackColor = Color.Transparent
        Me.SlotOrigin.BorderStyle = BorderStyle.None
        Me.Dragging = False
        ' A fresh origin stops the just-dropped slots from matching later reference checks.
        Me.SlotOrigin = New PKM_Slot
    End Sub
End Class
