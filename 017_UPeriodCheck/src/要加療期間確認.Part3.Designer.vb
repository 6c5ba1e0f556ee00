Partial Class 要加療期間確認
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        '
        'lbl_期間E05
        '
        Me.lbl_期間E05.Name = "lbl_期間E05"
        Me.lbl_期間E05.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E05.TabIndex = 891
        Me.lbl_期間E05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E04
        '
        Me.lbl_期間E04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E04.Location = New System.Drawing.Point(613, 211)
        Me.lbl_期間E04.Name = "lbl_期間E04"
        Me.lbl_期間E04.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E04.TabIndex = 890
        Me.lbl_期間E04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E03
        '
        Me.lbl_期間E03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E03.Location = New System.Drawing.Point(613, 186)
        Me.lbl_期間E03.Name = "lbl_期間E03"
        Me.lbl_期間E03.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E03.TabIndex = 889
        Me.lbl_期間E03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E02
        '
        Me.lbl_期間E02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E02.Location = New System.Drawing.Point(613, 161)
        Me.lbl_期間E02.Name = "lbl_期間E02"
        Me.lbl_期間E02.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E02.TabIndex = 888
        Me.lbl_期間E02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E01
        '
        Me.lbl_期間E01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E01.Location = New System.Drawing.Point(613, 136)
        Me.lbl_期間E01.Name = "lbl_期間E01"
        Me.lbl_期間E01.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E01.TabIndex = 887
        Me.lbl_期間E01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E00
        '
        Me.lbl_期間E00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E00.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E00.Location = New System.Drawing.Point(613, 111)
        Me.lbl_期間E00.Name = "lbl_期間E00"
        Me.lbl_期間E00.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E00.TabIndex = 886
        Me.lbl_期間E00.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S17
        '
        Me.lbl_期間S17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S17.Location = New System.Drawing.Point(479, 538)
        Me.lbl_期間S17.Name = "lbl_期間S17"
        Me.lbl_期間S17.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S17.TabIndex = 882
        Me.lbl_期間S17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S18
        '
        Me.lbl_期間S18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S18.Location = New System.Drawing.Point(479, 563)
        Me.lbl_期間S18.Name = "lbl_期間S18"
        Me.lbl_期間S18.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S18.TabIndex = 883
        Me.lbl_期間S18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S19
        '
        Me.lbl_期間S19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S19.Location = New System.Drawing.Point(479, 588)
        Me.lbl_期間S19.Name = "lbl_期間S19"
        Me.lbl_期間S19.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S19.TabIndex = 884
        Me.lbl_期間S19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S16
        '
        Me.lbl_期間S16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S16.Location = New System.Drawing.Point(479, 513)
        Me.lbl_期間S16.Name = "lbl_期間S16"
        Me.lbl_期間S16.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S16.TabIndex = 881
        Me.lbl_期間S16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S15
        '
        Me.lbl_期間S15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S15.Location = New System.Drawing.Point(479, 488)
        Me.lbl_期間S15.Name = "lbl_期間S15"
        Me.lbl_期間S15.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S15.TabIndex = 880
        Me.lbl_期間S15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S14
        '
        Me.lbl_期間S14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S14.Location = New System.Drawing.Point(479, 463)
        Me.lbl_期間S14.Name = "lbl_期間S14"
        Me.lbl_期間S14.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S14.TabIndex = 879
        Me.lbl_期間S14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S13
        '
        Me.lbl_期間S13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S13.Location = New System.Drawing.Point(479, 438)
        Me.lbl_期間S13.Name = "lbl_期間S13"
        Me.lbl_期間S13.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S13.TabIndex = 878
        Me.lbl_期間S13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S12
        '
        Me.lbl_期間S12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S12.Location = New System.Drawing.Point(479, 413)
        Me.lbl_期間S12.Name = "lbl_期間S12"
        Me.lbl_期間S12.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S12.TabIndex = 877
        Me.lbl_期間S12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S11
        '
        Me.lbl_期間S11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S11.Location = New System.Drawing.Point(479, 388)
        Me.lbl_期間S11.Name = "lbl_期間S11"
        Me.lbl_期間S11.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S11.TabIndex = 876
        Me.lbl_期間S11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S10
        '
        Me.lbl_期間S10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S10.Location = New System.Drawing.Point(479, 363)
        Me.lbl_期間S10.Name = "lbl_期間S10"
        Me.lbl_期間S10.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S10.TabIndex = 875
        Me.lbl_期間S10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S09
        '
        Me.lbl_期間S09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S09.Location = New System.Drawing.Point(479, 336)
        Me.lbl_期間S09.Name = "lbl_期間S09"
        Me.lbl_期間S09.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S09.TabIndex = 874
        Me.lbl_期間S09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S08
        '
        Me.lbl_期間S08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S08.Location = New System.Drawing.Point(479, 311)
        Me.lbl_期間S08.Name = "lbl_期間S08"
        Me.lbl_期間S08.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S08.TabIndex = 873
        Me.lbl_期間S08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S07
        '
        Me.lbl_期間S07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S07.Location = New System.Drawing.Point(479, 286)
        Me.lbl_期間S07.Name = "lbl_期間S07"
        Me.lbl_期間S07.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S07.TabIndex = 872
        Me.lbl_期間S07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S06
        '
        Me.lbl_期間S06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S06.Location = New System.Drawing.Point(479, 261)
        Me.lbl_期間S06.Name = "lbl_期間S06"
        Me.lbl_期間S06.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S06.TabIndex = 871
        Me.lbl_期間S06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S05
        '
        Me.lbl_期間S05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S05.Location = New System.Drawing.Point(479, 236)
        Me.lbl_期間S05.Name = "lbl_期間S05"
        Me.lbl_期間S05.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S05.TabIndex = 870
        Me.lbl_期間S05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S04
        '
        Me.lbl_期間S04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S04.Location = New System.Drawing.Point(479, 211)
        Me.lbl_期間S04.Name = "lbl_期間S04"
        Me.lbl_期間S04.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S04.TabIndex = 869
        Me.lbl_期間S04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S03
        '
        Me.lbl_期間S03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S03.Location = New System.Drawing.Point(479, 186)
        Me.lbl_期間S03.Name = "lbl_期間S03"
        Me.lbl_期間S03.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S03.TabIndex = 868
        Me.lbl_期間S03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S02
        '
        Me.lbl_期間S02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S02.Location = New System.Drawing.Point(479, 161)
        Me.lbl_期間S02.Name = "lbl_期間S02"
        Me.lbl_期間S02.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S02.TabIndex = 867
        Me.lbl_期間S02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S01
        '
        Me.lbl_期間S01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S01.Location = New System.Drawing.Point(479, 136)
        Me.lbl_期間S01.Name = "lbl_期間S01"
        Me.lbl_期間S01.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S01.TabIndex = 866
        Me.lbl_期間S01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間S00
        '
        Me.lbl_期間S00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間S00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間S00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間S00.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間S00.Location = New System.Drawing.Point(479, 111)
        Me.lbl_期間S00.Name = "lbl_期間S00"
        Me.lbl_期間S00.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間S00.TabIndex = 865
        Me.lbl_期間S00.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(479, 64)
        Me.Label27.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(269, 45)
        Me.Label27.TabIndex = 885
        Me.Label27.Text = "要 加 療 期 間"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label27.UseCompatibleTextRendering = True
        '
        'lbl_患者ID17
        '
        Me.lbl_患者ID17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID17.Location = New System.Drawing.Point(76, 538)
        Me.lbl_患者ID17.Name = "lbl_患者ID17"
        Me.lbl_患者ID17.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID17.TabIndex = 862
        Me.lbl_患者ID17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID18
        '
        Me.lbl_患者ID18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID18.Location = New System.Drawing.Point(76, 563)
        Me.lbl_患者ID18.Name = "lbl_患者ID18"
        Me.lbl_患者ID18.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID18.TabIndex = 863
        Me.lbl_患者ID18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID19
        '
        Me.lbl_患者ID19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID19.Location = New System.Drawing.Point(76, 588)
        Me.lbl_患者ID19.Name = "lbl_患者ID19"
        Me.lbl_患者ID19.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID19.TabIndex = 864
        Me.lbl_患者ID19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID16
        '
        Me.lbl_患者ID16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID16.Location = New System.Drawing.Point(76, 513)
        Me.lbl_患者ID16.Name = "lbl_患者ID16"
        Me.lbl_患者ID16.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID16.TabIndex = 861
        Me.lbl_患者ID16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID15
        '
        Me.lbl_患者ID15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID15.Location = New System.Drawing.Point(76, 488)
        Me.lbl_患者ID15.Name = "lbl_患者ID15"
        Me.lbl_患者ID15.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID15.TabIndex = 860
        Me.lbl_患者ID15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID14
        '
        Me.lbl_患者ID14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID14.Location = New System.Drawing.Point(76, 463)
        Me.lbl_患者ID14.Name = "lbl_患者ID14"
        Me.lbl_患者ID14.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID14.TabIndex = 859
        Me.lbl_患者ID14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID13
        '
        Me.lbl_患者ID13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID13.Location = New System.Drawing.Point(76, 438)
        Me.lbl_患者ID13.Name = "lbl_患者ID13"
        Me.lbl_患者ID13.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID13.TabIndex = 858
        Me.lbl_患者ID13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID12
        '
        Me.lbl_患者ID12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID12.Location = New System.Drawing.Point(76, 413)
        Me.lbl_患者ID12.Name = "lbl_患者ID12"
        Me.lbl_患者ID12.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID12.TabIndex = 857
        Me.lbl_患者ID12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID11
        '
        Me.lbl_患者ID11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID11.Location = New System.Drawing.Point(76, 388)
        Me.lbl_患者ID11.Name = "lbl_患者ID11"
        Me.lbl_患者ID11.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID11.TabIndex = 856
        Me.lbl_患者ID11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID10
        '
        Me.lbl_患者ID10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID10.Location = New System.Drawing.Point(76, 363)
        Me.lbl_患者ID10.Name = "lbl_患者ID10"
        Me.lbl_患者ID10.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID10.TabIndex = 855
        Me.lbl_患者ID10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID09
        '
        Me.lbl_患者ID09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID09.Location = New System.Drawing.Point(76, 336)
        Me.lbl_患者ID09.Name = "lbl_患者ID09"
        Me.lbl_患者ID09.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID09.TabIndex = 854
        Me.lbl_患者ID09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID08
        '
        Me.lbl_患者ID08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID08.Location = New System.Drawing.Point(76, 311)
        Me.lbl_患者ID08.Name = "lbl_患者ID08"
        Me.lbl_患者ID08.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID08.TabIndex = 853
        Me.lbl_患者ID08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID07
        '
        Me.lbl_患者ID07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID07.Location = New System.Drawing.Point(76, 286)
        Me.lbl_患者ID07.Name = "lbl_患者ID07"
        Me.lbl_患者ID07.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID07.TabIndex = 852
        Me.lbl_患者ID07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID06
        '
        Me.lbl_患者ID06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID06.Location = New System.Drawing.Point(76, 261)
        Me.lbl_患者ID06.Name = "lbl_患者ID06"
        Me.lbl_患者ID06.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID06.TabIndex = 851
        Me.lbl_患者ID06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID05
        '
        Me.lbl_患者ID05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID05.Location = New System.Drawing.Point(76, 236)
        Me.lbl_患者ID05.Name = "lbl_患者ID05"
        Me.lbl_患者ID05.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID05.TabIndex = 850
        Me.lbl_患者ID05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID04
        '
        Me.lbl_患者ID04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID04.Location = New System.Drawing.Point(76, 211)
        Me.lbl_患者ID04.Name = "lbl_患者ID04"
        Me.lbl_患者ID04.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID04.TabIndex = 849
        Me.lbl_患者ID04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID03
        '
        Me.lbl_患者ID03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID03.Location = New System.Drawing.Point(76, 186)
        Me.lbl_患者ID03.Name = "lbl_患者ID03"
        Me.lbl_患者ID03.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID03.TabIndex = 848
        Me.lbl_患者ID03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID02
        '
        Me.lbl_患者ID02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID02.Location = New System.Drawing.Point(76, 161)
        Me.lbl_患者ID02.Name = "lbl_患者ID02"
        Me.lbl_患者ID02.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID02.TabIndex = 847
        Me.lbl_患者ID02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID01
        '
        Me.lbl_患者ID01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID01.Location = New System.Drawing.Point(76, 136)
        Me.lbl_患者ID01.Name = "lbl_患者ID01"
        Me.lbl_患者ID01.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID01.TabIndex = 846
        Me.lbl_患者ID01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者ID00
        '
        Me.lbl_患者ID00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者ID00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者ID00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者ID00.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者ID00.Location = New System.Drawing.Point(76, 111)
        Me.lbl_患者ID00.Name = "lbl_患者ID00"
        Me.lbl_患者ID00.Size = New System.Drawing.Size(62, 26)
        Me.lbl_患者ID00.TabIndex = 845
        Me.lbl_患者ID00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_患者名17
        '
        Me.lbl_患者名17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名17.Location = New System.Drawing.Point(137, 538)
        Me.lbl_患者名17.Name = "lbl_患者名17"
        Me.lbl_患者名17.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名17.TabIndex = 819
        Me.lbl_患者名17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名18
        '
        Me.lbl_患者名18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名18.Location = New System.Drawing.Point(137, 563)
        Me.lbl_患者名18.Name = "lbl_患者名18"
        Me.lbl_患者名18.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名18.TabIndex = 820
        Me.lbl_患者名18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名19
        '
        Me.lbl_患者名19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名19.Location = New System.Drawing.Point(137, 588)
        Me.lbl_患者名19.Name = "lbl_患者名19"
        Me.lbl_患者名19.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名19.TabIndex = 821
        Me.lbl_患者名19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名16
        '
        Me.lbl_患者名16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名16.Location = New System.Drawing.Point(137, 513)
        Me.lbl_患者名16.Name = "lbl_患者名16"
        Me.lbl_患者名16.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名16.TabIndex = 818
        Me.lbl_患者名16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名15
        '
        Me.lbl_患者名15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名15.Location = New System.Drawing.Point(137, 488)
        Me.lbl_患者名15.Name = "lbl_患者名15"
        Me.lbl_患者名15.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名15.TabIndex = 817
        Me.lbl_患者名15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名14
        '
        Me.lbl_患者名14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名14.Location = New System.Drawing.Point(137, 463)
        Me.lbl_患者名14.Name = "lbl_患者名14"
        Me.lbl_患者名14.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名14.TabIndex = 816
        Me.lbl_患者名14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名13
        '
        Me.lbl_患者名13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名13.Location = New System.Drawing.Point(137, 438)
        Me.lbl_患者名13.Name = "lbl_患者名13"
        Me.lbl_患者名13.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名13.TabIndex = 815
        Me.lbl_患者名13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名12
        '
        Me.lbl_患者名12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名12.Location = New System.Drawing.Point(137, 413)
        Me.lbl_患者名12.Name = "lbl_患者名12"
        Me.lbl_患者名12.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名12.TabIndex = 814
        Me.lbl_患者名12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名11
        '
        Me.lbl_患者名11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名11.Location = New System.Drawing.Point(137, 388)
        Me.lbl_患者名11.Name = "lbl_患者名11"
        Me.lbl_患者名11.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名11.TabIndex = 813
        Me.lbl_患者名11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名10
        '
        Me.lbl_患者名10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名10.Location = New System.Drawing.Point(137, 363)
        Me.lbl_患者名10.Name = "lbl_患者名10"
        Me.lbl_患者名10.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名10.TabIndex = 812
        Me.lbl_患者名10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名09
        '
        Me.lbl_患者名09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名09.Location = New System.Drawing.Point(137, 336)
        Me.lbl_患者名09.Name = "lbl_患者名09"
        Me.lbl_患者名09.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名09.TabIndex = 811
        Me.lbl_患者名09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名08
        '
        Me.lbl_患者名08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名08.Location = New System.Drawing.Point(137, 311)
        Me.lbl_患者名08.Name = "lbl_患者名08"
        Me.lbl_患者名08.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名08.TabIndex = 810
        Me.lbl_患者名08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名07
        '
        Me.lbl_患者名07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名07.Location = New System.Drawing.Point(137, 286)
        Me.lbl_患者名07.Name = "lbl_患者名07"
        Me.lbl_患者名07.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名07.TabIndex = 809
        Me.lbl_患者名07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名06
        '
        Me.lbl_患者名06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名06.Location = New System.Drawing.Point(137, 261)
        Me.lbl_患者名06.Name = "lbl_患者名06"
        Me.lbl_患者名06.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名06.TabIndex = 808
        Me.lbl_患者名06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名05
        '
        Me.lbl_患者名05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名05.Location = New System.Drawing.Point(137, 236)
        Me.lbl_患者名05.Name = "lbl_患者名05"
        Me.lbl_患者名05.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名05.TabIndex = 807
        Me.lbl_患者名05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名04
        '
        Me.lbl_患者名04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名04.Location = New System.Drawing.Point(137, 211)
        Me.lbl_患者名04.Name = "lbl_患者名04"
        Me.lbl_患者名04.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名04.TabIndex = 806
        Me.lbl_患者名04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名03
        '
        Me.lbl_患者名03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名03.Location = New System.Drawing.Point(137, 186)
        Me.lbl_患者名03.Name = "lbl_患者名03"
        Me.lbl_患者名03.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名03.TabIndex = 805
        Me.lbl_患者名03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名02
        '
        Me.lbl_患者名02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名02.Location = New System.Drawing.Point(137, 161)
        Me.lbl_患者名02.Name = "lbl_患者名02"
        Me.lbl_患者名02.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名02.TabIndex = 804
        Me.lbl_患者名02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名01
        '
        Me.lbl_患者名01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名01.Location = New System.Drawing.Point(137, 136)
        Me.lbl_患者名01.Name = "lbl_患者名01"
        Me.lbl_患者名01.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名01.TabIndex = 803
        Me.lbl_患者名01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_患者名00
        '
        Me.lbl_患者名00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_患者名00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_患者名00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_患者名00.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_患者名00.Location = New System.Drawing.Point(137, 111)
        Me.lbl_患者名00.Name = "lbl_患者名00"
        Me.lbl_患者名00.Size = New System.Drawing.Size(212, 26)
        Me.lbl_患者名00.TabIndex = 802
        Me.lbl_患者名00.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(25, 64)
        Me.Label4.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 45)
        Me.Label4.TabIndex = 829
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(76, 64)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 45)
        Me.Label2.TabIndex = 827
        Me.Label2.Text = "患者ID"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(138, 64)
        Me.Label26.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(212, 45)
        Me.Label26.TabIndex = 828
        Me.Label26.Text = "患者名"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.UseCompatibleTextRendering = True
        '
        'lbl_行00
        '
        Me.lbl_行00.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行00.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行00.ForeColor = System.Drawing.Color.White
        Me.lbl_行00.Location = New System.Drawing.Point(25, 111)
        Me.lbl_行00.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行00.Name = "lbl_行00"
        Me.lbl_行00.Size = New System.Drawing.Size(50, 25)
        Me.lbl_行00.TabIndex = 830
        Me.lbl_行00.Text = "1"
        Me.lbl_行00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行00.UseCompatibleTextRendering = True
        '
        'lbl_行01
        '
        Me.lbl_行01.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行01.ForeColor = System.Drawing.Color.White
        Me.lbl_行01.Location = New System.Drawing.Point(25, 137)
        Me.lbl_行01.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.lbl_行01.Name = "lbl_行01"
        Me.lbl_行01.Size = New System.Drawing.Size(50, 24)
        Me.lbl_行01.TabIndex = 831
        Me.lbl_行01.Text = "2"
        Me.lbl_行01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl_行01.UseCompatibleTextRendering = True
        '
        'lbl_行02
        '
        Me.lbl_行02.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lbl_行02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_行02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_行02.ForeColor = System.Drawing.Color.White
    End Sub

End Class
