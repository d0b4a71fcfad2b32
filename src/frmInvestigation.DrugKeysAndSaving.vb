' Drives a panel of 26 numbered drug rows, each made of a txtN text box, a cboN combo and a txtRN
' text box, through Enter-key handlers, a loader and a saver. The handlers chain focus row by row.
' A combo whose text is "(S)" sends focus to its own txtR box, and any other text skips to the
' next row's combo. txtR1 through txtR25 each pass focus on to the next combo. loadDrugMaster
' copies one query row into all 78 controls or blanks them, and SaveDrug reads the same 78
' controls back in row order and either inserts or updates tblDrugMaster keyed by txtId. Both use
' ModConnectivity.conSoft: SaveDrug runs its commands directly on it, so it must be open before a
' save, while the adapter in loadDrugMaster opens and closes a closed connection by itself.
Imports System.Security.Cryptography
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.OleDb

Partial Public Class frmInvestigation
    Inherits System.Windows.Forms.Form
#Region "KeyDown"

    ''' <summary>
    ''' Only Enter is handled; other keys keep their normal combo behaviour. Focus stops at txtR16
    ''' only when the combo reads "(S)". Any other text, including an empty one, jumps straight to
    ''' cbo17 and leaves txtR16 as it is.
    ''' </summary>
    Private Sub cbo16_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo16.KeyDown
        If (e.KeyCode = Keys.Enter) Then
            If (cbo16.Text = "(S)") Then
                txtR16.Focus()
            Else
                cbo17.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opening the list as soon as the combo gets focus, whether through the Enter chain, Tab or
    ''' the mouse, shows the choices at once on arrival.
    ''' </summary>
    Private Sub cbo17_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo17.GotFocus
        cbo17.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Same rule one row down: "(S)" stops at txtR17 and anything else goes to cbo18, whose
    ''' GotFocus handler then drops its own list open in turn.
    ''' </summary>
    Private Sub cbo17_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo17.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (cbo17.Text = "(S)") Then
                txtR17.Focus()
            Else
                cbo18.Focus()
            End If
        End If
    End Sub
    Private Sub cbo18_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo18.GotFocus
        cbo18.DroppedDown = True
    End Sub
    Private Sub cbo18_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo18.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (cbo18.Text = "(S)") Then
                txtR18.Focus()
            Else
                cbo19.Focus()
            End If
        End If
    End Sub
    Private Sub cbo19_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo19.GotFocus
        cbo19.DroppedDown = True
    End Sub
    Private Sub cbo19_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo19.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (cbo19.Text = "(S)") Then
                txtR19.Focus()
            Else
                cbo20.Focus()
            End If
        End If
    End Sub
    Private Sub cbo20_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo20.GotFocus
        cbo20.DroppedDown = True
    End Sub
    Private Sub cbo20_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo20.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (cbo20.Text = "(S)") Then
                txtR20.Focus()
            Else
                cbo21.Focus()
            End If
        End If

    End Sub
    Private Sub cbo21_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo21.GotFocus
        cbo21.DroppedDown = True
    End Sub
    Private Sub cbo21_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo21.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (cbo21.Text = "(S)") Then
                txtR21.Focus()
            Else
                cbo22.Focus()
            End If
        End If

    End Sub
    Private Sub cbo22_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo22.GotFocus
        cbo22.DroppedDown = True
    End Sub
    Private Sub cbo22_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo22.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (cbo22.Text = "(S)") Then
                txtR22.Focus()
            Else
                cbo23.Focus()
            End If
        End If


    End Sub
    Private Sub cbo23_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo23.GotFocus
        cbo23.DroppedDown = True
    End Sub
    Private Sub cbo23_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo23.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (cbo23.Text = "(S)") Then
                txtR23.Focus()
            Else
                cbo24.Focus()
            End If
        End If
    End Sub
    Private Sub cbo24_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo24.GotFocus
        cbo24.DroppedDown = True
    End Sub
    Private Sub cbo24_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo24.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (cbo24.Text = "(S)") Then
                txtR24.Focus()
            Else
                cbo25.Focus()
            End If
        End If
    End Sub
    Private Sub cbo25_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo25.GotFocus
        cbo25.DroppedDown = True
    End Sub
    Private Sub cbo25_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo25.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (cbo25.Text = "(S)") Then
                txtR25.Focus()
            Else
                cbo26.Focus()
            End If
        End If
    End Sub
    Private Sub cbo26_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo26.GotFocus
        cbo26.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Last combo in the chain; here only the "(S)" case moves focus, to txtR26.
    ''' </summary>
    Private Sub cbo26_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo26.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (cbo26.Text = "(S)") Then
                txtR26.Focus()
            Else
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each txtR box forwards Enter to the next row's combo without looking at its own text, so an
    ''' empty txtR is passed like a filled one. After that, the next combo's KeyDown handler decides
    ''' the following step.
    ''' </summary>
    Private Sub txtR1_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR1.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo2.Focus()
        End If
    End Sub
    Private Sub txtR2_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR2.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo3.Focus()
        End If
    End Sub
    Private Sub txtR3_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR3.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo4.Focus()
        End If
    End Sub
    Private Sub txtR4_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR4.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo5.Focus()
        End If
    End Sub
    Private Sub txtR5_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR5.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo6.Focus()
        End If
    End Sub
    Private Sub txtR6_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR6.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo7.Focus()
        End If
    End Sub
    Private Sub txtR7_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR7.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo8.Focus()
        End If
    End Sub
    Private Sub txtR8_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR8.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo9.Focus()
        End If
    End Sub
    Private Sub txtR9_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR9.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo10.Focus()
        End If
    End Sub
    Private Sub txtR10_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR10.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo11.Focus()
        End If
    End Sub
    Private Sub txtR11_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR11.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo12.Focus()
        End If
    End Sub
    Private Sub txtR12_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR12.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo13.Focus()
        End If
    End Sub
    Private Sub txtR13_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR13.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo14.Focus()
        End If
    End Sub
    Private Sub txtR14_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR14.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo15.Focus()
        End If
    End Sub
    ''' <summary>
    ''' txtR15 hands on to cbo16, where the cbo16 handler above takes over the "(S)" branching.
    ''' </summary>
    Private Sub txtR15_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR15.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo16.Focus()
        End If
    End Sub
    Private Sub txtR16_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR16.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo17.Focus()
        End If
    End Sub
    Private Sub txtR17_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR17.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo18.Focus()
        End If
    End Sub
    Private Sub txtR18_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR18.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo19.Focus()
        End If
    End Sub
    Private Sub txtR19_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR19.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo20.Focus()
        End If
    End Sub
    Private Sub txtR20_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR20.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo21.Focus()
        End If
    End Sub
    Private Sub txtR21_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR21.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo22.Focus()
        End If
    End Sub
    Private Sub txtR22_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR22.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo23.Focus()
        End If
    End Sub
    Private Sub txtR23_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR23.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo24.Focus()
        End If
    End Sub
    Private Sub txtR24_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR24.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo25.Focus()
        End If
    End Sub
    Private Sub txtR25_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR25.KeyDown
        If e.KeyCode = Keys.Enter Then
            cbo26.Focus()
        End If
    End Sub
    Private Sub txtR26_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtR26.KeyDown
        If e.KeyCode = Keys.Enter Then
        End If
    End Sub


#End Region
#Region "Drug List"
    ''' <summary>
    ''' cbo9 follows the same pattern as cbo16 to cbo26: its list opens on focus, "(S)" plus Enter
    ''' leads to txtR9, and other text goes to cbo10.
    ''' </summary>
    Private Sub cbo9_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo9.GotFocus
        cbo9.DroppedDown = True
    End Sub
    Private Sub cbo9_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo9.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (cbo9.Text = "(S)") Then
                txtR9.Focus()
            Else
                cbo10.Focus()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Fills the drug panel from the first row that the caller's SQL returns. The result must
    ''' contain columns named "1" to "26", "1S" to "26S" and "1R" to "26R", because each is read by
    ''' name and a missing one throws. Extra rows are ignored, and an empty result clears every
    ''' control instead of leaving the previous values on screen.
    ''' </summary>
    Private Sub loadDrugMaster(ByVal strsql As String)
        Try
            Dim da1 As OleDbDataAdapter
            Dim dr1 As DataRow
            Dim ds1 As DataSet
            ds1 = New DataSet
            ds1.Clear()
            ' The SQL text is used exactly as passed in. If conSoft is closed, Fill opens it for
            ' the query and closes it again afterwards.
            da1 = New OleDbDataAdapter(strsql, ModConnectivity.conSoft)
            da1.Fill(ds1, "tblDrugList")
            If (ds1.Tables("tblDrugList").Rows.Count > 0) Then
                dr1 = ds1.Tables("tblDrugList").Rows(0)
                ' ToString turns a database null into an empty string, so null cells show as blank
                ' boxes rather than causing a failure.
                txt1.Text = dr1.Item("1").ToString
                txt2.Text = dr1.Item("2").ToString
                txt3.Text = dr1.Item("3").ToString
                txt4.Text = dr1.Item("4").ToString
                txt5.Text = dr1.Item("5").ToString
                txt6.Text = dr1.Item("6").ToString
                txt7.Text = dr1.Item("7").ToString
                txt8.Text = dr1.Item("8").ToString
                txt9.Text = dr1.Item("9").ToString
                txt10.Text = dr1.Item("10").ToString
                txt11.Text = dr1.Item("11").ToString
                txt12.Text = dr1.Item("12").ToString
                txt13.Text = dr1.Item("13").ToString
                txt14.Text = dr1.Item("14").ToString
                txt15.Text = dr1.Item("15").ToString
                txt16.Text = dr1.Item("16").ToString
                txt17.Text = dr1.Item("17").ToString
                txt18.Text = dr1.Item("18").ToString
                txt19.Text = dr1.Item("19").ToString
                txt20.Text = dr1.Item("20").ToString
                txt21.Text = dr1.Item("21").ToString
                txt22.Text = dr1.Item("22").ToString
                txt23.Text = dr1.Item("23").ToString
                txt24.Text = dr1.Item("24").ToString
                txt25.Text = dr1.Item("25").ToString
                txt26.Text = dr1.Item("26").ToString

                ' The S columns go into the combos; a stored "(S)" here is what later makes Enter
                ' stop at the matching txtR box.
                cbo1.Text = dr1.Item("1S").ToString
                cbo2.Text = dr1.Item("2S").ToString
                cbo3.Text = dr1.Item("3S").ToString
                cbo4.Text = dr1.Item("4S").ToString
                cbo5.Text = dr1.Item("5S").ToString
                cbo6.Text = dr1.Item("6S").ToString
                cbo7.Text = dr1.Item("7S").ToString
                cbo8.Text = dr1.Item("8S").ToString
                cbo9.Text = dr1.Item("9S").ToString
                cbo10.Text = dr1.Item("10S").ToString
                cbo11.Text = dr1.Item("11S").ToString
                cbo12.Text = dr1.Item("12S").ToString
                cbo13.Text = dr1.Item("13S").ToString
                cbo14.Text = dr1.Item("14S").ToString
                cbo15.Text = dr1.Item("15S").ToString
                cbo16.Text = dr1.Item("16S").ToString
                cbo17.Text = dr1.Item("17S").ToString
                cbo18.Text = dr1.Item("18S").ToString
                cbo19.Text = dr1.Item("19S").ToString
                cbo20.Text = dr1.Item("20S").ToString
                cbo21.Text = dr1.Item("21S").ToString
                cbo22.Text = dr1.Item("22S").ToString
                cbo23.Text = dr1.Item("23S").ToString
                cbo24.Text = dr1.Item("24S").ToString
                cbo25.Text = dr1.Item("25S").ToString
                cbo26.Text = dr1.Item("26S").ToString

                ' The R columns land in the txtR boxes, the same boxes SaveDrug writes back as the
                ' third value of each row triple.
                txtR1.Text = dr1.Item("1R").ToString
                txtR2.Text = dr1.Item("2R").ToString
                txtR3.Text = dr1.Item("3R").ToString
                txtR4.Text = dr1.Item("4R").ToString
                txtR5.Text = dr1.Item("5R").ToString
                txtR6.Text = dr1.Item("6R").ToString
                txtR7.Text = dr1.Item("7R").ToString
                txtR8.Text = dr1.Item("8R").ToString
                txtR9.Text = dr1.Item("9R").ToString
                txtR10.Text = dr1.Item("10R").ToString
                txtR11.Text = dr1.Item("11R").ToString
                txtR12.Text = dr1.Item("12R").ToString
                txtR13.Text = dr1.Item("13R").ToString
                txtR14.Text = dr1.Item("14R").ToString
                txtR15.Text = dr1.Item("15R").ToString
                txtR16.Text = dr1.Item("16R").ToString
                txtR17.Text = dr1.Item("17R").ToString
                txtR18.Text = dr1.Item("18R").ToString
                txtR19.Text = dr1.Item("19R").ToString
                txtR20.Text = dr1.Item("20R").ToString
                txtR21.Text = dr1.Item("21R").ToString
                txtR22.Text = dr1.Item("22R").ToString
                txtR23.Text = dr1.Item("23R").ToString
                txtR24.Text = dr1.Item("24R").ToString
                txtR25.Text = dr1.Item("25R").ToString
                txtR26.Text = dr1.Item("26R").ToString

                da1.Dispose()
                ds1.Dispose()
            Else
                ' The blank branch resets all 78 controls, so loading an Id that has no drug row
                ' leaves nothing from the previously shown record.
                txt1.Text = ""
                txt2.Text = ""
                txt3.Text = ""
                txt4.Text = ""
                txt5.Text = ""
                txt6.Text = ""
                txt7.Text = ""
                txt8.Text = ""
                txt9.Text = ""
                txt10.Text = ""
                txt11.Text = ""
                txt12.Text = ""
                txt13.Text = ""
                txt14.Text = ""
                txt15.Text = ""
                txt16.Text = ""
                txt17.Text = ""
                txt18.Text = ""
                txt19.Text = ""
                txt20.Text = ""
                txt21.Text = ""
                txt22.Text = ""
                txt23.Text = ""
                txt24.Text = ""
                txt25.Text = ""
                txt26.Text = ""
                cbo1.Text = ""
                cbo2.Text = ""
                cbo3.Text = ""
                cbo4.Text = ""
                cbo5.Text = ""
                cbo6.Text = ""
                cbo7.Text = ""
                cbo8.Text = ""
                cbo9.Text = ""
                cbo10.Text = ""
                cbo11.Text = ""
                cbo12.Text = ""
                cbo13.Text = ""
                cbo14.Text = ""
                cbo15.Text = ""
                cbo16.Text = ""
                cbo17.Text = ""
                cbo18.Text = ""
                cbo19.Text = ""
                cbo20.Text = ""
                cbo21.Text = ""
                cbo22.Text = ""
                cbo23.Text = ""
                cbo24.Text = ""
                cbo25.Text = ""
                cbo26.Text = ""
                txtR1.Text = ""
                txtR2.Text = ""
                txtR3.Text = ""
                txtR4.Text = ""
                txtR5.Text = ""
                txtR6.Text = ""
                txtR7.Text = ""
                txtR8.Text = ""
                txtR9.Text = ""
                txtR10.Text = ""
                txtR11.Text = ""
                txtR12.Text = ""
                txtR13.Text = ""
                txtR14.Text = ""
                txtR15.Text = ""
                txtR16.Text = ""
                txtR17.Text = ""
                txtR18.Text = ""
                txtR19.Text = ""
                txtR20.Text = ""
                txtR21.Text = ""
                txtR22.Text = ""
                txtR23.Text = ""
                txtR24.Text = ""
                txtR25.Text = ""
                txtR26.Text = ""

            End If
        Catch ex As Exception
            ' Err.Description is filled by the VB runtime from the caught exception. Controls
            ' assigned before the failing line keep their new values. For example, a missing "14S"
            ' column leaves txt1 to txt26 and cbo1 to cbo13 already filled and everything after
            ' them unchanged.
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Writes the panel for the record in txtId to tblDrugMaster. A count query decides between
    ''' insert and update, then one command with positional parameters carries all the values. It
    ''' works directly on conSoft, so that connection must already be open.
    ''' </summary>
    Private Sub SaveDrug()
        Try
            ' The 78 values run row by row as txtN, cboN, txtRN for N = 1 to 26, matching the
            ' order of the N, NS, NR column triples in both SQL texts. Reordering this array
            ' without changing the SQL would shift values into the wrong columns.
            Dim drugValues() As String = {txt1.Text, cbo1.Text, txtR1.Text, txt2.Text, cbo2.Text, txtR2.Text, txt3.Text, cbo3.Text, txtR3.Text, txt4.Text, cbo4.Text, txtR4.Text, txt5.Text, cbo5.Text, txtR5.Text, txt6.Text, cbo6.Text, txtR6.Text, txt7.Text, cbo7.Text, txtR7.Text, txt8.Text, cbo8.Text, txtR8.Text, txt9.Text, cbo9.Text, txtR9.Text, txt10.Text, cbo10.Text, txtR10.Text, txt11.Text, cbo11.Text, txtR11.Text, txt12.Text, cbo12.Text, txtR12.Text, txt13.Text, cbo13.Text, txtR13.Text, txt14.Text, cbo14.Text, txtR14.Text, txt15.Text, cbo15.Text, txtR15.Text, txt16.Text, cbo16.Text, txtR16.Text, txt17.Text, cbo17.Text, txtR17.Text, txt18.Text, cbo18.Text, txtR18.Text, txt19.Text, cbo19.Text, txtR19.Text, txt20.Text, cbo20.Text, txtR20.Text, txt21.Text, cbo21.Text, txtR21.Text, txt22.Text, cbo22.Text, txtR22.Text, txt23.Text, cbo23.Text, txtR23.Text, txt24.Text, cbo24.Text, txtR24.Text, txt25.Text, cbo25.Text, txtR25.Text, txt26.Text, cbo26.Text, txtR26.Text}
            Dim paramValues As New List(Of String)
            Dim idExists As Boolean
            ' OleDb binds ? markers by position, not by name, so the "?" name is only a label;
            ' this single parameter fills the one marker in the where clause.
            Using countCommand As New OleDbCommand("select count(Id) from  tblDrugMaster where  Id = ?", ModConnectivity.conSoft)
                countCommand.Parameters.AddWithValue("?", txtId.Text)
                ' Any count above zero, including several rows sharing the same Id, counts as an
                ' existing record and leads to the update branch.
                idExists = Convert.ToInt32(countCommand.ExecuteScalar()) > 0
            End Using
            If idExists = False Then
                ' Six fixed placeholders plus one ",?" per array entry give 6 + 78 = 84 markers,
                ' matching the 84 listed columns. The marker count follows drugValues.Length, so
                ' the array and the column list must change together.
                strQuery = "insert into tblDrugMaster(Id,InvNo,Dated,Patient,Culture,Organism,1,1S,1R,2,2S,2R,3,3S,3R,4,4S,4R,5,5S,5R,6,6S,6R,7,7S,7R,8,8S,8R,9,9S,9R,10,10S,10R,11,11S,11R,12,12S,12R,13,13S,13R,14,14S,14R,15,15S,15R,16,16S,16R,17,17S,17R,18,18S,18R,19,19S,19R,20,20S,20R,21,21S,21R,22,22S,22R,23,23S,23R,24,24S,24R,25,25S,25R,26,26S,26R) values(?,?,?,?,?,?" & String.Concat(Enumerable.Repeat(",?", drugValues.Length)) & ")"
                ' Header values follow the column order Id, InvNo, Dated, Patient, Culture,
                ' Organism, and every one of them, including the date picker's text, is passed as
                ' a string.
                paramValues.AddRange(New String() {txtId.Text, txtInvNo.Text, DtpDate.Text, txtPatient.Text, cboCulture.Text, cboOrganism.Text})
                paramValues.AddRange(drugValues)
            Else
                ' The update touches only Culture, Organism and the 78 drug columns; Id, InvNo,
                ' Dated and Patient keep the values they were inserted with.
                strQuery = "update tblDrugMaster Set Culture=?,Organism=?,1=?,1S=?,1R=?,2=?,2S=?,2R=?,3=?,3S=?,3R=?,4=?,4S=?,4R=?,5=?,5S=?,5R=?,6=?,6S=?,6R=?,7=?,7S=?,7R=?,8=?,8S=?,8R=?,9=?,9S=?,9R=?,10=?,10S=?,10R=?,11=?,11S=?,11R=?,12=?,12S=?,12R=?,13=?,13S=?,13R=?,14=?,14S=?,14R=?,15=?,15S=?,15R=?,16=?,16S=?,16R=?,17=?,17S=?,17R=?,18=?,18S=?,18R=?,19=?,19S=?,19R=?,20=?,20S=?,20R=?,21=?,21S=?,21R=?,22=?,22S=?,22R=?,23=?,23S=?,23R=?,24=?,24S=?,24R=?,25=?,25S=?,25R=?,26=?,26S=?,26R=?  where Id = ?  "
                paramValues.AddRange(New String() {cboCulture.Text, cboOrganism.Text})
                paramValues.AddRange(drugValues)
                ' Id goes last because the where-clause marker comes after all 80 set markers,
                ' giving 2 + 78 + 1 = 81 parameters in total.
                paramValues.Add(txtId.Text)
            End If
            ' strQuery and dbSqlCommand are not declared in this method and are overwritten on
            ' every save. Building a new command each time means no parameters from an earlier
            ' call are carried over.
            dbSqlCommand = New OleDb.OleDbCommand
            dbSqlCommand.Connection = ModConnectivity.conSoft
            dbSqlCommand.CommandText = strQuery
            dbSqlCommand.CommandType = CommandType.Text
            ' AddWithValue with String values gives every parameter a text type. The loop keeps
            ' the list order, which is the only thing tying each value to its marker.
            For Each paramValue As String In paramValues
                dbSqlCommand.Parameters.AddWithValue("?", paramValue)
            Next
            dbSqlCommand.ExecuteNonQuery()
            ' The success label is set only when ExecuteNonQuery returns without throwing.
            lblMsg.Text = "Update succesfully."
        Catch ex As Exception
            ' Any exception, whether from the count query or from the write, ends in a message
            ' box, and lblMsg keeps its previous text, so a failed save never shows the success
            ' message.
            MsgBox(Err.Description)
        End Try
    End Sub

#End Region

End Class
