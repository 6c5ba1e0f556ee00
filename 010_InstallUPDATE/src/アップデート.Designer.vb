<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class アップデート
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
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(アップデート))
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.StatusStrip = New System.Windows.Forms.StatusStrip()
    Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel()
    Me.Btn_中断 = New System.Windows.Forms.Button()
    Me.PictureBox1 = New System.Windows.Forms.PictureBox()
    Me.Btn_開始 = New System.Windows.Forms.Button()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label6 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.StatusStrip.SuspendLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.SuspendLayout()
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.BackColor = System.Drawing.Color.White
    Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label2.ForeColor = System.Drawing.Color.Black
    Me.Label2.Location = New System.Drawing.Point(194, 25)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(280, 18)
    Me.Label2.TabIndex = 1
    Me.Label2.Text = "鍼フォニー【長野県】　アップデート"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label3.ForeColor = System.Drawing.Color.Black
    Me.Label3.Location = New System.Drawing.Point(194, 64)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(292, 15)
    Me.Label3.TabIndex = 3
    Me.Label3.Text = "鍼フォニー システムを、最新版へ更新します。"
    '
    'Label4
    '
    Me.Label4.AutoSize = True
    Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label4.ForeColor = System.Drawing.Color.Black
    Me.Label4.Location = New System.Drawing.Point(194, 85)
    Me.Label4.Name = "Label4"
    Me.Label4.Size = New System.Drawing.Size(266, 15)
    Me.Label4.TabIndex = 4
    Me.Label4.Text = "アップデート開始ボタンを選択して下さい。"
    '
    'StatusStrip
    '
    Me.StatusStrip.AutoSize = False
    Me.StatusStrip.ImageScalingSize = New System.Drawing.Size(24, 24)
    Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel})
    Me.StatusStrip.Location = New System.Drawing.Point(0, 303)
    Me.StatusStrip.Name = "StatusStrip"
    Me.StatusStrip.Size = New System.Drawing.Size(634, 51)
    Me.StatusStrip.TabIndex = 689
    Me.StatusStrip.Text = "StatusStrip1"
    '
    'ToolStripStatusLabel
    '
    Me.ToolStripStatusLabel.BackColor = System.Drawing.SystemColors.Control
    Me.ToolStripStatusLabel.Font = New System.Drawing.Font("メイリオ", 9.0!)
    Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
    Me.ToolStripStatusLabel.Size = New System.Drawing.Size(140, 46)
    Me.ToolStripStatusLabel.Text = "アップデート　起動中..."
    Me.ToolStripStatusLabel.TextAlign = System.Drawing.ContentAlignment.BottomLeft
    '
    'Btn_中断
    '
    Me.Btn_中断.BackColor = System.Drawing.SystemColors.Control
    Me.Btn_中断.Enabled = False
    Me.Btn_中断.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Btn_中断.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Btn_中断.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.Btn_中断.Location = New System.Drawing.Point(313, 311)
    Me.Btn_中断.Name = "Btn_中断"
    Me.Btn_中断.Size = New System.Drawing.Size(137, 33)
    Me.Btn_中断.TabIndex = 1
    Me.Btn_中断.Text = "中 断" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
    Me.Btn_中断.UseVisualStyleBackColor = False
    '
    'PictureBox1
    '
    Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
    Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
    Me.PictureBox1.Name = "PictureBox1"
    Me.PictureBox1.Size = New System.Drawing.Size(167, 303)
    Me.PictureBox1.TabIndex = 693
    Me.PictureBox1.TabStop = False
    '
    'Btn_開始
    '
    Me.Btn_開始.BackColor = System.Drawing.SystemColors.Control
    Me.Btn_開始.Enabled = False
    Me.Btn_開始.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Btn_開始.ForeColor = System.Drawing.Color.Red
    Me.Btn_開始.ImageAlign = System.Drawing.ContentAlignment.TopCenter
    Me.Btn_開始.Location = New System.Drawing.Point(457, 311)
    Me.Btn_開始.Name = "Btn_開始"
    Me.Btn_開始.Size = New System.Drawing.Size(161, 33)
    Me.Btn_開始.TabIndex = 0
    Me.Btn_開始.Text = "アップデート 開始"
    Me.Btn_開始.UseVisualStyleBackColor = False
    '
    'Label5
    '
    Me.Label5.AutoSize = True
    Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label5.ForeColor = System.Drawing.Color.Firebrick
    Me.Label5.Location = New System.Drawing.Point(186, 110)
    Me.Label5.Name = "Label5"
    Me.Label5.Size = New System.Drawing.Size(359, 30)
    Me.Label5.TabIndex = 711
    Me.Label5.Text = "【注意】更新前にバックアップをお薦めします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　　　（トラブル時に対応で" & _
        "きます）"
    '
    'Label6
    '
    Me.Label6.AutoSize = True
    Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label6.ForeColor = System.Drawing.Color.Black
    Me.Label6.Location = New System.Drawing.Point(197, 208)
    Me.Label6.Name = "Label6"
    Me.Label6.Size = New System.Drawing.Size(264, 16)
    Me.Label6.TabIndex = 713
    Me.Label6.Text = "・領収書(１日)　印字不具合に対応"
    '
    'Label1
    '
    Me.Label1.AutoSize = True
    Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 13.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
    Me.Label1.Location = New System.Drawing.Point(197, 180)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(199, 18)
    Me.Label1.TabIndex = 712
    Me.Label1.Text = "【Ver241003 修正内容】"
    '
    'アップデート
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(634, 354)
    Me.ControlBox = False
    Me.Controls.Add(Me.Label6)
    Me.Controls.Add(Me.Label1)
    Me.Controls.Add(Me.Label5)
    Me.Controls.Add(Me.Btn_開始)
    Me.Controls.Add(Me.PictureBox1)
    Me.Controls.Add(Me.Btn_中断)
    Me.Controls.Add(Me.Label4)
    Me.Controls.Add(Me.Label3)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.StatusStrip)
    Me.ImeMode = System.Windows.Forms.ImeMode.Off
    Me.KeyPreview = True
    Me.Name = "アップデート"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "鍼フォニー長野県　セットアップ"
    Me.StatusStrip.ResumeLayout(False)
    Me.StatusStrip.PerformLayout()
    CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label4 As System.Windows.Forms.Label
  Friend WithEvents StatusStrip As System.Windows.Forms.StatusStrip
  Friend WithEvents ToolStripStatusLabel As System.Windows.Forms.ToolStripStatusLabel
  Friend WithEvents Btn_中断 As System.Windows.Forms.Button
  Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
  Friend WithEvents Btn_開始 As System.Windows.Forms.Button
  Friend WithEvents Label5 As System.Windows.Forms.Label
  Friend WithEvents Label6 As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
