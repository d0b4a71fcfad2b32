Imports System.IO

''' <summary>The start: frmLogin checks the user in tblUserMaster and opens MDIForm.</summary>
Public Class LoginTests

    <Fact>
    Public Sub AdministratorLogsInAndMdiFormOpens()
        ' Login with no arguments signs in as ADMIN, and that user's category is read from
        ' tblUserMaster.
        NewDatabase()
        Login()
        Assert.Equal("ADMIN", Soft.ModFunction.UserId)
        Assert.Equal("Admin", Soft.ModFunction.UserCategory)
        Assert.True(Soft.My.MyProject.Forms.MDIForm.Visible)
    End Sub

    <Fact>
    Public Sub WrongPasswordIsRefusedAndSaysSo()
        NewDatabase()
        Dim frm = Login("ADMIN", "wrong")
        ' The form must stay visible and MdiShow must stay False, so a refused login never opens
        ' MDIForm.
        Assert.Contains("Wrong User Code or Password.", Messages)
        Assert.True(frm.Visible)
        Assert.False(Soft.ModFunction.MdiShow)
    End Sub

    <Fact>
    Public Sub YearWithoutItsDatabaseIsRefusedAndAnEmptyYearThenLogsIn()
        NewDatabase()
        ' Year code 9999 has no database of its own, so opening it fails with exactly one message
        ' and the login form stays for another try.
        Dim frm = Login("ADMIN", "admin", "9999")
        Assert.Equal({"Unable to open the database file"}, Messages.ToArray())
        Assert.False(Soft.ModFunction.MdiShow)
        ' Clearing the year code lets the same form's OK log in to the database named Soft.
        frm.txtYearCode.Text = ""
        frm.cmdOk.PerformClick()
        Assert.Equal("Soft", Soft.ModFunction.dbname)
        Assert.True(Soft.My.MyProject.Forms.MDIForm.Visible)
    End Sub

    <Fact>
    Public Sub MultiLogsInAgainWithTheSettingsInTheProgramFolder()
        ' Multi: the program folder's DbPath.txt names the data folder, which has no settings files.
        Dim data As String = NewDatabase()
        ' Moves DbPath.txt and User.txt into a separate Program folder and points apppath at it,
        ' while the data stays in the first folder.
        Dim here As String = Directory.CreateDirectory(Path.Combine(data, "Program")).FullName
        File.Move(Path.Combine(data, "DbPath.txt"), Path.Combine(here, "DbPath.txt"))
        File.Delete(Path.Combine(data, "User.txt"))
        File.WriteAllText(Path.Combine(here, "User.txt"), "Multi" & vbLf)
        Soft.ModConnectivity.apppath = here
        Login()
        ' Log Off shows the login again.
        Login()
        Assert.Empty(Messages)
        Assert.Equal("Soft", Soft.ModFunction.dbname)
    End Sub
End Class
