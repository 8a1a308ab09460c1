Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim ChartArea1 As System.Windows.Forms.DataVisualization.Charting.ChartArea = New System.Windows.Forms.DataVisualization.Charting.ChartArea()
        Dim Legend1 As System.Windows.Forms.DataVisualization.Charting.Legend = New System.Windows.Forms.DataVisualization.Charting.Legend()
        Dim Series1 As System.Windows.Forms.DataVisualization.Charting.Series = New System.Windows.Forms.DataVisualization.Charting.Series()
        Me.Label724.BackColor = System.Drawing.Color.White
        Me.Label724.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label724.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label724.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label724.Location = New System.Drawing.Point(469, 21)
        Me.Label724.Name = "Label724"
        Me.Label724.Size = New System.Drawing.Size(49, 23)
        Me.Label724.TabIndex = 721
        Me.Label724.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label724.UseCompatibleTextRendering = True
        '
        'Button24
        '
        Me.Button24.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button24.Location = New System.Drawing.Point(817, 10)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(25, 24)
        Me.Button24.TabIndex = 690
        Me.Button24.Text = "×"
        Me.Button24.UseVisualStyleBackColor = True
        '
        'Label729
        '
        Me.Label729.BackColor = System.Drawing.Color.Black
        Me.Label729.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label729.ForeColor = System.Drawing.Color.White
        Me.Label729.Location = New System.Drawing.Point(20, 61)
        Me.Label729.Name = "Label729"
        Me.Label729.Size = New System.Drawing.Size(10, 25)
        Me.Label729.TabIndex = 685
        Me.Label729.Text = "2"
        Me.Label729.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label729.UseCompatibleTextRendering = True
        '
        'Label737
        '
        Me.Label737.BackColor = System.Drawing.Color.White
        Me.Label737.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label737.Location = New System.Drawing.Point(20, 35)
        Me.Label737.Name = "Label737"
        Me.Label737.Size = New System.Drawing.Size(10, 23)
        Me.Label737.TabIndex = 684
        Me.Label737.Text = "1"
        Me.Label737.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label737.UseCompatibleTextRendering = True
        '
        'Label521
        '
        Me.Label521.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label521.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label521.ForeColor = System.Drawing.Color.White
        Me.Label521.Location = New System.Drawing.Point(755, 7)
        Me.Label521.Name = "Label521"
        Me.Label521.Size = New System.Drawing.Size(56, 23)
        Me.Label521.TabIndex = 644
        Me.Label521.Text = "予想タイム"
        Me.Label521.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label521.UseCompatibleTextRendering = True
        '
        'Label697
        '
        Me.Label697.BackColor = System.Drawing.Color.White
        Me.Label697.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label697.Location = New System.Drawing.Point(755, 160)
        Me.Label697.Name = "Label697"
        Me.Label697.Size = New System.Drawing.Size(50, 23)
        Me.Label697.TabIndex = 632
        Me.Label697.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label697.UseCompatibleTextRendering = True
        '
        'Label698
        '
        Me.Label698.BackColor = System.Drawing.Color.White
        Me.Label698.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label698.Location = New System.Drawing.Point(755, 135)
        Me.Label698.Name = "Label698"
        Me.Label698.Size = New System.Drawing.Size(50, 23)
        Me.Label698.TabIndex = 631
        Me.Label698.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label698.UseCompatibleTextRendering = True
        '
        'Label699
        '
        Me.Label699.BackColor = System.Drawing.Color.White
        Me.Label699.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label699.Location = New System.Drawing.Point(755, 110)
        Me.Label699.Name = "Label699"
        Me.Label699.Size = New System.Drawing.Size(50, 23)
        Me.Label699.TabIndex = 630
        Me.Label699.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label699.UseCompatibleTextRendering = True
        '
        'Label700
        '
        Me.Label700.BackColor = System.Drawing.Color.White
        Me.Label700.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label700.Location = New System.Drawing.Point(755, 85)
        Me.Label700.Name = "Label700"
        Me.Label700.Size = New System.Drawing.Size(50, 23)
        Me.Label700.TabIndex = 629
        Me.Label700.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label700.UseCompatibleTextRendering = True
        '
        'Label701
        '
        Me.Label701.BackColor = System.Drawing.Color.White
        Me.Label701.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label701.Location = New System.Drawing.Point(755, 60)
        Me.Label701.Name = "Label701"
        Me.Label701.Size = New System.Drawing.Size(50, 23)
        Me.Label701.TabIndex = 628
        Me.Label701.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label701.UseCompatibleTextRendering = True
        '
        'Label702
        '
        Me.Label702.BackColor = System.Drawing.Color.White
        Me.Label702.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label702.Location = New System.Drawing.Point(755, 35)
        Me.Label702.Name = "Label702"
        Me.Label702.Size = New System.Drawing.Size(50, 23)
        Me.Label702.TabIndex = 627
        Me.Label702.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label702.UseCompatibleTextRendering = True
        '
        'Label722
        '
        Me.Label722.BackColor = System.Drawing.Color.White
        Me.Label722.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label722.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label722.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label722.Location = New System.Drawing.Point(469, 137)
        Me.Label722.Name = "Label722"
        Me.Label722.Size = New System.Drawing.Size(49, 23)
        Me.Label722.TabIndex = 723
        Me.Label722.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label722.UseCompatibleTextRendering = True
        '
        'Label906
        '
        Me.Label906.BackColor = System.Drawing.Color.White
        Me.Label906.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label906.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label906.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label906.Location = New System.Drawing.Point(469, 138)
        Me.Label906.Name = "Label906"
        Me.Label906.Size = New System.Drawing.Size(49, 23)
        Me.Label906.TabIndex = 744
        Me.Label906.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label906.UseCompatibleTextRendering = True
        '
        'Panel26
        '
        Me.Panel26.Controls.Add(Me.Label713)
        Me.Panel26.Controls.Add(Me.Label904)
        Me.Panel26.Controls.Add(Me.Panel21)
        Me.Panel26.Controls.Add(Me.Label899)
        Me.Panel26.Controls.Add(Me.Label900)
        Me.Panel26.Controls.Add(Me.Label901)
        Me.Panel26.Controls.Add(Me.Label902)
        Me.Panel26.Controls.Add(Me.Label903)
        Me.Panel26.Controls.Add(Me.Label846)
        Me.Panel26.Controls.Add(Me.Label847)
        Me.Panel26.Controls.Add(Me.Label848)
        Me.Panel26.Controls.Add(Me.Label849)
        Me.Panel26.Controls.Add(Me.Label850)
        Me.Panel26.Controls.Add(Me.Label851)
        Me.Panel26.Controls.Add(Me.Label644)
        Me.Panel26.Controls.Add(Me.Label645)
        Me.Panel26.Controls.Add(Me.Label641)
        Me.Panel26.Controls.Add(Me.Label642)
        Me.Panel26.Controls.Add(Me.Label643)
        Me.Panel26.Controls.Add(Me.Label707)
        Me.Panel26.Controls.Add(Me.Label635)
        Me.Panel26.Controls.Add(Me.Label636)
        Me.Panel26.Controls.Add(Me.Label637)
        Me.Panel26.Controls.Add(Me.Label638)
        Me.Panel26.Controls.Add(Me.Label639)
        Me.Panel26.Controls.Add(Me.Label640)
        Me.Panel26.Controls.Add(Me.Label629)
        Me.Panel26.Controls.Add(Me.Label630)
        Me.Panel26.Controls.Add(Me.Label631)
        Me.Panel26.Controls.Add(Me.Label632)
        Me.Panel26.Controls.Add(Me.Label633)
        Me.Panel26.Controls.Add(Me.Label634)
        Me.Panel26.Controls.Add(Me.Label628)
        Me.Panel26.Controls.Add(Me.Label623)
        Me.Panel26.Controls.Add(Me.Label624)
        Me.Panel26.Controls.Add(Me.Label625)
        Me.Panel26.Controls.Add(Me.Label626)
        Me.Panel26.Controls.Add(Me.Label627)
        Me.Panel26.Controls.Add(Me.Label725)
        Me.Panel26.Controls.Add(Me.Label726)
        Me.Panel26.Controls.Add(Me.Label727)
        Me.Panel26.Controls.Add(Me.Label728)
        Me.Panel26.Controls.Add(Me.Label714)
        Me.Panel26.Controls.Add(Me.Label536)
        Me.Panel26.Controls.Add(Me.Label537)
        Me.Panel26.Controls.Add(Me.Label710)
        Me.Panel26.Controls.Add(Me.Label711)
        Me.Panel26.Controls.Add(Me.Label712)
        Me.Panel26.Controls.Add(Me.Label703)
        Me.Panel26.Controls.Add(Me.Label704)
        Me.Panel26.Controls.Add(Me.Label705)
        Me.Panel26.Controls.Add(Me.Label706)
        Me.Panel26.Controls.Add(Me.Label691)
        Me.Panel26.Controls.Add(Me.Label692)
        Me.Panel26.Controls.Add(Me.Label693)
        Me.Panel26.Controls.Add(Me.Label694)
        Me.Panel26.Controls.Add(Me.Label695)
        Me.Panel26.Controls.Add(Me.Label696)
        Me.Panel26.Controls.Add(Me.Label685)
        Me.Panel26.Controls.Add(Me.Label686)
        Me.Panel26.Controls.Add(Me.Label687)
        Me.Panel26.Controls.Add(Me.Label688)
        Me.Panel26.Controls.Add(Me.Label689)
        Me.Panel26.Controls.Add(Me.Label690)
        Me.Panel26.Controls.Add(Me.Label679)
        Me.Panel26.Controls.Add(Me.Label680)
        Me.Panel26.Controls.Add(Me.Label681)
        Me.Panel26.Controls.Add(Me.Label682)
        Me.Panel26.Controls.Add(Me.Label683)
        Me.Panel26.Controls.Add(Me.Label684)
        Me.Panel26.Controls.Add(Me.Label673)
        Me.Panel26.Controls.Add(Me.Label674)
        Me.Panel26.Controls.Add(Me.Label675)
        Me.Panel26.Controls.Add(Me.Label676)
        Me.Panel26.Controls.Add(Me.Label677)
        Me.Panel26.Controls.Add(Me.Label678)
        Me.Panel26.Location = New System.Drawing.Point(16, 8)
        Me.Panel26.Name = "Panel26"
        Me.Panel26.Size = New System.Drawing.Size(395, 192)
        Me.Panel26.TabIndex = 780
        '
        'Label713
        '
        Me.Label713.BackColor = System.Drawing.Color.White
        Me.Label713.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label713.Location = New System.Drawing.Point(326, 31)
        Me.Label713.Name = "Label713"
        Me.Label713.Size = New System.Drawing.Size(50, 23)
        Me.Label713.TabIndex = 745
        Me.Label713.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label713.UseCompatibleTextRendering = True
        '
        'Label904
        '
        Me.Label904.BackColor = System.Drawing.Color.Gray
        Me.Label904.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label904.Location = New System.Drawing.Point(381, 32)
        Me.Label904.Name = "Label904"
        Me.Label904.Size = New System.Drawing.Size(10, 25)
        Me.Label904.TabIndex = 738
        Me.Label904.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label904.UseCompatibleTextRendering = True
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Silver
        Me.Panel21.Controls.Add(Me.Chart1)
        Me.Panel21.Controls.Add(Me.Button19)
        Me.Panel21.Controls.Add(Me.Button25)
        Me.Panel21.Controls.Add(Me.Button26)
        Me.Panel21.Location = New System.Drawing.Point(8, 30)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(687, 100)
        Me.Panel21.TabIndex = 697
        '
        'Chart1
        '
        ChartArea1.Name = "ChartArea1"
        Me.Chart1.ChartAreas.Add(ChartArea1)
        Legend1.Name = "Legend1"
        Me.Chart1.Legends.Add(Legend1)
        Me.Chart1.Location = New System.Drawing.Point(69, 36)
        Me.Chart1.Name = "Chart1"
        Series1.ChartArea = "ChartArea1"
        Series1.Legend = "Legend1"
        Series1.Name = "Series1"
        Me.Chart1.Series.Add(Series1)
        Me.Chart1.Size = New System.Drawing.Size(472, 214)
        Me.Chart1.TabIndex = 7
        Me.Chart1.Text = "Chart1"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(547, 109)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(90, 25)
        Me.Button19.TabIndex = 6
        Me.Button19.Text = "総　合"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(547, 83)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(90, 25)
        Me.Button25.TabIndex = 5
        Me.Button25.Text = "今節成績"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(547, 55)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(90, 25)
        Me.Button26.TabIndex = 4
        Me.Button26.Text = "勝　率"
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Label899
        '
        Me.Label899.BackColor = System.Drawing.Color.Gray
        Me.Label899.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label899.Location = New System.Drawing.Point(380, 157)
        Me.Label899.Name = "Label899"
        Me.Label899.Size = New System.Drawing.Size(10, 25)
        Me.Label899.TabIndex = 743
        Me.Label899.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label899.UseCompatibleTextRendering = True
        '
        'Label900
        '
        Me.Label900.BackColor = System.Drawing.Color.Gray
        Me.Label900.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label900.Location = New System.Drawing.Point(381, 132)
        Me.Label900.Name = "Label900"
        Me.Label900.Size = New System.Drawing.Size(10, 25)
        Me.Label900.TabIndex = 742
        Me.Label900.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label900.UseCompatibleTextRendering = True
        '
        'Label901
        '
        Me.Label901.BackColor = System.Drawing.Color.Gray
        Me.Label901.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label901.Location = New System.Drawing.Point(381, 107)
        Me.Label901.Name = "Label901"
        Me.Label901.Size = New System.Drawing.Size(10, 25)
        Me.Label901.TabIndex = 741
        Me.Label901.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label901.UseCompatibleTextRendering = True
        '
        'Label902
        '
        Me.Label902.BackColor = System.Drawing.Color.Gray
        Me.Label902.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label902.Location = New System.Drawing.Point(381, 82)
        Me.Label902.Name = "Label902"
        Me.Label902.Size = New System.Drawing.Size(10, 25)
        Me.Label902.TabIndex = 740
        Me.Label902.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label902.UseCompatibleTextRendering = True
        '
        'Label903
        '
        Me.Label903.BackColor = System.Drawing.Color.Gray
        Me.Label903.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label903.Location = New System.Drawing.Point(381, 57)
        Me.Label903.Name = "Label903"
        Me.Label903.Size = New System.Drawing.Size(10, 25)
        Me.Label903.TabIndex = 739
        Me.Label903.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label903.UseCompatibleTextRendering = True
        '
        'Label846
        '
        Me.Label846.BackColor = System.Drawing.Color.White
        Me.Label846.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label846.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label846.Location = New System.Drawing.Point(137, 155)
        Me.Label846.Name = "Label846"
        Me.Label846.Size = New System.Drawing.Size(20, 25)
        Me.Label846.TabIndex = 736
        Me.Label846.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label846.UseCompatibleTextRendering = True
        '
        'Label847
        '
        Me.Label847.BackColor = System.Drawing.Color.White
        Me.Label847.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label847.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label847.Location = New System.Drawing.Point(138, 130)
        Me.Label847.Name = "Label847"
        Me.Label847.Size = New System.Drawing.Size(20, 25)
        Me.Label847.TabIndex = 735
        Me.Label847.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label847.UseCompatibleTextRendering = True
        '
        'Label848
        '
        Me.Label848.BackColor = System.Drawing.Color.White
        Me.Label848.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label848.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label848.Location = New System.Drawing.Point(138, 105)
        Me.Label848.Name = "Label848"
        Me.Label848.Size = New System.Drawing.Size(20, 25)
        Me.Label848.TabIndex = 734
        Me.Label848.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label848.UseCompatibleTextRendering = True
        '
        'Label849
        '
        Me.Label849.BackColor = System.Drawing.Color.White
        Me.Label849.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label849.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label849.Location = New System.Drawing.Point(138, 80)
        Me.Label849.Name = "Label849"
        Me.Label849.Size = New System.Drawing.Size(20, 25)
        Me.Label849.TabIndex = 733
        Me.Label849.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label849.UseCompatibleTextRendering = True
        '
        'Label850
        '
        Me.Label850.BackColor = System.Drawing.Color.White
        Me.Label850.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label850.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label850.Location = New System.Drawing.Point(138, 55)
        Me.Label850.Name = "Label850"
        Me.Label850.Size = New System.Drawing.Size(20, 25)
        Me.Label850.TabIndex = 732
        Me.Label850.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label850.UseCompatibleTextRendering = True
        '
        'Label851
        '
        Me.Label851.BackColor = System.Drawing.Color.White
        Me.Label851.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label851.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label851.Location = New System.Drawing.Point(138, 30)
        Me.Label851.Name = "Label851"
        Me.Label851.Size = New System.Drawing.Size(20, 25)
        Me.Label851.TabIndex = 731
        Me.Label851.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label851.UseCompatibleTextRendering = True
        '
        'Label644
        '
        Me.Label644.BackColor = System.Drawing.Color.White
        Me.Label644.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label644.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label644.Location = New System.Drawing.Point(89, 80)
        Me.Label644.Name = "Label644"
        Me.Label644.Size = New System.Drawing.Size(50, 12)
        Me.Label644.TabIndex = 717
        Me.Label644.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label644.UseCompatibleTextRendering = True
        '
        'Label645
        '
        Me.Label645.BackColor = System.Drawing.Color.White
        Me.Label645.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label645.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label645.Location = New System.Drawing.Point(89, 91)
        Me.Label645.Name = "Label645"
        Me.Label645.Size = New System.Drawing.Size(50, 12)
        Me.Label645.TabIndex = 716
        Me.Label645.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label645.UseCompatibleTextRendering = True
        '
        'Label641
        '
        Me.Label641.BackColor = System.Drawing.Color.White
        Me.Label641.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label641.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label641.Location = New System.Drawing.Point(89, 155)
        Me.Label641.Name = "Label641"
        Me.Label641.Size = New System.Drawing.Size(50, 12)
        Me.Label641.TabIndex = 720
        Me.Label641.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label641.UseCompatibleTextRendering = True
        '
        'Label642
        '
        Me.Label642.BackColor = System.Drawing.Color.White
        Me.Label642.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label642.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label642.Location = New System.Drawing.Point(89, 130)
        Me.Label642.Name = "Label642"
        Me.Label642.Size = New System.Drawing.Size(50, 12)
        Me.Label642.TabIndex = 719
        Me.Label642.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label642.UseCompatibleTextRendering = True
        '
        'Label643
        '
        Me.Label643.BackColor = System.Drawing.Color.White
        Me.Label643.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label643.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label643.Location = New System.Drawing.Point(89, 105)
        Me.Label643.Name = "Label643"
        Me.Label643.Size = New System.Drawing.Size(50, 12)
        Me.Label643.TabIndex = 718
        Me.Label643.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label643.UseCompatibleTextRendering = True
        '
        'Label707
        '
        Me.Label707.BackColor = System.Drawing.Color.White
        Me.Label707.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label707.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label707.Location = New System.Drawing.Point(89, 30)
        Me.Label707.Name = "Label707"
        Me.Label707.Size = New System.Drawing.Size(50, 12)
        Me.Label707.TabIndex = 715
        Me.Label707.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label707.UseCompatibleTextRendering = True
        '
        'Label635
        '
        Me.Label635.BackColor = System.Drawing.Color.White
        Me.Label635.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label635.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label635.Location = New System.Drawing.Point(202, 155)
        Me.Label635.Name = "Label635"
        Me.Label635.Size = New System.Drawing.Size(20, 25)
        Me.Label635.TabIndex = 714
        Me.Label635.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label635.UseCompatibleTextRendering = True
        '
        'Label636
        '
        Me.Label636.BackColor = System.Drawing.Color.White
        Me.Label636.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label636.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label636.Location = New System.Drawing.Point(203, 130)
        Me.Label636.Name = "Label636"
        Me.Label636.Size = New System.Drawing.Size(20, 25)
        Me.Label636.TabIndex = 713
        Me.Label636.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label636.UseCompatibleTextRendering = True
        '
        'Label637
        '
        Me.Label637.BackColor = System.Drawing.Color.White
        Me.Label637.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label637.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label637.Location = New System.Drawing.Point(203, 105)
        Me.Label637.Name = "Label637"
        Me.Label637.Size = New System.Drawing.Size(20, 25)
        Me.Label637.TabIndex = 712
        Me.Label637.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label637.UseCompatibleTextRendering = True
        '
        'Label638
        '
        Me.Label638.BackColor = System.Drawing.Color.White
        Me.Label638.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label638.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label638.Location = New System.Drawing.Point(203, 80)
        Me.Label638.Name = "Label638"
        Me.Label638.Size = New System.Drawing.Size(20, 25)
        Me.Label638.TabIndex = 711
        Me.Label638.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label638.UseCompatibleTextRendering = True
        '
        'Label639
        '
        Me.Label639.BackColor = System.Drawing.Color.White
        Me.Label639.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label639.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label639.Location = New System.Drawing.Point(203, 55)
        Me.Label639.Name = "Label639"
        Me.Label639.Size = New System.Drawing.Size(20, 25)
        Me.Label639.TabIndex = 710
        Me.Label639.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label639.UseCompatibleTextRendering = True
        '
        'Label640
        '
        Me.Label640.BackColor = System.Drawing.Color.White
        Me.Label640.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label640.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label640.Location = New System.Drawing.Point(203, 30)
        Me.Label640.Name = "Label640"
        Me.Label640.Size = New System.Drawing.Size(20, 25)
        Me.Label640.TabIndex = 709
        Me.Label640.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label640.UseCompatibleTextRendering = True
        '
        'Label629
        '
        Me.Label629.BackColor = System.Drawing.Color.White
        Me.Label629.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label629.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label629.Location = New System.Drawing.Point(89, 166)
        Me.Label629.Name = "Label629"
        Me.Label629.Size = New System.Drawing.Size(50, 12)
        Me.Label629.TabIndex = 708
        Me.Label629.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label629.UseCompatibleTextRendering = True
        '
        'Label630
        '
        Me.Label630.BackColor = System.Drawing.Color.White
        Me.Label630.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label630.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label630.Location = New System.Drawing.Point(89, 141)
        Me.Label630.Name = "Label630"
        Me.Label630.Size = New System.Drawing.Size(50, 12)
        Me.Label630.TabIndex = 707
        Me.Label630.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label630.UseCompatibleTextRendering = True
        '
        'Label631
        '
        Me.Label631.BackColor = System.Drawing.Color.White
        Me.Label631.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label631.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label631.Location = New System.Drawing.Point(89, 116)
        Me.Label631.Name = "Label631"
        Me.Label631.Size = New System.Drawing.Size(50, 12)
        Me.Label631.TabIndex = 706
        Me.Label631.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label631.UseCompatibleTextRendering = True
        '
        'Label632
        '
        Me.Label632.BackColor = System.Drawing.Color.White
        Me.Label632.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label632.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label632.Location = New System.Drawing.Point(89, 66)
        Me.Label632.Name = "Label632"
        Me.Label632.Size = New System.Drawing.Size(50, 12)
        Me.Label632.TabIndex = 705
        Me.Label632.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label632.UseCompatibleTextRendering = True
        '
        'Label633
        '
        Me.Label633.BackColor = System.Drawing.Color.White
        Me.Label633.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label633.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label633.Location = New System.Drawing.Point(89, 55)
        Me.Label633.Name = "Label633"
        Me.Label633.Size = New System.Drawing.Size(50, 12)
        Me.Label633.TabIndex = 704
        Me.Label633.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label633.UseCompatibleTextRendering = True
        '
        'Label634
        '
        Me.Label634.BackColor = System.Drawing.Color.White
        Me.Label634.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label634.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label634.Location = New System.Drawing.Point(89, 41)
        Me.Label634.Name = "Label634"
        Me.Label634.Size = New System.Drawing.Size(50, 12)
        Me.Label634.TabIndex = 703
        Me.Label634.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label634.UseCompatibleTextRendering = True
        '
        'Label628
        '
        Me.Label628.BackColor = System.Drawing.Color.White
        Me.Label628.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label628.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label628.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label628.Location = New System.Drawing.Point(9, 154)
        Me.Label628.Name = "Label628"
        Me.Label628.Size = New System.Drawing.Size(20, 25)
        Me.Label628.TabIndex = 702
        Me.Label628.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label628.UseCompatibleTextRendering = True
        '
        'Label623
        '
        Me.Label623.BackColor = System.Drawing.Color.White
        Me.Label623.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label623.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label623.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label623.Location = New System.Drawing.Point(9, 129)
        Me.Label623.Name = "Label623"
        Me.Label623.Size = New System.Drawing.Size(20, 25)
        Me.Label623.TabIndex = 701
        Me.Label623.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label623.UseCompatibleTextRendering = True
        '
        'Label624
        '
        Me.Label624.BackColor = System.Drawing.Color.White
        Me.Label624.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label624.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label624.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label624.Location = New System.Drawing.Point(9, 104)
        Me.Label624.Name = "Label624"
        Me.Label624.Size = New System.Drawing.Size(20, 25)
        Me.Label624.TabIndex = 700
        Me.Label624.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label624.UseCompatibleTextRendering = True
        '
        'Label625
        '
        Me.Label625.BackColor = System.Drawing.Color.White
        Me.Label625.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label625.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label625.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label625.Location = New System.Drawing.Point(9, 79)
        Me.Label625.Name = "Label625"
        Me.Label625.Size = New System.Drawing.Size(20, 25)
        Me.Label625.TabIndex = 699
        Me.Label625.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label625.UseCompatibleTextRendering = True
        '
        'Label626
        '
        Me.Label626.BackColor = System.Drawing.Color.White
        Me.Label626.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label626.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label626.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label626.Location = New System.Drawing.Point(9, 54)
        Me.Label626.Name = "Label626"
        Me.Label626.Size = New System.Drawing.Size(20, 25)
        Me.Label626.TabIndex = 698
        Me.Label626.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label626.UseCompatibleTextRendering = True
        '
        'Label627
        '
        Me.Label627.BackColor = System.Drawing.Color.White
        Me.Label627.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label627.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label627.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label627.Location = New System.Drawing.Point(9, 29)
        Me.Label627.Name = "Label627"
        Me.Label627.Size = New System.Drawing.Size(20, 25)
        Me.Label627.TabIndex = 697
        Me.Label627.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label627.UseCompatibleTextRendering = True
        '
        'Label725
        '
        Me.Label725.BackColor = System.Drawing.Color.Lime
        Me.Label725.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label725.Location = New System.Drawing.Point(0, 153)
        Me.Label725.Name = "Label725"
        Me.Label725.Size = New System.Drawing.Size(10, 23)
        Me.Label725.TabIndex = 689
        Me.Label725.Text = "6"
        Me.Label725.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label725.UseCompatibleTextRendering = True
        '
        'Label726
        '
        Me.Label726.BackColor = System.Drawing.Color.Yellow
        Me.Label726.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label726.Location = New System.Drawing.Point(0, 128)
        Me.Label726.Name = "Label726"
        Me.Label726.Size = New System.Drawing.Size(10, 23)
        Me.Label726.TabIndex = 688
        Me.Label726.Text = "5"
        Me.Label726.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label726.UseCompatibleTextRendering = True
        '
        'Label727
        '
        Me.Label727.BackColor = System.Drawing.Color.Blue
        Me.Label727.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label727.ForeColor = System.Drawing.Color.White
        Me.Label727.Location = New System.Drawing.Point(0, 105)
        Me.Label727.Name = "Label727"
        Me.Label727.Size = New System.Drawing.Size(10, 23)
        Me.Label727.TabIndex = 687
        Me.Label727.Text = "4"
        Me.Label727.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label727.UseCompatibleTextRendering = True
        '
        'Label728
        '
        Me.Label728.BackColor = System.Drawing.Color.Red
        Me.Label728.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label728.ForeColor = System.Drawing.Color.White
        Me.Label728.Location = New System.Drawing.Point(0, 80)
        Me.Label728.Name = "Label728"
        Me.Label728.Size = New System.Drawing.Size(10, 23)
        Me.Label728.TabIndex = 686
        Me.Label728.Text = "3"
        Me.Label728.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label728.UseCompatibleTextRendering = True
        '
        'Label714
        '
        Me.Label714.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label714.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label714.ForeColor = System.Drawing.Color.White
        Me.Label714.Location = New System.Drawing.Point(330, 9)
        Me.Label714.Name = "Label714"
        Me.Label714.Size = New System.Drawing.Size(53, 23)
        Me.Label714.TabIndex = 651
        Me.Label714.Text = "平均タイム"
        Me.Label714.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label714.UseCompatibleTextRendering = True
        '
        'Label536
        '
        Me.Label536.BackColor = System.Drawing.Color.White
        Me.Label536.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label536.Location = New System.Drawing.Point(326, 157)
        Me.Label536.Name = "Label536"
        Me.Label536.Size = New System.Drawing.Size(50, 23)
        Me.Label536.TabIndex = 650
        Me.Label536.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label536.UseCompatibleTextRendering = True
        '
        'Label537
        '
        Me.Label537.BackColor = System.Drawing.Color.White
        Me.Label537.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label537.Location = New System.Drawing.Point(326, 132)
        Me.Label537.Name = "Label537"
        Me.Label537.Size = New System.Drawing.Size(50, 23)
        Me.Label537.TabIndex = 649
        Me.Label537.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label537.UseCompatibleTextRendering = True
        '
        'Label710
        '
        Me.Label710.BackColor = System.Drawing.Color.White
        Me.Label710.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label710.Location = New System.Drawing.Point(326, 107)
        Me.Label710.Name = "Label710"
        Me.Label710.Size = New System.Drawing.Size(50, 23)
        Me.Label710.TabIndex = 648
        Me.Label710.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label710.UseCompatibleTextRendering = True
        '
        'Label711
        '
        Me.Label711.BackColor = System.Drawing.Color.White
        Me.Label711.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label711.Location = New System.Drawing.Point(326, 82)
        Me.Label711.Name = "Label711"
        Me.Label711.Size = New System.Drawing.Size(50, 23)
        Me.Label711.TabIndex = 647
        Me.Label711.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label711.UseCompatibleTextRendering = True
        '
        'Label712
        '
        Me.Label712.BackColor = System.Drawing.Color.White
        Me.Label712.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label712.Location = New System.Drawing.Point(326, 57)
        Me.Label712.Name = "Label712"
        Me.Label712.Size = New System.Drawing.Size(50, 23)
        Me.Label712.TabIndex = 646
        Me.Label712.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label712.UseCompatibleTextRendering = True
        '
        'Label703
        '
        Me.Label703.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label703.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label703.ForeColor = System.Drawing.Color.White
        Me.Label703.Location = New System.Drawing.Point(276, 7)
        Me.Label703.Name = "Label703"
        Me.Label703.Size = New System.Drawing.Size(53, 23)
        Me.Label703.TabIndex = 643
        Me.Label703.Text = "最高タイム"
        Me.Label703.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label703.UseCompatibleTextRendering = True
        '
        'Label704
        '
        Me.Label704.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label704.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label704.ForeColor = System.Drawing.Color.White
        Me.Label704.Location = New System.Drawing.Point(206, 7)
        Me.Label704.Name = "Label704"
        Me.Label704.Size = New System.Drawing.Size(66, 23)
        Me.Label704.TabIndex = 642
        Me.Label704.Text = "本日展示"
        Me.Label704.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label704.UseCompatibleTextRendering = True
        '
        'Label705
        '
        Me.Label705.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label705.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label705.ForeColor = System.Drawing.Color.White
        Me.Label705.Location = New System.Drawing.Point(138, 6)
        Me.Label705.Name = "Label705"
        Me.Label705.Size = New System.Drawing.Size(67, 23)
        Me.Label705.TabIndex = 641
        Me.Label705.Text = "平均展示"
        Me.Label705.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label705.UseCompatibleTextRendering = True
        '
        'Label706
        '
        Me.Label706.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label706.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label706.ForeColor = System.Drawing.Color.White
        Me.Label706.Location = New System.Drawing.Point(15, 6)
        Me.Label706.Name = "Label706"
        Me.Label706.Size = New System.Drawing.Size(122, 23)
        Me.Label706.TabIndex = 640
        Me.Label706.Text = "選手名"
        Me.Label706.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label706.UseCompatibleTextRendering = True
        '
        'Label691
        '
        Me.Label691.BackColor = System.Drawing.Color.White
        Me.Label691.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label691.Location = New System.Drawing.Point(274, 156)
        Me.Label691.Name = "Label691"
        Me.Label691.Size = New System.Drawing.Size(50, 23)
        Me.Label691.TabIndex = 626
        Me.Label691.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label691.UseCompatibleTextRendering = True
        '
        'Label692
        '
        Me.Label692.BackColor = System.Drawing.Color.White
        Me.Label692.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label692.Location = New System.Drawing.Point(274, 131)
        Me.Label692.Name = "Label692"
        Me.Label692.Size = New System.Drawing.Size(50, 23)
        Me.Label692.TabIndex = 625
        Me.Label692.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label692.UseCompatibleTextRendering = True
        '
        'Label693
        '
        Me.Label693.BackColor = System.Drawing.Color.White
        Me.Label693.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label693.Location = New System.Drawing.Point(274, 106)
        Me.Label693.Name = "Label693"
        Me.Label693.Size = New System.Drawing.Size(50, 23)
        Me.Label693.TabIndex = 624
        Me.Label693.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label693.UseCompatibleTextRendering = True
        '
        'Label694
        '
        Me.Label694.BackColor = System.Drawing.Color.White
        Me.Label694.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label694.Location = New System.Drawing.Point(274, 81)
        Me.Label694.Name = "Label694"
        Me.Label694.Size = New System.Drawing.Size(50, 23)
        Me.Label694.TabIndex = 623
        Me.Label694.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label694.UseCompatibleTextRendering = True
        '
        'Label695
        '
        Me.Label695.BackColor = System.Drawing.Color.White
        Me.Label695.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label695.Location = New System.Drawing.Point(274, 56)
        Me.Label695.Name = "Label695"
        Me.Label695.Size = New System.Drawing.Size(50, 23)
        Me.Label695.TabIndex = 622
        Me.Label695.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label695.UseCompatibleTextRendering = True
        '
        'Label696
        '
        Me.Label696.BackColor = System.Drawing.Color.White
        Me.Label696.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label696.Location = New System.Drawing.Point(274, 31)
        Me.Label696.Name = "Label696"
        Me.Label696.Size = New System.Drawing.Size(50, 23)
        Me.Label696.TabIndex = 621
        Me.Label696.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label696.UseCompatibleTextRendering = True
        '
        'Label685
        '
        Me.Label685.BackColor = System.Drawing.Color.White
        Me.Label685.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label685.Location = New System.Drawing.Point(222, 156)
        Me.Label685.Name = "Label685"
        Me.Label685.Size = New System.Drawing.Size(50, 23)
        Me.Label685.TabIndex = 620
        Me.Label685.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label685.UseCompatibleTextRendering = True
        '
        'Label686
        '
        Me.Label686.BackColor = System.Drawing.Color.White
        Me.Label686.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label686.Location = New System.Drawing.Point(222, 131)
        Me.Label686.Name = "Label686"
        Me.Label686.Size = New System.Drawing.Size(50, 23)
        Me.Label686.TabIndex = 619
        Me.Label686.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label686.UseCompatibleTextRendering = True
        '
        'Label687
        '
        Me.Label687.BackColor = System.Drawing.Color.White
        Me.Label687.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label687.Location = New System.Drawing.Point(222, 106)
        Me.Label687.Name = "Label687"
        Me.Label687.Size = New System.Drawing.Size(50, 23)
        Me.Label687.TabIndex = 618
        Me.Label687.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label687.UseCompatibleTextRendering = True
        '
        'Label688
        '
        Me.Label688.BackColor = System.Drawing.Color.White
        Me.Label688.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label688.Location = New System.Drawing.Point(222, 81)
        Me.Label688.Name = "Label688"
        Me.Label688.Size = New System.Drawing.Size(50, 23)
        Me.Label688.TabIndex = 617
        Me.Label688.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label688.UseCompatibleTextRendering = True
        '
        'Label689
        '
        Me.Label689.BackColor = System.Drawing.Color.White
        Me.Label689.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label689.Location = New System.Drawing.Point(222, 56)
        Me.Label689.Name = "Label689"
        Me.Label689.Size = New System.Drawing.Size(50, 23)
        Me.Label689.TabIndex = 616
        Me.Label689.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label689.UseCompatibleTextRendering = True
        '
        'Label690
        '
        Me.Label690.BackColor = System.Drawing.Color.White
        Me.Label690.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label690.Location = New System.Drawing.Point(222, 31)
        Me.Label690.Name = "Label690"
        Me.Label690.Size = New System.Drawing.Size(50, 23)
        Me.Label690.TabIndex = 615
        Me.Label690.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label690.UseCompatibleTextRendering = True
        '
        'Label679
        '
        Me.Label679.BackColor = System.Drawing.Color.White
        Me.Label679.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label679.Location = New System.Drawing.Point(155, 155)
        Me.Label679.Name = "Label679"
        Me.Label679.Size = New System.Drawing.Size(50, 23)
        Me.Label679.TabIndex = 614
        Me.Label679.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label679.UseCompatibleTextRendering = True
        '
        'Label680
        '
        Me.Label680.BackColor = System.Drawing.Color.White
        Me.Label680.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label680.Location = New System.Drawing.Point(155, 130)
        Me.Label680.Name = "Label680"
        Me.Label680.Size = New System.Drawing.Size(50, 23)
        Me.Label680.TabIndex = 613
        Me.Label680.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label680.UseCompatibleTextRendering = True
        '
        'Label681
        '
        Me.Label681.BackColor = System.Drawing.Color.White
        Me.Label681.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label681.Location = New System.Drawing.Point(155, 105)
        Me.Label681.Name = "Label681"
        Me.Label681.Size = New System.Drawing.Size(50, 23)
        Me.Label681.TabIndex = 612
    End Sub

End Class
