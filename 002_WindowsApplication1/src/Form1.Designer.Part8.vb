Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Me.Label1344.Location = New System.Drawing.Point(405, 61)
        Me.Label1344.Name = "Label1344"
        Me.Label1344.Size = New System.Drawing.Size(30, 23)
        Me.Label1344.TabIndex = 748
        Me.Label1344.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1344.UseCompatibleTextRendering = True
        '
        'Label1345
        '
        Me.Label1345.BackColor = System.Drawing.Color.White
        Me.Label1345.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1345.Location = New System.Drawing.Point(374, 181)
        Me.Label1345.Name = "Label1345"
        Me.Label1345.Size = New System.Drawing.Size(30, 23)
        Me.Label1345.TabIndex = 747
        Me.Label1345.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1345.UseCompatibleTextRendering = True
        '
        'Label1346
        '
        Me.Label1346.BackColor = System.Drawing.Color.White
        Me.Label1346.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1346.Location = New System.Drawing.Point(374, 157)
        Me.Label1346.Name = "Label1346"
        Me.Label1346.Size = New System.Drawing.Size(30, 23)
        Me.Label1346.TabIndex = 746
        Me.Label1346.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1346.UseCompatibleTextRendering = True
        '
        'Label1347
        '
        Me.Label1347.BackColor = System.Drawing.Color.White
        Me.Label1347.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1347.Location = New System.Drawing.Point(374, 133)
        Me.Label1347.Name = "Label1347"
        Me.Label1347.Size = New System.Drawing.Size(30, 23)
        Me.Label1347.TabIndex = 745
        Me.Label1347.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1347.UseCompatibleTextRendering = True
        '
        'Label1348
        '
        Me.Label1348.BackColor = System.Drawing.Color.White
        Me.Label1348.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1348.Location = New System.Drawing.Point(374, 109)
        Me.Label1348.Name = "Label1348"
        Me.Label1348.Size = New System.Drawing.Size(30, 23)
        Me.Label1348.TabIndex = 744
        Me.Label1348.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1348.UseCompatibleTextRendering = True
        '
        'Label1349
        '
        Me.Label1349.BackColor = System.Drawing.Color.White
        Me.Label1349.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1349.Location = New System.Drawing.Point(374, 85)
        Me.Label1349.Name = "Label1349"
        Me.Label1349.Size = New System.Drawing.Size(30, 23)
        Me.Label1349.TabIndex = 743
        Me.Label1349.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1349.UseCompatibleTextRendering = True
        '
        'Label1350
        '
        Me.Label1350.BackColor = System.Drawing.Color.White
        Me.Label1350.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1350.Location = New System.Drawing.Point(374, 61)
        Me.Label1350.Name = "Label1350"
        Me.Label1350.Size = New System.Drawing.Size(30, 23)
        Me.Label1350.TabIndex = 742
        Me.Label1350.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1350.UseCompatibleTextRendering = True
        '
        'Label1351
        '
        Me.Label1351.BackColor = System.Drawing.Color.White
        Me.Label1351.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1351.Location = New System.Drawing.Point(343, 181)
        Me.Label1351.Name = "Label1351"
        Me.Label1351.Size = New System.Drawing.Size(30, 23)
        Me.Label1351.TabIndex = 741
        Me.Label1351.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1351.UseCompatibleTextRendering = True
        '
        'Label1352
        '
        Me.Label1352.BackColor = System.Drawing.Color.White
        Me.Label1352.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1352.Location = New System.Drawing.Point(343, 157)
        Me.Label1352.Name = "Label1352"
        Me.Label1352.Size = New System.Drawing.Size(30, 23)
        Me.Label1352.TabIndex = 740
        Me.Label1352.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1352.UseCompatibleTextRendering = True
        '
        'Label1353
        '
        Me.Label1353.BackColor = System.Drawing.Color.White
        Me.Label1353.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1353.Location = New System.Drawing.Point(343, 133)
        Me.Label1353.Name = "Label1353"
        Me.Label1353.Size = New System.Drawing.Size(30, 23)
        Me.Label1353.TabIndex = 739
        Me.Label1353.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1353.UseCompatibleTextRendering = True
        '
        'Label1354
        '
        Me.Label1354.BackColor = System.Drawing.Color.White
        Me.Label1354.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1354.Location = New System.Drawing.Point(343, 109)
        Me.Label1354.Name = "Label1354"
        Me.Label1354.Size = New System.Drawing.Size(30, 23)
        Me.Label1354.TabIndex = 738
        Me.Label1354.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1354.UseCompatibleTextRendering = True
        '
        'Label1355
        '
        Me.Label1355.BackColor = System.Drawing.Color.White
        Me.Label1355.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1355.Location = New System.Drawing.Point(343, 85)
        Me.Label1355.Name = "Label1355"
        Me.Label1355.Size = New System.Drawing.Size(30, 23)
        Me.Label1355.TabIndex = 737
        Me.Label1355.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1355.UseCompatibleTextRendering = True
        '
        'Label1356
        '
        Me.Label1356.BackColor = System.Drawing.Color.White
        Me.Label1356.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1356.Location = New System.Drawing.Point(343, 61)
        Me.Label1356.Name = "Label1356"
        Me.Label1356.Size = New System.Drawing.Size(30, 23)
        Me.Label1356.TabIndex = 736
        Me.Label1356.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1356.UseCompatibleTextRendering = True
        '
        'Label1321
        '
        Me.Label1321.BackColor = System.Drawing.Color.White
        Me.Label1321.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1321.Location = New System.Drawing.Point(312, 181)
        Me.Label1321.Name = "Label1321"
        Me.Label1321.Size = New System.Drawing.Size(29, 23)
        Me.Label1321.TabIndex = 735
        Me.Label1321.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1321.UseCompatibleTextRendering = True
        '
        'Label1322
        '
        Me.Label1322.BackColor = System.Drawing.Color.White
        Me.Label1322.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1322.Location = New System.Drawing.Point(312, 157)
        Me.Label1322.Name = "Label1322"
        Me.Label1322.Size = New System.Drawing.Size(29, 23)
        Me.Label1322.TabIndex = 734
        Me.Label1322.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1322.UseCompatibleTextRendering = True
        '
        'Label1323
        '
        Me.Label1323.BackColor = System.Drawing.Color.White
        Me.Label1323.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1323.Location = New System.Drawing.Point(312, 133)
        Me.Label1323.Name = "Label1323"
        Me.Label1323.Size = New System.Drawing.Size(29, 23)
        Me.Label1323.TabIndex = 733
        Me.Label1323.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1323.UseCompatibleTextRendering = True
        '
        'Label1324
        '
        Me.Label1324.BackColor = System.Drawing.Color.White
        Me.Label1324.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1324.Location = New System.Drawing.Point(312, 109)
        Me.Label1324.Name = "Label1324"
        Me.Label1324.Size = New System.Drawing.Size(29, 23)
        Me.Label1324.TabIndex = 732
        Me.Label1324.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1324.UseCompatibleTextRendering = True
        '
        'Label1325
        '
        Me.Label1325.BackColor = System.Drawing.Color.White
        Me.Label1325.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1325.Location = New System.Drawing.Point(312, 85)
        Me.Label1325.Name = "Label1325"
        Me.Label1325.Size = New System.Drawing.Size(29, 23)
        Me.Label1325.TabIndex = 731
        Me.Label1325.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1325.UseCompatibleTextRendering = True
        '
        'Label1326
        '
        Me.Label1326.BackColor = System.Drawing.Color.White
        Me.Label1326.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1326.Location = New System.Drawing.Point(312, 61)
        Me.Label1326.Name = "Label1326"
        Me.Label1326.Size = New System.Drawing.Size(29, 23)
        Me.Label1326.TabIndex = 730
        Me.Label1326.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1326.UseCompatibleTextRendering = True
        '
        'Label1327
        '
        Me.Label1327.BackColor = System.Drawing.Color.White
        Me.Label1327.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1327.Location = New System.Drawing.Point(281, 181)
        Me.Label1327.Name = "Label1327"
        Me.Label1327.Size = New System.Drawing.Size(30, 23)
        Me.Label1327.TabIndex = 729
        Me.Label1327.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1327.UseCompatibleTextRendering = True
        '
        'Label1328
        '
        Me.Label1328.BackColor = System.Drawing.Color.White
        Me.Label1328.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1328.Location = New System.Drawing.Point(281, 157)
        Me.Label1328.Name = "Label1328"
        Me.Label1328.Size = New System.Drawing.Size(30, 23)
        Me.Label1328.TabIndex = 728
        Me.Label1328.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1328.UseCompatibleTextRendering = True
        '
        'Label1329
        '
        Me.Label1329.BackColor = System.Drawing.Color.White
        Me.Label1329.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1329.Location = New System.Drawing.Point(281, 133)
        Me.Label1329.Name = "Label1329"
        Me.Label1329.Size = New System.Drawing.Size(30, 23)
        Me.Label1329.TabIndex = 727
        Me.Label1329.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1329.UseCompatibleTextRendering = True
        '
        'Label1330
        '
        Me.Label1330.BackColor = System.Drawing.Color.White
        Me.Label1330.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1330.Location = New System.Drawing.Point(281, 109)
        Me.Label1330.Name = "Label1330"
        Me.Label1330.Size = New System.Drawing.Size(30, 23)
        Me.Label1330.TabIndex = 726
        Me.Label1330.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1330.UseCompatibleTextRendering = True
        '
        'Label1331
        '
        Me.Label1331.BackColor = System.Drawing.Color.White
        Me.Label1331.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1331.Location = New System.Drawing.Point(281, 85)
        Me.Label1331.Name = "Label1331"
        Me.Label1331.Size = New System.Drawing.Size(30, 23)
        Me.Label1331.TabIndex = 725
        Me.Label1331.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1331.UseCompatibleTextRendering = True
        '
        'Label1332
        '
        Me.Label1332.BackColor = System.Drawing.Color.White
        Me.Label1332.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1332.Location = New System.Drawing.Point(281, 61)
        Me.Label1332.Name = "Label1332"
        Me.Label1332.Size = New System.Drawing.Size(30, 23)
        Me.Label1332.TabIndex = 724
        Me.Label1332.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1332.UseCompatibleTextRendering = True
        '
        'Label1333
        '
        Me.Label1333.BackColor = System.Drawing.Color.White
        Me.Label1333.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1333.Location = New System.Drawing.Point(250, 181)
        Me.Label1333.Name = "Label1333"
        Me.Label1333.Size = New System.Drawing.Size(29, 23)
        Me.Label1333.TabIndex = 723
        Me.Label1333.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1333.UseCompatibleTextRendering = True
        '
        'Label1334
        '
        Me.Label1334.BackColor = System.Drawing.Color.White
        Me.Label1334.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1334.Location = New System.Drawing.Point(250, 157)
        Me.Label1334.Name = "Label1334"
        Me.Label1334.Size = New System.Drawing.Size(29, 23)
        Me.Label1334.TabIndex = 722
        Me.Label1334.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1334.UseCompatibleTextRendering = True
        '
        'Label1335
        '
        Me.Label1335.BackColor = System.Drawing.Color.White
        Me.Label1335.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1335.Location = New System.Drawing.Point(250, 133)
        Me.Label1335.Name = "Label1335"
        Me.Label1335.Size = New System.Drawing.Size(29, 23)
        Me.Label1335.TabIndex = 721
        Me.Label1335.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1335.UseCompatibleTextRendering = True
        '
        'Label1336
        '
        Me.Label1336.BackColor = System.Drawing.Color.White
        Me.Label1336.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1336.Location = New System.Drawing.Point(250, 109)
        Me.Label1336.Name = "Label1336"
        Me.Label1336.Size = New System.Drawing.Size(29, 23)
        Me.Label1336.TabIndex = 720
        Me.Label1336.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1336.UseCompatibleTextRendering = True
        '
        'Label1337
        '
        Me.Label1337.BackColor = System.Drawing.Color.White
        Me.Label1337.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1337.Location = New System.Drawing.Point(250, 85)
        Me.Label1337.Name = "Label1337"
        Me.Label1337.Size = New System.Drawing.Size(29, 23)
        Me.Label1337.TabIndex = 719
        Me.Label1337.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1337.UseCompatibleTextRendering = True
        '
        'Label1338
        '
        Me.Label1338.BackColor = System.Drawing.Color.White
        Me.Label1338.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1338.Location = New System.Drawing.Point(250, 61)
        Me.Label1338.Name = "Label1338"
        Me.Label1338.Size = New System.Drawing.Size(29, 23)
        Me.Label1338.TabIndex = 718
        Me.Label1338.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1338.UseCompatibleTextRendering = True
        '
        'Label1318
        '
        Me.Label1318.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1318.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1318.Location = New System.Drawing.Point(499, 0)
        Me.Label1318.Name = "Label1318"
        Me.Label1318.Size = New System.Drawing.Size(35, 61)
        Me.Label1318.TabIndex = 717
        Me.Label1318.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1318.UseCompatibleTextRendering = True
        '
        'Label1319
        '
        Me.Label1319.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1319.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1319.Location = New System.Drawing.Point(468, 0)
        Me.Label1319.Name = "Label1319"
        Me.Label1319.Size = New System.Drawing.Size(30, 61)
        Me.Label1319.TabIndex = 716
        Me.Label1319.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1319.UseCompatibleTextRendering = True
        '
        'Label1320
        '
        Me.Label1320.BackColor = System.Drawing.Color.White
        Me.Label1320.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1320.Location = New System.Drawing.Point(437, 0)
        Me.Label1320.Name = "Label1320"
        Me.Label1320.Size = New System.Drawing.Size(30, 61)
        Me.Label1320.TabIndex = 715
        Me.Label1320.Text = "展示タイム"
        Me.Label1320.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1320.UseCompatibleTextRendering = True
        '
        'Label1303
        '
        Me.Label1303.BackColor = System.Drawing.Color.White
        Me.Label1303.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1303.Location = New System.Drawing.Point(219, 182)
        Me.Label1303.Name = "Label1303"
        Me.Label1303.Size = New System.Drawing.Size(29, 23)
        Me.Label1303.TabIndex = 705
        Me.Label1303.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1303.UseCompatibleTextRendering = True
        '
        'Label1304
        '
        Me.Label1304.BackColor = System.Drawing.Color.White
        Me.Label1304.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1304.Location = New System.Drawing.Point(219, 158)
        Me.Label1304.Name = "Label1304"
        Me.Label1304.Size = New System.Drawing.Size(29, 23)
        Me.Label1304.TabIndex = 704
        Me.Label1304.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1304.UseCompatibleTextRendering = True
        '
        'Label1305
        '
        Me.Label1305.BackColor = System.Drawing.Color.White
        Me.Label1305.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1305.Location = New System.Drawing.Point(219, 134)
        Me.Label1305.Name = "Label1305"
        Me.Label1305.Size = New System.Drawing.Size(29, 23)
        Me.Label1305.TabIndex = 703
        Me.Label1305.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1305.UseCompatibleTextRendering = True
        '
        'Label1306
        '
        Me.Label1306.BackColor = System.Drawing.Color.White
        Me.Label1306.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1306.Location = New System.Drawing.Point(219, 110)
        Me.Label1306.Name = "Label1306"
        Me.Label1306.Size = New System.Drawing.Size(29, 23)
        Me.Label1306.TabIndex = 702
        Me.Label1306.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1306.UseCompatibleTextRendering = True
        '
        'Label1307
        '
        Me.Label1307.BackColor = System.Drawing.Color.White
        Me.Label1307.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1307.Location = New System.Drawing.Point(219, 86)
        Me.Label1307.Name = "Label1307"
        Me.Label1307.Size = New System.Drawing.Size(29, 23)
        Me.Label1307.TabIndex = 701
        Me.Label1307.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1307.UseCompatibleTextRendering = True
        '
        'Label1308
        '
        Me.Label1308.BackColor = System.Drawing.Color.White
        Me.Label1308.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1308.Location = New System.Drawing.Point(219, 62)
        Me.Label1308.Name = "Label1308"
        Me.Label1308.Size = New System.Drawing.Size(29, 23)
        Me.Label1308.TabIndex = 700
        Me.Label1308.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1308.UseCompatibleTextRendering = True
        '
        'Label1297
        '
        Me.Label1297.BackColor = System.Drawing.Color.White
        Me.Label1297.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1297.Location = New System.Drawing.Point(188, 182)
        Me.Label1297.Name = "Label1297"
        Me.Label1297.Size = New System.Drawing.Size(30, 23)
        Me.Label1297.TabIndex = 699
        Me.Label1297.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1297.UseCompatibleTextRendering = True
        '
        'Label1298
        '
        Me.Label1298.BackColor = System.Drawing.Color.White
        Me.Label1298.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1298.Location = New System.Drawing.Point(188, 158)
        Me.Label1298.Name = "Label1298"
        Me.Label1298.Size = New System.Drawing.Size(30, 23)
        Me.Label1298.TabIndex = 698
        Me.Label1298.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1298.UseCompatibleTextRendering = True
        '
        'Label1299
        '
        Me.Label1299.BackColor = System.Drawing.Color.White
        Me.Label1299.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1299.Location = New System.Drawing.Point(188, 134)
        Me.Label1299.Name = "Label1299"
        Me.Label1299.Size = New System.Drawing.Size(30, 23)
        Me.Label1299.TabIndex = 697
        Me.Label1299.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1299.UseCompatibleTextRendering = True
        '
        'Label1300
        '
        Me.Label1300.BackColor = System.Drawing.Color.White
        Me.Label1300.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1300.Location = New System.Drawing.Point(188, 110)
        Me.Label1300.Name = "Label1300"
        Me.Label1300.Size = New System.Drawing.Size(30, 23)
        Me.Label1300.TabIndex = 696
        Me.Label1300.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1300.UseCompatibleTextRendering = True
        '
        'Label1301
        '
        Me.Label1301.BackColor = System.Drawing.Color.White
        Me.Label1301.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1301.Location = New System.Drawing.Point(188, 86)
        Me.Label1301.Name = "Label1301"
        Me.Label1301.Size = New System.Drawing.Size(30, 23)
        Me.Label1301.TabIndex = 695
        Me.Label1301.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1301.UseCompatibleTextRendering = True
        '
        'Label1302
        '
        Me.Label1302.BackColor = System.Drawing.Color.White
        Me.Label1302.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1302.Location = New System.Drawing.Point(188, 62)
        Me.Label1302.Name = "Label1302"
        Me.Label1302.Size = New System.Drawing.Size(30, 23)
        Me.Label1302.TabIndex = 694
        Me.Label1302.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1302.UseCompatibleTextRendering = True
        '
        'Label1291
        '
        Me.Label1291.BackColor = System.Drawing.Color.White
        Me.Label1291.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1291.Location = New System.Drawing.Point(157, 182)
        Me.Label1291.Name = "Label1291"
        Me.Label1291.Size = New System.Drawing.Size(30, 23)
        Me.Label1291.TabIndex = 693
        Me.Label1291.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1291.UseCompatibleTextRendering = True
        '
        'Label1292
        '
        Me.Label1292.BackColor = System.Drawing.Color.White
        Me.Label1292.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1292.Location = New System.Drawing.Point(157, 158)
        Me.Label1292.Name = "Label1292"
        Me.Label1292.Size = New System.Drawing.Size(30, 23)
        Me.Label1292.TabIndex = 692
        Me.Label1292.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1292.UseCompatibleTextRendering = True
        '
        'Label1293
        '
        Me.Label1293.BackColor = System.Drawing.Color.White
        Me.Label1293.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1293.Location = New System.Drawing.Point(157, 134)
        Me.Label1293.Name = "Label1293"
        Me.Label1293.Size = New System.Drawing.Size(30, 23)
        Me.Label1293.TabIndex = 691
        Me.Label1293.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1293.UseCompatibleTextRendering = True
        '
        'Label1294
        '
        Me.Label1294.BackColor = System.Drawing.Color.White
        Me.Label1294.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1294.Location = New System.Drawing.Point(157, 110)
        Me.Label1294.Name = "Label1294"
        Me.Label1294.Size = New System.Drawing.Size(30, 23)
        Me.Label1294.TabIndex = 690
        Me.Label1294.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1294.UseCompatibleTextRendering = True
        '
        'Label1295
        '
        Me.Label1295.BackColor = System.Drawing.Color.White
        Me.Label1295.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1295.Location = New System.Drawing.Point(157, 86)
        Me.Label1295.Name = "Label1295"
        Me.Label1295.Size = New System.Drawing.Size(30, 23)
        Me.Label1295.TabIndex = 689
        Me.Label1295.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1295.UseCompatibleTextRendering = True
        '
        'Label1296
        '
        Me.Label1296.BackColor = System.Drawing.Color.White
        Me.Label1296.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1296.Location = New System.Drawing.Point(157, 62)
        Me.Label1296.Name = "Label1296"
        Me.Label1296.Size = New System.Drawing.Size(30, 23)
        Me.Label1296.TabIndex = 688
        Me.Label1296.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1296.UseCompatibleTextRendering = True
        '
        'Label1285
        '
        Me.Label1285.BackColor = System.Drawing.Color.Black
        Me.Label1285.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1285.ForeColor = System.Drawing.Color.White
        Me.Label1285.Location = New System.Drawing.Point(106, 182)
        Me.Label1285.Name = "Label1285"
        Me.Label1285.Size = New System.Drawing.Size(50, 23)
        Me.Label1285.TabIndex = 687
        Me.Label1285.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1285.UseCompatibleTextRendering = True
        '
        'Label1286
        '
        Me.Label1286.BackColor = System.Drawing.Color.Black
        Me.Label1286.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1286.ForeColor = System.Drawing.Color.White
        Me.Label1286.Location = New System.Drawing.Point(106, 158)
        Me.Label1286.Name = "Label1286"
        Me.Label1286.Size = New System.Drawing.Size(50, 23)
        Me.Label1286.TabIndex = 686
        Me.Label1286.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1286.UseCompatibleTextRendering = True
        '
        'Label1287
        '
        Me.Label1287.BackColor = System.Drawing.Color.Black
        Me.Label1287.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1287.ForeColor = System.Drawing.Color.White
        Me.Label1287.Location = New System.Drawing.Point(106, 134)
        Me.Label1287.Name = "Label1287"
        Me.Label1287.Size = New System.Drawing.Size(50, 23)
        Me.Label1287.TabIndex = 685
        Me.Label1287.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1287.UseCompatibleTextRendering = True
        '
        'Label1288
        '
        Me.Label1288.BackColor = System.Drawing.Color.Black
        Me.Label1288.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1288.ForeColor = System.Drawing.Color.White
        Me.Label1288.Location = New System.Drawing.Point(106, 110)
        Me.Label1288.Name = "Label1288"
        Me.Label1288.Size = New System.Drawing.Size(50, 23)
        Me.Label1288.TabIndex = 684
        Me.Label1288.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1288.UseCompatibleTextRendering = True
        '
        'Label1289
        '
        Me.Label1289.BackColor = System.Drawing.Color.Black
        Me.Label1289.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1289.ForeColor = System.Drawing.Color.White
        Me.Label1289.Location = New System.Drawing.Point(106, 86)
        Me.Label1289.Name = "Label1289"
        Me.Label1289.Size = New System.Drawing.Size(50, 23)
        Me.Label1289.TabIndex = 683
        Me.Label1289.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1289.UseCompatibleTextRendering = True
        '
        'Label1290
        '
        Me.Label1290.BackColor = System.Drawing.Color.Black
        Me.Label1290.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1290.ForeColor = System.Drawing.Color.White
        Me.Label1290.Location = New System.Drawing.Point(106, 62)
        Me.Label1290.Name = "Label1290"
        Me.Label1290.Size = New System.Drawing.Size(50, 23)
        Me.Label1290.TabIndex = 682
        Me.Label1290.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1290.UseCompatibleTextRendering = True
        '
        'Label1273
        '
        Me.Label1273.BackColor = System.Drawing.Color.Lime
        Me.Label1273.Location = New System.Drawing.Point(17, 181)
        Me.Label1273.Name = "Label1273"
        Me.Label1273.Size = New System.Drawing.Size(10, 23)
        Me.Label1273.TabIndex = 681
        Me.Label1273.Text = "6"
        Me.Label1273.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1273.UseCompatibleTextRendering = True
        '
        'Label1274
        '
        Me.Label1274.BackColor = System.Drawing.Color.Yellow
        Me.Label1274.Location = New System.Drawing.Point(17, 157)
        Me.Label1274.Name = "Label1274"
        Me.Label1274.Size = New System.Drawing.Size(10, 23)
        Me.Label1274.TabIndex = 680
        Me.Label1274.Text = "5"
        Me.Label1274.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1274.UseCompatibleTextRendering = True
        '
        'Label1275
        '
        Me.Label1275.BackColor = System.Drawing.Color.Blue
        Me.Label1275.ForeColor = System.Drawing.Color.White
        Me.Label1275.Location = New System.Drawing.Point(17, 133)
        Me.Label1275.Name = "Label1275"
        Me.Label1275.Size = New System.Drawing.Size(10, 23)
        Me.Label1275.TabIndex = 679
        Me.Label1275.Text = "4"
        Me.Label1275.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1275.UseCompatibleTextRendering = True
        '
        'Label1276
        '
        Me.Label1276.BackColor = System.Drawing.Color.Red
        Me.Label1276.ForeColor = System.Drawing.Color.White
        Me.Label1276.Location = New System.Drawing.Point(17, 109)
        Me.Label1276.Name = "Label1276"
        Me.Label1276.Size = New System.Drawing.Size(10, 23)
        Me.Label1276.TabIndex = 678
        Me.Label1276.Text = "3"
        Me.Label1276.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1276.UseCompatibleTextRendering = True
        '
        'Label1277
        '
        Me.Label1277.BackColor = System.Drawing.Color.Black
        Me.Label1277.ForeColor = System.Drawing.Color.White
        Me.Label1277.Location = New System.Drawing.Point(17, 85)
        Me.Label1277.Name = "Label1277"
        Me.Label1277.Size = New System.Drawing.Size(10, 23)
        Me.Label1277.TabIndex = 677
        Me.Label1277.Text = "2"
        Me.Label1277.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1277.UseCompatibleTextRendering = True
        '
        'Label1278
        '
        Me.Label1278.BackColor = System.Drawing.Color.White
        Me.Label1278.Location = New System.Drawing.Point(17, 61)
        Me.Label1278.Name = "Label1278"
        Me.Label1278.Size = New System.Drawing.Size(10, 23)
        Me.Label1278.TabIndex = 676
        Me.Label1278.Text = "1"
        Me.Label1278.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1278.UseCompatibleTextRendering = True
        '
        'Label1279
        '
        Me.Label1279.BackColor = System.Drawing.Color.White
        Me.Label1279.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1279.Location = New System.Drawing.Point(29, 181)
        Me.Label1279.Name = "Label1279"
        Me.Label1279.Size = New System.Drawing.Size(75, 23)
        Me.Label1279.TabIndex = 675
        Me.Label1279.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1279.UseCompatibleTextRendering = True
        '
        'Label1280
        '
        Me.Label1280.BackColor = System.Drawing.Color.White
        Me.Label1280.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1280.Location = New System.Drawing.Point(29, 157)
        Me.Label1280.Name = "Label1280"
        Me.Label1280.Size = New System.Drawing.Size(75, 23)
        Me.Label1280.TabIndex = 674
        Me.Label1280.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1280.UseCompatibleTextRendering = True
        '
        'Label1281
        '
        Me.Label1281.BackColor = System.Drawing.Color.White
        Me.Label1281.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1281.Location = New System.Drawing.Point(29, 133)
        Me.Label1281.Name = "Label1281"
        Me.Label1281.Size = New System.Drawing.Size(75, 23)
        Me.Label1281.TabIndex = 673
        Me.Label1281.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1281.UseCompatibleTextRendering = True
        '
        'Label1282
        '
        Me.Label1282.BackColor = System.Drawing.Color.White
        Me.Label1282.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1282.Location = New System.Drawing.Point(29, 109)
        Me.Label1282.Name = "Label1282"
        Me.Label1282.Size = New System.Drawing.Size(75, 23)
        Me.Label1282.TabIndex = 672
        Me.Label1282.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1282.UseCompatibleTextRendering = True
        '
        'Label1283
        '
        Me.Label1283.BackColor = System.Drawing.Color.White
        Me.Label1283.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1283.Location = New System.Drawing.Point(29, 85)
        Me.Label1283.Name = "Label1283"
        Me.Label1283.Size = New System.Drawing.Size(75, 23)
        Me.Label1283.TabIndex = 671
        Me.Label1283.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1283.UseCompatibleTextRendering = True
        '
        'Label1284
        '
        Me.Label1284.BackColor = System.Drawing.Color.White
        Me.Label1284.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1284.Location = New System.Drawing.Point(29, 61)
        Me.Label1284.Name = "Label1284"
        Me.Label1284.Size = New System.Drawing.Size(75, 23)
        Me.Label1284.TabIndex = 670
        Me.Label1284.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1284.UseCompatibleTextRendering = True
        '
        'Label556
        '
        Me.Label556.BackColor = System.Drawing.Color.Gray
        Me.Label556.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label556.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label556.ForeColor = System.Drawing.Color.Black
        Me.Label556.Location = New System.Drawing.Point(342, 261)
        Me.Label556.Name = "Label556"
        Me.Label556.Size = New System.Drawing.Size(74, 20)
        Me.Label556.TabIndex = 794
        Me.Label556.Text = "オッズ予想"
        Me.Label556.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label556.UseCompatibleTextRendering = True
        '
        'Label555
        '
        Me.Label555.BackColor = System.Drawing.Color.Gray
        Me.Label555.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label555.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label555.ForeColor = System.Drawing.Color.Black
        Me.Label555.Location = New System.Drawing.Point(131, 263)
        Me.Label555.Name = "Label555"
        Me.Label555.Size = New System.Drawing.Size(74, 20)
        Me.Label555.TabIndex = 793
        Me.Label555.Text = "予 想"
        Me.Label555.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Label555.UseCompatibleTextRendering = True
        '
        'Label540
        '
        Me.Label540.BackColor = System.Drawing.Color.White
        Me.Label540.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label540.Location = New System.Drawing.Point(373, 309)
        Me.Label540.Name = "Label540"
        Me.Label540.Size = New System.Drawing.Size(75, 23)
        Me.Label540.TabIndex = 792
        Me.Label540.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label540.UseCompatibleTextRendering = True
        '
        'Label551
        '
        Me.Label551.BackColor = System.Drawing.Color.White
        Me.Label551.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label551.Location = New System.Drawing.Point(373, 285)
        Me.Label551.Name = "Label551"
        Me.Label551.Size = New System.Drawing.Size(75, 23)
        Me.Label551.TabIndex = 791
        Me.Label551.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label551.UseCompatibleTextRendering = True
        '
        'Label552
        '
        Me.Label552.BackColor = System.Drawing.Color.White
        Me.Label552.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label552.Location = New System.Drawing.Point(297, 333)
        Me.Label552.Name = "Label552"
        Me.Label552.Size = New System.Drawing.Size(75, 23)
        Me.Label552.TabIndex = 790
        Me.Label552.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label552.UseCompatibleTextRendering = True
        '
        'Label553
        '
        Me.Label553.BackColor = System.Drawing.Color.White
        Me.Label553.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label553.Location = New System.Drawing.Point(297, 309)
        Me.Label553.Name = "Label553"
        Me.Label553.Size = New System.Drawing.Size(75, 23)
        Me.Label553.TabIndex = 789
        Me.Label553.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label553.UseCompatibleTextRendering = True
        '
        'Label554
        '
        Me.Label554.BackColor = System.Drawing.Color.White
        Me.Label554.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label554.Location = New System.Drawing.Point(297, 285)
        Me.Label554.Name = "Label554"
        Me.Label554.Size = New System.Drawing.Size(75, 23)
        Me.Label554.TabIndex = 788
        Me.Label554.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label554.UseCompatibleTextRendering = True
        '
        'Label538
        '
        Me.Label538.BackColor = System.Drawing.Color.White
        Me.Label538.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label538.Location = New System.Drawing.Point(159, 309)
        Me.Label538.Name = "Label538"
        Me.Label538.Size = New System.Drawing.Size(75, 23)
        Me.Label538.TabIndex = 787
        Me.Label538.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label538.UseCompatibleTextRendering = True
        '
        'Label539
        '
        Me.Label539.BackColor = System.Drawing.Color.White
        Me.Label539.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label539.Location = New System.Drawing.Point(159, 285)
        Me.Label539.Name = "Label539"
        Me.Label539.Size = New System.Drawing.Size(75, 23)
        Me.Label539.TabIndex = 786
        Me.Label539.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label539.UseCompatibleTextRendering = True
        '
        'Label535
        '
        Me.Label535.BackColor = System.Drawing.Color.White
        Me.Label535.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label535.Location = New System.Drawing.Point(83, 333)
        Me.Label535.Name = "Label535"
        Me.Label535.Size = New System.Drawing.Size(75, 23)
        Me.Label535.TabIndex = 785
        Me.Label535.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label535.UseCompatibleTextRendering = True
        '
        'Label520
        '
        Me.Label520.BackColor = System.Drawing.Color.White
        Me.Label520.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label520.Location = New System.Drawing.Point(83, 309)
        Me.Label520.Name = "Label520"
        Me.Label520.Size = New System.Drawing.Size(75, 23)
        Me.Label520.TabIndex = 784
        Me.Label520.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label520.UseCompatibleTextRendering = True
        '
        'Label519
        '
        Me.Label519.BackColor = System.Drawing.Color.White
        Me.Label519.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label519.Location = New System.Drawing.Point(83, 285)
        Me.Label519.Name = "Label519"
        Me.Label519.Size = New System.Drawing.Size(75, 23)
        Me.Label519.TabIndex = 783
        Me.Label519.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label519.UseCompatibleTextRendering = True
        '
        'Label512
        '
        Me.Label512.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label512.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label512.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label512.Location = New System.Drawing.Point(735, 67)
        Me.Label512.Name = "Label512"
        Me.Label512.Size = New System.Drawing.Size(30, 23)
        Me.Label512.TabIndex = 778
        Me.Label512.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label512.UseCompatibleTextRendering = True
        '
        'Label514
        '
        Me.Label514.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label514.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label514.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label514.Location = New System.Drawing.Point(735, 43)
        Me.Label514.Name = "Label514"
        Me.Label514.Size = New System.Drawing.Size(30, 23)
        Me.Label514.TabIndex = 777
        Me.Label514.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label514.UseCompatibleTextRendering = True
        '
        'Label510
        '
        Me.Label510.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label510.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label510.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label510.Location = New System.Drawing.Point(693, 65)
        Me.Label510.Name = "Label510"
        Me.Label510.Size = New System.Drawing.Size(30, 23)
        Me.Label510.TabIndex = 776
        Me.Label510.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label510.UseCompatibleTextRendering = True
        '
        'Label511
        '
        Me.Label511.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label511.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label511.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label511.Location = New System.Drawing.Point(693, 41)
        Me.Label511.Name = "Label511"
        Me.Label511.Size = New System.Drawing.Size(30, 23)
        Me.Label511.TabIndex = 775
        Me.Label511.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label511.UseCompatibleTextRendering = True
        '
        'Label496
        '
        Me.Label496.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label496.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label496.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label496.Location = New System.Drawing.Point(703, 99)
        Me.Label496.Name = "Label496"
        Me.Label496.Size = New System.Drawing.Size(30, 23)
        Me.Label496.TabIndex = 774
        Me.Label496.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label496.UseCompatibleTextRendering = True
        '
        'Label1377
        '
        Me.Label1377.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1377.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1377.ForeColor = System.Drawing.Color.White
        Me.Label1377.Location = New System.Drawing.Point(266, 10)
        Me.Label1377.Name = "Label1377"
        Me.Label1377.Size = New System.Drawing.Size(314, 23)
        Me.Label1377.TabIndex = 773
        Me.Label1377.Text = "選手通信簿"
        Me.Label1377.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1377.UseCompatibleTextRendering = True
        '
        'Label516
        '
        Me.Label516.BackColor = System.Drawing.Color.Silver
        Me.Label516.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label516.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label516.Location = New System.Drawing.Point(693, 61)
        Me.Label516.Name = "Label516"
        Me.Label516.Size = New System.Drawing.Size(40, 76)
        Me.Label516.TabIndex = 780
        Me.Label516.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label516.UseCompatibleTextRendering = True
        '
        'Label517
        '
        Me.Label517.BackColor = System.Drawing.Color.Silver
        Me.Label517.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label517.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label517.Location = New System.Drawing.Point(689, 23)
        Me.Label517.Name = "Label517"
        Me.Label517.Size = New System.Drawing.Size(40, 76)
        Me.Label517.TabIndex = 781
        Me.Label517.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label517.UseCompatibleTextRendering = True
        '
        'Label518
        '
        Me.Label518.BackColor = System.Drawing.Color.Silver
        Me.Label518.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label518.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label518.Location = New System.Drawing.Point(730, 23)
        Me.Label518.Name = "Label518"
        Me.Label518.Size = New System.Drawing.Size(40, 76)
        Me.Label518.TabIndex = 782
        Me.Label518.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label518.UseCompatibleTextRendering = True
        '
        'Label587
        '
        Me.Label587.BackColor = System.Drawing.Color.White
        Me.Label587.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label587.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label587.Location = New System.Drawing.Point(508, 5)
        Me.Label587.Name = "Label587"
        Me.Label587.Size = New System.Drawing.Size(70, 34)
        Me.Label587.TabIndex = 761
        Me.Label587.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label587.UseCompatibleTextRendering = True
        '
        'Label588
        '
        Me.Label588.BackColor = System.Drawing.Color.White
        Me.Label588.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label588.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label588.Location = New System.Drawing.Point(439, 5)
        Me.Label588.Name = "Label588"
        Me.Label588.Size = New System.Drawing.Size(70, 34)
        Me.Label588.TabIndex = 760
        Me.Label588.Text = "波　高"
        Me.Label588.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label588.UseCompatibleTextRendering = True
        '
        'Label589
        '
        Me.Label589.BackColor = System.Drawing.Color.White
        Me.Label589.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label589.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label589.Location = New System.Drawing.Point(363, 5)
        Me.Label589.Name = "Label589"
        Me.Label589.Size = New System.Drawing.Size(70, 34)
        Me.Label589.TabIndex = 759
        Me.Label589.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label589.UseCompatibleTextRendering = True
        '
        'Label590
        '
        Me.Label590.BackColor = System.Drawing.Color.White
        Me.Label590.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub
End Class
