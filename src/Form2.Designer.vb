<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form 覆寫 Dispose 以清除元件清單。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    '為 Windows Form 設計工具的必要項
    Private components As System.ComponentModel.IContainer

    '注意: 以下為 Windows Form 設計工具所需的程序
    '可以使用 Windows Form 設計工具進行修改。
    '請不要使用程式碼編輯器進行修改。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.查詢內容 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.銷帳日期 = New System.Windows.Forms.RadioButton()
        Me.交易方式 = New System.Windows.Forms.RadioButton()
        Me.金額 = New System.Windows.Forms.RadioButton()
        Me.身份證字號 = New System.Windows.Forms.RadioButton()
        Me.姓名 = New System.Windows.Forms.RadioButton()
        Me.交易日期 = New System.Windows.Forms.RadioButton()
        Me.編號 = New System.Windows.Forms.RadioButton()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.會員 = New System.Windows.Forms.CheckBox()
        Me.會員編號 = New System.Windows.Forms.CheckBox()
        Me.尺碼 = New System.Windows.Forms.CheckBox()
        Me.大哥大 = New System.Windows.Forms.CheckBox()
        Me.電話二 = New System.Windows.Forms.CheckBox()
        Me.電話一 = New System.Windows.Forms.CheckBox()
        Me.地址 = New System.Windows.Forms.CheckBox()
        Me.生日 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.基生日 = New System.Windows.Forms.RadioButton()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.基查詢內容 = New System.Windows.Forms.TextBox()
        Me.基會員 = New System.Windows.Forms.RadioButton()
        Me.基會員編號 = New System.Windows.Forms.RadioButton()
        Me.基尺碼 = New System.Windows.Forms.RadioButton()
        Me.基大哥大 = New System.Windows.Forms.RadioButton()
        Me.基電話二 = New System.Windows.Forms.RadioButton()
        Me.基電話一 = New System.Windows.Forms.RadioButton()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button20 = New System.Windows.Forms.Button()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 630)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(1007, 25)
        Me.BindingNavigator1.TabIndex = 0
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "加入新的"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(24, 22)
        Me.BindingNavigatorCountItem.Text = "/{0}"
        Me.BindingNavigatorCountItem.ToolTipText = "項目總數"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorDeleteItem.Text = "刪除"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "移到最前面"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "移到上一個"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "位置"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 22)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "目前的位置"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveNextItem.Text = "移到下一個"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveLastItem.Text = "移到最後面"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.PapayaWhip
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 126)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(980, 422)
        Me.DataGridView1.TabIndex = 1
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button1.Location = New System.Drawing.Point(15, 26)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 25)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "交易資料建檔"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.查詢內容)
        Me.GroupBox1.Controls.Add(Me.Button3)
        Me.GroupBox1.Controls.Add(Me.銷帳日期)
        Me.GroupBox1.Controls.Add(Me.交易方式)
        Me.GroupBox1.Controls.Add(Me.金額)
        Me.GroupBox1.Controls.Add(Me.身份證字號)
        Me.GroupBox1.Controls.Add(Me.姓名)
        Me.GroupBox1.Controls.Add(Me.交易日期)
        Me.GroupBox1.Controls.Add(Me.編號)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(780, 47)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "請選擇交易資料表的資料及輸入各自查詢內容"
        '
        '查詢內容
        '
        Me.查詢內容.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.查詢內容.Location = New System.Drawing.Point(522, 17)
        Me.查詢內容.Name = "查詢內容"
        Me.查詢內容.Size = New System.Drawing.Size(127, 27)
        Me.查詢內容.TabIndex = 8
        Me.查詢內容.Text = "請輸入查詢內容"
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button3.Location = New System.Drawing.Point(655, 17)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(76, 27)
        Me.Button3.TabIndex = 7
        Me.Button3.Text = "搜尋"
        Me.Button3.UseVisualStyleBackColor = True
        '
        '銷帳日期
        '
        Me.銷帳日期.AutoSize = True
        Me.銷帳日期.Location = New System.Drawing.Point(445, 21)
        Me.銷帳日期.Name = "銷帳日期"
        Me.銷帳日期.Size = New System.Drawing.Size(71, 16)
        Me.銷帳日期.TabIndex = 6
        Me.銷帳日期.TabStop = True
        Me.銷帳日期.Text = "銷帳日期"
        Me.銷帳日期.UseVisualStyleBackColor = True
        '
        '交易方式
        '
        Me.交易方式.AutoSize = True
        Me.交易方式.Location = New System.Drawing.Point(362, 21)
        Me.交易方式.Name = "交易方式"
        Me.交易方式.Size = New System.Drawing.Size(71, 16)
        Me.交易方式.TabIndex = 5
        Me.交易方式.TabStop = True
        Me.交易方式.Text = "交易方式"
        Me.交易方式.UseVisualStyleBackColor = True
        '
        '金額
        '
        Me.金額.AutoSize = True
        Me.金額.Location = New System.Drawing.Point(309, 21)
        Me.金額.Name = "金額"
        Me.金額.Size = New System.Drawing.Size(47, 16)
        Me.金額.TabIndex = 4
        Me.金額.TabStop = True
        Me.金額.Text = "金額"
        Me.金額.UseVisualStyleBackColor = True
        '
        '身份證字號
        '
        Me.身份證字號.AutoSize = True
        Me.身份證字號.Location = New System.Drawing.Point(220, 21)
        Me.身份證字號.Name = "身份證字號"
        Me.身份證字號.Size = New System.Drawing.Size(83, 16)
        Me.身份證字號.TabIndex = 3
        Me.身份證字號.TabStop = True
        Me.身份證字號.Text = "身份證字號"
        Me.身份證字號.UseVisualStyleBackColor = True
        '
        '姓名
        '
        Me.姓名.AutoSize = True
        Me.姓名.Location = New System.Drawing.Point(167, 21)
        Me.姓名.Name = "姓名"
        Me.姓名.Size = New System.Drawing.Size(47, 16)
        Me.姓名.TabIndex = 2
        Me.姓名.TabStop = True
        Me.姓名.Text = "姓名"
        Me.姓名.UseVisualStyleBackColor = True
        '
        '交易日期
        '
        Me.交易日期.AutoSize = True
        Me.交易日期.Location = New System.Drawing.Point(80, 21)
        Me.交易日期.Name = "交易日期"
        Me.交易日期.Size = New System.Drawing.Size(71, 16)
        Me.交易日期.TabIndex = 1
        Me.交易日期.TabStop = True
        Me.交易日期.Text = "交易日期"
        Me.交易日期.UseVisualStyleBackColor = True
        '
        '編號
        '
        Me.編號.AutoSize = True
        Me.編號.Location = New System.Drawing.Point(15, 21)
        Me.編號.Name = "編號"
        Me.編號.Size = New System.Drawing.Size(47, 16)
        Me.編號.TabIndex = 0
        Me.編號.TabStop = True
        Me.編號.Text = "編號"
        Me.編號.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.會員)
        Me.GroupBox2.Controls.Add(Me.會員編號)
        Me.GroupBox2.Controls.Add(Me.尺碼)
        Me.GroupBox2.Controls.Add(Me.大哥大)
        Me.GroupBox2.Controls.Add(Me.電話二)
        Me.GroupBox2.Controls.Add(Me.電話一)
        Me.GroupBox2.Controls.Add(Me.地址)
        Me.GroupBox2.Controls.Add(Me.生日)
        Me.GroupBox2.Location = New System.Drawing.Point(431, 554)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(534, 59)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "隱藏欄位"
        '
        '會員
        '
        Me.會員.AutoSize = True
        Me.會員.Location = New System.Drawing.Point(465, 19)
        Me.會員.Name = "會員"
        Me.會員.Size = New System.Drawing.Size(48, 16)
        Me.會員.TabIndex = 7
        Me.會員.Text = "會員"
        Me.會員.UseVisualStyleBackColor = True
        '
        '會員編號
        '
        Me.會員編號.AutoSize = True
        Me.會員編號.Location = New System.Drawing.Point(387, 19)
        Me.會員編號.Name = "會員編號"
        Me.會員編號.Size = New System.Drawing.Size(72, 16)
        Me.會員編號.TabIndex = 6
        Me.會員編號.Text = "會員編號"
        Me.會員編號.UseVisualStyleBackColor = True
        '
        '尺碼
        '
        Me.尺碼.AutoSize = True
        Me.尺碼.Location = New System.Drawing.Point(333, 19)
        Me.尺碼.Name = "尺碼"
        Me.尺碼.Size = New System.Drawing.Size(48, 16)
        Me.尺碼.TabIndex = 5
        Me.尺碼.Text = "尺碼"
        Me.尺碼.UseVisualStyleBackColor = True
        '
        '大哥大
        '
        Me.大哥大.AutoSize = True
        Me.大哥大.Location = New System.Drawing.Point(267, 19)
        Me.大哥大.Name = "大哥大"
        Me.大哥大.Size = New System.Drawing.Size(60, 16)
        Me.大哥大.TabIndex = 4
        Me.大哥大.Text = "大哥大"
        Me.大哥大.UseVisualStyleBackColor = True
        '
        '電話二
        '
        Me.電話二.AutoSize = True
        Me.電話二.Location = New System.Drawing.Point(201, 19)
        Me.電話二.Name = "電話二"
        Me.電話二.Size = New System.Drawing.Size(60, 16)
        Me.電話二.TabIndex = 3
        Me.電話二.Text = "電話二"
        Me.電話二.UseVisualStyleBackColor = True
        '
        '電話一
        '
        Me.電話一.AutoSize = True
        Me.電話一.Location = New System.Drawing.Point(135, 19)
        Me.電話一.Name = "電話一"
        Me.電話一.Size = New System.Drawing.Size(60, 16)
        Me.電話一.TabIndex = 2
        Me.電話一.Text = "電話一"
        Me.電話一.UseVisualStyleBackColor = True
        '
        '地址
        '
        Me.地址.AutoSize = True
        Me.地址.Location = New System.Drawing.Point(81, 19)
        Me.地址.Name = "地址"
        Me.地址.Size = New System.Drawing.Size(48, 16)
        Me.地址.TabIndex = 1
        Me.地址.Text = "地址"
        Me.地址.UseVisualStyleBackColor = True
        '
        '生日
        '
        Me.生日.AutoSize = True
        Me.生日.Location = New System.Drawing.Point(24, 19)
        Me.生日.Name = "生日"
        Me.生日.Size = New System.Drawing.Size(48, 16)
        Me.生日.TabIndex = 0
        Me.生日.Text = "生日"
        Me.生日.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.Label19)
        Me.GroupBox3.Controls.Add(Me.Button4)
        Me.GroupBox3.Controls.Add(Me.TextBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(798, 22)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(194, 87)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "計算選取範圍的值"
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"儲存格選取模式", "資料列選取模式", "資料行選取模式", "請選擇選取模式.."})
        Me.ComboBox1.Location = New System.Drawing.Point(19, 54)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(147, 24)
        Me.ComboBox1.TabIndex = 29
        Me.ComboBox1.Text = "請選擇選取模式.."
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 21)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(48, 16)
        Me.Label19.TabIndex = 28
        Me.Label19.Text = "合計 :"
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button4.Location = New System.Drawing.Point(138, 15)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(50, 30)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "計算"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(60, 18)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(72, 27)
        Me.TextBox1.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.基生日)
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Controls.Add(Me.Label1)
        Me.GroupBox4.Controls.Add(Me.基查詢內容)
        Me.GroupBox4.Controls.Add(Me.基會員)
        Me.GroupBox4.Controls.Add(Me.基會員編號)
        Me.GroupBox4.Controls.Add(Me.基尺碼)
        Me.GroupBox4.Controls.Add(Me.基大哥大)
        Me.GroupBox4.Controls.Add(Me.基電話二)
        Me.GroupBox4.Controls.Add(Me.基電話一)
        Me.GroupBox4.Location = New System.Drawing.Point(12, 65)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(780, 44)
        Me.GroupBox4.TabIndex = 7
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "請選擇基本資料表的資料及輸入各自查詢內容"
        '
        '基生日
        '
        Me.基生日.AutoSize = True
        Me.基生日.Location = New System.Drawing.Point(399, 22)
        Me.基生日.Name = "基生日"
        Me.基生日.Size = New System.Drawing.Size(47, 16)
        Me.基生日.TabIndex = 9
        Me.基生日.TabStop = True
        Me.基生日.Text = "生日"
        Me.基生日.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button5.Location = New System.Drawing.Point(705, 15)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(69, 27)
        Me.Button5.TabIndex = 8
        Me.Button5.Text = "搜尋"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.Location = New System.Drawing.Point(458, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(124, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "請輸入查詢內容:"
        '
        '基查詢內容
        '
        Me.基查詢內容.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.基查詢內容.Location = New System.Drawing.Point(585, 17)
        Me.基查詢內容.Name = "基查詢內容"
        Me.基查詢內容.Size = New System.Drawing.Size(114, 27)
        Me.基查詢內容.TabIndex = 6
        '
        '基會員
        '
        Me.基會員.AutoSize = True
        Me.基會員.Location = New System.Drawing.Point(346, 21)
        Me.基會員.Name = "基會員"
        Me.基會員.Size = New System.Drawing.Size(47, 16)
        Me.基會員.TabIndex = 5
        Me.基會員.TabStop = True
        Me.基會員.Text = "會員"
        Me.基會員.UseVisualStyleBackColor = True
        '
        '基會員編號
        '
        Me.基會員編號.AutoSize = True
        Me.基會員編號.Location = New System.Drawing.Point(267, 21)
        Me.基會員編號.Name = "基會員編號"
        Me.基會員編號.Size = New System.Drawing.Size(71, 16)
        Me.基會員編號.TabIndex = 4
        Me.基會員編號.TabStop = True
        Me.基會員編號.Text = "會員編號"
        Me.基會員編號.UseVisualStyleBackColor = True
        '
        '基尺碼
        '
        Me.基尺碼.AutoSize = True
        Me.基尺碼.Location = New System.Drawing.Point(214, 21)
        Me.基尺碼.Name = "基尺碼"
        Me.基尺碼.Size = New System.Drawing.Size(47, 16)
        Me.基尺碼.TabIndex = 3
        Me.基尺碼.TabStop = True
        Me.基尺碼.Text = "尺碼"
        Me.基尺碼.UseVisualStyleBackColor = True
        '
        '基大哥大
        '
        Me.基大哥大.AutoSize = True
        Me.基大哥大.Location = New System.Drawing.Point(145, 21)
        Me.基大哥大.Name = "基大哥大"
        Me.基大哥大.Size = New System.Drawing.Size(59, 16)
        Me.基大哥大.TabIndex = 2
        Me.基大哥大.TabStop = True
        Me.基大哥大.Text = "大哥大"
        Me.基大哥大.UseVisualStyleBackColor = True
        '
        '基電話二
        '
        Me.基電話二.AutoSize = True
        Me.基電話二.Location = New System.Drawing.Point(80, 21)
        Me.基電話二.Name = "基電話二"
        Me.基電話二.Size = New System.Drawing.Size(59, 16)
        Me.基電話二.TabIndex = 1
        Me.基電話二.TabStop = True
        Me.基電話二.Text = "電話二"
        Me.基電話二.UseVisualStyleBackColor = True
        '
        '基電話一
        '
        Me.基電話一.AutoSize = True
        Me.基電話一.Location = New System.Drawing.Point(15, 21)
        Me.基電話一.Name = "基電話一"
        Me.基電話一.Size = New System.Drawing.Size(59, 16)
        Me.基電話一.TabIndex = 0
        Me.基電話一.TabStop = True
        Me.基電話一.Text = "電話一"
        Me.基電話一.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button6.Location = New System.Drawing.Point(227, 27)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(100, 23)
        Me.Button6.TabIndex = 8
        Me.Button6.Text = "範圍資料查詢"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button20)
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.Button6)
        Me.GroupBox5.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(12, 554)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(413, 59)
        Me.GroupBox5.TabIndex = 9
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "表單切換"
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button20.Location = New System.Drawing.Point(121, 27)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(100, 23)
        Me.Button20.TabIndex = 31
        Me.Button20.Text = "基本資料建檔"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(1007, 655)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Name = "Form2"
        Me.Text = "Form2"
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents 編號 As System.Windows.Forms.RadioButton
    Friend WithEvents 交易日期 As System.Windows.Forms.RadioButton
    Friend WithEvents 金額 As System.Windows.Forms.RadioButton
    Friend WithEvents 身份證字號 As System.Windows.Forms.RadioButton
    Friend WithEvents 姓名 As System.Windows.Forms.RadioButton
    Friend WithEvents 交易方式 As System.Windows.Forms.RadioButton
    Friend WithEvents 銷帳日期 As System.Windows.Forms.RadioButton
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents 查詢內容 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents 大哥大 As System.Windows.Forms.CheckBox
    Friend WithEvents 電話二 As System.Windows.Forms.CheckBox
    Friend WithEvents 電話一 As System.Windows.Forms.CheckBox
    Friend WithEvents 地址 As System.Windows.Forms.CheckBox
    Friend WithEvents 生日 As System.Windows.Forms.CheckBox
    Friend WithEvents 會員 As System.Windows.Forms.CheckBox
    Friend WithEvents 會員編號 As System.Windows.Forms.CheckBox
    Friend WithEvents 尺碼 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents 基電話二 As System.Windows.Forms.RadioButton
    Friend WithEvents 基電話一 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents 基查詢內容 As System.Windows.Forms.TextBox
    Friend WithEvents 基會員 As System.Windows.Forms.RadioButton
    Friend WithEvents 基會員編號 As System.Windows.Forms.RadioButton
    Friend WithEvents 基尺碼 As System.Windows.Forms.RadioButton
    Friend WithEvents 基大哥大 As System.Windows.Forms.RadioButton
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents 基生日 As System.Windows.Forms.RadioButton
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button20 As System.Windows.Forms.Button
End Class
