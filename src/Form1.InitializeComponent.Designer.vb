Partial Class Form1
	Inherits System.Windows.Forms.Form

	'メモ:  以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Combo1 = New System.Windows.Forms.ComboBox()
        Me.Text13 = New System.Windows.Forms.TextBox()
        Me.上付き = New System.Windows.Forms.Button()
        Me.下付き = New System.Windows.Forms.Button()
        Me.小カッコ = New System.Windows.Forms.Button()
        Me.中カッコ = New System.Windows.Forms.Button()
        Me.大カッコ = New System.Windows.Forms.Button()
        Me.Command27 = New System.Windows.Forms.Button()
        Me.Command28 = New System.Windows.Forms.Button()
        Me.Command39 = New System.Windows.Forms.Button()
        Me.Command38 = New System.Windows.Forms.Button()
        Me.Command11 = New System.Windows.Forms.Button()
        Me.Command6 = New System.Windows.Forms.Button()
        Me.Option12 = New System.Windows.Forms.RadioButton()
        Me.Option13 = New System.Windows.Forms.RadioButton()
        Me.Option14 = New System.Windows.Forms.RadioButton()
        Me.Option15 = New System.Windows.Forms.RadioButton()
        Me.Option16 = New System.Windows.Forms.RadioButton()
        Me.Command25 = New System.Windows.Forms.Button()
        Me.Check11 = New System.Windows.Forms.CheckBox()
        Me.Combo7 = New System.Windows.Forms.ComboBox()
        Me.Command29 = New System.Windows.Forms.Button()
        Me.Combo2 = New System.Windows.Forms.ComboBox()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Text3 = New System.Windows.Forms.TextBox()
        Me._Label3_0 = New System.Windows.Forms.Label()
        Me.Chk_Dim_Mea = New System.Windows.Forms.CheckBox()
        Me.Cbo_Ext_seido = New System.Windows.Forms.ComboBox()
        Me.Command36 = New System.Windows.Forms.Button()
        Me.Frame21 = New System.Windows.Forms.GroupBox()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.Text9 = New System.Windows.Forms.TextBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Frame20 = New System.Windows.Forms.GroupBox()
        Me.Check4 = New System.Windows.Forms.CheckBox()
        Me.Check5 = New System.Windows.Forms.CheckBox()
        Me.CommonDialog1Open = New System.Windows.Forms.OpenFileDialog()
        Me.CommonDialog1Save = New System.Windows.Forms.SaveFileDialog()
        Me.Command2 = New System.Windows.Forms.Button()
        Me.Command23 = New System.Windows.Forms.Button()
        Me.Command21 = New System.Windows.Forms.Button()
        Me.SSTab1 = New System.Windows.Forms.TabControl()
        Me._SSTab1_TabPage0 = New System.Windows.Forms.TabPage()
        Me._SSTab1_TabPage1 = New System.Windows.Forms.TabPage()
        Me.Frame14 = New System.Windows.Forms.GroupBox()
        Me._Command26_23 = New System.Windows.Forms.Button()
        Me._Command26_11 = New System.Windows.Forms.Button()
        Me._Command26_9 = New System.Windows.Forms.Button()
        Me._Command26_8 = New System.Windows.Forms.Button()
        Me._Command26_7 = New System.Windows.Forms.Button()
        Me._Command26_6 = New System.Windows.Forms.Button()
        Me._Command26_5 = New System.Windows.Forms.Button()
        Me._Command26_4 = New System.Windows.Forms.Button()
        Me._Command26_3 = New System.Windows.Forms.Button()
        Me._Command26_2 = New System.Windows.Forms.Button()
        Me._Command26_1 = New System.Windows.Forms.Button()
        Me._Command26_0 = New System.Windows.Forms.Button()
        Me.Frame16 = New System.Windows.Forms.GroupBox()
        Me._Command26_22 = New System.Windows.Forms.Button()
        Me._Command26_10 = New System.Windows.Forms.Button()
        Me._Command26_12 = New System.Windows.Forms.Button()
        Me._Command26_21 = New System.Windows.Forms.Button()
        Me._Command26_20 = New System.Windows.Forms.Button()
        Me._Command26_19 = New System.Windows.Forms.Button()
        Me._Command26_18 = New System.Windows.Forms.Button()
        Me._Command26_17 = New System.Windows.Forms.Button()
        Me._Command26_16 = New System.Windows.Forms.Button()
        Me._Command26_15 = New System.Windows.Forms.Button()
        Me._Command26_14 = New System.Windows.Forms.Button()
        Me._Command26_13 = New System.Windows.Forms.Button()
        Me.Frame22 = New System.Windows.Forms.GroupBox()
        Me.Option19 = New System.Windows.Forms.RadioButton()
        Me.Option18 = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me._Label4_0 = New System.Windows.Forms.Label()
        Me._Label4_1 = New System.Windows.Forms.Label()
        Me.Frame7 = New System.Windows.Forms.Panel()
        Me._Text23_9 = New System.Windows.Forms.TextBox()
        Me._Text23_8 = New System.Windows.Forms.TextBox()
        Me._Text23_7 = New System.Windows.Forms.TextBox()
        Me._Text23_6 = New System.Windows.Forms.TextBox()
        Me._Text23_5 = New System.Windows.Forms.TextBox()
        Me._Text23_4 = New System.Windows.Forms.TextBox()
        Me._Text23_3 = New System.Windows.Forms.TextBox()
        Me._Text23_2 = New System.Windows.Forms.TextBox()
        Me._Text23_1 = New System.Windows.Forms.TextBox()
        Me._Text23_0 = New System.Windows.Forms.TextBox()
        Me._Option17_9 = New System.Windows.Forms.RadioButton()
        Me._Option17_8 = New System.Windows.Forms.RadioButton()
        Me._Option17_7 = New System.Windows.Forms.RadioButton()
        Me._Option17_6 = New System.Windows.Forms.RadioButton()
        Me._Option17_5 = New System.Windows.Forms.RadioButton()
        Me._Option17_4 = New System.Windows.Forms.RadioButton()
        Me._Option17_3 = New System.Windows.Forms.RadioButton()
        Me._Option17_2 = New System.Windows.Forms.RadioButton()
        Me._Option17_1 = New System.Windows.Forms.RadioButton()
        Me._Option17_0 = New System.Windows.Forms.RadioButton()
        Me.Command19 = New System.Windows.Forms.Button()
        Me.Command18 = New System.Windows.Forms.Button()
        Me.Command17 = New System.Windows.Forms.Button()
        Me.Command16 = New System.Windows.Forms.Button()
        Me.Command15 = New System.Windows.Forms.Button()
        Me.Command14 = New System.Windows.Forms.Button()
        Me.Command13 = New System.Windows.Forms.Button()
        Me.Command12 = New System.Windows.Forms.Button()
        Me._Text14_9 = New System.Windows.Forms.TextBox()
        Me._Text14_8 = New System.Windows.Forms.TextBox()
        Me._Text14_7 = New System.Windows.Forms.TextBox()
        Me._Text14_6 = New System.Windows.Forms.TextBox()
        Me._Text14_5 = New System.Windows.Forms.TextBox()
        Me._Text14_4 = New System.Windows.Forms.TextBox()
        Me._Text14_3 = New System.Windows.Forms.TextBox()
        Me._Text14_2 = New System.Windows.Forms.TextBox()
        Me._Text14_1 = New System.Windows.Forms.TextBox()
        Me._Text14_0 = New System.Windows.Forms.TextBox()
        Me._Label8_9 = New System.Windows.Forms.Label()
        Me._Label8_8 = New System.Windows.Forms.Label()
        Me._Label8_7 = New System.Windows.Forms.Label()
        Me._Label8_6 = New System.Windows.Forms.Label()
        Me._Label8_5 = New System.Windows.Forms.Label()
        Me._Label8_4 = New System.Windows.Forms.Label()
        Me._Label8_3 = New System.Windows.Forms.Label()
        Me._Label8_2 = New System.Windows.Forms.Label()
        Me._Label8_1 = New System.Windows.Forms.Label()
        Me._Label8_0 = New System.Windows.Forms.Label()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me.Command24 = New System.Windows.Forms.Button()
        Me.Frame10 = New System.Windows.Forms.GroupBox()
        Me.Frame9 = New System.Windows.Forms.GroupBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Command30 = New System.Windows.Forms.Button()
        Me.Check14 = New System.Windows.Forms.CheckBox()
        Me.Check13 = New System.Windows.Forms.CheckBox()
        Me.Frame1 = New System.Windows.Forms.Panel()
        Me.Command5 = New System.Windows.Forms.Button()
        Me.マイナス = New System.Windows.Forms.Button()
        Me.かける = New System.Windows.Forms.Button()
        Me.割る = New System.Windows.Forms.Button()
        Me.ルート = New System.Windows.Forms.Button()
        Me.パイ = New System.Windows.Forms.Button()
        Me.クリア = New System.Windows.Forms.Button()
        Me.Command1 = New System.Windows.Forms.Button()
        Me.コサイン = New System.Windows.Forms.Button()
        Me.Command7 = New System.Windows.Forms.Button()
        Me.Command8 = New System.Windows.Forms.Button()
        Me.Command9 = New System.Windows.Forms.Button()
        Me.Command10 = New System.Windows.Forms.Button()
        Me.Frame15 = New System.Windows.Forms.GroupBox()
        Me.Option2 = New System.Windows.Forms.RadioButton()
        Me.Option1 = New System.Windows.Forms.RadioButton()
        Me._Label3_10 = New System.Windows.Forms.Label()
        Me._Label3_8 = New System.Windows.Forms.Label()
        Me._Label3_7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me._Label3_6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Cmd_Part = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Panel_Size2 = New System.Windows.Forms.Panel()
        Me.Panel_Size1 = New System.Windows.Forms.Panel()
        Me.Cmd_Data = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Cmd_Get_CAD = New System.Windows.Forms.Button()
        Me.Opt_Waru = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Opt_Kake = New System.Windows.Forms.RadioButton()
        Me.Opt_Mai = New System.Windows.Forms.RadioButton()
        Me.Opt_Plus = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Frame21.SuspendLayout()
        Me.Frame20.SuspendLayout()
        Me.SSTab1.SuspendLayout()
        Me.Frame14.SuspendLayout()
        Me.Frame16.SuspendLayout()
        Me.Frame22.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame6.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame15.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Combo1
        '
        Me.Combo1.BackColor = System.Drawing.SystemColors.Window
        Me.Combo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo1.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.Combo1.Location = New System.Drawing.Point(19, 14)
        Me.Combo1.Name = "Combo1"
        Me.Combo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo1.Size = New System.Drawing.Size(37, 20)
        Me.Combo1.TabIndex = 167
        Me.Combo1.Text = "3"
        Me.ToolTip1.SetToolTip(Me.Combo1, "計算丸め")
        '
        'Text13
        '
        Me.Text13.AcceptsReturn = True
        Me.Text13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Text13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text13.Location = New System.Drawing.Point(22, 28)
        Me.Text13.MaxLength = 0
        Me.Text13.Multiline = True
        Me.Text13.Name = "Text13"
        Me.Text13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text13.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text13.Size = New System.Drawing.Size(519, 70)
        Me.Text13.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.Text13, "基本式")
        '
        '上付き
        '
        Me.上付き.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.上付き.Cursor = System.Windows.Forms.Cursors.Default
        Me.上付き.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.上付き.ForeColor = System.Drawing.SystemColors.ControlText
        Me.上付き.Image = CType(resources.GetObject("上付き.Image"), System.Drawing.Image)
        Me.上付き.Location = New System.Drawing.Point(105, 30)
        Me.上付き.Name = "上付き"
        Me.上付き.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.上付き.Size = New System.Drawing.Size(35, 28)
        Me.上付き.TabIndex = 18
        Me.上付き.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.上付き, "上付き文字")
        Me.上付き.UseVisualStyleBackColor = False
        '
        '下付き
        '
        Me.下付き.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.下付き.Cursor = System.Windows.Forms.Cursors.Default
        Me.下付き.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.下付き.ForeColor = System.Drawing.SystemColors.ControlText
        Me.下付き.Image = CType(resources.GetObject("下付き.Image"), System.Drawing.Image)
        Me.下付き.Location = New System.Drawing.Point(139, 30)
        Me.下付き.Name = "下付き"
        Me.下付き.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.下付き.Size = New System.Drawing.Size(35, 28)
        Me.下付き.TabIndex = 17
        Me.下付き.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.下付き, "下付き文字")
        Me.下付き.UseVisualStyleBackColor = False
        '
        '小カッコ
        '
        Me.小カッコ.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.小カッコ.Cursor = System.Windows.Forms.Cursors.Default
        Me.小カッコ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.小カッコ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.小カッコ.Image = CType(resources.GetObject("小カッコ.Image"), System.Drawing.Image)
        Me.小カッコ.Location = New System.Drawing.Point(3, 57)
        Me.小カッコ.Name = "小カッコ"
        Me.小カッコ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.小カッコ.Size = New System.Drawing.Size(35, 28)
        Me.小カッコ.TabIndex = 16
        Me.小カッコ.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.小カッコ, "小カッコ")
        Me.小カッコ.UseVisualStyleBackColor = False
        '
        '中カッコ
        '
        Me.中カッコ.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.中カッコ.Cursor = System.Windows.Forms.Cursors.Default
        Me.中カッコ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.中カッコ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.中カッコ.Image = CType(resources.GetObject("中カッコ.Image"), System.Drawing.Image)
        Me.中カッコ.Location = New System.Drawing.Point(37, 57)
        Me.中カッコ.Name = "中カッコ"
        Me.中カッコ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.中カッコ.Size = New System.Drawing.Size(35, 28)
        Me.中カッコ.TabIndex = 15
        Me.中カッコ.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.中カッコ, "中カッコ")
        Me.中カッコ.UseVisualStyleBackColor = False
        '
        '大カッコ
        '
        Me.大カッコ.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.大カッコ.Cursor = System.Windows.Forms.Cursors.Default
        Me.大カッコ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.大カッコ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.大カッコ.Image = CType(resources.GetObject("大カッコ.Image"), System.Drawing.Image)
        Me.大カッコ.Location = New System.Drawing.Point(71, 57)
        Me.大カッコ.Name = "大カッコ"
        Me.大カッコ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.大カッコ.Size = New System.Drawing.Size(35, 28)
        Me.大カッコ.TabIndex = 14
        Me.大カッコ.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.大カッコ, "大カッコ")
        Me.大カッコ.UseVisualStyleBackColor = False
        '
        'Command27
        '
        Me.Command27.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command27.Location = New System.Drawing.Point(204, 313)
        Me.Command27.Name = "Command27"
        Me.Command27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command27.Size = New System.Drawing.Size(45, 28)
        Me.Command27.TabIndex = 162
        Me.Command27.Text = "Back"
        Me.ToolTip1.SetToolTip(Me.Command27, "カーソルの前の文字を消去します。")
        Me.Command27.UseVisualStyleBackColor = False
        '
        'Command28
        '
        Me.Command28.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command28.Location = New System.Drawing.Point(248, 313)
        Me.Command28.Name = "Command28"
        Me.Command28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command28.Size = New System.Drawing.Size(45, 28)
        Me.Command28.TabIndex = 163
        Me.Command28.Text = "Clear"
        Me.ToolTip1.SetToolTip(Me.Command28, "「基本式・計算式・答え・単位」をクリアします。")
        Me.Command28.UseVisualStyleBackColor = False
        '
        'Command39
        '
        Me.Command39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command39.Location = New System.Drawing.Point(248, 341)
        Me.Command39.Name = "Command39"
        Me.Command39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command39.Size = New System.Drawing.Size(45, 28)
        Me.Command39.TabIndex = 232
        Me.Command39.Text = "→"
        Me.ToolTip1.SetToolTip(Me.Command39, "カーソルを右へ移動します")
        Me.Command39.UseVisualStyleBackColor = False
        '
        'Command38
        '
        Me.Command38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command38.Location = New System.Drawing.Point(204, 341)
        Me.Command38.Name = "Command38"
        Me.Command38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command38.Size = New System.Drawing.Size(45, 28)
        Me.Command38.TabIndex = 233
        Me.Command38.Text = "←"
        Me.ToolTip1.SetToolTip(Me.Command38, "カーソルを左へ移動します")
        Me.Command38.UseVisualStyleBackColor = False
        '
        'Command11
        '
        Me.Command11.BackColor = System.Drawing.SystemColors.Control
        Me.Command11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command11.Image = CType(resources.GetObject("Command11.Image"), System.Drawing.Image)
        Me.Command11.Location = New System.Drawing.Point(198, 25)
        Me.Command11.Name = "Command11"
        Me.Command11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command11.Size = New System.Drawing.Size(20, 21)
        Me.Command11.TabIndex = 47
        Me.Command11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Command11, "ＡutoCADのｵﾌﾞｼﾞｪｸﾄを選択して下さい")
        Me.Command11.UseVisualStyleBackColor = False
        '
        'Command6
        '
        Me.Command6.BackColor = System.Drawing.SystemColors.Control
        Me.Command6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command6.Image = CType(resources.GetObject("Command6.Image"), System.Drawing.Image)
        Me.Command6.Location = New System.Drawing.Point(198, 5)
        Me.Command6.Name = "Command6"
        Me.Command6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command6.Size = New System.Drawing.Size(20, 21)
        Me.Command6.TabIndex = 37
        Me.Command6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip1.SetToolTip(Me.Command6, "ＡutoCADのｵﾌﾞｼﾞｪｸﾄを選択して下さい")
        Me.Command6.UseVisualStyleBackColor = False
        '
        'Option12
        '
        Me.Option12.BackColor = System.Drawing.SystemColors.Control
        Me.Option12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option12.Location = New System.Drawing.Point(8, 128)
        Me.Option12.Name = "Option12"
        Me.Option12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option12.Size = New System.Drawing.Size(64, 20)
        Me.Option12.TabIndex = 83
        Me.Option12.TabStop = True
        Me.Option12.Text = "座標"
        Me.ToolTip1.SetToolTip(Me.Option12, "『ポリライン』・『点』の座標を抽出")
        Me.Option12.UseVisualStyleBackColor = False
        Me.Option12.Visible = False
        '
        'Option13
        '
        Me.Option13.BackColor = System.Drawing.SystemColors.Control
        Me.Option13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option13.Location = New System.Drawing.Point(3, 67)
        Me.Option13.Name = "Option13"
        Me.Option13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option13.Size = New System.Drawing.Size(75, 15)
        Me.Option13.TabIndex = 82
        Me.Option13.TabStop = True
        Me.Option13.Text = "面積"
        Me.ToolTip1.SetToolTip(Me.Option13, "『ポリライン』『円』の面積を抽出します。ｵﾌﾞｼﾞｪｸﾄを選択して下さい。")
        Me.Option13.UseVisualStyleBackColor = False
        '
        'Option14
        '
        Me.Option14.BackColor = System.Drawing.SystemColors.Control
        Me.Option14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option14.Location = New System.Drawing.Point(3, 47)
        Me.Option14.Name = "Option14"
        Me.Option14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option14.Size = New System.Drawing.Size(75, 19)
        Me.Option14.TabIndex = 81
        Me.Option14.TabStop = True
        Me.Option14.Text = "線の長さ"
        Me.ToolTip1.SetToolTip(Me.Option14, "『線』『ポリライン』『円弧』『円周』の長さを抽出します。ｵﾌﾞｼﾞｪｸﾄを選択し、[右ｸﾘｯｸ]又は[En" &
        "ter]を押して下さい。")
        Me.Option14.UseVisualStyleBackColor = False
        '
        'Option15
        '
        Me.Option15.BackColor = System.Drawing.SystemColors.Control
        Me.Option15.Checked = True
        Me.Option15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option15.Location = New System.Drawing.Point(3, 11)
        Me.Option15.Name = "Option15"
        Me.Option15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option15.Size = New System.Drawing.Size(75, 24)
        Me.Option15.TabIndex = 80
        Me.Option15.TabStop = True
        Me.Option15.Text = "文字内容"
        Me.ToolTip1.SetToolTip(Me.Option15, "『ﾏﾙﾁﾃｷｽﾄ』『ﾃｷｽﾄ』の文字内容（数値）を抽出します。ｵﾌﾞｼﾞｪｸﾄを選択し、[右ｸﾘｯｸ]又は[En" &
        "ter]を押して下さい。")
        Me.Option15.UseVisualStyleBackColor = False
        '
        'Option16
        '
        Me.Option16.BackColor = System.Drawing.SystemColors.Control
        Me.Option16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option16.Location = New System.Drawing.Point(3, 30)
        Me.Option16.Name = "Option16"
        Me.Option16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option16.Size = New System.Drawing.Size(77, 19)
        Me.Option16.TabIndex = 79
        Me.Option16.TabStop = True
        Me.Option16.Text = "2点間距離"
        Me.ToolTip1.SetToolTip(Me.Option16, "『2 点間の距離』を抽出します。座標を２点指示してください。")
        Me.Option16.UseVisualStyleBackColor = False
        '
        'Command25
        '
        Me.Command25.BackColor = System.Drawing.SystemColors.Control
        Me.Command25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command25.Location = New System.Drawing.Point(37, 19)
        Me.Command25.Name = "Command25"
        Me.Command25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command25.Size = New System.Drawing.Size(40, 20)
        Me.Command25.TabIndex = 89
        Me.Command25.Text = "変更"
        Me.ToolTip1.SetToolTip(Me.Command25, "全データの表示桁数を変更します。")
        Me.Command25.UseVisualStyleBackColor = False
        '
        'Check11
        '
        Me.Check11.BackColor = System.Drawing.SystemColors.Control
        Me.Check11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check11.Location = New System.Drawing.Point(4, 43)
        Me.Check11.Name = "Check11"
        Me.Check11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check11.Size = New System.Drawing.Size(70, 15)
        Me.Check11.TabIndex = 211
        Me.Check11.Text = "カンマ"
        Me.ToolTip1.SetToolTip(Me.Check11, "カンマ（桁区切り）を適用します。")
        Me.Check11.UseVisualStyleBackColor = False
        '
        'Combo7
        '
        Me.Combo7.BackColor = System.Drawing.SystemColors.Window
        Me.Combo7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combo7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo7.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5"})
        Me.Combo7.Location = New System.Drawing.Point(4, 19)
        Me.Combo7.Name = "Combo7"
        Me.Combo7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo7.Size = New System.Drawing.Size(32, 20)
        Me.Combo7.TabIndex = 88
        Me.Combo7.Text = "3"
        Me.ToolTip1.SetToolTip(Me.Combo7, "少数点以下の桁数を設定します。")
        '
        'Command29
        '
        Me.Command29.BackColor = System.Drawing.SystemColors.Control
        Me.Command29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command29.Location = New System.Drawing.Point(25, 35)
        Me.Command29.Name = "Command29"
        Me.Command29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command29.Size = New System.Drawing.Size(40, 20)
        Me.Command29.TabIndex = 166
        Me.Command29.Text = "設定"
        Me.ToolTip1.SetToolTip(Me.Command29, "ＡutoCADから値を取り込む時の単位を設定します。")
        Me.Command29.UseVisualStyleBackColor = False
        '
        'Combo2
        '
        Me.Combo2.BackColor = System.Drawing.SystemColors.Window
        Me.Combo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Combo2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Combo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Combo2.Items.AddRange(New Object() {"m^(2)", "m^(3)", "kg", "t", "mm", "mm^(2)", "cm", "cm^(2)", "掛m^(2)", "空m^(3)", "ヶ所", "箇所", "式", "本", "個", "基", "枚"})
        Me.Combo2.Location = New System.Drawing.Point(225, 172)
        Me.Combo2.Name = "Combo2"
        Me.Combo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Combo2.Size = New System.Drawing.Size(73, 23)
        Me.Combo2.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.Combo2, "単位")
        '
        'Text1
        '
        Me.Text1.AcceptsReturn = True
        Me.Text1.BackColor = System.Drawing.SystemColors.Window
        Me.Text1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text1.Location = New System.Drawing.Point(22, 99)
        Me.Text1.MaxLength = 0
        Me.Text1.Multiline = True
        Me.Text1.Name = "Text1"
        Me.Text1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Text1.Size = New System.Drawing.Size(519, 70)
        Me.Text1.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.Text1, "計算式")
        '
        'Text3
        '
        Me.Text3.AcceptsReturn = True
        Me.Text3.BackColor = System.Drawing.SystemColors.Window
        Me.Text3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Text3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text3.Location = New System.Drawing.Point(22, 171)
        Me.Text3.MaxLength = 0
        Me.Text3.Name = "Text3"
        Me.Text3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text3.Size = New System.Drawing.Size(155, 22)
        Me.Text3.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Text3, "答え")
        '
        '_Label3_0
        '
        Me._Label3_0.BackColor = System.Drawing.Color.Transparent
        Me._Label3_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_0.Location = New System.Drawing.Point(733, 244)
        Me._Label3_0.Name = "_Label3_0"
        Me._Label3_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_0.Size = New System.Drawing.Size(66, 17)
        Me._Label3_0.TabIndex = 168
        Me._Label3_0.Text = "計算丸め："
        Me.ToolTip1.SetToolTip(Me._Label3_0, "計算丸め")
        '
        'Chk_Dim_Mea
        '
        Me.Chk_Dim_Mea.AutoSize = True
        Me.Chk_Dim_Mea.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_Dim_Mea.Location = New System.Drawing.Point(30, 62)
        Me.Chk_Dim_Mea.Name = "Chk_Dim_Mea"
        Me.Chk_Dim_Mea.Size = New System.Drawing.Size(60, 16)
        Me.Chk_Dim_Mea.TabIndex = 14
        Me.Chk_Dim_Mea.Text = "計測値"
        Me.ToolTip1.SetToolTip(Me.Chk_Dim_Mea, "チェックすると計測値を抽出します。")
        Me.Chk_Dim_Mea.UseVisualStyleBackColor = True
        '
        'Cbo_Ext_seido
        '
        Me.Cbo_Ext_seido.FormattingEnabled = True
        Me.Cbo_Ext_seido.Location = New System.Drawing.Point(52, 93)
        Me.Cbo_Ext_seido.Name = "Cbo_Ext_seido"
        Me.Cbo_Ext_seido.Size = New System.Drawing.Size(37, 20)
        Me.Cbo_Ext_seido.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.Cbo_Ext_seido, "寸法値の取り込み精度")
        '
        'Command36
        '
        Me.Command36.BackColor = System.Drawing.SystemColors.Control
        Me.Command36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command36.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command36.Image = CType(resources.GetObject("Command36.Image"), System.Drawing.Image)
        Me.Command36.Location = New System.Drawing.Point(426, 1)
        Me.Command36.Name = "Command36"
        Me.Command36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command36.Size = New System.Drawing.Size(33, 24)
        Me.Command36.TabIndex = 229
        Me.Command36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command36.UseVisualStyleBackColor = False
        '
        'Frame21
        '
        Me.Frame21.BackColor = System.Drawing.SystemColors.Control
        Me.Frame21.Controls.Add(Me.Text4)
        Me.Frame21.Controls.Add(Me.Text9)
        Me.Frame21.Controls.Add(Me.Text2)
        Me.Frame21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame21.Location = New System.Drawing.Point(14, 536)
        Me.Frame21.Name = "Frame21"
        Me.Frame21.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame21.Size = New System.Drawing.Size(560, 69)
        Me.Frame21.TabIndex = 186
        Me.Frame21.TabStop = False
        Me.Frame21.Text = "作図用"
        '
        'Text4
        '
        Me.Text4.AcceptsReturn = True
        Me.Text4.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Text4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text4.Location = New System.Drawing.Point(353, 19)
        Me.Text4.MaxLength = 0
        Me.Text4.Multiline = True
        Me.Text4.Name = "Text4"
        Me.Text4.ReadOnly = True
        Me.Text4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text4.Size = New System.Drawing.Size(92, 28)
        Me.Text4.TabIndex = 189
        '
        'Text9
        '
        Me.Text9.AcceptsReturn = True
        Me.Text9.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Text9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text9.Location = New System.Drawing.Point(443, 19)
        Me.Text9.MaxLength = 0
        Me.Text9.Multiline = True
        Me.Text9.Name = "Text9"
        Me.Text9.ReadOnly = True
        Me.Text9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text9.Size = New System.Drawing.Size(115, 28)
        Me.Text9.TabIndex = 188
        '
        'Text2
        '
        Me.Text2.AcceptsReturn = True
        Me.Text2.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Text2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Text2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Text2.Location = New System.Drawing.Point(8, 19)
        Me.Text2.MaxLength = 0
        Me.Text2.Multiline = True
        Me.Text2.Name = "Text2"
        Me.Text2.ReadOnly = True
        Me.Text2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text2.Size = New System.Drawing.Size(348, 29)
        Me.Text2.TabIndex = 187
        '
        'Frame20
        '
        Me.Frame20.BackColor = System.Drawing.SystemColors.Control
        Me.Frame20.Controls.Add(Me.Check4)
        Me.Frame20.Controls.Add(Me.Check5)
        Me.Frame20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame20.Location = New System.Drawing.Point(577, 540)
        Me.Frame20.Name = "Frame20"
        Me.Frame20.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame20.Size = New System.Drawing.Size(115, 70)
        Me.Frame20.TabIndex = 169
        Me.Frame20.TabStop = False
        Me.Frame20.Text = "設定用"
        '
        'Check4
        '
        Me.Check4.BackColor = System.Drawing.SystemColors.Control
        Me.Check4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check4.Location = New System.Drawing.Point(31, 26)
        Me.Check4.Name = "Check4"
        Me.Check4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check4.Size = New System.Drawing.Size(75, 17)
        Me.Check4.TabIndex = 172
        Me.Check4.Text = "基本式"
        Me.Check4.UseVisualStyleBackColor = False
        '
        'Check5
        '
        Me.Check5.BackColor = System.Drawing.SystemColors.Control
        Me.Check5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check5.Location = New System.Drawing.Point(31, 48)
        Me.Check5.Name = "Check5"
        Me.Check5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check5.Size = New System.Drawing.Size(78, 17)
        Me.Check5.TabIndex = 171
        Me.Check5.Text = "計算式"
        Me.Check5.UseVisualStyleBackColor = False
        '
        'Command2
        '
        Me.Command2.BackColor = System.Drawing.Color.Yellow
        Me.Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command2.Location = New System.Drawing.Point(204, 368)
        Me.Command2.Name = "Command2"
        Me.Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command2.Size = New System.Drawing.Size(89, 55)
        Me.Command2.TabIndex = 155
        Me.Command2.Text = "計算"
        Me.Command2.UseVisualStyleBackColor = False
        '
        'Command23
        '
        Me.Command23.BackColor = System.Drawing.SystemColors.Control
        Me.Command23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command23.Location = New System.Drawing.Point(354, 1)
        Me.Command23.Name = "Command23"
        Me.Command23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command23.Size = New System.Drawing.Size(73, 24)
        Me.Command23.TabIndex = 85
        Me.Command23.Text = "基本式書出"
        Me.Command23.UseVisualStyleBackColor = False
        '
        'Command21
        '
        Me.Command21.BackColor = System.Drawing.SystemColors.Control
        Me.Command21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command21.Location = New System.Drawing.Point(277, 1)
        Me.Command21.Name = "Command21"
        Me.Command21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command21.Size = New System.Drawing.Size(77, 24)
        Me.Command21.TabIndex = 84
        Me.Command21.Text = "基本式読込"
        Me.Command21.UseVisualStyleBackColor = False
        '
        'SSTab1
        '
        Me.SSTab1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage0)
        Me.SSTab1.Controls.Add(Me._SSTab1_TabPage1)
        Me.SSTab1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SSTab1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SSTab1.ItemSize = New System.Drawing.Size(42, 22)
        Me.SSTab1.Location = New System.Drawing.Point(715, 551)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.SelectedIndex = 0
        Me.SSTab1.Size = New System.Drawing.Size(350, 54)
        Me.SSTab1.TabIndex = 5
        '
        '_SSTab1_TabPage0
        '
        Me._SSTab1_TabPage0.Location = New System.Drawing.Point(4, 26)
        Me._SSTab1_TabPage0.Name = "_SSTab1_TabPage0"
        Me._SSTab1_TabPage0.Size = New System.Drawing.Size(342, 24)
        Me._SSTab1_TabPage0.TabIndex = 0
        Me._SSTab1_TabPage0.Text = "数式入力"
        '
        '_SSTab1_TabPage1
        '
        Me._SSTab1_TabPage1.Location = New System.Drawing.Point(4, 26)
        Me._SSTab1_TabPage1.Name = "_SSTab1_TabPage1"
        Me._SSTab1_TabPage1.Size = New System.Drawing.Size(342, 24)
        Me._SSTab1_TabPage1.TabIndex = 1
        Me._SSTab1_TabPage1.Text = "データ入力"
        '
        'Frame14
        '
        Me.Frame14.BackColor = System.Drawing.SystemColors.Control
        Me.Frame14.Controls.Add(Me._Command26_23)
        Me.Frame14.Controls.Add(Me._Command26_11)
        Me.Frame14.Controls.Add(Me._Command26_9)
        Me.Frame14.Controls.Add(Me._Command26_8)
        Me.Frame14.Controls.Add(Me._Command26_7)
        Me.Frame14.Controls.Add(Me._Command26_6)
        Me.Frame14.Controls.Add(Me._Command26_5)
        Me.Frame14.Controls.Add(Me._Command26_4)
        Me.Frame14.Controls.Add(Me._Command26_3)
        Me.Frame14.Controls.Add(Me._Command26_2)
        Me.Frame14.Controls.Add(Me._Command26_1)
        Me.Frame14.Controls.Add(Me._Command26_0)
        Me.Frame14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame14.Location = New System.Drawing.Point(114, 308)
        Me.Frame14.Name = "Frame14"
        Me.Frame14.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame14.Size = New System.Drawing.Size(90, 119)
        Me.Frame14.TabIndex = 118
        Me.Frame14.TabStop = False
        '
        '_Command26_23
        '
        Me._Command26_23.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Command26_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_23.Location = New System.Drawing.Point(59, 88)
        Me._Command26_23.Name = "_Command26_23"
        Me._Command26_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_23.Size = New System.Drawing.Size(30, 28)
        Me._Command26_23.TabIndex = 158
        Me._Command26_23.Text = " ，"
        Me._Command26_23.UseVisualStyleBackColor = False
        '
        '_Command26_11
        '
        Me._Command26_11.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Command26_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_11.Location = New System.Drawing.Point(30, 88)
        Me._Command26_11.Name = "_Command26_11"
        Me._Command26_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_11.Size = New System.Drawing.Size(30, 28)
        Me._Command26_11.TabIndex = 129
        Me._Command26_11.Text = "."
        Me._Command26_11.UseVisualStyleBackColor = False
        '
        '_Command26_9
        '
        Me._Command26_9.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Command26_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_9.Location = New System.Drawing.Point(59, 7)
        Me._Command26_9.Name = "_Command26_9"
        Me._Command26_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_9.Size = New System.Drawing.Size(30, 28)
        Me._Command26_9.TabIndex = 128
        Me._Command26_9.Text = "9"
        Me._Command26_9.UseVisualStyleBackColor = False
        '
        '_Command26_8
        '
        Me._Command26_8.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Command26_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_8.Location = New System.Drawing.Point(30, 7)
        Me._Command26_8.Name = "_Command26_8"
        Me._Command26_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_8.Size = New System.Drawing.Size(30, 28)
        Me._Command26_8.TabIndex = 127
        Me._Command26_8.Text = "8"
        Me._Command26_8.UseVisualStyleBackColor = False
        '
        '_Command26_7
        '
        Me._Command26_7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Command26_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_7.Location = New System.Drawing.Point(1, 7)
        Me._Command26_7.Name = "_Command26_7"
        Me._Command26_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_7.Size = New System.Drawing.Size(30, 28)
        Me._Command26_7.TabIndex = 126
        Me._Command26_7.Text = "7"
        Me._Command26_7.UseVisualStyleBackColor = False
        '
        '_Command26_6
        '
        Me._Command26_6.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Command26_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_6.Location = New System.Drawing.Point(59, 34)
        Me._Command26_6.Name = "_Command26_6"
        Me._Command26_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_6.Size = New System.Drawing.Size(30, 28)
        Me._Command26_6.TabIndex = 125
        Me._Command26_6.Text = "6"
        Me._Command26_6.UseVisualStyleBackColor = False
        '
        '_Command26_5
        '
        Me._Command26_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Command26_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_5.Location = New System.Drawing.Point(30, 34)
        Me._Command26_5.Name = "_Command26_5"
        Me._Command26_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_5.Size = New System.Drawing.Size(30, 28)
        Me._Command26_5.TabIndex = 124
        Me._Command26_5.Text = "5"
        Me._Command26_5.UseVisualStyleBackColor = False
        '
        '_Command26_4
        '
        Me._Command26_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Command26_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_4.Location = New System.Drawing.Point(1, 34)
        Me._Command26_4.Name = "_Command26_4"
        Me._Command26_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_4.Size = New System.Drawing.Size(30, 28)
        Me._Command26_4.TabIndex = 123
        Me._Command26_4.Text = "4"
        Me._Command26_4.UseVisualStyleBackColor = False
        '
        '_Command26_3
        '
        Me._Command26_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Command26_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_3.Location = New System.Drawing.Point(59, 61)
        Me._Command26_3.Name = "_Command26_3"
        Me._Command26_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_3.Size = New System.Drawing.Size(30, 28)
        Me._Command26_3.TabIndex = 122
        Me._Command26_3.Text = "3"
        Me._Command26_3.UseVisualStyleBackColor = False
        '
        '_Command26_2
        '
        Me._Command26_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Command26_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_2.Location = New System.Drawing.Point(30, 61)
        Me._Command26_2.Name = "_Command26_2"
        Me._Command26_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_2.Size = New System.Drawing.Size(30, 28)
        Me._Command26_2.TabIndex = 121
        Me._Command26_2.Text = "2"
        Me._Command26_2.UseVisualStyleBackColor = False
        '
        '_Command26_1
        '
        Me._Command26_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Command26_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_1.Location = New System.Drawing.Point(1, 61)
        Me._Command26_1.Name = "_Command26_1"
        Me._Command26_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_1.Size = New System.Drawing.Size(30, 28)
        Me._Command26_1.TabIndex = 120
        Me._Command26_1.Text = "1"
        Me._Command26_1.UseVisualStyleBackColor = False
        '
        '_Command26_0
        '
        Me._Command26_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me._Command26_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_0.Location = New System.Drawing.Point(1, 88)
        Me._Command26_0.Name = "_Command26_0"
        Me._Command26_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_0.Size = New System.Drawing.Size(30, 28)
        Me._Command26_0.TabIndex = 119
        Me._Command26_0.Text = "0"
        Me._Command26_0.UseVisualStyleBackColor = False
        '
        'Frame16
        '
        Me.Frame16.BackColor = System.Drawing.SystemColors.Control
        Me.Frame16.Controls.Add(Me._Command26_22)
        Me.Frame16.Controls.Add(Me._Command26_10)
        Me.Frame16.Controls.Add(Me._Command26_12)
        Me.Frame16.Controls.Add(Me._Command26_21)
        Me.Frame16.Controls.Add(Me._Command26_20)
        Me.Frame16.Controls.Add(Me._Command26_19)
        Me.Frame16.Controls.Add(Me._Command26_18)
        Me.Frame16.Controls.Add(Me._Command26_17)
        Me.Frame16.Controls.Add(Me._Command26_16)
        Me.Frame16.Controls.Add(Me._Command26_15)
        Me.Frame16.Controls.Add(Me._Command26_14)
        Me.Frame16.Controls.Add(Me._Command26_13)
        Me.Frame16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame16.Location = New System.Drawing.Point(23, 308)
        Me.Frame16.Name = "Frame16"
        Me.Frame16.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame16.Size = New System.Drawing.Size(92, 119)
        Me.Frame16.TabIndex = 130
        Me.Frame16.TabStop = False
        '
        '_Command26_22
        '
        Me._Command26_22.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Command26_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_22.Location = New System.Drawing.Point(59, 88)
        Me._Command26_22.Name = "_Command26_22"
        Me._Command26_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_22.Size = New System.Drawing.Size(30, 28)
        Me._Command26_22.TabIndex = 157
        Me._Command26_22.UseVisualStyleBackColor = False
        '
        '_Command26_10
        '
        Me._Command26_10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Command26_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_10.Location = New System.Drawing.Point(30, 88)
        Me._Command26_10.Name = "_Command26_10"
        Me._Command26_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_10.Size = New System.Drawing.Size(30, 28)
        Me._Command26_10.TabIndex = 156
        Me._Command26_10.UseVisualStyleBackColor = False
        '
        '_Command26_12
        '
        Me._Command26_12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Command26_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_12.Location = New System.Drawing.Point(1, 7)
        Me._Command26_12.Name = "_Command26_12"
        Me._Command26_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_12.Size = New System.Drawing.Size(30, 28)
        Me._Command26_12.TabIndex = 140
        Me._Command26_12.Text = "Ａ"
        Me._Command26_12.UseVisualStyleBackColor = False
        '
        '_Command26_21
        '
        Me._Command26_21.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Command26_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_21.Location = New System.Drawing.Point(1, 88)
        Me._Command26_21.Name = "_Command26_21"
        Me._Command26_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_21.Size = New System.Drawing.Size(30, 28)
        Me._Command26_21.TabIndex = 139
        Me._Command26_21.Text = "Ｊ"
        Me._Command26_21.UseVisualStyleBackColor = False
        '
        '_Command26_20
        '
        Me._Command26_20.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Command26_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_20.Location = New System.Drawing.Point(59, 61)
        Me._Command26_20.Name = "_Command26_20"
        Me._Command26_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_20.Size = New System.Drawing.Size(30, 28)
        Me._Command26_20.TabIndex = 138
        Me._Command26_20.Text = "Ｉ"
        Me._Command26_20.UseVisualStyleBackColor = False
        '
        '_Command26_19
        '
        Me._Command26_19.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Command26_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_19.Location = New System.Drawing.Point(30, 61)
        Me._Command26_19.Name = "_Command26_19"
        Me._Command26_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_19.Size = New System.Drawing.Size(30, 28)
        Me._Command26_19.TabIndex = 137
        Me._Command26_19.Text = "Ｈ"
        Me._Command26_19.UseVisualStyleBackColor = False
        '
        '_Command26_18
        '
        Me._Command26_18.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Command26_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_18.Location = New System.Drawing.Point(1, 61)
        Me._Command26_18.Name = "_Command26_18"
        Me._Command26_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_18.Size = New System.Drawing.Size(30, 28)
        Me._Command26_18.TabIndex = 136
        Me._Command26_18.Text = "Ｇ"
        Me._Command26_18.UseVisualStyleBackColor = False
        '
        '_Command26_17
        '
        Me._Command26_17.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Command26_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_17.Location = New System.Drawing.Point(59, 34)
        Me._Command26_17.Name = "_Command26_17"
        Me._Command26_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_17.Size = New System.Drawing.Size(30, 28)
        Me._Command26_17.TabIndex = 135
        Me._Command26_17.Text = "Ｆ"
        Me._Command26_17.UseVisualStyleBackColor = False
        '
        '_Command26_16
        '
        Me._Command26_16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Command26_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_16.Location = New System.Drawing.Point(30, 34)
        Me._Command26_16.Name = "_Command26_16"
        Me._Command26_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_16.Size = New System.Drawing.Size(30, 28)
        Me._Command26_16.TabIndex = 134
        Me._Command26_16.Text = "Ｅ"
        Me._Command26_16.UseVisualStyleBackColor = False
        '
        '_Command26_15
        '
        Me._Command26_15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Command26_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_15.Location = New System.Drawing.Point(1, 34)
        Me._Command26_15.Name = "_Command26_15"
        Me._Command26_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_15.Size = New System.Drawing.Size(30, 28)
        Me._Command26_15.TabIndex = 133
        Me._Command26_15.Text = "Ｄ"
        Me._Command26_15.UseVisualStyleBackColor = False
        '
        '_Command26_14
        '
        Me._Command26_14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Command26_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_14.Location = New System.Drawing.Point(59, 7)
        Me._Command26_14.Name = "_Command26_14"
        Me._Command26_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_14.Size = New System.Drawing.Size(30, 28)
        Me._Command26_14.TabIndex = 132
        Me._Command26_14.Text = "Ｃ"
        Me._Command26_14.UseVisualStyleBackColor = False
        '
        '_Command26_13
        '
        Me._Command26_13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Command26_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Command26_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Command26_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Command26_13.Location = New System.Drawing.Point(30, 7)
        Me._Command26_13.Name = "_Command26_13"
        Me._Command26_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Command26_13.Size = New System.Drawing.Size(30, 28)
        Me._Command26_13.TabIndex = 131
        Me._Command26_13.Text = "Ｂ"
        Me._Command26_13.UseVisualStyleBackColor = False
        '
        'Frame22
        '
        Me.Frame22.BackColor = System.Drawing.SystemColors.Control
        Me.Frame22.Controls.Add(Me.Option19)
        Me.Frame22.Controls.Add(Me.Option18)
        Me.Frame22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame22.Location = New System.Drawing.Point(549, 90)
        Me.Frame22.Name = "Frame22"
        Me.Frame22.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame22.Size = New System.Drawing.Size(73, 49)
        Me.Frame22.TabIndex = 192
        Me.Frame22.TabStop = False
        '
        'Option19
        '
        Me.Option19.BackColor = System.Drawing.SystemColors.Control
        Me.Option19.Checked = True
        Me.Option19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option19.Location = New System.Drawing.Point(6, 10)
        Me.Option19.Name = "Option19"
        Me.Option19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option19.Size = New System.Drawing.Size(64, 19)
        Me.Option19.TabIndex = 194
        Me.Option19.TabStop = True
        Me.Option19.Text = "基本式"
        Me.Option19.UseVisualStyleBackColor = False
        '
        'Option18
        '
        Me.Option18.BackColor = System.Drawing.SystemColors.Control
        Me.Option18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option18.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Option18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option18.Location = New System.Drawing.Point(6, 28)
        Me.Option18.Name = "Option18"
        Me.Option18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option18.Size = New System.Drawing.Size(66, 19)
        Me.Option18.TabIndex = 193
        Me.Option18.TabStop = True
        Me.Option18.Text = "計算式"
        Me.Option18.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(881, 526)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(103, 32)
        Me.Label17.TabIndex = 244
        Me.Label17.Text = "選択位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "アクティブにします"
        '
        '_Label4_0
        '
        Me._Label4_0.BackColor = System.Drawing.Color.Transparent
        Me._Label4_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label4_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Label4_0.Location = New System.Drawing.Point(413, 637)
        Me._Label4_0.Name = "_Label4_0"
        Me._Label4_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_0.Size = New System.Drawing.Size(90, 23)
        Me._Label4_0.TabIndex = 113
        Me._Label4_0.Text = "名　称"
        Me._Label4_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label4_1
        '
        Me._Label4_1.BackColor = System.Drawing.Color.Transparent
        Me._Label4_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label4_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label4_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Label4_1.Location = New System.Drawing.Point(504, 637)
        Me._Label4_1.Name = "_Label4_1"
        Me._Label4_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label4_1.Size = New System.Drawing.Size(107, 23)
        Me._Label4_1.TabIndex = 114
        Me._Label4_1.Text = "ﾃﾞｰﾀ"
        Me._Label4_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Frame7
        '
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.Controls.Add(Me._Text23_9)
        Me.Frame7.Controls.Add(Me._Text23_8)
        Me.Frame7.Controls.Add(Me._Text23_7)
        Me.Frame7.Controls.Add(Me._Text23_6)
        Me.Frame7.Controls.Add(Me._Text23_5)
        Me.Frame7.Controls.Add(Me._Text23_4)
        Me.Frame7.Controls.Add(Me._Text23_3)
        Me.Frame7.Controls.Add(Me._Text23_2)
        Me.Frame7.Controls.Add(Me._Text23_1)
        Me.Frame7.Controls.Add(Me._Text23_0)
        Me.Frame7.Controls.Add(Me._Option17_9)
        Me.Frame7.Controls.Add(Me._Option17_8)
        Me.Frame7.Controls.Add(Me._Option17_7)
        Me.Frame7.Controls.Add(Me._Option17_6)
        Me.Frame7.Controls.Add(Me._Option17_5)
        Me.Frame7.Controls.Add(Me._Option17_4)
        Me.Frame7.Controls.Add(Me._Option17_3)
        Me.Frame7.Controls.Add(Me._Option17_2)
        Me.Frame7.Controls.Add(Me._Option17_1)
        Me.Frame7.Controls.Add(Me._Option17_0)
        Me.Frame7.Controls.Add(Me.Command19)
        Me.Frame7.Controls.Add(Me.Command18)
        Me.Frame7.Controls.Add(Me.Command17)
        Me.Frame7.Controls.Add(Me.Command16)
        Me.Frame7.Controls.Add(Me.Command15)
        Me.Frame7.Controls.Add(Me.Command14)
        Me.Frame7.Controls.Add(Me.Command13)
        Me.Frame7.Controls.Add(Me.Command12)
        Me.Frame7.Controls.Add(Me.Command11)
        Me.Frame7.Controls.Add(Me._Text14_9)
        Me.Frame7.Controls.Add(Me._Text14_8)
        Me.Frame7.Controls.Add(Me._Text14_7)
        Me.Frame7.Controls.Add(Me._Text14_6)
        Me.Frame7.Controls.Add(Me._Text14_5)
        Me.Frame7.Controls.Add(Me._Text14_4)
        Me.Frame7.Controls.Add(Me._Text14_3)
        Me.Frame7.Controls.Add(Me._Text14_2)
        Me.Frame7.Controls.Add(Me._Text14_1)
        Me.Frame7.Controls.Add(Me.Command6)
        Me.Frame7.Controls.Add(Me._Text14_0)
        Me.Frame7.Controls.Add(Me._Label8_9)
        Me.Frame7.Controls.Add(Me._Label8_8)
        Me.Frame7.Controls.Add(Me._Label8_7)
        Me.Frame7.Controls.Add(Me._Label8_6)
        Me.Frame7.Controls.Add(Me._Label8_5)
        Me.Frame7.Controls.Add(Me._Label8_4)
        Me.Frame7.Controls.Add(Me._Label8_3)
        Me.Frame7.Controls.Add(Me._Label8_2)
        Me.Frame7.Controls.Add(Me._Label8_1)
        Me.Frame7.Controls.Add(Me._Label8_0)
        Me.Frame7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame7.Location = New System.Drawing.Point(91, 40)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(220, 216)
        Me.Frame7.TabIndex = 25
        '
        '_Text23_9
        '
        Me._Text23_9.AcceptsReturn = True
        Me._Text23_9.BackColor = System.Drawing.SystemColors.Window
        Me._Text23_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text23_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text23_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text23_9.Location = New System.Drawing.Point(22, 194)
        Me._Text23_9.MaxLength = 0
        Me._Text23_9.Name = "_Text23_9"
        Me._Text23_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text23_9.Size = New System.Drawing.Size(80, 20)
        Me._Text23_9.TabIndex = 243
        '
        '_Text23_8
        '
        Me._Text23_8.AcceptsReturn = True
        Me._Text23_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text23_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text23_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text23_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text23_8.Location = New System.Drawing.Point(22, 173)
        Me._Text23_8.MaxLength = 0
        Me._Text23_8.Name = "_Text23_8"
        Me._Text23_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text23_8.Size = New System.Drawing.Size(80, 20)
        Me._Text23_8.TabIndex = 242
        '
        '_Text23_7
        '
        Me._Text23_7.AcceptsReturn = True
        Me._Text23_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text23_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text23_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text23_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text23_7.Location = New System.Drawing.Point(22, 152)
        Me._Text23_7.MaxLength = 0
        Me._Text23_7.Name = "_Text23_7"
        Me._Text23_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text23_7.Size = New System.Drawing.Size(80, 20)
        Me._Text23_7.TabIndex = 241
        '
        '_Text23_6
        '
        Me._Text23_6.AcceptsReturn = True
        Me._Text23_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text23_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text23_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text23_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text23_6.Location = New System.Drawing.Point(22, 131)
        Me._Text23_6.MaxLength = 0
        Me._Text23_6.Name = "_Text23_6"
        Me._Text23_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text23_6.Size = New System.Drawing.Size(80, 20)
        Me._Text23_6.TabIndex = 240
        '
        '_Text23_5
        '
        Me._Text23_5.AcceptsReturn = True
        Me._Text23_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text23_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text23_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text23_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text23_5.Location = New System.Drawing.Point(22, 110)
        Me._Text23_5.MaxLength = 0
        Me._Text23_5.Name = "_Text23_5"
        Me._Text23_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text23_5.Size = New System.Drawing.Size(80, 20)
        Me._Text23_5.TabIndex = 239
        '
        '_Text23_4
        '
        Me._Text23_4.AcceptsReturn = True
        Me._Text23_4.BackColor = System.Drawing.SystemColors.Window
        Me._Text23_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text23_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text23_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text23_4.Location = New System.Drawing.Point(22, 89)
        Me._Text23_4.MaxLength = 0
        Me._Text23_4.Name = "_Text23_4"
        Me._Text23_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text23_4.Size = New System.Drawing.Size(80, 20)
        Me._Text23_4.TabIndex = 238
        '
        '_Text23_3
        '
        Me._Text23_3.AcceptsReturn = True
        Me._Text23_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text23_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text23_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text23_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text23_3.Location = New System.Drawing.Point(22, 68)
        Me._Text23_3.MaxLength = 0
        Me._Text23_3.Name = "_Text23_3"
        Me._Text23_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text23_3.Size = New System.Drawing.Size(80, 20)
        Me._Text23_3.TabIndex = 237
        '
        '_Text23_2
        '
        Me._Text23_2.AcceptsReturn = True
        Me._Text23_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text23_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text23_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text23_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text23_2.Location = New System.Drawing.Point(22, 47)
        Me._Text23_2.MaxLength = 0
        Me._Text23_2.Name = "_Text23_2"
        Me._Text23_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text23_2.Size = New System.Drawing.Size(80, 20)
        Me._Text23_2.TabIndex = 236
        '
        '_Text23_1
        '
        Me._Text23_1.AcceptsReturn = True
        Me._Text23_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text23_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text23_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text23_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text23_1.Location = New System.Drawing.Point(22, 26)
        Me._Text23_1.MaxLength = 0
        Me._Text23_1.Name = "_Text23_1"
        Me._Text23_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text23_1.Size = New System.Drawing.Size(80, 20)
        Me._Text23_1.TabIndex = 235
        '
        '_Text23_0
        '
        Me._Text23_0.AcceptsReturn = True
        Me._Text23_0.BackColor = System.Drawing.SystemColors.Window
        Me._Text23_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text23_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text23_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text23_0.Location = New System.Drawing.Point(22, 5)
        Me._Text23_0.MaxLength = 0
        Me._Text23_0.Name = "_Text23_0"
        Me._Text23_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text23_0.Size = New System.Drawing.Size(80, 20)
        Me._Text23_0.TabIndex = 234
        '
        '_Option17_9
        '
        Me._Option17_9.BackColor = System.Drawing.SystemColors.Control
        Me._Option17_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option17_9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option17_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option17_9.Location = New System.Drawing.Point(265, 186)
        Me._Option17_9.Name = "_Option17_9"
        Me._Option17_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option17_9.Size = New System.Drawing.Size(24, 24)
        Me._Option17_9.TabIndex = 77
        Me._Option17_9.TabStop = True
        Me._Option17_9.UseVisualStyleBackColor = False
        Me._Option17_9.Visible = False
        '
        '_Option17_8
        '
        Me._Option17_8.BackColor = System.Drawing.SystemColors.Control
        Me._Option17_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option17_8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option17_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option17_8.Location = New System.Drawing.Point(265, 165)
        Me._Option17_8.Name = "_Option17_8"
        Me._Option17_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option17_8.Size = New System.Drawing.Size(24, 24)
        Me._Option17_8.TabIndex = 76
        Me._Option17_8.TabStop = True
        Me._Option17_8.UseVisualStyleBackColor = False
        Me._Option17_8.Visible = False
        '
        '_Option17_7
        '
        Me._Option17_7.BackColor = System.Drawing.SystemColors.Control
        Me._Option17_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option17_7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option17_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option17_7.Location = New System.Drawing.Point(265, 145)
        Me._Option17_7.Name = "_Option17_7"
        Me._Option17_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option17_7.Size = New System.Drawing.Size(24, 24)
        Me._Option17_7.TabIndex = 75
        Me._Option17_7.TabStop = True
        Me._Option17_7.UseVisualStyleBackColor = False
        Me._Option17_7.Visible = False
        '
        '_Option17_6
        '
        Me._Option17_6.BackColor = System.Drawing.SystemColors.Control
        Me._Option17_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option17_6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option17_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option17_6.Location = New System.Drawing.Point(265, 125)
        Me._Option17_6.Name = "_Option17_6"
        Me._Option17_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option17_6.Size = New System.Drawing.Size(24, 24)
        Me._Option17_6.TabIndex = 74
        Me._Option17_6.TabStop = True
        Me._Option17_6.UseVisualStyleBackColor = False
        Me._Option17_6.Visible = False
        '
        '_Option17_5
        '
        Me._Option17_5.BackColor = System.Drawing.SystemColors.Control
        Me._Option17_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option17_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option17_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option17_5.Location = New System.Drawing.Point(265, 104)
        Me._Option17_5.Name = "_Option17_5"
        Me._Option17_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option17_5.Size = New System.Drawing.Size(24, 24)
        Me._Option17_5.TabIndex = 73
        Me._Option17_5.TabStop = True
        Me._Option17_5.UseVisualStyleBackColor = False
        Me._Option17_5.Visible = False
        '
        '_Option17_4
        '
        Me._Option17_4.BackColor = System.Drawing.SystemColors.Control
        Me._Option17_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option17_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option17_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option17_4.Location = New System.Drawing.Point(265, 85)
        Me._Option17_4.Name = "_Option17_4"
        Me._Option17_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option17_4.Size = New System.Drawing.Size(24, 24)
        Me._Option17_4.TabIndex = 72
        Me._Option17_4.TabStop = True
        Me._Option17_4.UseVisualStyleBackColor = False
        Me._Option17_4.Visible = False
        '
        '_Option17_3
        '
        Me._Option17_3.BackColor = System.Drawing.SystemColors.Control
        Me._Option17_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option17_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option17_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option17_3.Location = New System.Drawing.Point(265, 64)
        Me._Option17_3.Name = "_Option17_3"
        Me._Option17_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option17_3.Size = New System.Drawing.Size(24, 24)
        Me._Option17_3.TabIndex = 71
        Me._Option17_3.TabStop = True
        Me._Option17_3.UseVisualStyleBackColor = False
        Me._Option17_3.Visible = False
        '
        '_Option17_2
        '
        Me._Option17_2.BackColor = System.Drawing.SystemColors.Control
        Me._Option17_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option17_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option17_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option17_2.Location = New System.Drawing.Point(265, 43)
        Me._Option17_2.Name = "_Option17_2"
        Me._Option17_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option17_2.Size = New System.Drawing.Size(24, 24)
        Me._Option17_2.TabIndex = 70
        Me._Option17_2.TabStop = True
        Me._Option17_2.UseVisualStyleBackColor = False
        Me._Option17_2.Visible = False
        '
        '_Option17_1
        '
        Me._Option17_1.BackColor = System.Drawing.SystemColors.Control
        Me._Option17_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option17_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option17_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option17_1.Location = New System.Drawing.Point(265, 22)
        Me._Option17_1.Name = "_Option17_1"
        Me._Option17_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option17_1.Size = New System.Drawing.Size(24, 24)
        Me._Option17_1.TabIndex = 69
        Me._Option17_1.TabStop = True
        Me._Option17_1.UseVisualStyleBackColor = False
        Me._Option17_1.Visible = False
        '
        '_Option17_0
        '
        Me._Option17_0.BackColor = System.Drawing.SystemColors.Control
        Me._Option17_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Option17_0.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Option17_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Option17_0.Location = New System.Drawing.Point(264, 3)
        Me._Option17_0.Name = "_Option17_0"
        Me._Option17_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Option17_0.Size = New System.Drawing.Size(20, 24)
        Me._Option17_0.TabIndex = 68
        Me._Option17_0.TabStop = True
        Me._Option17_0.UseVisualStyleBackColor = False
        Me._Option17_0.Visible = False
        '
        'Command19
        '
        Me.Command19.BackColor = System.Drawing.SystemColors.Control
        Me.Command19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command19.Image = CType(resources.GetObject("Command19.Image"), System.Drawing.Image)
        Me.Command19.Location = New System.Drawing.Point(198, 193)
        Me.Command19.Name = "Command19"
        Me.Command19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command19.Size = New System.Drawing.Size(20, 21)
        Me.Command19.TabIndex = 55
        Me.Command19.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command19.UseVisualStyleBackColor = False
        '
        'Command18
        '
        Me.Command18.BackColor = System.Drawing.SystemColors.Control
        Me.Command18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command18.Image = CType(resources.GetObject("Command18.Image"), System.Drawing.Image)
        Me.Command18.Location = New System.Drawing.Point(198, 172)
        Me.Command18.Name = "Command18"
        Me.Command18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command18.Size = New System.Drawing.Size(20, 21)
        Me.Command18.TabIndex = 54
        Me.Command18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command18.UseVisualStyleBackColor = False
        '
        'Command17
        '
        Me.Command17.BackColor = System.Drawing.SystemColors.Control
        Me.Command17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command17.Image = CType(resources.GetObject("Command17.Image"), System.Drawing.Image)
        Me.Command17.Location = New System.Drawing.Point(198, 151)
        Me.Command17.Name = "Command17"
        Me.Command17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command17.Size = New System.Drawing.Size(20, 21)
        Me.Command17.TabIndex = 53
        Me.Command17.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command17.UseVisualStyleBackColor = False
        '
        'Command16
        '
        Me.Command16.BackColor = System.Drawing.SystemColors.Control
        Me.Command16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command16.Image = CType(resources.GetObject("Command16.Image"), System.Drawing.Image)
        Me.Command16.Location = New System.Drawing.Point(198, 130)
        Me.Command16.Name = "Command16"
        Me.Command16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command16.Size = New System.Drawing.Size(20, 21)
        Me.Command16.TabIndex = 52
        Me.Command16.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command16.UseVisualStyleBackColor = False
        '
        'Command15
        '
        Me.Command15.BackColor = System.Drawing.SystemColors.Control
        Me.Command15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command15.Image = CType(resources.GetObject("Command15.Image"), System.Drawing.Image)
        Me.Command15.Location = New System.Drawing.Point(198, 110)
        Me.Command15.Name = "Command15"
        Me.Command15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command15.Size = New System.Drawing.Size(20, 21)
        Me.Command15.TabIndex = 51
        Me.Command15.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command15.UseVisualStyleBackColor = False
        '
        'Command14
        '
        Me.Command14.BackColor = System.Drawing.SystemColors.Control
        Me.Command14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command14.Image = CType(resources.GetObject("Command14.Image"), System.Drawing.Image)
        Me.Command14.Location = New System.Drawing.Point(198, 89)
        Me.Command14.Name = "Command14"
        Me.Command14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command14.Size = New System.Drawing.Size(20, 21)
        Me.Command14.TabIndex = 50
        Me.Command14.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command14.UseVisualStyleBackColor = False
        '
        'Command13
        '
        Me.Command13.BackColor = System.Drawing.SystemColors.Control
        Me.Command13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command13.Image = CType(resources.GetObject("Command13.Image"), System.Drawing.Image)
        Me.Command13.Location = New System.Drawing.Point(198, 68)
        Me.Command13.Name = "Command13"
        Me.Command13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command13.Size = New System.Drawing.Size(20, 21)
        Me.Command13.TabIndex = 49
        Me.Command13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command13.UseVisualStyleBackColor = False
        '
        'Command12
        '
        Me.Command12.BackColor = System.Drawing.SystemColors.Control
        Me.Command12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command12.Image = CType(resources.GetObject("Command12.Image"), System.Drawing.Image)
        Me.Command12.Location = New System.Drawing.Point(198, 46)
        Me.Command12.Name = "Command12"
        Me.Command12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command12.Size = New System.Drawing.Size(20, 21)
        Me.Command12.TabIndex = 48
        Me.Command12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command12.UseVisualStyleBackColor = False
        '
        '_Text14_9
        '
        Me._Text14_9.AcceptsReturn = True
        Me._Text14_9.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text14_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text14_9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me._Text14_9.Location = New System.Drawing.Point(103, 194)
        Me._Text14_9.MaxLength = 0
        Me._Text14_9.Name = "_Text14_9"
        Me._Text14_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_9.Size = New System.Drawing.Size(95, 20)
        Me._Text14_9.TabIndex = 36
        Me._Text14_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text14_8
        '
        Me._Text14_8.AcceptsReturn = True
        Me._Text14_8.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text14_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text14_8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me._Text14_8.Location = New System.Drawing.Point(103, 173)
        Me._Text14_8.MaxLength = 0
        Me._Text14_8.Name = "_Text14_8"
        Me._Text14_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_8.Size = New System.Drawing.Size(95, 20)
        Me._Text14_8.TabIndex = 35
        Me._Text14_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text14_7
        '
        Me._Text14_7.AcceptsReturn = True
        Me._Text14_7.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text14_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text14_7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me._Text14_7.Location = New System.Drawing.Point(103, 152)
        Me._Text14_7.MaxLength = 0
        Me._Text14_7.Name = "_Text14_7"
        Me._Text14_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_7.Size = New System.Drawing.Size(95, 20)
        Me._Text14_7.TabIndex = 34
        Me._Text14_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text14_6
        '
        Me._Text14_6.AcceptsReturn = True
        Me._Text14_6.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text14_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text14_6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me._Text14_6.Location = New System.Drawing.Point(103, 131)
        Me._Text14_6.MaxLength = 0
        Me._Text14_6.Name = "_Text14_6"
        Me._Text14_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_6.Size = New System.Drawing.Size(95, 20)
        Me._Text14_6.TabIndex = 33
        Me._Text14_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text14_5
        '
        Me._Text14_5.AcceptsReturn = True
        Me._Text14_5.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text14_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text14_5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me._Text14_5.Location = New System.Drawing.Point(103, 110)
        Me._Text14_5.MaxLength = 0
        Me._Text14_5.Name = "_Text14_5"
        Me._Text14_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_5.Size = New System.Drawing.Size(95, 20)
        Me._Text14_5.TabIndex = 32
        Me._Text14_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text14_4
        '
        Me._Text14_4.AcceptsReturn = True
        Me._Text14_4.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text14_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text14_4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me._Text14_4.Location = New System.Drawing.Point(103, 89)
        Me._Text14_4.MaxLength = 0
        Me._Text14_4.Name = "_Text14_4"
        Me._Text14_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_4.Size = New System.Drawing.Size(95, 20)
        Me._Text14_4.TabIndex = 31
        Me._Text14_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text14_3
        '
        Me._Text14_3.AcceptsReturn = True
        Me._Text14_3.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text14_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text14_3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me._Text14_3.Location = New System.Drawing.Point(103, 68)
        Me._Text14_3.MaxLength = 0
        Me._Text14_3.Name = "_Text14_3"
        Me._Text14_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_3.Size = New System.Drawing.Size(95, 20)
        Me._Text14_3.TabIndex = 30
        Me._Text14_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text14_2
        '
        Me._Text14_2.AcceptsReturn = True
        Me._Text14_2.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text14_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text14_2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me._Text14_2.Location = New System.Drawing.Point(103, 47)
        Me._Text14_2.MaxLength = 0
        Me._Text14_2.Name = "_Text14_2"
        Me._Text14_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_2.Size = New System.Drawing.Size(95, 20)
        Me._Text14_2.TabIndex = 29
        Me._Text14_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text14_1
        '
        Me._Text14_1.AcceptsReturn = True
        Me._Text14_1.BackColor = System.Drawing.SystemColors.Window
        Me._Text14_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text14_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text14_1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me._Text14_1.Location = New System.Drawing.Point(103, 26)
        Me._Text14_1.MaxLength = 0
        Me._Text14_1.Name = "_Text14_1"
        Me._Text14_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_1.Size = New System.Drawing.Size(95, 20)
        Me._Text14_1.TabIndex = 28
        Me._Text14_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Text14_0
        '
        Me._Text14_0.AcceptsReturn = True
        Me._Text14_0.BackColor = System.Drawing.Color.White
        Me._Text14_0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._Text14_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Text14_0.ForeColor = System.Drawing.SystemColors.WindowText
        Me._Text14_0.ImeMode = System.Windows.Forms.ImeMode.Off
        Me._Text14_0.Location = New System.Drawing.Point(103, 5)
        Me._Text14_0.MaxLength = 0
        Me._Text14_0.Name = "_Text14_0"
        Me._Text14_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Text14_0.Size = New System.Drawing.Size(95, 20)
        Me._Text14_0.TabIndex = 27
        Me._Text14_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_Label8_9
        '
        Me._Label8_9.BackColor = System.Drawing.Color.Transparent
        Me._Label8_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label8_9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label8_9.Location = New System.Drawing.Point(1, 194)
        Me._Label8_9.Name = "_Label8_9"
        Me._Label8_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_9.Size = New System.Drawing.Size(20, 20)
        Me._Label8_9.TabIndex = 46
        Me._Label8_9.Text = "Ｊ"
        Me._Label8_9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label8_8
        '
        Me._Label8_8.BackColor = System.Drawing.Color.Transparent
        Me._Label8_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label8_8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label8_8.Location = New System.Drawing.Point(1, 173)
        Me._Label8_8.Name = "_Label8_8"
        Me._Label8_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_8.Size = New System.Drawing.Size(20, 20)
        Me._Label8_8.TabIndex = 45
        Me._Label8_8.Text = "Ｉ"
        Me._Label8_8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label8_7
        '
        Me._Label8_7.BackColor = System.Drawing.Color.Transparent
        Me._Label8_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label8_7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label8_7.Location = New System.Drawing.Point(1, 152)
        Me._Label8_7.Name = "_Label8_7"
        Me._Label8_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_7.Size = New System.Drawing.Size(20, 20)
        Me._Label8_7.TabIndex = 44
        Me._Label8_7.Text = "Ｈ"
        Me._Label8_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label8_6
        '
        Me._Label8_6.BackColor = System.Drawing.Color.Transparent
        Me._Label8_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label8_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label8_6.Location = New System.Drawing.Point(1, 131)
        Me._Label8_6.Name = "_Label8_6"
        Me._Label8_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_6.Size = New System.Drawing.Size(20, 20)
        Me._Label8_6.TabIndex = 43
        Me._Label8_6.Text = "Ｇ"
        Me._Label8_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label8_5
        '
        Me._Label8_5.BackColor = System.Drawing.Color.Transparent
        Me._Label8_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label8_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label8_5.Location = New System.Drawing.Point(1, 110)
        Me._Label8_5.Name = "_Label8_5"
        Me._Label8_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_5.Size = New System.Drawing.Size(20, 20)
        Me._Label8_5.TabIndex = 42
        Me._Label8_5.Text = "Ｆ"
        Me._Label8_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label8_4
        '
        Me._Label8_4.BackColor = System.Drawing.Color.Transparent
        Me._Label8_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label8_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label8_4.Location = New System.Drawing.Point(1, 89)
        Me._Label8_4.Name = "_Label8_4"
        Me._Label8_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_4.Size = New System.Drawing.Size(20, 20)
        Me._Label8_4.TabIndex = 41
        Me._Label8_4.Text = "Ｅ"
        Me._Label8_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label8_3
        '
        Me._Label8_3.BackColor = System.Drawing.Color.Transparent
        Me._Label8_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label8_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label8_3.Location = New System.Drawing.Point(1, 68)
        Me._Label8_3.Name = "_Label8_3"
        Me._Label8_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_3.Size = New System.Drawing.Size(20, 20)
        Me._Label8_3.TabIndex = 40
        Me._Label8_3.Text = "Ｄ"
        Me._Label8_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label8_2
        '
        Me._Label8_2.BackColor = System.Drawing.Color.Transparent
        Me._Label8_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label8_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label8_2.Location = New System.Drawing.Point(1, 47)
        Me._Label8_2.Name = "_Label8_2"
        Me._Label8_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_2.Size = New System.Drawing.Size(20, 20)
        Me._Label8_2.TabIndex = 39
        Me._Label8_2.Text = "Ｃ"
        Me._Label8_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label8_1
        '
        Me._Label8_1.BackColor = System.Drawing.Color.Transparent
        Me._Label8_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label8_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label8_1.Location = New System.Drawing.Point(1, 26)
        Me._Label8_1.Name = "_Label8_1"
        Me._Label8_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_1.Size = New System.Drawing.Size(20, 20)
        Me._Label8_1.TabIndex = 38
        Me._Label8_1.Text = "Ｂ"
        Me._Label8_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label8_0
        '
        Me._Label8_0.BackColor = System.Drawing.Color.Transparent
        Me._Label8_0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label8_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label8_0.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label8_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Label8_0.Location = New System.Drawing.Point(1, 5)
        Me._Label8_0.Name = "_Label8_0"
        Me._Label8_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label8_0.Size = New System.Drawing.Size(20, 20)
        Me._Label8_0.TabIndex = 26
        Me._Label8_0.Text = "Ａ"
        Me._Label8_0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Frame6
        '
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.Option16)
        Me.Frame6.Controls.Add(Me.Option12)
        Me.Frame6.Controls.Add(Me.Option13)
        Me.Frame6.Controls.Add(Me.Option14)
        Me.Frame6.Controls.Add(Me.Option15)
        Me.Frame6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame6.Location = New System.Drawing.Point(4, 171)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(85, 86)
        Me.Frame6.TabIndex = 78
        Me.Frame6.TabStop = False
        Me.Frame6.Text = "取込値"
        '
        'Command24
        '
        Me.Command24.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command24.Location = New System.Drawing.Point(4, 12)
        Me.Command24.Name = "Command24"
        Me.Command24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command24.Size = New System.Drawing.Size(88, 25)
        Me.Command24.TabIndex = 86
        Me.Command24.Text = "計算式に反映"
        Me.Command24.UseVisualStyleBackColor = False
        '
        'Frame10
        '
        Me.Frame10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame10.Controls.Add(Me.Command25)
        Me.Frame10.Controls.Add(Me.Check11)
        Me.Frame10.Controls.Add(Me.Combo7)
        Me.Frame10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame10.Location = New System.Drawing.Point(2, 106)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(87, 62)
        Me.Frame10.TabIndex = 87
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "少数点表示"
        '
        'Frame9
        '
        Me.Frame9.BackColor = System.Drawing.SystemColors.Control
        Me.Frame9.Controls.Add(Me.Command29)
        Me.Frame9.Controls.Add(Me.Label10)
        Me.Frame9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame9.Location = New System.Drawing.Point(0, 41)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(87, 59)
        Me.Frame9.TabIndex = 164
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "単位"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.ForeColor = System.Drawing.Color.Blue
        Me.Label10.Location = New System.Drawing.Point(4, 17)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(78, 18)
        Me.Label10.TabIndex = 165
        Me.Label10.Text = "mm  →　mm"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Command30
        '
        Me.Command30.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command30.Location = New System.Drawing.Point(169, 9)
        Me.Command30.Name = "Command30"
        Me.Command30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command30.Size = New System.Drawing.Size(50, 21)
        Me.Command30.TabIndex = 226
        Me.Command30.Text = "ｸﾘｱ"
        Me.Command30.UseVisualStyleBackColor = False
        '
        'Check14
        '
        Me.Check14.BackColor = System.Drawing.SystemColors.Control
        Me.Check14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check14.Location = New System.Drawing.Point(115, 8)
        Me.Check14.Name = "Check14"
        Me.Check14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check14.Size = New System.Drawing.Size(56, 21)
        Me.Check14.TabIndex = 228
        Me.Check14.Text = "ﾃﾞｰﾀ"
        Me.Check14.UseVisualStyleBackColor = False
        '
        'Check13
        '
        Me.Check13.BackColor = System.Drawing.SystemColors.Control
        Me.Check13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Check13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Check13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Check13.Location = New System.Drawing.Point(35, 9)
        Me.Check13.Name = "Check13"
        Me.Check13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Check13.Size = New System.Drawing.Size(56, 20)
        Me.Check13.TabIndex = 227
        Me.Check13.Text = "名称"
        Me.Check13.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Button3)
        Me.Frame1.Controls.Add(Me.Button2)
        Me.Frame1.Controls.Add(Me.Command5)
        Me.Frame1.Controls.Add(Me.マイナス)
        Me.Frame1.Controls.Add(Me.かける)
        Me.Frame1.Controls.Add(Me.割る)
        Me.Frame1.Controls.Add(Me.ルート)
        Me.Frame1.Controls.Add(Me.パイ)
        Me.Frame1.Controls.Add(Me.上付き)
        Me.Frame1.Controls.Add(Me.下付き)
        Me.Frame1.Controls.Add(Me.小カッコ)
        Me.Frame1.Controls.Add(Me.中カッコ)
        Me.Frame1.Controls.Add(Me.大カッコ)
        Me.Frame1.Controls.Add(Me.クリア)
        Me.Frame1.Controls.Add(Me.Command1)
        Me.Frame1.Controls.Add(Me.コサイン)
        Me.Frame1.Controls.Add(Me.Command7)
        Me.Frame1.Controls.Add(Me.Command8)
        Me.Frame1.Controls.Add(Me.Command9)
        Me.Frame1.Controls.Add(Me.Command10)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Frame1.Location = New System.Drawing.Point(22, 198)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(176, 112)
        Me.Frame1.TabIndex = 6
        '
        'Command5
        '
        Me.Command5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command5.Location = New System.Drawing.Point(3, 84)
        Me.Command5.Name = "Command5"
        Me.Command5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command5.Size = New System.Drawing.Size(35, 28)
        Me.Command5.TabIndex = 24
        Me.Command5.Text = "＋"
        Me.Command5.UseVisualStyleBackColor = False
        '
        'マイナス
        '
        Me.マイナス.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.マイナス.Cursor = System.Windows.Forms.Cursors.Default
        Me.マイナス.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.マイナス.ForeColor = System.Drawing.SystemColors.ControlText
        Me.マイナス.Location = New System.Drawing.Point(37, 84)
        Me.マイナス.Name = "マイナス"
        Me.マイナス.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.マイナス.Size = New System.Drawing.Size(35, 28)
        Me.マイナス.TabIndex = 23
        Me.マイナス.Text = "－"
        Me.マイナス.UseVisualStyleBackColor = False
        '
        'かける
        '
        Me.かける.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.かける.Cursor = System.Windows.Forms.Cursors.Default
        Me.かける.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.かける.ForeColor = System.Drawing.SystemColors.ControlText
        Me.かける.Location = New System.Drawing.Point(71, 84)
        Me.かける.Name = "かける"
        Me.かける.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.かける.Size = New System.Drawing.Size(35, 28)
        Me.かける.TabIndex = 22
        Me.かける.Text = "×"
        Me.かける.UseVisualStyleBackColor = False
        '
        '割る
        '
        Me.割る.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.割る.Cursor = System.Windows.Forms.Cursors.Default
        Me.割る.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.割る.ForeColor = System.Drawing.SystemColors.ControlText
        Me.割る.Location = New System.Drawing.Point(105, 83)
        Me.割る.Name = "割る"
        Me.割る.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.割る.Size = New System.Drawing.Size(35, 28)
        Me.割る.TabIndex = 21
        Me.割る.Text = "÷"
        Me.割る.UseVisualStyleBackColor = False
        '
        'ルート
        '
        Me.ルート.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ルート.Cursor = System.Windows.Forms.Cursors.Default
        Me.ルート.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ルート.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ルート.Location = New System.Drawing.Point(105, 3)
        Me.ルート.Name = "ルート"
        Me.ルート.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ルート.Size = New System.Drawing.Size(35, 28)
        Me.ルート.TabIndex = 20
        Me.ルート.Text = "√"
        Me.ルート.UseVisualStyleBackColor = False
        '
        'パイ
        '
        Me.パイ.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.パイ.Cursor = System.Windows.Forms.Cursors.Default
        Me.パイ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.パイ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.パイ.Location = New System.Drawing.Point(139, 3)
        Me.パイ.Name = "パイ"
        Me.パイ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.パイ.Size = New System.Drawing.Size(35, 28)
        Me.パイ.TabIndex = 19
        Me.パイ.Text = "π"
        Me.パイ.UseVisualStyleBackColor = False
        '
        'クリア
        '
        Me.クリア.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.クリア.Cursor = System.Windows.Forms.Cursors.Default
        Me.クリア.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.クリア.ForeColor = System.Drawing.SystemColors.ControlText
        Me.クリア.Location = New System.Drawing.Point(105, 57)
        Me.クリア.Name = "クリア"
        Me.クリア.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.クリア.Size = New System.Drawing.Size(35, 28)
        Me.クリア.TabIndex = 13
        Me.クリア.Text = "/"
        Me.クリア.UseVisualStyleBackColor = False
        '
        'Command1
        '
        Me.Command1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command1.Location = New System.Drawing.Point(3, 3)
        Me.Command1.Name = "Command1"
        Me.Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command1.Size = New System.Drawing.Size(35, 28)
        Me.Command1.TabIndex = 12
        Me.Command1.Text = "sin"
        Me.Command1.UseVisualStyleBackColor = False
        '
        'コサイン
        '
        Me.コサイン.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.コサイン.Cursor = System.Windows.Forms.Cursors.Default
        Me.コサイン.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.コサイン.ForeColor = System.Drawing.SystemColors.ControlText
        Me.コサイン.Location = New System.Drawing.Point(37, 3)
        Me.コサイン.Name = "コサイン"
        Me.コサイン.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.コサイン.Size = New System.Drawing.Size(35, 28)
        Me.コサイン.TabIndex = 11
        Me.コサイン.Text = "cos"
        Me.コサイン.UseVisualStyleBackColor = False
        '
        'Command7
        '
        Me.Command7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command7.Location = New System.Drawing.Point(71, 3)
        Me.Command7.Name = "Command7"
        Me.Command7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command7.Size = New System.Drawing.Size(35, 28)
        Me.Command7.TabIndex = 10
        Me.Command7.Text = "tan"
        Me.Command7.UseVisualStyleBackColor = False
        '
        'Command8
        '
        Me.Command8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command8.Image = CType(resources.GetObject("Command8.Image"), System.Drawing.Image)
        Me.Command8.Location = New System.Drawing.Point(3, 30)
        Me.Command8.Name = "Command8"
        Me.Command8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command8.Size = New System.Drawing.Size(35, 28)
        Me.Command8.TabIndex = 9
        Me.Command8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command8.UseVisualStyleBackColor = False
        '
        'Command9
        '
        Me.Command9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command9.Image = CType(resources.GetObject("Command9.Image"), System.Drawing.Image)
        Me.Command9.Location = New System.Drawing.Point(37, 30)
        Me.Command9.Name = "Command9"
        Me.Command9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command9.Size = New System.Drawing.Size(35, 28)
        Me.Command9.TabIndex = 8
        Me.Command9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command9.UseVisualStyleBackColor = False
        '
        'Command10
        '
        Me.Command10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Command10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Command10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Command10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Command10.Image = CType(resources.GetObject("Command10.Image"), System.Drawing.Image)
        Me.Command10.Location = New System.Drawing.Point(71, 30)
        Me.Command10.Name = "Command10"
        Me.Command10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Command10.Size = New System.Drawing.Size(35, 28)
        Me.Command10.TabIndex = 7
        Me.Command10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Command10.UseVisualStyleBackColor = False
        '
        'Frame15
        '
        Me.Frame15.BackColor = System.Drawing.SystemColors.Control
        Me.Frame15.Controls.Add(Me.Option2)
        Me.Frame15.Controls.Add(Me.Option1)
        Me.Frame15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Frame15.Location = New System.Drawing.Point(549, 26)
        Me.Frame15.Name = "Frame15"
        Me.Frame15.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame15.Size = New System.Drawing.Size(73, 48)
        Me.Frame15.TabIndex = 115
        Me.Frame15.TabStop = False
        '
        'Option2
        '
        Me.Option2.BackColor = System.Drawing.SystemColors.Control
        Me.Option2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option2.Location = New System.Drawing.Point(4, 26)
        Me.Option2.Name = "Option2"
        Me.Option2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option2.Size = New System.Drawing.Size(47, 20)
        Me.Option2.TabIndex = 117
        Me.Option2.TabStop = True
        Me.Option2.Text = "60進"
        Me.Option2.UseVisualStyleBackColor = False
        '
        'Option1
        '
        Me.Option1.BackColor = System.Drawing.SystemColors.Control
        Me.Option1.Checked = True
        Me.Option1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Option1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Option1.Location = New System.Drawing.Point(4, 9)
        Me.Option1.Name = "Option1"
        Me.Option1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Option1.Size = New System.Drawing.Size(49, 20)
        Me.Option1.TabIndex = 116
        Me.Option1.TabStop = True
        Me.Option1.Text = "10進"
        Me.Option1.UseVisualStyleBackColor = False
        '
        '_Label3_10
        '
        Me._Label3_10.BackColor = System.Drawing.Color.Transparent
        Me._Label3_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_10.Location = New System.Drawing.Point(2, 105)
        Me._Label3_10.Name = "_Label3_10"
        Me._Label3_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_10.Size = New System.Drawing.Size(18, 39)
        Me._Label3_10.TabIndex = 161
        Me._Label3_10.Text = "計算式"
        '
        '_Label3_8
        '
        Me._Label3_8.BackColor = System.Drawing.Color.Transparent
        Me._Label3_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_8.Location = New System.Drawing.Point(2, 43)
        Me._Label3_8.Name = "_Label3_8"
        Me._Label3_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_8.Size = New System.Drawing.Size(22, 43)
        Me._Label3_8.TabIndex = 160
        Me._Label3_8.Text = "基本式"
        '
        '_Label3_7
        '
        Me._Label3_7.BackColor = System.Drawing.Color.Transparent
        Me._Label3_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_7.Location = New System.Drawing.Point(182, 176)
        Me._Label3_7.Name = "_Label3_7"
        Me._Label3_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_7.Size = New System.Drawing.Size(49, 18)
        Me._Label3_7.TabIndex = 159
        Me._Label3_7.Text = "単位："
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.ScrollBar
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Blue
        Me.Label9.Location = New System.Drawing.Point(51, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(225, 23)
        Me.Label9.TabIndex = 142
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '_Label3_6
        '
        Me._Label3_6.BackColor = System.Drawing.Color.Transparent
        Me._Label3_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label3_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label3_6.Location = New System.Drawing.Point(1, 7)
        Me._Label3_6.Name = "_Label3_6"
        Me._Label3_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label3_6.Size = New System.Drawing.Size(56, 19)
        Me._Label3_6.TabIndex = 141
        Me._Label3_6.Text = "ﾌｧｲﾙ名："
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(0, 175)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(20, 20)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "＝"
        '
        'Cmd_Part
        '
        Me.Cmd_Part.Location = New System.Drawing.Point(537, 0)
        Me.Cmd_Part.Name = "Cmd_Part"
        Me.Cmd_Part.Size = New System.Drawing.Size(62, 27)
        Me.Cmd_Part.TabIndex = 246
        Me.Cmd_Part.Text = "製品登録"
        Me.Cmd_Part.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.LinkLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(458, 3)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(75, 19)
        Me.LinkLabel1.TabIndex = 247
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "BRABETRA"
        Me.LinkLabel1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'GroupBox1
        '
        Me.GroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox1.Location = New System.Drawing.Point(749, 437)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(119, 32)
        Me.GroupBox1.TabIndex = 249
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "データ取込み設定"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(698, 516)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(49, 30)
        Me.Button1.TabIndex = 248
        Me.Button1.Text = "終了"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Panel_Size2
        '
        Me.Panel_Size2.Location = New System.Drawing.Point(7, 517)
        Me.Panel_Size2.Name = "Panel_Size2"
        Me.Panel_Size2.Size = New System.Drawing.Size(900, 10)
        Me.Panel_Size2.TabIndex = 250
        '
        'Panel_Size1
        '
        Me.Panel_Size1.Location = New System.Drawing.Point(6, 499)
        Me.Panel_Size1.Name = "Panel_Size1"
        Me.Panel_Size1.Size = New System.Drawing.Size(530, 14)
        Me.Panel_Size1.TabIndex = 251
        '
        'Cmd_Data
        '
        Me.Cmd_Data.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Cmd_Data.Location = New System.Drawing.Point(984, 87)
        Me.Cmd_Data.Name = "Cmd_Data"
        Me.Cmd_Data.Size = New System.Drawing.Size(81, 59)
        Me.Cmd_Data.TabIndex = 252
        Me.Cmd_Data.Text = "データ入力開く"
        Me.Cmd_Data.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Cbo_Ext_seido)
        Me.GroupBox2.Controls.Add(Me.Chk_Dim_Mea)
        Me.GroupBox2.Controls.Add(Me.Cmd_Get_CAD)
        Me.GroupBox2.Controls.Add(Me.Opt_Waru)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Opt_Kake)
        Me.GroupBox2.Controls.Add(Me.Opt_Mai)
        Me.GroupBox2.Controls.Add(Me.Opt_Plus)
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(204, 196)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(93, 117)
        Me.GroupBox2.TabIndex = 253
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "寸法値計算"
        '
        'Cmd_Get_CAD
        '
        Me.Cmd_Get_CAD.BackColor = System.Drawing.Color.Yellow
        Me.Cmd_Get_CAD.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Cmd_Get_CAD.Location = New System.Drawing.Point(3, 14)
        Me.Cmd_Get_CAD.Name = "Cmd_Get_CAD"
        Me.Cmd_Get_CAD.Size = New System.Drawing.Size(27, 45)
        Me.Cmd_Get_CAD.TabIndex = 1
        Me.Cmd_Get_CAD.Text = "取得"
        Me.Cmd_Get_CAD.UseVisualStyleBackColor = False
        '
        'Opt_Waru
        '
        Me.Opt_Waru.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_Waru.AutoSize = True
        Me.Opt_Waru.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Opt_Waru.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_Waru.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_Waru.Location = New System.Drawing.Point(59, 37)
        Me.Opt_Waru.Name = "Opt_Waru"
        Me.Opt_Waru.Size = New System.Drawing.Size(31, 23)
        Me.Opt_Waru.TabIndex = 0
        Me.Opt_Waru.TabStop = True
        Me.Opt_Waru.Text = "÷"
        Me.Opt_Waru.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_Waru.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(6, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "取込精度："
        '
        'Opt_Kake
        '
        Me.Opt_Kake.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_Kake.AutoSize = True
        Me.Opt_Kake.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Opt_Kake.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_Kake.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_Kake.Location = New System.Drawing.Point(29, 37)
        Me.Opt_Kake.Name = "Opt_Kake"
        Me.Opt_Kake.Size = New System.Drawing.Size(31, 23)
        Me.Opt_Kake.TabIndex = 0
        Me.Opt_Kake.TabStop = True
        Me.Opt_Kake.Text = "×"
        Me.Opt_Kake.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_Kake.UseVisualStyleBackColor = False
        '
        'Opt_Mai
        '
        Me.Opt_Mai.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_Mai.AutoSize = True
        Me.Opt_Mai.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Opt_Mai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_Mai.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_Mai.Location = New System.Drawing.Point(59, 15)
        Me.Opt_Mai.Name = "Opt_Mai"
        Me.Opt_Mai.Size = New System.Drawing.Size(31, 23)
        Me.Opt_Mai.TabIndex = 0
        Me.Opt_Mai.TabStop = True
        Me.Opt_Mai.Text = "－"
        Me.Opt_Mai.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_Mai.UseVisualStyleBackColor = False
        '
        'Opt_Plus
        '
        Me.Opt_Plus.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_Plus.AutoSize = True
        Me.Opt_Plus.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Opt_Plus.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_Plus.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_Plus.Location = New System.Drawing.Point(29, 15)
        Me.Opt_Plus.Name = "Opt_Plus"
        Me.Opt_Plus.Size = New System.Drawing.Size(31, 23)
        Me.Opt_Plus.TabIndex = 0
        Me.Opt_Plus.TabStop = True
        Me.Opt_Plus.Text = "＋"
        Me.Opt_Plus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_Plus.UseVisualStyleBackColor = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GroupBox5)
        Me.GroupBox3.Controls.Add(Me.Command24)
        Me.GroupBox3.Controls.Add(Me.Frame10)
        Me.GroupBox3.Controls.Add(Me.Frame9)
        Me.GroupBox3.Controls.Add(Me.Frame6)
        Me.GroupBox3.Controls.Add(Me.Frame7)
        Me.GroupBox3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox3.Location = New System.Drawing.Point(304, 173)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(321, 261)
        Me.GroupBox3.TabIndex = 254
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "データ取込み"
        '
        'GroupBox4
        '
        Me.GroupBox4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Location = New System.Drawing.Point(706, 152)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(288, 61)
        Me.GroupBox4.TabIndex = 253
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "データ取込み設定"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Check13)
        Me.GroupBox5.Controls.Add(Me.Command30)
        Me.GroupBox5.Controls.Add(Me.Check14)
        Me.GroupBox5.Location = New System.Drawing.Point(92, 7)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(223, 33)
        Me.GroupBox5.TabIndex = 255
        Me.GroupBox5.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(139, 57)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(35, 28)
        Me.Button2.TabIndex = 25
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button3.Location = New System.Drawing.Point(139, 84)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(35, 28)
        Me.Button3.TabIndex = 26
        Me.Button3.UseVisualStyleBackColor = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Combo1)
        Me.GroupBox6.Location = New System.Drawing.Point(549, 140)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(73, 37)
        Me.GroupBox6.TabIndex = 255
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "計算丸め"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(551, 75)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 24)
        Me.Label3.TabIndex = 256
        Me.Label3.Text = "選択位置を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　アクティブ"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(629, 435)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me._Label3_0)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me._Label4_0)
        Me.Controls.Add(Me.Frame16)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me._Label4_1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Cmd_Data)
        Me.Controls.Add(Me.Panel_Size1)
        Me.Controls.Add(Me.Panel_Size2)
        Me.Controls.Add(Me.Combo2)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Frame22)
        Me.Controls.Add(Me.Frame15)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Command27)
        Me.Controls.Add(Me.Cmd_Part)
        Me.Controls.Add(Me.Command36)
        Me.Controls.Add(Me.Command28)
        Me.Controls.Add(Me.Frame21)
        Me.Controls.Add(Me.Frame20)
        Me.Controls.Add(Me.Frame14)
        Me.Controls.Add(Me.Command23)
        Me.Controls.Add(Me.Command39)
        Me.Controls.Add(Me.Command21)
        Me.Controls.Add(Me.Command38)
        Me.Controls.Add(Me.Text13)
        Me.Controls.Add(Me.SSTab1)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Text3)
        Me.Controls.Add(Me._Label3_7)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me._Label3_6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me._Label3_10)
        Me.Controls.Add(Me._Label3_8)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 28)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "LT_CALC2"
        Me.Frame21.ResumeLayout(False)
        Me.Frame21.PerformLayout()
        Me.Frame20.ResumeLayout(False)
        Me.SSTab1.ResumeLayout(False)
        Me.Frame14.ResumeLayout(False)
        Me.Frame16.ResumeLayout(False)
        Me.Frame22.ResumeLayout(False)
        Me.Frame7.ResumeLayout(False)
        Me.Frame7.PerformLayout()
        Me.Frame6.ResumeLayout(False)
        Me.Frame10.ResumeLayout(False)
        Me.Frame9.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame15.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
