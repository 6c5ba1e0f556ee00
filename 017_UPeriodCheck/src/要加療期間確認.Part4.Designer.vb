Partial Class 要加療期間確認
    Inherits System.Windows.Forms.Form

    '補助呼び出し 様式デザイン用　__ここから__
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'lbl_行02
        '
        Me.lbl_行02.Location = New System.Drawing.Point(25, 162)
        Me.lbl_行02.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行02.Name = "lbl_行02"
        Me.lbl_行02.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行02.TabIndex = 832
        Me.lbl_行02.Text = "3"
        Me.lbl_行02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行02.UseCompatibleTextRendering = True
        '
        'lbl_行03
        '
        Me.lbl_行03.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行03.ForeColor = System.Drawing.Color.White
        Me.lbl_行03.Location = New System.Drawing.Point(25, 187)
        Me.lbl_行03.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行03.Name = "lbl_行03"
        Me.lbl_行03.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行03.TabIndex = 833
        Me.lbl_行03.Text = "4"
        Me.lbl_行03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行03.UseCompatibleTextRendering = True
        '
        'lbl_行04
        '
        Me.lbl_行04.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行04.ForeColor = System.Drawing.Color.White
        Me.lbl_行04.Location = New System.Drawing.Point(25, 212)
        Me.lbl_行04.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行04.Name = "lbl_行04"
        Me.lbl_行04.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行04.TabIndex = 834
        Me.lbl_行04.Text = "5"
        Me.lbl_行04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行04.UseCompatibleTextRendering = True
        '
        'lbl_行05
        '
        Me.lbl_行05.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行05.ForeColor = System.Drawing.Color.White
        Me.lbl_行05.Location = New System.Drawing.Point(25, 237)
        Me.lbl_行05.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行05.Name = "lbl_行05"
        Me.lbl_行05.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行05.TabIndex = 835
        Me.lbl_行05.Text = "6"
        Me.lbl_行05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行05.UseCompatibleTextRendering = True
        '
        'lbl_行06
        '
        Me.lbl_行06.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行06.ForeColor = System.Drawing.Color.White
        Me.lbl_行06.Location = New System.Drawing.Point(25, 262)
        Me.lbl_行06.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行06.Name = "lbl_行06"
        Me.lbl_行06.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行06.TabIndex = 836
        Me.lbl_行06.Text = "7"
        Me.lbl_行06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行06.UseCompatibleTextRendering = True
        '
        'lbl_行07
        '
        Me.lbl_行07.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行07.ForeColor = System.Drawing.Color.White
        Me.lbl_行07.Location = New System.Drawing.Point(25, 287)
        Me.lbl_行07.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行07.Name = "lbl_行07"
        Me.lbl_行07.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行07.TabIndex = 837
        Me.lbl_行07.Text = "8"
        Me.lbl_行07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行07.UseCompatibleTextRendering = True
        '
        'lbl_行08
        '
        Me.lbl_行08.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行08.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行08.ForeColor = System.Drawing.Color.White
        Me.lbl_行08.Location = New System.Drawing.Point(25, 312)
        Me.lbl_行08.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行08.Name = "lbl_行08"
        Me.lbl_行08.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行08.TabIndex = 838
        Me.lbl_行08.Text = "9"
        Me.lbl_行08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行08.UseCompatibleTextRendering = True
        '
        'lbl_行09
        '
        Me.lbl_行09.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行09.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行09.ForeColor = System.Drawing.Color.White
        Me.lbl_行09.Location = New System.Drawing.Point(25, 337)
        Me.lbl_行09.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行09.Name = "lbl_行09"
        Me.lbl_行09.Size = New System.Drawing.Size(50, 25)
        Me.lbl_行09.TabIndex = 839
        Me.lbl_行09.Text = "10"
        Me.lbl_行09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行09.UseCompatibleTextRendering = True
        '
        'lbl_行19
        '
        Me.lbl_行19.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行19.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行19.ForeColor = System.Drawing.Color.White
        Me.lbl_行19.Location = New System.Drawing.Point(25, 589)
        Me.lbl_行19.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行19.Name = "lbl_行19"
        Me.lbl_行19.Size = New System.Drawing.Size(50, 25)
        Me.lbl_行19.TabIndex = 826
        Me.lbl_行19.Text = "20"
        Me.lbl_行19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行19.UseCompatibleTextRendering = True
        '
        'lbl_行18
        '
        Me.lbl_行18.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行18.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行18.ForeColor = System.Drawing.Color.White
        Me.lbl_行18.Location = New System.Drawing.Point(25, 564)
        Me.lbl_行18.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行18.Name = "lbl_行18"
        Me.lbl_行18.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行18.TabIndex = 825
        Me.lbl_行18.Text = "19"
        Me.lbl_行18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行18.UseCompatibleTextRendering = True
        '
        'lbl_行10
        '
        Me.lbl_行10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行10.ForeColor = System.Drawing.Color.White
        Me.lbl_行10.Location = New System.Drawing.Point(25, 363)
        Me.lbl_行10.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行10.Name = "lbl_行10"
        Me.lbl_行10.Size = New System.Drawing.Size(50, 25)
        Me.lbl_行10.TabIndex = 840
        Me.lbl_行10.Text = "11"
        Me.lbl_行10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行10.UseCompatibleTextRendering = True
        '
        'lbl_行17
        '
        Me.lbl_行17.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行17.ForeColor = System.Drawing.Color.White
        Me.lbl_行17.Location = New System.Drawing.Point(25, 539)
        Me.lbl_行17.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行17.Name = "lbl_行17"
        Me.lbl_行17.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行17.TabIndex = 824
        Me.lbl_行17.Text = "18"
        Me.lbl_行17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行17.UseCompatibleTextRendering = True
        '
        'lbl_行16
        '
        Me.lbl_行16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行16.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行16.ForeColor = System.Drawing.Color.White
        Me.lbl_行16.Location = New System.Drawing.Point(25, 514)
        Me.lbl_行16.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行16.Name = "lbl_行16"
        Me.lbl_行16.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行16.TabIndex = 823
        Me.lbl_行16.Text = "17"
        Me.lbl_行16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行16.UseCompatibleTextRendering = True
        '
        'lbl_行11
        '
        Me.lbl_行11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行11.ForeColor = System.Drawing.Color.White
        Me.lbl_行11.Location = New System.Drawing.Point(25, 389)
        Me.lbl_行11.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行11.Name = "lbl_行11"
        Me.lbl_行11.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行11.TabIndex = 841
        Me.lbl_行11.Text = "12"
        Me.lbl_行11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行11.UseCompatibleTextRendering = True
        '
        'lbl_行15
        '
        Me.lbl_行15.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行15.ForeColor = System.Drawing.Color.White
        Me.lbl_行15.Location = New System.Drawing.Point(25, 489)
        Me.lbl_行15.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行15.Name = "lbl_行15"
        Me.lbl_行15.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行15.TabIndex = 822
        Me.lbl_行15.Text = "16"
        Me.lbl_行15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行15.UseCompatibleTextRendering = True
        '
        'lbl_行12
        '
        Me.lbl_行12.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行12.ForeColor = System.Drawing.Color.White
        Me.lbl_行12.Location = New System.Drawing.Point(25, 414)
        Me.lbl_行12.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行12.Name = "lbl_行12"
        Me.lbl_行12.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行12.TabIndex = 842
        Me.lbl_行12.Text = "13"
        Me.lbl_行12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行12.UseCompatibleTextRendering = True
        '
        'lbl_行13
        '
        Me.lbl_行13.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行13.ForeColor = System.Drawing.Color.White
        Me.lbl_行13.Location = New System.Drawing.Point(25, 439)
        Me.lbl_行13.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行13.Name = "lbl_行13"
        Me.lbl_行13.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行13.TabIndex = 843
        Me.lbl_行13.Text = "14"
        Me.lbl_行13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行13.UseCompatibleTextRendering = True
        '
        'lbl_行14
        '
        Me.lbl_行14.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行14.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行14.ForeColor = System.Drawing.Color.White
        Me.lbl_行14.Location = New System.Drawing.Point(25, 464)
        Me.lbl_行14.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行14.Name = "lbl_行14"
        Me.lbl_行14.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行14.TabIndex = 844
        Me.lbl_行14.Text = "15"
        Me.lbl_行14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行14.UseCompatibleTextRendering = True
        '
        '要加療期間確認
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(886, 645)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_月平均17)
        Me.Controls.Add(Me.lbl_月平均18)
        Me.Controls.Add(Me.lbl_月平均19)
        Me.Controls.Add(Me.lbl_月平均16)
        Me.Controls.Add(Me.lbl_月平均15)
        Me.Controls.Add(Me.lbl_月平均14)
        Me.Controls.Add(Me.lbl_月平均13)
        Me.Controls.Add(Me.lbl_月平均12)
        Me.Controls.Add(Me.lbl_月平均11)
        Me.Controls.Add(Me.lbl_月平均10)
        Me.Controls.Add(Me.lbl_月平均09)
        Me.Controls.Add(Me.lbl_月平均08)
        Me.Controls.Add(Me.lbl_月平均07)
        Me.Controls.Add(Me.lbl_月平均06)
        Me.Controls.Add(Me.lbl_月平均05)
        Me.Controls.Add(Me.lbl_月平均04)
        Me.Controls.Add(Me.lbl_月平均03)
        Me.Controls.Add(Me.lbl_月平均02)
        Me.Controls.Add(Me.lbl_月平均01)
        Me.Controls.Add(Me.lbl_月平均00)
        Me.Controls.Add(Me.lbl_前回交付17)
        Me.Controls.Add(Me.lbl_前回交付18)
        Me.Controls.Add(Me.lbl_前回交付19)
        Me.Controls.Add(Me.lbl_前回交付16)
        Me.Controls.Add(Me.lbl_前回交付15)
        Me.Controls.Add(Me.lbl_前回交付14)
        Me.Controls.Add(Me.lbl_前回交付13)
        Me.Controls.Add(Me.lbl_前回交付12)
        Me.Controls.Add(Me.lbl_前回交付11)
        Me.Controls.Add(Me.lbl_前回交付10)
        Me.Controls.Add(Me.lbl_前回交付09)
        Me.Controls.Add(Me.lbl_前回交付08)
        Me.Controls.Add(Me.lbl_前回交付07)
        Me.Controls.Add(Me.lbl_前回交付06)
        Me.Controls.Add(Me.lbl_前回交付05)
        Me.Controls.Add(Me.lbl_前回交付04)
        Me.Controls.Add(Me.lbl_前回交付03)
        Me.Controls.Add(Me.lbl_前回交付02)
        Me.Controls.Add(Me.lbl_前回交付01)
        Me.Controls.Add(Me.lbl_前回交付00)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.lbl_不正17)
        Me.Controls.Add(Me.lbl_不正18)
        Me.Controls.Add(Me.lbl_不正19)
        Me.Controls.Add(Me.lbl_不正16)
        Me.Controls.Add(Me.lbl_不正15)
        Me.Controls.Add(Me.lbl_不正14)
        Me.Controls.Add(Me.lbl_不正13)
        Me.Controls.Add(Me.lbl_不正12)
        Me.Controls.Add(Me.lbl_不正11)
        Me.Controls.Add(Me.lbl_不正10)
        Me.Controls.Add(Me.lbl_不正09)
        Me.Controls.Add(Me.lbl_不正08)
        Me.Controls.Add(Me.lbl_不正07)
        Me.Controls.Add(Me.lbl_不正06)
        Me.Controls.Add(Me.lbl_不正05)
        Me.Controls.Add(Me.lbl_不正04)
        Me.Controls.Add(Me.lbl_不正03)
        Me.Controls.Add(Me.lbl_不正02)
        Me.Controls.Add(Me.lbl_不正01)
        Me.Controls.Add(Me.lbl_不正00)
        Me.Controls.Add(Me.lbl_期間E17)
        Me.Controls.Add(Me.lbl_期間E18)
        Me.Controls.Add(Me.lbl_期間E19)
        Me.Controls.Add(Me.lbl_期間E16)
        Me.Controls.Add(Me.lbl_期間E15)
        Me.Controls.Add(Me.lbl_期間E14)
        Me.Controls.Add(Me.lbl_期間E13)
        Me.Controls.Add(Me.lbl_期間E12)
        Me.Controls.Add(Me.lbl_期間E11)
        Me.Controls.Add(Me.lbl_期間E10)
        Me.Controls.Add(Me.lbl_期間E09)
        Me.Controls.Add(Me.lbl_期間E08)
        Me.Controls.Add(Me.lbl_期間E07)
        Me.Controls.Add(Me.lbl_期間E06)
        Me.Controls.Add(Me.lbl_期間E05)
        Me.Controls.Add(Me.lbl_期間E04)
        Me.Controls.Add(Me.lbl_期間E03)
        Me.Controls.Add(Me.lbl_期間E02)
        Me.Controls.Add(Me.lbl_期間E01)
        Me.Controls.Add(Me.lbl_期間E00)
        Me.Controls.Add(Me.lbl_期間S17)
        Me.Controls.Add(Me.lbl_期間S18)
        Me.Controls.Add(Me.lbl_期間S19)
        Me.Controls.Add(Me.lbl_期間S16)
        Me.Controls.Add(Me.lbl_期間S15)
        Me.Controls.Add(Me.lbl_期間S14)
        Me.Controls.Add(Me.lbl_期間S13)
        Me.Controls.Add(Me.lbl_期間S12)
        Me.Controls.Add(Me.lbl_期間S11)
        Me.Controls.Add(Me.lbl_期間S10)
        Me.Controls.Add(Me.lbl_期間S09)
        Me.Controls.Add(Me.lbl_期間S08)
        Me.Controls.Add(Me.lbl_期間S07)
        Me.Controls.Add(Me.lbl_期間S06)
        Me.Controls.Add(Me.lbl_期間S05)
        Me.Controls.Add(Me.lbl_期間S04)
        Me.Controls.Add(Me.lbl_期間S03)
        Me.Controls.Add(Me.lbl_期間S02)
        Me.Controls.Add(Me.lbl_期間S01)
        Me.Controls.Add(Me.lbl_期間S00)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.lbl_患者ID17)
        Me.Controls.Add(Me.lbl_患者ID18)
        Me.Controls.Add(Me.lbl_患者ID19)
        Me.Controls.Add(Me.lbl_患者ID16)
        Me.Controls.Add(Me.lbl_患者ID15)
        Me.Controls.Add(Me.lbl_患者ID14)
        Me.Controls.Add(Me.lbl_患者ID13)
        Me.Controls.Add(Me.lbl_患者ID12)
        Me.Controls.Add(Me.lbl_患者ID11)
        Me.Controls.Add(Me.lbl_患者ID10)
        Me.Controls.Add(Me.lbl_患者ID09)
        Me.Controls.Add(Me.lbl_患者ID08)
        Me.Controls.Add(Me.lbl_患者ID07)
        Me.Controls.Add(Me.lbl_患者ID06)
        Me.Controls.Add(Me.lbl_患者ID05)
        Me.Controls.Add(Me.lbl_患者ID04)
        Me.Controls.Add(Me.lbl_患者ID03)
        Me.Controls.Add(Me.lbl_患者ID02)
        Me.Controls.Add(Me.lbl_患者ID01)
        Me.Controls.Add(Me.lbl_患者ID00)
        Me.Controls.Add(Me.lbl_患者名17)
        Me.Controls.Add(Me.lbl_患者名18)
        Me.Controls.Add(Me.lbl_患者名19)
        Me.Controls.Add(Me.lbl_患者名16)
        Me.Controls.Add(Me.lbl_患者名15)
        Me.Controls.Add(Me.lbl_患者名14)
        Me.Controls.Add(Me.lbl_患者名13)
        Me.Controls.Add(Me.lbl_患者名12)
        Me.Controls.Add(Me.lbl_患者名11)
        Me.Controls.Add(Me.lbl_患者名10)
        Me.Controls.Add(Me.lbl_患者名09)
        Me.Controls.Add(Me.lbl_患者名08)
        Me.Controls.Add(Me.lbl_患者名07)
        Me.Controls.Add(Me.lbl_患者名06)
        Me.Controls.Add(Me.lbl_患者名05)
        Me.Controls.Add(Me.lbl_患者名04)
        Me.Controls.Add(Me.lbl_患者名03)
        Me.Controls.Add(Me.lbl_患者名02)
        Me.Controls.Add(Me.lbl_患者名01)
        Me.Controls.Add(Me.lbl_患者名00)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.lbl_行00)
        Me.Controls.Add(Me.lbl_行01)
        Me.Controls.Add(Me.lbl_行02)
        Me.Controls.Add(Me.lbl_行03)
        Me.Controls.Add(Me.lbl_行04)
        Me.Controls.Add(Me.lbl_行05)
        Me.Controls.Add(Me.lbl_行06)
        Me.Controls.Add(Me.lbl_行07)
        Me.Controls.Add(Me.lbl_行08)
        Me.Controls.Add(Me.lbl_行09)
        Me.Controls.Add(Me.lbl_行19)
        Me.Controls.Add(Me.lbl_行18)
        Me.Controls.Add(Me.lbl_行10)
        Me.Controls.Add(Me.lbl_行17)
        Me.Controls.Add(Me.lbl_行16)
        Me.Controls.Add(Me.lbl_行11)
        Me.Controls.Add(Me.lbl_行15)
        Me.Controls.Add(Me.lbl_行12)
        Me.Controls.Add(Me.lbl_行13)
        Me.Controls.Add(Me.lbl_行14)
        Me.Controls.Add(Me.ckb_許可19)
        Me.Controls.Add(Me.ckb_許可18)
        Me.Controls.Add(Me.ckb_許可17)
        Me.Controls.Add(Me.ckb_許可16)
        Me.Controls.Add(Me.ckb_許可15)
        Me.Controls.Add(Me.ckb_許可14)
        Me.Controls.Add(Me.ckb_許可13)
        Me.Controls.Add(Me.ckb_許可12)
        Me.Controls.Add(Me.ckb_許可11)
        Me.Controls.Add(Me.ckb_許可10)
        Me.Controls.Add(Me.ckb_許可09)
        Me.Controls.Add(Me.ckb_許可08)
        Me.Controls.Add(Me.ckb_許可07)
        Me.Controls.Add(Me.ckb_許可06)
        Me.Controls.Add(Me.ckb_許可05)
        Me.Controls.Add(Me.ckb_許可04)
        Me.Controls.Add(Me.ckb_許可03)
        Me.Controls.Add(Me.ckb_許可02)
        Me.Controls.Add(Me.ckb_許可01)
        Me.Controls.Add(Me.lbl_許可19)
        Me.Controls.Add(Me.lbl_許可18)
        Me.Controls.Add(Me.lbl_許可17)
        Me.Controls.Add(Me.lbl_許可16)
        Me.Controls.Add(Me.lbl_許可15)
        Me.Controls.Add(Me.lbl_許可14)
        Me.Controls.Add(Me.lbl_許可13)
        Me.Controls.Add(Me.lbl_許可12)
        Me.Controls.Add(Me.lbl_許可11)
        Me.Controls.Add(Me.lbl_許可10)
        Me.Controls.Add(Me.lbl_許可09)
        Me.Controls.Add(Me.lbl_許可08)
        Me.Controls.Add(Me.lbl_許可07)
        Me.Controls.Add(Me.lbl_許可06)
        Me.Controls.Add(Me.lbl_許可05)
        Me.Controls.Add(Me.lbl_許可04)
        Me.Controls.Add(Me.lbl_許可03)
        Me.Controls.Add(Me.lbl_許可02)
        Me.Controls.Add(Me.lbl_許可01)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ckb_許可00)
        Me.Controls.Add(Me.ToolStrip見出)
        Me.Controls.Add(Me.StatusStrip)
        Me.Controls.Add(Me.VScrollBar)
        Me.Controls.Add(Me.lbl_許可00)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.KeyPreview = True
        Me.Name = "要加療期間確認"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "要加療期間確認"
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.ToolStrip見出.ResumeLayout(False)
        Me.ToolStrip見出.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
