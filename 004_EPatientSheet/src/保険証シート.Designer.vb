<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 保険証シート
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(保険証シート))
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_施術者名 = New System.Windows.Forms.ToolStripLabel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_患者ID = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_保険種別 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_患者名 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lbl_施術別 = New System.Windows.Forms.Label()
        Me.Btn_患者 = New System.Windows.Forms.Button()
        Me.Btn_傷病 = New System.Windows.Forms.Button()
        Me.Btn_保険証 = New System.Windows.Forms.Button()
        Me.Btn_報告書 = New System.Windows.Forms.Button()
        Me.Btn_施術 = New System.Windows.Forms.Button()
        Me.Btn_印刷 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.保険者番号 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.保険者名 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.後高_市町村名 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.所在地 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.記号 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.番号 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.資格年号 = New System.Windows.Forms.ComboBox()
        Me.資格年 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.資格月 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.資格日 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.事業所名称 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.事業所所在地 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lbl_続柄 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_まる福 = New System.Windows.Forms.Label()
        Me.GroupBoxまる福 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.福祉番号 = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.市町村名 = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.受給者番号 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.氏名 = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.カナ = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Opt_男性 = New System.Windows.Forms.RadioButton()
        Me.Opt_女性 = New System.Windows.Forms.RadioButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.年号 = New System.Windows.Forms.ComboBox()
        Me.年 = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.月 = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.日 = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.郵便番号 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.住所 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.住所カナ = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.電話番号 = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.患者_郵便番号 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.患者_住所 = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.患者_住所カナ = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.患者_電話番号 = New System.Windows.Forms.TextBox()
        Me.ToolStrip見出.SuspendLayout()
        Me.GroupBoxまる福.SuspendLayout()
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
        Me.ToolStripLabel1.Text = "保険証シート"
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
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Location = New System.Drawing.Point(8, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 26)
        Me.Label1.Text = "患者ID"
        '
        'lbl_患者ID
        '
        Me.lbl_患者ID.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_患者ID.Location = New System.Drawing.Point(108, 50)
        Me.lbl_患者ID.Name = "lbl_患者ID"
        Me.lbl_患者ID.Size = New System.Drawing.Size(60, 26)
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Location = New System.Drawing.Point(170, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 26)
        Me.Label2.Text = "保険種別"
        '
        'lbl_保険種別
        '
        Me.lbl_保険種別.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_保険種別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_保険種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_保険種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_保険種別.Location = New System.Drawing.Point(260, 50)
        Me.lbl_保険種別.Name = "lbl_保険種別"
        Me.lbl_保険種別.Size = New System.Drawing.Size(183, 26)
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Location = New System.Drawing.Point(8, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(98, 26)
        Me.Label3.Text = "患者名"
        '
        'lbl_患者名
        '
        Me.lbl_患者名.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_患者名.Location = New System.Drawing.Point(108, 77)
        Me.lbl_患者名.Name = "lbl_患者名"
        Me.lbl_患者名.Size = New System.Drawing.Size(212, 26)
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.SteelBlue
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Location = New System.Drawing.Point(321, 77)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(70, 26)
        Me.Label4.Text = "施術別"
        '
        'lbl_施術別
        '
        Me.lbl_施術別.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_施術別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_施術別.Location = New System.Drawing.Point(392, 77)
        Me.lbl_施術別.Name = "lbl_施術別"
        Me.lbl_施術別.Size = New System.Drawing.Size(51, 26)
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
        Me.Btn_患者.Location = New System.Drawing.Point(476, 41)
        Me.Btn_患者.Name = "Btn_患者"
        Me.Btn_患者.Size = New System.Drawing.Size(87, 53)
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
        Me.Btn_保険証.Enabled = False
        Me.Btn_保険証.Location = New System.Drawing.Point(648, 41)
        Me.Btn_保険証.Name = "Btn_保険証"
        Me.Btn_保険証.Size = New System.Drawing.Size(87, 53)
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
        Me.Btn_印刷.Text = "印 刷" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Sft+F10"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.SteelBlue
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.Location = New System.Drawing.Point(8, 116)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 26)
        Me.Label5.Text = "保険者番号"
        '
        '保険者番号
        '
        Me.保険者番号.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.保険者番号.MaxLength = 8
        Me.保険者番号.Location = New System.Drawing.Point(118, 116)
        Me.保険者番号.Name = "保険者番号"
        Me.保険者番号.Size = New System.Drawing.Size(120, 26)
        Me.保険者番号.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.SteelBlue
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.Location = New System.Drawing.Point(8, 146)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 26)
        Me.Label6.Text = "保険者名"
        '
        '保険者名
        '
        Me.保険者名.Location = New System.Drawing.Point(118, 146)
        Me.保険者名.Name = "保険者名"
        Me.保険者名.Size = New System.Drawing.Size(370, 26)
        Me.保険者名.TabIndex = 1
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.SteelBlue
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.Location = New System.Drawing.Point(8, 176)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 26)
        Me.Label7.Text = "市町村名"
        '
        '後高_市町村名
        '
        Me.後高_市町村名.Location = New System.Drawing.Point(118, 176)
        Me.後高_市町村名.Name = "後高_市町村名"
        Me.後高_市町村名.Size = New System.Drawing.Size(370, 26)
        Me.後高_市町村名.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.SteelBlue
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.Location = New System.Drawing.Point(8, 206)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 26)
        Me.Label8.Text = "所在地"
        '
        '所在地
        '
        Me.所在地.Location = New System.Drawing.Point(118, 206)
        Me.所在地.Name = "所在地"
        Me.所在地.Size = New System.Drawing.Size(370, 26)
        Me.所在地.TabIndex = 3
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.SteelBlue
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.Location = New System.Drawing.Point(8, 236)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 26)
        Me.Label9.Text = "記号"
        '
        '記号
        '
        Me.記号.Location = New System.Drawing.Point(118, 236)
        Me.記号.Name = "記号"
        Me.記号.Size = New System.Drawing.Size(150, 26)
        Me.記号.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.SteelBlue
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.Location = New System.Drawing.Point(274, 236)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 26)
        Me.Label10.Text = "番号"
        '
        '番号
        '
        Me.番号.Location = New System.Drawing.Point(338, 236)
        Me.番号.Name = "番号"
        Me.番号.Size = New System.Drawing.Size(150, 26)
        Me.番号.TabIndex = 5
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.SteelBlue
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Location = New System.Drawing.Point(8, 266)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 26)
        Me.Label11.Text = "資格取得"
        '
        '資格年号
        '
        Me.資格年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.資格年号.Location = New System.Drawing.Point(118, 266)
        Me.資格年号.Name = "資格年号"
        Me.資格年号.Size = New System.Drawing.Size(70, 26)
        Me.資格年号.TabIndex = 6
        '
        '資格年
        '
        Me.資格年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.資格年.MaxLength = 2
        Me.資格年.Location = New System.Drawing.Point(192, 266)
        Me.資格年.Name = "資格年"
        Me.資格年.Size = New System.Drawing.Size(34, 26)
        Me.資格年.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label12.Location = New System.Drawing.Point(226, 267)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 24)
        Me.Label12.Text = "年"
        '
        '資格月
        '
        Me.資格月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.資格月.MaxLength = 2
        Me.資格月.Location = New System.Drawing.Point(248, 266)
        Me.資格月.Name = "資格月"
        Me.資格月.Size = New System.Drawing.Size(34, 26)
        Me.資格月.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label13.Location = New System.Drawing.Point(282, 267)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 24)
        Me.Label13.Text = "月"
        '
        '資格日
        '
        Me.資格日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.資格日.MaxLength = 2
        Me.資格日.Location = New System.Drawing.Point(304, 266)
        Me.資格日.Name = "資格日"
        Me.資格日.Size = New System.Drawing.Size(34, 26)
        Me.資格日.TabIndex = 9
        '
        'Label14
        '
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.Location = New System.Drawing.Point(338, 267)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 24)
        Me.Label14.Text = "日"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.SteelBlue
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.Location = New System.Drawing.Point(8, 296)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(110, 26)
        Me.Label15.Text = "事業所名称"
        '
        '事業所名称
        '
        Me.事業所名称.Location = New System.Drawing.Point(118, 296)
        Me.事業所名称.Name = "事業所名称"
        Me.事業所名称.Size = New System.Drawing.Size(370, 26)
        Me.事業所名称.TabIndex = 10
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.SteelBlue
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.Location = New System.Drawing.Point(8, 326)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(110, 26)
        Me.Label16.Text = "事業所所在地"
        '
        '事業所所在地
        '
        Me.事業所所在地.Location = New System.Drawing.Point(118, 326)
        Me.事業所所在地.Name = "事業所所在地"
        Me.事業所所在地.Size = New System.Drawing.Size(370, 26)
        Me.事業所所在地.TabIndex = 11
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.SteelBlue
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.Location = New System.Drawing.Point(8, 366)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(110, 26)
        Me.Label17.Text = "続柄"
        '
        'lbl_続柄
        '
        Me.lbl_続柄.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_続柄.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_続柄.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_続柄.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_続柄.Location = New System.Drawing.Point(118, 366)
        Me.lbl_続柄.Name = "lbl_続柄"
        Me.lbl_続柄.Size = New System.Drawing.Size(120, 26)
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.SteelBlue
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.Location = New System.Drawing.Point(250, 366)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(80, 26)
        Me.Label18.Text = "まる福"
        '
        'lbl_まる福
        '
        Me.lbl_まる福.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_まる福.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_まる福.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_まる福.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl_まる福.Location = New System.Drawing.Point(334, 366)
        Me.lbl_まる福.Name = "lbl_まる福"
        Me.lbl_まる福.Size = New System.Drawing.Size(154, 26)
        '
        'GroupBoxまる福
        '
        Me.GroupBoxまる福.Controls.Add(Me.Label19)
        Me.GroupBoxまる福.Controls.Add(Me.福祉番号)
        Me.GroupBoxまる福.Controls.Add(Me.Label20)
        Me.GroupBoxまる福.Controls.Add(Me.市町村名)
        Me.GroupBoxまる福.Controls.Add(Me.Label21)
        Me.GroupBoxまる福.Controls.Add(Me.受給者番号)
        Me.GroupBoxまる福.Location = New System.Drawing.Point(8, 400)
        Me.GroupBoxまる福.Name = "GroupBoxまる福"
        Me.GroupBoxまる福.Size = New System.Drawing.Size(480, 110)
        Me.GroupBoxまる福.Text = "まる福"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.SteelBlue
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.Location = New System.Drawing.Point(8, 20)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(102, 26)
        Me.Label19.Text = "福祉番号"
        '
        '福祉番号
        '
        Me.福祉番号.Location = New System.Drawing.Point(114, 20)
        Me.福祉番号.Name = "福祉番号"
        Me.福祉番号.Size = New System.Drawing.Size(250, 26)
        Me.福祉番号.TabIndex = 12
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.SteelBlue
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label20.Location = New System.Drawing.Point(8, 50)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(102, 26)
        Me.Label20.Text = "市町村名"
        '
        '市町村名
        '
        Me.市町村名.Location = New System.Drawing.Point(114, 50)
        Me.市町村名.Name = "市町村名"
        Me.市町村名.Size = New System.Drawing.Size(250, 26)
        Me.市町村名.TabIndex = 13
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.SteelBlue
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.Location = New System.Drawing.Point(8, 80)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(102, 26)
        Me.Label21.Text = "受給者番号"
        '
        '受給者番号
        '
        Me.受給者番号.Location = New System.Drawing.Point(114, 80)
        Me.受給者番号.Name = "受給者番号"
        Me.受給者番号.Size = New System.Drawing.Size(250, 26)
        Me.受給者番号.TabIndex = 14
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.SteelBlue
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.Location = New System.Drawing.Point(512, 116)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(110, 26)
        Me.Label22.Text = "氏名"
        '
        '氏名
        '
        Me.氏名.Location = New System.Drawing.Point(622, 116)
        Me.氏名.Name = "氏名"
        Me.氏名.Size = New System.Drawing.Size(300, 26)
        Me.氏名.TabIndex = 15
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.SteelBlue
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.Location = New System.Drawing.Point(512, 146)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(110, 26)
        Me.Label23.Text = "カナ"
        '
        'カナ
        '
        Me.カナ.Location = New System.Drawing.Point(622, 146)
        Me.カナ.Name = "カナ"
        Me.カナ.Size = New System.Drawing.Size(300, 26)
        Me.カナ.TabIndex = 16
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.SteelBlue
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.Location = New System.Drawing.Point(512, 176)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(110, 26)
        Me.Label24.Text = "性別"
        '
        'Opt_男性
        '
        Me.Opt_男性.Location = New System.Drawing.Point(622, 178)
        Me.Opt_男性.Name = "Opt_男性"
        Me.Opt_男性.Size = New System.Drawing.Size(60, 22)
        Me.Opt_男性.TabIndex = 17
        Me.Opt_男性.Text = "男"
        '
        'Opt_女性
        '
        Me.Opt_女性.Location = New System.Drawing.Point(686, 178)
        Me.Opt_女性.Name = "Opt_女性"
        Me.Opt_女性.Size = New System.Drawing.Size(60, 22)
        Me.Opt_女性.TabIndex = 18
        Me.Opt_女性.Text = "女"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.SteelBlue
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.Location = New System.Drawing.Point(512, 206)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(110, 26)
        Me.Label25.Text = "生年月日"
        '
        '年号
        '
        Me.年号.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.年号.Location = New System.Drawing.Point(622, 206)
        Me.年号.Name = "年号"
        Me.年号.Size = New System.Drawing.Size(70, 26)
        Me.年号.TabIndex = 19
        '
        '年
        '
        Me.年.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.年.MaxLength = 2
        Me.年.Location = New System.Drawing.Point(696, 206)
        Me.年.Name = "年"
        Me.年.Size = New System.Drawing.Size(34, 26)
        Me.年.TabIndex = 20
        '
        'Label26
        '
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label26.Location = New System.Drawing.Point(730, 207)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 24)
        Me.Label26.Text = "年"
        '
        '月
        '
        Me.月.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.月.MaxLength = 2
        Me.月.Location = New System.Drawing.Point(752, 206)
        Me.月.Name = "月"
        Me.月.Size = New System.Drawing.Size(34, 26)
        Me.月.TabIndex = 21
        '
        'Label27
        '
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label27.Location = New System.Drawing.Point(786, 207)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 24)
        Me.Label27.Text = "月"
        '
        '日
        '
        Me.日.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.日.MaxLength = 2
        Me.日.Location = New System.Drawing.Point(808, 206)
        Me.日.Name = "日"
        Me.日.Size = New System.Drawing.Size(34, 26)
        Me.日.TabIndex = 22
        '
        'Label28
        '
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label28.Location = New System.Drawing.Point(842, 207)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(20, 24)
        Me.Label28.Text = "日"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.SteelBlue
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label29.Location = New System.Drawing.Point(512, 236)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(110, 26)
        Me.Label29.Text = "郵便番号"
        '
        '郵便番号
        '
        Me.郵便番号.Location = New System.Drawing.Point(622, 236)
        Me.郵便番号.Name = "郵便番号"
        Me.郵便番号.Size = New System.Drawing.Size(100, 26)
        Me.郵便番号.TabIndex = 23
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.SteelBlue
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label30.Location = New System.Drawing.Point(512, 266)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(110, 26)
        Me.Label30.Text = "住所"
        '
        '住所
        '
        Me.住所.Location = New System.Drawing.Point(622, 266)
        Me.住所.Name = "住所"
        Me.住所.Size = New System.Drawing.Size(370, 26)
        Me.住所.TabIndex = 24
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.SteelBlue
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label31.Location = New System.Drawing.Point(512, 296)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(110, 26)
        Me.Label31.Text = "住所カナ"
        '
        '住所カナ
        '
        Me.住所カナ.Location = New System.Drawing.Point(622, 296)
        Me.住所カナ.Name = "住所カナ"
        Me.住所カナ.Size = New System.Drawing.Size(370, 26)
        Me.住所カナ.TabIndex = 25
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.SteelBlue
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label32.Location = New System.Drawing.Point(512, 326)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(110, 26)
        Me.Label32.Text = "電話番号"
        '
        '電話番号
        '
        Me.電話番号.Location = New System.Drawing.Point(622, 326)
        Me.電話番号.Name = "電話番号"
        Me.電話番号.Size = New System.Drawing.Size(160, 26)
        Me.電話番号.TabIndex = 26
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.SteelBlue
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label33.Location = New System.Drawing.Point(512, 366)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(480, 26)
        Me.Label33.Text = "患者（被保険者と異なる場合）"
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.SteelBlue
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label34.Location = New System.Drawing.Point(512, 396)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(110, 26)
        Me.Label34.Text = "郵便番号"
        '
        '患者_郵便番号
        '
        Me.患者_郵便番号.Location = New System.Drawing.Point(622, 396)
        Me.患者_郵便番号.Name = "患者_郵便番号"
        Me.患者_郵便番号.Size = New System.Drawing.Size(100, 26)
        Me.患者_郵便番号.TabIndex = 27
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.SteelBlue
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label35.Location = New System.Drawing.Point(512, 426)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(110, 26)
        Me.Label35.Text = "住所"
        '
        '患者_住所
        '
        Me.患者_住所.Location = New System.Drawing.Point(622, 426)
        Me.患者_住所.Name = "患者_住所"
        Me.患者_住所.Size = New System.Drawing.Size(370, 26)
        Me.患者_住所.TabIndex = 28
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.SteelBlue
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label36.Location = New System.Drawing.Point(512, 456)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(110, 26)
        Me.Label36.Text = "住所カナ"
        '
        '患者_住所カナ
        '
        Me.患者_住所カナ.Location = New System.Drawing.Point(622, 456)
        Me.患者_住所カナ.Name = "患者_住所カナ"
        Me.患者_住所カナ.Size = New System.Drawing.Size(370, 26)
        Me.患者_住所カナ.TabIndex = 29
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.SteelBlue
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label37.Location = New System.Drawing.Point(512, 486)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(110, 26)
        Me.Label37.Text = "電話番号"
        '
        '患者_電話番号
        '
        Me.患者_電話番号.Location = New System.Drawing.Point(622, 486)
        Me.患者_電話番号.Name = "患者_電話番号"
        Me.患者_電話番号.Size = New System.Drawing.Size(160, 26)
        Me.患者_電話番号.TabIndex = 30
        '
        '保険証シート
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1004, 702)
        Me.Controls.Add(Me.患者_電話番号)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.患者_住所カナ)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.患者_住所)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.患者_郵便番号)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.電話番号)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.住所カナ)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.住所)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.郵便番号)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.日)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.月)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.年)
        Me.Controls.Add(Me.年号)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Opt_女性)
        Me.Controls.Add(Me.Opt_男性)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.カナ)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.氏名)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.GroupBoxまる福)
        Me.Controls.Add(Me.lbl_まる福)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.lbl_続柄)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.事業所所在地)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.事業所名称)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.資格日)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.資格月)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.資格年)
        Me.Controls.Add(Me.資格年号)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.番号)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.記号)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.所在地)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.後高_市町村名)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.保険者名)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.保険者番号)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Btn_印刷)
        Me.Controls.Add(Me.Btn_施術)
        Me.Controls.Add(Me.Btn_報告書)
        Me.Controls.Add(Me.Btn_保険証)
        Me.Controls.Add(Me.Btn_傷病)
        Me.Controls.Add(Me.Btn_患者)
        Me.Controls.Add(Me.lbl_施術別)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lbl_患者名)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lbl_保険種別)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_患者ID)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 12!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "保険証シート"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "保険証シート"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.GroupBoxまる福.ResumeLayout(False)
        Me.GroupBoxまる福.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip見出 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lbl_当月度 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents lbl_施術者名 As System.Windows.Forms.ToolStripLabel
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents lbl_患者ID As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents lbl_保険種別 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents lbl_患者名 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents lbl_施術別 As System.Windows.Forms.Label
    Public WithEvents Btn_患者 As System.Windows.Forms.Button
    Public WithEvents Btn_傷病 As System.Windows.Forms.Button
    Public WithEvents Btn_保険証 As System.Windows.Forms.Button
    Public WithEvents Btn_報告書 As System.Windows.Forms.Button
    Public WithEvents Btn_施術 As System.Windows.Forms.Button
    Public WithEvents Btn_印刷 As System.Windows.Forms.Button
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents 保険者番号 As System.Windows.Forms.TextBox
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents 保険者名 As System.Windows.Forms.TextBox
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents 後高_市町村名 As System.Windows.Forms.TextBox
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents 所在地 As System.Windows.Forms.TextBox
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents 記号 As System.Windows.Forms.TextBox
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents 番号 As System.Windows.Forms.TextBox
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents 資格年号 As System.Windows.Forms.ComboBox
    Public WithEvents 資格年 As System.Windows.Forms.TextBox
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents 資格月 As System.Windows.Forms.TextBox
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents 資格日 As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents 事業所名称 As System.Windows.Forms.TextBox
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents 事業所所在地 As System.Windows.Forms.TextBox
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents lbl_続柄 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Public WithEvents lbl_まる福 As System.Windows.Forms.Label
    Public WithEvents GroupBoxまる福 As System.Windows.Forms.GroupBox
    Public WithEvents Label19 As System.Windows.Forms.Label
    Public WithEvents 福祉番号 As System.Windows.Forms.TextBox
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents 市町村名 As System.Windows.Forms.TextBox
    Public WithEvents Label21 As System.Windows.Forms.Label
    Public WithEvents 受給者番号 As System.Windows.Forms.TextBox
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents 氏名 As System.Windows.Forms.TextBox
    Public WithEvents Label23 As System.Windows.Forms.Label
    Public WithEvents カナ As System.Windows.Forms.TextBox
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents Opt_男性 As System.Windows.Forms.RadioButton
    Public WithEvents Opt_女性 As System.Windows.Forms.RadioButton
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents 年号 As System.Windows.Forms.ComboBox
    Public WithEvents 年 As System.Windows.Forms.TextBox
    Public WithEvents Label26 As System.Windows.Forms.Label
    Public WithEvents 月 As System.Windows.Forms.TextBox
    Public WithEvents Label27 As System.Windows.Forms.Label
    Public WithEvents 日 As System.Windows.Forms.TextBox
    Public WithEvents Label28 As System.Windows.Forms.Label
    Public WithEvents Label29 As System.Windows.Forms.Label
    Public WithEvents 郵便番号 As System.Windows.Forms.TextBox
    Public WithEvents Label30 As System.Windows.Forms.Label
    Public WithEvents 住所 As System.Windows.Forms.TextBox
    Public WithEvents Label31 As System.Windows.Forms.Label
    Public WithEvents 住所カナ As System.Windows.Forms.TextBox
    Public WithEvents Label32 As System.Windows.Forms.Label
    Public WithEvents 電話番号 As System.Windows.Forms.TextBox
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label34 As System.Windows.Forms.Label
    Public WithEvents 患者_郵便番号 As System.Windows.Forms.TextBox
    Public WithEvents Label35 As System.Windows.Forms.Label
    Public WithEvents 患者_住所 As System.Windows.Forms.TextBox
    Public WithEvents Label36 As System.Windows.Forms.Label
    Public WithEvents 患者_住所カナ As System.Windows.Forms.TextBox
    Public WithEvents Label37 As System.Windows.Forms.Label
    Public WithEvents 患者_電話番号 As System.Windows.Forms.TextBox
End Class
