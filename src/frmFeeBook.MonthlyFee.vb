' Computes the fees due for a range of months for one admitted student and fills the fee boxes of
' the form. MonthlyFee first checks the form inputs. It then asks tblFeeStatus whether the
' starting month is already paid and whether any earlier month of the April-to-March year is still
' unpaid. Months are turned into positions 1 to 12, the class fee structure and the student's
' rebate and bus charge are read, and each monthly amount is multiplied by the number of months in
' the range. Shared form fields carry the state: flagExit reports whether the run finished, Mon1,
' Code1 and CodeTo1 hold the month work, and Electric, Medical, Sports and Library supply the
' once-a-year amounts before Total is called.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Management
Imports Microsoft.Office.Interop

Partial Public Class frmFeeBook
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the months chosen in cboM1 (first month) and cboM2 (last month) and calculates
    ''' their fees. Every stop from the month list check onward sets flagExit to True and leaves the
    ''' fee boxes as they were. A complete run ends with flagExit False.
    ''' </summary>
    Private Sub MonthlyFee()
        ' Bus charge per month as read from tblAdm, kept as text and converted with Val when it is
        ' multiplied.
        Dim Bus As String
        ' Rebate per month from tblAdm, subtracted from the tuition fee before the month count is
        ' applied.
        Dim Rebate1 As String

        ' An empty first or last month ends the method silently: no message is shown and flagExit
        ' keeps whatever value it had before.
        If cboM1.Text = "" Then Exit Sub
        If cboM2.Text = "" Then Exit Sub
        ' Without an admission number none of the status queries can match a student, so the user
        ' is told and sent back to that box. flagExit is not set on this path.
        If txtAdmNo.Text = "" Then
            MsgBox("Please enter Admission No.")
            txtAdmNo.Focus()
            Exit Sub
        End If
        ' The class is needed to find the fee structure row further down. Focus goes to the
        ' admission number box rather than the class box, and flagExit is again left unchanged.
        If txtClass.Text = "" Then
            MsgBox("Class of this Candidate is not available.")
            txtAdmNo.Focus()
            Exit Sub
        End If

        ' Single quotes are doubled so the admission number can sit inside the quoted SQL literals
        ' used by every query below.
        Dim admNoSql As String = Replace(txtAdmNo.Text, "'", "''")

        ' Academic year order, starting in April. The position of a name here matches the code
        ' assigned to it further down.
        Dim monthNames() As String = {"Apr", "May", "Jun", "Jul", "Aug", "Sep", "Oct", "Nov", "Dec", "Jan", "Feb", "Mar"}
        ' The start month must be one of these exact names before it is pasted into a column name
        ' such as PaidMay. Any other text stops here, so the next query only ever names one of the
        ' twelve Paid columns.
        If Array.IndexOf(monthNames, cboM1.Text) < 0 Then
            MsgBox("Please verify Months.")
            cboM1.Focus()
            flagExit = True
            Exit Sub
        End If

        ' Counts rows for this student whose Paid column for the start month holds 'Y'. A True
        ' result from isidexist stops the method, so a month already marked paid is not charged
        ' again.
        If ModFunction.isidexist("select count(Paid" + cboM1.Text + ") from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and Paid" + cboM1.Text + "='Y' ") = True Then
            MsgBox("Payment of month has been already received.")
            cboM1.Focus()
            flagExit = True
            Exit Sub
        End If
        ' Mon1 is a form field. From here it holds the start month for the chain of earlier-month
        ' checks.
        Mon1 = cboM1.Text

        ' For each start month, every earlier month from April onward is checked for a stored 'N',
        ' in the order of the academic year, so the message names the earliest outstanding month.
        ' Only the value 'N' blocks; a Paid column holding anything else passes. April has no
        ' branch because nothing comes before it. Example: start month Jul runs three checks, for
        ' Apr, May and Jun.
        If Mon1 = "May" Then
            If ModFunction.isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidApr='N' ") = True Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
        ElseIf Mon1 = "Jun" Then
            ' June needs both April and May clear, checked in that order.
            If ModFunction.isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidApr='N' ") = True Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidMay='N' ") = True Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
        ElseIf Mon1 = "Jul" Then
            ' July adds June to the same two checks, three queries in all.
            If ModFunction.isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidApr='N' ") = True Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidMay='N' ") = True Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJun='N' ") = True Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If

        ElseIf Mon1 = "Aug" Then
            ' August is the fifth month, so four earlier months, Apr to Jul, are each queried
            ' separately; the first unpaid one ends the method.
            If ModFunction.isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidApr='N' ") = True Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidMay='N' ") = True Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJun='N' ") = True Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJul='N' ") = True Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If

        ElseIf Mon1 = "Sep" Then
            ' September checks five months, Apr to Aug.
            If ModFunction.isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidApr='N' ") = True Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidMay='N' ") = True Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJun='N' ") = True Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJul='N' ") = True Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidAug='N' ") = True Then
                MsgBox("Payment of Aug is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If

        ElseIf Mon1 = "Oct" Then
            ' October is the seventh month, so six checks run before it can be charged.
            If ModFunction.isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidApr='N' ") = True Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidMay='N' ") = True Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJun='N' ") = True Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJul='N' ") = True Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidAug='N' ") = True Then
                MsgBox("Payment of Aug is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidSep) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidSep='N' ") = True Then
                MsgBox("Payment of Sep is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If

        ElseIf Mon1 = "Nov" Then
            ' November checks seven months, Apr to Oct.
            If ModFunction.isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidApr='N' ") = True Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidMay='N' ") = True Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJun='N' ") = True Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJul='N' ") = True Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidAug='N' ") = True Then
                MsgBox("Payment of Aug is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidSep) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidSep='N' ") = True Then
                MsgBox("Payment of Sep is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidOct) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidOct='N' ") = True Then
                MsgBox("Payment of Oct is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If

        ElseIf Mon1 = "Dec" Then
            ' December checks eight months, Apr to Nov.
            If ModFunction.isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidApr='N' ") = True Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidMay='N' ") = True Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJun='N' ") = True Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJul='N' ") = True Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidAug='N' ") = True Then
                MsgBox("Payment of Aug is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidSep) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidSep='N' ") = True Then
                MsgBox("Payment of Sep is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidOct) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidOct='N' ") = True Then
                MsgBox("Payment of Oct is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidNov) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidNov='N' ") = True Then
                MsgBox("Payment of Nov is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If

        ElseIf Mon1 = "Jan" Then
            ' January follows December in this year order, so a January payment still requires
            ' April through December to be clear, nine checks in all.
            If ModFunction.isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidApr='N' ") = True Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidMay='N' ") = True Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJun='N' ") = True Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJul='N' ") = True Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidAug='N' ") = True Then
                MsgBox("Payment of Aug is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidSep) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidSep='N' ") = True Then
                MsgBox("Payment of Sep is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidOct) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidOct='N' ") = True Then
                MsgBox("Payment of Oct is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidNov) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidNov='N' ") = True Then
                MsgBox("Payment of Nov is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidDec) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidDec='N' ") = True Then
                MsgBox("Payment of Dec is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If

        ElseIf Mon1 = "Feb" Then
            ' February checks ten months, ending with January.
            If ModFunction.isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidApr='N' ") = True Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidMay='N' ") = True Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJun='N' ") = True Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJul='N' ") = True Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidAug='N' ") = True Then
                MsgBox("Payment of Aug is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidSep) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidSep='N' ") = True Then
                MsgBox("Payment of Sep is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidOct) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidOct='N' ") = True Then
                MsgBox("Payment of Oct is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidNov) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidNov='N' ") = True Then
                MsgBox("Payment of Nov is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidDec) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidDec='N' ") = True Then
                MsgBox("Payment of Dec is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJan) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJan='N' ") = True Then
                MsgBox("Payment of Jan is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If

        ElseIf Mon1 = "Mar" Then
            ' March is the last month of the year, so all eleven earlier months must hold no 'N'
            ' before it can be charged.
            If ModFunction.isidexist("select count(PaidApr) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidApr='N' ") = True Then
                MsgBox("Payment of April is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidMay) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidMay='N' ") = True Then
                MsgBox("Payment of May is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJun) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJun='N' ") = True Then
                MsgBox("Payment of Jun is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJul) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJul='N' ") = True Then
                MsgBox("Payment of Jul is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidAug) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidAug='N' ") = True Then
                MsgBox("Payment of Aug is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidSep) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidSep='N' ") = True Then
                MsgBox("Payment of Sep is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidOct) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidOct='N' ") = True Then
                MsgBox("Payment of Oct is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidNov) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidNov='N' ") = True Then
                MsgBox("Payment of Nov is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidDec) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidDec='N' ") = True Then
                MsgBox("Payment of Dec is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            If ModFunction.isidexist("select count(PaidJan) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidJan='N' ") = True Then
                MsgBox("Payment of Jan is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If
            ' February is the final check. Passing it means no month of the year before March is
            ' marked unpaid.
            If ModFunction.isidexist("select count(PaidFeb) from tblFeeStatus where  AdmNo = '" & admNoSql & "'  and PaidFeb='N' ") = True Then
                MsgBox("Payment of Feb is not clear.")
                cboM1.Focus()
                flagExit = True
                Exit Sub
            End If

        End If

        ' Reloaded from cboM1 before the code mapping; it holds the same value that was checked
        ' above.
        Mon1 = cboM1.Text

        ' Code1 gets the one-based position of the start month in the April-to-March year, stored
        ' as text. For example, Apr is "1", Jan is "10" and Mar is "12".
        If Mon1 = "Apr" Then
            Code1 = "1"
        ElseIf Mon1 = "May" Then
            Code1 = "2"
        ElseIf Mon1 = "Jun" Then
            Code1 = "3"
        ElseIf Mon1 = "Jul" Then
            Code1 = "4"
        ElseIf Mon1 = "Aug" Then
            Code1 = "5"
        ElseIf Mon1 = "Sep" Then
            Code1 = "6"
        ElseIf Mon1 = "Oct" Then
            Code1 = "7"
        ElseIf Mon1 = "Nov" Then
            Code1 = "8"
        ElseIf Mon1 = "Dec" Then
            Code1 = "9"
        ElseIf Mon1 = "Jan" Then
            Code1 = "10"
        ElseIf Mon1 = "Feb" Then
            Code1 = "11"
        ElseIf Mon1 = "Mar" Then
            Code1 = "12"
        End If

        ' Mon1 is reused for the last month, so from here on it no longer holds the start month.
        Mon1 = cboM2.Text

        ' CodeTo1 gets the position of the last month in the same way. It is assigned only when
        ' cboM2 matches one of the twelve names; otherwise this form field keeps the value it
        ' already had.
        If Mon1 = "Apr" Then
            CodeTo1 = "1"
        ElseIf Mon1 = "May" Then
            CodeTo1 = "2"
        ElseIf Mon1 = "Jun" Then
            CodeTo1 = "3"
        ElseIf Mon1 = "Jul" Then
            CodeTo1 = "4"
        ElseIf Mon1 = "Aug" Then
            CodeTo1 = "5"
        ElseIf Mon1 = "Sep" Then
            CodeTo1 = "6"
        ElseIf Mon1 = "Oct" Then
            CodeTo1 = "7"
        ElseIf Mon1 = "Nov" Then
            CodeTo1 = "8"
        ElseIf Mon1 = "Dec" Then
            CodeTo1 = "9"
        ElseIf Mon1 = "Jan" Then
            CodeTo1 = "10"
        ElseIf Mon1 = "Feb" Then
            CodeTo1 = "11"
        ElseIf Mon1 = "Mar" Then
            CodeTo1 = "12"
        End If

        ' Reads the class's monthly tuition and computer fees from the first row of
        ' tblFeeStructure. The code expects that row to exist. With none, Rows(0) raises an
        ' exception before any box is changed, and flagExit is not touched.
        mytable1 = ModFunction.getSQLResult("select Tution,Computer from tblFeeStructure where Class='" & Replace(txtClass.Text, "'", "''") & "' ", False)
        ' TutionFee and ComputerFee are form fields holding the amounts as text. Val turns them
        ' into numbers when they are used.
        TutionFee = mytable1.Rows(0).Item(0).ToString
        ComputerFee = mytable1.Rows(0).Item(1).ToString
        ' The student's rebate and bus charge come from tblAdm, matched on Id with the admission
        ' number. The same first-row rule applies.
        mytable1 = ModFunction.getSQLResult("select Rebate,Bus from tblAdm where Id='" & admNoSql & "' ", False)
        Rebate1 = mytable1.Rows(0).Item(0).ToString
        Bus = mytable1.Rows(0).Item(1).ToString

        ' The rebate is taken off the monthly tuition, not off the total. Example: tuition 1200
        ' and rebate 200 give 1000 a month, so a three-month range shows 3000.00.
        TutionFee = Val(TutionFee) - Val(Rebate1)
        ' Counts the months in the range inclusively from the two positions. CodeTo1 is text, so
        ' VB converts it before subtracting. Example: Jun (3) to Aug (5) gives 5 - 3 + 1 = 3, and
        ' Apr to Mar gives 12.
        varMonth = Val(CodeTo1 - Val(Code1)) + 1

        ' A last month earlier in the year than the first gives zero or less and is rejected.
        ' Example: Dec (9) to Jun (3) gives 3 - 9 + 1 = -5. The text "0" is converted, so the
        ' comparison is numeric.
        If Val(varMonth) <= "0" Then
            MsgBox("Please verify Months.")
            flagExit = True
            Exit Sub
        End If

        ' Each monthly amount is multiplied by the month count and formatted with two decimals.
        ' Example: bus 400 over 3 months shows 1200.00.
        txtBus.Text = Format(CDec(Val(varMonth) * Val(Bus)), "0.00")
        txtTution.Text = Format(CDec(Val(varMonth) * Val(TutionFee)), "0.00")
        txtComputer.Text = Format(CDec(Val(varMonth) * Val(ComputerFee)), "0.00")
        ' The service charge is a fixed 5 per month, kept in a field rather than a text box. For
        ' example, 3 months give "15.00".
        ServiceCharge = Format(CDec(Val(varMonth) * 5), "0.00")

        ' The electric, health, sports and library amounts are charged in full only when the range
        ' starts in April, whatever the last month is. Any other start month sets them to 0.00.
        ' Their values come from the form fields Electric, Medical, Sports and Library, which this
        ' method does not set.
        If cboM1.Text = "Apr" Then
            txtElectric.Text = Format(CDec(Electric), "0.00")
            txtHealth.Text = Format(CDec(Medical), "0.00")
            txtSports.Text = Format(CDec(Sports), "0.00")
            txtLibrary.Text = Format(CDec(Library), "0.00")
        Else
            txtElectric.Text = "0.00"
            txtHealth.Text = "0.00"
            txtSports.Text = "0.00"
            txtLibrary.Text = "0.00"
        End If

        ' Total is called only after every amount above, including ServiceCharge, has been
        ' assigned for this range.
        Total()

        ' flagExit is cleared only here, at the end of a complete run; every month-related stop
        ' above leaves it True.
        flagExit = False

    End Sub
End Class
