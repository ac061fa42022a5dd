''' <summary>Form3, range searches and the column chooser.</summary>
Public Class Form3Tests
    Inherits FormTest

    ''' <summary>
    ''' These are the seven columns Button9 fills ListBox1 with, in its order; 生日 is not among them.
    ''' </summary>
    Private ReadOnly Chosen As String() = {"交易編號", "姓名", "交易日期", "身份證字號", "金額", "交易方式", "銷帳日期"}

    ''' <summary>
    ''' Fills the field, low bound, high bound and sort column, then presses the given search
    ''' button; each caller reads the result from the returned form.
    ''' </summary>
    Private Function Search(ByVal button As String, ByVal field As String, ByVal low As String, ByVal high As String, ByVal order As String) As Form3
        Dim f = Open(Of Form3)()
        SetText(f, "查詢欄位名稱", field, "起", low, "迄", high, "排序欄位", order)
        Press(f, button)
        Return f
    End Function

    ''' <summary>
    ''' Worked: 基本編號 2 to 3 sorted by 生日 puts 19700303 (member 3) before 19900202 (member 2). A text
    ''' field with equal bounds, 台中市, finds only member 2.
    ''' </summary>
    <Theory>
    <InlineData("基本編號", "2", "3", "生日", "3,2")>
    <InlineData("基本編號", "1", "3", "姓名", "2,1,3")>
    <InlineData("地址", "台中市", "台中市", "生日", "2")>
    Public Sub RangeSearchOverMembers(ByVal field As String, ByVal low As String, ByVal high As String, ByVal order As String, ByVal found As String)
        Dim f = Search("Button1", field, low, high, order)
        Assert.Empty(Dialogs)
        Assert.Equal(found, String.Join(",", Column(f, "基本編號")))
    End Sub

    <Theory>
    <InlineData("Button1")>
    <InlineData("Button4")>
    Public Sub ThePromptAsFieldEndsInTheExceptionMessage(ByVal button As String)
        ' Using the prompt text as the field name makes the query fail, ending in one exception
        ' dialog for either search button.
        Dim f = Search(button, "請選擇查詢欄位", "1", "1000", "生日")
        Assert.StartsWith("例外產生|錯誤訊息:", Assert.Single(Dialogs))
    End Sub

    <Fact>
    Public Sub JoinedSearchListsTheRowsAndTotalsTheAmounts()
        Dim f = Search("Button4", "交易編號", "1", "2", "交易編號")
        Assert.Empty(Dialogs)
        Assert.Equal({"1", "2"}, Column(f, "交易編號"))
        ' Transactions 1 and 2 total 120+80.5 = 200.5. TextBox1 holds three lines, the second
        ' beginning with transaction 1's tab-separated fields.
        Assert.Equal("200.5元 (共2筆)", Text(f, "TextBox2"))
        Dim lines = Text(f, "TextBox1").Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(3, lines.Length)
        Assert.StartsWith("1" & vbTab & "王小明" & vbTab & "A123" & vbTab & "19800101", lines(1))
        Assert.Equal(Drawing.Color.Red, Grid(f).Columns("金額").DefaultCellStyle.ForeColor)
        Assert.True(Grid(f).Columns("交易編號").Frozen)
    End Sub

    <Fact>
    Public Sub JoinedSearchOnATextFieldWithNoMatchTotalsZero()
        ' No 姓名 equals 林, so the total text shows a zero amount and a zero count.
        Dim f = Search("Button4", "姓名", "林", "林", "交易編號")
        Assert.Empty(Dialogs)
        Assert.Empty(Column(f, "交易編號"))
        Assert.Equal("0元 (共0筆)", Text(f, "TextBox2"))
    End Sub

    <Fact>
    Public Sub HideBoxesHideAndShowTheirColumns()
        Dim f = Search("Button4", "交易編號", "1", "3", "交易編號")
        AssertBoxesHideTheirColumns(f)
        ' On this grid the 基本編號 box hides the 基本編號 column.
        Ctl(Of CheckBox)(f, "基本編號").Checked = True
        Assert.False(Grid(f).Columns("基本編號").Visible)
        Ctl(Of CheckBox)(f, "基本編號").Checked = False
        Assert.True(Grid(f).Columns("基本編號").Visible)
    End Sub

    <Fact>
    Public Sub ColumnChooserMovesNamesAndHidesTheChosenColumns()
        Dim f = Search("Button4", "交易編號", "1", "3", "交易編號")
        Dim list1 = Ctl(Of ListBox)(f, "ListBox1")
        Dim list2 = Ctl(Of ListBox)(f, "ListBox2")
        ' Button7 on an empty ListBox1 complains. Button9 fills the list once, then refuses to add
        ' the names again. Button5 and Button6 each move one selected name and complain when
        ' nothing is selected. Button7 and Button8 move all names at once, one way each.
        Assert.Equal({"資訊|［商品清單］無任何商品"}, Press(f, "Button7"))
        Assert.Empty(Press(f, "Button9"))
        Assert.Equal(Chosen, list1.Items.Cast(Of String)())
        Assert.Equal({"資訊|您已經加入過清單項目"}, Press(f, "Button9"))
        Assert.Equal({"資訊|［商品清單］無任何商品"}, Press(f, "Button5"))
        list1.SelectedItem = "金額"
        Press(f, "Button5")
        Assert.Equal({"金額"}, list2.Items.Cast(Of String)())
        Assert.Equal(6, list1.Items.Count)
        Assert.Equal({"資訊|［購物清單］無任何商品"}, Press(f, "Button6"))
        list2.SelectedItem = "金額"
        Press(f, "Button6")
        Assert.Empty(list2.Items)
        Press(f, "Button7")
        Assert.Empty(list1.Items)
        Assert.Equal(Chosen.OrderBy(Function(n) n), list2.Items.Cast(Of String)().OrderBy(Function(n) n))
        ' Button11 hides the columns named in ListBox2 and Button12 shows them again; 生日, not
        ' listed, stays visible.
        Press(f, "Button11")
        Assert.All(Chosen, Sub(n) Assert.False(Grid(f).Columns(n).Visible, n))
        Assert.True(Grid(f).Columns("生日").Visible)
        Press(f, "Button12")
        Assert.All(Chosen, Sub(n) Assert.True(Grid(f).Columns(n).Visible, n))
        Press(f, "Button8")
        Assert.Equal(7, list1.Items.Count)
        Assert.Equal({"資訊|［購物清單］無任何商品"}, Press(f, "Button8"))
        ' Button10 empties both lists.
        Press(f, "Button10")
        Assert.Empty(list1.Items)
        Assert.Empty(list2.Items)
    End Sub

    <Fact>
    Public Sub ButtonsOpenTheOtherForms()
        Dim f = Open(Of Form3)()
        AssertOpens(f, "Button2", GetType(Form1))
        AssertOpens(f, "Button3", GetType(Form2))
        AssertOpens(f, "Button20", GetType(Form4))
    End Sub
End Class
