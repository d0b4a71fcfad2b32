''' <summary>
''' Sales and Profit Register: the Use (sales) invoices of tblSalesMaster dated between the two
''' pickers, both ends included, with the sums of their Total, ProfitAmount and PaybleAmount.
''' </summary>
Public Class frmDailySaleProfit
    Dim reportdaStudent As OleDb.OleDbDataAdapter

    Private Sub frmDailySaleProfit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblTotal.Text = ""
        lblProfit.Text = ""
        lblNetAmt.Text = ""
        DtpDate1.Value = Today
        dtpDate2.Value = Today
        ' Unbound until Show, the list takes no focus: Mono's DataGrid fails leaving a grid without a DataSource.
        gridRegister.Enabled = False
    End Sub

    ''' <summary>
    ''' The invoices of the range, the two dates as parameters.
    ''' </summary>
    Private Function Register() As DataTable
        Dim dt As New DataTable("QrySRegister")
        reportdaStudent = New OleDb.OleDbDataAdapter("select InvNo,Dated,AccountName,Total,ProfitAmount,PaybleAmount from tblSalesMaster " & _
            "where Dated >= ? and Dated <= ? order by InvNo", conSoft)
        reportdaStudent.SelectCommand.Parameters.AddWithValue("?", DtpDate1.Value.Date)
        reportdaStudent.SelectCommand.Parameters.AddWithValue("?", dtpDate2.Value.Date)
        reportdaStudent.Fill(dt)
        reportdaStudent.Dispose()
        Return dt
    End Function

    Private Sub Fillgrid()
        Try
            mytable = Register()
            gridRegister.DataSource = mytable
            ' Empty, the list takes no focus: Mono's DataGrid fails entering a grid without rows.
            gridRegister.Enabled = mytable.Rows.Count > 0
            SetGridColWidth(mytable, gridRegister, New Integer() {80, 90, 200, 100, 100, 100}, "Jordan")
            gridRegister.ReadOnly = True
            ' Each amount passes through Val, so an empty one counts as 0.
            Dim Total, Profit, NetAmt As Decimal
            For Each row As DataRow In mytable.Rows
                Total = Total + Val(row("Total").ToString)
                Profit = Profit + Val(row("ProfitAmount").ToString)
                NetAmt = NetAmt + Val(row("PaybleAmount").ToString)
            Next
            lblTotal.Text = Format(Total, "0.00")
            lblProfit.Text = Format(Profit, "0.00")
            lblNetAmt.Text = Format(NetAmt, "0.00")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdClick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClick.Click
        Fillgrid()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub

    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        Print()
    End Sub

    ''' <summary>
    ''' The register goes to the report as table QrySRegister with the company as QryCompany, is
    ''' shown, then sent to the printer.
    ''' </summary>
    Private Sub Print()
        Try
            Dim objRpt As New CrySRegisterNew
            Dim conReg As New frmReport
            Dim STD As New DataSet
            STD.Tables.Add(Register())
            Dim reportdaStudent1 As New OleDb.OleDbDataAdapter("SELECT * FROM tblCompany", conSoft)
            reportdaStudent1.Fill(STD, "QryCompany")
            reportdaStudent1.Dispose()
            STD.Dispose()
            objRpt.Database.Tables(0).SetDataSource(STD)
            conReg.CRV1.ReportSource = objRpt
            conReg.CRV1.RefreshReport()
            conReg.Show()
            conReg.CRV1.PrintReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
