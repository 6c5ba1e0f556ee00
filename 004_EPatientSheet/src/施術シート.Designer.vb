Partial Class 施術シート
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(施術シート))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_施術者名 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_患者名 = New System.Windows.Forms.Label()
        Me.lbl_患者ID = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.転帰 = New System.Windows.Forms.ComboBox()
        Me._Label_31 = New System.Windows.Forms.Label()
        Me.集計月度 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Chk_返戻会 = New System.Windows.Forms.CheckBox()
        Me.lbl_曜日 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me._Label_21 = New System.Windows.Forms.Label()
        Me.経過所見 = New System.Windows.Forms.TextBox()
        Me.Btn_リセット = New System.Windows.Forms.Button()
        Me.DataGridView = New System.Windows.Forms.DataGridView()
        Me.前患家名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.住所 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.距離 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.回数 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ﾚｾﾌﾟﾄ患家名 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.レセ距離 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.レセ回数 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.行 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.同料金FLG = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.提出回数 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.lbl_施術日数 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl_往療日数 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.施術別 = New System.Windows.Forms.Label()
        Me._Label_42 = New System.Windows.Forms.Label()
        Me.G料金FLG = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.レセプト患家FLG = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.画面制御FLG = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Chk_初検料 = New System.Windows.Forms.CheckBox()
        Me.マ部位数1 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.マ部位数2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Btn_拡大表示 = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Chk_返戻保 = New System.Windows.Forms.CheckBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.lbl_経過所見説明 = New System.Windows.Forms.Label()
        Me.Chk_施術終了 = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbl_施術者番号 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_保険種別 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Btn_報告書 = New System.Windows.Forms.Button()
        Me.Btn_印刷 = New System.Windows.Forms.Button()
        Me.Btn_患者 = New System.Windows.Forms.Button()
        Me.Btn_施術 = New System.Windows.Forms.Button()
        Me.Btn_傷病 = New System.Windows.Forms.Button()
        Me.Btn_保険証 = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.CheckBox6 = New System.Windows.Forms.CheckBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.CheckBox8 = New System.Windows.Forms.CheckBox()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.CheckBox7 = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.KH施術なし = New System.Windows.Forms.CheckBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CheckBox5 = New System.Windows.Forms.CheckBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.KH前患家名 = New System.Windows.Forms.ComboBox()
        Me.KH訪問 = New System.Windows.Forms.CheckBox()
        Me.KH施術者番号 = New System.Windows.Forms.TextBox()
        Me.施術FLG = New System.Windows.Forms.Label()
        Me.KH施術 = New System.Windows.Forms.CheckBox()
        Me.KH日 = New System.Windows.Forms.Label()
        Me.HK訪問色4 = New System.Windows.Forms.Label()
        Me.HK訪問色3 = New System.Windows.Forms.Label()
        Me.HK訪問色2 = New System.Windows.Forms.Label()
        Me.HK訪問色1 = New System.Windows.Forms.Label()
        Me.Lbl_初療日 = New System.Windows.Forms.Label()
        Me.Btn_経過所見内容削除 = New System.Windows.Forms.Button()
        Me.lbl_経過所見 = New System.Windows.Forms.Label()
        Me.ToolStrip見出.SuspendLayout()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.lbl_当月度, Me.lbl_施術者名})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(1004, 40)
        Me.ToolStrip見出.TabIndex = 14
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(143, 37)
        Me.ToolStripLabel1.Text = "施術シート"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_当月度
        '
        Me.lbl_当月度.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_当月度.ForeColor = System.Drawing.Color.White
        Me.lbl_当月度.Name = "lbl_当月度"
        Me.lbl_当月度.Size = New System.Drawing.Size(128, 37)
        Me.lbl_当月度.Text = "[ 88月度 ]"
        Me.lbl_当月度.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_施術者名
        '
        Me.lbl_施術者名.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lbl_施術者名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.0!)
        Me.lbl_施術者名.ForeColor = System.Drawing.Color.White
        Me.lbl_施術者名.Name = "lbl_施術者名"
        Me.lbl_施術者名.Size = New System.Drawing.Size(120, 37)
        Me.lbl_施術者名.Text = "施術者名"
        '
        'lbl_患者名
        '
        Me.lbl_患者名.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_患者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名.Location = New System.Drawing.Point(108, 77)
        Me.lbl_患者名.Name = "lbl_患者名"
        Me.lbl_患者名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_患者名.Size = New System.Drawing.Size(211, 26)
        Me.lbl_患者名.TabIndex = 434
        Me.lbl_患者名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者ID
        '
        Me.lbl_患者ID.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_患者ID.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID.Location = New System.Drawing.Point(108, 50)
        Me.lbl_患者ID.Name = "lbl_患者ID"
        Me.lbl_患者ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_患者ID.Size = New System.Drawing.Size(60, 26)
        Me.lbl_患者ID.TabIndex = 433
        Me.lbl_患者ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(17, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(90, 26)
        Me.Label2.TabIndex = 432
        Me.Label2.Text = "患者名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(17, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(90, 26)
        Me.Label1.TabIndex = 431
        Me.Label1.Text = "患者ID"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '転帰
        '
        Me.転帰.BackColor = System.Drawing.SystemColors.Window
        Me.転帰.Cursor = System.Windows.Forms.Cursors.Default
        Me.転帰.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.転帰.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.転帰.ForeColor = System.Drawing.SystemColors.WindowText
        Me.転帰.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.転帰.Items.AddRange(New Object() {"継続", "治癒", "中止", "転医"})
        Me.転帰.Location = New System.Drawing.Point(108, 120)
        Me.転帰.Name = "転帰"
        Me.転帰.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.転帰.Size = New System.Drawing.Size(77, 27)
        Me.転帰.TabIndex = 0
        '
        '_Label_31
        '
        Me._Label_31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_31.ForeColor = System.Drawing.Color.White
        Me._Label_31.Location = New System.Drawing.Point(17, 120)
        Me._Label_31.Name = "_Label_31"
        Me._Label_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_31.Size = New System.Drawing.Size(90, 27)
        Me._Label_31.TabIndex = 438
        Me._Label_31.Text = "転帰"
        Me._Label_31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '集計月度
        '
        Me.集計月度.BackColor = System.Drawing.SystemColors.Window
        Me.集計月度.Cursor = System.Windows.Forms.Cursors.Default
        Me.集計月度.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.集計月度.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.集計月度.ForeColor = System.Drawing.SystemColors.WindowText
        Me.集計月度.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.集計月度.Location = New System.Drawing.Point(108, 148)
        Me.集計月度.Name = "集計月度"
        Me.集計月度.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.集計月度.Size = New System.Drawing.Size(212, 27)
        Me.集計月度.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(17, 148)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(90, 27)
        Me.Label4.TabIndex = 440
        Me.Label4.Text = "集計月度"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Chk_返戻会
        '
        Me.Chk_返戻会.AutoSize = True
        Me.Chk_返戻会.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_返戻会.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_返戻会.Enabled = False
        Me.Chk_返戻会.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_返戻会.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_返戻会.Location = New System.Drawing.Point(252, 121)
        Me.Chk_返戻会.Name = "Chk_返戻会"
        Me.Chk_返戻会.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_返戻会.Size = New System.Drawing.Size(65, 22)
        Me.Chk_返戻会.TabIndex = 3
        Me.Chk_返戻会.Text = "返戻"
        Me.Chk_返戻会.UseVisualStyleBackColor = False
        '
        'lbl_曜日
        '
        Me.lbl_曜日.BackColor = System.Drawing.Color.Maroon
        Me.lbl_曜日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_曜日.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_曜日.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_曜日.ForeColor = System.Drawing.Color.White
        Me.lbl_曜日.Location = New System.Drawing.Point(17, 216)
        Me.lbl_曜日.Name = "lbl_曜日"
        Me.lbl_曜日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_曜日.Size = New System.Drawing.Size(139, 22)
        Me.lbl_曜日.TabIndex = 442
        Me.lbl_曜日.Text = "日"
        Me.lbl_曜日.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(157, 216)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(138, 22)
        Me.Label6.TabIndex = 443
        Me.Label6.Text = "月"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(435, 216)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(138, 22)
        Me.Label7.TabIndex = 445
        Me.Label7.Text = "水"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(296, 216)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(138, 22)
        Me.Label8.TabIndex = 444
        Me.Label8.Text = "火"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(713, 216)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(138, 22)
        Me.Label9.TabIndex = 447
        Me.Label9.Text = "金"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(574, 216)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(138, 22)
        Me.Label10.TabIndex = 446
        Me.Label10.Text = "木"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.DodgerBlue
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(852, 216)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(139, 22)
        Me.Label11.TabIndex = 448
        Me.Label11.Text = "土"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label_21
        '
        Me._Label_21.AutoSize = True
        Me._Label_21.BackColor = System.Drawing.SystemColors.Control
        Me._Label_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_21.Location = New System.Drawing.Point(182, 271)
        Me._Label_21.Name = "_Label_21"
        Me._Label_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_21.Size = New System.Drawing.Size(240, 13)
        Me._Label_21.TabIndex = 455
        Me._Label_21.Text = "※画面Load時に、コントロール作成します。"
        Me._Label_21.Visible = False
        '
        '経過所見
        '
        Me.経過所見.BackColor = System.Drawing.SystemColors.Window
        Me.経過所見.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.経過所見.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.経過所見.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.経過所見.ForeColor = System.Drawing.SystemColors.WindowText
        Me.経過所見.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.経過所見.Location = New System.Drawing.Point(93, 538)
        Me.経過所見.MaxLength = 0
        Me.経過所見.Multiline = True
        Me.経過所見.Name = "経過所見"
        Me.経過所見.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.経過所見.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.経過所見.Size = New System.Drawing.Size(693, 150)
        Me.経過所見.TabIndex = 6
        '
        'Btn_リセット
        '
        Me.Btn_リセット.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_リセット.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_リセット.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_リセット.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_リセット.Image = CType(resources.GetObject("Btn_リセット.Image"), System.Drawing.Image)
        Me.Btn_リセット.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_リセット.Location = New System.Drawing.Point(812, 629)
        Me.Btn_リセット.Name = "Btn_リセット"
        Me.Btn_リセット.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_リセット.Size = New System.Drawing.Size(164, 46)
        Me.Btn_リセット.TabIndex = 7
        Me.Btn_リセット.TabStop = False
        Me.Btn_リセット.Text = "カレンダーリセット"
        Me.Btn_リセット.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_リセット.UseVisualStyleBackColor = False
        '
        'DataGridView
        '
        Me.DataGridView.AllowUserToAddRows = False
        Me.DataGridView.AllowUserToDeleteRows = False
        Me.DataGridView.AllowUserToResizeRows = False
        Me.DataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLight
        Me.DataGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.前患家名, Me.住所, Me.距離, Me.回数, Me.ﾚｾﾌﾟﾄ患家名, Me.レセ距離, Me.レセ回数, Me.行, Me.同料金FLG})
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.LemonChiffon
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView.EnableHeadersVisualStyles = False
        Me.DataGridView.Location = New System.Drawing.Point(506, 98)
        Me.DataGridView.Name = "DataGridView"
        Me.DataGridView.ReadOnly = True
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView.RowHeadersWidth = 20
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView.RowTemplate.Height = 20
        Me.DataGridView.RowTemplate.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView.Size = New System.Drawing.Size(487, 113)
        Me.DataGridView.StandardTab = True
        Me.DataGridView.TabIndex = 13
        Me.DataGridView.TabStop = False
        '
        '前患家名
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.前患家名.DefaultCellStyle = DataGridViewCellStyle6
        Me.前患家名.Frozen = True
        Me.前患家名.HeaderText = "前患家名"
        Me.前患家名.Name = "前患家名"
        Me.前患家名.ReadOnly = True
        Me.前患家名.Width = 120
        '
        '住所
        '
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.住所.DefaultCellStyle = DataGridViewCellStyle7
        Me.住所.Frozen = True
        Me.住所.HeaderText = "住所"
        Me.住所.Name = "住所"
        Me.住所.ReadOnly = True
        Me.住所.Width = 228
        '
        '距離
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.距離.DefaultCellStyle = DataGridViewCellStyle8
        Me.距離.Frozen = True
        Me.距離.HeaderText = "距離"
        Me.距離.Name = "距離"
        Me.距離.ReadOnly = True
        Me.距離.Width = 50
        '
        '回数
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.回数.DefaultCellStyle = DataGridViewCellStyle9
        Me.回数.Frozen = True
        Me.回数.HeaderText = "回数"
        Me.回数.Name = "回数"
        Me.回数.ReadOnly = True
        Me.回数.Width = 50
        '
        'ﾚｾﾌﾟﾄ患家名
        '
        Me.ﾚｾﾌﾟﾄ患家名.Frozen = True
        Me.ﾚｾﾌﾟﾄ患家名.HeaderText = "ﾚｾﾌﾟﾄ患家名"
        Me.ﾚｾﾌﾟﾄ患家名.Name = "ﾚｾﾌﾟﾄ患家名"
        Me.ﾚｾﾌﾟﾄ患家名.ReadOnly = True
        Me.ﾚｾﾌﾟﾄ患家名.Visible = False
        Me.ﾚｾﾌﾟﾄ患家名.Width = 110
        '
        'レセ距離
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.レセ距離.DefaultCellStyle = DataGridViewCellStyle10
        Me.レセ距離.Frozen = True
        Me.レセ距離.HeaderText = "距離"
        Me.レセ距離.Name = "レセ距離"
        Me.レセ距離.ReadOnly = True
        Me.レセ距離.Visible = False
        Me.レセ距離.Width = 48
        '
        'レセ回数
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.NullValue = Nothing
        Me.レセ回数.DefaultCellStyle = DataGridViewCellStyle11
        Me.レセ回数.Frozen = True
        Me.レセ回数.HeaderText = "回数"
        Me.レセ回数.Name = "レセ回数"
        Me.レセ回数.ReadOnly = True
        Me.レセ回数.Visible = False
        Me.レセ回数.Width = 48
        '
        '行
        '
        Me.行.Frozen = True
        Me.行.HeaderText = "行"
        Me.行.Name = "行"
        Me.行.ReadOnly = True
        Me.行.Visible = False
        Me.行.Width = 25
        '
        '同料金FLG
        '
        Me.同料金FLG.Frozen = True
        Me.同料金FLG.HeaderText = "同料金FLG"
        Me.同料金FLG.Name = "同料金FLG"
        Me.同料金FLG.ReadOnly = True
        Me.同料金FLG.Visible = False
        Me.同料金FLG.Width = 30
        '
        '提出回数
        '
        Me.提出回数.AcceptsReturn = True
        Me.提出回数.BackColor = System.Drawing.SystemColors.Window
        Me.提出回数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.提出回数.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.提出回数.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.提出回数.ForeColor = System.Drawing.SystemColors.WindowText
        Me.提出回数.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.提出回数.Location = New System.Drawing.Point(108, 176)
        Me.提出回数.MaxLength = 3
        Me.提出回数.Name = "提出回数"
        Me.提出回数.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.提出回数.Size = New System.Drawing.Size(40, 27)
        Me.提出回数.TabIndex = 2
        Me.提出回数.Text = "1"
        Me.提出回数.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(151, 184)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(24, 16)
        Me.Label27.TabIndex = 490
        Me.Label27.Text = "回"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(17, 176)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(90, 27)
        Me.Label12.TabIndex = 491
        Me.Label12.Text = "提出回数"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.SteelBlue
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(812, 559)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(106, 26)
        Me.Label13.TabIndex = 492
        Me.Label13.Text = "施術日数"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_施術日数
        '
        Me.lbl_施術日数.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_施術日数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術日数.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術日数.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術日数.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_施術日数.Location = New System.Drawing.Point(919, 559)
        Me.lbl_施術日数.Name = "lbl_施術日数"
        Me.lbl_施術日数.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術日数.Size = New System.Drawing.Size(40, 27)
        Me.lbl_施術日数.TabIndex = 493
        Me.lbl_施術日数.Text = "0"
        Me.lbl_施術日数.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(961, 565)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(24, 16)
        Me.Label15.TabIndex = 494
        Me.Label15.Text = "日"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(961, 593)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(24, 16)
        Me.Label16.TabIndex = 497
        Me.Label16.Text = "日"
        '
        'lbl_往療日数
        '
        Me.lbl_往療日数.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_往療日数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_往療日数.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_往療日数.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_往療日数.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_往療日数.Location = New System.Drawing.Point(919, 585)
        Me.lbl_往療日数.Name = "lbl_往療日数"
        Me.lbl_往療日数.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_往療日数.Size = New System.Drawing.Size(40, 27)
        Me.lbl_往療日数.TabIndex = 496
        Me.lbl_往療日数.Text = "0"
        Me.lbl_往療日数.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.SteelBlue
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(812, 586)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(106, 26)
        Me.Label18.TabIndex = 495
        Me.Label18.Text = "往療日数"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '施術別
        '
        Me.施術別.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.施術別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術別.Cursor = System.Windows.Forms.Cursors.Default
        Me.施術別.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術別.Location = New System.Drawing.Point(548, 277)
        Me.施術別.Name = "施術別"
        Me.施術別.Size = New System.Drawing.Size(24, 20)
        Me.施術別.TabIndex = 500
        Me.施術別.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.施術別.Visible = False
        '
        '_Label_42
        '
        Me._Label_42.AutoSize = True
        Me._Label_42.BackColor = System.Drawing.SystemColors.Control
        Me._Label_42.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_42.Location = New System.Drawing.Point(441, 281)
        Me._Label_42.Name = "_Label_42"
        Me._Label_42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_42.Size = New System.Drawing.Size(104, 13)
        Me._Label_42.TabIndex = 499
        Me._Label_42.Text = "施術別(0:ﾏ、1:鍼)"
        Me._Label_42.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me._Label_42.Visible = False
        '
        'G料金FLG
        '
        Me.G料金FLG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.G料金FLG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.G料金FLG.Cursor = System.Windows.Forms.Cursors.Default
        Me.G料金FLG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.G料金FLG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.G料金FLG.Location = New System.Drawing.Point(690, 296)
        Me.G料金FLG.Name = "G料金FLG"
        Me.G料金FLG.Size = New System.Drawing.Size(24, 20)
        Me.G料金FLG.TabIndex = 503
        Me.G料金FLG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.G料金FLG.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(625, 300)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(65, 13)
        Me.Label17.TabIndex = 502
        Me.Label17.Text = "G料金FLG"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label17.Visible = False
        '
        'レセプト患家FLG
        '
        Me.レセプト患家FLG.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.レセプト患家FLG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.レセプト患家FLG.Cursor = System.Windows.Forms.Cursors.Default
        Me.レセプト患家FLG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.レセプト患家FLG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.レセプト患家FLG.Location = New System.Drawing.Point(690, 317)
        Me.レセプト患家FLG.Name = "レセプト患家FLG"
        Me.レセプト患家FLG.Size = New System.Drawing.Size(24, 20)
        Me.レセプト患家FLG.TabIndex = 508
        Me.レセプト患家FLG.Text = "0"
        Me.レセプト患家FLG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.レセプト患家FLG.Visible = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(589, 320)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(98, 13)
        Me.Label20.TabIndex = 507
        Me.Label20.Text = "レセプト患家FLG"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label20.Visible = False
        '
        '画面制御FLG
        '
        Me.画面制御FLG.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.画面制御FLG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.画面制御FLG.Cursor = System.Windows.Forms.Cursors.Default
        Me.画面制御FLG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.画面制御FLG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.画面制御FLG.Location = New System.Drawing.Point(548, 298)
        Me.画面制御FLG.Name = "画面制御FLG"
        Me.画面制御FLG.Size = New System.Drawing.Size(24, 20)
        Me.画面制御FLG.TabIndex = 510
        Me.画面制御FLG.Text = "0"
        Me.画面制御FLG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.画面制御FLG.Visible = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(463, 302)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(82, 13)
        Me.Label21.TabIndex = 509
        Me.Label21.Text = "画面制御FLG"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label21.Visible = False
        '
        'Chk_初検料
        '
        Me.Chk_初検料.AutoSize = True
        Me.Chk_初検料.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_初検料.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_初検料.Enabled = False
        Me.Chk_初検料.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_初検料.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_初検料.Location = New System.Drawing.Point(201, 181)
        Me.Chk_初検料.Name = "Chk_初検料"
        Me.Chk_初検料.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_初検料.Size = New System.Drawing.Size(116, 22)
        Me.Chk_初検料.TabIndex = 4
        Me.Chk_初検料.Text = "初検料なし"
        Me.Chk_初検料.UseVisualStyleBackColor = False
        '
        'マ部位数1
        '
        Me.マ部位数1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.マ部位数1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.マ部位数1.Cursor = System.Windows.Forms.Cursors.Default
        Me.マ部位数1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.マ部位数1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.マ部位数1.Location = New System.Drawing.Point(690, 343)
        Me.マ部位数1.Name = "マ部位数1"
        Me.マ部位数1.Size = New System.Drawing.Size(24, 20)
        Me.マ部位数1.TabIndex = 512
        Me.マ部位数1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.マ部位数1.Visible = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(623, 347)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(65, 13)
        Me.Label22.TabIndex = 511
        Me.Label22.Text = "マ部位数1"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label22.Visible = False
        '
        'マ部位数2
        '
        Me.マ部位数2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.マ部位数2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.マ部位数2.Cursor = System.Windows.Forms.Cursors.Default
        Me.マ部位数2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.マ部位数2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.マ部位数2.Location = New System.Drawing.Point(690, 364)
        Me.マ部位数2.Name = "マ部位数2"
        Me.マ部位数2.Size = New System.Drawing.Size(24, 20)
        Me.マ部位数2.TabIndex = 514
        Me.マ部位数2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.マ部位数2.Visible = False
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(623, 368)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(65, 13)
        Me.Label24.TabIndex = 513
        Me.Label24.Text = "マ部位数2"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label24.Visible = False
        '
        'Btn_拡大表示
        '
        Me.Btn_拡大表示.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_拡大表示.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_拡大表示.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_拡大表示.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_拡大表示.Image = CType(resources.GetObject("Btn_拡大表示.Image"), System.Drawing.Image)
        Me.Btn_拡大表示.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_拡大表示.Location = New System.Drawing.Point(476, 98)
        Me.Btn_拡大表示.Name = "Btn_拡大表示"
        Me.Btn_拡大表示.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_拡大表示.Size = New System.Drawing.Size(30, 114)
        Me.Btn_拡大表示.TabIndex = 518
        Me.Btn_拡大表示.TabStop = False
        Me.Btn_拡大表示.Text = vbCrLf & "拡" & vbCrLf & "大" & vbCrLf & "表" & vbCrLf & "示" & vbCrLf & " "
        Me.Btn_拡大表示.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_拡大表示.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(797, 538)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(194, 150)
        Me.Label19.TabIndex = 676
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chk_返戻保
        '
        Me.Chk_返戻保.AutoSize = True
        Me.Chk_返戻保.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_返戻保.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_返戻保.Enabled = False
        Me.Chk_返戻保.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_返戻保.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_返戻保.Location = New System.Drawing.Point(703, 421)
        Me.Chk_返戻保.Name = "Chk_返戻保"
        Me.Chk_返戻保.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_返戻保.Size = New System.Drawing.Size(96, 20)
        Me.Chk_返戻保.TabIndex = 5
        Me.Chk_返戻保.Text = "返戻（保）"
        Me.Chk_返戻保.UseVisualStyleBackColor = False
        Me.Chk_返戻保.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Red
        Me.Label25.Location = New System.Drawing.Point(17, 374)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(223, 13)
        Me.Label25.TabIndex = 678
        Me.Label25.Text = "★AutoScalemodeは、DPI設定にする！"
        Me.Label25.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Red
        Me.Label23.Location = New System.Drawing.Point(56, 523)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(362, 13)
        Me.Label23.TabIndex = 724
        Me.Label23.Text = "★施術経過所見は、拡大表示があるので、前面表示にすること！"
        Me.Label23.Visible = False
        '
        'lbl_経過所見説明
        '
        Me.lbl_経過所見説明.AutoSize = True
        Me.lbl_経過所見説明.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_経過所見説明.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_経過所見説明.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_経過所見説明.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_経過所見説明.Location = New System.Drawing.Point(465, 522)
        Me.lbl_経過所見説明.Name = "lbl_経過所見説明"
        Me.lbl_経過所見説明.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_経過所見説明.Size = New System.Drawing.Size(323, 14)
        Me.lbl_経過所見説明.TabIndex = 723
        Me.lbl_経過所見説明.Text = "（施術経過所見） Ctrl＋Enter：改行 　Ｆ４：拡大表示    "
        Me.lbl_経過所見説明.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Chk_施術終了
        '
        Me.Chk_施術終了.AutoSize = True
        Me.Chk_施術終了.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_施術終了.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_施術終了.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_施術終了.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_施術終了.Location = New System.Drawing.Point(812, 420)
        Me.Chk_施術終了.Name = "Chk_施術終了"
        Me.Chk_施術終了.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_施術終了.Size = New System.Drawing.Size(112, 20)
        Me.Chk_施術終了.TabIndex = 3
        Me.Chk_施術終了.Text = "×施術終了"
        Me.Chk_施術終了.UseVisualStyleBackColor = False
        Me.Chk_施術終了.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(637, 242)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(355, 13)
        Me.Label14.TabIndex = 738
        Me.Label14.Text = "★DataGridViewは「行」の列が非表示になっているので注意する"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label14.Visible = False
        '
        'lbl_施術者番号
        '
        Me.lbl_施術者番号.AutoSize = True
        Me.lbl_施術者番号.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_施術者番号.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術者番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術者番号.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術者番号.Location = New System.Drawing.Point(329, 46)
        Me.lbl_施術者番号.Name = "lbl_施術者番号"
        Me.lbl_施術者番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術者番号.Size = New System.Drawing.Size(119, 105)
        Me.lbl_施術者番号.TabIndex = 739
        Me.lbl_施術者番号.Text = "◆従事施術者◆" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "1：施術　太郎" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2：滋賀　次郎" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "3：近江　三郎" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "4：大津　史郎" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "5：彦根　五郎" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "9：印字しない"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(169, 50)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(90, 26)
        Me.Label3.TabIndex = 741
        Me.Label3.Text = "保険種別"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_保険種別
        '
        Me.lbl_保険種別.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_保険種別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_保険種別.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_保険種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_保険種別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_保険種別.Location = New System.Drawing.Point(260, 50)
        Me.lbl_保険種別.Name = "lbl_保険種別"
        Me.lbl_保険種別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_保険種別.Size = New System.Drawing.Size(59, 26)
        Me.lbl_保険種別.TabIndex = 740
        Me.lbl_保険種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(324, 42)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(149, 170)
        Me.Label5.TabIndex = 742
        '
        'Btn_報告書
        '
        Me.Btn_報告書.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_報告書.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_報告書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_報告書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_報告書.Image = CType(resources.GetObject("Btn_報告書.Image"), System.Drawing.Image)
        Me.Btn_報告書.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_報告書.Location = New System.Drawing.Point(734, 41)
        Me.Btn_報告書.Name = "Btn_報告書"
        Me.Btn_報告書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_報告書.Size = New System.Drawing.Size(87, 53)
        Me.Btn_報告書.TabIndex = 747
        Me.Btn_報告書.TabStop = False
        Me.Btn_報告書.Text = "報告書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F8"
        Me.Btn_報告書.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_報告書.UseVisualStyleBackColor = False
        '
        'Btn_印刷
        '
        Me.Btn_印刷.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_印刷.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_印刷.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_印刷.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_印刷.Image = CType(resources.GetObject("Btn_印刷.Image"), System.Drawing.Image)
        Me.Btn_印刷.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_印刷.Location = New System.Drawing.Point(906, 41)
        Me.Btn_印刷.Name = "Btn_印刷"
        Me.Btn_印刷.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_印刷.Size = New System.Drawing.Size(87, 53)
        Me.Btn_印刷.TabIndex = 749
        Me.Btn_印刷.TabStop = False
        Me.Btn_印刷.Text = "印 刷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F10"
        Me.Btn_印刷.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_印刷.UseVisualStyleBackColor = False
        '
        'Btn_患者
        '
        Me.Btn_患者.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_患者.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_患者.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_患者.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_患者.Image = CType(resources.GetObject("Btn_患者.Image"), System.Drawing.Image)
        Me.Btn_患者.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_患者.Location = New System.Drawing.Point(476, 41)
        Me.Btn_患者.Name = "Btn_患者"
        Me.Btn_患者.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_患者.Size = New System.Drawing.Size(87, 53)
        Me.Btn_患者.TabIndex = 744
        Me.Btn_患者.TabStop = False
        Me.Btn_患者.Text = "患 者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F5"
        Me.Btn_患者.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_患者.UseVisualStyleBackColor = False
        '
        'Btn_施術
        '
        Me.Btn_施術.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_施術.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_施術.Enabled = False
        Me.Btn_施術.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_施術.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_施術.Image = CType(resources.GetObject("Btn_施術.Image"), System.Drawing.Image)
        Me.Btn_施術.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_施術.Location = New System.Drawing.Point(820, 41)
        Me.Btn_施術.Name = "Btn_施術"
        Me.Btn_施術.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_施術.Size = New System.Drawing.Size(87, 53)
        Me.Btn_施術.TabIndex = 748
        Me.Btn_施術.TabStop = False
        Me.Btn_施術.Text = "施 術" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F9"
        Me.Btn_施術.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_施術.UseVisualStyleBackColor = False
        '
        'Btn_傷病
        '
        Me.Btn_傷病.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_傷病.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_傷病.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_傷病.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_傷病.Image = CType(resources.GetObject("Btn_傷病.Image"), System.Drawing.Image)
        Me.Btn_傷病.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_傷病.Location = New System.Drawing.Point(562, 41)
        Me.Btn_傷病.Name = "Btn_傷病"
        Me.Btn_傷病.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_傷病.Size = New System.Drawing.Size(87, 53)
        Me.Btn_傷病.TabIndex = 745
        Me.Btn_傷病.TabStop = False
        Me.Btn_傷病.Text = "傷 病" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F6"
        Me.Btn_傷病.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_傷病.UseVisualStyleBackColor = False
        '
        'Btn_保険証
        '
        Me.Btn_保険証.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_保険証.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_保険証.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_保険証.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_保険証.Image = CType(resources.GetObject("Btn_保険証.Image"), System.Drawing.Image)
        Me.Btn_保険証.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_保険証.Location = New System.Drawing.Point(648, 41)
        Me.Btn_保険証.Name = "Btn_保険証"
        Me.Btn_保険証.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_保険証.Size = New System.Drawing.Size(87, 53)
        Me.Btn_保険証.TabIndex = 746
        Me.Btn_保険証.TabStop = False
        Me.Btn_保険証.Text = "保険証" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F7"
        Me.Btn_保険証.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_保険証.UseVisualStyleBackColor = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(678, 403)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(159, 13)
        Me.Label28.TabIndex = 751
        Me.Label28.Text = "↓長野県は１個へ 20.01.06"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label28.Visible = False
        '
        'CheckBox6
        '
        Me.CheckBox6.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox6.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox6.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox6.Location = New System.Drawing.Point(105, 408)
        Me.CheckBox6.Name = "CheckBox6"
        Me.CheckBox6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox6.Size = New System.Drawing.Size(28, 27)
        Me.CheckBox6.TabIndex = 854
        Me.CheckBox6.Text = "施"
        Me.CheckBox6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox6.UseVisualStyleBackColor = False
        Me.CheckBox6.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.AcceptsReturn = True
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TextBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox1.Location = New System.Drawing.Point(133, 410)
        Me.TextBox1.MaxLength = 1
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox1.Size = New System.Drawing.Size(22, 23)
        Me.TextBox1.TabIndex = 853
        Me.TextBox1.Text = "1"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.TextBox1.Visible = False
        '
        'CheckBox8
        '
        Me.CheckBox8.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox8.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox8.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox8.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox8.Location = New System.Drawing.Point(51, 408)
        Me.CheckBox8.Name = "CheckBox8"
        Me.CheckBox8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox8.Size = New System.Drawing.Size(54, 27)
        Me.CheckBox8.TabIndex = 852
        Me.CheckBox8.Text = "施"
        Me.CheckBox8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox8.UseVisualStyleBackColor = False
        Me.CheckBox8.Visible = False
        '
        'CheckBox3
        '
        Me.CheckBox3.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox3.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox3.Location = New System.Drawing.Point(120, 381)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox3.Size = New System.Drawing.Size(36, 27)
        Me.CheckBox3.TabIndex = 851
        Me.CheckBox3.Text = "施"
        Me.CheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox3.UseVisualStyleBackColor = False
        Me.CheckBox3.Visible = False
        '
        'CheckBox7
        '
        Me.CheckBox7.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox7.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox7.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox7.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox7.Location = New System.Drawing.Point(50, 381)
        Me.CheckBox7.Name = "CheckBox7"
        Me.CheckBox7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox7.Size = New System.Drawing.Size(70, 27)
        Me.CheckBox7.TabIndex = 850
        Me.CheckBox7.Text = "施"
        Me.CheckBox7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox7.UseVisualStyleBackColor = False
        Me.CheckBox7.Visible = False
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.Khaki
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(17, 380)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(140, 57)
        Me.Label26.TabIndex = 849
        Me.Label26.Text = "88" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※幅広"
        Me.Label26.Visible = False
        '
        'CheckBox4
        '
        Me.CheckBox4.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox4.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox4.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox4.Location = New System.Drawing.Point(120, 312)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox4.Size = New System.Drawing.Size(36, 27)
        Me.CheckBox4.TabIndex = 848
        Me.CheckBox4.Text = "施"
        Me.CheckBox4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox4.UseVisualStyleBackColor = False
        Me.CheckBox4.Visible = False
        '
        'CheckBox2
        '
        Me.CheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox2.Location = New System.Drawing.Point(85, 312)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox2.Size = New System.Drawing.Size(36, 27)
        Me.CheckBox2.TabIndex = 847
        Me.CheckBox2.Text = "施"
        Me.CheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox2.UseVisualStyleBackColor = False
        Me.CheckBox2.Visible = False
        '
        'KH施術なし
        '
        Me.KH施術なし.Appearance = System.Windows.Forms.Appearance.Button
        Me.KH施術なし.BackColor = System.Drawing.SystemColors.Control
        Me.KH施術なし.Cursor = System.Windows.Forms.Cursors.Default
        Me.KH施術なし.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.KH施術なし.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KH施術なし.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KH施術なし.Location = New System.Drawing.Point(50, 312)
        Me.KH施術なし.Name = "KH施術なし"
        Me.KH施術なし.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KH施術なし.Size = New System.Drawing.Size(36, 27)
        Me.KH施術なし.TabIndex = 846
        Me.KH施術なし.Text = "施"
        Me.KH施術なし.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KH施術なし.UseVisualStyleBackColor = False
        Me.KH施術なし.Visible = False
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.Khaki
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(17, 309)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(140, 57)
        Me.Label29.TabIndex = 845
        Me.Label29.Text = "88" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "※従事なしのとき"
        Me.Label29.Visible = False
        '
        'CheckBox5
        '
        Me.CheckBox5.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox5.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox5.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox5.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox5.Location = New System.Drawing.Point(104, 241)
        Me.CheckBox5.Name = "CheckBox5"
        Me.CheckBox5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox5.Size = New System.Drawing.Size(28, 27)
        Me.CheckBox5.TabIndex = 844
        Me.CheckBox5.Text = "施"
        Me.CheckBox5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox5.UseVisualStyleBackColor = False
        Me.CheckBox5.Visible = False
        '
        'CheckBox1
        '
        Me.CheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.CheckBox1.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckBox1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.CheckBox1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckBox1.Location = New System.Drawing.Point(77, 241)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckBox1.Size = New System.Drawing.Size(28, 27)
        Me.CheckBox1.TabIndex = 843
        Me.CheckBox1.Text = "施"
        Me.CheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox1.UseVisualStyleBackColor = False
        Me.CheckBox1.Visible = False
        '
        'KH前患家名
        '
        Me.KH前患家名.BackColor = System.Drawing.SystemColors.Window
        Me.KH前患家名.Cursor = System.Windows.Forms.Cursors.Default
        Me.KH前患家名.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.KH前患家名.DropDownWidth = 86
        Me.KH前患家名.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KH前患家名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KH前患家名.Location = New System.Drawing.Point(21, 269)
        Me.KH前患家名.Name = "KH前患家名"
        Me.KH前患家名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KH前患家名.Size = New System.Drawing.Size(83, 23)
        Me.KH前患家名.TabIndex = 842
        Me.KH前患家名.Visible = False
        '
        'KH訪問
        '
        Me.KH訪問.Appearance = System.Windows.Forms.Appearance.Button
        Me.KH訪問.AutoCheck = False
        Me.KH訪問.BackColor = System.Drawing.SystemColors.Control
        Me.KH訪問.Cursor = System.Windows.Forms.Cursors.Default
        Me.KH訪問.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.KH訪問.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KH訪問.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KH訪問.Location = New System.Drawing.Point(104, 268)
        Me.KH訪問.Name = "KH訪問"
        Me.KH訪問.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KH訪問.Size = New System.Drawing.Size(51, 26)
        Me.KH訪問.TabIndex = 841
        Me.KH訪問.Text = "訪問"
        Me.KH訪問.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KH訪問.UseVisualStyleBackColor = False
        Me.KH訪問.Visible = False
        '
        'KH施術者番号
        '
        Me.KH施術者番号.AcceptsReturn = True
        Me.KH施術者番号.BackColor = System.Drawing.SystemColors.Window
        Me.KH施術者番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KH施術者番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.KH施術者番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KH施術者番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.KH施術者番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.KH施術者番号.Location = New System.Drawing.Point(132, 242)
        Me.KH施術者番号.MaxLength = 1
        Me.KH施術者番号.Name = "KH施術者番号"
        Me.KH施術者番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KH施術者番号.Size = New System.Drawing.Size(22, 23)
        Me.KH施術者番号.TabIndex = 840
        Me.KH施術者番号.Text = "1"
        Me.KH施術者番号.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.KH施術者番号.Visible = False
        '
        '施術FLG
        '
        Me.施術FLG.BackColor = System.Drawing.Color.Orange
        Me.施術FLG.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術FLG.Cursor = System.Windows.Forms.Cursors.Default
        Me.施術FLG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術FLG.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術FLG.Location = New System.Drawing.Point(32, 245)
        Me.施術FLG.Name = "施術FLG"
        Me.施術FLG.Size = New System.Drawing.Size(15, 15)
        Me.施術FLG.TabIndex = 839
        Me.施術FLG.Text = "0"
        Me.施術FLG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.施術FLG.Visible = False
        '
        'KH施術
        '
        Me.KH施術.Appearance = System.Windows.Forms.Appearance.Button
        Me.KH施術.BackColor = System.Drawing.SystemColors.Control
        Me.KH施術.Cursor = System.Windows.Forms.Cursors.Default
        Me.KH施術.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.KH施術.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KH施術.ForeColor = System.Drawing.SystemColors.ControlText
        Me.KH施術.Location = New System.Drawing.Point(50, 241)
        Me.KH施術.Name = "KH施術"
        Me.KH施術.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KH施術.Size = New System.Drawing.Size(28, 27)
        Me.KH施術.TabIndex = 837
        Me.KH施術.Text = "施"
        Me.KH施術.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.KH施術.UseVisualStyleBackColor = False
        Me.KH施術.Visible = False
        '
        'KH日
        '
        Me.KH日.BackColor = System.Drawing.Color.Khaki
        Me.KH日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.KH日.Cursor = System.Windows.Forms.Cursors.Default
        Me.KH日.Font = New System.Drawing.Font("ＭＳ ゴシック", 17.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.KH日.ForeColor = System.Drawing.Color.Black
        Me.KH日.Location = New System.Drawing.Point(17, 239)
        Me.KH日.Name = "KH日"
        Me.KH日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.KH日.Size = New System.Drawing.Size(140, 57)
        Me.KH日.TabIndex = 838
        Me.KH日.Text = "88"
        Me.KH日.Visible = False
        '
        'HK訪問色4
        '
        Me.HK訪問色4.BackColor = System.Drawing.Color.DodgerBlue
        Me.HK訪問色4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HK訪問色4.Cursor = System.Windows.Forms.Cursors.Default
        Me.HK訪問色4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HK訪問色4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HK訪問色4.Location = New System.Drawing.Point(739, 342)
        Me.HK訪問色4.Name = "HK訪問色4"
        Me.HK訪問色4.Size = New System.Drawing.Size(68, 20)
        Me.HK訪問色4.TabIndex = 858
        Me.HK訪問色4.Text = "訪問色４"
        Me.HK訪問色4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HK訪問色4.Visible = False
        '
        'HK訪問色3
        '
        Me.HK訪問色3.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.HK訪問色3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HK訪問色3.Cursor = System.Windows.Forms.Cursors.Default
        Me.HK訪問色3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HK訪問色3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HK訪問色3.Location = New System.Drawing.Point(739, 321)
        Me.HK訪問色3.Name = "HK訪問色3"
        Me.HK訪問色3.Size = New System.Drawing.Size(68, 20)
        Me.HK訪問色3.TabIndex = 857
        Me.HK訪問色3.Text = "訪問色３"
        Me.HK訪問色3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HK訪問色3.Visible = False
        '
        'HK訪問色2
        '
        Me.HK訪問色2.BackColor = System.Drawing.Color.DarkTurquoise
        Me.HK訪問色2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HK訪問色2.Cursor = System.Windows.Forms.Cursors.Default
        Me.HK訪問色2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HK訪問色2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HK訪問色2.Location = New System.Drawing.Point(739, 300)
        Me.HK訪問色2.Name = "HK訪問色2"
        Me.HK訪問色2.Size = New System.Drawing.Size(68, 20)
        Me.HK訪問色2.TabIndex = 856
        Me.HK訪問色2.Text = "訪問色２"
        Me.HK訪問色2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HK訪問色2.Visible = False
        '
        'HK訪問色1
        '
        Me.HK訪問色1.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.HK訪問色1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.HK訪問色1.Cursor = System.Windows.Forms.Cursors.Default
        Me.HK訪問色1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HK訪問色1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HK訪問色1.Location = New System.Drawing.Point(739, 279)
        Me.HK訪問色1.Name = "HK訪問色1"
        Me.HK訪問色1.Size = New System.Drawing.Size(68, 20)
        Me.HK訪問色1.TabIndex = 855
        Me.HK訪問色1.Text = "訪問色１"
        Me.HK訪問色1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.HK訪問色1.Visible = False
        '
        'Lbl_初療日
        '
        Me.Lbl_初療日.AutoSize = True
        Me.Lbl_初療日.BackColor = System.Drawing.SystemColors.Control
        Me.Lbl_初療日.Cursor = System.Windows.Forms.Cursors.Default
        Me.Lbl_初療日.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Lbl_初療日.ForeColor = System.Drawing.Color.MediumVioletRed
        Me.Lbl_初療日.Location = New System.Drawing.Point(191, 108)
        Me.Lbl_初療日.Name = "Lbl_初療日"
        Me.Lbl_初療日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Lbl_初療日.Size = New System.Drawing.Size(59, 36)
        Me.Lbl_初療日.TabIndex = 860
        Me.Lbl_初療日.Text = "初療" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(99日)"
        Me.Lbl_初療日.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_経過所見内容削除
        '
        Me.Btn_経過所見内容削除.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_経過所見内容削除.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_経過所見内容削除.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_経過所見内容削除.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_経過所見内容削除.Image = CType(resources.GetObject("Btn_経過所見内容削除.Image"), System.Drawing.Image)
        Me.Btn_経過所見内容削除.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_経過所見内容削除.Location = New System.Drawing.Point(21, 651)
        Me.Btn_経過所見内容削除.Name = "Btn_経過所見内容削除"
        Me.Btn_経過所見内容削除.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_経過所見内容削除.Size = New System.Drawing.Size(67, 32)
        Me.Btn_経過所見内容削除.TabIndex = 862
        Me.Btn_経過所見内容削除.TabStop = False
        Me.Btn_経過所見内容削除.Text = "削除"
        Me.Btn_経過所見内容削除.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_経過所見内容削除.UseVisualStyleBackColor = False
        '
        'lbl_経過所見
        '
        Me.lbl_経過所見.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(80, Byte), Integer))
        Me.lbl_経過所見.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_経過所見.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_経過所見.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_経過所見.ForeColor = System.Drawing.Color.White
        Me.lbl_経過所見.Location = New System.Drawing.Point(17, 537)
        Me.lbl_経過所見.Name = "lbl_経過所見"
        Me.lbl_経過所見.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_経過所見.Size = New System.Drawing.Size(75, 150)
        Me.lbl_経過所見.TabIndex = 861
        Me.lbl_経過所見.Text = "施術経過" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "所見" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lbl_経過所見.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '施術シート
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 702)
        Me.Controls.Add(Me.Btn_経過所見内容削除)
        Me.Controls.Add(Me.lbl_経過所見)
        Me.Controls.Add(Me.Lbl_初療日)
        Me.Controls.Add(Me.HK訪問色4)
        Me.Controls.Add(Me.HK訪問色3)
        Me.Controls.Add(Me.HK訪問色2)
        Me.Controls.Add(Me.HK訪問色1)
        Me.Controls.Add(Me.CheckBox6)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.CheckBox8)
        Me.Controls.Add(Me.CheckBox3)
        Me.Controls.Add(Me.CheckBox7)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.CheckBox4)
        Me.Controls.Add(Me.CheckBox2)
        Me.Controls.Add(Me.KH施術なし)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.CheckBox5)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.KH前患家名)
        Me.Controls.Add(Me.KH訪問)
        Me.Controls.Add(Me.KH施術者番号)
        Me.Controls.Add(Me.施術FLG)
        Me.Controls.Add(Me.KH施術)
        Me.Controls.Add(Me.KH日)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Btn_患者)
        Me.Controls.Add(Me.Btn_報告書)
        Me.Controls.Add(Me.Btn_印刷)
        Me.Controls.Add(Me.Btn_施術)
        Me.Controls.Add(Me.Btn_傷病)
        Me.Controls.Add(Me.Btn_保険証)
        Me.Controls.Add(Me.lbl_施術者番号)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_保険種別)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.経過所見)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.lbl_経過所見説明)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Btn_拡大表示)
        Me.Controls.Add(Me.マ部位数2)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.マ部位数1)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.画面制御FLG)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.レセプト患家FLG)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.G料金FLG)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.施術別)
        Me.Controls.Add(Me._Label_42)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lbl_往療日数)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lbl_施術日数)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.提出回数)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Btn_リセット)
        Me.Controls.Add(Me._Label_21)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_曜日)
        Me.Controls.Add(Me.集計月度)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.転帰)
        Me.Controls.Add(Me._Label_31)
        Me.Controls.Add(Me.lbl_患者名)
        Me.Controls.Add(Me.lbl_患者ID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Chk_返戻会)
        Me.Controls.Add(Me.Chk_施術終了)
        Me.Controls.Add(Me.Chk_返戻保)
        Me.Controls.Add(Me.Chk_初検料)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.DataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "施術シート"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "施術シート"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        CType(Me.DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
