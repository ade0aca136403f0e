' Shows an item's quantity and lets the user pick a unit-of-measure level and a rounding mode,
' then computes NewQty: the quantity rounded to whole units of the chosen level, still expressed
' in the item's own unit. Assigning oItem fills the labels, selects the item's current level and
' runs the calculation. Each change in either option group reruns it, and callers read NewQty
' afterwards.
Option Explicit On
Option Strict On
Imports TELLERIO_DAL
Imports NORVORA

Public Class frmRoundUOM
    Inherits myBaseForm


    Private _oItem As Item
    Public Property oItem() As Item
        Get
            Return _oItem
        End Get
        Set(value As Item)
            _oItem = value
            ' The form is filled on assignment, so the item must not be Nothing and its UOMLevel
            ' must be 1 to 4, or the setter throws.
            SetItemObject()
        End Set
    End Property
    Private _NewQty As Decimal
    Public ReadOnly Property NewQty As Decimal
        Get
            Return _NewQty
        End Get
    End Property

#Region "Constructors"
    Public Sub New()
        Me._oItem = Nothing
        Me._NewQty = 0

        InitializeComponent()

    End Sub
#End Region

    Private Sub SetItemObject()
        With oItem.ItemObject

            lblCode.Text = .ItmCode.Trim
            lblDescription.Text = .ItmDescription.Trim

            obLevel1.Text = .ItmUOMLevel1Code
            obLevel2.Text = .ItmUOMLevel2Code
            obLevel3.Text = .ItmUOMLevel3Code
            obLevel4.Text = .ItmUOMLevel4Code

            Select Case oItem.UOMLevel
                Case 1
                    ogUOM.SelectedButton = obLevel1
                Case 2
                    ogUOM.SelectedButton = obLevel2
                Case 3
                    ogUOM.SelectedButton = obLevel3
                Case 4
                    ogUOM.SelectedButton = obLevel4

                Case Else
                    Throw New NotImplementedException(String.Format("UOM Level '{0}' is not yet implemented!", oItem.UOMLevel.ToString))
            End Select


            CalculateQtyAndDisplayText()


        End With
    End Sub
    Private Sub CalculateQtyAndDisplayText()
        lblText1.Text = String.Format("{0} {1} will be rounded in", oItem.Qty.ToString, oItem.UOMCode)

        Dim Divisor1 As Double = ApplicationLibrary.GetPackDivisor(oItem.ItemObject, oItem.UOMLevel)
        ' The level number comes from the last character of the selected button's name, so the
        ' level buttons must keep names ending in 1 to 4.
        Dim Divisor2 As Double = ApplicationLibrary.GetPackDivisor( _
                   oItem.ItemObject, _
                   CByte(ogUOM.SelectedButton.Name.Right(1)) _
                   )

        ' Qty is scaled by Divisor1 / Divisor2 into the chosen level, rounded there, then scaled
        ' back. With divisors 1 and 6 and Qty 7, TempQty is about 1.17, so Ceiling gives 12 and
        ' Floor gives 6.
        Dim TempQty As Double = oItem.Qty * Divisor1 / Divisor2
        Select Case ogRounding.SelectedButton.Name

            Case obCeiling.Name
                _NewQty = CType(Math.Ceiling(TempQty) * Divisor2 / Divisor1, Decimal)
            Case obFloor.Name
                _NewQty = CType(Math.Floor(TempQty) * Divisor2 / Divisor1, Decimal)
            Case obLogical.Name
                _NewQty = CType(TempQty.NumRound(0) * Divisor2 / Divisor1, Decimal)
            Case Else
                Throw New NotImplementedException(String.Format("Rounding option $'{0}' is not yet implemented.", ogRounding.SelectedButton.Text))
        End Select

        lblText2.Text = String.Format("{0} to {1}", NewQty.ToString, oItem.UOMCode)
    End Sub

    Private Sub OptionGroup_SelectedButtonChanged(sender As Object, e As NORVORA.myEventArguments.ValueChangedEventArgs) Handles ogUOM.SelectedButtonChanged, ogRounding.SelectedButtonChanged
        CalculateQtyAndDisplayText()
    End Sub
End Class
