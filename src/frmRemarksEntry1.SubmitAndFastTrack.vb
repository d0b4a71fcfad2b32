' Handles saving of per-student remark entries on this form. Entry numbers come from the highest
' EntryNo already stored. Submit writes the student's details and sixteen remark slots into the
' tblMarks6 row keyed by admission number, creating that row first if it is missing. When
' flagInsert and flagFastTrack are both set, a save moves straight on to the next roll number that
' exists in the same class and section. loadindividual fills the sixteen lblRH labels and
' fillGrade fills the sixteen grade and description combo pairs, and Submit later reads those same
' controls. Every method shares the strQuery field and the conSoft connection, and all SQL is
' built as text with SqlText escaping quoted values.
Imports System.Data.OleDb
Partial Public Class frmRemarksEntry1
    Inherits Form

    'Sub to find out the last Record No and display on to the text entry
    Private Sub MaxCode()
        ' The query goes into the shared strQuery field rather than a local, so it overwrites
        ' whatever another method last left there.
        strQuery = "Select max(EntryNo) from tblMarks "

        Dim ds As New DataSet
        Dim cmd As New OleDbCommand(strQuery, conSoft)
        Dim da As New OleDbDataAdapter(cmd)
        da.Fill(ds)
        ' ExecuteScalar needs conSoft to be open already, because Fill only opens and closes the
        ' connection itself when it is closed. On an empty table the maximum comes back as DBNull,
        ' and the box is then left blank.
        txtEntryNo.Text = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
    End Sub

    ''' <summary>
    ''' Works out the next entry number, writes it into txtEntryNo and also returns it. FastTrack
    ''' ignores the return value and relies only on the text box being updated.
    ''' </summary>
    Private Function AutoCode() As String

        strQuery = "Select max(EntryNo) from tblMarks1 "
        Dim maxCode As String
        Dim ds As New DataSet
        Dim cmd As New OleDbCommand(strQuery, conSoft)
        Dim da As New OleDbDataAdapter(cmd)
        da.Fill(ds)
        ' When tblMarks1 has no rows, the DBNull maximum becomes "", and that selects the
        ' starting-number branch below.
        maxCode = IIf(IsDBNull(cmd.ExecuteScalar), "", cmd.ExecuteScalar)
        If maxCode = "" Then


            ' The first number in an empty table is always "E" followed by seven digits ending in
            ' 1.
            txtEntryNo.Text = "E0000001"

        Else


            Dim var As String = maxCode
            Dim res As String
            ' Drops the leading letter and keeps the rest. For example, "E0000041" gives
            ' "0000041", which converts to 41, so R becomes 42. Any non-numeric remainder makes
            ' the conversion throw.
            res = Mid(var, 2, var.Length)
            Dim R As Integer = res + 1

            ' The "0000007" pattern pads to at least seven digits, so 42 becomes "0000042" and the
            ' result is "E0000042". A value past 9999999 just grows to eight digits rather than
            ' wrapping.
            res = Format(CInt(R), "0000000")

            txtEntryNo.Text = "E" & res

        End If
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        Return txtEntryNo.Text()
    End Function

    ''' <summary>
    ''' Doubles every single quote so a value can sit inside a '...' SQL literal. For example,
    ''' "it's" becomes "it''s", which the database reads back as it's.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' Saves the form to tblMarks6 in two steps. First it makes sure a row exists for the admission
    ''' number, then it overwrites that row's fields for the chosen term. An empty admission number
    ''' stops it before any database call.
    ''' </summary>
    Private Sub Submit()
        Dim exam As String
        Try

            If txtAdmNo.Text = "" Then
                MsgBox("Please enter Admission No.")
                txtAdmNo.Focus()
                Exit Sub

            End If

            ' Inserting a bare row first means the UPDATE below always finds a row to change. A
            ' student seen before keeps their existing row, so no duplicate Id is created.
            If isidexist("select count(Id) from tblMarks6 where  Id = '" & SqlText(txtAdmNo.Text) & "' ") = False Then
                strQuery = "insert into tblMarks6(Id,Name6,Class6,Sec6,Roll6) values('" & SqlText(txtAdmNo.Text) & "','" & SqlText(txtName.Text) & "','" & SqlText(cboClass.Text) & "','" & SqlText(cboSection.Text) & "','" & SqlText(txtRollNo.Text) & "')"
                getSQLResult(strQuery, False)
            End If

            ' Only the exact text "Term - I" maps to T1. Any other value, including an empty box,
            ' is saved under the T2 columns.
            If cboExamType.Text = "Term - I" Then
                exam = "T1"

            Else

                exam = "T2"

            End If
            If cboExamType.Text = "Term - I" Then
                strQuery = "Update tblMarks6 set Name6='" & SqlText(txtName.Text) & "',Class6='" & SqlText(cboClass.Text) & "',Sec6='" & SqlText(cboSection.Text) & "',Roll6='" & SqlText(txtRollNo.Text) & "',RH1" & exam & "='" & SqlText(lblRH1.Text) & "' ,RD1" & exam & "='" & SqlText(cboRD1.Text) & "',RG1" & exam & "='" & SqlText(cboR1.Text) & "',RH2" & exam & "='" & SqlText(lblRH2.Text) & "' ,RD2" & exam & "='" & SqlText(cboRD2.Text) & "',RG2" & exam & "='" & SqlText(cboR2.Text) & "',RH3" & exam & "='" & SqlText(lblRH3.Text) & "' ,RD3" & exam & "='" & SqlText(cboRD3.Text) & "',RG3" & exam & "='" & SqlText(cboR3.Text) & "', RH4" & exam & "='" & SqlText(lblRH4.Text) & "' ,RD4" & exam & "='" & SqlText(cboRD4.Text) & "',RG4" & exam & "='" & SqlText(cboR4.Text) & "',RH5" & exam & "='" & SqlText(lblRH5.Text) & "' ,RD5" & exam & "='" & SqlText(cboRD5.Text) & "',RG5" & exam & "='" & SqlText(cboR5.Text) & "',RH6" & exam & "='" & SqlText(lblRH6.Text) & "' ,RD6" & exam & "='" & SqlText(cboRD6.Text) & "',RG6" & exam & "='" & SqlText(cboR6.Text) & "', RH7" & exam & "='" & SqlText(lblRH7.Text) & "' ,RD7" & exam & "='" & SqlText(cboRD7.Text) & "',RG7" & exam & "='" & SqlText(cboR7.Text) & "',RH8" & exam & "='" & SqlText(lblRH8.Text) & "' ,RD8" & exam & "='" & SqlText(cboRD8.Text) & "',RG8" & exam & "='" & SqlText(cboR8.Text) & "',RH9" & exam & "='" & SqlText(lblRH9.Text) & "' ,RD9" & exam & "='" & SqlText(cboRD9.Text) & "',RG9" & exam & "='" & SqlText(cboR9.Text) & "',RH10" & exam & "='" & SqlText(lblRH10.Text) & "' ,RD10" & exam & "='" & SqlText(cboRD10.Text) & "',RG10" & exam & "='" & SqlText(cboR10.Text) & "',RH11" & exam & "='" & SqlText(lblRH11.Text) & "' ,RD11" & exam & "='" & SqlText(cboRD11.Text) & "',RG11" & exam & "='" & SqlText(cboR11.Text) & "',RH12" & exam & "='" & SqlText(lblRH12.Text) & "' ,RD12" & exam & "='" & SqlText(cboRD12.Text) & "',RG12" & exam & "='" & SqlText(cboR12.Text) & "',RH13" & exam & "='" & SqlText(lblRH13.Text) & "' ,RD13" & exam & "='" & SqlText(cboRD13.Text) & "',RG13" & exam & "='" & SqlText(cboR13.Text) & "',RH14" & exam & "='" & SqlText(lblRH14.Text) & "' ,RD14" & exam & "='" & SqlText(cboRD14.Text) & "',RG14" & exam & "='" & SqlText(cboR14.Text) & "',RH15" & exam & "='" & SqlText(lblRH15.Text) & "' ,RD15" & exam & "='" & SqlText(cboRD15.Text) & "',RG15" & exam & "='" & SqlText(cboR15.Text) & "',RH16" & exam & "='" & SqlText(lblRH16.Text) & "' ,RD16" & exam & "='" & SqlText(cboRD16.Text) & "',RG16" & exam & "='" & SqlText(cboR16.Text) & "'   where Id='" & SqlText(txtAdmNo.Text) & "'  "

            Else
                ' This branch writes only the RD and RG columns for slots 1 to 16, so any RH
                ' values already stored stay as they were.
                strQuery = "Update tblMarks6 set Name6='" & SqlText(txtName.Text) & "',Class6='" & SqlText(cboClass.Text) & "',Sec6='" & SqlText(cboSection.Text) & "',Roll6='" & SqlText(txtRollNo.Text) & "',RD1" & exam & "='" & SqlText(cboRD1.Text) & "',RG1" & exam & "='" & SqlText(cboR1.Text) & "',RD2" & exam & "='" & SqlText(cboRD2.Text) & "',RG2" & exam & "='" & SqlText(cboR2.Text) & "',RD3" & exam & "='" & SqlText(cboRD3.Text) & "',RG3" & exam & "='" & SqlText(cboR3.Text) & "',RD4" & exam & "='" & SqlText(cboRD4.Text) & "',RG4" & exam & "='" & SqlText(cboR4.Text) & "',RD5" & exam & "='" & SqlText(cboRD5.Text) & "',RG5" & exam & "='" & SqlText(cboR5.Text) & "',RD6" & exam & "='" & SqlText(cboRD6.Text) & "',RG6" & exam & "='" & SqlText(cboR6.Text) & "',RD7" & exam & "='" & SqlText(cboRD7.Text) & "',RG7" & exam & "='" & SqlText(cboR7.Text) & "',RD8" & exam & "='" & SqlText(cboRD8.Text) & "',RG8" & exam & "='" & SqlText(cboR8.Text) & "',RD9" & exam & "='" & SqlText(cboRD9.Text) & "',RG9" & exam & "='" & SqlText(cboR9.Text) & "',RD10" & exam & "='" & SqlText(cboRD10.Text) & "',RG10" & exam & "='" & SqlText(cboR10.Text) & "',RD11" & exam & "='" & SqlText(cboRD11.Text) & "',RG11" & exam & "='" & SqlText(cboR11.Text) & "',RD12" & exam & "='" & SqlText(cboRD12.Text) & "',RG12" & exam & "='" & SqlText(cboR12.Text) & "',RD13" & exam & "='" & SqlText(cboRD13.Text) & "',RG13" & exam & "='" & SqlText(cboR13.Text) & "',RD14" & exam & "='" & SqlText(cboRD14.Text) & "',RG14" & exam & "='" & SqlText(cboR14.Text) & "',RD15" & exam & "='" & SqlText(cboRD15.Text) & "',RG15" & exam & "='" & SqlText(cboR15.Text) & "',RD16" & exam & "='" & SqlText(cboRD16.Text) & "',RG16" & exam & "='" & SqlText(cboR16.Text) & "'   where Id='" & SqlText(txtAdmNo.Text) & "'  "

            End If

            getSQLResult(strQuery, False)

            ' The buttons are switched only after the update call returns. If an exception occurs
            ' they keep their previous state, because control jumps straight to the Catch.
            cmdNew.Enabled = True
            cmdExit.Enabled = True
            cmdSubmit.Enabled = False
            ' The success message and fast-tracking depend on flagInsert, which FastTrack itself
            ' sets back to True for the next student.
            If flagInsert Then
                lblMsg.Text = "Save Successfully."
                If flagFastTrack = True Then
                    FastTrack()


                Else
                    cmdNew.Focus()

                End If
            End If


            Panel2.Visible = False
        Catch ex As Exception
            ' Any failure from validation onward, including database errors, only shows the
            ' message, and Panel2 stays visible.
            MsgBox(ex.Message)

        End Try


    End Sub

    ''' <summary>
    ''' Looks for the next student in the same class and section by trying roll numbers one after
    ''' another, up to four past the current one. For example, current roll 12 tries 13, then 14, 15
    ''' and 16, and stops at the first that exists in tblAdm.
    ''' </summary>
    Private Sub FastTrack()

        ' Val turns an empty or non-numeric roll box into 0, so in that case the search starts at
        ' roll 1.
        Dim Roll As String = Val(txtRollNo.Text) + 1

        ' Holds the class text, not the section.
        Dim sec As String = cboClass.Text

        ' RollNo is compared without quotes, so it is matched as a number. Class and Section1 are
        ' matched as escaped text.
        If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & Roll & " ") = True Then

            loadName("Select *from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & Roll & "")

            ' Called only for its effect of putting a fresh entry number in txtEntryNo before the
            ' next student's data is entered.
            AutoCode()
            flagInsert = True

            txtMarks.Text = ""

            lblMsg.Text = ""
            ' Focus goes to the first grade box so entry for the found student can start right
            ' away.
            cboR1.Focus()

        Else


            ' Roll holds a string, so Val converts it back before adding 1. The result is stored
            ' again as text for the next query.
            Roll = Val(Roll) + 1
            If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & Roll & " ") = True Then

                loadName("Select *from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & Roll & "")

                AutoCode()
                flagInsert = True

                txtMarks.Text = ""

                lblMsg.Text = ""
                cboR1.Focus()


            Else


                ' Third candidate, three past the original roll.
                Roll = Val(Roll) + 1
                If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & Roll & " ") = True Then

                    loadName("Select *from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & Roll & "")

                    AutoCode()
                    flagInsert = True

                    txtMarks.Text = ""

                    lblMsg.Text = ""
                    cboR1.Focus()


                Else


                    ' Fourth and last candidate. Past this point the search gives up.
                    Roll = Val(Roll) + 1
                    If isidexist("select count(Id) from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & Roll & " ") = True Then

                        loadName("Select *from tblAdm where Class='" & SqlText(cboClass.Text) & "'  and Section1='" & SqlText(cboSection.Text) & "' and RollNo = " & Roll & "")

                        AutoCode()
                        flagInsert = True

                        txtMarks.Text = ""

                        lblMsg.Text = ""
                        cboR1.Focus()


                    Else

                        ' No student was found at any of the four following roll numbers.
                        MsgBox("Next RollNo does not exit of this Class.")

                        ' Even when no student is found, a new entry number is generated and
                        ' flagInsert is set, so the form is ready for manual entry.
                        AutoCode()

                        flagInsert = True


                        ' Clears the student fields but keeps class and section, and puts focus on
                        ' the section box so a different group can be picked.
                        txtAdmNo.Text = ""
                        txtName.Text = ""
                        txtRollNo.Text = ""
                        txtMarks.Text = ""
                        cboSection.Focus()


                    End If


                End If

            End If



        End If

    End Sub

    ''' <summary>
    ''' Runs the given query and copies columns RMK1 to RMK16 of its first row into lblRH1 to
    ''' lblRH16. Submit later saves these labels into the RH columns for Term I. Any rows after the
    ''' first are ignored.
    ''' </summary>
    Private Sub loadindividual(ByVal strsql As String)
        Try

            Dim ds As New DataSet
            Dim dr As DataRow
            ds.Clear()

            Dim da As New OleDbDataAdapter(strsql, conSoft)
            ' The table name "tblRemarks" is just the DataSet key that the lookups below rely on,
            ' whatever table strsql actually reads.
            da.Fill(ds, "tblRemarks")


            If ds.Tables("tblRemarks").Rows.Count > 0 Then

                dr = ds.Tables("tblRemarks").Rows(0)
                ' ToString turns a DBNull column into "", so a missing remark shows as blank
                ' rather than raising an error.
                lblRH1.Text = dr.Item("RMK1").ToString
                lblRH2.Text = dr.Item("RMK2").ToString
                lblRH3.Text = dr.Item("RMK3").ToString
                lblRH4.Text = dr.Item("RMK4").ToString
                lblRH5.Text = dr.Item("RMK5").ToString
                lblRH6.Text = dr.Item("RMK6").ToString
                lblRH7.Text = dr.Item("RMK7").ToString
                lblRH8.Text = dr.Item("RMK8").ToString
                lblRH9.Text = dr.Item("RMK9").ToString
                lblRH10.Text = dr.Item("RMK10").ToString
                lblRH11.Text = dr.Item("RMK11").ToString
                lblRH12.Text = dr.Item("RMK12").ToString
                lblRH13.Text = dr.Item("RMK13").ToString
                lblRH14.Text = dr.Item("RMK14").ToString
                lblRH15.Text = dr.Item("RMK15").ToString
                lblRH16.Text = dr.Item("RMK16").ToString
                da.Dispose()
                ds.Dispose()
            Else
                ' With no matching row every heading is blanked, so labels from a previous lookup
                ' don't carry over.
                lblRH1.Text = ""
                lblRH2.Text = ""
                lblRH3.Text = ""
                lblRH4.Text = ""
                lblRH5.Text = ""
                lblRH6.Text = ""
                lblRH7.Text = ""
                lblRH8.Text = ""
                lblRH9.Text = ""
                lblRH10.Text = ""
                lblRH11.Text = ""
                lblRH12.Text = ""
                lblRH13.Text = ""
                lblRH14.Text = ""
                lblRH15.Text = ""
                lblRH16.Text = ""
            End If
        Catch
            ' Errors, such as a result that lacks any RMK column, are only reported. The labels
            ' filled before the failure keep their new values.
            MsgBox(Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' Prepares the sixteen grade and description combo pairs. Each grade box gets the same fixed
    ''' five grades, and each description box cboRDn gets the tblDescription rows whose Sl equals n.
    ''' </summary>
    Private Sub fillGrade()
        ' All grade lists are cleared first so that calling this again doesn't pile up repeated
        ' grade entries.
        cboR1.Items.Clear()
        cboR2.Items.Clear()
        cboR3.Items.Clear()
        cboR4.Items.Clear()
        cboR5.Items.Clear()
        cboR6.Items.Clear()
        cboR7.Items.Clear()
        cboR8.Items.Clear()
        cboR9.Items.Clear()
        cboR10.Items.Clear()
        cboR11.Items.Clear()
        cboR12.Items.Clear()
        cboR13.Items.Clear()
        cboR14.Items.Clear()
        cboR15.Items.Clear()
        cboR16.Items.Clear()

        ' Grades are added from highest to lowest, A+ down to C, and that is the order the list
        ' shows.
        cboR1.Items.Add("A+")
        cboR1.Items.Add("A")
        cboR1.Items.Add("B+")
        cboR1.Items.Add("B")
        cboR1.Items.Add("C")
        ' Sl is compared as text ('1'), and the rows come back ordered by Id, which sets the order
        ' of the choices.
        FillCombo(cboRD1, conSoft, "select Description from tblDescription  where Sl='1' order by Id", "Description", "")

        cboR2.Items.Add("A+")
        cboR2.Items.Add("A")
        cboR2.Items.Add("B+")
        cboR2.Items.Add("B")
        cboR2.Items.Add("C")
        FillCombo(cboRD2, conSoft, "select Description from tblDescription  where Sl='2' order by Id", "Description", "")

        cboR3.Items.Add("A+")
        cboR3.Items.Add("A")
        cboR3.Items.Add("B+")
        cboR3.Items.Add("B")
        cboR3.Items.Add("C")
        FillCombo(cboRD3, conSoft, "select Description from tblDescription  where Sl='3' order by Id", "Description", "")

        cboR4.Items.Add("A+")
        cboR4.Items.Add("A")
        cboR4.Items.Add("B+")
        cboR4.Items.Add("B")
        cboR4.Items.Add("C")
        FillCombo(cboRD4, conSoft, "select Description from tblDescription  where Sl='4' order by Id", "Description", "")

        cboR5.Items.Add("A+")
        cboR5.Items.Add("A")
        cboR5.Items.Add("B+")
        cboR5.Items.Add("B")
        cboR5.Items.Add("C")
        FillCombo(cboRD5, conSoft, "select Description from tblDescription  where Sl='5' order by Id", "Description", "")

        cboR6.Items.Add("A+")
        cboR6.Items.Add("A")
        cboR6.Items.Add("B+")
        cboR6.Items.Add("B")
        cboR6.Items.Add("C")
        FillCombo(cboRD6, conSoft, "select Description from tblDescription  where Sl='6' order by Id", "Description", "")

        cboR7.Items.Add("A+")
        cboR7.Items.Add("A")
        cboR7.Items.Add("B+")
        cboR7.Items.Add("B")
        cboR7.Items.Add("C")
        FillCombo(cboRD7, conSoft, "select Description from tblDescription  where Sl='7' order by Id", "Description", "")

        cboR8.Items.Add("A+")
        cboR8.Items.Add("A")
        cboR8.Items.Add("B+")
        cboR8.Items.Add("B")
        cboR8.Items.Add("C")
        FillCombo(cboRD8, conSoft, "select Description from tblDescription  where Sl='8' order by Id", "Description", "")

        cboR9.Items.Add("A+")
        cboR9.Items.Add("A")
        cboR9.Items.Add("B+")
        cboR9.Items.Add("B")
        cboR9.Items.Add("C")
        FillCombo(cboRD9, conSoft, "select Description from tblDescription  where Sl='9' order by Id", "Description", "")

        cboR10.Items.Add("A+")
        cboR10.Items.Add("A")
        cboR10.Items.Add("B+")
        cboR10.Items.Add("B")
        cboR10.Items.Add("C")
        FillCombo(cboRD10, conSoft, "select Description from tblDescription  where Sl='10' order by Id", "Description", "")

        cboR11.Items.Add("A+")
        cboR11.Items.Add("A")
        cboR11.Items.Add("B+")
        cboR11.Items.Add("B")
        cboR11.Items.Add("C")
        FillCombo(cboRD11, conSoft, "select Description from tblDescription  where Sl='11' order by Id", "Description", "")

        cboR12.Items.Add("A+")
        cboR12.Items.Add("A")
        cboR12.Items.Add("B+")
        cboR12.Items.Add("B")
        cboR12.Items.Add("C")
        FillCombo(cboRD12, conSoft, "select Description from tblDescription  where Sl='12' order by Id", "Description", "")

        cboR13.Items.Add("A+")
        cboR13.Items.Add("A")
        cboR13.Items.Add("B+")
        cboR13.Items.Add("B")
        cboR13.Items.Add("C")
        FillCombo(cboRD13, conSoft, "select Description from tblDescription  where Sl='13' order by Id", "Description", "")

        cboR14.Items.Add("A+")
        cboR14.Items.Add("A")
        cboR14.Items.Add("B+")
        cboR14.Items.Add("B")
        cboR14.Items.Add("C")
        FillCombo(cboRD14, conSoft, "select Description from tblDescription  where Sl='14' order by Id", "Description", "")

        cboR15.Items.Add("A+")
        cboR15.Items.Add("A")
        cboR15.Items.Add("B+")
        cboR15.Items.Add("B")
        cboR15.Items.Add("C")
        FillCombo(cboRD15, conSoft, "select Description from tblDescription  where Sl='15' order by Id", "Description", "")

        cboR16.Items.Add("A+")
        cboR16.Items.Add("A")
        cboR16.Items.Add("B+")
        cboR16.Items.Add("B")
        cboR16.Items.Add("C")
        FillCombo(cboRD16, conSoft, "select Description from tblDescription  where Sl='16' order by Id", "Description", "")

        ' Blanking the description boxes after every fill leaves each one empty, whatever
        ' FillCombo left showing, so nothing appears chosen until the user picks.
        cboRD1.Text = ""
        cboRD2.Text = ""
        cboRD3.Text = ""
        cboRD4.Text = ""
        cboRD5.Text = ""
        cboRD6.Text = ""
        cboRD7.Text = ""
        cboRD8.Text = ""
        cboRD9.Text = ""
        cboRD10.Text = ""
        cboRD11.Text = ""
        cboRD12.Text = ""
        cboRD13.Text = ""
        cboRD14.Text = ""
        cboRD15.Text = ""
        cboRD16.Text = ""

    End Sub

End Class
