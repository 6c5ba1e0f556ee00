Partial Class 要加療期間確認
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(要加療期間確認))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.StatusBarLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.VScrollBar = New System.Windows.Forms.VScrollBar()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_F12 = New System.Windows.Forms.ToolStripButton()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ckb_許可00 = New System.Windows.Forms.CheckBox()
        Me.lbl_許可00 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_許可01 = New System.Windows.Forms.Label()
        Me.lbl_許可03 = New System.Windows.Forms.Label()
        Me.lbl_許可02 = New System.Windows.Forms.Label()
        Me.lbl_許可06 = New System.Windows.Forms.Label()
        Me.lbl_許可05 = New System.Windows.Forms.Label()
        Me.lbl_許可04 = New System.Windows.Forms.Label()
        Me.lbl_許可12 = New System.Windows.Forms.Label()
        Me.lbl_許可11 = New System.Windows.Forms.Label()
        Me.lbl_許可10 = New System.Windows.Forms.Label()
        Me.lbl_許可09 = New System.Windows.Forms.Label()
        Me.lbl_許可08 = New System.Windows.Forms.Label()
        Me.lbl_許可07 = New System.Windows.Forms.Label()
        Me.lbl_許可18 = New System.Windows.Forms.Label()
        Me.lbl_許可17 = New System.Windows.Forms.Label()
        Me.lbl_許可16 = New System.Windows.Forms.Label()
        Me.lbl_許可15 = New System.Windows.Forms.Label()
        Me.lbl_許可14 = New System.Windows.Forms.Label()
        Me.lbl_許可13 = New System.Windows.Forms.Label()
        Me.lbl_許可19 = New System.Windows.Forms.Label()
        Me.ckb_許可01 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可03 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可02 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可05 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可04 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可11 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可10 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可09 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可08 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可07 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可06 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可19 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可18 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可17 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可16 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可15 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可14 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可13 = New System.Windows.Forms.CheckBox()
        Me.ckb_許可12 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_月平均17 = New System.Windows.Forms.Label()
        Me.lbl_月平均18 = New System.Windows.Forms.Label()
        Me.lbl_月平均19 = New System.Windows.Forms.Label()
        Me.lbl_月平均16 = New System.Windows.Forms.Label()
        Me.lbl_月平均15 = New System.Windows.Forms.Label()
        Me.lbl_月平均14 = New System.Windows.Forms.Label()
        Me.lbl_月平均13 = New System.Windows.Forms.Label()
        Me.lbl_月平均12 = New System.Windows.Forms.Label()
        Me.lbl_月平均11 = New System.Windows.Forms.Label()
        Me.lbl_月平均10 = New System.Windows.Forms.Label()
        Me.lbl_月平均09 = New System.Windows.Forms.Label()
        Me.lbl_月平均08 = New System.Windows.Forms.Label()
        Me.lbl_月平均07 = New System.Windows.Forms.Label()
        Me.lbl_月平均06 = New System.Windows.Forms.Label()
        Me.lbl_月平均05 = New System.Windows.Forms.Label()
        Me.lbl_月平均04 = New System.Windows.Forms.Label()
        Me.lbl_月平均03 = New System.Windows.Forms.Label()
        Me.lbl_月平均02 = New System.Windows.Forms.Label()
        Me.lbl_月平均01 = New System.Windows.Forms.Label()
        Me.lbl_月平均00 = New System.Windows.Forms.Label()
        Me.lbl_前回交付17 = New System.Windows.Forms.Label()
        Me.lbl_前回交付18 = New System.Windows.Forms.Label()
        Me.lbl_前回交付19 = New System.Windows.Forms.Label()
        Me.lbl_前回交付16 = New System.Windows.Forms.Label()
        Me.lbl_前回交付15 = New System.Windows.Forms.Label()
        Me.lbl_前回交付14 = New System.Windows.Forms.Label()
        Me.lbl_前回交付13 = New System.Windows.Forms.Label()
        Me.lbl_前回交付12 = New System.Windows.Forms.Label()
        Me.lbl_前回交付11 = New System.Windows.Forms.Label()
        Me.lbl_前回交付10 = New System.Windows.Forms.Label()
        Me.lbl_前回交付09 = New System.Windows.Forms.Label()
        Me.lbl_前回交付08 = New System.Windows.Forms.Label()
        Me.lbl_前回交付07 = New System.Windows.Forms.Label()
        Me.lbl_前回交付06 = New System.Windows.Forms.Label()
        Me.lbl_前回交付05 = New System.Windows.Forms.Label()
        Me.lbl_前回交付04 = New System.Windows.Forms.Label()
        Me.lbl_前回交付03 = New System.Windows.Forms.Label()
        Me.lbl_前回交付02 = New System.Windows.Forms.Label()
        Me.lbl_前回交付01 = New System.Windows.Forms.Label()
        Me.lbl_前回交付00 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.lbl_不正17 = New System.Windows.Forms.Label()
        Me.lbl_不正18 = New System.Windows.Forms.Label()
        Me.lbl_不正19 = New System.Windows.Forms.Label()
        Me.lbl_不正16 = New System.Windows.Forms.Label()
        Me.lbl_不正15 = New System.Windows.Forms.Label()
        Me.lbl_不正14 = New System.Windows.Forms.Label()
        Me.lbl_不正13 = New System.Windows.Forms.Label()
        Me.lbl_不正12 = New System.Windows.Forms.Label()
        Me.lbl_不正11 = New System.Windows.Forms.Label()
        Me.lbl_不正10 = New System.Windows.Forms.Label()
        Me.lbl_不正09 = New System.Windows.Forms.Label()
        Me.lbl_不正08 = New System.Windows.Forms.Label()
        Me.lbl_不正07 = New System.Windows.Forms.Label()
        Me.lbl_不正06 = New System.Windows.Forms.Label()
        Me.lbl_不正05 = New System.Windows.Forms.Label()
        Me.lbl_不正04 = New System.Windows.Forms.Label()
        Me.lbl_不正03 = New System.Windows.Forms.Label()
        Me.lbl_不正02 = New System.Windows.Forms.Label()
        Me.lbl_不正01 = New System.Windows.Forms.Label()
        Me.lbl_不正00 = New System.Windows.Forms.Label()
        Me.lbl_期間E17 = New System.Windows.Forms.Label()
        Me.lbl_期間E18 = New System.Windows.Forms.Label()
        Me.lbl_期間E19 = New System.Windows.Forms.Label()
        Me.lbl_期間E16 = New System.Windows.Forms.Label()
        Me.lbl_期間E15 = New System.Windows.Forms.Label()
        Me.lbl_期間E14 = New System.Windows.Forms.Label()
        Me.lbl_期間E13 = New System.Windows.Forms.Label()
        Me.lbl_期間E12 = New System.Windows.Forms.Label()
        Me.lbl_期間E11 = New System.Windows.Forms.Label()
        Me.lbl_期間E10 = New System.Windows.Forms.Label()
        Me.lbl_期間E09 = New System.Windows.Forms.Label()
        Me.lbl_期間E08 = New System.Windows.Forms.Label()
        Me.lbl_期間E07 = New System.Windows.Forms.Label()
        Me.lbl_期間E06 = New System.Windows.Forms.Label()
        Me.lbl_期間E05 = New System.Windows.Forms.Label()
        Me.lbl_期間E04 = New System.Windows.Forms.Label()
        Me.lbl_期間E03 = New System.Windows.Forms.Label()
        Me.lbl_期間E02 = New System.Windows.Forms.Label()
        Me.lbl_期間E01 = New System.Windows.Forms.Label()
        Me.lbl_期間E00 = New System.Windows.Forms.Label()
        Me.lbl_期間S17 = New System.Windows.Forms.Label()
        Me.lbl_期間S18 = New System.Windows.Forms.Label()
        Me.lbl_期間S19 = New System.Windows.Forms.Label()
        Me.lbl_期間S16 = New System.Windows.Forms.Label()
        Me.lbl_期間S15 = New System.Windows.Forms.Label()
        Me.lbl_期間S14 = New System.Windows.Forms.Label()
        Me.lbl_期間S13 = New System.Windows.Forms.Label()
        Me.lbl_期間S12 = New System.Windows.Forms.Label()
        Me.lbl_期間S11 = New System.Windows.Forms.Label()
        Me.lbl_期間S10 = New System.Windows.Forms.Label()
        Me.lbl_期間S09 = New System.Windows.Forms.Label()
        Me.lbl_期間S08 = New System.Windows.Forms.Label()
        Me.lbl_期間S07 = New System.Windows.Forms.Label()
        Me.lbl_期間S06 = New System.Windows.Forms.Label()
        Me.lbl_期間S05 = New System.Windows.Forms.Label()
        Me.lbl_期間S04 = New System.Windows.Forms.Label()
        Me.lbl_期間S03 = New System.Windows.Forms.Label()
        Me.lbl_期間S02 = New System.Windows.Forms.Label()
        Me.lbl_期間S01 = New System.Windows.Forms.Label()
        Me.lbl_期間S00 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.lbl_患者ID17 = New System.Windows.Forms.Label()
        Me.lbl_患者ID18 = New System.Windows.Forms.Label()
        Me.lbl_患者ID19 = New System.Windows.Forms.Label()
        Me.lbl_患者ID16 = New System.Windows.Forms.Label()
        Me.lbl_患者ID15 = New System.Windows.Forms.Label()
        Me.lbl_患者ID14 = New System.Windows.Forms.Label()
        Me.lbl_患者ID13 = New System.Windows.Forms.Label()
        Me.lbl_患者ID12 = New System.Windows.Forms.Label()
        Me.lbl_患者ID11 = New System.Windows.Forms.Label()
        Me.lbl_患者ID10 = New System.Windows.Forms.Label()
        Me.lbl_患者ID09 = New System.Windows.Forms.Label()
        Me.lbl_患者ID08 = New System.Windows.Forms.Label()
        Me.lbl_患者ID07 = New System.Windows.Forms.Label()
        Me.lbl_患者ID06 = New System.Windows.Forms.Label()
        Me.lbl_患者ID05 = New System.Windows.Forms.Label()
        Me.lbl_患者ID04 = New System.Windows.Forms.Label()
        Me.lbl_患者ID03 = New System.Windows.Forms.Label()
        Me.lbl_患者ID02 = New System.Windows.Forms.Label()
        Me.lbl_患者ID01 = New System.Windows.Forms.Label()
        Me.lbl_患者ID00 = New System.Windows.Forms.Label()
        Me.lbl_患者名17 = New System.Windows.Forms.Label()
        Me.lbl_患者名18 = New System.Windows.Forms.Label()
        Me.lbl_患者名19 = New System.Windows.Forms.Label()
        Me.lbl_患者名16 = New System.Windows.Forms.Label()
        Me.lbl_患者名15 = New System.Windows.Forms.Label()
        Me.lbl_患者名14 = New System.Windows.Forms.Label()
        Me.lbl_患者名13 = New System.Windows.Forms.Label()
        Me.lbl_患者名12 = New System.Windows.Forms.Label()
        Me.lbl_患者名11 = New System.Windows.Forms.Label()
        Me.lbl_患者名10 = New System.Windows.Forms.Label()
        Me.lbl_患者名09 = New System.Windows.Forms.Label()
        Me.lbl_患者名08 = New System.Windows.Forms.Label()
        Me.lbl_患者名07 = New System.Windows.Forms.Label()
        Me.lbl_患者名06 = New System.Windows.Forms.Label()
        Me.lbl_患者名05 = New System.Windows.Forms.Label()
        Me.lbl_患者名04 = New System.Windows.Forms.Label()
        Me.lbl_患者名03 = New System.Windows.Forms.Label()
        Me.lbl_患者名02 = New System.Windows.Forms.Label()
        Me.lbl_患者名01 = New System.Windows.Forms.Label()
        Me.lbl_患者名00 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.lbl_行00 = New System.Windows.Forms.Label()
        Me.lbl_行01 = New System.Windows.Forms.Label()
        Me.lbl_行02 = New System.Windows.Forms.Label()
        Me.lbl_行03 = New System.Windows.Forms.Label()
        Me.lbl_行04 = New System.Windows.Forms.Label()
        Me.lbl_行05 = New System.Windows.Forms.Label()
        Me.lbl_行06 = New System.Windows.Forms.Label()
        Me.lbl_行07 = New System.Windows.Forms.Label()
        Me.lbl_行08 = New System.Windows.Forms.Label()
        Me.lbl_行09 = New System.Windows.Forms.Label()
        Me.lbl_行19 = New System.Windows.Forms.Label()
        Me.lbl_行18 = New System.Windows.Forms.Label()
        Me.lbl_行10 = New System.Windows.Forms.Label()
        Me.lbl_行17 = New System.Windows.Forms.Label()
        Me.lbl_行16 = New System.Windows.Forms.Label()
        Me.lbl_行11 = New System.Windows.Forms.Label()
        Me.lbl_行15 = New System.Windows.Forms.Label()
        Me.lbl_行12 = New System.Windows.Forms.Label()
        Me.lbl_行13 = New System.Windows.Forms.Label()
        Me.lbl_行14 = New System.Windows.Forms.Label()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip見出.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBarLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 622)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(886, 23)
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
        'VScrollBar
        '
        Me.VScrollBar.LargeChange = 20
        Me.VScrollBar.Location = New System.Drawing.Point(839, 112)
        Me.VScrollBar.Maximum = 999
        Me.VScrollBar.Name = "VScrollBar"
        Me.VScrollBar.Size = New System.Drawing.Size(22, 500)
        Me.VScrollBar.TabIndex = 20
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1, Me.Btn_F12, Me.lbl_当月度, Me.ToolStripSeparator2})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(886, 40)
        Me.ToolStrip見出.TabIndex = 21
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(225, 37)
        Me.ToolStripLabel1.Text = "要加療期間 確認"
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
        Me.Btn_F12.Size = New System.Drawing.Size(107, 37)
        Me.Btn_F12.Text = "保 存 F12"
        Me.Btn_F12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 40)
        '
        'ckb_許可00
        '
        Me.ckb_許可00.AutoSize = True
        Me.ckb_許可00.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可00.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可00.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可00.Location = New System.Drawing.Point(873, 110)
        Me.ckb_許可00.Name = "ckb_許可00"
        Me.ckb_許可00.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可00.TabIndex = 0
        Me.ckb_許可00.Text = "許可する"
        Me.ckb_許可00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可00.UseVisualStyleBackColor = False
        Me.ckb_許可00.Visible = False
        '
        'lbl_許可00
        '
        Me.lbl_許可00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可00.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可00.Location = New System.Drawing.Point(865, 106)
        Me.lbl_許可00.Name = "lbl_許可00"
        Me.lbl_許可00.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可00.TabIndex = 248
        Me.lbl_許可00.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可00.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(865, 80)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 25)
        Me.Label3.TabIndex = 249
        Me.Label3.Text = "許可"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
        Me.Label3.Visible = False
        '
        'lbl_許可01
        '
        Me.lbl_許可01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可01.Location = New System.Drawing.Point(865, 131)
        Me.lbl_許可01.Name = "lbl_許可01"
        Me.lbl_許可01.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可01.TabIndex = 250
        Me.lbl_許可01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可01.Visible = False
        '
        'lbl_許可03
        '
        Me.lbl_許可03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可03.Location = New System.Drawing.Point(865, 181)
        Me.lbl_許可03.Name = "lbl_許可03"
        Me.lbl_許可03.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可03.TabIndex = 252
        Me.lbl_許可03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可03.Visible = False
        '
        'lbl_許可02
        '
        Me.lbl_許可02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可02.Location = New System.Drawing.Point(865, 156)
        Me.lbl_許可02.Name = "lbl_許可02"
        Me.lbl_許可02.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可02.TabIndex = 251
        Me.lbl_許可02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可02.Visible = False
        '
        'lbl_許可06
        '
        Me.lbl_許可06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可06.Location = New System.Drawing.Point(865, 256)
        Me.lbl_許可06.Name = "lbl_許可06"
        Me.lbl_許可06.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可06.TabIndex = 255
        Me.lbl_許可06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可06.Visible = False
        '
        'lbl_許可05
        '
        Me.lbl_許可05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可05.Location = New System.Drawing.Point(865, 231)
        Me.lbl_許可05.Name = "lbl_許可05"
        Me.lbl_許可05.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可05.TabIndex = 254
        Me.lbl_許可05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可05.Visible = False
        '
        'lbl_許可04
        '
        Me.lbl_許可04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可04.Location = New System.Drawing.Point(865, 206)
        Me.lbl_許可04.Name = "lbl_許可04"
        Me.lbl_許可04.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可04.TabIndex = 253
        Me.lbl_許可04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可04.Visible = False
        '
        'lbl_許可12
        '
        Me.lbl_許可12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可12.Location = New System.Drawing.Point(865, 408)
        Me.lbl_許可12.Name = "lbl_許可12"
        Me.lbl_許可12.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可12.TabIndex = 261
        Me.lbl_許可12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可12.Visible = False
        '
        'lbl_許可11
        '
        Me.lbl_許可11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可11.Location = New System.Drawing.Point(865, 383)
        Me.lbl_許可11.Name = "lbl_許可11"
        Me.lbl_許可11.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可11.TabIndex = 260
        Me.lbl_許可11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可11.Visible = False
        '
        'lbl_許可10
        '
        Me.lbl_許可10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可10.Location = New System.Drawing.Point(865, 358)
        Me.lbl_許可10.Name = "lbl_許可10"
        Me.lbl_許可10.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可10.TabIndex = 259
        Me.lbl_許可10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可10.Visible = False
        '
        'lbl_許可09
        '
        Me.lbl_許可09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可09.Location = New System.Drawing.Point(865, 331)
        Me.lbl_許可09.Name = "lbl_許可09"
        Me.lbl_許可09.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可09.TabIndex = 258
        Me.lbl_許可09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可09.Visible = False
        '
        'lbl_許可08
        '
        Me.lbl_許可08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可08.Location = New System.Drawing.Point(865, 306)
        Me.lbl_許可08.Name = "lbl_許可08"
        Me.lbl_許可08.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可08.TabIndex = 257
        Me.lbl_許可08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可08.Visible = False
        '
        'lbl_許可07
        '
        Me.lbl_許可07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可07.Location = New System.Drawing.Point(865, 281)
        Me.lbl_許可07.Name = "lbl_許可07"
        Me.lbl_許可07.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可07.TabIndex = 256
        Me.lbl_許可07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可07.Visible = False
        '
        'lbl_許可18
        '
        Me.lbl_許可18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可18.Location = New System.Drawing.Point(865, 558)
        Me.lbl_許可18.Name = "lbl_許可18"
        Me.lbl_許可18.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可18.TabIndex = 267
        Me.lbl_許可18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可18.Visible = False
        '
        'lbl_許可17
        '
        Me.lbl_許可17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可17.Location = New System.Drawing.Point(865, 533)
        Me.lbl_許可17.Name = "lbl_許可17"
        Me.lbl_許可17.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可17.TabIndex = 71
        Me.lbl_許可17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可17.Visible = False
        '
        'lbl_許可16
        '
        Me.lbl_許可16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可16.Location = New System.Drawing.Point(865, 508)
        Me.lbl_許可16.Name = "lbl_許可16"
        Me.lbl_許可16.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可16.TabIndex = 265
        Me.lbl_許可16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可16.Visible = False
        '
        'lbl_許可15
        '
        Me.lbl_許可15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可15.Location = New System.Drawing.Point(865, 483)
        Me.lbl_許可15.Name = "lbl_許可15"
        Me.lbl_許可15.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可15.TabIndex = 264
        Me.lbl_許可15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可15.Visible = False
        '
        'lbl_許可14
        '
        Me.lbl_許可14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可14.Location = New System.Drawing.Point(865, 458)
        Me.lbl_許可14.Name = "lbl_許可14"
        Me.lbl_許可14.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可14.TabIndex = 263
        Me.lbl_許可14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可14.Visible = False
        '
        'lbl_許可13
        '
        Me.lbl_許可13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可13.Location = New System.Drawing.Point(865, 433)
        Me.lbl_許可13.Name = "lbl_許可13"
        Me.lbl_許可13.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可13.TabIndex = 262
        Me.lbl_許可13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可13.Visible = False
        '
        'lbl_許可19
        '
        Me.lbl_許可19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_許可19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_許可19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_許可19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_許可19.Location = New System.Drawing.Point(865, 583)
        Me.lbl_許可19.Name = "lbl_許可19"
        Me.lbl_許可19.Size = New System.Drawing.Size(103, 26)
        Me.lbl_許可19.TabIndex = 268
        Me.lbl_許可19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_許可19.Visible = False
        '
        'ckb_許可01
        '
        Me.ckb_許可01.AutoSize = True
        Me.ckb_許可01.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可01.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可01.Location = New System.Drawing.Point(873, 135)
        Me.ckb_許可01.Name = "ckb_許可01"
        Me.ckb_許可01.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可01.TabIndex = 1
        Me.ckb_許可01.Text = "許可する"
        Me.ckb_許可01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可01.UseVisualStyleBackColor = False
        Me.ckb_許可01.Visible = False
        '
        'ckb_許可03
        '
        Me.ckb_許可03.AutoSize = True
        Me.ckb_許可03.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可03.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可03.Location = New System.Drawing.Point(873, 185)
        Me.ckb_許可03.Name = "ckb_許可03"
        Me.ckb_許可03.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可03.TabIndex = 3
        Me.ckb_許可03.Text = "許可する"
        Me.ckb_許可03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可03.UseVisualStyleBackColor = False
        Me.ckb_許可03.Visible = False
        '
        'ckb_許可02
        '
        Me.ckb_許可02.AutoSize = True
        Me.ckb_許可02.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可02.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可02.Location = New System.Drawing.Point(873, 160)
        Me.ckb_許可02.Name = "ckb_許可02"
        Me.ckb_許可02.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可02.TabIndex = 2
        Me.ckb_許可02.Text = "許可する"
        Me.ckb_許可02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可02.UseVisualStyleBackColor = False
        Me.ckb_許可02.Visible = False
        '
        'ckb_許可05
        '
        Me.ckb_許可05.AutoSize = True
        Me.ckb_許可05.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可05.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可05.Location = New System.Drawing.Point(873, 235)
        Me.ckb_許可05.Name = "ckb_許可05"
        Me.ckb_許可05.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可05.TabIndex = 5
        Me.ckb_許可05.Text = "許可する"
        Me.ckb_許可05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可05.UseVisualStyleBackColor = False
        Me.ckb_許可05.Visible = False
        '
        'ckb_許可04
        '
        Me.ckb_許可04.AutoSize = True
        Me.ckb_許可04.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可04.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可04.Location = New System.Drawing.Point(873, 210)
        Me.ckb_許可04.Name = "ckb_許可04"
        Me.ckb_許可04.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可04.TabIndex = 4
        Me.ckb_許可04.Text = "許可する"
        Me.ckb_許可04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可04.UseVisualStyleBackColor = False
        Me.ckb_許可04.Visible = False
        '
        'ckb_許可11
        '
        Me.ckb_許可11.AutoSize = True
        Me.ckb_許可11.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可11.Location = New System.Drawing.Point(873, 387)
        Me.ckb_許可11.Name = "ckb_許可11"
        Me.ckb_許可11.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可11.TabIndex = 11
        Me.ckb_許可11.Text = "許可する"
        Me.ckb_許可11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可11.UseVisualStyleBackColor = False
        Me.ckb_許可11.Visible = False
        '
        'ckb_許可10
        '
        Me.ckb_許可10.AutoSize = True
        Me.ckb_許可10.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可10.Location = New System.Drawing.Point(873, 362)
        Me.ckb_許可10.Name = "ckb_許可10"
        Me.ckb_許可10.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可10.TabIndex = 10
        Me.ckb_許可10.Text = "許可する"
        Me.ckb_許可10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可10.UseVisualStyleBackColor = False
        Me.ckb_許可10.Visible = False
        '
        'ckb_許可09
        '
        Me.ckb_許可09.AutoSize = True
        Me.ckb_許可09.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可09.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可09.Location = New System.Drawing.Point(873, 335)
        Me.ckb_許可09.Name = "ckb_許可09"
        Me.ckb_許可09.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可09.TabIndex = 9
        Me.ckb_許可09.Text = "許可する"
        Me.ckb_許可09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可09.UseVisualStyleBackColor = False
        Me.ckb_許可09.Visible = False
        '
        'ckb_許可08
        '
        Me.ckb_許可08.AutoSize = True
        Me.ckb_許可08.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可08.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可08.Location = New System.Drawing.Point(873, 310)
        Me.ckb_許可08.Name = "ckb_許可08"
        Me.ckb_許可08.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可08.TabIndex = 8
        Me.ckb_許可08.Text = "許可する"
        Me.ckb_許可08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可08.UseVisualStyleBackColor = False
        Me.ckb_許可08.Visible = False
        '
        'ckb_許可07
        '
        Me.ckb_許可07.AutoSize = True
        Me.ckb_許可07.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可07.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可07.Location = New System.Drawing.Point(873, 285)
        Me.ckb_許可07.Name = "ckb_許可07"
        Me.ckb_許可07.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可07.TabIndex = 7
        Me.ckb_許可07.Text = "許可する"
        Me.ckb_許可07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可07.UseVisualStyleBackColor = False
        Me.ckb_許可07.Visible = False
        '
        'ckb_許可06
        '
        Me.ckb_許可06.AutoSize = True
        Me.ckb_許可06.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可06.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可06.Location = New System.Drawing.Point(873, 260)
        Me.ckb_許可06.Name = "ckb_許可06"
        Me.ckb_許可06.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可06.TabIndex = 6
        Me.ckb_許可06.Text = "許可する"
        Me.ckb_許可06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可06.UseVisualStyleBackColor = False
        Me.ckb_許可06.Visible = False
        '
        'ckb_許可19
        '
        Me.ckb_許可19.AutoSize = True
        Me.ckb_許可19.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可19.Location = New System.Drawing.Point(873, 587)
        Me.ckb_許可19.Name = "ckb_許可19"
        Me.ckb_許可19.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可19.TabIndex = 19
        Me.ckb_許可19.Text = "許可する"
        Me.ckb_許可19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可19.UseVisualStyleBackColor = False
        Me.ckb_許可19.Visible = False
        '
        'ckb_許可18
        '
        Me.ckb_許可18.AutoSize = True
        Me.ckb_許可18.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可18.Location = New System.Drawing.Point(873, 562)
        Me.ckb_許可18.Name = "ckb_許可18"
        Me.ckb_許可18.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可18.TabIndex = 18
        Me.ckb_許可18.Text = "許可する"
        Me.ckb_許可18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可18.UseVisualStyleBackColor = False
        Me.ckb_許可18.Visible = False
        '
        'ckb_許可17
        '
        Me.ckb_許可17.AutoSize = True
        Me.ckb_許可17.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可17.Location = New System.Drawing.Point(873, 537)
        Me.ckb_許可17.Name = "ckb_許可17"
        Me.ckb_許可17.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可17.TabIndex = 17
        Me.ckb_許可17.Text = "許可する"
        Me.ckb_許可17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可17.UseVisualStyleBackColor = False
        Me.ckb_許可17.Visible = False
        '
        'ckb_許可16
        '
        Me.ckb_許可16.AutoSize = True
        Me.ckb_許可16.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可16.Location = New System.Drawing.Point(873, 512)
        Me.ckb_許可16.Name = "ckb_許可16"
        Me.ckb_許可16.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可16.TabIndex = 16
        Me.ckb_許可16.Text = "許可する"
        Me.ckb_許可16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可16.UseVisualStyleBackColor = False
        Me.ckb_許可16.Visible = False
        '
        'ckb_許可15
        '
        Me.ckb_許可15.AutoSize = True
        Me.ckb_許可15.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可15.Location = New System.Drawing.Point(873, 487)
        Me.ckb_許可15.Name = "ckb_許可15"
        Me.ckb_許可15.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可15.TabIndex = 15
        Me.ckb_許可15.Text = "許可する"
        Me.ckb_許可15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可15.UseVisualStyleBackColor = False
        Me.ckb_許可15.Visible = False
        '
        'ckb_許可14
        '
        Me.ckb_許可14.AutoSize = True
        Me.ckb_許可14.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可14.Location = New System.Drawing.Point(873, 462)
        Me.ckb_許可14.Name = "ckb_許可14"
        Me.ckb_許可14.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可14.TabIndex = 14
        Me.ckb_許可14.Text = "許可する"
        Me.ckb_許可14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可14.UseVisualStyleBackColor = False
        Me.ckb_許可14.Visible = False
        '
        'ckb_許可13
        '
        Me.ckb_許可13.AutoSize = True
        Me.ckb_許可13.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可13.Location = New System.Drawing.Point(873, 437)
        Me.ckb_許可13.Name = "ckb_許可13"
        Me.ckb_許可13.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可13.TabIndex = 13
        Me.ckb_許可13.Text = "許可する"
        Me.ckb_許可13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可13.UseVisualStyleBackColor = False
        Me.ckb_許可13.Visible = False
        '
        'ckb_許可12
        '
        Me.ckb_許可12.AutoSize = True
        Me.ckb_許可12.BackColor = System.Drawing.SystemColors.Window
        Me.ckb_許可12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ckb_許可12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ckb_許可12.Location = New System.Drawing.Point(873, 412)
        Me.ckb_許可12.Name = "ckb_許可12"
        Me.ckb_許可12.Size = New System.Drawing.Size(88, 20)
        Me.ckb_許可12.TabIndex = 12
        Me.ckb_許可12.Text = "許可する"
        Me.ckb_許可12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ckb_許可12.UseVisualStyleBackColor = False
        Me.ckb_許可12.Visible = False
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(445, 87)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 22)
        Me.Label6.TabIndex = 969
        Me.Label6.Text = "平均"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(351, 87)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 22)
        Me.Label1.TabIndex = 968
        Me.Label1.Text = "前回交付"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'lbl_月平均17
        '
        Me.lbl_月平均17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均17.Location = New System.Drawing.Point(443, 538)
        Me.lbl_月平均17.Name = "lbl_月平均17"
        Me.lbl_月平均17.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均17.TabIndex = 965
        Me.lbl_月平均17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均18
        '
        Me.lbl_月平均18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均18.Location = New System.Drawing.Point(443, 563)
        Me.lbl_月平均18.Name = "lbl_月平均18"
        Me.lbl_月平均18.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均18.TabIndex = 966
        Me.lbl_月平均18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均19
        '
        Me.lbl_月平均19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均19.Location = New System.Drawing.Point(443, 588)
        Me.lbl_月平均19.Name = "lbl_月平均19"
        Me.lbl_月平均19.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均19.TabIndex = 967
        Me.lbl_月平均19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均16
        '
        Me.lbl_月平均16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub
End Class
