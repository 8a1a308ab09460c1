Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart11()
        '
        'Label182
        '
        Me.Label182.Location = New System.Drawing.Point(424, 227)
        Me.Label182.Name = "Label182"
        Me.Label182.Size = New System.Drawing.Size(20, 16)
        Me.Label182.TabIndex = 529
        Me.Label182.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label182.UseCompatibleTextRendering = True
        '
        'Label183
        '
        Me.Label183.BackColor = System.Drawing.Color.White
        Me.Label183.Location = New System.Drawing.Point(402, 227)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(20, 16)
        Me.Label183.TabIndex = 528
        Me.Label183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label183.UseCompatibleTextRendering = True
        '
        'Label184
        '
        Me.Label184.BackColor = System.Drawing.Color.White
        Me.Label184.Location = New System.Drawing.Point(380, 227)
        Me.Label184.Name = "Label184"
        Me.Label184.Size = New System.Drawing.Size(20, 16)
        Me.Label184.TabIndex = 527
        Me.Label184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label184.UseCompatibleTextRendering = True
        '
        'Label185
        '
        Me.Label185.BackColor = System.Drawing.Color.White
        Me.Label185.Location = New System.Drawing.Point(358, 227)
        Me.Label185.Name = "Label185"
        Me.Label185.Size = New System.Drawing.Size(20, 16)
        Me.Label185.TabIndex = 526
        Me.Label185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label185.UseCompatibleTextRendering = True
        '
        'Label186
        '
        Me.Label186.BackColor = System.Drawing.Color.White
        Me.Label186.Location = New System.Drawing.Point(336, 227)
        Me.Label186.Name = "Label186"
        Me.Label186.Size = New System.Drawing.Size(20, 16)
        Me.Label186.TabIndex = 525
        Me.Label186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label186.UseCompatibleTextRendering = True
        '
        'Label187
        '
        Me.Label187.BackColor = System.Drawing.Color.White
        Me.Label187.Location = New System.Drawing.Point(314, 227)
        Me.Label187.Name = "Label187"
        Me.Label187.Size = New System.Drawing.Size(20, 16)
        Me.Label187.TabIndex = 524
        Me.Label187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label187.UseCompatibleTextRendering = True
        '
        'Label140
        '
        Me.Label140.BackColor = System.Drawing.Color.White
        Me.Label140.Location = New System.Drawing.Point(292, 227)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(20, 16)
        Me.Label140.TabIndex = 523
        Me.Label140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label140.UseCompatibleTextRendering = True
        '
        'Label189
        '
        Me.Label189.BackColor = System.Drawing.Color.White
        Me.Label189.Location = New System.Drawing.Point(490, 211)
        Me.Label189.Name = "Label189"
        Me.Label189.Size = New System.Drawing.Size(20, 16)
        Me.Label189.TabIndex = 522
        Me.Label189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label189.UseCompatibleTextRendering = True
        '
        'Label190
        '
        Me.Label190.BackColor = System.Drawing.Color.White
        Me.Label190.Location = New System.Drawing.Point(468, 211)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(20, 16)
        Me.Label190.TabIndex = 521
        Me.Label190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label190.UseCompatibleTextRendering = True
        '
        'Label191
        '
        Me.Label191.BackColor = System.Drawing.Color.White
        Me.Label191.Location = New System.Drawing.Point(446, 211)
        Me.Label191.Name = "Label191"
        Me.Label191.Size = New System.Drawing.Size(20, 16)
        Me.Label191.TabIndex = 520
        Me.Label191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label191.UseCompatibleTextRendering = True
        '
        'Label192
        '
        Me.Label192.BackColor = System.Drawing.Color.White
        Me.Label192.Location = New System.Drawing.Point(424, 211)
        Me.Label192.Name = "Label192"
        Me.Label192.Size = New System.Drawing.Size(20, 16)
        Me.Label192.TabIndex = 519
        Me.Label192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label192.UseCompatibleTextRendering = True
        '
        'Label193
        '
        Me.Label193.BackColor = System.Drawing.Color.White
        Me.Label193.Location = New System.Drawing.Point(402, 211)
        Me.Label193.Name = "Label193"
        Me.Label193.Size = New System.Drawing.Size(20, 16)
        Me.Label193.TabIndex = 518
        Me.Label193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label193.UseCompatibleTextRendering = True
        '
        'Label194
        '
        Me.Label194.BackColor = System.Drawing.Color.White
        Me.Label194.Location = New System.Drawing.Point(380, 211)
        Me.Label194.Name = "Label194"
        Me.Label194.Size = New System.Drawing.Size(20, 16)
        Me.Label194.TabIndex = 517
        Me.Label194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label194.UseCompatibleTextRendering = True
        '
        'Label195
        '
        Me.Label195.BackColor = System.Drawing.Color.White
        Me.Label195.Location = New System.Drawing.Point(358, 211)
        Me.Label195.Name = "Label195"
        Me.Label195.Size = New System.Drawing.Size(20, 16)
        Me.Label195.TabIndex = 516
        Me.Label195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label195.UseCompatibleTextRendering = True
        '
        'Label196
        '
        Me.Label196.BackColor = System.Drawing.Color.White
        Me.Label196.Location = New System.Drawing.Point(336, 211)
        Me.Label196.Name = "Label196"
        Me.Label196.Size = New System.Drawing.Size(20, 16)
        Me.Label196.TabIndex = 515
        Me.Label196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label196.UseCompatibleTextRendering = True
        '
        'Label197
        '
        Me.Label197.BackColor = System.Drawing.Color.White
        Me.Label197.Location = New System.Drawing.Point(314, 211)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(20, 16)
        Me.Label197.TabIndex = 514
        Me.Label197.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label197.UseCompatibleTextRendering = True
        '
        'Label198
        '
        Me.Label198.BackColor = System.Drawing.Color.White
        Me.Label198.Location = New System.Drawing.Point(292, 211)
        Me.Label198.Name = "Label198"
        Me.Label198.Size = New System.Drawing.Size(20, 16)
        Me.Label198.TabIndex = 513
        Me.Label198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label198.UseCompatibleTextRendering = True
        '
        'Label141
        '
        Me.Label141.BackColor = System.Drawing.Color.White
        Me.Label141.Location = New System.Drawing.Point(264, 235)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(25, 23)
        Me.Label141.TabIndex = 512
        Me.Label141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label141.UseCompatibleTextRendering = True
        '
        'Label142
        '
        Me.Label142.BackColor = System.Drawing.Color.White
        Me.Label142.Location = New System.Drawing.Point(237, 235)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(25, 23)
        Me.Label142.TabIndex = 511
        Me.Label142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label142.UseCompatibleTextRendering = True
        '
        'Label143
        '
        Me.Label143.BackColor = System.Drawing.Color.White
        Me.Label143.Location = New System.Drawing.Point(210, 235)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(25, 23)
        Me.Label143.TabIndex = 510
        Me.Label143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label143.UseCompatibleTextRendering = True
        '
        'Label144
        '
        Me.Label144.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label144.Location = New System.Drawing.Point(264, 211)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(25, 23)
        Me.Label144.TabIndex = 509
        Me.Label144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label144.UseCompatibleTextRendering = True
        '
        'Label145
        '
        Me.Label145.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label145.Location = New System.Drawing.Point(237, 211)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(25, 23)
        Me.Label145.TabIndex = 508
        Me.Label145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label145.UseCompatibleTextRendering = True
        '
        'Label146
        '
        Me.Label146.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label146.Location = New System.Drawing.Point(210, 211)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(25, 23)
        Me.Label146.TabIndex = 507
        Me.Label146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label146.UseCompatibleTextRendering = True
        '
        'Label147
        '
        Me.Label147.BackColor = System.Drawing.Color.White
        Me.Label147.Location = New System.Drawing.Point(54, 235)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(100, 23)
        Me.Label147.TabIndex = 506
        Me.Label147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label147.UseCompatibleTextRendering = True
        '
        'Label148
        '
        Me.Label148.BackColor = System.Drawing.Color.White
        Me.Label148.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label148.Location = New System.Drawing.Point(73, 211)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(81, 23)
        Me.Label148.TabIndex = 505
        Me.Label148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label148.UseCompatibleTextRendering = True
        '
        'Label149
        '
        Me.Label149.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label149.Location = New System.Drawing.Point(156, 243)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(50, 15)
        Me.Label149.TabIndex = 504
        Me.Label149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label149.UseCompatibleTextRendering = True
        '
        'Label150
        '
        Me.Label150.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label150.Location = New System.Drawing.Point(156, 227)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(50, 15)
        Me.Label150.TabIndex = 503
        Me.Label150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label150.UseCompatibleTextRendering = True
        '
        'Label151
        '
        Me.Label151.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label151.Location = New System.Drawing.Point(156, 211)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(50, 15)
        Me.Label151.TabIndex = 502
        Me.Label151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label151.UseCompatibleTextRendering = True
        '
        'Label152
        '
        Me.Label152.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label152.Location = New System.Drawing.Point(32, 211)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(20, 47)
        Me.Label152.TabIndex = 501
        Me.Label152.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label152.UseCompatibleTextRendering = True
        '
        'Label291
        '
        Me.Label291.BackColor = System.Drawing.Color.Silver
        Me.Label291.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label291.Location = New System.Drawing.Point(647, 161)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(18, 47)
        Me.Label291.TabIndex = 500
        Me.Label291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label291.UseCompatibleTextRendering = True
        '
        'Label286
        '
        Me.Label286.BackColor = System.Drawing.Color.White
        Me.Label286.Location = New System.Drawing.Point(596, 186)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(48, 23)
        Me.Label286.TabIndex = 499
        Me.Label286.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label286.UseCompatibleTextRendering = True
        '
        'Label275
        '
        Me.Label275.BackColor = System.Drawing.Color.White
        Me.Label275.Location = New System.Drawing.Point(545, 186)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(49, 23)
        Me.Label275.TabIndex = 498
        Me.Label275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label275.UseCompatibleTextRendering = True
        '
        'Label276
        '
        Me.Label276.BackColor = System.Drawing.Color.White
        Me.Label276.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label276.Location = New System.Drawing.Point(545, 161)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(100, 23)
        Me.Label276.TabIndex = 497
        Me.Label276.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label276.UseCompatibleTextRendering = True
        '
        'Label263
        '
        Me.Label263.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label263.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label263.Location = New System.Drawing.Point(512, 186)
        Me.Label263.Name = "Label263"
        Me.Label263.Size = New System.Drawing.Size(30, 23)
        Me.Label263.TabIndex = 496
        Me.Label263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label263.UseCompatibleTextRendering = True
        '
        'Label264
        '
        Me.Label264.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label264.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label264.Location = New System.Drawing.Point(512, 161)
        Me.Label264.Name = "Label264"
        Me.Label264.Size = New System.Drawing.Size(30, 23)
        Me.Label264.TabIndex = 495
        Me.Label264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label264.UseCompatibleTextRendering = True
        '
        'Label153
        '
        Me.Label153.BackColor = System.Drawing.Color.White
        Me.Label153.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label153.Location = New System.Drawing.Point(490, 193)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(20, 16)
        Me.Label153.TabIndex = 494
        Me.Label153.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label153.UseCompatibleTextRendering = True
        '
        'Label154
        '
        Me.Label154.BackColor = System.Drawing.Color.White
        Me.Label154.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label154.Location = New System.Drawing.Point(468, 193)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(20, 15)
        Me.Label154.TabIndex = 493
        Me.Label154.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label154.UseCompatibleTextRendering = True
        '
        'Label155
        '
        Me.Label155.BackColor = System.Drawing.Color.White
        Me.Label155.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label155.Location = New System.Drawing.Point(446, 193)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(20, 15)
        Me.Label155.TabIndex = 492
        Me.Label155.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label155.UseCompatibleTextRendering = True
        '
        'Label156
        '
        Me.Label156.BackColor = System.Drawing.Color.White
        Me.Label156.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label156.Location = New System.Drawing.Point(424, 193)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(20, 15)
        Me.Label156.TabIndex = 491
        Me.Label156.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label156.UseCompatibleTextRendering = True
        '
        'Label157
        '
        Me.Label157.BackColor = System.Drawing.Color.White
        Me.Label157.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label157.Location = New System.Drawing.Point(402, 193)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(20, 15)
        Me.Label157.TabIndex = 490
        Me.Label157.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label157.UseCompatibleTextRendering = True
        '
        'Label158
        '
        Me.Label158.BackColor = System.Drawing.Color.White
        Me.Label158.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label158.Location = New System.Drawing.Point(380, 193)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(20, 15)
        Me.Label158.TabIndex = 489
        Me.Label158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label158.UseCompatibleTextRendering = True
        '
        'Label159
        '
        Me.Label159.BackColor = System.Drawing.Color.White
        Me.Label159.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label159.Location = New System.Drawing.Point(358, 193)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(20, 15)
        Me.Label159.TabIndex = 488
        Me.Label159.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label159.UseCompatibleTextRendering = True
        '
        'Label160
        '
        Me.Label160.BackColor = System.Drawing.Color.White
        Me.Label160.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label160.Location = New System.Drawing.Point(336, 193)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(20, 15)
        Me.Label160.TabIndex = 487
        Me.Label160.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label160.UseCompatibleTextRendering = True
        '
        'Label161
        '
        Me.Label161.BackColor = System.Drawing.Color.White
        Me.Label161.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label161.Location = New System.Drawing.Point(314, 193)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(20, 15)
        Me.Label161.TabIndex = 486
        Me.Label161.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label161.UseCompatibleTextRendering = True
        '
        'Label162
        '
        Me.Label162.BackColor = System.Drawing.Color.White
        Me.Label162.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label162.Location = New System.Drawing.Point(292, 193)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(25, 15)
        Me.Label162.TabIndex = 485
        Me.Label162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label162.UseCompatibleTextRendering = True
        '
        'Label163
        '
        Me.Label163.BackColor = System.Drawing.Color.White
        Me.Label163.Location = New System.Drawing.Point(490, 177)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(20, 16)
        Me.Label163.TabIndex = 484
        Me.Label163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label163.UseCompatibleTextRendering = True
        '
        'Label164
        '
        Me.Label164.BackColor = System.Drawing.Color.White
        Me.Label164.Location = New System.Drawing.Point(468, 177)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(20, 16)
        Me.Label164.TabIndex = 483
        Me.Label164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label164.UseCompatibleTextRendering = True
        '
        'Label165
        '
        Me.Label165.BackColor = System.Drawing.Color.White
        Me.Label165.Location = New System.Drawing.Point(446, 177)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(20, 16)
        Me.Label165.TabIndex = 482
        Me.Label165.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label165.UseCompatibleTextRendering = True
        '
        'Label166
        '
        Me.Label166.BackColor = System.Drawing.Color.White
        Me.Label166.Location = New System.Drawing.Point(424, 177)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(20, 16)
        Me.Label166.TabIndex = 481
        Me.Label166.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label166.UseCompatibleTextRendering = True
        '
        'Label167
        '
        Me.Label167.BackColor = System.Drawing.Color.White
        Me.Label167.Location = New System.Drawing.Point(402, 177)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(20, 16)
        Me.Label167.TabIndex = 480
        Me.Label167.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label167.UseCompatibleTextRendering = True
        '
        'Label168
        '
        Me.Label168.BackColor = System.Drawing.Color.White
        Me.Label168.Location = New System.Drawing.Point(380, 177)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(20, 16)
        Me.Label168.TabIndex = 479
        Me.Label168.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label168.UseCompatibleTextRendering = True
        '
        'Label259
        '
        Me.Label259.BackColor = System.Drawing.Color.White
        Me.Label259.Location = New System.Drawing.Point(358, 177)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(20, 16)
        Me.Label259.TabIndex = 478
        Me.Label259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label259.UseCompatibleTextRendering = True
        '
        'Label260
        '
        Me.Label260.BackColor = System.Drawing.Color.White
        Me.Label260.Location = New System.Drawing.Point(336, 177)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(20, 16)
        Me.Label260.TabIndex = 477
        Me.Label260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label260.UseCompatibleTextRendering = True
        '
        'Label261
        '
        Me.Label261.BackColor = System.Drawing.Color.White
        Me.Label261.Location = New System.Drawing.Point(314, 177)
        Me.Label261.Name = "Label261"
        Me.Label261.Size = New System.Drawing.Size(20, 16)
        Me.Label261.TabIndex = 476
        Me.Label261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label261.UseCompatibleTextRendering = True
        '
        'Label262
        '
        Me.Label262.BackColor = System.Drawing.Color.White
        Me.Label262.Location = New System.Drawing.Point(292, 177)
        Me.Label262.Name = "Label262"
        Me.Label262.Size = New System.Drawing.Size(20, 16)
        Me.Label262.TabIndex = 475
        Me.Label262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label262.UseCompatibleTextRendering = True
        '
        'Label271
        '
        Me.Label271.BackColor = System.Drawing.Color.White
        Me.Label271.Location = New System.Drawing.Point(490, 161)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(20, 16)
        Me.Label271.TabIndex = 474
        Me.Label271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label271.UseCompatibleTextRendering = True
        '
        'Label272
        '
        Me.Label272.BackColor = System.Drawing.Color.White
        Me.Label272.Location = New System.Drawing.Point(468, 161)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(20, 16)
        Me.Label272.TabIndex = 473
        Me.Label272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label272.UseCompatibleTextRendering = True
        '
        'Label273
        '
        Me.Label273.BackColor = System.Drawing.Color.White
        Me.Label273.Location = New System.Drawing.Point(446, 161)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(20, 16)
        Me.Label273.TabIndex = 472
        Me.Label273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label273.UseCompatibleTextRendering = True
        '
        'Label274
        '
        Me.Label274.BackColor = System.Drawing.Color.White
        Me.Label274.Location = New System.Drawing.Point(424, 161)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(20, 16)
        Me.Label274.TabIndex = 471
        Me.Label274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label274.UseCompatibleTextRendering = True
        '
        'Label287
        '
        Me.Label287.BackColor = System.Drawing.Color.White
        Me.Label287.Location = New System.Drawing.Point(402, 161)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(20, 16)
        Me.Label287.TabIndex = 470
        Me.Label287.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label287.UseCompatibleTextRendering = True
        '
        'Label288
        '
        Me.Label288.BackColor = System.Drawing.Color.White
        Me.Label288.Location = New System.Drawing.Point(380, 161)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(20, 16)
        Me.Label288.TabIndex = 469
        Me.Label288.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label288.UseCompatibleTextRendering = True
        '
        'Label289
        '
        Me.Label289.BackColor = System.Drawing.Color.White
        Me.Label289.Location = New System.Drawing.Point(358, 161)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(20, 16)
        Me.Label289.TabIndex = 468
        Me.Label289.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label289.UseCompatibleTextRendering = True
        '
        'Label290
        '
        Me.Label290.BackColor = System.Drawing.Color.White
        Me.Label290.Location = New System.Drawing.Point(336, 161)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(20, 16)
        Me.Label290.TabIndex = 467
        Me.Label290.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label290.UseCompatibleTextRendering = True
        '
        'Label295
        '
        Me.Label295.BackColor = System.Drawing.Color.White
        Me.Label295.Location = New System.Drawing.Point(314, 161)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(20, 16)
        Me.Label295.TabIndex = 466
        Me.Label295.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label295.UseCompatibleTextRendering = True
        '
        'Label296
        '
        Me.Label296.BackColor = System.Drawing.Color.White
        Me.Label296.Location = New System.Drawing.Point(292, 161)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(20, 16)
        Me.Label296.TabIndex = 465
        Me.Label296.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label296.UseCompatibleTextRendering = True
        '
        'Label297
        '
        Me.Label297.BackColor = System.Drawing.Color.White
        Me.Label297.Location = New System.Drawing.Point(264, 186)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(25, 23)
        Me.Label297.TabIndex = 464
        Me.Label297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label297.UseCompatibleTextRendering = True
        '
        'Label298
        '
        Me.Label298.BackColor = System.Drawing.Color.White
        Me.Label298.Location = New System.Drawing.Point(237, 186)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(25, 23)
        Me.Label298.TabIndex = 463
        Me.Label298.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label298.UseCompatibleTextRendering = True
        '
        'Label299
        '
        Me.Label299.BackColor = System.Drawing.Color.White
        Me.Label299.Location = New System.Drawing.Point(210, 186)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(25, 23)
        Me.Label299.TabIndex = 462
        Me.Label299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label299.UseCompatibleTextRendering = True
        '
        'Label300
        '
        Me.Label300.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label300.Location = New System.Drawing.Point(264, 161)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(25, 23)
        Me.Label300.TabIndex = 461
        Me.Label300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label300.UseCompatibleTextRendering = True
        '
        'Label301
        '
        Me.Label301.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label301.Location = New System.Drawing.Point(237, 161)
        Me.Label301.Name = "Label301"
        Me.Label301.Size = New System.Drawing.Size(25, 23)
        Me.Label301.TabIndex = 460
        Me.Label301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label301.UseCompatibleTextRendering = True
        '
        'Label302
        '
        Me.Label302.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label302.Location = New System.Drawing.Point(210, 161)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(25, 23)
        Me.Label302.TabIndex = 459
        Me.Label302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label302.UseCompatibleTextRendering = True
        '
        'Label303
        '
        Me.Label303.BackColor = System.Drawing.Color.White
        Me.Label303.Location = New System.Drawing.Point(54, 186)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(100, 23)
        Me.Label303.TabIndex = 458
        Me.Label303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label303.UseCompatibleTextRendering = True
        '
        'Label304
        '
        Me.Label304.BackColor = System.Drawing.Color.White
        Me.Label304.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label304.Location = New System.Drawing.Point(73, 161)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(81, 23)
        Me.Label304.TabIndex = 457
        Me.Label304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label304.UseCompatibleTextRendering = True
        '
        'Label305
        '
        Me.Label305.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label305.Location = New System.Drawing.Point(156, 193)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(50, 15)
        Me.Label305.TabIndex = 456
        Me.Label305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label305.UseCompatibleTextRendering = True
        '
        'Label306
        '
        Me.Label306.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label306.Location = New System.Drawing.Point(156, 177)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(50, 15)
        Me.Label306.TabIndex = 455
        Me.Label306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label306.UseCompatibleTextRendering = True
        '
        'Label307
        '
        Me.Label307.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label307.Location = New System.Drawing.Point(156, 161)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(50, 15)
        Me.Label307.TabIndex = 454
        Me.Label307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label307.UseCompatibleTextRendering = True
        '
        'Label308
        '
        Me.Label308.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label308.Location = New System.Drawing.Point(32, 161)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(20, 47)
        Me.Label308.TabIndex = 453
        Me.Label308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label308.UseCompatibleTextRendering = True
        '
        'Label309
        '
        Me.Label309.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label309.ForeColor = System.Drawing.Color.Black
        Me.Label309.Location = New System.Drawing.Point(647, 2)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(18, 54)
        Me.Label309.TabIndex = 452
        Me.Label309.Text = "早見"
        Me.Label309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label309.UseCompatibleTextRendering = True
        '
        'Label310
        '
        Me.Label310.BackColor = System.Drawing.Color.Silver
        Me.Label310.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label310.Location = New System.Drawing.Point(647, 111)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(18, 47)
        Me.Label310.TabIndex = 451
        Me.Label310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label310.UseCompatibleTextRendering = True
        '
        'Label311
        '
        Me.Label311.BackColor = System.Drawing.Color.White
        Me.Label311.Location = New System.Drawing.Point(596, 135)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(48, 23)
        Me.Label311.TabIndex = 450
        Me.Label311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label311.UseCompatibleTextRendering = True
        '
        'Label312
        '
        Me.Label312.BackColor = System.Drawing.Color.White
        Me.Label312.Location = New System.Drawing.Point(545, 135)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(49, 23)
        Me.Label312.TabIndex = 449
        Me.Label312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label312.UseCompatibleTextRendering = True
        '
        'Label313
        '
        Me.Label313.BackColor = System.Drawing.Color.White
        Me.Label313.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label313.Location = New System.Drawing.Point(545, 111)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(100, 23)
        Me.Label313.TabIndex = 448
        Me.Label313.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label313.UseCompatibleTextRendering = True
        '
        'Label314
        '
        Me.Label314.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label314.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label314.Location = New System.Drawing.Point(512, 111)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(30, 23)
        Me.Label314.TabIndex = 447
        Me.Label314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label314.UseCompatibleTextRendering = True
        '
        'Label315
        '
        Me.Label315.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label315.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label315.Location = New System.Drawing.Point(512, 135)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(30, 23)
        Me.Label315.TabIndex = 446
        Me.Label315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label315.UseCompatibleTextRendering = True
        '
        'Label316
        '
        Me.Label316.BackColor = System.Drawing.Color.White
        Me.Label316.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label316.Location = New System.Drawing.Point(490, 143)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(20, 16)
        Me.Label316.TabIndex = 445
        Me.Label316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label316.UseCompatibleTextRendering = True
        '
        'Label317
        '
        Me.Label317.BackColor = System.Drawing.Color.White
        Me.Label317.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label317.Location = New System.Drawing.Point(468, 143)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(20, 16)
        Me.Label317.TabIndex = 444
        Me.Label317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label317.UseCompatibleTextRendering = True
        '
        'Label318
        '
        Me.Label318.BackColor = System.Drawing.Color.White
        Me.Label318.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label318.Location = New System.Drawing.Point(446, 143)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(20, 15)
        Me.Label318.TabIndex = 443
        Me.Label318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label318.UseCompatibleTextRendering = True
        '
        'Label319
        '
        Me.Label319.BackColor = System.Drawing.Color.White
        Me.Label319.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label319.Location = New System.Drawing.Point(424, 143)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(20, 15)
        Me.Label319.TabIndex = 442
        Me.Label319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label319.UseCompatibleTextRendering = True
        '
        'Label320
        '
        Me.Label320.BackColor = System.Drawing.Color.White
        Me.Label320.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label320.Location = New System.Drawing.Point(402, 143)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(20, 15)
        Me.Label320.TabIndex = 441
        Me.Label320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label320.UseCompatibleTextRendering = True
        '
        'Label321
        '
        Me.Label321.BackColor = System.Drawing.Color.White
        Me.Label321.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label321.Location = New System.Drawing.Point(380, 143)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(20, 15)
        Me.Label321.TabIndex = 440
        Me.Label321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label321.UseCompatibleTextRendering = True
        '
        'Label322
        '
        Me.Label322.BackColor = System.Drawing.Color.White
        Me.Label322.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label322.Location = New System.Drawing.Point(358, 143)
        Me.Label322.Name = "Label322"
        Me.Label322.Size = New System.Drawing.Size(20, 15)
        Me.Label322.TabIndex = 439
        Me.Label322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label322.UseCompatibleTextRendering = True
        '
        'Label323
        '
        Me.Label323.BackColor = System.Drawing.Color.White
        Me.Label323.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label323.Location = New System.Drawing.Point(336, 143)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(20, 15)
        Me.Label323.TabIndex = 438
        Me.Label323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label323.UseCompatibleTextRendering = True
        '
        'Label324
        '
        Me.Label324.BackColor = System.Drawing.Color.White
        Me.Label324.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label324.Location = New System.Drawing.Point(314, 143)
        Me.Label324.Name = "Label324"
        Me.Label324.Size = New System.Drawing.Size(20, 15)
        Me.Label324.TabIndex = 437
        Me.Label324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label324.UseCompatibleTextRendering = True
        '
        'Label325
        '
        Me.Label325.BackColor = System.Drawing.Color.White
        Me.Label325.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label325.Location = New System.Drawing.Point(292, 143)
        Me.Label325.Name = "Label325"
        Me.Label325.Size = New System.Drawing.Size(20, 15)
        Me.Label325.TabIndex = 436
        Me.Label325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label325.UseCompatibleTextRendering = True
        '
        'Label326
        '
        Me.Label326.BackColor = System.Drawing.Color.White
        Me.Label326.Location = New System.Drawing.Point(490, 127)
        Me.Label326.Name = "Label326"
        Me.Label326.Size = New System.Drawing.Size(20, 16)
        Me.Label326.TabIndex = 435
        Me.Label326.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label326.UseCompatibleTextRendering = True
        '
        'Label327
        '
        Me.Label327.BackColor = System.Drawing.Color.White
        Me.Label327.Location = New System.Drawing.Point(468, 127)
        Me.Label327.Name = "Label327"
        Me.Label327.Size = New System.Drawing.Size(20, 16)
        Me.Label327.TabIndex = 434
        Me.Label327.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label327.UseCompatibleTextRendering = True
        '
        'Label328
        '
        Me.Label328.BackColor = System.Drawing.Color.White
        Me.Label328.Location = New System.Drawing.Point(446, 127)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(20, 16)
        Me.Label328.TabIndex = 433
        Me.Label328.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label328.UseCompatibleTextRendering = True
        '
        'Label329
        '
        Me.Label329.BackColor = System.Drawing.Color.White
        Me.Label329.Location = New System.Drawing.Point(424, 127)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(20, 16)
        Me.Label329.TabIndex = 432
        Me.Label329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label329.UseCompatibleTextRendering = True
        '
        'Label330
        '
        Me.Label330.BackColor = System.Drawing.Color.White
        Me.Label330.Location = New System.Drawing.Point(402, 127)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(20, 16)
        Me.Label330.TabIndex = 431
        Me.Label330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label330.UseCompatibleTextRendering = True
        '
        'Label331
        '
        Me.Label331.BackColor = System.Drawing.Color.White
        Me.Label331.Location = New System.Drawing.Point(380, 127)
        Me.Label331.Name = "Label331"
        Me.Label331.Size = New System.Drawing.Size(20, 16)
        Me.Label331.TabIndex = 430
        Me.Label331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label331.UseCompatibleTextRendering = True
        '
        'Label332
        '
        Me.Label332.BackColor = System.Drawing.Color.White
        Me.Label332.Location = New System.Drawing.Point(358, 127)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(20, 16)
        Me.Label332.TabIndex = 429
        Me.Label332.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label332.UseCompatibleTextRendering = True
        '
        'Label333
        '
        Me.Label333.BackColor = System.Drawing.Color.White
        Me.Label333.Location = New System.Drawing.Point(336, 127)
        Me.Label333.Name = "Label333"
        Me.Label333.Size = New System.Drawing.Size(20, 16)
        Me.Label333.TabIndex = 428
        Me.Label333.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label333.UseCompatibleTextRendering = True
        '
        'Label334
        '
        Me.Label334.BackColor = System.Drawing.Color.White
        Me.Label334.Location = New System.Drawing.Point(314, 127)
        Me.Label334.Name = "Label334"
        Me.Label334.Size = New System.Drawing.Size(20, 16)
        Me.Label334.TabIndex = 427
        Me.Label334.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label334.UseCompatibleTextRendering = True
        '
        'Label335
        '
        Me.Label335.BackColor = System.Drawing.Color.White
        Me.Label335.Location = New System.Drawing.Point(292, 127)
        Me.Label335.Name = "Label335"
        Me.Label335.Size = New System.Drawing.Size(20, 16)
        Me.Label335.TabIndex = 426
        Me.Label335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label335.UseCompatibleTextRendering = True
        '
        'Label336
        '
        Me.Label336.BackColor = System.Drawing.Color.White
        Me.Label336.Location = New System.Drawing.Point(490, 111)
        Me.Label336.Name = "Label336"
        Me.Label336.Size = New System.Drawing.Size(20, 16)
        Me.Label336.TabIndex = 425
        Me.Label336.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label336.UseCompatibleTextRendering = True
        '
        'Label337
        '
        Me.Label337.BackColor = System.Drawing.Color.White
        Me.Label337.Location = New System.Drawing.Point(468, 111)
        Me.Label337.Name = "Label337"
        Me.Label337.Size = New System.Drawing.Size(20, 16)
        Me.Label337.TabIndex = 424
        Me.Label337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label337.UseCompatibleTextRendering = True
        '
        'Label338
        '
        Me.Label338.BackColor = System.Drawing.Color.White
        Me.Label338.Location = New System.Drawing.Point(446, 111)
        Me.Label338.Name = "Label338"
        Me.Label338.Size = New System.Drawing.Size(20, 16)
        Me.Label338.TabIndex = 423
        Me.Label338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label338.UseCompatibleTextRendering = True
        '
        'Label339
        '
        Me.Label339.BackColor = System.Drawing.Color.White
        Me.Label339.Location = New System.Drawing.Point(424, 111)
        Me.Label339.Name = "Label339"
        Me.Label339.Size = New System.Drawing.Size(20, 16)
        Me.Label339.TabIndex = 422
        Me.Label339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label339.UseCompatibleTextRendering = True
        '
        'Label340
        '
        Me.Label340.BackColor = System.Drawing.Color.White
        Me.Label340.Location = New System.Drawing.Point(402, 111)
        Me.Label340.Name = "Label340"
        Me.Label340.Size = New System.Drawing.Size(20, 16)
        Me.Label340.TabIndex = 421
        Me.Label340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label340.UseCompatibleTextRendering = True
        '
        'Label341
        '
        Me.Label341.BackColor = System.Drawing.Color.White
        Me.Label341.Location = New System.Drawing.Point(380, 111)
        Me.Label341.Name = "Label341"
        Me.Label341.Size = New System.Drawing.Size(20, 16)
        Me.Label341.TabIndex = 420
        Me.Label341.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label341.UseCompatibleTextRendering = True
        '
        'Label342
        '
        Me.Label342.BackColor = System.Drawing.Color.White
        Me.Label342.Location = New System.Drawing.Point(358, 111)
        Me.Label342.Name = "Label342"
        Me.Label342.Size = New System.Drawing.Size(20, 16)
        Me.Label342.TabIndex = 419
        Me.Label342.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label342.UseCompatibleTextRendering = True
        '
        'Label343
        '
        Me.Label343.BackColor = System.Drawing.Color.White
        Me.Label343.Location = New System.Drawing.Point(336, 111)
        Me.Label343.Name = "Label343"
        Me.Label343.Size = New System.Drawing.Size(20, 16)
        Me.Label343.TabIndex = 418
        Me.Label343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label343.UseCompatibleTextRendering = True
        '
        'Label344
        '
        Me.Label344.BackColor = System.Drawing.Color.White
        Me.Label344.Location = New System.Drawing.Point(314, 111)
        Me.Label344.Name = "Label344"
        Me.Label344.Size = New System.Drawing.Size(20, 16)
        Me.Label344.TabIndex = 417
        Me.Label344.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label344.UseCompatibleTextRendering = True
        '
        'Label345
        '
        Me.Label345.BackColor = System.Drawing.Color.White
        Me.Label345.Location = New System.Drawing.Point(292, 111)
        Me.Label345.Name = "Label345"
        Me.Label345.Size = New System.Drawing.Size(20, 16)
        Me.Label345.TabIndex = 416
        Me.Label345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label345.UseCompatibleTextRendering = True
        '
        'Label346
        '
        Me.Label346.BackColor = System.Drawing.Color.White
        Me.Label346.Location = New System.Drawing.Point(264, 135)
        Me.Label346.Name = "Label346"
        Me.Label346.Size = New System.Drawing.Size(25, 23)
        Me.Label346.TabIndex = 415
        Me.Label346.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label346.UseCompatibleTextRendering = True
        '
        'Label347
        '
        Me.Label347.BackColor = System.Drawing.Color.White
    End Sub

End Class
