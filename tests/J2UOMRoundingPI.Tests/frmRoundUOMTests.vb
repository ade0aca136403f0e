Imports J2_UOM_Rounding_PI
Imports TELLERIO_DAL
Imports Xunit

' The dialog as a caller uses it, on an item of four units: EA; BOX of 12 EA; CASE of 10 BOX;
' PALLET of 40 CASE.
Public Class frmRoundUOMTests
    ''' <summary>
    ''' Codes and description carry spaces on both sides, so the label assertions below also check
    ''' that the dialog trims them.
    ''' </summary>
    Private Shared Function NewItem(Qty As Decimal, UOMLevel As Byte) As Item
        Return New Item With {
            .Qty = Qty, .UOMLevel = UOMLevel,
            .ItemObject = New ItemMaster With {
                .ItmCode = " W100 ", .ItmDescription = " Blue widget ",
                .ItmUOMLevel1Code = "EA", .ItmUOMLevel2Code = "BOX", .ItmUOMLevel3Code = "CASE", .ItmUOMLevel4Code = "PALLET",
                .ItmUOMLevel2Qty = 12, .ItmUOMLevel3Qty = 10, .ItmUOMLevel4Qty = 40}}
    End Function

    ''' <summary>
    ''' Searches nested containers too; Single throws when the name matches no control or more than
    ''' one, so a renamed control fails loudly.
    ''' </summary>
    Private Shared Function Find(Of T As Control)(Form As Form, Name As String) As T
        Return CType(Form.Controls.Find(Name, True).Single, T)
    End Function

    ' Shows the dialog for the item and clicks the named buttons as a user would.
    Private Shared Function ShowAndClick(Item As Item, ParamArray Buttons As String()) As frmRoundUOM
        Dim Form As New frmRoundUOM
        Form.oItem = Item
        ' The form must be shown before the clicks, because RadioButton.PerformClick does nothing
        ' on a control that cannot be selected, and myOptionGroup raises SelectedButtonChanged
        ' only once it is created. The caller's Using disposes the returned form.
        Form.Show()
        For Each Name As String In Buttons
            Find(Of RadioButton)(Form, Name).PerformClick()
        Next
        Return Form
    End Function

    <Fact>
    Public Sub OpeningTheDialogShowsTheItemAndCeilingOfItsOwnUnit()
        ' This test never shows the form; setting oItem alone fills the labels and picks the
        ' item's own unit with Ceiling.
        Using Form As New frmRoundUOM
            Form.oItem = NewItem(30, 1)

            Assert.Equal("W100", Find(Of Label)(Form, "lblCode").Text)
            Assert.Equal("Blue widget", Find(Of Label)(Form, "lblDescription").Text)
            Assert.Equal({"EA", "BOX", "CASE", "PALLET"}, {"obLevel1", "obLevel2", "obLevel3", "obLevel4"}.Select(Function(n) Find(Of RadioButton)(Form, n).Text))
            Assert.True(Find(Of RadioButton)(Form, "obLevel1").Checked)
            Assert.True(Find(Of RadioButton)(Form, "obCeiling").Checked)
            Assert.Equal("30 EA will be rounded in", Find(Of Label)(Form, "lblText1").Text)
            Assert.Equal("30 to EA", Find(Of Label)(Form, "lblText2").Text)
            Assert.Equal(30D, Form.NewQty)
        End Using
    End Sub

    <Fact>
    Public Sub PickingAnotherUnitRoundsInIt()
        ' 30 EA is 2.5 BOX; Ceiling gives 3 BOX, reported back in the item's unit as 36 EA.
        Using Form As frmRoundUOM = ShowAndClick(NewItem(30, 1), "obLevel2")
            Assert.Equal(36D, Form.NewQty)
            Assert.Equal("36 to EA", Find(Of Label)(Form, "lblText2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub PickingTheRoundingRecomputes()
        ' Floor of 2.5 BOX is 2 BOX, or 24 EA; Logical rounds 2.5 half away from zero to 3, giving
        ' 36; a CASE is 120 EA.
        Using Form As frmRoundUOM = ShowAndClick(NewItem(30, 1), "obLevel2", "obFloor")
            Assert.Equal(24D, Form.NewQty)
            Find(Of RadioButton)(Form, "obLogical").PerformClick()
            Assert.Equal(36D, Form.NewQty)
            ' A quarter of a CASE rounds down.
            Find(Of RadioButton)(Form, "obLevel3").PerformClick()
            Assert.Equal(0D, Form.NewQty)
            Find(Of RadioButton)(Form, "obCeiling").PerformClick()
            Assert.Equal(120D, Form.NewQty)
            Assert.Equal("120 to EA", Find(Of Label)(Form, "lblText2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub AnItemInAHigherUnitIsRoundedBackIntoIt()
        ' 2.5 BOX is 30 EA, and 1/160 PALLET, which Ceiling makes a whole PALLET of 400 BOX.
        Using Form As frmRoundUOM = ShowAndClick(NewItem(2.5D, 2), "obLevel1")
            ' 2.5 BOX is 30 whole EA, so rounding in EA leaves it unchanged; a PALLET is 4800 EA.
            Assert.Equal(2.5D, Form.NewQty)
            Find(Of RadioButton)(Form, "obLevel4").PerformClick()
            Assert.Equal(400D, Form.NewQty)
            Assert.Equal("400 to BOX", Find(Of Label)(Form, "lblText2").Text)
        End Using
    End Sub

    <Fact>
    Public Sub DoneAndCancelCloseTheDialogWithTheirResults()
        For Each Expected As DialogResult In {DialogResult.OK, DialogResult.Cancel}
            Using Form As New frmRoundUOM
                Form.oItem = NewItem(30, 1)
                ' Enter clicks the AcceptButton, Esc the CancelButton.
                AddHandler Form.Shown, Sub() Call If(Expected = DialogResult.OK, Form.AcceptButton, Form.CancelButton).PerformClick()
                Assert.Equal(Expected, Form.ShowDialog())
                Assert.Equal(30D, Form.NewQty)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub AnItemOfAnUnknownUOMLevelIsRefused()
        Using Form As New frmRoundUOM
            ' A UOM level outside 1 to 4 makes the oItem setter throw.
            Assert.Throws(Of NotImplementedException)(Sub() Form.oItem = NewItem(30, 5))
        End Using
    End Sub
End Class
