Partial Class 要加療期間確認
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'lbl_月平均16
        '
        Me.lbl_月平均16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均16.Location = New System.Drawing.Point(443, 513)
        Me.lbl_月平均16.Name = "lbl_月平均16"
        Me.lbl_月平均16.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均16.TabIndex = 964
        Me.lbl_月平均16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均15
        '
        Me.lbl_月平均15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均15.Location = New System.Drawing.Point(443, 488)
        Me.lbl_月平均15.Name = "lbl_月平均15"
        Me.lbl_月平均15.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均15.TabIndex = 963
        Me.lbl_月平均15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均14
        '
        Me.lbl_月平均14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均14.Location = New System.Drawing.Point(443, 463)
        Me.lbl_月平均14.Name = "lbl_月平均14"
        Me.lbl_月平均14.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均14.TabIndex = 962
        Me.lbl_月平均14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均13
        '
        Me.lbl_月平均13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均13.Location = New System.Drawing.Point(443, 438)
        Me.lbl_月平均13.Name = "lbl_月平均13"
        Me.lbl_月平均13.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均13.TabIndex = 961
        Me.lbl_月平均13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均12
        '
        Me.lbl_月平均12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均12.Location = New System.Drawing.Point(443, 413)
        Me.lbl_月平均12.Name = "lbl_月平均12"
        Me.lbl_月平均12.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均12.TabIndex = 960
        Me.lbl_月平均12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均11
        '
        Me.lbl_月平均11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均11.Location = New System.Drawing.Point(443, 388)
        Me.lbl_月平均11.Name = "lbl_月平均11"
        Me.lbl_月平均11.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均11.TabIndex = 959
        Me.lbl_月平均11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均10
        '
        Me.lbl_月平均10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均10.Location = New System.Drawing.Point(443, 363)
        Me.lbl_月平均10.Name = "lbl_月平均10"
        Me.lbl_月平均10.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均10.TabIndex = 958
        Me.lbl_月平均10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均09
        '
        Me.lbl_月平均09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均09.Location = New System.Drawing.Point(443, 336)
        Me.lbl_月平均09.Name = "lbl_月平均09"
        Me.lbl_月平均09.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均09.TabIndex = 957
        Me.lbl_月平均09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均08
        '
        Me.lbl_月平均08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均08.Location = New System.Drawing.Point(443, 311)
        Me.lbl_月平均08.Name = "lbl_月平均08"
        Me.lbl_月平均08.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均08.TabIndex = 956
        Me.lbl_月平均08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均07
        '
        Me.lbl_月平均07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均07.Location = New System.Drawing.Point(443, 286)
        Me.lbl_月平均07.Name = "lbl_月平均07"
        Me.lbl_月平均07.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均07.TabIndex = 955
        Me.lbl_月平均07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均06
        '
        Me.lbl_月平均06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均06.Location = New System.Drawing.Point(443, 261)
        Me.lbl_月平均06.Name = "lbl_月平均06"
        Me.lbl_月平均06.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均06.TabIndex = 954
        Me.lbl_月平均06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均05
        '
        Me.lbl_月平均05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均05.Location = New System.Drawing.Point(443, 236)
        Me.lbl_月平均05.Name = "lbl_月平均05"
        Me.lbl_月平均05.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均05.TabIndex = 953
        Me.lbl_月平均05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均04
        '
        Me.lbl_月平均04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均04.Location = New System.Drawing.Point(443, 211)
        Me.lbl_月平均04.Name = "lbl_月平均04"
        Me.lbl_月平均04.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均04.TabIndex = 952
        Me.lbl_月平均04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均03
        '
        Me.lbl_月平均03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均03.Location = New System.Drawing.Point(443, 186)
        Me.lbl_月平均03.Name = "lbl_月平均03"
        Me.lbl_月平均03.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均03.TabIndex = 951
        Me.lbl_月平均03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均02
        '
        Me.lbl_月平均02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均02.Location = New System.Drawing.Point(443, 161)
        Me.lbl_月平均02.Name = "lbl_月平均02"
        Me.lbl_月平均02.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均02.TabIndex = 950
        Me.lbl_月平均02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均01
        '
        Me.lbl_月平均01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均01.Location = New System.Drawing.Point(443, 136)
        Me.lbl_月平均01.Name = "lbl_月平均01"
        Me.lbl_月平均01.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均01.TabIndex = 949
        Me.lbl_月平均01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_月平均00
        '
        Me.lbl_月平均00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_月平均00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_月平均00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_月平均00.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_月平均00.Location = New System.Drawing.Point(443, 111)
        Me.lbl_月平均00.Name = "lbl_月平均00"
        Me.lbl_月平均00.Size = New System.Drawing.Size(35, 26)
        Me.lbl_月平均00.TabIndex = 948
        Me.lbl_月平均00.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付17
        '
        Me.lbl_前回交付17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付17.Location = New System.Drawing.Point(350, 538)
        Me.lbl_前回交付17.Name = "lbl_前回交付17"
        Me.lbl_前回交付17.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付17.TabIndex = 945
        Me.lbl_前回交付17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付18
        '
        Me.lbl_前回交付18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付18.Location = New System.Drawing.Point(350, 563)
        Me.lbl_前回交付18.Name = "lbl_前回交付18"
        Me.lbl_前回交付18.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付18.TabIndex = 946
        Me.lbl_前回交付18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付19
        '
        Me.lbl_前回交付19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付19.Location = New System.Drawing.Point(350, 588)
        Me.lbl_前回交付19.Name = "lbl_前回交付19"
        Me.lbl_前回交付19.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付19.TabIndex = 947
        Me.lbl_前回交付19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付16
        '
        Me.lbl_前回交付16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付16.Location = New System.Drawing.Point(350, 513)
        Me.lbl_前回交付16.Name = "lbl_前回交付16"
        Me.lbl_前回交付16.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付16.TabIndex = 944
        Me.lbl_前回交付16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付15
        '
        Me.lbl_前回交付15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付15.Location = New System.Drawing.Point(350, 488)
        Me.lbl_前回交付15.Name = "lbl_前回交付15"
        Me.lbl_前回交付15.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付15.TabIndex = 943
        Me.lbl_前回交付15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付14
        '
        Me.lbl_前回交付14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付14.Location = New System.Drawing.Point(350, 463)
        Me.lbl_前回交付14.Name = "lbl_前回交付14"
        Me.lbl_前回交付14.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付14.TabIndex = 942
        Me.lbl_前回交付14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付13
        '
        Me.lbl_前回交付13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付13.Location = New System.Drawing.Point(350, 438)
        Me.lbl_前回交付13.Name = "lbl_前回交付13"
        Me.lbl_前回交付13.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付13.TabIndex = 941
        Me.lbl_前回交付13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付12
        '
        Me.lbl_前回交付12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付12.Location = New System.Drawing.Point(350, 413)
        Me.lbl_前回交付12.Name = "lbl_前回交付12"
        Me.lbl_前回交付12.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付12.TabIndex = 940
        Me.lbl_前回交付12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付11
        '
        Me.lbl_前回交付11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付11.Location = New System.Drawing.Point(350, 388)
        Me.lbl_前回交付11.Name = "lbl_前回交付11"
        Me.lbl_前回交付11.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付11.TabIndex = 939
        Me.lbl_前回交付11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付10
        '
        Me.lbl_前回交付10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付10.Location = New System.Drawing.Point(350, 363)
        Me.lbl_前回交付10.Name = "lbl_前回交付10"
        Me.lbl_前回交付10.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付10.TabIndex = 938
        Me.lbl_前回交付10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付09
        '
        Me.lbl_前回交付09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付09.Location = New System.Drawing.Point(350, 336)
        Me.lbl_前回交付09.Name = "lbl_前回交付09"
        Me.lbl_前回交付09.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付09.TabIndex = 937
        Me.lbl_前回交付09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付08
        '
        Me.lbl_前回交付08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付08.Location = New System.Drawing.Point(350, 311)
        Me.lbl_前回交付08.Name = "lbl_前回交付08"
        Me.lbl_前回交付08.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付08.TabIndex = 936
        Me.lbl_前回交付08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付07
        '
        Me.lbl_前回交付07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付07.Location = New System.Drawing.Point(350, 286)
        Me.lbl_前回交付07.Name = "lbl_前回交付07"
        Me.lbl_前回交付07.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付07.TabIndex = 935
        Me.lbl_前回交付07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付06
        '
        Me.lbl_前回交付06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付06.Location = New System.Drawing.Point(350, 261)
        Me.lbl_前回交付06.Name = "lbl_前回交付06"
        Me.lbl_前回交付06.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付06.TabIndex = 934
        Me.lbl_前回交付06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付05
        '
        Me.lbl_前回交付05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付05.Location = New System.Drawing.Point(350, 236)
        Me.lbl_前回交付05.Name = "lbl_前回交付05"
        Me.lbl_前回交付05.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付05.TabIndex = 933
        Me.lbl_前回交付05.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付04
        '
        Me.lbl_前回交付04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付04.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付04.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付04.Location = New System.Drawing.Point(350, 211)
        Me.lbl_前回交付04.Name = "lbl_前回交付04"
        Me.lbl_前回交付04.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付04.TabIndex = 932
        Me.lbl_前回交付04.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付03
        '
        Me.lbl_前回交付03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付03.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付03.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付03.Location = New System.Drawing.Point(350, 186)
        Me.lbl_前回交付03.Name = "lbl_前回交付03"
        Me.lbl_前回交付03.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付03.TabIndex = 931
        Me.lbl_前回交付03.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付02
        '
        Me.lbl_前回交付02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付02.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付02.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付02.Location = New System.Drawing.Point(350, 161)
        Me.lbl_前回交付02.Name = "lbl_前回交付02"
        Me.lbl_前回交付02.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付02.TabIndex = 930
        Me.lbl_前回交付02.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付01
        '
        Me.lbl_前回交付01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付01.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付01.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付01.Location = New System.Drawing.Point(350, 136)
        Me.lbl_前回交付01.Name = "lbl_前回交付01"
        Me.lbl_前回交付01.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付01.TabIndex = 929
        Me.lbl_前回交付01.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_前回交付00
        '
        Me.lbl_前回交付00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_前回交付00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_前回交付00.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_前回交付00.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_前回交付00.Location = New System.Drawing.Point(350, 111)
        Me.lbl_前回交付00.Name = "lbl_前回交付00"
        Me.lbl_前回交付00.Size = New System.Drawing.Size(94, 26)
        Me.lbl_前回交付00.TabIndex = 927
        Me.lbl_前回交付00.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(351, 64)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(127, 22)
        Me.Label5.TabIndex = 928
        Me.Label5.Text = "施術報告書"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(749, 64)
        Me.Label24.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(88, 45)
        Me.Label24.TabIndex = 926
        Me.Label24.Text = "エラー"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.UseCompatibleTextRendering = True
        '
        'lbl_不正17
        '
        Me.lbl_不正17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正17.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正17.Location = New System.Drawing.Point(749, 538)
        Me.lbl_不正17.Name = "lbl_不正17"
        Me.lbl_不正17.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正17.TabIndex = 923
        Me.lbl_不正17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正18
        '
        Me.lbl_不正18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正18.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正18.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正18.Location = New System.Drawing.Point(749, 563)
        Me.lbl_不正18.Name = "lbl_不正18"
        Me.lbl_不正18.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正18.TabIndex = 924
        Me.lbl_不正18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正19
        '
        Me.lbl_不正19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正19.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正19.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正19.Location = New System.Drawing.Point(749, 588)
        Me.lbl_不正19.Name = "lbl_不正19"
        Me.lbl_不正19.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正19.TabIndex = 925
        Me.lbl_不正19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正16
        '
        Me.lbl_不正16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正16.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正16.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正16.Location = New System.Drawing.Point(749, 513)
        Me.lbl_不正16.Name = "lbl_不正16"
        Me.lbl_不正16.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正16.TabIndex = 922
        Me.lbl_不正16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正15
        '
        Me.lbl_不正15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正15.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正15.Location = New System.Drawing.Point(749, 488)
        Me.lbl_不正15.Name = "lbl_不正15"
        Me.lbl_不正15.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正15.TabIndex = 921
        Me.lbl_不正15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正14
        '
        Me.lbl_不正14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正14.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正14.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正14.Location = New System.Drawing.Point(749, 463)
        Me.lbl_不正14.Name = "lbl_不正14"
        Me.lbl_不正14.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正14.TabIndex = 920
        Me.lbl_不正14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正13
        '
        Me.lbl_不正13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正13.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正13.Location = New System.Drawing.Point(749, 438)
        Me.lbl_不正13.Name = "lbl_不正13"
        Me.lbl_不正13.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正13.TabIndex = 919
        Me.lbl_不正13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正12
        '
        Me.lbl_不正12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正12.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正12.Location = New System.Drawing.Point(749, 413)
        Me.lbl_不正12.Name = "lbl_不正12"
        Me.lbl_不正12.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正12.TabIndex = 918
        Me.lbl_不正12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正11
        '
        Me.lbl_不正11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正11.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正11.Location = New System.Drawing.Point(749, 388)
        Me.lbl_不正11.Name = "lbl_不正11"
        Me.lbl_不正11.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正11.TabIndex = 917
        Me.lbl_不正11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正10
        '
        Me.lbl_不正10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正10.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正10.Location = New System.Drawing.Point(749, 363)
        Me.lbl_不正10.Name = "lbl_不正10"
        Me.lbl_不正10.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正10.TabIndex = 916
        Me.lbl_不正10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正09
        '
        Me.lbl_不正09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正09.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正09.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正09.Location = New System.Drawing.Point(749, 336)
        Me.lbl_不正09.Name = "lbl_不正09"
        Me.lbl_不正09.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正09.TabIndex = 915
        Me.lbl_不正09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正08
        '
        Me.lbl_不正08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正08.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正08.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正08.Location = New System.Drawing.Point(749, 311)
        Me.lbl_不正08.Name = "lbl_不正08"
        Me.lbl_不正08.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正08.TabIndex = 914
        Me.lbl_不正08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正07
        '
        Me.lbl_不正07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正07.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正07.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正07.Location = New System.Drawing.Point(749, 286)
        Me.lbl_不正07.Name = "lbl_不正07"
        Me.lbl_不正07.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正07.TabIndex = 913
        Me.lbl_不正07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正06
        '
        Me.lbl_不正06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正06.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正06.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正06.Location = New System.Drawing.Point(749, 261)
        Me.lbl_不正06.Name = "lbl_不正06"
        Me.lbl_不正06.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正06.TabIndex = 912
        Me.lbl_不正06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正05
        '
        Me.lbl_不正05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正05.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正05.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正05.Location = New System.Drawing.Point(749, 236)
        Me.lbl_不正05.Name = "lbl_不正05"
        Me.lbl_不正05.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正05.TabIndex = 911
        Me.lbl_不正05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正04
        '
        Me.lbl_不正04.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正04.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正04.Location = New System.Drawing.Point(749, 211)
        Me.lbl_不正04.Name = "lbl_不正04"
        Me.lbl_不正04.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正04.TabIndex = 910
        Me.lbl_不正04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正03
        '
        Me.lbl_不正03.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正03.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正03.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正03.Location = New System.Drawing.Point(749, 186)
        Me.lbl_不正03.Name = "lbl_不正03"
        Me.lbl_不正03.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正03.TabIndex = 909
        Me.lbl_不正03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正02
        '
        Me.lbl_不正02.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正02.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正02.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正02.Location = New System.Drawing.Point(749, 161)
        Me.lbl_不正02.Name = "lbl_不正02"
        Me.lbl_不正02.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正02.TabIndex = 908
        Me.lbl_不正02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正01
        '
        Me.lbl_不正01.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正01.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正01.Location = New System.Drawing.Point(749, 136)
        Me.lbl_不正01.Name = "lbl_不正01"
        Me.lbl_不正01.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正01.TabIndex = 907
        Me.lbl_不正01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_不正00
        '
        Me.lbl_不正00.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_不正00.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_不正00.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_不正00.ForeColor = System.Drawing.Color.Red
        Me.lbl_不正00.Location = New System.Drawing.Point(749, 111)
        Me.lbl_不正00.Name = "lbl_不正00"
        Me.lbl_不正00.Size = New System.Drawing.Size(88, 26)
        Me.lbl_不正00.TabIndex = 906
        Me.lbl_不正00.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_期間E17
        '
        Me.lbl_期間E17.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E17.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E17.Location = New System.Drawing.Point(613, 538)
        Me.lbl_期間E17.Name = "lbl_期間E17"
        Me.lbl_期間E17.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E17.TabIndex = 903
        Me.lbl_期間E17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E18
        '
        Me.lbl_期間E18.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E18.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E18.Location = New System.Drawing.Point(613, 563)
        Me.lbl_期間E18.Name = "lbl_期間E18"
        Me.lbl_期間E18.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E18.TabIndex = 904
        Me.lbl_期間E18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E19
        '
        Me.lbl_期間E19.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E19.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E19.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E19.Location = New System.Drawing.Point(613, 588)
        Me.lbl_期間E19.Name = "lbl_期間E19"
        Me.lbl_期間E19.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E19.TabIndex = 905
        Me.lbl_期間E19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E16
        '
        Me.lbl_期間E16.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E16.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E16.Location = New System.Drawing.Point(613, 513)
        Me.lbl_期間E16.Name = "lbl_期間E16"
        Me.lbl_期間E16.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E16.TabIndex = 902
        Me.lbl_期間E16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E15
        '
        Me.lbl_期間E15.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E15.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E15.Location = New System.Drawing.Point(613, 488)
        Me.lbl_期間E15.Name = "lbl_期間E15"
        Me.lbl_期間E15.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E15.TabIndex = 901
        Me.lbl_期間E15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E14
        '
        Me.lbl_期間E14.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E14.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E14.Location = New System.Drawing.Point(613, 463)
        Me.lbl_期間E14.Name = "lbl_期間E14"
        Me.lbl_期間E14.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E14.TabIndex = 900
        Me.lbl_期間E14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E13
        '
        Me.lbl_期間E13.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E13.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E13.Location = New System.Drawing.Point(613, 438)
        Me.lbl_期間E13.Name = "lbl_期間E13"
        Me.lbl_期間E13.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E13.TabIndex = 899
        Me.lbl_期間E13.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E12
        '
        Me.lbl_期間E12.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E12.Location = New System.Drawing.Point(613, 413)
        Me.lbl_期間E12.Name = "lbl_期間E12"
        Me.lbl_期間E12.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E12.TabIndex = 898
        Me.lbl_期間E12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E11
        '
        Me.lbl_期間E11.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E11.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E11.Location = New System.Drawing.Point(613, 388)
        Me.lbl_期間E11.Name = "lbl_期間E11"
        Me.lbl_期間E11.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E11.TabIndex = 897
        Me.lbl_期間E11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E10
        '
        Me.lbl_期間E10.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E10.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E10.Location = New System.Drawing.Point(613, 363)
        Me.lbl_期間E10.Name = "lbl_期間E10"
        Me.lbl_期間E10.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E10.TabIndex = 896
        Me.lbl_期間E10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E09
        '
        Me.lbl_期間E09.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E09.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E09.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E09.Location = New System.Drawing.Point(613, 336)
        Me.lbl_期間E09.Name = "lbl_期間E09"
        Me.lbl_期間E09.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E09.TabIndex = 895
        Me.lbl_期間E09.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E08
        '
        Me.lbl_期間E08.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E08.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E08.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E08.Location = New System.Drawing.Point(613, 311)
        Me.lbl_期間E08.Name = "lbl_期間E08"
        Me.lbl_期間E08.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E08.TabIndex = 894
        Me.lbl_期間E08.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E07
        '
        Me.lbl_期間E07.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E07.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E07.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E07.Location = New System.Drawing.Point(613, 286)
        Me.lbl_期間E07.Name = "lbl_期間E07"
        Me.lbl_期間E07.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E07.TabIndex = 893
        Me.lbl_期間E07.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E06
        '
        Me.lbl_期間E06.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E06.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E06.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E06.Location = New System.Drawing.Point(613, 261)
        Me.lbl_期間E06.Name = "lbl_期間E06"
        Me.lbl_期間E06.Size = New System.Drawing.Size(135, 26)
        Me.lbl_期間E06.TabIndex = 892
        Me.lbl_期間E06.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_期間E05
        '
        Me.lbl_期間E05.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_期間E05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lbl_期間E05.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_期間E05.ForeColor = System.Drawing.SystemColors.WindowText
        Me.lbl_期間E05.Location = New System.Drawing.Point(613, 236)
    End Sub
End Class
