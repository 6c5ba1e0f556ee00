Partial Class M料金参照
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'txt_M施術27
        '
        Me.txt_M施術27.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術27.TabIndex = 463
        Me.txt_M施術27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Purple
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.ForeColor = System.Drawing.Color.White
        Me.Label75.Location = New System.Drawing.Point(25, 355)
        Me.Label75.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(50, 24)
        Me.Label75.TabIndex = 480
        Me.Label75.Text = "4"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label75.UseCompatibleTextRendering = True
        '
        'txt_M施術26
        '
        Me.txt_M施術26.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術26.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術26.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術26.Location = New System.Drawing.Point(206, 179)
        Me.txt_M施術26.MaxLength = 5
        Me.txt_M施術26.Name = "txt_M施術26"
        Me.txt_M施術26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術26.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術26.TabIndex = 462
        Me.txt_M施術26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Purple
        Me.Label76.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label76.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.White
        Me.Label76.Location = New System.Drawing.Point(25, 330)
        Me.Label76.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(50, 24)
        Me.Label76.TabIndex = 479
        Me.Label76.Text = "3"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label76.UseCompatibleTextRendering = True
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label54.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label54.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(401, 53)
        Me.Label54.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(65, 25)
        Me.Label54.TabIndex = 467
        Me.Label54.Text = "訪問４"
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label54.UseCompatibleTextRendering = True
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Purple
        Me.Label77.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label77.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(25, 305)
        Me.Label77.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(50, 24)
        Me.Label77.TabIndex = 478
        Me.Label77.Text = "2"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label77.UseCompatibleTextRendering = True
        '
        'txt_M労施術5
        '
        Me.txt_M労施術5.AcceptsReturn = True
        Me.txt_M労施術5.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術5.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術5.Location = New System.Drawing.Point(401, 279)
        Me.txt_M労施術5.MaxLength = 5
        Me.txt_M労施術5.Name = "txt_M労施術5"
        Me.txt_M労施術5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術5.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術5.TabIndex = 473
        Me.txt_M労施術5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Purple
        Me.Label78.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label78.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.White
        Me.Label78.Location = New System.Drawing.Point(25, 279)
        Me.Label78.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(50, 25)
        Me.Label78.TabIndex = 477
        Me.Label78.Text = "1"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label78.UseCompatibleTextRendering = True
        '
        'txt_M労施術4
        '
        Me.txt_M労施術4.AcceptsReturn = True
        Me.txt_M労施術4.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術4.Location = New System.Drawing.Point(336, 279)
        Me.txt_M労施術4.MaxLength = 5
        Me.txt_M労施術4.Name = "txt_M労施術4"
        Me.txt_M労施術4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術4.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術4.TabIndex = 472
        Me.txt_M労施術4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Purple
        Me.Label79.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label79.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.ForeColor = System.Drawing.Color.White
        Me.Label79.Location = New System.Drawing.Point(25, 225)
        Me.Label79.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(50, 53)
        Me.Label79.TabIndex = 476
        Me.Label79.Text = "部位"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label79.UseCompatibleTextRendering = True
        '
        'txt_M労施術3
        '
        Me.txt_M労施術3.AcceptsReturn = True
        Me.txt_M労施術3.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術3.Location = New System.Drawing.Point(271, 279)
        Me.txt_M労施術3.MaxLength = 5
        Me.txt_M労施術3.Name = "txt_M労施術3"
        Me.txt_M労施術3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術3.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術3.TabIndex = 471
        Me.txt_M労施術3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Purple
        Me.Label80.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label80.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(76, 253)
        Me.Label80.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(64, 25)
        Me.Label80.TabIndex = 482
        Me.Label80.Text = "初回"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label80.UseCompatibleTextRendering = True
        '
        'txt_M労施術2
        '
        Me.txt_M労施術2.AcceptsReturn = True
        Me.txt_M労施術2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術2.Location = New System.Drawing.Point(206, 279)
        Me.txt_M労施術2.MaxLength = 5
        Me.txt_M労施術2.Name = "txt_M労施術2"
        Me.txt_M労施術2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術2.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術2.TabIndex = 470
        Me.txt_M労施術2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術1
        '
        Me.txt_M労施術1.AcceptsReturn = True
        Me.txt_M労施術1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術1.Location = New System.Drawing.Point(141, 279)
        Me.txt_M労施術1.MaxLength = 5
        Me.txt_M労施術1.Name = "txt_M労施術1"
        Me.txt_M労施術1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術1.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術1.TabIndex = 468
        Me.txt_M労施術1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tab_往療
        '
        Me.Tab_往療.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_往療.Controls.Add(Me.Label34)
        Me.Tab_往療.Controls.Add(Me.Label61)
        Me.Tab_往療.Controls.Add(Me.txt_労往療2)
        Me.Tab_往療.Controls.Add(Me.Label30)
        Me.Tab_往療.Controls.Add(Me.Label32)
        Me.Tab_往療.Controls.Add(Me.txt_往療2)
        Me.Tab_往療.Controls.Add(Me.txt_労往療1)
        Me.Tab_往療.Controls.Add(Me.txt_労往療0)
        Me.Tab_往療.Controls.Add(Me.Label139)
        Me.Tab_往療.Controls.Add(Me.txt_往療1)
        Me.Tab_往療.Controls.Add(Me.txt_往療0)
        Me.Tab_往療.Controls.Add(Me.lbl_労開始1)
        Me.Tab_往療.Controls.Add(Me.lbl_労開始0)
        Me.Tab_往療.Controls.Add(Me.Label145)
        Me.Tab_往療.Controls.Add(Me.lbl_労終了1)
        Me.Tab_往療.Controls.Add(Me.lbl_労終了0)
        Me.Tab_往療.Controls.Add(Me.Label161)
        Me.Tab_往療.Controls.Add(Me.Label162)
        Me.Tab_往療.Controls.Add(Me.Label163)
        Me.Tab_往療.Controls.Add(Me.Label164)
        Me.Tab_往療.Controls.Add(Me.Label165)
        Me.Tab_往療.Controls.Add(Me.Label68)
        Me.Tab_往療.Controls.Add(Me.lbl_開始1)
        Me.Tab_往療.Controls.Add(Me.lbl_開始0)
        Me.Tab_往療.Controls.Add(Me.Label18)
        Me.Tab_往療.Controls.Add(Me.lbl_終了1)
        Me.Tab_往療.Controls.Add(Me.lbl_終了0)
        Me.Tab_往療.Controls.Add(Me.Label25)
        Me.Tab_往療.Controls.Add(Me.Label26)
        Me.Tab_往療.Controls.Add(Me.Label27)
        Me.Tab_往療.Controls.Add(Me.Label28)
        Me.Tab_往療.Controls.Add(Me.Label29)
        Me.Tab_往療.Location = New System.Drawing.Point(4, 26)
        Me.Tab_往療.Name = "Tab_往療"
        Me.Tab_往療.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_往療.Size = New System.Drawing.Size(807, 432)
        Me.Tab_往療.TabIndex = 4
        Me.Tab_往療.Text = "往療（突発的な往療）"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label34.Location = New System.Drawing.Point(534, 312)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(15, 15)
        Me.Label34.TabIndex = 465
        Me.Label34.Text = "2"
        Me.Label34.Visible = False
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Purple
        Me.Label61.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label61.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.ForeColor = System.Drawing.Color.White
        Me.Label61.Location = New System.Drawing.Point(298, 301)
        Me.Label61.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(164, 26)
        Me.Label61.TabIndex = 464
        Me.Label61.Text = "（加算）特別地域"
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label61.UseCompatibleTextRendering = True
        '
        'txt_労往療2
        '
        Me.txt_労往療2.AcceptsReturn = True
        Me.txt_労往療2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_労往療2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_労往療2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_労往療2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_労往療2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_労往療2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_労往療2.Location = New System.Drawing.Point(463, 301)
        Me.txt_労往療2.MaxLength = 5
        Me.txt_労往療2.Name = "txt_労往療2"
        Me.txt_労往療2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_労往療2.Size = New System.Drawing.Size(66, 26)
        Me.txt_労往療2.TabIndex = 463
        Me.txt_労往療2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label30.Location = New System.Drawing.Point(534, 112)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 15)
        Me.Label30.TabIndex = 462
        Me.Label30.Text = "2"
        Me.Label30.Visible = False
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(298, 101)
        Me.Label32.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(164, 26)
        Me.Label32.TabIndex = 461
        Me.Label32.Text = "（加算）特別地域"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label32.UseCompatibleTextRendering = True
        '
        'txt_往療2
        '
        Me.txt_往療2.AcceptsReturn = True
        Me.txt_往療2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_往療2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_往療2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_往療2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_往療2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_往療2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_往療2.Location = New System.Drawing.Point(463, 101)
        Me.txt_往療2.MaxLength = 5
        Me.txt_往療2.Name = "txt_往療2"
        Me.txt_往療2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_往療2.Size = New System.Drawing.Size(66, 26)
        Me.txt_往療2.TabIndex = 460
        Me.txt_往療2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_労往療1
        '
        Me.txt_労往療1.AcceptsReturn = True
        Me.txt_労往療1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_労往療1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_労往療1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_労往療1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_労往療1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_労往療1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_労往療1.Location = New System.Drawing.Point(205, 301)
        Me.txt_労往療1.MaxLength = 5
        Me.txt_労往療1.Name = "txt_労往療1"
        Me.txt_労往療1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_労往療1.Size = New System.Drawing.Size(74, 26)
        Me.txt_労往療1.TabIndex = 11
        Me.txt_労往療1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_労往療0
        '
        Me.txt_労往療0.AcceptsReturn = True
        Me.txt_労往療0.BackColor = System.Drawing.SystemColors.Window
        Me.txt_労往療0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_労往療0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_労往療0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_労往療0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_労往療0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_労往療0.Location = New System.Drawing.Point(205, 276)
        Me.txt_労往療0.MaxLength = 5
        Me.txt_労往療0.Name = "txt_労往療0"
        Me.txt_労往療0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_労往療0.Size = New System.Drawing.Size(74, 26)
        Me.txt_労往療0.TabIndex = 10
        Me.txt_労往療0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.Purple
        Me.Label139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label139.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label139.ForeColor = System.Drawing.Color.White
        Me.Label139.Location = New System.Drawing.Point(206, 253)
        Me.Label139.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(73, 22)
        Me.Label139.TabIndex = 452
        Me.Label139.Text = "料金"
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label139.UseCompatibleTextRendering = True
        '
        'txt_往療1
        '
        Me.txt_往療1.AcceptsReturn = True
        Me.txt_往療1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_往療1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_往療1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_往療1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_往療1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_往療1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_往療1.Location = New System.Drawing.Point(205, 101)
        Me.txt_往療1.MaxLength = 5
        Me.txt_往療1.Name = "txt_往療1"
        Me.txt_往療1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_往療1.Size = New System.Drawing.Size(74, 26)
        Me.txt_往療1.TabIndex = 1
        Me.txt_往療1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_往療0
        '
        Me.txt_往療0.AcceptsReturn = True
        Me.txt_往療0.BackColor = System.Drawing.SystemColors.Window
        Me.txt_往療0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_往療0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_往療0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_往療0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_往療0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_往療0.Location = New System.Drawing.Point(205, 76)
        Me.txt_往療0.MaxLength = 5
        Me.txt_往療0.Name = "txt_往療0"
        Me.txt_往療0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_往療0.Size = New System.Drawing.Size(74, 26)
        Me.txt_往療0.TabIndex = 0
        Me.txt_往療0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbl_労開始1
        '
        Me.lbl_労開始1.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_労開始1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_労開始1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_労開始1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_労開始1.Location = New System.Drawing.Point(76, 301)
        Me.lbl_労開始1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_労開始1.Name = "lbl_労開始1"
        Me.lbl_労開始1.Size = New System.Drawing.Size(65, 26)
        Me.lbl_労開始1.TabIndex = 448
        Me.lbl_労開始1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl_労開始1.UseCompatibleTextRendering = True
        '
        'lbl_労開始0
        '
        Me.lbl_労開始0.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_労開始0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_労開始0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_労開始0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_労開始0.Location = New System.Drawing.Point(76, 276)
        Me.lbl_労開始0.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_労開始0.Name = "lbl_労開始0"
        Me.lbl_労開始0.Size = New System.Drawing.Size(65, 26)
        Me.lbl_労開始0.TabIndex = 447
        Me.lbl_労開始0.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl_労開始0.UseCompatibleTextRendering = True
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.Purple
        Me.Label145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label145.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Location = New System.Drawing.Point(76, 253)
        Me.Label145.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(64, 22)
        Me.Label145.TabIndex = 446
        Me.Label145.Text = "開始"
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label145.UseCompatibleTextRendering = True
        '
        'lbl_労終了1
        '
        Me.lbl_労終了1.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_労終了1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_労終了1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_労終了1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_労終了1.Location = New System.Drawing.Point(140, 301)
        Me.lbl_労終了1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_労終了1.Name = "lbl_労終了1"
        Me.lbl_労終了1.Size = New System.Drawing.Size(66, 26)
        Me.lbl_労終了1.TabIndex = 442
        Me.lbl_労終了1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl_労終了1.UseCompatibleTextRendering = True
        '
        'lbl_労終了0
        '
        Me.lbl_労終了0.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_労終了0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_労終了0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_労終了0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_労終了0.Location = New System.Drawing.Point(140, 276)
        Me.lbl_労終了0.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_労終了0.Name = "lbl_労終了0"
        Me.lbl_労終了0.Size = New System.Drawing.Size(66, 26)
        Me.lbl_労終了0.TabIndex = 441
        Me.lbl_労終了0.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl_労終了0.UseCompatibleTextRendering = True
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.Purple
        Me.Label161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label161.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.White
        Me.Label161.Location = New System.Drawing.Point(141, 253)
        Me.Label161.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(64, 22)
        Me.Label161.TabIndex = 440
        Me.Label161.Text = "終了"
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label161.UseCompatibleTextRendering = True
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.Purple
        Me.Label162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label162.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.ForeColor = System.Drawing.Color.White
        Me.Label162.Location = New System.Drawing.Point(25, 225)
        Me.Label162.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(50, 50)
        Me.Label162.TabIndex = 434
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label162.UseCompatibleTextRendering = True
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.Purple
        Me.Label163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label163.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.White
        Me.Label163.Location = New System.Drawing.Point(76, 225)
        Me.Label163.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(203, 27)
        Me.Label163.TabIndex = 433
        Me.Label163.Text = "労　　　災"
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label163.UseCompatibleTextRendering = True
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.Purple
        Me.Label164.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label164.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Location = New System.Drawing.Point(25, 276)
        Me.Label164.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(50, 26)
        Me.Label164.TabIndex = 435
        Me.Label164.Text = "1"
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label164.UseCompatibleTextRendering = True
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.Purple
        Me.Label165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label165.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.White
        Me.Label165.Location = New System.Drawing.Point(25, 303)
        Me.Label165.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(50, 24)
        Me.Label165.TabIndex = 436
        Me.Label165.Text = "2"
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label165.UseCompatibleTextRendering = True
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label68.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label68.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.White
        Me.Label68.Location = New System.Drawing.Point(206, 53)
        Me.Label68.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(73, 22)
        Me.Label68.TabIndex = 407
        Me.Label68.Text = "料金"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label68.UseCompatibleTextRendering = True
        '
        'lbl_開始1
        '
        Me.lbl_開始1.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_開始1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_開始1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_開始1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_開始1.Location = New System.Drawing.Point(76, 101)
        Me.lbl_開始1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_開始1.Name = "lbl_開始1"
        Me.lbl_開始1.Size = New System.Drawing.Size(65, 26)
        Me.lbl_開始1.TabIndex = 403
        Me.lbl_開始1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl_開始1.UseCompatibleTextRendering = True
        '
        'lbl_開始0
        '
        Me.lbl_開始0.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_開始0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_開始0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_開始0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_開始0.Location = New System.Drawing.Point(76, 76)
        Me.lbl_開始0.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_開始0.Name = "lbl_開始0"
        Me.lbl_開始0.Size = New System.Drawing.Size(65, 26)
        Me.lbl_開始0.TabIndex = 0
        Me.lbl_開始0.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl_開始0.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(76, 53)
        Me.Label18.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(64, 22)
        Me.Label18.TabIndex = 401
        Me.Label18.Text = "開始"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label18.UseCompatibleTextRendering = True
        '
        'lbl_終了1
        '
        Me.lbl_終了1.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_終了1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_終了1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_終了1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_終了1.Location = New System.Drawing.Point(140, 101)
        Me.lbl_終了1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_終了1.Name = "lbl_終了1"
        Me.lbl_終了1.Size = New System.Drawing.Size(66, 26)
        Me.lbl_終了1.TabIndex = 397
        Me.lbl_終了1.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl_終了1.UseCompatibleTextRendering = True
        '
        'lbl_終了0
        '
        Me.lbl_終了0.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_終了0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_終了0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_終了0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_終了0.Location = New System.Drawing.Point(140, 76)
        Me.lbl_終了0.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_終了0.Name = "lbl_終了0"
        Me.lbl_終了0.Size = New System.Drawing.Size(66, 26)
        Me.lbl_終了0.TabIndex = 1
        Me.lbl_終了0.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.lbl_終了0.UseCompatibleTextRendering = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(141, 53)
        Me.Label25.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 22)
        Me.Label25.TabIndex = 395
        Me.Label25.Text = "終了"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label25.UseCompatibleTextRendering = True
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(25, 25)
        Me.Label26.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(50, 50)
        Me.Label26.TabIndex = 389
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.UseCompatibleTextRendering = True
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(76, 25)
        Me.Label27.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(203, 27)
        Me.Label27.TabIndex = 388
        Me.Label27.Text = "通　　　常"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label27.UseCompatibleTextRendering = True
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(25, 76)
        Me.Label28.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(50, 26)
        Me.Label28.TabIndex = 390
        Me.Label28.Text = "1"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label28.UseCompatibleTextRendering = True
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(25, 103)
        Me.Label29.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(50, 24)
        Me.Label29.TabIndex = 391
        Me.Label29.Text = "2"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label29.UseCompatibleTextRendering = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Navy
        Me.Label20.Location = New System.Drawing.Point(861, 422)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(197, 38)
        Me.Label20.TabIndex = 429
        Me.Label20.Text = "◆一部負担金" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  １円未満の端数処理"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(861, 495)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(126, 27)
        Me.Label4.TabIndex = 418
        Me.Label4.Text = "月間"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'comb_端数日
        '
        Me.comb_端数日.BackColor = System.Drawing.SystemColors.Window
        Me.comb_端数日.Cursor = System.Windows.Forms.Cursors.Default
        Me.comb_端数日.DisplayMember = "保険種別ｺｰﾄﾞ"
        Me.comb_端数日.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comb_端数日.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.comb_端数日.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comb_端数日.Items.AddRange(New Object() {"切捨", "切上", "四捨五入"})
        Me.comb_端数日.Location = New System.Drawing.Point(988, 467)
        Me.comb_端数日.Name = "comb_端数日"
        Me.comb_端数日.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comb_端数日.Size = New System.Drawing.Size(107, 27)
        Me.comb_端数日.TabIndex = 2
        Me.comb_端数日.ValueMember = "保険種別ｺｰﾄﾞ"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(861, 467)
        Me.Label17.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(126, 27)
        Me.Label17.TabIndex = 422
        Me.Label17.Text = "１日"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.UseCompatibleTextRendering = True
        '
        'comb_端数月
        '
        Me.comb_端数月.BackColor = System.Drawing.SystemColors.Window
        Me.comb_端数月.Cursor = System.Windows.Forms.Cursors.Default
        Me.comb_端数月.DisplayMember = "保険種別ｺｰﾄﾞ"
        Me.comb_端数月.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.comb_端数月.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.comb_端数月.ForeColor = System.Drawing.SystemColors.WindowText
        Me.comb_端数月.Items.AddRange(New Object() {"切捨", "切上", "四捨五入"})
        Me.comb_端数月.Location = New System.Drawing.Point(988, 495)
        Me.comb_端数月.Name = "comb_端数月"
        Me.comb_端数月.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.comb_端数月.Size = New System.Drawing.Size(107, 27)
        Me.comb_端数月.TabIndex = 3
        Me.comb_端数月.ValueMember = "保険種別ｺｰﾄﾞ"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.Location = New System.Drawing.Point(861, 371)
        Me.Label11.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(167, 26)
        Me.Label11.TabIndex = 416
        Me.Label11.Text = "施術報告書 交付料"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.UseCompatibleTextRendering = True
        '
        'txt_交付料
        '
        Me.txt_交付料.AcceptsReturn = True
        Me.txt_交付料.BackColor = System.Drawing.SystemColors.Window
        Me.txt_交付料.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_交付料.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_交付料.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_交付料.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_交付料.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_交付料.Location = New System.Drawing.Point(1029, 371)
        Me.txt_交付料.MaxLength = 10
        Me.txt_交付料.Name = "txt_交付料"
        Me.txt_交付料.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_交付料.Size = New System.Drawing.Size(66, 26)
        Me.txt_交付料.TabIndex = 1
        Me.txt_交付料.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'M料金参照
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1129, 571)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.txt_交付料)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.comb_端数日)
        Me.Controls.Add(Me.comb_端数月)
        Me.Controls.Add(Me.Label17)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "M料金参照"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "料金参照"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.Tab_鍼灸.ResumeLayout(False)
        Me.Tab_鍼灸.PerformLayout()
        Me.Tab_マッサージ.ResumeLayout(False)
        Me.Tab_マッサージ.PerformLayout()
        Me.Tab_往療.ResumeLayout(False)
        Me.Tab_往療.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
