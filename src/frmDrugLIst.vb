' Shows the first row of tblDrugList in 26 text boxes and writes them back when Save is pressed.
' The table's columns are named 1 to 26, and box txtN is paired with column N in both directions.
' On Load, loadDrugList fills the boxes and lblMsg is cleared. Submit then sends the boxes' text
' through conSoft as one parameterized update with no row filter, so the update applies to every
' row in the table.
Option Explicit On
Imports System.Data.OleDb
Imports System.Data
Public Class frmDrugLIst

#Region "Variable Declaration"
    'Command Object

    Private rowcounter As Integer
    Private var As String

    ''' <summary>
    ''' A new command is built on each Submit call, so parameters from an earlier save never carry
    ''' over.
    ''' </summary>
    Private dbSqlCommand As OleDbCommand
    Dim flagInsert As Boolean = False
    Dim FullPaid As String
    Dim DuplicateValue As Decimal
    Dim Id As String
    Dim GroupId As String
#End Region

    Private Sub frmDrugLIst_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadDrugList("Select * from tblDrugList ")
        lblMsg.Text = ""
    End Sub
    Private Sub loadDrugList(ByVal strsql As String)


        Try
            Dim ds As DataSet
            ds = New DataSet
            ds.Clear()

            ' Get query result.
            Dim db_da As OleDb.OleDbDataAdapter
            ' Fill opens conSoft itself when it is closed and closes it again afterwards.
            db_da = New OleDb.OleDbDataAdapter(strsql, conSoft)
            db_da.Fill(ds, "tblDrugList")

            ' On an empty table the boxes keep their existing text.
            If ds.Tables("tblDrugList").Rows.Count > 0 Then

                Dim dr As DataRow
                dr = ds.Tables("tblDrugList").Rows(0)
                ' ToString turns a DBNull field into an empty string, so null columns show as
                ' blank boxes.
                txt1.Text = dr("1").ToString
                txt2.Text = dr("2").ToString
                txt3.Text = dr("3").ToString
                txt4.Text = dr("4").ToString
                txt5.Text = dr("5").ToString
                txt6.Text = dr("6").ToString
                txt7.Text = dr("7").ToString
                txt8.Text = dr("8").ToString
                txt9.Text = dr("9").ToString
                txt10.Text = dr("10").ToString
                txt11.Text = dr("11").ToString
                txt12.Text = dr("12").ToString
                txt13.Text = dr("13").ToString
                txt14.Text = dr("14").ToString
                txt15.Text = dr("15").ToString
                txt16.Text = dr("16").ToString
                txt17.Text = dr("17").ToString
                txt18.Text = dr("18").ToString
                txt19.Text = dr("19").ToString
                txt20.Text = dr("20").ToString
                txt21.Text = dr("21").ToString
                txt22.Text = dr("22").ToString
                txt23.Text = dr("23").ToString
                txt24.Text = dr("24").ToString
                txt25.Text = dr("25").ToString
                txt26.Text = dr("26").ToString
                db_da.Dispose()
                ds.Dispose()
            End If

        Catch
            ' An error partway through the fill leaves earlier boxes filled and later ones
            ' unchanged.
            MsgBox(Err.Description)
        End Try


    End Sub
    Private Sub Submit()
        Try
            ' OleDb binds "?" placeholders by position, not by name, so the parameter order below
            ' must follow [1] to [26].
            strQuery = "update tblDrugList set [1]=? ,[2]=?,[3]=?,[4]=?,[5]=?,[6]=?,[7]=?,[8]=?,[9]=?,[10]=?,[11]=?,[12]=?,[13]=?,[14]=?,[15]=?,[16]=?,[17]=?,[18]=?,[19]=?,[20]=?,[21]=?,[22]=?,[23]=?,[24]=?,[25]=?,[26]=?"
            ' The connection is left open after the update.
            If conSoft.State = ConnectionState.Closed Then conSoft.Open()
            dbSqlCommand = New OleDbCommand
            dbSqlCommand.Connection = conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' The array order sets the binding order: txt3 is the third parameter, so it fills
            ' [3].
            Dim boxes() As TextBox = {txt1, txt2, txt3, txt4, txt5, txt6, txt7, txt8, txt9, txt10, txt11, txt12, txt13, txt14, txt15, txt16, txt17, txt18, txt19, txt20, txt21, txt22, txt23, txt24, txt25, txt26}
            For Each box As TextBox In boxes
                dbSqlCommand.Parameters.AddWithValue("?", box.Text)
            Next
            dbSqlCommand.ExecuteNonQuery()
            ' The message appears only if ExecuteNonQuery did not throw.
            lblMsg.Text = "Update succesfully."
        Catch
            MsgBox(Err.Description)
        End Try

    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        ' The boxes are not reloaded after saving, so they keep showing what was typed.
        Submit()
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        ' Closing discards any unsaved edits.
        Me.Close()
    End Sub
End Class
