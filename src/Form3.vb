' Queries an Access database through OLE DB, filters and sorts the rows in memory with LINQ, and
' shows the result both in DataGridView1 and as tab-separated text in TextBox1. Button1 reads the
' 名稱 table alone. Button4 joins Sheet1 to 名稱 on 姓名 and also totals 金額. Both take the field name
' and its bounds from 查詢欄位名稱, 起 and 迄, and the sort field from 排序欄位. The checkbox handlers and
' Button11/Button12 hide or show grid columns by name, so they need a query to have bound a grid
' holding those columns first; ListBox1 and ListBox2 hold the column names that Button11 hides.
Imports System.Data.OleDb
Public Class Form3

    ''' <summary>
    ''' Loads all rows of 名稱 and keeps those whose chosen field lies between 起 and 迄, sorted by the
    ''' field named in 排序欄位. A blank or unknown field name makes Field throw, which ends in the
    ''' Catch's message box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim objConnection As OleDbConnection = Nothing
        Dim objAdapter As OleDbDataAdapter = Nothing
        Dim objDataSet As DataSet = Nothing
        Try
            'Query of LINQ 
            Dim strField As String
            Dim ConnectionStringBuilder As New OleDbConnectionStringBuilder
            ConnectionStringBuilder.Provider = "Microsoft.Jet.OLEDB.4.0"
            ConnectionStringBuilder.DataSource = "C:\便當\上慶客戶.mdb"
            objConnection = New OleDbConnection(ConnectionStringBuilder.ConnectionString)
            objConnection.Open()
            ' 編號 is aliased to 基本編號, so this grid and Button4's grid share that column name, which
            ' the 基本編號 handler relies on.
            Dim strSQL As String = "Select 編號 as 基本編號, 姓名, 身份證字號, 生日, 地址, 電話一, 電話二, 大哥大, 尺碼, 會員編號, 會員 From 名稱"
            objAdapter = New OleDbDataAdapter(strSQL, objConnection)
            objDataSet = New DataSet
            ' The whole table is loaded into memory; the range filter below runs in LINQ, not in
            ' SQL.
            objAdapter.Fill(objDataSet, "名稱")
            strField = 查詢欄位名稱.Text.ToString
            ' The comparisons are late-bound between the field's Object value and the text box
            ' strings, so the outcome depends on the column's runtime type; for example, with 起 =
            ' "100" and 迄 = "200", a row holding 150 passes, and both ends are inclusive. The
            ' query is deferred and runs again each time it is enumerated.
            Dim query1 = From row In objDataSet.Tables("名稱")
                       Where (row.Field(Of Object)(strField) >= 起.Text) And (row.Field(Of Object)(strField) <= 迄.Text)
                       Order By row.Field(Of Object)(排序欄位.Text)
                       Select row
            ' AsDataView keeps the LINQ filter and order as a view over the table, so the grid's
            ' columns carry the SQL column names.
            DataGridView1.DataSource = query1.AsDataView
            Dim strMsg As String = "結果如下(取出查詢內容)" & vbCrLf
            ' Enumerating query1 runs the filter again, so these lines follow the same order as
            ' the grid. Each row becomes one tab-separated line, with 地址 last and a CRLF at the
            ' end.
            For Each rowSelected As DataRow In query1
                strMsg = strMsg & rowSelected.Field(Of Object)("基本編號") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("姓名") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("身份證字號") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("生日") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("電話一") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("電話二") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("大哥大") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("會員") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("尺碼") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("會員編號") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("地址") & vbCrLf
            Next
            TextBox1.Text = strMsg
            ' Styling is applied after binding, so AutoResizeColumns measures the new data.
            DataGridView1.AutoResizeColumns()
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised
        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            ' Runs whether or not the query failed; each object is checked for Nothing because an
            ' exception can occur before it is created.
            If objConnection IsNot Nothing Then objConnection.Close()
            If objAdapter IsNot Nothing Then objAdapter.Dispose()
            If objDataSet IsNot Nothing Then objDataSet.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the default instance of Form2, and Activate brings it to the front if it is already
    ''' open.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form2.Show()
        Form2.Activate()
    End Sub

    ''' <summary>
    ''' Same pattern as Button3, for Form1.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Form1.Show()
        Form1.Activate()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim objConnection As OleDbConnection = Nothing
        Dim objAdapter As OleDbDataAdapter = Nothing
        Dim objDataSet As DataSet = Nothing
        Try
            'Query of LINQ 
            Dim strField As String
            Dim ConnectionStringBuilder As New OleDbConnectionStringBuilder
            ConnectionStringBuilder.Provider = "Microsoft.Jet.OLEDB.4.0"
            ConnectionStringBuilder.DataSource = "C:\便當\上慶客戶.mdb"
            objConnection = New OleDbConnection(ConnectionStringBuilder.ConnectionString)
            objConnection.Open()
            ' The inner join keeps only Sheet1 rows whose 姓名 matches a row in 名稱; a name found
            ' twice in 名稱 yields each of its transactions twice. The two 編號 columns are aliased to
            ' 交易編號 and 基本編號 to keep them apart.
            Dim strSQL As String = "SELECT Sheet1.編號 as 交易編號, Sheet1.交易日期, Sheet1.姓名, Sheet1.身份證字號, Sheet1.金額,Sheet1.交易方式,Sheet1.銷帳日期, 名稱.編號 as 基本編號, 名稱.生日, 名稱.地址, 名稱.電話一, 名稱.電話二, 名稱.大哥大, 名稱.尺碼, 名稱.會員編號, 名稱.會員"
            strSQL &= " FROM (Sheet1 INNER JOIN 名稱 ON Sheet1.姓名 = 名稱.姓名)"
            objAdapter = New OleDbDataAdapter(strSQL, objConnection)
            objDataSet = New DataSet
            ' The joined result is stored under the table name 名稱, so the LINQ query reads it
            ' exactly as in Button1.
            objAdapter.Fill(objDataSet, "名稱")
            strField = 查詢欄位名稱.Text.ToString
            Dim query1 = From row In objDataSet.Tables("名稱")
                       Where (row.Field(Of Object)(strField) >= 起.Text) And (row.Field(Of Object)(strField) <= 迄.Text)
                       Order By row.Field(Of Object)(排序欄位.Text)
                       Select row
            DataGridView1.DataSource = query1.AsDataView
            Dim strMsg As String = "結果如下(取出查詢內容)" & vbCrLf
            ' Counter and total start at zero on each click because they are local.
            Dim Counter As Integer
            Dim total As Double
            For Each rowSelected As DataRow In query1
                strMsg = strMsg & rowSelected.Field(Of Object)("基本編號") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("姓名") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("身份證字號") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("生日") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("電話一") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("電話二") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("大哥大") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("尺碼") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("交易編號") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("會員編號") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("交易日期") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("金額") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("交易方式") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("銷帳日期") & vbTab
                strMsg = strMsg & rowSelected.Field(Of Object)("地址") & vbCrLf
                ' Late-bound addition into a Double; for example, two matching rows with 金額 100
                ' and 250 give total 350.
                total += rowSelected.Field(Of Object)("金額")
                Counter = Counter + 1
            Next
            TextBox1.Text = strMsg
            ' With the example above, this shows 350元 (共2筆).
            TextBox2.Text = CStr(total) & "元 (共" & CStr(Counter) & "筆)"
            DataGridView1.AutoResizeColumns()
            DataGridView1.RowsDefaultCellStyle.BackColor = Color.AliceBlue
            DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Ivory
            DataGridView1.CellBorderStyle = DataGridViewCellBorderStyle.Raised
            ' Red text marks the columns taken from Sheet1. These lookups need the join's column
            ' names, which only this query produces.
            DataGridView1.Columns("交易編號").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("交易日期").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("姓名").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("身份證字號").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("金額").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("交易方式").DefaultCellStyle.ForeColor = Color.Red
            DataGridView1.Columns("銷帳日期").DefaultCellStyle.ForeColor = Color.Red
            ' Freezing a column also freezes every column displayed to its left, so horizontal
            ' scrolling keeps everything up to 姓名 in view.
            DataGridView1.Columns("交易編號").Frozen = True
            DataGridView1.Columns("姓名").Frozen = True
        Catch ex As Exception
            MessageBox.Show("錯誤訊息:" & ex.Message, "例外產生")
        Finally
            If objConnection IsNot Nothing Then objConnection.Close()
            If objAdapter IsNot Nothing Then objAdapter.Dispose()
            If objDataSet IsNot Nothing Then objDataSet.Dispose()

        End Try
    End Sub

    ''' <summary>
    ''' Checked hides the column and unchecked shows it. This needs a query to have bound the grid
    ''' first; before that, Columns("生日") finds no column.
    ''' </summary>
    Private Sub 生日_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 生日.Click
        If 生日.Checked = True Then
            DataGridView1.Columns("生日").Visible = False
        Else
            DataGridView1.Columns("生日").Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Same toggle for 地址; like the other handlers, it depends on the column existing in the
    ''' current grid.
    ''' </summary>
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

    ''' <summary>
    ''' 會員編號 appears in both queries' results, so this works after either button.
    ''' </summary>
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
    ''' Uses CheckedChanged rather than Click, so it also runs when Checked is set from code.
    ''' </summary>
    Private Sub 基本編號_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 基本編號.CheckedChanged
        If 基本編號.Checked = True Then
            DataGridView1.Columns("基本編號").Visible = False
        Else
            DataGridView1.Columns("基本編號").Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Adds the seven Sheet1 column names only when both lists are empty, so this button can never
    ''' put a name into either list twice.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        If ListBox1.Items.Count = 0 And ListBox2.Items.Count = 0 Then
            ListBox1.Items.Add("交易編號")
            ListBox1.Items.Add("姓名")
            ListBox1.Items.Add("交易日期")
            ListBox1.Items.Add("身份證字號")
            ListBox1.Items.Add("金額")
            ListBox1.Items.Add("交易方式")
            ListBox1.Items.Add("銷帳日期")
        Else
            MessageBox.Show("您已經加入過清單項目", "資訊")
        End If
    End Sub

    ''' <summary>
    ''' Emptying both lists lets Button9 fill them again.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()
    End Sub

    ''' <summary>
    ''' Hides the grid column for each name in ListBox2. Each outer pass adds one more item to the
    ''' selection and then walks all selected items, so columns already handled are hidden again.
    ''' This accumulation relies on ListBox2 allowing multiple selection, and it leaves every item
    ''' selected.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim columnName As String
        For i As Integer = 0 To ListBox2.Items.Count - 1 Step 1
            ListBox2.SetSelected(i, True)
            For Each lbx As Object In ListBox2.SelectedItems
                columnName = CStr(lbx)
                DataGridView1.Columns(columnName).Visible = False
            Next
        Next
    End Sub

    ''' <summary>
    ''' Shows again the seven columns that Button9 lists, undoing Button11; these names exist only
    ''' in the grid bound by Button4.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        DataGridView1.Columns("交易編號").Visible = True
        DataGridView1.Columns("姓名").Visible = True
        DataGridView1.Columns("交易日期").Visible = True
        DataGridView1.Columns("身份證字號").Visible = True
        DataGridView1.Columns("金額").Visible = True
        DataGridView1.Columns("交易方式").Visible = True
        DataGridView1.Columns("銷帳日期").Visible = True
    End Sub

    ''' <summary>
    ''' Copies the selected items of ListBox1 to ListBox2 and then removes them. The count is taken
    ''' first. Each Remove drops the current first selected item, so SelectedItem then moves to the
    ''' next one; three selected items take three removals.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim iTotalSelect As Integer
        iTotalSelect = ListBox1.SelectedIndices.Count

        If iTotalSelect = 0 Then
            MessageBox.Show("［商品清單］無任何商品", "資訊")
            Exit Sub
        Else
            For Each lsi As Object In ListBox1.SelectedItems
                ListBox2.Items.Add(lsi)
            Next
            For j As Integer = 0 To iTotalSelect - 1
                Dim strValue As Object = ListBox1.SelectedItem
                ListBox1.Items.Remove(strValue)
            Next
        End If

    End Sub

    ''' <summary>
    ''' Moves every item. The count is captured before the loop because RemoveAt(0) shrinks Items,
    ''' and always removing index 0 empties the list from the front.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If ListBox1.Items.Count = 0 Then
            MessageBox.Show("［商品清單］無任何商品", "資訊")
            Exit Sub
        Else
            For Each lsi As Object In ListBox1.Items
                ListBox2.Items.Add(lsi)
            Next
            Dim iTotal As Integer
            iTotal = ListBox1.Items.Count
            For j As Integer = 0 To iTotal - 1
                ListBox1.Items.RemoveAt(0)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Mirror of Button5, moving selected items from ListBox2 back to ListBox1.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Dim iTotalSelect As Integer
        iTotalSelect = ListBox2.SelectedIndices.Count

        If iTotalSelect = 0 Then
            MessageBox.Show("［購物清單］無任何商品", "資訊")
            Exit Sub
        Else
            For Each lsi As Object In ListBox2.SelectedItems
                ListBox1.Items.Add(lsi)
            Next
            For j As Integer = 0 To iTotalSelect - 1
                Dim strValue As Object = ListBox2.SelectedItem
                ListBox2.Items.Remove(strValue)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Mirror of Button7, moving all items from ListBox2 back to ListBox1.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If ListBox2.Items.Count = 0 Then
            MessageBox.Show("［購物清單］無任何商品", "資訊")
            Exit Sub
        Else
            For Each lsi As Object In ListBox2.Items
                ListBox1.Items.Add(lsi)
            Next
            Dim iTotal As Integer
            iTotal = ListBox2.Items.Count
            For j As Integer = 0 To iTotal - 1
                ListBox2.Items.RemoveAt(0)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as Button3, for Form4.
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Form4.Show()
        Form4.Activate()
    End Sub
End Class
