Partial Class M印刷設定
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(M印刷設定))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.StatusBarLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.txt_CD18 = New System.Windows.Forms.TextBox()
        Me.txt_CD17 = New System.Windows.Forms.TextBox()
        Me.txt_CD16 = New System.Windows.Forms.TextBox()
        Me.txt_CD15 = New System.Windows.Forms.TextBox()
        Me.lbl_行19 = New System.Windows.Forms.Label()
        Me.lbl_行18 = New System.Windows.Forms.Label()
        Me.lbl_行17 = New System.Windows.Forms.Label()
        Me.lbl_行16 = New System.Windows.Forms.Label()
        Me.lbl_行15 = New System.Windows.Forms.Label()
        Me.txt_CD19 = New System.Windows.Forms.TextBox()
        Me.VScrollBar = New System.Windows.Forms.VScrollBar()
        Me.txt_CD03 = New System.Windows.Forms.TextBox()
        Me.txt_CD02 = New System.Windows.Forms.TextBox()
        Me.txt_CD01 = New System.Windows.Forms.TextBox()
        Me.txt_CD00 = New System.Windows.Forms.TextBox()
        Me.txt_CD14 = New System.Windows.Forms.TextBox()
        Me.txt_CD13 = New System.Windows.Forms.TextBox()
        Me.txt_CD12 = New System.Windows.Forms.TextBox()
        Me.txt_CD11 = New System.Windows.Forms.TextBox()
        Me.txt_CD10 = New System.Windows.Forms.TextBox()
        Me.txt_CD09 = New System.Windows.Forms.TextBox()
        Me.txt_CD08 = New System.Windows.Forms.TextBox()
        Me.txt_CD07 = New System.Windows.Forms.TextBox()
        Me.txt_CD06 = New System.Windows.Forms.TextBox()
        Me.txt_CD05 = New System.Windows.Forms.TextBox()
        Me.lbl_行14 = New System.Windows.Forms.Label()
        Me.lbl_行13 = New System.Windows.Forms.Label()
        Me.lbl_行12 = New System.Windows.Forms.Label()
        Me.lbl_行11 = New System.Windows.Forms.Label()
        Me.lbl_行10 = New System.Windows.Forms.Label()
        Me.lbl_行09 = New System.Windows.Forms.Label()
        Me.lbl_行08 = New System.Windows.Forms.Label()
        Me.lbl_行07 = New System.Windows.Forms.Label()
        Me.lbl_行06 = New System.Windows.Forms.Label()
        Me.lbl_行05 = New System.Windows.Forms.Label()
        Me.lbl_行04 = New System.Windows.Forms.Label()
        Me.lbl_行03 = New System.Windows.Forms.Label()
        Me.lbl_行02 = New System.Windows.Forms.Label()
        Me.lbl_行01 = New System.Windows.Forms.Label()
        Me.lbl_行00 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_名称 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_CD04 = New System.Windows.Forms.TextBox()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_F12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_行削除 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.lbl_名称00 = New System.Windows.Forms.Label()
        Me.lbl_名称01 = New System.Windows.Forms.Label()
        Me.lbl_名称03 = New System.Windows.Forms.Label()
        Me.lbl_名称02 = New System.Windows.Forms.Label()
        Me.lbl_名称04 = New System.Windows.Forms.Label()
        Me.lbl_名称09 = New System.Windows.Forms.Label()
        Me.lbl_名称08 = New System.Windows.Forms.Label()
        Me.lbl_名称07 = New System.Windows.Forms.Label()
        Me.lbl_名称06 = New System.Windows.Forms.Label()
        Me.lbl_名称05 = New System.Windows.Forms.Label()
        Me.lbl_名称14 = New System.Windows.Forms.Label()
        Me.lbl_名称13 = New System.Windows.Forms.Label()
        Me.lbl_名称12 = New System.Windows.Forms.Label()
        Me.lbl_名称11 = New System.Windows.Forms.Label()
        Me.lbl_名称10 = New System.Windows.Forms.Label()
        Me.lbl_名称17 = New System.Windows.Forms.Label()
        Me.lbl_名称18 = New System.Windows.Forms.Label()
        Me.lbl_名称19 = New System.Windows.Forms.Label()
        Me.lbl_名称16 = New System.Windows.Forms.Label()
        Me.lbl_名称15 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Cmb_委任00 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任01 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任02 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任04 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任03 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任09 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任08 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任07 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任06 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任05 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任14 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任13 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任12 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任11 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任10 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任19 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任18 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任17 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任16 = New System.Windows.Forms.ComboBox()
        Me.Cmb_委任15 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chk_総括票19 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票18 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票17 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票16 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票15 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票14 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票13 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票12 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票11 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票10 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票09 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票08 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票07 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票06 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票05 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票04 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票03 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票02 = New System.Windows.Forms.CheckBox()
        Me.chk_総括票01 = New System.Windows.Forms.CheckBox()
        Me.lbl_総括票19 = New System.Windows.Forms.Label()
        Me.lbl_総括票18 = New System.Windows.Forms.Label()
        Me.lbl_総括票17 = New System.Windows.Forms.Label()
        Me.lbl_総括票16 = New System.Windows.Forms.Label()
        Me.lbl_総括票15 = New System.Windows.Forms.Label()
        Me.lbl_総括票14 = New System.Windows.Forms.Label()
        Me.lbl_総括票13 = New System.Windows.Forms.Label()
        Me.lbl_総括票12 = New System.Windows.Forms.Label()
        Me.lbl_総括票11 = New System.Windows.Forms.Label()
        Me.lbl_総括票10 = New System.Windows.Forms.Label()
        Me.lbl_総括票09 = New System.Windows.Forms.Label()
        Me.lbl_総括票08 = New System.Windows.Forms.Label()
        Me.lbl_総括票07 = New System.Windows.Forms.Label()
        Me.lbl_総括票06 = New System.Windows.Forms.Label()
        Me.lbl_総括票05 = New System.Windows.Forms.Label()
        Me.lbl_総括票04 = New System.Windows.Forms.Label()
        Me.lbl_総括票03 = New System.Windows.Forms.Label()
        Me.lbl_総括票02 = New System.Windows.Forms.Label()
        Me.lbl_総括票01 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.chk_総括票00 = New System.Windows.Forms.CheckBox()
        Me.lbl_総括票00 = New System.Windows.Forms.Label()
        Me.Cmb_番号01 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Cmb_番号00 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号03 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号02 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号07 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号06 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号05 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号04 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号09 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号08 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号19 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号18 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号17 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号16 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号15 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号14 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号13 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号12 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号11 = New System.Windows.Forms.ComboBox()
        Me.Cmb_番号10 = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip見出.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBarLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 639)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(894, 23)
        Me.StatusStrip.TabIndex = 61
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'StatusBarLabel
        '
        Me.StatusBarLabel.Font = New System.Drawing.Font("メイリオ", 9.0!)
        Me.StatusBarLabel.Name = "StatusBarLabel"
        Me.StatusBarLabel.Size = New System.Drawing.Size(116, 18)
        Me.StatusBarLabel.Text = "印刷設定　起動中..."
        '
        'txt_CD18
        '
        Me.txt_CD18.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD18.Location = New System.Drawing.Point(61, 558)
        Me.txt_CD18.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD18.MaxLength = 10
        Me.txt_CD18.Name = "txt_CD18"
        Me.txt_CD18.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD18.TabIndex = 72
        Me.txt_CD18.WordWrap = False
        '
        'txt_CD17
        '
        Me.txt_CD17.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD17.Location = New System.Drawing.Point(61, 533)
        Me.txt_CD17.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD17.MaxLength = 10
        Me.txt_CD17.Name = "txt_CD17"
        Me.txt_CD17.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD17.TabIndex = 68
        Me.txt_CD17.WordWrap = False
        '
        'txt_CD16
        '
        Me.txt_CD16.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD16.Location = New System.Drawing.Point(61, 508)
        Me.txt_CD16.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD16.MaxLength = 10
        Me.txt_CD16.Name = "txt_CD16"
        Me.txt_CD16.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD16.TabIndex = 64
        Me.txt_CD16.WordWrap = False
        '
        'txt_CD15
        '
        Me.txt_CD15.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD15.Location = New System.Drawing.Point(61, 483)
        Me.txt_CD15.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD15.MaxLength = 10
        Me.txt_CD15.Name = "txt_CD15"
        Me.txt_CD15.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD15.TabIndex = 60
        Me.txt_CD15.WordWrap = False
        '
        'lbl_行19
        '
        Me.lbl_行19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行19.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行19.ForeColor = System.Drawing.Color.White
        Me.lbl_行19.Location = New System.Drawing.Point(17, 584)
        Me.lbl_行19.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行19.Name = "lbl_行19"
        Me.lbl_行19.Size = New System.Drawing.Size(43, 25)
        Me.lbl_行19.TabIndex = 163
        Me.lbl_行19.Text = "20"
        Me.lbl_行19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行19.UseCompatibleTextRendering = True
        '
        'lbl_行18
        '
        Me.lbl_行18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行18.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行18.ForeColor = System.Drawing.Color.White
        Me.lbl_行18.Location = New System.Drawing.Point(17, 559)
        Me.lbl_行18.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行18.Name = "lbl_行18"
        Me.lbl_行18.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行18.TabIndex = 162
        Me.lbl_行18.Text = "19"
        Me.lbl_行18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行18.UseCompatibleTextRendering = True
        '
        'lbl_行17
        '
        Me.lbl_行17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行17.ForeColor = System.Drawing.Color.White
        Me.lbl_行17.Location = New System.Drawing.Point(17, 534)
        Me.lbl_行17.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行17.Name = "lbl_行17"
        Me.lbl_行17.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行17.TabIndex = 161
        Me.lbl_行17.Text = "18"
        Me.lbl_行17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行17.UseCompatibleTextRendering = True
        '
        'lbl_行16
        '
        Me.lbl_行16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行16.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行16.ForeColor = System.Drawing.Color.White
        Me.lbl_行16.Location = New System.Drawing.Point(17, 509)
        Me.lbl_行16.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行16.Name = "lbl_行16"
        Me.lbl_行16.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行16.TabIndex = 160
        Me.lbl_行16.Text = "17"
        Me.lbl_行16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行16.UseCompatibleTextRendering = True
        '
        'lbl_行15
        '
        Me.lbl_行15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行15.ForeColor = System.Drawing.Color.White
        Me.lbl_行15.Location = New System.Drawing.Point(17, 484)
        Me.lbl_行15.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行15.Name = "lbl_行15"
        Me.lbl_行15.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行15.TabIndex = 159
        Me.lbl_行15.Text = "16"
        Me.lbl_行15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行15.UseCompatibleTextRendering = True
        '
        'txt_CD19
        '
        Me.txt_CD19.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD19.Location = New System.Drawing.Point(61, 583)
        Me.txt_CD19.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD19.MaxLength = 10
        Me.txt_CD19.Name = "txt_CD19"
        Me.txt_CD19.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD19.TabIndex = 76
        Me.txt_CD19.WordWrap = False
        '
        'VScrollBar
        '
        Me.VScrollBar.LargeChange = 20
        Me.VScrollBar.Location = New System.Drawing.Point(854, 108)
        Me.VScrollBar.Maximum = 499
        Me.VScrollBar.Name = "VScrollBar"
        Me.VScrollBar.Size = New System.Drawing.Size(22, 499)
        Me.VScrollBar.TabIndex = 80
        '
        'txt_CD03
        '
        Me.txt_CD03.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD03.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD03.Location = New System.Drawing.Point(61, 181)
        Me.txt_CD03.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD03.MaxLength = 10
        Me.txt_CD03.Name = "txt_CD03"
        Me.txt_CD03.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD03.TabIndex = 12
        Me.txt_CD03.WordWrap = False
        '
        'txt_CD02
        '
        Me.txt_CD02.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD02.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD02.Location = New System.Drawing.Point(61, 156)
        Me.txt_CD02.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD02.MaxLength = 10
        Me.txt_CD02.Name = "txt_CD02"
        Me.txt_CD02.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD02.TabIndex = 8
        Me.txt_CD02.WordWrap = False
        '
        'txt_CD01
        '
        Me.txt_CD01.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD01.Location = New System.Drawing.Point(61, 131)
        Me.txt_CD01.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD01.MaxLength = 10
        Me.txt_CD01.Name = "txt_CD01"
        Me.txt_CD01.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD01.TabIndex = 4
        Me.txt_CD01.WordWrap = False
        '
        'txt_CD00
        '
        Me.txt_CD00.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD00.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD00.Location = New System.Drawing.Point(61, 106)
        Me.txt_CD00.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD00.MaxLength = 10
        Me.txt_CD00.Name = "txt_CD00"
        Me.txt_CD00.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD00.TabIndex = 0
        Me.txt_CD00.WordWrap = False
        '
        'txt_CD14
        '
        Me.txt_CD14.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD14.Location = New System.Drawing.Point(61, 458)
        Me.txt_CD14.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD14.MaxLength = 10
        Me.txt_CD14.Name = "txt_CD14"
        Me.txt_CD14.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD14.TabIndex = 56
        Me.txt_CD14.WordWrap = False
        '
        'txt_CD13
        '
        Me.txt_CD13.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD13.Location = New System.Drawing.Point(61, 433)
        Me.txt_CD13.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD13.MaxLength = 10
        Me.txt_CD13.Name = "txt_CD13"
        Me.txt_CD13.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD13.TabIndex = 52
        Me.txt_CD13.WordWrap = False
        '
        'txt_CD12
        '
        Me.txt_CD12.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD12.Location = New System.Drawing.Point(61, 408)
        Me.txt_CD12.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD12.MaxLength = 10
        Me.txt_CD12.Name = "txt_CD12"
        Me.txt_CD12.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD12.TabIndex = 48
        Me.txt_CD12.WordWrap = False
        '
        'txt_CD11
        '
        Me.txt_CD11.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD11.Location = New System.Drawing.Point(61, 383)
        Me.txt_CD11.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD11.MaxLength = 10
        Me.txt_CD11.Name = "txt_CD11"
        Me.txt_CD11.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD11.TabIndex = 44
        Me.txt_CD11.WordWrap = False
        '
        'txt_CD10
        '
        Me.txt_CD10.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD10.Location = New System.Drawing.Point(61, 358)
        Me.txt_CD10.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD10.MaxLength = 10
        Me.txt_CD10.Name = "txt_CD10"
        Me.txt_CD10.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD10.TabIndex = 40
        Me.txt_CD10.WordWrap = False
        '
        'txt_CD09
        '
        Me.txt_CD09.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD09.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD09.Location = New System.Drawing.Point(61, 331)
        Me.txt_CD09.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD09.MaxLength = 10
        Me.txt_CD09.Name = "txt_CD09"
        Me.txt_CD09.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD09.TabIndex = 36
        Me.txt_CD09.WordWrap = False
        '
        'txt_CD08
        '
        Me.txt_CD08.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD08.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD08.Location = New System.Drawing.Point(61, 306)
        Me.txt_CD08.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD08.MaxLength = 10
        Me.txt_CD08.Name = "txt_CD08"
        Me.txt_CD08.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD08.TabIndex = 32
        Me.txt_CD08.WordWrap = False
        '
        'txt_CD07
        '
        Me.txt_CD07.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD07.Location = New System.Drawing.Point(61, 281)
        Me.txt_CD07.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD07.MaxLength = 10
        Me.txt_CD07.Name = "txt_CD07"
        Me.txt_CD07.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD07.TabIndex = 28
        Me.txt_CD07.WordWrap = False
        '
        'txt_CD06
        '
        Me.txt_CD06.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD06.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD06.Location = New System.Drawing.Point(61, 256)
        Me.txt_CD06.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD06.MaxLength = 10
        Me.txt_CD06.Name = "txt_CD06"
        Me.txt_CD06.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD06.TabIndex = 24
        Me.txt_CD06.WordWrap = False
        '
        'txt_CD05
        '
        Me.txt_CD05.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD05.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD05.Location = New System.Drawing.Point(61, 231)
        Me.txt_CD05.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD05.MaxLength = 10
        Me.txt_CD05.Name = "txt_CD05"
        Me.txt_CD05.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD05.TabIndex = 20
        Me.txt_CD05.WordWrap = False
        '
        'lbl_行14
        '
        Me.lbl_行14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行14.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行14.ForeColor = System.Drawing.Color.White
        Me.lbl_行14.Location = New System.Drawing.Point(17, 459)
        Me.lbl_行14.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行14.Name = "lbl_行14"
        Me.lbl_行14.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行14.TabIndex = 221
        Me.lbl_行14.Text = "15"
        Me.lbl_行14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行14.UseCompatibleTextRendering = True
        '
        'lbl_行13
        '
        Me.lbl_行13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行13.ForeColor = System.Drawing.Color.White
        Me.lbl_行13.Location = New System.Drawing.Point(17, 434)
        Me.lbl_行13.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行13.Name = "lbl_行13"
        Me.lbl_行13.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行13.TabIndex = 220
        Me.lbl_行13.Text = "14"
        Me.lbl_行13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行13.UseCompatibleTextRendering = True
        '
        'lbl_行12
        '
        Me.lbl_行12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行12.ForeColor = System.Drawing.Color.White
        Me.lbl_行12.Location = New System.Drawing.Point(17, 409)
        Me.lbl_行12.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行12.Name = "lbl_行12"
        Me.lbl_行12.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行12.TabIndex = 219
        Me.lbl_行12.Text = "13"
        Me.lbl_行12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行12.UseCompatibleTextRendering = True
        '
        'lbl_行11
        '
        Me.lbl_行11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行11.ForeColor = System.Drawing.Color.White
        Me.lbl_行11.Location = New System.Drawing.Point(17, 384)
        Me.lbl_行11.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行11.Name = "lbl_行11"
        Me.lbl_行11.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行11.TabIndex = 218
        Me.lbl_行11.Text = "12"
        Me.lbl_行11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行11.UseCompatibleTextRendering = True
        '
        'lbl_行10
        '
        Me.lbl_行10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行10.ForeColor = System.Drawing.Color.White
        Me.lbl_行10.Location = New System.Drawing.Point(17, 358)
        Me.lbl_行10.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行10.Name = "lbl_行10"
        Me.lbl_行10.Size = New System.Drawing.Size(43, 25)
        Me.lbl_行10.TabIndex = 217
        Me.lbl_行10.Text = "11"
        Me.lbl_行10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行10.UseCompatibleTextRendering = True
        '
        'lbl_行09
        '
        Me.lbl_行09.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行09.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行09.ForeColor = System.Drawing.Color.White
        Me.lbl_行09.Location = New System.Drawing.Point(17, 332)
        Me.lbl_行09.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行09.Name = "lbl_行09"
        Me.lbl_行09.Size = New System.Drawing.Size(43, 25)
        Me.lbl_行09.TabIndex = 216
        Me.lbl_行09.Text = "10"
        Me.lbl_行09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行09.UseCompatibleTextRendering = True
        '
        'lbl_行08
        '
        Me.lbl_行08.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行08.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行08.ForeColor = System.Drawing.Color.White
        Me.lbl_行08.Location = New System.Drawing.Point(17, 307)
        Me.lbl_行08.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行08.Name = "lbl_行08"
        Me.lbl_行08.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行08.TabIndex = 215
        Me.lbl_行08.Text = "9"
        Me.lbl_行08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行08.UseCompatibleTextRendering = True
        '
        'lbl_行07
        '
        Me.lbl_行07.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行07.ForeColor = System.Drawing.Color.White
        Me.lbl_行07.Location = New System.Drawing.Point(17, 282)
        Me.lbl_行07.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行07.Name = "lbl_行07"
        Me.lbl_行07.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行07.TabIndex = 214
        Me.lbl_行07.Text = "8"
        Me.lbl_行07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行07.UseCompatibleTextRendering = True
        '
        'lbl_行06
        '
        Me.lbl_行06.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行06.ForeColor = System.Drawing.Color.White
        Me.lbl_行06.Location = New System.Drawing.Point(17, 257)
        Me.lbl_行06.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行06.Name = "lbl_行06"
        Me.lbl_行06.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行06.TabIndex = 213
        Me.lbl_行06.Text = "7"
        Me.lbl_行06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行06.UseCompatibleTextRendering = True
        '
        'lbl_行05
        '
        Me.lbl_行05.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行05.ForeColor = System.Drawing.Color.White
        Me.lbl_行05.Location = New System.Drawing.Point(17, 232)
        Me.lbl_行05.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行05.Name = "lbl_行05"
        Me.lbl_行05.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行05.TabIndex = 212
        Me.lbl_行05.Text = "6"
        Me.lbl_行05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行05.UseCompatibleTextRendering = True
        '
        'lbl_行04
        '
        Me.lbl_行04.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行04.ForeColor = System.Drawing.Color.White
        Me.lbl_行04.Location = New System.Drawing.Point(17, 207)
        Me.lbl_行04.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行04.Name = "lbl_行04"
        Me.lbl_行04.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行04.TabIndex = 211
        Me.lbl_行04.Text = "5"
        Me.lbl_行04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行04.UseCompatibleTextRendering = True
        '
        'lbl_行03
        '
        Me.lbl_行03.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行03.ForeColor = System.Drawing.Color.White
        Me.lbl_行03.Location = New System.Drawing.Point(17, 182)
        Me.lbl_行03.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行03.Name = "lbl_行03"
        Me.lbl_行03.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行03.TabIndex = 210
        Me.lbl_行03.Text = "4"
        Me.lbl_行03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行03.UseCompatibleTextRendering = True
        '
        'lbl_行02
        '
        Me.lbl_行02.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行02.ForeColor = System.Drawing.Color.White
        Me.lbl_行02.Location = New System.Drawing.Point(17, 157)
        Me.lbl_行02.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行02.Name = "lbl_行02"
        Me.lbl_行02.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行02.TabIndex = 209
        Me.lbl_行02.Text = "3"
        Me.lbl_行02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行02.UseCompatibleTextRendering = True
        '
        'lbl_行01
        '
        Me.lbl_行01.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行01.ForeColor = System.Drawing.Color.White
        Me.lbl_行01.Location = New System.Drawing.Point(17, 132)
        Me.lbl_行01.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行01.Name = "lbl_行01"
        Me.lbl_行01.Size = New System.Drawing.Size(43, 24)
        Me.lbl_行01.TabIndex = 208
        Me.lbl_行01.Text = "2"
        Me.lbl_行01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行01.UseCompatibleTextRendering = True
        '
        'lbl_行00
        '
        Me.lbl_行00.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行00.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行00.ForeColor = System.Drawing.Color.White
        Me.lbl_行00.Location = New System.Drawing.Point(17, 106)
        Me.lbl_行00.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行00.Name = "lbl_行00"
        Me.lbl_行00.Size = New System.Drawing.Size(43, 25)
        Me.lbl_行00.TabIndex = 207
        Me.lbl_行00.Text = "1"
        Me.lbl_行00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行00.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(17, 67)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(43, 38)
        Me.Label4.TabIndex = 206
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'lbl_名称
        '
        Me.lbl_名称.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_名称.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称.ForeColor = System.Drawing.Color.White
        Me.lbl_名称.Location = New System.Drawing.Point(170, 67)
        Me.lbl_名称.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_名称.Name = "lbl_名称"
        Me.lbl_名称.Size = New System.Drawing.Size(323, 38)
        Me.lbl_名称.TabIndex = 205
        Me.lbl_名称.Text = "保険者名"
        Me.lbl_名称.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_名称.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(61, 67)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(108, 38)
        Me.Label2.TabIndex = 204
        Me.Label2.Text = "保険者番号※"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'txt_CD04
        '
        Me.txt_CD04.BackColor = System.Drawing.SystemColors.Window
        Me.txt_CD04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_CD04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_CD04.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_CD04.Location = New System.Drawing.Point(61, 206)
        Me.txt_CD04.Margin = New System.Windows.Forms.Padding(1, 3, 3, 3)
        Me.txt_CD04.MaxLength = 10
        Me.txt_CD04.Name = "txt_CD04"
        Me.txt_CD04.Size = New System.Drawing.Size(109, 26)
        Me.txt_CD04.TabIndex = 16
        Me.txt_CD04.WordWrap = False
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1, Me.Btn_F12, Me.ToolStripSeparator2, Me.ToolStripLabel2, Me.ToolStripSeparator5, Me.Btn_行削除, Me.ToolStripSeparator3})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(894, 40)
        Me.ToolStrip見出.TabIndex = 81
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(383, 37)
        Me.ToolStripLabel1.Text = "会長委任・償還払い 印刷設定"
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
        Me.Btn_F12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_F12.ForeColor = System.Drawing.Color.White
        Me.Btn_F12.Image = CType(resources.GetObject("Btn_F12.Image"), System.Drawing.Image)
        Me.Btn_F12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_F12.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_F12.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_F12.Name = "Btn_F12"
        Me.Btn_F12.Size = New System.Drawing.Size(107, 37)
        Me.Btn_F12.Text = "保 存 F12"
        Me.Btn_F12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 40)
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripLabel2.AutoSize = False
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(100, 37)
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(6, 40)
        '
        'Btn_行削除
        '
        Me.Btn_行削除.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.Btn_行削除.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!)
        Me.Btn_行削除.ForeColor = System.Drawing.Color.White
        Me.Btn_行削除.Image = CType(resources.GetObject("Btn_行削除.Image"), System.Drawing.Image)
        Me.Btn_行削除.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_行削除.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Btn_行削除.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.Btn_行削除.Name = "Btn_行削除"
        Me.Btn_行削除.Size = New System.Drawing.Size(87, 37)
        Me.Btn_行削除.Text = "行削除"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 40)
        '
        'lbl_名称00
        '
        Me.lbl_名称00.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称00.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称00.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称00.Location = New System.Drawing.Point(169, 106)
        Me.lbl_名称00.Name = "lbl_名称00"
        Me.lbl_名称00.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称00.TabIndex = 1
        Me.lbl_名称00.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称01
        '
        Me.lbl_名称01.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称01.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称01.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称01.Location = New System.Drawing.Point(169, 131)
        Me.lbl_名称01.Name = "lbl_名称01"
        Me.lbl_名称01.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称01.TabIndex = 5
        Me.lbl_名称01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称03
        '
        Me.lbl_名称03.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称03.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称03.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称03.Location = New System.Drawing.Point(169, 181)
        Me.lbl_名称03.Name = "lbl_名称03"
        Me.lbl_名称03.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称03.TabIndex = 13
        Me.lbl_名称03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称02
        '
        Me.lbl_名称02.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称02.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称02.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称02.Location = New System.Drawing.Point(169, 156)
        Me.lbl_名称02.Name = "lbl_名称02"
        Me.lbl_名称02.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称02.TabIndex = 9
        Me.lbl_名称02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称04
        '
        Me.lbl_名称04.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称04.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称04.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称04.Location = New System.Drawing.Point(169, 206)
        Me.lbl_名称04.Name = "lbl_名称04"
        Me.lbl_名称04.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称04.TabIndex = 17
        Me.lbl_名称04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称09
        '
        Me.lbl_名称09.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称09.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称09.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称09.Location = New System.Drawing.Point(169, 331)
        Me.lbl_名称09.Name = "lbl_名称09"
        Me.lbl_名称09.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称09.TabIndex = 37
        Me.lbl_名称09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称08
        '
        Me.lbl_名称08.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称08.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称08.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称08.Location = New System.Drawing.Point(169, 306)
        Me.lbl_名称08.Name = "lbl_名称08"
        Me.lbl_名称08.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称08.TabIndex = 33
        Me.lbl_名称08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称07
        '
        Me.lbl_名称07.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称07.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称07.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称07.Location = New System.Drawing.Point(169, 281)
        Me.lbl_名称07.Name = "lbl_名称07"
        Me.lbl_名称07.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称07.TabIndex = 29
        Me.lbl_名称07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称06
        '
        Me.lbl_名称06.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称06.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称06.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称06.Location = New System.Drawing.Point(169, 256)
        Me.lbl_名称06.Name = "lbl_名称06"
        Me.lbl_名称06.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称06.TabIndex = 25
        Me.lbl_名称06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称05
        '
        Me.lbl_名称05.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称05.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称05.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称05.Location = New System.Drawing.Point(169, 231)
        Me.lbl_名称05.Name = "lbl_名称05"
        Me.lbl_名称05.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称05.TabIndex = 21
        Me.lbl_名称05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称14
        '
        Me.lbl_名称14.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称14.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称14.Location = New System.Drawing.Point(169, 458)
        Me.lbl_名称14.Name = "lbl_名称14"
        Me.lbl_名称14.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称14.TabIndex = 57
        Me.lbl_名称14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称13
        '
        Me.lbl_名称13.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称13.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称13.Location = New System.Drawing.Point(169, 433)
        Me.lbl_名称13.Name = "lbl_名称13"
        Me.lbl_名称13.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称13.TabIndex = 53
        Me.lbl_名称13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称12
        '
        Me.lbl_名称12.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称12.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称12.Location = New System.Drawing.Point(169, 408)
        Me.lbl_名称12.Name = "lbl_名称12"
        Me.lbl_名称12.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称12.TabIndex = 49
        Me.lbl_名称12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称11
        '
        Me.lbl_名称11.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称11.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称11.Location = New System.Drawing.Point(169, 383)
        Me.lbl_名称11.Name = "lbl_名称11"
        Me.lbl_名称11.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称11.TabIndex = 45
        Me.lbl_名称11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称10
        '
        Me.lbl_名称10.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称10.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称10.Location = New System.Drawing.Point(169, 358)
        Me.lbl_名称10.Name = "lbl_名称10"
        Me.lbl_名称10.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称10.TabIndex = 41
        Me.lbl_名称10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称17
        '
        Me.lbl_名称17.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称17.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称17.Location = New System.Drawing.Point(169, 533)
        Me.lbl_名称17.Name = "lbl_名称17"
        Me.lbl_名称17.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称17.TabIndex = 69
        Me.lbl_名称17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称18
        '
        Me.lbl_名称18.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称18.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称18.Location = New System.Drawing.Point(169, 558)
        Me.lbl_名称18.Name = "lbl_名称18"
        Me.lbl_名称18.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称18.TabIndex = 73
        Me.lbl_名称18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称19
        '
        Me.lbl_名称19.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称19.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称19.Location = New System.Drawing.Point(169, 583)
        Me.lbl_名称19.Name = "lbl_名称19"
        Me.lbl_名称19.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称19.TabIndex = 77
        Me.lbl_名称19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称16
        '
        Me.lbl_名称16.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称16.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称16.Location = New System.Drawing.Point(169, 508)
        Me.lbl_名称16.Name = "lbl_名称16"
        Me.lbl_名称16.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称16.TabIndex = 65
        Me.lbl_名称16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_名称15
        '
        Me.lbl_名称15.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_名称15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_名称15.Font = New System.Drawing.Font("ＭＳ ゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_名称15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_名称15.Location = New System.Drawing.Point(169, 483)
        Me.lbl_名称15.Name = "lbl_名称15"
        Me.lbl_名称15.Size = New System.Drawing.Size(324, 26)
        Me.lbl_名称15.TabIndex = 61
        Me.lbl_名称15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(645, 67)
        Me.Label24.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(94, 38)
        Me.Label24.TabIndex = 246
        Me.Label24.Text = "代理人" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（委任先）"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.UseCompatibleTextRendering = True
        '
        'Cmb_委任00
        '
        Me.Cmb_委任00.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任00.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任00.FormattingEnabled = True
        Me.Cmb_委任00.Location = New System.Drawing.Point(645, 106)
        Me.Cmb_委任00.Name = "Cmb_委任00"
        Me.Cmb_委任00.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任00.TabIndex = 1
        '
        'Cmb_委任01
        '
        Me.Cmb_委任01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任01.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任01.FormattingEnabled = True
        Me.Cmb_委任01.Location = New System.Drawing.Point(645, 131)
        Me.Cmb_委任01.Name = "Cmb_委任01"
        Me.Cmb_委任01.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任01.TabIndex = 5
        '
        'Cmb_委任02
        '
        Me.Cmb_委任02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任02.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任02.FormattingEnabled = True
        Me.Cmb_委任02.Location = New System.Drawing.Point(645, 156)
        Me.Cmb_委任02.Name = "Cmb_委任02"
        Me.Cmb_委任02.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任02.TabIndex = 9
        '
        'Cmb_委任04
        '
        Me.Cmb_委任04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任04.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任04.FormattingEnabled = True
        Me.Cmb_委任04.Location = New System.Drawing.Point(645, 206)
        Me.Cmb_委任04.Name = "Cmb_委任04"
        Me.Cmb_委任04.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任04.TabIndex = 17
        '
        'Cmb_委任03
        '
        Me.Cmb_委任03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任03.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任03.FormattingEnabled = True
        Me.Cmb_委任03.Location = New System.Drawing.Point(645, 181)
        Me.Cmb_委任03.Name = "Cmb_委任03"
        Me.Cmb_委任03.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任03.TabIndex = 13
        '
        'Cmb_委任09
        '
        Me.Cmb_委任09.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任09.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任09.FormattingEnabled = True
        Me.Cmb_委任09.Location = New System.Drawing.Point(645, 331)
        Me.Cmb_委任09.Name = "Cmb_委任09"
        Me.Cmb_委任09.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任09.TabIndex = 37
        '
        'Cmb_委任08
        '
        Me.Cmb_委任08.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任08.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任08.FormattingEnabled = True
        Me.Cmb_委任08.Location = New System.Drawing.Point(645, 306)
        Me.Cmb_委任08.Name = "Cmb_委任08"
        Me.Cmb_委任08.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任08.TabIndex = 33
        '
        'Cmb_委任07
        '
        Me.Cmb_委任07.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任07.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任07.FormattingEnabled = True
        Me.Cmb_委任07.Location = New System.Drawing.Point(645, 281)
        Me.Cmb_委任07.Name = "Cmb_委任07"
        Me.Cmb_委任07.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任07.TabIndex = 29
        '
        'Cmb_委任06
        '
        Me.Cmb_委任06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任06.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任06.FormattingEnabled = True
        Me.Cmb_委任06.Location = New System.Drawing.Point(645, 256)
        Me.Cmb_委任06.Name = "Cmb_委任06"
        Me.Cmb_委任06.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任06.TabIndex = 25
        '
        'Cmb_委任05
        '
        Me.Cmb_委任05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任05.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任05.FormattingEnabled = True
        Me.Cmb_委任05.Location = New System.Drawing.Point(645, 231)
        Me.Cmb_委任05.Name = "Cmb_委任05"
        Me.Cmb_委任05.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任05.TabIndex = 21
        '
        'Cmb_委任14
        '
        Me.Cmb_委任14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任14.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任14.FormattingEnabled = True
        Me.Cmb_委任14.Location = New System.Drawing.Point(645, 458)
        Me.Cmb_委任14.Name = "Cmb_委任14"
        Me.Cmb_委任14.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任14.TabIndex = 57
        '
        'Cmb_委任13
        '
        Me.Cmb_委任13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任13.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任13.FormattingEnabled = True
        Me.Cmb_委任13.Location = New System.Drawing.Point(645, 433)
        Me.Cmb_委任13.Name = "Cmb_委任13"
        Me.Cmb_委任13.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任13.TabIndex = 53
        '
        'Cmb_委任12
        '
        Me.Cmb_委任12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任12.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任12.FormattingEnabled = True
        Me.Cmb_委任12.Location = New System.Drawing.Point(645, 408)
        Me.Cmb_委任12.Name = "Cmb_委任12"
        Me.Cmb_委任12.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任12.TabIndex = 49
        '
        'Cmb_委任11
        '
        Me.Cmb_委任11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任11.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任11.FormattingEnabled = True
        Me.Cmb_委任11.Location = New System.Drawing.Point(645, 383)
        Me.Cmb_委任11.Name = "Cmb_委任11"
        Me.Cmb_委任11.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任11.TabIndex = 45
        '
        'Cmb_委任10
        '
        Me.Cmb_委任10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任10.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任10.FormattingEnabled = True
        Me.Cmb_委任10.Location = New System.Drawing.Point(645, 358)
        Me.Cmb_委任10.Name = "Cmb_委任10"
        Me.Cmb_委任10.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任10.TabIndex = 41
        '
        'Cmb_委任19
        '
        Me.Cmb_委任19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任19.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任19.FormattingEnabled = True
        Me.Cmb_委任19.Location = New System.Drawing.Point(645, 583)
        Me.Cmb_委任19.Name = "Cmb_委任19"
        Me.Cmb_委任19.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任19.TabIndex = 77
        '
        'Cmb_委任18
        '
        Me.Cmb_委任18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任18.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任18.FormattingEnabled = True
        Me.Cmb_委任18.Location = New System.Drawing.Point(645, 558)
        Me.Cmb_委任18.Name = "Cmb_委任18"
        Me.Cmb_委任18.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任18.TabIndex = 73
        '
        'Cmb_委任17
        '
        Me.Cmb_委任17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任17.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任17.FormattingEnabled = True
        Me.Cmb_委任17.Location = New System.Drawing.Point(645, 533)
        Me.Cmb_委任17.Name = "Cmb_委任17"
        Me.Cmb_委任17.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任17.TabIndex = 69
        '
        'Cmb_委任16
        '
        Me.Cmb_委任16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任16.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任16.FormattingEnabled = True
        Me.Cmb_委任16.Location = New System.Drawing.Point(645, 508)
        Me.Cmb_委任16.Name = "Cmb_委任16"
        Me.Cmb_委任16.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任16.TabIndex = 65
        '
        'Cmb_委任15
        '
        Me.Cmb_委任15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_委任15.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_委任15.FormattingEnabled = True
        Me.Cmb_委任15.Location = New System.Drawing.Point(645, 483)
        Me.Cmb_委任15.Name = "Cmb_委任15"
        Me.Cmb_委任15.Size = New System.Drawing.Size(94, 26)
        Me.Cmb_委任15.TabIndex = 61
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(62, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(346, 15)
        Me.Label1.TabIndex = 674
        Me.Label1.Text = "※F1キーを押すと、保険者番号検索画面が起動します"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chk_総括票19
        '
        Me.chk_総括票19.AutoSize = True
        Me.chk_総括票19.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票19.Location = New System.Drawing.Point(751, 585)
        Me.chk_総括票19.Name = "chk_総括票19"
        Me.chk_総括票19.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票19.TabIndex = 697
        Me.chk_総括票19.Text = "印刷しない"
        Me.chk_総括票19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票19.UseVisualStyleBackColor = False
        '
        'chk_総括票18
        '
        Me.chk_総括票18.AutoSize = True
        Me.chk_総括票18.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票18.Location = New System.Drawing.Point(751, 560)
        Me.chk_総括票18.Name = "chk_総括票18"
        Me.chk_総括票18.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票18.TabIndex = 696
        Me.chk_総括票18.Text = "印刷しない"
        Me.chk_総括票18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票18.UseVisualStyleBackColor = False
        '
        'chk_総括票17
        '
        Me.chk_総括票17.AutoSize = True
        Me.chk_総括票17.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票17.Location = New System.Drawing.Point(751, 535)
        Me.chk_総括票17.Name = "chk_総括票17"
        Me.chk_総括票17.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票17.TabIndex = 690
        Me.chk_総括票17.Text = "印刷しない"
        Me.chk_総括票17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票17.UseVisualStyleBackColor = False
        '
        'chk_総括票16
        '
        Me.chk_総括票16.AutoSize = True
        Me.chk_総括票16.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票16.Location = New System.Drawing.Point(751, 510)
        Me.chk_総括票16.Name = "chk_総括票16"
        Me.chk_総括票16.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票16.TabIndex = 694
        Me.chk_総括票16.Text = "印刷しない"
        Me.chk_総括票16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票16.UseVisualStyleBackColor = False
        '
        'chk_総括票15
        '
        Me.chk_総括票15.AutoSize = True
        Me.chk_総括票15.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票15.Location = New System.Drawing.Point(751, 485)
        Me.chk_総括票15.Name = "chk_総括票15"
        Me.chk_総括票15.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票15.TabIndex = 693
        Me.chk_総括票15.Text = "印刷しない"
        Me.chk_総括票15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票15.UseVisualStyleBackColor = False
        '
        'chk_総括票14
        '
        Me.chk_総括票14.AutoSize = True
        Me.chk_総括票14.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票14.Location = New System.Drawing.Point(751, 460)
        Me.chk_総括票14.Name = "chk_総括票14"
        Me.chk_総括票14.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票14.TabIndex = 692
        Me.chk_総括票14.Text = "印刷しない"
        Me.chk_総括票14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票14.UseVisualStyleBackColor = False
        '
        'chk_総括票13
        '
        Me.chk_総括票13.AutoSize = True
        Me.chk_総括票13.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票13.Location = New System.Drawing.Point(751, 435)
        Me.chk_総括票13.Name = "chk_総括票13"
        Me.chk_総括票13.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票13.TabIndex = 691
        Me.chk_総括票13.Text = "印刷しない"
        Me.chk_総括票13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票13.UseVisualStyleBackColor = False
        '
        'chk_総括票12
        '
        Me.chk_総括票12.AutoSize = True
        Me.chk_総括票12.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票12.Location = New System.Drawing.Point(751, 410)
        Me.chk_総括票12.Name = "chk_総括票12"
        Me.chk_総括票12.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票12.TabIndex = 689
        Me.chk_総括票12.Text = "印刷しない"
        Me.chk_総括票12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票12.UseVisualStyleBackColor = False
        '
        'chk_総括票11
        '
        Me.chk_総括票11.AutoSize = True
        Me.chk_総括票11.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票11.Location = New System.Drawing.Point(751, 385)
        Me.chk_総括票11.Name = "chk_総括票11"
        Me.chk_総括票11.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票11.TabIndex = 688
        Me.chk_総括票11.Text = "印刷しない"
        Me.chk_総括票11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票11.UseVisualStyleBackColor = False
        '
        'chk_総括票10
        '
        Me.chk_総括票10.AutoSize = True
        Me.chk_総括票10.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票10.Location = New System.Drawing.Point(751, 360)
        Me.chk_総括票10.Name = "chk_総括票10"
        Me.chk_総括票10.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票10.TabIndex = 687
        Me.chk_総括票10.Text = "印刷しない"
        Me.chk_総括票10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票10.UseVisualStyleBackColor = False
        '
        'chk_総括票09
        '
        Me.chk_総括票09.AutoSize = True
        Me.chk_総括票09.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票09.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票09.Location = New System.Drawing.Point(751, 333)
        Me.chk_総括票09.Name = "chk_総括票09"
        Me.chk_総括票09.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票09.TabIndex = 686
        Me.chk_総括票09.Text = "印刷しない"
        Me.chk_総括票09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票09.UseVisualStyleBackColor = False
        '
        'chk_総括票08
        '
        Me.chk_総括票08.AutoSize = True
        Me.chk_総括票08.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票08.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票08.Location = New System.Drawing.Point(751, 308)
        Me.chk_総括票08.Name = "chk_総括票08"
        Me.chk_総括票08.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票08.TabIndex = 685
        Me.chk_総括票08.Text = "印刷しない"
        Me.chk_総括票08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票08.UseVisualStyleBackColor = False
        '
        'chk_総括票07
        '
        Me.chk_総括票07.AutoSize = True
        Me.chk_総括票07.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票07.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票07.Location = New System.Drawing.Point(751, 283)
        Me.chk_総括票07.Name = "chk_総括票07"
        Me.chk_総括票07.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票07.TabIndex = 684
        Me.chk_総括票07.Text = "印刷しない"
        Me.chk_総括票07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票07.UseVisualStyleBackColor = False
        '
        'chk_総括票06
        '
        Me.chk_総括票06.AutoSize = True
        Me.chk_総括票06.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票06.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票06.Location = New System.Drawing.Point(751, 258)
        Me.chk_総括票06.Name = "chk_総括票06"
        Me.chk_総括票06.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票06.TabIndex = 683
        Me.chk_総括票06.Text = "印刷しない"
        Me.chk_総括票06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票06.UseVisualStyleBackColor = False
        '
        'chk_総括票05
        '
        Me.chk_総括票05.AutoSize = True
        Me.chk_総括票05.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票05.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票05.Location = New System.Drawing.Point(751, 234)
        Me.chk_総括票05.Name = "chk_総括票05"
        Me.chk_総括票05.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票05.TabIndex = 682
        Me.chk_総括票05.Text = "印刷しない"
        Me.chk_総括票05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票05.UseVisualStyleBackColor = False
        '
        'chk_総括票04
        '
        Me.chk_総括票04.AutoSize = True
        Me.chk_総括票04.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票04.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票04.Location = New System.Drawing.Point(751, 209)
        Me.chk_総括票04.Name = "chk_総括票04"
        Me.chk_総括票04.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票04.TabIndex = 681
        Me.chk_総括票04.Text = "印刷しない"
        Me.chk_総括票04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票04.UseVisualStyleBackColor = False
        '
        'chk_総括票03
        '
        Me.chk_総括票03.AutoSize = True
        Me.chk_総括票03.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票03.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票03.Location = New System.Drawing.Point(751, 184)
        Me.chk_総括票03.Name = "chk_総括票03"
        Me.chk_総括票03.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票03.TabIndex = 680
        Me.chk_総括票03.Text = "印刷しない"
        Me.chk_総括票03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票03.UseVisualStyleBackColor = False
        '
        'chk_総括票02
        '
        Me.chk_総括票02.AutoSize = True
        Me.chk_総括票02.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票02.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票02.Location = New System.Drawing.Point(751, 159)
        Me.chk_総括票02.Name = "chk_総括票02"
        Me.chk_総括票02.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票02.TabIndex = 679
        Me.chk_総括票02.Text = "印刷しない"
        Me.chk_総括票02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票02.UseVisualStyleBackColor = False
        '
        'chk_総括票01
        '
        Me.chk_総括票01.AutoSize = True
        Me.chk_総括票01.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票01.Location = New System.Drawing.Point(751, 134)
        Me.chk_総括票01.Name = "chk_総括票01"
        Me.chk_総括票01.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票01.TabIndex = 678
        Me.chk_総括票01.Text = "印刷しない"
        Me.chk_総括票01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票01.UseVisualStyleBackColor = False
        '
        'lbl_総括票19
        '
        Me.lbl_総括票19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票19.Location = New System.Drawing.Point(740, 583)
        Me.lbl_総括票19.Name = "lbl_総括票19"
        Me.lbl_総括票19.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票19.TabIndex = 717
        Me.lbl_総括票19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票18
        '
        Me.lbl_総括票18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票18.Location = New System.Drawing.Point(740, 558)
        Me.lbl_総括票18.Name = "lbl_総括票18"
        Me.lbl_総括票18.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票18.TabIndex = 716
        Me.lbl_総括票18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票17
        '
        Me.lbl_総括票17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票17.Location = New System.Drawing.Point(740, 533)
        Me.lbl_総括票17.Name = "lbl_総括票17"
        Me.lbl_総括票17.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票17.TabIndex = 695
        Me.lbl_総括票17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票16
        '
        Me.lbl_総括票16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票16.Location = New System.Drawing.Point(740, 508)
        Me.lbl_総括票16.Name = "lbl_総括票16"
        Me.lbl_総括票16.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票16.TabIndex = 715
        Me.lbl_総括票16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票15
        '
        Me.lbl_総括票15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票15.Location = New System.Drawing.Point(740, 483)
        Me.lbl_総括票15.Name = "lbl_総括票15"
        Me.lbl_総括票15.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票15.TabIndex = 714
        Me.lbl_総括票15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票14
        '
        Me.lbl_総括票14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票14.Location = New System.Drawing.Point(740, 458)
        Me.lbl_総括票14.Name = "lbl_総括票14"
        Me.lbl_総括票14.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票14.TabIndex = 713
        Me.lbl_総括票14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票13
        '
        Me.lbl_総括票13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票13.Location = New System.Drawing.Point(740, 433)
        Me.lbl_総括票13.Name = "lbl_総括票13"
        Me.lbl_総括票13.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票13.TabIndex = 712
        Me.lbl_総括票13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票12
        '
        Me.lbl_総括票12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票12.Location = New System.Drawing.Point(740, 408)
        Me.lbl_総括票12.Name = "lbl_総括票12"
        Me.lbl_総括票12.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票12.TabIndex = 711
        Me.lbl_総括票12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票11
        '
        Me.lbl_総括票11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票11.Location = New System.Drawing.Point(740, 383)
        Me.lbl_総括票11.Name = "lbl_総括票11"
        Me.lbl_総括票11.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票11.TabIndex = 710
        Me.lbl_総括票11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票10
        '
        Me.lbl_総括票10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票10.Location = New System.Drawing.Point(740, 358)
        Me.lbl_総括票10.Name = "lbl_総括票10"
        Me.lbl_総括票10.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票10.TabIndex = 709
        Me.lbl_総括票10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票09
        '
        Me.lbl_総括票09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票09.Location = New System.Drawing.Point(740, 331)
        Me.lbl_総括票09.Name = "lbl_総括票09"
        Me.lbl_総括票09.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票09.TabIndex = 708
        Me.lbl_総括票09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票08
        '
        Me.lbl_総括票08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票08.Location = New System.Drawing.Point(740, 306)
        Me.lbl_総括票08.Name = "lbl_総括票08"
        Me.lbl_総括票08.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票08.TabIndex = 707
        Me.lbl_総括票08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票07
        '
        Me.lbl_総括票07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票07.Location = New System.Drawing.Point(740, 281)
        Me.lbl_総括票07.Name = "lbl_総括票07"
        Me.lbl_総括票07.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票07.TabIndex = 706
        Me.lbl_総括票07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票06
        '
        Me.lbl_総括票06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票06.Location = New System.Drawing.Point(740, 256)
        Me.lbl_総括票06.Name = "lbl_総括票06"
        Me.lbl_総括票06.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票06.TabIndex = 705
        Me.lbl_総括票06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票05
        '
        Me.lbl_総括票05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票05.Location = New System.Drawing.Point(740, 231)
        Me.lbl_総括票05.Name = "lbl_総括票05"
        Me.lbl_総括票05.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票05.TabIndex = 704
        Me.lbl_総括票05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票04
        '
        Me.lbl_総括票04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票04.Location = New System.Drawing.Point(740, 206)
        Me.lbl_総括票04.Name = "lbl_総括票04"
        Me.lbl_総括票04.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票04.TabIndex = 703
        Me.lbl_総括票04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票03
        '
        Me.lbl_総括票03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票03.Location = New System.Drawing.Point(740, 181)
        Me.lbl_総括票03.Name = "lbl_総括票03"
        Me.lbl_総括票03.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票03.TabIndex = 702
        Me.lbl_総括票03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票02
        '
        Me.lbl_総括票02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票02.Location = New System.Drawing.Point(740, 156)
        Me.lbl_総括票02.Name = "lbl_総括票02"
        Me.lbl_総括票02.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票02.TabIndex = 701
        Me.lbl_総括票02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_総括票01
        '
        Me.lbl_総括票01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票01.Location = New System.Drawing.Point(740, 131)
        Me.lbl_総括票01.Name = "lbl_総括票01"
        Me.lbl_総括票01.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票01.TabIndex = 700
        Me.lbl_総括票01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(740, 67)
        Me.Label26.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(113, 38)
        Me.Label26.TabIndex = 699
        Me.Label26.Text = "支給申請" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "総括票(Ⅰ・Ⅱ)"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.UseCompatibleTextRendering = True
        '
        'chk_総括票00
        '
        Me.chk_総括票00.AutoSize = True
        Me.chk_総括票00.BackColor = System.Drawing.SystemColors.Window
        Me.chk_総括票00.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_総括票00.ForeColor = System.Drawing.SystemColors.WindowText
        Me.chk_総括票00.Location = New System.Drawing.Point(751, 109)
        Me.chk_総括票00.Name = "chk_総括票00"
        Me.chk_総括票00.Size = New System.Drawing.Size(100, 20)
        Me.chk_総括票00.TabIndex = 677
        Me.chk_総括票00.Text = "印刷しない"
        Me.chk_総括票00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_総括票00.UseVisualStyleBackColor = False
        '
        'lbl_総括票00
        '
        Me.lbl_総括票00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_総括票00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_総括票00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_総括票00.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_総括票00.Location = New System.Drawing.Point(740, 106)
        Me.lbl_総括票00.Name = "lbl_総括票00"
        Me.lbl_総括票00.Size = New System.Drawing.Size(113, 26)
        Me.lbl_総括票00.TabIndex = 698
        Me.lbl_総括票00.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Cmb_番号01
        '
        Me.Cmb_番号01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号01.DropDownWidth = 260
        Me.Cmb_番号01.Enabled = False
        Me.Cmb_番号01.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号01.FormattingEnabled = True
        Me.Cmb_番号01.Location = New System.Drawing.Point(494, 131)
        Me.Cmb_番号01.Name = "Cmb_番号01"
        Me.Cmb_番号01.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号01.TabIndex = 719
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(494, 67)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 38)
        Me.Label3.TabIndex = 738
        Me.Label3.Text = "施術証明欄" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "番号の印字"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Cmb_番号00
        '
        Me.Cmb_番号00.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号00.DropDownWidth = 260
        Me.Cmb_番号00.Enabled = False
        Me.Cmb_番号00.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号00.FormattingEnabled = True
        Me.Cmb_番号00.Location = New System.Drawing.Point(494, 106)
        Me.Cmb_番号00.Name = "Cmb_番号00"
        Me.Cmb_番号00.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号00.TabIndex = 718
        '
        'Cmb_番号03
        '
        Me.Cmb_番号03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号03.DropDownWidth = 260
        Me.Cmb_番号03.Enabled = False
        Me.Cmb_番号03.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号03.FormattingEnabled = True
        Me.Cmb_番号03.Location = New System.Drawing.Point(494, 181)
        Me.Cmb_番号03.Name = "Cmb_番号03"
        Me.Cmb_番号03.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号03.TabIndex = 742
        '
        'Cmb_番号02
        '
        Me.Cmb_番号02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号02.DropDownWidth = 260
        Me.Cmb_番号02.Enabled = False
        Me.Cmb_番号02.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号02.FormattingEnabled = True
        Me.Cmb_番号02.Location = New System.Drawing.Point(494, 156)
        Me.Cmb_番号02.Name = "Cmb_番号02"
        Me.Cmb_番号02.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号02.TabIndex = 741
        '
        'Cmb_番号07
        '
        Me.Cmb_番号07.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号07.DropDownWidth = 260
        Me.Cmb_番号07.Enabled = False
        Me.Cmb_番号07.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号07.FormattingEnabled = True
        Me.Cmb_番号07.Location = New System.Drawing.Point(494, 281)
        Me.Cmb_番号07.Name = "Cmb_番号07"
        Me.Cmb_番号07.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号07.TabIndex = 746
        '
        'Cmb_番号06
        '
        Me.Cmb_番号06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号06.DropDownWidth = 260
        Me.Cmb_番号06.Enabled = False
        Me.Cmb_番号06.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号06.FormattingEnabled = True
        Me.Cmb_番号06.Location = New System.Drawing.Point(494, 256)
        Me.Cmb_番号06.Name = "Cmb_番号06"
        Me.Cmb_番号06.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号06.TabIndex = 745
        '
        'Cmb_番号05
        '
        Me.Cmb_番号05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号05.DropDownWidth = 260
        Me.Cmb_番号05.Enabled = False
        Me.Cmb_番号05.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号05.FormattingEnabled = True
        Me.Cmb_番号05.Location = New System.Drawing.Point(494, 231)
        Me.Cmb_番号05.Name = "Cmb_番号05"
        Me.Cmb_番号05.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号05.TabIndex = 744
        '
        'Cmb_番号04
        '
        Me.Cmb_番号04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号04.DropDownWidth = 260
        Me.Cmb_番号04.Enabled = False
        Me.Cmb_番号04.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号04.FormattingEnabled = True
        Me.Cmb_番号04.Location = New System.Drawing.Point(494, 206)
        Me.Cmb_番号04.Name = "Cmb_番号04"
        Me.Cmb_番号04.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号04.TabIndex = 743
        '
        'Cmb_番号09
        '
        Me.Cmb_番号09.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号09.DropDownWidth = 260
        Me.Cmb_番号09.Enabled = False
        Me.Cmb_番号09.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号09.FormattingEnabled = True
        Me.Cmb_番号09.Location = New System.Drawing.Point(494, 331)
        Me.Cmb_番号09.Name = "Cmb_番号09"
        Me.Cmb_番号09.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号09.TabIndex = 748
        '
        'Cmb_番号08
        '
        Me.Cmb_番号08.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号08.DropDownWidth = 260
        Me.Cmb_番号08.Enabled = False
        Me.Cmb_番号08.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号08.FormattingEnabled = True
        Me.Cmb_番号08.Location = New System.Drawing.Point(494, 306)
        Me.Cmb_番号08.Name = "Cmb_番号08"
        Me.Cmb_番号08.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号08.TabIndex = 747
        '
        'Cmb_番号19
        '
        Me.Cmb_番号19.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号19.DropDownWidth = 260
        Me.Cmb_番号19.Enabled = False
        Me.Cmb_番号19.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号19.FormattingEnabled = True
        Me.Cmb_番号19.Location = New System.Drawing.Point(494, 583)
        Me.Cmb_番号19.Name = "Cmb_番号19"
        Me.Cmb_番号19.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号19.TabIndex = 758
        '
        'Cmb_番号18
        '
        Me.Cmb_番号18.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号18.DropDownWidth = 260
        Me.Cmb_番号18.Enabled = False
        Me.Cmb_番号18.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号18.FormattingEnabled = True
        Me.Cmb_番号18.Location = New System.Drawing.Point(494, 558)
        Me.Cmb_番号18.Name = "Cmb_番号18"
        Me.Cmb_番号18.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号18.TabIndex = 757
        '
        'Cmb_番号17
        '
        Me.Cmb_番号17.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号17.DropDownWidth = 260
        Me.Cmb_番号17.Enabled = False
        Me.Cmb_番号17.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号17.FormattingEnabled = True
        Me.Cmb_番号17.Location = New System.Drawing.Point(494, 533)
        Me.Cmb_番号17.Name = "Cmb_番号17"
        Me.Cmb_番号17.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号17.TabIndex = 756
        '
        'Cmb_番号16
        '
        Me.Cmb_番号16.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号16.DropDownWidth = 260
        Me.Cmb_番号16.Enabled = False
        Me.Cmb_番号16.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号16.FormattingEnabled = True
        Me.Cmb_番号16.Location = New System.Drawing.Point(494, 508)
        Me.Cmb_番号16.Name = "Cmb_番号16"
        Me.Cmb_番号16.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号16.TabIndex = 755
        '
        'Cmb_番号15
        '
        Me.Cmb_番号15.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号15.DropDownWidth = 260
        Me.Cmb_番号15.Enabled = False
        Me.Cmb_番号15.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号15.FormattingEnabled = True
        Me.Cmb_番号15.Location = New System.Drawing.Point(494, 483)
        Me.Cmb_番号15.Name = "Cmb_番号15"
        Me.Cmb_番号15.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号15.TabIndex = 754
        '
        'Cmb_番号14
        '
        Me.Cmb_番号14.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号14.DropDownWidth = 260
        Me.Cmb_番号14.Enabled = False
        Me.Cmb_番号14.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号14.FormattingEnabled = True
        Me.Cmb_番号14.Location = New System.Drawing.Point(494, 458)
        Me.Cmb_番号14.Name = "Cmb_番号14"
        Me.Cmb_番号14.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号14.TabIndex = 753
        '
        'Cmb_番号13
        '
        Me.Cmb_番号13.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号13.DropDownWidth = 260
        Me.Cmb_番号13.Enabled = False
        Me.Cmb_番号13.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号13.FormattingEnabled = True
        Me.Cmb_番号13.Location = New System.Drawing.Point(494, 433)
        Me.Cmb_番号13.Name = "Cmb_番号13"
        Me.Cmb_番号13.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号13.TabIndex = 752
        '
        'Cmb_番号12
        '
        Me.Cmb_番号12.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号12.DropDownWidth = 260
        Me.Cmb_番号12.Enabled = False
        Me.Cmb_番号12.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号12.FormattingEnabled = True
        Me.Cmb_番号12.Location = New System.Drawing.Point(494, 408)
        Me.Cmb_番号12.Name = "Cmb_番号12"
        Me.Cmb_番号12.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号12.TabIndex = 751
        '
        'Cmb_番号11
        '
        Me.Cmb_番号11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号11.DropDownWidth = 260
        Me.Cmb_番号11.Enabled = False
        Me.Cmb_番号11.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号11.FormattingEnabled = True
        Me.Cmb_番号11.Location = New System.Drawing.Point(494, 383)
        Me.Cmb_番号11.Name = "Cmb_番号11"
        Me.Cmb_番号11.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号11.TabIndex = 750
        '
        'Cmb_番号10
        '
        Me.Cmb_番号10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_番号10.DropDownWidth = 260
        Me.Cmb_番号10.Enabled = False
        Me.Cmb_番号10.Font = New System.Drawing.Font("MS UI Gothic", 13.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_番号10.FormattingEnabled = True
        Me.Cmb_番号10.Location = New System.Drawing.Point(494, 358)
        Me.Cmb_番号10.Name = "Cmb_番号10"
        Me.Cmb_番号10.Size = New System.Drawing.Size(150, 26)
        Me.Cmb_番号10.TabIndex = 749
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(659, 614)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(72, 16)
        Me.Label7.TabIndex = 760
        Me.Label7.Text = "（代理人）"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(755, 614)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(85, 16)
        Me.Label9.TabIndex = 802
        Me.Label9.Text = "（印刷する）"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(435, 614)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(56, 16)
        Me.Label10.TabIndex = 803
        Me.Label10.Text = "規定値"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.SystemColors.Control
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label47.Location = New System.Drawing.Point(486, 44)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(169, 19)
        Me.Label47.TabIndex = 804
        Me.Label47.Text = "※兵庫県は固定値"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(504, 614)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(129, 16)
        Me.Label5.TabIndex = 805
        Me.Label5.Text = "（変更できません）"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'M印刷設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(894, 662)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Cmb_番号19)
        Me.Controls.Add(Me.Cmb_番号18)
        Me.Controls.Add(Me.Cmb_番号17)
        Me.Controls.Add(Me.Cmb_番号16)
        Me.Controls.Add(Me.Cmb_番号15)
        Me.Controls.Add(Me.Cmb_番号14)
        Me.Controls.Add(Me.Cmb_番号13)
        Me.Controls.Add(Me.Cmb_番号12)
        Me.Controls.Add(Me.Cmb_番号11)
        Me.Controls.Add(Me.Cmb_番号10)
        Me.Controls.Add(Me.Cmb_番号09)
        Me.Controls.Add(Me.Cmb_番号08)
        Me.Controls.Add(Me.Cmb_番号07)
        Me.Controls.Add(Me.Cmb_番号06)
        Me.Controls.Add(Me.Cmb_番号05)
        Me.Controls.Add(Me.Cmb_番号04)
        Me.Controls.Add(Me.Cmb_番号03)
        Me.Controls.Add(Me.Cmb_番号02)
        Me.Controls.Add(Me.Cmb_番号01)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Cmb_番号00)
        Me.Controls.Add(Me.chk_総括票19)
        Me.Controls.Add(Me.chk_総括票18)
        Me.Controls.Add(Me.chk_総括票17)
        Me.Controls.Add(Me.chk_総括票16)
        Me.Controls.Add(Me.chk_総括票15)
        Me.Controls.Add(Me.chk_総括票14)
        Me.Controls.Add(Me.chk_総括票13)
        Me.Controls.Add(Me.chk_総括票12)
        Me.Controls.Add(Me.chk_総括票11)
        Me.Controls.Add(Me.chk_総括票10)
        Me.Controls.Add(Me.chk_総括票09)
        Me.Controls.Add(Me.chk_総括票08)
        Me.Controls.Add(Me.chk_総括票07)
        Me.Controls.Add(Me.chk_総括票06)
        Me.Controls.Add(Me.chk_総括票05)
        Me.Controls.Add(Me.chk_総括票04)
        Me.Controls.Add(Me.chk_総括票03)
        Me.Controls.Add(Me.chk_総括票02)
        Me.Controls.Add(Me.chk_総括票01)
        Me.Controls.Add(Me.lbl_総括票19)
        Me.Controls.Add(Me.lbl_総括票18)
        Me.Controls.Add(Me.lbl_総括票17)
        Me.Controls.Add(Me.lbl_総括票16)
        Me.Controls.Add(Me.lbl_総括票15)
        Me.Controls.Add(Me.lbl_総括票14)
        Me.Controls.Add(Me.lbl_総括票13)
        Me.Controls.Add(Me.lbl_総括票12)
        Me.Controls.Add(Me.lbl_総括票11)
        Me.Controls.Add(Me.lbl_総括票10)
        Me.Controls.Add(Me.lbl_総括票09)
        Me.Controls.Add(Me.lbl_総括票08)
        Me.Controls.Add(Me.lbl_総括票07)
        Me.Controls.Add(Me.lbl_総括票06)
        Me.Controls.Add(Me.lbl_総括票05)
        Me.Controls.Add(Me.lbl_総括票04)
        Me.Controls.Add(Me.lbl_総括票03)
        Me.Controls.Add(Me.lbl_総括票02)
        Me.Controls.Add(Me.lbl_総括票01)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.chk_総括票00)
        Me.Controls.Add(Me.lbl_総括票00)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Cmb_委任19)
        Me.Controls.Add(Me.Cmb_委任18)
        Me.Controls.Add(Me.Cmb_委任17)
        Me.Controls.Add(Me.Cmb_委任16)
        Me.Controls.Add(Me.Cmb_委任15)
        Me.Controls.Add(Me.Cmb_委任14)
        Me.Controls.Add(Me.Cmb_委任13)
        Me.Controls.Add(Me.Cmb_委任12)
        Me.Controls.Add(Me.Cmb_委任11)
        Me.Controls.Add(Me.Cmb_委任10)
        Me.Controls.Add(Me.Cmb_委任09)
        Me.Controls.Add(Me.Cmb_委任08)
        Me.Controls.Add(Me.Cmb_委任07)
        Me.Controls.Add(Me.Cmb_委任06)
        Me.Controls.Add(Me.Cmb_委任05)
        Me.Controls.Add(Me.Cmb_委任04)
        Me.Controls.Add(Me.Cmb_委任03)
        Me.Controls.Add(Me.Cmb_委任02)
        Me.Controls.Add(Me.Cmb_委任01)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Cmb_委任00)
        Me.Controls.Add(Me.lbl_名称17)
        Me.Controls.Add(Me.lbl_名称18)
        Me.Controls.Add(Me.lbl_名称19)
        Me.Controls.Add(Me.lbl_名称16)
        Me.Controls.Add(Me.lbl_名称15)
        Me.Controls.Add(Me.lbl_名称14)
        Me.Controls.Add(Me.lbl_名称13)
        Me.Controls.Add(Me.lbl_名称12)
        Me.Controls.Add(Me.lbl_名称11)
        Me.Controls.Add(Me.lbl_名称10)
        Me.Controls.Add(Me.lbl_名称09)
        Me.Controls.Add(Me.lbl_名称08)
        Me.Controls.Add(Me.lbl_名称07)
        Me.Controls.Add(Me.lbl_名称06)
        Me.Controls.Add(Me.lbl_名称05)
        Me.Controls.Add(Me.lbl_名称04)
        Me.Controls.Add(Me.lbl_名称03)
        Me.Controls.Add(Me.lbl_名称02)
        Me.Controls.Add(Me.lbl_名称01)
        Me.Controls.Add(Me.lbl_名称00)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.txt_CD18)
        Me.Controls.Add(Me.txt_CD03)
        Me.Controls.Add(Me.txt_CD17)
        Me.Controls.Add(Me.txt_CD16)
        Me.Controls.Add(Me.txt_CD02)
        Me.Controls.Add(Me.txt_CD15)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.txt_CD01)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txt_CD00)
        Me.Controls.Add(Me.txt_CD04)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txt_CD14)
        Me.Controls.Add(Me.lbl_名称)
        Me.Controls.Add(Me.lbl_行00)
        Me.Controls.Add(Me.txt_CD13)
        Me.Controls.Add(Me.lbl_行01)
        Me.Controls.Add(Me.VScrollBar)
        Me.Controls.Add(Me.lbl_行02)
        Me.Controls.Add(Me.txt_CD12)
        Me.Controls.Add(Me.lbl_行03)
        Me.Controls.Add(Me.lbl_行04)
        Me.Controls.Add(Me.txt_CD11)
        Me.Controls.Add(Me.lbl_行05)
        Me.Controls.Add(Me.lbl_行06)
        Me.Controls.Add(Me.txt_CD10)
        Me.Controls.Add(Me.lbl_行07)
        Me.Controls.Add(Me.lbl_行08)
        Me.Controls.Add(Me.txt_CD09)
        Me.Controls.Add(Me.lbl_行09)
        Me.Controls.Add(Me.lbl_行19)
        Me.Controls.Add(Me.lbl_行18)
        Me.Controls.Add(Me.lbl_行10)
        Me.Controls.Add(Me.lbl_行17)
        Me.Controls.Add(Me.txt_CD08)
        Me.Controls.Add(Me.lbl_行16)
        Me.Controls.Add(Me.lbl_行11)
        Me.Controls.Add(Me.lbl_行15)
        Me.Controls.Add(Me.lbl_行12)
        Me.Controls.Add(Me.txt_CD07)
        Me.Controls.Add(Me.txt_CD19)
        Me.Controls.Add(Me.lbl_行13)
        Me.Controls.Add(Me.lbl_行14)
        Me.Controls.Add(Me.txt_CD06)
        Me.Controls.Add(Me.txt_CD05)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "M印刷設定"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "印刷設定"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
