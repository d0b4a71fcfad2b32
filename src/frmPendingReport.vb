''' <summary>
''' Lists investigation records whose Print flag is 'N' in a grid, filling it once when the form
''' loads; the exit button closes and disposes the form.
''' </summary>
Public Class frmPendingReport


    Private rowcounter As Integer

    Dim var As String
    Dim dbSqlCommand As OleDb.OleDbCommand
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String

    Private Sub frmPendingReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fillgrid()
    End Sub

    Private Sub fillgrid()
        Try
            strQuery = "select Status,InvNo as[RefNo]," _
                                & " Dated,Doctor," _
                                & " Patient,Address" _
                                & " from tblInvestigationMaster where Print='N'"
            mytable = getSQLResult(strQuery, False)

            ' The grid is bound even when the result is empty; widths and read-only mode are
            ' applied only when rows come back.
            gridView.DataSource = mytable

            If mytable.Rows.Count > 0 Then
                ' One width per selected column, in order: Status 50, RefNo 50, Dated 80, Doctor
                ' 100, Patient 150, Address 100.
                Dim GridIntegerArray() As Integer = {50, 50, 80, 100, 150, 100}

                SetGridColWidth(mytable, gridView, GridIntegerArray, "Kiran")
                gridView.ReadOnly = True
            End If
        Catch ex As Exception
            ' Errors are shown, not rethrown; if the query fails, the grid keeps its previous
            ' source.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
        Me.Dispose()
    End Sub

End Class
