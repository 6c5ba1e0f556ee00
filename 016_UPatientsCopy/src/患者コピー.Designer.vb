<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class 患者コピー
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(患者コピー))
        Me.Btn_検索 = New System.Windows.Forms.Button()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.lbl_施術者名 = New System.Windows.Forms.ToolStripLabel()
        Me.患者ID = New System.Windows.Forms.TextBox()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.lbl_患者ID = New System.Windows.Forms.Label()
        Me.lbl_まる福 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lbl_患者名 = New System.Windows.Forms.Label()
        Me.lbl_フリガナ = New System.Windows.Forms.Label()
        Me.lbl_保険種別 = New System.Windows.Forms.Label()
        Me.lbl_施術種別 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Btn_患者コピー = New System.Windows.Forms.Button()
        Me.lbl_処理区分 = New System.Windows.Forms.Label()
        Me.Cmb_月度 = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ToolStrip見出.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Btn_検索
        '
        Me.Btn_検索.BackColor = System.Drawing.SystemColors.Control
        Me.Btn_検索.Cursor = System.Windows.Forms.Cursors.Default
        Me.Btn_検索.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_検索.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Btn_検索.Image = CType(resources.GetObject("Btn_検索.Image"), System.Drawing.Image)
        Me.Btn_検索.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Btn_検索.Location = New System.Drawing.Point(497, 180)
        Me.Btn_検索.Name = "Btn_検索"
        Me.Btn_検索.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Btn_検索.Size = New System.Drawing.Size(75, 52)
        Me.Btn_検索.TabIndex = 1
        Me.Btn_検索.TabStop = False
        Me.Btn_検索.Text = "検索 (F1)"
        Me.Btn_検索.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Btn_検索.UseVisualStyleBackColor = False
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.lbl_当月度, Me.Btn_ESC, Me.ToolStripSeparator1, Me.lbl_施術者名})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(884, 40)
        Me.ToolStrip見出.TabIndex = 4
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(141, 37)
        Me.ToolStripLabel1.Text = "患者コピー"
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
        'lbl_施術者名
        '
        Me.lbl_施術者名.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.lbl_施術者名.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_施術者名.ForeColor = System.Drawing.Color.White
        Me.lbl_施術者名.Name = "lbl_施術者名"
        Me.lbl_施術者名.Size = New System.Drawing.Size(120, 37)
        Me.lbl_施術者名.Text = "施術者名"
        '
        '患者ID
        '
        Me.患者ID.AcceptsReturn = True
        Me.患者ID.BackColor = System.Drawing.SystemColors.Window
        Me.患者ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.患者ID.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.患者ID.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.患者ID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.患者ID.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.患者ID.Location = New System.Drawing.Point(216, 154)
        Me.患者ID.MaxLength = 4
        Me.患者ID.Name = "患者ID"
        Me.患者ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.患者ID.Size = New System.Drawing.Size(67, 26)
        Me.患者ID.TabIndex = 0
        Me.患者ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'StatusBar
        '
        Me.StatusBar.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
        Me.StatusBar.Location = New System.Drawing.Point(0, 620)
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.Size = New System.Drawing.Size(884, 22)
        Me.StatusBar.TabIndex = 380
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
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(4, 22)
        Me.ToolStripStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者ID
        '
        Me.lbl_患者ID.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_患者ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_患者ID.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID.ForeColor = System.Drawing.Color.White
        Me.lbl_患者ID.Location = New System.Drawing.Point(109, 154)
        Me.lbl_患者ID.Name = "lbl_患者ID"
        Me.lbl_患者ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_患者ID.Size = New System.Drawing.Size(106, 26)
        Me.lbl_患者ID.TabIndex = 384
        Me.lbl_患者ID.Text = "患者ID※"
        Me.lbl_患者ID.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_まる福
        '
        Me.lbl_まる福.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_まる福.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_まる福.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_まる福.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_まる福.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_まる福.Location = New System.Drawing.Point(400, 232)
        Me.lbl_まる福.Name = "lbl_まる福"
        Me.lbl_まる福.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_まる福.Size = New System.Drawing.Size(172, 26)
        Me.lbl_まる福.TabIndex = 636
        Me.lbl_まる福.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.SteelBlue
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(109, 181)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(106, 50)
        Me.Label2.TabIndex = 627
        Me.Label2.Text = "患者名"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者名
        '
        Me.lbl_患者名.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_患者名.Font = New System.Drawing.Font("ＭＳ ゴシック", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名.Location = New System.Drawing.Point(216, 201)
        Me.lbl_患者名.Name = "lbl_患者名"
        Me.lbl_患者名.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_患者名.Size = New System.Drawing.Size(281, 30)
        Me.lbl_患者名.TabIndex = 629
        Me.lbl_患者名.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_フリガナ
        '
        Me.lbl_フリガナ.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_フリガナ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_フリガナ.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_フリガナ.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!)
        Me.lbl_フリガナ.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_フリガナ.Location = New System.Drawing.Point(216, 181)
        Me.lbl_フリガナ.Name = "lbl_フリガナ"
        Me.lbl_フリガナ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_フリガナ.Size = New System.Drawing.Size(281, 21)
        Me.lbl_フリガナ.TabIndex = 635
        Me.lbl_フリガナ.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_保険種別
        '
        Me.lbl_保険種別.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_保険種別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_保険種別.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_保険種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_保険種別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_保険種別.Location = New System.Drawing.Point(216, 232)
        Me.lbl_保険種別.Name = "lbl_保険種別"
        Me.lbl_保険種別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_保険種別.Size = New System.Drawing.Size(185, 26)
        Me.lbl_保険種別.TabIndex = 632
        Me.lbl_保険種別.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_施術種別
        '
        Me.lbl_施術種別.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_施術種別.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_施術種別.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_施術種別.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!)
        Me.lbl_施術種別.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_施術種別.Location = New System.Drawing.Point(421, 154)
        Me.lbl_施術種別.Name = "lbl_施術種別"
        Me.lbl_施術種別.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_施術種別.Size = New System.Drawing.Size(75, 26)
        Me.lbl_施術種別.TabIndex = 634
        Me.lbl_施術種別.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.SteelBlue
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(109, 232)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(106, 26)
        Me.Label5.TabIndex = 633
        Me.Label5.Text = "保険／公費"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Btn_患者コピー
        '
        Me.Btn_患者コピー.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Btn_患者コピー.ForeColor = System.Drawing.Color.DarkGreen
        Me.Btn_患者コピー.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Btn_患者コピー.Location = New System.Drawing.Point(436, 435)
        Me.Btn_患者コピー.Name = "Btn_患者コピー"
        Me.Btn_患者コピー.Size = New System.Drawing.Size(136, 55)
        Me.Btn_患者コピー.TabIndex = 3
        Me.Btn_患者コピー.Text = "コピー実行"
        Me.Btn_患者コピー.UseVisualStyleBackColor = True
        '
        'lbl_処理区分
        '
        Me.lbl_処理区分.BackColor = System.Drawing.Color.SeaGreen
        Me.lbl_処理区分.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_処理区分.Cursor = System.Windows.Forms.Cursors.Default
        Me.lbl_処理区分.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_処理区分.ForeColor = System.Drawing.Color.White
        Me.lbl_処理区分.Location = New System.Drawing.Point(109, 449)
        Me.lbl_処理区分.Name = "lbl_処理区分"
        Me.lbl_処理区分.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lbl_処理区分.Size = New System.Drawing.Size(106, 29)
        Me.lbl_処理区分.TabIndex = 638
        Me.lbl_処理区分.Text = "月度"
        Me.lbl_処理区分.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Cmb_月度
        '
        Me.Cmb_月度.BackColor = System.Drawing.SystemColors.Window
        Me.Cmb_月度.Cursor = System.Windows.Forms.Cursors.Default
        Me.Cmb_月度.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb_月度.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmb_月度.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Cmb_月度.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.Cmb_月度.Location = New System.Drawing.Point(216, 449)
        Me.Cmb_月度.Name = "Cmb_月度"
        Me.Cmb_月度.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Cmb_月度.Size = New System.Drawing.Size(207, 29)
        Me.Cmb_月度.TabIndex = 2
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(104, 112)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(81, 19)
        Me.Label36.TabIndex = 674
        Me.Label36.Text = "コピー元"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(81, 121)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(520, 167)
        Me.Label35.TabIndex = 673
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(81, 417)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(520, 138)
        Me.Label1.TabIndex = 675
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(104, 408)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(81, 19)
        Me.Label4.TabIndex = 676
        Me.Label4.Text = "コピー先"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(237, 305)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(141, 92)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 677
        Me.PictureBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label7.Location = New System.Drawing.Point(81, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(451, 16)
        Me.Label7.TabIndex = 679
        Me.Label7.Text = "当月の患者データを、別の月度データへコピー（新規追加）します。"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label8.Location = New System.Drawing.Point(104, 514)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(368, 28)
        Me.Label8.TabIndex = 681
        Me.Label8.Text = "更に先の月度を表示するには、目的の月度が表示されるまで" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "先の月度への切替を繰り返します（過去への切替も同様です）"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label9.Location = New System.Drawing.Point(104, 490)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(315, 16)
        Me.Label9.TabIndex = 680
        Me.Label9.Text = "現在の月から、前後６ヶ月分が表示されます。"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.SteelBlue
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(314, 154)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(106, 26)
        Me.Label3.TabIndex = 682
        Me.Label3.Text = "施術別"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        '患者コピー
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(884, 642)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.Btn_患者コピー)
        Me.Controls.Add(Me.lbl_処理区分)
        Me.Controls.Add(Me.Cmb_月度)
        Me.Controls.Add(Me.lbl_まる福)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lbl_患者名)
        Me.Controls.Add(Me.lbl_フリガナ)
        Me.Controls.Add(Me.lbl_保険種別)
        Me.Controls.Add(Me.lbl_施術種別)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_患者ID)
        Me.Controls.Add(Me.StatusBar)
        Me.Controls.Add(Me.Btn_検索)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.患者ID)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "患者コピー"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "患者コピー"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents Btn_検索 As Button
    Friend WithEvents ToolStrip見出 As ToolStrip
    Friend WithEvents ToolStripLabel1 As ToolStripLabel
    Friend WithEvents lbl_当月度 As ToolStripLabel
    Public WithEvents 患者ID As TextBox
    Public WithEvents StatusBar As StatusStrip
    Public WithEvents ToolStripStatusLabel As ToolStripStatusLabel
    Friend WithEvents lbl_施術者名 As ToolStripLabel
    Public WithEvents lbl_患者ID As Label
    Friend WithEvents Btn_ESC As ToolStripButton
    Friend WithEvents ToolStripSeparator1 As ToolStripSeparator
    Public WithEvents lbl_まる福 As Label
    Public WithEvents Label2 As Label
    Public WithEvents lbl_患者名 As Label
    Public WithEvents lbl_フリガナ As Label
    Public WithEvents lbl_保険種別 As Label
    Public WithEvents lbl_施術種別 As Label
    Public WithEvents Label5 As Label
    Friend WithEvents Btn_患者コピー As Button
    Public WithEvents lbl_処理区分 As Label
    Public WithEvents Cmb_月度 As ComboBox
    Public WithEvents Label36 As Label
    Public WithEvents Label35 As Label
    Public WithEvents Label1 As Label
    Public WithEvents Label4 As Label
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label9 As Label
    Public WithEvents Label3 As Label
End Class
