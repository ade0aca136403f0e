' An example caller of the Round UOM dialog: it hands frmRoundUOM one item and prints the result.
' Arguments: the quantity and its UOM level (defaults 30 and 1).
Imports J2_UOM_Rounding_PI
Imports TELLERIO_DAL

Module Program
    <STAThread()>
    Sub Main(args As String())
        Dim oItem As New Item With {
            .Qty = If(args.Length > 0, CDec(args(0)), 30D),
            .UOMLevel = If(args.Length > 1, CByte(args(1)), CByte(1)),
            .ItemObject = New ItemMaster With {
                .ItmCode = "W100", .ItmDescription = "Blue widget",
                .ItmUOMLevel1Code = "EA", .ItmUOMLevel2Code = "BOX", .ItmUOMLevel3Code = "CASE", .ItmUOMLevel4Code = "PALLET",
                .ItmUOMLevel2Qty = 12, .ItmUOMLevel3Qty = 10, .ItmUOMLevel4Qty = 40}}

        Using Dialog As New frmRoundUOM
            Dialog.oItem = oItem
            If Dialog.ShowDialog() = DialogResult.OK Then
                Console.WriteLine("Done: {0} {1}", Dialog.NewQty, oItem.UOMCode)
            Else
                Console.WriteLine("Cancelled")
            End If
        End Using
    End Sub
End Module
