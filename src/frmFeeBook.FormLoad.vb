' Sets up the form on load: calls MaxCode, loads the tblFeeBook record matching the entry number
' box, reads four fee values from tblFeeStructure2, then disables or hides the controls used for
' submitting and updating.
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class frmFeeBook
    Inherits System.Windows.Forms.Form


    Private Sub frmFeeBook_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MaxCode()
        ' Doubling each apostrophe keeps the entry number inside the SQL string literal.
        loadindividual("SELECT * FROM tblFeeBook  where EntryNo='" & txtEntryNo.Text.Replace("'", "''") & "'")
        mytable1 = getSQLResult("select Electric, Medical, Sports, Library from tblFeeStructure2", False)
        ' Assumes tblFeeStructure2 returns at least one row, since Rows(0) fails on an empty
        ' result.
        Electric = mytable1.Rows(0)(0).ToString
        Medical = mytable1.Rows(0)(1).ToString
        Sports = mytable1.Rows(0)(2).ToString
        Library = mytable1.Rows(0)(3).ToString
        cmdSubmit.Enabled = False
        flagInsert = False
        gridView.Visible = False
        cmdClose.Visible = False
        GroupBox2.Visible = False
        cboUpdate.TabStop = False
        cmdUpdate.Enabled = False
        dtpToday.Value = Today()
        ' The Dated picker is bounded by the MDI form's two year pickers.
        dtpDated.MinDate = My.Forms.MDIForm.dtpFYear1.Value
        dtpDated.MaxDate = My.Forms.MDIForm.dtpFYear2.Value
        lblMsg.Text = ""
    End Sub

End Class
