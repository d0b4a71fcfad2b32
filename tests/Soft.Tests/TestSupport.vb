Imports System.IO
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What every test needs: a fresh database made from src/Soft.sql that the program is pointed at,
''' the login as the program starts it, and the texts of the message boxes the program shows,
''' which a timer closes so that the modal boxes do not stop a test.
''' </summary>
Public Module TestSupport
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Answers As New Queue(Of String)
    Private WithEvents Closer As New Timer With {.Interval = 50}

    ''' <summary>Makes a fresh Soft.Accdb in a new folder, with DbPath.txt and User.txt, and points the program at it.</summary>
    Public Function NewDatabase() As String
        ResetProgram()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "soft-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        BeforeLogin(folder, File.ReadAllText(SchemaFile()))
        File.WriteAllText(Path.Combine(folder, "DbPath.txt"), folder & vbLf)
        File.WriteAllText(Path.Combine(folder, "User.txt"), "Single" & vbLf)
        Soft.ModConnectivity.apppath = folder
        Soft.ModFunction.appath = folder
        Messages.Clear()
        Answers.Clear()
        Closer.Stop()
        Closer.Start()
        Return folder
    End Function

    ''' <summary>Writes to the fresh database before the login opens the program's connections on it.</summary>
    Public Sub BeforeLogin(ByVal folder As String, ByVal sql As String)
        Using con As New SqliteConnection("Data Source=" & Path.Combine(folder, "Soft.Accdb"))
            con.Open()
            Using cmd As New SqliteCommand(sql, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Public ReadOnly Property Mdi As Soft.MDIForm
        Get
            Return Soft.My.MyProject.Forms.MDIForm
        End Get
    End Property

    ''' <summary>Logs in through frmLogin as a user does; the seeded administrator by default.</summary>
    Public Function Login(Optional ByVal user As String = "ADMIN", Optional ByVal pass As String = "admin", Optional ByVal year As String = "") As Soft.frmLogin
        Dim frm As New Soft.frmLogin
        frm.Show()
        frm.txtUserCode.Text = user
        frm.txtPassword.Text = pass
        frm.txtYearCode.Text = year
        frm.cmdOk.PerformClick()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>A mouse click on the control as the window system sends it: the left button down, then up.</summary>
    Public Sub MouseClick(ByVal ctl As Control)
        Dim wndProc = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        wndProc.Invoke(ctl, New Object() {Message.Create(ctl.Handle, &H201, New IntPtr(1), New IntPtr(30 << 16 Or 40))})
        wndProc.Invoke(ctl, New Object() {Message.Create(ctl.Handle, &H202, IntPtr.Zero, New IntPtr(30 << 16 Or 40))})
        Application.DoEvents()
    End Sub

    ''' <summary>The control's own event method (OnKeyDown, OnGotFocus, OnClick...), as the user's key or focus raises it.</summary>
    Public Sub Raise(ByVal c As Control, ByVal name As String, Optional ByVal e As EventArgs = Nothing)
        GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, New Object() {If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Raises the control's KeyDown, as a key press on it does.</summary>
    Public Sub Press(ByVal ctl As Control, ByVal key As Keys)
        Raise(ctl, "OnKeyDown", New KeyEventArgs(key))
        Application.DoEvents()
    End Sub

    ''' <summary>Focuses the first box, then presses Enter in each, asserting the focus moves to the next.</summary>
    Public Sub EnterWalk(ByVal boxes As IList(Of Control))
        boxes(0).Focus()
        Application.DoEvents()
        For i As Integer = 1 To boxes.Count - 1
            Assert.True(boxes(i - 1).Focused, boxes(i - 1).Name & " has the focus")
            Press(boxes(i - 1), Keys.Enter)
            Assert.True(boxes(i).Focused, "Enter in " & boxes(i - 1).Name & " moves to " & boxes(i).Name)
        Next
    End Sub

    ''' <summary>What a print job writes (the stand-in printer is standard output).</summary>
    Public Function Printed(ByVal job As Action) As String
        Dim out As New StringWriter
        Dim was As TextWriter = Console.Out
        Console.SetOut(out)
        Try
            job()
            Application.DoEvents()
        Finally
            Console.SetOut(was)
        End Try
        Return out.ToString()
    End Function

    ''' <summary>The rows of one table that a shown report window shows, the newest window first.</summary>
    Public Function Shown(ByVal table As String) As DataTable
        For Each f As Soft.frmReport In Application.OpenForms.OfType(Of Soft.frmReport)().Reverse()
            Dim grids = f.CRV1.Controls.Find(table, True)
            If grids.Length > 0 Then Return CType(CType(grids(0), DataGridView).DataSource, DataTable)
        Next
        Return Nothing
    End Function

    ''' <summary>The first value of a query on the program's own connection.</summary>
    Public Function Scalar(ByVal sql As String) As Object
        Return Query(sql).Rows(0)(0)
    End Function

    ''' <summary>Rows of a query on the program's own connection.</summary>
    Public Function Query(ByVal sql As String) As DataTable
        Return Soft.ModFunction.getSQLResult(sql)
    End Function

    ''' <summary>Closes every form of the last test, so the next starts as the program does.</summary>
    Private Sub ResetProgram()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        If Soft.ModConnectivity.conSoft IsNot Nothing Then Soft.ModConnectivity.conSoft.Close()
        If Soft.ModConnectivity.conSoftStart IsNot Nothing Then Soft.ModConnectivity.conSoftStart.Close()
        RestoreGlobals()
    End Sub

    Private ReadOnly StartValues As New Dictionary(Of Reflection.FieldInfo, Object)

    ''' <summary>
    ''' The program's modules keep their fields for the whole process; each test starts from the
    ''' values they had before the first test, as a newly started program does.
    ''' </summary>
    Private Sub RestoreGlobals()
        Dim fields = GetType(Soft.frmLogin).Assembly.GetTypes().
            Where(Function(t) t.IsDefined(GetType(CompilerServices.StandardModuleAttribute), False)).
            SelectMany(Function(t) t.GetFields(Reflection.BindingFlags.Static Or Reflection.BindingFlags.Public Or Reflection.BindingFlags.NonPublic)).
            Where(Function(f) Not f.IsLiteral AndAlso Not f.IsInitOnly)
        For Each f In fields
            If StartValues.ContainsKey(f) Then f.SetValue(Nothing, StartValues(f)) Else StartValues(f) = f.GetValue(Nothing)
        Next
    End Sub

    Private Function SchemaFile() As String
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(dir, "src", "Soft.sql"))
            dir = Path.GetDirectoryName(dir.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Return Path.Combine(dir, "src", "Soft.sql")
    End Function

    ''' <summary>
    ''' Records a message box the program shows and closes it, pressing the button named next in
    ''' Answers (Yes, No, OK) when there is one; an InputBox gets the next answer typed, then OK.
    ''' </summary>
    Private Sub Closer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Closer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            Dim prompt As Label = f.Controls.OfType(Of Label)().FirstOrDefault()
            Dim button As Button = Nothing
            If f.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)))
                If Answers.Count > 0 Then button = FindButton(f, Answers.Dequeue())
            ElseIf f.Modal AndAlso f.GetType() Is GetType(Form) AndAlso prompt IsNot Nothing Then
                Messages.Add(prompt.Text)
                If Answers.Count > 0 Then f.Controls.OfType(Of TextBox)().First().Text = Answers.Dequeue()
                button = FindButton(f, "OK")
            Else
                Continue For
            End If
            If button IsNot Nothing Then button.PerformClick() Else f.Close()
        Next
    End Sub

    Private Function FindButton(ByVal f As Form, ByVal name As String) As Button
        Return f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = name)
    End Function
End Module
