' Stand-in for the maker's TELLERIO_DAL library: an item with a quantity in one of its units.
Public Class Item
    ''' <summary>
    ''' The item's master record.
    ''' </summary>
    Public Property ItemObject As ItemMaster
    Public Property Qty As Decimal
    ''' <summary>
    ''' The unit Qty is in: 1 to 4.
    ''' </summary>
    Public Property UOMLevel As Byte

    ''' <summary>
    ''' The master record's code for UOMLevel.
    ''' </summary>
    Public ReadOnly Property UOMCode As String
        Get
            Select Case UOMLevel
                Case 1
                    Return ItemObject.ItmUOMLevel1Code
                Case 2
                    Return ItemObject.ItmUOMLevel2Code
                Case 3
                    Return ItemObject.ItmUOMLevel3Code
                Case 4
                    Return ItemObject.ItmUOMLevel4Code
            End Select
            Return Nothing
        End Get
    End Property
End Class

''' <summary>
''' The item's master record: its code, description and four units of measure.
''' </summary>
Public Class ItemMaster
    Public Property ItmCode As String
    Public Property ItmDescription As String
    Public Property ItmUOMLevel1Code As String
    Public Property ItmUOMLevel2Code As String
    Public Property ItmUOMLevel3Code As String
    Public Property ItmUOMLevel4Code As String
    ''' <summary>
    ''' How many units of level 1 one unit of level 2 holds; likewise for levels 3 and 4, each
    ''' in units of the level below.
    ''' </summary>
    Public Property ItmUOMLevel2Qty As Double
    Public Property ItmUOMLevel3Qty As Double
    Public Property ItmUOMLevel4Qty As Double
End Class
