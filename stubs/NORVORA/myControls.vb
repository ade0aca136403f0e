' Stand-in for the maker's NORVORA library: its label, option button and common button.
Public Class myLabel
    Inherits Label
End Class

Public Class myOptionButton
    Inherits RadioButton

    ''' <summary>
    ''' The value that names this button in its myOptionGroup's Text.
    ''' </summary>
    Public Property OptionValue As Integer

    ' The buttons sit edge to edge in their group.
    Protected Overrides ReadOnly Property DefaultMargin As Padding
        Get
            Return Padding.Empty
        End Get
    End Property
End Class

Public Class myCommonButton
    Inherits Button

    Public Enum enumCommonButtons
        btnDone
        btnCancel
    End Enum

    Private _CommonButtonText As enumCommonButtons
    Public Property CommonButtonText As enumCommonButtons
        Get
            Return _CommonButtonText
        End Get
        Set(value As enumCommonButtons)
            _CommonButtonText = value
            ' The caption is the member's name without "btn": Done, Cancel.
            Text = value.ToString.Substring(3)
        End Set
    End Property
End Class
