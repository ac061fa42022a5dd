' Keeps the 名稱 table of an Access database in step with one form. Each handler opens its own OLE
' DB connection, runs a query or a positional-parameter command, and closes the connection in
' Finally. Reads fill a fresh DataSet and bind its 名稱 table to DataGridView1 and to bs. The
' current row of bs drives the 1-suffixed text boxes, and those boxes copy every change into the
' matching 2-suffixed boxes. Inserts and deletes read the 1 boxes and updates read the 2 boxes,
' while the batch handlers walk bs row by row so the bound boxes supply each row's values in turn.
' checkname and the shared doublename flag hold back inserts whose 姓名 already exists, and the
' text-box bindings are created once in LoadData while later reloads only swap bs.DataSource.
Imports System.Data.OleDb

Public Class Form4
    ''' <summary>
    ''' Every binding, navigation step and batch loop in this form works through bs, not through
    ''' BindingSource1. Handlers move it to its first row before pointing it at a new table: under
    ''' Mono a position past the new table's end throws "list position".
    ''' </summary>
    Dim bs As New BindingSource
    ''' <summary>
    ''' Written by checkname: True when 姓名1 equals an existing 姓名 value, False when none does, and
    ''' left as it was if checkname hits an error. Button7 and Button10 read it right after calling
    ''' checkname and reset it to False before leaving, so a True from one click cannot block the
    ''' next insert.
    ''' </summary>
    Public doublename As Boolean

    ''' <summary>
    ''' Runs LoadData once, and LoadData is the only place where the text-box bindings are created.
    ''' </summary>
    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '載入access資料庫的名稱資料表資料集至BindingSource

        Call LoadData()
    End Sub

    ''' <summary>
    ''' Fills the grid and bs with every 名稱 row sorted by 編號 and binds each 1-suffixed box to its
    ''' column through bs. It must run only once per form, because adding a second Text binding to
    ''' the same box throws. The other reload paths therefore set bs.DataSource again instead of
    ''' calling this.
    ''' </summary>
    Private Sub LoadData()

        '每個傳入資料庫程式的載入資料都要顯示
        '資料庫程式，程式將在離開區塊前呼叫ole的close函數以關閉資料庫
        '這些變數設為區域變數，都使用錯誤傳回，執行緒結束之前都不會
        'dispose
        Dim connection As OleDbConnection = Nothing
        Dim DataAdapter As OleDbDataAdapter = Nothing
        Dim DataSet As DataSet = Nothing
        Dim desc As String
        Try

            Dim connectionBuilder As New OleDbConnectionStringBuilder
            connectionBuilder.Provider = "Microsoft.Jet.OLEDB.4.0"
            connectionBuilder.DataSource = "C:\便當\上慶客戶.mdb"
            connection = New OleDbConnection(connectionBuilder.ConnectionString)
            connection.Open()
            'Sql 查詢指令
            Dim selectSql As String = "Select 編號, 姓名, 身份證字號, 生日, 電話一, 電話二, 大哥大,尺碼,會員編號,會員,地址 From 名稱"


            ' RadioButton1 checked gives ascending order and anything else gives descending. The
            ' keyword is pasted into the SQL text, but only these two fixed values can reach it.
            If RadioButton1.Checked Then
                desc = "ASC"
            Else
                desc = "DESC"
            End If

            ' With RadioButton1 checked the query ends in "order by 編號 ASC". The leading space in
            ' the literal keeps the clause apart from the table name.
            selectSql = selectSql & " order by 編號 " + desc
            '使用 SqlAdapter 與 DataSet 將資料放入記憶體中
            DataAdapter = New OleDbDataAdapter(selectSql, connection)
            DataSet = New DataSet
            ' Fill on a connection that is already open leaves it open, so the Finally block is
            ' what closes it.
            DataAdapter.Fill(DataSet, "名稱")
            '資料連繫到 Datagridview
            DataGridView1.DataSource = DataSet.Tables("名稱")
            ' The grid binds to the table directly, while the text boxes and navigator go through
            ' bs, so each keeps its own current row.
            bs.DataSource = DataSet.Tables("名稱")
            編號1.DataBindings.Add("Text", bs, "編號", True)
            姓名1.DataBindings.Add("Text", bs, "姓名", True)
            身份證字號1.DataBindings.Add("Text", bs, "身份證字號", True)
            生日1.DataBindings.Add("Text", bs, "生日", True)
            地址1.DataBindings.Add("Text", bs, "地址", True)
            電話一1.DataBindings.Add("Text", bs, "電話一", True)
            電話二1.DataBindings.Add("Text", bs, "電話二", True)
            大哥大1.DataBindings.Add("Text", bs, "大哥大", True)
            尺碼1.DataBindings.Add("Text", bs, "尺碼", True)
            會員編號1.DataBindings.Add("Text", bs, "會員編號", True)
            會員1.DataBindings.Add("Text", bs, "會員", True)
            ' The navigator shares bs, so its buttons and Button2 to Button5 all move the same
            ' current row.
            BindingNavigator1.BindingSource = bs

            ' AutoResizeColumns sizes columns to the rows just loaded, so every reload path
            ' repeats it together with the styling lines.
            DataGridView1.AutoResizeColumns()
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised

        Catch ex As Exception
            ' Errors are only reported here, not rethrown, and the form stays open with whatever
            ' had been bound before the failing step.
            MessageBox.Show("錯誤訊息:" + ex.Message, "例外產生")
        Finally
            '程式結束前，務必關閉資料庫
            If connection IsNot Nothing Then connection.Close()
            If DataAdapter IsNot Nothing Then DataAdapter.Dispose()
            If DataSet IsNot Nothing Then DataSet.Dispose()
        End Try


    End Sub

    ''' <summary>
    ''' Reloads all rows in the chosen order and points bs at the new table so the existing bindings
    ''' follow it. It then puts the prompt text back in both combo boxes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        '每個傳入資料庫程式的載入資料都要顯示
        '資料庫程式，程式將在離開區塊前呼叫ole的close函數以關閉資料庫
        '這些變數設為區域變數，都使用錯誤傳回，執行緒結束之前都不會
        'dispose

        Dim connection As OleDbConnection = Nothing
        Dim DataAdapter As OleDbDataAdapter = Nothing
        Dim DataSet As DataSet = Nothing
        Dim desc As String
        Try

            Dim connectionBuilder As New OleDbConnectionStringBuilder
            connectionBuilder.Provider = "Microsoft.Jet.OLEDB.4.0"
            connectionBuilder.DataSource = "C:\便當\上慶客戶.mdb"
            connection = New OleDbConnection(connectionBuilder.ConnectionString)
            connection.Open()
            'Sql 查詢指令
            Dim selectSql As String = "Select 編號, 姓名, 身份證字號, 生日, 電話一, 電話二, 大哥大,尺碼,會員編號,會員, 地址 From 名稱"


            If RadioButton1.Checked Then
                desc = "ASC"
            Else
                desc = "DESC"
            End If

            selectSql = selectSql & " order by 編號 " + desc
            '使用 SqlAdapter 與 DataSet 將資料放入記憶體中
            DataAdapter = New OleDbDataAdapter(selectSql, connection)
            DataSet = New DataSet
            DataAdapter.Fill(DataSet, "名稱")
            '資料連繫到 Datagridview
            DataGridView1.DataSource = DataSet.Tables("名稱")
            bs.MoveFirst()
            ' Swapping DataSource keeps the bindings that LoadData created, and they now read from
            ' the new table.
            bs.DataSource = DataSet.Tables("名稱")

            BindingNavigator1.BindingSource = bs

            DataGridView1.AutoResizeColumns()
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised

            ComboBox1.Text = "請選擇"
            ComboBox2.Text = "請選擇"
            ' Leaves the first row of the reloaded table current, so the 1 boxes and, through
            ' their TextChanged handlers, the 2 boxes show that row.
            bs.MoveFirst()

        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" + ex.Message, "例外產生")
        Finally
            '程式結束前，務必關閉資料庫
            If connection IsNot Nothing Then connection.Close()
            If DataAdapter IsNot Nothing Then DataAdapter.Dispose()
            If DataSet IsNot Nothing Then DataSet.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Button2 to Button5 only move bs. bs clamps its position, so MovePrevious on the first row or
    ''' MoveNext on the last leaves the row unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '首筆
        bs.MoveFirst()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        '上一筆
        bs.MovePrevious()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        '下一筆
        bs.MoveNext()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        '最後一筆
        bs.MoveLast()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        '基本資料表singleton
        Form2.Show()
        ' Form2 is the default instance, so repeated clicks bring the same open window to the
        ' front instead of opening another.
        Form2.Activate()
    End Sub

    ''' <summary>
    ''' Values go in the order of the insert's column list, which puts 地址 fifth, unlike the select
    ''' statements. OLE DB matches ? placeholders by position and ignores the "?" names, so
    ''' reordering these lines would put values into the wrong columns. Every value is sent as text.
    ''' </summary>
    Private Sub AddInsertParameters(ByVal command As OleDbCommand)
        '依新增指令的欄位順序加入參數
        command.Parameters.AddWithValue("?", 編號1.Text.ToString)
        command.Parameters.AddWithValue("?", 姓名1.Text.ToString)
        command.Parameters.AddWithValue("?", 身份證字號1.Text.ToString)
        command.Parameters.AddWithValue("?", 生日1.Text.ToString)
        command.Parameters.AddWithValue("?", 地址1.Text.ToString)
        command.Parameters.AddWithValue("?", 電話一1.Text.ToString)
        command.Parameters.AddWithValue("?", 電話二1.Text.ToString)
        command.Parameters.AddWithValue("?", 大哥大1.Text.ToString)
        command.Parameters.AddWithValue("?", 尺碼1.Text.ToString)
        command.Parameters.AddWithValue("?", 會員編號1.Text.ToString)
        command.Parameters.AddWithValue("?", 會員1.Text.ToString)
    End Sub

    ''' <summary>
    ''' The ten SET values come first and 編號2 last, because the only placeholder after SET sits in
    ''' the WHERE clause. Editing 編號2 after navigating therefore chooses which stored row receives
    ''' the 2 boxes' values.
    ''' </summary>
    Private Sub AddUpdateParameters(ByVal command As OleDbCommand)
        '依更新指令的欄位順序加入參數
        command.Parameters.AddWithValue("?", 姓名2.Text.ToString)
        command.Parameters.AddWithValue("?", 身份證字號2.Text.ToString)
        command.Parameters.AddWithValue("?", 生日2.Text.ToString)
        command.Parameters.AddWithValue("?", 地址2.Text.ToString)
        command.Parameters.AddWithValue("?", 電話一2.Text.ToString)
        command.Parameters.AddWithValue("?", 電話二2.Text.ToString)
        command.Parameters.AddWithValue("?", 大哥大2.Text.ToString)
        command.Parameters.AddWithValue("?", 尺碼2.Text.ToString)
        command.Parameters.AddWithValue("?", 會員編號2.Text.ToString)
        command.Parameters.AddWithValue("?", 會員2.Text.ToString)
        command.Parameters.AddWithValue("?", 編號2.Text.ToString)
    End Sub

    ''' <summary>
    ''' Inserts one row from the 1 boxes unless checkname finds its 姓名 already in the table. It then
    ''' reloads the grid and bs over the same connection.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        '加入資料庫
        Dim connection As OleDbConnection = Nothing
        Dim connectiontext As String
        Try
            connectiontext = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\便當\上慶客戶.mdb"
            connection = New OleDbConnection(connectiontext)
            connection.Open()


            Dim sql As String = ""

            sql = "insert into 名稱 (編號,姓名,身份證字號,生日,地址,電話一,電話二,大哥大,尺碼,會員編號,會員)"
            sql = sql + "values(?,?,?,?,?,?,?,?,?,?,?)"

            ' checkname opens a connection of its own, so this duplicate check and the insert
            ' below are two separate trips to the database.
            checkname()
            If doublename = True Then
                MessageBox.Show("姓名重覆,資料庫裡巳經有相同的姓名:   " + 姓名1.Text + "   請重新輸入")
                ' Exit Sub inside Try still runs Finally, so the connection opened above is closed
                ' on this path too.
                doublename = False
                Exit Sub

            End If

            ' The box shows the SQL text with its placeholders and appears before the command
            ' runs. If the insert then fails, the Catch block reports the error after this
            ' message.
            MessageBox.Show(sql, "新增成功,請按載入資料更新資料庫")
            Dim command As New OleDbCommand(sql, connection)
            AddInsertParameters(command)
            ' ExecuteReader runs the insert, and the reader is closed at once so the adapter below
            ' can use the same connection.
            Dim dataReader As OleDbDataReader = command.ExecuteReader()
            dataReader.Close()
            Dim DataAdapter As OleDbDataAdapter = Nothing
            Dim DataSet As DataSet = Nothing

            'Sql 查詢指令
            Dim selectSql As String = "Select 編號, 姓名, 身份證字號, 生日, 電話一, 電話二, 大哥大,尺碼,會員編號,會員,地址 From 名稱"

            Dim desc As String
            If RadioButton1.Checked Then
                desc = "ASC"
            Else
                desc = "DESC"
            End If

            selectSql = selectSql & " order by 編號 " + desc
            '使用 SqlAdapter 與 DataSet 將資料放入記憶體中
            DataAdapter = New OleDbDataAdapter(selectSql, connection)
            DataSet = New DataSet
            DataAdapter.Fill(DataSet, "名稱")
            '資料連繫到 Datagridview
            DataGridView1.DataSource = DataSet.Tables("名稱")
            DataGridView1.AutoResizeColumns()
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised

            bs.MoveFirst()
            bs.DataSource = DataSet.Tables("名稱")

            BindingNavigator1.BindingSource = bs

        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" + ex.Message, "例外產生")
        Finally
            If connection IsNot Nothing Then connection.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Deletes the row whose 編號 equals 編號1's text and then reloads. A 編號 that matches no row
    ''' deletes nothing and raises no error.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        '刪除資料庫
        Dim connection As OleDbConnection = Nothing
        Dim connectiontext As String
        Try
            connectiontext = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\便當\上慶客戶.mdb"
            connection = New OleDbConnection(connectiontext)
            connection.Open()

            Dim sql As String = ""
            sql = "delete from 名稱 where 編號="
            sql += "?"

            MessageBox.Show(sql, "刪除成功,請按載入資料更新資料庫")
            Dim command As New OleDbCommand(sql, connection)
            ' 編號1, not 編號2, picks the row, so the deleted row is the one bs currently shows even
            ' if 編號2 was edited.
            command.Parameters.AddWithValue("?", 編號1.Text.ToString)
            Dim dataReader As OleDbDataReader = command.ExecuteReader()
            dataReader.Close()
            Dim DataAdapter As OleDbDataAdapter = Nothing
            Dim DataSet As DataSet = Nothing

            'Sql 查詢指令
            Dim selectSql As String = "Select 編號, 姓名, 身份證字號, 生日, 電話一, 電話二, 大哥大,尺碼,會員編號,會員,地址 From 名稱"

            Dim desc As String
            If RadioButton1.Checked Then
                desc = "ASC"
            Else
                desc = "DESC"
            End If

            selectSql = selectSql & " order by 編號 " + desc
            '使用 SqlAdapter 與 DataSet 將資料放入記憶體中
            DataAdapter = New OleDbDataAdapter(selectSql, connection)
            DataSet = New DataSet
            DataAdapter.Fill(DataSet, "名稱")
            '資料連繫到 Datagridview
            DataGridView1.DataSource = DataSet.Tables("名稱")
            DataGridView1.AutoResizeColumns()
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised

            bs.MoveFirst()
            bs.DataSource = DataSet.Tables("名稱")

            BindingNavigator1.BindingSource = bs

        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" + ex.Message, "例外產生")
        Finally
            If connection IsNot Nothing Then connection.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Updates the row whose 編號 equals 編號2 with the 2 boxes' values and then reloads. A 編號2 that
    ''' matches no row changes nothing.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        '更新資料庫

        Dim connection As OleDbConnection = Nothing
        Dim connectiontext As String
        Try
            connectiontext = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\便當\上慶客戶.mdb"
            connection = New OleDbConnection(connectiontext)
            connection.Open()


            Dim sql As String = ""
            Dim desc As String = ""

            ' Placeholders follow the order in which AddUpdateParameters adds values: ten SET
            ' columns, then 編號 in the WHERE clause.
            sql = "update 名稱 set 姓名=?"
            sql = sql + ",身份證字號=?"
            sql = sql + ",生日=?"
            sql = sql + ",地址=?"
            sql = sql + ",電話一=?"
            sql = sql + ",電話二=?"
            sql = sql + ",大哥大=?"
            sql = sql + ",尺碼=?"
            sql = sql + ",會員編號=?"
            sql = sql + ",會員=?"
            sql = sql + " where 編號="
            sql += "?"


            MessageBox.Show(sql, "更新成功,請按載入資料更新資料庫")
            Dim command As New OleDbCommand(sql, connection)
            AddUpdateParameters(command)
            Dim dataReader As OleDbDataReader = command.ExecuteReader()
            dataReader.Close()
            Dim DataAdapter As OleDbDataAdapter = Nothing
            Dim DataSet As DataSet = Nothing

            'Sql 查詢指令
            Dim selectSql As String = "Select 編號, 姓名, 身份證字號, 生日, 電話一, 電話二, 大哥大,尺碼,會員編號,會員,地址 From 名稱"


            If RadioButton1.Checked Then
                desc = "ASC"
            Else
                desc = "DESC"
            End If

            selectSql = selectSql & " order by 編號 " + desc
            '使用 SqlAdapter 與 DataSet 將資料放入記憶體中
            DataAdapter = New OleDbDataAdapter(selectSql, connection)
            DataSet = New DataSet
            DataAdapter.Fill(DataSet, "名稱")
            '資料連繫到 Datagridview
            DataGridView1.DataSource = DataSet.Tables("名稱")
            DataGridView1.AutoResizeColumns()
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised

            bs.MoveFirst()
            bs.DataSource = DataSet.Tables("名稱")

            BindingNavigator1.BindingSource = bs

        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" + ex.Message, "例外產生")
        Finally
            If connection IsNot Nothing Then connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Each 1-box TextChanged handler copies its text into the matching 2 box. Navigating or typing
    ''' in a 1 box therefore overwrites any edit made in that 2 box, while editing a 2 box never
    ''' flows back.
    ''' </summary>
    Private Sub 編號1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 編號1.TextChanged

        編號2.Text = 編號1.Text

    End Sub

    Private Sub 姓名1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 姓名1.TextChanged
        姓名2.Text = 姓名1.Text
    End Sub

    Private Sub 身份證字號1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 身份證字號1.TextChanged
        身份證字號2.Text = 身份證字號1.Text
    End Sub

    Private Sub 生日1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 生日1.TextChanged
        生日2.Text = 生日1.Text
    End Sub

    Private Sub 電話一1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 電話一1.TextChanged
        電話一2.Text = 電話一1.Text
    End Sub

    Private Sub 電話二1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 電話二1.TextChanged
        電話二2.Text = 電話二1.Text
    End Sub

    Private Sub 大哥大1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 大哥大1.TextChanged
        大哥大2.Text = 大哥大1.Text
    End Sub

    Private Sub 尺碼1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 尺碼1.TextChanged
        尺碼2.Text = 尺碼1.Text
    End Sub

    Private Sub 會員編號1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 會員編號1.TextChanged
        會員編號2.Text = 會員編號1.Text
    End Sub

    Private Sub 會員1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 會員1.TextChanged
        會員2.Text = 會員1.Text
    End Sub

    Private Sub 地址1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 地址1.TextChanged
        地址2.Text = 地址1.Text
    End Sub

    ''' <summary>
    ''' Inserts again every row now listed in bs, one command per row, over a single connection. It
    ''' stops at the first row whose 姓名 checkname finds in the table and reports how many rows went
    ''' in before it.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim connection As OleDbConnection = Nothing
        Dim connectiontext As String

        Try
            connectiontext = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\便當\上慶客戶.mdb"
            connection = New OleDbConnection(connectiontext)
            connection.Open()

            Dim intbsrows As Integer
            ' The count is taken once before the loop. An empty bs runs no passes and reports 0
            ' rows.
            intbsrows = bs.Count
            bs.MoveFirst()
            Dim i As Integer

            ' With 3 rows, pass i=1 uses row 0 and moves, i=2 uses row 1 and moves, and i=3 uses
            ' row 2 and focuses 編號1 instead of moving.
            For i = 1 To intbsrows

                Dim sql As String = ""

                sql = "insert into 名稱 (編號,姓名,身份證字號,生日,地址,電話一,電話二,大哥大,尺碼,會員編號,會員)"
                sql = sql + "values(?,?,?,?,?,?,?,?,?,?,?)"

                ' MoveNext has already pushed the current row into 姓名1 through its binding, so
                ' checkname tests this row's name.
                checkname()
                If doublename = True Then
                    MessageBox.Show("姓名重覆,資料庫裡巳經有相同的姓名:   " + 姓名1.Text + "   請重新輸入")
                    ' i-1 rows were inserted before the current one, so a duplicate found at i=3
                    ' reports 2.
                    MessageBox.Show("共增加" + CStr(i - 1) + "筆資料", "整批新增結果")
                    doublename = False
                    Exit Sub

                End If

                Dim command As New OleDbCommand(sql, connection)
                ' The bound 1 boxes hold the current bs row, so each pass inserts that row's own
                ' values.
                AddInsertParameters(command)
                Dim dataReader As OleDbDataReader = command.ExecuteReader()
                dataReader.Close()

                If i < intbsrows Then
                    bs.MoveNext()
                Else
                    編號1.Focus()
                End If

            Next
            MessageBox.Show("共增加" + CStr(intbsrows) + "筆資料", "整批新增結果")

        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" + ex.Message, "例外產生")
        Finally
            If connection IsNot Nothing Then connection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Deletes each row currently in bs by its 編號, once the typed input passes the number check.
    ''' After a search, bs holds only the matching rows, so only those rows are deleted. The grid is
    ''' not reloaded here.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        '整批刪除
        Dim connection As OleDbConnection = Nothing
        Dim connectiontext As String
        Dim sql As String = ""
        Dim DeleteSecurity As Integer
        Try
            ' InputBox returns a string, and the assignment converts it to Integer. Blank or
            ' non-numeric input throws, the Catch reports it, and nothing is deleted.
            DeleteSecurity = InputBox("請輸入密碼(所有資料將被刪除) : ", "有密碼才能變更12345678 ", "", -1, -1)

            ' Any other number ends the handler before a connection is opened.
            If DeleteSecurity <> 12345678 Then
                Dim msgic As MessageBoxIcon = MessageBoxIcon.Exclamation
                Dim msgbt As MessageBoxButtons = MessageBoxButtons.OK
                MessageBox.Show("輸入密碼有誤,無法整批刪除,請重試", "錯誤訊息", msgbt, msgic)
                Exit Sub
            End If


            connectiontext = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\便當\上慶客戶.mdb"
            connection = New OleDbConnection(connectiontext)
            connection.Open()

            Dim intbsrows As Integer
            intbsrows = bs.Count
            bs.MoveFirst()
            Dim i As Integer

            For i = 1 To intbsrows

                sql = ""
                sql = "delete from 名稱 where 編號="
                sql += "?"

                Dim command As New OleDbCommand(sql, connection)
                ' 編號1 changes with every MoveNext, so each pass deletes the 編號 of the row that is
                ' current at that moment.
                command.Parameters.AddWithValue("?", 編號1.Text.ToString)
                Dim dataReader As OleDbDataReader = command.ExecuteReader()
                dataReader.Close()

                If i < intbsrows Then
                    bs.MoveNext()
                Else
                    編號1.Focus()
                End If

            Next
            MessageBox.Show("共刪除" + CStr(intbsrows) + "筆資料", "整批刪除結果")

        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" + ex.Message, "例外產生")
        Finally
            If connection IsNot Nothing Then connection.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Writes each bs row back by its 編號. The values come from the 2 boxes, which the 1 boxes'
    ''' TextChanged handlers refresh as MoveNext changes the bound row, so each pass sends that
    ''' row's own values.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        '整批更新
        Dim connection As OleDbConnection = Nothing
        Dim connectiontext As String
        Try
            connectiontext = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\便當\上慶客戶.mdb"
            connection = New OleDbConnection(connectiontext)
            connection.Open()

            Dim intbsrows As Integer
            intbsrows = bs.Count
            bs.MoveFirst()
            Dim i As Integer

            For i = 1 To intbsrows

                Dim sql As String = ""
                sql = "update 名稱 set 姓名=?"
                sql = sql + ",身份證字號=?"
                sql = sql + ",生日=?"
                sql = sql + ",地址=?"
                sql = sql + ",電話一=?"
                sql = sql + ",電話二=?"
                sql = sql + ",大哥大=?"
                sql = sql + ",尺碼=?"
                sql = sql + ",會員編號=?"
                sql = sql + ",會員=?"
                sql = sql + " where 編號="
                sql += "?"

                Dim command As New OleDbCommand(sql, connection)
                AddUpdateParameters(command)
                Dim dataReader As OleDbDataReader = command.ExecuteReader()
                dataReader.Close()

                If i < intbsrows Then
                    bs.MoveNext()
                Else
                    編號1.Focus()
                End If

            Next
            ' The count is of commands run, not of rows the database actually changed.
            MessageBox.Show("共更新" + CStr(intbsrows) + "筆資料", "整批更新結果")

        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" + ex.Message, "例外產生")
        Finally
            If connection IsNot Nothing Then connection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Searches ten columns for the keyword as a substring, with 編號 left out. It then rebinds the
    ''' grid and bs to the matching rows in the chosen order.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        '相似搜尋
        Dim connection As OleDbConnection = Nothing
        Dim DataAdapter As OleDbDataAdapter = Nothing
        Dim DataSet As DataSet = Nothing
        Dim desc As String
        Try

            Dim connectionBuilder As New OleDbConnectionStringBuilder
            connectionBuilder.Provider = "Microsoft.Jet.OLEDB.4.0"
            connectionBuilder.DataSource = "C:\便當\上慶客戶.mdb"
            connection = New OleDbConnection(connectionBuilder.ConnectionString)
            connection.Open()
            'Sql 查詢指令
            Dim selectSql As String = "Select 編號, 姓名, 身份證字號, 生日, 地址, 電話一, 電話二, 大哥大,尺碼,會員編號,會員 From 名稱"

            Dim keyword2 As String

            keyword2 = keyword.Text.ToString

            ' There are ten Like placeholders here, and the loop below must add exactly ten values
            ' to match them.
            selectSql = selectSql & " Where 姓名 Like ?"
            selectSql = selectSql & " or 身份證字號 Like ?"
            selectSql = selectSql & " or 生日 Like ?"
            selectSql = selectSql & " or 地址 Like ?"
            selectSql = selectSql & " or 電話一 Like ?"
            selectSql = selectSql & " or 電話二 Like ?"
            selectSql = selectSql & " or 大哥大 Like ?"
            selectSql = selectSql & " or 尺碼 Like ?"
            selectSql = selectSql & " or 會員編號 Like ?"
            selectSql = selectSql & " or 會員 Like ?"

            If RadioButton1.Checked Then
                desc = "ASC"
            Else
                desc = "DESC"
            End If


            selectSql = selectSql & " order by 編號 " + desc
            '使用 SqlAdapter 與 DataSet 將資料放入記憶體中
            DataAdapter = New OleDbDataAdapter(selectSql, connection)
            For j As Integer = 1 To 10
                ' Each value wraps the keyword in %, so keyword 12 becomes %12% and matches 12
                ' anywhere in a field. An empty keyword gives %%, which matches any row where one
                ' of the ten columns is not null.
                DataAdapter.SelectCommand.Parameters.AddWithValue("?", "%" + keyword2 + "%")
            Next
            DataSet = New DataSet
            DataAdapter.Fill(DataSet, "名稱")

            '資料連繫到 Datagridview
            DataGridView1.DataSource = DataSet.Tables("名稱")
            bs.MoveFirst()
            bs.DataSource = DataSet.Tables("名稱")
            BindingNavigator1.BindingSource = bs

            DataGridView1.AutoResizeColumns()
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised

        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" + ex.Message, "例外產生")
        Finally
            '程式結束前，務必關閉資料庫
            If connection IsNot Nothing Then connection.Close()
            If DataAdapter IsNot Nothing Then DataAdapter.Dispose()
            If DataSet IsNot Nothing Then DataSet.Dispose()
        End Try


    End Sub


    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        '範圍資料查詢
        Form3.Show()
        Form3.Activate()

    End Sub

    ''' <summary>
    ''' Filters all rows in memory with LINQ, keeping rows whose column named in 查詢欄位名稱 lies between
    ''' 起 and 迄 with both ends included. The result is sorted by the column named in 排序欄位 and
    ''' ignores RadioButton1. Only the grid is rebound; bs, the text boxes and the navigator keep
    ''' their previous table.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim connection As OleDbConnection = Nothing
        Dim DataAdapter As OleDbDataAdapter = Nothing
        Dim DataSet As DataSet = Nothing


        Try

            Dim connectionBuilder As New OleDbConnectionStringBuilder
            connectionBuilder.Provider = "Microsoft.Jet.OLEDB.4.0"
            connectionBuilder.DataSource = "C:\便當\上慶客戶.mdb"
            connection = New OleDbConnection(connectionBuilder.ConnectionString)
            connection.Open()
            'Sql 查詢指令
            Dim selectSql As String = "Select 編號 , 姓名, 身份證字號, 生日, 地址, 電話一, 電話二, 大哥大, 尺碼, 會員編號, 會員 From 名稱"

            '使用 SqlAdapter 與 DataSet 將資料放入記憶體中
            DataAdapter = New OleDbDataAdapter(selectSql, connection)
            DataSet = New DataSet
            DataAdapter.Fill(DataSet, "名稱")

            Dim QueryColumn As String = 查詢欄位名稱.Text.ToString

            ' Field(Of Object) leaves the comparison to late binding. For a text column,
            ' 2005/01/01 is kept when 起 is 2000 and 迄 is 2010, because strings compare character
            ' by character. A name in 查詢欄位名稱 or 排序欄位 that is not a column throws, and the Catch
            ' reports it.
            Dim query = From result In DataSet.Tables("名稱") _
            Where (result.Field(Of Object)(QueryColumn) >= 起.Text _
            And result.Field(Of Object)(QueryColumn) <= 迄.Text) _
            Order By result.Field(Of Object)(排序欄位.Text) _
            Select result

            '資料連繫到 Datagridview

            DataGridView1.DataSource = query.AsDataView

            DataGridView1.AutoResizeColumns()
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised

        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" + ex.Message, "例外產生")
        Finally
            '程式結束前，務必關閉資料庫
            If connection IsNot Nothing Then connection.Close()
            If DataAdapter IsNot Nothing Then DataAdapter.Dispose()
            If DataSet IsNot Nothing Then DataSet.Dispose()
        End Try
    End Sub


    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Form1.Show()
        Form1.Activate()
    End Sub

    ''' <summary>
    ''' Checking 生日 hides the grid column of that name and unchecking shows it again; the other
    ''' column checkboxes below work the same way. Click fires on user toggles, not when Checked is
    ''' set from code. Each load path selects every one of these columns, so the lookups by name
    ''' find a column.
    ''' </summary>
    Private Sub 生日_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 生日.Click
        If 生日.Checked = True Then
            DataGridView1.Columns("生日").Visible = False
        Else
            DataGridView1.Columns("生日").Visible = True
        End If
    End Sub

    Private Sub 地址_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 地址.Click
        If 地址.Checked = True Then
            DataGridView1.Columns("地址").Visible = False
        Else
            DataGridView1.Columns("地址").Visible = True
        End If
    End Sub

    Private Sub 電話一_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 電話一.Click
        If 電話一.Checked = True Then
            DataGridView1.Columns("電話一").Visible = False
        Else
            DataGridView1.Columns("電話一").Visible = True
        End If
    End Sub

    Private Sub 電話二_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 電話二.Click
        If 電話二.Checked = True Then
            DataGridView1.Columns("電話二").Visible = False
        Else
            DataGridView1.Columns("電話二").Visible = True
        End If
    End Sub

    Private Sub 大哥大_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 大哥大.Click
        If 大哥大.Checked = True Then
            DataGridView1.Columns("大哥大").Visible = False
        Else
            DataGridView1.Columns("大哥大").Visible = True
        End If
    End Sub

    Private Sub 尺碼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 尺碼.Click
        If 尺碼.Checked = True Then
            DataGridView1.Columns("尺碼").Visible = False
        Else
            DataGridView1.Columns("尺碼").Visible = True
        End If
    End Sub

    Private Sub 會員編號_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 會員編號.Click
        If 會員編號.Checked = True Then
            DataGridView1.Columns("會員編號").Visible = False
        Else
            DataGridView1.Columns("會員編號").Visible = True
        End If
    End Sub

    Private Sub 會員_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 會員.Click
        If 會員.Checked = True Then
            DataGridView1.Columns("會員").Visible = False
        Else
            DataGridView1.Columns("會員").Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Unlike the other checkboxes this one uses CheckedChanged, so setting 基本編號.Checked from code
    ''' also hides or shows 編號.
    ''' </summary>
    Private Sub 基本編號_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 基本編號.CheckedChanged
        If 基本編號.Checked = True Then
            DataGridView1.Columns("編號").Visible = False
        Else
            DataGridView1.Columns("編號").Visible = True
        End If
    End Sub


    ''' <summary>
    ''' The selected item goes into 會員1, whose TextChanged handler then copies it into 會員2 as well.
    ''' ComboBox2 sets only 會員2.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        會員1.Text = ComboBox1.SelectedItem
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        會員2.Text = ComboBox2.SelectedItem
    End Sub

    ''' <summary>
    ''' Loads every 姓名 value and sets doublename to True on the first one equal to 姓名1's text, or to
    ''' False when none is equal. The match is on the whole value, so a stored name that only
    ''' contains 姓名1's text is not a duplicate. If loading fails, the message is shown and
    ''' doublename keeps its previous value.
    ''' </summary>
    Public Sub checkname()

        Dim connection As OleDbConnection = Nothing
        Dim DataAdapter As OleDbDataAdapter = Nothing
        Dim DataSet As DataSet = Nothing


        Try

            Dim connectionBuilder As New OleDbConnectionStringBuilder
            connectionBuilder.Provider = "Microsoft.Jet.OLEDB.4.0"
            connectionBuilder.DataSource = "C:\便當\上慶客戶.mdb"
            connection = New OleDbConnection(connectionBuilder.ConnectionString)
            connection.Open()
            'Sql 查詢指令
            Dim selectSql As String = "Select  姓名 From 名稱"

            '使用 SqlAdapter 與 DataSet 將資料放入記憶體中
            DataAdapter = New OleDbDataAdapter(selectSql, connection)
            DataSet = New DataSet
            DataAdapter.Fill(DataSet, "名稱")
            Dim dsQuery = From result In DataSet.Tables("名稱") _
            Select result


            For Each row As DataRow In dsQuery
                ' Exit Sub still runs the Finally block, so the connection is closed when a match
                ' is found as well.
                If 姓名1.Text.ToString = row.Field(Of Object)("姓名") Then
                    doublename = True
                    Exit Sub
                End If
            Next
            doublename = False

        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" + ex.Message, "例外產生")

        Finally
            '程式結束前，務必關閉資料庫
            If connection IsNot Nothing Then connection.Close()
            If DataAdapter IsNot Nothing Then DataAdapter.Dispose()
            If DataSet IsNot Nothing Then DataSet.Dispose()
        End Try
    End Sub

    Private Sub BindingSource1_CurrentChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingSource1.CurrentChanged

    End Sub
End Class
