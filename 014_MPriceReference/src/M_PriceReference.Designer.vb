Partial Class M料金参照
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    'Form は、コンポーネント一覧に後処理を実行するために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer


    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(M料金参照))
        Me.StatusStrip = New System.Windows.Forms.StatusStrip()
        Me.StatusBarLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip見出 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.Btn_ESC = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.Btn_F12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.lbl_当月度 = New System.Windows.Forms.ToolStripLabel()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.Tab_鍼灸 = New System.Windows.Forms.TabPage()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.txt_H労施術12 = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.txt_H労施術5 = New System.Windows.Forms.TextBox()
        Me.txt_H労施術4 = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.txt_H労施術3 = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.txt_H労施術2 = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txt_H労施術1 = New System.Windows.Forms.TextBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.txt_H労施術10 = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txt_H労施術9 = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txt_H労施術8 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txt_H労施術7 = New System.Windows.Forms.TextBox()
        Me.txt_H施術0 = New System.Windows.Forms.TextBox()
        Me.txt_H労施術6 = New System.Windows.Forms.TextBox()
        Me.txt_H施術11 = New System.Windows.Forms.TextBox()
        Me.txt_H労施術11 = New System.Windows.Forms.TextBox()
        Me.txt_H施術6 = New System.Windows.Forms.TextBox()
        Me.txt_H労施術0 = New System.Windows.Forms.TextBox()
        Me.txt_H施術7 = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txt_H施術8 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.txt_H施術9 = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txt_H施術10 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.txt_H施術1 = New System.Windows.Forms.TextBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txt_H施術2 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.txt_H施術3 = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txt_H施術4 = New System.Windows.Forms.TextBox()
        Me.txt_H施術5 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.txt_H施術12 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Tab_マッサージ = New System.Windows.Forms.TabPage()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.txt_M労施術26 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txt_M施術5 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.txt_M労施術27 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術32 = New System.Windows.Forms.TextBox()
        Me.txt_M施術4 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txt_M労施術28 = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txt_M施術3 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術30 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術29 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術31 = New System.Windows.Forms.TextBox()
        Me.txt_M施術2 = New System.Windows.Forms.TextBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txt_M労施術0 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txt_M施術1 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txt_M施術32 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txt_M施術30 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txt_M施術10 = New System.Windows.Forms.TextBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txt_M施術9 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術21 = New System.Windows.Forms.TextBox()
        Me.txt_M施術8 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術22 = New System.Windows.Forms.TextBox()
        Me.txt_M施術7 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術23 = New System.Windows.Forms.TextBox()
        Me.txt_M施術6 = New System.Windows.Forms.TextBox()
        Me.txt_M施術31 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術24 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txt_M労施術25 = New System.Windows.Forms.TextBox()
        Me.txt_M施術15 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txt_M施術14 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術16 = New System.Windows.Forms.TextBox()
        Me.txt_M施術13 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術17 = New System.Windows.Forms.TextBox()
        Me.txt_M施術12 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術18 = New System.Windows.Forms.TextBox()
        Me.txt_M施術11 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術19 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txt_M労施術20 = New System.Windows.Forms.TextBox()
        Me.txt_M施術20 = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txt_M施術19 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術11 = New System.Windows.Forms.TextBox()
        Me.txt_M施術18 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術12 = New System.Windows.Forms.TextBox()
        Me.txt_M施術17 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術13 = New System.Windows.Forms.TextBox()
        Me.txt_M施術16 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術14 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txt_M労施術15 = New System.Windows.Forms.TextBox()
        Me.txt_M施術25 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txt_M施術24 = New System.Windows.Forms.TextBox()
        Me.txt_M施術23 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術6 = New System.Windows.Forms.TextBox()
        Me.txt_M施術22 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術7 = New System.Windows.Forms.TextBox()
        Me.txt_M施術21 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術8 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.txt_M労施術9 = New System.Windows.Forms.TextBox()
        Me.txt_M施術0 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術10 = New System.Windows.Forms.TextBox()
        Me.txt_M施術29 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txt_M施術28 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.txt_M施術27 = New System.Windows.Forms.TextBox()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.txt_M施術26 = New System.Windows.Forms.TextBox()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.txt_M労施術5 = New System.Windows.Forms.TextBox()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.txt_M労施術4 = New System.Windows.Forms.TextBox()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.txt_M労施術3 = New System.Windows.Forms.TextBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txt_M労施術2 = New System.Windows.Forms.TextBox()
        Me.txt_M労施術1 = New System.Windows.Forms.TextBox()
        Me.Tab_往療 = New System.Windows.Forms.TabPage()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txt_労往療2 = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.txt_往療2 = New System.Windows.Forms.TextBox()
        Me.txt_労往療1 = New System.Windows.Forms.TextBox()
        Me.txt_労往療0 = New System.Windows.Forms.TextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.txt_往療1 = New System.Windows.Forms.TextBox()
        Me.txt_往療0 = New System.Windows.Forms.TextBox()
        Me.lbl_労開始1 = New System.Windows.Forms.Label()
        Me.lbl_労開始0 = New System.Windows.Forms.Label()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.lbl_労終了1 = New System.Windows.Forms.Label()
        Me.lbl_労終了0 = New System.Windows.Forms.Label()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.lbl_開始1 = New System.Windows.Forms.Label()
        Me.lbl_開始0 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.lbl_終了1 = New System.Windows.Forms.Label()
        Me.lbl_終了0 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.comb_端数日 = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.comb_端数月 = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txt_交付料 = New System.Windows.Forms.TextBox()
        Me.StatusStrip.SuspendLayout()
        Me.ToolStrip見出.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.Tab_鍼灸.SuspendLayout()
        Me.Tab_マッサージ.SuspendLayout()
        Me.Tab_往療.SuspendLayout()
        Me.SuspendLayout()
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusBarLabel})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 548)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(1129, 23)
        Me.StatusStrip.TabIndex = 54
        Me.StatusStrip.Text = "StatusStrip1"
        '
        'StatusBarLabel
        '
        Me.StatusBarLabel.Font = New System.Drawing.Font("メイリオ", 9.0!)
        Me.StatusBarLabel.Name = "StatusBarLabel"
        Me.StatusBarLabel.Size = New System.Drawing.Size(116, 18)
        Me.StatusBarLabel.Text = "料金参照　起動中..."
        '
        'ToolStrip見出
        '
        Me.ToolStrip見出.AutoSize = False
        Me.ToolStrip見出.BackColor = System.Drawing.Color.SteelBlue
        Me.ToolStrip見出.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripLabel1, Me.Btn_ESC, Me.ToolStripSeparator2, Me.Btn_F12, Me.ToolStripSeparator1, Me.lbl_当月度})
        Me.ToolStrip見出.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip見出.Name = "ToolStrip見出"
        Me.ToolStrip見出.Size = New System.Drawing.Size(1129, 40)
        Me.ToolStrip見出.TabIndex = 4
        Me.ToolStrip見出.Text = "ToolStrip1"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 21.0!, System.Drawing.FontStyle.Bold)
        Me.ToolStripLabel1.ForeColor = System.Drawing.Color.White
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(128, 37)
        Me.ToolStripLabel1.Text = "料金参照"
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 40)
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 40)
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
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.Tab_鍼灸)
        Me.TabControl.Controls.Add(Me.Tab_マッサージ)
        Me.TabControl.Controls.Add(Me.Tab_往療)
        Me.TabControl.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!)
        Me.TabControl.Location = New System.Drawing.Point(25, 65)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(815, 462)
        Me.TabControl.TabIndex = 0
        '
        'Tab_鍼灸
        '
        Me.Tab_鍼灸.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_鍼灸.Controls.Add(Me.Label44)
        Me.Tab_鍼灸.Controls.Add(Me.Label36)
        Me.Tab_鍼灸.Controls.Add(Me.Label46)
        Me.Tab_鍼灸.Controls.Add(Me.Label40)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術12)
        Me.Tab_鍼灸.Controls.Add(Me.Label38)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術5)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術4)
        Me.Tab_鍼灸.Controls.Add(Me.Label39)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術3)
        Me.Tab_鍼灸.Controls.Add(Me.Label42)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術2)
        Me.Tab_鍼灸.Controls.Add(Me.Label41)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術1)
        Me.Tab_鍼灸.Controls.Add(Me.Label37)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術10)
        Me.Tab_鍼灸.Controls.Add(Me.Label35)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術9)
        Me.Tab_鍼灸.Controls.Add(Me.Label31)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術8)
        Me.Tab_鍼灸.Controls.Add(Me.Label16)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術7)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術0)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術6)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術11)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術11)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術6)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H労施術0)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術7)
        Me.Tab_鍼灸.Controls.Add(Me.Label47)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術8)
        Me.Tab_鍼灸.Controls.Add(Me.Label48)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術9)
        Me.Tab_鍼灸.Controls.Add(Me.Label49)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術10)
        Me.Tab_鍼灸.Controls.Add(Me.Label50)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術1)
        Me.Tab_鍼灸.Controls.Add(Me.Label51)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術2)
        Me.Tab_鍼灸.Controls.Add(Me.Label52)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術3)
        Me.Tab_鍼灸.Controls.Add(Me.Label55)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術4)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術5)
        Me.Tab_鍼灸.Controls.Add(Me.Label58)
        Me.Tab_鍼灸.Controls.Add(Me.txt_H施術12)
        Me.Tab_鍼灸.Controls.Add(Me.Label66)
        Me.Tab_鍼灸.Controls.Add(Me.Label45)
        Me.Tab_鍼灸.Controls.Add(Me.Label81)
        Me.Tab_鍼灸.Controls.Add(Me.Label43)
        Me.Tab_鍼灸.Location = New System.Drawing.Point(4, 26)
        Me.Tab_鍼灸.Name = "Tab_鍼灸"
        Me.Tab_鍼灸.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_鍼灸.Size = New System.Drawing.Size(807, 432)
        Me.Tab_鍼灸.TabIndex = 1
        Me.Tab_鍼灸.Text = "鍼灸"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label44.Location = New System.Drawing.Point(698, 315)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(23, 15)
        Me.Label44.TabIndex = 566
        Me.Label44.Text = "12"
        Me.Label44.Visible = False
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(25, 25)
        Me.Label36.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(50, 53)
        Me.Label36.TabIndex = 389
        Me.Label36.Text = "施術"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label36.UseCompatibleTextRendering = True
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Purple
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(478, 304)
        Me.Label46.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(148, 26)
        Me.Label46.TabIndex = 565
        Me.Label46.Text = "（加算）電療料"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label46.UseCompatibleTextRendering = True
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.Color.White
        Me.Label40.Location = New System.Drawing.Point(25, 105)
        Me.Label40.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(50, 25)
        Me.Label40.TabIndex = 392
        Me.Label40.Text = "２術"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label40.UseCompatibleTextRendering = True
        '
        'txt_H労施術12
        '
        Me.txt_H労施術12.AcceptsReturn = True
        Me.txt_H労施術12.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H労施術12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H労施術12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H労施術12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H労施術12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術12.Location = New System.Drawing.Point(627, 304)
        Me.txt_H労施術12.MaxLength = 5
        Me.txt_H労施術12.Name = "txt_H労施術12"
        Me.txt_H労施術12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H労施術12.Size = New System.Drawing.Size(66, 26)
        Me.txt_H労施術12.TabIndex = 564
        Me.txt_H労施術12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.White
        Me.Label38.Location = New System.Drawing.Point(25, 79)
        Me.Label38.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(50, 25)
        Me.Label38.TabIndex = 390
        Me.Label38.Text = "１術"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label38.UseCompatibleTextRendering = True
        '
        'txt_H労施術5
        '
        Me.txt_H労施術5.AcceptsReturn = True
        Me.txt_H労施術5.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H労施術5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H労施術5.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H労施術5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H労施術5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術5.Location = New System.Drawing.Point(401, 279)
        Me.txt_H労施術5.MaxLength = 5
        Me.txt_H労施術5.Name = "txt_H労施術5"
        Me.txt_H労施術5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H労施術5.Size = New System.Drawing.Size(66, 26)
        Me.txt_H労施術5.TabIndex = 550
        Me.txt_H労施術5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H労施術4
        '
        Me.txt_H労施術4.AcceptsReturn = True
        Me.txt_H労施術4.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H労施術4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H労施術4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H労施術4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H労施術4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術4.Location = New System.Drawing.Point(336, 279)
        Me.txt_H労施術4.MaxLength = 5
        Me.txt_H労施術4.Name = "txt_H労施術4"
        Me.txt_H労施術4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H労施術4.Size = New System.Drawing.Size(66, 26)
        Me.txt_H労施術4.TabIndex = 549
        Me.txt_H労施術4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.White
        Me.Label39.Location = New System.Drawing.Point(76, 25)
        Me.Label39.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(390, 27)
        Me.Label39.TabIndex = 506
        Me.Label39.Text = "通　　　常"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label39.UseCompatibleTextRendering = True
        '
        'txt_H労施術3
        '
        Me.txt_H労施術3.AcceptsReturn = True
        Me.txt_H労施術3.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H労施術3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H労施術3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H労施術3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H労施術3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術3.Location = New System.Drawing.Point(271, 279)
        Me.txt_H労施術3.MaxLength = 5
        Me.txt_H労施術3.Name = "txt_H労施術3"
        Me.txt_H労施術3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H労施術3.Size = New System.Drawing.Size(66, 26)
        Me.txt_H労施術3.TabIndex = 548
        Me.txt_H労施術3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.White
        Me.Label42.Location = New System.Drawing.Point(401, 53)
        Me.Label42.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 25)
        Me.Label42.TabIndex = 512
        Me.Label42.Text = "訪問４"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label42.UseCompatibleTextRendering = True
        '
        'txt_H労施術2
        '
        Me.txt_H労施術2.AcceptsReturn = True
        Me.txt_H労施術2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H労施術2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H労施術2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H労施術2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H労施術2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術2.Location = New System.Drawing.Point(206, 279)
        Me.txt_H労施術2.MaxLength = 5
        Me.txt_H労施術2.Name = "txt_H労施術2"
        Me.txt_H労施術2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H労施術2.Size = New System.Drawing.Size(66, 26)
        Me.txt_H労施術2.TabIndex = 547
        Me.txt_H労施術2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.White
        Me.Label41.Location = New System.Drawing.Point(336, 53)
        Me.Label41.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(64, 25)
        Me.Label41.TabIndex = 511
        Me.Label41.Text = "訪問３"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label41.UseCompatibleTextRendering = True
        '
        'txt_H労施術1
        '
        Me.txt_H労施術1.AcceptsReturn = True
        Me.txt_H労施術1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H労施術1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H労施術1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H労施術1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H労施術1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術1.Location = New System.Drawing.Point(141, 279)
        Me.txt_H労施術1.MaxLength = 5
        Me.txt_H労施術1.Name = "txt_H労施術1"
        Me.txt_H労施術1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H労施術1.Size = New System.Drawing.Size(66, 26)
        Me.txt_H労施術1.TabIndex = 546
        Me.txt_H労施術1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(271, 53)
        Me.Label37.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(64, 25)
        Me.Label37.TabIndex = 510
        Me.Label37.Text = "訪問２"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label37.UseCompatibleTextRendering = True
        '
        'txt_H労施術10
        '
        Me.txt_H労施術10.AcceptsReturn = True
        Me.txt_H労施術10.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H労施術10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H労施術10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H労施術10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H労施術10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術10.Location = New System.Drawing.Point(336, 304)
        Me.txt_H労施術10.MaxLength = 5
        Me.txt_H労施術10.Name = "txt_H労施術10"
        Me.txt_H労施術10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H労施術10.Size = New System.Drawing.Size(66, 26)
        Me.txt_H労施術10.TabIndex = 555
        Me.txt_H労施術10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(206, 53)
        Me.Label35.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(64, 25)
        Me.Label35.TabIndex = 509
        Me.Label35.Text = "訪問１"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label35.UseCompatibleTextRendering = True
        '
        'txt_H労施術9
        '
        Me.txt_H労施術9.AcceptsReturn = True
        Me.txt_H労施術9.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H労施術9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H労施術9.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H労施術9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H労施術9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術9.Location = New System.Drawing.Point(271, 304)
        Me.txt_H労施術9.MaxLength = 5
        Me.txt_H労施術9.Name = "txt_H労施術9"
        Me.txt_H労施術9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H労施術9.Size = New System.Drawing.Size(66, 26)
        Me.txt_H労施術9.TabIndex = 554
        Me.txt_H労施術9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(141, 53)
        Me.Label31.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(64, 25)
        Me.Label31.TabIndex = 508
        Me.Label31.Text = "通所"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label31.UseCompatibleTextRendering = True
        '
        'txt_H労施術8
        '
        Me.txt_H労施術8.AcceptsReturn = True
        Me.txt_H労施術8.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H労施術8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H労施術8.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H労施術8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H労施術8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術8.Location = New System.Drawing.Point(206, 304)
        Me.txt_H労施術8.MaxLength = 5
        Me.txt_H労施術8.Name = "txt_H労施術8"
        Me.txt_H労施術8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H労施術8.Size = New System.Drawing.Size(66, 26)
        Me.txt_H労施術8.TabIndex = 553
        Me.txt_H労施術8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(76, 53)
        Me.Label16.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(64, 25)
        Me.Label16.TabIndex = 507
        Me.Label16.Text = "初回"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.UseCompatibleTextRendering = True
        '
        'txt_H労施術7
        '
        Me.txt_H労施術7.AcceptsReturn = True
        Me.txt_H労施術7.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H労施術7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H労施術7.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H労施術7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H労施術7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術7.Location = New System.Drawing.Point(141, 304)
        Me.txt_H労施術7.MaxLength = 5
        Me.txt_H労施術7.Name = "txt_H労施術7"
        Me.txt_H労施術7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H労施術7.Size = New System.Drawing.Size(66, 26)
        Me.txt_H労施術7.TabIndex = 552
        Me.txt_H労施術7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術0
        '
        Me.txt_H施術0.AcceptsReturn = True
        Me.txt_H施術0.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H施術0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H施術0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H施術0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H施術0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術0.Location = New System.Drawing.Point(76, 79)
        Me.txt_H施術0.MaxLength = 5
        Me.txt_H施術0.Name = "txt_H施術0"
        Me.txt_H施術0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H施術0.Size = New System.Drawing.Size(66, 26)
        Me.txt_H施術0.TabIndex = 0
        Me.txt_H施術0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H労施術6
        '
        Me.txt_H労施術6.AcceptsReturn = True
        Me.txt_H労施術6.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H労施術6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H労施術6.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H労施術6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H労施術6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術6.Location = New System.Drawing.Point(76, 304)
        Me.txt_H労施術6.MaxLength = 5
        Me.txt_H労施術6.Name = "txt_H労施術6"
        Me.txt_H労施術6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H労施術6.Size = New System.Drawing.Size(66, 26)
        Me.txt_H労施術6.TabIndex = 551
        Me.txt_H労施術6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術11
        '
        Me.txt_H施術11.AcceptsReturn = True
        Me.txt_H施術11.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H施術11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H施術11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H施術11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H施術11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術11.Location = New System.Drawing.Point(401, 104)
        Me.txt_H施術11.MaxLength = 5
        Me.txt_H施術11.Name = "txt_H施術11"
        Me.txt_H施術11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H施術11.Size = New System.Drawing.Size(66, 26)
        Me.txt_H施術11.TabIndex = 523
        Me.txt_H施術11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H労施術11
        '
        Me.txt_H労施術11.AcceptsReturn = True
        Me.txt_H労施術11.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H労施術11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H労施術11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H労施術11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H労施術11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術11.Location = New System.Drawing.Point(401, 304)
        Me.txt_H労施術11.MaxLength = 5
        Me.txt_H労施術11.Name = "txt_H労施術11"
        Me.txt_H労施術11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H労施術11.Size = New System.Drawing.Size(66, 26)
        Me.txt_H労施術11.TabIndex = 556
        Me.txt_H労施術11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術6
        '
        Me.txt_H施術6.AcceptsReturn = True
        Me.txt_H施術6.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H施術6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H施術6.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H施術6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H施術6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術6.Location = New System.Drawing.Point(76, 104)
        Me.txt_H施術6.MaxLength = 5
        Me.txt_H施術6.Name = "txt_H施術6"
        Me.txt_H施術6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H施術6.Size = New System.Drawing.Size(66, 26)
        Me.txt_H施術6.TabIndex = 1
        Me.txt_H施術6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H労施術0
        '
        Me.txt_H労施術0.AcceptsReturn = True
        Me.txt_H労施術0.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H労施術0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H労施術0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H労施術0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H労施術0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H労施術0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H労施術0.Location = New System.Drawing.Point(76, 279)
        Me.txt_H労施術0.MaxLength = 5
        Me.txt_H労施術0.Name = "txt_H労施術0"
        Me.txt_H労施術0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H労施術0.Size = New System.Drawing.Size(66, 26)
        Me.txt_H労施術0.TabIndex = 563
        Me.txt_H労施術0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術7
        '
        Me.txt_H施術7.AcceptsReturn = True
        Me.txt_H施術7.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H施術7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H施術7.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H施術7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H施術7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術7.Location = New System.Drawing.Point(141, 104)
        Me.txt_H施術7.MaxLength = 5
        Me.txt_H施術7.Name = "txt_H施術7"
        Me.txt_H施術7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H施術7.Size = New System.Drawing.Size(66, 26)
        Me.txt_H施術7.TabIndex = 519
        Me.txt_H施術7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Purple
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.White
        Me.Label47.Location = New System.Drawing.Point(76, 253)
        Me.Label47.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(64, 25)
        Me.Label47.TabIndex = 540
        Me.Label47.Text = "初回"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label47.UseCompatibleTextRendering = True
        '
        'txt_H施術8
        '
        Me.txt_H施術8.AcceptsReturn = True
        Me.txt_H施術8.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H施術8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H施術8.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H施術8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H施術8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術8.Location = New System.Drawing.Point(206, 104)
        Me.txt_H施術8.MaxLength = 5
        Me.txt_H施術8.Name = "txt_H施術8"
        Me.txt_H施術8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H施術8.Size = New System.Drawing.Size(66, 26)
        Me.txt_H施術8.TabIndex = 520
        Me.txt_H施術8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Purple
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.ForeColor = System.Drawing.Color.White
        Me.Label48.Location = New System.Drawing.Point(141, 253)
        Me.Label48.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(64, 25)
        Me.Label48.TabIndex = 541
        Me.Label48.Text = "通所"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label48.UseCompatibleTextRendering = True
        '
        'txt_H施術9
        '
        Me.txt_H施術9.AcceptsReturn = True
        Me.txt_H施術9.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H施術9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H施術9.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H施術9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H施術9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術9.Location = New System.Drawing.Point(271, 104)
        Me.txt_H施術9.MaxLength = 5
        Me.txt_H施術9.Name = "txt_H施術9"
        Me.txt_H施術9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H施術9.Size = New System.Drawing.Size(66, 26)
        Me.txt_H施術9.TabIndex = 521
        Me.txt_H施術9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Purple
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.White
        Me.Label49.Location = New System.Drawing.Point(206, 253)
        Me.Label49.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(64, 25)
        Me.Label49.TabIndex = 542
        Me.Label49.Text = "訪問１"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label49.UseCompatibleTextRendering = True
        '
        'txt_H施術10
        '
        Me.txt_H施術10.AcceptsReturn = True
        Me.txt_H施術10.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H施術10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H施術10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H施術10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H施術10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術10.Location = New System.Drawing.Point(336, 104)
        Me.txt_H施術10.MaxLength = 5
        Me.txt_H施術10.Name = "txt_H施術10"
        Me.txt_H施術10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H施術10.Size = New System.Drawing.Size(66, 26)
        Me.txt_H施術10.TabIndex = 522
        Me.txt_H施術10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Purple
        Me.Label50.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label50.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.White
        Me.Label50.Location = New System.Drawing.Point(271, 253)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub

    Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
    Friend WithEvents StatusBarLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStrip見出 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents Btn_ESC As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Btn_F12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents lbl_当月度 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents Tab_鍼灸 As System.Windows.Forms.TabPage
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents txt_H労施術12 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txt_H労施術5 As System.Windows.Forms.TextBox
    Friend WithEvents txt_H労施術4 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents txt_H労施術3 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents txt_H労施術2 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txt_H労施術1 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txt_H労施術10 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txt_H労施術9 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents txt_H労施術8 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txt_H労施術7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_H施術0 As System.Windows.Forms.TextBox
    Friend WithEvents txt_H労施術6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_H施術11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_H労施術11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_H施術6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_H労施術0 As System.Windows.Forms.TextBox
    Friend WithEvents txt_H施術7 As System.Windows.Forms.TextBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txt_H施術8 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents txt_H施術9 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txt_H施術10 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents txt_H施術1 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents txt_H施術2 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents txt_H施術3 As System.Windows.Forms.TextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txt_H施術4 As System.Windows.Forms.TextBox
    Friend WithEvents txt_H施術5 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents txt_H施術12 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Tab_マッサージ As System.Windows.Forms.TabPage
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents txt_M労施術26 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txt_M施術5 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents txt_M労施術27 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術32 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術4 As System.Windows.Forms.TextBox
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents txt_M労施術28 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txt_M施術3 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術30 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術29 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術31 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術2 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txt_M労施術0 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txt_M施術1 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txt_M施術32 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txt_M施術30 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txt_M施術10 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents txt_M施術9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術21 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術8 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術22 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術23 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術31 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術24 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txt_M労施術25 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術15 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents txt_M施術14 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術16 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術13 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術17 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術12 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術18 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術19 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txt_M労施術20 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術20 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents txt_M施術19 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術11 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術18 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術12 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術17 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術13 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術16 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術14 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txt_M労施術15 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術25 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents txt_M施術24 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術23 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術6 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術22 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術7 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術21 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術8 As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txt_M労施術9 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術0 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術10 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M施術29 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents txt_M施術28 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents txt_M施術27 As System.Windows.Forms.TextBox
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents txt_M施術26 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents txt_M労施術5 As System.Windows.Forms.TextBox
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents txt_M労施術4 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents txt_M労施術3 As System.Windows.Forms.TextBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents txt_M労施術2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_M労施術1 As System.Windows.Forms.TextBox
    Friend WithEvents Tab_往療 As System.Windows.Forms.TabPage
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txt_労往療2 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents txt_往療2 As System.Windows.Forms.TextBox
    Friend WithEvents txt_労往療1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_労往療0 As System.Windows.Forms.TextBox
    Friend WithEvents Label139 As System.Windows.Forms.Label
    Friend WithEvents txt_往療1 As System.Windows.Forms.TextBox
    Friend WithEvents txt_往療0 As System.Windows.Forms.TextBox
    Friend WithEvents lbl_労開始1 As System.Windows.Forms.Label
    Friend WithEvents lbl_労開始0 As System.Windows.Forms.Label
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents lbl_労終了1 As System.Windows.Forms.Label
    Friend WithEvents lbl_労終了0 As System.Windows.Forms.Label
    Friend WithEvents Label161 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents lbl_開始1 As System.Windows.Forms.Label
    Friend WithEvents lbl_開始0 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents lbl_終了1 As System.Windows.Forms.Label
    Friend WithEvents lbl_終了0 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents comb_端数日 As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents comb_端数月 As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txt_交付料 As System.Windows.Forms.TextBox

#End Region

End Class
