<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.お薬事典モードToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.患者管理モードToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.薬剤設定ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.ListBox5 = New System.Windows.Forms.ListBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label301 = New System.Windows.Forms.Label()
        Me.Label302 = New System.Windows.Forms.Label()
        Me.Label303 = New System.Windows.Forms.Label()
        Me.Label304 = New System.Windows.Forms.Label()
        Me.Label305 = New System.Windows.Forms.Label()
        Me.Label306 = New System.Windows.Forms.Label()
        Me.Label307 = New System.Windows.Forms.Label()
        Me.Label308 = New System.Windows.Forms.Label()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.Label311 = New System.Windows.Forms.Label()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.Label316 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.TextBox0 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox100 = New System.Windows.Forms.TextBox()
        Me.TextBox101 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.TextBox103 = New System.Windows.Forms.TextBox()
        Me.TextBox104 = New System.Windows.Forms.TextBox()
        Me.TextBox105 = New System.Windows.Forms.TextBox()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.TextBox107 = New System.Windows.Forms.TextBox()
        Me.TextBox108 = New System.Windows.Forms.TextBox()
        Me.TextBox109 = New System.Windows.Forms.TextBox()
        Me.TextBox110 = New System.Windows.Forms.TextBox()
        Me.TextBox111 = New System.Windows.Forms.TextBox()
        Me.TextBox112 = New System.Windows.Forms.TextBox()
        Me.TextBox113 = New System.Windows.Forms.TextBox()
        Me.TextBox114 = New System.Windows.Forms.TextBox()
        Me.TextBox115 = New System.Windows.Forms.TextBox()
        Me.TextBox116 = New System.Windows.Forms.TextBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.お薬事典モードToolStripMenuItem, Me.患者管理モードToolStripMenuItem, Me.薬剤設定ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1184, 24)
        '
        'お薬事典モードToolStripMenuItem
        '
        Me.お薬事典モードToolStripMenuItem.Text = "お薬事典モード"
        Me.お薬事典モードToolStripMenuItem.Name = "お薬事典モードToolStripMenuItem"
        '
        '患者管理モードToolStripMenuItem
        '
        Me.患者管理モードToolStripMenuItem.Text = "患者管理モード"
        Me.患者管理モードToolStripMenuItem.Name = "患者管理モードToolStripMenuItem"
        '
        '薬剤設定ToolStripMenuItem
        '
        Me.薬剤設定ToolStripMenuItem.Text = "薬剤設定"
        Me.薬剤設定ToolStripMenuItem.Name = "薬剤設定ToolStripMenuItem"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.RichTextBox2)
        Me.Panel1.Controls.Add(Me.RichTextBox1)
        Me.Panel1.Controls.Add(Me.Label101)
        Me.Panel1.Controls.Add(Me.Label102)
        Me.Panel1.Controls.Add(Me.Label103)
        Me.Panel1.Controls.Add(Me.Label104)
        Me.Panel1.Controls.Add(Me.Label105)
        Me.Panel1.Controls.Add(Me.Label106)
        Me.Panel1.Controls.Add(Me.Label107)
        Me.Panel1.Controls.Add(Me.Label108)
        Me.Panel1.Controls.Add(Me.Label109)
        Me.Panel1.Controls.Add(Me.Label110)
        Me.Panel1.Controls.Add(Me.Label111)
        Me.Panel1.Controls.Add(Me.Label112)
        Me.Panel1.Controls.Add(Me.Label113)
        Me.Panel1.Controls.Add(Me.Label114)
        Me.Panel1.Controls.Add(Me.Label115)
        Me.Panel1.Controls.Add(Me.Label116)
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1184, 657)
        '
        'TextBox1
        '
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Location = New System.Drawing.Point(12, 12)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(250, 22)
        '
        'Button1
        '
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "検索"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Location = New System.Drawing.Point(270, 10)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 26)
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.TabIndex = 2
        Me.ListBox1.Location = New System.Drawing.Point(12, 45)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(338, 592)
        '
        'TextBox2
        '
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Location = New System.Drawing.Point(365, 12)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(390, 22)
        '
        'TextBox3
        '
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Location = New System.Drawing.Point(365, 42)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(390, 22)
        '
        'TextBox4
        '
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Location = New System.Drawing.Point(365, 72)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(390, 22)
        '
        'TextBox5
        '
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Location = New System.Drawing.Point(365, 102)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(390, 22)
        '
        'RichTextBox2
        '
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.Location = New System.Drawing.Point(365, 135)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(390, 190)
        '
        'RichTextBox1
        '
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.Location = New System.Drawing.Point(365, 335)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(390, 302)
        '
        'Label101
        '
        Me.Label101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label101.Location = New System.Drawing.Point(770, 12)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(96, 40)
        '
        'Label102
        '
        Me.Label102.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label102.Location = New System.Drawing.Point(870, 12)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(96, 40)
        '
        'Label103
        '
        Me.Label103.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label103.Location = New System.Drawing.Point(970, 12)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(96, 40)
        '
        'Label104
        '
        Me.Label104.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label104.Location = New System.Drawing.Point(1070, 12)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(96, 40)
        '
        'Label105
        '
        Me.Label105.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label105.Location = New System.Drawing.Point(770, 56)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(96, 40)
        '
        'Label106
        '
        Me.Label106.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label106.Location = New System.Drawing.Point(870, 56)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(96, 40)
        '
        'Label107
        '
        Me.Label107.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label107.Location = New System.Drawing.Point(970, 56)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(96, 40)
        '
        'Label108
        '
        Me.Label108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label108.Location = New System.Drawing.Point(1070, 56)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(96, 40)
        '
        'Label109
        '
        Me.Label109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label109.Location = New System.Drawing.Point(770, 100)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(96, 40)
        '
        'Label110
        '
        Me.Label110.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label110.Location = New System.Drawing.Point(870, 100)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(96, 40)
        '
        'Label111
        '
        Me.Label111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label111.Location = New System.Drawing.Point(970, 100)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(96, 40)
        '
        'Label112
        '
        Me.Label112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label112.Location = New System.Drawing.Point(1070, 100)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(96, 40)
        '
        'Label113
        '
        Me.Label113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label113.Location = New System.Drawing.Point(770, 144)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(96, 40)
        '
        'Label114
        '
        Me.Label114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label114.Location = New System.Drawing.Point(870, 144)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(96, 40)
        '
        'Label115
        '
        Me.Label115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label115.Location = New System.Drawing.Point(970, 144)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(96, 40)
        '
        'Label116
        '
        Me.Label116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label116.Location = New System.Drawing.Point(1070, 144)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(96, 40)
        '
        'TextBox6
        '
        Me.TextBox6.MaxLength = 6
        Me.TextBox6.TabIndex = 3
        Me.TextBox6.Location = New System.Drawing.Point(12, 36)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(120, 22)
        '
        'Button3
        '
        Me.Button3.Text = "患者読込"
        Me.Button3.UseVisualStyleBackColor = True
        Me.Button3.Location = New System.Drawing.Point(140, 34)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 26)
        '
        'Button13
        '
        Me.Button13.Text = "保存"
        Me.Button13.UseVisualStyleBackColor = True
        Me.Button13.Location = New System.Drawing.Point(236, 34)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(90, 26)
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button16.Text = "追記"
        Me.Button16.Location = New System.Drawing.Point(332, 34)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(90, 26)
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Text = "薬剤検索"
        Me.Label18.Location = New System.Drawing.Point(12, 76)
        Me.Label18.Name = "Label18"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(80, 72)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(200, 22)
        '
        'Button5
        '
        Me.Button5.Text = "検索"
        Me.Button5.UseVisualStyleBackColor = True
        Me.Button5.Location = New System.Drawing.Point(288, 70)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(70, 26)
        '
        'Button4
        '
        Me.Button4.Text = "クリア"
        Me.Button4.UseVisualStyleBackColor = True
        Me.Button4.Location = New System.Drawing.Point(364, 70)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(70, 26)
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RadioButton7)
        Me.GroupBox5.Controls.Add(Me.RadioButton8)
        Me.GroupBox5.Text = "検索対象"
        Me.GroupBox5.Location = New System.Drawing.Point(12, 102)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(205, 48)
        '
        'RadioButton7
        '
        Me.RadioButton7.Checked = True
        Me.RadioButton7.Text = "薬品名"
        Me.RadioButton7.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(90, 20)
        '
        'RadioButton8
        '
        Me.RadioButton8.Text = "成分名"
        Me.RadioButton8.Location = New System.Drawing.Point(105, 20)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(90, 20)
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RadioButton5)
        Me.GroupBox4.Controls.Add(Me.RadioButton6)
        Me.GroupBox4.Text = "検索方法"
        Me.GroupBox4.Location = New System.Drawing.Point(229, 102)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(205, 48)
        '
        'RadioButton5
        '
        Me.RadioButton5.Checked = True
        Me.RadioButton5.Text = "前方一致"
        Me.RadioButton5.Location = New System.Drawing.Point(10, 20)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(90, 20)
        '
        'RadioButton6
        '
        Me.RadioButton6.Text = "部分一致"
        Me.RadioButton6.Location = New System.Drawing.Point(105, 20)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(90, 20)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Text = "検索結果"
        Me.Label17.Location = New System.Drawing.Point(12, 160)
        Me.Label17.Name = "Label17"
        '
        'ListBox4
        '
        Me.ListBox4.FormattingEnabled = True
        Me.ListBox4.ItemHeight = 15
        Me.ListBox4.Location = New System.Drawing.Point(12, 180)
        Me.ListBox4.Name = "ListBox4"
        Me.ListBox4.Size = New System.Drawing.Size(205, 364)
        '
        'Button7
        '
        Me.Button7.Text = "→"
        Me.Button7.UseVisualStyleBackColor = True
        Me.Button7.Location = New System.Drawing.Point(223, 330)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(36, 40)
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Text = "服用中の薬剤"
        Me.Label25.Location = New System.Drawing.Point(265, 160)
        Me.Label25.Name = "Label25"
        '
        'ListBox5
        '
        Me.ListBox5.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.ItemHeight = 15
        Me.ListBox5.Location = New System.Drawing.Point(265, 180)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(205, 364)
        '
        'Button8
        '
        Me.Button8.Text = "削除"
        Me.Button8.UseVisualStyleBackColor = True
        Me.Button8.Location = New System.Drawing.Point(478, 180)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(110, 28)
        '
        'Button9
        '
        Me.Button9.Text = "全削除"
        Me.Button9.UseVisualStyleBackColor = True
        Me.Button9.Location = New System.Drawing.Point(478, 214)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(110, 28)
        '
        'Button17
        '
        Me.Button17.Text = "▲ 上へ"
        Me.Button17.UseVisualStyleBackColor = True
        Me.Button17.Location = New System.Drawing.Point(478, 260)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(110, 28)
        '
        'Button18
        '
        Me.Button18.Text = "▼ 下へ"
        Me.Button18.UseVisualStyleBackColor = True
        Me.Button18.Location = New System.Drawing.Point(478, 294)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(110, 28)
        '
        'Button19
        '
        Me.Button19.Text = "『併用注意』"
        Me.Button19.UseVisualStyleBackColor = True
        Me.Button19.Location = New System.Drawing.Point(478, 340)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(110, 28)
        '
        'Label301
        '
        Me.Label301.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label301.Location = New System.Drawing.Point(12, 556)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(70, 26)
        '
        'Label302
        '
        Me.Label302.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label302.Location = New System.Drawing.Point(85, 556)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(70, 26)
        '
        'Label303
        '
        Me.Label303.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label303.Location = New System.Drawing.Point(158, 556)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(70, 26)
        '
        'Label304
        '
        Me.Label304.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label304.Location = New System.Drawing.Point(231, 556)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(70, 26)
        '
        'Label305
        '
        Me.Label305.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label305.Location = New System.Drawing.Point(304, 556)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(70, 26)
        '
        'Label306
        '
        Me.Label306.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label306.Location = New System.Drawing.Point(377, 556)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(70, 26)
        '
        'Label307
        '
        Me.Label307.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label307.Location = New System.Drawing.Point(450, 556)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(70, 26)
        '
        'Label308
        '
        Me.Label308.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label308.Location = New System.Drawing.Point(523, 556)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(70, 26)
        '
        'Label309
        '
        Me.Label309.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label309.Location = New System.Drawing.Point(12, 586)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(70, 26)
        '
        'Label310
        '
        Me.Label310.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label310.Location = New System.Drawing.Point(85, 586)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(70, 26)
        '
        'Label311
        '
        Me.Label311.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label311.Location = New System.Drawing.Point(158, 586)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(70, 26)
        '
        'Label312
        '
        Me.Label312.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label312.Location = New System.Drawing.Point(231, 586)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(70, 26)
        '
        'Label313
        '
        Me.Label313.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label313.Location = New System.Drawing.Point(304, 586)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(70, 26)
        '
        'Label314
        '
        Me.Label314.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label314.Location = New System.Drawing.Point(377, 586)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(70, 26)
        '
        'Label315
        '
        Me.Label315.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label315.Location = New System.Drawing.Point(450, 586)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(70, 26)
        '
        'Label316
        '
        Me.Label316.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label316.Location = New System.Drawing.Point(523, 586)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(70, 26)
        '
        'TextBox8
        '
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Location = New System.Drawing.Point(600, 36)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(380, 22)
        '
        'TextBox9
        '
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Location = New System.Drawing.Point(600, 66)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(380, 22)
        '
        'TextBox10
        '
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Location = New System.Drawing.Point(600, 96)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(380, 22)
        '
        'TextBox11
        '
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Location = New System.Drawing.Point(600, 126)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(380, 22)
        '
        'RichTextBox4
        '
        Me.RichTextBox4.ReadOnly = True
        Me.RichTextBox4.Location = New System.Drawing.Point(600, 158)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(380, 180)
        '
        'RichTextBox3
        '
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.Location = New System.Drawing.Point(600, 346)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(380, 264)
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label201)
        Me.GroupBox6.Controls.Add(Me.Label202)
        Me.GroupBox6.Controls.Add(Me.Label203)
        Me.GroupBox6.Controls.Add(Me.Label204)
        Me.GroupBox6.Controls.Add(Me.Label205)
        Me.GroupBox6.Controls.Add(Me.Label206)
        Me.GroupBox6.Controls.Add(Me.Label207)
        Me.GroupBox6.Controls.Add(Me.Label208)
        Me.GroupBox6.Controls.Add(Me.Label209)
        Me.GroupBox6.Controls.Add(Me.Label210)
        Me.GroupBox6.Controls.Add(Me.Label211)
        Me.GroupBox6.Controls.Add(Me.Label212)
        Me.GroupBox6.Controls.Add(Me.Label213)
        Me.GroupBox6.Controls.Add(Me.Label214)
        Me.GroupBox6.Controls.Add(Me.Label215)
        Me.GroupBox6.Controls.Add(Me.Label216)
        Me.GroupBox6.Text = "表示薬剤"
        Me.GroupBox6.Location = New System.Drawing.Point(988, 30)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(188, 580)
        '
        'Label201
        '
        Me.Label201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label201.Location = New System.Drawing.Point(8, 20)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(172, 31)
        '
        'Label202
        '
        Me.Label202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label202.Location = New System.Drawing.Point(8, 55)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(172, 31)
        '
        'Label203
        '
        Me.Label203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label203.Location = New System.Drawing.Point(8, 90)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(172, 31)
        '
        'Label204
        '
        Me.Label204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label204.Location = New System.Drawing.Point(8, 125)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(172, 31)
        '
        'Label205
        '
        Me.Label205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label205.Location = New System.Drawing.Point(8, 160)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(172, 31)
        '
        'Label206
        '
        Me.Label206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label206.Location = New System.Drawing.Point(8, 195)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(172, 31)
        '
        'Label207
        '
        Me.Label207.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label207.Location = New System.Drawing.Point(8, 230)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(172, 31)
        '
        'Label208
        '
        Me.Label208.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label208.Location = New System.Drawing.Point(8, 265)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(172, 31)
        '
        'Label209
        '
        Me.Label209.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label209.Location = New System.Drawing.Point(8, 300)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(172, 31)
        '
        'Label210
        '
        Me.Label210.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label210.Location = New System.Drawing.Point(8, 335)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(172, 31)
        '
        'Label211
        '
        Me.Label211.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label211.Location = New System.Drawing.Point(8, 370)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(172, 31)
        '
        'Label212
        '
        Me.Label212.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label212.Location = New System.Drawing.Point(8, 405)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(172, 31)
        '
        'Label213
        '
        Me.Label213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label213.Location = New System.Drawing.Point(8, 440)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(172, 31)
        '
        'Label214
        '
        Me.Label214.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label214.Location = New System.Drawing.Point(8, 475)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(172, 31)
        '
        'Label215
        '
        Me.Label215.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label215.Location = New System.Drawing.Point(8, 510)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(172, 31)
        '
        'Label216
        '
        Me.Label216.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label216.Location = New System.Drawing.Point(8, 545)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(172, 31)
        '
        'Button6
        '
        Me.Button6.Visible = False
        Me.Button6.Name = "Button6"
        '
        'Button10
        '
        Me.Button10.Visible = False
        Me.Button10.Name = "Button10"
        '
        'Button11
        '
        Me.Button11.Visible = False
        Me.Button11.Name = "Button11"
        '
        'Button12
        '
        Me.Button12.Visible = False
        Me.Button12.Name = "Button12"
        '
        'Button14
        '
        Me.Button14.Visible = False
        Me.Button14.Name = "Button14"
        '
        'TextBox0
        '
        Me.TextBox0.Visible = False
        Me.TextBox0.Name = "TextBox0"
        '
        'TextBox12
        '
        Me.TextBox12.Visible = False
        Me.TextBox12.Name = "TextBox12"
        '
        'TextBox100
        '
        Me.TextBox100.Visible = False
        Me.TextBox100.Name = "TextBox100"
        '
        'TextBox101
        '
        Me.TextBox101.Visible = False
        Me.TextBox101.Name = "TextBox101"
        '
        'TextBox102
        '
        Me.TextBox102.Visible = False
        Me.TextBox102.Name = "TextBox102"
        '
        'TextBox103
        '
        Me.TextBox103.Visible = False
        Me.TextBox103.Name = "TextBox103"
        '
        'TextBox104
        '
        Me.TextBox104.Visible = False
        Me.TextBox104.Name = "TextBox104"
        '
        'TextBox105
        '
        Me.TextBox105.Visible = False
        Me.TextBox105.Name = "TextBox105"
        '
        'TextBox106
        '
        Me.TextBox106.Visible = False
        Me.TextBox106.Name = "TextBox106"
        '
        'TextBox107
        '
        Me.TextBox107.Visible = False
        Me.TextBox107.Name = "TextBox107"
        '
        'TextBox108
        '
        Me.TextBox108.Visible = False
        Me.TextBox108.Name = "TextBox108"
        '
        'TextBox109
        '
        Me.TextBox109.Visible = False
        Me.TextBox109.Name = "TextBox109"
        '
        'TextBox110
        '
        Me.TextBox110.Visible = False
        Me.TextBox110.Name = "TextBox110"
        '
        'TextBox111
        '
        Me.TextBox111.Visible = False
        Me.TextBox111.Name = "TextBox111"
        '
        'TextBox112
        '
        Me.TextBox112.Visible = False
        Me.TextBox112.Name = "TextBox112"
        '
        'TextBox113
        '
        Me.TextBox113.Visible = False
        Me.TextBox113.Name = "TextBox113"
        '
        'TextBox114
        '
        Me.TextBox114.Visible = False
        Me.TextBox114.Name = "TextBox114"
        '
        'TextBox115
        '
        Me.TextBox115.Visible = False
        Me.TextBox115.Name = "TextBox115"
        '
        'TextBox116
        '
        Me.TextBox116.Visible = False
        Me.TextBox116.Name = "TextBox116"
        '
        'ListBox2
        '
        Me.ListBox2.Items.AddRange(New Object() {"ロキソニン", "ボルタレン", "カロナール", "サワシリン", "クラリス", "クラビット", "ケフラール", "キシロカイン", "ベルソムラ", "ワーファリン", "バイアスピリン", "テオドール", "ボナロン", "プレドニン"})
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.Visible = False
        Me.ListBox2.Name = "ListBox2"
        '
        'ListBox3
        '
        Me.ListBox3.Items.AddRange(New Object() {"ロキソプロフェンナトリウム", "ジクロフェナクナトリウム", "アセトアミノフェン", "アモキシシリン", "クラリスロマイシン", "レボフロキサシン", "セファクロル", "リドカイン", "スボレキサント", "ワルファリンカリウム", "アスピリン", "テオフィリン", "アレンドロン酸ナトリウム", "プレドニゾロン"})
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Visible = False
        Me.ListBox3.Name = "ListBox3"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 681)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.ListBox4)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.ListBox5)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Label301)
        Me.Controls.Add(Me.Label302)
        Me.Controls.Add(Me.Label303)
        Me.Controls.Add(Me.Label304)
        Me.Controls.Add(Me.Label305)
        Me.Controls.Add(Me.Label306)
        Me.Controls.Add(Me.Label307)
        Me.Controls.Add(Me.Label308)
        Me.Controls.Add(Me.Label309)
        Me.Controls.Add(Me.Label310)
        Me.Controls.Add(Me.Label311)
        Me.Controls.Add(Me.Label312)
        Me.Controls.Add(Me.Label313)
        Me.Controls.Add(Me.Label314)
        Me.Controls.Add(Me.Label315)
        Me.Controls.Add(Me.Label316)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.RichTextBox4)
        Me.Controls.Add(Me.RichTextBox3)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.TextBox0)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox100)
        Me.Controls.Add(Me.TextBox101)
        Me.Controls.Add(Me.TextBox102)
        Me.Controls.Add(Me.TextBox103)
        Me.Controls.Add(Me.TextBox104)
        Me.Controls.Add(Me.TextBox105)
        Me.Controls.Add(Me.TextBox106)
        Me.Controls.Add(Me.TextBox107)
        Me.Controls.Add(Me.TextBox108)
        Me.Controls.Add(Me.TextBox109)
        Me.Controls.Add(Me.TextBox110)
        Me.Controls.Add(Me.TextBox111)
        Me.Controls.Add(Me.TextBox112)
        Me.Controls.Add(Me.TextBox113)
        Me.Controls.Add(Me.TextBox114)
        Me.Controls.Add(Me.TextBox115)
        Me.Controls.Add(Me.TextBox116)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "お薬事典"
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents Button1 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents Button10 As Button
    Friend WithEvents Button12 As Button
    Friend WithEvents Button14 As Button
End Class
