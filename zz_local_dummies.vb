' LOCAL SCRATCH ONLY
Public Class frmProduct : Inherits Form : End Class
Public Class frmUser : Inherits Form : End Class
Public Class frmCompany : Inherits Form : End Class
Public Class FrmStock : Inherits Form : End Class
Public Class frmDailySaleProfit : Inherits Form : End Class
Partial Class frmCashBook2
 Sub CmdSubmit_Click(a As Object, b As Object) : End Sub
 Dim CurrentBallance As Object
 Sub GridClick() : End Sub
 Sub MoveLast() : End Sub
 Sub delete() : End Sub
 Sub fillgrid() : End Sub
 Sub loadindividual(Optional a As Object = Nothing) : End Sub
 Function txtformat(ParamArray a() As Object) As Object : Return Nothing : End Function
End Class
Partial Class frmInvestigation
 Dim TransferSl As Object
End Class
Partial Class frmPurchase
 Dim CurrentBalance As Object
 Sub cmdOk_Click(a As Object, b As Object) : End Sub
 Sub loadindividualOpeningQty(Optional a As Object = Nothing) : End Sub
 Sub ClearControlsSave() : End Sub
 Sub ClearControlsSubmit() : End Sub
 Sub FillComboSalesMan() : End Sub
 Sub FillComboSeries() : End Sub
 Sub GridClickBatch() : End Sub
 Sub TaxCalculation() : End Sub
 Sub TotalProfit() : End Sub
 Sub FillComboAccount() : End Sub
 Sub FillComboProduct() : End Sub
 Dim CurrentQty As Object
 Sub GridClick() : End Sub
End Class
Partial Class frmUse
 Sub ClearControlsSave() : End Sub
 Sub ClearControlsSubmit() : End Sub
 Dim CurrentQty As Object
 Sub DeleteDues() : End Sub
 Sub PrintSalesReoprtsDirect() : End Sub
 Sub fillgrid() : End Sub
 Sub loadindividualProduct(Optional a As Object = Nothing) : End Sub
 Sub loadindividualSave(Optional a As Object = Nothing) : End Sub
 Sub loadindividualSubmit(Optional a As Object = Nothing) : End Sub
End Class
