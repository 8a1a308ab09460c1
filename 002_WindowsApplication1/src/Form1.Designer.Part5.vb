Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Label681
        '
        Me.Label681.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label681.UseCompatibleTextRendering = True
        '
        'Label682
        '
        Me.Label682.BackColor = System.Drawing.Color.White
        Me.Label682.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label682.Location = New System.Drawing.Point(155, 80)
        Me.Label682.Name = "Label682"
        Me.Label682.Size = New System.Drawing.Size(50, 23)
        Me.Label682.TabIndex = 611
        Me.Label682.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label682.UseCompatibleTextRendering = True
        '
        'Label683
        '
        Me.Label683.BackColor = System.Drawing.Color.White
        Me.Label683.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label683.Location = New System.Drawing.Point(155, 55)
        Me.Label683.Name = "Label683"
        Me.Label683.Size = New System.Drawing.Size(50, 23)
        Me.Label683.TabIndex = 610
        Me.Label683.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label683.UseCompatibleTextRendering = True
        '
        'Label684
        '
        Me.Label684.BackColor = System.Drawing.Color.White
        Me.Label684.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label684.Location = New System.Drawing.Point(155, 30)
        Me.Label684.Name = "Label684"
        Me.Label684.Size = New System.Drawing.Size(50, 23)
        Me.Label684.TabIndex = 609
        Me.Label684.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label684.UseCompatibleTextRendering = True
        '
        'Label673
        '
        Me.Label673.BackColor = System.Drawing.Color.White
        Me.Label673.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label673.Location = New System.Drawing.Point(15, 155)
        Me.Label673.Name = "Label673"
        Me.Label673.Size = New System.Drawing.Size(90, 23)
        Me.Label673.TabIndex = 608
        Me.Label673.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label673.UseCompatibleTextRendering = True
        '
        'Label674
        '
        Me.Label674.BackColor = System.Drawing.Color.White
        Me.Label674.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label674.Location = New System.Drawing.Point(15, 130)
        Me.Label674.Name = "Label674"
        Me.Label674.Size = New System.Drawing.Size(90, 23)
        Me.Label674.TabIndex = 607
        Me.Label674.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label674.UseCompatibleTextRendering = True
        '
        'Label675
        '
        Me.Label675.BackColor = System.Drawing.Color.White
        Me.Label675.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label675.Location = New System.Drawing.Point(15, 105)
        Me.Label675.Name = "Label675"
        Me.Label675.Size = New System.Drawing.Size(90, 23)
        Me.Label675.TabIndex = 606
        Me.Label675.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label675.UseCompatibleTextRendering = True
        '
        'Label676
        '
        Me.Label676.BackColor = System.Drawing.Color.White
        Me.Label676.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label676.Location = New System.Drawing.Point(15, 80)
        Me.Label676.Name = "Label676"
        Me.Label676.Size = New System.Drawing.Size(90, 23)
        Me.Label676.TabIndex = 605
        Me.Label676.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label676.UseCompatibleTextRendering = True
        '
        'Label677
        '
        Me.Label677.BackColor = System.Drawing.Color.White
        Me.Label677.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label677.Location = New System.Drawing.Point(15, 55)
        Me.Label677.Name = "Label677"
        Me.Label677.Size = New System.Drawing.Size(90, 23)
        Me.Label677.TabIndex = 604
        Me.Label677.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label677.UseCompatibleTextRendering = True
        '
        'Label678
        '
        Me.Label678.BackColor = System.Drawing.Color.White
        Me.Label678.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label678.Location = New System.Drawing.Point(15, 30)
        Me.Label678.Name = "Label678"
        Me.Label678.Size = New System.Drawing.Size(90, 23)
        Me.Label678.TabIndex = 603
        Me.Label678.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label678.UseCompatibleTextRendering = True
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Panel7.Controls.Add(Me.Button2)
        Me.Panel7.Controls.Add(Me.Panel4)
        Me.Panel7.Controls.Add(Me.Button8)
        Me.Panel7.Controls.Add(Me.Button6)
        Me.Panel7.Controls.Add(Me.Button7)
        Me.Panel7.Controls.Add(Me.Button4)
        Me.Panel7.Location = New System.Drawing.Point(900, 150)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(700, 400)
        Me.Panel7.TabIndex = 428
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(554, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(135, 25)
        Me.Button2.TabIndex = 612
        Me.Button2.Text = "3連単"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.Controls.Add(Me.Label75)
        Me.Panel4.Controls.Add(Me.Label188)
        Me.Panel4.Controls.Add(Me.Label373)
        Me.Panel4.Controls.Add(Me.Label74)
        Me.Panel4.Controls.Add(Me.Label73)
        Me.Panel4.Controls.Add(Me.Label70)
        Me.Panel4.Controls.Add(Me.Panel17)
        Me.Panel4.Controls.Add(Me.Label613)
        Me.Panel4.Controls.Add(Me.Label612)
        Me.Panel4.Controls.Add(Me.Label611)
        Me.Panel4.Controls.Add(Me.ListBox12)
        Me.Panel4.Controls.Add(Me.ListBox10)
        Me.Panel4.Controls.Add(Me.ListBox11)
        Me.Panel4.Controls.Add(Me.Label440)
        Me.Panel4.Controls.Add(Me.Label441)
        Me.Panel4.Controls.Add(Me.Label442)
        Me.Panel4.Controls.Add(Me.Label443)
        Me.Panel4.Controls.Add(Me.Label444)
        Me.Panel4.Controls.Add(Me.Label450)
        Me.Panel4.Controls.Add(Me.Label451)
        Me.Panel4.Controls.Add(Me.Label452)
        Me.Panel4.Controls.Add(Me.Label453)
        Me.Panel4.Controls.Add(Me.Label454)
        Me.Panel4.Controls.Add(Me.Label460)
        Me.Panel4.Controls.Add(Me.Label461)
        Me.Panel4.Controls.Add(Me.Label462)
        Me.Panel4.Controls.Add(Me.Label463)
        Me.Panel4.Controls.Add(Me.Label464)
        Me.Panel4.Controls.Add(Me.Label470)
        Me.Panel4.Controls.Add(Me.Label471)
        Me.Panel4.Controls.Add(Me.Label472)
        Me.Panel4.Controls.Add(Me.Label473)
        Me.Panel4.Controls.Add(Me.Label474)
        Me.Panel4.Controls.Add(Me.Label480)
        Me.Panel4.Controls.Add(Me.Label481)
        Me.Panel4.Controls.Add(Me.Label482)
        Me.Panel4.Controls.Add(Me.Label483)
        Me.Panel4.Controls.Add(Me.Label484)
        Me.Panel4.Controls.Add(Me.Label490)
        Me.Panel4.Controls.Add(Me.Label491)
        Me.Panel4.Controls.Add(Me.Label492)
        Me.Panel4.Controls.Add(Me.Label493)
        Me.Panel4.Controls.Add(Me.Label494)
        Me.Panel4.Controls.Add(Me.Label499)
        Me.Panel4.Controls.Add(Me.Label501)
        Me.Panel4.Controls.Add(Me.Label502)
        Me.Panel4.Controls.Add(Me.Label503)
        Me.Panel4.Controls.Add(Me.Label504)
        Me.Panel4.Controls.Add(Me.Label505)
        Me.Panel4.Controls.Add(Me.Label506)
        Me.Panel4.Controls.Add(Me.Label507)
        Me.Panel4.Controls.Add(Me.Label508)
        Me.Panel4.Controls.Add(Me.Label513)
        Me.Panel4.Controls.Add(Me.Label515)
        Me.Panel4.Controls.Add(Me.Label523)
        Me.Panel4.Controls.Add(Me.Label526)
        Me.Panel4.Controls.Add(Me.Label527)
        Me.Panel4.Controls.Add(Me.Label528)
        Me.Panel4.Controls.Add(Me.Label530)
        Me.Panel4.Controls.Add(Me.Label531)
        Me.Panel4.Controls.Add(Me.Label532)
        Me.Panel4.Controls.Add(Me.Label533)
        Me.Panel4.Controls.Add(Me.Label534)
        Me.Panel4.Controls.Add(Me.Label541)
        Me.Panel4.Controls.Add(Me.Label542)
        Me.Panel4.Controls.Add(Me.Label543)
        Me.Panel4.Controls.Add(Me.Label544)
        Me.Panel4.Controls.Add(Me.Label545)
        Me.Panel4.Controls.Add(Me.Label546)
        Me.Panel4.Controls.Add(Me.Label547)
        Me.Panel4.Controls.Add(Me.Label548)
        Me.Panel4.Controls.Add(Me.Label549)
        Me.Panel4.Controls.Add(Me.Label550)
        Me.Panel4.Location = New System.Drawing.Point(0, 31)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(823, 351)
        Me.Panel4.TabIndex = 607
        '
        'Label75
        '
        Me.Label75.BackColor = System.Drawing.Color.Black
        Me.Label75.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label75.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label75.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.Control
        Me.Label75.Location = New System.Drawing.Point(30, 319)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(30, 23)
        Me.Label75.TabIndex = 702
        Me.Label75.Text = "6"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label75.UseCompatibleTextRendering = True
        '
        'Label188
        '
        Me.Label188.BackColor = System.Drawing.Color.Black
        Me.Label188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label188.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label188.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label188.ForeColor = System.Drawing.SystemColors.Control
        Me.Label188.Location = New System.Drawing.Point(30, 291)
        Me.Label188.Name = "Label188"
        Me.Label188.Size = New System.Drawing.Size(30, 23)
        Me.Label188.TabIndex = 701
        Me.Label188.Text = "5"
        Me.Label188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label188.UseCompatibleTextRendering = True
        '
        'Label373
        '
        Me.Label373.BackColor = System.Drawing.Color.Black
        Me.Label373.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label373.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label373.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label373.ForeColor = System.Drawing.SystemColors.Control
        Me.Label373.Location = New System.Drawing.Point(30, 263)
        Me.Label373.Name = "Label373"
        Me.Label373.Size = New System.Drawing.Size(30, 23)
        Me.Label373.TabIndex = 700
        Me.Label373.Text = "4"
        Me.Label373.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label373.UseCompatibleTextRendering = True
        '
        'Label74
        '
        Me.Label74.BackColor = System.Drawing.Color.Black
        Me.Label74.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label74.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label74.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.Control
        Me.Label74.Location = New System.Drawing.Point(30, 238)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(30, 23)
        Me.Label74.TabIndex = 699
        Me.Label74.Text = "3"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label74.UseCompatibleTextRendering = True
        '
        'Label73
        '
        Me.Label73.BackColor = System.Drawing.Color.Black
        Me.Label73.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label73.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label73.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.Control
        Me.Label73.Location = New System.Drawing.Point(30, 210)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(30, 23)
        Me.Label73.TabIndex = 698
        Me.Label73.Text = "2"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label73.UseCompatibleTextRendering = True
        '
        'Label70
        '
        Me.Label70.BackColor = System.Drawing.Color.Black
        Me.Label70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label70.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label70.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label70.ForeColor = System.Drawing.SystemColors.Control
        Me.Label70.Location = New System.Drawing.Point(30, 182)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(30, 23)
        Me.Label70.TabIndex = 697
        Me.Label70.Text = "1"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label70.UseCompatibleTextRendering = True
        '
        'Panel17
        '
        Me.Panel17.BackColor = System.Drawing.Color.Gray
        Me.Panel17.Controls.Add(Me.Label615)
        Me.Panel17.Controls.Add(Me.ListBox17)
        Me.Panel17.Controls.Add(Me.ListBox18)
        Me.Panel17.Controls.Add(Me.ListBox15)
        Me.Panel17.Controls.Add(Me.ListBox16)
        Me.Panel17.Controls.Add(Me.ListBox14)
        Me.Panel17.Controls.Add(Me.ListBox13)
        Me.Panel17.Location = New System.Drawing.Point(10, 52)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(697, 67)
        Me.Panel17.TabIndex = 696
        '
        'Label615
        '
        Me.Label615.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label615.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label615.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label615.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label615.Location = New System.Drawing.Point(657, 10)
        Me.Label615.Name = "Label615"
        Me.Label615.Size = New System.Drawing.Size(29, 24)
        Me.Label615.TabIndex = 716
        Me.Label615.Text = "×"
        Me.Label615.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ListBox17
        '
        Me.ListBox17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox17.FormattingEnabled = True
        Me.ListBox17.ItemHeight = 15
        Me.ListBox17.Location = New System.Drawing.Point(558, 20)
        Me.ListBox17.Name = "ListBox17"
        Me.ListBox17.Size = New System.Drawing.Size(100, 304)
        Me.ListBox17.TabIndex = 652
        '
        'ListBox18
        '
        Me.ListBox18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox18.FormattingEnabled = True
        Me.ListBox18.ItemHeight = 15
        Me.ListBox18.Location = New System.Drawing.Point(457, 20)
        Me.ListBox18.Name = "ListBox18"
        Me.ListBox18.Size = New System.Drawing.Size(100, 304)
        Me.ListBox18.TabIndex = 651
        '
        'ListBox15
        '
        Me.ListBox15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox15.FormattingEnabled = True
        Me.ListBox15.ItemHeight = 15
        Me.ListBox15.Location = New System.Drawing.Point(356, 20)
        Me.ListBox15.Name = "ListBox15"
        Me.ListBox15.Size = New System.Drawing.Size(100, 304)
        Me.ListBox15.TabIndex = 650
        '
        'ListBox16
        '
        Me.ListBox16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox16.FormattingEnabled = True
        Me.ListBox16.ItemHeight = 15
        Me.ListBox16.Location = New System.Drawing.Point(254, 20)
        Me.ListBox16.Name = "ListBox16"
        Me.ListBox16.Size = New System.Drawing.Size(100, 304)
        Me.ListBox16.TabIndex = 649
        '
        'ListBox14
        '
        Me.ListBox14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox14.FormattingEnabled = True
        Me.ListBox14.ItemHeight = 15
        Me.ListBox14.Location = New System.Drawing.Point(153, 20)
        Me.ListBox14.Name = "ListBox14"
        Me.ListBox14.Size = New System.Drawing.Size(100, 304)
        Me.ListBox14.TabIndex = 648
        '
        'ListBox13
        '
        Me.ListBox13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox13.FormattingEnabled = True
        Me.ListBox13.ItemHeight = 15
        Me.ListBox13.Location = New System.Drawing.Point(52, 20)
        Me.ListBox13.Name = "ListBox13"
        Me.ListBox13.Size = New System.Drawing.Size(100, 304)
        Me.ListBox13.TabIndex = 647
        '
        'Label613
        '
        Me.Label613.BackColor = System.Drawing.Color.Black
        Me.Label613.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label613.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label613.ForeColor = System.Drawing.SystemColors.Control
        Me.Label613.Location = New System.Drawing.Point(554, 147)
        Me.Label613.Name = "Label613"
        Me.Label613.Size = New System.Drawing.Size(69, 23)
        Me.Label613.TabIndex = 694
        Me.Label613.Text = "3連単"
        Me.Label613.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label613.UseCompatibleTextRendering = True
        '
        'Label612
        '
        Me.Label612.BackColor = System.Drawing.Color.Black
        Me.Label612.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label612.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label612.ForeColor = System.Drawing.SystemColors.Control
        Me.Label612.Location = New System.Drawing.Point(361, 150)
        Me.Label612.Name = "Label612"
        Me.Label612.Size = New System.Drawing.Size(69, 23)
        Me.Label612.TabIndex = 693
        Me.Label612.Text = "3連覆"
        Me.Label612.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label612.UseCompatibleTextRendering = True
        '
        'Label611
        '
        Me.Label611.BackColor = System.Drawing.Color.Black
        Me.Label611.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label611.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label611.ForeColor = System.Drawing.SystemColors.Control
        Me.Label611.Location = New System.Drawing.Point(210, 150)
        Me.Label611.Name = "Label611"
        Me.Label611.Size = New System.Drawing.Size(69, 23)
        Me.Label611.TabIndex = 692
        Me.Label611.Text = "２連単"
        Me.Label611.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label611.UseCompatibleTextRendering = True
        '
        'ListBox12
        '
        Me.ListBox12.BackColor = System.Drawing.Color.White
        Me.ListBox12.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox12.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ListBox12.FormattingEnabled = True
        Me.ListBox12.ItemHeight = 19
        Me.ListBox12.Location = New System.Drawing.Point(490, 173)
        Me.ListBox12.Name = "ListBox12"
        Me.ListBox12.Size = New System.Drawing.Size(183, 156)
        Me.ListBox12.TabIndex = 691
        '
        'ListBox10
        '
        Me.ListBox10.BackColor = System.Drawing.Color.White
        Me.ListBox10.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox10.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ListBox10.FormattingEnabled = True
        Me.ListBox10.ItemHeight = 19
        Me.ListBox10.Location = New System.Drawing.Point(181, 173)
        Me.ListBox10.Name = "ListBox10"
        Me.ListBox10.Size = New System.Drawing.Size(139, 156)
        Me.ListBox10.TabIndex = 689
        '
        'ListBox11
        '
        Me.ListBox11.BackColor = System.Drawing.Color.White
        Me.ListBox11.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox11.ForeColor = System.Drawing.SystemColors.Desktop
        Me.ListBox11.FormattingEnabled = True
        Me.ListBox11.ItemHeight = 19
        Me.ListBox11.Location = New System.Drawing.Point(338, 173)
        Me.ListBox11.Name = "ListBox11"
        Me.ListBox11.Size = New System.Drawing.Size(138, 156)
        Me.ListBox11.TabIndex = 690
        '
        'Label440
        '
        Me.Label440.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label440.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label440.ForeColor = System.Drawing.Color.White
        Me.Label440.Location = New System.Drawing.Point(630, 113)
        Me.Label440.Name = "Label440"
        Me.Label440.Size = New System.Drawing.Size(65, 25)
        Me.Label440.TabIndex = 214
        Me.Label440.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label441
        '
        Me.Label441.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label441.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label441.ForeColor = System.Drawing.Color.White
        Me.Label441.Location = New System.Drawing.Point(630, 88)
        Me.Label441.Name = "Label441"
        Me.Label441.Size = New System.Drawing.Size(65, 25)
        Me.Label441.TabIndex = 213
        Me.Label441.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label442
        '
        Me.Label442.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label442.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label442.ForeColor = System.Drawing.Color.White
        Me.Label442.Location = New System.Drawing.Point(630, 63)
        Me.Label442.Name = "Label442"
        Me.Label442.Size = New System.Drawing.Size(65, 25)
        Me.Label442.TabIndex = 212
        Me.Label442.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label443
        '
        Me.Label443.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label443.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label443.ForeColor = System.Drawing.Color.White
        Me.Label443.Location = New System.Drawing.Point(630, 38)
        Me.Label443.Name = "Label443"
        Me.Label443.Size = New System.Drawing.Size(65, 25)
        Me.Label443.TabIndex = 211
        Me.Label443.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label444
        '
        Me.Label444.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label444.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label444.ForeColor = System.Drawing.Color.White
        Me.Label444.Location = New System.Drawing.Point(630, 13)
        Me.Label444.Name = "Label444"
        Me.Label444.Size = New System.Drawing.Size(65, 25)
        Me.Label444.TabIndex = 210
        Me.Label444.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label450
        '
        Me.Label450.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label450.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label450.ForeColor = System.Drawing.Color.White
        Me.Label450.Location = New System.Drawing.Point(581, 113)
        Me.Label450.Name = "Label450"
        Me.Label450.Size = New System.Drawing.Size(50, 25)
        Me.Label450.TabIndex = 204
        Me.Label450.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label451
        '
        Me.Label451.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label451.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label451.ForeColor = System.Drawing.Color.White
        Me.Label451.Location = New System.Drawing.Point(581, 88)
        Me.Label451.Name = "Label451"
        Me.Label451.Size = New System.Drawing.Size(50, 25)
        Me.Label451.TabIndex = 203
        Me.Label451.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label452
        '
        Me.Label452.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label452.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label452.ForeColor = System.Drawing.Color.White
        Me.Label452.Location = New System.Drawing.Point(581, 63)
        Me.Label452.Name = "Label452"
        Me.Label452.Size = New System.Drawing.Size(50, 25)
        Me.Label452.TabIndex = 202
        Me.Label452.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label453
        '
        Me.Label453.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label453.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label453.ForeColor = System.Drawing.Color.White
        Me.Label453.Location = New System.Drawing.Point(581, 38)
        Me.Label453.Name = "Label453"
        Me.Label453.Size = New System.Drawing.Size(50, 25)
        Me.Label453.TabIndex = 201
        Me.Label453.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label454
        '
        Me.Label454.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label454.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label454.ForeColor = System.Drawing.Color.White
        Me.Label454.Location = New System.Drawing.Point(581, 13)
        Me.Label454.Name = "Label454"
        Me.Label454.Size = New System.Drawing.Size(50, 25)
        Me.Label454.TabIndex = 200
        Me.Label454.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label460
        '
        Me.Label460.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label460.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label460.ForeColor = System.Drawing.Color.White
        Me.Label460.Location = New System.Drawing.Point(513, 114)
        Me.Label460.Name = "Label460"
        Me.Label460.Size = New System.Drawing.Size(65, 25)
        Me.Label460.TabIndex = 184
        Me.Label460.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label461
        '
        Me.Label461.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label461.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label461.ForeColor = System.Drawing.Color.White
        Me.Label461.Location = New System.Drawing.Point(513, 89)
        Me.Label461.Name = "Label461"
        Me.Label461.Size = New System.Drawing.Size(65, 25)
        Me.Label461.TabIndex = 183
        Me.Label461.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label462
        '
        Me.Label462.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label462.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label462.ForeColor = System.Drawing.Color.White
        Me.Label462.Location = New System.Drawing.Point(513, 64)
        Me.Label462.Name = "Label462"
        Me.Label462.Size = New System.Drawing.Size(65, 25)
        Me.Label462.TabIndex = 182
        Me.Label462.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label463
        '
        Me.Label463.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label463.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label463.ForeColor = System.Drawing.Color.White
        Me.Label463.Location = New System.Drawing.Point(513, 39)
        Me.Label463.Name = "Label463"
        Me.Label463.Size = New System.Drawing.Size(65, 25)
        Me.Label463.TabIndex = 181
        Me.Label463.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label464
        '
        Me.Label464.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label464.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label464.ForeColor = System.Drawing.Color.White
        Me.Label464.Location = New System.Drawing.Point(513, 14)
        Me.Label464.Name = "Label464"
        Me.Label464.Size = New System.Drawing.Size(65, 25)
        Me.Label464.TabIndex = 180
        Me.Label464.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label470
        '
        Me.Label470.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label470.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label470.ForeColor = System.Drawing.Color.White
        Me.Label470.Location = New System.Drawing.Point(466, 114)
        Me.Label470.Name = "Label470"
        Me.Label470.Size = New System.Drawing.Size(50, 25)
        Me.Label470.TabIndex = 174
        Me.Label470.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label471
        '
        Me.Label471.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label471.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label471.ForeColor = System.Drawing.Color.White
        Me.Label471.Location = New System.Drawing.Point(466, 89)
        Me.Label471.Name = "Label471"
        Me.Label471.Size = New System.Drawing.Size(50, 25)
        Me.Label471.TabIndex = 173
        Me.Label471.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label472
        '
        Me.Label472.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label472.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label472.ForeColor = System.Drawing.Color.White
        Me.Label472.Location = New System.Drawing.Point(466, 64)
        Me.Label472.Name = "Label472"
        Me.Label472.Size = New System.Drawing.Size(50, 25)
        Me.Label472.TabIndex = 172
        Me.Label472.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label473
        '
        Me.Label473.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label473.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label473.ForeColor = System.Drawing.Color.White
        Me.Label473.Location = New System.Drawing.Point(466, 39)
        Me.Label473.Name = "Label473"
        Me.Label473.Size = New System.Drawing.Size(50, 25)
        Me.Label473.TabIndex = 171
        Me.Label473.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label474
        '
        Me.Label474.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label474.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label474.ForeColor = System.Drawing.Color.White
        Me.Label474.Location = New System.Drawing.Point(464, 14)
        Me.Label474.Name = "Label474"
        Me.Label474.Size = New System.Drawing.Size(50, 25)
        Me.Label474.TabIndex = 170
        Me.Label474.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label480
        '
        Me.Label480.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label480.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label480.ForeColor = System.Drawing.Color.White
        Me.Label480.Location = New System.Drawing.Point(399, 113)
        Me.Label480.Name = "Label480"
        Me.Label480.Size = New System.Drawing.Size(65, 25)
        Me.Label480.TabIndex = 154
        Me.Label480.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label481
        '
        Me.Label481.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label481.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label481.ForeColor = System.Drawing.Color.White
        Me.Label481.Location = New System.Drawing.Point(399, 88)
        Me.Label481.Name = "Label481"
        Me.Label481.Size = New System.Drawing.Size(65, 25)
        Me.Label481.TabIndex = 153
        Me.Label481.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label482
        '
        Me.Label482.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label482.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label482.ForeColor = System.Drawing.Color.White
        Me.Label482.Location = New System.Drawing.Point(399, 63)
        Me.Label482.Name = "Label482"
        Me.Label482.Size = New System.Drawing.Size(65, 25)
        Me.Label482.TabIndex = 152
        Me.Label482.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label483
        '
        Me.Label483.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label483.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label483.ForeColor = System.Drawing.Color.White
        Me.Label483.Location = New System.Drawing.Point(399, 38)
        Me.Label483.Name = "Label483"
        Me.Label483.Size = New System.Drawing.Size(65, 25)
        Me.Label483.TabIndex = 151
        Me.Label483.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label484
        '
        Me.Label484.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label484.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label484.ForeColor = System.Drawing.Color.White
        Me.Label484.Location = New System.Drawing.Point(399, 13)
        Me.Label484.Name = "Label484"
        Me.Label484.Size = New System.Drawing.Size(65, 25)
        Me.Label484.TabIndex = 150
        Me.Label484.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label490
        '
        Me.Label490.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label490.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label490.ForeColor = System.Drawing.Color.White
        Me.Label490.Location = New System.Drawing.Point(351, 113)
        Me.Label490.Name = "Label490"
        Me.Label490.Size = New System.Drawing.Size(50, 25)
        Me.Label490.TabIndex = 144
        Me.Label490.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label491
        '
        Me.Label491.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label491.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label491.ForeColor = System.Drawing.Color.White
        Me.Label491.Location = New System.Drawing.Point(351, 88)
        Me.Label491.Name = "Label491"
        Me.Label491.Size = New System.Drawing.Size(50, 25)
        Me.Label491.TabIndex = 143
        Me.Label491.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label492
        '
        Me.Label492.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label492.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label492.ForeColor = System.Drawing.Color.White
        Me.Label492.Location = New System.Drawing.Point(351, 63)
        Me.Label492.Name = "Label492"
        Me.Label492.Size = New System.Drawing.Size(50, 25)
        Me.Label492.TabIndex = 142
        Me.Label492.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label493
        '
        Me.Label493.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label493.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label493.ForeColor = System.Drawing.Color.White
        Me.Label493.Location = New System.Drawing.Point(351, 38)
        Me.Label493.Name = "Label493"
        Me.Label493.Size = New System.Drawing.Size(50, 25)
        Me.Label493.TabIndex = 141
        Me.Label493.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label494
        '
        Me.Label494.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label494.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label494.ForeColor = System.Drawing.Color.White
        Me.Label494.Location = New System.Drawing.Point(350, 13)
        Me.Label494.Name = "Label494"
        Me.Label494.Size = New System.Drawing.Size(50, 25)
        Me.Label494.TabIndex = 140
        Me.Label494.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label499
        '
        Me.Label499.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label499.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label499.ForeColor = System.Drawing.Color.White
        Me.Label499.Location = New System.Drawing.Point(282, 110)
        Me.Label499.Name = "Label499"
        Me.Label499.Size = New System.Drawing.Size(65, 25)
        Me.Label499.TabIndex = 119
        Me.Label499.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label501
        '
        Me.Label501.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label501.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label501.ForeColor = System.Drawing.Color.White
        Me.Label501.Location = New System.Drawing.Point(282, 85)
        Me.Label501.Name = "Label501"
        Me.Label501.Size = New System.Drawing.Size(65, 25)
        Me.Label501.TabIndex = 117
        Me.Label501.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label502
        '
        Me.Label502.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label502.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label502.ForeColor = System.Drawing.Color.White
        Me.Label502.Location = New System.Drawing.Point(282, 60)
        Me.Label502.Name = "Label502"
        Me.Label502.Size = New System.Drawing.Size(65, 25)
        Me.Label502.TabIndex = 116
        Me.Label502.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label503
        '
        Me.Label503.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label503.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label503.ForeColor = System.Drawing.Color.White
        Me.Label503.Location = New System.Drawing.Point(282, 35)
        Me.Label503.Name = "Label503"
        Me.Label503.Size = New System.Drawing.Size(65, 25)
        Me.Label503.TabIndex = 113
        Me.Label503.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label504
        '
        Me.Label504.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label504.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label504.ForeColor = System.Drawing.Color.White
        Me.Label504.Location = New System.Drawing.Point(235, 10)
        Me.Label504.Name = "Label504"
        Me.Label504.Size = New System.Drawing.Size(50, 25)
        Me.Label504.TabIndex = 110
        Me.Label504.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label505
        '
        Me.Label505.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label505.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label505.ForeColor = System.Drawing.Color.White
        Me.Label505.Location = New System.Drawing.Point(235, 35)
        Me.Label505.Name = "Label505"
        Me.Label505.Size = New System.Drawing.Size(50, 25)
        Me.Label505.TabIndex = 112
        Me.Label505.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label506
        '
        Me.Label506.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label506.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label506.ForeColor = System.Drawing.Color.White
        Me.Label506.Location = New System.Drawing.Point(235, 60)
        Me.Label506.Name = "Label506"
        Me.Label506.Size = New System.Drawing.Size(50, 25)
        Me.Label506.TabIndex = 114
        Me.Label506.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label507
        '
        Me.Label507.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label507.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label507.ForeColor = System.Drawing.Color.White
        Me.Label507.Location = New System.Drawing.Point(235, 85)
        Me.Label507.Name = "Label507"
        Me.Label507.Size = New System.Drawing.Size(50, 25)
        Me.Label507.TabIndex = 115
        Me.Label507.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label508
        '
        Me.Label508.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label508.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label508.ForeColor = System.Drawing.Color.White
        Me.Label508.Location = New System.Drawing.Point(235, 110)
        Me.Label508.Name = "Label508"
        Me.Label508.Size = New System.Drawing.Size(50, 25)
        Me.Label508.TabIndex = 118
        Me.Label508.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label513
        '
        Me.Label513.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label513.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label513.ForeColor = System.Drawing.Color.White
        Me.Label513.Location = New System.Drawing.Point(282, 10)
        Me.Label513.Name = "Label513"
        Me.Label513.Size = New System.Drawing.Size(65, 25)
        Me.Label513.TabIndex = 111
        Me.Label513.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label515
        '
        Me.Label515.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label515.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label515.ForeColor = System.Drawing.Color.White
        Me.Label515.Location = New System.Drawing.Point(165, 11)
        Me.Label515.Name = "Label515"
        Me.Label515.Size = New System.Drawing.Size(65, 25)
        Me.Label515.TabIndex = 81
        Me.Label515.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label523
        '
        Me.Label523.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label523.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label523.ForeColor = System.Drawing.Color.White
        Me.Label523.Location = New System.Drawing.Point(115, 10)
        Me.Label523.Name = "Label523"
        Me.Label523.Size = New System.Drawing.Size(50, 25)
        Me.Label523.TabIndex = 80
        Me.Label523.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label526
        '
        Me.Label526.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label526.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label526.ForeColor = System.Drawing.Color.White
        Me.Label526.Location = New System.Drawing.Point(165, 111)
        Me.Label526.Name = "Label526"
        Me.Label526.Size = New System.Drawing.Size(65, 25)
        Me.Label526.TabIndex = 89
        Me.Label526.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label527
        '
        Me.Label527.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label527.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label527.ForeColor = System.Drawing.Color.White
        Me.Label527.Location = New System.Drawing.Point(115, 35)
        Me.Label527.Name = "Label527"
        Me.Label527.Size = New System.Drawing.Size(50, 25)
        Me.Label527.TabIndex = 83
        Me.Label527.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label528
        '
        Me.Label528.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label528.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label528.ForeColor = System.Drawing.Color.White
        Me.Label528.Location = New System.Drawing.Point(165, 86)
        Me.Label528.Name = "Label528"
        Me.Label528.Size = New System.Drawing.Size(65, 25)
        Me.Label528.TabIndex = 87
        Me.Label528.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label530
        '
        Me.Label530.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label530.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label530.ForeColor = System.Drawing.Color.White
        Me.Label530.Location = New System.Drawing.Point(165, 61)
        Me.Label530.Name = "Label530"
        Me.Label530.Size = New System.Drawing.Size(65, 25)
        Me.Label530.TabIndex = 84
        Me.Label530.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label531
        '
        Me.Label531.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label531.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label531.ForeColor = System.Drawing.Color.White
        Me.Label531.Location = New System.Drawing.Point(115, 60)
        Me.Label531.Name = "Label531"
        Me.Label531.Size = New System.Drawing.Size(50, 25)
        Me.Label531.TabIndex = 85
        Me.Label531.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label532
        '
        Me.Label532.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label532.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label532.ForeColor = System.Drawing.Color.White
        Me.Label532.Location = New System.Drawing.Point(165, 36)
        Me.Label532.Name = "Label532"
        Me.Label532.Size = New System.Drawing.Size(65, 25)
        Me.Label532.TabIndex = 82
        Me.Label532.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label533
        '
        Me.Label533.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label533.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label533.ForeColor = System.Drawing.Color.White
        Me.Label533.Location = New System.Drawing.Point(115, 110)
        Me.Label533.Name = "Label533"
        Me.Label533.Size = New System.Drawing.Size(50, 25)
        Me.Label533.TabIndex = 88
        Me.Label533.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label534
        '
        Me.Label534.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label534.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label534.ForeColor = System.Drawing.Color.White
        Me.Label534.Location = New System.Drawing.Point(115, 85)
        Me.Label534.Name = "Label534"
        Me.Label534.Size = New System.Drawing.Size(50, 25)
        Me.Label534.TabIndex = 86
        Me.Label534.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label541
        '
        Me.Label541.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label541.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label541.ForeColor = System.Drawing.Color.White
        Me.Label541.Location = New System.Drawing.Point(52, 109)
        Me.Label541.Name = "Label541"
        Me.Label541.Size = New System.Drawing.Size(65, 25)
        Me.Label541.TabIndex = 65
        Me.Label541.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label542
        '
        Me.Label542.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label542.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label542.ForeColor = System.Drawing.Color.White
        Me.Label542.Location = New System.Drawing.Point(52, 84)
        Me.Label542.Name = "Label542"
        Me.Label542.Size = New System.Drawing.Size(65, 25)
        Me.Label542.TabIndex = 64
        Me.Label542.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label543
        '
        Me.Label543.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label543.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label543.ForeColor = System.Drawing.Color.White
        Me.Label543.Location = New System.Drawing.Point(52, 59)
        Me.Label543.Name = "Label543"
        Me.Label543.Size = New System.Drawing.Size(65, 25)
        Me.Label543.TabIndex = 63
        Me.Label543.TextAlign = System.Drawing.ContentAlignment.MiddleRight

    End Sub

End Class
