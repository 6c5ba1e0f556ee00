<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 報告書シート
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(報告書シート))
        Me.Btn_印刷 = New System.Windows.Forms.Button()
        Me.Btn_患者 = New System.Windows.Forms.Button()
        Me.Btn_施術 = New System.Windows.Forms.Button()
        Me.Btn_傷病 = New System.Windows.Forms.Button()
        Me.Btn_保険証 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.評価日 = New System.Windows.Forms.TextBox()
        Me.評価月 = New System.Windows.Forms.TextBox()
        Me.評価年 = New System.Windows.Forms.TextBox()
        Me.評価年号 = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.症状その他 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.寝返り = New System.Windows.Forms.ComboBox()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_施術者名 = New System.Windows.Forms.ToolStripLabel()
        Me.必要な理由 = New System.Windows.Forms.TextBox()
        Me.施術報告経過 = New System.Windows.Forms.TextBox()
        Me.交付日 = New System.Windows.Forms.TextBox()
        Me.交付月 = New System.Windows.Forms.TextBox()
        Me.交付年 = New System.Windows.Forms.TextBox()
        Me.交付年号 = New System.Windows.Forms.ComboBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.前回交付月 = New System.Windows.Forms.TextBox()
        Me.前回交付年 = New System.Windows.Forms.TextBox()
        Me.前回交付年号 = New System.Windows.Forms.ComboBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.chk_交付 = New System.Windows.Forms.CheckBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.lbl_必要な理由 = New System.Windows.Forms.Label()
        Me.施術報告特記 = New System.Windows.Forms.TextBox()
        Me.lbl_施術報告特記 = New System.Windows.Forms.Label()
        Me.lbl_施術報告経過 = New System.Windows.Forms.Label()
        Me.lbl_施術報告内容 = New System.Windows.Forms.Label()
        Me.施術報告内容 = New System.Windows.Forms.TextBox()
        Me.Btn_報告書 = New System.Windows.Forms.Button()
        Me.chk_筋麻痺 = New System.Windows.Forms.CheckBox()
        Me.chk_関節拘縮 = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.起き上がり = New System.Windows.Forms.ComboBox()
        Me.座位 = New System.Windows.Forms.ComboBox()
        Me.立位 = New System.Windows.Forms.ComboBox()
        Me.立ち上がり = New System.Windows.Forms.ComboBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.改善変化 = New System.Windows.Forms.ComboBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Panelマ = New System.Windows.Forms.Panel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Opt_評価有り = New System.Windows.Forms.RadioButton()
        Me.Opt_評価無し = New System.Windows.Forms.RadioButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel鍼 = New System.Windows.Forms.Panel()
        Me.痛みの強さ = New System.Windows.Forms.ComboBox()
        Me.lbl_マッサージ = New System.Windows.Forms.Label()
        Me.lbl_はりきゅう = New System.Windows.Forms.Label()
        Me.lbl_状態記入書 = New System.Windows.Forms.Label()
        Me.lbl_施術報告書 = New System.Windows.Forms.Label()
        Me.Panel報告 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_施術別 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_保険種別 = New System.Windows.Forms.Label()
        Me.lbl_患者名 = New System.Windows.Forms.Label()
        Me.lbl_患者ID = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.施術報告平均 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.lbl_施術報告平均 = New System.Windows.Forms.Label()
        Me.ToolStrip見出.SuspendLayout()
        Me.Panelマ.SuspendLayout()
        Me.Panel鍼.SuspendLayout()
        Me.Panel報告.SuspendLayout()
        Me.SuspendLayout()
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
        Me.Btn_印刷.TabIndex = 24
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
        Me.Btn_患者.TabIndex = 19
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
        Me.Btn_施術.TabIndex = 23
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
        Me.Btn_傷病.TabIndex = 20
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
        Me.Btn_保険証.TabIndex = 21
        Me.Btn_保険証.TabStop = False
        Me.Btn_保険証.Text = "保険証" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F7"
        Me.Btn_保険証.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_保険証.UseVisualStyleBackColor = False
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
        '評価日
        '
        Me.評価日.AcceptsReturn = True
        Me.評価日.BackColor = System.Drawing.SystemColors.Window
        Me.評価日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.評価日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.評価日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.評価日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.評価日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.評価日.Location = New System.Drawing.Point(823, 444)
        Me.評価日.MaxLength = 2
        Me.評価日.Name = "評価日"
        Me.評価日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.評価日.Size = New System.Drawing.Size(43, 27)
        Me.評価日.TabIndex = 14
        Me.評価日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '評価月
        '
        Me.評価月.AcceptsReturn = True
        Me.評価月.BackColor = System.Drawing.SystemColors.Window
        Me.評価月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.評価月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.評価月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.評価月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.評価月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.評価月.Location = New System.Drawing.Point(752, 444)
        Me.評価月.MaxLength = 2
        Me.評価月.Name = "評価月"
        Me.評価月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.評価月.Size = New System.Drawing.Size(43, 27)
        Me.評価月.TabIndex = 13
        Me.評価月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '評価年
        '
        Me.評価年.AcceptsReturn = True
        Me.評価年.BackColor = System.Drawing.SystemColors.Window
        Me.評価年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.評価年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.評価年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.評価年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.評価年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.評価年.Location = New System.Drawing.Point(681, 444)
        Me.評価年.MaxLength = 2
        Me.評価年.Name = "評価年"
        Me.評価年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.評価年.Size = New System.Drawing.Size(43, 27)
        Me.評価年.TabIndex = 12
        Me.評価年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '評価年号
        '
        Me.評価年号.BackColor = System.Drawing.SystemColors.Window
        Me.評価年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.評価年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.評価年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.評価年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.評価年号.Location = New System.Drawing.Point(613, 444)
        Me.評価年号.Name = "評価年号"
        Me.評価年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.評価年号.Size = New System.Drawing.Size(67, 27)
        Me.評価年号.TabIndex = 11
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(506, 444)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(106, 27)
        Me.Label4.TabIndex = 438
        Me.Label4.Text = "評価日"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(726, 453)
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
        Me.Label6.Location = New System.Drawing.Point(797, 453)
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
        Me.Label7.Location = New System.Drawing.Point(868, 453)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(24, 16)
        Me.Label7.TabIndex = 441
        Me.Label7.Text = "日"
        '
        '症状その他
        '
        Me.症状その他.AcceptsReturn = True
        Me.症状その他.BackColor = System.Drawing.SystemColors.Window
        Me.症状その他.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.症状その他.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.症状その他.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.症状その他.ForeColor = System.Drawing.SystemColors.WindowText
        Me.症状その他.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.症状その他.Location = New System.Drawing.Point(213, 39)
        Me.症状その他.MaxLength = 0
        Me.症状その他.Name = "症状その他"
        Me.症状その他.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.症状その他.Size = New System.Drawing.Size(205, 26)
        Me.症状その他.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(44, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(86, 27)
        Me.Label8.TabIndex = 445
        Me.Label8.Text = "寝返り"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '寝返り
        '
        Me.寝返り.BackColor = System.Drawing.SystemColors.Window
        Me.寝返り.Cursor = System.Windows.Forms.Cursors.Default
        Me.寝返り.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.寝返り.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.寝返り.ForeColor = System.Drawing.SystemColors.WindowText
        Me.寝返り.Items.AddRange(New Object() {"", "自立", "一部介助", "全介助"})
        Me.寝返り.Location = New System.Drawing.Point(131, 72)
        Me.寝返り.Name = "寝返り"
        Me.寝返り.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.寝返り.Size = New System.Drawing.Size(107, 27)
        Me.寝返り.TabIndex = 3
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.lbl_当月度, Me.lbl_施術者名})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(1004, 40)
        Me.ToolStrip見出.TabIndex = 25
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(172, 37)
        Me.ToolStripLabel1.Text = "報告書シート"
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
        '必要な理由
        '
        Me.必要な理由.AcceptsReturn = True
        Me.必要な理由.BackColor = System.Drawing.SystemColors.Window
        Me.必要な理由.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.必要な理由.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.必要な理由.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.必要な理由.ForeColor = System.Drawing.SystemColors.WindowText
        Me.必要な理由.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.必要な理由.Location = New System.Drawing.Point(535, 547)
        Me.必要な理由.MaxLength = 0
        Me.必要な理由.Multiline = True
        Me.必要な理由.Name = "必要な理由"
        Me.必要な理由.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.必要な理由.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.必要な理由.Size = New System.Drawing.Size(455, 141)
        Me.必要な理由.TabIndex = 18
        '
        '施術報告経過
        '
        Me.施術報告経過.AcceptsReturn = True
        Me.施術報告経過.BackColor = System.Drawing.SystemColors.ControlLight
        Me.施術報告経過.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術報告経過.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術報告経過.Enabled = False
        Me.施術報告経過.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術報告経過.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術報告経過.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術報告経過.Location = New System.Drawing.Point(535, 154)
        Me.施術報告経過.MaxLength = 0
        Me.施術報告経過.Multiline = True
        Me.施術報告経過.Name = "施術報告経過"
        Me.施術報告経過.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術報告経過.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.施術報告経過.Size = New System.Drawing.Size(455, 138)
        Me.施術報告経過.TabIndex = 6
        '
        '交付日
        '
        Me.交付日.AcceptsReturn = True
        Me.交付日.BackColor = System.Drawing.SystemColors.Window
        Me.交付日.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.交付日.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.交付日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.交付日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.交付日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.交付日.Location = New System.Drawing.Point(327, 5)
        Me.交付日.MaxLength = 2
        Me.交付日.Name = "交付日"
        Me.交付日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.交付日.Size = New System.Drawing.Size(40, 27)
        Me.交付日.TabIndex = 3
        Me.交付日.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '交付月
        '
        Me.交付月.AcceptsReturn = True
        Me.交付月.BackColor = System.Drawing.SystemColors.Window
        Me.交付月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.交付月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.交付月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.交付月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.交付月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.交付月.Location = New System.Drawing.Point(256, 5)
        Me.交付月.MaxLength = 2
        Me.交付月.Name = "交付月"
        Me.交付月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.交付月.Size = New System.Drawing.Size(40, 27)
        Me.交付月.TabIndex = 2
        Me.交付月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '交付年
        '
        Me.交付年.AcceptsReturn = True
        Me.交付年.BackColor = System.Drawing.SystemColors.Window
        Me.交付年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.交付年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.交付年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.交付年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.交付年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.交付年.Location = New System.Drawing.Point(185, 5)
        Me.交付年.MaxLength = 2
        Me.交付年.Name = "交付年"
        Me.交付年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.交付年.Size = New System.Drawing.Size(40, 27)
        Me.交付年.TabIndex = 1
        Me.交付年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '交付年号
        '
        Me.交付年号.BackColor = System.Drawing.SystemColors.Window
        Me.交付年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.交付年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.交付年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.交付年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.交付年号.Location = New System.Drawing.Point(117, 5)
        Me.交付年号.Name = "交付年号"
        Me.交付年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.交付年号.Size = New System.Drawing.Size(67, 27)
        Me.交付年号.TabIndex = 0
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(10, 5)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(106, 27)
        Me.Label40.TabIndex = 673
        Me.Label40.Text = "交付日"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(228, 13)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(24, 16)
        Me.Label41.TabIndex = 674
        Me.Label41.Text = "年"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(299, 13)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(24, 16)
        Me.Label42.TabIndex = 675
        Me.Label42.Text = "月"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(370, 13)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(24, 16)
        Me.Label43.TabIndex = 676
        Me.Label43.Text = "日"
        '
        '前回交付月
        '
        Me.前回交付月.AcceptsReturn = True
        Me.前回交付月.BackColor = System.Drawing.SystemColors.Window
        Me.前回交付月.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.前回交付月.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.前回交付月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.前回交付月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.前回交付月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.前回交付月.Location = New System.Drawing.Point(443, 154)
        Me.前回交付月.MaxLength = 2
        Me.前回交付月.Name = "前回交付月"
        Me.前回交付月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.前回交付月.Size = New System.Drawing.Size(35, 27)
        Me.前回交付月.TabIndex = 3
        Me.前回交付月.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '前回交付年
        '
        Me.前回交付年.AcceptsReturn = True
        Me.前回交付年.BackColor = System.Drawing.SystemColors.Window
        Me.前回交付年.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.前回交付年.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.前回交付年.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.前回交付年.ForeColor = System.Drawing.SystemColors.WindowText
        Me.前回交付年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.前回交付年.Location = New System.Drawing.Point(379, 154)
        Me.前回交付年.MaxLength = 2
        Me.前回交付年.Name = "前回交付年"
        Me.前回交付年.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.前回交付年.Size = New System.Drawing.Size(35, 27)
        Me.前回交付年.TabIndex = 2
        Me.前回交付年.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        '前回交付年号
        '
        Me.前回交付年号.BackColor = System.Drawing.SystemColors.Window
        Me.前回交付年号.Cursor = System.Windows.Forms.Cursors.Default
        Me.前回交付年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.前回交付年号.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.前回交付年号.ForeColor = System.Drawing.SystemColors.WindowText
        Me.前回交付年号.Location = New System.Drawing.Point(311, 154)
        Me.前回交付年号.Name = "前回交付年号"
        Me.前回交付年号.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.前回交付年号.Size = New System.Drawing.Size(67, 27)
        Me.前回交付年号.TabIndex = 1
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(416, 160)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(25, 17)
        Me.Label45.TabIndex = 671
        Me.Label45.Text = "年"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.SystemColors.Control
        Me.Label46.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label46.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(479, 160)
        Me.Label46.Name = "Label46"
        Me.Label46.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label46.Size = New System.Drawing.Size(25, 17)
        Me.Label46.TabIndex = 672
        Me.Label46.Text = "月"
        '
        'chk_交付
        '
        Me.chk_交付.AutoSize = True
        Me.chk_交付.BackColor = System.Drawing.SystemColors.Control
        Me.chk_交付.Cursor = System.Windows.Forms.Cursors.Default
        Me.chk_交付.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_交付.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chk_交付.Location = New System.Drawing.Point(147, 157)
        Me.chk_交付.Name = "chk_交付"
        Me.chk_交付.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chk_交付.Size = New System.Drawing.Size(100, 22)
        Me.chk_交付.TabIndex = 0
        Me.chk_交付.Text = "交付する"
        Me.chk_交付.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(34, 154)
        Me.Label47.Name = "Label47"
        Me.Label47.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label47.Size = New System.Drawing.Size(106, 27)
        Me.Label47.TabIndex = 669
        Me.Label47.Text = "交 付"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_必要な理由
        '
        Me.lbl_必要な理由.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_必要な理由.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_必要な理由.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_必要な理由.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_必要な理由.ForeColor = System.Drawing.Color.White
        Me.lbl_必要な理由.Location = New System.Drawing.Point(506, 547)
        Me.lbl_必要な理由.Name = "lbl_必要な理由"
        Me.lbl_必要な理由.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_必要な理由.Size = New System.Drawing.Size(28, 141)
        Me.lbl_必要な理由.TabIndex = 668
        Me.lbl_必要な理由.Text = "必" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "要" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "な" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "理" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "由"
        Me.lbl_必要な理由.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '施術報告特記
        '
        Me.施術報告特記.AcceptsReturn = True
        Me.施術報告特記.BackColor = System.Drawing.SystemColors.ControlLight
        Me.施術報告特記.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術報告特記.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術報告特記.Enabled = False
        Me.施術報告特記.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術報告特記.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術報告特記.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術報告特記.Location = New System.Drawing.Point(535, 293)
        Me.施術報告特記.MaxLength = 0
        Me.施術報告特記.Multiline = True
        Me.施術報告特記.Name = "施術報告特記"
        Me.施術報告特記.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術報告特記.Size = New System.Drawing.Size(438, 56)
        Me.施術報告特記.TabIndex = 7
        '
        'lbl_施術報告特記
        '
        Me.lbl_施術報告特記.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術報告特記.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術報告特記.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術報告特記.Enabled = False
        Me.lbl_施術報告特記.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術報告特記.ForeColor = System.Drawing.Color.White
        Me.lbl_施術報告特記.Location = New System.Drawing.Point(506, 293)
        Me.lbl_施術報告特記.Name = "lbl_施術報告特記"
        Me.lbl_施術報告特記.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術報告特記.Size = New System.Drawing.Size(28, 56)
        Me.lbl_施術報告特記.TabIndex = 667
        Me.lbl_施術報告特記.Text = "特" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "記"
        Me.lbl_施術報告特記.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_施術報告経過
        '
        Me.lbl_施術報告経過.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術報告経過.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術報告経過.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術報告経過.Enabled = False
        Me.lbl_施術報告経過.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術報告経過.ForeColor = System.Drawing.Color.White
        Me.lbl_施術報告経過.Location = New System.Drawing.Point(506, 154)
        Me.lbl_施術報告経過.Name = "lbl_施術報告経過"
        Me.lbl_施術報告経過.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術報告経過.Size = New System.Drawing.Size(28, 138)
        Me.lbl_施術報告経過.TabIndex = 666
        Me.lbl_施術報告経過.Text = "患" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "状" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "態" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "経" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "過"
        Me.lbl_施術報告経過.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_施術報告内容
        '
        Me.lbl_施術報告内容.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術報告内容.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術報告内容.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術報告内容.Enabled = False
        Me.lbl_施術報告内容.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術報告内容.ForeColor = System.Drawing.Color.White
        Me.lbl_施術報告内容.Location = New System.Drawing.Point(34, 233)
        Me.lbl_施術報告内容.Name = "lbl_施術報告内容"
        Me.lbl_施術報告内容.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術報告内容.Size = New System.Drawing.Size(28, 150)
        Me.lbl_施術報告内容.TabIndex = 665
        Me.lbl_施術報告内容.Text = "施" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "術" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "の" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "内" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "容" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lbl_施術報告内容.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '施術報告内容
        '
        Me.施術報告内容.AcceptsReturn = True
        Me.施術報告内容.BackColor = System.Drawing.SystemColors.ControlLight
        Me.施術報告内容.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術報告内容.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術報告内容.Enabled = False
        Me.施術報告内容.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術報告内容.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術報告内容.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.施術報告内容.Location = New System.Drawing.Point(63, 233)
        Me.施術報告内容.MaxLength = 0
        Me.施術報告内容.Multiline = True
        Me.施術報告内容.Name = "施術報告内容"
        Me.施術報告内容.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術報告内容.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.施術報告内容.Size = New System.Drawing.Size(432, 150)
        Me.施術報告内容.TabIndex = 5
        '
        'Btn_報告書
        '
        Me.Btn_報告書.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_報告書.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_報告書.Enabled = False
        Me.Btn_報告書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_報告書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_報告書.Image = CType(resources.GetObject("Btn_報告書.Image"), System.Drawing.Image)
        Me.Btn_報告書.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_報告書.Location = New System.Drawing.Point(734, 41)
        Me.Btn_報告書.Name = "Btn_報告書"
        Me.Btn_報告書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_報告書.Size = New System.Drawing.Size(87, 53)
        Me.Btn_報告書.TabIndex = 22
        Me.Btn_報告書.TabStop = False
        Me.Btn_報告書.Text = "報告書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F8"
        Me.Btn_報告書.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_報告書.UseVisualStyleBackColor = False
        '
        'chk_筋麻痺
        '
        Me.chk_筋麻痺.AutoSize = True
        Me.chk_筋麻痺.BackColor = System.Drawing.SystemColors.Control
        Me.chk_筋麻痺.Cursor = System.Windows.Forms.Cursors.Default
        Me.chk_筋麻痺.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_筋麻痺.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chk_筋麻痺.Location = New System.Drawing.Point(141, 15)
        Me.chk_筋麻痺.Name = "chk_筋麻痺"
        Me.chk_筋麻痺.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chk_筋麻痺.Size = New System.Drawing.Size(81, 22)
        Me.chk_筋麻痺.TabIndex = 0
        Me.chk_筋麻痺.Text = "筋麻痺"
        Me.chk_筋麻痺.UseVisualStyleBackColor = False
        '
        'chk_関節拘縮
        '
        Me.chk_関節拘縮.AutoSize = True
        Me.chk_関節拘縮.BackColor = System.Drawing.SystemColors.Control
        Me.chk_関節拘縮.Cursor = System.Windows.Forms.Cursors.Default
        Me.chk_関節拘縮.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.chk_関節拘縮.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chk_関節拘縮.Location = New System.Drawing.Point(238, 15)
        Me.chk_関節拘縮.Name = "chk_関節拘縮"
        Me.chk_関節拘縮.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chk_関節拘縮.Size = New System.Drawing.Size(99, 22)
        Me.chk_関節拘縮.TabIndex = 1
        Me.chk_関節拘縮.Text = "関節拘縮"
        Me.chk_関節拘縮.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(15, 15)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(115, 50)
        Me.Label9.TabIndex = 680
        Me.Label9.Text = "症状"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(15, 72)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(28, 83)
        Me.Label14.TabIndex = 458
        Me.Label14.Text = "基" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "本" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "動" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "作"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(44, 100)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(86, 27)
        Me.Label10.TabIndex = 681
        Me.Label10.Text = "起き上がり"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(246, 73)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(86, 27)
        Me.Label11.TabIndex = 683
        Me.Label11.Text = "立ち上がり"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(44, 128)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(86, 27)
        Me.Label12.TabIndex = 682
        Me.Label12.Text = "座位"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(246, 101)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(86, 27)
        Me.Label13.TabIndex = 684
        Me.Label13.Text = "立位"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '起き上がり
        '
        Me.起き上がり.BackColor = System.Drawing.SystemColors.Window
        Me.起き上がり.Cursor = System.Windows.Forms.Cursors.Default
        Me.起き上がり.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.起き上がり.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.起き上がり.ForeColor = System.Drawing.SystemColors.WindowText
        Me.起き上がり.Items.AddRange(New Object() {"", "自立", "一部介助", "全介助"})
        Me.起き上がり.Location = New System.Drawing.Point(131, 100)
        Me.起き上がり.Name = "起き上がり"
        Me.起き上がり.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.起き上がり.Size = New System.Drawing.Size(107, 27)
        Me.起き上がり.TabIndex = 4
        '
        '座位
        '
        Me.座位.BackColor = System.Drawing.SystemColors.Window
        Me.座位.Cursor = System.Windows.Forms.Cursors.Default
        Me.座位.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.座位.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.座位.ForeColor = System.Drawing.SystemColors.WindowText
        Me.座位.Items.AddRange(New Object() {"", "自立", "一部介助", "全介助"})
        Me.座位.Location = New System.Drawing.Point(131, 128)
        Me.座位.Name = "座位"
        Me.座位.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.座位.Size = New System.Drawing.Size(107, 27)
        Me.座位.TabIndex = 5
        '
        '立位
        '
        Me.立位.BackColor = System.Drawing.SystemColors.Window
        Me.立位.Cursor = System.Windows.Forms.Cursors.Default
        Me.立位.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.立位.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.立位.ForeColor = System.Drawing.SystemColors.WindowText
        Me.立位.Items.AddRange(New Object() {"", "自立", "一部介助", "全介助"})
        Me.立位.Location = New System.Drawing.Point(333, 101)
        Me.立位.Name = "立位"
        Me.立位.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.立位.Size = New System.Drawing.Size(107, 27)
        Me.立位.TabIndex = 7
        '
        '立ち上がり
        '
        Me.立ち上がり.BackColor = System.Drawing.SystemColors.Window
        Me.立ち上がり.Cursor = System.Windows.Forms.Cursors.Default
        Me.立ち上がり.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.立ち上がり.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.立ち上がり.ForeColor = System.Drawing.SystemColors.WindowText
        Me.立ち上がり.Items.AddRange(New Object() {"", "自立", "一部介助", "全介助"})
        Me.立ち上がり.Location = New System.Drawing.Point(333, 73)
        Me.立ち上がり.Name = "立ち上がり"
        Me.立ち上がり.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.立ち上がり.Size = New System.Drawing.Size(107, 27)
        Me.立ち上がり.TabIndex = 6
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(506, 509)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(106, 27)
        Me.Label23.TabIndex = 689
        Me.Label23.Text = "改善や変化"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '改善変化
        '
        Me.改善変化.AutoCompleteCustomSource.AddRange(New String() {"", "悪化", "維持", "改善小", "改善中", "改善大"})
        Me.改善変化.BackColor = System.Drawing.SystemColors.Window
        Me.改善変化.Cursor = System.Windows.Forms.Cursors.Default
        Me.改善変化.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.改善変化.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.改善変化.ForeColor = System.Drawing.SystemColors.WindowText
        Me.改善変化.Items.AddRange(New Object() {"", "悪化", "維持", "改善小", "改善中", "改善大"})
        Me.改善変化.Location = New System.Drawing.Point(613, 509)
        Me.改善変化.Name = "改善変化"
        Me.改善変化.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.改善変化.Size = New System.Drawing.Size(110, 27)
        Me.改善変化.TabIndex = 17
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.SystemColors.Control
        Me.Label49.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label49.Location = New System.Drawing.Point(727, 519)
        Me.Label49.Name = "Label49"
        Me.Label49.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label49.Size = New System.Drawing.Size(268, 14)
        Me.Label49.TabIndex = 692
        Me.Label49.Text = "※前月の評価の有無が「有り」の場合に記入"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.SystemColors.Control
        Me.Label51.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label51.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label51.Location = New System.Drawing.Point(423, 44)
        Me.Label51.Name = "Label51"
        Me.Label51.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label51.Size = New System.Drawing.Size(17, 18)
        Me.Label51.TabIndex = 694
        Me.Label51.Text = "）"
        '
        'Panelマ
        '
        Me.Panelマ.BackColor = System.Drawing.SystemColors.Control
        Me.Panelマ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panelマ.Controls.Add(Me.Label22)
        Me.Panelマ.Controls.Add(Me.症状その他)
        Me.Panelマ.Controls.Add(Me.Label51)
        Me.Panelマ.Controls.Add(Me.立位)
        Me.Panelマ.Controls.Add(Me.立ち上がり)
        Me.Panelマ.Controls.Add(Me.座位)
        Me.Panelマ.Controls.Add(Me.起き上がり)
        Me.Panelマ.Controls.Add(Me.Label13)
        Me.Panelマ.Controls.Add(Me.Label11)
        Me.Panelマ.Controls.Add(Me.Label12)
        Me.Panelマ.Controls.Add(Me.Label10)
        Me.Panelマ.Controls.Add(Me.Label9)
        Me.Panelマ.Controls.Add(Me.chk_関節拘縮)
        Me.Panelマ.Controls.Add(Me.chk_筋麻痺)
        Me.Panelマ.Controls.Add(Me.Label14)
        Me.Panelマ.Controls.Add(Me.寝返り)
        Me.Panelマ.Controls.Add(Me.Label8)
        Me.Panelマ.Enabled = False
        Me.Panelマ.Location = New System.Drawing.Point(28, 444)
        Me.Panelマ.Name = "Panelマ"
        Me.Panelマ.Size = New System.Drawing.Size(457, 169)
        Me.Panelマ.TabIndex = 9
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(139, 45)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(70, 18)
        Me.Label22.TabIndex = 695
        Me.Label22.Text = "その他（"
        '
        'Opt_評価有り
        '
        Me.Opt_評価有り.AutoSize = True
        Me.Opt_評価有り.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_評価有り.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_評価有り.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_評価有り.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Opt_評価有り.Location = New System.Drawing.Point(619, 483)
        Me.Opt_評価有り.Name = "Opt_評価有り"
        Me.Opt_評価有り.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_評価有り.Size = New System.Drawing.Size(57, 22)
        Me.Opt_評価有り.TabIndex = 15
        Me.Opt_評価有り.Text = "有り"
        Me.Opt_評価有り.UseVisualStyleBackColor = False
        '
        'Opt_評価無し
        '
        Me.Opt_評価無し.AutoSize = True
        Me.Opt_評価無し.BackColor = System.Drawing.SystemColors.Control
        Me.Opt_評価無し.Checked = True
        Me.Opt_評価無し.Cursor = System.Windows.Forms.Cursors.Default
        Me.Opt_評価無し.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Opt_評価無し.ForeColor = System.Drawing.Color.MediumBlue
        Me.Opt_評価無し.Location = New System.Drawing.Point(687, 483)
        Me.Opt_評価無し.Name = "Opt_評価無し"
        Me.Opt_評価無し.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Opt_評価無し.Size = New System.Drawing.Size(58, 22)
        Me.Opt_評価無し.TabIndex = 16
        Me.Opt_評価無し.TabStop = True
        Me.Opt_評価無し.Text = "無し"
        Me.Opt_評価無し.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(506, 481)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(106, 27)
        Me.Label15.TabIndex = 698
        Me.Label15.Text = "前月の評価"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(15, 15)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(115, 27)
        Me.Label16.TabIndex = 696
        Me.Label16.Text = "痛みの強さ"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(208, 22)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(135, 16)
        Me.Label17.TabIndex = 699
        Me.Label17.Text = "※ＮＲＳによる評価"
        '
        'Panel鍼
        '
        Me.Panel鍼.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel鍼.Controls.Add(Me.痛みの強さ)
        Me.Panel鍼.Controls.Add(Me.Label16)
        Me.Panel鍼.Controls.Add(Me.Label17)
        Me.Panel鍼.Enabled = False
        Me.Panel鍼.Location = New System.Drawing.Point(28, 633)
        Me.Panel鍼.Name = "Panel鍼"
        Me.Panel鍼.Size = New System.Drawing.Size(457, 55)
        Me.Panel鍼.TabIndex = 10
        '
        '痛みの強さ
        '
        Me.痛みの強さ.BackColor = System.Drawing.SystemColors.Window
        Me.痛みの強さ.Cursor = System.Windows.Forms.Cursors.Default
        Me.痛みの強さ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.痛みの強さ.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.痛みの強さ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.痛みの強さ.Items.AddRange(New Object() {"", "０", "１", "２", "３", "４", "５", "６", "７", "８", "９", "１０"})
        Me.痛みの強さ.Location = New System.Drawing.Point(131, 15)
        Me.痛みの強さ.Name = "痛みの強さ"
        Me.痛みの強さ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.痛みの強さ.Size = New System.Drawing.Size(71, 27)
        Me.痛みの強さ.TabIndex = 0
        '
        'lbl_マッサージ
        '
        Me.lbl_マッサージ.AutoSize = True
        Me.lbl_マッサージ.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_マッサージ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_マッサージ.Enabled = False
        Me.lbl_マッサージ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_マッサージ.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_マッサージ.Location = New System.Drawing.Point(37, 434)
        Me.lbl_マッサージ.Name = "lbl_マッサージ"
        Me.lbl_マッサージ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_マッサージ.Size = New System.Drawing.Size(119, 19)
        Me.lbl_マッサージ.TabIndex = 702
        Me.lbl_マッサージ.Text = "◆マッサージ"
        '
        'lbl_はりきゅう
        '
        Me.lbl_はりきゅう.AutoSize = True
        Me.lbl_はりきゅう.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_はりきゅう.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_はりきゅう.Enabled = False
        Me.lbl_はりきゅう.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_はりきゅう.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_はりきゅう.Location = New System.Drawing.Point(37, 623)
        Me.lbl_はりきゅう.Name = "lbl_はりきゅう"
        Me.lbl_はりきゅう.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_はりきゅう.Size = New System.Drawing.Size(123, 19)
        Me.lbl_はりきゅう.TabIndex = 703
        Me.lbl_はりきゅう.Text = "◆はり・きゅう"
        '
        'lbl_状態記入書
        '
        Me.lbl_状態記入書.BackColor = System.Drawing.Color.Sienna
        Me.lbl_状態記入書.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_状態記入書.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_状態記入書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_状態記入書.ForeColor = System.Drawing.Color.White
        Me.lbl_状態記入書.Location = New System.Drawing.Point(17, 396)
        Me.lbl_状態記入書.Name = "lbl_状態記入書"
        Me.lbl_状態記入書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_状態記入書.Size = New System.Drawing.Size(975, 31)
        Me.lbl_状態記入書.TabIndex = 704
        Me.lbl_状態記入書.Text = "◆１年以上・月16回以上施術継続理由・状態記入書◆"
        Me.lbl_状態記入書.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_施術報告書
        '
        Me.lbl_施術報告書.BackColor = System.Drawing.Color.Sienna
        Me.lbl_施術報告書.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術報告書.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術報告書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術報告書.ForeColor = System.Drawing.Color.White
        Me.lbl_施術報告書.Location = New System.Drawing.Point(17, 114)
        Me.lbl_施術報告書.Name = "lbl_施術報告書"
        Me.lbl_施術報告書.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術報告書.Size = New System.Drawing.Size(975, 31)
        Me.lbl_施術報告書.TabIndex = 705
        Me.lbl_施術報告書.Text = "◆施術報告書◆"
        Me.lbl_施術報告書.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel報告
        '
        Me.Panel報告.Controls.Add(Me.交付日)
        Me.Panel報告.Controls.Add(Me.交付月)
        Me.Panel報告.Controls.Add(Me.交付年)
        Me.Panel報告.Controls.Add(Me.交付年号)
        Me.Panel報告.Controls.Add(Me.Label40)
        Me.Panel報告.Controls.Add(Me.Label41)
        Me.Panel報告.Controls.Add(Me.Label42)
        Me.Panel報告.Controls.Add(Me.Label43)
        Me.Panel報告.Enabled = False
        Me.Panel報告.Location = New System.Drawing.Point(24, 187)
        Me.Panel報告.Name = "Panel報告"
        Me.Panel報告.Size = New System.Drawing.Size(412, 39)
        Me.Panel報告.TabIndex = 4
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(247, 154)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(63, 27)
        Me.Label18.TabIndex = 708
        Me.Label18.Text = "前回"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.lbl_施術別.TabIndex = 715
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
        Me.Label59.TabIndex = 714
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
        Me.Label3.TabIndex = 713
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
        Me.lbl_保険種別.TabIndex = 712
        Me.lbl_保険種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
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
        Me.lbl_患者名.TabIndex = 711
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
        Me.lbl_患者ID.TabIndex = 710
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
        Me.Label2.TabIndex = 709
        Me.Label2.Text = "患者名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '施術報告平均
        '
        Me.施術報告平均.AcceptsReturn = True
        Me.施術報告平均.BackColor = System.Drawing.SystemColors.ControlLight
        Me.施術報告平均.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術報告平均.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.施術報告平均.Enabled = False
        Me.施術報告平均.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.施術報告平均.ForeColor = System.Drawing.SystemColors.WindowText
        Me.施術報告平均.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.施術報告平均.Location = New System.Drawing.Point(679, 356)
        Me.施術報告平均.MaxLength = 2
        Me.施術報告平均.Name = "施術報告平均"
        Me.施術報告平均.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.施術報告平均.Size = New System.Drawing.Size(35, 27)
        Me.施術報告平均.TabIndex = 8
        Me.施術報告平均.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(618, 363)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(59, 17)
        Me.Label20.TabIndex = 726
        Me.Label20.Text = "月平均"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(718, 363)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(25, 17)
        Me.Label21.TabIndex = 727
        Me.Label21.Text = "回"
        '
        'lbl_施術報告平均
        '
        Me.lbl_施術報告平均.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_施術報告平均.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術報告平均.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術報告平均.Enabled = False
        Me.lbl_施術報告平均.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術報告平均.ForeColor = System.Drawing.Color.White
        Me.lbl_施術報告平均.Location = New System.Drawing.Point(506, 356)
        Me.lbl_施術報告平均.Name = "lbl_施術報告平均"
        Me.lbl_施術報告平均.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術報告平均.Size = New System.Drawing.Size(106, 27)
        Me.lbl_施術報告平均.TabIndex = 725
        Me.lbl_施術報告平均.Text = "施術の頻度"
        Me.lbl_施術報告平均.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '報告書シート
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1004, 702)
        Me.Controls.Add(Me.施術報告平均)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.lbl_施術報告平均)
        Me.Controls.Add(Me.施術報告経過)
        Me.Controls.Add(Me.必要な理由)
        Me.Controls.Add(Me.施術報告内容)
        Me.Controls.Add(Me.lbl_施術別)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_保険種別)
        Me.Controls.Add(Me.lbl_患者名)
        Me.Controls.Add(Me.lbl_患者ID)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Panel報告)
        Me.Controls.Add(Me.lbl_施術報告書)
        Me.Controls.Add(Me.lbl_状態記入書)
        Me.Controls.Add(Me.lbl_はりきゅう)
        Me.Controls.Add(Me.lbl_マッサージ)
        Me.Controls.Add(Me.Panel鍼)
        Me.Controls.Add(Me.Opt_評価有り)
        Me.Controls.Add(Me.Opt_評価無し)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Panelマ)
        Me.Controls.Add(Me.Btn_報告書)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.改善変化)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.前回交付月)
        Me.Controls.Add(Me.前回交付年)
        Me.Controls.Add(Me.前回交付年号)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.chk_交付)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.lbl_必要な理由)
        Me.Controls.Add(Me.施術報告特記)
        Me.Controls.Add(Me.lbl_施術報告特記)
        Me.Controls.Add(Me.lbl_施術報告経過)
        Me.Controls.Add(Me.lbl_施術報告内容)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.評価日)
        Me.Controls.Add(Me.評価月)
        Me.Controls.Add(Me.評価年)
        Me.Controls.Add(Me.評価年号)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Btn_印刷)
        Me.Controls.Add(Me.Btn_患者)
        Me.Controls.Add(Me.Btn_施術)
        Me.Controls.Add(Me.Btn_傷病)
        Me.Controls.Add(Me.Btn_保険証)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "報告書シート"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "報告書シート"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.Panelマ.ResumeLayout(False)
        Me.Panelマ.PerformLayout()
        Me.Panel鍼.ResumeLayout(False)
        Me.Panel鍼.PerformLayout()
        Me.Panel報告.ResumeLayout(False)
        Me.Panel報告.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Btn_印刷 As System.Windows.Forms.Button
    Public WithEvents Btn_患者 As System.Windows.Forms.Button
    Public WithEvents Btn_施術 As System.Windows.Forms.Button
    Public WithEvents Btn_傷病 As System.Windows.Forms.Button
    Public WithEvents Btn_保険証 As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents 評価日 As System.Windows.Forms.TextBox
    Public WithEvents 評価月 As System.Windows.Forms.TextBox
    Public WithEvents 評価年 As System.Windows.Forms.TextBox
    Public WithEvents 評価年号 As System.Windows.Forms.ComboBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents 症状その他 As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents 寝返り As System.Windows.Forms.ComboBox
    Friend WithEvents ToolStrip見出 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lbl_当月度 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lbl_施術者名 As System.Windows.Forms.ToolStripLabel
    Public WithEvents 必要な理由 As System.Windows.Forms.TextBox
    Public WithEvents 施術報告経過 As System.Windows.Forms.TextBox
    Public WithEvents 交付日 As System.Windows.Forms.TextBox
    Public WithEvents 交付月 As System.Windows.Forms.TextBox
    Public WithEvents 交付年 As System.Windows.Forms.TextBox
    Public WithEvents 交付年号 As System.Windows.Forms.ComboBox
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents Label43 As System.Windows.Forms.Label
    Public WithEvents 前回交付月 As System.Windows.Forms.TextBox
    Public WithEvents 前回交付年 As System.Windows.Forms.TextBox
    Public WithEvents 前回交付年号 As System.Windows.Forms.ComboBox
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents chk_交付 As System.Windows.Forms.CheckBox
    Public WithEvents Label47 As System.Windows.Forms.Label
    Public WithEvents lbl_必要な理由 As System.Windows.Forms.Label
    Public WithEvents 施術報告特記 As System.Windows.Forms.TextBox
    Public WithEvents lbl_施術報告特記 As System.Windows.Forms.Label
    Public WithEvents lbl_施術報告経過 As System.Windows.Forms.Label
    Public WithEvents lbl_施術報告内容 As System.Windows.Forms.Label
    Public WithEvents 施術報告内容 As System.Windows.Forms.TextBox
    Public WithEvents Btn_報告書 As System.Windows.Forms.Button
    Public WithEvents chk_筋麻痺 As System.Windows.Forms.CheckBox
    Public WithEvents chk_関節拘縮 As System.Windows.Forms.CheckBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents 起き上がり As System.Windows.Forms.ComboBox
    Public WithEvents 座位 As System.Windows.Forms.ComboBox
    Public WithEvents 立位 As System.Windows.Forms.ComboBox
    Public WithEvents 立ち上がり As System.Windows.Forms.ComboBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents 改善変化 As System.Windows.Forms.ComboBox
    Public WithEvents Label49 As System.Windows.Forms.Label
    Public WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Panelマ As System.Windows.Forms.Panel
    Public WithEvents Opt_評価有り As System.Windows.Forms.RadioButton
    Public WithEvents Opt_評価無し As System.Windows.Forms.RadioButton
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel鍼 As System.Windows.Forms.Panel
    Public WithEvents 痛みの強さ As System.Windows.Forms.ComboBox
    Public WithEvents lbl_マッサージ As System.Windows.Forms.Label
    Public WithEvents lbl_はりきゅう As System.Windows.Forms.Label
    Public WithEvents lbl_状態記入書 As System.Windows.Forms.Label
    Public WithEvents lbl_施術報告書 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Panel報告 As System.Windows.Forms.Panel
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents lbl_施術別 As System.Windows.Forms.Label
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lbl_保険種別 As System.Windows.Forms.Label
    Public WithEvents lbl_患者名 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents 施術報告平均 As System.Windows.Forms.TextBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents lbl_施術報告平均 As System.Windows.Forms.Label
End Class
