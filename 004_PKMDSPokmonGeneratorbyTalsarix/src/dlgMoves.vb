' Lets the user pick four moves for the shared Pokémon PKM and set each slot's current PP and PP
' Up count, as one step of a wizard. Load fills the four move lists from dPKMMoves, resets
' PKM.Moves and selects the first entry, which raises lstMove_SelectedIndexChanged. That handler
' rebuilds the chosen slot, derives its total PP and calls SetFormProperties to push PKM back into
' the controls. The NumericUpDown handlers write user edits straight into PKM, and
' SetFormProperties' own assignments to those controls can raise them again. The form closes only
' through btnNext or Cancel_Button, which set readytoclose first.
Imports PokemonDSLib.PokemonLib

Public Class dlgMoves

    ''' <summary>
    ''' Set by btnNext and Cancel_Button just before closing; while it is False,
    ''' dlgMoves_FormClosing cancels every close.
    ''' </summary>
    Dim readytoclose As Boolean = False

    ''' <summary>
    ''' Taken from frmMain.PKM when the class is first used; the move handlers read and write the
    ''' Pokémon only through this field.
    ''' </summary>
    Public Shared PKM As Pokemon = frmMain.PKM

    ''' <summary>
    ''' Copies all four slots from PKM into the controls. A NumericUpDown throws if given a value
    ''' outside its range (CurPP 0 to 100, PP Up 0 to 3). Each slot has its own empty Catch, which
    ''' ends only that slot's refresh at that point; the other slots are still refreshed.
    ''' </summary>
    Public Sub SetFormProperties()
        Try
            lstMove1.Enabled = True
            numMove1CurPP.Enabled = True
            lblMove1MaxPP.Enabled = True
            numMove1PPUp.Enabled = True
            ' List items sit at the index of their dPKMMoves key, which is the same number
            ' lstMove_SelectedIndexChanged passes to New mMoves, so Value is used directly as the
            ' index.
            lstMove1.SelectedIndex = PKM.Moves(0).Value
            pbMove1Type.Image = PKM.Moves(0).Type.Image
            pbMove1Cat.Image = PKM.Moves(0).BattleCategory.Image
            lblMove1Desc.Text = PKM.Moves(0).Description
            ' Assigning a different number raises numMoveCurPP_ValueChanged, which writes the same
            ' value back into PKM.Moves; an equal value raises nothing.
            numMove1CurPP.Value = PKM.Moves(0).CurrentPP
            lblMove1MaxPP.Text = PKM.Moves(0).TotalPP.ToString
            ' A changed value raises numMovePPUp_ValueChanged, which calls this method again; that
            ' second pass assigns equal values, so it raises no further events.
            numMove1PPUp.Value = PKM.mM1PPUp
        Catch ex As Exception
        End Try

        Try
            lstMove2.Enabled = True
            numMove2CurPP.Enabled = True
            lblMove2MaxPP.Enabled = True
            numMove2PPUp.Enabled = True
            lstMove2.SelectedIndex = PKM.Moves(1).Value
            pbMove2Type.Image = PKM.Moves(1).Type.Image
            pbMove2Cat.Image = PKM.Moves(1).BattleCategory.Image
            lblMove2Desc.Text = PKM.Moves(1).Description
            numMove2CurPP.Value = PKM.Moves(1).CurrentPP
            lblMove2MaxPP.Text = PKM.Moves(1).TotalPP.ToString
            numMove2PPUp.Value = PKM.mM2PPUp
        Catch ex As Exception
        End Try

        Try
            lstMove3.Enabled = True
            numMove3CurPP.Enabled = True
            lblMove3MaxPP.Enabled = True
            numMove3PPUp.Enabled = True
            lstMove3.SelectedIndex = PKM.Moves(2).Value
            pbMove3Type.Image = PKM.Moves(2).Type.Image
            pbMove3Cat.Image = PKM.Moves(2).BattleCategory.Image
            lblMove3Desc.Text = PKM.Moves(2).Description
            numMove3CurPP.Value = PKM.Moves(2).CurrentPP
            lblMove3MaxPP.Text = PKM.Moves(2).TotalPP.ToString
            numMove3PPUp.Value = PKM.mM3PPUp
        Catch ex As Exception
        End Try

        Try
            lstMove4.Enabled = True
            numMove4CurPP.Enabled = True
            lblMove4MaxPP.Enabled = True
            numMove4PPUp.Enabled = True
            lstMove4.SelectedIndex = PKM.Moves(3).Value
            pbMove4Type.Image = PKM.Moves(3).Type.Image
            pbMove4Cat.Image = PKM.Moves(3).BattleCategory.Image
            lblMove4Desc.Text = PKM.Moves(3).Description
            numMove4CurPP.Value = PKM.Moves(3).CurrentPP
            lblMove4MaxPP.Text = PKM.Moves(3).TotalPP.ToString
            numMove4PPUp.Value = PKM.mM4PPUp

            lstMove4.Enabled = True
            numMove4CurPP.Enabled = True
            lblMove4MaxPP.Enabled = True
            numMove4PPUp.Enabled = True
            lstMove4.SelectedIndex = PKM.Moves(3).Value
            pbMove4Type.Image = PKM.Moves(3).Type.Image
            pbMove4Cat.Image = PKM.Moves(3).BattleCategory.Image
            lblMove4Desc.Text = PKM.Moves(3).Description
            numMove4CurPP.Value = PKM.Moves(3).CurrentPP
            lblMove4MaxPP.Text = PKM.Moves(3).TotalPP.ToString
            numMove4PPUp.Value = PKM.mM4PPUp
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Must fill the lists before any selection, because every handler turns a list index into a
    ''' move.
    ''' </summary>
    Private Sub dlgMoves_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'set up dictionaries if it hasn't been done
        InitializeDictionaries()

        'create an array to store moves
        Dim mNames(dPKMMoves.Keys.Last) As String
        'run through every move in the database
        For i As Integer = 0 To dPKMMoves.Keys.Last
            'populate our array
            mNames(i) = dPKMMoves(i)(0)
        Next
        ' The last key is the array's upper bound, so every integer from 0 to that key must be a
        ' key in dPKMMoves or the lookup throws; keys 0 to 3 give four names, with item i naming
        ' move i.
        lstMove1.Items.AddRange(mNames)
        lstMove2.Items.AddRange(mNames)
        lstMove3.Items.AddRange(mNames)
        lstMove4.Items.AddRange(mNames)

        Dim newm As New mMoves

        ' All slots start empty. Setting lstMove1.SelectedIndex to 0 afterwards raises
        ' lstMove_SelectedIndexChanged, which fills slot 1 and refreshes the form.
        PKM.Moves = {newm, newm, newm, newm}
        'populate the combobox with the first move
        lstMove1.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' Rebuilds only the slot whose list raised the event. A selection builds New mMoves from the
    ''' index and derives TotalPP, while a cleared selection (-1) stores an empty mMoves.
    ''' </summary>
    Private Sub lstMove_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstMove1.SelectedIndexChanged, lstMove2.SelectedIndexChanged, lstMove3.SelectedIndexChanged, lstMove4.SelectedIndexChanged
        If PKM Is New Pokemon Then
            Exit Sub
        End If
        Dim myMoves As mMoves() = PKM.Moves
        If sender Is lstMove1 Then
            If lstMove1.SelectedIndex <> -1 Then
                myMoves(0) = New mMoves(lstMove1.SelectedIndex)
                ' TotalPP = BasePP × (1 + 0.2 × PP Up), rounded by CByte. BasePP 35 with PP Up 3
                ' gives 35 + 21 = 56, and BasePP 5 with PP Up 1 gives 6. A BasePP of 1 stays 1
                ' whatever the PP Up.
                If New mMoves(lstMove1.SelectedIndex).BasePP = 1 Then
                    myMoves(0).TotalPP = 1
                Else
                    myMoves(0).TotalPP = CByte(myMoves(0).BasePP + myMoves(0).BasePP * 0.2 * PKM.mM1PPUp)
                End If
            Else
                myMoves(0) = New mMoves
            End If
        End If
        If sender Is lstMove2 Then
            If lstMove2.SelectedIndex <> -1 Then
                myMoves(1) = New mMoves(lstMove2.SelectedIndex)
                If New mMoves(lstMove2.SelectedIndex).BasePP = 1 Then
                    myMoves(1).TotalPP = 1
                Else
                    myMoves(1).TotalPP = CByte(myMoves(1).BasePP + myMoves(1).BasePP * 0.2 * PKM.mM2PPUp)
                End If
            Else
                myMoves(1) = New mMoves
            End If
        End If
        If sender Is lstMove3 Then
            If lstMove3.SelectedIndex <> -1 Then
                myMoves(2) = New mMoves(lstMove3.SelectedIndex)
                If New mMoves(lstMove3.SelectedIndex).BasePP = 1 Then
                    myMoves(2).TotalPP = 1
                Else
                    myMoves(2).TotalPP = CByte(myMoves(2).BasePP + myMoves(2).BasePP * 0.2 * PKM.mM3PPUp)
                End If
            Else
                myMoves(2) = New mMoves
            End If
        End If
        If sender Is lstMove4 Then
            If lstMove4.SelectedIndex <> -1 Then
                myMoves(3) = New mMoves(lstMove4.SelectedIndex)
                If New mMoves(lstMove4.SelectedIndex).BasePP = 1 Then
                    myMoves(3).TotalPP = 1
                Else
                    myMoves(3).TotalPP = CByte(myMoves(3).BasePP + myMoves(3).BasePP * 0.2 * PKM.mM4PPUp)
                End If
            Else
                myMoves(3) = New mMoves
            End If
        End If
        ' Runs for all four slots on every selection, so choosing a move in any list refills every
        ' slot's current PP to its total and drops earlier current PP edits.
        myMoves(0).CurrentPP = myMoves(0).TotalPP
        myMoves(1).CurrentPP = myMoves(1).TotalPP
        myMoves(2).CurrentPP = myMoves(2).TotalPP
        myMoves(3).CurrentPP = myMoves(3).TotalPP

        'move everything into the Pokémon class
        PKM.Moves = myMoves

        'set the form properties
        SetFormProperties()
    End Sub

    ''' <summary>
    ''' Writes back only the box that changed.
    ''' </summary>
    Private Sub numMoveCurPP_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMove4CurPP.ValueChanged, numMove3CurPP.ValueChanged, numMove2CurPP.ValueChanged, numMove1CurPP.ValueChanged
        If PKM Is New Pokemon Then
            Exit Sub
        End If

        ' Changes one element of the array read from PKM.Moves, then assigns the whole array back
        ' through PKM.Moves.
        Dim cmove() = PKM.Moves
        If sender Is numMove1CurPP Then cmove(0).CurrentPP = CByte(numMove1CurPP.Value)
        If sender Is numMove2CurPP Then cmove(1).CurrentPP = CByte(numMove2CurPP.Value)
        If sender Is numMove3CurPP Then cmove(2).CurrentPP = CByte(numMove3CurPP.Value)
        If sender Is numMove4CurPP Then cmove(3).CurrentPP = CByte(numMove4CurPP.Value)
        PKM.Moves = cmove
    End Sub

    Private Sub numMovePPUp_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles numMove4PPUp.ValueChanged, numMove3PPUp.ValueChanged, numMove2PPUp.ValueChanged, numMove1PPUp.ValueChanged
        If PKM Is New Pokemon Then
            Exit Sub
        End If
        ' Matches on the control's Name at run time. If a PP Up box is renamed without updating
        ' these strings, its changes are ignored without any error.
        Select Case sender.name
            Case "numMove1PPUp"
                PKM.mM1PPUp = CByte(numMove1PPUp.Value)
            Case "numMove2PPUp"
                PKM.mM2PPUp = CByte(numMove2PPUp.Value)
            Case "numMove3PPUp"
                PKM.mM3PPUp = CByte(numMove3PPUp.Value)
            Case "numMove4PPUp"
                PKM.mM4PPUp = CByte(numMove4PPUp.Value)
        End Select
        ' Only the PP Up count is stored. TotalPP is derived from it in
        ' lstMove_SelectedIndexChanged, so this refresh shows the new count but does not recompute
        ' the slot's total.
        SetFormProperties()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Must be set before Close, or dlgMoves_FormClosing cancels the close.
        readytoclose = True
        DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        If MessageBox.Show("Cancel the Pokémon generation process and lose unsaved data?", "Cancel", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            readytoclose = True
            DialogResult = Windows.Forms.DialogResult.Cancel
            ' Application.Exit also raises FormClosing on this form, and readytoclose now lets it
            ' through.
            Application.Exit()
        End If
    End Sub

    Private Sub dlgMoves_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Refuses any close the two buttons did not start, such as the title bar button or Alt+F4,
        ' and points the user to Cancel.
        If Not readytoclose Then
            MessageBox.Show("Please use the Cancel button to end this wizard.", "Close", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            e.Cancel = True
        End If
    End Sub

End Class
