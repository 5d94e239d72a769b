''' <summary>
''' The rows chosen on the start screen, with the order and the hint and timer options. Letters,
''' Types and HintLetters hold one character a letter and line up index for index.
''' </summary>
Public Class GameSelection
    Public Enum GameModeEnum
        Seq
        Game
    End Enum

    Public GameMode As GameModeEnum
    Public HintSpecified As Boolean
    Public TimeAttack As Boolean
    Public ImageFiles As String()
    Public Letters As String = String.Empty
    Public Types As String = String.Empty
    ' A "*" means no hint for the letter at that index.
    Public HintLetters As String = String.Empty

    ''' <summary>
    ''' Adds one row as its check box shows it, letters separated by half-width or full-width
    ''' spaces. rowHints is the same row of hint letters, or "" for none; rowTypes holds the key
    ''' to press for each letter.
    ''' </summary>
    Public Sub Append(ByVal rowLetters As String, ByVal rowHints As String, ByVal rowTypes As String)
        Dim row As String = RemoveSpaces(rowLetters)
        Letters &= row
        Types &= RemoveSpaces(rowTypes)
        If rowHints = String.Empty Then
            HintLetters &= New String("*"c, row.Length)
        Else
            HintLetters &= RemoveSpaces(rowHints)
        End If
    End Sub

    Public ReadOnly Property IsSelected() As Boolean
        Get
            Return Letters.Length > 0
        End Get
    End Property

    Private Shared Function RemoveSpaces(ByVal text As String) As String
        Return text.Replace(" ", "").Replace("　", "")
    End Function
End Class
