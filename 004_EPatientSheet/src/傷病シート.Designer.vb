Partial Class 傷病シート
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(傷病シート))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_患者ID = New System.Windows.Forms.Label()
        Me.lbl_患者名 = New System.Windows.Forms.Label()
        Me.lbl_保険種別 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.発病日 = New System.Windows.Forms.TextBox()
        Me.発病月 = New System.Windows.Forms.TextBox()
        Me.発病年 = New System.Windows.Forms.TextBox()
        Me.発病年号 = New System.Windows.Forms.ComboBox()
        Me._Label_5 = New System.Windows.Forms.Label()
        Me._Label_11 = New System.Windows.Forms.Label()
        Me._Label_12 = New System.Windows.Forms.Label()
        Me._Label_13 = New System.Windows.Forms.Label()
        Me.初療日 = New System.Windows.Forms.TextBox()
        Me.初療月 = New System.Windows.Forms.TextBox()
        Me.初療年 = New System.Windows.Forms.TextBox()
        Me.初療年号 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.傷病名 = New System.Windows.Forms.ComboBox()
        Me.lbl_往療理由 = New System.Windows.Forms.Label()
        Me.傷病名その他 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.主要症状 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.発病の原因 = New System.Windows.Forms.TextBox()
        Me.lbl_レセプト摘要 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.業務上外 = New System.Windows.Forms.ComboBox()
        Me._Label_69 = New System.Windows.Forms.Label()
        Me._Label_68 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.lbl_同意書区分 = New System.Windows.Forms.Label()
        Me.同意病院名 = New System.Windows.Forms.TextBox()
        Me.同意住所 = New System.Windows.Forms.TextBox()
        Me.同意フリガナ = New System.Windows.Forms.TextBox()
        Me.同意医師名 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.同意日 = New System.Windows.Forms.TextBox()
        Me.同意月 = New System.Windows.Forms.TextBox()
        Me.同意年 = New System.Windows.Forms.TextBox()
        Me.同意年号 = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.同意自日 = New System.Windows.Forms.TextBox()
        Me.同意自月 = New System.Windows.Forms.TextBox()
        Me.同意自年 = New System.Windows.Forms.TextBox()
        Me.同意自年号 = New System.Windows.Forms.ComboBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.同意至日 = New System.Windows.Forms.TextBox()
        Me.同意至月 = New System.Windows.Forms.TextBox()
        Me.同意至年 = New System.Windows.Forms.TextBox()
        Me.同意至年号 = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Opt_その他 = New System.Windows.Forms.RadioButton()
        Me.Opt_同意書 = New System.Windows.Forms.RadioButton()
        Me.Opt_診断書 = New System.Windows.Forms.RadioButton()
        Me.Btn_同意検索 = New System.Windows.Forms.Button()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_施術者名 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_施術別 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Chk_同意期間指定 = New System.Windows.Forms.CheckBox()
        Me.レセプト摘要 = New System.Windows.Forms.TextBox()
        Me.chk_同意傷病名 = New System.Windows.Forms.CheckBox()
        Me.Btn_報告書 = New System.Windows.Forms.Button()
        Me.Btn_印刷 = New System.Windows.Forms.Button()
        Me.Btn_患者 = New System.Windows.Forms.Button()
        Me.Btn_施術 = New System.Windows.Forms.Button()
        Me.Btn_傷病 = New System.Windows.Forms.Button()
        Me.Btn_保険証 = New System.Windows.Forms.Button()
        Me.経過等2 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.施術録備考 = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.経過等1 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.症状 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.既往症 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbl_同意期間指定 = New System.Windows.Forms.Label()
        Me.紹介状 = New System.Windows.Forms.TextBox()
        Me.lbl_紹介状 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.紹介年号 = New System.Windows.Forms.ComboBox()
        Me.紹介年 = New System.Windows.Forms.TextBox()
        Me.紹介月 = New System.Windows.Forms.TextBox()
        Me.紹介日 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.lbl_依頼書症状 = New System.Windows.Forms.Label()
        Me.依頼書症状 = New System.Windows.Forms.TextBox()
        Me.lbl_依頼書施術内容 = New System.Windows.Forms.Label()
        Me.依頼書施術内容 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.業務上その他 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.傷病名付記 = New System.Windows.Forms.TextBox()
        Me.ToolStrip見出.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Label2.TabIndex = 332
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
        Me.Label1.TabIndex = 331
        Me.Label1.Text = "患者ID"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.lbl_患者ID.TabIndex = 422
        Me.lbl_患者ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.lbl_患者名.TabIndex = 423
        Me.lbl_患者名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lbl_保険種別.TabIndex = 424
        Me.lbl_保険種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.Label3.TabIndex = 425
        Me.Label3.Text = "保険種別"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '発病日
        '
        Me.発病日.AcceptsReturn = True
        Me.発病日.BackColor = System.Drawing.SystemColors.Window
        Me.発病日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.発病日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.発病日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.発病日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.発病日.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.発病日.Location = New System.Drawing.Point(349, 115)
        Me.発病日.MaxLength = 0
        Me.発病日.Name = "発病日"
        Me.発病日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.発病日.Size = New System.Drawing.Size(43, 27)
        Me.発病日.TabIndex = 3
        Me.発病日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '発病月
        '
        Me.発病月.AcceptsReturn = True
        Me.発病月.BackColor = System.Drawing.SystemColors.Window
        Me.発病月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.発病月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.発病月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.発病月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.発病月.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.発病月.Location = New System.Drawing.Point(278, 115)
        Me.発病月.MaxLength = 0
        Me.発病月.Name = "発病月"
        Me.発病月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.発病月.Size = New System.Drawing.Size(43, 27)
        Me.発病月.TabIndex = 2
        Me.発病月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '発病年
        '
        Me.発病年.AcceptsReturn = True
        Me.発病年.BackColor = System.Drawing.SystemColors.Window
        Me.発病年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.発病年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.発病年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.発病年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.発病年.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.発病年.Location = New System.Drawing.Point(207, 115)
        Me.発病年.MaxLength = 0
        Me.発病年.Name = "発病年"
        Me.発病年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.発病年.Size = New System.Drawing.Size(43, 27)
        Me.発病年.TabIndex = 1
        Me.発病年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '発病年号
        '
        Me.発病年号.BackColor = System.Drawing.SystemColors.Window
        Me.発病年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.発病年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.発病年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.発病年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.発病年号.Items.AddRange(New Object() {"不明", "不詳"})
        Me.発病年号.Location = New System.Drawing.Point(139, 115)
        Me.発病年号.Name = "発病年号"
        Me.発病年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.発病年号.Size = New System.Drawing.Size(67, 27)
        Me.発病年号.TabIndex = 0
        '
        '_Label_5
        '
        Me._Label_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_5.ForeColor = System.Drawing.Color.White
        Me._Label_5.Location = New System.Drawing.Point(17, 115)
        Me._Label_5.Name = "_Label_5"
        Me._Label_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_5.Size = New System.Drawing.Size(121, 27)
        Me._Label_5.TabIndex = 430
        Me._Label_5.Text = "発病年月日"
        Me._Label_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '_Label_11
        '
        Me._Label_11.AutoSize = True
        Me._Label_11.BackColor = System.Drawing.SystemColors.Control
        Me._Label_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_11.Location = New System.Drawing.Point(252, 122)
        Me._Label_11.Name = "_Label_11"
        Me._Label_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_11.Size = New System.Drawing.Size(24, 16)
        Me._Label_11.TabIndex = 431
        Me._Label_11.Text = "年"
        '
        '_Label_12
        '
        Me._Label_12.AutoSize = True
        Me._Label_12.BackColor = System.Drawing.SystemColors.Control
        Me._Label_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_12.Location = New System.Drawing.Point(323, 122)
        Me._Label_12.Name = "_Label_12"
        Me._Label_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_12.Size = New System.Drawing.Size(24, 16)
        Me._Label_12.TabIndex = 432
        Me._Label_12.Text = "月"
        '
        '_Label_13
        '
        Me._Label_13.AutoSize = True
        Me._Label_13.BackColor = System.Drawing.SystemColors.Control
        Me._Label_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._Label_13.Location = New System.Drawing.Point(394, 122)
        Me._Label_13.Name = "_Label_13"
        Me._Label_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_13.Size = New System.Drawing.Size(24, 16)
        Me._Label_13.TabIndex = 433
        Me._Label_13.Text = "日"
        '
        '初療日
        '
        Me.初療日.AcceptsReturn = True
        Me.初療日.BackColor = System.Drawing.SystemColors.Window
        Me.初療日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.初療日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.初療日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.初療日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.初療日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.初療日.Location = New System.Drawing.Point(349, 143)
        Me.初療日.MaxLength = 2
        Me.初療日.Name = "初療日"
        Me.初療日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.初療日.Size = New System.Drawing.Size(43, 27)
        Me.初療日.TabIndex = 7
        Me.初療日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '初療月
        '
        Me.初療月.AcceptsReturn = True
        Me.初療月.BackColor = System.Drawing.SystemColors.Window
        Me.初療月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.初療月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.初療月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.初療月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.初療月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.初療月.Location = New System.Drawing.Point(278, 143)
        Me.初療月.MaxLength = 2
        Me.初療月.Name = "初療月"
        Me.初療月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.初療月.Size = New System.Drawing.Size(43, 27)
        Me.初療月.TabIndex = 6
        Me.初療月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '初療年
        '
        Me.初療年.AcceptsReturn = True
        Me.初療年.BackColor = System.Drawing.SystemColors.Window
        Me.初療年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.初療年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.初療年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.初療年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.初療年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.初療年.Location = New System.Drawing.Point(207, 143)
        Me.初療年.MaxLength = 2
        Me.初療年.Name = "初療年"
        Me.初療年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.初療年.Size = New System.Drawing.Size(43, 27)
        Me.初療年.TabIndex = 5
        Me.初療年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '初療年号
        '
        Me.初療年号.BackColor = System.Drawing.SystemColors.Window
        Me.初療年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.初療年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.初療年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.初療年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.初療年号.Location = New System.Drawing.Point(139, 143)
        Me.初療年号.Name = "初療年号"
        Me.初療年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.初療年号.Size = New System.Drawing.Size(67, 27)
        Me.初療年号.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(17, 143)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(121, 27)
        Me.Label4.TabIndex = 438
        Me.Label4.Text = "初療年月日"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(252, 150)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(24, 16)
        Me.Label5.TabIndex = 439
        Me.Label5.Text = "年"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(323, 150)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(24, 16)
        Me.Label6.TabIndex = 440
        Me.Label6.Text = "月"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(394, 150)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(24, 16)
        Me.Label7.TabIndex = 441
        Me.Label7.Text = "日"
        '
        '傷病名
        '
        Me.傷病名.BackColor = System.Drawing.SystemColors.Window
        Me.傷病名.Cursor = System.Windows.Forms.Cursors.Default
        Me.傷病名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.傷病名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.傷病名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.傷病名.Location = New System.Drawing.Point(139, 181)
        Me.傷病名.Name = "傷病名"
        Me.傷病名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.傷病名.Size = New System.Drawing.Size(392, 27)
        Me.傷病名.TabIndex = 8
        '
        'lbl_往療理由
        '
        Me.lbl_往療理由.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_往療理由.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_往療理由.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_往療理由.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_往療理由.ForeColor = System.Drawing.Color.White
        Me.lbl_往療理由.Location = New System.Drawing.Point(17, 181)
        Me.lbl_往療理由.Name = "lbl_往療理由"
        Me.lbl_往療理由.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_往療理由.Size = New System.Drawing.Size(121, 27)
        Me.lbl_往療理由.TabIndex = 443
        Me.lbl_往療理由.Text = "傷病名"
        Me.lbl_往療理由.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '傷病名その他
        '
        Me.傷病名その他.AcceptsReturn = True
        Me.傷病名その他.BackColor = System.Drawing.SystemColors.Window
        Me.傷病名その他.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.傷病名その他.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.傷病名その他.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.傷病名その他.ForeColor = System.Drawing.SystemColors.WindowText
        Me.傷病名その他.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.傷病名その他.Location = New System.Drawing.Point(139, 209)
        Me.傷病名その他.MaxLength = 0
        Me.傷病名その他.Name = "傷病名その他"
        Me.傷病名その他.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.傷病名その他.Size = New System.Drawing.Size(304, 26)
        Me.傷病名その他.TabIndex = 9
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(17, 209)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(121, 26)
        Me.Label8.TabIndex = 445
        Me.Label8.Text = "その他"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(46, 258)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(92, 43)
        Me.Label10.TabIndex = 449
        Me.Label10.Text = "主要症状"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '主要症状
        '
        Me.主要症状.AcceptsReturn = True
        Me.主要症状.BackColor = System.Drawing.SystemColors.Window
        Me.主要症状.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.主要症状.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.主要症状.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.主要症状.ForeColor = System.Drawing.SystemColors.WindowText
        Me.主要症状.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.主要症状.Location = New System.Drawing.Point(139, 258)
        Me.主要症状.MaxLength = 0
        Me.主要症状.Multiline = True
        Me.主要症状.Name = "主要症状"
        Me.主要症状.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.主要症状.Size = New System.Drawing.Size(392, 43)
        Me.主要症状.TabIndex = 11
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(46, 330)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(92, 43)
        Me.Label11.TabIndex = 451
        Me.Label11.Text = "発病の原因" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "その経過"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '発病の原因
        '
        Me.発病の原因.AcceptsReturn = True
        Me.発病の原因.BackColor = System.Drawing.SystemColors.Window
        Me.発病の原因.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.発病の原因.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.発病の原因.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.発病の原因.ForeColor = System.Drawing.SystemColors.WindowText
        Me.発病の原因.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.発病の原因.Location = New System.Drawing.Point(139, 330)
        Me.発病の原因.MaxLength = 0
        Me.発病の原因.Multiline = True
        Me.発病の原因.Name = "発病の原因"
        Me.発病の原因.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.発病の原因.Size = New System.Drawing.Size(392, 43)
        Me.発病の原因.TabIndex = 14
        '
        'lbl_レセプト摘要
        '
        Me.lbl_レセプト摘要.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_レセプト摘要.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_レセプト摘要.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_レセプト摘要.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_レセプト摘要.ForeColor = System.Drawing.Color.White
        Me.lbl_レセプト摘要.Location = New System.Drawing.Point(46, 374)
        Me.lbl_レセプト摘要.Name = "lbl_レセプト摘要"
        Me.lbl_レセプト摘要.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_レセプト摘要.Size = New System.Drawing.Size(92, 84)
        Me.lbl_レセプト摘要.TabIndex = 453
        Me.lbl_レセプト摘要.Text = "レセプト" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "摘要欄"
        Me.lbl_レセプト摘要.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(46, 302)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(92, 27)
        Me.Label13.TabIndex = 454
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '業務上外
        '
        Me.業務上外.BackColor = System.Drawing.SystemColors.Window
        Me.業務上外.Cursor = System.Windows.Forms.Cursors.Default
        Me.業務上外.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.業務上外.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.業務上外.ForeColor = System.Drawing.SystemColors.WindowText
        Me.業務上外.Items.AddRange(New Object() {"その他", "業務上", "第三者行為"})
        Me.業務上外.Location = New System.Drawing.Point(139, 302)
        Me.業務上外.Name = "業務上外"
        Me.業務上外.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.業務上外.Size = New System.Drawing.Size(132, 27)
        Me.業務上外.TabIndex = 12
        '
        '_Label_69
        '
        Me._Label_69.AutoSize = True
        Me._Label_69.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_69.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_69.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_69.ForeColor = System.Drawing.Color.White
        Me._Label_69.Location = New System.Drawing.Point(56, 316)
        Me._Label_69.Name = "_Label_69"
        Me._Label_69.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_69.Size = New System.Drawing.Size(77, 12)
        Me._Label_69.TabIndex = 457
        Me._Label_69.Text = "第三者の有無"
        Me._Label_69.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_Label_68
        '
        Me._Label_68.AutoSize = True
        Me._Label_68.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_68.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_68.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_68.ForeColor = System.Drawing.Color.White
        Me._Label_68.Location = New System.Drawing.Point(66, 303)
        Me._Label_68.Name = "_Label_68"
        Me._Label_68.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_68.Size = New System.Drawing.Size(59, 12)
        Me._Label_68.TabIndex = 456
        Me._Label_68.Text = "業務上・外"
        Me._Label_68.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(17, 258)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(28, 200)
        Me.Label14.TabIndex = 458
        Me.Label14.Text = "レ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "セ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "プ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ト"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_同意書区分
        '
        Me.lbl_同意書区分.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl_同意書区分.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_同意書区分.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_同意書区分.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_同意書区分.ForeColor = System.Drawing.Color.White
        Me.lbl_同意書区分.Location = New System.Drawing.Point(544, 143)
        Me.lbl_同意書区分.Name = "lbl_同意書区分"
        Me.lbl_同意書区分.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_同意書区分.Size = New System.Drawing.Size(121, 27)
        Me.lbl_同意書区分.TabIndex = 472
        Me.lbl_同意書区分.Text = "同意書区分"
        Me.lbl_同意書区分.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '同意病院名
        '
        Me.同意病院名.AcceptsReturn = True
        Me.同意病院名.BackColor = System.Drawing.SystemColors.Window
        Me.同意病院名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意病院名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意病院名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意病院名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意病院名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.同意病院名.Location = New System.Drawing.Point(666, 235)
        Me.同意病院名.MaxLength = 0
        Me.同意病院名.Multiline = True
        Me.同意病院名.Name = "同意病院名"
        Me.同意病院名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意病院名.Size = New System.Drawing.Size(324, 43)
        Me.同意病院名.TabIndex = 27
        '
        '同意住所
        '
        Me.同意住所.AcceptsReturn = True
        Me.同意住所.BackColor = System.Drawing.SystemColors.Window
        Me.同意住所.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意住所.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意住所.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.同意住所.Location = New System.Drawing.Point(666, 279)
        Me.同意住所.MaxLength = 0
        Me.同意住所.Multiline = True
        Me.同意住所.Name = "同意住所"
        Me.同意住所.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意住所.Size = New System.Drawing.Size(324, 62)
        Me.同意住所.TabIndex = 28
        '
        '同意フリガナ
        '
        Me.同意フリガナ.AcceptsReturn = True
        Me.同意フリガナ.BackColor = System.Drawing.SystemColors.Window
        Me.同意フリガナ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意フリガナ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意フリガナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意フリガナ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意フリガナ.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.同意フリガナ.Location = New System.Drawing.Point(666, 208)
        Me.同意フリガナ.MaxLength = 0
        Me.同意フリガナ.Name = "同意フリガナ"
        Me.同意フリガナ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意フリガナ.Size = New System.Drawing.Size(207, 26)
        Me.同意フリガナ.TabIndex = 26
        '
        '同意医師名
        '
        Me.同意医師名.AcceptsReturn = True
        Me.同意医師名.BackColor = System.Drawing.SystemColors.Window
        Me.同意医師名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意医師名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意医師名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意医師名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意医師名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.同意医師名.Location = New System.Drawing.Point(666, 181)
        Me.同意医師名.MaxLength = 0
        Me.同意医師名.Name = "同意医師名"
        Me.同意医師名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意医師名.Size = New System.Drawing.Size(207, 26)
        Me.同意医師名.TabIndex = 24
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(573, 235)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(92, 43)
        Me.Label21.TabIndex = 482
        Me.Label21.Text = "病院名"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(573, 279)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(92, 62)
        Me.Label22.TabIndex = 481
        Me.Label22.Text = "住所"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(573, 208)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(92, 26)
        Me.Label24.TabIndex = 479
        Me.Label24.Text = "フリガナ"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(573, 181)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(92, 26)
        Me.Label25.TabIndex = 478
        Me.Label25.Text = "医師名"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(544, 181)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(28, 160)
        Me.Label26.TabIndex = 483
        Me.Label26.Text = "同" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '同意日
        '
        Me.同意日.AcceptsReturn = True
        Me.同意日.BackColor = System.Drawing.SystemColors.Window
        Me.同意日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意日.Location = New System.Drawing.Point(871, 353)
        Me.同意日.MaxLength = 2
        Me.同意日.Name = "同意日"
        Me.同意日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意日.Size = New System.Drawing.Size(40, 27)
        Me.同意日.TabIndex = 32
        Me.同意日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意月
        '
        Me.同意月.AcceptsReturn = True
        Me.同意月.BackColor = System.Drawing.SystemColors.Window
        Me.同意月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意月.Location = New System.Drawing.Point(802, 353)
        Me.同意月.MaxLength = 2
        Me.同意月.Name = "同意月"
        Me.同意月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意月.Size = New System.Drawing.Size(40, 27)
        Me.同意月.TabIndex = 31
        Me.同意月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意年
        '
        Me.同意年.AcceptsReturn = True
        Me.同意年.BackColor = System.Drawing.SystemColors.Window
        Me.同意年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意年.Location = New System.Drawing.Point(734, 353)
        Me.同意年.MaxLength = 2
        Me.同意年.Name = "同意年"
        Me.同意年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意年.Size = New System.Drawing.Size(40, 27)
        Me.同意年.TabIndex = 30
        Me.同意年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意年号
        '
        Me.同意年号.BackColor = System.Drawing.SystemColors.Window
        Me.同意年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.同意年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.同意年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意年号.Location = New System.Drawing.Point(666, 353)
        Me.同意年号.Name = "同意年号"
        Me.同意年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意年号.Size = New System.Drawing.Size(67, 27)
        Me.同意年号.TabIndex = 29
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(776, 361)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(24, 16)
        Me.Label27.TabIndex = 488
        Me.Label27.Text = "年"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(844, 361)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(24, 16)
        Me.Label28.TabIndex = 489
        Me.Label28.Text = "月"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(913, 361)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(24, 16)
        Me.Label29.TabIndex = 490
        Me.Label29.Text = "日"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(544, 353)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(121, 27)
        Me.Label30.TabIndex = 491
        Me.Label30.Text = "同意年月日"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(544, 381)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(121, 54)
        Me.Label31.TabIndex = 499
        Me.Label31.Text = " 要加療期間"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '同意自日
        '
        Me.同意自日.AcceptsReturn = True
        Me.同意自日.BackColor = System.Drawing.SystemColors.Window
        Me.同意自日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意自日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意自日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意自日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意自日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意自日.Location = New System.Drawing.Point(871, 381)
        Me.同意自日.MaxLength = 2
        Me.同意自日.Name = "同意自日"
        Me.同意自日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意自日.Size = New System.Drawing.Size(40, 27)
        Me.同意自日.TabIndex = 36
        Me.同意自日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意自月
        '
        Me.同意自月.AcceptsReturn = True
        Me.同意自月.BackColor = System.Drawing.SystemColors.Window
        Me.同意自月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意自月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意自月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意自月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意自月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意自月.Location = New System.Drawing.Point(802, 381)
        Me.同意自月.MaxLength = 2
        Me.同意自月.Name = "同意自月"
        Me.同意自月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意自月.Size = New System.Drawing.Size(40, 27)
        Me.同意自月.TabIndex = 35
        Me.同意自月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意自年
        '
        Me.同意自年.AcceptsReturn = True
        Me.同意自年.BackColor = System.Drawing.SystemColors.Window
        Me.同意自年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意自年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意自年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意自年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意自年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意自年.Location = New System.Drawing.Point(734, 381)
        Me.同意自年.MaxLength = 2
        Me.同意自年.Name = "同意自年"
        Me.同意自年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意自年.Size = New System.Drawing.Size(40, 27)
        Me.同意自年.TabIndex = 34
        Me.同意自年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意自年号
        '
        Me.同意自年号.BackColor = System.Drawing.SystemColors.Window
        Me.同意自年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.同意自年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.同意自年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意自年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意自年号.Location = New System.Drawing.Point(666, 381)
        Me.同意自年号.Name = "同意自年号"
        Me.同意自年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意自年号.Size = New System.Drawing.Size(67, 27)
        Me.同意自年号.TabIndex = 33
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(776, 389)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(24, 16)
        Me.Label32.TabIndex = 496
        Me.Label32.Text = "年"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(844, 389)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(24, 16)
        Me.Label33.TabIndex = 497
        Me.Label33.Text = "月"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(913, 389)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(24, 16)
        Me.Label34.TabIndex = 498
        Me.Label34.Text = "日"
        '
        '同意至日
        '
        Me.同意至日.AcceptsReturn = True
        Me.同意至日.BackColor = System.Drawing.SystemColors.Window
        Me.同意至日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意至日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意至日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意至日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意至日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意至日.Location = New System.Drawing.Point(871, 409)
        Me.同意至日.MaxLength = 2
        Me.同意至日.Name = "同意至日"
        Me.同意至日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意至日.Size = New System.Drawing.Size(40, 27)
        Me.同意至日.TabIndex = 40
        Me.同意至日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意至月
        '
        Me.同意至月.AcceptsReturn = True
        Me.同意至月.BackColor = System.Drawing.SystemColors.Window
        Me.同意至月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意至月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意至月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意至月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意至月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意至月.Location = New System.Drawing.Point(802, 409)
        Me.同意至月.MaxLength = 2
        Me.同意至月.Name = "同意至月"
        Me.同意至月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意至月.Size = New System.Drawing.Size(40, 27)
        Me.同意至月.TabIndex = 39
        Me.同意至月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意至年
        '
        Me.同意至年.AcceptsReturn = True
        Me.同意至年.BackColor = System.Drawing.SystemColors.Window
        Me.同意至年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.同意至年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.同意至年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意至年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意至年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.同意至年.Location = New System.Drawing.Point(734, 409)
        Me.同意至年.MaxLength = 2
        Me.同意至年.Name = "同意至年"
        Me.同意至年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意至年.Size = New System.Drawing.Size(40, 27)
        Me.同意至年.TabIndex = 38
        Me.同意至年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '同意至年号
        '
        Me.同意至年号.BackColor = System.Drawing.SystemColors.Window
        Me.同意至年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.同意至年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.同意至年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.同意至年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.同意至年号.Location = New System.Drawing.Point(666, 409)
        Me.同意至年号.Name = "同意至年号"
        Me.同意至年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.同意至年号.Size = New System.Drawing.Size(67, 27)
        Me.同意至年号.TabIndex = 37
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(776, 417)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(24, 16)
        Me.Label35.TabIndex = 504
        Me.Label35.Text = "年"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(844, 417)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(24, 16)
        Me.Label36.TabIndex = 505
        Me.Label36.Text = "月"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(913, 417)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(24, 16)
        Me.Label37.TabIndex = 506
        Me.Label37.Text = "日"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(637, 386)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(24, 16)
        Me.Label38.TabIndex = 507
        Me.Label38.Text = "自"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(637, 414)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(24, 16)
        Me.Label39.TabIndex = 508
        Me.Label39.Text = "至"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Opt_その他
        '
        Me.Opt_その他.AutoSize = True
        Me.Opt_その他.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_その他.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_その他.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_その他.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_その他.Location = New System.Drawing.Point(846, 145)
        Me.Opt_その他.Name = "Opt_その他"
        Me.Opt_その他.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_その他.Size = New System.Drawing.Size(76, 21)
        Me.Opt_その他.TabIndex = 23
        Me.Opt_その他.Text = "その他"
        Me.Opt_その他.UseVisualStyleBackColor = False
        '
        'Opt_同意書
        '
        Me.Opt_同意書.AutoSize = True
        Me.Opt_同意書.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_同意書.Checked = True
        Me.Opt_同意書.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_同意書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_同意書.ForeColor = System.Drawing.Color.MediumBlue
        Me.Opt_同意書.Location = New System.Drawing.Point(674, 145)
        Me.Opt_同意書.Name = "Opt_同意書"
        Me.Opt_同意書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_同意書.Size = New System.Drawing.Size(77, 21)
        Me.Opt_同意書.TabIndex = 21
        Me.Opt_同意書.TabStop = True
        Me.Opt_同意書.Text = "同意書"
        Me.Opt_同意書.UseVisualStyleBackColor = False
        '
        'Opt_診断書
        '
        Me.Opt_診断書.AutoSize = True
        Me.Opt_診断書.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_診断書.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_診断書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_診断書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_診断書.Location = New System.Drawing.Point(759, 145)
        Me.Opt_診断書.Name = "Opt_診断書"
        Me.Opt_診断書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_診断書.Size = New System.Drawing.Size(77, 21)
        Me.Opt_診断書.TabIndex = 22
        Me.Opt_診断書.Text = "診断書"
        Me.Opt_診断書.UseVisualStyleBackColor = False
        '
        'Btn_同意検索
        '
        Me.Btn_同意検索.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_同意検索.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_同意検索.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_同意検索.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_同意検索.Image = CType(resources.GetObject("Btn_同意検索.Image"), System.Drawing.Image)
        Me.Btn_同意検索.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_同意検索.Location = New System.Drawing.Point(881, 181)
        Me.Btn_同意検索.Name = "Btn_同意検索"
        Me.Btn_同意検索.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_同意検索.Size = New System.Drawing.Size(109, 37)
        Me.Btn_同意検索.TabIndex = 25
        Me.Btn_同意検索.TabStop = False
        Me.Btn_同意検索.Text = "検索 （F1）"
        Me.Btn_同意検索.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_同意検索.UseVisualStyleBackColor = False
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
        Me.ToolStrip見出.TabIndex = 53
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(143, 37)
        Me.ToolStripLabel1.Text = "傷病シート"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_当月度
        '
        Me.lbl_当月度.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_当月度.ForeColor = System.Drawing.Color.White
        Me.lbl_当月度.Name = "lbl_当月度"
        Me.lbl_当月度.Size = New System.Drawing.Size(128, 37)
        Me.lbl_当月度.Text = "[ 88月度 ]"
        Me.lbl_当月度.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_施術者名
        '
        Me.lbl_施術者名.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lbl_施術者名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術者名.ForeColor = System.Drawing.Color.White
        Me.lbl_施術者名.Name = "lbl_施術者名"
        Me.lbl_施術者名.Size = New System.Drawing.Size(120, 37)
        Me.lbl_施術者名.Text = "施術者名"
        '
        'lbl_施術別
        '
        Me.lbl_施術別.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_施術別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術別.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_施術別.Location = New System.Drawing.Point(392, 77)
        Me.lbl_施術別.Name = "lbl_施術別"
        Me.lbl_施術別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術別.Size = New System.Drawing.Size(51, 26)
        Me.lbl_施術別.TabIndex = 554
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
        Me.Label59.Size = New System.Drawing.Size(70, 26)
        Me.Label59.TabIndex = 553
        Me.Label59.Text = "施術別"
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Chk_同意期間指定
        '
        Me.Chk_同意期間指定.AutoSize = True
        Me.Chk_同意期間指定.BackColor = System.Drawing.SystemColors.Control
        Me.Chk_同意期間指定.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Chk_同意期間指定.Cursor = System.Windows.Forms.Cursors.Default
        Me.Chk_同意期間指定.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_同意期間指定.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_同意期間指定.Location = New System.Drawing.Point(936, 351)
        Me.Chk_同意期間指定.Name = "Chk_同意期間指定"
        Me.Chk_同意期間指定.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chk_同意期間指定.Size = New System.Drawing.Size(68, 98)
        Me.Chk_同意期間指定.TabIndex = 41
        Me.Chk_同意期間指定.Text = " 　　　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 　　　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 　　　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 　　　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 　　　"
        Me.Chk_同意期間指定.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Chk_同意期間指定.UseVisualStyleBackColor = False
        '
        'レセプト摘要
        '
        Me.レセプト摘要.BackColor = System.Drawing.SystemColors.Window
        Me.レセプト摘要.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.レセプト摘要.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.レセプト摘要.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.レセプト摘要.ForeColor = System.Drawing.SystemColors.WindowText
        Me.レセプト摘要.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.レセプト摘要.Location = New System.Drawing.Point(139, 374)
        Me.レセプト摘要.MaxLength = 0
        Me.レセプト摘要.Multiline = True
        Me.レセプト摘要.Name = "レセプト摘要"
        Me.レセプト摘要.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.レセプト摘要.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.レセプト摘要.Size = New System.Drawing.Size(392, 84)
        Me.レセプト摘要.TabIndex = 15
        '
        'chk_同意傷病名
        '
        Me.chk_同意傷病名.AutoSize = True
        Me.chk_同意傷病名.BackColor = System.Drawing.SystemColors.Control
        Me.chk_同意傷病名.Cursor = System.Windows.Forms.Cursors.Default
        Me.chk_同意傷病名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_同意傷病名.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chk_同意傷病名.Location = New System.Drawing.Point(141, 238)
        Me.chk_同意傷病名.Name = "chk_同意傷病名"
        Me.chk_同意傷病名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chk_同意傷病名.Size = New System.Drawing.Size(370, 19)
        Me.chk_同意傷病名.TabIndex = 10
        Me.chk_同意傷病名.Text = "（レセプト同意欄）傷病名を「上記傷病名に同じ」 にする"
        Me.chk_同意傷病名.UseVisualStyleBackColor = False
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
        Me.Btn_報告書.TabIndex = 50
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
        Me.Btn_印刷.TabIndex = 52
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
        Me.Btn_患者.TabIndex = 47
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
        Me.Btn_施術.TabIndex = 51
        Me.Btn_施術.TabStop = False
        Me.Btn_施術.Text = "施 術" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F9"
        Me.Btn_施術.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_施術.UseVisualStyleBackColor = False
        '
        'Btn_傷病
        '
        Me.Btn_傷病.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_傷病.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_傷病.Enabled = False
        Me.Btn_傷病.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_傷病.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_傷病.Image = CType(resources.GetObject("Btn_傷病.Image"), System.Drawing.Image)
        Me.Btn_傷病.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_傷病.Location = New System.Drawing.Point(562, 41)
        Me.Btn_傷病.Name = "Btn_傷病"
        Me.Btn_傷病.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_傷病.Size = New System.Drawing.Size(87, 53)
        Me.Btn_傷病.TabIndex = 48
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
        Me.Btn_保険証.TabIndex = 49
        Me.Btn_保険証.TabStop = False
        Me.Btn_保険証.Text = "保険証" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F7"
        Me.Btn_保険証.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_保険証.UseVisualStyleBackColor = False
        '
        '経過等2
        '
        Me.経過等2.AcceptsReturn = True
        Me.経過等2.BackColor = System.Drawing.SystemColors.Window
        Me.経過等2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.経過等2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.経過等2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.経過等2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.経過等2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.経過等2.Location = New System.Drawing.Point(139, 601)
        Me.経過等2.MaxLength = 0
        Me.経過等2.Multiline = True
        Me.経過等2.Name = "経過等2"
        Me.経過等2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.経過等2.Size = New System.Drawing.Size(392, 43)
        Me.経過等2.TabIndex = 19
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(17, 471)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(28, 217)
        Me.Label19.TabIndex = 577
        Me.Label19.Text = "施" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "術" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "録"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        '施術録備考
        '
        Me.施術録備考.AcceptsReturn = True
        Me.施術録備考.BackColor = System.Drawing.SystemColors.Window
        Me.施術録備考.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術録備考.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術録備考.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術録備考.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術録備考.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術録備考.Location = New System.Drawing.Point(139, 645)
        Me.施術録備考.MaxLength = 0
        Me.施術録備考.Multiline = True
        Me.施術録備考.Name = "施術録備考"
        Me.施術録備考.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術録備考.Size = New System.Drawing.Size(392, 43)
        Me.施術録備考.TabIndex = 20
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(46, 645)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(92, 43)
        Me.Label18.TabIndex = 576
        Me.Label18.Text = "施術録備考"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(46, 559)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(92, 85)
        Me.Label17.TabIndex = 575
        Me.Label17.Text = "経過等"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '経過等1
        '
        Me.経過等1.AcceptsReturn = True
        Me.経過等1.BackColor = System.Drawing.SystemColors.Window
        Me.経過等1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.経過等1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.経過等1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.経過等1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.経過等1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.経過等1.Location = New System.Drawing.Point(139, 559)
        Me.経過等1.MaxLength = 0
        Me.経過等1.Multiline = True
        Me.経過等1.Name = "経過等1"
        Me.経過等1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.経過等1.Size = New System.Drawing.Size(392, 43)
        Me.経過等1.TabIndex = 18
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(46, 515)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(92, 43)
        Me.Label16.TabIndex = 574
        Me.Label16.Text = "施術開始" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "当日の現症"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '症状
        '
        Me.症状.AcceptsReturn = True
        Me.症状.BackColor = System.Drawing.SystemColors.Window
        Me.症状.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.症状.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.症状.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.症状.ForeColor = System.Drawing.SystemColors.WindowText
        Me.症状.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.症状.Location = New System.Drawing.Point(139, 515)
        Me.症状.MaxLength = 0
        Me.症状.Multiline = True
        Me.症状.Name = "症状"
        Me.症状.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.症状.Size = New System.Drawing.Size(392, 43)
        Me.症状.TabIndex = 17
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(46, 471)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(92, 43)
        Me.Label15.TabIndex = 573
        Me.Label15.Text = "既往症"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '既往症
        '
        Me.既往症.AcceptsReturn = True
        Me.既往症.BackColor = System.Drawing.SystemColors.Window
        Me.既往症.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.既往症.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.既往症.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.既往症.ForeColor = System.Drawing.SystemColors.WindowText
        Me.既往症.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.既往症.Location = New System.Drawing.Point(139, 471)
        Me.既往症.MaxLength = 0
        Me.既往症.Multiline = True
        Me.既往症.Name = "既往症"
        Me.既往症.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.既往症.Size = New System.Drawing.Size(392, 43)
        Me.既往症.TabIndex = 16
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(50, 409)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(87, 48)
        Me.Label12.TabIndex = 583
        Me.Label12.Text = "Ctrl+Enter=改行" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F4=項目拡大" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "★★=レセのみ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "■■=福祉のみ"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lbl_同意期間指定
        '
        Me.lbl_同意期間指定.AutoSize = True
        Me.lbl_同意期間指定.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_同意期間指定.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_同意期間指定.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_同意期間指定.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_同意期間指定.Location = New System.Drawing.Point(943, 372)
        Me.lbl_同意期間指定.Name = "lbl_同意期間指定"
        Me.lbl_同意期間指定.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_同意期間指定.Size = New System.Drawing.Size(56, 64)
        Me.lbl_同意期間指定.TabIndex = 597
        Me.lbl_同意期間指定.Text = "医師に" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "よる同" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意期間" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の指定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lbl_同意期間指定.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '紹介状
        '
        Me.紹介状.BackColor = System.Drawing.SystemColors.Window
        Me.紹介状.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紹介状.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.紹介状.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.紹介状.ForeColor = System.Drawing.SystemColors.WindowText
        Me.紹介状.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.紹介状.Location = New System.Drawing.Point(666, 471)
        Me.紹介状.MaxLength = 0
        Me.紹介状.Multiline = True
        Me.紹介状.Name = "紹介状"
        Me.紹介状.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.紹介状.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.紹介状.Size = New System.Drawing.Size(324, 189)
        Me.紹介状.TabIndex = 42
        '
        'lbl_紹介状
        '
        Me.lbl_紹介状.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl_紹介状.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_紹介状.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_紹介状.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_紹介状.ForeColor = System.Drawing.Color.White
        Me.lbl_紹介状.Location = New System.Drawing.Point(573, 471)
        Me.lbl_紹介状.Name = "lbl_紹介状"
        Me.lbl_紹介状.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_紹介状.Size = New System.Drawing.Size(92, 189)
        Me.lbl_紹介状.TabIndex = 587
        Me.lbl_紹介状.Text = Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "症　状"
        Me.lbl_紹介状.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(919, 669)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(24, 16)
        Me.Label43.TabIndex = 594
        Me.Label43.Text = "日"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(848, 669)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(24, 16)
        Me.Label42.TabIndex = 593
        Me.Label42.Text = "月"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(777, 669)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(24, 16)
        Me.Label41.TabIndex = 592
        Me.Label41.Text = "年"
        '
        '紹介年号
        '
        Me.紹介年号.BackColor = System.Drawing.SystemColors.Window
        Me.紹介年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.紹介年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.紹介年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.紹介年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.紹介年号.Location = New System.Drawing.Point(666, 661)
        Me.紹介年号.Name = "紹介年号"
        Me.紹介年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.紹介年号.Size = New System.Drawing.Size(67, 27)
        Me.紹介年号.TabIndex = 43
        '
        '紹介年
        '
        Me.紹介年.AcceptsReturn = True
        Me.紹介年.BackColor = System.Drawing.SystemColors.Window
        Me.紹介年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紹介年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.紹介年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.紹介年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.紹介年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.紹介年.Location = New System.Drawing.Point(734, 661)
        Me.紹介年.MaxLength = 2
        Me.紹介年.Name = "紹介年"
        Me.紹介年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.紹介年.Size = New System.Drawing.Size(40, 27)
        Me.紹介年.TabIndex = 44
        Me.紹介年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '紹介月
        '
        Me.紹介月.AcceptsReturn = True
        Me.紹介月.BackColor = System.Drawing.SystemColors.Window
        Me.紹介月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紹介月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.紹介月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.紹介月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.紹介月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.紹介月.Location = New System.Drawing.Point(805, 661)
        Me.紹介月.MaxLength = 2
        Me.紹介月.Name = "紹介月"
        Me.紹介月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.紹介月.Size = New System.Drawing.Size(40, 27)
        Me.紹介月.TabIndex = 45
        Me.紹介月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '紹介日
        '
        Me.紹介日.AcceptsReturn = True
        Me.紹介日.BackColor = System.Drawing.SystemColors.Window
        Me.紹介日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.紹介日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.紹介日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.紹介日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.紹介日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.紹介日.Location = New System.Drawing.Point(876, 661)
        Me.紹介日.MaxLength = 2
        Me.紹介日.Name = "紹介日"
        Me.紹介日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.紹介日.Size = New System.Drawing.Size(40, 27)
        Me.紹介日.TabIndex = 46
        Me.紹介日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(573, 661)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(92, 27)
        Me.Label23.TabIndex = 595
        Me.Label23.Text = "依頼日"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(544, 471)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(28, 217)
        Me.Label44.TabIndex = 596
        Me.Label44.Text = "同" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "意" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "依頼状"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(668, 450)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(300, 16)
        Me.Label40.TabIndex = 598
        Me.Label40.Text = "↓紹介状の内容を「同意依頼状」として使用"
        Me.Label40.Visible = False
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.SaddleBrown
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(994, 478)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(133, 26)
        Me.Label45.TabIndex = 603
        Me.Label45.Text = "同意依頼書"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label45.Visible = False
        '
        'lbl_依頼書症状
        '
        Me.lbl_依頼書症状.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl_依頼書症状.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_依頼書症状.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_依頼書症状.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_依頼書症状.ForeColor = System.Drawing.Color.White
        Me.lbl_依頼書症状.Location = New System.Drawing.Point(994, 505)
        Me.lbl_依頼書症状.Name = "lbl_依頼書症状"
        Me.lbl_依頼書症状.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_依頼書症状.Size = New System.Drawing.Size(92, 26)
        Me.lbl_依頼書症状.TabIndex = 602
        Me.lbl_依頼書症状.Text = "症　状"
        Me.lbl_依頼書症状.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_依頼書症状.Visible = False
        '
        '依頼書症状
        '
        Me.依頼書症状.BackColor = System.Drawing.SystemColors.Window
        Me.依頼書症状.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.依頼書症状.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.依頼書症状.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.依頼書症状.ForeColor = System.Drawing.SystemColors.WindowText
        Me.依頼書症状.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.依頼書症状.Location = New System.Drawing.Point(1087, 505)
        Me.依頼書症状.MaxLength = 0
        Me.依頼書症状.Multiline = True
        Me.依頼書症状.Name = "依頼書症状"
        Me.依頼書症状.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.依頼書症状.Size = New System.Drawing.Size(40, 26)
        Me.依頼書症状.TabIndex = 599
        Me.依頼書症状.Visible = False
        '
        'lbl_依頼書施術内容
        '
        Me.lbl_依頼書施術内容.BackColor = System.Drawing.Color.SaddleBrown
        Me.lbl_依頼書施術内容.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_依頼書施術内容.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_依頼書施術内容.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_依頼書施術内容.ForeColor = System.Drawing.Color.White
        Me.lbl_依頼書施術内容.Location = New System.Drawing.Point(994, 532)
        Me.lbl_依頼書施術内容.Name = "lbl_依頼書施術内容"
        Me.lbl_依頼書施術内容.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_依頼書施術内容.Size = New System.Drawing.Size(92, 26)
        Me.lbl_依頼書施術内容.TabIndex = 601
        Me.lbl_依頼書施術内容.Text = "施術内容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（予定）"
        Me.lbl_依頼書施術内容.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_依頼書施術内容.Visible = False
        '
        '依頼書施術内容
        '
        Me.依頼書施術内容.BackColor = System.Drawing.SystemColors.Window
        Me.依頼書施術内容.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.依頼書施術内容.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.依頼書施術内容.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.依頼書施術内容.ForeColor = System.Drawing.SystemColors.WindowText
        Me.依頼書施術内容.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.依頼書施術内容.Location = New System.Drawing.Point(1087, 532)
        Me.依頼書施術内容.MaxLength = 0
        Me.依頼書施術内容.Multiline = True
        Me.依頼書施術内容.Name = "依頼書施術内容"
        Me.依頼書施術内容.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.依頼書施術内容.Size = New System.Drawing.Size(40, 26)
        Me.依頼書施術内容.TabIndex = 600
        Me.依頼書施術内容.Visible = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(555, 99)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(422, 16)
        Me.Label9.TabIndex = 604
        Me.Label9.Text = "★兵庫県は、傷病画面が異なるので注意して！（コピー不可） "
        Me.Label9.Visible = False
        '
        '業務上その他
        '
        Me.業務上その他.AcceptsReturn = True
        Me.業務上その他.BackColor = System.Drawing.SystemColors.Window
        Me.業務上その他.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.業務上その他.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.業務上その他.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.業務上その他.ForeColor = System.Drawing.SystemColors.WindowText
        Me.業務上その他.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.業務上その他.Location = New System.Drawing.Point(314, 302)
        Me.業務上その他.MaxLength = 0
        Me.業務上その他.Name = "業務上その他"
        Me.業務上その他.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.業務上その他.Size = New System.Drawing.Size(129, 26)
        Me.業務上その他.TabIndex = 13
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(446, 305)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(21, 21)
        Me.Label46.TabIndex = 607
        Me.Label46.Text = "）"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(291, 305)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(21, 21)
        Me.Label20.TabIndex = 606
        Me.Label20.Text = "（"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(443, 147)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(64, 26)
        Me.Label47.TabIndex = 609
        Me.Label47.Text = "×付記"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label47.Visible = False
        '
        '傷病名付記
        '
        Me.傷病名付記.AcceptsReturn = True
        Me.傷病名付記.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.傷病名付記.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.傷病名付記.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.傷病名付記.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.傷病名付記.ForeColor = System.Drawing.SystemColors.WindowText
        Me.傷病名付記.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.傷病名付記.Location = New System.Drawing.Point(508, 147)
        Me.傷病名付記.MaxLength = 0
        Me.傷病名付記.Name = "傷病名付記"
        Me.傷病名付記.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.傷病名付記.Size = New System.Drawing.Size(22, 26)
        Me.傷病名付記.TabIndex = 608
        Me.傷病名付記.Visible = False
        '
        '傷病シート
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 702)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.傷病名付記)
        Me.Controls.Add(Me.業務上その他)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Opt_その他)
        Me.Controls.Add(Me.Opt_診断書)
        Me.Controls.Add(Me.Opt_同意書)
        Me.Controls.Add(Me.紹介状)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.lbl_同意書区分)
        Me.Controls.Add(Me.lbl_依頼書症状)
        Me.Controls.Add(Me.依頼書症状)
        Me.Controls.Add(Me.lbl_依頼書施術内容)
        Me.Controls.Add(Me.依頼書施術内容)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.lbl_同意期間指定)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.紹介日)
        Me.Controls.Add(Me.紹介月)
        Me.Controls.Add(Me.紹介年)
        Me.Controls.Add(Me.紹介年号)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.レセプト摘要)
        Me.Controls.Add(Me.lbl_紹介状)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.経過等2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.施術録備考)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.経過等1)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.症状)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.既往症)
        Me.Controls.Add(Me.Btn_報告書)
        Me.Controls.Add(Me.Btn_印刷)
        Me.Controls.Add(Me.Btn_患者)
        Me.Controls.Add(Me.Btn_施術)
        Me.Controls.Add(Me.Btn_傷病)
        Me.Controls.Add(Me.Btn_保険証)
        Me.Controls.Add(Me.lbl_施術別)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.Btn_同意検索)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.同意至日)
        Me.Controls.Add(Me.同意至月)
        Me.Controls.Add(Me.同意至年)
        Me.Controls.Add(Me.同意至年号)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.同意自日)
        Me.Controls.Add(Me.同意自月)
        Me.Controls.Add(Me.同意自年)
        Me.Controls.Add(Me.同意自年号)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.同意日)
        Me.Controls.Add(Me.同意月)
        Me.Controls.Add(Me.同意年)
        Me.Controls.Add(Me.同意年号)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.同意病院名)
        Me.Controls.Add(Me.同意住所)
        Me.Controls.Add(Me.同意フリガナ)
        Me.Controls.Add(Me.同意医師名)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me._Label_69)
        Me.Controls.Add(Me._Label_68)
        Me.Controls.Add(Me.業務上外)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lbl_レセプト摘要)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.発病の原因)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.主要症状)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.傷病名その他)
        Me.Controls.Add(Me.傷病名)
        Me.Controls.Add(Me.lbl_往療理由)
        Me.Controls.Add(Me.初療日)
        Me.Controls.Add(Me.初療月)
        Me.Controls.Add(Me.初療年)
        Me.Controls.Add(Me.初療年号)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.発病日)
        Me.Controls.Add(Me.発病月)
        Me.Controls.Add(Me.発病年)
        Me.Controls.Add(Me.発病年号)
        Me.Controls.Add(Me._Label_5)
        Me.Controls.Add(Me._Label_11)
        Me.Controls.Add(Me._Label_12)
        Me.Controls.Add(Me._Label_13)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_保険種別)
        Me.Controls.Add(Me.lbl_患者名)
        Me.Controls.Add(Me.lbl_患者ID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.chk_同意傷病名)
        Me.Controls.Add(Me.Chk_同意期間指定)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label29)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "傷病シート"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "傷病シート"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
