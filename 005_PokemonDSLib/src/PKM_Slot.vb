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
End Class
