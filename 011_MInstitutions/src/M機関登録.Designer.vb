Partial Class M機関登録
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。 
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(M機関登録))
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.StatusBarLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.処理区分 = New System.Windows.Forms.ComboBox()
        Me.lbl_処理区分 = New System.Windows.Forms.Label()
        Me.Btn_検索 = New System.Windows.Forms.Button()
        Me.機関ID = New System.Windows.Forms.TextBox()
        Me.lbl_機関ID = New System.Windows.Forms.Label()
        Me.Panel = New System.Windows.Forms.Panel()
        Me.Panel_師会名 = New System.Windows.Forms.Panel()
        Me.Opt_鍼灸師会 = New System.Windows.Forms.RadioButton()
        Me.Opt_鍼マ師会 = New System.Windows.Forms.RadioButton()
        Me.機関コード_マ = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.地区 = New System.Windows.Forms.TextBox()
        Me.支部 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.免許番号_灸 = New System.Windows.Forms.TextBox()
        Me.免許番号_マ = New System.Windows.Forms.TextBox()
        Me.免許番号_鍼 = New System.Windows.Forms.TextBox()
        Me.施術者登録番号 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.FAX番号 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Opt_保健所登録区分2 = New System.Windows.Forms.RadioButton()
        Me.Opt_保健所登録区分1 = New System.Windows.Forms.RadioButton()
        Me.所在地 = New System.Windows.Forms.TextBox()
        Me.登録記号番号 = New System.Windows.Forms.TextBox()
        Me.施術者名 = New System.Windows.Forms.TextBox()
        Me.施術者カナ = New System.Windows.Forms.TextBox()
        Me.郵便番号 = New System.Windows.Forms.TextBox()
        Me.電話番号 = New System.Windows.Forms.TextBox()
        Me.機関コード_鍼 = New System.Windows.Forms.TextBox()
        Me.施術所カナ = New System.Windows.Forms.TextBox()
        Me.施術所名 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.従事施術者名4 = New System.Windows.Forms.TextBox()
        Me.従事施術者名3 = New System.Windows.Forms.TextBox()
        Me.従事施術者名2 = New System.Windows.Forms.TextBox()
        Me.従事施術者名1 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_F12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_F11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.県外番号1 = New System.Windows.Forms.ComboBox()
        Me.県外番号2 = New System.Windows.Forms.ComboBox()
        Me.県外機関コード1 = New System.Windows.Forms.TextBox()
        Me.県外機関コード2 = New System.Windows.Forms.TextBox()
        Me.県外表別2 = New System.Windows.Forms.TextBox()
        Me.県外表別1 = New System.Windows.Forms.TextBox()
        Me._Label_18 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Panel_代理人 = New System.Windows.Forms.Panel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.代理人_金融機関名 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.代理人_支店CD = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.代理人_金融機関CD = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.代理人_預金種別 = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.代理人_金融機関種別 = New System.Windows.Forms.ComboBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.代理人_支店名 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.代理人_支店種別 = New System.Windows.Forms.ComboBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.代理人_口座番号 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.代理人_口座名義人 = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.代理人_口座名義人カナ = New System.Windows.Forms.TextBox()
        Me.代理人_郵便番号 = New System.Windows.Forms.TextBox()
        Me.代理人名 = New System.Windows.Forms.TextBox()
        Me.代理人_住所 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Panel_金融機関 = New System.Windows.Forms.Panel()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.支店CD = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.金融機関CD = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.口座名義人カナ = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.口座名義人 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.口座番号 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.支店種別 = New System.Windows.Forms.ComboBox()
        Me.預金種別 = New System.Windows.Forms.ComboBox()
        Me.支店名 = New System.Windows.Forms.TextBox()
        Me.金融機関名 = New System.Windows.Forms.TextBox()
        Me.金融機関種別 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.委任人_郵便番号 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel_委任人 = New System.Windows.Forms.Panel()
        Me.委任人名 = New System.Windows.Forms.TextBox()
        Me.委任人_住所 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Panel_県外 = New System.Windows.Forms.Panel()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Chk_委任人 = New System.Windows.Forms.CheckBox()
        Me.従事施術者名8 = New System.Windows.Forms.TextBox()
        Me.従事施術者名7 = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Panel_従事施術者 = New System.Windows.Forms.Panel()
        Me.従事施術者名6 = New System.Windows.Forms.TextBox()
        Me.従事施術者名5 = New System.Windows.Forms.TextBox()
        Me.StatusBar.SuspendLayout()
        Me.Panel.SuspendLayout()
        Me.Panel_師会名.SuspendLayout()
        Me.ToolStrip見出.SuspendLayout()
        Me.Panel_代理人.SuspendLayout()
        Me.Panel_金融機関.SuspendLayout()
        Me.Panel_委任人.SuspendLayout()
        Me.Panel_県外.SuspendLayout()
        Me.Panel_従事施術者.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusBar
        '
        Me.StatusBar.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StatusBar.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBarLabel})
        Me.StatusBar.Location = New System.Drawing.Point(0, 679)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(1004, 22)
        Me.StatusBar.TabIndex = 89
        '
        'StatusBarLabel
        '
        Me.StatusBarLabel.AutoSize = False
        Me.StatusBarLabel.BorderSides = CType((((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Top) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right) _
            Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Bottom), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.StatusBarLabel.BorderStyle = System.Windows.Forms.Border3DStyle.SunkenOuter
        Me.StatusBarLabel.Margin = New System.Windows.Forms.Padding(0)
        Me.StatusBarLabel.Name = "StatusBarLabel"
        Me.StatusBarLabel.Size = New System.Drawing.Size(334, 22)
        Me.StatusBarLabel.Text = "機関登録　起動中..."
        Me.StatusBarLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        '処理区分
        '
        Me.処理区分.BackColor = System.Drawing.SystemColors.Window
        Me.処理区分.Cursor = System.Windows.Forms.Cursors.Default
        Me.処理区分.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.処理区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.処理区分.ForeColor = System.Drawing.SystemColors.WindowText
        Me.処理区分.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.処理区分.Items.AddRange(New Object() {"1：新規", "2：修正", "3：削除", "9：終了"})
        Me.処理区分.Location = New System.Drawing.Point(124, 55)
        Me.処理区分.Name = "処理区分"
        Me.処理区分.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.処理区分.Size = New System.Drawing.Size(100, 27)
        Me.処理区分.TabIndex = 0
        '
        'lbl_処理区分
        '
        Me.lbl_処理区分.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_処理区分.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_処理区分.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_処理区分.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_処理区分.ForeColor = System.Drawing.Color.White
        Me.lbl_処理区分.Location = New System.Drawing.Point(17, 55)
        Me.lbl_処理区分.Name = "lbl_処理区分"
        Me.lbl_処理区分.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_処理区分.Size = New System.Drawing.Size(106, 27)
        Me.lbl_処理区分.TabIndex = 91
        Me.lbl_処理区分.Text = "処理区分"
        Me.lbl_処理区分.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_検索
        '
        Me.Btn_検索.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_検索.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_検索.Enabled = False
        Me.Btn_検索.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_検索.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_検索.Image = CType(resources.GetObject("Btn_検索.Image"), System.Drawing.Image)
        Me.Btn_検索.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_検索.Location = New System.Drawing.Point(397, 47)
        Me.Btn_検索.Name = "Btn_検索"
        Me.Btn_検索.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_検索.Size = New System.Drawing.Size(111, 40)
        Me.Btn_検索.TabIndex = 2
        Me.Btn_検索.TabStop = False
        Me.Btn_検索.Text = "検索 （F1）"
        Me.Btn_検索.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_検索.UseVisualStyleBackColor = False
        '
        '機関ID
        '
        Me.機関ID.AcceptsReturn = True
        Me.機関ID.BackColor = System.Drawing.SystemColors.Window
        Me.機関ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.機関ID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.機関ID.Enabled = False
        Me.機関ID.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.機関ID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.機関ID.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.機関ID.Location = New System.Drawing.Point(345, 55)
        Me.機関ID.MaxLength = 2
        Me.機関ID.Name = "機関ID"
        Me.機関ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.機関ID.Size = New System.Drawing.Size(50, 26)
        Me.機関ID.TabIndex = 1
        Me.機関ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbl_機関ID
        '
        Me.lbl_機関ID.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_機関ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_機関ID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_機関ID.Enabled = False
        Me.lbl_機関ID.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_機関ID.ForeColor = System.Drawing.Color.White
        Me.lbl_機関ID.Location = New System.Drawing.Point(238, 55)
        Me.lbl_機関ID.Name = "lbl_機関ID"
        Me.lbl_機関ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_機関ID.Size = New System.Drawing.Size(106, 26)
        Me.lbl_機関ID.TabIndex = 99
        Me.lbl_機関ID.Text = "機関ID※"
        Me.lbl_機関ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel
        '
        Me.Panel.BackColor = System.Drawing.SystemColors.Control
        Me.Panel.Controls.Add(Me.Panel_師会名)
        Me.Panel.Controls.Add(Me.機関コード_マ)
        Me.Panel.Controls.Add(Me.Label55)
        Me.Panel.Controls.Add(Me.Label54)
        Me.Panel.Controls.Add(Me.Label53)
        Me.Panel.Controls.Add(Me.Label52)
        Me.Panel.Controls.Add(Me.地区)
        Me.Panel.Controls.Add(Me.支部)
        Me.Panel.Controls.Add(Me.Label51)
        Me.Panel.Controls.Add(Me.Label40)
        Me.Panel.Controls.Add(Me.Label39)
        Me.Panel.Controls.Add(Me.Label38)
        Me.Panel.Controls.Add(Me.Label35)
        Me.Panel.Controls.Add(Me.免許番号_灸)
        Me.Panel.Controls.Add(Me.免許番号_マ)
        Me.Panel.Controls.Add(Me.免許番号_鍼)
        Me.Panel.Controls.Add(Me.施術者登録番号)
        Me.Panel.Controls.Add(Me.Label36)
        Me.Panel.Controls.Add(Me.FAX番号)
        Me.Panel.Controls.Add(Me.Label4)
        Me.Panel.Controls.Add(Me.Opt_保健所登録区分2)
        Me.Panel.Controls.Add(Me.Opt_保健所登録区分1)
        Me.Panel.Controls.Add(Me.所在地)
        Me.Panel.Controls.Add(Me.登録記号番号)
        Me.Panel.Controls.Add(Me.施術者名)
        Me.Panel.Controls.Add(Me.施術者カナ)
        Me.Panel.Controls.Add(Me.郵便番号)
        Me.Panel.Controls.Add(Me.電話番号)
        Me.Panel.Controls.Add(Me.機関コード_鍼)
        Me.Panel.Controls.Add(Me.施術所カナ)
        Me.Panel.Controls.Add(Me.施術所名)
        Me.Panel.Controls.Add(Me.Label1)
        Me.Panel.Controls.Add(Me.Label5)
        Me.Panel.Controls.Add(Me.Label10)
        Me.Panel.Controls.Add(Me.Label11)
        Me.Panel.Controls.Add(Me.Label13)
        Me.Panel.Controls.Add(Me.Label12)
        Me.Panel.Controls.Add(Me.Label14)
        Me.Panel.Controls.Add(Me.Label3)
        Me.Panel.Controls.Add(Me.Label2)
        Me.Panel.Controls.Add(Me.Label37)
        Me.Panel.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel.Enabled = False
        Me.Panel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Panel.Location = New System.Drawing.Point(8, 88)
        Me.Panel.Name = "Panel"
        Me.Panel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Panel.Size = New System.Drawing.Size(470, 430)
        Me.Panel.TabIndex = 3
        '
        'Panel_師会名
        '
        Me.Panel_師会名.Controls.Add(Me.Opt_鍼灸師会)
        Me.Panel_師会名.Controls.Add(Me.Opt_鍼マ師会)
        Me.Panel_師会名.Location = New System.Drawing.Point(322, 119)
        Me.Panel_師会名.Name = "Panel_師会名"
        Me.Panel_師会名.Size = New System.Drawing.Size(147, 61)
        Me.Panel_師会名.TabIndex = 6
        '
        'Opt_鍼灸師会
        '
        Me.Opt_鍼灸師会.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_鍼灸師会.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_鍼灸師会.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_鍼灸師会.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_鍼灸師会.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_鍼灸師会.Location = New System.Drawing.Point(4, 30)
        Me.Opt_鍼灸師会.Name = "Opt_鍼灸師会"
        Me.Opt_鍼灸師会.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_鍼灸師会.Size = New System.Drawing.Size(137, 30)
        Me.Opt_鍼灸師会.TabIndex = 1
        Me.Opt_鍼灸師会.Text = "鍼灸師会"
        Me.Opt_鍼灸師会.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_鍼灸師会.UseVisualStyleBackColor = False
        '
        'Opt_鍼マ師会
        '
        Me.Opt_鍼マ師会.Appearance = System.Windows.Forms.Appearance.Button
        Me.Opt_鍼マ師会.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_鍼マ師会.Checked = True
        Me.Opt_鍼マ師会.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_鍼マ師会.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_鍼マ師会.ForeColor = System.Drawing.Color.MediumBlue
        Me.Opt_鍼マ師会.Location = New System.Drawing.Point(4, 1)
        Me.Opt_鍼マ師会.Name = "Opt_鍼マ師会"
        Me.Opt_鍼マ師会.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_鍼マ師会.Size = New System.Drawing.Size(137, 30)
        Me.Opt_鍼マ師会.TabIndex = 0
        Me.Opt_鍼マ師会.TabStop = True
        Me.Opt_鍼マ師会.Text = "鍼灸ﾏｯｻｰｼﾞ師会"
        Me.Opt_鍼マ師会.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Opt_鍼マ師会.UseVisualStyleBackColor = False
        '
        '機関コード_マ
        '
        Me.機関コード_マ.AcceptsReturn = True
        Me.機関コード_マ.BackColor = System.Drawing.SystemColors.Window
        Me.機関コード_マ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.機関コード_マ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.機関コード_マ.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.機関コード_マ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.機関コード_マ.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.機関コード_マ.Location = New System.Drawing.Point(279, 6)
        Me.機関コード_マ.MaxLength = 10
        Me.機関コード_マ.Name = "機関コード_マ"
        Me.機関コード_マ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.機関コード_マ.Size = New System.Drawing.Size(108, 26)
        Me.機関コード_マ.TabIndex = 1
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.SteelBlue
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label55.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(254, 6)
        Me.Label55.Name = "Label55"
        Me.Label55.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label55.Size = New System.Drawing.Size(24, 26)
        Me.Label55.TabIndex = 114
        Me.Label55.Text = "マ"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.SteelBlue
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label54.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(116, 6)
        Me.Label54.Name = "Label54"
        Me.Label54.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label54.Size = New System.Drawing.Size(24, 26)
        Me.Label54.TabIndex = 113
        Me.Label54.Text = "鍼"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.SystemColors.Window
        Me.Label53.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label53.Location = New System.Drawing.Point(417, 396)
        Me.Label53.Name = "Label53"
        Me.Label53.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label53.Size = New System.Drawing.Size(42, 16)
        Me.Label53.TabIndex = 112
        Me.Label53.Text = "地区"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.SystemColors.Window
        Me.Label52.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label52.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label52.Location = New System.Drawing.Point(244, 396)
        Me.Label52.Name = "Label52"
        Me.Label52.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label52.Size = New System.Drawing.Size(42, 16)
        Me.Label52.TabIndex = 111
        Me.Label52.Text = "支部"
        '
        '地区
        '
        Me.地区.AcceptsReturn = True
        Me.地区.BackColor = System.Drawing.SystemColors.Window
        Me.地区.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.地区.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.地区.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.地区.ForeColor = System.Drawing.SystemColors.WindowText
        Me.地区.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.地区.Location = New System.Drawing.Point(289, 391)
        Me.地区.MaxLength = 16
        Me.地区.Name = "地区"
        Me.地区.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.地区.Size = New System.Drawing.Size(173, 26)
        Me.地区.TabIndex = 19
        '
        '支部
        '
        Me.支部.AcceptsReturn = True
        Me.支部.BackColor = System.Drawing.SystemColors.Window
        Me.支部.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支部.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.支部.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.支部.ForeColor = System.Drawing.SystemColors.WindowText
        Me.支部.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.支部.Location = New System.Drawing.Point(116, 391)
        Me.支部.MaxLength = 16
        Me.支部.Name = "支部"
        Me.支部.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.支部.Size = New System.Drawing.Size(174, 26)
        Me.支部.TabIndex = 18
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(9, 391)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(106, 26)
        Me.Label51.TabIndex = 108
        Me.Label51.Text = "支部／地区"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.SteelBlue
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(277, 181)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(24, 26)
        Me.Label40.TabIndex = 107
        Me.Label40.Text = "マ"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.SteelBlue
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(9, 181)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(81, 51)
        Me.Label39.TabIndex = 106
        Me.Label39.Text = "免許番号"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.SteelBlue
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(91, 207)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(24, 25)
        Me.Label38.TabIndex = 105
        Me.Label38.Text = "灸"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.SteelBlue
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(91, 181)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(24, 25)
        Me.Label35.TabIndex = 104
        Me.Label35.Text = "鍼"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '免許番号_灸
        '
        Me.免許番号_灸.AcceptsReturn = True
        Me.免許番号_灸.BackColor = System.Drawing.SystemColors.Window
        Me.免許番号_灸.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.免許番号_灸.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.免許番号_灸.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.免許番号_灸.ForeColor = System.Drawing.SystemColors.WindowText
        Me.免許番号_灸.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.免許番号_灸.Location = New System.Drawing.Point(116, 206)
        Me.免許番号_灸.MaxLength = 20
        Me.免許番号_灸.Name = "免許番号_灸"
        Me.免許番号_灸.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.免許番号_灸.Size = New System.Drawing.Size(160, 26)
        Me.免許番号_灸.TabIndex = 8
        '
        '免許番号_マ
        '
        Me.免許番号_マ.AcceptsReturn = True
        Me.免許番号_マ.BackColor = System.Drawing.SystemColors.Window
        Me.免許番号_マ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.免許番号_マ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.免許番号_マ.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.免許番号_マ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.免許番号_マ.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.免許番号_マ.Location = New System.Drawing.Point(302, 181)
        Me.免許番号_マ.MaxLength = 20
        Me.免許番号_マ.Name = "免許番号_マ"
        Me.免許番号_マ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.免許番号_マ.Size = New System.Drawing.Size(160, 26)
        Me.免許番号_マ.TabIndex = 9
        '
        '免許番号_鍼
        '
        Me.免許番号_鍼.AcceptsReturn = True
        Me.免許番号_鍼.BackColor = System.Drawing.SystemColors.Window
        Me.免許番号_鍼.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.免許番号_鍼.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.免許番号_鍼.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.免許番号_鍼.ForeColor = System.Drawing.SystemColors.WindowText
        Me.免許番号_鍼.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.免許番号_鍼.Location = New System.Drawing.Point(116, 181)
        Me.免許番号_鍼.MaxLength = 20
        Me.免許番号_鍼.Name = "免許番号_鍼"
        Me.免許番号_鍼.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.免許番号_鍼.Size = New System.Drawing.Size(160, 26)
        Me.免許番号_鍼.TabIndex = 7
        '
        '施術者登録番号
        '
        Me.施術者登録番号.AcceptsReturn = True
        Me.施術者登録番号.BackColor = System.Drawing.SystemColors.Window
        Me.施術者登録番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術者登録番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術者登録番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術者登録番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術者登録番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.施術者登録番号.Location = New System.Drawing.Point(116, 154)
        Me.施術者登録番号.MaxLength = 20
        Me.施術者登録番号.Name = "施術者登録番号"
        Me.施術者登録番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術者登録番号.Size = New System.Drawing.Size(205, 26)
        Me.施術者登録番号.TabIndex = 5
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.SteelBlue
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(9, 154)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(106, 26)
        Me.Label36.TabIndex = 100
        Me.Label36.Text = "施術者登番号"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'FAX番号
        '
        Me.FAX番号.AcceptsReturn = True
        Me.FAX番号.BackColor = System.Drawing.SystemColors.Window
        Me.FAX番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FAX番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.FAX番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FAX番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FAX番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.FAX番号.Location = New System.Drawing.Point(289, 364)
        Me.FAX番号.MaxLength = 16
        Me.FAX番号.Name = "FAX番号"
        Me.FAX番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.FAX番号.Size = New System.Drawing.Size(173, 26)
        Me.FAX番号.TabIndex = 17
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(332, 216)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(127, 16)
        Me.Label4.TabIndex = 90
        Me.Label4.Text = "保健所登録区分"
        '
        'Opt_保健所登録区分2
        '
        Me.Opt_保健所登録区分2.AutoSize = True
        Me.Opt_保健所登録区分2.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_保健所登録区分2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_保健所登録区分2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_保健所登録区分2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_保健所登録区分2.Location = New System.Drawing.Point(334, 266)
        Me.Opt_保健所登録区分2.Name = "Opt_保健所登録区分2"
        Me.Opt_保健所登録区分2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_保健所登録区分2.Size = New System.Drawing.Size(122, 36)
        Me.Opt_保健所登録区分2.TabIndex = 13
        Me.Opt_保健所登録区分2.Text = "出張専門" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "施術者住所地"
        Me.Opt_保健所登録区分2.UseVisualStyleBackColor = False
        '
        'Opt_保健所登録区分1
        '
        Me.Opt_保健所登録区分1.AutoSize = True
        Me.Opt_保健所登録区分1.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_保健所登録区分1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_保健所登録区分1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_保健所登録区分1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Opt_保健所登録区分1.Location = New System.Drawing.Point(334, 241)
        Me.Opt_保健所登録区分1.Name = "Opt_保健所登録区分1"
        Me.Opt_保健所登録区分1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_保健所登録区分1.Size = New System.Drawing.Size(122, 20)
        Me.Opt_保健所登録区分1.TabIndex = 12
        Me.Opt_保健所登録区分1.Text = "施術所所在地"
        Me.Opt_保健所登録区分1.UseVisualStyleBackColor = False
        '
        '所在地
        '
        Me.所在地.AcceptsReturn = True
        Me.所在地.BackColor = System.Drawing.SystemColors.Window
        Me.所在地.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.所在地.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.所在地.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.所在地.ForeColor = System.Drawing.SystemColors.WindowText
        Me.所在地.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.所在地.Location = New System.Drawing.Point(116, 320)
        Me.所在地.MaxLength = 0
        Me.所在地.Multiline = True
        Me.所在地.Name = "所在地"
        Me.所在地.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.所在地.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.所在地.Size = New System.Drawing.Size(346, 43)
        Me.所在地.TabIndex = 15
        '
        '登録記号番号
        '
        Me.登録記号番号.AcceptsReturn = True
        Me.登録記号番号.BackColor = System.Drawing.SystemColors.Window
        Me.登録記号番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.登録記号番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.登録記号番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.登録記号番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.登録記号番号.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.登録記号番号.Location = New System.Drawing.Point(116, 127)
        Me.登録記号番号.MaxLength = 20
        Me.登録記号番号.Name = "登録記号番号"
        Me.登録記号番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.登録記号番号.Size = New System.Drawing.Size(205, 26)
        Me.登録記号番号.TabIndex = 4
        '
        '施術者名
        '
        Me.施術者名.AcceptsReturn = True
        Me.施術者名.BackColor = System.Drawing.SystemColors.Window
        Me.施術者名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術者名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術者名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術者名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術者名.Location = New System.Drawing.Point(116, 233)
        Me.施術者名.MaxLength = 0
        Me.施術者名.Name = "施術者名"
        Me.施術者名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術者名.Size = New System.Drawing.Size(205, 26)
        Me.施術者名.TabIndex = 10
        '
        '施術者カナ
        '
        Me.施術者カナ.AcceptsReturn = True
        Me.施術者カナ.BackColor = System.Drawing.SystemColors.Window
        Me.施術者カナ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術者カナ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術者カナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術者カナ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術者カナ.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.施術者カナ.Location = New System.Drawing.Point(116, 258)
        Me.施術者カナ.MaxLength = 0
        Me.施術者カナ.Name = "施術者カナ"
        Me.施術者カナ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術者カナ.Size = New System.Drawing.Size(205, 26)
        Me.施術者カナ.TabIndex = 11
        '
        '郵便番号
        '
        Me.郵便番号.AcceptsReturn = True
        Me.郵便番号.BackColor = System.Drawing.SystemColors.Window
        Me.郵便番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.郵便番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.郵便番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.郵便番号.Location = New System.Drawing.Point(116, 293)
        Me.郵便番号.MaxLength = 8
        Me.郵便番号.Name = "郵便番号"
        Me.郵便番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.郵便番号.Size = New System.Drawing.Size(88, 26)
        Me.郵便番号.TabIndex = 14
        '
        '電話番号
        '
        Me.電話番号.AcceptsReturn = True
        Me.電話番号.BackColor = System.Drawing.SystemColors.Window
        Me.電話番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.電話番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.電話番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.電話番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.電話番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.電話番号.Location = New System.Drawing.Point(116, 364)
        Me.電話番号.MaxLength = 16
        Me.電話番号.Name = "電話番号"
        Me.電話番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.電話番号.Size = New System.Drawing.Size(174, 26)
        Me.電話番号.TabIndex = 16
        '
        '機関コード_鍼
        '
        Me.機関コード_鍼.AcceptsReturn = True
        Me.機関コード_鍼.BackColor = System.Drawing.SystemColors.Window
        Me.機関コード_鍼.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.機関コード_鍼.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.機関コード_鍼.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.機関コード_鍼.ForeColor = System.Drawing.SystemColors.WindowText
        Me.機関コード_鍼.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.機関コード_鍼.Location = New System.Drawing.Point(141, 6)
        Me.機関コード_鍼.MaxLength = 10
        Me.機関コード_鍼.Name = "機関コード_鍼"
        Me.機関コード_鍼.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.機関コード_鍼.Size = New System.Drawing.Size(108, 26)
        Me.機関コード_鍼.TabIndex = 0
        '
        '施術所カナ
        '
        Me.施術所カナ.AcceptsReturn = True
        Me.施術所カナ.BackColor = System.Drawing.SystemColors.Window
        Me.施術所カナ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術所カナ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術所カナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術所カナ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術所カナ.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.施術所カナ.Location = New System.Drawing.Point(116, 75)
        Me.施術所カナ.MaxLength = 0
        Me.施術所カナ.Multiline = True
        Me.施術所カナ.Name = "施術所カナ"
        Me.施術所カナ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術所カナ.Size = New System.Drawing.Size(346, 43)
        Me.施術所カナ.TabIndex = 3
        '
        '施術所名
        '
        Me.施術所名.AcceptsReturn = True
        Me.施術所名.BackColor = System.Drawing.SystemColors.Window
        Me.施術所名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術所名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術所名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術所名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術所名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術所名.Location = New System.Drawing.Point(116, 33)
        Me.施術所名.MaxLength = 0
        Me.施術所名.Multiline = True
        Me.施術所名.Name = "施術所名"
        Me.施術所名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術所名.Size = New System.Drawing.Size(346, 43)
        Me.施術所名.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(9, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(106, 26)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "機関ｺｰﾄﾞ番号"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.SteelBlue
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(9, 127)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(106, 26)
        Me.Label5.TabIndex = 62
        Me.Label5.Text = "登録記号番号"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.SteelBlue
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(9, 233)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(106, 25)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "施術管理者名"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.SteelBlue
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(9, 259)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(106, 25)
        Me.Label11.TabIndex = 53
        Me.Label11.Text = "フリガナ"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(9, 320)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(106, 43)
        Me.Label13.TabIndex = 52
        Me.Label13.Text = "所在地"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(9, 293)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(106, 26)
        Me.Label12.TabIndex = 51
        Me.Label12.Text = "郵便番号"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(9, 364)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(106, 26)
        Me.Label14.TabIndex = 50
        Me.Label14.Text = "ＴＥＬ／ＦＡＸ"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(9, 76)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(106, 42)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "フリガナ"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(9, 33)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(106, 42)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "施術所名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(327, 223)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(136, 88)
        Me.Label37.TabIndex = 13
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '従事施術者名4
        '
        Me.従事施術者名4.AcceptsReturn = True
        Me.従事施術者名4.BackColor = System.Drawing.SystemColors.Window
        Me.従事施術者名4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.従事施術者名4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.従事施術者名4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.従事施術者名4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.従事施術者名4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.従事施術者名4.Location = New System.Drawing.Point(95, 78)
        Me.従事施術者名4.MaxLength = 0
        Me.従事施術者名4.Name = "従事施術者名4"
        Me.従事施術者名4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.従事施術者名4.Size = New System.Drawing.Size(178, 26)
        Me.従事施術者名4.TabIndex = 3
        '
        '従事施術者名3
        '
        Me.従事施術者名3.AcceptsReturn = True
        Me.従事施術者名3.BackColor = System.Drawing.SystemColors.Window
        Me.従事施術者名3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.従事施術者名3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.従事施術者名3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.従事施術者名3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.従事施術者名3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.従事施術者名3.Location = New System.Drawing.Point(95, 53)
        Me.従事施術者名3.MaxLength = 0
        Me.従事施術者名3.Name = "従事施術者名3"
        Me.従事施術者名3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.従事施術者名3.Size = New System.Drawing.Size(178, 26)
        Me.従事施術者名3.TabIndex = 2
        '
        '従事施術者名2
        '
        Me.従事施術者名2.AcceptsReturn = True
        Me.従事施術者名2.BackColor = System.Drawing.SystemColors.Window
        Me.従事施術者名2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.従事施術者名2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.従事施術者名2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.従事施術者名2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.従事施術者名2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.従事施術者名2.Location = New System.Drawing.Point(95, 28)
        Me.従事施術者名2.MaxLength = 0
        Me.従事施術者名2.Name = "従事施術者名2"
        Me.従事施術者名2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.従事施術者名2.Size = New System.Drawing.Size(178, 26)
        Me.従事施術者名2.TabIndex = 1
        '
        '従事施術者名1
        '
        Me.従事施術者名1.AcceptsReturn = True
        Me.従事施術者名1.BackColor = System.Drawing.SystemColors.Window
        Me.従事施術者名1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.従事施術者名1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.従事施術者名1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.従事施術者名1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.従事施術者名1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.従事施術者名1.Location = New System.Drawing.Point(95, 3)
        Me.従事施術者名1.MaxLength = 0
        Me.従事施術者名1.Name = "従事施術者名1"
        Me.従事施術者名1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.従事施術者名1.Size = New System.Drawing.Size(178, 26)
        Me.従事施術者名1.TabIndex = 0
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(4, 3)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(65, 101)
        Me.Label34.TabIndex = 92
        Me.Label34.Text = "従事" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "施術者"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1, Me.Btn_F12, Me.ToolStripSeparator2, Me.Btn_F11, Me.ToolStripSeparator3})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(1004, 40)
        Me.ToolStrip見出.TabIndex = 9
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(158, 37)
        Me.ToolStripLabel1.Text = "機 関 登 録"
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Btn_ESC
        '
        Me.Btn_ESC.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_ESC.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_ESC.ForeColor = System.Drawing.Color.White
        Me.Btn_ESC.Image = CType(resources.GetObject("Btn_ESC.Image"), System.Drawing.Image)
        Me.Btn_ESC.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_ESC.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_ESC.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_ESC.Name = "Btn_ESC"
        Me.Btn_ESC.Size = New System.Drawing.Size(94, 37)
        Me.Btn_ESC.Text = " 終   了 "
        Me.Btn_ESC.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 40)
        '
        'Btn_F12
        '
        Me.Btn_F12.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_F12.Enabled = False
        Me.Btn_F12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_F12.ForeColor = System.Drawing.Color.White
        Me.Btn_F12.Image = CType(resources.GetObject("Btn_F12.Image"), System.Drawing.Image)
        Me.Btn_F12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_F12.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_F12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_F12.Name = "Btn_F12"
        Me.Btn_F12.Size = New System.Drawing.Size(102, 37)
        Me.Btn_F12.Text = "保存 F12"
        Me.Btn_F12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 40)
        '
        'Btn_F11
        '
        Me.Btn_F11.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_F11.Enabled = False
        Me.Btn_F11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_F11.ForeColor = System.Drawing.Color.White
        Me.Btn_F11.Image = CType(resources.GetObject("Btn_F11.Image"), System.Drawing.Image)
        Me.Btn_F11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_F11.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_F11.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_F11.Name = "Btn_F11"
        Me.Btn_F11.Size = New System.Drawing.Size(102, 37)
        Me.Btn_F11.Text = "削除 F11"
        Me.Btn_F11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 40)
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(9, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(120, 55)
        Me.Label6.TabIndex = 91
        Me.Label6.Text = "×機関ｺｰﾄﾞ番号" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '県外番号1
        '
        Me.県外番号1.BackColor = System.Drawing.SystemColors.Window
        Me.県外番号1.Cursor = System.Windows.Forms.Cursors.Default
        Me.県外番号1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.県外番号1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.県外番号1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.県外番号1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.県外番号1.Location = New System.Drawing.Point(130, 7)
        Me.県外番号1.Name = "県外番号1"
        Me.県外番号1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.県外番号1.Size = New System.Drawing.Size(140, 27)
        Me.県外番号1.TabIndex = 0
        '
        '県外番号2
        '
        Me.県外番号2.BackColor = System.Drawing.SystemColors.Window
        Me.県外番号2.Cursor = System.Windows.Forms.Cursors.Default
        Me.県外番号2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.県外番号2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.県外番号2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.県外番号2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.県外番号2.Location = New System.Drawing.Point(130, 35)
        Me.県外番号2.Name = "県外番号2"
        Me.県外番号2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.県外番号2.Size = New System.Drawing.Size(140, 27)
        Me.県外番号2.TabIndex = 3
        '
        '県外機関コード1
        '
        Me.県外機関コード1.AcceptsReturn = True
        Me.県外機関コード1.BackColor = System.Drawing.SystemColors.Window
        Me.県外機関コード1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.県外機関コード1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.県外機関コード1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.県外機関コード1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.県外機関コード1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.県外機関コード1.Location = New System.Drawing.Point(271, 8)
        Me.県外機関コード1.MaxLength = 10
        Me.県外機関コード1.Name = "県外機関コード1"
        Me.県外機関コード1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.県外機関コード1.Size = New System.Drawing.Size(108, 26)
        Me.県外機関コード1.TabIndex = 1
        '
        '県外機関コード2
        '
        Me.県外機関コード2.AcceptsReturn = True
        Me.県外機関コード2.BackColor = System.Drawing.SystemColors.Window
        Me.県外機関コード2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.県外機関コード2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.県外機関コード2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.県外機関コード2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.県外機関コード2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.県外機関コード2.Location = New System.Drawing.Point(271, 35)
        Me.県外機関コード2.MaxLength = 10
        Me.県外機関コード2.Name = "県外機関コード2"
        Me.県外機関コード2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.県外機関コード2.Size = New System.Drawing.Size(108, 26)
        Me.県外機関コード2.TabIndex = 4
        '
        '県外表別2
        '
        Me.県外表別2.AcceptsReturn = True
        Me.県外表別2.BackColor = System.Drawing.SystemColors.Window
        Me.県外表別2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.県外表別2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.県外表別2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.県外表別2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.県外表別2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.県外表別2.Location = New System.Drawing.Point(378, 35)
        Me.県外表別2.MaxLength = 2
        Me.県外表別2.Name = "県外表別2"
        Me.県外表別2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.県外表別2.Size = New System.Drawing.Size(35, 26)
        Me.県外表別2.TabIndex = 5
        Me.県外表別2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.県外表別2.Visible = False
        '
        '県外表別1
        '
        Me.県外表別1.AcceptsReturn = True
        Me.県外表別1.BackColor = System.Drawing.SystemColors.Window
        Me.県外表別1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.県外表別1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.県外表別1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.県外表別1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.県外表別1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.県外表別1.Location = New System.Drawing.Point(378, 8)
        Me.県外表別1.MaxLength = 2
        Me.県外表別1.Name = "県外表別1"
        Me.県外表別1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.県外表別1.Size = New System.Drawing.Size(35, 26)
        Me.県外表別1.TabIndex = 2
        Me.県外表別1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.県外表別1.Visible = False
        '
        '_Label_18
        '
        Me._Label_18.AutoSize = True
        Me._Label_18.BackColor = System.Drawing.SystemColors.Control
        Me._Label_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me._Label_18.Location = New System.Drawing.Point(365, 61)
        Me._Label_18.Name = "_Label_18"
        Me._Label_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_18.Size = New System.Drawing.Size(52, 15)
        Me._Label_18.TabIndex = 105
        Me._Label_18.Text = "×表別"
        Me._Label_18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me._Label_18.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(499, 364)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(69, 19)
        Me.Label30.TabIndex = 685
        Me.Label30.Text = "代理人"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_代理人
        '
        Me.Panel_代理人.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_代理人.Controls.Add(Me.Label33)
        Me.Panel_代理人.Controls.Add(Me.代理人_金融機関名)
        Me.Panel_代理人.Controls.Add(Me.Label21)
        Me.Panel_代理人.Controls.Add(Me.代理人_支店CD)
        Me.Panel_代理人.Controls.Add(Me.Label22)
        Me.Panel_代理人.Controls.Add(Me.代理人_金融機関CD)
        Me.Panel_代理人.Controls.Add(Me.Label23)
        Me.Panel_代理人.Controls.Add(Me.代理人_預金種別)
        Me.Panel_代理人.Controls.Add(Me.Label29)
        Me.Panel_代理人.Controls.Add(Me.代理人_金融機関種別)
        Me.Panel_代理人.Controls.Add(Me.Label28)
        Me.Panel_代理人.Controls.Add(Me.代理人_支店名)
        Me.Panel_代理人.Controls.Add(Me.Label27)
        Me.Panel_代理人.Controls.Add(Me.代理人_支店種別)
        Me.Panel_代理人.Controls.Add(Me.Label26)
        Me.Panel_代理人.Controls.Add(Me.代理人_口座番号)
        Me.Panel_代理人.Controls.Add(Me.Label25)
        Me.Panel_代理人.Controls.Add(Me.代理人_口座名義人)
        Me.Panel_代理人.Controls.Add(Me.Label24)
        Me.Panel_代理人.Controls.Add(Me.代理人_口座名義人カナ)
        Me.Panel_代理人.Controls.Add(Me.代理人_郵便番号)
        Me.Panel_代理人.Controls.Add(Me.代理人名)
        Me.Panel_代理人.Controls.Add(Me.代理人_住所)
        Me.Panel_代理人.Enabled = False
        Me.Panel_代理人.Location = New System.Drawing.Point(485, 373)
        Me.Panel_代理人.Name = "Panel_代理人"
        Me.Panel_代理人.Size = New System.Drawing.Size(506, 298)
        Me.Panel_代理人.TabIndex = 8
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(408, 101)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(89, 15)
        Me.Label33.TabIndex = 107
        Me.Label33.Text = "×機関コード"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label33.Visible = False
        '
        '代理人_金融機関名
        '
        Me.代理人_金融機関名.AcceptsReturn = True
        Me.代理人_金融機関名.BackColor = System.Drawing.SystemColors.Window
        Me.代理人_金融機関名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.代理人_金融機関名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.代理人_金融機関名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.代理人_金融機関名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.代理人_金融機関名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.代理人_金融機関名.Location = New System.Drawing.Point(124, 118)
        Me.代理人_金融機関名.MaxLength = 0
        Me.代理人_金融機関名.Name = "代理人_金融機関名"
        Me.代理人_金融機関名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.代理人_金融機関名.Size = New System.Drawing.Size(205, 26)
        Me.代理人_金融機関名.TabIndex = 3
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(17, 15)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(106, 43)
        Me.Label21.TabIndex = 75
        Me.Label21.Text = "代理人名"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '代理人_支店CD
        '
        Me.代理人_支店CD.AcceptsReturn = True
        Me.代理人_支店CD.BackColor = System.Drawing.SystemColors.Window
        Me.代理人_支店CD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.代理人_支店CD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.代理人_支店CD.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.代理人_支店CD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.代理人_支店CD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.代理人_支店CD.Location = New System.Drawing.Point(439, 145)
        Me.代理人_支店CD.MaxLength = 3
        Me.代理人_支店CD.Name = "代理人_支店CD"
        Me.代理人_支店CD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.代理人_支店CD.Size = New System.Drawing.Size(48, 26)
        Me.代理人_支店CD.TabIndex = 8
        Me.代理人_支店CD.Visible = False
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(17, 59)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(106, 26)
        Me.Label22.TabIndex = 76
        Me.Label22.Text = "郵便番号"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '代理人_金融機関CD
        '
        Me.代理人_金融機関CD.AcceptsReturn = True
        Me.代理人_金融機関CD.BackColor = System.Drawing.SystemColors.Window
        Me.代理人_金融機関CD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.代理人_金融機関CD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.代理人_金融機関CD.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.代理人_金融機関CD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.代理人_金融機関CD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.代理人_金融機関CD.Location = New System.Drawing.Point(439, 118)
        Me.代理人_金融機関CD.MaxLength = 4
        Me.代理人_金融機関CD.Name = "代理人_金融機関CD"
        Me.代理人_金融機関CD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.代理人_金融機関CD.Size = New System.Drawing.Size(48, 26)
        Me.代理人_金融機関CD.TabIndex = 5
        Me.代理人_金融機関CD.Visible = False
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(17, 86)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(106, 26)
        Me.Label23.TabIndex = 77
        Me.Label23.Text = "住所"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '代理人_預金種別
        '
        Me.代理人_預金種別.BackColor = System.Drawing.SystemColors.Window
        Me.代理人_預金種別.Cursor = System.Windows.Forms.Cursors.Default
        Me.代理人_預金種別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.代理人_預金種別.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.代理人_預金種別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.代理人_預金種別.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.代理人_預金種別.Items.AddRange(New Object() {"普通", "当座"})
        Me.代理人_預金種別.Location = New System.Drawing.Point(124, 172)
        Me.代理人_預金種別.Name = "代理人_預金種別"
        Me.代理人_預金種別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.代理人_預金種別.Size = New System.Drawing.Size(80, 27)
        Me.代理人_預金種別.TabIndex = 9
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(17, 243)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(106, 42)
        Me.Label29.TabIndex = 78
        Me.Label29.Text = "フリガナ"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '代理人_金融機関種別
        '
        Me.代理人_金融機関種別.BackColor = System.Drawing.SystemColors.Window
        Me.代理人_金融機関種別.Cursor = System.Windows.Forms.Cursors.Default
        Me.代理人_金融機関種別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.代理人_金融機関種別.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.代理人_金融機関種別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.代理人_金融機関種別.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.代理人_金融機関種別.Items.AddRange(New Object() {"銀行", "金庫", "農協", "組合"})
        Me.代理人_金融機関種別.Location = New System.Drawing.Point(330, 117)
        Me.代理人_金融機関種別.Name = "代理人_金融機関種別"
        Me.代理人_金融機関種別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.代理人_金融機関種別.Size = New System.Drawing.Size(108, 27)
        Me.代理人_金融機関種別.TabIndex = 4
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(17, 200)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(106, 42)
        Me.Label28.TabIndex = 79
        Me.Label28.Text = "口座名義人"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '代理人_支店名
        '
        Me.代理人_支店名.AcceptsReturn = True
        Me.代理人_支店名.BackColor = System.Drawing.SystemColors.Window
        Me.代理人_支店名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.代理人_支店名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.代理人_支店名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.代理人_支店名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.代理人_支店名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.代理人_支店名.Location = New System.Drawing.Point(124, 145)
        Me.代理人_支店名.MaxLength = 0
        Me.代理人_支店名.Name = "代理人_支店名"
        Me.代理人_支店名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.代理人_支店名.Size = New System.Drawing.Size(205, 26)
        Me.代理人_支店名.TabIndex = 6
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(223, 172)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(106, 27)
        Me.Label27.TabIndex = 80
        Me.Label27.Text = "口座番号"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '代理人_支店種別
        '
        Me.代理人_支店種別.BackColor = System.Drawing.SystemColors.Window
        Me.代理人_支店種別.Cursor = System.Windows.Forms.Cursors.Default
        Me.代理人_支店種別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.代理人_支店種別.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.代理人_支店種別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.代理人_支店種別.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.代理人_支店種別.Items.AddRange(New Object() {"本店", "支店", "出張所", "支所", "営業部", "代理店", " "})
        Me.代理人_支店種別.Location = New System.Drawing.Point(330, 145)
        Me.代理人_支店種別.Name = "代理人_支店種別"
        Me.代理人_支店種別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.代理人_支店種別.Size = New System.Drawing.Size(108, 27)
        Me.代理人_支店種別.TabIndex = 7
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(17, 145)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(106, 26)
        Me.Label26.TabIndex = 81
        Me.Label26.Text = "支店名"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '代理人_口座番号
        '
        Me.代理人_口座番号.AcceptsReturn = True
        Me.代理人_口座番号.BackColor = System.Drawing.SystemColors.Window
        Me.代理人_口座番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.代理人_口座番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.代理人_口座番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.代理人_口座番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.代理人_口座番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.代理人_口座番号.Location = New System.Drawing.Point(330, 173)
        Me.代理人_口座番号.MaxLength = 7
        Me.代理人_口座番号.Name = "代理人_口座番号"
        Me.代理人_口座番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.代理人_口座番号.Size = New System.Drawing.Size(80, 26)
        Me.代理人_口座番号.TabIndex = 10
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(17, 118)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(106, 26)
        Me.Label25.TabIndex = 82
        Me.Label25.Text = "金融機関名"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '代理人_口座名義人
        '
        Me.代理人_口座名義人.AcceptsReturn = True
        Me.代理人_口座名義人.BackColor = System.Drawing.SystemColors.Window
        Me.代理人_口座名義人.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.代理人_口座名義人.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.代理人_口座名義人.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.代理人_口座名義人.ForeColor = System.Drawing.SystemColors.WindowText
        Me.代理人_口座名義人.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.代理人_口座名義人.Location = New System.Drawing.Point(124, 200)
        Me.代理人_口座名義人.MaxLength = 0
        Me.代理人_口座名義人.Multiline = True
        Me.代理人_口座名義人.Name = "代理人_口座名義人"
        Me.代理人_口座名義人.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.代理人_口座名義人.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.代理人_口座名義人.Size = New System.Drawing.Size(363, 43)
        Me.代理人_口座名義人.TabIndex = 11
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(17, 172)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(106, 27)
        Me.Label24.TabIndex = 83
        Me.Label24.Text = "預金種別"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '代理人_口座名義人カナ
        '
        Me.代理人_口座名義人カナ.AcceptsReturn = True
        Me.代理人_口座名義人カナ.BackColor = System.Drawing.SystemColors.Window
        Me.代理人_口座名義人カナ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.代理人_口座名義人カナ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.代理人_口座名義人カナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.代理人_口座名義人カナ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.代理人_口座名義人カナ.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.代理人_口座名義人カナ.Location = New System.Drawing.Point(124, 242)
        Me.代理人_口座名義人カナ.MaxLength = 0
        Me.代理人_口座名義人カナ.Multiline = True
        Me.代理人_口座名義人カナ.Name = "代理人_口座名義人カナ"
        Me.代理人_口座名義人カナ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.代理人_口座名義人カナ.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.代理人_口座名義人カナ.Size = New System.Drawing.Size(363, 43)
        Me.代理人_口座名義人カナ.TabIndex = 12
        '
        '代理人_郵便番号
        '
        Me.代理人_郵便番号.AcceptsReturn = True
        Me.代理人_郵便番号.BackColor = System.Drawing.SystemColors.Window
        Me.代理人_郵便番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.代理人_郵便番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.代理人_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.代理人_郵便番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.代理人_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.代理人_郵便番号.Location = New System.Drawing.Point(124, 59)
        Me.代理人_郵便番号.MaxLength = 8
        Me.代理人_郵便番号.Name = "代理人_郵便番号"
        Me.代理人_郵便番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.代理人_郵便番号.Size = New System.Drawing.Size(88, 26)
        Me.代理人_郵便番号.TabIndex = 1
        '
        '代理人名
        '
        Me.代理人名.AcceptsReturn = True
        Me.代理人名.BackColor = System.Drawing.SystemColors.Window
        Me.代理人名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.代理人名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.代理人名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.代理人名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.代理人名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.代理人名.Location = New System.Drawing.Point(124, 15)
        Me.代理人名.MaxLength = 0
        Me.代理人名.Multiline = True
        Me.代理人名.Name = "代理人名"
        Me.代理人名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.代理人名.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.代理人名.Size = New System.Drawing.Size(363, 43)
        Me.代理人名.TabIndex = 0
        '
        '代理人_住所
        '
        Me.代理人_住所.AcceptsReturn = True
        Me.代理人_住所.BackColor = System.Drawing.SystemColors.Window
        Me.代理人_住所.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.代理人_住所.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.代理人_住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.代理人_住所.ForeColor = System.Drawing.SystemColors.WindowText
        Me.代理人_住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.代理人_住所.Location = New System.Drawing.Point(124, 86)
        Me.代理人_住所.MaxLength = 0
        Me.代理人_住所.Multiline = True
        Me.代理人_住所.Name = "代理人_住所"
        Me.代理人_住所.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.代理人_住所.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.代理人_住所.Size = New System.Drawing.Size(363, 26)
        Me.代理人_住所.TabIndex = 2
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(499, 155)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(89, 19)
        Me.Label42.TabIndex = 684
        Me.Label42.Text = "金融機関"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_金融機関
        '
        Me.Panel_金融機関.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_金融機関.Controls.Add(Me.Label32)
        Me.Panel_金融機関.Controls.Add(Me.Label17)
        Me.Panel_金融機関.Controls.Add(Me.支店CD)
        Me.Panel_金融機関.Controls.Add(Me.Label16)
        Me.Panel_金融機関.Controls.Add(Me.金融機関CD)
        Me.Panel_金融機関.Controls.Add(Me.Label15)
        Me.Panel_金融機関.Controls.Add(Me.口座名義人カナ)
        Me.Panel_金融機関.Controls.Add(Me.Label18)
        Me.Panel_金融機関.Controls.Add(Me.口座名義人)
        Me.Panel_金融機関.Controls.Add(Me.Label19)
        Me.Panel_金融機関.Controls.Add(Me.口座番号)
        Me.Panel_金融機関.Controls.Add(Me.Label20)
        Me.Panel_金融機関.Controls.Add(Me.支店種別)
        Me.Panel_金融機関.Controls.Add(Me.預金種別)
        Me.Panel_金融機関.Controls.Add(Me.支店名)
        Me.Panel_金融機関.Controls.Add(Me.金融機関名)
        Me.Panel_金融機関.Controls.Add(Me.金融機関種別)
        Me.Panel_金融機関.Enabled = False
        Me.Panel_金融機関.Location = New System.Drawing.Point(485, 164)
        Me.Panel_金融機関.Name = "Panel_金融機関"
        Me.Panel_金融機関.Size = New System.Drawing.Size(506, 195)
        Me.Panel_金融機関.TabIndex = 7
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(407, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(89, 15)
        Me.Label32.TabIndex = 106
        Me.Label32.Text = "×機関コード"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label32.Visible = False
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(17, 43)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(106, 25)
        Me.Label17.TabIndex = 102
        Me.Label17.Text = "支店名"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '支店CD
        '
        Me.支店CD.AcceptsReturn = True
        Me.支店CD.BackColor = System.Drawing.SystemColors.Window
        Me.支店CD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店CD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.支店CD.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.支店CD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.支店CD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.支店CD.Location = New System.Drawing.Point(439, 42)
        Me.支店CD.MaxLength = 3
        Me.支店CD.Name = "支店CD"
        Me.支店CD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.支店CD.Size = New System.Drawing.Size(48, 26)
        Me.支店CD.TabIndex = 5
        Me.支店CD.Visible = False
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(17, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(106, 27)
        Me.Label16.TabIndex = 101
        Me.Label16.Text = "金融機関名"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '金融機関CD
        '
        Me.金融機関CD.AcceptsReturn = True
        Me.金融機関CD.BackColor = System.Drawing.SystemColors.Window
        Me.金融機関CD.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.金融機関CD.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.金融機関CD.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.金融機関CD.ForeColor = System.Drawing.SystemColors.WindowText
        Me.金融機関CD.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.金融機関CD.Location = New System.Drawing.Point(439, 15)
        Me.金融機関CD.MaxLength = 4
        Me.金融機関CD.Name = "金融機関CD"
        Me.金融機関CD.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.金融機関CD.Size = New System.Drawing.Size(48, 26)
        Me.金融機関CD.TabIndex = 2
        Me.金融機関CD.Visible = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(17, 69)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(106, 27)
        Me.Label15.TabIndex = 100
        Me.Label15.Text = "預金種別"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '口座名義人カナ
        '
        Me.口座名義人カナ.AcceptsReturn = True
        Me.口座名義人カナ.BackColor = System.Drawing.SystemColors.Window
        Me.口座名義人カナ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.口座名義人カナ.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.口座名義人カナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.口座名義人カナ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.口座名義人カナ.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.口座名義人カナ.Location = New System.Drawing.Point(124, 139)
        Me.口座名義人カナ.MaxLength = 0
        Me.口座名義人カナ.Multiline = True
        Me.口座名義人カナ.Name = "口座名義人カナ"
        Me.口座名義人カナ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.口座名義人カナ.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.口座名義人カナ.Size = New System.Drawing.Size(363, 43)
        Me.口座名義人カナ.TabIndex = 9
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(223, 69)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(106, 27)
        Me.Label18.TabIndex = 103
        Me.Label18.Text = "口座番号"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '口座名義人
        '
        Me.口座名義人.AcceptsReturn = True
        Me.口座名義人.BackColor = System.Drawing.SystemColors.Window
        Me.口座名義人.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.口座名義人.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.口座名義人.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.口座名義人.ForeColor = System.Drawing.SystemColors.WindowText
        Me.口座名義人.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.口座名義人.Location = New System.Drawing.Point(124, 97)
        Me.口座名義人.MaxLength = 0
        Me.口座名義人.Multiline = True
        Me.口座名義人.Name = "口座名義人"
        Me.口座名義人.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.口座名義人.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.口座名義人.Size = New System.Drawing.Size(363, 43)
        Me.口座名義人.TabIndex = 8
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(17, 97)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(106, 42)
        Me.Label19.TabIndex = 104
        Me.Label19.Text = "口座名義人"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '口座番号
        '
        Me.口座番号.AcceptsReturn = True
        Me.口座番号.BackColor = System.Drawing.SystemColors.Window
        Me.口座番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.口座番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.口座番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.口座番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.口座番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.口座番号.Location = New System.Drawing.Point(330, 70)
        Me.口座番号.MaxLength = 7
        Me.口座番号.Name = "口座番号"
        Me.口座番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.口座番号.Size = New System.Drawing.Size(80, 26)
        Me.口座番号.TabIndex = 7
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(17, 140)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(106, 42)
        Me.Label20.TabIndex = 105
        Me.Label20.Text = "フリガナ"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '支店種別
        '
        Me.支店種別.BackColor = System.Drawing.SystemColors.Window
        Me.支店種別.Cursor = System.Windows.Forms.Cursors.Default
        Me.支店種別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.支店種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.支店種別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.支店種別.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.支店種別.Items.AddRange(New Object() {"本店", "支店", "出張所", "支所", "営業部", "代理店", " "})
        Me.支店種別.Location = New System.Drawing.Point(330, 42)
        Me.支店種別.Name = "支店種別"
        Me.支店種別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.支店種別.Size = New System.Drawing.Size(108, 27)
        Me.支店種別.TabIndex = 4
        '
        '預金種別
        '
        Me.預金種別.BackColor = System.Drawing.SystemColors.Window
        Me.預金種別.Cursor = System.Windows.Forms.Cursors.Default
        Me.預金種別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.預金種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.預金種別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.預金種別.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.預金種別.Items.AddRange(New Object() {"普通", "当座"})
        Me.預金種別.Location = New System.Drawing.Point(124, 69)
        Me.預金種別.Name = "預金種別"
        Me.預金種別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.預金種別.Size = New System.Drawing.Size(80, 27)
        Me.預金種別.TabIndex = 6
        '
        '支店名
        '
        Me.支店名.AcceptsReturn = True
        Me.支店名.BackColor = System.Drawing.SystemColors.Window
        Me.支店名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.支店名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.支店名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.支店名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.支店名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.支店名.Location = New System.Drawing.Point(124, 42)
        Me.支店名.MaxLength = 0
        Me.支店名.Name = "支店名"
        Me.支店名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.支店名.Size = New System.Drawing.Size(205, 26)
        Me.支店名.TabIndex = 3
        '
        '金融機関名
        '
        Me.金融機関名.AcceptsReturn = True
        Me.金融機関名.BackColor = System.Drawing.SystemColors.Window
        Me.金融機関名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.金融機関名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.金融機関名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.金融機関名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.金融機関名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.金融機関名.Location = New System.Drawing.Point(124, 15)
        Me.金融機関名.MaxLength = 0
        Me.金融機関名.Name = "金融機関名"
        Me.金融機関名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.金融機関名.Size = New System.Drawing.Size(205, 26)
        Me.金融機関名.TabIndex = 0
        '
        '金融機関種別
        '
        Me.金融機関種別.BackColor = System.Drawing.SystemColors.Window
        Me.金融機関種別.Cursor = System.Windows.Forms.Cursors.Default
        Me.金融機関種別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.金融機関種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.金融機関種別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.金融機関種別.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.金融機関種別.Items.AddRange(New Object() {"銀行", "金庫", "農協", "組合"})
        Me.金融機関種別.Location = New System.Drawing.Point(330, 14)
        Me.金融機関種別.Name = "金融機関種別"
        Me.金融機関種別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.金融機関種別.Size = New System.Drawing.Size(108, 27)
        Me.金融機関種別.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(17, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(106, 43)
        Me.Label7.TabIndex = 687
        Me.Label7.Text = "委任人名"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '委任人_郵便番号
        '
        Me.委任人_郵便番号.AcceptsReturn = True
        Me.委任人_郵便番号.BackColor = System.Drawing.SystemColors.Window
        Me.委任人_郵便番号.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.委任人_郵便番号.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.委任人_郵便番号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.委任人_郵便番号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.委任人_郵便番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.委任人_郵便番号.Location = New System.Drawing.Point(124, 59)
        Me.委任人_郵便番号.MaxLength = 8
        Me.委任人_郵便番号.Name = "委任人_郵便番号"
        Me.委任人_郵便番号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.委任人_郵便番号.Size = New System.Drawing.Size(88, 26)
        Me.委任人_郵便番号.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(17, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(106, 43)
        Me.Label8.TabIndex = 691
        Me.Label8.Text = "住所"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(17, 59)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(106, 26)
        Me.Label9.TabIndex = 690
        Me.Label9.Text = "郵便番号"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_委任人
        '
        Me.Panel_委任人.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_委任人.Controls.Add(Me.Label7)
        Me.Panel_委任人.Controls.Add(Me.委任人名)
        Me.Panel_委任人.Controls.Add(Me.委任人_住所)
        Me.Panel_委任人.Controls.Add(Me.Label9)
        Me.Panel_委任人.Controls.Add(Me.Label8)
        Me.Panel_委任人.Controls.Add(Me.委任人_郵便番号)
        Me.Panel_委任人.Enabled = False
        Me.Panel_委任人.Location = New System.Drawing.Point(15, 530)
        Me.Panel_委任人.Name = "Panel_委任人"
        Me.Panel_委任人.Size = New System.Drawing.Size(457, 141)
        Me.Panel_委任人.TabIndex = 5
        '
        '委任人名
        '
        Me.委任人名.AcceptsReturn = True
        Me.委任人名.BackColor = System.Drawing.SystemColors.Window
        Me.委任人名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.委任人名.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.委任人名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.委任人名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.委任人名.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.委任人名.Location = New System.Drawing.Point(124, 15)
        Me.委任人名.MaxLength = 0
        Me.委任人名.Multiline = True
        Me.委任人名.Name = "委任人名"
        Me.委任人名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.委任人名.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.委任人名.Size = New System.Drawing.Size(315, 43)
        Me.委任人名.TabIndex = 0
        '
        '委任人_住所
        '
        Me.委任人_住所.AcceptsReturn = True
        Me.委任人_住所.BackColor = System.Drawing.SystemColors.Window
        Me.委任人_住所.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.委任人_住所.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.委任人_住所.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.委任人_住所.ForeColor = System.Drawing.SystemColors.WindowText
        Me.委任人_住所.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.委任人_住所.Location = New System.Drawing.Point(124, 86)
        Me.委任人_住所.MaxLength = 0
        Me.委任人_住所.Multiline = True
        Me.委任人_住所.Name = "委任人_住所"
        Me.委任人_住所.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.委任人_住所.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.委任人_住所.Size = New System.Drawing.Size(315, 43)
        Me.委任人_住所.TabIndex = 2
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(34, 520)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(69, 19)
        Me.Label31.TabIndex = 693
        Me.Label31.Text = "委任人"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel_県外
        '
        Me.Panel_県外.Controls.Add(Me.Label41)
        Me.Panel_県外.Controls.Add(Me._Label_18)
        Me.Panel_県外.Controls.Add(Me.県外表別2)
        Me.Panel_県外.Controls.Add(Me.県外表別1)
        Me.Panel_県外.Controls.Add(Me.県外機関コード2)
        Me.Panel_県外.Controls.Add(Me.県外機関コード1)
        Me.Panel_県外.Controls.Add(Me.県外番号2)
        Me.Panel_県外.Controls.Add(Me.県外番号1)
        Me.Panel_県外.Controls.Add(Me.Label6)
        Me.Panel_県外.Enabled = False
        Me.Panel_県外.Location = New System.Drawing.Point(994, 160)
        Me.Panel_県外.Name = "Panel_県外"
        Me.Panel_県外.Size = New System.Drawing.Size(442, 71)
        Me.Panel_県外.TabIndex = 6
        Me.Panel_県外.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(18, 41)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(104, 16)
        Me.Label41.TabIndex = 694
        Me.Label41.Text = "県外／国保連"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Chk_委任人
        '
        Me.Chk_委任人.AutoSize = True
        Me.Chk_委任人.Checked = True
        Me.Chk_委任人.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_委任人.Enabled = False
        Me.Chk_委任人.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chk_委任人.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Chk_委任人.Location = New System.Drawing.Point(132, 520)
        Me.Chk_委任人.Name = "Chk_委任人"
        Me.Chk_委任人.Size = New System.Drawing.Size(127, 22)
        Me.Chk_委任人.TabIndex = 4
        Me.Chk_委任人.Text = "施術者と同じ"
        Me.Chk_委任人.UseVisualStyleBackColor = True
        '
        '従事施術者名8
        '
        Me.従事施術者名8.AcceptsReturn = True
        Me.従事施術者名8.BackColor = System.Drawing.SystemColors.Window
        Me.従事施術者名8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.従事施術者名8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.従事施術者名8.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.従事施術者名8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.従事施術者名8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.従事施術者名8.Location = New System.Drawing.Point(299, 78)
        Me.従事施術者名8.MaxLength = 0
        Me.従事施術者名8.Name = "従事施術者名8"
        Me.従事施術者名8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.従事施術者名8.Size = New System.Drawing.Size(178, 26)
        Me.従事施術者名8.TabIndex = 7
        '
        '従事施術者名7
        '
        Me.従事施術者名7.AcceptsReturn = True
        Me.従事施術者名7.BackColor = System.Drawing.SystemColors.Window
        Me.従事施術者名7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.従事施術者名7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.従事施術者名7.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.従事施術者名7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.従事施術者名7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.従事施術者名7.Location = New System.Drawing.Point(299, 53)
        Me.従事施術者名7.MaxLength = 0
        Me.従事施術者名7.Name = "従事施術者名7"
        Me.従事施術者名7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.従事施術者名7.Size = New System.Drawing.Size(178, 26)
        Me.従事施術者名7.TabIndex = 6
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(70, 54)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(24, 24)
        Me.Label43.TabIndex = 110
        Me.Label43.Text = "３"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.Color.White
        Me.Label44.Location = New System.Drawing.Point(70, 29)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(24, 24)
        Me.Label44.TabIndex = 109
        Me.Label44.Text = "２"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(70, 3)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(24, 25)
        Me.Label45.TabIndex = 108
        Me.Label45.Text = "１"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(70, 79)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(24, 25)
        Me.Label46.TabIndex = 698
        Me.Label46.Text = "４"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(274, 79)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(24, 25)
        Me.Label47.TabIndex = 702
        Me.Label47.Text = "８"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label48.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(274, 54)
        Me.Label48.Name = "Label48"
        Me.Label48.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label48.Size = New System.Drawing.Size(24, 24)
        Me.Label48.TabIndex = 701
        Me.Label48.Text = "７"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(274, 29)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(24, 24)
        Me.Label49.TabIndex = 700
        Me.Label49.Text = "６"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(274, 3)
        Me.Label50.Name = "Label50"
        Me.Label50.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label50.Size = New System.Drawing.Size(24, 25)
        Me.Label50.TabIndex = 699
        Me.Label50.Text = "５"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel_従事施術者
        '
        Me.Panel_従事施術者.Controls.Add(Me.従事施術者名6)
        Me.Panel_従事施術者.Controls.Add(Me.従事施術者名5)
        Me.Panel_従事施術者.Controls.Add(Me.Label47)
        Me.Panel_従事施術者.Controls.Add(Me.Label48)
        Me.Panel_従事施術者.Controls.Add(Me.Label49)
        Me.Panel_従事施術者.Controls.Add(Me.Label50)
        Me.Panel_従事施術者.Controls.Add(Me.Label46)
        Me.Panel_従事施術者.Controls.Add(Me.Label43)
        Me.Panel_従事施術者.Controls.Add(Me.従事施術者名8)
        Me.Panel_従事施術者.Controls.Add(Me.Label44)
        Me.Panel_従事施術者.Controls.Add(Me.従事施術者名7)
        Me.Panel_従事施術者.Controls.Add(Me.Label45)
        Me.Panel_従事施術者.Controls.Add(Me.従事施術者名4)
        Me.Panel_従事施術者.Controls.Add(Me.従事施術者名3)
        Me.Panel_従事施術者.Controls.Add(Me.従事施術者名2)
        Me.Panel_従事施術者.Controls.Add(Me.従事施術者名1)
        Me.Panel_従事施術者.Controls.Add(Me.Label34)
        Me.Panel_従事施術者.Enabled = False
        Me.Panel_従事施術者.Location = New System.Drawing.Point(514, 43)
        Me.Panel_従事施術者.Name = "Panel_従事施術者"
        Me.Panel_従事施術者.Size = New System.Drawing.Size(487, 110)
        Me.Panel_従事施術者.TabIndex = 6
        '
        '従事施術者名6
        '
        Me.従事施術者名6.AcceptsReturn = True
        Me.従事施術者名6.BackColor = System.Drawing.SystemColors.Window
        Me.従事施術者名6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.従事施術者名6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.従事施術者名6.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.従事施術者名6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.従事施術者名6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.従事施術者名6.Location = New System.Drawing.Point(299, 28)
        Me.従事施術者名6.MaxLength = 0
        Me.従事施術者名6.Name = "従事施術者名6"
        Me.従事施術者名6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.従事施術者名6.Size = New System.Drawing.Size(178, 26)
        Me.従事施術者名6.TabIndex = 5
        '
        '従事施術者名5
        '
        Me.従事施術者名5.AcceptsReturn = True
        Me.従事施術者名5.BackColor = System.Drawing.SystemColors.Window
        Me.従事施術者名5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.従事施術者名5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.従事施術者名5.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.従事施術者名5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.従事施術者名5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.従事施術者名5.Location = New System.Drawing.Point(299, 3)
        Me.従事施術者名5.MaxLength = 0
        Me.従事施術者名5.Name = "従事施術者名5"
        Me.従事施術者名5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.従事施術者名5.Size = New System.Drawing.Size(178, 26)
        Me.従事施術者名5.TabIndex = 4
        '
        'M機関登録
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 701)
        Me.Controls.Add(Me.Panel_従事施術者)
        Me.Controls.Add(Me.Chk_委任人)
        Me.Controls.Add(Me.Panel_県外)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Panel_委任人)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Panel_代理人)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.Panel_金融機関)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.Panel)
        Me.Controls.Add(Me.Btn_検索)
        Me.Controls.Add(Me.機関ID)
        Me.Controls.Add(Me.lbl_機関ID)
        Me.Controls.Add(Me.処理区分)
        Me.Controls.Add(Me.lbl_処理区分)
        Me.Controls.Add(Me.StatusBar)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "M機関登録"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "機関登録"
        Me.StatusBar.ResumeLayout(false)
        Me.StatusBar.PerformLayout
        Me.Panel.ResumeLayout(false)
        Me.Panel.PerformLayout
        Me.Panel_師会名.ResumeLayout(false)
        Me.ToolStrip見出.ResumeLayout(false)
        Me.ToolStrip見出.PerformLayout
        Me.Panel_代理人.ResumeLayout(false)
        Me.Panel_代理人.PerformLayout
        Me.Panel_金融機関.ResumeLayout(false)
        Me.Panel_金融機関.PerformLayout
        Me.Panel_委任人.ResumeLayout(false)
        Me.Panel_委任人.PerformLayout
        Me.Panel_県外.ResumeLayout(false)
        Me.Panel_県外.PerformLayout
        Me.Panel_従事施術者.ResumeLayout(false)
        Me.Panel_従事施術者.PerformLayout
        Me.ResumeLayout(false)
        Me.PerformLayout

End Sub

End Class
