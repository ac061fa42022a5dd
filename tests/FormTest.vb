Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Base of the form tests: each test gets fresh database files, made from the shipped schema and
''' seeded with the same rows, in a temporary folder that is the current folder while it runs.
''' Modal message and input boxes shown by a form are answered and recorded as "caption|text".
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Protected Const MainDb As String = "C/便當/上慶客戶.mdb"
    Protected Const BackupC As String = "C/talreto/美蘭備份.mdb"
    Protected Const BackupD As String = "D/talreto/美蘭備份.mdb"

    Private ReadOnly startFolder As String = Directory.GetCurrentDirectory()
    Private ReadOnly folder As String = Path.Combine(Path.GetTempPath(), "ledger-" & Guid.NewGuid().ToString("N"))
    Private pendingInputs As Queue(Of String)
    Protected Dialogs As New List(Of String)

    Protected Sub New()
        Dim schema As String = File.ReadAllText(FindSchema())
        For Each db As String In {MainDb, BackupC, BackupD}
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(folder, db)))
            Exec(Path.Combine(folder, db), schema)
        Next
        Directory.SetCurrentDirectory(folder)
        Exec(MainDb, "insert into sheet1 values (1,20260101,'王小明','A123',120,'現金',20260105)," &
             "(2,20260202,'李大華','B456',80.5,'刷卡',99990909),(3,20260303,'王小明','A123',250,'現金',99990909)")
        Exec(MainDb, "insert into 名稱 values (1,'王小明','A123','19800101','台北市','021','022','0911','M','V01','是')," &
             "(2,'李大華','B456','19900202','台中市','041','042','0922','L','V02','否')," &
             "(3,'陳美','C789','19700303','高雄市','071','072','0933','S','V03','是')")
    End Sub

    Private Shared Function FindSchema() As String
        Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until File.Exists(Path.Combine(dir.FullName, "src", "上慶客戶.sql"))
            dir = dir.Parent
        Loop
        Return Path.Combine(dir.FullName, "src", "上慶客戶.sql")
    End Function

    Protected Shared Sub Exec(ByVal db As String, ByVal sql As String)
        Using cn As New SqliteConnection("Data Source=" & db & ";Version=3")
            cn.Open()
            Using cmd As New SqliteCommand(sql, cn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Each row of the query as its values joined by "|".</summary>
    Protected Shared Function Rows(ByVal db As String, ByVal sql As String) As List(Of String)
        Dim result As New List(Of String)
        Using cn As New SqliteConnection("Data Source=" & db & ";Version=3")
            cn.Open()
            Using cmd As New SqliteCommand(sql, cn), reader As SqliteDataReader = cmd.ExecuteReader()
                While reader.Read()
                    Dim values(reader.FieldCount - 1) As Object
                    reader.GetValues(values)
                    result.Add(String.Join("|", values))
                End While
            End Using
        End Using
        Return result
    End Function

    ''' <summary>How many files this process holds open on the database file.</summary>
    Protected Shared Function OpenHandles(ByVal db As String) As Integer
        Dim full As String = Path.GetFullPath(db)
        Return Directory.GetFiles("/proc/self/fd").Count(Function(fd) Mono.Unix.UnixPath.TryReadLink(fd) = full)
    End Function

    ''' <summary>
    ''' Runs the action while a timer answers each modal dialog: a message box is recorded and
    ''' closed, an input box gets the next of the inputs and OK.
    ''' </summary>
    Protected Sub Run(ByVal action As Action, ByVal ParamArray inputs As String())
        pendingInputs = New Queue(Of String)(inputs)
        Using timer As New Timer With {.Interval = 20}
            AddHandler timer.Tick, AddressOf AnswerDialogs
            timer.Start()
            action()
        End Using
    End Sub

    Private Sub AnswerDialogs(ByVal sender As Object, ByVal e As EventArgs)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
            Dim textField As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If textField IsNot Nothing Then
                Dialogs.Add(dialog.Text & "|" & CStr(textField.GetValue(dialog)))
                dialog.Close()
            Else
                dialog.Controls.OfType(Of TextBox)().First().Text = pendingInputs.Dequeue()
                dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
            End If
        Next
    End Sub

    Protected Function Open(Of T As {Form, New})() As T
        Dim form As New T()
        Run(AddressOf form.Show)
        Return form
    End Function

    Protected Shared Function Ctl(Of T As Control)(ByVal form As Form, ByVal name As String) As T
        Return CType(form.Controls.Find(name, True).Single(), T)
    End Function

    Protected Shared Sub SetText(ByVal form As Form, ByVal ParamArray nameValuePairs As String())
        For i As Integer = 0 To nameValuePairs.Length - 1 Step 2
            Ctl(Of Control)(form, nameValuePairs(i)).Text = nameValuePairs(i + 1)
        Next
    End Sub

    Protected Shared Function Text(ByVal form As Form, ByVal name As String) As String
        Return Ctl(Of Control)(form, name).Text
    End Function

    ''' <summary>Presses the button and returns the dialogs it showed.</summary>
    Protected Function Press(ByVal form As Form, ByVal button As String, ByVal ParamArray inputs As String()) As List(Of String)
        Dialogs.Clear()
        Run(AddressOf Ctl(Of Button)(form, button).PerformClick, inputs)
        Return Dialogs.ToList()
    End Function

    ''' <summary>Clicks a check box as a user does: it toggles, then raises Click.</summary>
    Protected Shared Sub ClickBox(ByVal form As Form, ByVal name As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Ctl(Of CheckBox)(form, name), {EventArgs.Empty})
    End Sub

    Protected Shared Function Grid(ByVal form As Form) As DataGridView
        Return Ctl(Of DataGridView)(form, "DataGridView1")
    End Function

    ''' <summary>The grid's values of one column, top to bottom, without the new-row line.</summary>
    Protected Shared Function Column(ByVal form As Form, ByVal name As String) As List(Of String)
        Return Grid(form).Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).
            Select(Function(r) r.Cells(name).Value.ToString()).ToList()
    End Function

    ''' <summary>Clicking each of these boxes hides the grid column of its name, clicking again shows it.</summary>
    Protected Shared Sub AssertBoxesHideTheirColumns(ByVal form As Form)
        For Each name In {"生日", "地址", "電話一", "電話二", "大哥大", "尺碼", "會員編號", "會員"}
            ClickBox(form, name)
            Assert.False(Grid(form).Columns(name).Visible, name)
            ClickBox(form, name)
            Assert.True(Grid(form).Columns(name).Visible, name)
        Next
    End Sub

    Protected Sub AssertOpens(ByVal form As Form, ByVal button As String, ByVal target As Type)
        Press(form, button)
        Assert.True(Application.OpenForms.Cast(Of Form)().Single(Function(o) o.GetType() Is target).Visible)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
            form.Dispose()
        Next
        Directory.SetCurrentDirectory(startFolder)
        Directory.Delete(folder, True)
    End Sub
End Class
