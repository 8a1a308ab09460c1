Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Label91.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label91.Location = New System.Drawing.Point(57, 206)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(50, 15)
        Me.Label91.TabIndex = 700
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label91.UseCompatibleTextRendering = True
        '
        'Label90
        '
        Me.Label90.BackColor = System.Drawing.Color.Black
        Me.Label90.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label90.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label90.Location = New System.Drawing.Point(57, 222)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(50, 15)
        Me.Label90.TabIndex = 701
        Me.Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label90.UseCompatibleTextRendering = True
        '
        'Label112
        '
        Me.Label112.BackColor = System.Drawing.Color.Black
        Me.Label112.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label112.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label112.Location = New System.Drawing.Point(113, 60)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(50, 15)
        Me.Label112.TabIndex = 703
        Me.Label112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label112.UseCompatibleTextRendering = True
        '
        'Label111
        '
        Me.Label111.BackColor = System.Drawing.Color.Black
        Me.Label111.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label111.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label111.Location = New System.Drawing.Point(113, 76)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(50, 15)
        Me.Label111.TabIndex = 704
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label111.UseCompatibleTextRendering = True
        '
        'Label110
        '
        Me.Label110.BackColor = System.Drawing.Color.Black
        Me.Label110.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label110.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label110.Location = New System.Drawing.Point(113, 92)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(50, 15)
        Me.Label110.TabIndex = 705
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label110.UseCompatibleTextRendering = True
        '
        'Label109
        '
        Me.Label109.BackColor = System.Drawing.Color.Black
        Me.Label109.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label109.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label109.Location = New System.Drawing.Point(113, 108)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(50, 15)
        Me.Label109.TabIndex = 706
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label109.UseCompatibleTextRendering = True
        '
        'Label108
        '
        Me.Label108.BackColor = System.Drawing.Color.Black
        Me.Label108.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label108.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label108.Location = New System.Drawing.Point(113, 124)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(50, 15)
        Me.Label108.TabIndex = 707
        Me.Label108.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label108.UseCompatibleTextRendering = True
        '
        'Label107
        '
        Me.Label107.BackColor = System.Drawing.Color.Black
        Me.Label107.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label107.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label107.Location = New System.Drawing.Point(113, 142)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(50, 15)
        Me.Label107.TabIndex = 708
        Me.Label107.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label107.UseCompatibleTextRendering = True
        '
        'Label106
        '
        Me.Label106.BackColor = System.Drawing.Color.Black
        Me.Label106.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label106.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label106.Location = New System.Drawing.Point(113, 158)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(50, 15)
        Me.Label106.TabIndex = 709
        Me.Label106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label106.UseCompatibleTextRendering = True
        '
        'Label105
        '
        Me.Label105.BackColor = System.Drawing.Color.Black
        Me.Label105.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label105.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label105.Location = New System.Drawing.Point(113, 174)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(50, 15)
        Me.Label105.TabIndex = 710
        Me.Label105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label105.UseCompatibleTextRendering = True
        '
        'Label104
        '
        Me.Label104.BackColor = System.Drawing.Color.Black
        Me.Label104.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label104.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label104.Location = New System.Drawing.Point(113, 190)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(50, 15)
        Me.Label104.TabIndex = 711
        Me.Label104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label104.UseCompatibleTextRendering = True
        '
        'Label103
        '
        Me.Label103.BackColor = System.Drawing.Color.Black
        Me.Label103.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label103.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label103.Location = New System.Drawing.Point(113, 206)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(50, 15)
        Me.Label103.TabIndex = 712
        Me.Label103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label103.UseCompatibleTextRendering = True
        '
        'Label102
        '
        Me.Label102.BackColor = System.Drawing.Color.Black
        Me.Label102.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label102.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label102.Location = New System.Drawing.Point(113, 222)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(50, 15)
        Me.Label102.TabIndex = 713
        Me.Label102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label102.UseCompatibleTextRendering = True
        '
        'Label446
        '
        Me.Label446.BackColor = System.Drawing.Color.Black
        Me.Label446.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label446.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label446.Location = New System.Drawing.Point(169, 59)
        Me.Label446.Name = "Label446"
        Me.Label446.Size = New System.Drawing.Size(50, 15)
        Me.Label446.TabIndex = 715
        Me.Label446.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label446.UseCompatibleTextRendering = True
        '
        'Label445
        '
        Me.Label445.BackColor = System.Drawing.Color.Black
        Me.Label445.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label445.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label445.Location = New System.Drawing.Point(169, 75)
        Me.Label445.Name = "Label445"
        Me.Label445.Size = New System.Drawing.Size(50, 15)
        Me.Label445.TabIndex = 716
        Me.Label445.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label445.UseCompatibleTextRendering = True
        '
        'Label122
        '
        Me.Label122.BackColor = System.Drawing.Color.Black
        Me.Label122.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label122.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label122.Location = New System.Drawing.Point(169, 91)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(50, 15)
        Me.Label122.TabIndex = 717
        Me.Label122.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label122.UseCompatibleTextRendering = True
        '
        'Label121
        '
        Me.Label121.BackColor = System.Drawing.Color.Black
        Me.Label121.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label121.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label121.Location = New System.Drawing.Point(169, 107)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(50, 15)
        Me.Label121.TabIndex = 718
        Me.Label121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label121.UseCompatibleTextRendering = True
        '
        'Label120
        '
        Me.Label120.BackColor = System.Drawing.Color.Black
        Me.Label120.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label120.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label120.Location = New System.Drawing.Point(169, 123)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(50, 15)
        Me.Label120.TabIndex = 719
        Me.Label120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label120.UseCompatibleTextRendering = True
        '
        'Label119
        '
        Me.Label119.BackColor = System.Drawing.Color.Black
        Me.Label119.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label119.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label119.Location = New System.Drawing.Point(169, 142)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(50, 15)
        Me.Label119.TabIndex = 720
        Me.Label119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label119.UseCompatibleTextRendering = True
        '
        'Label118
        '
        Me.Label118.BackColor = System.Drawing.Color.Black
        Me.Label118.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label118.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label118.Location = New System.Drawing.Point(169, 158)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(50, 15)
        Me.Label118.TabIndex = 721
        Me.Label118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label118.UseCompatibleTextRendering = True
        '
        'Label117
        '
        Me.Label117.BackColor = System.Drawing.Color.Black
        Me.Label117.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label117.Location = New System.Drawing.Point(169, 174)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(50, 15)
        Me.Label117.TabIndex = 722
        Me.Label117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label117.UseCompatibleTextRendering = True
        '
        'Label116
        '
        Me.Label116.BackColor = System.Drawing.Color.Black
        Me.Label116.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label116.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label116.Location = New System.Drawing.Point(169, 190)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(50, 15)
        Me.Label116.TabIndex = 723
        Me.Label116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label116.UseCompatibleTextRendering = True
        '
        'Label115
        '
        Me.Label115.BackColor = System.Drawing.Color.Black
        Me.Label115.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label115.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label115.Location = New System.Drawing.Point(169, 206)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(50, 15)
        Me.Label115.TabIndex = 724
        Me.Label115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label115.UseCompatibleTextRendering = True
        '
        'Label114
        '
        Me.Label114.BackColor = System.Drawing.Color.Black
        Me.Label114.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label114.Location = New System.Drawing.Point(169, 222)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(50, 15)
        Me.Label114.TabIndex = 725
        Me.Label114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label114.UseCompatibleTextRendering = True
        '
        'Label455
        '
        Me.Label455.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label455.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label455.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label455.Location = New System.Drawing.Point(57, 27)
        Me.Label455.Name = "Label455"
        Me.Label455.Size = New System.Drawing.Size(50, 15)
        Me.Label455.TabIndex = 726
        Me.Label455.Text = "件数"
        Me.Label455.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label455.UseCompatibleTextRendering = True
        '
        'Label449
        '
        Me.Label449.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label449.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label449.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label449.Location = New System.Drawing.Point(113, 27)
        Me.Label449.Name = "Label449"
        Me.Label449.Size = New System.Drawing.Size(59, 15)
        Me.Label449.TabIndex = 727
        Me.Label449.Text = "的中数"
        Me.Label449.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label449.UseCompatibleTextRendering = True
        '
        'Label448
        '
        Me.Label448.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label448.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label448.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label448.Location = New System.Drawing.Point(169, 26)
        Me.Label448.Name = "Label448"
        Me.Label448.Size = New System.Drawing.Size(50, 15)
        Me.Label448.TabIndex = 728
        Me.Label448.Text = "率"
        Me.Label448.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label448.UseCompatibleTextRendering = True
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.Red
        Me.Button23.ForeColor = System.Drawing.Color.CornflowerBlue
        Me.Button23.Location = New System.Drawing.Point(809, 6)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(25, 21)
        Me.Button23.TabIndex = 729
        Me.Button23.Text = "×"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Label509
        '
        Me.Label509.BackColor = System.Drawing.Color.Black
        Me.Label509.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label509.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label509.Location = New System.Drawing.Point(85, 8)
        Me.Label509.Name = "Label509"
        Me.Label509.Size = New System.Drawing.Size(118, 15)
        Me.Label509.TabIndex = 757
        Me.Label509.Text = "レース別的中率"
        Me.Label509.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label509.UseCompatibleTextRendering = True
        '
        'Label500
        '
        Me.Label500.BackColor = System.Drawing.Color.Black
        Me.Label500.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label500.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label500.Location = New System.Drawing.Point(508, 26)
        Me.Label500.Name = "Label500"
        Me.Label500.Size = New System.Drawing.Size(167, 15)
        Me.Label500.TabIndex = 758
        Me.Label500.Text = "今月の出来中率"
        Me.Label500.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label500.UseCompatibleTextRendering = True
        '
        'Label498
        '
        Me.Label498.BackColor = System.Drawing.Color.Black
        Me.Label498.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label498.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label498.Location = New System.Drawing.Point(264, 9)
        Me.Label498.Name = "Label498"
        Me.Label498.Size = New System.Drawing.Size(196, 22)
        Me.Label498.TabIndex = 759
        Me.Label498.Text = "配当から見た的中率"
        Me.Label498.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label498.UseCompatibleTextRendering = True
        '
        'Label497
        '
        Me.Label497.BackColor = System.Drawing.Color.Black
        Me.Label497.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label497.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label497.Location = New System.Drawing.Point(264, 42)
        Me.Label497.Name = "Label497"
        Me.Label497.Size = New System.Drawing.Size(124, 15)
        Me.Label497.TabIndex = 760
        Me.Label497.Text = "1000円以下"
        Me.Label497.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label497.UseCompatibleTextRendering = True
        '
        'ListBox9
        '
        Me.ListBox9.BackColor = System.Drawing.SystemColors.InfoText
        Me.ListBox9.ForeColor = System.Drawing.SystemColors.InactiveBorder
        Me.ListBox9.FormattingEnabled = True
        Me.ListBox9.ItemHeight = 16
        Me.ListBox9.Location = New System.Drawing.Point(508, 45)
        Me.ListBox9.Name = "ListBox9"
        Me.ListBox9.Size = New System.Drawing.Size(172, 180)
        Me.ListBox9.TabIndex = 761
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(Me.Label476)
        Me.Panel6.Controls.Add(Me.Label466)
        Me.Panel6.Controls.Add(Me.Label467)
        Me.Panel6.Controls.Add(Me.Label468)
        Me.Panel6.Controls.Add(Me.Label469)
        Me.Panel6.Controls.Add(Me.Label459)
        Me.Panel6.Controls.Add(Me.Label458)
        Me.Panel6.Controls.Add(Me.Label457)
        Me.Panel6.Controls.Add(Me.Label456)
        Me.Panel6.Controls.Add(Me.ListBox9)
        Me.Panel6.Controls.Add(Me.Label497)
        Me.Panel6.Controls.Add(Me.Label498)
        Me.Panel6.Controls.Add(Me.Label500)
        Me.Panel6.Controls.Add(Me.Label509)
        Me.Panel6.Controls.Add(Me.Button23)
        Me.Panel6.Controls.Add(Me.Label448)
        Me.Panel6.Controls.Add(Me.Label449)
        Me.Panel6.Controls.Add(Me.Label455)
        Me.Panel6.Controls.Add(Me.Label114)
        Me.Panel6.Controls.Add(Me.Label115)
        Me.Panel6.Controls.Add(Me.Label116)
        Me.Panel6.Controls.Add(Me.Label117)
        Me.Panel6.Controls.Add(Me.Label118)
        Me.Panel6.Controls.Add(Me.Label119)
        Me.Panel6.Controls.Add(Me.Label120)
        Me.Panel6.Controls.Add(Me.Label121)
        Me.Panel6.Controls.Add(Me.Label122)
        Me.Panel6.Controls.Add(Me.Label445)
        Me.Panel6.Controls.Add(Me.Label446)
        Me.Panel6.Controls.Add(Me.Label447)
        Me.Panel6.Controls.Add(Me.Label102)
        Me.Panel6.Controls.Add(Me.Label103)
        Me.Panel6.Controls.Add(Me.Label104)
        Me.Panel6.Controls.Add(Me.Label105)
        Me.Panel6.Controls.Add(Me.Label106)
        Me.Panel6.Controls.Add(Me.Label107)
        Me.Panel6.Controls.Add(Me.Label108)
        Me.Panel6.Controls.Add(Me.Label109)
        Me.Panel6.Controls.Add(Me.Label110)
        Me.Panel6.Controls.Add(Me.Label111)
        Me.Panel6.Controls.Add(Me.Label112)
        Me.Panel6.Controls.Add(Me.Label113)
        Me.Panel6.Controls.Add(Me.Label90)
        Me.Panel6.Controls.Add(Me.Label91)
        Me.Panel6.Controls.Add(Me.Label92)
        Me.Panel6.Controls.Add(Me.Label93)
        Me.Panel6.Controls.Add(Me.Label94)
        Me.Panel6.Controls.Add(Me.Label95)
        Me.Panel6.Controls.Add(Me.Label96)
        Me.Panel6.Controls.Add(Me.Label97)
        Me.Panel6.Controls.Add(Me.Label98)
        Me.Panel6.Controls.Add(Me.Label99)
        Me.Panel6.Controls.Add(Me.Label100)
        Me.Panel6.Controls.Add(Me.Label101)
        Me.Panel6.Controls.Add(Me.Label78)
        Me.Panel6.Controls.Add(Me.Label79)
        Me.Panel6.Controls.Add(Me.Label80)
        Me.Panel6.Controls.Add(Me.Label81)
        Me.Panel6.Controls.Add(Me.Label82)
        Me.Panel6.Controls.Add(Me.Label83)
        Me.Panel6.Controls.Add(Me.Label84)
        Me.Panel6.Controls.Add(Me.Label85)
        Me.Panel6.Controls.Add(Me.Label86)
        Me.Panel6.Controls.Add(Me.Label87)
        Me.Panel6.Controls.Add(Me.Label88)
        Me.Panel6.Controls.Add(Me.Label89)
        Me.Panel6.Controls.Add(Me.ListBox8)
        Me.Panel6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel6.Location = New System.Drawing.Point(30, 530)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(238, 262)
        Me.Panel6.TabIndex = 694
        '
        'Label476
        '
        Me.Label476.Location = New System.Drawing.Point(232, 139)
        Me.Label476.Name = "Label476"
        Me.Label476.Size = New System.Drawing.Size(270, 113)
        Me.Label476.TabIndex = 770
        Me.Label476.Text = "日々のデータを記録します（1号艇のみ）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "レース終了後1号艇のボタンを押してください。自動記録します。また、途中で記録したい場合には" & _
    "、強制記録にチェックし1号艇ボタンを押したください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label466
        '
        Me.Label466.BackColor = System.Drawing.Color.Black
        Me.Label466.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label466.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label466.Location = New System.Drawing.Point(390, 119)
        Me.Label466.Name = "Label466"
        Me.Label466.Size = New System.Drawing.Size(70, 15)
        Me.Label466.TabIndex = 769
        Me.Label466.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label466.UseCompatibleTextRendering = True
        '
        'Label467
        '
        Me.Label467.BackColor = System.Drawing.Color.Black
        Me.Label467.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label467.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label467.Location = New System.Drawing.Point(390, 94)
        Me.Label467.Name = "Label467"
        Me.Label467.Size = New System.Drawing.Size(70, 15)
        Me.Label467.TabIndex = 768
        Me.Label467.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label467.UseCompatibleTextRendering = True
        '
        'Label468
        '
        Me.Label468.BackColor = System.Drawing.Color.Black
        Me.Label468.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label468.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label468.Location = New System.Drawing.Point(390, 69)
        Me.Label468.Name = "Label468"
        Me.Label468.Size = New System.Drawing.Size(70, 15)
        Me.Label468.TabIndex = 767
        Me.Label468.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label468.UseCompatibleTextRendering = True
        '
        'Label469
        '
        Me.Label469.BackColor = System.Drawing.Color.Black
        Me.Label469.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label469.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label469.Location = New System.Drawing.Point(390, 42)
        Me.Label469.Name = "Label469"
        Me.Label469.Size = New System.Drawing.Size(70, 15)
        Me.Label469.TabIndex = 766
        Me.Label469.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label469.UseCompatibleTextRendering = True
        '
        'Label459
        '
        Me.Label459.BackColor = System.Drawing.Color.Black
        Me.Label459.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label459.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label459.Location = New System.Drawing.Point(264, 119)
        Me.Label459.Name = "Label459"
        Me.Label459.Size = New System.Drawing.Size(124, 15)
        Me.Label459.TabIndex = 765
        Me.Label459.Text = "2000円以上"
        Me.Label459.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label459.UseCompatibleTextRendering = True
        '
        'Label458
        '
        Me.Label458.BackColor = System.Drawing.Color.Black
        Me.Label458.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label458.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label458.Location = New System.Drawing.Point(264, 94)
        Me.Label458.Name = "Label458"
        Me.Label458.Size = New System.Drawing.Size(124, 15)
        Me.Label458.TabIndex = 764
        Me.Label458.Text = "1501円～2000円"
        Me.Label458.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label458.UseCompatibleTextRendering = True
        '
        'Label457
        '
        Me.Label457.BackColor = System.Drawing.Color.Black
        Me.Label457.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label457.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label457.Location = New System.Drawing.Point(264, 69)
        Me.Label457.Name = "Label457"
        Me.Label457.Size = New System.Drawing.Size(124, 15)
        Me.Label457.TabIndex = 763
        Me.Label457.Text = "1000円～1500円"
        Me.Label457.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label457.UseCompatibleTextRendering = True
        '
        'Label456
        '
        Me.Label456.BackColor = System.Drawing.Color.Black
        Me.Label456.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label456.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label456.Location = New System.Drawing.Point(691, 27)
        Me.Label456.Name = "Label456"
        Me.Label456.Size = New System.Drawing.Size(122, 15)
        Me.Label456.TabIndex = 762
        Me.Label456.Text = "ファイルの選択"
        Me.Label456.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label456.UseCompatibleTextRendering = True
        '
        'Label447
        '
        Me.Label447.BackColor = System.Drawing.Color.Black
        Me.Label447.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label447.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label447.Location = New System.Drawing.Point(169, 43)
        Me.Label447.Name = "Label447"
        Me.Label447.Size = New System.Drawing.Size(50, 15)
        Me.Label447.TabIndex = 714
        Me.Label447.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label447.UseCompatibleTextRendering = True
        '
        'Label113
        '
        Me.Label113.BackColor = System.Drawing.Color.Black
        Me.Label113.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label113.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label113.Location = New System.Drawing.Point(113, 44)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(50, 15)
        Me.Label113.TabIndex = 702
        Me.Label113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label113.UseCompatibleTextRendering = True
        '
        'Label101
        '
        Me.Label101.BackColor = System.Drawing.Color.Black
        Me.Label101.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label101.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label101.Location = New System.Drawing.Point(57, 44)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(50, 15)
        Me.Label101.TabIndex = 690
        Me.Label101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label101.UseCompatibleTextRendering = True
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel9.Controls.Add(Me.Label1000)
        Me.Panel9.Controls.Add(Me.Label946)
        Me.Panel9.Controls.Add(Me.Button40)
        Me.Panel9.Controls.Add(Me.Label947)
        Me.Panel9.Controls.Add(Me.Label948)
        Me.Panel9.Controls.Add(Me.Label949)
        Me.Panel9.Controls.Add(Me.Label950)
        Me.Panel9.Controls.Add(Me.Label951)
        Me.Panel9.Controls.Add(Me.Label937)
        Me.Panel9.Controls.Add(Me.Label936)
        Me.Panel9.Controls.Add(Me.Label935)
        Me.Panel9.Controls.Add(Me.Panel20)
        Me.Panel9.Controls.Add(Me.Button39)
        Me.Panel9.Controls.Add(Me.Label925)
        Me.Panel9.Controls.Add(Me.Label926)
        Me.Panel9.Controls.Add(Me.Label927)
        Me.Panel9.Controls.Add(Me.Label928)
        Me.Panel9.Controls.Add(Me.Label929)
        Me.Panel9.Controls.Add(Me.Label930)
        Me.Panel9.Controls.Add(Me.Button34)
        Me.Panel9.Controls.Add(Me.ListBox21)
        Me.Panel9.Controls.Add(Me.ListBox22)
        Me.Panel9.Controls.Add(Me.Label708)
        Me.Panel9.Controls.Add(Me.Label709)
        Me.Panel9.Controls.Add(Me.Label721)
        Me.Panel9.Controls.Add(Me.Label723)
        Me.Panel9.Controls.Add(Me.Label724)
        Me.Panel9.Controls.Add(Me.Button24)
        Me.Panel9.Controls.Add(Me.Label729)
        Me.Panel9.Controls.Add(Me.Label737)
        Me.Panel9.Controls.Add(Me.Label521)
        Me.Panel9.Controls.Add(Me.Label697)
        Me.Panel9.Controls.Add(Me.Label698)
        Me.Panel9.Controls.Add(Me.Label699)
        Me.Panel9.Controls.Add(Me.Label700)
        Me.Panel9.Controls.Add(Me.Label701)
        Me.Panel9.Controls.Add(Me.Label702)
        Me.Panel9.Controls.Add(Me.Label722)
        Me.Panel9.Controls.Add(Me.Label906)
        Me.Panel9.Controls.Add(Me.Panel26)
        Me.Panel9.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel9.Location = New System.Drawing.Point(44, 37)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(687, 279)
        Me.Panel9.TabIndex = 695
        '
        'Label1000
        '
        Me.Label1000.BackColor = System.Drawing.Color.White
        Me.Label1000.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1000.Location = New System.Drawing.Point(410, 90)
        Me.Label1000.Name = "Label1000"
        Me.Label1000.Size = New System.Drawing.Size(50, 23)
        Me.Label1000.TabIndex = 808
        Me.Label1000.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1000.UseCompatibleTextRendering = True
        '
        'Label946
        '
        Me.Label946.BackColor = System.Drawing.Color.White
        Me.Label946.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label946.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label946.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label946.Location = New System.Drawing.Point(410, 38)
        Me.Label946.Name = "Label946"
        Me.Label946.Size = New System.Drawing.Size(50, 23)
        Me.Label946.TabIndex = 807
        Me.Label946.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(423, 13)
        Me.Button40.Name = "Button40"
        Me.Button40.Size = New System.Drawing.Size(36, 20)
        Me.Button40.TabIndex = 787
        Me.Button40.Text = "Button40"
        Me.Button40.UseVisualStyleBackColor = True
        '
        'Label947
        '
        Me.Label947.BackColor = System.Drawing.Color.White
        Me.Label947.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label947.Location = New System.Drawing.Point(410, 163)
        Me.Label947.Name = "Label947"
        Me.Label947.Size = New System.Drawing.Size(50, 23)
        Me.Label947.TabIndex = 785
        Me.Label947.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label947.UseCompatibleTextRendering = True
        '
        'Label948
        '
        Me.Label948.BackColor = System.Drawing.Color.White
        Me.Label948.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label948.Location = New System.Drawing.Point(410, 138)
        Me.Label948.Name = "Label948"
        Me.Label948.Size = New System.Drawing.Size(50, 23)
        Me.Label948.TabIndex = 784
        Me.Label948.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label948.UseCompatibleTextRendering = True
        '
        'Label949
        '
        Me.Label949.BackColor = System.Drawing.Color.White
        Me.Label949.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label949.Location = New System.Drawing.Point(410, 113)
        Me.Label949.Name = "Label949"
        Me.Label949.Size = New System.Drawing.Size(50, 23)
        Me.Label949.TabIndex = 783
        Me.Label949.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label949.UseCompatibleTextRendering = True
        '
        'Label950
        '
        Me.Label950.BackColor = System.Drawing.Color.White
        Me.Label950.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label950.Location = New System.Drawing.Point(410, 88)
        Me.Label950.Name = "Label950"
        Me.Label950.Size = New System.Drawing.Size(50, 23)
        Me.Label950.TabIndex = 782
        Me.Label950.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label950.UseCompatibleTextRendering = True
        '
        'Label951
        '
        Me.Label951.BackColor = System.Drawing.Color.White
        Me.Label951.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label951.Location = New System.Drawing.Point(410, 63)
        Me.Label951.Name = "Label951"
        Me.Label951.Size = New System.Drawing.Size(50, 23)
        Me.Label951.TabIndex = 781
        Me.Label951.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label951.UseCompatibleTextRendering = True
        '
        'Label937
        '
        Me.Label937.BackColor = System.Drawing.Color.White
        Me.Label937.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label937.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label937.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label937.Location = New System.Drawing.Point(498, 194)
        Me.Label937.Name = "Label937"
        Me.Label937.Size = New System.Drawing.Size(49, 23)
        Me.Label937.TabIndex = 777
        Me.Label937.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label937.UseCompatibleTextRendering = True
        '
        'Label936
        '
        Me.Label936.BackColor = System.Drawing.Color.White
        Me.Label936.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label936.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label936.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label936.Location = New System.Drawing.Point(554, 202)
        Me.Label936.Name = "Label936"
        Me.Label936.Size = New System.Drawing.Size(120, 23)
        Me.Label936.TabIndex = 776
        Me.Label936.Text = "-"
        Me.Label936.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label936.UseCompatibleTextRendering = True
        '
        'Label935
        '
        Me.Label935.BackColor = System.Drawing.Color.White
        Me.Label935.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label935.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label935.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label935.Location = New System.Drawing.Point(555, 225)
        Me.Label935.Name = "Label935"
        Me.Label935.Size = New System.Drawing.Size(120, 23)
        Me.Label935.TabIndex = 775
        Me.Label935.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label935.UseCompatibleTextRendering = True
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.White
        Me.Panel20.Controls.Add(Me.PictureBox7)
        Me.Panel20.Controls.Add(Me.Label931)
        Me.Panel20.Controls.Add(Me.PictureBox14)
        Me.Panel20.Controls.Add(Me.PictureBox15)
        Me.Panel20.Controls.Add(Me.PictureBox16)
        Me.Panel20.Controls.Add(Me.PictureBox17)
        Me.Panel20.Controls.Add(Me.PictureBox19)
        Me.Panel20.Controls.Add(Me.Label932)
        Me.Panel20.Controls.Add(Me.Label933)
        Me.Panel20.Controls.Add(Me.Label934)
        Me.Panel20.Location = New System.Drawing.Point(549, 249)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(151, 130)
        Me.Panel20.TabIndex = 774
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.White
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(60, 4)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox7.TabIndex = 634
        Me.PictureBox7.TabStop = False
        '
        'Label931
        '
        Me.Label931.BackColor = System.Drawing.Color.Black
        Me.Label931.Location = New System.Drawing.Point(120, 0)
        Me.Label931.Name = "Label931"
        Me.Label931.Size = New System.Drawing.Size(2, 125)
        Me.Label931.TabIndex = 260
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.White
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(60, 100)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox14.TabIndex = 258
        Me.PictureBox14.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.White
        Me.PictureBox15.Image = CType(resources.GetObject("PictureBox15.Image"), System.Drawing.Image)
        Me.PictureBox15.Location = New System.Drawing.Point(60, 79)
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox15.TabIndex = 257
        Me.PictureBox15.TabStop = False
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.White
        Me.PictureBox16.Image = CType(resources.GetObject("PictureBox16.Image"), System.Drawing.Image)
        Me.PictureBox16.Location = New System.Drawing.Point(60, 60)
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox16.TabIndex = 256
        Me.PictureBox16.TabStop = False
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.White
        Me.PictureBox17.Image = CType(resources.GetObject("PictureBox17.Image"), System.Drawing.Image)
        Me.PictureBox17.Location = New System.Drawing.Point(60, 40)
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox17.TabIndex = 255
        Me.PictureBox17.TabStop = False
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.White
        Me.PictureBox19.Image = CType(resources.GetObject("PictureBox19.Image"), System.Drawing.Image)
        Me.PictureBox19.Location = New System.Drawing.Point(60, 20)
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox19.TabIndex = 254
        Me.PictureBox19.TabStop = False
        '
        'Label932
        '
        Me.Label932.BackColor = System.Drawing.Color.Black
        Me.Label932.Location = New System.Drawing.Point(60, 0)
        Me.Label932.Name = "Label932"
        Me.Label932.Size = New System.Drawing.Size(2, 125)
        Me.Label932.TabIndex = 259
        '
        'Label933
        '
        Me.Label933.BackColor = System.Drawing.Color.Black
        Me.Label933.Location = New System.Drawing.Point(90, 0)
        Me.Label933.Name = "Label933"
        Me.Label933.Size = New System.Drawing.Size(2, 125)
        Me.Label933.TabIndex = 252
        '
        'Label934
        '
        Me.Label934.BackColor = System.Drawing.Color.Black
        Me.Label934.Location = New System.Drawing.Point(30, 0)
        Me.Label934.Name = "Label934"
        Me.Label934.Size = New System.Drawing.Size(2, 125)
        Me.Label934.TabIndex = 250
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(0, 271)
        Me.Button39.Name = "Button39"
        Me.Button39.Size = New System.Drawing.Size(73, 34)
        Me.Button39.TabIndex = 773
        Me.Button39.Text = "平均タイム"
        Me.Button39.UseVisualStyleBackColor = True
        '
        'Label925
        '
        Me.Label925.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label925.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label925.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label925.Location = New System.Drawing.Point(557, 223)
        Me.Label925.Name = "Label925"
        Me.Label925.Size = New System.Drawing.Size(35, 24)
        Me.Label925.TabIndex = 758
        Me.Label925.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label926
        '
        Me.Label926.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label926.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label926.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label926.Location = New System.Drawing.Point(555, 351)
        Me.Label926.Name = "Label926"
        Me.Label926.Size = New System.Drawing.Size(35, 24)
        Me.Label926.TabIndex = 757
        Me.Label926.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label927
        '
        Me.Label927.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label927.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label927.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label927.Location = New System.Drawing.Point(555, 324)
        Me.Label927.Name = "Label927"
        Me.Label927.Size = New System.Drawing.Size(35, 24)
        Me.Label927.TabIndex = 756
        Me.Label927.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label928
        '
        Me.Label928.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label928.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label928.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label928.Location = New System.Drawing.Point(555, 301)
        Me.Label928.Name = "Label928"
        Me.Label928.Size = New System.Drawing.Size(35, 24)
        Me.Label928.TabIndex = 755
        Me.Label928.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label929
        '
        Me.Label929.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label929.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label929.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label929.Location = New System.Drawing.Point(556, 277)
        Me.Label929.Name = "Label929"
        Me.Label929.Size = New System.Drawing.Size(35, 24)
        Me.Label929.TabIndex = 754
        Me.Label929.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label930
        '
        Me.Label930.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label930.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label930.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label930.Location = New System.Drawing.Point(556, 251)
        Me.Label930.Name = "Label930"
        Me.Label930.Size = New System.Drawing.Size(35, 24)
        Me.Label930.TabIndex = 753
        Me.Label930.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button34
        '
        Me.Button34.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button34.Location = New System.Drawing.Point(657, 191)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(38, 20)
        Me.Button34.TabIndex = 746
        Me.Button34.Text = "最新オッズ"
        Me.Button34.UseVisualStyleBackColor = True
        '
        'ListBox21
        '
        Me.ListBox21.BackColor = System.Drawing.Color.White
        Me.ListBox21.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox21.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ListBox21.FormattingEnabled = True
        Me.ListBox21.ItemHeight = 19
        Me.ListBox21.Location = New System.Drawing.Point(530, 7)
        Me.ListBox21.Name = "ListBox21"
        Me.ListBox21.Size = New System.Drawing.Size(154, 99)
        Me.ListBox21.TabIndex = 727
        '
        'ListBox22
        '
        Me.ListBox22.BackColor = System.Drawing.Color.White
        Me.ListBox22.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox22.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ListBox22.FormattingEnabled = True
        Me.ListBox22.ItemHeight = 19
        Me.ListBox22.Location = New System.Drawing.Point(530, 105)
        Me.ListBox22.Name = "ListBox22"
        Me.ListBox22.Size = New System.Drawing.Size(154, 99)
        Me.ListBox22.TabIndex = 728
        '
        'Label708
        '
        Me.Label708.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label708.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label708.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label708.Location = New System.Drawing.Point(469, 160)
        Me.Label708.Name = "Label708"
        Me.Label708.Size = New System.Drawing.Size(49, 23)
        Me.Label708.TabIndex = 726
        Me.Label708.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label708.UseCompatibleTextRendering = True
        '
        'Label709
        '
        Me.Label709.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label709.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label709.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label709.Location = New System.Drawing.Point(469, 104)
        Me.Label709.Name = "Label709"
        Me.Label709.Size = New System.Drawing.Size(49, 23)
        Me.Label709.TabIndex = 725
        Me.Label709.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label709.UseCompatibleTextRendering = True
        '
        'Label721
        '
        Me.Label721.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label721.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label721.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label721.Location = New System.Drawing.Point(469, 44)
        Me.Label721.Name = "Label721"
        Me.Label721.Size = New System.Drawing.Size(49, 23)
        Me.Label721.TabIndex = 724
        Me.Label721.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label721.UseCompatibleTextRendering = True
        '
        'Label723
        '
        Me.Label723.BackColor = System.Drawing.Color.White
        Me.Label723.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label723.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label723.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label723.Location = New System.Drawing.Point(469, 81)
        Me.Label723.Name = "Label723"
        Me.Label723.Size = New System.Drawing.Size(49, 23)
        Me.Label723.TabIndex = 722
        Me.Label723.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label723.UseCompatibleTextRendering = True
    End Sub

End Class
