' Stand-in for the maker's NORVORA library: its helper extension methods.
Imports System.Runtime.CompilerServices

Public Module myExtensions
    ''' <summary>
    ''' The last Length characters of the string.
    ''' </summary>
    <Extension()>
    Public Function Right(Value As String, Length As Integer) As String
        Return Strings.Right(Value, Length)
    End Function

    ''' <summary>
    ''' Rounds to Digits decimals, half away from zero (2.5 is 3).
    ''' </summary>
    <Extension()>
    Public Function NumRound(Value As Double, Digits As Integer) As Double
        Return Math.Round(Value, Digits, MidpointRounding.AwayFromZero)
    End Function
End Module
