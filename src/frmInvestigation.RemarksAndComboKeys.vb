' Handles keyboard entry on the investigation form. Digit keys in three remark boxes pull a stored
' remark from tblRemarks through loadRemarks, and Enter in those boxes writes the box text to
' column R1, R2 or R3 of the tblInvestigationMaster row whose Id comes from txtId. loadRemarks
' hands its result back through the form field Remarks instead of a return value, so each handler
' must read Remarks right after the call. Most other handlers pair a GotFocus that opens a combo
' box's list with a KeyDown that moves focus on Enter, so Enter walks each test section field by
' field and the next list opens on arrival. The print button saves first and then picks a print
' routine by the caption chosen in cboPrint.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Partial Public Class frmInvestigation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Digit keys 1 to 9, on the top row or the number pad, replace the whole box with the stored
    ''' remark whose Shortcut equals that digit, for example 3 loads the row with Shortcut '3'; the
    ''' digit itself is not typed. Key 0 and all other keys leave the text alone.
    ''' </summary>
    Private Sub txtRemarks1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRemarks1.KeyDown
        ' Each branch issues the query for one shortcut digit and then copies Remarks, which
        ' loadRemarks has just set, into the box. The lookup must come before the assignment,
        ' because Remarks still holds the previous lookup's text until loadRemarks overwrites it.
        If e.KeyCode = Keys.NumPad1 Or e.KeyCode = Keys.D1 Then
            loadRemarks("Select * from tblRemarks where Shortcut='1'")
            ' When no row matches, loadRemarks sets Remarks to an empty string, so the box is
            ' cleared. When the query throws, Remarks keeps its earlier value, so the box receives
            ' whatever remark was loaded last.
            txtRemarks1.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad2 Or e.KeyCode = Keys.D2 Then
            loadRemarks("Select * from tblRemarks where Shortcut='2'")
            txtRemarks1.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad3 Or e.KeyCode = Keys.D3 Then
            loadRemarks("Select * from tblRemarks where Shortcut='3'")
            txtRemarks1.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad4 Or e.KeyCode = Keys.D4 Then
            loadRemarks("Select * from tblRemarks where Shortcut='4'")
            txtRemarks1.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad5 Or e.KeyCode = Keys.D5 Then
            loadRemarks("Select * from tblRemarks where Shortcut='5'")
            txtRemarks1.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad6 Or e.KeyCode = Keys.D6 Then
            loadRemarks("Select * from tblRemarks where Shortcut='6'")
            txtRemarks1.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad7 Or e.KeyCode = Keys.D7 Then
            loadRemarks("Select * from tblRemarks where Shortcut='7'")
            txtRemarks1.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad8 Or e.KeyCode = Keys.D8 Then
            loadRemarks("Select * from tblRemarks where Shortcut='8'")
            txtRemarks1.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad9 Or e.KeyCode = Keys.D9 Then
            loadRemarks("Select * from tblRemarks where Shortcut='9'")
            txtRemarks1.Text = Remarks
        End If
        ' D1 to D9 and NumPad1 to NumPad9 are contiguous ranges in the Keys enumeration, so these
        ' two range tests cover exactly the nine digit pairs handled above, and D0 and NumPad0
        ' fall outside them. Setting SuppressKeyPress stops the KeyPress, so the digit character
        ' is not inserted into the text that was just replaced.
        If (e.KeyCode >= Keys.D1 And e.KeyCode <= Keys.D9) Or (e.KeyCode >= Keys.NumPad1 And e.KeyCode <= Keys.NumPad9) Then e.SuppressKeyPress = True

        ' Enter writes the text of txtRemarks1 to column R1 of the tblInvestigationMaster row
        ' picked by txtId. Single quotes are doubled so the SQL literal stays closed, e.g.
        ' patient's becomes patient''s.
        If e.KeyCode = Keys.Enter Then
            ' Val reads the leading number of txtId, so '25' and '25a' both give 25 and an empty
            ' box gives 0. The trailing & "" adds nothing to the statement.
            strQuery = "update tblInvestigationMaster set R1='" & txtRemarks1.Text.Replace("'", "''") & "' where  Id=" &
                Val(txtId.Text) & ""
            ' Nothing here checks whether a row matched. Per SQL UPDATE rules, an Id of 0 or an Id
            ' with no row changes nothing, and no message is shown.
            getSQLResult(strQuery, False)
        End If

    End Sub
    ''' <summary>
    ''' Works like txtRemarks1_KeyDown: the same digit-to-shortcut lookup fills txtRemarks2, and
    ''' Enter saves it to column R2. A change to the shortcut scheme has to be repeated in all three
    ''' remark handlers, because each one spells out its own nine branches.
    ''' </summary>
    Private Sub txtRemarks2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRemarks2.KeyDown
        If e.KeyCode = Keys.NumPad1 Or e.KeyCode = Keys.D1 Then
            loadRemarks("Select * from tblRemarks where Shortcut='1'")
            txtRemarks2.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad2 Or e.KeyCode = Keys.D2 Then
            loadRemarks("Select * from tblRemarks where Shortcut='2'")
            txtRemarks2.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad3 Or e.KeyCode = Keys.D3 Then
            loadRemarks("Select * from tblRemarks where Shortcut='3'")
            txtRemarks2.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad4 Or e.KeyCode = Keys.D4 Then
            loadRemarks("Select * from tblRemarks where Shortcut='4'")
            txtRemarks2.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad5 Or e.KeyCode = Keys.D5 Then
            loadRemarks("Select * from tblRemarks where Shortcut='5'")
            txtRemarks2.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad6 Or e.KeyCode = Keys.D6 Then
            loadRemarks("Select * from tblRemarks where Shortcut='6'")
            txtRemarks2.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad7 Or e.KeyCode = Keys.D7 Then
            loadRemarks("Select * from tblRemarks where Shortcut='7'")
            txtRemarks2.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad8 Or e.KeyCode = Keys.D8 Then
            loadRemarks("Select * from tblRemarks where Shortcut='8'")
            txtRemarks2.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad9 Or e.KeyCode = Keys.D9 Then
            loadRemarks("Select * from tblRemarks where Shortcut='9'")
            txtRemarks2.Text = Remarks
        End If
        ' This runs after the lookup, so the box already holds the stored remark when the typed
        ' digit is dropped.
        If (e.KeyCode >= Keys.D1 And e.KeyCode <= Keys.D9) Or (e.KeyCode >= Keys.NumPad1 And e.KeyCode <= Keys.NumPad9) Then e.SuppressKeyPress = True

        If e.KeyCode = Keys.Enter Then
            ' R2 gets the text with every single quote doubled, so a remark such as don't is sent
            ' as the literal 'don''t'.
            strQuery = "update tblInvestigationMaster set R2='" & txtRemarks2.Text.Replace("'", "''") & "' where  Id=" &
                Val(txtId.Text) & ""
            getSQLResult(strQuery, False)
        End If
    End Sub
    ''' <summary>
    ''' Third copy of the remark pattern. Digits load a tblRemarks row into txtRemarks3, and Enter
    ''' writes the box to column R3 of the row picked by txtId.
    ''' </summary>
    Private Sub txtRemarks3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtRemarks3.KeyDown
        If e.KeyCode = Keys.NumPad1 Or e.KeyCode = Keys.D1 Then
            loadRemarks("Select * from tblRemarks where Shortcut='1'")
            txtRemarks3.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad2 Or e.KeyCode = Keys.D2 Then
            loadRemarks("Select * from tblRemarks where Shortcut='2'")
            txtRemarks3.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad3 Or e.KeyCode = Keys.D3 Then
            loadRemarks("Select * from tblRemarks where Shortcut='3'")
            txtRemarks3.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad4 Or e.KeyCode = Keys.D4 Then
            loadRemarks("Select * from tblRemarks where Shortcut='4'")
            txtRemarks3.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad5 Or e.KeyCode = Keys.D5 Then
            loadRemarks("Select * from tblRemarks where Shortcut='5'")
            txtRemarks3.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad6 Or e.KeyCode = Keys.D6 Then
            loadRemarks("Select * from tblRemarks where Shortcut='6'")
            txtRemarks3.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad7 Or e.KeyCode = Keys.D7 Then
            loadRemarks("Select * from tblRemarks where Shortcut='7'")
            txtRemarks3.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad8 Or e.KeyCode = Keys.D8 Then
            loadRemarks("Select * from tblRemarks where Shortcut='8'")
            txtRemarks3.Text = Remarks
        ElseIf e.KeyCode = Keys.NumPad9 Or e.KeyCode = Keys.D9 Then
            loadRemarks("Select * from tblRemarks where Shortcut='9'")
            txtRemarks3.Text = Remarks
        End If
        If (e.KeyCode >= Keys.D1 And e.KeyCode <= Keys.D9) Or (e.KeyCode >= Keys.NumPad1 And e.KeyCode <= Keys.NumPad9) Then e.SuppressKeyPress = True

        If e.KeyCode = Keys.Enter Then
            ' Val(txtId.Text) picks the row, so an empty or non-numeric txtId targets Id 0 and
            ' updates no existing record unless one has that Id.
            strQuery = "update tblInvestigationMaster set R3='" & txtRemarks3.Text.Replace("'", "''") & "' where  Id=" &
                Val(txtId.Text) & ""
            getSQLResult(strQuery, False)
        End If
    End Sub
    ''' <summary>
    ''' Runs the given SELECT on conSoft through a data adapter and stores the Remarks column of the
    ''' first returned row in the form field Remarks. If several rows share a shortcut, only the
    ''' first one the provider returns is used. An empty result sets Remarks to an empty string. On
    ''' any exception a message box shows the error text and Remarks is left unchanged.
    ''' </summary>
    Private Sub loadRemarks(ByVal strsql As String)
        Try
            Dim da As OleDb.OleDbDataAdapter
            Dim ds As New DataSet
            Dim dr As DataRow
            ' The DataSet is new for each call, so no rows from an earlier lookup can be read as
            ' the first row here.
            ds.Clear()
            ' Fill opens conSoft if it is closed and closes it again afterwards. A connection that
            ' is already open is left open.
            da = New OleDb.OleDbDataAdapter(strsql, conSoft)
            ' The table name given to Fill is the name looked up below. The two must match, or
            ' Tables returns Nothing and the Rows access throws into the Catch.
            da.Fill(ds, "tblRemarks")
            If ds.Tables("tblRemarks").Rows.Count > 0 Then
                dr = ds.Tables("tblRemarks").Rows(0)
                ' dr!Remarks is late-bound access to the column named Remarks, and ToString turns
                ' a DBNull value into an empty string. A row with a null remark therefore clears
                ' the box, just as a missing row does.
                Remarks = dr!Remarks.ToString
                ds.Dispose()
            Else
                Remarks = ""
            End If

        Catch ex As Exception
            ' Inside a Visual Basic Catch block the Err object is set from the caught exception,
            ' so Err.Description carries its message.
            MsgBox(Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Uses the same query pattern as loadRemarks, but writes column One of the first row straight
    ''' into txtRemarks1 instead of the Remarks field. It clears the box when no row comes back, and
    ''' on an exception it shows a message and leaves the box as it was.
    ''' </summary>
    Private Sub loadRemarks1(ByVal strsql As String)
        Try
            Dim da As OleDb.OleDbDataAdapter
            Dim ds As New DataSet
            Dim dr As DataRow
            ds.Clear()
            da = New OleDb.OleDbDataAdapter(strsql, conSoft)
            da.Fill(ds, "tblRemarks")
            If ds.Tables("tblRemarks").Rows.Count > 0 Then
                dr = ds.Tables("tblRemarks").Rows(0)
                ' As in loadRemarks, a DBNull in column One becomes an empty string through
                ' ToString.
                txtRemarks1.Text = dr!One.ToString
                ds.Dispose()
            Else
                txtRemarks1.Text = ""
            End If

        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
#Region "combo Boxes Tab Navigation Urine"
    ''' <summary>
    ''' Opening the list when focus arrives means that when an Enter handler below moves focus here,
    ''' the choices are shown at once. The same happens when focus comes by Tab or a mouse click.
    ''' </summary>
    Private Sub cboColour_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboColour.GotFocus
        cboColour.DroppedDown = True
    End Sub

    Private Sub cboConsistency_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboConsistency.GotFocus
        cboConsistency.DroppedDown = True
    End Sub
    Private Sub cboSadiments_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSadiments.GotFocus
        cboSadiments.DroppedDown = True
    End Sub
    Private Sub cboReaction_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboReaction.GotFocus
        cboReaction.DroppedDown = True
    End Sub
    Private Sub cboSugar_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSugar.GotFocus
        cboSugar.DroppedDown = True
    End Sub
    Private Sub cboAlbumen_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAlbumen.GotFocus
        cboAlbumen.DroppedDown = True
    End Sub
    Private Sub cboPhosphates_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPhosphates.GotFocus
        cboPhosphates.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Urine chain: cboColour moves to cboConsistency, which in turn hands off to the text box
    ''' txtSpGravity.
    ''' </summary>
    Private Sub cboColour_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboColour.KeyDown
        ' Only Enter moves focus. Other keys, arrows included, keep the combo's normal behaviour,
        ' and the Enter itself is not marked handled here.
        If e.KeyCode = Keys.Enter Then
            cboConsistency.Focus()
        End If
    End Sub
    ''' <summary>
    ''' cboSadiments starts a second urine chain: cboReaction, cboSugar, cboAlbumen and
    ''' cboPhosphates, then on into cboAcetoneBodies in the bile section further down.
    ''' </summary>
    Private Sub cboSadiments_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSadiments.KeyDown

        If e.KeyCode = Keys.Enter Then
            cboReaction.Focus()

        End If
    End Sub
    Private Sub cboReaction_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboReaction.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboSugar.Focus()
        End If
    End Sub
    Private Sub cboSugar_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSugar.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboAlbumen.Focus()
        End If
    End Sub
    Private Sub cboAlbumen_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAlbumen.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboPhosphates.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Focus crosses here from this region into the bile handlers, so reordering either region
    ''' means editing the Focus target in this handler.
    ''' </summary>
    Private Sub cboPhosphates_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboPhosphates.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboAcetoneBodies.Focus()
        End If
    End Sub
    ''' <summary>
    ''' The chain leaves the combos here for txtSpGravity instead of going on to cboSadiments.
    ''' </summary>
    Private Sub cboConsistency_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboConsistency.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtSpGravity.Focus()
        End If
    End Sub
#End Region

#Region "Seminal Fluid Combo Tab Naviagation"
    ''' <summary>
    ''' cboCellular, cboGranular and cboHyaline form one Enter chain that ends at txtOthers4, and
    ''' each opens its list on focus.
    ''' </summary>
    Private Sub cboCellular_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCellular.GotFocus
        cboCellular.DroppedDown = True
    End Sub
    Private Sub cboCellular_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCellular.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboGranular.Focus()
        End If
    End Sub

    Private Sub cboGranular_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGranular.GotFocus
        cboGranular.DroppedDown = True
    End Sub
    Private Sub cboGranular_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboGranular.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboHyaline.Focus()
        End If
    End Sub
    Private Sub cboHyaline_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHyaline.GotFocus
        cboHyaline.DroppedDown = True
    End Sub
    ''' <summary>
    ''' The last seminal combo passes focus to a text box, so the automatic list opening stops at
    ''' this point.
    ''' </summary>
    Private Sub cboHyaline_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboHyaline.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtOthers4.Focus()
        End If
    End Sub
#End Region

#Region "Stool "
    ''' <summary>
    ''' Stool combos open their lists on focus like the urine ones.
    ''' </summary>
    Private Sub cboReaction2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboReaction2.GotFocus
        cboReaction2.DroppedDown = True
    End Sub
    Private Sub txtReaction2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs)
        If e.KeyCode = Keys.Enter Then

            txtTotalCount.Focus()
        End If
    End Sub
    Private Sub cboNaked_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboNaked.GotFocus
        cboNaked.DroppedDown = True
    End Sub

    Private Sub cboConsistency2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboConsistency2.GotFocus
        cboConsistency2.DroppedDown = True
    End Sub
    Private Sub cboEntamoeba_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboEntamoeba.GotFocus
        cboEntamoeba.DroppedDown = True
    End Sub
    Private Sub cboGiardia_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboGiardia.GotFocus
        cboGiardia.DroppedDown = True
    End Sub
    Private Sub cboHook_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboHook.GotFocus
        cboHook.DroppedDown = True
    End Sub
    Private Sub cboRound_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRound.GotFocus
        cboRound.DroppedDown = True
    End Sub
    Private Sub cboThread_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboThread.GotFocus
        cboThread.DroppedDown = True
    End Sub
    Private Sub cboTape_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTape.GotFocus
        cboTape.DroppedDown = True
    End Sub
    Private Sub cboCellularElements_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCellularElements.GotFocus
        cboCellularElements.DroppedDown = True
    End Sub
    Private Sub cboOthers_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOthers.GotFocus
        cboOthers.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Middle of the first stool chain: cboNaked, cboConsistency2, cboReaction2, cboEntamoeba,
    ''' cboGiardia, then the text box txtOthers.
    ''' </summary>
    Private Sub cboReaction2_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboReaction2.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboEntamoeba.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter on cboOthers saves the record directly. It passes the form as sender and the
    ''' KeyEventArgs as the EventArgs, so cmdSave_Click_1 receives the form, not a button, as it
    ''' also does from cmdSave_Click.
    ''' </summary>
    Private Sub cboOthers_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboOthers.KeyDown
        If e.KeyCode = Keys.Enter Then
            Call cmdSave_Click_1(Me, e)
        End If
    End Sub
    ''' <summary>
    ''' cboCellularElements leads to cboOthers, whose Enter then triggers the save.
    ''' </summary>
    Private Sub cboCellularElements_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCellularElements.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboOthers.Focus()
        End If
    End Sub
    ''' <summary>
    ''' cboNaked opens the first stool chain, which runs through cboConsistency2 and cboReaction2 to
    ''' the parasite combos.
    ''' </summary>
    Private Sub cboNaked_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboNaked.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboConsistency2.Focus()
        End If
    End Sub

    Private Sub cboTape_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboTape.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtOthers2.Focus()
        End If
    End Sub
    Private Sub cboThread_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboThread.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboTape.Focus()
        End If
    End Sub
    Private Sub cboRound_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboRound.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboThread.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Second stool chain: cboHook, cboRound, cboThread, cboTape, then the text box txtOthers2.
    ''' </summary>
    Private Sub cboHook_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboHook.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboRound.Focus()
        End If
    End Sub
    ''' <summary>
    ''' cboGiardia ends the first stool chain at txtOthers, not at cboHook, so the two chains are
    ''' joined only by whatever that text box does.
    ''' </summary>
    Private Sub cboGiardia_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboGiardia.KeyDown

        If e.KeyCode = Keys.Enter Then
            txtOthers.Focus()
        End If
    End Sub
    Private Sub cboEntamoeba_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboEntamoeba.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboGiardia.Focus()
        End If
    End Sub
    Private Sub cboConsistency2_KeyDown1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboConsistency2.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboReaction2.Focus()
        End If
    End Sub

#End Region

#Region "Click Event"
    ''' <summary>
    ''' Enter in the delivery date and time box moves focus to cboDoctor.
    ''' </summary>
    Private Sub txtDelivaryDateTime_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtDelivaryDateTime.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboDoctor.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Chooses the print routine from cboPrint.Text, and text that matches none of the listed
    ''' captions prints nothing. SEMINAL and SEMINAL-2 both go to PrintSeminalFluid, and Culture
    ''' goes to PrintDrug. This method has no Handles clause and is reached through
    ''' cmdPrint3_Click_1.
    ''' </summary>
    Private Sub cmdPrint3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If cboPrint.Text = "URINE" Then
            Call PrintUrine()
        ElseIf cboPrint.Text = "Culture" Then
            Call PrintDrug()
        ElseIf cboPrint.Text = "SEMINAL" Then
            Call PrintSeminalFluid()
        ElseIf cboPrint.Text = "SEMINAL-2" Then
            Call PrintSeminalFluid()
        ElseIf cboPrint.Text = "STOOL" Then
            Call PrintStool()
        ElseIf cboPrint.Text = "CBC" Then
            Call PrintCBC()
        ElseIf cboPrint.Text = "Body Fluid" Then
            Call PrintBodyFluid()
        ElseIf cboPrint.Text = "PAP" Then
            Call PrintPAP()
        ElseIf cboPrint.Text = "FNAC" Then
            Call PrintFNAC()
        ElseIf cboPrint.Text = "24 Hrs" Then
            Call Print24Hrs()
        End If

    End Sub

    ''' <summary>
    ''' The print choice list opens on focus, so the report type can be picked with the arrow keys
    ''' right away.
    ''' </summary>
    Private Sub cboPrint_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboPrint.GotFocus
        cboPrint.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Puts the buttons back in browse mode. Add, modify and cancel are hidden, cmdOk is disabled,
    ''' and new, print, update, delete and the four navigation buttons are enabled again.
    ''' </summary>
    Private Sub cmdOut_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOut.Click

        cmdAdd.Visible = False
        cmdModify.Visible = False
        cmdCancel.Visible = False

        cmdNew.Enabled = True
        CmdPrint.Enabled = True
        cmdUpdate.Enabled = True
        cmdDelete.Enabled = True
        cmdOk.Enabled = False
        cmdFirst.Enabled = True
        cmdPrev.Enabled = True
        cmdNext.Enabled = True
        cmdLast.Enabled = True
        ' flagGridClick is form-level state set back to True here. Other handlers that test it
        ' will see this value after cmdOut is clicked.
        flagGridClick = True
    End Sub

    ''' <summary>
    ''' Saving runs before printing. The dispatch in cmdPrint3_Click therefore starts only after
    ''' cmdSave_Click_1 has returned, and both calls get Me as sender.
    ''' </summary>
    Private Sub cmdPrint3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint3.Click
        Call cmdSave_Click_1(Me, e)
        Call cmdPrint3_Click(Me, e)
    End Sub

    ''' <summary>
    ''' Forwards to cmdClose2_Click1 with the form as sender, so closing logic lives in that method.
    ''' </summary>
    Private Sub cmdClose2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose2.Click
        Call cmdClose2_Click1(Me, e)
    End Sub
    ''' <summary>
    ''' Forwards the button click to cmdSave_Click_1, the same save that cboOthers and cmdPrint3
    ''' call, passing Me as sender.
    ''' </summary>
    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        Call cmdSave_Click_1(Me, e)
    End Sub
#End Region

#Region "combo Boxes Tab Navigation Urine (Bile)"
    Private Sub cboAcetoneBodies_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboAcetoneBodies.GotFocus
        cboAcetoneBodies.DroppedDown = True
    End Sub
    Private Sub cboBilePigment_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBilePigment.GotFocus
        cboBilePigment.DroppedDown = True
    End Sub
    Private Sub cboBileSalt_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboBileSalt.GotFocus
        cboBileSalt.DroppedDown = True
    End Sub
    Private Sub cboUrobilinogen_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUrobilinogen.GotFocus
        cboUrobilinogen.DroppedDown = True
    End Sub
    ''' <summary>
    ''' cboUrobilinogen ends the bile chain and passes focus to the text box txtErythocytes.
    ''' </summary>
    Private Sub cboUrobilinogen_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboUrobilinogen.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtErythocytes.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Bile chain order comes from these Focus calls: cboAcetoneBodies, cboBileSalt,
    ''' cboBilePigment, cboUrobilinogen. Bile salt therefore comes before bile pigment, whatever
    ''' order the handlers sit in.
    ''' </summary>
    Private Sub cboAcetoneBodies_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboAcetoneBodies.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboBileSalt.Focus()
        End If
    End Sub
    Private Sub cboBilePigment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboBilePigment.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboUrobilinogen.Focus()
        End If
    End Sub
    Private Sub cboBileSalt_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboBileSalt.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboBilePigment.Focus()
        End If
    End Sub
#End Region

#Region "Urine"

    Private Sub cboCrystals_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboCrystals.GotFocus
        cboCrystals.DroppedDown = True
    End Sub
    ''' <summary>
    ''' Enter on cboCrystals moves focus to cboHCG.
    ''' </summary>
    Private Sub cboCrystals_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboCrystals.KeyDown
        If e.KeyCode = Keys.Enter Then
            cboHCG.Focus()
        End If
    End Sub
#End Region

    Private Sub cboReaction3_GiveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs) Handles cboReaction3.GiveFeedback

    End Sub
    ''' <summary>
    ''' cboReaction3 opens on focus, and Enter sends it to txtTotalCount.
    ''' </summary>
    Private Sub cboReaction3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboReaction3.GotFocus
        cboReaction3.DroppedDown = True
    End Sub
    Private Sub cboReaction3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboReaction3.KeyDown
        If e.KeyCode = Keys.Enter Then
            txtTotalCount.Focus()
        End If
    End Sub

    Private Sub PanelStool_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelStool.Paint

    End Sub

    Private Sub PanelUrine_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub PanelSeminalFluid_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Label63_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label63.Click

    End Sub

    Private Sub cbo5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbo5.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' The numbered combos cbo1 onward open their list on focus and, on Enter, branch on their
    ''' current text.
    ''' </summary>
    Private Sub cbo1_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo1.GotFocus
        cbo1.DroppedDown = True
    End Sub

    ''' <summary>
    ''' A combo showing exactly (S) sends focus to its paired text box, e.g. cbo1 to txtR1, so a
    ''' value can be typed there. Any other text, empty included, skips ahead to the next numbered
    ''' combo, e.g. cbo1 to cbo2.
    ''' </summary>
    Private Sub cbo1_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo1.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cbo1.Text = "(S)" Then
                txtR1.Focus()
            Else
                cbo2.Focus()
            End If
        End If
    End Sub

    Private Sub cbo2_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo2.GotFocus
        cbo2.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Same rule for cbo2: (S) goes to txtR2, and anything else goes to cbo3.
    ''' </summary>
    Private Sub cbo2_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo2.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cbo2.Text = "(S)" Then
                txtR2.Focus()
            Else
                cbo3.Focus()
            End If
        End If
    End Sub

    Private Sub cbo3_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo3.GotFocus
        cbo3.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Same rule for cbo3: (S) goes to txtR3, and anything else goes to cbo4.
    ''' </summary>
    Private Sub cbo3_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo3.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cbo3.Text = "(S)" Then
                txtR3.Focus()
            Else
                cbo4.Focus()
            End If
        End If
    End Sub

    Private Sub cbo4_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo4.GotFocus
        cbo4.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Same rule for cbo4: (S) goes to txtR4, and anything else goes to cbo5.
    ''' </summary>
    Private Sub cbo4_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo4.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cbo4.Text = "(S)" Then
                txtR4.Focus()
            Else
                cbo5.Focus()
            End If
        End If
    End Sub

    Private Sub cbo5_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo5.GotFocus
        cbo5.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Same rule for cbo5: (S) goes to txtR5, and anything else goes to cbo6.
    ''' </summary>
    Private Sub cbo5_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo5.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cbo5.Text = "(S)" Then
                txtR5.Focus()
            Else
                cbo6.Focus()
            End If
        End If
    End Sub

    Private Sub cbo6_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo6.GotFocus
        cbo6.DroppedDown = True
    End Sub

    Private Sub cbo6_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo6.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cbo6.Text = "(S)" Then
                txtR6.Focus()
            Else
                cbo7.Focus()
            End If
        End If
    End Sub

    Private Sub cbo7_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo7.GotFocus
        cbo7.DroppedDown = True
    End Sub

    Private Sub cbo7_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo7.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cbo7.Text = "(S)" Then
                txtR7.Focus()
            Else
                cbo8.Focus()
            End If
        End If
    End Sub

    Private Sub cbo8_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo8.GotFocus
        cbo8.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Same rule for cbo8: (S) goes to txtR8, and anything else goes to cbo9.
    ''' </summary>
    Private Sub cbo8_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo8.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cbo8.Text = "(S)" Then
                txtR8.Focus()
            Else
                cbo9.Focus()
            End If
        End If
    End Sub
    Private Sub cbo10_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo10.GotFocus
        cbo10.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Same rule for cbo10: (S) goes to txtR10, and anything else goes to cbo11.
    ''' </summary>
    Private Sub cbo10_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo10.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cbo10.Text = "(S)" Then
                txtR10.Focus()
            Else
                cbo11.Focus()
            End If
        End If
    End Sub

    Private Sub cbo11_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo11.GotFocus
        cbo11.DroppedDown = True
    End Sub

    Private Sub cbo11_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo11.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cbo11.Text = "(S)" Then
                txtR11.Focus()
            Else
                cbo12.Focus()
            End If
        End If
    End Sub

    Private Sub cbo12_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo12.GotFocus
        cbo12.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Same rule for cbo12: (S) goes to txtR12, and anything else goes to cbo13.
    ''' </summary>
    Private Sub cbo12_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo12.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cbo12.Text = "(S)" Then
                txtR12.Focus()
            Else
                cbo13.Focus()
            End If
        End If
    End Sub

    Private Sub cbo13_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo13.GotFocus
        cbo13.DroppedDown = True
    End Sub

    Private Sub cbo13_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo13.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cbo13.Text = "(S)" Then
                txtR13.Focus()
            Else
                cbo14.Focus()
            End If
        End If
    End Sub

    Private Sub cbo14_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo14.GotFocus
        cbo14.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Same rule for cbo14: (S) goes to txtR14, and anything else goes to cbo15.
    ''' </summary>
    Private Sub cbo14_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo14.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cbo14.Text = "(S)" Then
                txtR14.Focus()
            Else
                cbo15.Focus()
            End If
        End If
    End Sub

    Private Sub cbo15_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo15.GotFocus
        cbo15.DroppedDown = True
    End Sub

    ''' <summary>
    ''' cbo15 follows the same rule. (S) goes to txtR15, and anything else goes to cbo16, which only
    ''' opens its list on focus.
    ''' </summary>
    Private Sub cbo15_KeyDown(ByVal Snder As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo15.KeyDown
        If e.KeyCode = Keys.Enter Then
            If cbo15.Text = "(S)" Then
                txtR15.Focus()
            Else
                cbo16.Focus()
            End If
        End If
    End Sub

    Private Sub cbo16_GotFocus(ByVal Snder As Object, ByVal e As System.EventArgs) Handles cbo16.GotFocus
        cbo16.DroppedDown = True
    End Sub

End Class
