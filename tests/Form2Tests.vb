''' <summary>Form2, searches over both tables.</summary>
Public Class Form2Tests
    Inherits FormTest

    <Fact>
    Public Sub OpensWithEveryMemberRow()
        ' Starts on all three members, listed in 編號 order 1,2,3.
        Dim f = Open(Of Form2)()
        Assert.Empty(Dialogs)
        Assert.Equal({"王小明", "李大華", "陳美"}, Column(f, "姓名"))
        Assert.Equal(3, Ctl(Of BindingNavigator)(f, "BindingNavigator1").BindingSource.Count)
    End Sub

    <Theory>
    <InlineData("姓名", "王小明", "1,3")>
    <InlineData("編號", "2", "2")>
    <InlineData("金額", "80.5", "2")>
    <InlineData("銷帳日期", "99990909", "2,3")>
    <InlineData("姓名", "林一", "")>
    Public Sub TransactionSearchShowsTheJoinedRows(ByVal field As String, ByVal value As String, ByVal found As String)
        ' Transaction 4 belongs to 林一, who has no row in 名稱, so the joined search never shows it:
        ' 林一 finds nothing, and 99990909 finds 2 and 3 but not 4.
        Exec(MainDb, "insert into sheet1 values (4,20260404,'林一','E555',10,'現金',99990909)")
        Dim f = Open(Of Form2)()
        ' 銷帳日期 has no radio set here; that search relies on the form's starting choice.
        If field <> "銷帳日期" Then Ctl(Of RadioButton)(f, field).Checked = True
        SetText(f, "查詢內容", value)
        Assert.Empty(Press(f, "Button3"))
        ' Sorted before comparing, because the joined rows' order is not fixed.
        Assert.Equal(found, String.Join(",", Column(f, "編號").OrderBy(Function(v) v)))
        Assert.Equal(Drawing.Color.Red, Grid(f).Columns("交易日期").DefaultCellStyle.ForeColor)
        Assert.Equal(Drawing.Color.Empty, Grid(f).Columns("生日").DefaultCellStyle.ForeColor)
        Assert.True(Grid(f).Columns("編號").Frozen And Grid(f).Columns("姓名").Frozen)
    End Sub

    ''' <summary>
    ''' Member fields pick members, then their transactions. Phone 041 is 李大華, so 2. Mobile 0911 and
    ''' membership 是 both reach 王小明's 1 and 3, while 陳美 has no transactions.
    ''' </summary>
    <Theory>
    <InlineData("基電話一", "041", "2")>
    <InlineData("基大哥大", "0911", "1,3")>
    <InlineData("基會員", "是", "1,3")>
    Public Sub MemberSearchShowsTheTransactionsOfTheMatchingMembers(ByVal field As String, ByVal value As String, ByVal found As String)
        Dim f = Open(Of Form2)()
        If field <> "基會員" Then Ctl(Of RadioButton)(f, field).Checked = True
        SetText(f, "基查詢內容", value)
        Assert.Empty(Press(f, "Button5"))
        Assert.Equal(found, String.Join(",", Column(f, "編號").OrderBy(Function(v) v)))
    End Sub

    <Fact>
    Public Sub HideBoxesHideAndShowTheirColumns()
        Dim f = Open(Of Form2)()
        AssertBoxesHideTheirColumns(f)
    End Sub

    <Fact>
    Public Sub SumOfSelectedCellsAndTheSelectionModes()
        Dim f = Open(Of Form2)()
        Ctl(Of RadioButton)(f, "姓名").Checked = True
        SetText(f, "查詢內容", "王小明")
        Press(f, "Button3")
        Grid(f).ClearSelection()
        Grid(f).Rows(0).Cells("金額").Selected = True
        Press(f, "Button4")
        ' Either 王小明 row may come first, so the single cell is 120 or 250. The whole column after
        ' the search sums 120+250 = 370.
        Assert.Contains(Text(f, "TextBox1"), {"120", "250"})
        Dim mode = Ctl(Of ComboBox)(f, "ComboBox1")
        mode.SelectedIndex = 1
        Assert.Equal(DataGridViewSelectionMode.FullRowSelect, Grid(f).SelectionMode)
        mode.SelectedIndex = 2
        Assert.Equal(DataGridViewSelectionMode.FullColumnSelect, Grid(f).SelectionMode)
        Grid(f).ClearSelection()
        Grid(f).Columns("金額").Selected = True
        Press(f, "Button4")
        Assert.Equal("370", Text(f, "TextBox1"))
    End Sub

    <Fact>
    Public Sub ButtonsOpenTheOtherForms()
        Dim f = Open(Of Form2)()
        AssertOpens(f, "Button1", GetType(Form1))
        AssertOpens(f, "Button6", GetType(Form3))
        AssertOpens(f, "Button20", GetType(Form4))
    End Sub
End Class
