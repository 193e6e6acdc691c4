''' <summary>
''' A PC box slot: a picture box that shows its creature's box icon. Nothing, or a creature of
''' species 0, leaves it empty.
''' </summary>
Public Class PKM_Slot
    Inherits PictureBox

    Private mPokemon As PokemonLib.Pokemon

    Public Property _Pokemon As PokemonLib.Pokemon
        Get
            Return mPokemon
        End Get
        Set(ByVal value As PokemonLib.Pokemon)
            mPokemon = value
            If value Is Nothing OrElse value.Species.ID = 0 Then
                Image = Nothing
            Else
                Image = value.BoxIcon
            End If
        End Set
    End Property

    Private mBorder As Windows.Forms.BorderStyle

    ''' <summary>
    ''' The slot draws its own border: under Mono, changing a picture box's border remakes its
    ''' window, which would end the drag that the storage box starts right after.
    ''' </summary>
    Public Shadows Property BorderStyle As Windows.Forms.BorderStyle
        Get
            Return mBorder
        End Get
        Set(ByVal value As Windows.Forms.BorderStyle)
            mBorder = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal pe As PaintEventArgs)
        MyBase.OnPaint(pe)
        If mBorder <> Windows.Forms.BorderStyle.None Then ControlPaint.DrawBorder(pe.Graphics, ClientRectangle, Color.Black, ButtonBorderStyle.Solid)
    End Sub
End Class
