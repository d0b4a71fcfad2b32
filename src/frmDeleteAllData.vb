''' <summary>
''' Lets the user empty chosen groups of database tables, but only after a Yes/No confirmation and a
''' password prompt whose input must equal the shared Password value. Each checked box maps to a
''' fixed set of "delete from" statements. Each statement is built in the shared strQuery and run
''' through getSQLResult one at a time. The ledger and stock-print tables are cleared on every
''' confirmed run. The load handler ticks every box, so an unchanged form empties all listed tables.
''' </summary>
Public Class frmDeleteAllData

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Closes the form and then disposes it, so this instance cannot be shown again.
        Me.Close()
        Me.Dispose()
    End Sub

    Private Sub cmdSure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSure.Click
        Dim rst As New DialogResult
        ' Button2 makes No the default answer, so pressing Enter on this prompt cancels.
        rst = MessageBox.Show("Do you want to delete all records ? You don`t know. It is very dangerours.", "Soft", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
        ' Answering No does nothing; only Yes reaches the password prompt.
        If rst = Windows.Forms.DialogResult.No Then
        Else
            Dim strPWD As String = ""
            strPWD = InputBox("Please enter password.", "Soft")
            ' A non-matching entry exits silently: no table is touched and lblMsg keeps its
            ' current text.
            If strPWD = Password Then
                ' Within each group the details table is deleted before its master table. Groups
                ' always run in this fixed order, not in the order the user ticked them.
                If ChkSales.Checked = True Then ''Sales Details
                    strQuery = "delete from tblSalesDetails"
                    getSQLResult(strQuery, False)
                    strQuery = "delete from tblSalesMaster"
                    getSQLResult(strQuery, False)
                End If
                If ChkPurchase.Checked = True Then ''Purchase Details
                    strQuery = "delete from tblPurchaseDetails"
                    getSQLResult(strQuery, False)
                    strQuery = "delete from tblPurchaseMaster"
                    getSQLResult(strQuery, False)
                End If
                If ChkProduct.Checked = True Then ''Product Details
                    strQuery = "delete from tblProductMaster"
                    getSQLResult(strQuery, False)
                    strQuery = "delete from tblStockMaster"
                    getSQLResult(strQuery, False)
                End If
                If ChkReporting.Checked = True Then ' reporting
                    strQuery = "delete from tblInvestigation"
                    getSQLResult(strQuery, False)
                    strQuery = "delete from tblInvestigationMaster"
                    getSQLResult(strQuery, False)
                    strQuery = "delete from tblDrugMaster"
                    getSQLResult(strQuery, False)
                    strQuery = "delete from tblSeminalFluidMaster"
                    getSQLResult(strQuery, False)
                    strQuery = "delete from tblStoolMaster"
                    getSQLResult(strQuery, False)
                    strQuery = "delete from tblUrineMaster"
                    getSQLResult(strQuery, False)
                End If
                If ChkTest.Checked = True Then ' test
                    strQuery = "delete from tblTestMaster"
                    getSQLResult(strQuery, False)
                End If
                If ChkAccount.Checked = True Then ''Account
                    strQuery = "delete from tblAccountMaster"
                    getSQLResult(strQuery, False)
                    strQuery = "delete from tblDuesMaster"
                    getSQLResult(strQuery, False)
                End If
                If ChkLetter.Checked = True Then ''Letter
                    strQuery = "delete from tblLetter"
                    getSQLResult(strQuery, False)
                End If
                If chkCashBok.Checked = True Then '' cashbook
                    strQuery = "delete from tblCashBook"
                    getSQLResult(strQuery, False)
                End If
                ' Clears the user log, the users and their rights in one step.
                If ChkUser.Checked = True Then ''User Details
                    strQuery = "delete from tblUserLog"
                    getSQLResult(strQuery, False)
                    strQuery = "delete from tblUserMaster"
                    getSQLResult(strQuery, False)
                    strQuery = "delete from tblUserRight"
                    getSQLResult(strQuery, False)
                End If 'Delete old ledger of all accounts
                ' These two tables are emptied whenever the password matches, even if no box is
                ' ticked.
                strQuery = "delete from tblLedger"
                getSQLResult(strQuery, False)
                strQuery = "delete from tblStockPrint"
                getSQLResult(strQuery, False)

                ' Shown once every statement for this run has been issued.
                lblMsg.Text = "Delete successfully."
            End If
        End If
    End Sub

    Private Sub frmDeleteAllData_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts blank and only gets text after a confirmed, password-matched run.
        lblMsg.Text = ""
        ' Every box starts checked, so the default selection deletes from all groups.
        ChkSales.Checked = True
        ChkPurchase.Checked = True
        ChkReporting.Checked = True
        ChkTest.Checked = True
        ChkProduct.Checked = True
        ChkAccount.Checked = True
        ChkLetter.Checked = True
        ChkUser.Checked = True
        chkCashBok.Checked = True
    End Sub
End Class
