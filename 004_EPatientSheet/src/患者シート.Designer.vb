Partial Class 患者シート
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(患者シート))
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_施術者名 = New System.Windows.Forms.ToolStripLabel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.処理区分 = New System.Windows.Forms.ComboBox()
        Me.lbl_患者ID = New System.Windows.Forms.Label()
        Me.患者ID = New System.Windows.Forms.TextBox()
        Me.Btn_検索 = New System.Windows.Forms.Button()
        Me.連続発行FLG = New System.Windows.Forms.CheckBox()
        Me.Btn_患者 = New System.Windows.Forms.Button()
        Me.Btn_傷病 = New System.Windows.Forms.Button()
        Me.Btn_保険証 = New System.Windows.Forms.Button()
        Me.Btn_報告書 = New System.Windows.Forms.Button()
        Me.Btn_施術 = New System.Windows.Forms.Button()
        Me.Btn_印刷 = New System.Windows.Forms.Button()
        Me.Panel左 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.患者名 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.カナ = New System.Windows.Forms.TextBox()
        Me._Label_1 = New System.Windows.Forms.Label()
        Me.Opt_男性 = New System.Windows.Forms.RadioButton()
        Me.Opt_女性 = New System.Windows.Forms.RadioButton()
        Me._Label_19 = New System.Windows.Forms.Label()
        Me.年号 = New System.Windows.Forms.ComboBox()
        Me.年 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.月 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.日 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me._Label_44 = New System.Windows.Forms.Label()
        Me.年齢 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me._Label_23 = New System.Windows.Forms.Label()
        Me.続柄 = New System.Windows.Forms.ComboBox()
        Me._Label_5 = New System.Windows.Forms.Label()
        Me.保険種別 = New System.Windows.Forms.ComboBox()
        Me.Chk_世帯主でない本人 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox_負担割合 = New System.Windows.Forms.GroupBox()
        Me.Opt_高齢負担1割 = New System.Windows.Forms.RadioButton()
        Me.Opt_高齢負担2割 = New System.Windows.Forms.RadioButton()
        Me.Opt_高齢負担3割 = New System.Windows.Forms.RadioButton()
        Me.Opt_負担3割 = New System.Windows.Forms.RadioButton()
        Me.Opt_負担2割 = New System.Windows.Forms.RadioButton()
        Me.Opt_負担なし = New System.Windows.Forms.RadioButton()
        Me._Label_24 = New System.Windows.Forms.Label()
        Me.まる福 = New System.Windows.Forms.ComboBox()
        Me.Chk_自己負担償還払FLG = New System.Windows.Forms.CheckBox()
        Me.lbl_自己負担償還払 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.GroupBox_まる福自己負担 = New System.Windows.Forms.GroupBox()
        Me.Opt_自己負担なし = New System.Windows.Forms.RadioButton()
        Me.Opt_自己負担1割 = New System.Windows.Forms.RadioButton()
        Me.Opt_自己負担額 = New System.Windows.Forms.RadioButton()
        Me.自己負担額 = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me._Label_11 = New System.Windows.Forms.Label()
        Me.GroupBox_保険施術別 = New System.Windows.Forms.GroupBox()
        Me.Opt_鍼灸 = New System.Windows.Forms.RadioButton()
        Me.Opt_マッサージ = New System.Windows.Forms.RadioButton()
        Me._Label_12 = New System.Windows.Forms.Label()
        Me.鍼灸施術内容 = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox_電療 = New System.Windows.Forms.GroupBox()
        Me.Chk_電気針 = New System.Windows.Forms.CheckBox()
        Me.Chk_電気温灸器 = New System.Windows.Forms.CheckBox()
        Me.Chk_電気光線器具 = New System.Windows.Forms.CheckBox()
        Me._Label_13 = New System.Windows.Forms.Label()
        Me.マッサージ部位数 = New System.Windows.Forms.ComboBox()
        Me._Label_14 = New System.Windows.Forms.Label()
        Me.マッサージ部位数2 = New System.Windows.Forms.ComboBox()
        Me._Label_15 = New System.Windows.Forms.Label()
        Me.温罨法等 = New System.Windows.Forms.ComboBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.GroupBox_変形 = New System.Windows.Forms.GroupBox()
        Me.Chk_右上肢 = New System.Windows.Forms.CheckBox()
        Me.Chk_左上肢 = New System.Windows.Forms.CheckBox()
        Me.Chk_右下肢 = New System.Windows.Forms.CheckBox()
        Me.Chk_左下肢 = New System.Windows.Forms.CheckBox()
        Me.Panel右 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox_往療 = New System.Windows.Forms.GroupBox()
        Me.Opt_往療なし = New System.Windows.Forms.RadioButton()
        Me.Opt_往療あり = New System.Windows.Forms.RadioButton()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.要介護度 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.往療理由 = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Chk_往療理由1 = New System.Windows.Forms.CheckBox()
        Me.Chk_往療理由2 = New System.Windows.Forms.CheckBox()
        Me.Chk_往療理由3 = New System.Windows.Forms.CheckBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.施術所_行 = New System.Windows.Forms.Label()
        Me.施術所_前患家名 = New System.Windows.Forms.Label()
        Me.施術所_住所 = New System.Windows.Forms.Label()
        Me.施術所_距離 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.施術所_特別地域 = New System.Windows.Forms.CheckBox()
        Me.往療明細_行0 = New System.Windows.Forms.Label()
        Me.往療明細_往療ID0 = New System.Windows.Forms.TextBox()
        Me.往療明細_前患家名0 = New System.Windows.Forms.TextBox()
        Me.往療明細_住所0 = New System.Windows.Forms.TextBox()
        Me.往療明細_距離0 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.往療明細_特別地域0 = New System.Windows.Forms.CheckBox()
        Me.往療明細_行1 = New System.Windows.Forms.Label()
        Me.往療明細_往療ID1 = New System.Windows.Forms.TextBox()
        Me.往療明細_前患家名1 = New System.Windows.Forms.TextBox()
        Me.往療明細_住所1 = New System.Windows.Forms.TextBox()
        Me.往療明細_距離1 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.往療明細_特別地域1 = New System.Windows.Forms.CheckBox()
        Me.往療明細_行2 = New System.Windows.Forms.Label()
        Me.往療明細_往療ID2 = New System.Windows.Forms.TextBox()
        Me.往療明細_前患家名2 = New System.Windows.Forms.TextBox()
        Me.往療明細_住所2 = New System.Windows.Forms.TextBox()
        Me.往療明細_距離2 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.往療明細_特別地域2 = New System.Windows.Forms.CheckBox()
        Me.往療明細_行3 = New System.Windows.Forms.Label()
        Me.往療明細_往療ID3 = New System.Windows.Forms.TextBox()
        Me.往療明細_前患家名3 = New System.Windows.Forms.TextBox()
        Me.往療明細_住所3 = New System.Windows.Forms.TextBox()
        Me.往療明細_距離3 = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.往療明細_特別地域3 = New System.Windows.Forms.CheckBox()
        Me.VScrollBar = New System.Windows.Forms.VScrollBar()
        Me.Btn_往療ID検索 = New System.Windows.Forms.Button()
        Me.Btn_行挿入 = New System.Windows.Forms.Button()
        Me.Btn_行削除 = New System.Windows.Forms.Button()
        Me.GroupBox_人体図 = New System.Windows.Forms.GroupBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Pic人体図 = New System.Windows.Forms.PictureBox()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Shape_前体幹 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_前右腕 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_前左腕 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_前右足 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_前左足 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後首 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後左肩 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後右肩 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後体幹 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後腰 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後左腕 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後右腕 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後左足 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Shape_後右足 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Chk_前体幹 = New System.Windows.Forms.CheckBox()
        Me.Chk_前体幹2 = New System.Windows.Forms.CheckBox()
        Me.Chk_前右腕 = New System.Windows.Forms.CheckBox()
        Me.Chk_前右腕2 = New System.Windows.Forms.CheckBox()
        Me.Chk_前左腕 = New System.Windows.Forms.CheckBox()
        Me.Chk_前左腕2 = New System.Windows.Forms.CheckBox()
        Me.Chk_前右足 = New System.Windows.Forms.CheckBox()
        Me.Chk_前右足2 = New System.Windows.Forms.CheckBox()
        Me.Chk_前左足 = New System.Windows.Forms.CheckBox()
        Me.Chk_前左足2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後首 = New System.Windows.Forms.CheckBox()
        Me.Chk_後首2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後右肩 = New System.Windows.Forms.CheckBox()
        Me.Chk_後右肩2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後左肩 = New System.Windows.Forms.CheckBox()
        Me.Chk_後左肩2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後右腕 = New System.Windows.Forms.CheckBox()
        Me.Chk_後右腕2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後左腕 = New System.Windows.Forms.CheckBox()
        Me.Chk_後左腕2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後体幹 = New System.Windows.Forms.CheckBox()
        Me.Chk_後体幹2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後腰 = New System.Windows.Forms.CheckBox()
        Me.Chk_後腰2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後右足 = New System.Windows.Forms.CheckBox()
        Me.Chk_後右足2 = New System.Windows.Forms.CheckBox()
        Me.Chk_後左足 = New System.Windows.Forms.CheckBox()
        Me.Chk_後左足2 = New System.Windows.Forms.CheckBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Btn_ESC = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me._Label_30 = New System.Windows.Forms.Label()
        Me.Btn_削除 = New System.Windows.Forms.Button()
        Me.Btn_保存 = New System.Windows.Forms.Button()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip見出.SuspendLayout()
        Me.Panel左.SuspendLayout()
        Me.GroupBox_負担割合.SuspendLayout()
        Me.GroupBox_まる福自己負担.SuspendLayout()
        Me.GroupBox_保険施術別.SuspendLayout()
        Me.GroupBox_電療.SuspendLayout()
        Me.GroupBox_変形.SuspendLayout()
        Me.Panel右.SuspendLayout()
        Me.GroupBox_往療.SuspendLayout()
        Me.GroupBox_人体図.SuspendLayout()
        CType(Me.Pic人体図, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.lbl_当月度, Me.lbl_施術者名})
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(1004, 40)
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Text = "患者シート"
        '
        'lbl_当月度
        '
        Me.lbl_当月度.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_当月度.ForeColor = System.Drawing.Color.White
        Me.lbl_当月度.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_当月度.Name = "lbl_当月度"
        Me.lbl_当月度.Text = "[ 88月度 ]"
        '
        'lbl_施術者名
        '
        Me.lbl_施術者名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術者名.ForeColor = System.Drawing.Color.White
        Me.lbl_施術者名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_施術者名.Name = "lbl_施術者名"
        Me.lbl_施術者名.Text = "施術者名"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.SteelBlue
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Location = New System.Drawing.Point(8, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 26)
        Me.Label4.Text = "処理区分"
        '
        '処理区分
        '
        Me.処理区分.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.処理区分.Enabled = False
        Me.処理区分.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.処理区分.Items.AddRange(New Object() {"1：新規", "2：再開", "3：転帰入力", "4：再利用", "9：終了"})
        Me.処理区分.Location = New System.Drawing.Point(92, 46)
        Me.処理区分.Name = "処理区分"
        Me.処理区分.Size = New System.Drawing.Size(150, 26)
        Me.処理区分.TabIndex = 0
        '
        'lbl_患者ID
        '
        Me.lbl_患者ID.BackColor = System.Drawing.Color.SteelBlue
        Me.lbl_患者ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID.ForeColor = System.Drawing.Color.White
        Me.lbl_患者ID.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_患者ID.Enabled = False
        Me.lbl_患者ID.Location = New System.Drawing.Point(8, 74)
        Me.lbl_患者ID.Name = "lbl_患者ID"
        Me.lbl_患者ID.Size = New System.Drawing.Size(80, 26)
        Me.lbl_患者ID.Text = "患者ID"
        '
        '患者ID
        '
        Me.患者ID.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.患者ID.Enabled = False
        Me.患者ID.MaxLength = 4
        Me.患者ID.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.患者ID.Location = New System.Drawing.Point(92, 74)
        Me.患者ID.Name = "患者ID"
        Me.患者ID.Size = New System.Drawing.Size(70, 22)
        Me.患者ID.TabIndex = 1
        '
        'Btn_検索
        '
        Me.Btn_検索.Enabled = False
        Me.Btn_検索.UseVisualStyleBackColor = True
        Me.Btn_検索.Location = New System.Drawing.Point(166, 72)
        Me.Btn_検索.Name = "Btn_検索"
        Me.Btn_検索.Size = New System.Drawing.Size(76, 28)
        Me.Btn_検索.TabIndex = 2
        Me.Btn_検索.Text = "検索 F1"
        '
        '連続発行FLG
        '
        Me.連続発行FLG.Appearance = System.Windows.Forms.Appearance.Button
        Me.連続発行FLG.Enabled = False
        Me.連続発行FLG.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.連続発行FLG.UseVisualStyleBackColor = True
        Me.連続発行FLG.Location = New System.Drawing.Point(256, 44)
        Me.連続発行FLG.Name = "連続発行FLG"
        Me.連続発行FLG.Size = New System.Drawing.Size(96, 52)
        Me.連続発行FLG.TabIndex = 3
        Me.連続発行FLG.Text = "連続印刷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OFF"
        '
        'Btn_患者
        '
        Me.Btn_患者.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_患者.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_患者.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_患者.TabStop = False
        Me.Btn_患者.UseVisualStyleBackColor = False
        Me.Btn_患者.Image = CType(resources.GetObject("Btn_患者.Image"), System.Drawing.Image)
        Me.Btn_患者.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_患者.Enabled = False
        Me.Btn_患者.Location = New System.Drawing.Point(476, 41)
        Me.Btn_患者.Name = "Btn_患者"
        Me.Btn_患者.Size = New System.Drawing.Size(87, 53)
        Me.Btn_患者.TabIndex = 4
        Me.Btn_患者.Text = "患 者" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F5"
        '
        'Btn_傷病
        '
        Me.Btn_傷病.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_傷病.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_傷病.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_傷病.TabStop = False
        Me.Btn_傷病.UseVisualStyleBackColor = False
        Me.Btn_傷病.Image = CType(resources.GetObject("Btn_傷病.Image"), System.Drawing.Image)
        Me.Btn_傷病.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_傷病.Location = New System.Drawing.Point(562, 41)
        Me.Btn_傷病.Name = "Btn_傷病"
        Me.Btn_傷病.Size = New System.Drawing.Size(87, 53)
        Me.Btn_傷病.TabIndex = 5
        Me.Btn_傷病.Text = "傷 病" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F6"
        '
        'Btn_保険証
        '
        Me.Btn_保険証.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_保険証.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_保険証.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_保険証.TabStop = False
        Me.Btn_保険証.UseVisualStyleBackColor = False
        Me.Btn_保険証.Image = CType(resources.GetObject("Btn_保険証.Image"), System.Drawing.Image)
        Me.Btn_保険証.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_保険証.Location = New System.Drawing.Point(648, 41)
        Me.Btn_保険証.Name = "Btn_保険証"
        Me.Btn_保険証.Size = New System.Drawing.Size(87, 53)
        Me.Btn_保険証.TabIndex = 6
        Me.Btn_保険証.Text = "保険証" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F7"
        '
        'Btn_報告書
        '
        Me.Btn_報告書.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_報告書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_報告書.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_報告書.TabStop = False
        Me.Btn_報告書.UseVisualStyleBackColor = False
        Me.Btn_報告書.Image = CType(resources.GetObject("Btn_報告書.Image"), System.Drawing.Image)
        Me.Btn_報告書.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_報告書.Location = New System.Drawing.Point(734, 41)
        Me.Btn_報告書.Name = "Btn_報告書"
        Me.Btn_報告書.Size = New System.Drawing.Size(87, 53)
        Me.Btn_報告書.TabIndex = 7
        Me.Btn_報告書.Text = "報告書" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F8"
        '
        'Btn_施術
        '
        Me.Btn_施術.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_施術.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_施術.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_施術.TabStop = False
        Me.Btn_施術.UseVisualStyleBackColor = False
        Me.Btn_施術.Image = CType(resources.GetObject("Btn_施術.Image"), System.Drawing.Image)
        Me.Btn_施術.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_施術.Location = New System.Drawing.Point(820, 41)
        Me.Btn_施術.Name = "Btn_施術"
        Me.Btn_施術.Size = New System.Drawing.Size(87, 53)
        Me.Btn_施術.TabIndex = 8
        Me.Btn_施術.Text = "施 術" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F9"
        '
        'Btn_印刷
        '
        Me.Btn_印刷.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_印刷.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_印刷.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_印刷.TabStop = False
        Me.Btn_印刷.UseVisualStyleBackColor = False
        Me.Btn_印刷.Image = CType(resources.GetObject("Btn_印刷.Image"), System.Drawing.Image)
        Me.Btn_印刷.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_印刷.Location = New System.Drawing.Point(906, 41)
        Me.Btn_印刷.Name = "Btn_印刷"
        Me.Btn_印刷.Size = New System.Drawing.Size(87, 53)
        Me.Btn_印刷.TabIndex = 9
        Me.Btn_印刷.Text = "印 刷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F10"
        '
        'Panel左
        '
        Me.Panel左.Controls.Add(Me.Label3)
        Me.Panel左.Controls.Add(Me.患者名)
        Me.Panel左.Controls.Add(Me.Label1)
        Me.Panel左.Controls.Add(Me.カナ)
        Me.Panel左.Controls.Add(Me._Label_1)
        Me.Panel左.Controls.Add(Me.Opt_男性)
        Me.Panel左.Controls.Add(Me.Opt_女性)
        Me.Panel左.Controls.Add(Me._Label_19)
        Me.Panel左.Controls.Add(Me.年号)
        Me.Panel左.Controls.Add(Me.年)
        Me.Panel左.Controls.Add(Me.Label5)
        Me.Panel左.Controls.Add(Me.月)
        Me.Panel左.Controls.Add(Me.Label6)
        Me.Panel左.Controls.Add(Me.日)
        Me.Panel左.Controls.Add(Me.Label11)
        Me.Panel左.Controls.Add(Me._Label_44)
        Me.Panel左.Controls.Add(Me.年齢)
        Me.Panel左.Controls.Add(Me.Label31)
        Me.Panel左.Controls.Add(Me._Label_23)
        Me.Panel左.Controls.Add(Me.続柄)
        Me.Panel左.Controls.Add(Me._Label_5)
        Me.Panel左.Controls.Add(Me.保険種別)
        Me.Panel左.Controls.Add(Me.Chk_世帯主でない本人)
        Me.Panel左.Controls.Add(Me.Label2)
        Me.Panel左.Controls.Add(Me.GroupBox_負担割合)
        Me.Panel左.Controls.Add(Me._Label_24)
        Me.Panel左.Controls.Add(Me.まる福)
        Me.Panel左.Controls.Add(Me.Chk_自己負担償還払FLG)
        Me.Panel左.Controls.Add(Me.lbl_自己負担償還払)
        Me.Panel左.Controls.Add(Me.Label9)
        Me.Panel左.Controls.Add(Me.GroupBox_まる福自己負担)
        Me.Panel左.Controls.Add(Me._Label_11)
        Me.Panel左.Controls.Add(Me.GroupBox_保険施術別)
        Me.Panel左.Controls.Add(Me._Label_12)
        Me.Panel左.Controls.Add(Me.鍼灸施術内容)
        Me.Panel左.Controls.Add(Me.Label10)
        Me.Panel左.Controls.Add(Me.GroupBox_電療)
        Me.Panel左.Controls.Add(Me._Label_13)
        Me.Panel左.Controls.Add(Me.マッサージ部位数)
        Me.Panel左.Controls.Add(Me._Label_14)
        Me.Panel左.Controls.Add(Me.マッサージ部位数2)
        Me.Panel左.Controls.Add(Me._Label_15)
        Me.Panel左.Controls.Add(Me.温罨法等)
        Me.Panel左.Controls.Add(Me.Label35)
        Me.Panel左.Controls.Add(Me.GroupBox_変形)
        Me.Panel左.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel左.Enabled = False
        Me.Panel左.Location = New System.Drawing.Point(4, 98)
        Me.Panel左.Name = "Panel左"
        Me.Panel左.Size = New System.Drawing.Size(496, 538)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Location = New System.Drawing.Point(4, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 24)
        Me.Label3.Text = "患者名"
        '
        '患者名
        '
        Me.患者名.Location = New System.Drawing.Point(96, 4)
        Me.患者名.Name = "患者名"
        Me.患者名.Size = New System.Drawing.Size(180, 22)
        Me.患者名.TabIndex = 10
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Location = New System.Drawing.Point(282, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 24)
        Me.Label1.Text = "フリガナ"
        '
        'カナ
        '
        Me.カナ.Location = New System.Drawing.Point(366, 4)
        Me.カナ.Name = "カナ"
        Me.カナ.Size = New System.Drawing.Size(124, 22)
        Me.カナ.TabIndex = 11
        '
        '_Label_1
        '
        Me._Label_1.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_1.ForeColor = System.Drawing.Color.White
        Me._Label_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label_1.Location = New System.Drawing.Point(4, 32)
        Me._Label_1.Name = "_Label_1"
        Me._Label_1.Size = New System.Drawing.Size(88, 24)
        Me._Label_1.Text = "性別"
        '
        'Opt_男性
        '
        Me.Opt_男性.Location = New System.Drawing.Point(96, 33)
        Me.Opt_男性.Name = "Opt_男性"
        Me.Opt_男性.Size = New System.Drawing.Size(54, 22)
        Me.Opt_男性.TabIndex = 12
        Me.Opt_男性.Text = "男"
        '
        'Opt_女性
        '
        Me.Opt_女性.Location = New System.Drawing.Point(150, 33)
        Me.Opt_女性.Name = "Opt_女性"
        Me.Opt_女性.Size = New System.Drawing.Size(54, 22)
        Me.Opt_女性.TabIndex = 13
        Me.Opt_女性.Text = "女"
        '
        '_Label_19
        '
        Me._Label_19.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_19.ForeColor = System.Drawing.Color.White
        Me._Label_19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label_19.Location = New System.Drawing.Point(210, 32)
        Me._Label_19.Name = "_Label_19"
        Me._Label_19.Size = New System.Drawing.Size(80, 24)
        Me._Label_19.Text = "生年月日"
        '
        '年号
        '
        Me.年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.年号.Location = New System.Drawing.Point(294, 32)
        Me.年号.Name = "年号"
        Me.年号.Size = New System.Drawing.Size(62, 22)
        Me.年号.TabIndex = 14
        '
        '年
        '
        Me.年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.年.MaxLength = 2
        Me.年.Location = New System.Drawing.Point(358, 32)
        Me.年.Name = "年"
        Me.年.Size = New System.Drawing.Size(28, 22)
        Me.年.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(386, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 22)
        Me.Label5.Text = "年"
        '
        '月
        '
        Me.月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.月.MaxLength = 2
        Me.月.Location = New System.Drawing.Point(404, 32)
        Me.月.Name = "月"
        Me.月.Size = New System.Drawing.Size(26, 22)
        Me.月.TabIndex = 16
        '
        'Label6
        '
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(430, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 22)
        Me.Label6.Text = "月"
        '
        '日
        '
        Me.日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.日.MaxLength = 2
        Me.日.Location = New System.Drawing.Point(448, 32)
        Me.日.Name = "日"
        Me.日.Size = New System.Drawing.Size(26, 22)
        Me.日.TabIndex = 17
        '
        'Label11
        '
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label11.Location = New System.Drawing.Point(474, 33)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(18, 22)
        Me.Label11.Text = "日"
        '
        '_Label_44
        '
        Me._Label_44.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_44.ForeColor = System.Drawing.Color.White
        Me._Label_44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label_44.Location = New System.Drawing.Point(4, 60)
        Me._Label_44.Name = "_Label_44"
        Me._Label_44.Size = New System.Drawing.Size(88, 24)
        Me._Label_44.Text = "年齢"
        '
        '年齢
        '
        Me.年齢.BackColor = System.Drawing.SystemColors.Window
        Me.年齢.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.年齢.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.年齢.Location = New System.Drawing.Point(96, 60)
        Me.年齢.Name = "年齢"
        Me.年齢.Size = New System.Drawing.Size(40, 24)
        '
        'Label31
        '
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label31.Location = New System.Drawing.Point(138, 61)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(24, 22)
        Me.Label31.Text = "歳"
        '
        '_Label_23
        '
        Me._Label_23.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_23.ForeColor = System.Drawing.Color.White
        Me._Label_23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label_23.Location = New System.Drawing.Point(210, 60)
        Me._Label_23.Name = "_Label_23"
        Me._Label_23.Size = New System.Drawing.Size(80, 24)
        Me._Label_23.Text = "続柄"
        '
        '続柄
        '
        Me.続柄.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
        Me.続柄.Location = New System.Drawing.Point(294, 60)
        Me.続柄.Name = "続柄"
        Me.続柄.Size = New System.Drawing.Size(120, 22)
        Me.続柄.TabIndex = 18
        '
        '_Label_5
        '
        Me._Label_5.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_5.ForeColor = System.Drawing.Color.White
        Me._Label_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label_5.Location = New System.Drawing.Point(4, 88)
        Me._Label_5.Name = "_Label_5"
        Me._Label_5.Size = New System.Drawing.Size(88, 24)
        Me._Label_5.Text = "保険種別"
        '
        '保険種別
        '
        Me.保険種別.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.保険種別.Location = New System.Drawing.Point(96, 88)
        Me.保険種別.Name = "保険種別"
        Me.保険種別.Size = New System.Drawing.Size(196, 22)
        Me.保険種別.TabIndex = 19
        '
        'Chk_世帯主でない本人
        '
        Me.Chk_世帯主でない本人.Location = New System.Drawing.Point(300, 89)
        Me.Chk_世帯主でない本人.Name = "Chk_世帯主でない本人"
        Me.Chk_世帯主でない本人.Size = New System.Drawing.Size(190, 22)
        Me.Chk_世帯主でない本人.TabIndex = 20
        Me.Chk_世帯主でない本人.Text = "世帯主でない本人"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Location = New System.Drawing.Point(4, 122)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 46)
        Me.Label2.Text = "負担割合"
        '
        'GroupBox_負担割合
        '
        Me.GroupBox_負担割合.Controls.Add(Me.Opt_高齢負担1割)
        Me.GroupBox_負担割合.Controls.Add(Me.Opt_高齢負担2割)
        Me.GroupBox_負担割合.Controls.Add(Me.Opt_高齢負担3割)
        Me.GroupBox_負担割合.Controls.Add(Me.Opt_負担3割)
        Me.GroupBox_負担割合.Controls.Add(Me.Opt_負担2割)
        Me.GroupBox_負担割合.Controls.Add(Me.Opt_負担なし)
        Me.GroupBox_負担割合.Location = New System.Drawing.Point(96, 114)
        Me.GroupBox_負担割合.Name = "GroupBox_負担割合"
        Me.GroupBox_負担割合.Size = New System.Drawing.Size(394, 56)
        Me.GroupBox_負担割合.Text = ""
        '
        'Opt_高齢負担1割
        '
        Me.Opt_高齢負担1割.Location = New System.Drawing.Point(8, 8)
        Me.Opt_高齢負担1割.Name = "Opt_高齢負担1割"
        Me.Opt_高齢負担1割.Size = New System.Drawing.Size(120, 22)
        Me.Opt_高齢負担1割.TabIndex = 21
        Me.Opt_高齢負担1割.Text = "高齢 1割"
        '
        'Opt_高齢負担2割
        '
        Me.Opt_高齢負担2割.Location = New System.Drawing.Point(136, 8)
        Me.Opt_高齢負担2割.Name = "Opt_高齢負担2割"
        Me.Opt_高齢負担2割.Size = New System.Drawing.Size(120, 22)
        Me.Opt_高齢負担2割.TabIndex = 22
        Me.Opt_高齢負担2割.Text = "高齢 2割"
        '
        'Opt_高齢負担3割
        '
        Me.Opt_高齢負担3割.Location = New System.Drawing.Point(264, 8)
        Me.Opt_高齢負担3割.Name = "Opt_高齢負担3割"
        Me.Opt_高齢負担3割.Size = New System.Drawing.Size(120, 22)
        Me.Opt_高齢負担3割.TabIndex = 23
        Me.Opt_高齢負担3割.Text = "高齢 3割"
        '
        'Opt_負担3割
        '
        Me.Opt_負担3割.Location = New System.Drawing.Point(8, 32)
        Me.Opt_負担3割.Name = "Opt_負担3割"
        Me.Opt_負担3割.Size = New System.Drawing.Size(120, 22)
        Me.Opt_負担3割.TabIndex = 24
        Me.Opt_負担3割.Text = "3割"
        '
        'Opt_負担2割
        '
        Me.Opt_負担2割.Location = New System.Drawing.Point(136, 32)
        Me.Opt_負担2割.Name = "Opt_負担2割"
        Me.Opt_負担2割.Size = New System.Drawing.Size(120, 22)
        Me.Opt_負担2割.TabIndex = 25
        Me.Opt_負担2割.Text = "2割"
        '
        'Opt_負担なし
        '
        Me.Opt_負担なし.Location = New System.Drawing.Point(264, 32)
        Me.Opt_負担なし.Name = "Opt_負担なし"
        Me.Opt_負担なし.Size = New System.Drawing.Size(120, 22)
        Me.Opt_負担なし.TabIndex = 26
        Me.Opt_負担なし.Text = "負担なし"
        '
        '_Label_24
        '
        Me._Label_24.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_24.ForeColor = System.Drawing.Color.White
        Me._Label_24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label_24.Location = New System.Drawing.Point(4, 176)
        Me._Label_24.Name = "_Label_24"
        Me._Label_24.Size = New System.Drawing.Size(88, 24)
        Me._Label_24.Text = "まる福"
        '
        'まる福
        '
        Me.まる福.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.まる福.Location = New System.Drawing.Point(96, 176)
        Me.まる福.Name = "まる福"
        Me.まる福.Size = New System.Drawing.Size(196, 22)
        Me.まる福.TabIndex = 27
        '
        'Chk_自己負担償還払FLG
        '
        Me.Chk_自己負担償還払FLG.Location = New System.Drawing.Point(300, 177)
        Me.Chk_自己負担償還払FLG.Name = "Chk_自己負担償還払FLG"
        Me.Chk_自己負担償還払FLG.Size = New System.Drawing.Size(20, 22)
        Me.Chk_自己負担償還払FLG.TabIndex = 28
        Me.Chk_自己負担償還払FLG.Text = ""
        '
        'lbl_自己負担償還払
        '
        Me.lbl_自己負担償還払.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_自己負担償還払.Location = New System.Drawing.Point(320, 177)
        Me.lbl_自己負担償還払.Name = "lbl_自己負担償還払"
        Me.lbl_自己負担償還払.Size = New System.Drawing.Size(170, 22)
        Me.lbl_自己負担償還払.Text = "自己負担償還払"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.SteelBlue
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.Location = New System.Drawing.Point(4, 208)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 24)
        Me.Label9.Text = "自己負担"
        '
        'GroupBox_まる福自己負担
        '
        Me.GroupBox_まる福自己負担.Controls.Add(Me.Opt_自己負担なし)
        Me.GroupBox_まる福自己負担.Controls.Add(Me.Opt_自己負担1割)
        Me.GroupBox_まる福自己負担.Controls.Add(Me.Opt_自己負担額)
        Me.GroupBox_まる福自己負担.Controls.Add(Me.自己負担額)
        Me.GroupBox_まる福自己負担.Controls.Add(Me.Label34)
        Me.GroupBox_まる福自己負担.Enabled = False
        Me.GroupBox_まる福自己負担.Location = New System.Drawing.Point(96, 200)
        Me.GroupBox_まる福自己負担.Name = "GroupBox_まる福自己負担"
        Me.GroupBox_まる福自己負担.Size = New System.Drawing.Size(394, 34)
        Me.GroupBox_まる福自己負担.Text = ""
        '
        'Opt_自己負担なし
        '
        Me.Opt_自己負担なし.Location = New System.Drawing.Point(8, 9)
        Me.Opt_自己負担なし.Name = "Opt_自己負担なし"
        Me.Opt_自己負担なし.Size = New System.Drawing.Size(70, 22)
        Me.Opt_自己負担なし.TabIndex = 29
        Me.Opt_自己負担なし.Text = "なし"
        '
        'Opt_自己負担1割
        '
        Me.Opt_自己負担1割.Location = New System.Drawing.Point(80, 9)
        Me.Opt_自己負担1割.Name = "Opt_自己負担1割"
        Me.Opt_自己負担1割.Size = New System.Drawing.Size(64, 22)
        Me.Opt_自己負担1割.TabIndex = 30
        Me.Opt_自己負担1割.Text = "1割"
        '
        'Opt_自己負担額
        '
        Me.Opt_自己負担額.Location = New System.Drawing.Point(146, 9)
        Me.Opt_自己負担額.Name = "Opt_自己負担額"
        Me.Opt_自己負担額.Size = New System.Drawing.Size(50, 22)
        Me.Opt_自己負担額.TabIndex = 31
        Me.Opt_自己負担額.Text = "額"
        '
        '自己負担額
        '
        Me.自己負担額.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.自己負担額.Enabled = False
        Me.自己負担額.Location = New System.Drawing.Point(198, 7)
        Me.自己負担額.Name = "自己負担額"
        Me.自己負担額.Size = New System.Drawing.Size(80, 22)
        Me.自己負担額.TabIndex = 32
        '
        'Label34
        '
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label34.Location = New System.Drawing.Point(280, 9)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(24, 22)
        Me.Label34.Text = "円"
        '
        '_Label_11
        '
        Me._Label_11.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_11.ForeColor = System.Drawing.Color.White
        Me._Label_11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label_11.Location = New System.Drawing.Point(4, 246)
        Me._Label_11.Name = "_Label_11"
        Me._Label_11.Size = New System.Drawing.Size(88, 24)
        Me._Label_11.Text = "施術"
        '
        'GroupBox_保険施術別
        '
        Me.GroupBox_保険施術別.Controls.Add(Me.Opt_鍼灸)
        Me.GroupBox_保険施術別.Controls.Add(Me.Opt_マッサージ)
        Me.GroupBox_保険施術別.Location = New System.Drawing.Point(96, 238)
        Me.GroupBox_保険施術別.Name = "GroupBox_保険施術別"
        Me.GroupBox_保険施術別.Size = New System.Drawing.Size(394, 34)
        Me.GroupBox_保険施術別.Text = ""
        '
        'Opt_鍼灸
        '
        Me.Opt_鍼灸.Location = New System.Drawing.Point(8, 9)
        Me.Opt_鍼灸.Name = "Opt_鍼灸"
        Me.Opt_鍼灸.Size = New System.Drawing.Size(90, 22)
        Me.Opt_鍼灸.TabIndex = 33
        Me.Opt_鍼灸.Text = "鍼灸"
        '
        'Opt_マッサージ
        '
        Me.Opt_マッサージ.Location = New System.Drawing.Point(110, 9)
        Me.Opt_マッサージ.Name = "Opt_マッサージ"
        Me.Opt_マッサージ.Size = New System.Drawing.Size(120, 22)
        Me.Opt_マッサージ.TabIndex = 34
        Me.Opt_マッサージ.Text = "マッサージ"
        '
        '_Label_12
        '
        Me._Label_12.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_12.ForeColor = System.Drawing.Color.White
        Me._Label_12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label_12.Location = New System.Drawing.Point(4, 280)
        Me._Label_12.Name = "_Label_12"
        Me._Label_12.Size = New System.Drawing.Size(88, 24)
        Me._Label_12.Text = "鍼灸施術"
        '
        '鍼灸施術内容
        '
        Me.鍼灸施術内容.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.鍼灸施術内容.Location = New System.Drawing.Point(96, 280)
        Me.鍼灸施術内容.Name = "鍼灸施術内容"
        Me.鍼灸施術内容.Size = New System.Drawing.Size(196, 22)
        Me.鍼灸施術内容.TabIndex = 35
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.SteelBlue
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.Location = New System.Drawing.Point(4, 316)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 24)
        Me.Label10.Text = "電療"
        '
        'GroupBox_電療
        '
        Me.GroupBox_電療.Controls.Add(Me.Chk_電気針)
        Me.GroupBox_電療.Controls.Add(Me.Chk_電気温灸器)
        Me.GroupBox_電療.Controls.Add(Me.Chk_電気光線器具)
        Me.GroupBox_電療.Location = New System.Drawing.Point(96, 308)
        Me.GroupBox_電療.Name = "GroupBox_電療"
        Me.GroupBox_電療.Size = New System.Drawing.Size(394, 34)
        Me.GroupBox_電療.Text = ""
        '
        'Chk_電気針
        '
        Me.Chk_電気針.Location = New System.Drawing.Point(8, 9)
        Me.Chk_電気針.Name = "Chk_電気針"
        Me.Chk_電気針.Size = New System.Drawing.Size(100, 22)
        Me.Chk_電気針.TabIndex = 36
        Me.Chk_電気針.Text = "電気針"
        '
        'Chk_電気温灸器
        '
        Me.Chk_電気温灸器.Location = New System.Drawing.Point(110, 9)
        Me.Chk_電気温灸器.Name = "Chk_電気温灸器"
        Me.Chk_電気温灸器.Size = New System.Drawing.Size(130, 22)
        Me.Chk_電気温灸器.TabIndex = 37
        Me.Chk_電気温灸器.Text = "電気温灸器"
        '
        'Chk_電気光線器具
        '
        Me.Chk_電気光線器具.Location = New System.Drawing.Point(244, 9)
        Me.Chk_電気光線器具.Name = "Chk_電気光線器具"
        Me.Chk_電気光線器具.Size = New System.Drawing.Size(140, 22)
        Me.Chk_電気光線器具.TabIndex = 38
        Me.Chk_電気光線器具.Text = "電気光線器具"
        '
        '_Label_13
        '
        Me._Label_13.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_13.ForeColor = System.Drawing.Color.White
        Me._Label_13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label_13.Location = New System.Drawing.Point(4, 352)
        Me._Label_13.Name = "_Label_13"
        Me._Label_13.Size = New System.Drawing.Size(88, 24)
        Me._Label_13.Text = "マ部位数"
        '
        'マッサージ部位数
        '
        Me.マッサージ部位数.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.マッサージ部位数.Enabled = False
        Me.マッサージ部位数.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5"})
        Me.マッサージ部位数.Location = New System.Drawing.Point(96, 352)
        Me.マッサージ部位数.Name = "マッサージ部位数"
        Me.マッサージ部位数.Size = New System.Drawing.Size(60, 22)
        Me.マッサージ部位数.TabIndex = 39
        '
        '_Label_14
        '
        Me._Label_14.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_14.ForeColor = System.Drawing.Color.White
        Me._Label_14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label_14.Location = New System.Drawing.Point(166, 352)
        Me._Label_14.Name = "_Label_14"
        Me._Label_14.Size = New System.Drawing.Size(80, 24)
        Me._Label_14.Text = "部位数２"
        '
        'マッサージ部位数2
        '
        Me.マッサージ部位数2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.マッサージ部位数2.Enabled = False
        Me.マッサージ部位数2.Items.AddRange(New Object() {"", "1", "2", "3", "4", "5"})
        Me.マッサージ部位数2.Location = New System.Drawing.Point(250, 352)
        Me.マッサージ部位数2.Name = "マッサージ部位数2"
        Me.マッサージ部位数2.Size = New System.Drawing.Size(60, 22)
        Me.マッサージ部位数2.TabIndex = 40
        '
        '_Label_15
        '
        Me._Label_15.BackColor = System.Drawing.Color.SteelBlue
        Me._Label_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_15.ForeColor = System.Drawing.Color.White
        Me._Label_15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label_15.Location = New System.Drawing.Point(4, 380)
        Me._Label_15.Name = "_Label_15"
        Me._Label_15.Size = New System.Drawing.Size(88, 24)
        Me._Label_15.Text = "温罨法等"
        '
        '温罨法等
        '
        Me.温罨法等.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.温罨法等.Enabled = False
        Me.温罨法等.Items.AddRange(New Object() {"", "温罨法", "温罨法・電気光線器具"})
        Me.温罨法等.Location = New System.Drawing.Point(96, 380)
        Me.温罨法等.Name = "温罨法等"
        Me.温罨法等.Size = New System.Drawing.Size(196, 22)
        Me.温罨法等.TabIndex = 41
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.SteelBlue
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label35.Location = New System.Drawing.Point(4, 416)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(88, 24)
        Me.Label35.Text = "変形徒手"
        '
        'GroupBox_変形
        '
        Me.GroupBox_変形.Controls.Add(Me.Chk_右上肢)
        Me.GroupBox_変形.Controls.Add(Me.Chk_左上肢)
        Me.GroupBox_変形.Controls.Add(Me.Chk_右下肢)
        Me.GroupBox_変形.Controls.Add(Me.Chk_左下肢)
        Me.GroupBox_変形.Enabled = False
        Me.GroupBox_変形.Location = New System.Drawing.Point(96, 408)
        Me.GroupBox_変形.Name = "GroupBox_変形"
        Me.GroupBox_変形.Size = New System.Drawing.Size(394, 34)
        Me.GroupBox_変形.Text = ""
        '
        'Chk_右上肢
        '
        Me.Chk_右上肢.Location = New System.Drawing.Point(8, 9)
        Me.Chk_右上肢.Name = "Chk_右上肢"
        Me.Chk_右上肢.Size = New System.Drawing.Size(90, 22)
        Me.Chk_右上肢.TabIndex = 42
        Me.Chk_右上肢.Text = "右上肢"
        '
        'Chk_左上肢
        '
        Me.Chk_左上肢.Location = New System.Drawing.Point(104, 9)
        Me.Chk_左上肢.Name = "Chk_左上肢"
        Me.Chk_左上肢.Size = New System.Drawing.Size(90, 22)
        Me.Chk_左上肢.TabIndex = 43
        Me.Chk_左上肢.Text = "左上肢"
        '
        'Chk_右下肢
        '
        Me.Chk_右下肢.Location = New System.Drawing.Point(200, 9)
        Me.Chk_右下肢.Name = "Chk_右下肢"
        Me.Chk_右下肢.Size = New System.Drawing.Size(90, 22)
        Me.Chk_右下肢.TabIndex = 44
        Me.Chk_右下肢.Text = "右下肢"
        '
        'Chk_左下肢
        '
        Me.Chk_左下肢.Location = New System.Drawing.Point(296, 9)
        Me.Chk_左下肢.Name = "Chk_左下肢"
        Me.Chk_左下肢.Size = New System.Drawing.Size(90, 22)
        Me.Chk_左下肢.TabIndex = 45
        Me.Chk_左下肢.Text = "左下肢"
        '
        'Panel右
        '
        Me.Panel右.Controls.Add(Me.Label12)
        Me.Panel右.Controls.Add(Me.GroupBox_往療)
        Me.Panel右.Controls.Add(Me.Label24)
        Me.Panel右.Controls.Add(Me.要介護度)
        Me.Panel右.Controls.Add(Me.Label28)
        Me.Panel右.Controls.Add(Me.往療理由)
        Me.Panel右.Controls.Add(Me.Label32)
        Me.Panel右.Controls.Add(Me.Chk_往療理由1)
        Me.Panel右.Controls.Add(Me.Chk_往療理由2)
        Me.Panel右.Controls.Add(Me.Chk_往療理由3)
        Me.Panel右.Controls.Add(Me.Label26)
        Me.Panel右.Controls.Add(Me.Label25)
        Me.Panel右.Controls.Add(Me.Label18)
        Me.Panel右.Controls.Add(Me.Label19)
        Me.Panel右.Controls.Add(Me.Label20)
        Me.Panel右.Controls.Add(Me.Label33)
        Me.Panel右.Controls.Add(Me.施術所_行)
        Me.Panel右.Controls.Add(Me.施術所_前患家名)
        Me.Panel右.Controls.Add(Me.施術所_住所)
        Me.Panel右.Controls.Add(Me.施術所_距離)
        Me.Panel右.Controls.Add(Me.Label38)
        Me.Panel右.Controls.Add(Me.施術所_特別地域)
        Me.Panel右.Controls.Add(Me.往療明細_行0)
        Me.Panel右.Controls.Add(Me.往療明細_往療ID0)
        Me.Panel右.Controls.Add(Me.往療明細_前患家名0)
        Me.Panel右.Controls.Add(Me.往療明細_住所0)
        Me.Panel右.Controls.Add(Me.往療明細_距離0)
        Me.Panel右.Controls.Add(Me.Label30)
        Me.Panel右.Controls.Add(Me.往療明細_特別地域0)
        Me.Panel右.Controls.Add(Me.往療明細_行1)
        Me.Panel右.Controls.Add(Me.往療明細_往療ID1)
        Me.Panel右.Controls.Add(Me.往療明細_前患家名1)
        Me.Panel右.Controls.Add(Me.往療明細_住所1)
        Me.Panel右.Controls.Add(Me.往療明細_距離1)
        Me.Panel右.Controls.Add(Me.Label29)
        Me.Panel右.Controls.Add(Me.往療明細_特別地域1)
        Me.Panel右.Controls.Add(Me.往療明細_行2)
        Me.Panel右.Controls.Add(Me.往療明細_往療ID2)
        Me.Panel右.Controls.Add(Me.往療明細_前患家名2)
        Me.Panel右.Controls.Add(Me.往療明細_住所2)
        Me.Panel右.Controls.Add(Me.往療明細_距離2)
        Me.Panel右.Controls.Add(Me.Label39)
        Me.Panel右.Controls.Add(Me.往療明細_特別地域2)
        Me.Panel右.Controls.Add(Me.往療明細_行3)
        Me.Panel右.Controls.Add(Me.往療明細_往療ID3)
        Me.Panel右.Controls.Add(Me.往療明細_前患家名3)
        Me.Panel右.Controls.Add(Me.往療明細_住所3)
        Me.Panel右.Controls.Add(Me.往療明細_距離3)
        Me.Panel右.Controls.Add(Me.Label40)
        Me.Panel右.Controls.Add(Me.往療明細_特別地域3)
        Me.Panel右.Controls.Add(Me.VScrollBar)
        Me.Panel右.Controls.Add(Me.Btn_往療ID検索)
        Me.Panel右.Controls.Add(Me.Btn_行挿入)
        Me.Panel右.Controls.Add(Me.Btn_行削除)
        Me.Panel右.Controls.Add(Me.GroupBox_人体図)
        Me.Panel右.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel右.Enabled = False
        Me.Panel右.Location = New System.Drawing.Point(504, 98)
        Me.Panel右.Name = "Panel右"
        Me.Panel右.Size = New System.Drawing.Size(496, 538)
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.SteelBlue
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.Location = New System.Drawing.Point(4, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 24)
        Me.Label12.Text = "往療"
        '
        'GroupBox_往療
        '
        Me.GroupBox_往療.Controls.Add(Me.Opt_往療なし)
        Me.GroupBox_往療.Controls.Add(Me.Opt_往療あり)
        Me.GroupBox_往療.Location = New System.Drawing.Point(96, 0)
        Me.GroupBox_往療.Name = "GroupBox_往療"
        Me.GroupBox_往療.Size = New System.Drawing.Size(180, 34)
        Me.GroupBox_往療.Text = ""
        '
        'Opt_往療なし
        '
        Me.Opt_往療なし.Location = New System.Drawing.Point(8, 9)
        Me.Opt_往療なし.Name = "Opt_往療なし"
        Me.Opt_往療なし.Size = New System.Drawing.Size(70, 22)
        Me.Opt_往療なし.TabIndex = 46
        Me.Opt_往療なし.Text = "なし"
        '
        'Opt_往療あり
        '
        Me.Opt_往療あり.Location = New System.Drawing.Point(90, 9)
        Me.Opt_往療あり.Name = "Opt_往療あり"
        Me.Opt_往療あり.Size = New System.Drawing.Size(70, 22)
        Me.Opt_往療あり.TabIndex = 47
        Me.Opt_往療あり.Text = "あり"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.SteelBlue
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.Location = New System.Drawing.Point(282, 8)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 24)
        Me.Label24.Text = "要介護度"
        '
        '要介護度
        '
        Me.要介護度.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.要介護度.Enabled = False
        Me.要介護度.Location = New System.Drawing.Point(366, 8)
        Me.要介護度.Name = "要介護度"
        Me.要介護度.Size = New System.Drawing.Size(60, 22)
        Me.要介護度.TabIndex = 48
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.SteelBlue
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label28.Location = New System.Drawing.Point(4, 40)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(88, 24)
        Me.Label28.Text = "往療理由"
        '
        '往療理由
        '
        Me.往療理由.Enabled = False
        Me.往療理由.Location = New System.Drawing.Point(96, 40)
        Me.往療理由.Name = "往療理由"
        Me.往療理由.Size = New System.Drawing.Size(394, 22)
        Me.往療理由.TabIndex = 49
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.SteelBlue
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label32.Location = New System.Drawing.Point(4, 68)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(88, 24)
        Me.Label32.Text = "理由区分"
        '
        'Chk_往療理由1
        '
        Me.Chk_往療理由1.Enabled = False
        Me.Chk_往療理由1.Location = New System.Drawing.Point(96, 69)
        Me.Chk_往療理由1.Name = "Chk_往療理由1"
        Me.Chk_往療理由1.Size = New System.Drawing.Size(120, 22)
        Me.Chk_往療理由1.TabIndex = 50
        Me.Chk_往療理由1.Text = "往療理由１"
        '
        'Chk_往療理由2
        '
        Me.Chk_往療理由2.Enabled = False
        Me.Chk_往療理由2.Location = New System.Drawing.Point(220, 69)
        Me.Chk_往療理由2.Name = "Chk_往療理由2"
        Me.Chk_往療理由2.Size = New System.Drawing.Size(120, 22)
        Me.Chk_往療理由2.TabIndex = 51
        Me.Chk_往療理由2.Text = "往療理由２"
        '
        'Chk_往療理由3
        '
        Me.Chk_往療理由3.Enabled = False
        Me.Chk_往療理由3.Location = New System.Drawing.Point(344, 69)
        Me.Chk_往療理由3.Name = "Chk_往療理由3"
        Me.Chk_往療理由3.Size = New System.Drawing.Size(120, 22)
        Me.Chk_往療理由3.TabIndex = 52
        Me.Chk_往療理由3.Text = "往療理由３"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.SteelBlue
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.Location = New System.Drawing.Point(4, 100)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 22)
        Me.Label26.Text = "行"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.SteelBlue
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.Location = New System.Drawing.Point(36, 100)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 22)
        Me.Label25.Text = "往療ID"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.SteelBlue
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.Location = New System.Drawing.Point(94, 100)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(130, 22)
        Me.Label18.Text = "前患家名"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.SteelBlue
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.Location = New System.Drawing.Point(226, 100)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(150, 22)
        Me.Label19.Text = "住所"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.SteelBlue
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label20.Location = New System.Drawing.Point(378, 100)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(44, 22)
        Me.Label20.Text = "距離"
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.SteelBlue
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label33.Location = New System.Drawing.Point(424, 100)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(42, 22)
        Me.Label33.Text = "特地"
        '
        '施術所_行
        '
        Me.施術所_行.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術所_行.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.施術所_行.Enabled = False
        Me.施術所_行.Location = New System.Drawing.Point(4, 126)
        Me.施術所_行.Name = "施術所_行"
        Me.施術所_行.Size = New System.Drawing.Size(30, 22)
        Me.施術所_行.Text = "0"
        '
        '施術所_前患家名
        '
        Me.施術所_前患家名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術所_前患家名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.施術所_前患家名.Enabled = False
        Me.施術所_前患家名.Location = New System.Drawing.Point(36, 126)
        Me.施術所_前患家名.Name = "施術所_前患家名"
        Me.施術所_前患家名.Size = New System.Drawing.Size(188, 22)
        Me.施術所_前患家名.Text = "施術所"
        '
        '施術所_住所
        '
        Me.施術所_住所.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.施術所_住所.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.施術所_住所.Enabled = False
        Me.施術所_住所.Location = New System.Drawing.Point(226, 126)
        Me.施術所_住所.Name = "施術所_住所"
        Me.施術所_住所.Size = New System.Drawing.Size(150, 22)
        '
        '施術所_距離
        '
        Me.施術所_距離.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.施術所_距離.Enabled = False
        Me.施術所_距離.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.施術所_距離.Location = New System.Drawing.Point(378, 126)
        Me.施術所_距離.Name = "施術所_距離"
        Me.施術所_距離.Size = New System.Drawing.Size(44, 22)
        Me.施術所_距離.TabIndex = 53
        '
        'Label38
        '
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.Location = New System.Drawing.Point(422, 127)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(22, 22)
        Me.Label38.Text = "km"
        '
        '施術所_特別地域
        '
        Me.施術所_特別地域.Enabled = False
        Me.施術所_特別地域.Location = New System.Drawing.Point(448, 127)
        Me.施術所_特別地域.Name = "施術所_特別地域"
        Me.施術所_特別地域.Size = New System.Drawing.Size(20, 22)
        Me.施術所_特別地域.TabIndex = 54
        Me.施術所_特別地域.Text = ""
        '
        '往療明細_行0
        '
        Me.往療明細_行0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_行0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.往療明細_行0.Location = New System.Drawing.Point(4, 152)
        Me.往療明細_行0.Name = "往療明細_行0"
        Me.往療明細_行0.Size = New System.Drawing.Size(30, 22)
        Me.往療明細_行0.Text = "1"
        '
        '往療明細_往療ID0
        '
        Me.往療明細_往療ID0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_往療ID0.Enabled = False
        Me.往療明細_往療ID0.MaxLength = 4
        Me.往療明細_往療ID0.Location = New System.Drawing.Point(36, 152)
        Me.往療明細_往療ID0.Name = "往療明細_往療ID0"
        Me.往療明細_往療ID0.Size = New System.Drawing.Size(56, 22)
        Me.往療明細_往療ID0.TabIndex = 55
        '
        '往療明細_前患家名0
        '
        Me.往療明細_前患家名0.Enabled = False
        Me.往療明細_前患家名0.Location = New System.Drawing.Point(94, 152)
        Me.往療明細_前患家名0.Name = "往療明細_前患家名0"
        Me.往療明細_前患家名0.Size = New System.Drawing.Size(130, 22)
        Me.往療明細_前患家名0.TabIndex = 56
        '
        '往療明細_住所0
        '
        Me.往療明細_住所0.Enabled = False
        Me.往療明細_住所0.Location = New System.Drawing.Point(226, 152)
        Me.往療明細_住所0.Name = "往療明細_住所0"
        Me.往療明細_住所0.Size = New System.Drawing.Size(150, 22)
        Me.往療明細_住所0.TabIndex = 57
        '
        '往療明細_距離0
        '
        Me.往療明細_距離0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_距離0.Enabled = False
        Me.往療明細_距離0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.往療明細_距離0.Location = New System.Drawing.Point(378, 152)
        Me.往療明細_距離0.Name = "往療明細_距離0"
        Me.往療明細_距離0.Size = New System.Drawing.Size(44, 22)
        Me.往療明細_距離0.TabIndex = 58
        '
        'Label30
        '
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label30.Location = New System.Drawing.Point(422, 153)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(22, 22)
        Me.Label30.Text = "km"
        '
        '往療明細_特別地域0
        '
        Me.往療明細_特別地域0.Enabled = False
        Me.往療明細_特別地域0.Location = New System.Drawing.Point(448, 153)
        Me.往療明細_特別地域0.Name = "往療明細_特別地域0"
        Me.往療明細_特別地域0.Size = New System.Drawing.Size(20, 22)
        Me.往療明細_特別地域0.TabIndex = 59
        Me.往療明細_特別地域0.Text = ""
        '
        '往療明細_行1
        '
        Me.往療明細_行1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_行1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.往療明細_行1.Location = New System.Drawing.Point(4, 178)
        Me.往療明細_行1.Name = "往療明細_行1"
        Me.往療明細_行1.Size = New System.Drawing.Size(30, 22)
        Me.往療明細_行1.Text = "2"
        '
        '往療明細_往療ID1
        '
        Me.往療明細_往療ID1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_往療ID1.Enabled = False
        Me.往療明細_往療ID1.MaxLength = 4
        Me.往療明細_往療ID1.Location = New System.Drawing.Point(36, 178)
        Me.往療明細_往療ID1.Name = "往療明細_往療ID1"
        Me.往療明細_往療ID1.Size = New System.Drawing.Size(56, 22)
        Me.往療明細_往療ID1.TabIndex = 60
        '
        '往療明細_前患家名1
        '
        Me.往療明細_前患家名1.Enabled = False
        Me.往療明細_前患家名1.Location = New System.Drawing.Point(94, 178)
        Me.往療明細_前患家名1.Name = "往療明細_前患家名1"
        Me.往療明細_前患家名1.Size = New System.Drawing.Size(130, 22)
        Me.往療明細_前患家名1.TabIndex = 61
        '
        '往療明細_住所1
        '
        Me.往療明細_住所1.Enabled = False
        Me.往療明細_住所1.Location = New System.Drawing.Point(226, 178)
        Me.往療明細_住所1.Name = "往療明細_住所1"
        Me.往療明細_住所1.Size = New System.Drawing.Size(150, 22)
        Me.往療明細_住所1.TabIndex = 62
        '
        '往療明細_距離1
        '
        Me.往療明細_距離1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_距離1.Enabled = False
        Me.往療明細_距離1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.往療明細_距離1.Location = New System.Drawing.Point(378, 178)
        Me.往療明細_距離1.Name = "往療明細_距離1"
        Me.往療明細_距離1.Size = New System.Drawing.Size(44, 22)
        Me.往療明細_距離1.TabIndex = 63
        '
        'Label29
        '
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label29.Location = New System.Drawing.Point(422, 179)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(22, 22)
        Me.Label29.Text = "km"
        '
        '往療明細_特別地域1
        '
        Me.往療明細_特別地域1.Enabled = False
        Me.往療明細_特別地域1.Location = New System.Drawing.Point(448, 179)
        Me.往療明細_特別地域1.Name = "往療明細_特別地域1"
        Me.往療明細_特別地域1.Size = New System.Drawing.Size(20, 22)
        Me.往療明細_特別地域1.TabIndex = 64
        Me.往療明細_特別地域1.Text = ""
        '
        '往療明細_行2
        '
        Me.往療明細_行2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_行2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.往療明細_行2.Location = New System.Drawing.Point(4, 204)
        Me.往療明細_行2.Name = "往療明細_行2"
        Me.往療明細_行2.Size = New System.Drawing.Size(30, 22)
        Me.往療明細_行2.Text = "3"
        '
        '往療明細_往療ID2
        '
        Me.往療明細_往療ID2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_往療ID2.Enabled = False
        Me.往療明細_往療ID2.MaxLength = 4
        Me.往療明細_往療ID2.Location = New System.Drawing.Point(36, 204)
        Me.往療明細_往療ID2.Name = "往療明細_往療ID2"
        Me.往療明細_往療ID2.Size = New System.Drawing.Size(56, 22)
        Me.往療明細_往療ID2.TabIndex = 65
        '
        '往療明細_前患家名2
        '
        Me.往療明細_前患家名2.Enabled = False
        Me.往療明細_前患家名2.Location = New System.Drawing.Point(94, 204)
        Me.往療明細_前患家名2.Name = "往療明細_前患家名2"
        Me.往療明細_前患家名2.Size = New System.Drawing.Size(130, 22)
        Me.往療明細_前患家名2.TabIndex = 66
        '
        '往療明細_住所2
        '
        Me.往療明細_住所2.Enabled = False
        Me.往療明細_住所2.Location = New System.Drawing.Point(226, 204)
        Me.往療明細_住所2.Name = "往療明細_住所2"
        Me.往療明細_住所2.Size = New System.Drawing.Size(150, 22)
        Me.往療明細_住所2.TabIndex = 67
        '
        '往療明細_距離2
        '
        Me.往療明細_距離2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_距離2.Enabled = False
        Me.往療明細_距離2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.往療明細_距離2.Location = New System.Drawing.Point(378, 204)
        Me.往療明細_距離2.Name = "往療明細_距離2"
        Me.往療明細_距離2.Size = New System.Drawing.Size(44, 22)
        Me.往療明細_距離2.TabIndex = 68
        '
        'Label39
        '
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(422, 205)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(22, 22)
        Me.Label39.Text = "km"
        '
        '往療明細_特別地域2
        '
        Me.往療明細_特別地域2.Enabled = False
        Me.往療明細_特別地域2.Location = New System.Drawing.Point(448, 205)
        Me.往療明細_特別地域2.Name = "往療明細_特別地域2"
        Me.往療明細_特別地域2.Size = New System.Drawing.Size(20, 22)
        Me.往療明細_特別地域2.TabIndex = 69
        Me.往療明細_特別地域2.Text = ""
        '
        '往療明細_行3
        '
        Me.往療明細_行3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.往療明細_行3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.往療明細_行3.Location = New System.Drawing.Point(4, 230)
        Me.往療明細_行3.Name = "往療明細_行3"
        Me.往療明細_行3.Size = New System.Drawing.Size(30, 22)
        Me.往療明細_行3.Text = "4"
        '
        '往療明細_往療ID3
        '
        Me.往療明細_往療ID3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_往療ID3.Enabled = False
        Me.往療明細_往療ID3.MaxLength = 4
        Me.往療明細_往療ID3.Location = New System.Drawing.Point(36, 230)
        Me.往療明細_往療ID3.Name = "往療明細_往療ID3"
        Me.往療明細_往療ID3.Size = New System.Drawing.Size(56, 22)
        Me.往療明細_往療ID3.TabIndex = 70
        '
        '往療明細_前患家名3
        '
        Me.往療明細_前患家名3.Enabled = False
        Me.往療明細_前患家名3.Location = New System.Drawing.Point(94, 230)
        Me.往療明細_前患家名3.Name = "往療明細_前患家名3"
        Me.往療明細_前患家名3.Size = New System.Drawing.Size(130, 22)
        Me.往療明細_前患家名3.TabIndex = 71
        '
        '往療明細_住所3
        '
        Me.往療明細_住所3.Enabled = False
        Me.往療明細_住所3.Location = New System.Drawing.Point(226, 230)
        Me.往療明細_住所3.Name = "往療明細_住所3"
        Me.往療明細_住所3.Size = New System.Drawing.Size(150, 22)
        Me.往療明細_住所3.TabIndex = 72
        '
        '往療明細_距離3
        '
        Me.往療明細_距離3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.往療明細_距離3.Enabled = False
        Me.往療明細_距離3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.往療明細_距離3.Location = New System.Drawing.Point(378, 230)
        Me.往療明細_距離3.Name = "往療明細_距離3"
        Me.往療明細_距離3.Size = New System.Drawing.Size(44, 22)
        Me.往療明細_距離3.TabIndex = 73
        '
        'Label40
        '
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label40.Location = New System.Drawing.Point(422, 231)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(22, 22)
        Me.Label40.Text = "km"
        '
        '往療明細_特別地域3
        '
        Me.往療明細_特別地域3.Enabled = False
        Me.往療明細_特別地域3.Location = New System.Drawing.Point(448, 231)
        Me.往療明細_特別地域3.Name = "往療明細_特別地域3"
        Me.往療明細_特別地域3.Size = New System.Drawing.Size(20, 22)
        Me.往療明細_特別地域3.TabIndex = 74
        Me.往療明細_特別地域3.Text = ""
        '
        'VScrollBar
        '
        Me.VScrollBar.Enabled = False
        Me.VScrollBar.LargeChange = 4
        Me.VScrollBar.Maximum = 15
        Me.VScrollBar.Location = New System.Drawing.Point(472, 152)
        Me.VScrollBar.Name = "VScrollBar"
        Me.VScrollBar.Size = New System.Drawing.Size(18, 100)
        Me.VScrollBar.TabIndex = 75
        '
        'Btn_往療ID検索
        '
        Me.Btn_往療ID検索.Enabled = False
        Me.Btn_往療ID検索.UseVisualStyleBackColor = True
        Me.Btn_往療ID検索.Location = New System.Drawing.Point(36, 258)
        Me.Btn_往療ID検索.Name = "Btn_往療ID検索"
        Me.Btn_往療ID検索.Size = New System.Drawing.Size(130, 28)
        Me.Btn_往療ID検索.TabIndex = 76
        Me.Btn_往療ID検索.Text = "往療ID検索 F1"
        '
        'Btn_行挿入
        '
        Me.Btn_行挿入.Enabled = False
        Me.Btn_行挿入.UseVisualStyleBackColor = True
        Me.Btn_行挿入.Location = New System.Drawing.Point(226, 258)
        Me.Btn_行挿入.Name = "Btn_行挿入"
        Me.Btn_行挿入.Size = New System.Drawing.Size(80, 28)
        Me.Btn_行挿入.TabIndex = 77
        Me.Btn_行挿入.Text = "行挿入"
        '
        'Btn_行削除
        '
        Me.Btn_行削除.Enabled = False
        Me.Btn_行削除.UseVisualStyleBackColor = True
        Me.Btn_行削除.Location = New System.Drawing.Point(310, 258)
        Me.Btn_行削除.Name = "Btn_行削除"
        Me.Btn_行削除.Size = New System.Drawing.Size(80, 28)
        Me.Btn_行削除.TabIndex = 78
        Me.Btn_行削除.Text = "行削除"
        '
        'GroupBox_人体図
        '
        Me.GroupBox_人体図.Controls.Add(Me.Label23)
        Me.GroupBox_人体図.Controls.Add(Me.Label27)
        Me.GroupBox_人体図.Controls.Add(Me.Pic人体図)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前体幹)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前体幹2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前右腕)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前右腕2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前左腕)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前左腕2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前右足)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前右足2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前左足)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_前左足2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後首)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後首2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後右肩)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後右肩2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後左肩)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後左肩2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後右腕)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後右腕2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後左腕)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後左腕2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後体幹)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後体幹2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後腰)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後腰2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後右足)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後右足2)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後左足)
        Me.GroupBox_人体図.Controls.Add(Me.Chk_後左足2)
        Me.GroupBox_人体図.Controls.Add(Me.Label36)
        Me.GroupBox_人体図.Controls.Add(Me.Label37)
        Me.GroupBox_人体図.Location = New System.Drawing.Point(4, 292)
        Me.GroupBox_人体図.Name = "GroupBox_人体図"
        Me.GroupBox_人体図.Size = New System.Drawing.Size(486, 240)
        Me.GroupBox_人体図.Text = "人体図"
        '
        'Label23
        '
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label23.Location = New System.Drawing.Point(8, 16)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 22)
        Me.Label23.Text = "（前）"
        '
        'Label27
        '
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(116, 16)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 22)
        Me.Label27.Text = "（後）"
        '
        'Pic人体図
        '
        Me.Pic人体図.Controls.Add(Me.ShapeContainer1)
        Me.Pic人体図.BackColor = System.Drawing.Color.White
        Me.Pic人体図.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Pic人体図.Image = CType(resources.GetObject("Pic人体図.Image"), System.Drawing.Image)
        Me.Pic人体図.Location = New System.Drawing.Point(8, 38)
        Me.Pic人体図.Name = "Pic人体図"
        Me.Pic人体図.Size = New System.Drawing.Size(210, 196)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Shape_前体幹, Me.Shape_前右腕, Me.Shape_前左腕, Me.Shape_前右足, Me.Shape_前左足, Me.Shape_後首, Me.Shape_後左肩, Me.Shape_後右肩, Me.Shape_後体幹, Me.Shape_後腰, Me.Shape_後左腕, Me.Shape_後右腕, Me.Shape_後左足, Me.Shape_後右足})
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Size = New System.Drawing.Size(208, 194)
        '
        'Shape_前体幹
        '
        Me.Shape_前体幹.BorderColor = System.Drawing.Color.Navy
        Me.Shape_前体幹.FillColor = System.Drawing.Color.Navy
        Me.Shape_前体幹.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_前体幹.Location = New System.Drawing.Point(38, 44)
        Me.Shape_前体幹.Name = "Shape_前体幹"
        Me.Shape_前体幹.Size = New System.Drawing.Size(28, 66)
        '
        'Shape_前右腕
        '
        Me.Shape_前右腕.BorderColor = System.Drawing.Color.Navy
        Me.Shape_前右腕.FillColor = System.Drawing.Color.Navy
        Me.Shape_前右腕.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_前右腕.Location = New System.Drawing.Point(16, 46)
        Me.Shape_前右腕.Name = "Shape_前右腕"
        Me.Shape_前右腕.Size = New System.Drawing.Size(14, 62)
        '
        'Shape_前左腕
        '
        Me.Shape_前左腕.BorderColor = System.Drawing.Color.Navy
        Me.Shape_前左腕.FillColor = System.Drawing.Color.Navy
        Me.Shape_前左腕.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_前左腕.Location = New System.Drawing.Point(74, 46)
        Me.Shape_前左腕.Name = "Shape_前左腕"
        Me.Shape_前左腕.Size = New System.Drawing.Size(14, 62)
        '
        'Shape_前右足
        '
        Me.Shape_前右足.BorderColor = System.Drawing.Color.Navy
        Me.Shape_前右足.FillColor = System.Drawing.Color.Navy
        Me.Shape_前右足.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_前右足.Location = New System.Drawing.Point(34, 116)
        Me.Shape_前右足.Name = "Shape_前右足"
        Me.Shape_前右足.Size = New System.Drawing.Size(16, 70)
        '
        'Shape_前左足
        '
        Me.Shape_前左足.BorderColor = System.Drawing.Color.Navy
        Me.Shape_前左足.FillColor = System.Drawing.Color.Navy
        Me.Shape_前左足.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_前左足.Location = New System.Drawing.Point(54, 116)
        Me.Shape_前左足.Name = "Shape_前左足"
        Me.Shape_前左足.Size = New System.Drawing.Size(16, 70)
        '
        'Shape_後首
        '
        Me.Shape_後首.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後首.FillColor = System.Drawing.Color.Navy
        Me.Shape_後首.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後首.Location = New System.Drawing.Point(148, 20)
        Me.Shape_後首.Name = "Shape_後首"
        Me.Shape_後首.Size = New System.Drawing.Size(16, 16)
        '
        'Shape_後左肩
        '
        Me.Shape_後左肩.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後左肩.FillColor = System.Drawing.Color.Navy
        Me.Shape_後左肩.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後左肩.Location = New System.Drawing.Point(122, 38)
        Me.Shape_後左肩.Name = "Shape_後左肩"
        Me.Shape_後左肩.Size = New System.Drawing.Size(22, 16)
        '
        'Shape_後右肩
        '
        Me.Shape_後右肩.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後右肩.FillColor = System.Drawing.Color.Navy
        Me.Shape_後右肩.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後右肩.Location = New System.Drawing.Point(168, 38)
        Me.Shape_後右肩.Name = "Shape_後右肩"
        Me.Shape_後右肩.Size = New System.Drawing.Size(22, 16)
        '
        'Shape_後体幹
        '
        Me.Shape_後体幹.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後体幹.FillColor = System.Drawing.Color.Navy
        Me.Shape_後体幹.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後体幹.Location = New System.Drawing.Point(142, 40)
        Me.Shape_後体幹.Name = "Shape_後体幹"
        Me.Shape_後体幹.Size = New System.Drawing.Size(28, 52)
        '
        'Shape_後腰
        '
        Me.Shape_後腰.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後腰.FillColor = System.Drawing.Color.Navy
        Me.Shape_後腰.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後腰.Location = New System.Drawing.Point(142, 94)
        Me.Shape_後腰.Name = "Shape_後腰"
        Me.Shape_後腰.Size = New System.Drawing.Size(28, 20)
        '
        'Shape_後左腕
        '
        Me.Shape_後左腕.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後左腕.FillColor = System.Drawing.Color.Navy
        Me.Shape_後左腕.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後左腕.Location = New System.Drawing.Point(112, 56)
        Me.Shape_後左腕.Name = "Shape_後左腕"
        Me.Shape_後左腕.Size = New System.Drawing.Size(14, 60)
        '
        'Shape_後右腕
        '
        Me.Shape_後右腕.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後右腕.FillColor = System.Drawing.Color.Navy
        Me.Shape_後右腕.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後右腕.Location = New System.Drawing.Point(186, 56)
        Me.Shape_後右腕.Name = "Shape_後右腕"
        Me.Shape_後右腕.Size = New System.Drawing.Size(14, 60)
        '
        'Shape_後左足
        '
        Me.Shape_後左足.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後左足.FillColor = System.Drawing.Color.Navy
        Me.Shape_後左足.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後左足.Location = New System.Drawing.Point(136, 116)
        Me.Shape_後左足.Name = "Shape_後左足"
        Me.Shape_後左足.Size = New System.Drawing.Size(16, 70)
        '
        'Shape_後右足
        '
        Me.Shape_後右足.BorderColor = System.Drawing.Color.Navy
        Me.Shape_後右足.FillColor = System.Drawing.Color.Navy
        Me.Shape_後右足.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.Shape_後右足.Location = New System.Drawing.Point(160, 116)
        Me.Shape_後右足.Name = "Shape_後右足"
        Me.Shape_後右足.Size = New System.Drawing.Size(16, 70)
        '
        'Chk_前体幹
        '
        Me.Chk_前体幹.Location = New System.Drawing.Point(226, 38)
        Me.Chk_前体幹.Name = "Chk_前体幹"
        Me.Chk_前体幹.Size = New System.Drawing.Size(84, 22)
        Me.Chk_前体幹.TabIndex = 79
        Me.Chk_前体幹.Text = "前体幹"
        '
        'Chk_前体幹2
        '
        Me.Chk_前体幹2.Enabled = False
        Me.Chk_前体幹2.Location = New System.Drawing.Point(310, 38)
        Me.Chk_前体幹2.Name = "Chk_前体幹2"
        Me.Chk_前体幹2.Size = New System.Drawing.Size(40, 22)
        Me.Chk_前体幹2.TabIndex = 80
        Me.Chk_前体幹2.Text = "2"
        '
        'Chk_前右腕
        '
        Me.Chk_前右腕.Location = New System.Drawing.Point(226, 64)
        Me.Chk_前右腕.Name = "Chk_前右腕"
        Me.Chk_前右腕.Size = New System.Drawing.Size(84, 22)
        Me.Chk_前右腕.TabIndex = 81
        Me.Chk_前右腕.Text = "前右腕"
        '
        'Chk_前右腕2
        '
        Me.Chk_前右腕2.Enabled = False
        Me.Chk_前右腕2.Location = New System.Drawing.Point(310, 64)
        Me.Chk_前右腕2.Name = "Chk_前右腕2"
        Me.Chk_前右腕2.Size = New System.Drawing.Size(40, 22)
        Me.Chk_前右腕2.TabIndex = 82
        Me.Chk_前右腕2.Text = "2"
        '
        'Chk_前左腕
        '
        Me.Chk_前左腕.Location = New System.Drawing.Point(226, 90)
        Me.Chk_前左腕.Name = "Chk_前左腕"
        Me.Chk_前左腕.Size = New System.Drawing.Size(84, 22)
        Me.Chk_前左腕.TabIndex = 83
        Me.Chk_前左腕.Text = "前左腕"
        '
        'Chk_前左腕2
        '
        Me.Chk_前左腕2.Enabled = False
        Me.Chk_前左腕2.Location = New System.Drawing.Point(310, 90)
        Me.Chk_前左腕2.Name = "Chk_前左腕2"
        Me.Chk_前左腕2.Size = New System.Drawing.Size(40, 22)
        Me.Chk_前左腕2.TabIndex = 84
        Me.Chk_前左腕2.Text = "2"
        '
        'Chk_前右足
        '
        Me.Chk_前右足.Location = New System.Drawing.Point(226, 116)
        Me.Chk_前右足.Name = "Chk_前右足"
        Me.Chk_前右足.Size = New System.Drawing.Size(84, 22)
        Me.Chk_前右足.TabIndex = 85
        Me.Chk_前右足.Text = "前右足"
        '
        'Chk_前右足2
        '
        Me.Chk_前右足2.Enabled = False
        Me.Chk_前右足2.Location = New System.Drawing.Point(310, 116)
        Me.Chk_前右足2.Name = "Chk_前右足2"
        Me.Chk_前右足2.Size = New System.Drawing.Size(40, 22)
        Me.Chk_前右足2.TabIndex = 86
        Me.Chk_前右足2.Text = "2"
        '
        'Chk_前左足
        '
        Me.Chk_前左足.Location = New System.Drawing.Point(226, 142)
        Me.Chk_前左足.Name = "Chk_前左足"
        Me.Chk_前左足.Size = New System.Drawing.Size(84, 22)
        Me.Chk_前左足.TabIndex = 87
        Me.Chk_前左足.Text = "前左足"
        '
        'Chk_前左足2
        '
        Me.Chk_前左足2.Enabled = False
        Me.Chk_前左足2.Location = New System.Drawing.Point(310, 142)
        Me.Chk_前左足2.Name = "Chk_前左足2"
        Me.Chk_前左足2.Size = New System.Drawing.Size(40, 22)
        Me.Chk_前左足2.TabIndex = 88
        Me.Chk_前左足2.Text = "2"
        '
        'Chk_後首
        '
        Me.Chk_後首.Location = New System.Drawing.Point(226, 168)
        Me.Chk_後首.Name = "Chk_後首"
        Me.Chk_後首.Size = New System.Drawing.Size(84, 22)
        Me.Chk_後首.TabIndex = 89
        Me.Chk_後首.Text = "後首"
        '
        'Chk_後首2
        '
        Me.Chk_後首2.Enabled = False
        Me.Chk_後首2.Location = New System.Drawing.Point(310, 168)
        Me.Chk_後首2.Name = "Chk_後首2"
        Me.Chk_後首2.Size = New System.Drawing.Size(40, 22)
        Me.Chk_後首2.TabIndex = 90
        Me.Chk_後首2.Text = "2"
        '
        'Chk_後右肩
        '
        Me.Chk_後右肩.Location = New System.Drawing.Point(226, 194)
        Me.Chk_後右肩.Name = "Chk_後右肩"
        Me.Chk_後右肩.Size = New System.Drawing.Size(84, 22)
        Me.Chk_後右肩.TabIndex = 91
        Me.Chk_後右肩.Text = "後右肩"
        '
        'Chk_後右肩2
        '
        Me.Chk_後右肩2.Enabled = False
        Me.Chk_後右肩2.Location = New System.Drawing.Point(310, 194)
        Me.Chk_後右肩2.Name = "Chk_後右肩2"
        Me.Chk_後右肩2.Size = New System.Drawing.Size(40, 22)
        Me.Chk_後右肩2.TabIndex = 92
        Me.Chk_後右肩2.Text = "2"
        '
        'Chk_後左肩
        '
        Me.Chk_後左肩.Location = New System.Drawing.Point(356, 38)
        Me.Chk_後左肩.Name = "Chk_後左肩"
        Me.Chk_後左肩.Size = New System.Drawing.Size(84, 22)
        Me.Chk_後左肩.TabIndex = 93
        Me.Chk_後左肩.Text = "後左肩"
        '
        'Chk_後左肩2
        '
        Me.Chk_後左肩2.Enabled = False
        Me.Chk_後左肩2.Location = New System.Drawing.Point(440, 38)
        Me.Chk_後左肩2.Name = "Chk_後左肩2"
        Me.Chk_後左肩2.Size = New System.Drawing.Size(40, 22)
        Me.Chk_後左肩2.TabIndex = 94
        Me.Chk_後左肩2.Text = "2"
        '
        'Chk_後右腕
        '
        Me.Chk_後右腕.Location = New System.Drawing.Point(356, 64)
        Me.Chk_後右腕.Name = "Chk_後右腕"
        Me.Chk_後右腕.Size = New System.Drawing.Size(84, 22)
        Me.Chk_後右腕.TabIndex = 95
        Me.Chk_後右腕.Text = "後右腕"
        '
        'Chk_後右腕2
        '
        Me.Chk_後右腕2.Enabled = False
        Me.Chk_後右腕2.Location = New System.Drawing.Point(440, 64)
        Me.Chk_後右腕2.Name = "Chk_後右腕2"
        Me.Chk_後右腕2.Size = New System.Drawing.Size(40, 22)
        Me.Chk_後右腕2.TabIndex = 96
        Me.Chk_後右腕2.Text = "2"
        '
        'Chk_後左腕
        '
        Me.Chk_後左腕.Location = New System.Drawing.Point(356, 90)
        Me.Chk_後左腕.Name = "Chk_後左腕"
        Me.Chk_後左腕.Size = New System.Drawing.Size(84, 22)
        Me.Chk_後左腕.TabIndex = 97
        Me.Chk_後左腕.Text = "後左腕"
        '
        'Chk_後左腕2
        '
        Me.Chk_後左腕2.Enabled = False
        Me.Chk_後左腕2.Location = New System.Drawing.Point(440, 90)
        Me.Chk_後左腕2.Name = "Chk_後左腕2"
        Me.Chk_後左腕2.Size = New System.Drawing.Size(40, 22)
        Me.Chk_後左腕2.TabIndex = 98
        Me.Chk_後左腕2.Text = "2"
        '
        'Chk_後体幹
        '
        Me.Chk_後体幹.Location = New System.Drawing.Point(356, 116)
        Me.Chk_後体幹.Name = "Chk_後体幹"
        Me.Chk_後体幹.Size = New System.Drawing.Size(84, 22)
        Me.Chk_後体幹.TabIndex = 99
        Me.Chk_後体幹.Text = "後体幹"
        '
        'Chk_後体幹2
        '
        Me.Chk_後体幹2.Enabled = False
        Me.Chk_後体幹2.Location = New System.Drawing.Point(440, 116)
        Me.Chk_後体幹2.Name = "Chk_後体幹2"
        Me.Chk_後体幹2.Size = New System.Drawing.Size(40, 22)
        Me.Chk_後体幹2.TabIndex = 100
        Me.Chk_後体幹2.Text = "2"
        '
        'Chk_後腰
        '
        Me.Chk_後腰.Location = New System.Drawing.Point(356, 142)
        Me.Chk_後腰.Name = "Chk_後腰"
        Me.Chk_後腰.Size = New System.Drawing.Size(84, 22)
        Me.Chk_後腰.TabIndex = 101
        Me.Chk_後腰.Text = "後腰"
        '
        'Chk_後腰2
        '
        Me.Chk_後腰2.Enabled = False
        Me.Chk_後腰2.Location = New System.Drawing.Point(440, 142)
        Me.Chk_後腰2.Name = "Chk_後腰2"
        Me.Chk_後腰2.Size = New System.Drawing.Size(40, 22)
        Me.Chk_後腰2.TabIndex = 102
        Me.Chk_後腰2.Text = "2"
        '
        'Chk_後右足
        '
        Me.Chk_後右足.Location = New System.Drawing.Point(356, 168)
        Me.Chk_後右足.Name = "Chk_後右足"
        Me.Chk_後右足.Size = New System.Drawing.Size(84, 22)
        Me.Chk_後右足.TabIndex = 103
        Me.Chk_後右足.Text = "後右足"
        '
        'Chk_後右足2
        '
        Me.Chk_後右足2.Enabled = False
        Me.Chk_後右足2.Location = New System.Drawing.Point(440, 168)
        Me.Chk_後右足2.Name = "Chk_後右足2"
        Me.Chk_後右足2.Size = New System.Drawing.Size(40, 22)
        Me.Chk_後右足2.TabIndex = 104
        Me.Chk_後右足2.Text = "2"
        '
        'Chk_後左足
        '
        Me.Chk_後左足.Location = New System.Drawing.Point(356, 194)
        Me.Chk_後左足.Name = "Chk_後左足"
        Me.Chk_後左足.Size = New System.Drawing.Size(84, 22)
        Me.Chk_後左足.TabIndex = 105
        Me.Chk_後左足.Text = "後左足"
        '
        'Chk_後左足2
        '
        Me.Chk_後左足2.Enabled = False
        Me.Chk_後左足2.Location = New System.Drawing.Point(440, 194)
        Me.Chk_後左足2.Name = "Chk_後左足2"
        Me.Chk_後左足2.Size = New System.Drawing.Size(40, 22)
        Me.Chk_後左足2.TabIndex = 106
        Me.Chk_後左足2.Text = "2"
        '
        'Label36
        '
        Me.Label36.ForeColor = System.Drawing.Color.Navy
        Me.Label36.Location = New System.Drawing.Point(226, 220)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(120, 18)
        Me.Label36.Text = "■ 部位数１"
        '
        'Label37
        '
        Me.Label37.ForeColor = System.Drawing.Color.DarkOrange
        Me.Label37.Location = New System.Drawing.Point(356, 220)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(120, 18)
        Me.Label37.Text = "■ 部位数２"
        '
        'Btn_ESC
        '
        Me.Btn_ESC.UseVisualStyleBackColor = True
        Me.Btn_ESC.TabStop = False
        Me.Btn_ESC.Location = New System.Drawing.Point(8, 642)
        Me.Btn_ESC.Name = "Btn_ESC"
        Me.Btn_ESC.Size = New System.Drawing.Size(96, 34)
        Me.Btn_ESC.TabIndex = 107
        Me.Btn_ESC.Text = "終了 ESC"
        '
        'Label17
        '
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(110, 648)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(84, 22)
        Me.Label17.Text = "Sft+F6～F10 移動"
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(196, 648)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(84, 22)
        Me.Label8.Text = "F1 検索"
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(282, 648)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(84, 22)
        Me.Label7.Text = "Enter 次項目"
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(368, 648)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(84, 22)
        Me.Label13.Text = "ESC 取消"
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(454, 648)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(84, 22)
        Me.Label16.Text = "↑↓ 往療行"
        '
        'Label21
        '
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(540, 648)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(84, 22)
        Me.Label21.Text = "F11 削除"
        '
        'Label22
        '
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(626, 648)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(84, 22)
        Me.Label22.Text = "F12 保存"
        '
        '_Label_30
        '
        Me._Label_30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me._Label_30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me._Label_30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Label_30.Location = New System.Drawing.Point(712, 648)
        Me._Label_30.Name = "_Label_30"
        Me._Label_30.Size = New System.Drawing.Size(84, 22)
        Me._Label_30.Text = "Alt+F4 終了"
        '
        'Btn_削除
        '
        Me.Btn_削除.Enabled = False
        Me.Btn_削除.UseVisualStyleBackColor = True
        Me.Btn_削除.TabStop = False
        Me.Btn_削除.Location = New System.Drawing.Point(800, 642)
        Me.Btn_削除.Name = "Btn_削除"
        Me.Btn_削除.Size = New System.Drawing.Size(96, 34)
        Me.Btn_削除.TabIndex = 108
        Me.Btn_削除.Text = "削除 F11"
        '
        'Btn_保存
        '
        Me.Btn_保存.Enabled = False
        Me.Btn_保存.UseVisualStyleBackColor = True
        Me.Btn_保存.TabStop = False
        Me.Btn_保存.Location = New System.Drawing.Point(900, 642)
        Me.Btn_保存.Name = "Btn_保存"
        Me.Btn_保存.Size = New System.Drawing.Size(96, 34)
        Me.Btn_保存.TabIndex = 109
        Me.Btn_保存.Text = "保存 F12"
        '
        'StatusBar
        '
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusBar.Location = New System.Drawing.Point(0, 680)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(1004, 22)
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(0, 17)
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Text = ""
        '
        '患者シート
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 702)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.Btn_保存)
        Me.Controls.Add(Me.Btn_削除)
        Me.Controls.Add(Me._Label_30)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Btn_ESC)
        Me.Controls.Add(Me.Panel右)
        Me.Controls.Add(Me.Panel左)
        Me.Controls.Add(Me.Btn_印刷)
        Me.Controls.Add(Me.Btn_施術)
        Me.Controls.Add(Me.Btn_報告書)
        Me.Controls.Add(Me.Btn_保険証)
        Me.Controls.Add(Me.Btn_傷病)
        Me.Controls.Add(Me.Btn_患者)
        Me.Controls.Add(Me.連続発行FLG)
        Me.Controls.Add(Me.Btn_検索)
        Me.Controls.Add(Me.患者ID)
        Me.Controls.Add(Me.lbl_患者ID)
        Me.Controls.Add(Me.処理区分)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "患者シート"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "患者シート"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.Panel左.ResumeLayout(False)
        Me.Panel左.PerformLayout()
        Me.GroupBox_負担割合.ResumeLayout(False)
        Me.GroupBox_負担割合.PerformLayout()
        Me.GroupBox_まる福自己負担.ResumeLayout(False)
        Me.GroupBox_まる福自己負担.PerformLayout()
        Me.GroupBox_保険施術別.ResumeLayout(False)
        Me.GroupBox_保険施術別.PerformLayout()
        Me.GroupBox_電療.ResumeLayout(False)
        Me.GroupBox_電療.PerformLayout()
        Me.GroupBox_変形.ResumeLayout(False)
        Me.GroupBox_変形.PerformLayout()
        Me.Panel右.ResumeLayout(False)
        Me.Panel右.PerformLayout()
        Me.GroupBox_往療.ResumeLayout(False)
        Me.GroupBox_往療.PerformLayout()
        Me.GroupBox_人体図.ResumeLayout(False)
        Me.GroupBox_人体図.PerformLayout()
        CType(Me.Pic人体図, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
