Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.Label544.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label544.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label544.ForeColor = System.Drawing.Color.White
        Me.Label544.Location = New System.Drawing.Point(52, 34)
        Me.Label544.Name = "Label544"
        Me.Label544.Size = New System.Drawing.Size(65, 25)
        Me.Label544.TabIndex = 62
        Me.Label544.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label545
        '
        Me.Label545.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label545.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label545.ForeColor = System.Drawing.Color.White
        Me.Label545.Location = New System.Drawing.Point(52, 9)
        Me.Label545.Name = "Label545"
        Me.Label545.Size = New System.Drawing.Size(65, 25)
        Me.Label545.TabIndex = 53
        Me.Label545.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label546
        '
        Me.Label546.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label546.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label546.ForeColor = System.Drawing.Color.White
        Me.Label546.Location = New System.Drawing.Point(3, 9)
        Me.Label546.Name = "Label546"
        Me.Label546.Size = New System.Drawing.Size(50, 25)
        Me.Label546.TabIndex = 51
        Me.Label546.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label547
        '
        Me.Label547.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label547.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label547.ForeColor = System.Drawing.Color.White
        Me.Label547.Location = New System.Drawing.Point(3, 34)
        Me.Label547.Name = "Label547"
        Me.Label547.Size = New System.Drawing.Size(50, 25)
        Me.Label547.TabIndex = 52
        Me.Label547.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label548
        '
        Me.Label548.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label548.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label548.ForeColor = System.Drawing.Color.White
        Me.Label548.Location = New System.Drawing.Point(3, 59)
        Me.Label548.Name = "Label548"
        Me.Label548.Size = New System.Drawing.Size(50, 25)
        Me.Label548.TabIndex = 54
        Me.Label548.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label549
        '
        Me.Label549.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label549.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label549.ForeColor = System.Drawing.Color.White
        Me.Label549.Location = New System.Drawing.Point(3, 84)
        Me.Label549.Name = "Label549"
        Me.Label549.Size = New System.Drawing.Size(50, 25)
        Me.Label549.TabIndex = 55
        Me.Label549.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label550
        '
        Me.Label550.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label550.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label550.ForeColor = System.Drawing.Color.White
        Me.Label550.Location = New System.Drawing.Point(3, 109)
        Me.Label550.Name = "Label550"
        Me.Label550.Size = New System.Drawing.Size(50, 25)
        Me.Label550.TabIndex = 56
        Me.Label550.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button8.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button8.ForeColor = System.Drawing.Color.White
        Me.Button8.Location = New System.Drawing.Point(426, 0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(135, 25)
        Me.Button8.TabIndex = 611
        Me.Button8.Text = "人気順"
        Me.Button8.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button6.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.White
        Me.Button6.Location = New System.Drawing.Point(141, 0)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(135, 25)
        Me.Button6.TabIndex = 609
        Me.Button6.Text = "枠順"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button7.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button7.ForeColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(282, 0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(135, 25)
        Me.Button7.TabIndex = 610
        Me.Button7.Text = "枠人気順"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button4.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.White
        Me.Button4.Location = New System.Drawing.Point(12, 0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(128, 25)
        Me.Button4.TabIndex = 608
        Me.Button4.Text = "オッズグラフ"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Panel11
        '
        Me.Panel11.Controls.Add(Me.Label585)
        Me.Panel11.Controls.Add(Me.Label571)
        Me.Panel11.Controls.Add(Me.Button27)
        Me.Panel11.Controls.Add(Me.Label575)
        Me.Panel11.Controls.Add(Me.Label576)
        Me.Panel11.Controls.Add(Me.Label572)
        Me.Panel11.Controls.Add(Me.Label573)
        Me.Panel11.Controls.Add(Me.Label567)
        Me.Panel11.Controls.Add(Me.Label568)
        Me.Panel11.Controls.Add(Me.Label562)
        Me.Panel11.Controls.Add(Me.Label563)
        Me.Panel11.Controls.Add(Me.Label565)
        Me.Panel11.Controls.Add(Me.Label566)
        Me.Panel11.Controls.Add(Me.Label560)
        Me.Panel11.Controls.Add(Me.Label561)
        Me.Panel11.Controls.Add(Me.Label559)
        Me.Panel11.Controls.Add(Me.Label558)
        Me.Panel11.Controls.Add(Me.Label557)
        Me.Panel11.Location = New System.Drawing.Point(159, 297)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(271, 133)
        Me.Panel11.TabIndex = 700
        '
        'Label585
        '
        Me.Label585.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label585.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label585.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label585.Location = New System.Drawing.Point(328, 207)
        Me.Label585.Name = "Label585"
        Me.Label585.Size = New System.Drawing.Size(327, 23)
        Me.Label585.TabIndex = 652
        Me.Label585.Text = "予想NAVI　　スポーツ紙記者予想"
        Me.Label585.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label571
        '
        Me.Label571.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.Label571.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label571.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label571.Location = New System.Drawing.Point(323, 41)
        Me.Label571.Name = "Label571"
        Me.Label571.Size = New System.Drawing.Size(198, 23)
        Me.Label571.TabIndex = 651
        Me.Label571.Text = "コンピューター予想"
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button27.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button27.ForeColor = System.Drawing.Color.Black
        Me.Button27.Location = New System.Drawing.Point(705, 46)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(68, 30)
        Me.Button27.TabIndex = 650
        Me.Button27.Text = "表示"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'Label575
        '
        Me.Label575.BackColor = System.Drawing.Color.White
        Me.Label575.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label575.Location = New System.Drawing.Point(664, 46)
        Me.Label575.Name = "Label575"
        Me.Label575.Size = New System.Drawing.Size(40, 20)
        Me.Label575.TabIndex = 578
        Me.Label575.Text = "R"
        Me.Label575.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label576
        '
        Me.Label576.BackColor = System.Drawing.Color.White
        Me.Label576.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label576.Location = New System.Drawing.Point(590, 46)
        Me.Label576.Name = "Label576"
        Me.Label576.Size = New System.Drawing.Size(25, 20)
        Me.Label576.TabIndex = 579
        Me.Label576.Text = "#"
        Me.Label576.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label572
        '
        Me.Label572.BackColor = System.Drawing.Color.White
        Me.Label572.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label572.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label572.Location = New System.Drawing.Point(613, 46)
        Me.Label572.Name = "Label572"
        Me.Label572.Size = New System.Drawing.Size(40, 20)
        Me.Label572.TabIndex = 576
        Me.Label572.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label573
        '
        Me.Label573.BackColor = System.Drawing.Color.White
        Me.Label573.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label573.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label573.Location = New System.Drawing.Point(547, 46)
        Me.Label573.Name = "Label573"
        Me.Label573.Size = New System.Drawing.Size(40, 20)
        Me.Label573.TabIndex = 577
        Me.Label573.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label567
        '
        Me.Label567.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label567.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label567.Location = New System.Drawing.Point(605, 160)
        Me.Label567.Name = "Label567"
        Me.Label567.Size = New System.Drawing.Size(150, 23)
        Me.Label567.TabIndex = 10
        Me.Label567.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label568
        '
        Me.Label568.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label568.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label568.Location = New System.Drawing.Point(439, 160)
        Me.Label568.Name = "Label568"
        Me.Label568.Size = New System.Drawing.Size(150, 23)
        Me.Label568.TabIndex = 9
        Me.Label568.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label562
        '
        Me.Label562.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label562.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label562.Location = New System.Drawing.Point(608, 124)
        Me.Label562.Name = "Label562"
        Me.Label562.Size = New System.Drawing.Size(150, 23)
        Me.Label562.TabIndex = 8
        Me.Label562.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label563
        '
        Me.Label563.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label563.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label563.Location = New System.Drawing.Point(608, 88)
        Me.Label563.Name = "Label563"
        Me.Label563.Size = New System.Drawing.Size(150, 23)
        Me.Label563.TabIndex = 7
        Me.Label563.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label565
        '
        Me.Label565.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label565.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label565.Location = New System.Drawing.Point(442, 124)
        Me.Label565.Name = "Label565"
        Me.Label565.Size = New System.Drawing.Size(150, 23)
        Me.Label565.TabIndex = 6
        Me.Label565.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label566
        '
        Me.Label566.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label566.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label566.Location = New System.Drawing.Point(442, 88)
        Me.Label566.Name = "Label566"
        Me.Label566.Size = New System.Drawing.Size(150, 23)
        Me.Label566.TabIndex = 5
        Me.Label566.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label560
        '
        Me.Label560.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label560.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label560.Location = New System.Drawing.Point(227, 124)
        Me.Label560.Name = "Label560"
        Me.Label560.Size = New System.Drawing.Size(150, 23)
        Me.Label560.TabIndex = 4
        Me.Label560.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label561
        '
        Me.Label561.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label561.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label561.Location = New System.Drawing.Point(227, 88)
        Me.Label561.Name = "Label561"
        Me.Label561.Size = New System.Drawing.Size(150, 23)
        Me.Label561.TabIndex = 3
        Me.Label561.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label559
        '
        Me.Label559.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label559.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label559.Location = New System.Drawing.Point(61, 124)
        Me.Label559.Name = "Label559"
        Me.Label559.Size = New System.Drawing.Size(150, 23)
        Me.Label559.TabIndex = 2
        Me.Label559.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label558
        '
        Me.Label558.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label558.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label558.Location = New System.Drawing.Point(61, 88)
        Me.Label558.Name = "Label558"
        Me.Label558.Size = New System.Drawing.Size(150, 23)
        Me.Label558.TabIndex = 1
        Me.Label558.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label557
        '
        Me.Label557.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label557.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label557.Location = New System.Drawing.Point(73, 40)
        Me.Label557.Name = "Label557"
        Me.Label557.Size = New System.Drawing.Size(247, 23)
        Me.Label557.TabIndex = 0
        Me.Label557.Text = "BOAT RACE オフィシャル"
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Silver
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label1197)
        Me.Panel13.Controls.Add(Me.Panel15)
        Me.Panel13.Controls.Add(Me.Label843)
        Me.Panel13.Location = New System.Drawing.Point(900, 300)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(687, 390)
        Me.Panel13.TabIndex = 696
        '
        'Label1197
        '
        Me.Label1197.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1197.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1197.ForeColor = System.Drawing.Color.White
        Me.Label1197.Location = New System.Drawing.Point(183, 42)
        Me.Label1197.Name = "Label1197"
        Me.Label1197.Size = New System.Drawing.Size(61, 21)
        Me.Label1197.TabIndex = 606
        Me.Label1197.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel15
        '
        Me.Panel15.Controls.Add(Me.Label830)
        Me.Panel15.Controls.Add(Me.Label831)
        Me.Panel15.Controls.Add(Me.Label832)
        Me.Panel15.Controls.Add(Me.Label833)
        Me.Panel15.Controls.Add(Me.Label834)
        Me.Panel15.Controls.Add(Me.Label835)
        Me.Panel15.Controls.Add(Me.Label836)
        Me.Panel15.Controls.Add(Me.Label837)
        Me.Panel15.Controls.Add(Me.Label838)
        Me.Panel15.Controls.Add(Me.Label839)
        Me.Panel15.Controls.Add(Me.Label840)
        Me.Panel15.Controls.Add(Me.Label841)
        Me.Panel15.Controls.Add(Me.Label842)
        Me.Panel15.Controls.Add(Me.Label790)
        Me.Panel15.Controls.Add(Me.Label791)
        Me.Panel15.Controls.Add(Me.Label819)
        Me.Panel15.Controls.Add(Me.Label820)
        Me.Panel15.Controls.Add(Me.Label821)
        Me.Panel15.Controls.Add(Me.Label822)
        Me.Panel15.Controls.Add(Me.Label823)
        Me.Panel15.Controls.Add(Me.Label824)
        Me.Panel15.Controls.Add(Me.Label825)
        Me.Panel15.Controls.Add(Me.Label826)
        Me.Panel15.Controls.Add(Me.Label827)
        Me.Panel15.Controls.Add(Me.Label828)
        Me.Panel15.Controls.Add(Me.Label829)
        Me.Panel15.Controls.Add(Me.Label777)
        Me.Panel15.Controls.Add(Me.Label778)
        Me.Panel15.Controls.Add(Me.Label779)
        Me.Panel15.Controls.Add(Me.Label780)
        Me.Panel15.Controls.Add(Me.Label781)
        Me.Panel15.Controls.Add(Me.Label782)
        Me.Panel15.Controls.Add(Me.Label783)
        Me.Panel15.Controls.Add(Me.Label784)
        Me.Panel15.Controls.Add(Me.Label785)
        Me.Panel15.Controls.Add(Me.Label786)
        Me.Panel15.Controls.Add(Me.Label787)
        Me.Panel15.Controls.Add(Me.Label788)
        Me.Panel15.Controls.Add(Me.Label789)
        Me.Panel15.Controls.Add(Me.Label761)
        Me.Panel15.Controls.Add(Me.Label762)
        Me.Panel15.Controls.Add(Me.Label766)
        Me.Panel15.Controls.Add(Me.Label767)
        Me.Panel15.Controls.Add(Me.Label768)
        Me.Panel15.Controls.Add(Me.Label769)
        Me.Panel15.Controls.Add(Me.Label770)
        Me.Panel15.Controls.Add(Me.Label771)
        Me.Panel15.Controls.Add(Me.Label772)
        Me.Panel15.Controls.Add(Me.Label773)
        Me.Panel15.Controls.Add(Me.Label774)
        Me.Panel15.Controls.Add(Me.Label775)
        Me.Panel15.Controls.Add(Me.Label776)
        Me.Panel15.Controls.Add(Me.Label730)
        Me.Panel15.Controls.Add(Me.Label743)
        Me.Panel15.Controls.Add(Me.Label744)
        Me.Panel15.Controls.Add(Me.Label745)
        Me.Panel15.Controls.Add(Me.Label746)
        Me.Panel15.Controls.Add(Me.Label747)
        Me.Panel15.Controls.Add(Me.Label748)
        Me.Panel15.Controls.Add(Me.Label749)
        Me.Panel15.Controls.Add(Me.Label756)
        Me.Panel15.Controls.Add(Me.Label757)
        Me.Panel15.Controls.Add(Me.Label758)
        Me.Panel15.Controls.Add(Me.Label759)
        Me.Panel15.Controls.Add(Me.Label760)
        Me.Panel15.Controls.Add(Me.Label731)
        Me.Panel15.Controls.Add(Me.Label732)
        Me.Panel15.Controls.Add(Me.Label733)
        Me.Panel15.Controls.Add(Me.Label734)
        Me.Panel15.Controls.Add(Me.Label735)
        Me.Panel15.Controls.Add(Me.Label736)
        Me.Panel15.Controls.Add(Me.Label792)
        Me.Panel15.Controls.Add(Me.Label793)
        Me.Panel15.Controls.Add(Me.Label794)
        Me.Panel15.Controls.Add(Me.Label795)
        Me.Panel15.Controls.Add(Me.Label796)
        Me.Panel15.Controls.Add(Me.Label797)
        Me.Panel15.Controls.Add(Me.Label798)
        Me.Panel15.Controls.Add(Me.Label799)
        Me.Panel15.Controls.Add(Me.Label800)
        Me.Panel15.Controls.Add(Me.Label801)
        Me.Panel15.Controls.Add(Me.Label802)
        Me.Panel15.Controls.Add(Me.Label803)
        Me.Panel15.Controls.Add(Me.Label804)
        Me.Panel15.Controls.Add(Me.Label805)
        Me.Panel15.Controls.Add(Me.Label806)
        Me.Panel15.Controls.Add(Me.Label807)
        Me.Panel15.Controls.Add(Me.Label808)
        Me.Panel15.Controls.Add(Me.Label809)
        Me.Panel15.Controls.Add(Me.Label810)
        Me.Panel15.Controls.Add(Me.Label811)
        Me.Panel15.Controls.Add(Me.Label812)
        Me.Panel15.Controls.Add(Me.Label813)
        Me.Panel15.Controls.Add(Me.Label814)
        Me.Panel15.Controls.Add(Me.Label815)
        Me.Panel15.Controls.Add(Me.Label816)
        Me.Panel15.Controls.Add(Me.Label817)
        Me.Panel15.Controls.Add(Me.Label818)
        Me.Panel15.Location = New System.Drawing.Point(50, 106)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(587, 223)
        Me.Panel15.TabIndex = 203
        '
        'Label830
        '
        Me.Label830.BackColor = System.Drawing.Color.White
        Me.Label830.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label830.Location = New System.Drawing.Point(600, 188)
        Me.Label830.Name = "Label830"
        Me.Label830.Size = New System.Drawing.Size(43, 30)
        Me.Label830.TabIndex = 202
        Me.Label830.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label831
        '
        Me.Label831.BackColor = System.Drawing.Color.White
        Me.Label831.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label831.Location = New System.Drawing.Point(534, 188)
        Me.Label831.Name = "Label831"
        Me.Label831.Size = New System.Drawing.Size(43, 30)
        Me.Label831.TabIndex = 201
        Me.Label831.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label832
        '
        Me.Label832.BackColor = System.Drawing.Color.White
        Me.Label832.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label832.Location = New System.Drawing.Point(490, 188)
        Me.Label832.Name = "Label832"
        Me.Label832.Size = New System.Drawing.Size(43, 30)
        Me.Label832.TabIndex = 200
        Me.Label832.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label833
        '
        Me.Label833.BackColor = System.Drawing.Color.White
        Me.Label833.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label833.Location = New System.Drawing.Point(446, 188)
        Me.Label833.Name = "Label833"
        Me.Label833.Size = New System.Drawing.Size(43, 30)
        Me.Label833.TabIndex = 199
        Me.Label833.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label834
        '
        Me.Label834.BackColor = System.Drawing.Color.White
        Me.Label834.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label834.Location = New System.Drawing.Point(402, 188)
        Me.Label834.Name = "Label834"
        Me.Label834.Size = New System.Drawing.Size(43, 30)
        Me.Label834.TabIndex = 198
        Me.Label834.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label835
        '
        Me.Label835.BackColor = System.Drawing.Color.White
        Me.Label835.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label835.Location = New System.Drawing.Point(358, 188)
        Me.Label835.Name = "Label835"
        Me.Label835.Size = New System.Drawing.Size(43, 30)
        Me.Label835.TabIndex = 197
        Me.Label835.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label836
        '
        Me.Label836.BackColor = System.Drawing.Color.White
        Me.Label836.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label836.Location = New System.Drawing.Point(313, 188)
        Me.Label836.Name = "Label836"
        Me.Label836.Size = New System.Drawing.Size(44, 30)
        Me.Label836.TabIndex = 196
        Me.Label836.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label837
        '
        Me.Label837.BackColor = System.Drawing.Color.White
        Me.Label837.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label837.Location = New System.Drawing.Point(267, 188)
        Me.Label837.Name = "Label837"
        Me.Label837.Size = New System.Drawing.Size(43, 30)
        Me.Label837.TabIndex = 195
        Me.Label837.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label838
        '
        Me.Label838.BackColor = System.Drawing.Color.White
        Me.Label838.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label838.Location = New System.Drawing.Point(223, 188)
        Me.Label838.Name = "Label838"
        Me.Label838.Size = New System.Drawing.Size(43, 30)
        Me.Label838.TabIndex = 194
        Me.Label838.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label839
        '
        Me.Label839.BackColor = System.Drawing.Color.White
        Me.Label839.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label839.Location = New System.Drawing.Point(179, 188)
        Me.Label839.Name = "Label839"
        Me.Label839.Size = New System.Drawing.Size(43, 30)
        Me.Label839.TabIndex = 193
        Me.Label839.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label840
        '
        Me.Label840.BackColor = System.Drawing.Color.White
        Me.Label840.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label840.Location = New System.Drawing.Point(135, 188)
        Me.Label840.Name = "Label840"
        Me.Label840.Size = New System.Drawing.Size(43, 30)
        Me.Label840.TabIndex = 192
        Me.Label840.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label841
        '
        Me.Label841.BackColor = System.Drawing.Color.White
        Me.Label841.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label841.Location = New System.Drawing.Point(91, 188)
        Me.Label841.Name = "Label841"
        Me.Label841.Size = New System.Drawing.Size(43, 30)
        Me.Label841.TabIndex = 191
        Me.Label841.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label842
        '
        Me.Label842.BackColor = System.Drawing.Color.White
        Me.Label842.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label842.Location = New System.Drawing.Point(47, 188)
        Me.Label842.Name = "Label842"
        Me.Label842.Size = New System.Drawing.Size(43, 30)
        Me.Label842.TabIndex = 190
        Me.Label842.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label790
        '
        Me.Label790.BackColor = System.Drawing.Color.White
        Me.Label790.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label790.Location = New System.Drawing.Point(600, 157)
        Me.Label790.Name = "Label790"
        Me.Label790.Size = New System.Drawing.Size(43, 30)
        Me.Label790.TabIndex = 189
        Me.Label790.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label791
        '
        Me.Label791.BackColor = System.Drawing.Color.White
        Me.Label791.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label791.Location = New System.Drawing.Point(534, 157)
        Me.Label791.Name = "Label791"
        Me.Label791.Size = New System.Drawing.Size(43, 30)
        Me.Label791.TabIndex = 188
        Me.Label791.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label819
        '
        Me.Label819.BackColor = System.Drawing.Color.White
        Me.Label819.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label819.Location = New System.Drawing.Point(490, 157)
        Me.Label819.Name = "Label819"
        Me.Label819.Size = New System.Drawing.Size(43, 30)
        Me.Label819.TabIndex = 187
        Me.Label819.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label820
        '
        Me.Label820.BackColor = System.Drawing.Color.White
        Me.Label820.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label820.Location = New System.Drawing.Point(446, 157)
        Me.Label820.Name = "Label820"
        Me.Label820.Size = New System.Drawing.Size(43, 30)
        Me.Label820.TabIndex = 186
        Me.Label820.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label821
        '
        Me.Label821.BackColor = System.Drawing.Color.White
        Me.Label821.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label821.Location = New System.Drawing.Point(402, 157)
        Me.Label821.Name = "Label821"
        Me.Label821.Size = New System.Drawing.Size(43, 30)
        Me.Label821.TabIndex = 185
        Me.Label821.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label822
        '
        Me.Label822.BackColor = System.Drawing.Color.White
        Me.Label822.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label822.Location = New System.Drawing.Point(358, 157)
        Me.Label822.Name = "Label822"
        Me.Label822.Size = New System.Drawing.Size(43, 30)
        Me.Label822.TabIndex = 184
        Me.Label822.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label823
        '
        Me.Label823.BackColor = System.Drawing.Color.White
        Me.Label823.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label823.Location = New System.Drawing.Point(313, 157)
        Me.Label823.Name = "Label823"
        Me.Label823.Size = New System.Drawing.Size(44, 30)
        Me.Label823.TabIndex = 183
        Me.Label823.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label824
        '
        Me.Label824.BackColor = System.Drawing.Color.White
        Me.Label824.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label824.Location = New System.Drawing.Point(267, 157)
        Me.Label824.Name = "Label824"
        Me.Label824.Size = New System.Drawing.Size(43, 30)
        Me.Label824.TabIndex = 182
        Me.Label824.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label825
        '
        Me.Label825.BackColor = System.Drawing.Color.White
        Me.Label825.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label825.Location = New System.Drawing.Point(223, 157)
        Me.Label825.Name = "Label825"
        Me.Label825.Size = New System.Drawing.Size(43, 30)
        Me.Label825.TabIndex = 181
        Me.Label825.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label826
        '
        Me.Label826.BackColor = System.Drawing.Color.White
        Me.Label826.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label826.Location = New System.Drawing.Point(179, 157)
        Me.Label826.Name = "Label826"
        Me.Label826.Size = New System.Drawing.Size(43, 30)
        Me.Label826.TabIndex = 180
        Me.Label826.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label827
        '
        Me.Label827.BackColor = System.Drawing.Color.White
        Me.Label827.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label827.Location = New System.Drawing.Point(135, 157)
        Me.Label827.Name = "Label827"
        Me.Label827.Size = New System.Drawing.Size(43, 30)
        Me.Label827.TabIndex = 179
        Me.Label827.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label828
        '
        Me.Label828.BackColor = System.Drawing.Color.White
        Me.Label828.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label828.Location = New System.Drawing.Point(91, 157)
        Me.Label828.Name = "Label828"
        Me.Label828.Size = New System.Drawing.Size(43, 30)
        Me.Label828.TabIndex = 178
        Me.Label828.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label829
        '
        Me.Label829.BackColor = System.Drawing.Color.White
        Me.Label829.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label829.Location = New System.Drawing.Point(47, 157)
        Me.Label829.Name = "Label829"
        Me.Label829.Size = New System.Drawing.Size(43, 30)
        Me.Label829.TabIndex = 177
        Me.Label829.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label777
        '
        Me.Label777.BackColor = System.Drawing.Color.White
        Me.Label777.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label777.Location = New System.Drawing.Point(600, 126)
        Me.Label777.Name = "Label777"
        Me.Label777.Size = New System.Drawing.Size(43, 30)
        Me.Label777.TabIndex = 176
        Me.Label777.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label778
        '
        Me.Label778.BackColor = System.Drawing.Color.White
        Me.Label778.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label778.Location = New System.Drawing.Point(534, 126)
        Me.Label778.Name = "Label778"
        Me.Label778.Size = New System.Drawing.Size(43, 30)
        Me.Label778.TabIndex = 175
        Me.Label778.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label779
        '
        Me.Label779.BackColor = System.Drawing.Color.White
        Me.Label779.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label779.Location = New System.Drawing.Point(490, 126)
        Me.Label779.Name = "Label779"
        Me.Label779.Size = New System.Drawing.Size(43, 30)
        Me.Label779.TabIndex = 174
        Me.Label779.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label780
        '
        Me.Label780.BackColor = System.Drawing.Color.White
        Me.Label780.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label780.Location = New System.Drawing.Point(446, 126)
        Me.Label780.Name = "Label780"
        Me.Label780.Size = New System.Drawing.Size(43, 30)
        Me.Label780.TabIndex = 173
        Me.Label780.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label781
        '
        Me.Label781.BackColor = System.Drawing.Color.White
        Me.Label781.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label781.Location = New System.Drawing.Point(402, 126)
        Me.Label781.Name = "Label781"
        Me.Label781.Size = New System.Drawing.Size(43, 30)
        Me.Label781.TabIndex = 172
        Me.Label781.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label782
        '
        Me.Label782.BackColor = System.Drawing.Color.White
        Me.Label782.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label782.Location = New System.Drawing.Point(358, 126)
        Me.Label782.Name = "Label782"
        Me.Label782.Size = New System.Drawing.Size(43, 30)
        Me.Label782.TabIndex = 171
        Me.Label782.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label783
        '
        Me.Label783.BackColor = System.Drawing.Color.White
        Me.Label783.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label783.Location = New System.Drawing.Point(313, 126)
        Me.Label783.Name = "Label783"
        Me.Label783.Size = New System.Drawing.Size(44, 30)
        Me.Label783.TabIndex = 170
        Me.Label783.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label784
        '
        Me.Label784.BackColor = System.Drawing.Color.White
        Me.Label784.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label784.Location = New System.Drawing.Point(267, 126)
        Me.Label784.Name = "Label784"
        Me.Label784.Size = New System.Drawing.Size(43, 30)
        Me.Label784.TabIndex = 169
        Me.Label784.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label785
        '
        Me.Label785.BackColor = System.Drawing.Color.White
        Me.Label785.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label785.Location = New System.Drawing.Point(223, 126)
        Me.Label785.Name = "Label785"
        Me.Label785.Size = New System.Drawing.Size(43, 30)
        Me.Label785.TabIndex = 168
        Me.Label785.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label786
        '
        Me.Label786.BackColor = System.Drawing.Color.White
        Me.Label786.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label786.Location = New System.Drawing.Point(179, 126)
        Me.Label786.Name = "Label786"
        Me.Label786.Size = New System.Drawing.Size(43, 30)
        Me.Label786.TabIndex = 167
        Me.Label786.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label787
        '
        Me.Label787.BackColor = System.Drawing.Color.White
        Me.Label787.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label787.Location = New System.Drawing.Point(135, 126)
        Me.Label787.Name = "Label787"
        Me.Label787.Size = New System.Drawing.Size(43, 30)
        Me.Label787.TabIndex = 166
        Me.Label787.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label788
        '
        Me.Label788.BackColor = System.Drawing.Color.White
        Me.Label788.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label788.Location = New System.Drawing.Point(91, 126)
        Me.Label788.Name = "Label788"
        Me.Label788.Size = New System.Drawing.Size(43, 30)
        Me.Label788.TabIndex = 165
        Me.Label788.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label789
        '
        Me.Label789.BackColor = System.Drawing.Color.White
        Me.Label789.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label789.Location = New System.Drawing.Point(47, 126)
        Me.Label789.Name = "Label789"
        Me.Label789.Size = New System.Drawing.Size(43, 30)
        Me.Label789.TabIndex = 164
        Me.Label789.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label761
        '
        Me.Label761.BackColor = System.Drawing.Color.White
        Me.Label761.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label761.Location = New System.Drawing.Point(600, 95)
        Me.Label761.Name = "Label761"
        Me.Label761.Size = New System.Drawing.Size(43, 30)
        Me.Label761.TabIndex = 163
        Me.Label761.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label762
        '
        Me.Label762.BackColor = System.Drawing.Color.White
        Me.Label762.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label762.Location = New System.Drawing.Point(534, 95)
        Me.Label762.Name = "Label762"
        Me.Label762.Size = New System.Drawing.Size(43, 30)
        Me.Label762.TabIndex = 162
        Me.Label762.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label766
        '
        Me.Label766.BackColor = System.Drawing.Color.White
        Me.Label766.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label766.Location = New System.Drawing.Point(490, 95)
        Me.Label766.Name = "Label766"
        Me.Label766.Size = New System.Drawing.Size(43, 30)
        Me.Label766.TabIndex = 161
        Me.Label766.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label767
        '
        Me.Label767.BackColor = System.Drawing.Color.White
        Me.Label767.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label767.Location = New System.Drawing.Point(446, 95)
        Me.Label767.Name = "Label767"
        Me.Label767.Size = New System.Drawing.Size(43, 30)
        Me.Label767.TabIndex = 160
        Me.Label767.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label768
        '
        Me.Label768.BackColor = System.Drawing.Color.White
        Me.Label768.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label768.Location = New System.Drawing.Point(402, 95)
        Me.Label768.Name = "Label768"
        Me.Label768.Size = New System.Drawing.Size(43, 30)
        Me.Label768.TabIndex = 159
        Me.Label768.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label769
        '
        Me.Label769.BackColor = System.Drawing.Color.White
        Me.Label769.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label769.Location = New System.Drawing.Point(358, 95)
        Me.Label769.Name = "Label769"
        Me.Label769.Size = New System.Drawing.Size(43, 30)
        Me.Label769.TabIndex = 158
        Me.Label769.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label770
        '
        Me.Label770.BackColor = System.Drawing.Color.White
        Me.Label770.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label770.Location = New System.Drawing.Point(313, 95)
        Me.Label770.Name = "Label770"
        Me.Label770.Size = New System.Drawing.Size(44, 30)
        Me.Label770.TabIndex = 157
        Me.Label770.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label771
        '
        Me.Label771.BackColor = System.Drawing.Color.White
        Me.Label771.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label771.Location = New System.Drawing.Point(267, 95)
        Me.Label771.Name = "Label771"
        Me.Label771.Size = New System.Drawing.Size(43, 30)
        Me.Label771.TabIndex = 156
        Me.Label771.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label772
        '
        Me.Label772.BackColor = System.Drawing.Color.White
        Me.Label772.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label772.Location = New System.Drawing.Point(223, 95)
        Me.Label772.Name = "Label772"
        Me.Label772.Size = New System.Drawing.Size(43, 30)
        Me.Label772.TabIndex = 155
        Me.Label772.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label773
        '
        Me.Label773.BackColor = System.Drawing.Color.White
        Me.Label773.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label773.Location = New System.Drawing.Point(179, 95)
        Me.Label773.Name = "Label773"
        Me.Label773.Size = New System.Drawing.Size(43, 30)
        Me.Label773.TabIndex = 154
        Me.Label773.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label774
        '
        Me.Label774.BackColor = System.Drawing.Color.White
        Me.Label774.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label774.Location = New System.Drawing.Point(135, 95)
        Me.Label774.Name = "Label774"
        Me.Label774.Size = New System.Drawing.Size(43, 30)
        Me.Label774.TabIndex = 153
        Me.Label774.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label775
        '
        Me.Label775.BackColor = System.Drawing.Color.White
        Me.Label775.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label775.Location = New System.Drawing.Point(91, 95)
        Me.Label775.Name = "Label775"
        Me.Label775.Size = New System.Drawing.Size(43, 30)
        Me.Label775.TabIndex = 152
        Me.Label775.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label776
        '
        Me.Label776.BackColor = System.Drawing.Color.White
        Me.Label776.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label776.Location = New System.Drawing.Point(47, 95)
        Me.Label776.Name = "Label776"
        Me.Label776.Size = New System.Drawing.Size(43, 30)
        Me.Label776.TabIndex = 151
        Me.Label776.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label730
        '
        Me.Label730.BackColor = System.Drawing.Color.White
        Me.Label730.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label730.Location = New System.Drawing.Point(600, 64)
        Me.Label730.Name = "Label730"
        Me.Label730.Size = New System.Drawing.Size(43, 30)
        Me.Label730.TabIndex = 150
        Me.Label730.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label743
        '
        Me.Label743.BackColor = System.Drawing.Color.White
        Me.Label743.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label743.Location = New System.Drawing.Point(534, 64)
        Me.Label743.Name = "Label743"
        Me.Label743.Size = New System.Drawing.Size(43, 30)
        Me.Label743.TabIndex = 149
        Me.Label743.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label744
        '
        Me.Label744.BackColor = System.Drawing.Color.White
        Me.Label744.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label744.Location = New System.Drawing.Point(490, 64)
        Me.Label744.Name = "Label744"
        Me.Label744.Size = New System.Drawing.Size(43, 30)
        Me.Label744.TabIndex = 148
        Me.Label744.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label745
        '
        Me.Label745.BackColor = System.Drawing.Color.White
        Me.Label745.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label745.Location = New System.Drawing.Point(446, 64)
        Me.Label745.Name = "Label745"
        Me.Label745.Size = New System.Drawing.Size(43, 30)
        Me.Label745.TabIndex = 147
        Me.Label745.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label746
        '
        Me.Label746.BackColor = System.Drawing.Color.White
        Me.Label746.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label746.Location = New System.Drawing.Point(402, 64)
        Me.Label746.Name = "Label746"
        Me.Label746.Size = New System.Drawing.Size(43, 30)
        Me.Label746.TabIndex = 146
        Me.Label746.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label747
        '
        Me.Label747.BackColor = System.Drawing.Color.White
    End Sub

End Class
