<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.迄 = New System.Windows.Forms.TextBox()
        Me.起 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.排序欄位 = New System.Windows.Forms.ComboBox()
        Me.查詢欄位名稱 = New System.Windows.Forms.ComboBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.基本編號 = New System.Windows.Forms.CheckBox()
        Me.會員 = New System.Windows.Forms.CheckBox()
        Me.會員編號 = New System.Windows.Forms.CheckBox()
        Me.尺碼 = New System.Windows.Forms.CheckBox()
        Me.大哥大 = New System.Windows.Forms.CheckBox()
        Me.電話二 = New System.Windows.Forms.CheckBox()
        Me.電話一 = New System.Windows.Forms.CheckBox()
        Me.地址 = New System.Windows.Forms.CheckBox()
        Me.生日 = New System.Windows.Forms.CheckBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.Azure
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(15, 94)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 24
        Me.DataGridView1.Size = New System.Drawing.Size(1028, 422)
        Me.DataGridView1.TabIndex = 0
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Button1)
        Me.GroupBox1.Controls.Add(Me.迄)
        Me.GroupBox1.Controls.Add(Me.起)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.排序欄位)
        Me.GroupBox1.Controls.Add(Me.查詢欄位名稱)
        Me.GroupBox1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(24, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(946, 64)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "LinQ查詢(如為文字起迄可輸入相同資料)"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(748, 26)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(168, 31)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "連結交易資料搜尋"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button1.Location = New System.Drawing.Point(663, 26)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 31)
        Me.Button1.TabIndex = 3
        Me.Button1.Text = "搜尋"
        Me.Button1.UseVisualStyleBackColor = True
        '
        '迄
        '
        Me.迄.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.迄.Location = New System.Drawing.Point(343, 24)
        Me.迄.Name = "迄"
        Me.迄.Size = New System.Drawing.Size(90, 27)
        Me.迄.TabIndex = 2
        Me.迄.Text = "1000"
        '
        '起
        '
        Me.起.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.起.Location = New System.Drawing.Point(209, 21)
        Me.起.Name = "起"
        Me.起.Size = New System.Drawing.Size(90, 27)
        Me.起.TabIndex = 2
        Me.起.Text = "1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label2.Location = New System.Drawing.Point(305, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "到 :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label3.Location = New System.Drawing.Point(448, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "排序欄位 :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label1.Location = New System.Drawing.Point(176, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "從 :"
        '
        '排序欄位
        '
        Me.排序欄位.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.排序欄位.FormattingEnabled = True
        Me.排序欄位.Items.AddRange(New Object() {"基本編號", "姓名", "身份證字號", "生日", "地址", "電話一", "電話二", "大哥大", "尺碼", "會員編號", "交易編號", "交易日期", "金額", "交易方式", "銷帳日期"})
        Me.排序欄位.Location = New System.Drawing.Point(534, 27)
        Me.排序欄位.Name = "排序欄位"
        Me.排序欄位.Size = New System.Drawing.Size(111, 24)
        Me.排序欄位.TabIndex = 0
        Me.排序欄位.Text = "生日"
        '
        '查詢欄位名稱
        '
        Me.查詢欄位名稱.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.查詢欄位名稱.FormattingEnabled = True
        Me.查詢欄位名稱.Items.AddRange(New Object() {"基本編號", "姓名", "身份證字號", "生日", "地址", "電話一", "電話二", "大哥大", "尺碼", "會員編號", "交易編號", "交易日期", "金額", "交易方式", "銷帳日期"})
        Me.查詢欄位名稱.Location = New System.Drawing.Point(6, 21)
        Me.查詢欄位名稱.Name = "查詢欄位名稱"
        Me.查詢欄位名稱.Size = New System.Drawing.Size(146, 24)
        Me.查詢欄位名稱.TabIndex = 0
        Me.查詢欄位名稱.Text = "請選擇查詢欄位"
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(92, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(147, 27)
        Me.TextBox2.TabIndex = 3
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button2.Location = New System.Drawing.Point(25, 19)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(107, 26)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "交易資料建檔"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button3.Location = New System.Drawing.Point(25, 50)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(107, 24)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "基本資料查詢"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 23)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "金額合計 :"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(314, 531)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(258, 61)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "交易資料加總欄位"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button20)
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Font = New System.Drawing.Font("新細明體", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(15, 522)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(293, 80)
        Me.GroupBox3.TabIndex = 7
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "表單切換"
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("新細明體", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(136, Byte))
        Me.Button20.Location = New System.Drawing.Point(138, 21)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(121, 23)
        Me.Button20.TabIndex = 31
        Me.Button20.Text = "基本資料建檔"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.基本編號)
        Me.GroupBox4.Controls.Add(Me.會員)
        Me.GroupBox4.Controls.Add(Me.會員編號)
        Me.GroupBox4.Controls.Add(Me.尺碼)
        Me.GroupBox4.Controls.Add(Me.大哥大)
        Me.GroupBox4.Controls.Add(Me.電話二)
        Me.GroupBox4.Controls.Add(Me.電話一)
        Me.GroupBox4.Controls.Add(Me.地址)
        Me.GroupBox4.Controls.Add(Me.生日)
        Me.GroupBox4.Location = New System.Drawing.Point(15, 608)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(580, 53)
        Me.GroupBox4.TabIndex = 9
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "隱藏基本資料表欄位"
        '
        '基本編號
        '
        Me.基本編號.AutoSize = True
        Me.基本編號.Location = New System.Drawing.Point(6, 21)
        Me.基本編號.Name = "基本編號"
        Me.基本編號.Size = New System.Drawing.Size(72, 16)
        Me.基本編號.TabIndex = 10
        Me.基本編號.Text = "基本編號"
        Me.基本編號.UseVisualStyleBackColor = True
        '
        '會員
        '
        Me.會員.AutoSize = True
        Me.會員.Location = New System.Drawing.Point(519, 18)
        Me.會員.Name = "會員"
        Me.會員.Size = New System.Drawing.Size(48, 16)
        Me.會員.TabIndex = 7
        Me.會員.Text = "會員"
        Me.會員.UseVisualStyleBackColor = True
        '
        '會員編號
        '
        Me.會員編號.AutoSize = True
        Me.會員編號.Location = New System.Drawing.Point(441, 18)
        Me.會員編號.Name = "會員編號"
        Me.會員編號.Size = New System.Drawing.Size(72, 16)
        Me.會員編號.TabIndex = 6
        Me.會員編號.Text = "會員編號"
        Me.會員編號.UseVisualStyleBackColor = True
        '
        '尺碼
        '
        Me.尺碼.AutoSize = True
        Me.尺碼.Location = New System.Drawing.Point(387, 18)
        Me.尺碼.Name = "尺碼"
        Me.尺碼.Size = New System.Drawing.Size(48, 16)
        Me.尺碼.TabIndex = 5
        Me.尺碼.Text = "尺碼"
        Me.尺碼.UseVisualStyleBackColor = True
        '
        '大哥大
        '
        Me.大哥大.AutoSize = True
        Me.大哥大.Location = New System.Drawing.Point(321, 18)
        Me.大哥大.Name = "大哥大"
        Me.大哥大.Size = New System.Drawing.Size(60, 16)
        Me.大哥大.TabIndex = 4
        Me.大哥大.Text = "大哥大"
        Me.大哥大.UseVisualStyleBackColor = True
        '
        '電話二
        '
        Me.電話二.AutoSize = True
        Me.電話二.Location = New System.Drawing.Point(255, 19)
        Me.電話二.Name = "電話二"
        Me.電話二.Size = New System.Drawing.Size(60, 16)
        Me.電話二.TabIndex = 3
        Me.電話二.Text = "電話二"
        Me.電話二.UseVisualStyleBackColor = True
        '
        '電話一
        '
        Me.電話一.AutoSize = True
        Me.電話一.Location = New System.Drawing.Point(189, 19)
        Me.電話一.Name = "電話一"
        Me.電話一.Size = New System.Drawing.Size(60, 16)
        Me.電話一.TabIndex = 2
        Me.電話一.Text = "電話一"
        Me.電話一.UseVisualStyleBackColor = True
        '
        '地址
        '
        Me.地址.AutoSize = True
        Me.地址.Location = New System.Drawing.Point(135, 18)
        Me.地址.Name = "地址"
        Me.地址.Size = New System.Drawing.Size(48, 16)
        Me.地址.TabIndex = 1
        Me.地址.Text = "地址"
        Me.地址.UseVisualStyleBackColor = True
        '
        '生日
        '
        Me.生日.AutoSize = True
        Me.生日.Location = New System.Drawing.Point(84, 19)
        Me.生日.Name = "生日"
        Me.生日.Size = New System.Drawing.Size(48, 16)
        Me.生日.TabIndex = 0
        Me.生日.Text = "生日"
        Me.生日.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button12)
        Me.GroupBox5.Controls.Add(Me.Button11)
        Me.GroupBox5.Controls.Add(Me.Button10)
        Me.GroupBox5.Controls.Add(Me.Button9)
        Me.GroupBox5.Controls.Add(Me.Button8)
        Me.GroupBox5.Controls.Add(Me.Button7)
        Me.GroupBox5.Controls.Add(Me.Button6)
        Me.GroupBox5.Controls.Add(Me.Button5)
        Me.GroupBox5.Controls.Add(Me.ListBox2)
        Me.GroupBox5.Controls.Add(Me.ListBox1)
        Me.GroupBox5.Location = New System.Drawing.Point(631, 522)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(368, 139)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "隱藏交易資料表欄位"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(285, 103)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(72, 21)
        Me.Button12.TabIndex = 9
        Me.Button12.Text = "取消隱藏"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(285, 76)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(73, 21)
        Me.Button11.TabIndex = 8
        Me.Button11.Text = "隱藏欄位"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(285, 47)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(71, 20)
        Me.Button10.TabIndex = 7
        Me.Button10.Text = "清除"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(283, 19)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(73, 22)
        Me.Button9.TabIndex = 6
        Me.Button9.Text = "加入"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(116, 101)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(42, 18)
        Me.Button8.TabIndex = 5
        Me.Button8.Text = "<<"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(115, 76)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(43, 19)
        Me.Button7.TabIndex = 4
        Me.Button7.Text = ">>"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(116, 50)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(42, 20)
        Me.Button6.TabIndex = 3
        Me.Button6.Text = "<"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(116, 21)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(42, 23)
        Me.Button5.TabIndex = 2
        Me.Button5.Text = ">"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.BackColor = System.Drawing.Color.Azure
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 12
        Me.ListBox2.Location = New System.Drawing.Point(173, 19)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(92, 112)
        Me.ListBox2.TabIndex = 1
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.Color.Azure
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(19, 19)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(85, 112)
        Me.ListBox1.TabIndex = 0
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.Azure
        Me.TextBox1.Location = New System.Drawing.Point(15, 667)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox1.Size = New System.Drawing.Size(1039, 37)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.Visible = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.LemonChiffon
        Me.ClientSize = New System.Drawing.Size(1071, 712)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form3"
        Me.Text = "Form3"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents 查詢欄位名稱 As System.Windows.Forms.ComboBox
    Friend WithEvents 排序欄位 As System.Windows.Forms.ComboBox
    Friend WithEvents 迄 As System.Windows.Forms.TextBox
    Friend WithEvents 起 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents 會員 As System.Windows.Forms.CheckBox
    Friend WithEvents 會員編號 As System.Windows.Forms.CheckBox
    Friend WithEvents 尺碼 As System.Windows.Forms.CheckBox
    Friend WithEvents 大哥大 As System.Windows.Forms.CheckBox
    Friend WithEvents 電話二 As System.Windows.Forms.CheckBox
    Friend WithEvents 電話一 As System.Windows.Forms.CheckBox
    Friend WithEvents 地址 As System.Windows.Forms.CheckBox
    Friend WithEvents 生日 As System.Windows.Forms.CheckBox
    Friend WithEvents 基本編號 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
