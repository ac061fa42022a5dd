' Shows and edits the sheet1 table of a Jet database through the OLE DB provider. Each query
' handler opens its own connection, fills a fresh DataTable, points DataGridView1 and the shared
' bs at that table, then closes the connection, so browsing works on in-memory rows. Seven detail
' boxes are bound to bs columns, and TextChanged handlers copy each one into a mirror box. Insert
' and delete commands read the bound boxes, while update commands read the mirrors. The batch
' handlers walk bs from MoveFirst, reading the boxes after each move, so they act on whatever rows
' the last query left in bs. RadioButton1 sets ascending or descending order for every query.
Imports System.Data.OleDb

Public Class Form1
    ''' <summary>
    ''' bs is shared by the searches, detail boxes, navigator and every batch loop. Whatever table
    ''' it points at is what the batch operations act on. Handlers move it to its first row before
    ''' pointing it at a new table: under Mono a position past the new table's end throws "list position".
    ''' </summary>
    Dim bs As New BindingSource
    ''' <summary>
    ''' Runs LoadData once at startup. Apart from Button14_Click, this is the only path that adds
    ''' the text box bindings, so later handlers count on bs already feeding those boxes.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        LoadData()
        '載入資料

    End Sub

    ''' <summary>
    ''' Reads every sheet1 row ordered by 編號 and wires up the grid, bs, the seven detail boxes and
    ''' the navigator. It then closes the connection; the filled DataTable stays in memory for
    ''' navigation and the batch loops.
    ''' </summary>
    Private Sub LoadData()
        Dim cn As OleDbConnection = Nothing
        Dim da As OleDbDataAdapter = Nothing
        Dim ds As DataSet = Nothing
        Dim desc As String

        Try
            Dim cb As New OleDbConnectionStringBuilder
            cb.Provider = "Microsoft.Jet.OLEDB.4.0"
            cb.DataSource = "C:\便當\上慶客戶.mdb"
            cn = New OleDbConnection(cb.ConnectionString)
            cn.Open()

            Dim cmdstring As String = "Select 編號, 交易日期, 姓名, 身份證字號, 金額, 交易方式, 銷帳日期 From sheet1"
            ' A checked RadioButton1 gives ASC and any other state gives DESC. Only these two
            ' fixed words reach the ORDER BY text, so the concatenated query has exactly two
            ' possible forms.
            If RadioButton1.Checked Then
                desc = "ASC"
            Else
                desc = "DESC"
            End If
            cmdstring = cmdstring & " order by 編號 " & desc
            da = New OleDbDataAdapter(cmdstring, cn)

            ds = New DataSet
            ' Fill loads all returned rows into a DataTable named sheet1 inside ds. The grid and
            ' bs below are both given this same table object.
            da.Fill(ds, "sheet1")
            DataGridView1.DataSource = ds.Tables("sheet1")
            ' Format "C" shows numeric 金額 values as currency in the current culture, for example
            ' 250 with the culture's currency symbol. It changes display only, not the stored
            ' value.
            DataGridView1.Columns.Item("金額").DefaultCellStyle.Format = "C"


            ' The grid is bound to the table directly rather than through bs. Selecting a grid row
            ' therefore does not move bs; the detail boxes and the navigator follow bs only.
            bs.DataSource = ds.Tables("sheet1")

            ' The final True turns on formatting, so each box shows its column value converted to
            ' text. Each bound change raises that box's TextChanged, which refreshes its mirror
            ' box. A box can hold only one binding for Text, and adding a second raises an error;
            ' that is why Button14_Click clears these before adding them again.
            TextBox1.DataBindings.Add("Text", bs, "編號", True)
            TextBox2.DataBindings.Add("Text", bs, "交易日期", True)
            TextBox3.DataBindings.Add("Text", bs, "姓名", True)
            TextBox4.DataBindings.Add("Text", bs, "身份證字號", True)
            TextBx9.DataBindings.Add("Text", bs, "金額", True)
            TextBx10.DataBindings.Add("Text", bs, "交易方式", True)
            TextBx11.DataBindings.Add("Text", bs, "銷帳日期", True)

            ' The navigator's buttons move the same bs as Button2 to Button5, so they also drive
            ' the detail and mirror boxes.
            BindingNavigator1.BindingSource = bs
            DataGridView1.AutoResizeColumns()
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue '設定單數行的色彩
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory '雙數行色彩
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised

        Catch ex As Exception
            ' Any failure while opening, filling or binding is caught here and shown as a message.
            ' Steps after the failing one are skipped.
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            '資源釋放
            If cn IsNot Nothing Then cn.Close()
            ' Finally runs on success and on failure. The Nothing checks cover a failure that
            ' happens before an object is created. Disposing ds does not empty its tables, so the
            ' grid and bs keep their rows after this.
            If da IsNot Nothing Then da.Dispose()
            If ds IsNot Nothing Then ds.Dispose()

        End Try


    End Sub

    '載入資料
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Reloads all rows the same way LoadData does but adds no bindings. The existing bindings
        ' refer to bs and to column names, so pointing bs at the new table is enough for the boxes
        ' to show its rows.
        Dim cn As OleDbConnection = Nothing
        Dim da As OleDbDataAdapter = Nothing
        Dim ds As DataSet = Nothing

        Dim desc As String
        Try
            Dim cb As New OleDbConnectionStringBuilder
            cb.Provider = "Microsoft.Jet.OLEDB.4.0"
            cb.DataSource = "C:\便當\上慶客戶.mdb"
            cn = New OleDbConnection(cb.ConnectionString)
            cn.Open()
            Dim cmdstring As String = "Select 編號, 交易日期, 姓名, 身份證字號, 金額, 交易方式, 銷帳日期 From sheet1"

            If RadioButton1.Checked Then
                desc = "ASC"
            Else
                desc = "DESC"
            End If
            cmdstring = cmdstring & " order by 編號 " & desc
            da = New OleDbDataAdapter(cmdstring, cn)
            ds = New DataSet
            da.Fill(ds, "sheet1")
            DataGridView1.DataSource = ds.Tables("sheet1")
            DataGridView1.Columns.Item("金額").DefaultCellStyle.Format = "C"
            bs.MoveFirst()
            bs.DataSource = ds.Tables("sheet1")
            DataGridView1.AutoResizeColumns()

            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised

        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            '資源釋放
            If cn IsNot Nothing Then cn.Close()
            If da IsNot Nothing Then da.Dispose()
            If ds IsNot Nothing Then ds.Dispose()
        End Try


    End Sub

    '首筆
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The four move buttons change only bs.Position. That refreshes the bound boxes and,
        ' through their TextChanged handlers, the mirror boxes. On an empty list the moves do
        ' nothing.
        bs.MoveFirst()
    End Sub

    '上一筆
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        bs.MovePrevious()
    End Sub

    '下一筆
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' At the last row MoveNext stays on the last row. The batch loops therefore move only
        ' while the counter is below the row count.
        bs.MoveNext()
    End Sub

    '尾筆
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        bs.MoveLast()
    End Sub

    '單一資料搜尋
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Shows the default Form2 instance. Activate brings it to the front if it is already open.
        Form2.Show()
        Form2.Activate()
    End Sub

    '資料庫加入
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        ' Inserts one row from the seven bound boxes, then re-reads sheet1 and points the grid and
        ' bs at the new table. The inserted values are whatever the boxes show at the click,
        ' including any edits typed into them.
        Dim connstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\便當\上慶客戶.mdb"
        Dim conn As New OleDbConnection(connstring)
        Try
            conn.Open()
            Dim adp As OleDbDataAdapter = Nothing
            Dim dr1 As OleDbDataReader
            Dim ds As DataSet = Nothing
            Dim desc As String

            Dim sq As String = ""
            sq = "insert into sheet1 (編號, 交易日期, 姓名, 身份證字號, 金額, 交易方式, 銷帳日期)values(?,?,?,?,?,?,?)"

            ' The message box is modal, so the insert below waits until the user closes it.
            MessageBox.Show(sq, "新增成功,請按載入資料更新資料庫")
            Dim SqlCmd As New OleDbCommand(sq, conn)
            ' OLE DB parameters are positional. The seven values fill the seven ? marks in the
            ' order they are added, whatever name is passed, so this order must follow the column
            ' list in the SQL.
            SqlCmd.Parameters.AddWithValue("?", TextBox1.Text.ToString())
            SqlCmd.Parameters.AddWithValue("?", TextBox2.Text.ToString())
            SqlCmd.Parameters.AddWithValue("?", TextBox3.Text.ToString())
            SqlCmd.Parameters.AddWithValue("?", TextBox4.Text.ToString())
            SqlCmd.Parameters.AddWithValue("?", TextBx9.Text.ToString())
            SqlCmd.Parameters.AddWithValue("?", TextBx10.Text.ToString())
            SqlCmd.Parameters.AddWithValue("?", TextBx11.Text.ToString())
            ' ExecuteReader runs the insert. The reader is closed at once so the same connection
            ' is free for the Fill below.
            dr1 = SqlCmd.ExecuteReader
            dr1.Close()

            Dim cmdstring As String = "Select 編號, 交易日期, 姓名, 身份證字號, 金額, 交易方式, 銷帳日期 From sheet1"
            If RadioButton1.Checked Then
                desc = "ASC"
            Else
                desc = "DESC"
            End If
            cmdstring = cmdstring & " order by 編號 " & desc
            adp = New OleDbDataAdapter(cmdstring, conn)
            ds = New DataSet
            ' The refreshed rows go into a table named 名稱. The grid and bs use only the returned
            ' DataTable object, so the name has no effect on them.
            adp.Fill(ds, "名稱")

            DataGridView1.DataSource = ds.Tables("名稱")
            DataGridView1.AutoResizeColumns()

            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised
            bs.MoveFirst()
            bs.DataSource = ds.Tables("名稱")
            BindingNavigator1.BindingSource = bs


        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            ' adp and ds are declared inside Try, so Finally can reach only conn.
            conn.Close()


        End Try
    End Sub

    '刪除
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click



        ' Deletes the row whose 編號 matches TextBox1, then re-reads and rebinds the same way
        ' Button7_Click does.
        Dim connstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\便當\上慶客戶.mdb"
        Dim conn As New OleDbConnection(connstring)
        Try
            conn.Open()
            Dim adp As OleDbDataAdapter = Nothing
            Dim dr1 As OleDbDataReader
            Dim ds As DataSet = Nothing
            Dim desc As String

            Dim sq As String = ""
            sq = "delete from sheet1 where 編號=?"
            MessageBox.Show(sq, "刪除成功,請按載入資料更新資料庫")
            Dim SqlCmd As New OleDbCommand(sq, conn)
            ' Val reads the leading number from the text: "12" gives 12, "12abc" gives 12, and
            ' empty text gives 0. With an empty box the delete therefore targets 編號 0.
            SqlCmd.Parameters.AddWithValue("?", Val(TextBox1.Text.ToString()))
            dr1 = SqlCmd.ExecuteReader
            dr1.Close()

            Dim cmdstring As String = "Select 編號, 交易日期, 姓名, 身份證字號, 金額, 交易方式, 銷帳日期 From sheet1"
            If RadioButton1.Checked Then
                desc = "ASC"
            Else
                desc = "DESC"
            End If
            cmdstring = cmdstring & " order by 編號 " & desc
            adp = New OleDbDataAdapter(cmdstring, conn)
            ds = New DataSet
            adp.Fill(ds, "名稱")

            DataGridView1.DataSource = ds.Tables("名稱")
            DataGridView1.AutoResizeColumns()

            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised
            bs.MoveFirst()
            bs.DataSource = ds.Tables("名稱")
            BindingNavigator1.BindingSource = bs


        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            conn.Close()


        End Try
    End Sub


    '資料庫更新
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' Updates the row keyed by TextBox1 using the six mirror boxes, not the bound boxes. A
        ' user can type new values into the mirrors without editing the bs row, and then send them
        ' with this button.
        Dim connstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\便當\上慶客戶.mdb"
        Dim conn As New OleDbConnection(connstring)
        Try
            conn.Open()
            Dim adp As OleDbDataAdapter = Nothing
            Dim dr1 As OleDbDataReader
            Dim ds As DataSet = Nothing
            Dim desc As String

            Dim sq As String = ""
            sq = "update sheet1 set 交易日期=?,姓名=?,身份證字號=?,金額=?,交易方式=?,銷帳日期=? where 編號=?"

            MessageBox.Show(sq, "更新成功,請按載入資料更新資料庫")
            Dim SqlCmd As New OleDbCommand(sq, conn)
            ' The parameter order follows the SQL: the six SET values come first and the 編號 key
            ' comes last. Moving the key earlier would write it into a data column and shift every
            ' value.
            SqlCmd.Parameters.AddWithValue("?", TextBox6.Text.ToString())
            SqlCmd.Parameters.AddWithValue("?", TextBox7.Text.ToString())
            SqlCmd.Parameters.AddWithValue("?", TextBox8.Text.ToString())
            SqlCmd.Parameters.AddWithValue("?", TextBx12.Text.ToString())
            SqlCmd.Parameters.AddWithValue("?", TextBx13.Text.ToString())
            SqlCmd.Parameters.AddWithValue("?", TextBx14.Text.ToString())
            SqlCmd.Parameters.AddWithValue("?", Val(TextBox1.Text.ToString()))
            dr1 = SqlCmd.ExecuteReader
            dr1.Close()

            Dim cmdstring As String = "Select 編號, 交易日期, 姓名, 身份證字號, 金額, 交易方式, 銷帳日期 From sheet1"
            If RadioButton1.Checked Then
                desc = "ASC"
            Else
                desc = "DESC"
            End If
            cmdstring = cmdstring & " order by 編號 " & desc
            adp = New OleDbDataAdapter(cmdstring, conn)
            ds = New DataSet
            adp.Fill(ds, "名稱")

            DataGridView1.DataSource = ds.Tables("名稱")
            DataGridView1.AutoResizeColumns()

            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised
            bs.MoveFirst()
            bs.DataSource = ds.Tables("名稱")
            BindingNavigator1.BindingSource = bs


        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            conn.Close()


        End Try
    End Sub

    ''' <summary>
    ''' The mirror pairs are TextBox1 to TextBox5, TextBox2 to TextBox6, TextBox3 to TextBox7,
    ''' TextBox4 to TextBox8, and TextBx9, 10 and 11 to TextBx12, 13 and 14. Any bs move or edit in
    ''' a bound box overwrites the matching mirror.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        TextBox5.Text = TextBox1.Text
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        TextBox6.Text = TextBox2.Text.ToString
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        TextBox7.Text = TextBox3.Text
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        TextBox8.Text = TextBox4.Text
    End Sub

    ''' <summary>
    ''' Inserts into sheet1 every row bs currently holds, one command per row. Each row's values are
    ''' read from the bound boxes after bs has moved onto that row.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        Dim conn As OleDbConnection = Nothing
        Try
            Dim connstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\便當\上慶客戶.mdb"
            conn = New OleDbConnection(connstring)

            conn.Open()

            Dim i As Integer
            Dim a As Integer
            Dim sq As String
            Dim dr1 As OleDbDataReader
            ' a is fixed before the loop starts. Example: with 3 rows, iterations 1 and 2 call
            ' MoveNext and iteration 3 only sets focus, so each row is inserted once. With 0 rows
            ' the body never runs and the message reports 0.
            a = bs.Count
            bs.MoveFirst()
            For i = 1 To a

                sq = ""
                sq = "insert into sheet1 (編號, 交易日期, 姓名, 身份證字號, 金額, 交易方式, 銷帳日期)values(?,?,?,?,?,?,?)"
                Dim SqlCmd As New OleDbCommand(sq, conn)
                ' Binding updates happen synchronously inside MoveNext. By the time these reads
                ' run, the boxes already hold the row just reached.
                SqlCmd.Parameters.AddWithValue("?", TextBox1.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBox2.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBox3.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBox4.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBx9.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBx10.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBx11.Text.ToString())
                ' A failing insert jumps to Catch and ends the loop. Rows inserted before it stay
                ' in the table, because no transaction wraps the loop.
                dr1 = SqlCmd.ExecuteReader
                dr1.Close()
                If (i < a) Then
                    bs.MoveNext()
                Else
                    ' Focus on the last pass only returns the cursor to the 編號 box; it does not
                    ' move bs.
                    TextBox1.Focus()
                End If
            Next
            MessageBox.Show("共增加" & a & "筆資料", "整批新增結果")
        Catch ex As Exception
            '錯誤訊息視窗處理
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            '釋放資源
            If conn IsNot Nothing Then conn.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Deletes from sheet1 every 編號 that bs holds, after checking a number typed into an InputBox.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click


        Dim conn As OleDbConnection = Nothing
        Try

            Dim connstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\便當\上慶客戶.mdb"
            conn = New OleDbConnection(connstring)



            ' InputBox returns a string, which VB converts to Integer on assignment. Empty or
            ' non-numeric input fails that conversion and ends up in the Catch. Only the exact
            ' number compared below reaches the delete branch.
            Dim input As Integer = InputBox("請輸入密碼(所有資料將被刪除) : ", "有密碼才能變更12345678 ")
            If input <> 12345678 Then
                Dim icon As MessageBoxIcon
                icon = MessageBoxIcon.Warning
                Dim btn As MessageBoxButtons
                btn = MessageBoxButtons.OK

                MessageBox.Show("輸入密碼有誤,無法整批刪除,請重試", "錯誤訊息", btn, icon)
            Else


                ' The connection opens only on the accepted branch. Finally closes it either way,
                ' and Close on a connection that was never opened does nothing.
                conn.Open()

                Dim i As Integer
                Dim a As Integer
                Dim sq As String
                Dim dr1 As OleDbDataReader
                ' The loop walks the in-memory table. Deleting rows from the database does not
                ' shrink bs, and the grid keeps showing the deleted rows until the next reload.
                a = bs.Count
                bs.MoveFirst()
                For i = 1 To a

                    sq = ""
                    sq = "delete from sheet1 where 編號=?"

                    Dim SqlCmd As New OleDbCommand(sq, conn)
                    SqlCmd.Parameters.AddWithValue("?", Val(TextBox1.Text.ToString()))
                    dr1 = SqlCmd.ExecuteReader
                    dr1.Close()
                    If (i < a) Then
                        bs.MoveNext()
                    Else
                        TextBox1.Focus()
                    End If
                Next
                MessageBox.Show("共刪除" & a & "筆資料", "整批刪除結果")
            End If

        Catch ex As Exception
            '錯誤訊息視窗處理
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            '釋放資源
            If conn IsNot Nothing Then conn.Close()
        End Try
        '整批刪除資料庫

    End Sub

    ''' <summary>
    ''' Writes every row bs holds back to sheet1 by 編號, using the mirror boxes. A filtered view
    ''' updates only the rows it shows.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        Dim conn As OleDbConnection = Nothing
        Try
            Dim connstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\便當\上慶客戶.mdb"
            conn = New OleDbConnection(connstring)
            conn.Open()
            Dim i As Integer
            Dim a As Integer
            Dim sq As String
            Dim dr1 As OleDbDataReader
            ' Text typed into the mirrors before the click survives only while bs keeps its
            ' position, because each move refills the mirrors from the new row. Example: rows with
            ' 編號 5 and 9 send two UPDATEs, keyed 5 then 9. The message reports a, which is the
            ' number of commands sent rather than rows changed.
            a = bs.Count
            bs.MoveFirst()
            For i = 1 To a
                sq = ""
                sq = "update sheet1 set 交易日期=?,姓名=?,身份證字號=?,金額=?,交易方式=?,銷帳日期=? where 編號=?"

                Dim SqlCmd As New OleDbCommand(sq, conn)
                SqlCmd.Parameters.AddWithValue("?", TextBox6.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBox7.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBox8.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBx12.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBx13.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBx14.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", Val(TextBox1.Text.ToString()))
                dr1 = SqlCmd.ExecuteReader
                dr1.Close()

                If (i < a) Then            'this loops ensures that the user gets to the last record.
                    bs.MoveNext()
                Else
                    TextBox1.Focus()
                End If
            Next
            MessageBox.Show("共更新" & a & "筆資料", "整批更新結果")
        Catch ex As Exception
            '錯誤訊息視窗處理
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            '釋放資源
            If conn IsNot Nothing Then conn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Completes the mirror set for 金額, 交易方式 and 銷帳日期, which the update commands read from TextBx12
    ''' to TextBx14.
    ''' </summary>
    Private Sub TextBx9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBx9.TextChanged
        TextBx12.Text = TextBx9.Text
    End Sub


    Private Sub TextBx10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBx10.TextChanged
        TextBx13.Text = TextBx10.Text
    End Sub

    Private Sub TextBx11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBx11.TextChanged
        TextBx14.Text = TextBx11.Text.ToString()
    End Sub

    Private Sub DataGridView1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellContentClick

    End Sub

    ''' <summary>
    ''' Keyword search: one text is matched as a substring against five columns. A row is returned
    ''' if any one of them matches, and results are ordered by 編號.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click

        Dim cn As OleDbConnection = Nothing
        Dim da As OleDbDataAdapter = Nothing
        Dim ds As DataSet = Nothing

        Dim desc As String
        Try
            Dim cb As New OleDbConnectionStringBuilder
            cb.Provider = "Microsoft.Jet.OLEDB.4.0"
            cb.DataSource = "C:\便當\上慶客戶.mdb"
            cn = New OleDbConnection(cb.ConnectionString)
            cn.Open()
            Dim keywords As String
            Dim cmdstring As String = "Select 編號, 交易日期, 姓名, 身份證字號, 金額, 交易方式, 銷帳日期 From sheet1 "
            '發展宇萬用搜尋內容
            keywords = keyword.Text.ToString()
            ' Each ? here gets its own parameter below. OLE DB matches them by position, so there
            ' must be exactly five AddWithValue calls.
            cmdstring += "Where 姓名 Like ?"
            cmdstring += " or 交易日期 Like ?"
            cmdstring += " or 身份證字號 Like ?"
            cmdstring += " or 金額 Like ?"
            cmdstring += " or 交易方式 Like ?"

            If RadioButton1.Checked Then
                desc = "ASC"
            Else
                desc = "DESC"
            End If
            cmdstring = cmdstring & " order by 編號 " & desc
            da = New OleDbDataAdapter(cmdstring, cn)
            ' Wrapping the text in % turns Like into a contains match, so 王 becomes %王%. An empty
            ' keyword gives %%, which returns every row with at least one non-null searched
            ' column.
            da.SelectCommand.Parameters.AddWithValue("?", "%" + keywords + "%")
            da.SelectCommand.Parameters.AddWithValue("?", "%" + keywords + "%")
            da.SelectCommand.Parameters.AddWithValue("?", "%" + keywords + "%")
            da.SelectCommand.Parameters.AddWithValue("?", "%" + keywords + "%")
            da.SelectCommand.Parameters.AddWithValue("?", "%" + keywords + "%")

            ds = New DataSet
            da.Fill(ds, "sheet1")


            DataGridView1.DataSource = ds.Tables("sheet1")
            ' Lower-case c is the same currency format as C.
            DataGridView1.Columns.Item("金額").DefaultCellStyle.Format = "c"


            bs.MoveFirst()
            bs.DataSource = ds.Tables("sheet1")
            BindingNavigator1.BindingSource = bs
            DataGridView1.AutoResizeColumns()
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue '設定單數行的色彩
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory '雙數行色彩
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised
        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            '資源釋放
            If cn IsNot Nothing Then cn.Close()
            If da IsNot Nothing Then da.Dispose()
            If ds IsNot Nothing Then ds.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Range search on 交易日期 with a sort column chosen by radio buttons. It is the only search that
    ''' also rebuilds the text box bindings.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim cn As OleDbConnection = Nothing
        Dim da As OleDbDataAdapter = Nothing
        Dim ds As DataSet = Nothing

        Dim desc As String
        Dim columnname As String
        Dim y1, y2 As String


        Try
            Dim cb As New OleDbConnectionStringBuilder
            cb.Provider = "Microsoft.Jet.OLEDB.4.0"
            cb.DataSource = "C:\便當\上慶客戶.mdb"
            cn = New OleDbConnection(cb.ConnectionString)
            cn.Open()
            Dim cmdstring As String = "Select 編號, 交易日期, 姓名, 身份證字號, 金額, 交易方式, 銷帳日期 From sheet1 "
            ' Both bounds pass through Val below, so the comparison is numeric. Start 100 and end
            ' 200 give BETWEEN 100 AND 200, which includes both ends. Empty text gives 0, and a
            ' start above the end returns no rows.
            y1 = t1start.Text.ToString()
            y2 = t1end.Text.ToString()
            cmdstring = cmdstring + "Where (交易日期 BETWEEN ? AND ?)"

            If RadioButton1.Checked Then
                desc = "ASC"
            Else
                desc = "DESC"
            End If
            ' The first checked button in this order wins, and with none of the five checked the
            ' sort falls back to 銷帳日期. columnname is always one of six fixed names.
            If rbdate.Checked Then
                columnname = "交易日期"
            ElseIf rbname.Checked Then
                columnname = "姓名"
            ElseIf rbid.Checked Then
                columnname = "身份證字號"
            ElseIf rbamount.Checked Then
                columnname = "金額"
            ElseIf rbkind.Checked Then
                columnname = "交易方式"

            Else
                columnname = "銷帳日期"
                'this is the last choice
            End If
            cmdstring = cmdstring + " order by " & columnname & " " & desc
            da = New OleDbDataAdapter(cmdstring, cn)
            da.SelectCommand.Parameters.AddWithValue("?", Val(y1))
            da.SelectCommand.Parameters.AddWithValue("?", Val(y2))
            ds = New DataSet
            da.Fill(ds, "sheet1")

            DataGridView1.DataSource = ds.Tables("sheet1")
            DataGridView1.Columns.Item("金額").DefaultCellStyle.Format = "c"


            bs.MoveFirst()
            bs.DataSource = ds.Tables("sheet1")
            ' Clearing before Add keeps each box at a single Text binding. A second Add for the
            ' same property raises an error, and the Catch would stop the rebuild partway.
            TextBox1.DataBindings.Clear()
            TextBox2.DataBindings.Clear()
            TextBox3.DataBindings.Clear()
            TextBox4.DataBindings.Clear()
            TextBx9.DataBindings.Clear()
            TextBx10.DataBindings.Clear()
            TextBx11.DataBindings.Clear()
            TextBox1.DataBindings.Add("Text", bs, "編號", True)
            TextBox2.DataBindings.Add("Text", bs, "交易日期", True)
            TextBox3.DataBindings.Add("Text", bs, "姓名", True)
            TextBox4.DataBindings.Add("Text", bs, "身份證字號", True)
            TextBx9.DataBindings.Add("Text", bs, "金額", True)
            TextBx10.DataBindings.Add("Text", bs, "交易方式", True)
            TextBx11.DataBindings.Add("Text", bs, "銷帳日期", True)


            BindingNavigator1.BindingSource = bs
            DataGridView1.AutoResizeColumns()
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue '設定單數行的色彩
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory '雙數行色彩
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised
        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            '資源釋放
            If cn IsNot Nothing Then cn.Close()
            If da IsNot Nothing Then da.Dispose()
            If ds IsNot Nothing Then ds.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Range search on 銷帳日期. When rbnoback is checked it runs a fixed-value query ordered by 交易日期
    ''' instead.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click


        Dim cn As OleDbConnection = Nothing
        Dim da As OleDbDataAdapter = Nothing
        Dim ds As DataSet = Nothing

        Dim desc As String
        Dim y1, y2 As String


        Try
            Dim cb As New OleDbConnectionStringBuilder
            cb.Provider = "Microsoft.Jet.OLEDB.4.0"
            cb.DataSource = "C:\便當\上慶客戶.mdb"
            cn = New OleDbConnection(cb.ConnectionString)
            cn.Open()
            Dim cmdstring As String = "Select 編號, 交易日期, 姓名, 身份證字號, 金額, 交易方式, 銷帳日期 From sheet1 "
            y1 = t2start.Text.ToString()
            y2 = t2end.Text.ToString()
            cmdstring = cmdstring + "Where (銷帳日期 BETWEEN ? AND ?)"
            If RadioButton1.Checked Then
                desc = "ASC"
            Else
                desc = "DESC"
            End If

            ' This branch discards the range query built above and compares 銷帳日期 with a literal.
            ' y1 and y2 are not used on this path.
            If rbnoback.Checked Then
                cmdstring = ""
                cmdstring += "Select 編號, 交易日期, 姓名, 身份證字號, 金額, 交易方式, 銷帳日期 From sheet1 "
                cmdstring += "Where (銷帳日期=99990909) order by 交易日期 " & desc
            Else
                cmdstring = cmdstring + " order by 銷帳日期 " & desc
            End If

            da = New OleDbDataAdapter(cmdstring, cn)
            ' Parameters are added only for the range query, because the literal query has no ?
            ' marks to take them.
            If Not rbnoback.Checked Then
                da.SelectCommand.Parameters.AddWithValue("?", Val(y1))
                da.SelectCommand.Parameters.AddWithValue("?", Val(y2))
            End If
            ds = New DataSet
            da.Fill(ds, "sheet1")

            DataGridView1.DataSource = ds.Tables("sheet1")
            DataGridView1.Columns.Item("金額").DefaultCellStyle.Format = "c"

            bs.MoveFirst()
            bs.DataSource = ds.Tables("sheet1")
            BindingNavigator1.BindingSource = bs
            DataGridView1.AutoResizeColumns()
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue '設定單數行的色彩
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory '雙數行色彩
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised
        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            '資源釋放
            If cn IsNot Nothing Then cn.Close()
            If da IsNot Nothing Then da.Dispose()
            If ds IsNot Nothing Then ds.Dispose()
        End Try

    End Sub


    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim i As Integer
        Dim sum As Double
        Dim str As String
        Dim S As Integer
        ' Counts selected cells only. In row or column selection mode this includes every cell of
        ' the chosen rows or columns, so text cells are listed too.
        S = DataGridView1.SelectedCells.Count ' 計算被選取的項目個數。

        sum = 0 'the start value on a sum
        str = ""

        For i = 0 To S - 1
            ' Cells whose value is Nothing are skipped completely; they are neither listed nor
            ' summed.
            If DataGridView1.SelectedCells(i).Value <> Nothing Then
                str = str & DataGridView1.SelectedCells(i).Value.ToString + vbNewLine
                ' The cell value is added through VB late-bound conversion, so a numeric string such
                ' as "250" adds as 250. A name or other non-numeric text is listed but not added.
                ' Example: cells 100 and 250 give 350, and the message lists them one per line.
                If IsNumeric(DataGridView1.SelectedCells(i).Value) Then sum = sum + DataGridView1.SelectedCells(i).Value
            End If
        Next

        ' sum is a Double and is converted to text for display. With no numeric cell selected it
        ' shows 0.
        TextBox9.Text = sum

        MessageBox.Show(str, "計算加總之內容")

    End Sub

    Private Sub rbnoback_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnoback.CheckedChanged



    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Changes how DataGridView1 selects cells, based on the text chosen in the toolbar combo box.
    ''' </summary>
    Private Sub TSCB_SelectMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSCB_SelectMode.SelectedIndexChanged
        Dim idx As Integer = 0
        Select Case TSCB_SelectMode.Text
            Case "儲存格選取模式"
                ' Returning to cell or row selection turns automatic header sorting back on.
                DataGridView1.SelectionMode = DataGridViewSelectionMode.CellSelect
                For idx = 0 To DataGridView1.Columns.Count - 1
                    DataGridView1.Columns(idx).SortMode = DataGridViewColumnSortMode.Automatic
                Next
            Case "資料列選取模式"
                DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect
                For idx = 0 To DataGridView1.Columns.Count - 1
                    DataGridView1.Columns(idx).SortMode = DataGridViewColumnSortMode.Automatic
                Next
            Case "資料行選取模式"
                ' DataGridView raises an error if FullColumnSelect is set while any column still
                ' has Automatic sort mode. Every column is therefore made non-sortable before the
                ' mode changes.
                For idx = 0 To DataGridView1.Columns.Count - 1
                    DataGridView1.Columns(idx).SortMode = DataGridViewColumnSortMode.NotSortable
                Next
                DataGridView1.SelectionMode = DataGridViewSelectionMode.FullColumnSelect
            Case Else
                ' Any other text is replaced with the prompt, and the current selection mode stays
                ' as it was.
                TSCB_SelectMode.Text = "請選擇選取模式.."
        End Select
    End Sub


    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' Shows the default Form3 instance and brings it to the front.
        Form3.Show()
        Form3.Activate()
    End Sub

    ''' <summary>
    ''' Copies the rows bs holds into sheet1 of a second database file. Existing 編號 rows are updated
    ''' from the mirror boxes, and missing ones are inserted from the bound boxes.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click

        Dim conn As OleDbConnection = Nothing
        Try
            Dim connstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=C:\talreto\美蘭備份.mdb"
            conn = New OleDbConnection(connstring)
            conn.Open()

            Dim i As Integer
            Dim a As Integer
            Dim sqa As String
            Dim dr1a As OleDbDataReader
            a = bs.Count
            ' Two passes run over the same bs rows. The first updates matching rows in the backup
            ' file, then the second inserts the rows it does not hold yet. Each pass restarts with
            ' MoveFirst.
            bs.MoveFirst()
            For i = 1 To a

                sqa = ""
                sqa = "update sheet1 set 交易日期=?,姓名=?,身份證字號=?,金額=?,交易方式=?,銷帳日期=? where 編號=?"

                Dim SqlCmda As New OleDbCommand(sqa, conn)
                SqlCmda.Parameters.AddWithValue("?", TextBox6.Text.ToString())
                SqlCmda.Parameters.AddWithValue("?", TextBox7.Text.ToString())
                SqlCmda.Parameters.AddWithValue("?", TextBox8.Text.ToString())
                SqlCmda.Parameters.AddWithValue("?", TextBx12.Text.ToString())
                SqlCmda.Parameters.AddWithValue("?", TextBx13.Text.ToString())
                SqlCmda.Parameters.AddWithValue("?", TextBx14.Text.ToString())
                SqlCmda.Parameters.AddWithValue("?", Val(TextBox1.Text.ToString()))
                dr1a = SqlCmda.ExecuteReader
                dr1a.Close()

                If (i < a) Then            'this loops ensures that the user gets to the last record.
                    bs.MoveNext()
                Else
                    TextBox1.Focus()
                End If
            Next
            ' a counts the UPDATE commands sent. A row whose 編號 is absent from the second file
            ' matches nothing in this pass and is handled by the insert pass.
            MessageBox.Show("共更新" & a & "筆資料", "整批更新結果")

            Dim j As Integer
            Dim b As Integer
            Dim c As Integer
            Dim sq As String
            Dim dr1 As OleDbDataReader
            ' bs is unchanged between the passes, so b equals a.
            b = bs.Count
            bs.MoveFirst()
            For j = 1 To b

                sq = ""
                sq = "insert into sheet1 (編號, 交易日期, 姓名, 身份證字號, 金額, 交易方式, 銷帳日期)values(?,?,?,?,?,?,?)"
                Dim SqlCmd As New OleDbCommand(sq, conn)
                SqlCmd.Parameters.AddWithValue("?", TextBox1.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBox2.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBox3.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBox4.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBx9.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBx10.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBx11.Text.ToString())
                ' A row that the first pass updated is there already and is not added again.
                Dim SqlCmdb As New OleDbCommand("select count(*) from sheet1 where 編號=?", conn)
                SqlCmdb.Parameters.AddWithValue("?", Val(TextBox1.Text.ToString()))
                ' ExecuteScalar returns the count as an object, and the comparison with 0 is
                ' late-bound. c starts at 0, like every VB Integer local, and counts only rows
                ' actually inserted. Example: 5 rows in bs, 3 already present, gives 5 updates
                ' sent, then 2 inserts, and the message reports 2.
                If SqlCmdb.ExecuteScalar() = 0 Then
                    dr1 = SqlCmd.ExecuteReader
                    dr1.Close()
                    c = c + 1
                End If
                If (j < b) Then
                    bs.MoveNext()
                Else
                    TextBox1.Focus()
                End If
            Next


            MessageBox.Show("共增加" & c & "筆資料", "整批新增結果")

        Catch ex As Exception
            '錯誤訊息視窗處理
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            '釋放資源
            If conn IsNot Nothing Then conn.Close()
        End Try

    End Sub


    ''' <summary>
    ''' Runs the same update-then-insert copy as Button18_Click against a different database file.
    ''' The connection string is the only difference between the two methods.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click

        Dim conn As OleDbConnection = Nothing
        Try
            Dim connstring As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=d:\talreto\美蘭備份.mdb"
            conn = New OleDbConnection(connstring)
            conn.Open()

            Dim i As Integer
            Dim a As Integer
            Dim sqa As String
            Dim dr1a As OleDbDataReader
            a = bs.Count
            bs.MoveFirst()
            For i = 1 To a

                sqa = ""
                sqa = "update sheet1 set 交易日期=?,姓名=?,身份證字號=?,金額=?,交易方式=?,銷帳日期=? where 編號=?"

                Dim SqlCmda As New OleDbCommand(sqa, conn)
                SqlCmda.Parameters.AddWithValue("?", TextBox6.Text.ToString())
                SqlCmda.Parameters.AddWithValue("?", TextBox7.Text.ToString())
                SqlCmda.Parameters.AddWithValue("?", TextBox8.Text.ToString())
                SqlCmda.Parameters.AddWithValue("?", TextBx12.Text.ToString())
                SqlCmda.Parameters.AddWithValue("?", TextBx13.Text.ToString())
                SqlCmda.Parameters.AddWithValue("?", TextBx14.Text.ToString())
                SqlCmda.Parameters.AddWithValue("?", Val(TextBox1.Text.ToString()))
                dr1a = SqlCmda.ExecuteReader
                dr1a.Close()

                If (i < a) Then            'this loops ensures that the user gets to the last record.
                    bs.MoveNext()
                Else
                    TextBox1.Focus()
                End If
            Next
            MessageBox.Show("共更新" & a & "筆資料", "整批更新結果")

            Dim j As Integer
            Dim b As Integer
            Dim c As Integer
            Dim sq As String
            Dim dr1 As OleDbDataReader
            b = bs.Count
            bs.MoveFirst()
            For j = 1 To b

                sq = ""
                sq = "insert into sheet1 (編號, 交易日期, 姓名, 身份證字號, 金額, 交易方式, 銷帳日期)values(?,?,?,?,?,?,?)"
                Dim SqlCmd As New OleDbCommand(sq, conn)
                SqlCmd.Parameters.AddWithValue("?", TextBox1.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBox2.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBox3.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBox4.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBx9.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBx10.Text.ToString())
                SqlCmd.Parameters.AddWithValue("?", TextBx11.Text.ToString())
                ' A row that the first pass updated is there already and is not added again.
                Dim SqlCmdb As New OleDbCommand("select count(*) from sheet1 where 編號=?", conn)
                SqlCmdb.Parameters.AddWithValue("?", Val(TextBox1.Text.ToString()))
                If SqlCmdb.ExecuteScalar() = 0 Then
                    dr1 = SqlCmd.ExecuteReader
                    dr1.Close()
                    c = c + 1
                End If
                If (j < b) Then
                    bs.MoveNext()
                Else
                    TextBox1.Focus()
                End If
            Next
            MessageBox.Show("共增加" & c & "筆資料", "整批新增結果")

        Catch ex As Exception
            '錯誤訊息視窗處理
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            '釋放資源
            If conn IsNot Nothing Then conn.Close()
        End Try


    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox5.TextChanged

    End Sub

    '基本資料建檔
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        '基本資料的建檔
        Form4.Show()
        ' Activate brings the Form4 default instance to the front if it was already open.
        Form4.Activate()
    End Sub

    Private Sub GroupBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox6.Enter

    End Sub
End Class
