' Collects the trainer step of the Pokémon generation wizard: name, gender, trainer ID and secret
' ID are edited on the form and written straight into theTrainer by the control event handlers.
' Load copies the origins chosen in frmMain into PKM, creates a fresh trainer and seeds both IDs
' from the met date and time in dlgOrigins. Next then attaches theTrainer to PKM, and the
' readytoclose flag lets only Next or a confirmed Cancel close the form.
Imports PokemonDSLib.PokemonLib

Public Class dlgTrainer
    Public PKM As New Pokemon
    Public theTrainer As New mTrainer
    ''' <summary>
    ''' Stays False until Next or a confirmed Cancel, so FormClosing blocks every other way of
    ''' closing.
    ''' </summary>
    Private readytoclose As Boolean = False

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        readytoclose = True
        PKM.Trainer = theTrainer
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        If MessageBox.Show("Cancel the Pokémon generation process and lose unsaved data?", "Cancel", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            readytoclose = True
            Me.DialogResult = _
                System.Windows.Forms.DialogResult.Cancel
            ' Ends the whole application, not just this dialog; readytoclose is already True so
            ' FormClosing lets this form go.
            Application.Exit()
        End If
    End Sub

    Private Sub dlgTrainer_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not readytoclose Then
            MessageBox.Show("Please use the Cancel button to end this wizard.", "Close", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            e.Cancel = True
        End If
    End Sub

    Private Sub dlgTrainer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        PKM.Origins = frmMain.theOrigins
        ' The last argument is True only when the chosen hometown is Sinnoh.
        theTrainer = New mTrainer(" ", New mGender(Genders.Male), 0, 0, PKM.Origins.Hometown.Value = Hometowns.Sinnoh)
        pbTrSprite.Image = theTrainer.Image
        Dim tidDigits As String = ""
        Dim sidDigits As String = ""
        With dlgOrigins.metDTP.Value
            tidDigits = tidDigits & .Month.ToString("00")
            tidDigits = tidDigits & .Day.ToString("00")
            ' Takes the last digit of the four-digit year, so 7 March 2009 gives "03" & "07" & "9"
            ' = "03079", a TID of 3079.
            tidDigits = tidDigits & .Year.ToString("0000").Substring(3, 1)
            sidDigits = sidDigits & .Hour.ToString("00")
            sidDigits = sidDigits & .Minute.ToString("00")
        End With
        ' Changing these values raises ValueChanged if they differ from the current ones, which
        ' copies them into theTrainer.
        numTID.Value = Decimal.Parse(tidDigits)
        numSID.Value = Decimal.Parse(sidDigits)

        txtTrName.Select()
    End Sub

    Private Sub rdMale_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdMale.CheckedChanged
        theTrainer.Gender = New mGender(Genders.Male)
        pbTrSprite.Image = theTrainer.Image
    End Sub

    Private Sub rdFemale_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rdFemale.CheckedChanged
        theTrainer.Gender = New mGender(Genders.Female)
        pbTrSprite.Image = theTrainer.Image
    End Sub

    Private Sub txtTrName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTrName.TextChanged
        theTrainer.Name = txtTrName.Text
    End Sub

    Private Sub numTID_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numTID.ValueChanged
        theTrainer.ID = Convert.ToUInt16(numTID.Value)
    End Sub

    Private Sub numSID_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles numSID.ValueChanged
        theTrainer.SID = CType(numSID.Value, UShort)
    End Sub
End Class
