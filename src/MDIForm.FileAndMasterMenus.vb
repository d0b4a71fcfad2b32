' Handles the main window's file and master menus. Exit calls the backup handler and then quits
' the application, and Close All shuts every open child window. Each master or sales item opens
' its form inside this window only when its permission flag equals "Y". Otherwise it shows an
' error box.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Windows.Forms

Partial Public Class MDIForm
    Inherits System.Windows.Forms.Form

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        ' Backup runs first and finishes before Application.Exit begins closing forms, so the
        ' backup step happens before every exit through this menu item.
        Call mnuBackup_Click(Me, e)

        Application.Exit()
    End Sub


    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Lines up the icons of minimized child windows along the bottom of this parent window.
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseAllToolStripMenuItem.Click
        Dim ChildForm As Form

        ' Loop through all of the forms in the MdiChildren array.
        For Each ChildForm In Me.MdiChildren
            ' MdiChildren returns an array, so closing a child inside the loop does not change the
            ' sequence being looped over.
            ChildForm.Close()
        Next
    End Sub
    Private Sub mnuSalesInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuSalesInv.Click
        If Sales = "Y" Then
            ' MdiParent is set before Show so the form opens as a child inside this window rather
            ' than as a separate top-level window.
            frmUse.MdiParent = Me
            frmUse.Show()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
    Private Sub mnuProductMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuProductMaster.Click
        If Product = "Y" Then
            frmProduct.MdiParent = Me
            frmProduct.Show()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
    Private Sub mnuAccountMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuAccountMaster.Click
        If Account = "Y" Then
            frmAccountMaster.MdiParent = Me
            frmAccountMaster.Show()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
    Private Sub mnuGeneralMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuGeneralMaster.Click
        ' The General Master item is controlled by the MfgName flag.
        If MfgName = "Y" Then
            frmGeneralMaster.MdiParent = Me
            frmGeneralMaster.Show()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
    Private Sub mnuUserMaster_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuUserMaster.Click
        If User = "Y" Then
            frmUser.MdiParent = Me
            frmUser.Show()
        Else
            MsgBox("Sorry! You have not right for open this product.", MsgBoxStyle.Critical)
        End If
    End Sub
End Class
