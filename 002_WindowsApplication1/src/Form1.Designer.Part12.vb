Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        Me.Label347.Location = New System.Drawing.Point(237, 135)
        Me.Label347.Name = "Label347"
        Me.Label347.Size = New System.Drawing.Size(25, 23)
        Me.Label347.TabIndex = 414
        Me.Label347.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label347.UseCompatibleTextRendering = True
        '
        'Label348
        '
        Me.Label348.BackColor = System.Drawing.Color.White
        Me.Label348.Location = New System.Drawing.Point(210, 135)
        Me.Label348.Name = "Label348"
        Me.Label348.Size = New System.Drawing.Size(25, 23)
        Me.Label348.TabIndex = 413
        Me.Label348.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label348.UseCompatibleTextRendering = True
        '
        'Label349
        '
        Me.Label349.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label349.Location = New System.Drawing.Point(264, 111)
        Me.Label349.Name = "Label349"
        Me.Label349.Size = New System.Drawing.Size(25, 23)
        Me.Label349.TabIndex = 412
        Me.Label349.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label349.UseCompatibleTextRendering = True
        '
        'Label350
        '
        Me.Label350.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label350.Location = New System.Drawing.Point(237, 111)
        Me.Label350.Name = "Label350"
        Me.Label350.Size = New System.Drawing.Size(25, 23)
        Me.Label350.TabIndex = 411
        Me.Label350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label350.UseCompatibleTextRendering = True
        '
        'Label351
        '
        Me.Label351.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label351.Location = New System.Drawing.Point(210, 111)
        Me.Label351.Name = "Label351"
        Me.Label351.Size = New System.Drawing.Size(25, 23)
        Me.Label351.TabIndex = 410
        Me.Label351.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label351.UseCompatibleTextRendering = True
        '
        'Label352
        '
        Me.Label352.BackColor = System.Drawing.Color.White
        Me.Label352.Location = New System.Drawing.Point(54, 135)
        Me.Label352.Name = "Label352"
        Me.Label352.Size = New System.Drawing.Size(100, 23)
        Me.Label352.TabIndex = 409
        Me.Label352.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label352.UseCompatibleTextRendering = True
        '
        'Label353
        '
        Me.Label353.BackColor = System.Drawing.Color.White
        Me.Label353.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label353.Location = New System.Drawing.Point(73, 111)
        Me.Label353.Name = "Label353"
        Me.Label353.Size = New System.Drawing.Size(81, 23)
        Me.Label353.TabIndex = 408
        Me.Label353.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label353.UseCompatibleTextRendering = True
        '
        'Label354
        '
        Me.Label354.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label354.Location = New System.Drawing.Point(156, 143)
        Me.Label354.Name = "Label354"
        Me.Label354.Size = New System.Drawing.Size(50, 15)
        Me.Label354.TabIndex = 407
        Me.Label354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label354.UseCompatibleTextRendering = True
        '
        'Label355
        '
        Me.Label355.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label355.Location = New System.Drawing.Point(156, 127)
        Me.Label355.Name = "Label355"
        Me.Label355.Size = New System.Drawing.Size(50, 15)
        Me.Label355.TabIndex = 405
        Me.Label355.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label355.UseCompatibleTextRendering = True
        '
        'Label356
        '
        Me.Label356.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label356.Location = New System.Drawing.Point(156, 111)
        Me.Label356.Name = "Label356"
        Me.Label356.Size = New System.Drawing.Size(50, 15)
        Me.Label356.TabIndex = 406
        Me.Label356.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label356.UseCompatibleTextRendering = True
        '
        'Label357
        '
        Me.Label357.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label357.Location = New System.Drawing.Point(32, 111)
        Me.Label357.Name = "Label357"
        Me.Label357.Size = New System.Drawing.Size(20, 47)
        Me.Label357.TabIndex = 404
        Me.Label357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label357.UseCompatibleTextRendering = True
        '
        'Label358
        '
        Me.Label358.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label358.ForeColor = System.Drawing.Color.Black
        Me.Label358.Location = New System.Drawing.Point(596, 30)
        Me.Label358.Name = "Label358"
        Me.Label358.Size = New System.Drawing.Size(48, 26)
        Me.Label358.TabIndex = 403
        Me.Label358.Text = "最高　　タイム"
        Me.Label358.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label358.UseCompatibleTextRendering = True
        '
        'Label359
        '
        Me.Label359.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label359.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label359.ForeColor = System.Drawing.Color.Black
        Me.Label359.Location = New System.Drawing.Point(545, 30)
        Me.Label359.Name = "Label359"
        Me.Label359.Size = New System.Drawing.Size(49, 26)
        Me.Label359.TabIndex = 402
        Me.Label359.Text = "平均展示"
        Me.Label359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label359.UseCompatibleTextRendering = True
        '
        'Label360
        '
        Me.Label360.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label360.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Label360.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label360.ForeColor = System.Drawing.Color.Black
        Me.Label360.Location = New System.Drawing.Point(545, 2)
        Me.Label360.Name = "Label360"
        Me.Label360.Size = New System.Drawing.Size(100, 26)
        Me.Label360.TabIndex = 401
        Me.Label360.Text = "今節成績"
        Me.Label360.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label360.UseCompatibleTextRendering = True
        '
        'Label361
        '
        Me.Label361.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label361.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label361.ForeColor = System.Drawing.Color.Black
        Me.Label361.Location = New System.Drawing.Point(512, 30)
        Me.Label361.Name = "Label361"
        Me.Label361.Size = New System.Drawing.Size(30, 26)
        Me.Label361.TabIndex = 400
        Me.Label361.Text = "舟"
        Me.Label361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label361.UseCompatibleTextRendering = True
        '
        'Label362
        '
        Me.Label362.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label362.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label362.ForeColor = System.Drawing.Color.Black
        Me.Label362.Location = New System.Drawing.Point(512, 2)
        Me.Label362.Name = "Label362"
        Me.Label362.Size = New System.Drawing.Size(30, 26)
        Me.Label362.TabIndex = 399
        Me.Label362.Text = "モーター"
        Me.Label362.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label362.UseCompatibleTextRendering = True
        '
        'Label363
        '
        Me.Label363.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label363.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label363.ForeColor = System.Drawing.Color.Black
        Me.Label363.Location = New System.Drawing.Point(292, 38)
        Me.Label363.Name = "Label363"
        Me.Label363.Size = New System.Drawing.Size(220, 17)
        Me.Label363.TabIndex = 398
        Me.Label363.Text = "スタートタイミング"
        Me.Label363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label363.UseCompatibleTextRendering = True
        '
        'Label364
        '
        Me.Label364.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label364.Location = New System.Drawing.Point(292, 20)
        Me.Label364.Name = "Label364"
        Me.Label364.Size = New System.Drawing.Size(220, 17)
        Me.Label364.TabIndex = 397
        Me.Label364.Text = "スタート順位"
        Me.Label364.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label364.UseCompatibleTextRendering = True
        '
        'Label365
        '
        Me.Label365.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label365.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label365.ForeColor = System.Drawing.Color.Black
        Me.Label365.Location = New System.Drawing.Point(292, 2)
        Me.Label365.Name = "Label365"
        Me.Label365.Size = New System.Drawing.Size(220, 17)
        Me.Label365.TabIndex = 396
        Me.Label365.Text = "スタートコース"
        Me.Label365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label365.UseCompatibleTextRendering = True
        '
        'Label366
        '
        Me.Label366.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label366.ForeColor = System.Drawing.Color.Black
        Me.Label366.Location = New System.Drawing.Point(210, 30)
        Me.Label366.Name = "Label366"
        Me.Label366.Size = New System.Drawing.Size(79, 26)
        Me.Label366.TabIndex = 395
        Me.Label366.Text = "1・2・3着回数"
        Me.Label366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label366.UseCompatibleTextRendering = True
        '
        'Label367
        '
        Me.Label367.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label367.ForeColor = System.Drawing.Color.Black
        Me.Label367.Location = New System.Drawing.Point(210, 2)
        Me.Label367.Name = "Label367"
        Me.Label367.Size = New System.Drawing.Size(80, 26)
        Me.Label367.TabIndex = 394
        Me.Label367.Text = "1・2・3着％" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label367.UseCompatibleTextRendering = True
        '
        'Label368
        '
        Me.Label368.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label368.ForeColor = System.Drawing.Color.Black
        Me.Label368.Location = New System.Drawing.Point(54, 30)
        Me.Label368.Name = "Label368"
        Me.Label368.Size = New System.Drawing.Size(100, 26)
        Me.Label368.TabIndex = 393
        Me.Label368.Text = "年齢・出身・体重"
        Me.Label368.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label368.UseCompatibleTextRendering = True
        '
        'Label369
        '
        Me.Label369.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label369.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label369.ForeColor = System.Drawing.Color.Black
        Me.Label369.Location = New System.Drawing.Point(54, 2)
        Me.Label369.Name = "Label369"
        Me.Label369.Size = New System.Drawing.Size(100, 26)
        Me.Label369.TabIndex = 392
        Me.Label369.Text = "選手名"
        Me.Label369.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label369.UseCompatibleTextRendering = True
        '
        'Label370
        '
        Me.Label370.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label370.ForeColor = System.Drawing.Color.Black
        Me.Label370.Location = New System.Drawing.Point(156, 38)
        Me.Label370.Name = "Label370"
        Me.Label370.Size = New System.Drawing.Size(50, 16)
        Me.Label370.TabIndex = 391
        Me.Label370.Text = "最勝率"
        Me.Label370.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label370.UseCompatibleTextRendering = True
        '
        'Label371
        '
        Me.Label371.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label371.ForeColor = System.Drawing.Color.Black
        Me.Label371.Location = New System.Drawing.Point(156, 20)
        Me.Label371.Name = "Label371"
        Me.Label371.Size = New System.Drawing.Size(50, 16)
        Me.Label371.TabIndex = 390
        Me.Label371.Text = "当勝率"
        Me.Label371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label371.UseCompatibleTextRendering = True
        '
        'Label372
        '
        Me.Label372.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label372.ForeColor = System.Drawing.Color.Black
        Me.Label372.Location = New System.Drawing.Point(156, 2)
        Me.Label372.Name = "Label372"
        Me.Label372.Size = New System.Drawing.Size(50, 16)
        Me.Label372.TabIndex = 389
        Me.Label372.Text = "全勝率"
        Me.Label372.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label372.UseCompatibleTextRendering = True
        '
        'Label374
        '
        Me.Label374.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label374.ForeColor = System.Drawing.Color.Black
        Me.Label374.Location = New System.Drawing.Point(5, 2)
        Me.Label374.Name = "Label374"
        Me.Label374.Size = New System.Drawing.Size(48, 54)
        Me.Label374.TabIndex = 387
        Me.Label374.Text = "枠番"
        Me.Label374.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label374.UseCompatibleTextRendering = True
        '
        'Label375
        '
        Me.Label375.BackColor = System.Drawing.Color.Silver
        Me.Label375.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label375.Location = New System.Drawing.Point(647, 61)
        Me.Label375.Name = "Label375"
        Me.Label375.Size = New System.Drawing.Size(18, 47)
        Me.Label375.TabIndex = 386
        Me.Label375.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label375.UseCompatibleTextRendering = True
        '
        'Label376
        '
        Me.Label376.BackColor = System.Drawing.Color.White
        Me.Label376.Location = New System.Drawing.Point(596, 85)
        Me.Label376.Name = "Label376"
        Me.Label376.Size = New System.Drawing.Size(48, 23)
        Me.Label376.TabIndex = 385
        Me.Label376.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label376.UseCompatibleTextRendering = True
        '
        'Label377
        '
        Me.Label377.BackColor = System.Drawing.Color.White
        Me.Label377.Location = New System.Drawing.Point(545, 85)
        Me.Label377.Name = "Label377"
        Me.Label377.Size = New System.Drawing.Size(49, 23)
        Me.Label377.TabIndex = 384
        Me.Label377.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label377.UseCompatibleTextRendering = True
        '
        'Label378
        '
        Me.Label378.BackColor = System.Drawing.Color.White
        Me.Label378.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label378.Location = New System.Drawing.Point(545, 61)
        Me.Label378.Name = "Label378"
        Me.Label378.Size = New System.Drawing.Size(100, 23)
        Me.Label378.TabIndex = 383
        Me.Label378.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Label378.UseCompatibleTextRendering = True
        '
        'Label379
        '
        Me.Label379.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label379.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label379.Location = New System.Drawing.Point(512, 85)
        Me.Label379.Name = "Label379"
        Me.Label379.Size = New System.Drawing.Size(30, 23)
        Me.Label379.TabIndex = 382
        Me.Label379.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label379.UseCompatibleTextRendering = True
        '
        'Label381
        '
        Me.Label381.BackColor = System.Drawing.Color.White
        Me.Label381.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label381.Location = New System.Drawing.Point(490, 93)
        Me.Label381.Name = "Label381"
        Me.Label381.Size = New System.Drawing.Size(20, 15)
        Me.Label381.TabIndex = 380
        Me.Label381.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label381.UseCompatibleTextRendering = True
        '
        'Label382
        '
        Me.Label382.BackColor = System.Drawing.Color.White
        Me.Label382.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label382.Location = New System.Drawing.Point(468, 93)
        Me.Label382.Name = "Label382"
        Me.Label382.Size = New System.Drawing.Size(20, 15)
        Me.Label382.TabIndex = 379
        Me.Label382.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label382.UseCompatibleTextRendering = True
        '
        'Label383
        '
        Me.Label383.BackColor = System.Drawing.Color.White
        Me.Label383.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label383.Location = New System.Drawing.Point(446, 93)
        Me.Label383.Name = "Label383"
        Me.Label383.Size = New System.Drawing.Size(20, 15)
        Me.Label383.TabIndex = 378
        Me.Label383.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label383.UseCompatibleTextRendering = True
        '
        'Label384
        '
        Me.Label384.BackColor = System.Drawing.Color.White
        Me.Label384.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label384.Location = New System.Drawing.Point(424, 93)
        Me.Label384.Name = "Label384"
        Me.Label384.Size = New System.Drawing.Size(20, 15)
        Me.Label384.TabIndex = 377
        Me.Label384.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label384.UseCompatibleTextRendering = True
        '
        'Label385
        '
        Me.Label385.BackColor = System.Drawing.Color.White
        Me.Label385.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label385.Location = New System.Drawing.Point(402, 93)
        Me.Label385.Name = "Label385"
        Me.Label385.Size = New System.Drawing.Size(20, 15)
        Me.Label385.TabIndex = 376
        Me.Label385.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label385.UseCompatibleTextRendering = True
        '
        'Label386
        '
        Me.Label386.BackColor = System.Drawing.Color.White
        Me.Label386.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label386.Location = New System.Drawing.Point(380, 93)
        Me.Label386.Name = "Label386"
        Me.Label386.Size = New System.Drawing.Size(20, 15)
        Me.Label386.TabIndex = 375
        Me.Label386.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label386.UseCompatibleTextRendering = True
        '
        'Label388
        '
        Me.Label388.BackColor = System.Drawing.Color.White
        Me.Label388.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label388.Location = New System.Drawing.Point(358, 93)
        Me.Label388.Name = "Label388"
        Me.Label388.Size = New System.Drawing.Size(20, 15)
        Me.Label388.TabIndex = 374
        Me.Label388.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label388.UseCompatibleTextRendering = True
        '
        'Label389
        '
        Me.Label389.BackColor = System.Drawing.Color.White
        Me.Label389.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label389.Location = New System.Drawing.Point(336, 93)
        Me.Label389.Name = "Label389"
        Me.Label389.Size = New System.Drawing.Size(20, 15)
        Me.Label389.TabIndex = 373
        Me.Label389.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label389.UseCompatibleTextRendering = True
        '
        'Label390
        '
        Me.Label390.BackColor = System.Drawing.Color.White
        Me.Label390.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label390.Location = New System.Drawing.Point(314, 93)
        Me.Label390.Name = "Label390"
        Me.Label390.Size = New System.Drawing.Size(20, 15)
        Me.Label390.TabIndex = 372
        Me.Label390.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label390.UseCompatibleTextRendering = True
        '
        'Label391
        '
        Me.Label391.BackColor = System.Drawing.Color.White
        Me.Label391.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label391.Location = New System.Drawing.Point(292, 93)
        Me.Label391.Name = "Label391"
        Me.Label391.Size = New System.Drawing.Size(20, 15)
        Me.Label391.TabIndex = 371
        Me.Label391.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label391.UseCompatibleTextRendering = True
        '
        'Label392
        '
        Me.Label392.BackColor = System.Drawing.Color.White
        Me.Label392.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label392.Location = New System.Drawing.Point(490, 77)
        Me.Label392.Name = "Label392"
        Me.Label392.Size = New System.Drawing.Size(20, 16)
        Me.Label392.TabIndex = 370
        Me.Label392.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label392.UseCompatibleTextRendering = True
        '
        'Label393
        '
        Me.Label393.BackColor = System.Drawing.Color.White
        Me.Label393.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label393.Location = New System.Drawing.Point(468, 77)
        Me.Label393.Name = "Label393"
        Me.Label393.Size = New System.Drawing.Size(20, 16)
        Me.Label393.TabIndex = 369
        Me.Label393.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label393.UseCompatibleTextRendering = True
        '
        'Label394
        '
        Me.Label394.BackColor = System.Drawing.Color.White
        Me.Label394.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label394.Location = New System.Drawing.Point(446, 77)
        Me.Label394.Name = "Label394"
        Me.Label394.Size = New System.Drawing.Size(20, 16)
        Me.Label394.TabIndex = 368
        Me.Label394.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label394.UseCompatibleTextRendering = True
        '
        'Label395
        '
        Me.Label395.BackColor = System.Drawing.Color.White
        Me.Label395.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label395.Location = New System.Drawing.Point(424, 77)
        Me.Label395.Name = "Label395"
        Me.Label395.Size = New System.Drawing.Size(20, 16)
        Me.Label395.TabIndex = 367
        Me.Label395.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label395.UseCompatibleTextRendering = True
        '
        'Label396
        '
        Me.Label396.BackColor = System.Drawing.Color.White
        Me.Label396.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label396.Location = New System.Drawing.Point(402, 77)
        Me.Label396.Name = "Label396"
        Me.Label396.Size = New System.Drawing.Size(20, 16)
        Me.Label396.TabIndex = 366
        Me.Label396.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label396.UseCompatibleTextRendering = True
        '
        'Label397
        '
        Me.Label397.BackColor = System.Drawing.Color.White
        Me.Label397.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label397.Location = New System.Drawing.Point(380, 77)
        Me.Label397.Name = "Label397"
        Me.Label397.Size = New System.Drawing.Size(20, 16)
        Me.Label397.TabIndex = 365
        Me.Label397.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label397.UseCompatibleTextRendering = True
        '
        'Label398
        '
        Me.Label398.BackColor = System.Drawing.Color.White
        Me.Label398.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label398.Location = New System.Drawing.Point(358, 77)
        Me.Label398.Name = "Label398"
        Me.Label398.Size = New System.Drawing.Size(20, 16)
        Me.Label398.TabIndex = 364
        Me.Label398.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label398.UseCompatibleTextRendering = True
        '
        'Label399
        '
        Me.Label399.BackColor = System.Drawing.Color.White
        Me.Label399.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label399.Location = New System.Drawing.Point(336, 77)
        Me.Label399.Name = "Label399"
        Me.Label399.Size = New System.Drawing.Size(20, 16)
        Me.Label399.TabIndex = 363
        Me.Label399.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label399.UseCompatibleTextRendering = True
        '
        'Label400
        '
        Me.Label400.BackColor = System.Drawing.Color.White
        Me.Label400.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label400.Location = New System.Drawing.Point(314, 77)
        Me.Label400.Name = "Label400"
        Me.Label400.Size = New System.Drawing.Size(20, 17)
        Me.Label400.TabIndex = 362
        Me.Label400.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label400.UseCompatibleTextRendering = True
        '
        'Label401
        '
        Me.Label401.BackColor = System.Drawing.Color.White
        Me.Label401.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label401.Location = New System.Drawing.Point(292, 77)
        Me.Label401.Name = "Label401"
        Me.Label401.Size = New System.Drawing.Size(20, 17)
        Me.Label401.TabIndex = 361
        Me.Label401.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label401.UseCompatibleTextRendering = True
        '
        'Label402
        '
        Me.Label402.BackColor = System.Drawing.Color.White
        Me.Label402.Location = New System.Drawing.Point(490, 61)
        Me.Label402.Name = "Label402"
        Me.Label402.Size = New System.Drawing.Size(20, 16)
        Me.Label402.TabIndex = 360
        Me.Label402.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label402.UseCompatibleTextRendering = True
        '
        'Label403
        '
        Me.Label403.BackColor = System.Drawing.Color.White
        Me.Label403.Location = New System.Drawing.Point(468, 61)
        Me.Label403.Name = "Label403"
        Me.Label403.Size = New System.Drawing.Size(20, 16)
        Me.Label403.TabIndex = 359
        Me.Label403.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label403.UseCompatibleTextRendering = True
        '
        'Label404
        '
        Me.Label404.BackColor = System.Drawing.Color.White
        Me.Label404.Location = New System.Drawing.Point(446, 61)
        Me.Label404.Name = "Label404"
        Me.Label404.Size = New System.Drawing.Size(20, 16)
        Me.Label404.TabIndex = 358
        Me.Label404.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label404.UseCompatibleTextRendering = True
        '
        'Label405
        '
        Me.Label405.BackColor = System.Drawing.Color.White
        Me.Label405.Location = New System.Drawing.Point(424, 61)
        Me.Label405.Name = "Label405"
        Me.Label405.Size = New System.Drawing.Size(20, 16)
        Me.Label405.TabIndex = 357
        Me.Label405.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label405.UseCompatibleTextRendering = True
        '
        'Label406
        '
        Me.Label406.BackColor = System.Drawing.Color.White
        Me.Label406.Location = New System.Drawing.Point(402, 61)
        Me.Label406.Name = "Label406"
        Me.Label406.Size = New System.Drawing.Size(20, 16)
        Me.Label406.TabIndex = 356
        Me.Label406.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label406.UseCompatibleTextRendering = True
        '
        'Label407
        '
        Me.Label407.BackColor = System.Drawing.Color.White
        Me.Label407.Location = New System.Drawing.Point(380, 61)
        Me.Label407.Name = "Label407"
        Me.Label407.Size = New System.Drawing.Size(20, 16)
        Me.Label407.TabIndex = 355
        Me.Label407.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label407.UseCompatibleTextRendering = True
        '
        'Label408
        '
        Me.Label408.BackColor = System.Drawing.Color.White
        Me.Label408.Location = New System.Drawing.Point(358, 61)
        Me.Label408.Name = "Label408"
        Me.Label408.Size = New System.Drawing.Size(20, 16)
        Me.Label408.TabIndex = 354
        Me.Label408.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label408.UseCompatibleTextRendering = True
        '
        'Label409
        '
        Me.Label409.BackColor = System.Drawing.Color.White
        Me.Label409.Location = New System.Drawing.Point(336, 61)
        Me.Label409.Name = "Label409"
        Me.Label409.Size = New System.Drawing.Size(20, 16)
        Me.Label409.TabIndex = 353
        Me.Label409.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label409.UseCompatibleTextRendering = True
        '
        'Label410
        '
        Me.Label410.BackColor = System.Drawing.Color.White
        Me.Label410.Location = New System.Drawing.Point(314, 61)
        Me.Label410.Name = "Label410"
        Me.Label410.Size = New System.Drawing.Size(20, 16)
        Me.Label410.TabIndex = 352
        Me.Label410.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label410.UseCompatibleTextRendering = True
        '
        'Label411
        '
        Me.Label411.BackColor = System.Drawing.Color.White
        Me.Label411.Location = New System.Drawing.Point(292, 61)
        Me.Label411.Name = "Label411"
        Me.Label411.Size = New System.Drawing.Size(20, 17)
        Me.Label411.TabIndex = 351
        Me.Label411.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label411.UseCompatibleTextRendering = True
        '
        'Label412
        '
        Me.Label412.BackColor = System.Drawing.Color.White
        Me.Label412.Location = New System.Drawing.Point(264, 85)
        Me.Label412.Name = "Label412"
        Me.Label412.Size = New System.Drawing.Size(25, 23)
        Me.Label412.TabIndex = 350
        Me.Label412.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label412.UseCompatibleTextRendering = True
        '
        'Label413
        '
        Me.Label413.BackColor = System.Drawing.Color.White
        Me.Label413.Location = New System.Drawing.Point(237, 85)
        Me.Label413.Name = "Label413"
        Me.Label413.Size = New System.Drawing.Size(25, 23)
        Me.Label413.TabIndex = 349
        Me.Label413.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label413.UseCompatibleTextRendering = True
        '
        'Label414
        '
        Me.Label414.BackColor = System.Drawing.Color.White
        Me.Label414.Location = New System.Drawing.Point(210, 85)
        Me.Label414.Name = "Label414"
        Me.Label414.Size = New System.Drawing.Size(25, 23)
        Me.Label414.TabIndex = 348
        Me.Label414.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label414.UseCompatibleTextRendering = True
        '
        'Label415
        '
        Me.Label415.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label415.Location = New System.Drawing.Point(264, 61)
        Me.Label415.Name = "Label415"
        Me.Label415.Size = New System.Drawing.Size(25, 23)
        Me.Label415.TabIndex = 347
        Me.Label415.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label415.UseCompatibleTextRendering = True
        '
        'Label416
        '
        Me.Label416.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label416.Location = New System.Drawing.Point(237, 61)
        Me.Label416.Name = "Label416"
        Me.Label416.Size = New System.Drawing.Size(25, 23)
        Me.Label416.TabIndex = 346
        Me.Label416.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label416.UseCompatibleTextRendering = True
        '
        'Label417
        '
        Me.Label417.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label417.Location = New System.Drawing.Point(210, 61)
        Me.Label417.Name = "Label417"
        Me.Label417.Size = New System.Drawing.Size(25, 23)
        Me.Label417.TabIndex = 345
        Me.Label417.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label417.UseCompatibleTextRendering = True
        '
        'Label418
        '
        Me.Label418.BackColor = System.Drawing.Color.White
        Me.Label418.Location = New System.Drawing.Point(54, 85)
        Me.Label418.Name = "Label418"
        Me.Label418.Size = New System.Drawing.Size(100, 23)
        Me.Label418.TabIndex = 344
        Me.Label418.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label418.UseCompatibleTextRendering = True
        '
        'Label419
        '
        Me.Label419.BackColor = System.Drawing.Color.White
        Me.Label419.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label419.Location = New System.Drawing.Point(73, 61)
        Me.Label419.Name = "Label419"
        Me.Label419.Size = New System.Drawing.Size(81, 23)
        Me.Label419.TabIndex = 343
        Me.Label419.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label419.UseCompatibleTextRendering = True
        '
        'Label420
        '
        Me.Label420.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label420.Location = New System.Drawing.Point(156, 93)
        Me.Label420.Name = "Label420"
        Me.Label420.Size = New System.Drawing.Size(50, 15)
        Me.Label420.TabIndex = 342
        Me.Label420.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label420.UseCompatibleTextRendering = True
        '
        'Label421
        '
        Me.Label421.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label421.Location = New System.Drawing.Point(156, 77)
        Me.Label421.Name = "Label421"
        Me.Label421.Size = New System.Drawing.Size(50, 15)
        Me.Label421.TabIndex = 341
        Me.Label421.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label421.UseCompatibleTextRendering = True
        '
        'Label422
        '
        Me.Label422.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label422.Location = New System.Drawing.Point(156, 61)
        Me.Label422.Name = "Label422"
        Me.Label422.Size = New System.Drawing.Size(50, 15)
        Me.Label422.TabIndex = 340
        Me.Label422.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label422.UseCompatibleTextRendering = True
        '
        'Label423
        '
        Me.Label423.BackColor = System.Drawing.Color.White
        Me.Label423.Location = New System.Drawing.Point(32, 61)
        Me.Label423.Name = "Label423"
        Me.Label423.Size = New System.Drawing.Size(20, 47)
        Me.Label423.TabIndex = 339
        Me.Label423.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label423.UseCompatibleTextRendering = True
        '
        'Label424
        '
        Me.Label424.BackColor = System.Drawing.Color.White
        Me.Label424.Location = New System.Drawing.Point(10, 311)
        Me.Label424.Name = "Label424"
        Me.Label424.Size = New System.Drawing.Size(20, 47)
        Me.Label424.TabIndex = 338
        Me.Label424.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label424.UseCompatibleTextRendering = True
        '
        'Label425
        '
        Me.Label425.BackColor = System.Drawing.Color.White
        Me.Label425.Location = New System.Drawing.Point(10, 261)
        Me.Label425.Name = "Label425"
        Me.Label425.Size = New System.Drawing.Size(20, 47)
        Me.Label425.TabIndex = 337
        Me.Label425.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label425.UseCompatibleTextRendering = True
        '
        'Label426
        '
        Me.Label426.BackColor = System.Drawing.Color.White
        Me.Label426.Location = New System.Drawing.Point(10, 211)
        Me.Label426.Name = "Label426"
        Me.Label426.Size = New System.Drawing.Size(20, 47)
        Me.Label426.TabIndex = 336
        Me.Label426.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label426.UseCompatibleTextRendering = True
        '
        'Label427
        '
        Me.Label427.BackColor = System.Drawing.Color.White
        Me.Label427.Location = New System.Drawing.Point(10, 161)
        Me.Label427.Name = "Label427"
        Me.Label427.Size = New System.Drawing.Size(20, 47)
        Me.Label427.TabIndex = 335
        Me.Label427.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label427.UseCompatibleTextRendering = True
        '
        'Label428
        '
        Me.Label428.BackColor = System.Drawing.Color.White
        Me.Label428.Location = New System.Drawing.Point(10, 111)
        Me.Label428.Name = "Label428"
        Me.Label428.Size = New System.Drawing.Size(20, 47)
        Me.Label428.TabIndex = 334
        Me.Label428.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label428.UseCompatibleTextRendering = True
        '
        'Label434
        '
        Me.Label434.BackColor = System.Drawing.Color.White
        Me.Label434.Location = New System.Drawing.Point(10, 61)
        Me.Label434.Name = "Label434"
        Me.Label434.Size = New System.Drawing.Size(20, 47)
        Me.Label434.TabIndex = 333
        Me.Label434.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label434.UseCompatibleTextRendering = True
        '
        'Label584
        '
        Me.Label584.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label584.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label584.Location = New System.Drawing.Point(512, 61)
        Me.Label584.Name = "Label584"
        Me.Label584.Size = New System.Drawing.Size(30, 23)
        Me.Label584.TabIndex = 651
        Me.Label584.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label584.UseCompatibleTextRendering = True
        '
        'Label380
        '
        Me.Label380.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label380.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label380.Location = New System.Drawing.Point(512, 61)
        Me.Label380.Name = "Label380"
        Me.Label380.Size = New System.Drawing.Size(30, 23)
        Me.Label380.TabIndex = 381
        Me.Label380.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label380.UseCompatibleTextRendering = True
        '
        'Label433
        '
        Me.Label433.BackColor = System.Drawing.Color.White
        Me.Label433.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label433.Location = New System.Drawing.Point(54, 312)
        Me.Label433.Name = "Label433"
        Me.Label433.Size = New System.Drawing.Size(29, 23)
        Me.Label433.TabIndex = 650
        Me.Label433.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label433.UseCompatibleTextRendering = True
        '
        'Label432
        '
        Me.Label432.BackColor = System.Drawing.Color.White
        Me.Label432.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label432.Location = New System.Drawing.Point(54, 262)
        Me.Label432.Name = "Label432"
        Me.Label432.Size = New System.Drawing.Size(29, 23)
        Me.Label432.TabIndex = 649
        Me.Label432.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label432.UseCompatibleTextRendering = True
        '
        'Label431
        '
        Me.Label431.BackColor = System.Drawing.Color.White
        Me.Label431.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label431.Location = New System.Drawing.Point(54, 211)
        Me.Label431.Name = "Label431"
        Me.Label431.Size = New System.Drawing.Size(29, 23)
        Me.Label431.TabIndex = 648
        Me.Label431.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label431.UseCompatibleTextRendering = True
        '
        'Label430
        '
        Me.Label430.BackColor = System.Drawing.Color.White
        Me.Label430.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label430.Location = New System.Drawing.Point(54, 161)
        Me.Label430.Name = "Label430"
        Me.Label430.Size = New System.Drawing.Size(29, 23)
        Me.Label430.TabIndex = 647
        Me.Label430.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label430.UseCompatibleTextRendering = True
        '
        'Label429
        '
        Me.Label429.BackColor = System.Drawing.Color.White
        Me.Label429.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label429.Location = New System.Drawing.Point(54, 111)
        Me.Label429.Name = "Label429"
        Me.Label429.Size = New System.Drawing.Size(29, 23)
        Me.Label429.TabIndex = 646
        Me.Label429.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label429.UseCompatibleTextRendering = True
        '
        'Label387
        '
        Me.Label387.BackColor = System.Drawing.Color.White
        Me.Label387.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label387.Location = New System.Drawing.Point(54, 61)
        Me.Label387.Name = "Label387"
        Me.Label387.Size = New System.Drawing.Size(29, 23)
        Me.Label387.TabIndex = 645
        Me.Label387.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label387.UseCompatibleTextRendering = True
        '
        'Label465
        '
        Me.Label465.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label465.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label465.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label465.ForeColor = System.Drawing.Color.Black
        Me.Label465.Location = New System.Drawing.Point(14, 28)
        Me.Label465.Name = "Label465"
        Me.Label465.Size = New System.Drawing.Size(675, 25)
        Me.Label465.TabIndex = 421
        Me.Label465.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Silver
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button11.Location = New System.Drawing.Point(691, 397)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(84, 29)
        Me.Button11.TabIndex = 427
        Me.Button11.Text = "投票・入金"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Label1271
        '
        Me.Label1271.BackColor = System.Drawing.Color.White
        Me.Label1271.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1271.Location = New System.Drawing.Point(701, 0)
        Me.Label1271.Name = "Label1271"
        Me.Label1271.Size = New System.Drawing.Size(35, 23)
        Me.Label1271.TabIndex = 644
        Me.Label1271.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1271.UseCompatibleTextRendering = True
        '
        'Label1270
        '
        Me.Label1270.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1270.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1270.Location = New System.Drawing.Point(728, 0)
        Me.Label1270.Name = "Label1270"
        Me.Label1270.Size = New System.Drawing.Size(25, 23)
        Me.Label1270.TabIndex = 645
        Me.Label1270.Text = "#"
        Me.Label1270.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1270.UseCompatibleTextRendering = True
        '
        'Label1269
        '
        Me.Label1269.BackColor = System.Drawing.Color.White
        Me.Label1269.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1269.Location = New System.Drawing.Point(755, 0)
        Me.Label1269.Name = "Label1269"
        Me.Label1269.Size = New System.Drawing.Size(35, 23)
        Me.Label1269.TabIndex = 646
        Me.Label1269.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1269.UseCompatibleTextRendering = True
        '
        'Label1272
        '
        Me.Label1272.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label1272.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1272.Location = New System.Drawing.Point(783, 0)
        Me.Label1272.Name = "Label1272"
        Me.Label1272.Size = New System.Drawing.Size(25, 23)
        Me.Label1272.TabIndex = 647
        Me.Label1272.Text = "R"
        Me.Label1272.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1272.UseCompatibleTextRendering = True
        '
        'Label435
        '
        Me.Label435.BackColor = System.Drawing.Color.White
        Me.Label435.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label435.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label435.Location = New System.Drawing.Point(11, 422)
        Me.Label435.Name = "Label435"
        Me.Label435.Size = New System.Drawing.Size(290, 30)
        Me.Label435.TabIndex = 184
        Me.Label435.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label436
        '
        Me.Label436.BackColor = System.Drawing.Color.White
        Me.Label436.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label436.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label436.Location = New System.Drawing.Point(306, 422)
        Me.Label436.Name = "Label436"
        Me.Label436.Size = New System.Drawing.Size(292, 30)
        Me.Label436.TabIndex = 185
        Me.Label436.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label475
        '
        Me.Label475.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label475.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label475.Location = New System.Drawing.Point(601, 428)
        Me.Label475.Name = "Label475"
        Me.Label475.Size = New System.Drawing.Size(98, 23)
        Me.Label475.TabIndex = 429
        Me.Label475.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label475.UseCompatibleTextRendering = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.Silver
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label23.Location = New System.Drawing.Point(136, 5)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(70, 23)
        Me.Label23.TabIndex = 655
        Me.Label23.Text = "検索"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.UseCompatibleTextRendering = True
        '
        'Panel2
        '
        Me.Panel2.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label1221)
        Me.Panel2.Controls.Add(Me.Label867)
        Me.Panel2.Controls.Add(Me.Button32)
        Me.Panel2.Controls.Add(Me.Panel27)
        Me.Panel2.Controls.Add(Me.Label621)
        Me.Panel2.Controls.Add(Me.Button21)
        Me.Panel2.Controls.Add(Me.Panel13)
        Me.Panel2.Controls.Add(Me.Panel16)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Button14)
        Me.Panel2.Controls.Add(Me.Label23)
        Me.Panel2.Controls.Add(Me.Panel6)
        Me.Panel2.Controls.Add(Me.Label24)
        Me.Panel2.Controls.Add(Me.Label945)
        Me.Panel2.Controls.Add(Me.Label475)
        Me.Panel2.Controls.Add(Me.Label436)
        Me.Panel2.Controls.Add(Me.Label435)
        Me.Panel2.Controls.Add(Me.Label1272)
        Me.Panel2.Controls.Add(Me.Label1269)
        Me.Panel2.Controls.Add(Me.Label1270)
        Me.Panel2.Controls.Add(Me.Label1271)
        Me.Panel2.Controls.Add(Me.Button11)
        Me.Panel2.Controls.Add(Me.Label465)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.ListBox1)
        Me.Panel2.Controls.Add(Me.Button13)
        Me.Panel2.Controls.Add(Me.Button9)
        Me.Panel2.Controls.Add(Me.ListBox5)
        Me.Panel2.Controls.Add(Me.Label72)
        Me.Panel2.Controls.Add(Me.Button15)
        Me.Panel2.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel2.Location = New System.Drawing.Point(5, 7)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(870, 510)
        Me.Panel2.TabIndex = 40
        '
        'Label1221
        '
        Me.Label1221.BackColor = System.Drawing.Color.Silver
        Me.Label1221.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label1221.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1221.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1221.Location = New System.Drawing.Point(210, 5)
        Me.Label1221.Name = "Label1221"
        Me.Label1221.Size = New System.Drawing.Size(89, 23)
        Me.Label1221.TabIndex = 836
        Me.Label1221.Text = "通信簿"
        Me.Label1221.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1221.UseCompatibleTextRendering = True
        '
        'Label867
        '
        Me.Label867.BackColor = System.Drawing.Color.Silver
        Me.Label867.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label867.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label867.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label867.Location = New System.Drawing.Point(407, 5)
        Me.Label867.Name = "Label867"
    End Sub

End Class
