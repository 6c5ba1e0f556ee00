Partial Class 印刷シート
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(印刷シート))
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_施術者名 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_患者名 = New System.Windows.Forms.Label()
        Me.lbl_患者ID = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Btn_全印刷 = New System.Windows.Forms.Button()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Btn_領収書なし = New System.Windows.Forms.Button()
        Me.Btn_領収書 = New System.Windows.Forms.Button()
        Me.領収日 = New System.Windows.Forms.TextBox()
        Me.領収月 = New System.Windows.Forms.TextBox()
        Me.領収年 = New System.Windows.Forms.TextBox()
        Me.領収年号 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Btn_施術録表面 = New System.Windows.Forms.Button()
        Me.Btn_施術録裏面 = New System.Windows.Forms.Button()
        Me.Btn_レセプト = New System.Windows.Forms.Button()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Btn_データ入力 = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.lbl_施術別 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_保険種別 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.保険外料金 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Btn_状態記入書 = New System.Windows.Forms.Button()
        Me.Btn_往療内訳表 = New System.Windows.Forms.Button()
        Me.Btn_領収書1日 = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.施術日 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Chk_領収日なし = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Btn_様式用紙 = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.rbtn_標準 = New System.Windows.Forms.RadioButton()
        Me.rbtn_施術 = New System.Windows.Forms.RadioButton()
        Me.rbtn_データ = New System.Windows.Forms.RadioButton()
        Me.備考 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.保険外名 = New System.Windows.Forms.TextBox()
        Me.Btn_一部負担金明細書 = New System.Windows.Forms.Button()
        Me.Btn_一部負担金明細書1日 = New System.Windows.Forms.Button()
        Me.Btn_福祉医療 = New System.Windows.Forms.Button()
        Me.Btn_報告書 = New System.Windows.Forms.Button()
        Me.Btn_印刷 = New System.Windows.Forms.Button()
        Me.Btn_患者 = New System.Windows.Forms.Button()
        Me.Btn_施術 = New System.Windows.Forms.Button()
        Me.Btn_傷病 = New System.Windows.Forms.Button()
        Me.Btn_保険証 = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Chk_往療料詳細 = New System.Windows.Forms.CheckBox()
        Me.Chk_申請者名印字FLG = New System.Windows.Forms.CheckBox()
        Me.chk_傷病名 = New System.Windows.Forms.CheckBox()
        Me.Btn_診断書 = New System.Windows.Forms.Button()
        Me.Btn_同意書 = New System.Windows.Forms.Button()
        Me.Btn_同意依頼状 = New System.Windows.Forms.Button()
        Me.chk_医師名 = New System.Windows.Forms.CheckBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Btn_施術報告書 = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Btn_様式用紙福 = New System.Windows.Forms.Button()
        Me.Chk_まる福申請者名印字FLG = New System.Windows.Forms.CheckBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.lbl_特地回 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_特地金額 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.lbl_訪問4 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_訪問3 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lbl_訪問2 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.lbl_訪問1 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.lbl_通所 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.lbl_償還払い = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lbl_施術報告書交付料 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lbl_窓口負担額 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbl_まる福負担額 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lbl_一部負担額 = New System.Windows.Forms.Label()
        Me.lbl_負担割合 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbl_合計金額 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbl_往療金額 = New System.Windows.Forms.Label()
        Me.lbl_施術金額 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbl_往療回 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lbl_施術回 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Chk_福祉番号印字FLG = New System.Windows.Forms.CheckBox()
        Me.ToolStrip見出.SuspendLayout()
        Me.StatusBar.SuspendLayout()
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
        Me.ToolStrip見出.TabIndex = 42
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(143, 37)
        Me.ToolStripLabel1.Text = "印刷シート"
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
        Me.lbl_患者名.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名.TabIndex = 560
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
        Me.lbl_患者ID.TabIndex = 559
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
        Me.Label2.TabIndex = 558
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
        Me.Label1.TabIndex = 557
        Me.Label1.Text = "患者ID"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_全印刷
        '
        Me.Btn_全印刷.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_全印刷.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_全印刷.Location = New System.Drawing.Point(46, 412)
        Me.Btn_全印刷.Name = "Btn_全印刷"
        Me.Btn_全印刷.Size = New System.Drawing.Size(166, 42)
        Me.Btn_全印刷.TabIndex = 0
        Me.Btn_全印刷.Text = "全印刷"
        Me.Btn_全印刷.UseVisualStyleBackColor = True
        '
        'StatusBar
        '
        Me.StatusBar.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StatusBar.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusBar.Location = New System.Drawing.Point(0, 679)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(1004, 22)
        Me.StatusBar.TabIndex = 573
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.AutoSize = False
        Me.ToolStripStatusLabel.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.ToolStripStatusLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(500, 22)
        Me.ToolStripStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_領収書なし
        '
        Me.Btn_領収書なし.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_領収書なし.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_領収書なし.Location = New System.Drawing.Point(637, 287)
        Me.Btn_領収書なし.Name = "Btn_領収書なし"
        Me.Btn_領収書なし.Size = New System.Drawing.Size(163, 42)
        Me.Btn_領収書なし.TabIndex = 32
        Me.Btn_領収書なし.Text = "領収書（金額なし）"
        Me.Btn_領収書なし.UseVisualStyleBackColor = True
        '
        'Btn_領収書
        '
        Me.Btn_領収書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_領収書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_領収書.Location = New System.Drawing.Point(474, 287)
        Me.Btn_領収書.Name = "Btn_領収書"
        Me.Btn_領収書.Size = New System.Drawing.Size(163, 42)
        Me.Btn_領収書.TabIndex = 31
        Me.Btn_領収書.Text = "領収書（月間）"
        Me.Btn_領収書.UseVisualStyleBackColor = True
        '
        '領収日
        '
        Me.領収日.AcceptsReturn = True
        Me.領収日.BackColor = System.Drawing.SystemColors.Window
        Me.領収日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.領収日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.領収日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.領収日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.領収日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.領収日.Location = New System.Drawing.Point(801, 138)
        Me.領収日.MaxLength = 2
        Me.領収日.Name = "領収日"
        Me.領収日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.領収日.Size = New System.Drawing.Size(35, 27)
        Me.領収日.TabIndex = 25
        Me.領収日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '領収月
        '
        Me.領収月.AcceptsReturn = True
        Me.領収月.BackColor = System.Drawing.SystemColors.Window
        Me.領収月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.領収月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.領収月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.領収月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.領収月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.領収月.Location = New System.Drawing.Point(738, 138)
        Me.領収月.MaxLength = 2
        Me.領収月.Name = "領収月"
        Me.領収月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.領収月.Size = New System.Drawing.Size(35, 27)
        Me.領収月.TabIndex = 24
        Me.領収月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '領収年
        '
        Me.領収年.AcceptsReturn = True
        Me.領収年.BackColor = System.Drawing.SystemColors.Window
        Me.領収年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.領収年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.領収年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.領収年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.領収年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.領収年.Location = New System.Drawing.Point(675, 138)
        Me.領収年.MaxLength = 2
        Me.領収年.Name = "領収年"
        Me.領収年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.領収年.Size = New System.Drawing.Size(35, 27)
        Me.領収年.TabIndex = 23
        Me.領収年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '領収年号
        '
        Me.領収年号.BackColor = System.Drawing.SystemColors.Window
        Me.領収年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.領収年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.領収年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.領収年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.領収年号.Location = New System.Drawing.Point(607, 138)
        Me.領収年号.Name = "領収年号"
        Me.領収年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.領収年号.Size = New System.Drawing.Size(67, 27)
        Me.領収年号.TabIndex = 22
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(475, 138)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(131, 27)
        Me.Label4.TabIndex = 609
        Me.Label4.Text = "領収日"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(712, 146)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 610
        Me.Label5.Text = "年"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(775, 146)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(24, 16)
        Me.Label9.TabIndex = 611
        Me.Label9.Text = "月"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(838, 146)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(24, 16)
        Me.Label12.TabIndex = 612
        Me.Label12.Text = "日"
        '
        'Btn_施術録表面
        '
        Me.Btn_施術録表面.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_施術録表面.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_施術録表面.Location = New System.Drawing.Point(381, 436)
        Me.Btn_施術録表面.Name = "Btn_施術録表面"
        Me.Btn_施術録表面.Size = New System.Drawing.Size(170, 42)
        Me.Btn_施術録表面.TabIndex = 7
        Me.Btn_施術録表面.Text = "施術録 （表面）"
        Me.Btn_施術録表面.UseVisualStyleBackColor = True
        '
        'Btn_施術録裏面
        '
        Me.Btn_施術録裏面.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_施術録裏面.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_施術録裏面.Location = New System.Drawing.Point(381, 479)
        Me.Btn_施術録裏面.Name = "Btn_施術録裏面"
        Me.Btn_施術録裏面.Size = New System.Drawing.Size(170, 42)
        Me.Btn_施術録裏面.TabIndex = 8
        Me.Btn_施術録裏面.Text = "施術録 （裏面）"
        Me.Btn_施術録裏面.UseVisualStyleBackColor = True
        '
        'Btn_レセプト
        '
        Me.Btn_レセプト.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_レセプト.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_レセプト.Location = New System.Drawing.Point(381, 522)
        Me.Btn_レセプト.Name = "Btn_レセプト"
        Me.Btn_レセプト.Size = New System.Drawing.Size(170, 42)
        Me.Btn_レセプト.TabIndex = 9
        Me.Btn_レセプト.Text = "レセプト"
        Me.Btn_レセプト.UseVisualStyleBackColor = True
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "Paper.gif")
        Me.ImageList.Images.SetKeyName(1, "PaperW.gif")
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(17, 394)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(221, 77)
        Me.Label31.TabIndex = 669
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(28, 385)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(69, 19)
        Me.Label34.TabIndex = 670
        Me.Label34.Text = "全印刷"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(362, 415)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(400, 249)
        Me.Label35.TabIndex = 671
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(377, 406)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(89, 19)
        Me.Label36.TabIndex = 672
        Me.Label36.Text = "個別印刷"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(773, 582)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(210, 82)
        Me.Label39.TabIndex = 7
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_データ入力
        '
        Me.Btn_データ入力.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_データ入力.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_データ入力.Location = New System.Drawing.Point(793, 604)
        Me.Btn_データ入力.Name = "Btn_データ入力"
        Me.Btn_データ入力.Size = New System.Drawing.Size(170, 42)
        Me.Btn_データ入力.TabIndex = 21
        Me.Btn_データ入力.Text = "データ入力用シート"
        Me.Btn_データ入力.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(783, 573)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(68, 19)
        Me.Label40.TabIndex = 676
        Me.Label40.Text = "その他"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label41.Location = New System.Drawing.Point(452, 118)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(530, 275)
        Me.Label41.TabIndex = 677
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(466, 109)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(115, 19)
        Me.Label42.TabIndex = 678
        Me.Label42.Text = "領収書（A5）"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_施術別
        '
        Me.lbl_施術別.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_施術別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術別.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_施術別.Location = New System.Drawing.Point(407, 77)
        Me.lbl_施術別.Name = "lbl_施術別"
        Me.lbl_施術別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術別.Size = New System.Drawing.Size(36, 26)
        Me.lbl_施術別.TabIndex = 683
        Me.lbl_施術別.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.SteelBlue
        Me.Label59.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label59.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label59.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(321, 77)
        Me.Label59.Name = "Label59"
        Me.Label59.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label59.Size = New System.Drawing.Size(85, 26)
        Me.Label59.TabIndex = 682
        Me.Label59.Text = "施術別"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.Label3.TabIndex = 681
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
        Me.lbl_保険種別.Size = New System.Drawing.Size(183, 26)
        Me.lbl_保険種別.TabIndex = 680
        Me.lbl_保険種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(475, 166)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(131, 26)
        Me.Label11.TabIndex = 685
        Me.Label11.Text = "保険外料金"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '保険外料金
        '
        Me.保険外料金.AcceptsReturn = True
        Me.保険外料金.BackColor = System.Drawing.SystemColors.Window
        Me.保険外料金.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.保険外料金.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.保険外料金.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.保険外料金.ForeColor = System.Drawing.SystemColors.WindowText
        Me.保険外料金.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.保険外料金.Location = New System.Drawing.Point(813, 166)
        Me.保険外料金.MaxLength = 10
        Me.保険外料金.Name = "保険外料金"
        Me.保険外料金.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.保険外料金.Size = New System.Drawing.Size(103, 26)
        Me.保険外料金.TabIndex = 27
        Me.保険外料金.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(919, 172)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(24, 16)
        Me.Label14.TabIndex = 686
        Me.Label14.Text = "円"
        '
        'Btn_状態記入書
        '
        Me.Btn_状態記入書.Enabled = False
        Me.Btn_状態記入書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_状態記入書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_状態記入書.Location = New System.Drawing.Point(567, 479)
        Me.Btn_状態記入書.Name = "Btn_状態記入書"
        Me.Btn_状態記入書.Size = New System.Drawing.Size(170, 42)
        Me.Btn_状態記入書.TabIndex = 15
        Me.Btn_状態記入書.Text = "状態記入書"
        Me.Btn_状態記入書.UseVisualStyleBackColor = True
        '
        'Btn_往療内訳表
        '
        Me.Btn_往療内訳表.Enabled = False
        Me.Btn_往療内訳表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_往療内訳表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_往療内訳表.Location = New System.Drawing.Point(567, 436)
        Me.Btn_往療内訳表.Name = "Btn_往療内訳表"
        Me.Btn_往療内訳表.Size = New System.Drawing.Size(170, 42)
        Me.Btn_往療内訳表.TabIndex = 14
        Me.Btn_往療内訳表.Text = "往療内訳表"
        Me.Btn_往療内訳表.UseVisualStyleBackColor = True
        '
        'Btn_領収書1日
        '
        Me.Btn_領収書1日.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_領収書1日.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_領収書1日.Location = New System.Drawing.Point(800, 287)
        Me.Btn_領収書1日.Name = "Btn_領収書1日"
        Me.Btn_領収書1日.Size = New System.Drawing.Size(163, 42)
        Me.Btn_領収書1日.TabIndex = 33
        Me.Btn_領収書1日.Text = "領収書（１日分）"
        Me.Btn_領収書1日.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(200, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(475, 248)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(131, 27)
        Me.Label23.TabIndex = 690
        Me.Label23.Text = "（１日分）施術日"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '施術日
        '
        Me.施術日.AcceptsReturn = True
        Me.施術日.BackColor = System.Drawing.SystemColors.Window
        Me.施術日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.施術日.Location = New System.Drawing.Point(607, 248)
        Me.施術日.MaxLength = 2
        Me.施術日.Name = "施術日"
        Me.施術日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術日.Size = New System.Drawing.Size(35, 27)
        Me.施術日.TabIndex = 29
        Me.施術日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(645, 255)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(24, 16)
        Me.Label25.TabIndex = 692
        Me.Label25.Text = "日"
        '
        'Chk_領収日なし
        '
        Me.Chk_領収日なし.AutoSize = True
        Me.Chk_領収日なし.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_領収日なし.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_領収日なし.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_領収日なし.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_領収日なし.Location = New System.Drawing.Point(720, 255)
        Me.Chk_領収日なし.Name = "Chk_領収日なし"
        Me.Chk_領収日なし.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_領収日なし.Size = New System.Drawing.Size(226, 20)
        Me.Chk_領収日なし.TabIndex = 30
        Me.Chk_領収日なし.Text = "（領収書）領収日を印刷しない"
        Me.Chk_領収日なし.UseVisualStyleBackColor = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(783, 406)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(192, 19)
        Me.Label30.TabIndex = 701
        Me.Label30.Text = "様式印刷 （施術なし）"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_様式用紙
        '
        Me.Btn_様式用紙.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_様式用紙.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_様式用紙.Location = New System.Drawing.Point(793, 436)
        Me.Btn_様式用紙.Name = "Btn_様式用紙"
        Me.Btn_様式用紙.Size = New System.Drawing.Size(170, 42)
        Me.Btn_様式用紙.TabIndex = 19
        Me.Btn_様式用紙.Text = "様式用紙　レセプト"
        Me.Btn_様式用紙.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(772, 415)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(210, 126)
        Me.Label32.TabIndex = 699
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbtn_標準
        '
        Me.rbtn_標準.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtn_標準.Checked = True
        Me.rbtn_標準.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtn_標準.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rbtn_標準.Location = New System.Drawing.Point(562, 612)
        Me.rbtn_標準.Name = "rbtn_標準"
        Me.rbtn_標準.Size = New System.Drawing.Size(61, 42)
        Me.rbtn_標準.TabIndex = 16
        Me.rbtn_標準.TabStop = True
        Me.rbtn_標準.Text = "標準" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷"
        Me.rbtn_標準.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtn_標準.UseVisualStyleBackColor = True
        '
        'rbtn_施術
        '
        Me.rbtn_施術.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtn_施術.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtn_施術.Location = New System.Drawing.Point(623, 612)
        Me.rbtn_施術.Name = "rbtn_施術"
        Me.rbtn_施術.Size = New System.Drawing.Size(62, 42)
        Me.rbtn_施術.TabIndex = 17
        Me.rbtn_施術.Text = "施術" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "のみ"
        Me.rbtn_施術.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtn_施術.UseVisualStyleBackColor = True
        '
        'rbtn_データ
        '
        Me.rbtn_データ.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbtn_データ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rbtn_データ.Location = New System.Drawing.Point(684, 612)
        Me.rbtn_データ.Name = "rbtn_データ"
        Me.rbtn_データ.Size = New System.Drawing.Size(62, 42)
        Me.rbtn_データ.TabIndex = 18
        Me.rbtn_データ.Text = "データ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印刷"
        Me.rbtn_データ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbtn_データ.UseVisualStyleBackColor = True
        '
        '備考
        '
        Me.備考.AcceptsReturn = True
        Me.備考.BackColor = System.Drawing.SystemColors.Window
        Me.備考.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.備考.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.備考.ForeColor = System.Drawing.SystemColors.WindowText
        Me.備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.備考.Location = New System.Drawing.Point(607, 193)
        Me.備考.MaxLength = 0
        Me.備考.Multiline = True
        Me.備考.Name = "備考"
        Me.備考.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.備考.Size = New System.Drawing.Size(309, 43)
        Me.備考.TabIndex = 28
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(475, 193)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(131, 43)
        Me.Label33.TabIndex = 705
        Me.Label33.Text = "領収書 備考"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '保険外名
        '
        Me.保険外名.AcceptsReturn = True
        Me.保険外名.BackColor = System.Drawing.SystemColors.Window
        Me.保険外名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.保険外名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.保険外名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.保険外名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.保険外名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.保険外名.Location = New System.Drawing.Point(607, 166)
        Me.保険外名.MaxLength = 0
        Me.保険外名.Name = "保険外名"
        Me.保険外名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.保険外名.Size = New System.Drawing.Size(205, 26)
        Me.保険外名.TabIndex = 26
        '
        'Btn_一部負担金明細書
        '
        Me.Btn_一部負担金明細書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_一部負担金明細書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_一部負担金明細書.Location = New System.Drawing.Point(474, 334)
        Me.Btn_一部負担金明細書.Name = "Btn_一部負担金明細書"
        Me.Btn_一部負担金明細書.Size = New System.Drawing.Size(244, 42)
        Me.Btn_一部負担金明細書.TabIndex = 34
        Me.Btn_一部負担金明細書.Text = "一部負担金明細書（１ヶ月分）"
        Me.Btn_一部負担金明細書.UseVisualStyleBackColor = True
        '
        'Btn_一部負担金明細書1日
        '
        Me.Btn_一部負担金明細書1日.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_一部負担金明細書1日.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_一部負担金明細書1日.Location = New System.Drawing.Point(721, 334)
        Me.Btn_一部負担金明細書1日.Name = "Btn_一部負担金明細書1日"
        Me.Btn_一部負担金明細書1日.Size = New System.Drawing.Size(242, 42)
        Me.Btn_一部負担金明細書1日.TabIndex = 35
        Me.Btn_一部負担金明細書1日.Text = "一部負担金明細書（１日分）"
        Me.Btn_一部負担金明細書1日.UseVisualStyleBackColor = True
        '
        'Btn_福祉医療
        '
        Me.Btn_福祉医療.Enabled = False
        Me.Btn_福祉医療.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_福祉医療.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_福祉医療.Location = New System.Drawing.Point(381, 590)
        Me.Btn_福祉医療.Name = "Btn_福祉医療"
        Me.Btn_福祉医療.Size = New System.Drawing.Size(170, 42)
        Me.Btn_福祉医療.TabIndex = 12
        Me.Btn_福祉医療.Text = "福祉医療"
        Me.Btn_福祉医療.UseVisualStyleBackColor = True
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
        Me.Btn_報告書.TabIndex = 39
        Me.Btn_報告書.TabStop = False
        Me.Btn_報告書.Text = "報告書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F8"
        Me.Btn_報告書.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_報告書.UseVisualStyleBackColor = False
        '
        'Btn_印刷
        '
        Me.Btn_印刷.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_印刷.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_印刷.Enabled = False
        Me.Btn_印刷.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_印刷.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_印刷.Image = CType(resources.GetObject("Btn_印刷.Image"), System.Drawing.Image)
        Me.Btn_印刷.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_印刷.Location = New System.Drawing.Point(906, 41)
        Me.Btn_印刷.Name = "Btn_印刷"
        Me.Btn_印刷.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_印刷.Size = New System.Drawing.Size(87, 53)
        Me.Btn_印刷.TabIndex = 41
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
        Me.Btn_患者.TabIndex = 36
        Me.Btn_患者.TabStop = False
        Me.Btn_患者.Text = "患 者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F5"
        Me.Btn_患者.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_患者.UseVisualStyleBackColor = False
        '
        'Btn_施術
        '
        Me.Btn_施術.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_施術.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_施術.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_施術.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_施術.Image = CType(resources.GetObject("Btn_施術.Image"), System.Drawing.Image)
        Me.Btn_施術.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_施術.Location = New System.Drawing.Point(820, 41)
        Me.Btn_施術.Name = "Btn_施術"
        Me.Btn_施術.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_施術.Size = New System.Drawing.Size(87, 53)
        Me.Btn_施術.TabIndex = 40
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
        Me.Btn_傷病.TabIndex = 37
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
        Me.Btn_保険証.TabIndex = 38
        Me.Btn_保険証.TabStop = False
        Me.Btn_保険証.Text = "保険証" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F7"
        Me.Btn_保険証.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_保険証.UseVisualStyleBackColor = False
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(564, 587)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(181, 25)
        Me.Label37.TabIndex = 713
        Me.Label37.Text = "レセプト印刷様式"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Chk_往療料詳細
        '
        Me.Chk_往療料詳細.AutoSize = True
        Me.Chk_往療料詳細.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_往療料詳細.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_往療料詳細.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_往療料詳細.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_往療料詳細.Location = New System.Drawing.Point(595, 376)
        Me.Chk_往療料詳細.Name = "Chk_往療料詳細"
        Me.Chk_往療料詳細.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_往療料詳細.Size = New System.Drawing.Size(376, 20)
        Me.Chk_往療料詳細.TabIndex = 30
        Me.Chk_往療料詳細.Text = "×廃止(Ver241001)（領収書）往療料詳細を印字する"
        Me.Chk_往療料詳細.UseVisualStyleBackColor = False
        Me.Chk_往療料詳細.Visible = False
        '
        'Chk_申請者名印字FLG
        '
        Me.Chk_申請者名印字FLG.AutoSize = True
        Me.Chk_申請者名印字FLG.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_申請者名印字FLG.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_申請者名印字FLG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_申請者名印字FLG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_申請者名印字FLG.Location = New System.Drawing.Point(386, 566)
        Me.Chk_申請者名印字FLG.Name = "Chk_申請者名印字FLG"
        Me.Chk_申請者名印字FLG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_申請者名印字FLG.Size = New System.Drawing.Size(168, 20)
        Me.Chk_申請者名印字FLG.TabIndex = 10
        Me.Chk_申請者名印字FLG.Text = "(委任欄) 氏名を印字"
        Me.Chk_申請者名印字FLG.UseVisualStyleBackColor = False
        '
        'chk_傷病名
        '
        Me.chk_傷病名.AutoSize = True
        Me.chk_傷病名.BackColor = System.Drawing.SystemColors.Control
        Me.chk_傷病名.Cursor = System.Windows.Forms.Cursors.Default
        Me.chk_傷病名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_傷病名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chk_傷病名.Location = New System.Drawing.Point(189, 520)
        Me.chk_傷病名.Name = "chk_傷病名"
        Me.chk_傷病名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chk_傷病名.Size = New System.Drawing.Size(157, 38)
        Me.chk_傷病名.TabIndex = 4
        Me.chk_傷病名.Text = "（同意書・診断書）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "傷病名を印字する"
        Me.chk_傷病名.UseVisualStyleBackColor = False
        '
        'Btn_診断書
        '
        Me.Btn_診断書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_診断書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_診断書.Location = New System.Drawing.Point(186, 604)
        Me.Btn_診断書.Name = "Btn_診断書"
        Me.Btn_診断書.Size = New System.Drawing.Size(147, 42)
        Me.Btn_診断書.TabIndex = 6
        Me.Btn_診断書.Text = "診断書"
        Me.Btn_診断書.UseVisualStyleBackColor = True
        '
        'Btn_同意書
        '
        Me.Btn_同意書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_同意書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_同意書.Location = New System.Drawing.Point(186, 561)
        Me.Btn_同意書.Name = "Btn_同意書"
        Me.Btn_同意書.Size = New System.Drawing.Size(147, 42)
        Me.Btn_同意書.TabIndex = 5
        Me.Btn_同意書.Text = "同意書"
        Me.Btn_同意書.UseVisualStyleBackColor = True
        '
        'Btn_同意依頼状
        '
        Me.Btn_同意依頼状.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_同意依頼状.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_同意依頼状.Location = New System.Drawing.Point(35, 604)
        Me.Btn_同意依頼状.Name = "Btn_同意依頼状"
        Me.Btn_同意依頼状.Size = New System.Drawing.Size(147, 42)
        Me.Btn_同意依頼状.TabIndex = 3
        Me.Btn_同意依頼状.Text = "同意依頼状"
        Me.Btn_同意依頼状.UseVisualStyleBackColor = True
        '
        'chk_医師名
        '
        Me.chk_医師名.AutoSize = True
        Me.chk_医師名.BackColor = System.Drawing.SystemColors.Control
        Me.chk_医師名.Cursor = System.Windows.Forms.Cursors.Default
        Me.chk_医師名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_医師名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chk_医師名.Location = New System.Drawing.Point(39, 520)
        Me.chk_医師名.Name = "chk_医師名"
        Me.chk_医師名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chk_医師名.Size = New System.Drawing.Size(105, 38)
        Me.chk_医師名.TabIndex = 1
        Me.chk_医師名.Text = "医師名を" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "印字しない"
        Me.chk_医師名.UseVisualStyleBackColor = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(28, 489)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(89, 19)
        Me.Label27.TabIndex = 721
        Me.Label27.Text = "同意医師"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_施術報告書
        '
        Me.Btn_施術報告書.Enabled = False
        Me.Btn_施術報告書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_施術報告書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_施術報告書.Location = New System.Drawing.Point(35, 561)
        Me.Btn_施術報告書.Name = "Btn_施術報告書"
        Me.Btn_施術報告書.Size = New System.Drawing.Size(147, 42)
        Me.Btn_施術報告書.TabIndex = 2
        Me.Btn_施術報告書.Text = "施術報告書"
        Me.Btn_施術報告書.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(17, 498)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(335, 166)
        Me.Label29.TabIndex = 720
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_様式用紙福
        '
        Me.Btn_様式用紙福.Enabled = False
        Me.Btn_様式用紙福.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold)
        Me.Btn_様式用紙福.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Btn_様式用紙福.Location = New System.Drawing.Point(793, 479)
        Me.Btn_様式用紙福.Name = "Btn_様式用紙福"
        Me.Btn_様式用紙福.Size = New System.Drawing.Size(170, 42)
        Me.Btn_様式用紙福.TabIndex = 20
        Me.Btn_様式用紙福.Text = "様式用紙 福祉医療"
        Me.Btn_様式用紙福.UseVisualStyleBackColor = True
        '
        'Chk_まる福申請者名印字FLG
        '
        Me.Chk_まる福申請者名印字FLG.AutoSize = True
        Me.Chk_まる福申請者名印字FLG.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_まる福申請者名印字FLG.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_まる福申請者名印字FLG.Enabled = False
        Me.Chk_まる福申請者名印字FLG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_まる福申請者名印字FLG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_まる福申請者名印字FLG.Location = New System.Drawing.Point(386, 634)
        Me.Chk_まる福申請者名印字FLG.Name = "Chk_まる福申請者名印字FLG"
        Me.Chk_まる福申請者名印字FLG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_まる福申請者名印字FLG.Size = New System.Drawing.Size(168, 20)
        Me.Chk_まる福申請者名印字FLG.TabIndex = 13
        Me.Chk_まる福申請者名印字FLG.Text = "(委任欄) 氏名を印字"
        Me.Chk_まる福申請者名印字FLG.UseVisualStyleBackColor = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(610, 525)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(125, 48)
        Me.Label43.TabIndex = 724
        Me.Label43.Text = "★K申請者名印字FLG" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　1：" &
    "レセON" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　2：まる福ON" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　3：レセON+まる福ON"
        Me.Label43.Visible = False
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label46.Location = New System.Drawing.Point(155, 195)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(24, 16)
        Me.Label46.TabIndex = 927
        Me.Label46.Text = "回"
        '
        'lbl_特地回
        '
        Me.lbl_特地回.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_特地回.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_特地回.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_特地回.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_特地回.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_特地回.Location = New System.Drawing.Point(113, 188)
        Me.lbl_特地回.Name = "lbl_特地回"
        Me.lbl_特地回.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_特地回.Size = New System.Drawing.Size(40, 27)
        Me.lbl_特地回.TabIndex = 926
        Me.lbl_特地回.Text = "0"
        Me.lbl_特地回.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(281, 195)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(24, 16)
        Me.Label6.TabIndex = 925
        Me.Label6.Text = "円"
        '
        'lbl_特地金額
        '
        Me.lbl_特地金額.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_特地金額.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_特地金額.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_特地金額.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_特地金額.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_特地金額.Location = New System.Drawing.Point(179, 188)
        Me.lbl_特地金額.Name = "lbl_特地金額"
        Me.lbl_特地金額.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_特地金額.Size = New System.Drawing.Size(100, 27)
        Me.lbl_特地金額.TabIndex = 924
        Me.lbl_特地金額.Text = "0"
        Me.lbl_特地金額.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.SteelBlue
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(36, 188)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(76, 27)
        Me.Label44.TabIndex = 923
        Me.Label44.Text = "特地加算"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_訪問4
        '
        Me.lbl_訪問4.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_訪問4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_訪問4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_訪問4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_訪問4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_訪問4.Location = New System.Drawing.Point(379, 236)
        Me.lbl_訪問4.Name = "lbl_訪問4"
        Me.lbl_訪問4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_訪問4.Size = New System.Drawing.Size(39, 27)
        Me.lbl_訪問4.TabIndex = 922
        Me.lbl_訪問4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(315, 237)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(63, 26)
        Me.Label7.TabIndex = 921
        Me.Label7.Text = "訪問④"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_訪問3
        '
        Me.lbl_訪問3.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_訪問3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_訪問3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_訪問3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_訪問3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_訪問3.Location = New System.Drawing.Point(379, 210)
        Me.lbl_訪問3.Name = "lbl_訪問3"
        Me.lbl_訪問3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_訪問3.Size = New System.Drawing.Size(39, 27)
        Me.lbl_訪問3.TabIndex = 920
        Me.lbl_訪問3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(315, 211)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(63, 25)
        Me.Label45.TabIndex = 919
        Me.Label45.Text = "訪問③"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_訪問2
        '
        Me.lbl_訪問2.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_訪問2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_訪問2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_訪問2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_訪問2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_訪問2.Location = New System.Drawing.Point(379, 184)
        Me.lbl_訪問2.Name = "lbl_訪問2"
        Me.lbl_訪問2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_訪問2.Size = New System.Drawing.Size(39, 27)
        Me.lbl_訪問2.TabIndex = 918
        Me.lbl_訪問2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(315, 185)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(63, 25)
        Me.Label49.TabIndex = 917
        Me.Label49.Text = "訪問②"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_訪問1
        '
        Me.lbl_訪問1.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_訪問1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_訪問1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_訪問1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_訪問1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_訪問1.Location = New System.Drawing.Point(379, 158)
        Me.lbl_訪問1.Name = "lbl_訪問1"
        Me.lbl_訪問1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_訪問1.Size = New System.Drawing.Size(39, 27)
        Me.lbl_訪問1.TabIndex = 916
        Me.lbl_訪問1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label53.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(315, 159)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(63, 25)
        Me.Label53.TabIndex = 915
        Me.Label53.Text = "訪問①"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_通所
        '
        Me.lbl_通所.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_通所.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_通所.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_通所.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_通所.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_通所.Location = New System.Drawing.Point(379, 132)
        Me.lbl_通所.Name = "lbl_通所"
        Me.lbl_通所.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_通所.Size = New System.Drawing.Size(39, 27)
        Me.lbl_通所.TabIndex = 914
        Me.lbl_通所.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.FromArgb(CType(CType(60, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(315, 132)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(63, 26)
        Me.Label55.TabIndex = 913
        Me.Label55.Text = "通　所"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_償還払い
        '
        Me.lbl_償還払い.AutoSize = True
        Me.lbl_償還払い.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbl_償還払い.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_償還払い.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_償還払い.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lbl_償還払い.Location = New System.Drawing.Point(303, 336)
        Me.lbl_償還払い.Name = "lbl_償還払い"
        Me.lbl_償還払い.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_償還払い.Size = New System.Drawing.Size(87, 16)
        Me.lbl_償還払い.TabIndex = 912
        Me.lbl_償還払い.Text = "（償還払い）"
        Me.lbl_償還払い.Visible = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(281, 223)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(24, 16)
        Me.Label17.TabIndex = 911
        Me.Label17.Text = "円"
        '
        'lbl_施術報告書交付料
        '
        Me.lbl_施術報告書交付料.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_施術報告書交付料.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術報告書交付料.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術報告書交付料.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術報告書交付料.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_施術報告書交付料.Location = New System.Drawing.Point(179, 216)
        Me.lbl_施術報告書交付料.Name = "lbl_施術報告書交付料"
        Me.lbl_施術報告書交付料.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術報告書交付料.Size = New System.Drawing.Size(100, 27)
        Me.lbl_施術報告書交付料.TabIndex = 910
        Me.lbl_施術報告書交付料.Text = "0"
        Me.lbl_施術報告書交付料.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.SteelBlue
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(35, 216)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(143, 27)
        Me.Label28.TabIndex = 909
        Me.Label28.Text = "施術報告書交付料"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(281, 335)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(24, 16)
        Me.Label21.TabIndex = 907
        Me.Label21.Text = "円"
        '
        'lbl_窓口負担額
        '
        Me.lbl_窓口負担額.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_窓口負担額.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_窓口負担額.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_窓口負担額.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_窓口負担額.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_窓口負担額.Location = New System.Drawing.Point(179, 328)
        Me.lbl_窓口負担額.Name = "lbl_窓口負担額"
        Me.lbl_窓口負担額.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_窓口負担額.Size = New System.Drawing.Size(100, 27)
        Me.lbl_窓口負担額.TabIndex = 906
        Me.lbl_窓口負担額.Text = "0"
        Me.lbl_窓口負担額.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.CadetBlue
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(35, 328)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(143, 27)
        Me.Label24.TabIndex = 905
        Me.Label24.Text = "窓口負担額"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(281, 307)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(24, 16)
        Me.Label19.TabIndex = 904
        Me.Label19.Text = "円"
        '
        'lbl_まる福負担額
        '
        Me.lbl_まる福負担額.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_まる福負担額.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_まる福負担額.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_まる福負担額.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_まる福負担額.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_まる福負担額.Location = New System.Drawing.Point(179, 300)
        Me.lbl_まる福負担額.Name = "lbl_まる福負担額"
        Me.lbl_まる福負担額.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_まる福負担額.Size = New System.Drawing.Size(100, 27)
        Me.lbl_まる福負担額.TabIndex = 903
        Me.lbl_まる福負担額.Text = "0"
        Me.lbl_まる福負担額.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.CadetBlue
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(35, 300)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(143, 27)
        Me.Label22.TabIndex = 902
        Me.Label22.Text = "福祉医療助成額"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(281, 279)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(24, 16)
        Me.Label26.TabIndex = 901
        Me.Label26.Text = "円"
        '
        'lbl_一部負担額
        '
        Me.lbl_一部負担額.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_一部負担額.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_一部負担額.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_一部負担額.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_一部負担額.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_一部負担額.Location = New System.Drawing.Point(179, 272)
        Me.lbl_一部負担額.Name = "lbl_一部負担額"
        Me.lbl_一部負担額.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_一部負担額.Size = New System.Drawing.Size(100, 27)
        Me.lbl_一部負担額.TabIndex = 900
        Me.lbl_一部負担額.Text = "0"
        Me.lbl_一部負担額.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_負担割合
        '
        Me.lbl_負担割合.BackColor = System.Drawing.Color.CadetBlue
        Me.lbl_負担割合.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_負担割合.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_負担割合.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_負担割合.ForeColor = System.Drawing.Color.White
        Me.lbl_負担割合.Location = New System.Drawing.Point(35, 272)
        Me.lbl_負担割合.Name = "lbl_負担割合"
        Me.lbl_負担割合.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_負担割合.Size = New System.Drawing.Size(143, 27)
        Me.lbl_負担割合.TabIndex = 899
        Me.lbl_負担割合.Text = "一部負担額 (3割)"
        Me.lbl_負担割合.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(281, 251)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(24, 16)
        Me.Label8.TabIndex = 898
        Me.Label8.Text = "円"
        '
        'lbl_合計金額
        '
        Me.lbl_合計金額.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_合計金額.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_合計金額.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_合計金額.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_合計金額.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_合計金額.Location = New System.Drawing.Point(179, 244)
        Me.lbl_合計金額.Name = "lbl_合計金額"
        Me.lbl_合計金額.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_合計金額.Size = New System.Drawing.Size(100, 27)
        Me.lbl_合計金額.TabIndex = 897
        Me.lbl_合計金額.Text = "0"
        Me.lbl_合計金額.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.SteelBlue
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(35, 244)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(143, 27)
        Me.Label10.TabIndex = 896
        Me.Label10.Text = "合計金額"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(281, 167)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(24, 16)
        Me.Label13.TabIndex = 895
        Me.Label13.Text = "円"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(281, 139)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(24, 16)
        Me.Label15.TabIndex = 894
        Me.Label15.Text = "円"
        '
        'lbl_往療金額
        '
        Me.lbl_往療金額.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_往療金額.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_往療金額.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_往療金額.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_往療金額.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_往療金額.Location = New System.Drawing.Point(179, 160)
        Me.lbl_往療金額.Name = "lbl_往療金額"
        Me.lbl_往療金額.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_往療金額.Size = New System.Drawing.Size(100, 27)
        Me.lbl_往療金額.TabIndex = 893
        Me.lbl_往療金額.Text = "0"
        Me.lbl_往療金額.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_施術金額
        '
        Me.lbl_施術金額.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_施術金額.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術金額.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術金額.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術金額.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_施術金額.Location = New System.Drawing.Point(179, 132)
        Me.lbl_施術金額.Name = "lbl_施術金額"
        Me.lbl_施術金額.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術金額.Size = New System.Drawing.Size(100, 27)
        Me.lbl_施術金額.TabIndex = 892
        Me.lbl_施術金額.Text = "0"
        Me.lbl_施術金額.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(155, 167)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(24, 16)
        Me.Label16.TabIndex = 891
        Me.Label16.Text = "回"
        '
        'lbl_往療回
        '
        Me.lbl_往療回.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_往療回.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_往療回.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_往療回.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_往療回.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_往療回.Location = New System.Drawing.Point(113, 160)
        Me.lbl_往療回.Name = "lbl_往療回"
        Me.lbl_往療回.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_往療回.Size = New System.Drawing.Size(40, 27)
        Me.lbl_往療回.TabIndex = 890
        Me.lbl_往療回.Text = "0"
        Me.lbl_往療回.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.SteelBlue
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(36, 132)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(76, 27)
        Me.Label18.TabIndex = 886
        Me.Label18.Text = "施術"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.SteelBlue
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(36, 160)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(76, 27)
        Me.Label20.TabIndex = 889
        Me.Label20.Text = "往療"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_施術回
        '
        Me.lbl_施術回.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_施術回.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術回.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術回.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術回.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_施術回.Location = New System.Drawing.Point(113, 132)
        Me.lbl_施術回.Name = "lbl_施術回"
        Me.lbl_施術回.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術回.Size = New System.Drawing.Size(40, 27)
        Me.lbl_施術回.TabIndex = 887
        Me.lbl_施術回.Text = "0"
        Me.lbl_施術回.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(155, 138)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(24, 16)
        Me.Label38.TabIndex = 888
        Me.Label38.Text = "回"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(16, 118)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(422, 251)
        Me.Label47.TabIndex = 908
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chk_福祉番号印字FLG
        '
        Me.Chk_福祉番号印字FLG.AutoSize = True
        Me.Chk_福祉番号印字FLG.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_福祉番号印字FLG.Checked = True
        Me.Chk_福祉番号印字FLG.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_福祉番号印字FLG.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_福祉番号印字FLG.Enabled = False
        Me.Chk_福祉番号印字FLG.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_福祉番号印字FLG.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_福祉番号印字FLG.Location = New System.Drawing.Point(567, 566)
        Me.Chk_福祉番号印字FLG.Name = "Chk_福祉番号印字FLG"
        Me.Chk_福祉番号印字FLG.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_福祉番号印字FLG.Size = New System.Drawing.Size(137, 20)
        Me.Chk_福祉番号印字FLG.TabIndex = 11
        Me.Chk_福祉番号印字FLG.Text = "福祉番号を印字"
        Me.Chk_福祉番号印字FLG.UseVisualStyleBackColor = False
        '
        '印刷シート
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 701)
        Me.Controls.Add(Me.Chk_福祉番号印字FLG)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.lbl_特地回)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.lbl_特地金額)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.lbl_訪問4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_訪問3)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.lbl_訪問2)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.lbl_訪問1)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.lbl_通所)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.lbl_償還払い)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.lbl_施術報告書交付料)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.lbl_窓口負担額)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.lbl_まる福負担額)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.lbl_一部負担額)
        Me.Controls.Add(Me.lbl_負担割合)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.lbl_合計金額)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.lbl_往療金額)
        Me.Controls.Add(Me.lbl_施術金額)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.lbl_往療回)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.lbl_施術回)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.Chk_まる福申請者名印字FLG)
        Me.Controls.Add(Me.Btn_様式用紙福)
        Me.Controls.Add(Me.chk_傷病名)
        Me.Controls.Add(Me.Btn_診断書)
        Me.Controls.Add(Me.Btn_同意書)
        Me.Controls.Add(Me.Btn_同意依頼状)
        Me.Controls.Add(Me.chk_医師名)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Btn_施術報告書)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Chk_申請者名印字FLG)
        Me.Controls.Add(Me.Chk_往療料詳細)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Btn_報告書)
        Me.Controls.Add(Me.Btn_印刷)
        Me.Controls.Add(Me.Btn_患者)
        Me.Controls.Add(Me.Btn_施術)
        Me.Controls.Add(Me.Btn_傷病)
        Me.Controls.Add(Me.Btn_保険証)
        Me.Controls.Add(Me.Btn_福祉医療)
        Me.Controls.Add(Me.Chk_領収日なし)
        Me.Controls.Add(Me.Btn_一部負担金明細書1日)
        Me.Controls.Add(Me.Btn_一部負担金明細書)
        Me.Controls.Add(Me.保険外名)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.備考)
        Me.Controls.Add(Me.rbtn_データ)
        Me.Controls.Add(Me.rbtn_施術)
        Me.Controls.Add(Me.rbtn_標準)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Btn_様式用紙)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.施術日)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Btn_領収書1日)
        Me.Controls.Add(Me.Btn_往療内訳表)
        Me.Controls.Add(Me.Btn_状態記入書)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.保険外料金)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Btn_領収書なし)
        Me.Controls.Add(Me.Btn_領収書)
        Me.Controls.Add(Me.lbl_施術別)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_保険種別)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.領収日)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.領収月)
        Me.Controls.Add(Me.領収年)
        Me.Controls.Add(Me.Btn_データ入力)
        Me.Controls.Add(Me.領収年号)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Btn_施術録表面)
        Me.Controls.Add(Me.Btn_レセプト)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Btn_施術録裏面)
        Me.Controls.Add(Me.Btn_全印刷)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.lbl_患者名)
        Me.Controls.Add(Me.lbl_患者ID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label41)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "印刷シート"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "印刷シート"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
