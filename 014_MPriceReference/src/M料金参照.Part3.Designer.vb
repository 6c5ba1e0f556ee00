Partial Class M料金参照
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()

        'Label9
        '
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(25, 180)
        Me.Label9.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 25)
        Me.Label9.TabIndex = 274
        Me.Label9.Text = "5"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.UseCompatibleTextRendering = True
        '
        'txt_M施術10
        '
        Me.txt_M施術10.AcceptsReturn = True
        Me.txt_M施術10.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術10.Location = New System.Drawing.Point(336, 104)
        Me.txt_M施術10.MaxLength = 5
        Me.txt_M施術10.Name = "txt_M施術10"
        Me.txt_M施術10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術10.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術10.TabIndex = 434
        Me.txt_M施術10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Purple
        Me.Label69.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label69.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.Color.White
        Me.Label69.Location = New System.Drawing.Point(336, 253)
        Me.Label69.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(64, 25)
        Me.Label69.TabIndex = 506
        Me.Label69.Text = "訪問３"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label69.UseCompatibleTextRendering = True
        '
        'txt_M施術9
        '
        Me.txt_M施術9.AcceptsReturn = True
        Me.txt_M施術9.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術9.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術9.Location = New System.Drawing.Point(271, 104)
        Me.txt_M施術9.MaxLength = 5
        Me.txt_M施術9.Name = "txt_M施術9"
        Me.txt_M施術9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術9.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術9.TabIndex = 433
        Me.txt_M施術9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術21
        '
        Me.txt_M労施術21.AcceptsReturn = True
        Me.txt_M労施術21.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術21.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術21.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術21.Location = New System.Drawing.Point(271, 354)
        Me.txt_M労施術21.MaxLength = 5
        Me.txt_M労施術21.Name = "txt_M労施術21"
        Me.txt_M労施術21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術21.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術21.TabIndex = 501
        Me.txt_M労施術21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術8
        '
        Me.txt_M施術8.AcceptsReturn = True
        Me.txt_M施術8.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術8.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術8.Location = New System.Drawing.Point(206, 104)
        Me.txt_M施術8.MaxLength = 5
        Me.txt_M施術8.Name = "txt_M施術8"
        Me.txt_M施術8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術8.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術8.TabIndex = 432
        Me.txt_M施術8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術22
        '
        Me.txt_M労施術22.AcceptsReturn = True
        Me.txt_M労施術22.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術22.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術22.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術22.Location = New System.Drawing.Point(336, 354)
        Me.txt_M労施術22.MaxLength = 5
        Me.txt_M労施術22.Name = "txt_M労施術22"
        Me.txt_M労施術22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術22.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術22.TabIndex = 502
        Me.txt_M労施術22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術7
        '
        Me.txt_M施術7.AcceptsReturn = True
        Me.txt_M施術7.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術7.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術7.Location = New System.Drawing.Point(141, 104)
        Me.txt_M施術7.MaxLength = 5
        Me.txt_M施術7.Name = "txt_M施術7"
        Me.txt_M施術7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術7.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術7.TabIndex = 431
        Me.txt_M施術7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術23
        '
        Me.txt_M労施術23.AcceptsReturn = True
        Me.txt_M労施術23.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術23.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術23.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術23.Location = New System.Drawing.Point(401, 354)
        Me.txt_M労施術23.MaxLength = 5
        Me.txt_M労施術23.Name = "txt_M労施術23"
        Me.txt_M労施術23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術23.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術23.TabIndex = 503
        Me.txt_M労施術23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術6
        '
        Me.txt_M施術6.AcceptsReturn = True
        Me.txt_M施術6.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術6.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術6.Location = New System.Drawing.Point(76, 104)
        Me.txt_M施術6.MaxLength = 5
        Me.txt_M施術6.Name = "txt_M施術6"
        Me.txt_M施術6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術6.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術6.TabIndex = 430
        Me.txt_M施術6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術31
        '
        Me.txt_M施術31.AcceptsReturn = True
        Me.txt_M施術31.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術31.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術31.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術31.Location = New System.Drawing.Point(706, 152)
        Me.txt_M施術31.MaxLength = 5
        Me.txt_M施術31.Name = "txt_M施術31"
        Me.txt_M施術31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術31.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術31.TabIndex = 2
        Me.txt_M施術31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術24
        '
        Me.txt_M労施術24.AcceptsReturn = True
        Me.txt_M労施術24.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術24.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術24.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術24.Location = New System.Drawing.Point(76, 379)
        Me.txt_M労施術24.MaxLength = 5
        Me.txt_M労施術24.Name = "txt_M労施術24"
        Me.txt_M労施術24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術24.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術24.TabIndex = 504
        Me.txt_M労施術24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(141, 53)
        Me.Label1.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 25)
        Me.Label1.TabIndex = 435
        Me.Label1.Text = "通所"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'txt_M労施術25
        '
        Me.txt_M労施術25.AcceptsReturn = True
        Me.txt_M労施術25.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術25.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術25.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術25.Location = New System.Drawing.Point(141, 379)
        Me.txt_M労施術25.MaxLength = 5
        Me.txt_M労施術25.Name = "txt_M労施術25"
        Me.txt_M労施術25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術25.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術25.TabIndex = 505
        Me.txt_M労施術25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術15
        '
        Me.txt_M施術15.AcceptsReturn = True
        Me.txt_M施術15.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術15.Location = New System.Drawing.Point(271, 129)
        Me.txt_M施術15.MaxLength = 5
        Me.txt_M施術15.Name = "txt_M施術15"
        Me.txt_M施術15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術15.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術15.TabIndex = 440
        Me.txt_M施術15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Purple
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(271, 253)
        Me.Label70.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(64, 25)
        Me.Label70.TabIndex = 500
        Me.Label70.Text = "訪問２"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label70.UseCompatibleTextRendering = True
        '
        'txt_M施術14
        '
        Me.txt_M施術14.AcceptsReturn = True
        Me.txt_M施術14.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術14.Location = New System.Drawing.Point(206, 129)
        Me.txt_M施術14.MaxLength = 5
        Me.txt_M施術14.Name = "txt_M施術14"
        Me.txt_M施術14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術14.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術14.TabIndex = 439
        Me.txt_M施術14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術16
        '
        Me.txt_M労施術16.AcceptsReturn = True
        Me.txt_M労施術16.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術16.Location = New System.Drawing.Point(336, 329)
        Me.txt_M労施術16.MaxLength = 5
        Me.txt_M労施術16.Name = "txt_M労施術16"
        Me.txt_M労施術16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術16.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術16.TabIndex = 495
        Me.txt_M労施術16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術13
        '
        Me.txt_M施術13.AcceptsReturn = True
        Me.txt_M施術13.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術13.Location = New System.Drawing.Point(141, 129)
        Me.txt_M施術13.MaxLength = 5
        Me.txt_M施術13.Name = "txt_M施術13"
        Me.txt_M施術13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術13.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術13.TabIndex = 438
        Me.txt_M施術13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術17
        '
        Me.txt_M労施術17.AcceptsReturn = True
        Me.txt_M労施術17.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術17.Location = New System.Drawing.Point(401, 329)
        Me.txt_M労施術17.MaxLength = 5
        Me.txt_M労施術17.Name = "txt_M労施術17"
        Me.txt_M労施術17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術17.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術17.TabIndex = 496
        Me.txt_M労施術17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術12
        '
        Me.txt_M施術12.AcceptsReturn = True
        Me.txt_M施術12.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術12.Location = New System.Drawing.Point(76, 129)
        Me.txt_M施術12.MaxLength = 5
        Me.txt_M施術12.Name = "txt_M施術12"
        Me.txt_M施術12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術12.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術12.TabIndex = 437
        Me.txt_M施術12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術18
        '
        Me.txt_M労施術18.AcceptsReturn = True
        Me.txt_M労施術18.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術18.Location = New System.Drawing.Point(76, 354)
        Me.txt_M労施術18.MaxLength = 5
        Me.txt_M労施術18.Name = "txt_M労施術18"
        Me.txt_M労施術18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術18.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術18.TabIndex = 497
        Me.txt_M労施術18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術11
        '
        Me.txt_M施術11.AcceptsReturn = True
        Me.txt_M施術11.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術11.Location = New System.Drawing.Point(401, 104)
        Me.txt_M施術11.MaxLength = 5
        Me.txt_M施術11.Name = "txt_M施術11"
        Me.txt_M施術11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術11.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術11.TabIndex = 436
        Me.txt_M施術11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術19
        '
        Me.txt_M労施術19.AcceptsReturn = True
        Me.txt_M労施術19.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術19.Location = New System.Drawing.Point(141, 354)
        Me.txt_M労施術19.MaxLength = 5
        Me.txt_M労施術19.Name = "txt_M労施術19"
        Me.txt_M労施術19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術19.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術19.TabIndex = 498
        Me.txt_M労施術19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(206, 53)
        Me.Label12.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(64, 25)
        Me.Label12.TabIndex = 441
        Me.Label12.Text = "訪問１"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.UseCompatibleTextRendering = True
        '
        'txt_M労施術20
        '
        Me.txt_M労施術20.AcceptsReturn = True
        Me.txt_M労施術20.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術20.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術20.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術20.Location = New System.Drawing.Point(206, 354)
        Me.txt_M労施術20.MaxLength = 5
        Me.txt_M労施術20.Name = "txt_M労施術20"
        Me.txt_M労施術20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術20.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術20.TabIndex = 499
        Me.txt_M労施術20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術20
        '
        Me.txt_M施術20.AcceptsReturn = True
        Me.txt_M施術20.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術20.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術20.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術20.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術20.Location = New System.Drawing.Point(206, 154)
        Me.txt_M施術20.MaxLength = 5
        Me.txt_M施術20.Name = "txt_M施術20"
        Me.txt_M施術20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術20.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術20.TabIndex = 446
        Me.txt_M施術20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label71
        '
        Me.Label71.BackColor = System.Drawing.Color.Purple
        Me.Label71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label71.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(206, 253)
        Me.Label71.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(64, 25)
        Me.Label71.TabIndex = 494
        Me.Label71.Text = "訪問１"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label71.UseCompatibleTextRendering = True
        '
        'txt_M施術19
        '
        Me.txt_M施術19.AcceptsReturn = True
        Me.txt_M施術19.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術19.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術19.Location = New System.Drawing.Point(141, 154)
        Me.txt_M施術19.MaxLength = 5
        Me.txt_M施術19.Name = "txt_M施術19"
        Me.txt_M施術19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術19.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術19.TabIndex = 445
        Me.txt_M施術19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術11
        '
        Me.txt_M労施術11.AcceptsReturn = True
        Me.txt_M労施術11.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術11.Location = New System.Drawing.Point(401, 304)
        Me.txt_M労施術11.MaxLength = 5
        Me.txt_M労施術11.Name = "txt_M労施術11"
        Me.txt_M労施術11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術11.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術11.TabIndex = 489
        Me.txt_M労施術11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術18
        '
        Me.txt_M施術18.AcceptsReturn = True
        Me.txt_M施術18.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術18.Location = New System.Drawing.Point(76, 154)
        Me.txt_M施術18.MaxLength = 5
        Me.txt_M施術18.Name = "txt_M施術18"
        Me.txt_M施術18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術18.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術18.TabIndex = 444
        Me.txt_M施術18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術12
        '
        Me.txt_M労施術12.AcceptsReturn = True
        Me.txt_M労施術12.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術12.Location = New System.Drawing.Point(76, 329)
        Me.txt_M労施術12.MaxLength = 5
        Me.txt_M労施術12.Name = "txt_M労施術12"
        Me.txt_M労施術12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術12.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術12.TabIndex = 490
        Me.txt_M労施術12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術17
        '
        Me.txt_M施術17.AcceptsReturn = True
        Me.txt_M施術17.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術17.Location = New System.Drawing.Point(401, 129)
        Me.txt_M施術17.MaxLength = 5
        Me.txt_M施術17.Name = "txt_M施術17"
        Me.txt_M施術17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術17.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術17.TabIndex = 443
        Me.txt_M施術17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術13
        '
        Me.txt_M労施術13.AcceptsReturn = True
        Me.txt_M労施術13.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術13.Location = New System.Drawing.Point(141, 329)
        Me.txt_M労施術13.MaxLength = 5
        Me.txt_M労施術13.Name = "txt_M労施術13"
        Me.txt_M労施術13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術13.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術13.TabIndex = 491
        Me.txt_M労施術13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術16
        '
        Me.txt_M施術16.AcceptsReturn = True
        Me.txt_M施術16.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術16.Location = New System.Drawing.Point(336, 129)
        Me.txt_M施術16.MaxLength = 5
        Me.txt_M施術16.Name = "txt_M施術16"
        Me.txt_M施術16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術16.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術16.TabIndex = 442
        Me.txt_M施術16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術14
        '
        Me.txt_M労施術14.AcceptsReturn = True
        Me.txt_M労施術14.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術14.Location = New System.Drawing.Point(206, 329)
        Me.txt_M労施術14.MaxLength = 5
        Me.txt_M労施術14.Name = "txt_M労施術14"
        Me.txt_M労施術14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術14.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術14.TabIndex = 492
        Me.txt_M労施術14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(271, 53)
        Me.Label14.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 25)
        Me.Label14.TabIndex = 447
        Me.Label14.Text = "訪問２"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.UseCompatibleTextRendering = True
        '
        'txt_M労施術15
        '
        Me.txt_M労施術15.AcceptsReturn = True
        Me.txt_M労施術15.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術15.Location = New System.Drawing.Point(271, 329)
        Me.txt_M労施術15.MaxLength = 5
        Me.txt_M労施術15.Name = "txt_M労施術15"
        Me.txt_M労施術15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術15.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術15.TabIndex = 493
        Me.txt_M労施術15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術25
        '
        Me.txt_M施術25.AcceptsReturn = True
        Me.txt_M施術25.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術25.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術25.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術25.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術25.Location = New System.Drawing.Point(141, 179)
        Me.txt_M施術25.MaxLength = 5
        Me.txt_M施術25.Name = "txt_M施術25"
        Me.txt_M施術25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術25.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術25.TabIndex = 452
        Me.txt_M施術25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Purple
        Me.Label72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label72.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(141, 253)
        Me.Label72.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(64, 25)
        Me.Label72.TabIndex = 488
        Me.Label72.Text = "通所"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label72.UseCompatibleTextRendering = True
        '
        'txt_M施術24
        '
        Me.txt_M施術24.AcceptsReturn = True
        Me.txt_M施術24.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術24.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術24.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術24.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術24.Location = New System.Drawing.Point(76, 179)
        Me.txt_M施術24.MaxLength = 5
        Me.txt_M施術24.Name = "txt_M施術24"
        Me.txt_M施術24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術24.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術24.TabIndex = 451
        Me.txt_M施術24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術23
        '
        Me.txt_M施術23.AcceptsReturn = True
        Me.txt_M施術23.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術23.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術23.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術23.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術23.Location = New System.Drawing.Point(401, 154)
        Me.txt_M施術23.MaxLength = 5
        Me.txt_M施術23.Name = "txt_M施術23"
        Me.txt_M施術23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術23.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術23.TabIndex = 450
        Me.txt_M施術23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術6
        '
        Me.txt_M労施術6.AcceptsReturn = True
        Me.txt_M労施術6.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術6.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術6.Location = New System.Drawing.Point(76, 304)
        Me.txt_M労施術6.MaxLength = 5
        Me.txt_M労施術6.Name = "txt_M労施術6"
        Me.txt_M労施術6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術6.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術6.TabIndex = 483
        Me.txt_M労施術6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術22
        '
        Me.txt_M施術22.AcceptsReturn = True
        Me.txt_M施術22.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術22.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術22.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術22.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術22.Location = New System.Drawing.Point(336, 154)
        Me.txt_M施術22.MaxLength = 5
        Me.txt_M施術22.Name = "txt_M施術22"
        Me.txt_M施術22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術22.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術22.TabIndex = 449
        Me.txt_M施術22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術7
        '
        Me.txt_M労施術7.AcceptsReturn = True
        Me.txt_M労施術7.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術7.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術7.Location = New System.Drawing.Point(141, 304)
        Me.txt_M労施術7.MaxLength = 5
        Me.txt_M労施術7.Name = "txt_M労施術7"
        Me.txt_M労施術7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術7.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術7.TabIndex = 484
        Me.txt_M労施術7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術21
        '
        Me.txt_M施術21.AcceptsReturn = True
        Me.txt_M施術21.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術21.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術21.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術21.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術21.Location = New System.Drawing.Point(271, 154)
        Me.txt_M施術21.MaxLength = 5
        Me.txt_M施術21.Name = "txt_M施術21"
        Me.txt_M施術21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術21.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術21.TabIndex = 448
        Me.txt_M施術21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術8
        '
        Me.txt_M労施術8.AcceptsReturn = True
        Me.txt_M労施術8.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術8.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術8.Location = New System.Drawing.Point(206, 304)
        Me.txt_M労施術8.MaxLength = 5
        Me.txt_M労施術8.Name = "txt_M労施術8"
        Me.txt_M労施術8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術8.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術8.TabIndex = 485
        Me.txt_M労施術8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(336, 53)
        Me.Label19.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 25)
        Me.Label19.TabIndex = 453
        Me.Label19.Text = "訪問３"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.UseCompatibleTextRendering = True
        '
        'txt_M労施術9
        '
        Me.txt_M労施術9.AcceptsReturn = True
        Me.txt_M労施術9.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術9.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術9.Location = New System.Drawing.Point(271, 304)
        Me.txt_M労施術9.MaxLength = 5
        Me.txt_M労施術9.Name = "txt_M労施術9"
        Me.txt_M労施術9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術9.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術9.TabIndex = 486
        Me.txt_M労施術9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術0
        '
        Me.txt_M施術0.AcceptsReturn = True
        Me.txt_M施術0.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術0.Location = New System.Drawing.Point(76, 79)
        Me.txt_M施術0.MaxLength = 5
        Me.txt_M施術0.Name = "txt_M施術0"
        Me.txt_M施術0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術0.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術0.TabIndex = 466
        Me.txt_M施術0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術10
        '
        Me.txt_M労施術10.AcceptsReturn = True
        Me.txt_M労施術10.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術10.Location = New System.Drawing.Point(336, 304)
        Me.txt_M労施術10.MaxLength = 5
        Me.txt_M労施術10.Name = "txt_M労施術10"
        Me.txt_M労施術10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術10.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術10.TabIndex = 487
        Me.txt_M労施術10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術29
        '
        Me.txt_M施術29.AcceptsReturn = True
        Me.txt_M施術29.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術29.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術29.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術29.Location = New System.Drawing.Point(401, 179)
        Me.txt_M施術29.MaxLength = 5
        Me.txt_M施術29.Name = "txt_M施術29"
        Me.txt_M施術29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術29.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術29.TabIndex = 465
        Me.txt_M施術29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Purple
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.ForeColor = System.Drawing.Color.White
        Me.Label73.Location = New System.Drawing.Point(76, 225)
        Me.Label73.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(390, 27)
        Me.Label73.TabIndex = 475
        Me.Label73.Text = "労　　　災"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label73.UseCompatibleTextRendering = True
        '
        'txt_M施術28
        '
        Me.txt_M施術28.AcceptsReturn = True
        Me.txt_M施術28.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術28.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術28.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術28.Location = New System.Drawing.Point(336, 179)
        Me.txt_M施術28.MaxLength = 5
        Me.txt_M施術28.Name = "txt_M施術28"
        Me.txt_M施術28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術28.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術28.TabIndex = 464
        Me.txt_M施術28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Purple
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(25, 380)
        Me.Label74.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(50, 25)
        Me.Label74.TabIndex = 481
        Me.Label74.Text = "5"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label74.UseCompatibleTextRendering = True
        '
        'txt_M施術27
        '
        Me.txt_M施術27.AcceptsReturn = True
        Me.txt_M施術27.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術27.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術27.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術27.Location = New System.Drawing.Point(271, 179)
        Me.txt_M施術27.MaxLength = 5
        Me.txt_M施術27.Name = "txt_M施術27"
        Me.txt_M施術27.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class
