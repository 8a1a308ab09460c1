Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart18()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Label952.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label952.Location = New System.Drawing.Point(111, 500)
        Label952.Name = "Label952"
        Label952.Size = New System.Drawing.Size(96, 23)
        Label952.TabIndex = 789
        Label952.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label952.UseCompatibleTextRendering = True
        '
        'Label953
        '
        Label953.BackColor = System.Drawing.Color.White
        Label953.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label953.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label953.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label953.Location = New System.Drawing.Point(89, 500)
        Label953.Name = "Label953"
        Label953.Size = New System.Drawing.Size(49, 23)
        Label953.TabIndex = 791
        Label953.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label953.UseCompatibleTextRendering = True
        '
        'Button22
        '
        Button22.Location = New System.Drawing.Point(178, 8)
        Button22.Name = "Button22"
        Button22.Size = New System.Drawing.Size(67, 29)
        Button22.TabIndex = 803
        Button22.Text = "1-2狙い"
        Button22.UseVisualStyleBackColor = True
        '
        'Label852
        '
        Label852.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label852.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label852.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label852.ForeColor = System.Drawing.Color.Black
        Label852.Location = New System.Drawing.Point(41, 170)
        Label852.Name = "Label852"
        Label852.Size = New System.Drawing.Size(489, 20)
        Label852.TabIndex = 812
        Label852.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Button1.Location = New System.Drawing.Point(152, 373)
        Button1.Name = "Button1"
        Button1.Size = New System.Drawing.Size(84, 22)
        Button1.TabIndex = 814
        Button1.Text = "データ記録"
        Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Button3.Location = New System.Drawing.Point(246, 8)
        Button3.Name = "Button3"
        Button3.Size = New System.Drawing.Size(67, 29)
        Button3.TabIndex = 815
        Button3.Text = "1-2狙い2"
        Button3.UseVisualStyleBackColor = True
        '
        'Label71
        '
        Label71.BackColor = System.Drawing.Color.Transparent
        Label71.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label71.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label71.Location = New System.Drawing.Point(330, 13)
        Label71.Name = "Label71"
        Label71.Size = New System.Drawing.Size(44, 23)
        Label71.TabIndex = 684
        Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label71.UseCompatibleTextRendering = True
        '
        'Label609
        '
        Label609.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Label609.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label609.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label609.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label609.Location = New System.Drawing.Point(517, 12)
        Label609.Name = "Label609"
        Label609.Size = New System.Drawing.Size(143, 23)
        Label609.TabIndex = 816
        Label609.Text = "*競艇パワーグラフ*"
        Label609.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label609.UseCompatibleTextRendering = True
        '
        'Label856
        '
        Label856.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label856.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label856.Location = New System.Drawing.Point(-9, 194)
        Label856.Name = "Label856"
        Label856.Size = New System.Drawing.Size(35, 20)
        Label856.TabIndex = 832
        Label856.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label855
        '
        Label855.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label855.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label855.Location = New System.Drawing.Point(-9, 299)
        Label855.Name = "Label855"
        Label855.Size = New System.Drawing.Size(35, 20)
        Label855.TabIndex = 827
        Label855.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label854
        '
        Label854.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label854.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label854.Location = New System.Drawing.Point(-9, 236)
        Label854.Name = "Label854"
        Label854.Size = New System.Drawing.Size(35, 20)
        Label854.TabIndex = 830
        Label854.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button29
        '
        Button29.Location = New System.Drawing.Point(509, 12)
        Button29.Name = "Button29"
        Button29.Size = New System.Drawing.Size(23, 24)
        Button29.TabIndex = 823
        Button29.Text = "<<"
        Button29.UseVisualStyleBackColor = True
        '
        'Button30
        '
        Button30.Location = New System.Drawing.Point(650, 12)
        Button30.Name = "Button30"
        Button30.Size = New System.Drawing.Size(23, 24)
        Button30.TabIndex = 824
        Button30.Text = ">>"
        Button30.UseVisualStyleBackColor = True
        '
        'Label853
        '
        Label853.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label853.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label853.Location = New System.Drawing.Point(-9, 257)
        Label853.Name = "Label853"
        Label853.Size = New System.Drawing.Size(35, 20)
        Label853.TabIndex = 829
        Label853.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox4
        '
        ListBox4.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        ListBox4.FormattingEnabled = True
        ListBox4.ItemHeight = 16
        ListBox4.Location = New System.Drawing.Point(8, 36)
        ListBox4.Name = "ListBox4"
        ListBox4.Size = New System.Drawing.Size(370, 132)
        ListBox4.TabIndex = 0
        '
        'Panel25
        '
        Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel25.Controls.Add(Label618)
        Panel25.Controls.Add(Label608)
        Panel25.Controls.Add(Label610)
        Panel25.Controls.Add(Label607)
        Panel25.Controls.Add(Label614)
        Panel25.Controls.Add(Label477)
        Panel25.Controls.Add(Label616)
        Panel25.Controls.Add(Label439)
        Panel25.Controls.Add(Label617)
        Panel25.Controls.Add(Label438)
        Panel25.Controls.Add(Label437)
        Panel25.Controls.Add(Label619)
        Panel25.Location = New System.Drawing.Point(333, 24)
        Panel25.Name = "Panel25"
        Panel25.Size = New System.Drawing.Size(92, 143)
        Panel25.TabIndex = 826
        '
        'Label618
        '
        Label618.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label618.Cursor = System.Windows.Forms.Cursors.Hand
        Label618.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label618.ForeColor = System.Drawing.SystemColors.Control
        Label618.Location = New System.Drawing.Point(39, 28)
        Label618.Name = "Label618"
        Label618.Size = New System.Drawing.Size(50, 23)
        Label618.TabIndex = 728
        Label618.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label618.UseCompatibleTextRendering = True
        '
        'Label608
        '
        Label608.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label608.Cursor = System.Windows.Forms.Cursors.Hand
        Label608.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label608.ForeColor = System.Drawing.SystemColors.Control
        Label608.Location = New System.Drawing.Point(3, 10)
        Label608.Name = "Label608"
        Label608.Size = New System.Drawing.Size(35, 23)
        Label608.TabIndex = 721
        Label608.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label608.UseCompatibleTextRendering = True
        '
        'Label610
        '
        Label610.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label610.Cursor = System.Windows.Forms.Cursors.Hand
        Label610.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label610.ForeColor = System.Drawing.SystemColors.Control
        Label610.Location = New System.Drawing.Point(39, 115)
        Label610.Name = "Label610"
        Label610.Size = New System.Drawing.Size(50, 23)
        Label610.TabIndex = 732
        Label610.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label610.UseCompatibleTextRendering = True
        '
        'Label607
        '
        Label607.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label607.Cursor = System.Windows.Forms.Cursors.Hand
        Label607.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label607.ForeColor = System.Drawing.SystemColors.Control
        Label607.Location = New System.Drawing.Point(3, 28)
        Label607.Name = "Label607"
        Label607.Size = New System.Drawing.Size(35, 23)
        Label607.TabIndex = 722
        Label607.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label607.UseCompatibleTextRendering = True
        '
        'Label614
        '
        Label614.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label614.Cursor = System.Windows.Forms.Cursors.Hand
        Label614.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label614.ForeColor = System.Drawing.SystemColors.Control
        Label614.Location = New System.Drawing.Point(39, 93)
        Label614.Name = "Label614"
        Label614.Size = New System.Drawing.Size(50, 23)
        Label614.TabIndex = 731
        Label614.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label614.UseCompatibleTextRendering = True
        '
        'Label477
        '
        Label477.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label477.Cursor = System.Windows.Forms.Cursors.Hand
        Label477.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label477.ForeColor = System.Drawing.SystemColors.Control
        Label477.Location = New System.Drawing.Point(3, 51)
        Label477.Name = "Label477"
        Label477.Size = New System.Drawing.Size(35, 23)
        Label477.TabIndex = 723
        Label477.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label477.UseCompatibleTextRendering = True
        '
        'Label616
        '
        Label616.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label616.Cursor = System.Windows.Forms.Cursors.Hand
        Label616.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label616.ForeColor = System.Drawing.SystemColors.Control
        Label616.Location = New System.Drawing.Point(39, 73)
        Label616.Name = "Label616"
        Label616.Size = New System.Drawing.Size(50, 23)
        Label616.TabIndex = 730
        Label616.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label616.UseCompatibleTextRendering = True
        '
        'Label439
        '
        Label439.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label439.Cursor = System.Windows.Forms.Cursors.Hand
        Label439.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label439.ForeColor = System.Drawing.SystemColors.Control
        Label439.Location = New System.Drawing.Point(3, 73)
        Label439.Name = "Label439"
        Label439.Size = New System.Drawing.Size(35, 23)
        Label439.TabIndex = 724
        Label439.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label439.UseCompatibleTextRendering = True
        '
        'Label617
        '
        Label617.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label617.Cursor = System.Windows.Forms.Cursors.Hand
        Label617.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label617.ForeColor = System.Drawing.SystemColors.Control
        Label617.Location = New System.Drawing.Point(39, 51)
        Label617.Name = "Label617"
        Label617.Size = New System.Drawing.Size(50, 23)
        Label617.TabIndex = 729
        Label617.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label617.UseCompatibleTextRendering = True
        '
        'Label438
        '
        Label438.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label438.Cursor = System.Windows.Forms.Cursors.Hand
        Label438.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label438.ForeColor = System.Drawing.SystemColors.Control
        Label438.Location = New System.Drawing.Point(3, 93)
        Label438.Name = "Label438"
        Label438.Size = New System.Drawing.Size(35, 23)
        Label438.TabIndex = 725
        Label438.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label438.UseCompatibleTextRendering = True
        '
        'Label437
        '
        Label437.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label437.Cursor = System.Windows.Forms.Cursors.Hand
        Label437.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label437.ForeColor = System.Drawing.SystemColors.Control
        Label437.Location = New System.Drawing.Point(3, 115)
        Label437.Name = "Label437"
        Label437.Size = New System.Drawing.Size(35, 23)
        Label437.TabIndex = 726
        Label437.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label437.UseCompatibleTextRendering = True
        '
        'Label619
        '
        Label619.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Label619.Cursor = System.Windows.Forms.Cursors.Hand
        Label619.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label619.ForeColor = System.Drawing.SystemColors.Control
        Label619.Location = New System.Drawing.Point(39, 10)
        Label619.Name = "Label619"
        Label619.Size = New System.Drawing.Size(50, 23)
        Label619.TabIndex = 727
        Label619.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Label619.UseCompatibleTextRendering = True
        '
        'Label845
        '
        Label845.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label845.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label845.Location = New System.Drawing.Point(-9, 278)
        Label845.Name = "Label845"
        Label845.Size = New System.Drawing.Size(35, 20)
        Label845.TabIndex = 828
        Label845.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CheckBox1
        '
        CheckBox1.AutoSize = True
        CheckBox1.Location = New System.Drawing.Point(264, 11)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New System.Drawing.Size(50, 16)
        CheckBox1.TabIndex = 813
        CheckBox1.Text = "オッズ"
        CheckBox1.UseVisualStyleBackColor = True
        '
        'Label844
        '
        Label844.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Label844.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label844.Location = New System.Drawing.Point(-9, 215)
        Label844.Name = "Label844"
        Label844.Size = New System.Drawing.Size(35, 20)
        Label844.TabIndex = 831
        Label844.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button31
        '
        Button31.Location = New System.Drawing.Point(266, 370)
        Button31.Name = "Button31"
        Button31.Size = New System.Drawing.Size(42, 21)
        Button31.TabIndex = 833
        Button31.Text = "Button31"
        Button31.UseVisualStyleBackColor = True
        '
        'Panel22
        '
        Panel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel22.Controls.Add(Label855)
        Panel22.Controls.Add(Panel8)
        Panel22.Controls.Add(Panel12)
        Panel22.Controls.Add(Panel30)
        Panel22.Controls.Add(Panel29)
        Panel22.Controls.Add(Button31)
        Panel22.Controls.Add(Label844)
        Panel22.Controls.Add(Label845)
        Panel22.Controls.Add(Panel25)
        Panel22.Controls.Add(ListBox4)
        Panel22.Controls.Add(Label853)
        Panel22.Controls.Add(Button30)
        Panel22.Controls.Add(Button29)
        Panel22.Controls.Add(Label854)
        Panel22.Controls.Add(Label856)
        Panel22.Controls.Add(Label609)
        Panel22.Controls.Add(Label71)
        Panel22.Controls.Add(Button3)
        Panel22.Controls.Add(Button1)
        Panel22.Controls.Add(Label852)
        Panel22.Controls.Add(Button22)
        Panel22.Controls.Add(Label953)
        Panel22.Controls.Add(Label952)
        Panel22.Controls.Add(Label907)
        Panel22.Controls.Add(ListBox6)
        Panel22.Controls.Add(ListBox7)
        Panel22.Controls.Add(Label77)
        Panel22.Controls.Add(Label76)
        Panel22.Controls.Add(ProgressBar1)
        Panel22.Controls.Add(Panel1)
        Panel22.Controls.Add(Panel5)
        Panel22.Controls.Add(Panel10)
        Panel22.Controls.Add(CheckBox1)
        Panel22.Location = New System.Drawing.Point(890, 50)
        Panel22.Name = "Panel22"
        Panel22.Size = New System.Drawing.Size(687, 411)
        Panel22.TabIndex = 654
        '
        'Panel30
        '
        Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel30.Controls.Add(Label1222)
        Panel30.Controls.Add(Label1223)
        Panel30.Controls.Add(Label1224)
        Panel30.Controls.Add(Label1225)
        Panel30.Controls.Add(Label1226)
        Panel30.Controls.Add(Label1227)
        Panel30.Controls.Add(Label1228)
        Panel30.Controls.Add(Label1229)
        Panel30.Location = New System.Drawing.Point(170, 303)
        Panel30.Name = "Panel30"
        Panel30.Size = New System.Drawing.Size(141, 100)
        Panel30.TabIndex = 1151
        '
        'Label1222
        '
        Label1222.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Label1222.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1222.Location = New System.Drawing.Point(108, 70)
        Label1222.Name = "Label1222"
        Label1222.Size = New System.Drawing.Size(15, 60)
        Label1222.TabIndex = 1145
        Label1222.Text = "6"
        Label1222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1223
        '
        Label1223.BackColor = System.Drawing.Color.Yellow
        Label1223.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1223.Location = New System.Drawing.Point(87, 70)
        Label1223.Name = "Label1223"
        Label1223.Size = New System.Drawing.Size(15, 60)
        Label1223.TabIndex = 1139
        Label1223.Text = "5"
        Label1223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1224
        '
        Label1224.BackColor = System.Drawing.Color.Blue
        Label1224.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1224.ForeColor = System.Drawing.Color.White
        Label1224.Location = New System.Drawing.Point(66, 70)
        Label1224.Name = "Label1224"
        Label1224.Size = New System.Drawing.Size(15, 60)
        Label1224.TabIndex = 1138
        Label1224.Text = "4"
        Label1224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1225
        '
        Label1225.BackColor = System.Drawing.Color.Red
        Label1225.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1225.ForeColor = System.Drawing.Color.White
        Label1225.Location = New System.Drawing.Point(45, 70)
        Label1225.Name = "Label1225"
        Label1225.Size = New System.Drawing.Size(15, 60)
        Label1225.TabIndex = 1137
        Label1225.Text = "3"
        Label1225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1226
        '
        Label1226.BackColor = System.Drawing.Color.Black
        Label1226.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1226.ForeColor = System.Drawing.Color.White
        Label1226.Location = New System.Drawing.Point(26, 70)
        Label1226.Name = "Label1226"
        Label1226.Size = New System.Drawing.Size(15, 60)
        Label1226.TabIndex = 1136
        Label1226.Text = "2"
        Label1226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1227
        '
        Label1227.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label1227.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1227.Location = New System.Drawing.Point(5, 70)
        Label1227.Name = "Label1227"
        Label1227.Size = New System.Drawing.Size(15, 60)
        Label1227.TabIndex = 1135
        Label1227.Text = "1"
        Label1227.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1228
        '
        Label1228.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label1228.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1228.Location = New System.Drawing.Point(-1, 50)
        Label1228.Name = "Label1228"
        Label1228.Size = New System.Drawing.Size(141, 1)
        Label1228.TabIndex = 1147
        Label1228.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1229
        '
        Label1229.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1229.Location = New System.Drawing.Point(29, 35)
        Label1229.Name = "Label1229"
        Label1229.Size = New System.Drawing.Size(88, 20)
        Label1229.TabIndex = 1146
        Label1229.Text = "１号艇から2着%"
        Label1229.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel10
        '
        Panel10.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Panel10.Controls.Add(Label1231)
        Panel10.Controls.Add(Label1230)
        Panel10.Controls.Add(Label1232)
        Panel10.Controls.Add(Label715)
        Panel10.Controls.Add(Label1233)
        Panel10.Controls.Add(Label716)
        Panel10.Controls.Add(Label1234)
        Panel10.Controls.Add(Label717)
        Panel10.Controls.Add(Label1235)
        Panel10.Controls.Add(Label718)
        Panel10.Controls.Add(Label719)
        Panel10.Controls.Add(Label720)
        Panel10.Controls.Add(PictureBox1)
        Panel10.Controls.Add(PictureBox2)
        Panel10.Controls.Add(PictureBox3)
        Panel10.Controls.Add(PictureBox4)
        Panel10.Controls.Add(PictureBox5)
        Panel10.Controls.Add(PictureBox6)
        Panel10.Location = New System.Drawing.Point(331, 38)
        Panel10.Name = "Panel10"
        Panel10.Size = New System.Drawing.Size(600, 129)
        Panel10.TabIndex = 808
        '
        'Label1231
        '
        Label1231.BackColor = System.Drawing.Color.White
        Label1231.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1231.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label1231.Location = New System.Drawing.Point(77, 107)
        Label1231.Name = "Label1231"
        Label1231.Size = New System.Drawing.Size(20, 15)
        Label1231.TabIndex = 1156
        Label1231.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label1231.UseCompatibleTextRendering = True
        '
        'Label1230
        '
        Label1230.BackColor = System.Drawing.Color.White
        Label1230.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1230.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label1230.Location = New System.Drawing.Point(77, 4)
        Label1230.Name = "Label1230"
        Label1230.Size = New System.Drawing.Size(20, 15)
        Label1230.TabIndex = 1152
        Label1230.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label1230.UseCompatibleTextRendering = True
        '
        'Label1232
        '
        Label1232.BackColor = System.Drawing.Color.White
        Label1232.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1232.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label1232.Location = New System.Drawing.Point(77, 86)
        Label1232.Name = "Label1232"
        Label1232.Size = New System.Drawing.Size(20, 15)
        Label1232.TabIndex = 1155
        Label1232.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label1232.UseCompatibleTextRendering = True
        '
        'Label715
        '
        Label715.BackColor = System.Drawing.Color.Blue
        Label715.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label715.Location = New System.Drawing.Point(0, 108)
        Label715.Name = "Label715"
        Label715.Size = New System.Drawing.Size(50, 5)
        Label715.TabIndex = 644
        Label715.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label715.UseCompatibleTextRendering = True
        '
        'Label1233
        '
        Label1233.BackColor = System.Drawing.Color.White
        Label1233.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1233.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label1233.Location = New System.Drawing.Point(77, 70)
        Label1233.Name = "Label1233"
        Label1233.Size = New System.Drawing.Size(20, 15)
        Label1233.TabIndex = 1154
        Label1233.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label1233.UseCompatibleTextRendering = True
        '
        'Label716
        '
        Label716.BackColor = System.Drawing.Color.Blue
        Label716.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label716.Location = New System.Drawing.Point(0, 91)
        Label716.Name = "Label716"
        Label716.Size = New System.Drawing.Size(50, 5)
        Label716.TabIndex = 643
        Label716.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label716.UseCompatibleTextRendering = True
        '
        'Label1234
        '
        Label1234.BackColor = System.Drawing.Color.White
        Label1234.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1234.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label1234.Location = New System.Drawing.Point(77, 48)
        Label1234.Name = "Label1234"
        Label1234.Size = New System.Drawing.Size(20, 15)
        Label1234.TabIndex = 1153
        Label1234.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label1234.UseCompatibleTextRendering = True
        '
        'Label717
        '
        Label717.BackColor = System.Drawing.Color.Blue
        Label717.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label717.Location = New System.Drawing.Point(0, 69)
        Label717.Name = "Label717"
        Label717.Size = New System.Drawing.Size(50, 5)
        Label717.TabIndex = 642
        Label717.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label717.UseCompatibleTextRendering = True
        '
        'Label1235
        '
        Label1235.BackColor = System.Drawing.Color.White
        Label1235.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label1235.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Label1235.Location = New System.Drawing.Point(77, 28)
        Label1235.Name = "Label1235"
        Label1235.Size = New System.Drawing.Size(20, 15)
        Label1235.TabIndex = 1152
        Label1235.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label1235.UseCompatibleTextRendering = True
        '
        'Label718
        '
        Label718.BackColor = System.Drawing.Color.Blue
        Label718.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label718.Location = New System.Drawing.Point(-3, 49)
        Label718.Name = "Label718"
        Label718.Size = New System.Drawing.Size(50, 5)
        Label718.TabIndex = 641
        Label718.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label718.UseCompatibleTextRendering = True
        '
        'Label719
        '
        Label719.BackColor = System.Drawing.Color.Blue
        Label719.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label719.Location = New System.Drawing.Point(-3, 29)
        Label719.Name = "Label719"
        Label719.Size = New System.Drawing.Size(50, 5)
        Label719.TabIndex = 640
        Label719.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label719.UseCompatibleTextRendering = True
        '
        'Label720
        '
        Label720.BackColor = System.Drawing.Color.Blue
        Label720.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Label720.Location = New System.Drawing.Point(0, 7)
        Label720.Name = "Label720"
        Label720.Size = New System.Drawing.Size(50, 5)
        Label720.TabIndex = 639
        Label720.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Label720.UseCompatibleTextRendering = True
        '
        'PictureBox1
        '
        PictureBox1.BackColor = System.Drawing.Color.White
        PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        PictureBox1.Location = New System.Drawing.Point(50, 103)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New System.Drawing.Size(30, 20)
        PictureBox1.TabIndex = 638
        PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        PictureBox2.BackColor = System.Drawing.Color.White
        PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        PictureBox2.Location = New System.Drawing.Point(50, 83)
        PictureBox2.Name = "PictureBox2"
        PictureBox2.Size = New System.Drawing.Size(30, 20)
        PictureBox2.TabIndex = 637
        PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        PictureBox3.BackColor = System.Drawing.Color.White
        PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        PictureBox3.Location = New System.Drawing.Point(50, 62)
        PictureBox3.Name = "PictureBox3"
        PictureBox3.Size = New System.Drawing.Size(30, 20)
        PictureBox3.TabIndex = 636
        PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        PictureBox4.BackColor = System.Drawing.Color.White
        PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        PictureBox4.Location = New System.Drawing.Point(47, 43)
        PictureBox4.Name = "PictureBox4"
        PictureBox4.Size = New System.Drawing.Size(30, 20)
        PictureBox4.TabIndex = 635
        PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        PictureBox5.BackColor = System.Drawing.Color.White
        PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        PictureBox5.Location = New System.Drawing.Point(47, 23)
        PictureBox5.Name = "PictureBox5"
        PictureBox5.Size = New System.Drawing.Size(30, 20)
        PictureBox5.TabIndex = 634
        PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        PictureBox6.BackColor = System.Drawing.Color.White
        PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        PictureBox6.Location = New System.Drawing.Point(50, -1)
        PictureBox6.Name = "PictureBox6"
        PictureBox6.Size = New System.Drawing.Size(30, 20)
        PictureBox6.TabIndex = 633
        PictureBox6.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1682, 513)
        Me.Controls.Add(Panel28)
        Me.Controls.Add(Panel22)
        Me.Controls.Add(Panel7)
        Me.Controls.Add(Panel19)
        Me.Controls.Add(Panel2)
        Me.Controls.Add(Panel14)
        Me.DataBindings.Add(New System.Windows.Forms.Binding("Location", My.MySettings.Default, "boatken", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = My.MySettings.Default.boatken
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "+"
        Panel14.ResumeLayout(False)
        Panel14.PerformLayout()
        Panel27.ResumeLayout(False)
        Panel27.PerformLayout()
        Panel6.ResumeLayout(False)
        Panel9.ResumeLayout(False)
        Panel20.ResumeLayout(False)
        CType(PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        Panel26.ResumeLayout(False)
        Panel21.ResumeLayout(False)
        CType(Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Panel7.ResumeLayout(False)
        Panel4.ResumeLayout(False)
        Panel17.ResumeLayout(False)
        Panel11.ResumeLayout(False)
        Panel13.ResumeLayout(False)
        Panel15.ResumeLayout(False)
        Panel23.ResumeLayout(False)
        Panel24.ResumeLayout(False)
        Panel3.ResumeLayout(False)
        CType(PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        Panel16.ResumeLayout(False)
        Panel19.ResumeLayout(False)
        Panel28.ResumeLayout(False)
        Panel29.ResumeLayout(False)
        Panel5.ResumeLayout(False)
        Panel8.ResumeLayout(False)
        CType(PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Panel1.ResumeLayout(False)
        Panel12.ResumeLayout(False)
        Panel25.ResumeLayout(False)
        Panel22.ResumeLayout(False)
        Panel22.PerformLayout()
        Panel30.ResumeLayout(False)
        Panel10.ResumeLayout(False)
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
