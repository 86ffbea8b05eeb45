Imports System.IO
Imports System.Reflection
Imports MySqlConnector

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts the program as a user does: the test database back to its schema and first rows, admin signed in
''' through the main window; message boxes are answered and their texts kept in Messages.
''' </summary>
Friend Module TestApp
    Friend Messages As New List(Of String)
    Friend Answer As MsgBoxResult = MsgBoxResult.Yes
    Private WithEvents Closer As Timer

    Friend ReadOnly Property Forms As Soldavo.My.MyProject.MyForms
        Get
            Return Soldavo.My.MyProject.Forms
        End Get
    End Property

    Friend Function RepoFile(ByVal RelPath As String) As String
        Dim Dir As String = Path.GetDirectoryName(GetType(TestApp).Assembly.Location)
        Do Until File.Exists(Path.Combine(Dir, RelPath))
            Dir = Path.GetDirectoryName(Dir)
        Loop
        Return Path.Combine(Dir, RelPath)
    End Function

    Friend Function Start() As Soldavo.MuliFormNep
        Dim Main As Soldavo.MuliFormNep = Forms.MuliFormNep
        For Each Frm As Form In Main.MdiChildren
            Frm.Close()
        Next
        Main.ConnStr = Configuration.ConfigurationManager.OpenExeConfiguration(GetType(TestApp).Assembly.Location).ConnectionStrings.ConnectionStrings("SoldavoDb").ConnectionString
        Using Conn As New MySqlConnection(New MySqlConnectionStringBuilder(Main.ConnStr) With {.Database = ""}.ConnectionString)
            Conn.Open()
            Dim Cmd As New MySqlCommand("DROP DATABASE IF EXISTS Soldavo;" & File.ReadAllText(RepoFile("src/db/schema.sql")) & " USE Soldavo;" & File.ReadAllText(RepoFile("src/db/seed.sql")), Conn)
            Cmd.ExecuteNonQuery()
        End Using
        Place_Templates()
        Messages.Clear()
        Answer = MsgBoxResult.Yes
        SignInAs = {"admin", "admin"}
        If Closer Is Nothing Then AddHandler AppDomain.CurrentDomain.ProcessExit, AddressOf Close_All
        If Closer IsNot Nothing Then Closer.Dispose()
        Closer = New Timer With {.Interval = 50}
        Closer.Start()
        If Main.Visible Then
            Assert.True(Main.Sign_In("admin", "admin"))
        Else
            Main.Show()
        End If
        Application.DoEvents()
        Assert.Equal("admin", Main.MainGrid.Cell(20, 2).Text)
        Return Main
    End Function

    ''' <summary>The forms load report templates from Application.StartupPath, which under the test runner is the
    ''' runner's folder: the templates the build put beside the tests are copied there.</summary>
    Private Sub Place_Templates()
        Dim Here As String = Path.GetDirectoryName(GetType(TestApp).Assembly.Location)
        If Path.GetFullPath(Here) = Path.GetFullPath(Application.StartupPath) Then Exit Sub
        For Each Src As String In Directory.GetFiles(Here, "*.flx", SearchOption.AllDirectories)
            Dim Dest As String = Path.Combine(Application.StartupPath, Src.Substring(Here.Length + 1))
            Directory.CreateDirectory(Path.GetDirectoryName(Dest))
            File.Copy(Src, Dest, True)
        Next
    End Sub

    ''' <summary>
    ''' Disposes the windows still open when the run ends; left to the finalizers, Mono's finalizers of their
    ''' drawing buffers run after the display is gone and crash the runner.
    ''' </summary>
    Private Sub Close_All(sender As Object, e As EventArgs)
        For Each Frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            Try
                Frm.Dispose()
            Catch ex As Exception
            End Try
        Next
    End Sub

    ''' <summary>Runs SQL on the test database and gives back the first column of the first row.</summary>
    Friend Function Scalar(ByVal Sql As String) As Object
        Using Conn As New MySqlConnection(Forms.MuliFormNep.ConnStr)
            Conn.Open()
            Return New MySqlCommand(Sql, Conn).ExecuteScalar()
        End Using
    End Function

    ''' <summary>The user and password typed into the sign-in dialog when it shows.</summary>
    Friend SignInAs() As String = {"admin", "admin"}

    Private Sub Closer_Tick(sender As Object, e As EventArgs) Handles Closer.Tick
        For Each Frm As Form In Application.OpenForms.Cast(Of Form).ToList()
            If Frm.Text = "लग ईन" AndAlso Frm.Visible Then
                Frm.Controls(0).Text = SignInAs(0)
                Frm.Controls(1).Text = SignInAs(1)
                Frm.DialogResult = DialogResult.OK
            End If
            If Frm.GetType().Name = "MessageBoxForm" Then
                Messages.Add(CStr(Frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Frm)))
                Frm.DialogResult = CType(Answer, DialogResult)
            End If
        Next
    End Sub
End Module
