<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class M余白設定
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(M余白設定))
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_F12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.StatusBarLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox_レセプト = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_上余白0 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txt_左余白0 = New System.Windows.Forms.TextBox()
        Me.GroupBox_まる福 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txt_上余白1 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txt_左余白1 = New System.Windows.Forms.TextBox()
        Me.GroupBox_領収書 = New System.Windows.Forms.GroupBox()
        Me.RBtn_領収書A4 = New System.Windows.Forms.RadioButton()
        Me.RBtn_領収書A5 = New System.Windows.Forms.RadioButton()
        Me.GroupBox_印刷様式 = New System.Windows.Forms.GroupBox()
        Me.RBtn_標準様式 = New System.Windows.Forms.RadioButton()
        Me.RBtn_データ様式 = New System.Windows.Forms.RadioButton()
        Me.RBtn_施術様式 = New System.Windows.Forms.RadioButton()
        Me.GroupBox_レセプト様式 = New System.Windows.Forms.GroupBox()
        Me.RBtn_レセ旧様式 = New System.Windows.Forms.RadioButton()
        Me.RBtn_レセ新様式 = New System.Windows.Forms.RadioButton()
        Me.GroupBox_連続印刷順 = New System.Windows.Forms.GroupBox()
        Me.RBtn_連続フリガナ順 = New System.Windows.Forms.RadioButton()
        Me.RBtn_連続保険種別順 = New System.Windows.Forms.RadioButton()
        Me.GroupBox_申請欄 = New System.Windows.Forms.GroupBox()
        Me.RBtn_申請欄する = New System.Windows.Forms.RadioButton()
        Me.RBtn_申請欄しない = New System.Windows.Forms.RadioButton()
        Me.GroupBox_委任欄 = New System.Windows.Forms.GroupBox()
        Me.RBtn_委任欄する = New System.Windows.Forms.RadioButton()
        Me.RBtn_委任欄しない = New System.Windows.Forms.RadioButton()
        Me.GroupBox_施術欄 = New System.Windows.Forms.GroupBox()
        Me.RBtn_施術名する = New System.Windows.Forms.RadioButton()
        Me.RBtn_施術名しない = New System.Windows.Forms.RadioButton()
        Me.GroupBox_まる福申請欄 = New System.Windows.Forms.GroupBox()
        Me.RBtn_f申請欄する = New System.Windows.Forms.RadioButton()
        Me.RBtn_f申請欄しない = New System.Windows.Forms.RadioButton()
        Me.GroupBox_まる福委任欄 = New System.Windows.Forms.GroupBox()
        Me.RBtn_f委任欄する = New System.Windows.Forms.RadioButton()
        Me.RBtn_f委任欄しない = New System.Windows.Forms.RadioButton()
        Me.GroupBox_まる福施術欄 = New System.Windows.Forms.GroupBox()
        Me.RBtn_f施術名する = New System.Windows.Forms.RadioButton()
        Me.RBtn_f施術名しない = New System.Windows.Forms.RadioButton()
        Me.ToolStrip見出.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.GroupBox_レセプト.SuspendLayout()
        Me.GroupBox_まる福.SuspendLayout()
        Me.GroupBox_領収書.SuspendLayout()
        Me.GroupBox_印刷様式.SuspendLayout()
        Me.GroupBox_レセプト様式.SuspendLayout()
        Me.GroupBox_連続印刷順.SuspendLayout()
        Me.GroupBox_申請欄.SuspendLayout()
        Me.GroupBox_委任欄.SuspendLayout()
        Me.GroupBox_施術欄.SuspendLayout()
        Me.GroupBox_まる福申請欄.SuspendLayout()
        Me.GroupBox_まる福委任欄.SuspendLayout()
        Me.GroupBox_まる福施術欄.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator1, Me.Btn_F12, Me.ToolStripSeparator2})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(640, 40)
        Me.ToolStrip見出.TabIndex = 90
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(160, 37)
        Me.ToolStripLabel1.Text = "余 白 設 定"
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
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBarLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 458)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(640, 22)
        Me.StatusStrip.TabIndex = 91
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'StatusBarLabel
        '
        Me.StatusBarLabel.Name = "StatusBarLabel"
        Me.StatusBarLabel.Size = New System.Drawing.Size(0, 17)
        '
        'GroupBox_レセプト
        '
        Me.GroupBox_レセプト.Controls.Add(Me.txt_上余白0)
        Me.GroupBox_レセプト.Controls.Add(Me.Label1)
        Me.GroupBox_レセプト.Controls.Add(Me.txt_左余白0)
        Me.GroupBox_レセプト.Controls.Add(Me.Label2)
        Me.GroupBox_レセプト.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_レセプト.Location = New System.Drawing.Point(12, 52)
        Me.GroupBox_レセプト.Name = "GroupBox_レセプト"
        Me.GroupBox_レセプト.Size = New System.Drawing.Size(300, 64)
        Me.GroupBox_レセプト.TabIndex = 50
        Me.GroupBox_レセプト.TabStop = False
        Me.GroupBox_レセプト.Text = "レセプト 余白（cm）"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 101
        Me.Label1.Text = "上余白"
        '
        'txt_上余白0
        '
        Me.txt_上余白0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_上余白0.Location = New System.Drawing.Point(76, 25)
        Me.txt_上余白0.MaxLength = 5
        Me.txt_上余白0.Name = "txt_上余白0"
        Me.txt_上余白0.Size = New System.Drawing.Size(60, 23)
        Me.txt_上余白0.TabIndex = 0
        Me.txt_上余白0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(160, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "左余白"
        '
        'txt_左余白0
        '
        Me.txt_左余白0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_左余白0.Location = New System.Drawing.Point(224, 25)
        Me.txt_左余白0.MaxLength = 5
        Me.txt_左余白0.Name = "txt_左余白0"
        Me.txt_左余白0.Size = New System.Drawing.Size(60, 23)
        Me.txt_左余白0.TabIndex = 1
        Me.txt_左余白0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox_まる福
        '
        Me.GroupBox_まる福.Controls.Add(Me.txt_上余白1)
        Me.GroupBox_まる福.Controls.Add(Me.Label3)
        Me.GroupBox_まる福.Controls.Add(Me.txt_左余白1)
        Me.GroupBox_まる福.Controls.Add(Me.Label4)
        Me.GroupBox_まる福.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_まる福.Location = New System.Drawing.Point(12, 124)
        Me.GroupBox_まる福.Name = "GroupBox_まる福"
        Me.GroupBox_まる福.Size = New System.Drawing.Size(300, 64)
        Me.GroupBox_まる福.TabIndex = 51
        Me.GroupBox_まる福.TabStop = False
        Me.GroupBox_まる福.Text = "福祉医療 余白（cm）"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 29)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 16)
        Me.Label3.TabIndex = 103
        Me.Label3.Text = "上余白"
        '
        'txt_上余白1
        '
        Me.txt_上余白1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_上余白1.Location = New System.Drawing.Point(76, 25)
        Me.txt_上余白1.MaxLength = 5
        Me.txt_上余白1.Name = "txt_上余白1"
        Me.txt_上余白1.Size = New System.Drawing.Size(60, 23)
        Me.txt_上余白1.TabIndex = 2
        Me.txt_上余白1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(160, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(56, 16)
        Me.Label4.TabIndex = 104
        Me.Label4.Text = "左余白"
        '
        'txt_左余白1
        '
        Me.txt_左余白1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_左余白1.Location = New System.Drawing.Point(224, 25)
        Me.txt_左余白1.MaxLength = 5
        Me.txt_左余白1.Name = "txt_左余白1"
        Me.txt_左余白1.Size = New System.Drawing.Size(60, 23)
        Me.txt_左余白1.TabIndex = 3
        Me.txt_左余白1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'GroupBox_領収書
        '
        Me.GroupBox_領収書.Controls.Add(Me.RBtn_領収書A4)
        Me.GroupBox_領収書.Controls.Add(Me.RBtn_領収書A5)
        Me.GroupBox_領収書.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_領収書.Location = New System.Drawing.Point(12, 196)
        Me.GroupBox_領収書.Name = "GroupBox_領収書"
        Me.GroupBox_領収書.Size = New System.Drawing.Size(300, 56)
        Me.GroupBox_領収書.TabIndex = 52
        Me.GroupBox_領収書.TabStop = False
        Me.GroupBox_領収書.Text = "領収書 用紙サイズ"
        '
        'RBtn_領収書A4
        '
        Me.RBtn_領収書A4.AutoSize = True
        Me.RBtn_領収書A4.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_領収書A4.Name = "RBtn_領収書A4"
        Me.RBtn_領収書A4.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_領収書A4.TabIndex = 4
        Me.RBtn_領収書A4.TabStop = True
        Me.RBtn_領収書A4.Text = "Ａ４"
        Me.RBtn_領収書A4.UseVisualStyleBackColor = True
        '
        'RBtn_領収書A5
        '
        Me.RBtn_領収書A5.AutoSize = True
        Me.RBtn_領収書A5.Location = New System.Drawing.Point(160, 24)
        Me.RBtn_領収書A5.Name = "RBtn_領収書A5"
        Me.RBtn_領収書A5.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_領収書A5.TabIndex = 5
        Me.RBtn_領収書A5.TabStop = True
        Me.RBtn_領収書A5.Text = "Ａ５"
        Me.RBtn_領収書A5.UseVisualStyleBackColor = True
        '
        'GroupBox_印刷様式
        '
        Me.GroupBox_印刷様式.Controls.Add(Me.RBtn_標準様式)
        Me.GroupBox_印刷様式.Controls.Add(Me.RBtn_データ様式)
        Me.GroupBox_印刷様式.Controls.Add(Me.RBtn_施術様式)
        Me.GroupBox_印刷様式.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_印刷様式.Location = New System.Drawing.Point(12, 260)
        Me.GroupBox_印刷様式.Name = "GroupBox_印刷様式"
        Me.GroupBox_印刷様式.Size = New System.Drawing.Size(300, 56)
        Me.GroupBox_印刷様式.TabIndex = 53
        Me.GroupBox_印刷様式.TabStop = False
        Me.GroupBox_印刷様式.Text = "印刷様式"
        '
        'RBtn_標準様式
        '
        Me.RBtn_標準様式.AutoSize = True
        Me.RBtn_標準様式.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_標準様式.Name = "RBtn_標準様式"
        Me.RBtn_標準様式.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_標準様式.TabIndex = 6
        Me.RBtn_標準様式.TabStop = True
        Me.RBtn_標準様式.Text = "標準"
        Me.RBtn_標準様式.UseVisualStyleBackColor = True
        '
        'RBtn_データ様式
        '
        Me.RBtn_データ様式.AutoSize = True
        Me.RBtn_データ様式.Location = New System.Drawing.Point(112, 24)
        Me.RBtn_データ様式.Name = "RBtn_データ様式"
        Me.RBtn_データ様式.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_データ様式.TabIndex = 7
        Me.RBtn_データ様式.TabStop = True
        Me.RBtn_データ様式.Text = "データ"
        Me.RBtn_データ様式.UseVisualStyleBackColor = True
        '
        'RBtn_施術様式
        '
        Me.RBtn_施術様式.AutoSize = True
        Me.RBtn_施術様式.Location = New System.Drawing.Point(204, 24)
        Me.RBtn_施術様式.Name = "RBtn_施術様式"
        Me.RBtn_施術様式.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_施術様式.TabIndex = 8
        Me.RBtn_施術様式.TabStop = True
        Me.RBtn_施術様式.Text = "施術"
        Me.RBtn_施術様式.UseVisualStyleBackColor = True
        '
        'GroupBox_レセプト様式
        '
        Me.GroupBox_レセプト様式.Controls.Add(Me.RBtn_レセ旧様式)
        Me.GroupBox_レセプト様式.Controls.Add(Me.RBtn_レセ新様式)
        Me.GroupBox_レセプト様式.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_レセプト様式.Location = New System.Drawing.Point(12, 324)
        Me.GroupBox_レセプト様式.Name = "GroupBox_レセプト様式"
        Me.GroupBox_レセプト様式.Size = New System.Drawing.Size(300, 56)
        Me.GroupBox_レセプト様式.TabIndex = 54
        Me.GroupBox_レセプト様式.TabStop = False
        Me.GroupBox_レセプト様式.Text = "レセプト様式"
        '
        'RBtn_レセ旧様式
        '
        Me.RBtn_レセ旧様式.AutoSize = True
        Me.RBtn_レセ旧様式.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_レセ旧様式.Name = "RBtn_レセ旧様式"
        Me.RBtn_レセ旧様式.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_レセ旧様式.TabIndex = 9
        Me.RBtn_レセ旧様式.TabStop = True
        Me.RBtn_レセ旧様式.Text = "旧様式"
        Me.RBtn_レセ旧様式.UseVisualStyleBackColor = True
        '
        'RBtn_レセ新様式
        '
        Me.RBtn_レセ新様式.AutoSize = True
        Me.RBtn_レセ新様式.Location = New System.Drawing.Point(160, 24)
        Me.RBtn_レセ新様式.Name = "RBtn_レセ新様式"
        Me.RBtn_レセ新様式.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_レセ新様式.TabIndex = 10
        Me.RBtn_レセ新様式.TabStop = True
        Me.RBtn_レセ新様式.Text = "新様式"
        Me.RBtn_レセ新様式.UseVisualStyleBackColor = True
        '
        'GroupBox_連続印刷順
        '
        Me.GroupBox_連続印刷順.Controls.Add(Me.RBtn_連続フリガナ順)
        Me.GroupBox_連続印刷順.Controls.Add(Me.RBtn_連続保険種別順)
        Me.GroupBox_連続印刷順.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_連続印刷順.Location = New System.Drawing.Point(12, 388)
        Me.GroupBox_連続印刷順.Name = "GroupBox_連続印刷順"
        Me.GroupBox_連続印刷順.Size = New System.Drawing.Size(300, 56)
        Me.GroupBox_連続印刷順.TabIndex = 55
        Me.GroupBox_連続印刷順.TabStop = False
        Me.GroupBox_連続印刷順.Text = "連続印刷順"
        '
        'RBtn_連続フリガナ順
        '
        Me.RBtn_連続フリガナ順.AutoSize = True
        Me.RBtn_連続フリガナ順.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_連続フリガナ順.Name = "RBtn_連続フリガナ順"
        Me.RBtn_連続フリガナ順.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_連続フリガナ順.TabIndex = 11
        Me.RBtn_連続フリガナ順.TabStop = True
        Me.RBtn_連続フリガナ順.Text = "フリガナ順"
        Me.RBtn_連続フリガナ順.UseVisualStyleBackColor = True
        '
        'RBtn_連続保険種別順
        '
        Me.RBtn_連続保険種別順.AutoSize = True
        Me.RBtn_連続保険種別順.Location = New System.Drawing.Point(160, 24)
        Me.RBtn_連続保険種別順.Name = "RBtn_連続保険種別順"
        Me.RBtn_連続保険種別順.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_連続保険種別順.TabIndex = 12
        Me.RBtn_連続保険種別順.TabStop = True
        Me.RBtn_連続保険種別順.Text = "保険種別順"
        Me.RBtn_連続保険種別順.UseVisualStyleBackColor = True
        '
        'GroupBox_申請欄
        '
        Me.GroupBox_申請欄.Controls.Add(Me.RBtn_申請欄する)
        Me.GroupBox_申請欄.Controls.Add(Me.RBtn_申請欄しない)
        Me.GroupBox_申請欄.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_申請欄.Location = New System.Drawing.Point(328, 52)
        Me.GroupBox_申請欄.Name = "GroupBox_申請欄"
        Me.GroupBox_申請欄.Size = New System.Drawing.Size(300, 56)
        Me.GroupBox_申請欄.TabIndex = 56
        Me.GroupBox_申請欄.TabStop = False
        Me.GroupBox_申請欄.Text = "申請欄 氏名印字"
        '
        'RBtn_申請欄する
        '
        Me.RBtn_申請欄する.AutoSize = True
        Me.RBtn_申請欄する.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_申請欄する.Name = "RBtn_申請欄する"
        Me.RBtn_申請欄する.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_申請欄する.TabIndex = 13
        Me.RBtn_申請欄する.TabStop = True
        Me.RBtn_申請欄する.Text = "する"
        Me.RBtn_申請欄する.UseVisualStyleBackColor = True
        '
        'RBtn_申請欄しない
        '
        Me.RBtn_申請欄しない.AutoSize = True
        Me.RBtn_申請欄しない.Location = New System.Drawing.Point(160, 24)
        Me.RBtn_申請欄しない.Name = "RBtn_申請欄しない"
        Me.RBtn_申請欄しない.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_申請欄しない.TabIndex = 14
        Me.RBtn_申請欄しない.TabStop = True
        Me.RBtn_申請欄しない.Text = "しない"
        Me.RBtn_申請欄しない.UseVisualStyleBackColor = True
        '
        'GroupBox_委任欄
        '
        Me.GroupBox_委任欄.Controls.Add(Me.RBtn_委任欄する)
        Me.GroupBox_委任欄.Controls.Add(Me.RBtn_委任欄しない)
        Me.GroupBox_委任欄.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_委任欄.Location = New System.Drawing.Point(328, 116)
        Me.GroupBox_委任欄.Name = "GroupBox_委任欄"
        Me.GroupBox_委任欄.Size = New System.Drawing.Size(300, 56)
        Me.GroupBox_委任欄.TabIndex = 57
        Me.GroupBox_委任欄.TabStop = False
        Me.GroupBox_委任欄.Text = "委任欄 氏名印字"
        '
        'RBtn_委任欄する
        '
        Me.RBtn_委任欄する.AutoSize = True
        Me.RBtn_委任欄する.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_委任欄する.Name = "RBtn_委任欄する"
        Me.RBtn_委任欄する.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_委任欄する.TabIndex = 15
        Me.RBtn_委任欄する.TabStop = True
        Me.RBtn_委任欄する.Text = "する"
        Me.RBtn_委任欄する.UseVisualStyleBackColor = True
        '
        'RBtn_委任欄しない
        '
        Me.RBtn_委任欄しない.AutoSize = True
        Me.RBtn_委任欄しない.Location = New System.Drawing.Point(160, 24)
        Me.RBtn_委任欄しない.Name = "RBtn_委任欄しない"
        Me.RBtn_委任欄しない.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_委任欄しない.TabIndex = 16
        Me.RBtn_委任欄しない.TabStop = True
        Me.RBtn_委任欄しない.Text = "しない"
        Me.RBtn_委任欄しない.UseVisualStyleBackColor = True
        '
        'GroupBox_施術欄
        '
        Me.GroupBox_施術欄.Controls.Add(Me.RBtn_施術名する)
        Me.GroupBox_施術欄.Controls.Add(Me.RBtn_施術名しない)
        Me.GroupBox_施術欄.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_施術欄.Location = New System.Drawing.Point(328, 180)
        Me.GroupBox_施術欄.Name = "GroupBox_施術欄"
        Me.GroupBox_施術欄.Size = New System.Drawing.Size(300, 56)
        Me.GroupBox_施術欄.TabIndex = 58
        Me.GroupBox_施術欄.TabStop = False
        Me.GroupBox_施術欄.Text = "施術欄 氏名印字"
        '
        'RBtn_施術名する
        '
        Me.RBtn_施術名する.AutoSize = True
        Me.RBtn_施術名する.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_施術名する.Name = "RBtn_施術名する"
        Me.RBtn_施術名する.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_施術名する.TabIndex = 17
        Me.RBtn_施術名する.TabStop = True
        Me.RBtn_施術名する.Text = "する"
        Me.RBtn_施術名する.UseVisualStyleBackColor = True
        '
        'RBtn_施術名しない
        '
        Me.RBtn_施術名しない.AutoSize = True
        Me.RBtn_施術名しない.Location = New System.Drawing.Point(160, 24)
        Me.RBtn_施術名しない.Name = "RBtn_施術名しない"
        Me.RBtn_施術名しない.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_施術名しない.TabIndex = 18
        Me.RBtn_施術名しない.TabStop = True
        Me.RBtn_施術名しない.Text = "しない"
        Me.RBtn_施術名しない.UseVisualStyleBackColor = True
        '
        'GroupBox_まる福申請欄
        '
        Me.GroupBox_まる福申請欄.Controls.Add(Me.RBtn_f申請欄する)
        Me.GroupBox_まる福申請欄.Controls.Add(Me.RBtn_f申請欄しない)
        Me.GroupBox_まる福申請欄.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_まる福申請欄.Location = New System.Drawing.Point(328, 260)
        Me.GroupBox_まる福申請欄.Name = "GroupBox_まる福申請欄"
        Me.GroupBox_まる福申請欄.Size = New System.Drawing.Size(300, 56)
        Me.GroupBox_まる福申請欄.TabIndex = 59
        Me.GroupBox_まる福申請欄.TabStop = False
        Me.GroupBox_まる福申請欄.Text = "福祉医療 申請欄 氏名印字"
        '
        'RBtn_f申請欄する
        '
        Me.RBtn_f申請欄する.AutoSize = True
        Me.RBtn_f申請欄する.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_f申請欄する.Name = "RBtn_f申請欄する"
        Me.RBtn_f申請欄する.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_f申請欄する.TabIndex = 19
        Me.RBtn_f申請欄する.TabStop = True
        Me.RBtn_f申請欄する.Text = "する"
        Me.RBtn_f申請欄する.UseVisualStyleBackColor = True
        '
        'RBtn_f申請欄しない
        '
        Me.RBtn_f申請欄しない.AutoSize = True
        Me.RBtn_f申請欄しない.Location = New System.Drawing.Point(160, 24)
        Me.RBtn_f申請欄しない.Name = "RBtn_f申請欄しない"
        Me.RBtn_f申請欄しない.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_f申請欄しない.TabIndex = 20
        Me.RBtn_f申請欄しない.TabStop = True
        Me.RBtn_f申請欄しない.Text = "しない"
        Me.RBtn_f申請欄しない.UseVisualStyleBackColor = True
        '
        'GroupBox_まる福委任欄
        '
        Me.GroupBox_まる福委任欄.Controls.Add(Me.RBtn_f委任欄する)
        Me.GroupBox_まる福委任欄.Controls.Add(Me.RBtn_f委任欄しない)
        Me.GroupBox_まる福委任欄.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_まる福委任欄.Location = New System.Drawing.Point(328, 324)
        Me.GroupBox_まる福委任欄.Name = "GroupBox_まる福委任欄"
        Me.GroupBox_まる福委任欄.Size = New System.Drawing.Size(300, 56)
        Me.GroupBox_まる福委任欄.TabIndex = 60
        Me.GroupBox_まる福委任欄.TabStop = False
        Me.GroupBox_まる福委任欄.Text = "福祉医療 委任欄 氏名印字"
        '
        'RBtn_f委任欄する
        '
        Me.RBtn_f委任欄する.AutoSize = True
        Me.RBtn_f委任欄する.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_f委任欄する.Name = "RBtn_f委任欄する"
        Me.RBtn_f委任欄する.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_f委任欄する.TabIndex = 21
        Me.RBtn_f委任欄する.TabStop = True
        Me.RBtn_f委任欄する.Text = "する"
        Me.RBtn_f委任欄する.UseVisualStyleBackColor = True
        '
        'RBtn_f委任欄しない
        '
        Me.RBtn_f委任欄しない.AutoSize = True
        Me.RBtn_f委任欄しない.Location = New System.Drawing.Point(160, 24)
        Me.RBtn_f委任欄しない.Name = "RBtn_f委任欄しない"
        Me.RBtn_f委任欄しない.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_f委任欄しない.TabIndex = 22
        Me.RBtn_f委任欄しない.TabStop = True
        Me.RBtn_f委任欄しない.Text = "しない"
        Me.RBtn_f委任欄しない.UseVisualStyleBackColor = True
        '
        'GroupBox_まる福施術欄
        '
        Me.GroupBox_まる福施術欄.Controls.Add(Me.RBtn_f施術名する)
        Me.GroupBox_まる福施術欄.Controls.Add(Me.RBtn_f施術名しない)
        Me.GroupBox_まる福施術欄.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox_まる福施術欄.Location = New System.Drawing.Point(328, 388)
        Me.GroupBox_まる福施術欄.Name = "GroupBox_まる福施術欄"
        Me.GroupBox_まる福施術欄.Size = New System.Drawing.Size(300, 56)
        Me.GroupBox_まる福施術欄.TabIndex = 61
        Me.GroupBox_まる福施術欄.TabStop = False
        Me.GroupBox_まる福施術欄.Text = "福祉医療 施術欄 氏名印字"
        '
        'RBtn_f施術名する
        '
        Me.RBtn_f施術名する.AutoSize = True
        Me.RBtn_f施術名する.Location = New System.Drawing.Point(20, 24)
        Me.RBtn_f施術名する.Name = "RBtn_f施術名する"
        Me.RBtn_f施術名する.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_f施術名する.TabIndex = 23
        Me.RBtn_f施術名する.TabStop = True
        Me.RBtn_f施術名する.Text = "する"
        Me.RBtn_f施術名する.UseVisualStyleBackColor = True
        '
        'RBtn_f施術名しない
        '
        Me.RBtn_f施術名しない.AutoSize = True
        Me.RBtn_f施術名しない.Location = New System.Drawing.Point(160, 24)
        Me.RBtn_f施術名しない.Name = "RBtn_f施術名しない"
        Me.RBtn_f施術名しない.Size = New System.Drawing.Size(90, 20)
        Me.RBtn_f施術名しない.TabIndex = 24
        Me.RBtn_f施術名しない.TabStop = True
        Me.RBtn_f施術名しない.Text = "しない"
        Me.RBtn_f施術名しない.UseVisualStyleBackColor = True
        '
        'M余白設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.Controls.Add(Me.GroupBox_まる福施術欄)
        Me.Controls.Add(Me.GroupBox_まる福委任欄)
        Me.Controls.Add(Me.GroupBox_まる福申請欄)
        Me.Controls.Add(Me.GroupBox_施術欄)
        Me.Controls.Add(Me.GroupBox_委任欄)
        Me.Controls.Add(Me.GroupBox_申請欄)
        Me.Controls.Add(Me.GroupBox_連続印刷順)
        Me.Controls.Add(Me.GroupBox_レセプト様式)
        Me.Controls.Add(Me.GroupBox_印刷様式)
        Me.Controls.Add(Me.GroupBox_領収書)
        Me.Controls.Add(Me.GroupBox_まる福)
        Me.Controls.Add(Me.GroupBox_レセプト)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "M余白設定"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "余白設定"
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.GroupBox_レセプト.ResumeLayout(False)
        Me.GroupBox_レセプト.PerformLayout()
        Me.GroupBox_まる福.ResumeLayout(False)
        Me.GroupBox_まる福.PerformLayout()
        Me.GroupBox_領収書.ResumeLayout(False)
        Me.GroupBox_領収書.PerformLayout()
        Me.GroupBox_印刷様式.ResumeLayout(False)
        Me.GroupBox_印刷様式.PerformLayout()
        Me.GroupBox_レセプト様式.ResumeLayout(False)
        Me.GroupBox_レセプト様式.PerformLayout()
        Me.GroupBox_連続印刷順.ResumeLayout(False)
        Me.GroupBox_連続印刷順.PerformLayout()
        Me.GroupBox_申請欄.ResumeLayout(False)
        Me.GroupBox_申請欄.PerformLayout()
        Me.GroupBox_委任欄.ResumeLayout(False)
        Me.GroupBox_委任欄.PerformLayout()
        Me.GroupBox_施術欄.ResumeLayout(False)
        Me.GroupBox_施術欄.PerformLayout()
        Me.GroupBox_まる福申請欄.ResumeLayout(False)
        Me.GroupBox_まる福申請欄.PerformLayout()
        Me.GroupBox_まる福委任欄.ResumeLayout(False)
        Me.GroupBox_まる福委任欄.PerformLayout()
        Me.GroupBox_まる福施術欄.ResumeLayout(False)
        Me.GroupBox_まる福施術欄.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip見出 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Btn_ESC As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Btn_F12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusBarLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents GroupBox_レセプト As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_上余白0 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txt_左余白0 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_まる福 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txt_上余白1 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txt_左余白1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox_領収書 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_領収書A4 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_領収書A5 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_印刷様式 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_標準様式 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_データ様式 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_施術様式 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_レセプト様式 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_レセ旧様式 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_レセ新様式 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_連続印刷順 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_連続フリガナ順 As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_連続保険種別順 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_申請欄 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_申請欄する As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_申請欄しない As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_委任欄 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_委任欄する As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_委任欄しない As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_施術欄 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_施術名する As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_施術名しない As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_まる福申請欄 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_f申請欄する As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_f申請欄しない As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_まる福委任欄 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_f委任欄する As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_f委任欄しない As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox_まる福施術欄 As System.Windows.Forms.GroupBox
    Friend WithEvents RBtn_f施術名する As System.Windows.Forms.RadioButton
    Friend WithEvents RBtn_f施術名しない As System.Windows.Forms.RadioButton
End Class
