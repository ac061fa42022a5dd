''' <summary>Form1, the transactions of sheet1.</summary>
Public Class Form1Tests
    Inherits FormTest

    ''' <summary>
    ''' The seven detail boxes follow the table's column order from 編號 to 銷帳日期, so Boxes on them
    ''' reads back one whole row in that order.
    ''' </summary>
    Private ReadOnly DetailBoxes As String() = {"TextBox1", "TextBox2", "TextBox3", "TextBox4", "TextBx9", "TextBx10", "TextBx11"}
    ''' <summary>
    ''' The six edit boxes leave out 編號; the update in UpdateWritesTheEditBoxesToTheRowOfTextBox1
    ''' picks its row by TextBox1 instead.
    ''' </summary>
    Private ReadOnly EditBoxes As String() = {"TextBox6", "TextBox7", "TextBox8", "TextBx12", "TextBx13", "TextBx14"}

    ''' <summary>
    ''' Reads the named boxes' texts in the order given, so one expected array can be compared
    ''' against a fixed column order.
    ''' </summary>
    Private Function Boxes(ByVal f As Form, ByVal names As String()) As String()
        Return names.Select(Function(n) Text(f, n)).ToArray()
    End Function

    <Fact>
    Public Sub StartShowsEveryRowDescendingWithTheBoxesOnTheCurrentRow()
        Dim f = Open(Of Form1)()
        Assert.Empty(Dialogs)
        ' The three seeded rows show 編號 descending at start, and 金額 uses the currency format "C".
        Assert.Equal({"3", "2", "1"}, Column(f, "編號"))
        Assert.Equal("C", Grid(f).Columns("金額").DefaultCellStyle.Format)
        Assert.Equal(3, Ctl(Of BindingNavigator)(f, "BindingNavigator1").BindingSource.Count)
        ' Both box sets sit on the grid's first row, 編號 3, the newest.
        Assert.Equal({"3", "20260303", "王小明", "A123", "250", "現金", "99990909"}, Boxes(f, DetailBoxes))
        Assert.Equal({"20260303", "王小明", "A123", "250", "現金", "99990909"}, Boxes(f, EditBoxes))
    End Sub

    <Fact>
    Public Sub StartWithoutTheDatabaseFileEndsInTheExceptionMessage()
        ' Without the file, the stub OleDbConnection.Open throws FileNotFoundException. The form
        ' must turn that into a single exception message and leave the grid unbound.
        IO.File.Delete(MainDb)
        Dim f = Open(Of Form1)()
        Assert.StartsWith("例外產生|錯誤訊息:", Assert.Single(Dialogs))
        Assert.Null(Grid(f).DataSource)
    End Sub

    <Fact>
    Public Sub ReloadReadsTheTableAgainInTheChosenOrder()
        Dim f = Open(Of Form1)()
        ' Row 4 goes straight into the file, so it appears only if Button1 reads the table again
        ' rather than reusing what was loaded.
        Exec(MainDb, "insert into sheet1 values (4,20260404,'陳美','C789',60,'現金',99990909)")
        Ctl(Of RadioButton)(f, "RadioButton1").Checked = True
        Press(f, "Button1")
        Assert.Equal({"1", "2", "3", "4"}, Column(f, "編號"))
        ' Ascending order puts 編號 1 first, so TextBox1 reads 1 and the binding source counts all
        ' four rows.
        Assert.Equal({"4", "1"}, {CStr(Ctl(Of BindingNavigator)(f, "BindingNavigator1").BindingSource.Count), Text(f, "TextBox1")})
        Ctl(Of RadioButton)(f, "RadioButton2").Checked = True
        Press(f, "Button1")
        Assert.Equal({"4", "3", "2", "1"}, Column(f, "編號"))
    End Sub

    <Fact>
    Public Sub NavigationButtonsAndNavigatorMoveTheBoxes()
        Dim f = Open(Of Form1)()
        ' Button5 goes to the last row, which is 編號 1 in the descending grid. Button3 steps back
        ' to 2, Button2 jumps to the first row (3) and Button4 steps forward to 2. The edit boxes
        ' follow the same current row as the detail boxes.
        Press(f, "Button5")
        Assert.Equal({"1", "王小明", "120"}, Boxes(f, {"TextBox1", "TextBox3", "TextBx9"}))
        Press(f, "Button3")
        Assert.Equal({"2", "李大華", "80.5", "李大華", "80.5"}, Boxes(f, {"TextBox1", "TextBox3", "TextBx9", "TextBox7", "TextBx12"}))
        Press(f, "Button2")
        Assert.Equal("3", Text(f, "TextBox1"))
        Press(f, "Button4")
        Assert.Equal("2", Text(f, "TextBox1"))
        Ctl(Of BindingNavigator)(f, "BindingNavigator1").MoveLastItem.PerformClick()
        Assert.Equal("1", Text(f, "TextBox1"))
    End Sub

    <Fact>
    Public Sub InsertWritesTheDetailBoxesAsANewRow()
        Dim f = Open(Of Form1)()
        SetText(f, "TextBox1", "7", "TextBox2", "20260707", "TextBox3", "陳美", "TextBox4", "C789", "TextBx9", "99.5", "TextBx10", "匯款", "TextBx11", "99990909")
        ' The values bind to the seven ? markers by position, as the stub's
        ' OleDbParameterCollection keeps them. The grid then reloads with 7 on top.
        Assert.Equal({"新增成功,請按載入資料更新資料庫|insert into sheet1 (編號, 交易日期, 姓名, 身份證字號, 金額, 交易方式, 銷帳日期)values(?,?,?,?,?,?,?)"}, Press(f, "Button7"))
        Assert.Equal({"7|20260707|陳美|C789|99.5|匯款|99990909"}, Rows(MainDb, "select * from sheet1 where 編號=7"))
        Assert.Equal({"7", "3", "2", "1"}, Column(f, "編號"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheRowOfTextBox1()
        Dim f = Open(Of Form1)()
        ' Moves to 編號 1 so Button8 deletes that row. Afterwards the grid holds 3,2, and Button2
        ' still finds 3 first.
        Press(f, "Button5")
        Assert.Equal({"刪除成功,請按載入資料更新資料庫|delete from sheet1 where 編號=?"}, Press(f, "Button8"))
        Assert.Equal({"2", "3"}, Rows(MainDb, "select 編號 from sheet1 order by 編號"))
        Assert.Equal({"3", "2"}, Column(f, "編號"))
        Press(f, "Button2")
        Assert.Equal("3", Text(f, "TextBox1"))
    End Sub

    <Fact>
    Public Sub UpdateWritesTheEditBoxesToTheRowOfTextBox1()
        Dim f = Open(Of Form1)()
        ' The current row at start is 編號 3, so only that row changes and rows 1 and 2 keep their
        ' seeded values.
        SetText(f, "TextBox6", "20261212", "TextBox7", "張三", "TextBox8", "D000", "TextBx12", "300", "TextBx13", "刷卡", "TextBx14", "20261231")
        Press(f, "Button9")
        Assert.Equal({"1|20260101|王小明|A123|120|現金|20260105", "2|20260202|李大華|B456|80.5|刷卡|99990909", "3|20261212|張三|D000|300|刷卡|20261231"},
                     Rows(MainDb, "select * from sheet1 order by 編號"))
        Assert.Equal("張三", Column(f, "姓名")(0))
    End Sub

    <Fact>
    Public Sub BatchInsertWritesEveryRowOfBs()
        Dim f = Open(Of Form1)()
        ' Button10 inserts every row of the binding source again without removing any, so each 編號
        ' appears twice and row 2 gets an exact copy.
        Assert.Equal({"整批新增結果|共增加3筆資料"}, Press(f, "Button10"))
        Assert.Equal({"1", "1", "2", "2", "3", "3"}, Rows(MainDb, "select 編號 from sheet1 order by 編號"))
        Assert.Equal(2, Rows(MainDb, "select * from sheet1 where 編號=2 and 姓名='李大華' and 金額=80.5").Count)
        ' No handle may stay on the file after the batch; the stub's OleDbDataReader.Close
        ' disposes its command because a leftover statement keeps SQLite's file open.
        Assert.Equal(0, OpenHandles(MainDb))
    End Sub

    ''' <summary>
    ''' Only 12345678 lets the delete through. A wrong password leaves all three rows, and an empty
    ''' answer ends in the exception message rather than the wrong-password one.
    ''' </summary>
    <Theory>
    <InlineData("12345678", "整批刪除結果|共刪除3筆資料", 0)>
    <InlineData("1234", "錯誤訊息|輸入密碼有誤,無法整批刪除,請重試", 3)>
    <InlineData("", "例外產生|錯誤訊息:", 3)>
    Public Sub BatchDeleteNeedsThePassword(ByVal password As String, ByVal message As String, ByVal left As Integer)
        Dim f = Open(Of Form1)()
        Assert.StartsWith(message, Assert.Single(Press(f, "Button11", password)))
        Assert.Equal(left, Rows(MainDb, "select * from sheet1").Count)
        Assert.Equal(0, OpenHandles(MainDb))
    End Sub

    <Fact>
    Public Sub BatchDeleteAfterASearchDeletesOnlyTheFoundRows()
        Dim f = Open(Of Form1)()
        SetText(f, "keyword", "王小明")
        ' Searching 王小明 leaves rows 1 and 3, and the batch delete then works on those found rows
        ' only, leaving 2.
        Press(f, "Button13")
        Assert.Equal({"整批刪除結果|共刪除2筆資料"}, Press(f, "Button11", "12345678"))
        Assert.Equal({"2"}, Rows(MainDb, "select 編號 from sheet1"))
    End Sub

    <Fact>
    Public Sub BatchUpdateWritesGridEditsBack()
        Dim f = Open(Of Form1)()
        ' The grid is descending, so grid row 1 is 編號 2 and grid row 2 is 編號 1: 李大華 becomes 張三 and
        ' 120 becomes 130. All three rows count as updated, though one is unchanged.
        Grid(f).Rows(1).Cells("姓名").Value = "張三"
        Grid(f).Rows(2).Cells("金額").Value = 130D
        Assert.Equal({"整批更新結果|共更新3筆資料"}, Press(f, "Button12"))
        Assert.Equal({"1|20260101|王小明|A123|130|現金|20260105", "2|20260202|張三|B456|80.5|刷卡|99990909", "3|20260303|王小明|A123|250|現金|99990909"},
                     Rows(MainDb, "select * from sheet1 order by 編號"))
        Assert.Equal(0, OpenHandles(MainDb))
    End Sub

    ''' <summary>
    ''' The keyword is matched against several columns: 王 finds both 王小明 rows, 刷卡 the kind of row 2,
    ''' and 80 part of 80.5. An empty keyword matches all rows and 沒有 matches none. TextBox1 and the
    ''' navigator's count must follow the found rows.
    ''' </summary>
    <Theory>
    <InlineData("王", "3,1")>
    <InlineData("刷卡", "2")>
    <InlineData("80", "2")>
    <InlineData("", "3,2,1")>
    <InlineData("沒有", "")>
    Public Sub KeywordSearchMatchesNameDateIdAmountOrKind(ByVal keyword As String, ByVal found As String)
        Dim f = Open(Of Form1)()
        Press(f, "Button5")
        SetText(f, "keyword", keyword)
        Assert.Empty(Press(f, "Button13"))
        Assert.Equal(found, String.Join(",", Column(f, "編號")))
        If found <> "" Then Assert.Equal(found.Split(","c)(0), Text(f, "TextBox1"))
        Assert.Equal(found.Split(","c).Where(Function(s) s <> "").Count(), Ctl(Of BindingNavigator)(f, "BindingNavigator1").BindingSource.Count)
    End Sub

    ''' <summary>
    ''' Worked: 20260101 to 20260303 by 金額 ascending gives 80.5, 120, 250, that is 2,1,3. By 銷帳日期
    ''' ascending, 20260105 comes before the two 99990909 rows. A start after the end finds nothing.
    ''' </summary>
    <Theory>
    <InlineData("20260101", "20260202", "rbname", False, "1,2")>
    <InlineData("20260101", "20260303", "rbamount", True, "2,1,3")>
    <InlineData("20260101", "20260303", "rbback", True, "1,2,3")>
    <InlineData("20260303", "20260101", "rbdate", False, "")>
    Public Sub TradeDateRangeSortsByTheChosenColumn(ByVal start As String, ByVal [end] As String, ByVal sortBy As String, ByVal ascending As Boolean, ByVal found As String)
        Dim f = Open(Of Form1)()
        SetText(f, "t1start", start, "t1end", [end])
        Ctl(Of RadioButton)(f, sortBy).Checked = True
        ' Setting RadioButton1 to True means ascending; False leaves descending.
        Ctl(Of RadioButton)(f, "RadioButton1").Checked = ascending
        Assert.Empty(Press(f, "Button14"))
        Assert.Equal(found, String.Join(",", Column(f, "編號")))
        If found <> "" Then Assert.Equal(found.Split(","c)(0), Text(f, "TextBox1"))
    End Sub

    <Fact>
    Public Sub SettleDateRangeAndTheUnsettledRows()
        Dim f = Open(Of Form1)()
        ' Only row 1 has a 銷帳日期 (20260105) inside 2026. The other two carry 99990909, which
        ' rbnoback selects as the unsettled rows.
        SetText(f, "t2start", "20260101", "t2end", "20261231")
        Press(f, "Button15")
        Assert.Equal({"1"}, Column(f, "編號"))
        Assert.Equal({"1", "1"}, {CStr(Ctl(Of BindingNavigator)(f, "BindingNavigator1").BindingSource.Count), Text(f, "TextBox1")})
        Ctl(Of RadioButton)(f, "rbnoback").Checked = True
        Press(f, "Button15")
        Assert.Equal({"3", "2"}, Column(f, "編號"))
    End Sub

    <Fact>
    Public Sub SumOfSelectedCells()
        Dim f = Open(Of Form1)()
        Dim g = Grid(f)
        g.ClearSelection()
        ' 250 and 80.5 sum to 330.5. The 姓名 cell adds nothing to the sum, but its text is still
        ' listed in the message, which is compared sorted because selection order is not fixed.
        g.Rows(0).Cells("金額").Selected = True
        g.Rows(1).Cells("金額").Selected = True
        g.Rows(1).Cells("姓名").Selected = True
        Dim message = Assert.Single(Press(f, "Button16")).Split("|"c)
        Assert.Equal("330.5", Text(f, "TextBox9"))
        Assert.Equal("計算加總之內容", message(0))
        Assert.Equal({"250", "80.5", "李大華"}, message(1).Split({vbNewLine}, StringSplitOptions.RemoveEmptyEntries).OrderBy(Function(v) v))
    End Sub

    <Fact>
    Public Sub SelectModeColumnSumsAWholeColumn()
        Dim f = Open(Of Form1)()
        Dim mode = Ctl(Of ComboBox)(f, "TSCB_SelectMode")
        ' DataGridView throws on FullColumnSelect while a column is sortable, so index 2 switches
        ' sort mode off and index 0 turns it back to Automatic. For the whole 金額 column:
        ' 120+80.5+250 = 450.5.
        mode.SelectedIndex = 2
        Assert.Equal(DataGridViewSelectionMode.FullColumnSelect, Grid(f).SelectionMode)
        Assert.Equal(DataGridViewColumnSortMode.NotSortable, Grid(f).Columns("金額").SortMode)
        Grid(f).ClearSelection()
        Grid(f).Columns("金額").Selected = True
        Press(f, "Button16")
        Assert.Equal("450.5", Text(f, "TextBox9"))
        mode.SelectedIndex = 1
        Assert.Equal(DataGridViewSelectionMode.FullRowSelect, Grid(f).SelectionMode)
        mode.SelectedIndex = 0
        Assert.Equal(DataGridViewSelectionMode.CellSelect, Grid(f).SelectionMode)
        Assert.Equal(DataGridViewColumnSortMode.Automatic, Grid(f).Columns("金額").SortMode)
        ' Index 3 is the prompt text; choosing it falls back to CellSelect.
        mode.SelectedIndex = 3
        Assert.Equal("請選擇選取模式..", mode.Text)
        Assert.Equal(DataGridViewSelectionMode.CellSelect, Grid(f).SelectionMode)
    End Sub

    <Fact>
    Public Sub ButtonsOpenTheOtherForms()
        Dim f = Open(Of Form1)()
        AssertOpens(f, "Button6", GetType(Form2))
        AssertOpens(f, "Button17", GetType(Form3))
        AssertOpens(f, "Button20", GetType(Form4))
    End Sub

    <Theory>
    <InlineData("Button18", BackupC)>
    <InlineData("Button19", BackupD)>
    Public Sub BackupUpdatesTheRowsThereAndInsertsTheOthers(ByVal button As String, ByVal backup As String)
        ' The backup already holds 編號 1 with old values. The button updates that row and inserts
        ' the other two, though the update message counts all three rows.
        Exec(backup, "insert into sheet1 values (1,20250101,'舊名','X',1,'現金',1)")
        Dim f = Open(Of Form1)()
        Assert.Equal({"整批更新結果|共更新3筆資料", "整批新增結果|共增加2筆資料"}, Press(f, button))
        Assert.Equal({"1|20260101|王小明|A123|120|現金|20260105",
                      "2|20260202|李大華|B456|80.5|刷卡|99990909", "3|20260303|王小明|A123|250|現金|99990909"},
                     Rows(backup, "select * from sheet1 order by 編號"))
        Assert.Equal(0, OpenHandles(backup))
    End Sub
End Class
