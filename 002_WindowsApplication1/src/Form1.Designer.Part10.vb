Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Me.Label231.UseCompatibleTextRendering = True
        '
        'Label232
        '
        Me.Label232.BackColor = System.Drawing.Color.White
        Me.Label232.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label232.Location = New System.Drawing.Point(424, 343)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(20, 15)
        Me.Label232.TabIndex = 635
        Me.Label232.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label232.UseCompatibleTextRendering = True
        '
        'Label233
        '
        Me.Label233.BackColor = System.Drawing.Color.White
        Me.Label233.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label233.Location = New System.Drawing.Point(402, 343)
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(20, 15)
        Me.Label233.TabIndex = 634
        Me.Label233.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label233.UseCompatibleTextRendering = True
        '
        'Label234
        '
        Me.Label234.BackColor = System.Drawing.Color.White
        Me.Label234.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label234.Location = New System.Drawing.Point(380, 343)
        Me.Label234.Name = "Label234"
        Me.Label234.Size = New System.Drawing.Size(20, 15)
        Me.Label234.TabIndex = 633
        Me.Label234.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label234.UseCompatibleTextRendering = True
        '
        'Label235
        '
        Me.Label235.BackColor = System.Drawing.Color.White
        Me.Label235.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label235.Location = New System.Drawing.Point(358, 343)
        Me.Label235.Name = "Label235"
        Me.Label235.Size = New System.Drawing.Size(20, 15)
        Me.Label235.TabIndex = 632
        Me.Label235.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label235.UseCompatibleTextRendering = True
        '
        'Label236
        '
        Me.Label236.BackColor = System.Drawing.Color.White
        Me.Label236.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label236.Location = New System.Drawing.Point(336, 343)
        Me.Label236.Name = "Label236"
        Me.Label236.Size = New System.Drawing.Size(20, 15)
        Me.Label236.TabIndex = 631
        Me.Label236.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label236.UseCompatibleTextRendering = True
        '
        'Label237
        '
        Me.Label237.BackColor = System.Drawing.Color.White
        Me.Label237.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label237.Location = New System.Drawing.Point(314, 343)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(20, 15)
        Me.Label237.TabIndex = 630
        Me.Label237.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label237.UseCompatibleTextRendering = True
        '
        'Label238
        '
        Me.Label238.BackColor = System.Drawing.Color.White
        Me.Label238.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label238.Location = New System.Drawing.Point(292, 343)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(20, 15)
        Me.Label238.TabIndex = 629
        Me.Label238.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label238.UseCompatibleTextRendering = True
        '
        'Label294
        '
        Me.Label294.BackColor = System.Drawing.Color.Silver
        Me.Label294.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label294.Location = New System.Drawing.Point(647, 311)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(18, 47)
        Me.Label294.TabIndex = 644
        Me.Label294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label294.UseCompatibleTextRendering = True
        '
        'Label283
        '
        Me.Label283.BackColor = System.Drawing.Color.White
        Me.Label283.Location = New System.Drawing.Point(596, 335)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(48, 23)
        Me.Label283.TabIndex = 643
        Me.Label283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label283.UseCompatibleTextRendering = True
        '
        'Label281
        '
        Me.Label281.BackColor = System.Drawing.Color.White
        Me.Label281.Location = New System.Drawing.Point(545, 335)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(49, 23)
        Me.Label281.TabIndex = 642
        Me.Label281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label281.UseCompatibleTextRendering = True
        '
        'Label282
        '
        Me.Label282.BackColor = System.Drawing.Color.White
        Me.Label282.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label282.Location = New System.Drawing.Point(545, 311)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(100, 23)
        Me.Label282.TabIndex = 641
        Me.Label282.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label282.UseCompatibleTextRendering = True
        '
        'Label269
        '
        Me.Label269.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label269.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label269.Location = New System.Drawing.Point(512, 335)
        Me.Label269.Name = "Label269"
        Me.Label269.Size = New System.Drawing.Size(30, 23)
        Me.Label269.TabIndex = 640
        Me.Label269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label269.UseCompatibleTextRendering = True
        '
        'Label270
        '
        Me.Label270.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label270.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label270.Location = New System.Drawing.Point(512, 311)
        Me.Label270.Name = "Label270"
        Me.Label270.Size = New System.Drawing.Size(30, 23)
        Me.Label270.TabIndex = 639
        Me.Label270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label270.UseCompatibleTextRendering = True
        '
        'Label239
        '
        Me.Label239.BackColor = System.Drawing.Color.White
        Me.Label239.Location = New System.Drawing.Point(490, 327)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(20, 16)
        Me.Label239.TabIndex = 628
        Me.Label239.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label239.UseCompatibleTextRendering = True
        '
        'Label240
        '
        Me.Label240.BackColor = System.Drawing.Color.White
        Me.Label240.Location = New System.Drawing.Point(468, 327)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(20, 16)
        Me.Label240.TabIndex = 627
        Me.Label240.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label240.UseCompatibleTextRendering = True
        '
        'Label241
        '
        Me.Label241.BackColor = System.Drawing.Color.White
        Me.Label241.Location = New System.Drawing.Point(446, 327)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(20, 16)
        Me.Label241.TabIndex = 626
        Me.Label241.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label241.UseCompatibleTextRendering = True
        '
        'Label242
        '
        Me.Label242.BackColor = System.Drawing.Color.White
        Me.Label242.Location = New System.Drawing.Point(424, 327)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(20, 16)
        Me.Label242.TabIndex = 625
        Me.Label242.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label242.UseCompatibleTextRendering = True
        '
        'Label243
        '
        Me.Label243.BackColor = System.Drawing.Color.White
        Me.Label243.Location = New System.Drawing.Point(402, 327)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(20, 16)
        Me.Label243.TabIndex = 624
        Me.Label243.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label243.UseCompatibleTextRendering = True
        '
        'Label244
        '
        Me.Label244.BackColor = System.Drawing.Color.White
        Me.Label244.Location = New System.Drawing.Point(380, 327)
        Me.Label244.Name = "Label244"
        Me.Label244.Size = New System.Drawing.Size(20, 16)
        Me.Label244.TabIndex = 623
        Me.Label244.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label244.UseCompatibleTextRendering = True
        '
        'Label245
        '
        Me.Label245.BackColor = System.Drawing.Color.White
        Me.Label245.Location = New System.Drawing.Point(358, 327)
        Me.Label245.Name = "Label245"
        Me.Label245.Size = New System.Drawing.Size(20, 16)
        Me.Label245.TabIndex = 622
        Me.Label245.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label245.UseCompatibleTextRendering = True
        '
        'Label246
        '
        Me.Label246.BackColor = System.Drawing.Color.White
        Me.Label246.Location = New System.Drawing.Point(336, 327)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(20, 16)
        Me.Label246.TabIndex = 621
        Me.Label246.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label246.UseCompatibleTextRendering = True
        '
        'Label247
        '
        Me.Label247.BackColor = System.Drawing.Color.White
        Me.Label247.Location = New System.Drawing.Point(314, 327)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(20, 16)
        Me.Label247.TabIndex = 620
        Me.Label247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label247.UseCompatibleTextRendering = True
        '
        'Label248
        '
        Me.Label248.BackColor = System.Drawing.Color.White
        Me.Label248.Location = New System.Drawing.Point(292, 327)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(20, 16)
        Me.Label248.TabIndex = 619
        Me.Label248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label248.UseCompatibleTextRendering = True
        '
        'Label249
        '
        Me.Label249.BackColor = System.Drawing.Color.White
        Me.Label249.Location = New System.Drawing.Point(490, 311)
        Me.Label249.Name = "Label249"
        Me.Label249.Size = New System.Drawing.Size(20, 16)
        Me.Label249.TabIndex = 618
        Me.Label249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label249.UseCompatibleTextRendering = True
        '
        'Label250
        '
        Me.Label250.BackColor = System.Drawing.Color.White
        Me.Label250.Location = New System.Drawing.Point(468, 311)
        Me.Label250.Name = "Label250"
        Me.Label250.Size = New System.Drawing.Size(20, 16)
        Me.Label250.TabIndex = 617
        Me.Label250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label250.UseCompatibleTextRendering = True
        '
        'Label251
        '
        Me.Label251.BackColor = System.Drawing.Color.White
        Me.Label251.Location = New System.Drawing.Point(446, 311)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(20, 16)
        Me.Label251.TabIndex = 616
        Me.Label251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label251.UseCompatibleTextRendering = True
        '
        'Label252
        '
        Me.Label252.BackColor = System.Drawing.Color.White
        Me.Label252.Location = New System.Drawing.Point(424, 311)
        Me.Label252.Name = "Label252"
        Me.Label252.Size = New System.Drawing.Size(20, 16)
        Me.Label252.TabIndex = 615
        Me.Label252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label252.UseCompatibleTextRendering = True
        '
        'Label253
        '
        Me.Label253.BackColor = System.Drawing.Color.White
        Me.Label253.Location = New System.Drawing.Point(402, 311)
        Me.Label253.Name = "Label253"
        Me.Label253.Size = New System.Drawing.Size(20, 16)
        Me.Label253.TabIndex = 614
        Me.Label253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label253.UseCompatibleTextRendering = True
        '
        'Label254
        '
        Me.Label254.BackColor = System.Drawing.Color.White
        Me.Label254.Location = New System.Drawing.Point(380, 311)
        Me.Label254.Name = "Label254"
        Me.Label254.Size = New System.Drawing.Size(20, 16)
        Me.Label254.TabIndex = 613
        Me.Label254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label254.UseCompatibleTextRendering = True
        '
        'Label255
        '
        Me.Label255.BackColor = System.Drawing.Color.White
        Me.Label255.Location = New System.Drawing.Point(358, 311)
        Me.Label255.Name = "Label255"
        Me.Label255.Size = New System.Drawing.Size(20, 16)
        Me.Label255.TabIndex = 612
        Me.Label255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label255.UseCompatibleTextRendering = True
        '
        'Label256
        '
        Me.Label256.BackColor = System.Drawing.Color.White
        Me.Label256.Location = New System.Drawing.Point(336, 311)
        Me.Label256.Name = "Label256"
        Me.Label256.Size = New System.Drawing.Size(20, 16)
        Me.Label256.TabIndex = 611
        Me.Label256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label256.UseCompatibleTextRendering = True
        '
        'Label257
        '
        Me.Label257.BackColor = System.Drawing.Color.White
        Me.Label257.Location = New System.Drawing.Point(314, 311)
        Me.Label257.Name = "Label257"
        Me.Label257.Size = New System.Drawing.Size(20, 16)
        Me.Label257.TabIndex = 610
        Me.Label257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label257.UseCompatibleTextRendering = True
        '
        'Label258
        '
        Me.Label258.BackColor = System.Drawing.Color.White
        Me.Label258.Location = New System.Drawing.Point(292, 311)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(20, 16)
        Me.Label258.TabIndex = 609
        Me.Label258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label258.UseCompatibleTextRendering = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(264, 335)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(25, 23)
        Me.Label2.TabIndex = 608
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.UseCompatibleTextRendering = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(237, 335)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(25, 23)
        Me.Label3.TabIndex = 607
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.UseCompatibleTextRendering = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(210, 335)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(25, 23)
        Me.Label4.TabIndex = 606
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.UseCompatibleTextRendering = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(264, 311)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(25, 23)
        Me.Label9.TabIndex = 605
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.UseCompatibleTextRendering = True
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(237, 311)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(25, 23)
        Me.Label10.TabIndex = 604
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.UseCompatibleTextRendering = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(210, 311)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(25, 23)
        Me.Label11.TabIndex = 603
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.UseCompatibleTextRendering = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(54, 335)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 23)
        Me.Label17.TabIndex = 602
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.UseCompatibleTextRendering = True
        '
        'Label123
        '
        Me.Label123.BackColor = System.Drawing.Color.White
        Me.Label123.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label123.Location = New System.Drawing.Point(73, 311)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(81, 23)
        Me.Label123.TabIndex = 601
        Me.Label123.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label123.UseCompatibleTextRendering = True
        '
        'Label124
        '
        Me.Label124.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label124.Location = New System.Drawing.Point(156, 343)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(50, 15)
        Me.Label124.TabIndex = 600
        Me.Label124.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label124.UseCompatibleTextRendering = True
        '
        'Label125
        '
        Me.Label125.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label125.Location = New System.Drawing.Point(156, 327)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(50, 15)
        Me.Label125.TabIndex = 599
        Me.Label125.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label125.UseCompatibleTextRendering = True
        '
        'Label126
        '
        Me.Label126.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label126.Location = New System.Drawing.Point(156, 311)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(50, 15)
        Me.Label126.TabIndex = 598
        Me.Label126.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label126.UseCompatibleTextRendering = True
        '
        'Label127
        '
        Me.Label127.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label127.Location = New System.Drawing.Point(32, 311)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(20, 47)
        Me.Label127.TabIndex = 597
        Me.Label127.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label127.UseCompatibleTextRendering = True
        '
        'Label293
        '
        Me.Label293.BackColor = System.Drawing.Color.Silver
        Me.Label293.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label293.Location = New System.Drawing.Point(647, 261)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(18, 47)
        Me.Label293.TabIndex = 596
        Me.Label293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label293.UseCompatibleTextRendering = True
        '
        'Label284
        '
        Me.Label284.BackColor = System.Drawing.Color.White
        Me.Label284.Location = New System.Drawing.Point(596, 285)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(48, 23)
        Me.Label284.TabIndex = 595
        Me.Label284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label284.UseCompatibleTextRendering = True
        '
        'Label279
        '
        Me.Label279.BackColor = System.Drawing.Color.White
        Me.Label279.Location = New System.Drawing.Point(545, 285)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(49, 23)
        Me.Label279.TabIndex = 594
        Me.Label279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label279.UseCompatibleTextRendering = True
        '
        'Label280
        '
        Me.Label280.BackColor = System.Drawing.Color.White
        Me.Label280.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label280.Location = New System.Drawing.Point(545, 261)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(100, 23)
        Me.Label280.TabIndex = 593
        Me.Label280.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label280.UseCompatibleTextRendering = True
        '
        'Label267
        '
        Me.Label267.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label267.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label267.Location = New System.Drawing.Point(512, 285)
        Me.Label267.Name = "Label267"
        Me.Label267.Size = New System.Drawing.Size(30, 23)
        Me.Label267.TabIndex = 592
        Me.Label267.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label267.UseCompatibleTextRendering = True
        '
        'Label268
        '
        Me.Label268.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label268.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label268.Location = New System.Drawing.Point(512, 261)
        Me.Label268.Name = "Label268"
        Me.Label268.Size = New System.Drawing.Size(30, 23)
        Me.Label268.TabIndex = 591
        Me.Label268.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label268.UseCompatibleTextRendering = True
        '
        'Label199
        '
        Me.Label199.BackColor = System.Drawing.Color.White
        Me.Label199.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label199.Location = New System.Drawing.Point(490, 293)
        Me.Label199.Name = "Label199"
        Me.Label199.Size = New System.Drawing.Size(20, 15)
        Me.Label199.TabIndex = 590
        Me.Label199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label199.UseCompatibleTextRendering = True
        '
        'Label200
        '
        Me.Label200.BackColor = System.Drawing.Color.White
        Me.Label200.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label200.Location = New System.Drawing.Point(468, 293)
        Me.Label200.Name = "Label200"
        Me.Label200.Size = New System.Drawing.Size(20, 15)
        Me.Label200.TabIndex = 589
        Me.Label200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label200.UseCompatibleTextRendering = True
        '
        'Label201
        '
        Me.Label201.BackColor = System.Drawing.Color.White
        Me.Label201.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label201.Location = New System.Drawing.Point(446, 293)
        Me.Label201.Name = "Label201"
        Me.Label201.Size = New System.Drawing.Size(20, 15)
        Me.Label201.TabIndex = 588
        Me.Label201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label201.UseCompatibleTextRendering = True
        '
        'Label202
        '
        Me.Label202.BackColor = System.Drawing.Color.White
        Me.Label202.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label202.Location = New System.Drawing.Point(424, 293)
        Me.Label202.Name = "Label202"
        Me.Label202.Size = New System.Drawing.Size(20, 15)
        Me.Label202.TabIndex = 587
        Me.Label202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label202.UseCompatibleTextRendering = True
        '
        'Label203
        '
        Me.Label203.BackColor = System.Drawing.Color.White
        Me.Label203.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label203.Location = New System.Drawing.Point(402, 293)
        Me.Label203.Name = "Label203"
        Me.Label203.Size = New System.Drawing.Size(20, 15)
        Me.Label203.TabIndex = 586
        Me.Label203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label203.UseCompatibleTextRendering = True
        '
        'Label204
        '
        Me.Label204.BackColor = System.Drawing.Color.White
        Me.Label204.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label204.Location = New System.Drawing.Point(380, 293)
        Me.Label204.Name = "Label204"
        Me.Label204.Size = New System.Drawing.Size(20, 15)
        Me.Label204.TabIndex = 585
        Me.Label204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label204.UseCompatibleTextRendering = True
        '
        'Label205
        '
        Me.Label205.BackColor = System.Drawing.Color.White
        Me.Label205.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label205.Location = New System.Drawing.Point(358, 293)
        Me.Label205.Name = "Label205"
        Me.Label205.Size = New System.Drawing.Size(20, 15)
        Me.Label205.TabIndex = 584
        Me.Label205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label205.UseCompatibleTextRendering = True
        '
        'Label206
        '
        Me.Label206.BackColor = System.Drawing.Color.White
        Me.Label206.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label206.Location = New System.Drawing.Point(336, 293)
        Me.Label206.Name = "Label206"
        Me.Label206.Size = New System.Drawing.Size(20, 15)
        Me.Label206.TabIndex = 583
        Me.Label206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label206.UseCompatibleTextRendering = True
        '
        'Label207
        '
        Me.Label207.BackColor = System.Drawing.Color.White
        Me.Label207.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label207.Location = New System.Drawing.Point(314, 293)
        Me.Label207.Name = "Label207"
        Me.Label207.Size = New System.Drawing.Size(20, 15)
        Me.Label207.TabIndex = 582
        Me.Label207.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label207.UseCompatibleTextRendering = True
        '
        'Label208
        '
        Me.Label208.BackColor = System.Drawing.Color.White
        Me.Label208.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label208.Location = New System.Drawing.Point(292, 293)
        Me.Label208.Name = "Label208"
        Me.Label208.Size = New System.Drawing.Size(20, 15)
        Me.Label208.TabIndex = 581
        Me.Label208.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label208.UseCompatibleTextRendering = True
        '
        'Label209
        '
        Me.Label209.BackColor = System.Drawing.Color.White
        Me.Label209.Location = New System.Drawing.Point(490, 277)
        Me.Label209.Name = "Label209"
        Me.Label209.Size = New System.Drawing.Size(20, 16)
        Me.Label209.TabIndex = 580
        Me.Label209.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label209.UseCompatibleTextRendering = True
        '
        'Label210
        '
        Me.Label210.BackColor = System.Drawing.Color.White
        Me.Label210.Location = New System.Drawing.Point(468, 277)
        Me.Label210.Name = "Label210"
        Me.Label210.Size = New System.Drawing.Size(20, 16)
        Me.Label210.TabIndex = 579
        Me.Label210.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label210.UseCompatibleTextRendering = True
        '
        'Label211
        '
        Me.Label211.BackColor = System.Drawing.Color.White
        Me.Label211.Location = New System.Drawing.Point(446, 277)
        Me.Label211.Name = "Label211"
        Me.Label211.Size = New System.Drawing.Size(20, 16)
        Me.Label211.TabIndex = 578
        Me.Label211.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label211.UseCompatibleTextRendering = True
        '
        'Label212
        '
        Me.Label212.BackColor = System.Drawing.Color.White
        Me.Label212.Location = New System.Drawing.Point(424, 277)
        Me.Label212.Name = "Label212"
        Me.Label212.Size = New System.Drawing.Size(20, 16)
        Me.Label212.TabIndex = 577
        Me.Label212.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label212.UseCompatibleTextRendering = True
        '
        'Label213
        '
        Me.Label213.BackColor = System.Drawing.Color.White
        Me.Label213.Location = New System.Drawing.Point(402, 277)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(20, 16)
        Me.Label213.TabIndex = 576
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label213.UseCompatibleTextRendering = True
        '
        'Label214
        '
        Me.Label214.BackColor = System.Drawing.Color.White
        Me.Label214.Location = New System.Drawing.Point(380, 277)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(20, 16)
        Me.Label214.TabIndex = 575
        Me.Label214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label214.UseCompatibleTextRendering = True
        '
        'Label215
        '
        Me.Label215.BackColor = System.Drawing.Color.White
        Me.Label215.Location = New System.Drawing.Point(358, 277)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(20, 16)
        Me.Label215.TabIndex = 574
        Me.Label215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label215.UseCompatibleTextRendering = True
        '
        'Label216
        '
        Me.Label216.BackColor = System.Drawing.Color.White
        Me.Label216.Location = New System.Drawing.Point(336, 277)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(20, 16)
        Me.Label216.TabIndex = 573
        Me.Label216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label216.UseCompatibleTextRendering = True
        '
        'Label217
        '
        Me.Label217.BackColor = System.Drawing.Color.White
        Me.Label217.Location = New System.Drawing.Point(314, 277)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(20, 16)
        Me.Label217.TabIndex = 572
        Me.Label217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label217.UseCompatibleTextRendering = True
        '
        'Label218
        '
        Me.Label218.BackColor = System.Drawing.Color.White
        Me.Label218.Location = New System.Drawing.Point(292, 277)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(20, 16)
        Me.Label218.TabIndex = 571
        Me.Label218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label218.UseCompatibleTextRendering = True
        '
        'Label219
        '
        Me.Label219.BackColor = System.Drawing.Color.White
        Me.Label219.Location = New System.Drawing.Point(490, 261)
        Me.Label219.Name = "Label219"
        Me.Label219.Size = New System.Drawing.Size(20, 16)
        Me.Label219.TabIndex = 570
        Me.Label219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label219.UseCompatibleTextRendering = True
        '
        'Label220
        '
        Me.Label220.BackColor = System.Drawing.Color.White
        Me.Label220.Location = New System.Drawing.Point(468, 261)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(20, 16)
        Me.Label220.TabIndex = 569
        Me.Label220.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label220.UseCompatibleTextRendering = True
        '
        'Label221
        '
        Me.Label221.BackColor = System.Drawing.Color.White
        Me.Label221.Location = New System.Drawing.Point(446, 261)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(20, 16)
        Me.Label221.TabIndex = 568
        Me.Label221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label221.UseCompatibleTextRendering = True
        '
        'Label222
        '
        Me.Label222.BackColor = System.Drawing.Color.White
        Me.Label222.Location = New System.Drawing.Point(424, 261)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(20, 16)
        Me.Label222.TabIndex = 567
        Me.Label222.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label222.UseCompatibleTextRendering = True
        '
        'Label223
        '
        Me.Label223.BackColor = System.Drawing.Color.White
        Me.Label223.Location = New System.Drawing.Point(402, 261)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(20, 16)
        Me.Label223.TabIndex = 566
        Me.Label223.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label223.UseCompatibleTextRendering = True
        '
        'Label224
        '
        Me.Label224.BackColor = System.Drawing.Color.White
        Me.Label224.Location = New System.Drawing.Point(380, 261)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(20, 16)
        Me.Label224.TabIndex = 565
        Me.Label224.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label224.UseCompatibleTextRendering = True
        '
        'Label225
        '
        Me.Label225.BackColor = System.Drawing.Color.White
        Me.Label225.Location = New System.Drawing.Point(358, 261)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(20, 16)
        Me.Label225.TabIndex = 564
        Me.Label225.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label225.UseCompatibleTextRendering = True
        '
        'Label226
        '
        Me.Label226.BackColor = System.Drawing.Color.White
        Me.Label226.Location = New System.Drawing.Point(336, 261)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(20, 16)
        Me.Label226.TabIndex = 563
        Me.Label226.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label226.UseCompatibleTextRendering = True
        '
        'Label227
        '
        Me.Label227.BackColor = System.Drawing.Color.White
        Me.Label227.Location = New System.Drawing.Point(314, 261)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(20, 16)
        Me.Label227.TabIndex = 562
        Me.Label227.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label227.UseCompatibleTextRendering = True
        '
        'Label228
        '
        Me.Label228.BackColor = System.Drawing.Color.White
        Me.Label228.Location = New System.Drawing.Point(292, 261)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(20, 16)
        Me.Label228.TabIndex = 561
        Me.Label228.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label228.UseCompatibleTextRendering = True
        '
        'Label128
        '
        Me.Label128.BackColor = System.Drawing.Color.White
        Me.Label128.Location = New System.Drawing.Point(264, 285)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(25, 23)
        Me.Label128.TabIndex = 560
        Me.Label128.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label128.UseCompatibleTextRendering = True
        '
        'Label129
        '
        Me.Label129.BackColor = System.Drawing.Color.White
        Me.Label129.Location = New System.Drawing.Point(237, 285)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(25, 23)
        Me.Label129.TabIndex = 559
        Me.Label129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label129.UseCompatibleTextRendering = True
        '
        'Label130
        '
        Me.Label130.BackColor = System.Drawing.Color.White
        Me.Label130.Location = New System.Drawing.Point(210, 285)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(25, 23)
        Me.Label130.TabIndex = 558
        Me.Label130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label130.UseCompatibleTextRendering = True
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label131.Location = New System.Drawing.Point(264, 261)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(25, 23)
        Me.Label131.TabIndex = 557
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label131.UseCompatibleTextRendering = True
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label132.Location = New System.Drawing.Point(237, 261)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(25, 23)
        Me.Label132.TabIndex = 556
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label132.UseCompatibleTextRendering = True
        '
        'Label133
        '
        Me.Label133.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label133.Location = New System.Drawing.Point(210, 261)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(25, 23)
        Me.Label133.TabIndex = 555
        Me.Label133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label133.UseCompatibleTextRendering = True
        '
        'Label134
        '
        Me.Label134.BackColor = System.Drawing.Color.White
        Me.Label134.Location = New System.Drawing.Point(54, 285)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(100, 23)
        Me.Label134.TabIndex = 554
        Me.Label134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label134.UseCompatibleTextRendering = True
        '
        'Label135
        '
        Me.Label135.BackColor = System.Drawing.Color.White
        Me.Label135.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label135.Location = New System.Drawing.Point(73, 261)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(81, 23)
        Me.Label135.TabIndex = 553
        Me.Label135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label135.UseCompatibleTextRendering = True
        '
        'Label136
        '
        Me.Label136.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label136.Location = New System.Drawing.Point(156, 293)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(50, 15)
        Me.Label136.TabIndex = 552
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label136.UseCompatibleTextRendering = True
        '
        'Label137
        '
        Me.Label137.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label137.Location = New System.Drawing.Point(156, 277)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(50, 15)
        Me.Label137.TabIndex = 551
        Me.Label137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label137.UseCompatibleTextRendering = True
        '
        'Label138
        '
        Me.Label138.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label138.Location = New System.Drawing.Point(156, 261)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(50, 15)
        Me.Label138.TabIndex = 550
        Me.Label138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label138.UseCompatibleTextRendering = True
        '
        'Label139
        '
        Me.Label139.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label139.Location = New System.Drawing.Point(32, 261)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(20, 47)
        Me.Label139.TabIndex = 549
        Me.Label139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label139.UseCompatibleTextRendering = True
        '
        'Label292
        '
        Me.Label292.BackColor = System.Drawing.Color.Silver
        Me.Label292.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label292.Location = New System.Drawing.Point(647, 211)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(18, 47)
        Me.Label292.TabIndex = 548
        Me.Label292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label292.UseCompatibleTextRendering = True
        '
        'Label285
        '
        Me.Label285.BackColor = System.Drawing.Color.White
        Me.Label285.Location = New System.Drawing.Point(596, 235)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(48, 23)
        Me.Label285.TabIndex = 547
        Me.Label285.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label285.UseCompatibleTextRendering = True
        '
        'Label277
        '
        Me.Label277.BackColor = System.Drawing.Color.White
        Me.Label277.Location = New System.Drawing.Point(545, 235)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(49, 23)
        Me.Label277.TabIndex = 546
        Me.Label277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label277.UseCompatibleTextRendering = True
        '
        'Label278
        '
        Me.Label278.BackColor = System.Drawing.Color.White
        Me.Label278.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label278.Location = New System.Drawing.Point(545, 211)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(100, 23)
        Me.Label278.TabIndex = 545
        Me.Label278.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label278.UseCompatibleTextRendering = True
        '
        'Label265
        '
        Me.Label265.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label265.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label265.Location = New System.Drawing.Point(512, 235)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(30, 23)
        Me.Label265.TabIndex = 544
        Me.Label265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label265.UseCompatibleTextRendering = True
        '
        'Label266
        '
        Me.Label266.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label266.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label266.Location = New System.Drawing.Point(512, 211)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(30, 23)
        Me.Label266.TabIndex = 543
        Me.Label266.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label266.UseCompatibleTextRendering = True
        '
        'Label169
        '
        Me.Label169.BackColor = System.Drawing.Color.White
        Me.Label169.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label169.Location = New System.Drawing.Point(490, 243)
        Me.Label169.Name = "Label169"
        Me.Label169.Size = New System.Drawing.Size(20, 15)
        Me.Label169.TabIndex = 542
        Me.Label169.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label169.UseCompatibleTextRendering = True
        '
        'Label170
        '
        Me.Label170.BackColor = System.Drawing.Color.White
        Me.Label170.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label170.Location = New System.Drawing.Point(468, 243)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(20, 15)
        Me.Label170.TabIndex = 541
        Me.Label170.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label170.UseCompatibleTextRendering = True
        '
        'Label171
        '
        Me.Label171.BackColor = System.Drawing.Color.White
        Me.Label171.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label171.Location = New System.Drawing.Point(446, 243)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(20, 15)
        Me.Label171.TabIndex = 540
        Me.Label171.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label171.UseCompatibleTextRendering = True
        '
        'Label172
        '
        Me.Label172.BackColor = System.Drawing.Color.White
        Me.Label172.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label172.Location = New System.Drawing.Point(424, 243)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(20, 15)
        Me.Label172.TabIndex = 539
        Me.Label172.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label172.UseCompatibleTextRendering = True
        '
        'Label173
        '
        Me.Label173.BackColor = System.Drawing.Color.White
        Me.Label173.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label173.Location = New System.Drawing.Point(402, 243)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(20, 15)
        Me.Label173.TabIndex = 538
        Me.Label173.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label173.UseCompatibleTextRendering = True
        '
        'Label174
        '
        Me.Label174.BackColor = System.Drawing.Color.White
        Me.Label174.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label174.Location = New System.Drawing.Point(380, 243)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(20, 15)
        Me.Label174.TabIndex = 537
        Me.Label174.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label174.UseCompatibleTextRendering = True
        '
        'Label175
        '
        Me.Label175.BackColor = System.Drawing.Color.White
        Me.Label175.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label175.Location = New System.Drawing.Point(358, 243)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(20, 15)
        Me.Label175.TabIndex = 536
        Me.Label175.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label175.UseCompatibleTextRendering = True
        '
        'Label176
        '
        Me.Label176.BackColor = System.Drawing.Color.White
        Me.Label176.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label176.Location = New System.Drawing.Point(336, 243)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(20, 15)
        Me.Label176.TabIndex = 535
        Me.Label176.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label176.UseCompatibleTextRendering = True
        '
        'Label177
        '
        Me.Label177.BackColor = System.Drawing.Color.White
        Me.Label177.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label177.Location = New System.Drawing.Point(314, 243)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(20, 15)
        Me.Label177.TabIndex = 534
        Me.Label177.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label177.UseCompatibleTextRendering = True
        '
        'Label178
        '
        Me.Label178.BackColor = System.Drawing.Color.White
        Me.Label178.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label178.Location = New System.Drawing.Point(292, 243)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(20, 15)
        Me.Label178.TabIndex = 533
        Me.Label178.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label178.UseCompatibleTextRendering = True
        '
        'Label179
        '
        Me.Label179.BackColor = System.Drawing.Color.White
        Me.Label179.Location = New System.Drawing.Point(490, 227)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(20, 16)
        Me.Label179.TabIndex = 532
        Me.Label179.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label179.UseCompatibleTextRendering = True
        '
        'Label180
        '
        Me.Label180.BackColor = System.Drawing.Color.White
        Me.Label180.Location = New System.Drawing.Point(468, 227)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(20, 16)
        Me.Label180.TabIndex = 531
        Me.Label180.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label180.UseCompatibleTextRendering = True
        '
        'Label181
        '
        Me.Label181.BackColor = System.Drawing.Color.White
        Me.Label181.Location = New System.Drawing.Point(446, 227)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(20, 16)
        Me.Label181.TabIndex = 530
        Me.Label181.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label181.UseCompatibleTextRendering = True
        '
        'Label182
        '
        Me.Label182.BackColor = System.Drawing.Color.White
    End Sub

End Class
