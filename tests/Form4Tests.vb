''' <summary>Form4, the members of 名稱.</summary>
Public Class Form4Tests
    Inherits FormTest

    <Fact>
    Public Sub OpensWithEveryMemberDescendingAndTheBoxesBound()
        Dim f = Open(Of Form4)()
        Assert.Empty(Dialogs)
        ' Members are shown descending by 編號, and both box sets, suffixed 1 and 2, start on member
        ' 3.
        Assert.Equal({"3", "2", "1"}, Column(f, "編號"))
        Assert.Equal({"3", "陳美", "C789", "19700303", "高雄市", "071", "072", "0933", "S", "V03", "是"},
                     {"編號1", "姓名1", "身份證字號1", "生日1", "地址1", "電話一1", "電話二1", "大哥大1", "尺碼1", "會員編號1", "會員1"}.Select(Function(n) Text(f, n)))
        Assert.Equal({"3", "陳美", "C789", "19700303", "高雄市", "071", "072", "0933", "S", "V03", "是"},
                     {"編號2", "姓名2", "身份證字號2", "生日2", "地址2", "電話一2", "電話二2", "大哥大2", "尺碼2", "會員編號2", "會員2"}.Select(Function(n) Text(f, n)))
    End Sub

    <Fact>
    Public Sub ReloadUsesTheChosenOrderAndResetsTheCombos()
        Dim f = Open(Of Form4)()
        ' The combos are changed and the position is moved before reloading. The test then sees
        ' both combos reset to 請選擇 and the boxes back on the first row of the new ascending order.
        Ctl(Of ComboBox)(f, "ComboBox1").SelectedIndex = 1
        Ctl(Of ComboBox)(f, "ComboBox2").SelectedIndex = 0
        Press(f, "Button5")
        Ctl(Of RadioButton)(f, "RadioButton1").Checked = True
        Press(f, "Button1")
        Assert.Equal({"1", "2", "3"}, Column(f, "編號"))
        Assert.Equal({"請選擇", "請選擇"}, {Text(f, "ComboBox1"), Text(f, "ComboBox2")})
        Assert.Equal({"1", "王小明"}, {Text(f, "編號1"), Text(f, "姓名1")})
    End Sub

    <Fact>
    Public Sub NavigationButtonsMoveTheBoxes()
        Dim f = Open(Of Form4)()
        ' Both box sets follow one position. Button5 goes to the last row (member 1), Button3 back
        ' to 2, Button2 to the first row (3) and Button4 forward to 2.
        Press(f, "Button5")
        Assert.Equal({"1", "王小明"}, {Text(f, "編號1"), Text(f, "姓名2")})
        Press(f, "Button3")
        Assert.Equal("2", Text(f, "編號1"))
        Press(f, "Button2")
        Assert.Equal("3", Text(f, "編號1"))
        Press(f, "Button4")
        Assert.Equal({"2", "李大華"}, {Text(f, "編號2"), Text(f, "姓名1")})
    End Sub

    <Fact>
    Public Sub InsertWritesTheOneBoxes()
        Dim f = Open(Of Form4)()
        ' Insert reads only the boxes suffixed 1. All eleven columns land in order, and the grid
        ' reloads with 4 first.
        SetText(f, "編號1", "4", "姓名1", "林一", "身份證字號1", "E555", "生日1", "20000404", "地址1", "花蓮", "電話一1", "031",
                "電話二1", "032", "大哥大1", "0944", "尺碼1", "XL", "會員編號1", "V04", "會員1", "否")
        Assert.Equal("新增成功,請按載入資料更新資料庫", Assert.Single(Press(f, "Button7")).Split("|"c)(0))
        Assert.Equal({"4|林一|E555|20000404|花蓮|031|032|0944|XL|V04|否"}, Rows(MainDb, "select * from 名稱 where 編號=4"))
        Assert.Equal({"4", "3", "2", "1"}, Column(f, "編號"))
        Assert.Equal(0, OpenHandles(MainDb))
    End Sub

    <Fact>
    Public Sub InsertRefusesANameAlreadyThere()
        Dim f = Open(Of Form4)()
        ' 李大華 is already member 2, so nothing is inserted and the row count stays 3; the dialog's
        ' first part is empty.
        SetText(f, "編號1", "4", "姓名1", "李大華")
        Assert.Equal({"|姓名重覆,資料庫裡巳經有相同的姓名:   李大華   請重新輸入"}, Press(f, "Button7"))
        Assert.Equal(3, Rows(MainDb, "select * from 名稱").Count)
        Assert.Equal(0, OpenHandles(MainDb))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheRowOfTheFirstNumberBox()
        Dim f = Open(Of Form4)()
        ' Button5 moves to member 1, which Button8 then deletes through a single positional ?
        ' marker.
        Press(f, "Button5")
        Assert.Equal({"刪除成功,請按載入資料更新資料庫|delete from 名稱 where 編號=?"}, Press(f, "Button8"))
        Assert.Equal({"2", "3"}, Rows(MainDb, "select 編號 from 名稱 order by 編號"))
        Assert.Equal({"3", "2"}, Column(f, "編號"))
        Press(f, "Button2")
        Assert.Equal("3", Text(f, "編號1"))
        Assert.Equal(0, OpenHandles(MainDb))
    End Sub

    <Fact>
    Public Sub UpdateWritesTheTwoBoxes()
        Dim f = Open(Of Form4)()
        ' Update reads the boxes suffixed 2, still on member 3 at start, so only that row's 姓名, 地址
        ' and 會員 change.
        SetText(f, "姓名2", "陳美美", "地址2", "屏東", "會員2", "否")
        Press(f, "Button9")
        Assert.Equal({"1|王小明|A123|19800101|台北市|021|022|0911|M|V01|是", "2|李大華|B456|19900202|台中市|041|042|0922|L|V02|否",
                      "3|陳美美|C789|19700303|屏東|071|072|0933|S|V03|否"}, Rows(MainDb, "select * from 名稱 order by 編號"))
        Assert.Equal(0, OpenHandles(MainDb))
    End Sub

    <Fact>
    Public Sub BatchInsertWritesEveryRowOfBs()
        Dim f = Open(Of Form4)()
        ' The file is emptied after the form has loaded, so Button10 writes back the three rows
        ' still held in the grid's binding source.
        Exec(MainDb, "delete from 名稱")
        Assert.Equal({"整批新增結果|共增加3筆資料"}, Press(f, "Button10"))
        Assert.Equal({"1|王小明", "2|李大華", "3|陳美"}, Rows(MainDb, "select 編號, 姓名 from 名稱 order by 編號"))
        Assert.Equal(0, OpenHandles(MainDb))
    End Sub

    <Fact>
    Public Sub BatchInsertStopsAtTheFirstNameAlreadyThere()
        Dim f = Open(Of Form4)()
        ' Only 李大華 stays in the file. The binding source runs 3,2,1: 陳美 is inserted, 李大華 is
        ' refused and the batch stops there, so 王小明 is never written and the count is 1.
        Exec(MainDb, "delete from 名稱 where 編號<>2")
        Assert.Equal({"|姓名重覆,資料庫裡巳經有相同的姓名:   李大華   請重新輸入", "整批新增結果|共增加1筆資料"}, Press(f, "Button10"))
        Assert.Equal({"2|李大華", "3|陳美"}, Rows(MainDb, "select 編號, 姓名 from 名稱 order by 編號"))
        Assert.Equal(0, OpenHandles(MainDb))
    End Sub

    ''' <summary>
    ''' Only 12345678 deletes. A wrong password leaves three rows, and an empty answer ends in the
    ''' exception message.
    ''' </summary>
    <Theory>
    <InlineData("12345678", "整批刪除結果|共刪除3筆資料", 0)>
    <InlineData("87654321", "錯誤訊息|輸入密碼有誤,無法整批刪除,請重試", 3)>
    <InlineData("", "例外產生|錯誤訊息:", 3)>
    Public Sub BatchDeleteNeedsThePassword(ByVal password As String, ByVal message As String, ByVal left As Integer)
        Dim f = Open(Of Form4)()
        Assert.StartsWith(message, Assert.Single(Press(f, "Button11", password)))
        Assert.Equal(left, Rows(MainDb, "select * from 名稱").Count)
        Assert.Equal(0, OpenHandles(MainDb))
    End Sub

    <Fact>
    Public Sub BatchUpdateWritesGridEditsBack()
        Dim f = Open(Of Form4)()
        ' In the descending grid, row 1 is member 2 and row 2 is member 1, so 李大華 moves to 台南市 and
        ' 王小明 gets size XS.
        Grid(f).Rows(1).Cells("地址").Value = "台南市"
        Grid(f).Rows(2).Cells("尺碼").Value = "XS"
        Assert.Equal({"整批更新結果|共更新3筆資料"}, Press(f, "Button12"))
        Assert.Equal({"1|王小明|XS|台北市", "2|李大華|L|台南市", "3|陳美|S|高雄市"}, Rows(MainDb, "select 編號, 姓名, 尺碼, 地址 from 名稱 order by 編號"))
        Assert.Equal(0, OpenHandles(MainDb))
    End Sub

    ''' <summary>
    ''' The keyword searches the text columns: 高雄 matches the address of 3, 0922 the mobile of 2,
    ''' and V0 every member number. After the search, the boxes follow the first found row.
    ''' </summary>
    <Theory>
    <InlineData("高雄", "3")>
    <InlineData("0922", "2")>
    <InlineData("V0", "3,2,1")>
    <InlineData("", "3,2,1")>
    Public Sub KeywordSearchOverTheTextColumnsRebindsBs(ByVal keyword As String, ByVal found As String)
        Dim f = Open(Of Form4)()
        Press(f, "Button5")
        SetText(f, "keyword", keyword)
        Assert.Empty(Press(f, "Button13"))
        Assert.Equal(found, String.Join(",", Column(f, "編號")))
        Assert.Equal(found.Split(","c)(0), Text(f, "編號1"))
    End Sub

    ''' <summary>
    ''' The range result fills the grid alone: the binding source keeps its three rows and 編號1 stays
    ''' on member 3. Worked: 編號 2 to 3 sorted by 生日 gives 3 (19700303), then 2.
    ''' </summary>
    <Theory>
    <InlineData("編號", "2", "3", "生日", "3,2")>
    <InlineData("地址", "台中市", "台北市", "編號", "1,2")>
    Public Sub RangeSearchShowsInTheGridOnly(ByVal field As String, ByVal low As String, ByVal high As String, ByVal order As String, ByVal found As String)
        Dim f = Open(Of Form4)()
        SetText(f, "查詢欄位名稱", field, "起", low, "迄", high, "排序欄位", order)
        Assert.Empty(Press(f, "Button16"))
        Assert.Equal(found, String.Join(",", Column(f, "編號")))
        Assert.Equal(3, Ctl(Of BindingNavigator)(f, "BindingNavigator1").BindingSource.Count)
        Assert.Equal("3", Text(f, "編號1"))
    End Sub

    <Fact>
    Public Sub RangeSearchWithThePromptAsFieldEndsInTheExceptionMessage()
        Dim f = Open(Of Form4)()
        ' With no field chosen, the query fails and the grid keeps its starting rows.
        Assert.StartsWith("例外產生|錯誤訊息:", Assert.Single(Press(f, "Button16")))
        Assert.Equal({"3", "2", "1"}, Column(f, "編號"))
    End Sub

    <Fact>
    Public Sub HideBoxesHideAndShowTheirColumns()
        Dim f = Open(Of Form4)()
        AssertBoxesHideTheirColumns(f)
        ' The 基本編號 box hides the column named 編號 on this form.
        Ctl(Of CheckBox)(f, "基本編號").Checked = True
        Assert.False(Grid(f).Columns("編號").Visible)
        Ctl(Of CheckBox)(f, "基本編號").Checked = False
        Assert.True(Grid(f).Columns("編號").Visible)
    End Sub

    <Fact>
    Public Sub MemberCombosFillTheMemberBoxes()
        Dim f = Open(Of Form4)()
        ' Choosing index 1 in ComboBox1 sets both member boxes to 否. ComboBox2 at index 0 then
        ' sets only 會員2 to 是.
        Ctl(Of ComboBox)(f, "ComboBox1").SelectedIndex = 1
        Assert.Equal({"否", "否"}, {Text(f, "會員1"), Text(f, "會員2")})
        Ctl(Of ComboBox)(f, "ComboBox2").SelectedIndex = 0
        Assert.Equal({"否", "是"}, {Text(f, "會員1"), Text(f, "會員2")})
    End Sub

    <Fact>
    Public Sub ButtonsOpenTheOtherForms()
        Dim f = Open(Of Form4)()
        AssertOpens(f, "Button6", GetType(Form2))
        AssertOpens(f, "Button17", GetType(Form3))
        AssertOpens(f, "Button14", GetType(Form1))
    End Sub
End Class
