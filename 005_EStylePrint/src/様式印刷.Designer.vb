<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 様式印刷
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(様式印刷))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.RBtn_鍼灸 = New System.Windows.Forms.RadioButton()
        Me.RBtn_マッサージ = New System.Windows.Forms.RadioButton()
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.Chk_施術録表 = New System.Windows.Forms.CheckBox()
        Me.Chk_施術録裏 = New System.Windows.Forms.CheckBox()
        Me.Chk_データ入力用シート = New System.Windows.Forms.CheckBox()
        Me.Btn_チェックOFF = New System.Windows.Forms.Button()
        Me.Btn_チェックON = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.印刷枚数 = New System.Windows.Forms.TextBox()
        Me.Btn_プレビュー = New System.Windows.Forms.Button()
        Me.Btn_印刷 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lbl_見出1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Chk_領収書 = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Chk_支給申請総括票1 = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Chk_状態記入書 = New System.Windows.Forms.CheckBox()
        Me.Chk_往療内訳表 = New System.Windows.Forms.CheckBox()
        Me.Chk_施術報告書 = New System.Windows.Forms.CheckBox()
        Me.Chk_レセプト = New System.Windows.Forms.CheckBox()
        Me.Chk_支給申請総括票2 = New System.Windows.Forms.CheckBox()
        Me.Chk_同意依頼状 = New System.Windows.Forms.CheckBox()
        Me.Chk_一部負担金明細書 = New System.Windows.Forms.CheckBox()
        Me.Chk_一部負担金明細書1日分 = New System.Windows.Forms.CheckBox()
        Me.Chk_レセプト旧 = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Chk_施術計画書 = New System.Windows.Forms.CheckBox()
        Me.Chk_同意書 = New System.Windows.Forms.CheckBox()
        Me.Chk_診断書 = New System.Windows.Forms.CheckBox()
        Me.Chk_福祉医療 = New System.Windows.Forms.CheckBox()
        Me.Chk_福祉医療旧 = New System.Windows.Forms.CheckBox()
        Me.Chk_療養費申請書集計表 = New System.Windows.Forms.CheckBox()
        Me.Chk_健康保険診療報酬請求総括表 = New System.Windows.Forms.CheckBox()
        Me.Chk_後期高齢者内訳書 = New System.Windows.Forms.CheckBox()
        Me.Chk_後期高齢者総括表 = New System.Windows.Forms.CheckBox()
        Me.Chk_国保連総括集計表 = New System.Windows.Forms.CheckBox()
        Me.Chk_国保総括表 = New System.Windows.Forms.CheckBox()
        Me.Chk_医療費助成事業対象一覧表 = New System.Windows.Forms.CheckBox()
        Me.Chk_医療費助成事業総括表 = New System.Windows.Forms.CheckBox()
        Me.Chk_子ども医療費助成事業対象一覧表 = New System.Windows.Forms.CheckBox()
        Me.Chk_子ども医療費助成事業総括表 = New System.Windows.Forms.CheckBox()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip見出.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 648)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(984, 23)
        Me.StatusStrip.TabIndex = 54
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Font = New System.Drawing.Font("メイリオ", 9.0!)
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(116, 18)
        Me.ToolStripStatusLabel.Text = "様式印刷　起動中..."
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.ImageScalingSize = New System.Drawing.Size(24, 24)
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(984, 40)
        Me.ToolStrip見出.TabIndex = 36
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(128, 37)
        Me.ToolStripLabel1.Text = "様式印刷"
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
        'RBtn_鍼灸
        '
        Me.RBtn_鍼灸.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBtn_鍼灸.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBtn_鍼灸.ForeColor = System.Drawing.SystemColors.ControlText
        Me.RBtn_鍼灸.Location = New System.Drawing.Point(818, 341)
        Me.RBtn_鍼灸.Name = "RBtn_鍼灸"
        Me.RBtn_鍼灸.Size = New System.Drawing.Size(118, 45)
        Me.RBtn_鍼灸.TabIndex = 32
        Me.RBtn_鍼灸.Text = "鍼　灸"
        Me.RBtn_鍼灸.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBtn_鍼灸.UseVisualStyleBackColor = True
        '
        'RBtn_マッサージ
        '
        Me.RBtn_マッサージ.Appearance = System.Windows.Forms.Appearance.Button
        Me.RBtn_マッサージ.Checked = True
        Me.RBtn_マッサージ.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RBtn_マッサージ.ForeColor = System.Drawing.Color.Navy
        Me.RBtn_マッサージ.Location = New System.Drawing.Point(818, 292)
        Me.RBtn_マッサージ.Name = "RBtn_マッサージ"
        Me.RBtn_マッサージ.Size = New System.Drawing.Size(118, 45)
        Me.RBtn_マッサージ.TabIndex = 31
        Me.RBtn_マッサージ.TabStop = True
        Me.RBtn_マッサージ.Text = "マッサージ"
        Me.RBtn_マッサージ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RBtn_マッサージ.UseVisualStyleBackColor = True
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "鍼灸.png")
        Me.ImageList.Images.SetKeyName(1, "マッサージ.png")
        '
        'Chk_施術録表
        '
        Me.Chk_施術録表.AutoSize = True
        Me.Chk_施術録表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_施術録表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_施術録表.Location = New System.Drawing.Point(51, 100)
        Me.Chk_施術録表.Name = "Chk_施術録表"
        Me.Chk_施術録表.Size = New System.Drawing.Size(150, 23)
        Me.Chk_施術録表.TabIndex = 0
        Me.Chk_施術録表.Text = "施術録（表面）"
        Me.Chk_施術録表.UseVisualStyleBackColor = True
        '
        'Chk_施術録裏
        '
        Me.Chk_施術録裏.AutoSize = True
        Me.Chk_施術録裏.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_施術録裏.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_施術録裏.Location = New System.Drawing.Point(51, 131)
        Me.Chk_施術録裏.Name = "Chk_施術録裏"
        Me.Chk_施術録裏.Size = New System.Drawing.Size(150, 23)
        Me.Chk_施術録裏.TabIndex = 1
        Me.Chk_施術録裏.Text = "施術録（裏面）"
        Me.Chk_施術録裏.UseVisualStyleBackColor = True
        '
        'Chk_データ入力用シート
        '
        Me.Chk_データ入力用シート.AutoSize = True
        Me.Chk_データ入力用シート.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_データ入力用シート.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_データ入力用シート.Location = New System.Drawing.Point(51, 286)
        Me.Chk_データ入力用シート.Name = "Chk_データ入力用シート"
        Me.Chk_データ入力用シート.Size = New System.Drawing.Size(192, 23)
        Me.Chk_データ入力用シート.TabIndex = 6
        Me.Chk_データ入力用シート.Text = "データ入力用シート"
        Me.Chk_データ入力用シート.UseVisualStyleBackColor = True
        '
        'Btn_チェックOFF
        '
        Me.Btn_チェックOFF.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Btn_チェックOFF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_チェックOFF.Image = CType(resources.GetObject("Btn_チェックOFF.Image"), System.Drawing.Image)
        Me.Btn_チェックOFF.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_チェックOFF.Location = New System.Drawing.Point(113, 584)
        Me.Btn_チェックOFF.Name = "Btn_チェックOFF"
        Me.Btn_チェックOFF.Size = New System.Drawing.Size(86, 40)
        Me.Btn_チェックOFF.TabIndex = 30
        Me.Btn_チェックOFF.Text = "チェックOFF"
        Me.Btn_チェックOFF.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_チェックOFF.UseVisualStyleBackColor = True
        '
        'Btn_チェックON
        '
        Me.Btn_チェックON.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!)
        Me.Btn_チェックON.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_チェックON.Image = CType(resources.GetObject("Btn_チェックON.Image"), System.Drawing.Image)
        Me.Btn_チェックON.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_チェックON.Location = New System.Drawing.Point(24, 584)
        Me.Btn_チェックON.Name = "Btn_チェックON"
        Me.Btn_チェックON.Size = New System.Drawing.Size(86, 40)
        Me.Btn_チェックON.TabIndex = 29
        Me.Btn_チェックON.Text = "チェックON"
        Me.Btn_チェックON.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_チェックON.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(878, 487)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(56, 16)
        Me.Label12.TabIndex = 615
        Me.Label12.Text = "枚印刷"
        '
        '印刷枚数
        '
        Me.印刷枚数.AcceptsReturn = True
        Me.印刷枚数.BackColor = System.Drawing.SystemColors.Window
        Me.印刷枚数.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.印刷枚数.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.印刷枚数.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.印刷枚数.ForeColor = System.Drawing.SystemColors.WindowText
        Me.印刷枚数.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.印刷枚数.Location = New System.Drawing.Point(833, 477)
        Me.印刷枚数.MaxLength = 2
        Me.印刷枚数.Name = "印刷枚数"
        Me.印刷枚数.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.印刷枚数.Size = New System.Drawing.Size(40, 29)
        Me.印刷枚数.TabIndex = 33
        Me.印刷枚数.Text = "1"
        Me.印刷枚数.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Btn_プレビュー
        '
        Me.Btn_プレビュー.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_プレビュー.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_プレビュー.Image = CType(resources.GetObject("Btn_プレビュー.Image"), System.Drawing.Image)
        Me.Btn_プレビュー.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_プレビュー.Location = New System.Drawing.Point(616, 569)
        Me.Btn_プレビュー.Name = "Btn_プレビュー"
        Me.Btn_プレビュー.Size = New System.Drawing.Size(161, 55)
        Me.Btn_プレビュー.TabIndex = 34
        Me.Btn_プレビュー.Text = "印刷プレビュー"
        Me.Btn_プレビュー.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_プレビュー.UseVisualStyleBackColor = True
        '
        'Btn_印刷
        '
        Me.Btn_印刷.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold)
        Me.Btn_印刷.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_印刷.Image = CType(resources.GetObject("Btn_印刷.Image"), System.Drawing.Image)
        Me.Btn_印刷.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_印刷.Location = New System.Drawing.Point(793, 569)
        Me.Btn_印刷.Name = "Btn_印刷"
        Me.Btn_印刷.Size = New System.Drawing.Size(165, 55)
        Me.Btn_印刷.TabIndex = 35
        Me.Btn_印刷.Text = "印　刷"
        Me.Btn_印刷.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Btn_印刷.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(796, 520)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(156, 14)
        Me.Label1.TabIndex = 616
        Me.Label1.Text = "（ﾌﾟﾚﾋﾞｭｰは1枚だけ表示）"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_見出1
        '
        Me.lbl_見出1.AutoSize = True
        Me.lbl_見出1.BackColor = System.Drawing.SystemColors.Control
        Me.lbl_見出1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_見出1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_見出1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_見出1.Location = New System.Drawing.Point(40, 65)
        Me.lbl_見出1.Name = "lbl_見出1"
        Me.lbl_見出1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_見出1.Size = New System.Drawing.Size(72, 20)
        Me.lbl_見出1.TabIndex = 618
        Me.lbl_見出1.Text = "印刷物"
        Me.lbl_見出1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(804, 258)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(89, 19)
        Me.Label2.TabIndex = 619
        Me.Label2.Text = "施術種別"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(793, 266)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(165, 139)
        Me.Label3.TabIndex = 667
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chk_領収書
        '
        Me.Chk_領収書.AutoSize = True
        Me.Chk_領収書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_領収書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_領収書.Location = New System.Drawing.Point(51, 255)
        Me.Chk_領収書.Name = "Chk_領収書"
        Me.Chk_領収書.Size = New System.Drawing.Size(88, 23)
        Me.Chk_領収書.TabIndex = 5
        Me.Chk_領収書.Text = "領収書"
        Me.Chk_領収書.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(801, 446)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(89, 19)
        Me.Label4.TabIndex = 670
        Me.Label4.Text = "印刷枚数"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(793, 454)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(165, 90)
        Me.Label5.TabIndex = 21
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chk_支給申請総括票1
        '
        Me.Chk_支給申請総括票1.AutoSize = True
        Me.Chk_支給申請総括票1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_支給申請総括票1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_支給申請総括票1.Location = New System.Drawing.Point(367, 410)
        Me.Chk_支給申請総括票1.Name = "Chk_支給申請総括票1"
        Me.Chk_支給申請総括票1.Size = New System.Drawing.Size(210, 23)
        Me.Chk_支給申請総括票1.TabIndex = 25
        Me.Chk_支給申請総括票1.Text = "支給申請総括票（Ⅰ）"
        Me.Chk_支給申請総括票1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.Location = New System.Drawing.Point(25, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(680, 470)
        Me.Label6.TabIndex = 11
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chk_状態記入書
        '
        Me.Chk_状態記入書.AutoSize = True
        Me.Chk_状態記入書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_状態記入書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_状態記入書.Location = New System.Drawing.Point(51, 317)
        Me.Chk_状態記入書.Name = "Chk_状態記入書"
        Me.Chk_状態記入書.Size = New System.Drawing.Size(128, 23)
        Me.Chk_状態記入書.TabIndex = 7
        Me.Chk_状態記入書.Text = "状態記入書"
        Me.Chk_状態記入書.UseVisualStyleBackColor = True
        '
        'Chk_往療内訳表
        '
        Me.Chk_往療内訳表.AutoSize = True
        Me.Chk_往療内訳表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_往療内訳表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_往療内訳表.Location = New System.Drawing.Point(51, 348)
        Me.Chk_往療内訳表.Name = "Chk_往療内訳表"
        Me.Chk_往療内訳表.Size = New System.Drawing.Size(128, 23)
        Me.Chk_往療内訳表.TabIndex = 8
        Me.Chk_往療内訳表.Text = "往療内訳表"
        Me.Chk_往療内訳表.UseVisualStyleBackColor = True
        '
        'Chk_施術報告書
        '
        Me.Chk_施術報告書.AutoSize = True
        Me.Chk_施術報告書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_施術報告書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_施術報告書.Location = New System.Drawing.Point(51, 224)
        Me.Chk_施術報告書.Name = "Chk_施術報告書"
        Me.Chk_施術報告書.Size = New System.Drawing.Size(128, 23)
        Me.Chk_施術報告書.TabIndex = 4
        Me.Chk_施術報告書.Text = "施術報告書"
        Me.Chk_施術報告書.UseVisualStyleBackColor = True
        '
        'Chk_レセプト
        '
        Me.Chk_レセプト.AutoSize = True
        Me.Chk_レセプト.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_レセプト.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_レセプト.Location = New System.Drawing.Point(51, 162)
        Me.Chk_レセプト.Name = "Chk_レセプト"
        Me.Chk_レセプト.Size = New System.Drawing.Size(275, 23)
        Me.Chk_レセプト.TabIndex = 2
        Me.Chk_レセプト.Text = "レセプト（療養費支給申請書）"
        Me.Chk_レセプト.UseVisualStyleBackColor = True
        '
        'Chk_支給申請総括票2
        '
        Me.Chk_支給申請総括票2.AutoSize = True
        Me.Chk_支給申請総括票2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_支給申請総括票2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_支給申請総括票2.Location = New System.Drawing.Point(367, 441)
        Me.Chk_支給申請総括票2.Name = "Chk_支給申請総括票2"
        Me.Chk_支給申請総括票2.Size = New System.Drawing.Size(210, 23)
        Me.Chk_支給申請総括票2.TabIndex = 26
        Me.Chk_支給申請総括票2.Text = "支給申請総括票（Ⅱ）"
        Me.Chk_支給申請総括票2.UseVisualStyleBackColor = True
        '
        'Chk_同意依頼状
        '
        Me.Chk_同意依頼状.AutoSize = True
        Me.Chk_同意依頼状.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_同意依頼状.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_同意依頼状.Location = New System.Drawing.Point(51, 441)
        Me.Chk_同意依頼状.Name = "Chk_同意依頼状"
        Me.Chk_同意依頼状.Size = New System.Drawing.Size(128, 23)
        Me.Chk_同意依頼状.TabIndex = 11
        Me.Chk_同意依頼状.Text = "同意依頼状"
        Me.Chk_同意依頼状.UseVisualStyleBackColor = True
        '
        'Chk_一部負担金明細書
        '
        Me.Chk_一部負担金明細書.AutoSize = True
        Me.Chk_一部負担金明細書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_一部負担金明細書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_一部負担金明細書.Location = New System.Drawing.Point(51, 379)
        Me.Chk_一部負担金明細書.Name = "Chk_一部負担金明細書"
        Me.Chk_一部負担金明細書.Size = New System.Drawing.Size(188, 23)
        Me.Chk_一部負担金明細書.TabIndex = 9
        Me.Chk_一部負担金明細書.Text = "一部負担金明細書"
        Me.Chk_一部負担金明細書.UseVisualStyleBackColor = True
        '
        'Chk_一部負担金明細書1日分
        '
        Me.Chk_一部負担金明細書1日分.AutoSize = True
        Me.Chk_一部負担金明細書1日分.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_一部負担金明細書1日分.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_一部負担金明細書1日分.Location = New System.Drawing.Point(51, 410)
        Me.Chk_一部負担金明細書1日分.Name = "Chk_一部負担金明細書1日分"
        Me.Chk_一部負担金明細書1日分.Size = New System.Drawing.Size(264, 23)
        Me.Chk_一部負担金明細書1日分.TabIndex = 10
        Me.Chk_一部負担金明細書1日分.Text = "一部負担金明細書（１日分）"
        Me.Chk_一部負担金明細書1日分.UseVisualStyleBackColor = True
        '
        'Chk_レセプト旧
        '
        Me.Chk_レセプト旧.AutoSize = True
        Me.Chk_レセプト旧.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_レセプト旧.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_レセプト旧.Location = New System.Drawing.Point(743, 100)
        Me.Chk_レセプト旧.Name = "Chk_レセプト旧"
        Me.Chk_レセプト旧.Size = New System.Drawing.Size(175, 23)
        Me.Chk_レセプト旧.TabIndex = 27
        Me.Chk_レセプト旧.Text = "レセプト（旧様式）"
        Me.Chk_レセプト旧.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(730, 65)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(72, 20)
        Me.Label7.TabIndex = 679
        Me.Label7.Text = "旧様式"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(722, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(236, 94)
        Me.Label8.TabIndex = 18
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Chk_施術計画書
        '
        Me.Chk_施術計画書.AutoSize = True
        Me.Chk_施術計画書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_施術計画書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_施術計画書.Location = New System.Drawing.Point(51, 503)
        Me.Chk_施術計画書.Name = "Chk_施術計画書"
        Me.Chk_施術計画書.Size = New System.Drawing.Size(128, 23)
        Me.Chk_施術計画書.TabIndex = 14
        Me.Chk_施術計画書.Text = "施術計画書"
        Me.Chk_施術計画書.UseVisualStyleBackColor = True
        '
        'Chk_同意書
        '
        Me.Chk_同意書.AutoSize = True
        Me.Chk_同意書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_同意書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_同意書.Location = New System.Drawing.Point(51, 472)
        Me.Chk_同意書.Name = "Chk_同意書"
        Me.Chk_同意書.Size = New System.Drawing.Size(88, 23)
        Me.Chk_同意書.TabIndex = 12
        Me.Chk_同意書.Text = "同意書"
        Me.Chk_同意書.UseVisualStyleBackColor = True
        '
        'Chk_診断書
        '
        Me.Chk_診断書.AutoSize = True
        Me.Chk_診断書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_診断書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_診断書.Location = New System.Drawing.Point(169, 472)
        Me.Chk_診断書.Name = "Chk_診断書"
        Me.Chk_診断書.Size = New System.Drawing.Size(88, 23)
        Me.Chk_診断書.TabIndex = 13
        Me.Chk_診断書.Text = "診断書"
        Me.Chk_診断書.UseVisualStyleBackColor = True
        '
        'Chk_福祉医療
        '
        Me.Chk_福祉医療.AutoSize = True
        Me.Chk_福祉医療.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_福祉医療.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_福祉医療.Location = New System.Drawing.Point(51, 193)
        Me.Chk_福祉医療.Name = "Chk_福祉医療"
        Me.Chk_福祉医療.Size = New System.Drawing.Size(310, 23)
        Me.Chk_福祉医療.TabIndex = 3
        Me.Chk_福祉医療.Text = "福祉医療（福祉医療支給申請書）"
        Me.Chk_福祉医療.UseVisualStyleBackColor = True
        '
        'Chk_福祉医療旧
        '
        Me.Chk_福祉医療旧.AutoSize = True
        Me.Chk_福祉医療旧.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_福祉医療旧.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_福祉医療旧.Location = New System.Drawing.Point(743, 131)
        Me.Chk_福祉医療旧.Name = "Chk_福祉医療旧"
        Me.Chk_福祉医療旧.Size = New System.Drawing.Size(190, 23)
        Me.Chk_福祉医療旧.TabIndex = 28
        Me.Chk_福祉医療旧.Text = "福祉医療（旧様式）"
        Me.Chk_福祉医療旧.UseVisualStyleBackColor = True
        '
        'Chk_療養費申請書集計表
        '
        Me.Chk_療養費申請書集計表.AutoSize = True
        Me.Chk_療養費申請書集計表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_療養費申請書集計表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_療養費申請書集計表.Location = New System.Drawing.Point(367, 100)
        Me.Chk_療養費申請書集計表.Name = "Chk_療養費申請書集計表"
        Me.Chk_療養費申請書集計表.Size = New System.Drawing.Size(208, 23)
        Me.Chk_療養費申請書集計表.TabIndex = 15
        Me.Chk_療養費申請書集計表.Text = "療養費申請書集計表"
        Me.Chk_療養費申請書集計表.UseVisualStyleBackColor = True
        '
        'Chk_健康保険診療報酬請求総括表
        '
        Me.Chk_健康保険診療報酬請求総括表.AutoSize = True
        Me.Chk_健康保険診療報酬請求総括表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_健康保険診療報酬請求総括表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_健康保険診療報酬請求総括表.Location = New System.Drawing.Point(367, 131)
        Me.Chk_健康保険診療報酬請求総括表.Name = "Chk_健康保険診療報酬請求総括表"
        Me.Chk_健康保険診療報酬請求総括表.Size = New System.Drawing.Size(288, 23)
        Me.Chk_健康保険診療報酬請求総括表.TabIndex = 16
        Me.Chk_健康保険診療報酬請求総括表.Text = "健康保険診療報酬請求総括表"
        Me.Chk_健康保険診療報酬請求総括表.UseVisualStyleBackColor = True
        '
        'Chk_後期高齢者内訳書
        '
        Me.Chk_後期高齢者内訳書.AutoSize = True
        Me.Chk_後期高齢者内訳書.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_後期高齢者内訳書.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後期高齢者内訳書.Location = New System.Drawing.Point(367, 193)
        Me.Chk_後期高齢者内訳書.Name = "Chk_後期高齢者内訳書"
        Me.Chk_後期高齢者内訳書.Size = New System.Drawing.Size(202, 23)
        Me.Chk_後期高齢者内訳書.TabIndex = 18
        Me.Chk_後期高齢者内訳書.Text = "後期高齢者　内訳書"
        Me.Chk_後期高齢者内訳書.UseVisualStyleBackColor = True
        '
        'Chk_後期高齢者総括表
        '
        Me.Chk_後期高齢者総括表.AutoSize = True
        Me.Chk_後期高齢者総括表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_後期高齢者総括表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_後期高齢者総括表.Location = New System.Drawing.Point(367, 162)
        Me.Chk_後期高齢者総括表.Name = "Chk_後期高齢者総括表"
        Me.Chk_後期高齢者総括表.Size = New System.Drawing.Size(202, 23)
        Me.Chk_後期高齢者総括表.TabIndex = 17
        Me.Chk_後期高齢者総括表.Text = "後期高齢者　総括表"
        Me.Chk_後期高齢者総括表.UseVisualStyleBackColor = True
        '
        'Chk_国保連総括集計表
        '
        Me.Chk_国保連総括集計表.AutoSize = True
        Me.Chk_国保連総括集計表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_国保連総括集計表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_国保連総括集計表.Location = New System.Drawing.Point(367, 255)
        Me.Chk_国保連総括集計表.Name = "Chk_国保連総括集計表"
        Me.Chk_国保連総括集計表.Size = New System.Drawing.Size(202, 23)
        Me.Chk_国保連総括集計表.TabIndex = 20
        Me.Chk_国保連総括集計表.Text = "国保連　総括集計表"
        Me.Chk_国保連総括集計表.UseVisualStyleBackColor = True
        '
        'Chk_国保総括表
        '
        Me.Chk_国保総括表.AutoSize = True
        Me.Chk_国保総括表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_国保総括表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_国保総括表.Location = New System.Drawing.Point(367, 224)
        Me.Chk_国保総括表.Name = "Chk_国保総括表"
        Me.Chk_国保総括表.Size = New System.Drawing.Size(142, 23)
        Me.Chk_国保総括表.TabIndex = 19
        Me.Chk_国保総括表.Text = "国保　総括表"
        Me.Chk_国保総括表.UseVisualStyleBackColor = True
        '
        'Chk_医療費助成事業対象一覧表
        '
        Me.Chk_医療費助成事業対象一覧表.AutoSize = True
        Me.Chk_医療費助成事業対象一覧表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_医療費助成事業対象一覧表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_医療費助成事業対象一覧表.Location = New System.Drawing.Point(367, 317)
        Me.Chk_医療費助成事業対象一覧表.Name = "Chk_医療費助成事業対象一覧表"
        Me.Chk_医療費助成事業対象一覧表.Size = New System.Drawing.Size(268, 23)
        Me.Chk_医療費助成事業対象一覧表.TabIndex = 22
        Me.Chk_医療費助成事業対象一覧表.Text = "医療費助成事業対象一覧表"
        Me.Chk_医療費助成事業対象一覧表.UseVisualStyleBackColor = True
        '
        'Chk_医療費助成事業総括表
        '
        Me.Chk_医療費助成事業総括表.AutoSize = True
        Me.Chk_医療費助成事業総括表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_医療費助成事業総括表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_医療費助成事業総括表.Location = New System.Drawing.Point(367, 286)
        Me.Chk_医療費助成事業総括表.Name = "Chk_医療費助成事業総括表"
        Me.Chk_医療費助成事業総括表.Size = New System.Drawing.Size(228, 23)
        Me.Chk_医療費助成事業総括表.TabIndex = 21
        Me.Chk_医療費助成事業総括表.Text = "医療費助成事業総括表"
        Me.Chk_医療費助成事業総括表.UseVisualStyleBackColor = True
        '
        'Chk_子ども医療費助成事業対象一覧表
        '
        Me.Chk_子ども医療費助成事業対象一覧表.AutoSize = True
        Me.Chk_子ども医療費助成事業対象一覧表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_子ども医療費助成事業対象一覧表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_子ども医療費助成事業対象一覧表.Location = New System.Drawing.Point(367, 379)
        Me.Chk_子ども医療費助成事業対象一覧表.Name = "Chk_子ども医療費助成事業対象一覧表"
        Me.Chk_子ども医療費助成事業対象一覧表.Size = New System.Drawing.Size(321, 23)
        Me.Chk_子ども医療費助成事業対象一覧表.TabIndex = 24
        Me.Chk_子ども医療費助成事業対象一覧表.Text = "子ども医療費助成事業対象一覧表"
        Me.Chk_子ども医療費助成事業対象一覧表.UseVisualStyleBackColor = True
        '
        'Chk_子ども医療費助成事業総括表
        '
        Me.Chk_子ども医療費助成事業総括表.AutoSize = True
        Me.Chk_子ども医療費助成事業総括表.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold)
        Me.Chk_子ども医療費助成事業総括表.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Chk_子ども医療費助成事業総括表.Location = New System.Drawing.Point(367, 348)
        Me.Chk_子ども医療費助成事業総括表.Name = "Chk_子ども医療費助成事業総括表"
        Me.Chk_子ども医療費助成事業総括表.Size = New System.Drawing.Size(281, 23)
        Me.Chk_子ども医療費助成事業総括表.TabIndex = 23
        Me.Chk_子ども医療費助成事業総括表.Text = "子ども医療費助成事業総括表"
        Me.Chk_子ども医療費助成事業総括表.UseVisualStyleBackColor = True
        '
        '様式印刷
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(984, 671)
        Me.Controls.Add(Me.Chk_子ども医療費助成事業対象一覧表)
        Me.Controls.Add(Me.Chk_子ども医療費助成事業総括表)
        Me.Controls.Add(Me.Chk_医療費助成事業対象一覧表)
        Me.Controls.Add(Me.Chk_医療費助成事業総括表)
        Me.Controls.Add(Me.Chk_国保連総括集計表)
        Me.Controls.Add(Me.Chk_国保総括表)
        Me.Controls.Add(Me.Chk_後期高齢者内訳書)
        Me.Controls.Add(Me.Chk_後期高齢者総括表)
        Me.Controls.Add(Me.Chk_健康保険診療報酬請求総括表)
        Me.Controls.Add(Me.Chk_療養費申請書集計表)
        Me.Controls.Add(Me.Chk_福祉医療旧)
        Me.Controls.Add(Me.Chk_福祉医療)
        Me.Controls.Add(Me.Chk_診断書)
        Me.Controls.Add(Me.Chk_同意書)
        Me.Controls.Add(Me.Chk_施術計画書)
        Me.Controls.Add(Me.Chk_レセプト旧)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Chk_一部負担金明細書1日分)
        Me.Controls.Add(Me.Chk_一部負担金明細書)
        Me.Controls.Add(Me.Chk_同意依頼状)
        Me.Controls.Add(Me.Chk_支給申請総括票2)
        Me.Controls.Add(Me.Chk_レセプト)
        Me.Controls.Add(Me.Chk_施術報告書)
        Me.Controls.Add(Me.Chk_往療内訳表)
        Me.Controls.Add(Me.Chk_状態記入書)
        Me.Controls.Add(Me.Chk_支給申請総括票1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Chk_領収書)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RBtn_マッサージ)
        Me.Controls.Add(Me.RBtn_鍼灸)
        Me.Controls.Add(Me.Chk_施術録表)
        Me.Controls.Add(Me.Btn_チェックOFF)
        Me.Controls.Add(Me.Btn_チェックON)
        Me.Controls.Add(Me.Chk_データ入力用シート)
        Me.Controls.Add(Me.Chk_施術録裏)
        Me.Controls.Add(Me.lbl_見出1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Btn_印刷)
        Me.Controls.Add(Me.Btn_プレビュー)
        Me.Controls.Add(Me.印刷枚数)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.KeyPreview = True
        Me.Name = "様式印刷"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "様式印刷"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip見出 As ToolStrip
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents Btn_ESC As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents Chk_施術録表 As CheckBox
    Friend WithEvents Chk_施術録裏 As CheckBox
    Friend WithEvents Chk_データ入力用シート As CheckBox
    Public WithEvents Label12 As Label
    Public WithEvents 印刷枚数 As TextBox
    Friend WithEvents Btn_プレビュー As Button
    Friend WithEvents Btn_印刷 As Button
    Friend WithEvents Btn_チェックON As Button
    Friend WithEvents Btn_チェックOFF As Button
    Public WithEvents Label1 As Label
    Friend WithEvents RBtn_鍼灸 As RadioButton
    Friend WithEvents RBtn_マッサージ As RadioButton
    Public WithEvents lbl_見出1 As Label
    Public WithEvents Label2 As Label
    Public WithEvents Label3 As Label
    Friend WithEvents Chk_領収書 As CheckBox
    Public WithEvents Label4 As Label
    Public WithEvents Label5 As Label
    Friend WithEvents Chk_支給申請総括票1 As CheckBox
    Public WithEvents Label6 As Label
    Friend WithEvents Chk_状態記入書 As CheckBox
    Friend WithEvents Chk_往療内訳表 As CheckBox
    Friend WithEvents Chk_施術報告書 As CheckBox
    Friend WithEvents Chk_レセプト As CheckBox
    Friend WithEvents Chk_支給申請総括票2 As CheckBox
    Friend WithEvents Chk_同意依頼状 As CheckBox
    Friend WithEvents Chk_一部負担金明細書 As CheckBox
    Friend WithEvents Chk_一部負担金明細書1日分 As CheckBox
    Friend WithEvents Chk_レセプト旧 As CheckBox
    Public WithEvents Label7 As Label
    Public WithEvents Label8 As Label
    Friend WithEvents Chk_施術計画書 As CheckBox
    Friend WithEvents Chk_同意書 As CheckBox
    Friend WithEvents Chk_診断書 As CheckBox
    Friend WithEvents Chk_福祉医療 As CheckBox
    Friend WithEvents Chk_福祉医療旧 As CheckBox
    Friend WithEvents Chk_療養費申請書集計表 As CheckBox
    Friend WithEvents Chk_健康保険診療報酬請求総括表 As CheckBox
    Friend WithEvents Chk_後期高齢者内訳書 As CheckBox
    Friend WithEvents Chk_後期高齢者総括表 As CheckBox
    Friend WithEvents Chk_国保連総括集計表 As CheckBox
    Friend WithEvents Chk_国保総括表 As CheckBox
    Friend WithEvents Chk_医療費助成事業対象一覧表 As CheckBox
    Friend WithEvents Chk_医療費助成事業総括表 As CheckBox
    Friend WithEvents Chk_子ども医療費助成事業対象一覧表 As CheckBox
    Friend WithEvents Chk_子ども医療費助成事業総括表 As CheckBox
End Class
