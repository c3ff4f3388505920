''' <summary>
''' Holds public integer fields that any code in the project can read or change; each starts at
''' zero.
''' </summary>
Module Module1
    Public a As Integer
    Public b As Integer
    Public p As Integer
    Public q As Integer
    Public kv As Integer
    Public z As Integer
    Public xx As Integer
    Public zen As Integer = 0
    Public sei As Integer = 0
    Public pb1 As Integer = 0
End Module
