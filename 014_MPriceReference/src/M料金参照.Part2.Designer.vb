Partial Class M料金参照
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        '
        'Label50
        '
        Me.Label50.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(64, 25)
        Me.Label50.TabIndex = 543
        Me.Label50.Text = "訪問２"
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label50.UseCompatibleTextRendering = True
        '
        'txt_H施術1
        '
        Me.txt_H施術1.AcceptsReturn = True
        Me.txt_H施術1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H施術1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H施術1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H施術1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H施術1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術1.Location = New System.Drawing.Point(141, 79)
        Me.txt_H施術1.MaxLength = 5
        Me.txt_H施術1.Name = "txt_H施術1"
        Me.txt_H施術1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H施術1.Size = New System.Drawing.Size(66, 26)
        Me.txt_H施術1.TabIndex = 513
        Me.txt_H施術1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Purple
        Me.Label51.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label51.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(336, 253)
        Me.Label51.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(64, 25)
        Me.Label51.TabIndex = 544
        Me.Label51.Text = "訪問３"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label51.UseCompatibleTextRendering = True
        '
        'txt_H施術2
        '
        Me.txt_H施術2.AcceptsReturn = True
        Me.txt_H施術2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H施術2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H施術2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H施術2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H施術2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術2.Location = New System.Drawing.Point(206, 79)
        Me.txt_H施術2.MaxLength = 5
        Me.txt_H施術2.Name = "txt_H施術2"
        Me.txt_H施術2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H施術2.Size = New System.Drawing.Size(66, 26)
        Me.txt_H施術2.TabIndex = 514
        Me.txt_H施術2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Purple
        Me.Label52.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label52.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(401, 253)
        Me.Label52.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(65, 25)
        Me.Label52.TabIndex = 545
        Me.Label52.Text = "訪問４"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label52.UseCompatibleTextRendering = True
        '
        'txt_H施術3
        '
        Me.txt_H施術3.AcceptsReturn = True
        Me.txt_H施術3.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H施術3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H施術3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H施術3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H施術3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術3.Location = New System.Drawing.Point(271, 79)
        Me.txt_H施術3.MaxLength = 5
        Me.txt_H施術3.Name = "txt_H施術3"
        Me.txt_H施術3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H施術3.Size = New System.Drawing.Size(66, 26)
        Me.txt_H施術3.TabIndex = 515
        Me.txt_H施術3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Purple
        Me.Label55.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label55.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.White
        Me.Label55.Location = New System.Drawing.Point(76, 225)
        Me.Label55.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(390, 27)
        Me.Label55.TabIndex = 539
        Me.Label55.Text = "労　　　災"
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label55.UseCompatibleTextRendering = True
        '
        'txt_H施術4
        '
        Me.txt_H施術4.AcceptsReturn = True
        Me.txt_H施術4.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H施術4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H施術4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H施術4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H施術4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術4.Location = New System.Drawing.Point(336, 79)
        Me.txt_H施術4.MaxLength = 5
        Me.txt_H施術4.Name = "txt_H施術4"
        Me.txt_H施術4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H施術4.Size = New System.Drawing.Size(66, 26)
        Me.txt_H施術4.TabIndex = 516
        Me.txt_H施術4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_H施術5
        '
        Me.txt_H施術5.AcceptsReturn = True
        Me.txt_H施術5.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H施術5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H施術5.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H施術5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H施術5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術5.Location = New System.Drawing.Point(401, 79)
        Me.txt_H施術5.MaxLength = 5
        Me.txt_H施術5.Name = "txt_H施術5"
        Me.txt_H施術5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H施術5.Size = New System.Drawing.Size(66, 26)
        Me.txt_H施術5.TabIndex = 517
        Me.txt_H施術5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Purple
        Me.Label58.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label58.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.White
        Me.Label58.Location = New System.Drawing.Point(25, 225)
        Me.Label58.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(50, 53)
        Me.Label58.TabIndex = 535
        Me.Label58.Text = "施術"
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label58.UseCompatibleTextRendering = True
        '
        'txt_H施術12
        '
        Me.txt_H施術12.AcceptsReturn = True
        Me.txt_H施術12.BackColor = System.Drawing.SystemColors.Window
        Me.txt_H施術12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_H施術12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_H施術12.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_H施術12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_H施術12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_H施術12.Location = New System.Drawing.Point(627, 104)
        Me.txt_H施術12.MaxLength = 5
        Me.txt_H施術12.Name = "txt_H施術12"
        Me.txt_H施術12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_H施術12.Size = New System.Drawing.Size(66, 26)
        Me.txt_H施術12.TabIndex = 531
        Me.txt_H施術12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Purple
        Me.Label66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label66.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.White
        Me.Label66.Location = New System.Drawing.Point(25, 279)
        Me.Label66.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(50, 25)
        Me.Label66.TabIndex = 536
        Me.Label66.Text = "１術"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label66.UseCompatibleTextRendering = True
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.White
        Me.Label45.Location = New System.Drawing.Point(478, 104)
        Me.Label45.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(148, 26)
        Me.Label45.TabIndex = 532
        Me.Label45.Text = "（加算）電療料"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label45.UseCompatibleTextRendering = True
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Purple
        Me.Label81.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label81.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(25, 305)
        Me.Label81.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(50, 25)
        Me.Label81.TabIndex = 537
        Me.Label81.Text = "２術"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label81.UseCompatibleTextRendering = True
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label43.Location = New System.Drawing.Point(698, 115)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(23, 15)
        Me.Label43.TabIndex = 534
        Me.Label43.Text = "12"
        Me.Label43.Visible = False
        '
        'Tab_マッサージ
        '
        Me.Tab_マッサージ.BackColor = System.Drawing.SystemColors.Control
        Me.Tab_マッサージ.Controls.Add(Me.Label59)
        Me.Tab_マッサージ.Controls.Add(Me.Label56)
        Me.Tab_マッサージ.Controls.Add(Me.Label60)
        Me.Tab_マッサージ.Controls.Add(Me.Label3)
        Me.Tab_マッサージ.Controls.Add(Me.Label62)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術26)
        Me.Tab_マッサージ.Controls.Add(Me.Label63)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術5)
        Me.Tab_マッサージ.Controls.Add(Me.Label64)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術27)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術32)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術4)
        Me.Tab_マッサージ.Controls.Add(Me.Label65)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術28)
        Me.Tab_マッサージ.Controls.Add(Me.Label67)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術3)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術30)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術29)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術31)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術2)
        Me.Tab_マッサージ.Controls.Add(Me.Label53)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術0)
        Me.Tab_マッサージ.Controls.Add(Me.Label15)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術1)
        Me.Tab_マッサージ.Controls.Add(Me.Label13)
        Me.Tab_マッサージ.Controls.Add(Me.Label10)
        Me.Tab_マッサージ.Controls.Add(Me.Label33)
        Me.Tab_マッサージ.Controls.Add(Me.Label2)
        Me.Tab_マッサージ.Controls.Add(Me.Label24)
        Me.Tab_マッサージ.Controls.Add(Me.Label5)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術32)
        Me.Tab_マッサージ.Controls.Add(Me.Label6)
        Me.Tab_マッサージ.Controls.Add(Me.Label23)
        Me.Tab_マッサージ.Controls.Add(Me.Label7)
        Me.Tab_マッサージ.Controls.Add(Me.Label22)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術30)
        Me.Tab_マッサージ.Controls.Add(Me.Label8)
        Me.Tab_マッサージ.Controls.Add(Me.Label9)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術10)
        Me.Tab_マッサージ.Controls.Add(Me.Label69)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術9)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術21)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術8)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術22)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術7)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術23)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術6)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術31)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術24)
        Me.Tab_マッサージ.Controls.Add(Me.Label1)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術25)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術15)
        Me.Tab_マッサージ.Controls.Add(Me.Label70)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術14)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術16)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術13)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術17)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術12)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術18)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術11)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術19)
        Me.Tab_マッサージ.Controls.Add(Me.Label12)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術20)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術20)
        Me.Tab_マッサージ.Controls.Add(Me.Label71)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術19)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術11)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術18)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術12)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術17)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術13)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術16)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術14)
        Me.Tab_マッサージ.Controls.Add(Me.Label14)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術15)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術25)
        Me.Tab_マッサージ.Controls.Add(Me.Label72)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術24)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術23)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術6)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術22)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術7)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術21)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術8)
        Me.Tab_マッサージ.Controls.Add(Me.Label19)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術9)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術0)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術10)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術29)
        Me.Tab_マッサージ.Controls.Add(Me.Label73)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術28)
        Me.Tab_マッサージ.Controls.Add(Me.Label74)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術27)
        Me.Tab_マッサージ.Controls.Add(Me.Label75)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M施術26)
        Me.Tab_マッサージ.Controls.Add(Me.Label76)
        Me.Tab_マッサージ.Controls.Add(Me.Label54)
        Me.Tab_マッサージ.Controls.Add(Me.Label77)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術5)
        Me.Tab_マッサージ.Controls.Add(Me.Label78)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術4)
        Me.Tab_マッサージ.Controls.Add(Me.Label79)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術3)
        Me.Tab_マッサージ.Controls.Add(Me.Label80)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術2)
        Me.Tab_マッサージ.Controls.Add(Me.txt_M労施術1)
        Me.Tab_マッサージ.Location = New System.Drawing.Point(4, 26)
        Me.Tab_マッサージ.Name = "Tab_マッサージ"
        Me.Tab_マッサージ.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_マッサージ.Size = New System.Drawing.Size(807, 432)
        Me.Tab_マッサージ.TabIndex = 2
        Me.Tab_マッサージ.Text = "マッサージ"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label59.Location = New System.Drawing.Point(777, 386)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(23, 15)
        Me.Label59.TabIndex = 514
        Me.Label59.Text = "32"
        Me.Label59.Visible = False
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Purple
        Me.Label56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label56.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(401, 253)
        Me.Label56.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(65, 25)
        Me.Label56.TabIndex = 520
        Me.Label56.Text = "訪問４"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label56.UseCompatibleTextRendering = True
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label60.Location = New System.Drawing.Point(777, 357)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(23, 15)
        Me.Label60.TabIndex = 513
        Me.Label60.Text = "31"
        Me.Label60.Visible = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(76, 25)
        Me.Label3.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(390, 27)
        Me.Label3.TabIndex = 268
        Me.Label3.Text = "通　　　常"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label62.Location = New System.Drawing.Point(777, 328)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(23, 15)
        Me.Label62.TabIndex = 512
        Me.Label62.Text = "30"
        Me.Label62.Visible = False
        '
        'txt_M労施術26
        '
        Me.txt_M労施術26.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術26.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術26.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術26.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術26.Location = New System.Drawing.Point(206, 379)
        Me.txt_M労施術26.MaxLength = 5
        Me.txt_M労施術26.Name = "txt_M労施術26"
        Me.txt_M労施術26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術26.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術26.TabIndex = 515
        Me.txt_M労施術26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Purple
        Me.Label63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label63.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(478, 325)
        Me.Label63.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(50, 80)
        Me.Label63.TabIndex = 511
        Me.Label63.Text = "加" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label63.UseCompatibleTextRendering = True
        '
        'txt_M施術5
        '
        Me.txt_M施術5.AcceptsReturn = True
        Me.txt_M施術5.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術5.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術5.Location = New System.Drawing.Point(401, 79)
        Me.txt_M施術5.MaxLength = 5
        Me.txt_M施術5.Name = "txt_M施術5"
        Me.txt_M施術5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術5.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術5.TabIndex = 17
        Me.txt_M施術5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Purple
        Me.Label64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label64.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.ForeColor = System.Drawing.Color.White
        Me.Label64.Location = New System.Drawing.Point(529, 379)
        Me.Label64.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(176, 26)
        Me.Label64.TabIndex = 510
        Me.Label64.Text = "温罨法・電気光線器具"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label64.UseCompatibleTextRendering = True
        '
        'txt_M労施術27
        '
        Me.txt_M労施術27.AcceptsReturn = True
        Me.txt_M労施術27.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術27.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術27.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術27.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術27.Location = New System.Drawing.Point(271, 379)
        Me.txt_M労施術27.MaxLength = 5
        Me.txt_M労施術27.Name = "txt_M労施術27"
        Me.txt_M労施術27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術27.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術27.TabIndex = 516
        Me.txt_M労施術27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術32
        '
        Me.txt_M労施術32.AcceptsReturn = True
        Me.txt_M労施術32.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術32.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術32.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術32.Location = New System.Drawing.Point(706, 379)
        Me.txt_M労施術32.MaxLength = 5
        Me.txt_M労施術32.Name = "txt_M労施術32"
        Me.txt_M労施術32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術32.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術32.TabIndex = 509
        Me.txt_M労施術32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術4
        '
        Me.txt_M施術4.AcceptsReturn = True
        Me.txt_M施術4.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術4.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術4.Location = New System.Drawing.Point(336, 79)
        Me.txt_M施術4.MaxLength = 5
        Me.txt_M施術4.Name = "txt_M施術4"
        Me.txt_M施術4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術4.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術4.TabIndex = 13
        Me.txt_M施術4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Purple
        Me.Label65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label65.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.White
        Me.Label65.Location = New System.Drawing.Point(529, 352)
        Me.Label65.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(176, 26)
        Me.Label65.TabIndex = 508
        Me.Label65.Text = "温罨法"
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label65.UseCompatibleTextRendering = True
        '
        'txt_M労施術28
        '
        Me.txt_M労施術28.AcceptsReturn = True
        Me.txt_M労施術28.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術28.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術28.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術28.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術28.Location = New System.Drawing.Point(336, 379)
        Me.txt_M労施術28.MaxLength = 5
        Me.txt_M労施術28.Name = "txt_M労施術28"
        Me.txt_M労施術28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術28.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術28.TabIndex = 517
        Me.txt_M労施術28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Purple
        Me.Label67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label67.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.White
        Me.Label67.Location = New System.Drawing.Point(529, 325)
        Me.Label67.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(176, 26)
        Me.Label67.TabIndex = 507
        Me.Label67.Text = "変形徒手矯正術"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label67.UseCompatibleTextRendering = True
        '
        'txt_M施術3
        '
        Me.txt_M施術3.AcceptsReturn = True
        Me.txt_M施術3.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術3.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術3.Location = New System.Drawing.Point(271, 79)
        Me.txt_M施術3.MaxLength = 5
        Me.txt_M施術3.Name = "txt_M施術3"
        Me.txt_M施術3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術3.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術3.TabIndex = 9
        Me.txt_M施術3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術30
        '
        Me.txt_M労施術30.AcceptsReturn = True
        Me.txt_M労施術30.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術30.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術30.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術30.Location = New System.Drawing.Point(706, 325)
        Me.txt_M労施術30.MaxLength = 5
        Me.txt_M労施術30.Name = "txt_M労施術30"
        Me.txt_M労施術30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術30.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術30.TabIndex = 474
        Me.txt_M労施術30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術29
        '
        Me.txt_M労施術29.AcceptsReturn = True
        Me.txt_M労施術29.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術29.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術29.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術29.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術29.Location = New System.Drawing.Point(401, 379)
        Me.txt_M労施術29.MaxLength = 5
        Me.txt_M労施術29.Name = "txt_M労施術29"
        Me.txt_M労施術29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術29.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術29.TabIndex = 518
        Me.txt_M労施術29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M労施術31
        '
        Me.txt_M労施術31.AcceptsReturn = True
        Me.txt_M労施術31.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術31.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術31.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術31.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術31.Location = New System.Drawing.Point(706, 352)
        Me.txt_M労施術31.MaxLength = 5
        Me.txt_M労施術31.Name = "txt_M労施術31"
        Me.txt_M労施術31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術31.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術31.TabIndex = 469
        Me.txt_M労施術31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txt_M施術2
        '
        Me.txt_M施術2.AcceptsReturn = True
        Me.txt_M施術2.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術2.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術2.Location = New System.Drawing.Point(206, 79)
        Me.txt_M施術2.MaxLength = 5
        Me.txt_M施術2.Name = "txt_M施術2"
        Me.txt_M施術2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術2.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術2.TabIndex = 5
        Me.txt_M施術2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label53.Location = New System.Drawing.Point(777, 186)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(23, 15)
        Me.Label53.TabIndex = 461
        Me.Label53.Text = "32"
        Me.Label53.Visible = False
        '
        'txt_M労施術0
        '
        Me.txt_M労施術0.AcceptsReturn = True
        Me.txt_M労施術0.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M労施術0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M労施術0.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M労施術0.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M労施術0.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M労施術0.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M労施術0.Location = New System.Drawing.Point(76, 279)
        Me.txt_M労施術0.MaxLength = 5
        Me.txt_M労施術0.Name = "txt_M労施術0"
        Me.txt_M労施術0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M労施術0.Size = New System.Drawing.Size(66, 26)
        Me.txt_M労施術0.TabIndex = 519
        Me.txt_M労施術0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label15.Location = New System.Drawing.Point(777, 157)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(23, 15)
        Me.Label15.TabIndex = 460
        Me.Label15.Text = "31"
        Me.Label15.Visible = False
        '
        'txt_M施術1
        '
        Me.txt_M施術1.AcceptsReturn = True
        Me.txt_M施術1.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術1.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術1.Location = New System.Drawing.Point(141, 79)
        Me.txt_M施術1.MaxLength = 5
        Me.txt_M施術1.Name = "txt_M施術1"
        Me.txt_M施術1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術1.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術1.TabIndex = 1
        Me.txt_M施術1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Label13.Location = New System.Drawing.Point(777, 128)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(23, 15)
        Me.Label13.TabIndex = 459
        Me.Label13.Text = "30"
        Me.Label13.Visible = False
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(76, 53)
        Me.Label10.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(64, 25)
        Me.Label10.TabIndex = 275
        Me.Label10.Text = "初回"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(478, 125)
        Me.Label33.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(50, 80)
        Me.Label33.TabIndex = 458
        Me.Label33.Text = "加" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "算"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label33.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(25, 25)
        Me.Label2.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 53)
        Me.Label2.TabIndex = 269
        Me.Label2.Text = "部位"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(529, 179)
        Me.Label24.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(176, 26)
        Me.Label24.TabIndex = 457
        Me.Label24.Text = "温罨法・電気光線器具"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(25, 79)
        Me.Label5.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 25)
        Me.Label5.TabIndex = 270
        Me.Label5.Text = "1"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'txt_M施術32
        '
        Me.txt_M施術32.AcceptsReturn = True
        Me.txt_M施術32.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術32.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術32.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術32.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術32.Location = New System.Drawing.Point(706, 179)
        Me.txt_M施術32.MaxLength = 5
        Me.txt_M施術32.Name = "txt_M施術32"
        Me.txt_M施術32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術32.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術32.TabIndex = 456
        Me.txt_M施術32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(25, 105)
        Me.Label6.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(50, 24)
        Me.Label6.TabIndex = 271
        Me.Label6.Text = "2"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.Location = New System.Drawing.Point(529, 152)
        Me.Label23.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(176, 26)
        Me.Label23.TabIndex = 455
        Me.Label23.Text = "温罨法"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(25, 130)
        Me.Label7.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 24)
        Me.Label7.TabIndex = 272
        Me.Label7.Text = "3"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(529, 125)
        Me.Label22.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(176, 26)
        Me.Label22.TabIndex = 454
        Me.Label22.Text = "変形徒手矯正術 (1肢)"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.UseCompatibleTextRendering = True
        '
        'txt_M施術30
        '
        Me.txt_M施術30.AcceptsReturn = True
        Me.txt_M施術30.BackColor = System.Drawing.SystemColors.Window
        Me.txt_M施術30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txt_M施術30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txt_M施術30.Font = New System.Drawing.Font("ＭＳ ゴシック", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt_M施術30.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txt_M施術30.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt_M施術30.Location = New System.Drawing.Point(706, 125)
        Me.txt_M施術30.MaxLength = 5
        Me.txt_M施術30.Name = "txt_M施術30"
        Me.txt_M施術30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txt_M施術30.Size = New System.Drawing.Size(66, 26)
        Me.txt_M施術30.TabIndex = 21
        Me.txt_M施術30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(25, 155)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 0, 0, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(50, 24)
        Me.Label8.TabIndex = 273
        Me.Label8.Text = "4"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
