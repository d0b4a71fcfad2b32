' Clicking the form runs MonthlyFee through a Click handler in this part of frmFeeBook.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Word = Microsoft.Office.Interop.Word
Partial Public Class frmFeeBook
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fires only for clicks on the form's bare surface, not on its child controls.
    ''' </summary>
    Private Sub frmFeeBook_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Click
        MonthlyFee()
    End Sub

End Class
