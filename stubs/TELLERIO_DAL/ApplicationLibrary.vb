' Stand-in for the maker's TELLERIO_DAL library: its application helpers.
Public Module ApplicationLibrary
    ''' <summary>
    ''' How many units of level 1 one unit of Level holds: 1 for level 1, else the product of the
    ''' pack quantities from level 2 up to Level.
    ''' </summary>
    Public Function GetPackDivisor(ItemObject As ItemMaster, Level As Byte) As Double
        Dim Divisor As Double = 1
        If Level >= 2 Then Divisor *= ItemObject.ItmUOMLevel2Qty
        If Level >= 3 Then Divisor *= ItemObject.ItmUOMLevel3Qty
        If Level >= 4 Then Divisor *= ItemObject.ItmUOMLevel4Qty
        Return Divisor
    End Function
End Module
