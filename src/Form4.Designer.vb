<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.編號1 = New System.Windows.Forms.TextBox
        Me.姓名1 = New System.Windows.Forms.TextBox
        Me.身份證字號1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Button6 = New System.Windows.Forms.Button
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.地址2 = New System.Windows.Forms.TextBox
        Me.會員2 = New System.Windows.Forms.TextBox
        Me.會員編號2 = New System.Windows.Forms.TextBox
        Me.尺碼2 = New System.Windows.Forms.TextBox
        Me.大哥大2 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.電話二2 = New System.Windows.Forms.TextBox
        Me.編號2 = New System.Windows.Forms.TextBox
        Me.姓名2 = New System.Windows.Forms.TextBox
        Me.電話一2 = New System.Windows.Forms.TextBox
        Me.身份證字號2 = New System.Windows.Forms.TextBox
        Me.生日2 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.生日1 = New System.Windows.Forms.TextBox
        Me.地址1 = New System.Windows.Forms.TextBox
        Me.電話一1 = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.keyword = New System.Windows.Forms.TextBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Button14 = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.電話二1 = New System.Windows.Forms.TextBox
        Me.大哥大1 = New System.Windows.Forms.TextBox
        Me.尺碼1 = New System.Windows.Forms.TextBox
        Me.會員編號1 = New System.Windows.Forms.TextBox
        Me.會員1 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Button16 = New System.Windows.Forms.Button
        Me.迄 = New System.Windows.Forms.TextBox
        Me.起 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.排序欄位 = New System.Windows.Forms.ComboBox
        Me.查詢欄位名稱 = New System.Windows.Forms.ComboBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.基本編號 = New System.Windows.Forms.CheckBox
        Me.會員 = New System.Windows.Forms.CheckBox
        Me.會員編號 = New System.Windows.Forms.CheckBox
        Me.尺碼 = New System.Windows.Forms.CheckBox
        Me.大哥大 = New System.Windows.Forms.CheckBox
        Me.電話二 = New System.Windows.Forms.CheckBox
        Me.電話一 = New System.Windows.Forms.CheckBox
        Me.地址 = New System.Windows.Forms.CheckBox
        Me.生日 = New System.Windows.Forms.CheckBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCellsExceptHeaders
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Azure
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(12, 28)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(1010, 305)
        Me.DataGridView1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 364)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 30)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "編        號"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 400)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(84, 30)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "姓名"
        '
        '編號1
        '
        Me.編號1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.編號1.Location = New System.Drawing.Point(124, 364)
        Me.編號1.Name = "編號1"
        Me.編號1.Size = New System.Drawing.Size(85, 27)
        Me.編號1.TabIndex = 2
        '
        '姓名1
        '
        Me.姓名1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.姓名1.Location = New System.Drawing.Point(124, 397)
        Me.姓名1.Name = "姓名1"
        Me.姓名1.Size = New System.Drawing.Size(85, 27)
        Me.姓名1.TabIndex = 2
        '
        '身份證字號1
        '
        Me.身份證字號1.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.身份證字號1.Location = New System.Drawing.Point(124, 430)
        Me.身份證字號1.Multiline = True
        Me.身份證字號1.Name = "身份證字號1"
        Me.身份證字號1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.身份證字號1.Size = New System.Drawing.Size(190, 22)
        Me.身份證字號1.TabIndex = 2
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button1.Location = New System.Drawing.Point(17, 24)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(84, 21)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "載入資料"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button2.Location = New System.Drawing.Point(107, 24)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 23)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "首筆"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button3.Location = New System.Drawing.Point(256, 24)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "上一筆"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button4.Location = New System.Drawing.Point(183, 24)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(67, 23)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "下一筆"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button5.Location = New System.Drawing.Point(337, 24)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(64, 23)
        Me.Button5.TabIndex = 7
        Me.Button5.Text = "尾筆"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'BindingSource1
        '
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button6.Location = New System.Drawing.Point(18, 26)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(112, 25)
        Me.Button6.TabIndex = 8
        Me.Button6.Text = "基本資料查詢"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.BindingNavigator1.CountItem = Me.BindingNavigatorCountItem
        Me.BindingNavigator1.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.BindingNavigator1.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.BindingNavigator1.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.BindingNavigator1.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Me.BindingNavigatorPositionItem
        Me.BindingNavigator1.Size = New System.Drawing.Size(1034, 25)
        Me.BindingNavigator1.TabIndex = 9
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
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(28, 22)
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
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(17, 22)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(100, 22)
        Me.Button7.TabIndex = 10
        Me.Button7.Text = "加入資料庫"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(145, 22)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(105, 22)
        Me.Button8.TabIndex = 11
        Me.Button8.Text = "刪除資料庫"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(278, 22)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(123, 22)
        Me.Button9.TabIndex = 12
        Me.Button9.Text = "更新資料庫"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ComboBox2)
        Me.GroupBox1.Controls.Add(Me.地址2)
        Me.GroupBox1.Controls.Add(Me.會員2)
        Me.GroupBox1.Controls.Add(Me.會員編號2)
        Me.GroupBox1.Controls.Add(Me.尺碼2)
        Me.GroupBox1.Controls.Add(Me.大哥大2)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label25)
        Me.GroupBox1.Controls.Add(Me.Label26)
        Me.GroupBox1.Controls.Add(Me.Label28)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.電話二2)
        Me.GroupBox1.Controls.Add(Me.編號2)
        Me.GroupBox1.Controls.Add(Me.姓名2)
        Me.GroupBox1.Controls.Add(Me.電話一2)
        Me.GroupBox1.Controls.Add(Me.身份證字號2)
        Me.GroupBox1.Controls.Add(Me.生日2)
        Me.GroupBox1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(320, 339)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(312, 440)
        Me.GroupBox1.TabIndex = 13
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "更新資料(直接修改欲變動欄位再按更新)"
        '
        'ComboBox2
        '
        Me.ComboBox2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"是", "否"})
        Me.ComboBox2.Location = New System.Drawing.Point(219, 336)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(87, 24)
        Me.ComboBox2.TabIndex = 59
        Me.ComboBox2.Text = "請選擇"
        '
        '地址2
        '
        Me.地址2.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.地址2.Location = New System.Drawing.Point(115, 369)
        Me.地址2.Multiline = True
        Me.地址2.Name = "地址2"
        Me.地址2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.地址2.Size = New System.Drawing.Size(191, 45)
        Me.地址2.TabIndex = 58
        '
        '會員2
        '
        Me.會員2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.會員2.Location = New System.Drawing.Point(115, 336)
        Me.會員2.Name = "會員2"
        Me.會員2.Size = New System.Drawing.Size(96, 27)
        Me.會員2.TabIndex = 57
        '
        '會員編號2
        '
        Me.會員編號2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.會員編號2.Location = New System.Drawing.Point(115, 303)
        Me.會員編號2.Name = "會員編號2"
        Me.會員編號2.Size = New System.Drawing.Size(96, 27)
        Me.會員編號2.TabIndex = 56
        '
        '尺碼2
        '
        Me.尺碼2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.尺碼2.Location = New System.Drawing.Point(115, 264)
        Me.尺碼2.Name = "尺碼2"
        Me.尺碼2.Size = New System.Drawing.Size(96, 27)
        Me.尺碼2.TabIndex = 55
        '
        '大哥大2
        '
        Me.大哥大2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.大哥大2.Location = New System.Drawing.Point(115, 231)
        Me.大哥大2.Name = "大哥大2"
        Me.大哥大2.Size = New System.Drawing.Size(96, 27)
        Me.大哥大2.TabIndex = 54
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label8.Location = New System.Drawing.Point(17, 336)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(69, 30)
        Me.Label8.TabIndex = 53
        Me.Label8.Text = "會員"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label9.Location = New System.Drawing.Point(14, 306)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 30)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "會員編號"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label10.Location = New System.Drawing.Point(14, 270)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(72, 30)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "尺碼"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label11.Location = New System.Drawing.Point(14, 234)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 30)
        Me.Label11.TabIndex = 50
        Me.Label11.Text = "大哥大"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label12.Location = New System.Drawing.Point(14, 198)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(72, 30)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "電話二"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label13.Location = New System.Drawing.Point(14, 161)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 30)
        Me.Label13.TabIndex = 48
        Me.Label13.Text = "電話一"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label14.Location = New System.Drawing.Point(17, 366)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(69, 30)
        Me.Label14.TabIndex = 43
        Me.Label14.Text = "地址"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label25.Location = New System.Drawing.Point(14, 124)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(59, 30)
        Me.Label25.TabIndex = 42
        Me.Label25.Text = "生日"
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label26.Location = New System.Drawing.Point(14, 91)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(95, 30)
        Me.Label26.TabIndex = 44
        Me.Label26.Text = "身份證字號"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label28.Location = New System.Drawing.Point(14, 58)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(84, 30)
        Me.Label28.TabIndex = 45
        Me.Label28.Text = "姓名"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label29.Location = New System.Drawing.Point(14, 22)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(84, 30)
        Me.Label29.TabIndex = 47
        Me.Label29.Text = "編        號"
        '
        '電話二2
        '
        Me.電話二2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.電話二2.Location = New System.Drawing.Point(115, 193)
        Me.電話二2.Name = "電話二2"
        Me.電話二2.Size = New System.Drawing.Size(96, 27)
        Me.電話二2.TabIndex = 5
        '
        '編號2
        '
        Me.編號2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.編號2.Location = New System.Drawing.Point(115, 22)
        Me.編號2.Name = "編號2"
        Me.編號2.Size = New System.Drawing.Size(85, 27)
        Me.編號2.TabIndex = 2
        Me.編號2.Visible = False
        '
        '姓名2
        '
        Me.姓名2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.姓名2.Location = New System.Drawing.Point(115, 55)
        Me.姓名2.Name = "姓名2"
        Me.姓名2.Size = New System.Drawing.Size(85, 27)
        Me.姓名2.TabIndex = 2
        '
        '電話一2
        '
        Me.電話一2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.電話一2.Location = New System.Drawing.Point(115, 158)
        Me.電話一2.Name = "電話一2"
        Me.電話一2.Size = New System.Drawing.Size(100, 27)
        Me.電話一2.TabIndex = 4
        '
        '身份證字號2
        '
        Me.身份證字號2.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.身份證字號2.Location = New System.Drawing.Point(115, 88)
        Me.身份證字號2.Multiline = True
        Me.身份證字號2.Name = "身份證字號2"
        Me.身份證字號2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.身份證字號2.Size = New System.Drawing.Size(191, 22)
        Me.身份證字號2.TabIndex = 2
        '
        '生日2
        '
        Me.生日2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.生日2.Location = New System.Drawing.Point(115, 121)
        Me.生日2.Name = "生日2"
        Me.生日2.Size = New System.Drawing.Size(101, 27)
        Me.生日2.TabIndex = 3
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.GroupBox2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 64)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(214, 57)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "排序方式"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RadioButton2.Location = New System.Drawing.Point(102, 26)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton2.TabIndex = 15
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "由大至小"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.RadioButton1.Location = New System.Drawing.Point(6, 26)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(77, 17)
        Me.RadioButton1.TabIndex = 15
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "由小至大"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Controls.Add(Me.Button9)
        Me.GroupBox3.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(82, 843)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(429, 49)
        Me.GroupBox3.TabIndex = 15
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "單筆更新交易資料之資料庫(先更改中間之表單內容再單筆寫入)"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Button1)
        Me.GroupBox4.Controls.Add(Me.Button2)
        Me.GroupBox4.Controls.Add(Me.Button4)
        Me.GroupBox4.Controls.Add(Me.Button3)
        Me.GroupBox4.Controls.Add(Me.Button5)
        Me.GroupBox4.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(82, 785)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(429, 52)
        Me.GroupBox4.TabIndex = 16
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "bindingsource 繫結資料"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(14, 26)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(87, 21)
        Me.Button10.TabIndex = 17
        Me.Button10.Text = "整批增加"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button12)
        Me.GroupBox5.Controls.Add(Me.Button11)
        Me.GroupBox5.Controls.Add(Me.Button10)
        Me.GroupBox5.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(597, 836)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(420, 56)
        Me.GroupBox5.TabIndex = 18
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "整批從bs至交易資料之資料庫(先更新最上方之表格後再整批寫入)"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(285, 26)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(92, 21)
        Me.Button12.TabIndex = 19
        Me.Button12.Text = "整批更新"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(151, 26)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(87, 21)
        Me.Button11.TabIndex = 18
        Me.Button11.Text = "整批刪除"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label5.Location = New System.Drawing.Point(22, 430)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(104, 30)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "身份證字號"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label6.Location = New System.Drawing.Point(22, 463)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(104, 30)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "生日"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label7.Location = New System.Drawing.Point(25, 705)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(104, 30)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "地址"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(22, 500)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(104, 30)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "電話一"
        '
        '生日1
        '
        Me.生日1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.生日1.Location = New System.Drawing.Point(124, 463)
        Me.生日1.Name = "生日1"
        Me.生日1.Size = New System.Drawing.Size(103, 27)
        Me.生日1.TabIndex = 19
        '
        '地址1
        '
        Me.地址1.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.地址1.Location = New System.Drawing.Point(124, 708)
        Me.地址1.Multiline = True
        Me.地址1.Name = "地址1"
        Me.地址1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.地址1.Size = New System.Drawing.Size(190, 45)
        Me.地址1.TabIndex = 20
        '
        '電話一1
        '
        Me.電話一1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.電話一1.Location = New System.Drawing.Point(124, 500)
        Me.電話一1.Name = "電話一1"
        Me.電話一1.Size = New System.Drawing.Size(100, 27)
        Me.電話一1.TabIndex = 21
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.keyword)
        Me.GroupBox6.Controls.Add(Me.Button13)
        Me.GroupBox6.Controls.Add(Me.GroupBox2)
        Me.GroupBox6.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox6.Location = New System.Drawing.Point(642, 473)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(375, 130)
        Me.GroupBox6.TabIndex = 22
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "搜尋(相似)"
        '
        'keyword
        '
        Me.keyword.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.keyword.Location = New System.Drawing.Point(80, 26)
        Me.keyword.Name = "keyword"
        Me.keyword.Size = New System.Drawing.Size(233, 23)
        Me.keyword.TabIndex = 1
        '
        'Button13
        '
        Me.Button13.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button13.Location = New System.Drawing.Point(6, 26)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(68, 25)
        Me.Button13.TabIndex = 0
        Me.Button13.Text = "相似搜尋"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button17.Location = New System.Drawing.Point(136, 28)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(112, 23)
        Me.Button17.TabIndex = 29
        Me.Button17.Text = "範圍資料查詢"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button14)
        Me.GroupBox10.Controls.Add(Me.Button6)
        Me.GroupBox10.Controls.Add(Me.Button17)
        Me.GroupBox10.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(642, 768)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(375, 55)
        Me.GroupBox10.TabIndex = 30
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "表單切換"
        '
        'Button14
        '
        Me.Button14.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button14.Location = New System.Drawing.Point(254, 28)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(112, 24)
        Me.Button14.TabIndex = 30
        Me.Button14.Text = "交易資料建檔"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label20.Location = New System.Drawing.Point(22, 537)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(104, 30)
        Me.Label20.TabIndex = 32
        Me.Label20.Text = "電話二"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label21.Location = New System.Drawing.Point(22, 573)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 30)
        Me.Label21.TabIndex = 33
        Me.Label21.Text = "大哥大"
        '
        '電話二1
        '
        Me.電話二1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.電話二1.Location = New System.Drawing.Point(124, 533)
        Me.電話二1.Name = "電話二1"
        Me.電話二1.Size = New System.Drawing.Size(100, 27)
        Me.電話二1.TabIndex = 34
        '
        '大哥大1
        '
        Me.大哥大1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.大哥大1.Location = New System.Drawing.Point(124, 570)
        Me.大哥大1.Name = "大哥大1"
        Me.大哥大1.Size = New System.Drawing.Size(100, 27)
        Me.大哥大1.TabIndex = 35
        '
        '尺碼1
        '
        Me.尺碼1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.尺碼1.Location = New System.Drawing.Point(124, 606)
        Me.尺碼1.Name = "尺碼1"
        Me.尺碼1.Size = New System.Drawing.Size(100, 27)
        Me.尺碼1.TabIndex = 36
        '
        '會員編號1
        '
        Me.會員編號1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.會員編號1.Location = New System.Drawing.Point(124, 639)
        Me.會員編號1.Name = "會員編號1"
        Me.會員編號1.Size = New System.Drawing.Size(100, 27)
        Me.會員編號1.TabIndex = 37
        '
        '會員1
        '
        Me.會員1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.會員1.Location = New System.Drawing.Point(124, 672)
        Me.會員1.Name = "會員1"
        Me.會員1.Size = New System.Drawing.Size(100, 27)
        Me.會員1.TabIndex = 38
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label22.Location = New System.Drawing.Point(22, 609)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(84, 30)
        Me.Label22.TabIndex = 39
        Me.Label22.Text = "尺碼"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label23.Location = New System.Drawing.Point(22, 645)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(84, 30)
        Me.Label23.TabIndex = 40
        Me.Label23.Text = "會員編號"
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label24.Location = New System.Drawing.Point(25, 675)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 30)
        Me.Label24.TabIndex = 41
        Me.Label24.Text = "會員"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.Button16)
        Me.GroupBox7.Controls.Add(Me.迄)
        Me.GroupBox7.Controls.Add(Me.起)
        Me.GroupBox7.Controls.Add(Me.Label3)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.Controls.Add(Me.Label16)
        Me.GroupBox7.Controls.Add(Me.排序欄位)
        Me.GroupBox7.Controls.Add(Me.查詢欄位名稱)
        Me.GroupBox7.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox7.Location = New System.Drawing.Point(638, 346)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(379, 108)
        Me.GroupBox7.TabIndex = 42
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "LinQ查詢(如為文字起迄可輸入相同資料)"
        '
        'Button16
        '
        Me.Button16.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button16.Location = New System.Drawing.Point(220, 67)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(70, 25)
        Me.Button16.TabIndex = 3
        Me.Button16.Text = "搜尋"
        Me.Button16.UseVisualStyleBackColor = True
        '
        '迄
        '
        Me.迄.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.迄.Location = New System.Drawing.Point(274, 21)
        Me.迄.Name = "迄"
        Me.迄.Size = New System.Drawing.Size(72, 23)
        Me.迄.TabIndex = 2
        Me.迄.Text = "1000"
        '
        '起
        '
        Me.起.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.起.Location = New System.Drawing.Point(161, 21)
        Me.起.Name = "起"
        Me.起.Size = New System.Drawing.Size(71, 23)
        Me.起.TabIndex = 2
        Me.起.Text = "1"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.Location = New System.Drawing.Point(238, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "到 :"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 70)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(80, 16)
        Me.Label15.TabIndex = 1
        Me.Label15.Text = "排序欄位 :"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label16.Location = New System.Drawing.Point(123, 21)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(32, 16)
        Me.Label16.TabIndex = 1
        Me.Label16.Text = "從 :"
        '
        '排序欄位
        '
        Me.排序欄位.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.排序欄位.FormattingEnabled = True
        Me.排序欄位.Items.AddRange(New Object() {"編號", "姓名", "身份證字號", "生日", "地址", "電話一", "電話二", "大哥大", "尺碼", "會員編號", "會員"})
        Me.排序欄位.Location = New System.Drawing.Point(92, 67)
        Me.排序欄位.Name = "排序欄位"
        Me.排序欄位.Size = New System.Drawing.Size(111, 21)
        Me.排序欄位.TabIndex = 0
        Me.排序欄位.Text = "生日"
        '
        '查詢欄位名稱
        '
        Me.查詢欄位名稱.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.查詢欄位名稱.FormattingEnabled = True
        Me.查詢欄位名稱.Items.AddRange(New Object() {"編號", "姓名", "身份證字號", "生日", "地址", "電話一", "電話二", "大哥大", "尺碼", "會員編號", "會員"})
        Me.查詢欄位名稱.Location = New System.Drawing.Point(6, 21)
        Me.查詢欄位名稱.Name = "查詢欄位名稱"
        Me.查詢欄位名稱.Size = New System.Drawing.Size(111, 21)
        Me.查詢欄位名稱.TabIndex = 0
        Me.查詢欄位名稱.Text = "請選擇查詢欄位"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.基本編號)
        Me.GroupBox8.Controls.Add(Me.會員)
        Me.GroupBox8.Controls.Add(Me.會員編號)
        Me.GroupBox8.Controls.Add(Me.尺碼)
        Me.GroupBox8.Controls.Add(Me.大哥大)
        Me.GroupBox8.Controls.Add(Me.電話二)
        Me.GroupBox8.Controls.Add(Me.電話一)
        Me.GroupBox8.Controls.Add(Me.地址)
        Me.GroupBox8.Controls.Add(Me.生日)
        Me.GroupBox8.Location = New System.Drawing.Point(647, 639)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(370, 66)
        Me.GroupBox8.TabIndex = 43
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "隱藏基本資料表欄位"
        '
        '基本編號
        '
        Me.基本編號.AutoSize = True
        Me.基本編號.Location = New System.Drawing.Point(6, 21)
        Me.基本編號.Name = "基本編號"
        Me.基本編號.Size = New System.Drawing.Size(48, 16)
        Me.基本編號.TabIndex = 10
        Me.基本編號.Text = "編號"
        Me.基本編號.UseVisualStyleBackColor = True
        '
        '會員
        '
        Me.會員.AutoSize = True
        Me.會員.Location = New System.Drawing.Point(146, 44)
        Me.會員.Name = "會員"
        Me.會員.Size = New System.Drawing.Size(48, 16)
        Me.會員.TabIndex = 7
        Me.會員.Text = "會員"
        Me.會員.UseVisualStyleBackColor = True
        '
        '會員編號
        '
        Me.會員編號.AutoSize = True
        Me.會員編號.Location = New System.Drawing.Point(60, 44)
        Me.會員編號.Name = "會員編號"
        Me.會員編號.Size = New System.Drawing.Size(72, 16)
        Me.會員編號.TabIndex = 6
        Me.會員編號.Text = "會員編號"
        Me.會員編號.UseVisualStyleBackColor = True
        '
        '尺碼
        '
        Me.尺碼.AutoSize = True
        Me.尺碼.Location = New System.Drawing.Point(6, 47)
        Me.尺碼.Name = "尺碼"
        Me.尺碼.Size = New System.Drawing.Size(48, 16)
        Me.尺碼.TabIndex = 5
        Me.尺碼.Text = "尺碼"
        Me.尺碼.UseVisualStyleBackColor = True
        '
        '大哥大
        '
        Me.大哥大.AutoSize = True
        Me.大哥大.Location = New System.Drawing.Point(277, 18)
        Me.大哥大.Name = "大哥大"
        Me.大哥大.Size = New System.Drawing.Size(60, 16)
        Me.大哥大.TabIndex = 4
        Me.大哥大.Text = "大哥大"
        Me.大哥大.UseVisualStyleBackColor = True
        '
        '電話二
        '
        Me.電話二.AutoSize = True
        Me.電話二.Location = New System.Drawing.Point(211, 18)
        Me.電話二.Name = "電話二"
        Me.電話二.Size = New System.Drawing.Size(60, 16)
        Me.電話二.TabIndex = 3
        Me.電話二.Text = "電話二"
        Me.電話二.UseVisualStyleBackColor = True
        '
        '電話一
        '
        Me.電話一.AutoSize = True
        Me.電話一.Location = New System.Drawing.Point(211, 40)
        Me.電話一.Name = "電話一"
        Me.電話一.Size = New System.Drawing.Size(60, 16)
        Me.電話一.TabIndex = 2
        Me.電話一.Text = "電話一"
        Me.電話一.UseVisualStyleBackColor = True
        '
        '地址
        '
        Me.地址.AutoSize = True
        Me.地址.Location = New System.Drawing.Point(146, 18)
        Me.地址.Name = "地址"
        Me.地址.Size = New System.Drawing.Size(48, 16)
        Me.地址.TabIndex = 1
        Me.地址.Text = "地址"
        Me.地址.UseVisualStyleBackColor = True
        '
        '生日
        '
        Me.生日.AutoSize = True
        Me.生日.Location = New System.Drawing.Point(60, 19)
        Me.生日.Name = "生日"
        Me.生日.Size = New System.Drawing.Size(48, 16)
        Me.生日.TabIndex = 0
        Me.生日.Text = "生日"
        Me.生日.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"是", "否"})
        Me.ComboBox1.Location = New System.Drawing.Point(227, 672)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(87, 24)
        Me.ComboBox1.TabIndex = 44
        Me.ComboBox1.Text = "請選擇"
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(1034, 896)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.會員1)
        Me.Controls.Add(Me.會員編號1)
        Me.Controls.Add(Me.尺碼1)
        Me.Controls.Add(Me.大哥大1)
        Me.Controls.Add(Me.電話二1)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.電話一1)
        Me.Controls.Add(Me.地址1)
        Me.Controls.Add(Me.生日1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.身份證字號1)
        Me.Controls.Add(Me.姓名1)
        Me.Controls.Add(Me.編號1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form4"
        Me.Text = "Form4"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents 編號1 As System.Windows.Forms.TextBox
    Friend WithEvents 姓名1 As System.Windows.Forms.TextBox
    Friend WithEvents 身份證字號1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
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
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents 編號2 As System.Windows.Forms.TextBox
    Friend WithEvents 姓名2 As System.Windows.Forms.TextBox
    Friend WithEvents 身份證字號2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents 電話二2 As System.Windows.Forms.TextBox
    Friend WithEvents 電話一2 As System.Windows.Forms.TextBox
    Friend WithEvents 生日2 As System.Windows.Forms.TextBox
    Friend WithEvents 生日1 As System.Windows.Forms.TextBox
    Friend WithEvents 地址1 As System.Windows.Forms.TextBox
    Friend WithEvents 電話一1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents keyword As System.Windows.Forms.TextBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents 電話二1 As System.Windows.Forms.TextBox
    Friend WithEvents 大哥大1 As System.Windows.Forms.TextBox
    Friend WithEvents 尺碼1 As System.Windows.Forms.TextBox
    Friend WithEvents 會員編號1 As System.Windows.Forms.TextBox
    Friend WithEvents 會員1 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents 地址2 As System.Windows.Forms.TextBox
    Friend WithEvents 會員2 As System.Windows.Forms.TextBox
    Friend WithEvents 會員編號2 As System.Windows.Forms.TextBox
    Friend WithEvents 尺碼2 As System.Windows.Forms.TextBox
    Friend WithEvents 大哥大2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents 迄 As System.Windows.Forms.TextBox
    Friend WithEvents 起 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents 排序欄位 As System.Windows.Forms.ComboBox
    Friend WithEvents 查詢欄位名稱 As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents 基本編號 As System.Windows.Forms.CheckBox
    Friend WithEvents 會員 As System.Windows.Forms.CheckBox
    Friend WithEvents 會員編號 As System.Windows.Forms.CheckBox
    Friend WithEvents 尺碼 As System.Windows.Forms.CheckBox
    Friend WithEvents 大哥大 As System.Windows.Forms.CheckBox
    Friend WithEvents 電話二 As System.Windows.Forms.CheckBox
    Friend WithEvents 電話一 As System.Windows.Forms.CheckBox
    Friend WithEvents 地址 As System.Windows.Forms.CheckBox
    Friend WithEvents 生日 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
End Class
