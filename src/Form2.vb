' Shows records from an Access database, opened through the Jet OLE DB provider, in DataGridView1,
' and BindingNavigator1 is driven by the shared field bs. Load fills the grid with every row of
' table 名稱. Button3 and Button5 instead join Sheet1 with 名稱, filter on one column chosen by
' checked controls and one text box value, then style the grid. Each query method opens its own
' connection, fills a new DataSet table named "sheet1", rebinds the grid and bs, and closes the
' connection in Finally. The other handlers hide columns, switch selection mode, sum selected
' cells or open other forms.
Imports System.Data.OleDb

Public Class Form2
    ''' <summary>
    ''' Replaced by a new BindingSource on every successful query, so BindingNavigator1 always
    ''' points at the most recently filled table rather than an earlier one.
    ''' </summary>
    Dim bs As New BindingSource

    Private Sub Form2_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' Fills the grid before the form is first shown, so the column-hiding and summing handlers
        ' have columns to work on.
        LoadData()

    End Sub

    ''' <summary>
    ''' Loads every row of 名稱 into a DataSet table named "sheet1", whatever the source table is
    ''' called, and lets the grid generate its columns from that result.
    ''' </summary>
    Private Sub LoadData()
        Dim dbConn As OleDbConnection = Nothing
        Dim dbAdapter As OleDbDataAdapter = Nothing
        Dim dbData As DataSet = Nothing

        Try

            '------------連結資料庫的方法-------------
            Dim conBuilder As New OleDbConnectionStringBuilder
            conBuilder.Provider = "Microsoft.Jet.OLEDB.4.0"
            conBuilder.DataSource = "C:\便當\上慶客戶.mdb"

            '建立OLEDB 連線物件
            dbConn = New OleDbConnection(conBuilder.ConnectionString)

            '開啟資料庫連線
            dbConn.Open()
            '-------------------end----------------------

            '建立需要執行的SQL指令
            Dim sqlstr As String = "Select * From 名稱"

            '建立資料配接器
            dbAdapter = New OleDbDataAdapter(sqlstr, dbConn)

            '建立資料集
            dbData = New DataSet()

            '執行SQL指令
            dbAdapter.Fill(dbData, "sheet1")

            '設定DataGridView 的資料來源
            DataGridView1.DataSource = dbData.Tables("sheet1")
            ' A fresh BindingSource is built rather than reusing the old one, so the navigator's
            ' position starts over on the new table.
            bs = New BindingSource
            bs.DataSource = dbData.Tables("sheet1")
            BindingNavigator1.BindingSource = bs

            ' Sizes columns only after the data is bound, because an empty grid has no columns to
            ' measure.
            DataGridView1.AutoResizeColumns()

            '設定資料cell 顏色
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised
        Catch ex As Exception
            ' Any failure, such as a missing database file or an unknown table, is shown to the
            ' user and swallowed, so the grid keeps whatever it showed before.
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            ' Runs on success and on failure. The null checks matter because the exception may
            ' come before a connection, adapter or DataSet has been created.
            If dbConn IsNot Nothing Then dbConn.Close()
            If dbAdapter IsNot Nothing Then dbAdapter.Dispose()
            If dbData IsNot Nothing Then dbData.Dispose()

        End Try
    End Sub


    ''' <summary>
    ''' Uses the default instance of Form1, so repeated clicks bring the same window forward instead
    ''' of opening new copies.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.Show()
        Form1.Activate()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadData()
    End Sub

    ''' <summary>
    ''' Searches transactions in Sheet1, joined with customer details from 名稱 on matching 姓名.
    ''' Because it is an INNER JOIN, Sheet1 rows whose name is not in 名稱 are left out, and a name
    ''' listed twice in 名稱 doubles its rows.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim dbConn As OleDbConnection = Nothing
        Dim dbAdapter As OleDbDataAdapter = Nothing
        Dim dbData As DataSet = Nothing

        Dim sqlstr As String = ""

        Try

            '------------連結資料庫的方法-------------
            Dim conBuilder As New OleDbConnectionStringBuilder
            conBuilder.Provider = "Microsoft.Jet.OLEDB.4.0"
            conBuilder.DataSource = "C:\便當\上慶客戶.mdb"

            '建立OLEDB 連線物件
            dbConn = New OleDbConnection(conBuilder.ConnectionString)

            '開啟資料庫連線
            dbConn.Open()
            '-------------------end----------------------

            '----------建立需要執行的SQL指令(姓名為文字)---------
            Dim Crit As String = ""
            sqlstr = "SELECT Sheet1.編號, Sheet1.交易日期, Sheet1.姓名, Sheet1.身份證字號, Sheet1.金額,"
            sqlstr += "Sheet1.交易方式, Sheet1.銷帳日期, 名稱.生日, 名稱.地址, 名稱.電話一, 名稱.電話二, "
            sqlstr += "名稱.大哥大, 名稱.尺碼, 名稱.會員編號, 名稱.會員"
            ' The FROM clause has no WHERE yet. Exactly one branch below appends a single-column
            ' equality test, so the finished query always has one filter.
            sqlstr += " FROM (Sheet1 INNER JOIN 名稱 ON Sheet1.姓名 = 名稱.姓名)"

            ' Branches are tested in order and the first checked control wins. If none of 編號
            ' through 交易方式 is checked, including when nothing is checked at all, the Else branch
            ' filters on 銷帳日期.
            If 編號.Checked = True Then
                Crit = "Sheet1.編號"
                ' For example, with 姓名 checked the query ends in " WHERE (Sheet1.姓名 = ?)", and the
                ' text box value fills the placeholder.
                sqlstr = sqlstr & " WHERE (" & Crit
                sqlstr = sqlstr & " = ?"
                sqlstr += ")"

            ElseIf 交易日期.Checked = True Then
                Crit = "Sheet1.交易日期"
                sqlstr = sqlstr & " WHERE (" & Crit

                sqlstr = sqlstr & " = ?"
                sqlstr += ")"
            ElseIf 姓名.Checked = True Then ' 文字使用
                Crit = "Sheet1.姓名"
                sqlstr = sqlstr & " WHERE (" & Crit

                sqlstr = sqlstr & " = ?"
                sqlstr += ")"
            ElseIf 身份證字號.Checked = True Then ' 文字使用
                Crit = "Sheet1.身份證字號"
                sqlstr = sqlstr & " WHERE (" & Crit

                sqlstr = sqlstr & " = ?"
                sqlstr += ")"
            ElseIf 金額.Checked = True Then
                Crit = "Sheet1.金額"
                sqlstr = sqlstr & " WHERE (" & Crit

                sqlstr = sqlstr & " = ?"
                sqlstr += ")"
            ElseIf 交易方式.Checked = True Then
                Crit = "Sheet1.交易方式"
                sqlstr = sqlstr & " WHERE (" & Crit

                sqlstr = sqlstr & " = ?"
                sqlstr += ")"

            Else
                Crit = "Sheet1.銷帳日期"
                sqlstr = sqlstr & " WHERE (" & Crit

                sqlstr = sqlstr & " = ?"
                sqlstr += ")"
            End If

            '建立資料配接器
            dbAdapter = New OleDbDataAdapter(sqlstr, dbConn)
            ' OLE DB binds "?" placeholders by position, not by name, so this single parameter
            ' fills the single placeholder. The value is always passed as the text box string.
            dbAdapter.SelectCommand.Parameters.AddWithValue("@查詢內容", 查詢內容.Text.ToString)

            '建立資料集
            dbData = New DataSet()

            '執行SQL指令
            dbAdapter.Fill(dbData, "sheet1")

            '設定DataGridView 的資料來源
            DataGridView1.DataSource = dbData.Tables("sheet1")
            bs = New BindingSource
            bs.DataSource = dbData.Tables("sheet1")
            BindingNavigator1.BindingSource = bs

            '欄位自動縮放大小
            DataGridView1.AutoResizeColumns()

            '設定資料cell 顏色
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised

            '設定資料及單元格式顏色
            DataGridView1.DefaultCellStyle.WrapMode = DataGridViewTriState.True
            DataGridView1.GridColor = Color.BlueViolet
            ' These lookups expect the column names produced by the SELECT above. A missing column
            ' returns Nothing and throws, which lands in the Catch.
            DataGridView1.Columns("編號").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("交易日期").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("姓名").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("身份證字號").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("金額").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("交易方式").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("銷帳日期").DefaultCellStyle.ForeColor = Color.Red
            '凍結欄位
            DataGridView1.Columns("編號").Frozen = True
            ' Freezing a DataGridView column also freezes every column to its left, so 交易日期
            ' between 編號 and 姓名 stays fixed while scrolling as well.
            DataGridView1.Columns("姓名").Frozen = True

        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            If dbConn IsNot Nothing Then dbConn.Close()
            If dbAdapter IsNot Nothing Then dbAdapter.Dispose()
            If dbData IsNot Nothing Then dbData.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Checked means hidden, so ticking the control hides 生日 and unticking shows it again. The grid
    ''' must already have a 生日 column, otherwise Columns returns Nothing and this handler throws
    ''' outside any Try.
    ''' </summary>
    Private Sub 生日_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 生日.Click
        If (生日.Checked = True) Then
            DataGridView1.Columns("生日").Visible = False
        Else
            DataGridView1.Columns("生日").Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same checked-means-hidden toggle for 地址, with the same need for that column to exist in the
    ''' current grid.
    ''' </summary>
    Private Sub 地址_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 地址.Click
        If (地址.Checked = True) Then
            DataGridView1.Columns("地址").Visible = False
        Else
            DataGridView1.Columns("地址").Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for 電話一. The same control also raises 電話一_CheckedChanged below, which does
    ''' nothing.
    ''' </summary>
    Private Sub 電話一_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 電話一.Click
        If (電話一.Checked = True) Then
            DataGridView1.Columns("電話一").Visible = False
        Else
            DataGridView1.Columns("電話一").Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for 電話二, which needs the column from the joined query.
    ''' </summary>
    Private Sub 電話二_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 電話二.Click
        If (電話二.Checked = True) Then
            DataGridView1.Columns("電話二").Visible = False
        Else
            DataGridView1.Columns("電話二").Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for 大哥大.
    ''' </summary>
    Private Sub 大哥大_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 大哥大.Click
        If (大哥大.Checked = True) Then
            DataGridView1.Columns("大哥大").Visible = False
        Else
            DataGridView1.Columns("大哥大").Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for 尺碼.
    ''' </summary>
    Private Sub 尺碼_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 尺碼.Click
        If (尺碼.Checked = True) Then
            DataGridView1.Columns("尺碼").Visible = False
        Else
            DataGridView1.Columns("尺碼").Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for 會員編號.
    ''' </summary>
    Private Sub 會員編號_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 會員編號.Click
        If (會員編號.Checked = True) Then
            DataGridView1.Columns("會員編號").Visible = False
        Else
            DataGridView1.Columns("會員編號").Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for 會員.
    ''' </summary>
    Private Sub 會員_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 會員.Click
        If (會員.Checked = True) Then
            DataGridView1.Columns("會員").Visible = False
        Else
            DataGridView1.Columns("會員").Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Adds up the values of the currently selected cells and writes the total to TextBox1. For
    ''' example, selecting 金額 cells of 120 and 80.5 gives 200.5.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        Dim SelectedCount As Integer
        Dim indexer As Integer
        SelectedCount = Me.DataGridView1.SelectedCells.Count
        Dim ValueSum As Double
        Dim ValueToolTip As String
        ValueSum = 0
        ValueToolTip = ""

        ' SelectedCells also holds the cells of whole selected rows or columns, which Mono's
        ' GetCellCount(Selected) leaves out. The order of the selected cells doesn't matter
        ' because only their sum is kept, for example 100 + 250 + an empty cell gives 350.
        For indexer = 0 To SelectedCount - 1
            '判斷 DataGridView.SelectedCells.Value 欄位是否為空字串、NULL或DBNull
            If Me.DataGridView1.SelectedCells(indexer).Value <> Nothing Then
                ValueToolTip += Me.DataGridView1.SelectedCells(indexer).Value.ToString & vbNewLine
                ' The value is converted to Double with late binding, so selecting a non-numeric
                ' text cell, such as a name, throws here with no handler.
                ValueSum += Me.DataGridView1.SelectedCells(indexer).Value
            End If
        Next
        ' The Double is converted implicitly to text, so the total is formatted with the current
        ' culture.
        Me.TextBox1.Text = ValueSum
    End Sub

    ''' <summary>
    ''' Works like Button3, but filters on a customer column from 名稱 chosen by the 基 controls, using
    ''' the 基查詢內容 text box.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim dbConn As OleDbConnection = Nothing
        Dim dbAdapter As OleDbDataAdapter = Nothing
        Dim dbData As DataSet = Nothing

        Dim sqlstr As String = ""

        Try

            '------------連結資料庫的方法-------------
            Dim conBuilder As New OleDbConnectionStringBuilder
            conBuilder.Provider = "Microsoft.Jet.OLEDB.4.0"
            conBuilder.DataSource = "C:\便當\上慶客戶.mdb"

            '建立OLEDB 連線物件
            dbConn = New OleDbConnection(conBuilder.ConnectionString)

            '開啟資料庫連線
            dbConn.Open()
            '-------------------end----------------------

            '----------建立需要執行的SQL指令---------
            Dim Crit As String = ""
            sqlstr = "SELECT Sheet1.編號, Sheet1.交易日期, Sheet1.姓名, Sheet1.身份證字號, Sheet1.金額,"
            sqlstr += "Sheet1.交易方式, Sheet1.銷帳日期, 名稱.生日, 名稱.地址, 名稱.電話一, 名稱.電話二, "
            sqlstr += "名稱.大哥大, 名稱.尺碼, 名稱.會員編號, 名稱.會員"
            sqlstr += " FROM (Sheet1 INNER JOIN 名稱 ON Sheet1.姓名 = 名稱.姓名)"
            ' First checked control wins. If none of 基電話一 through 基會員編號 is checked, the Else
            ' branch filters on 名稱.會員.
            If 基電話一.Checked = True Then
                Crit = "名稱.電話一"
                sqlstr = sqlstr & " WHERE (" & Crit

                sqlstr = sqlstr & " = ?"
                sqlstr += ")"
            ElseIf 基生日.Checked = True Then
                Crit = "名稱.生日"
                sqlstr = sqlstr & " WHERE (" & Crit
                sqlstr = sqlstr & " = ?"
                sqlstr += ")"
            ElseIf 基電話二.Checked = True Then ' 文字使用
                Crit = "名稱.電話二"
                sqlstr = sqlstr & " WHERE (" & Crit

                sqlstr = sqlstr & " = ?"
                sqlstr += ")"
            ElseIf 基大哥大.Checked = True Then ' 文字使用
                Crit = "名稱.大哥大"
                sqlstr = sqlstr & " WHERE (" & Crit

                sqlstr = sqlstr & " = ?"
                sqlstr += ")"
            ElseIf 基尺碼.Checked = True Then ' 文字使用
                Crit = "名稱.尺碼"
                sqlstr = sqlstr & " WHERE (" & Crit

                sqlstr = sqlstr & " = ?"
                sqlstr += ")"
            ElseIf 基會員編號.Checked = True Then
                Crit = "名稱.會員編號"
                sqlstr = sqlstr & " WHERE (" & Crit

                sqlstr = sqlstr & " = ?"
                sqlstr += ")"

            Else
                Crit = "名稱.會員"
                sqlstr = sqlstr & " WHERE (" & Crit

                sqlstr = sqlstr & " = ?"
                sqlstr += ")"
            End If

            '建立資料配接器
            dbAdapter = New OleDbDataAdapter(sqlstr, dbConn)
            ' Bound by position to the one "?" in the query. The parameter name itself plays no
            ' part in matching.
            dbAdapter.SelectCommand.Parameters.AddWithValue("@基查詢內容", 基查詢內容.Text.ToString)

            '建立資料集
            dbData = New DataSet()

            '執行SQL指令
            dbAdapter.Fill(dbData, "sheet1")

            '設定DataGridView 的資料來源
            DataGridView1.DataSource = dbData.Tables("sheet1")
            bs = New BindingSource
            bs.DataSource = dbData.Tables("sheet1")
            BindingNavigator1.BindingSource = bs

            '欄位自動縮放大小
            DataGridView1.AutoResizeColumns()

            '設定資料cell 顏色
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised

            '設定資料及單元格式顏色
            DataGridView1.DefaultCellStyle.WrapMode = DataGridViewTriState.True
            DataGridView1.GridColor = Color.BlueViolet
            DataGridView1.Columns("編號").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("交易日期").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("姓名").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("身份證字號").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("金額").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("交易方式").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("銷帳日期").DefaultCellStyle.ForeColor = Color.Red
            '凍結欄位
            DataGridView1.Columns("編號").Frozen = True
            ' As in Button3, freezing 姓名 also freezes 編號 and 交易日期, which sit to its left.
            DataGridView1.Columns("姓名").Frozen = True

        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            If dbConn IsNot Nothing Then dbConn.Close()
            If dbAdapter IsNot Nothing Then dbAdapter.Dispose()
            If dbData IsNot Nothing Then dbData.Dispose()

        End Try
    End Sub

    Private Sub 電話一_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 電話一.CheckedChanged

    End Sub

    ''' <summary>
    ''' Switches how clicks select cells. Any text other than the three mode names resets the combo
    ''' box to a prompt.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Dim i = 0
        Select Case ComboBox1.Text  '判斷類別名稱
            Case "儲存格選取模式"  '儲存格選取
                ' SelectionMode is set before sort modes become Automatic, because DataGridView
                ' rejects Automatic sorting while FullColumnSelect is still active.
                DataGridView1.SelectionMode = DataGridViewSelectionMode.CellSelect '儲存格
                For i = 0 To Me.DataGridView1.Columns.Count - 1
                    Me.DataGridView1.Columns(i).SortMode = DataGridViewColumnSortMode.Automatic  '設定欄位排序功能為自動
                Next
            Case "資料列選取模式"  '資料列選取
                DataGridView1.SelectionMode = DataGridViewSelectionMode.FullRowSelect '設定為選取整列
                For i = 0 To Me.DataGridView1.Columns.Count - 1
                    Me.DataGridView1.Columns(i).SortMode = DataGridViewColumnSortMode.Automatic  '設定欄位排序功能為自動
                Next
            Case "資料行選取模式"  '選欄位模式
                ' Sorting must be turned off on every column before FullColumnSelect is set, since
                ' DataGridView throws if any column is still sortable when that mode is applied.
                For i = 0 To Me.DataGridView1.Columns.Count - 1
                    Me.DataGridView1.Columns(i).SortMode = DataGridViewColumnSortMode.NotSortable  '設定欄位排序功能為關閉
                Next
                DataGridView1.SelectionMode = DataGridViewSelectionMode.FullColumnSelect '欄位
            Case Else
                ComboBox1.Text = "請選擇選取模式.." '設定顯示選單文字
        End Select
    End Sub

    Private Sub 基生日_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 基生日.CheckedChanged

    End Sub

    ''' <summary>
    ''' Opens or brings forward the default instance of Form3.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Form3.Show()
        Form3.Activate()
    End Sub

    ''' <summary>
    ''' Opens or brings forward the default instance of Form4.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Form4.Show()
        Form4.Activate()
    End Sub

End Class
