Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        '
        'Label590
        '
        Me.Label590.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label590.Location = New System.Drawing.Point(294, 5)
        Me.Label590.Name = "Label590"
        Me.Label590.Size = New System.Drawing.Size(70, 34)
        Me.Label590.TabIndex = 758
        Me.Label590.Text = "水　温"
        Me.Label590.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label590.UseCompatibleTextRendering = True
        '
        'Label597
        '
        Me.Label597.BackColor = System.Drawing.Color.White
        Me.Label597.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label597.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label597.Location = New System.Drawing.Point(218, 5)
        Me.Label597.Name = "Label597"
        Me.Label597.Size = New System.Drawing.Size(70, 34)
        Me.Label597.TabIndex = 757
        Me.Label597.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label597.UseCompatibleTextRendering = True
        '
        'Label598
        '
        Me.Label598.BackColor = System.Drawing.Color.White
        Me.Label598.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label598.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label598.Location = New System.Drawing.Point(149, 5)
        Me.Label598.Name = "Label598"
        Me.Label598.Size = New System.Drawing.Size(70, 34)
        Me.Label598.TabIndex = 756
        Me.Label598.Text = "風　速"
        Me.Label598.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label598.UseCompatibleTextRendering = True
        '
        'Label599
        '
        Me.Label599.BackColor = System.Drawing.Color.White
        Me.Label599.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label599.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label599.Location = New System.Drawing.Point(73, 5)
        Me.Label599.Name = "Label599"
        Me.Label599.Size = New System.Drawing.Size(70, 34)
        Me.Label599.TabIndex = 755
        Me.Label599.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label599.UseCompatibleTextRendering = True
        '
        'Label600
        '
        Me.Label600.BackColor = System.Drawing.Color.White
        Me.Label600.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label600.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label600.Location = New System.Drawing.Point(4, 5)
        Me.Label600.Name = "Label600"
        Me.Label600.Size = New System.Drawing.Size(70, 34)
        Me.Label600.TabIndex = 754
        Me.Label600.Text = "天　候"
        Me.Label600.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label600.UseCompatibleTextRendering = True
        '
        'Label601
        '
        Me.Label601.BackColor = System.Drawing.Color.White
        Me.Label601.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label601.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label601.Location = New System.Drawing.Point(654, 5)
        Me.Label601.Name = "Label601"
        Me.Label601.Size = New System.Drawing.Size(70, 34)
        Me.Label601.TabIndex = 753
        Me.Label601.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label601.UseCompatibleTextRendering = True
        '
        'Label602
        '
        Me.Label602.BackColor = System.Drawing.Color.White
        Me.Label602.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label602.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label602.Location = New System.Drawing.Point(585, 5)
        Me.Label602.Name = "Label602"
        Me.Label602.Size = New System.Drawing.Size(70, 34)
        Me.Label602.TabIndex = 752
        Me.Label602.Text = "気　温"
        Me.Label602.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label602.UseCompatibleTextRendering = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Panel23)
        Me.Panel3.Controls.Add(Me.Label591)
        Me.Panel3.Controls.Add(Me.Label592)
        Me.Panel3.Controls.Add(Me.Label593)
        Me.Panel3.Controls.Add(Me.Panel9)
        Me.Panel3.Controls.Add(Me.Label594)
        Me.Panel3.Controls.Add(Me.Label595)
        Me.Panel3.Controls.Add(Me.Label596)
        Me.Panel3.Controls.Add(Me.Label1263)
        Me.Panel3.Controls.Add(Me.Label1264)
        Me.Panel3.Controls.Add(Me.Label1265)
        Me.Panel3.Controls.Add(Me.Label1257)
        Me.Panel3.Controls.Add(Me.Label1258)
        Me.Panel3.Controls.Add(Me.Label1259)
        Me.Panel3.Controls.Add(Me.Label1260)
        Me.Panel3.Controls.Add(Me.Label1261)
        Me.Panel3.Controls.Add(Me.Label1262)
        Me.Panel3.Controls.Add(Me.Label1251)
        Me.Panel3.Controls.Add(Me.Label1252)
        Me.Panel3.Controls.Add(Me.Label1253)
        Me.Panel3.Controls.Add(Me.Label1254)
        Me.Panel3.Controls.Add(Me.Label1255)
        Me.Panel3.Controls.Add(Me.Label1256)
        Me.Panel3.Controls.Add(Me.Label750)
        Me.Panel3.Controls.Add(Me.Label751)
        Me.Panel3.Controls.Add(Me.Label1247)
        Me.Panel3.Controls.Add(Me.Label1248)
        Me.Panel3.Controls.Add(Me.Label1249)
        Me.Panel3.Controls.Add(Me.Label1250)
        Me.Panel3.Controls.Add(Me.Label738)
        Me.Panel3.Controls.Add(Me.Button12)
        Me.Panel3.Controls.Add(Me.Label753)
        Me.Panel3.Controls.Add(Me.Label739)
        Me.Panel3.Controls.Add(Me.Label754)
        Me.Panel3.Controls.Add(Me.PictureBox18)
        Me.Panel3.Controls.Add(Me.Label755)
        Me.Panel3.Controls.Add(Me.Label740)
        Me.Panel3.Controls.Add(Me.Label763)
        Me.Panel3.Controls.Add(Me.Label495)
        Me.Panel3.Controls.Add(Me.Label764)
        Me.Panel3.Controls.Add(Me.Label741)
        Me.Panel3.Controls.Add(Me.Label564)
        Me.Panel3.Controls.Add(Me.Label742)
        Me.Panel3.Controls.Add(Me.Label569)
        Me.Panel3.Controls.Add(Me.Label574)
        Me.Panel3.Controls.Add(Me.Label577)
        Me.Panel3.Controls.Add(Me.Label752)
        Me.Panel3.Controls.Add(Me.Label578)
        Me.Panel3.Controls.Add(Me.Label579)
        Me.Panel3.Controls.Add(Me.Label580)
        Me.Panel3.Controls.Add(Me.Label581)
        Me.Panel3.Controls.Add(Me.Label582)
        Me.Panel3.Controls.Add(Me.Label583)
        Me.Panel3.Controls.Add(Me.Label765)
        Me.Panel3.Controls.Add(Me.Label229)
        Me.Panel3.Controls.Add(Me.Label230)
        Me.Panel3.Controls.Add(Me.Label231)
        Me.Panel3.Controls.Add(Me.Label232)
        Me.Panel3.Controls.Add(Me.Label233)
        Me.Panel3.Controls.Add(Me.Label234)
        Me.Panel3.Controls.Add(Me.Label235)
        Me.Panel3.Controls.Add(Me.Label236)
        Me.Panel3.Controls.Add(Me.Label237)
        Me.Panel3.Controls.Add(Me.Label238)
        Me.Panel3.Controls.Add(Me.Label294)
        Me.Panel3.Controls.Add(Me.Label283)
        Me.Panel3.Controls.Add(Me.Label281)
        Me.Panel3.Controls.Add(Me.Label282)
        Me.Panel3.Controls.Add(Me.Label269)
        Me.Panel3.Controls.Add(Me.Label270)
        Me.Panel3.Controls.Add(Me.Label239)
        Me.Panel3.Controls.Add(Me.Label240)
        Me.Panel3.Controls.Add(Me.Label241)
        Me.Panel3.Controls.Add(Me.Label242)
        Me.Panel3.Controls.Add(Me.Label243)
        Me.Panel3.Controls.Add(Me.Label244)
        Me.Panel3.Controls.Add(Me.Label245)
        Me.Panel3.Controls.Add(Me.Label246)
        Me.Panel3.Controls.Add(Me.Label247)
        Me.Panel3.Controls.Add(Me.Label248)
        Me.Panel3.Controls.Add(Me.Label249)
        Me.Panel3.Controls.Add(Me.Label250)
        Me.Panel3.Controls.Add(Me.Label251)
        Me.Panel3.Controls.Add(Me.Label252)
        Me.Panel3.Controls.Add(Me.Label253)
        Me.Panel3.Controls.Add(Me.Label254)
        Me.Panel3.Controls.Add(Me.Label255)
        Me.Panel3.Controls.Add(Me.Label256)
        Me.Panel3.Controls.Add(Me.Label257)
        Me.Panel3.Controls.Add(Me.Label258)
        Me.Panel3.Controls.Add(Me.Label2)
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.Label123)
        Me.Panel3.Controls.Add(Me.Label124)
        Me.Panel3.Controls.Add(Me.Label125)
        Me.Panel3.Controls.Add(Me.Label126)
        Me.Panel3.Controls.Add(Me.Label127)
        Me.Panel3.Controls.Add(Me.Label293)
        Me.Panel3.Controls.Add(Me.Label284)
        Me.Panel3.Controls.Add(Me.Label279)
        Me.Panel3.Controls.Add(Me.Label280)
        Me.Panel3.Controls.Add(Me.Label267)
        Me.Panel3.Controls.Add(Me.Label268)
        Me.Panel3.Controls.Add(Me.Label199)
        Me.Panel3.Controls.Add(Me.Label200)
        Me.Panel3.Controls.Add(Me.Label201)
        Me.Panel3.Controls.Add(Me.Label202)
        Me.Panel3.Controls.Add(Me.Label203)
        Me.Panel3.Controls.Add(Me.Label204)
        Me.Panel3.Controls.Add(Me.Label205)
        Me.Panel3.Controls.Add(Me.Label206)
        Me.Panel3.Controls.Add(Me.Label207)
        Me.Panel3.Controls.Add(Me.Label208)
        Me.Panel3.Controls.Add(Me.Label209)
        Me.Panel3.Controls.Add(Me.Label210)
        Me.Panel3.Controls.Add(Me.Label211)
        Me.Panel3.Controls.Add(Me.Label212)
        Me.Panel3.Controls.Add(Me.Label213)
        Me.Panel3.Controls.Add(Me.Label214)
        Me.Panel3.Controls.Add(Me.Label215)
        Me.Panel3.Controls.Add(Me.Label216)
        Me.Panel3.Controls.Add(Me.Label217)
        Me.Panel3.Controls.Add(Me.Label218)
        Me.Panel3.Controls.Add(Me.Label219)
        Me.Panel3.Controls.Add(Me.Label220)
        Me.Panel3.Controls.Add(Me.Label221)
        Me.Panel3.Controls.Add(Me.Label222)
        Me.Panel3.Controls.Add(Me.Label223)
        Me.Panel3.Controls.Add(Me.Label224)
        Me.Panel3.Controls.Add(Me.Label225)
        Me.Panel3.Controls.Add(Me.Label226)
        Me.Panel3.Controls.Add(Me.Label227)
        Me.Panel3.Controls.Add(Me.Label228)
        Me.Panel3.Controls.Add(Me.Label128)
        Me.Panel3.Controls.Add(Me.Label129)
        Me.Panel3.Controls.Add(Me.Label130)
        Me.Panel3.Controls.Add(Me.Label131)
        Me.Panel3.Controls.Add(Me.Label132)
        Me.Panel3.Controls.Add(Me.Label133)
        Me.Panel3.Controls.Add(Me.Label134)
        Me.Panel3.Controls.Add(Me.Label135)
        Me.Panel3.Controls.Add(Me.Label136)
        Me.Panel3.Controls.Add(Me.Label137)
        Me.Panel3.Controls.Add(Me.Label138)
        Me.Panel3.Controls.Add(Me.Label139)
        Me.Panel3.Controls.Add(Me.Label292)
        Me.Panel3.Controls.Add(Me.Label285)
        Me.Panel3.Controls.Add(Me.Label277)
        Me.Panel3.Controls.Add(Me.Label278)
        Me.Panel3.Controls.Add(Me.Label265)
        Me.Panel3.Controls.Add(Me.Label266)
        Me.Panel3.Controls.Add(Me.Label169)
        Me.Panel3.Controls.Add(Me.Label170)
        Me.Panel3.Controls.Add(Me.Label171)
        Me.Panel3.Controls.Add(Me.Label172)
        Me.Panel3.Controls.Add(Me.Label173)
        Me.Panel3.Controls.Add(Me.Label174)
        Me.Panel3.Controls.Add(Me.Label175)
        Me.Panel3.Controls.Add(Me.Label176)
        Me.Panel3.Controls.Add(Me.Label177)
        Me.Panel3.Controls.Add(Me.Label178)
        Me.Panel3.Controls.Add(Me.Label179)
        Me.Panel3.Controls.Add(Me.Label180)
        Me.Panel3.Controls.Add(Me.Label181)
        Me.Panel3.Controls.Add(Me.Label182)
        Me.Panel3.Controls.Add(Me.Label183)
        Me.Panel3.Controls.Add(Me.Label184)
        Me.Panel3.Controls.Add(Me.Label185)
        Me.Panel3.Controls.Add(Me.Label186)
        Me.Panel3.Controls.Add(Me.Label187)
        Me.Panel3.Controls.Add(Me.Label140)
        Me.Panel3.Controls.Add(Me.Label189)
        Me.Panel3.Controls.Add(Me.Label190)
        Me.Panel3.Controls.Add(Me.Label191)
        Me.Panel3.Controls.Add(Me.Label192)
        Me.Panel3.Controls.Add(Me.Label193)
        Me.Panel3.Controls.Add(Me.Label194)
        Me.Panel3.Controls.Add(Me.Label195)
        Me.Panel3.Controls.Add(Me.Label196)
        Me.Panel3.Controls.Add(Me.Label197)
        Me.Panel3.Controls.Add(Me.Label198)
        Me.Panel3.Controls.Add(Me.Label141)
        Me.Panel3.Controls.Add(Me.Label142)
        Me.Panel3.Controls.Add(Me.Label143)
        Me.Panel3.Controls.Add(Me.Label144)
        Me.Panel3.Controls.Add(Me.Label145)
        Me.Panel3.Controls.Add(Me.Label146)
        Me.Panel3.Controls.Add(Me.Label147)
        Me.Panel3.Controls.Add(Me.Label148)
        Me.Panel3.Controls.Add(Me.Label149)
        Me.Panel3.Controls.Add(Me.Label150)
        Me.Panel3.Controls.Add(Me.Label151)
        Me.Panel3.Controls.Add(Me.Label152)
        Me.Panel3.Controls.Add(Me.Label291)
        Me.Panel3.Controls.Add(Me.Label286)
        Me.Panel3.Controls.Add(Me.Label275)
        Me.Panel3.Controls.Add(Me.Label276)
        Me.Panel3.Controls.Add(Me.Label263)
        Me.Panel3.Controls.Add(Me.Label264)
        Me.Panel3.Controls.Add(Me.Label153)
        Me.Panel3.Controls.Add(Me.Label154)
        Me.Panel3.Controls.Add(Me.Label155)
        Me.Panel3.Controls.Add(Me.Label156)
        Me.Panel3.Controls.Add(Me.Label157)
        Me.Panel3.Controls.Add(Me.Label158)
        Me.Panel3.Controls.Add(Me.Label159)
        Me.Panel3.Controls.Add(Me.Label160)
        Me.Panel3.Controls.Add(Me.Label161)
        Me.Panel3.Controls.Add(Me.Label162)
        Me.Panel3.Controls.Add(Me.Label163)
        Me.Panel3.Controls.Add(Me.Label164)
        Me.Panel3.Controls.Add(Me.Label165)
        Me.Panel3.Controls.Add(Me.Label166)
        Me.Panel3.Controls.Add(Me.Label167)
        Me.Panel3.Controls.Add(Me.Label168)
        Me.Panel3.Controls.Add(Me.Label259)
        Me.Panel3.Controls.Add(Me.Label260)
        Me.Panel3.Controls.Add(Me.Label261)
        Me.Panel3.Controls.Add(Me.Label262)
        Me.Panel3.Controls.Add(Me.Label271)
        Me.Panel3.Controls.Add(Me.Label272)
        Me.Panel3.Controls.Add(Me.Label273)
        Me.Panel3.Controls.Add(Me.Label274)
        Me.Panel3.Controls.Add(Me.Label287)
        Me.Panel3.Controls.Add(Me.Label288)
        Me.Panel3.Controls.Add(Me.Label289)
        Me.Panel3.Controls.Add(Me.Label290)
        Me.Panel3.Controls.Add(Me.Label295)
        Me.Panel3.Controls.Add(Me.Label296)
        Me.Panel3.Controls.Add(Me.Label297)
        Me.Panel3.Controls.Add(Me.Label298)
        Me.Panel3.Controls.Add(Me.Label299)
        Me.Panel3.Controls.Add(Me.Label300)
        Me.Panel3.Controls.Add(Me.Label301)
        Me.Panel3.Controls.Add(Me.Label302)
        Me.Panel3.Controls.Add(Me.Label303)
        Me.Panel3.Controls.Add(Me.Label304)
        Me.Panel3.Controls.Add(Me.Label305)
        Me.Panel3.Controls.Add(Me.Label306)
        Me.Panel3.Controls.Add(Me.Label307)
        Me.Panel3.Controls.Add(Me.Label308)
        Me.Panel3.Controls.Add(Me.Label309)
        Me.Panel3.Controls.Add(Me.Label310)
        Me.Panel3.Controls.Add(Me.Label311)
        Me.Panel3.Controls.Add(Me.Label312)
        Me.Panel3.Controls.Add(Me.Label313)
        Me.Panel3.Controls.Add(Me.Label314)
        Me.Panel3.Controls.Add(Me.Label315)
        Me.Panel3.Controls.Add(Me.Label316)
        Me.Panel3.Controls.Add(Me.Label317)
        Me.Panel3.Controls.Add(Me.Label318)
        Me.Panel3.Controls.Add(Me.Label319)
        Me.Panel3.Controls.Add(Me.Label320)
        Me.Panel3.Controls.Add(Me.Label321)
        Me.Panel3.Controls.Add(Me.Label322)
        Me.Panel3.Controls.Add(Me.Label323)
        Me.Panel3.Controls.Add(Me.Label324)
        Me.Panel3.Controls.Add(Me.Label325)
        Me.Panel3.Controls.Add(Me.Label326)
        Me.Panel3.Controls.Add(Me.Label327)
        Me.Panel3.Controls.Add(Me.Label328)
        Me.Panel3.Controls.Add(Me.Label329)
        Me.Panel3.Controls.Add(Me.Label330)
        Me.Panel3.Controls.Add(Me.Label331)
        Me.Panel3.Controls.Add(Me.Label332)
        Me.Panel3.Controls.Add(Me.Label333)
        Me.Panel3.Controls.Add(Me.Label334)
        Me.Panel3.Controls.Add(Me.Label335)
        Me.Panel3.Controls.Add(Me.Label336)
        Me.Panel3.Controls.Add(Me.Label337)
        Me.Panel3.Controls.Add(Me.Label338)
        Me.Panel3.Controls.Add(Me.Label339)
        Me.Panel3.Controls.Add(Me.Label340)
        Me.Panel3.Controls.Add(Me.Label341)
        Me.Panel3.Controls.Add(Me.Label342)
        Me.Panel3.Controls.Add(Me.Label343)
        Me.Panel3.Controls.Add(Me.Label344)
        Me.Panel3.Controls.Add(Me.Label345)
        Me.Panel3.Controls.Add(Me.Label346)
        Me.Panel3.Controls.Add(Me.Label347)
        Me.Panel3.Controls.Add(Me.Label348)
        Me.Panel3.Controls.Add(Me.Label349)
        Me.Panel3.Controls.Add(Me.Label350)
        Me.Panel3.Controls.Add(Me.Label351)
        Me.Panel3.Controls.Add(Me.Label352)
        Me.Panel3.Controls.Add(Me.Label353)
        Me.Panel3.Controls.Add(Me.Label354)
        Me.Panel3.Controls.Add(Me.Label355)
        Me.Panel3.Controls.Add(Me.Label356)
        Me.Panel3.Controls.Add(Me.Label357)
        Me.Panel3.Controls.Add(Me.Label358)
        Me.Panel3.Controls.Add(Me.Label359)
        Me.Panel3.Controls.Add(Me.Label360)
        Me.Panel3.Controls.Add(Me.Label361)
        Me.Panel3.Controls.Add(Me.Label362)
        Me.Panel3.Controls.Add(Me.Label363)
        Me.Panel3.Controls.Add(Me.Label364)
        Me.Panel3.Controls.Add(Me.Label365)
        Me.Panel3.Controls.Add(Me.Label366)
        Me.Panel3.Controls.Add(Me.Label367)
        Me.Panel3.Controls.Add(Me.Label368)
        Me.Panel3.Controls.Add(Me.Label369)
        Me.Panel3.Controls.Add(Me.Label370)
        Me.Panel3.Controls.Add(Me.Label371)
        Me.Panel3.Controls.Add(Me.Label372)
        Me.Panel3.Controls.Add(Me.Label374)
        Me.Panel3.Controls.Add(Me.Label375)
        Me.Panel3.Controls.Add(Me.Label376)
        Me.Panel3.Controls.Add(Me.Label377)
        Me.Panel3.Controls.Add(Me.Label378)
        Me.Panel3.Controls.Add(Me.Label379)
        Me.Panel3.Controls.Add(Me.Label381)
        Me.Panel3.Controls.Add(Me.Label382)
        Me.Panel3.Controls.Add(Me.Label383)
        Me.Panel3.Controls.Add(Me.Label384)
        Me.Panel3.Controls.Add(Me.Label385)
        Me.Panel3.Controls.Add(Me.Label386)
        Me.Panel3.Controls.Add(Me.Label388)
        Me.Panel3.Controls.Add(Me.Label389)
        Me.Panel3.Controls.Add(Me.Label390)
        Me.Panel3.Controls.Add(Me.Label391)
        Me.Panel3.Controls.Add(Me.Label392)
        Me.Panel3.Controls.Add(Me.Label393)
        Me.Panel3.Controls.Add(Me.Label394)
        Me.Panel3.Controls.Add(Me.Label395)
        Me.Panel3.Controls.Add(Me.Label396)
        Me.Panel3.Controls.Add(Me.Label397)
        Me.Panel3.Controls.Add(Me.Label398)
        Me.Panel3.Controls.Add(Me.Label399)
        Me.Panel3.Controls.Add(Me.Label400)
        Me.Panel3.Controls.Add(Me.Label401)
        Me.Panel3.Controls.Add(Me.Label402)
        Me.Panel3.Controls.Add(Me.Label403)
        Me.Panel3.Controls.Add(Me.Label404)
        Me.Panel3.Controls.Add(Me.Label405)
        Me.Panel3.Controls.Add(Me.Label406)
        Me.Panel3.Controls.Add(Me.Label407)
        Me.Panel3.Controls.Add(Me.Label408)
        Me.Panel3.Controls.Add(Me.Label409)
        Me.Panel3.Controls.Add(Me.Label410)
        Me.Panel3.Controls.Add(Me.Label411)
        Me.Panel3.Controls.Add(Me.Label412)
        Me.Panel3.Controls.Add(Me.Label413)
        Me.Panel3.Controls.Add(Me.Label414)
        Me.Panel3.Controls.Add(Me.Label415)
        Me.Panel3.Controls.Add(Me.Label416)
        Me.Panel3.Controls.Add(Me.Label417)
        Me.Panel3.Controls.Add(Me.Label418)
        Me.Panel3.Controls.Add(Me.Label419)
        Me.Panel3.Controls.Add(Me.Label420)
        Me.Panel3.Controls.Add(Me.Label421)
        Me.Panel3.Controls.Add(Me.Label422)
        Me.Panel3.Controls.Add(Me.Label423)
        Me.Panel3.Controls.Add(Me.Label424)
        Me.Panel3.Controls.Add(Me.Label425)
        Me.Panel3.Controls.Add(Me.Label426)
        Me.Panel3.Controls.Add(Me.Label427)
        Me.Panel3.Controls.Add(Me.Label428)
        Me.Panel3.Controls.Add(Me.Label434)
        Me.Panel3.Controls.Add(Me.Label584)
        Me.Panel3.Controls.Add(Me.Label380)
        Me.Panel3.Controls.Add(Me.Label433)
        Me.Panel3.Controls.Add(Me.Label432)
        Me.Panel3.Controls.Add(Me.Label431)
        Me.Panel3.Controls.Add(Me.Label430)
        Me.Panel3.Controls.Add(Me.Label429)
        Me.Panel3.Controls.Add(Me.Label387)
        Me.Panel3.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel3.Location = New System.Drawing.Point(5, 54)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(687, 365)
        Me.Panel3.TabIndex = 1
        '
        'Label591
        '
        Me.Label591.BackColor = System.Drawing.Color.Lime
        Me.Label591.Location = New System.Drawing.Point(5, 311)
        Me.Label591.Name = "Label591"
        Me.Label591.Size = New System.Drawing.Size(9, 47)
        Me.Label591.TabIndex = 669
        Me.Label591.Text = "6"
        Me.Label591.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label591.UseCompatibleTextRendering = True
        '
        'Label592
        '
        Me.Label592.BackColor = System.Drawing.Color.Yellow
        Me.Label592.Location = New System.Drawing.Point(0, 261)
        Me.Label592.Name = "Label592"
        Me.Label592.Size = New System.Drawing.Size(9, 47)
        Me.Label592.TabIndex = 668
        Me.Label592.Text = "5"
        Me.Label592.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label592.UseCompatibleTextRendering = True
        '
        'Label593
        '
        Me.Label593.BackColor = System.Drawing.Color.Blue
        Me.Label593.ForeColor = System.Drawing.Color.White
        Me.Label593.Location = New System.Drawing.Point(5, 211)
        Me.Label593.Name = "Label593"
        Me.Label593.Size = New System.Drawing.Size(9, 47)
        Me.Label593.TabIndex = 667
        Me.Label593.Text = "4"
        Me.Label593.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label593.UseCompatibleTextRendering = True
        '
        'Label594
        '
        Me.Label594.BackColor = System.Drawing.Color.Red
        Me.Label594.ForeColor = System.Drawing.Color.White
        Me.Label594.Location = New System.Drawing.Point(5, 161)
        Me.Label594.Name = "Label594"
        Me.Label594.Size = New System.Drawing.Size(10, 47)
        Me.Label594.TabIndex = 666
        Me.Label594.Text = "3"
        Me.Label594.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label594.UseCompatibleTextRendering = True
        '
        'Label595
        '
        Me.Label595.BackColor = System.Drawing.Color.Black
        Me.Label595.ForeColor = System.Drawing.Color.White
        Me.Label595.Location = New System.Drawing.Point(5, 111)
        Me.Label595.Name = "Label595"
        Me.Label595.Size = New System.Drawing.Size(9, 47)
        Me.Label595.TabIndex = 665
        Me.Label595.Text = "2"
        Me.Label595.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label595.UseCompatibleTextRendering = True
        '
        'Label596
        '
        Me.Label596.BackColor = System.Drawing.Color.White
        Me.Label596.Location = New System.Drawing.Point(5, 61)
        Me.Label596.Name = "Label596"
        Me.Label596.Size = New System.Drawing.Size(9, 47)
        Me.Label596.TabIndex = 664
        Me.Label596.Text = "1"
        Me.Label596.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label596.UseCompatibleTextRendering = True
        '
        'Label1263
        '
        Me.Label1263.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1263.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1263.Location = New System.Drawing.Point(664, 36)
        Me.Label1263.Name = "Label1263"
        Me.Label1263.Size = New System.Drawing.Size(20, 16)
        Me.Label1263.TabIndex = 704
        Me.Label1263.Text = "st"
        Me.Label1263.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1263.UseCompatibleTextRendering = True
        '
        'Label1264
        '
        Me.Label1264.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1264.Location = New System.Drawing.Point(664, 20)
        Me.Label1264.Name = "Label1264"
        Me.Label1264.Size = New System.Drawing.Size(20, 16)
        Me.Label1264.TabIndex = 703
        Me.Label1264.Text = "コ"
        Me.Label1264.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1264.UseCompatibleTextRendering = True
        '
        'Label1265
        '
        Me.Label1265.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1265.Location = New System.Drawing.Point(664, 5)
        Me.Label1265.Name = "Label1265"
        Me.Label1265.Size = New System.Drawing.Size(20, 16)
        Me.Label1265.TabIndex = 702
        Me.Label1265.Text = "着"
        Me.Label1265.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1265.UseCompatibleTextRendering = True
        '
        'Label1257
        '
        Me.Label1257.BackColor = System.Drawing.Color.White
        Me.Label1257.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1257.Location = New System.Drawing.Point(664, 342)
        Me.Label1257.Name = "Label1257"
        Me.Label1257.Size = New System.Drawing.Size(20, 16)
        Me.Label1257.TabIndex = 701
        Me.Label1257.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1257.UseCompatibleTextRendering = True
        '
        'Label1258
        '
        Me.Label1258.BackColor = System.Drawing.Color.White
        Me.Label1258.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1258.Location = New System.Drawing.Point(664, 292)
        Me.Label1258.Name = "Label1258"
        Me.Label1258.Size = New System.Drawing.Size(20, 16)
        Me.Label1258.TabIndex = 700
        Me.Label1258.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1258.UseCompatibleTextRendering = True
        '
        'Label1259
        '
        Me.Label1259.BackColor = System.Drawing.Color.White
        Me.Label1259.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1259.Location = New System.Drawing.Point(664, 242)
        Me.Label1259.Name = "Label1259"
        Me.Label1259.Size = New System.Drawing.Size(20, 16)
        Me.Label1259.TabIndex = 699
        Me.Label1259.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1259.UseCompatibleTextRendering = True
        '
        'Label1260
        '
        Me.Label1260.BackColor = System.Drawing.Color.White
        Me.Label1260.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1260.Location = New System.Drawing.Point(664, 192)
        Me.Label1260.Name = "Label1260"
        Me.Label1260.Size = New System.Drawing.Size(20, 16)
        Me.Label1260.TabIndex = 698
        Me.Label1260.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1260.UseCompatibleTextRendering = True
        '
        'Label1261
        '
        Me.Label1261.BackColor = System.Drawing.Color.White
        Me.Label1261.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1261.Location = New System.Drawing.Point(664, 142)
        Me.Label1261.Name = "Label1261"
        Me.Label1261.Size = New System.Drawing.Size(20, 16)
        Me.Label1261.TabIndex = 697
        Me.Label1261.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1261.UseCompatibleTextRendering = True
        '
        'Label1262
        '
        Me.Label1262.BackColor = System.Drawing.Color.White
        Me.Label1262.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1262.Location = New System.Drawing.Point(664, 92)
        Me.Label1262.Name = "Label1262"
        Me.Label1262.Size = New System.Drawing.Size(20, 16)
        Me.Label1262.TabIndex = 696
        Me.Label1262.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1262.UseCompatibleTextRendering = True
        '
        'Label1251
        '
        Me.Label1251.BackColor = System.Drawing.Color.White
        Me.Label1251.Location = New System.Drawing.Point(664, 326)
        Me.Label1251.Name = "Label1251"
        Me.Label1251.Size = New System.Drawing.Size(20, 16)
        Me.Label1251.TabIndex = 695
        Me.Label1251.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1251.UseCompatibleTextRendering = True
        '
        'Label1252
        '
        Me.Label1252.BackColor = System.Drawing.Color.White
        Me.Label1252.Location = New System.Drawing.Point(664, 276)
        Me.Label1252.Name = "Label1252"
        Me.Label1252.Size = New System.Drawing.Size(20, 16)
        Me.Label1252.TabIndex = 694
        Me.Label1252.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1252.UseCompatibleTextRendering = True
        '
        'Label1253
        '
        Me.Label1253.BackColor = System.Drawing.Color.White
        Me.Label1253.Location = New System.Drawing.Point(664, 226)
        Me.Label1253.Name = "Label1253"
        Me.Label1253.Size = New System.Drawing.Size(20, 16)
        Me.Label1253.TabIndex = 693
        Me.Label1253.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1253.UseCompatibleTextRendering = True
        '
        'Label1254
        '
        Me.Label1254.BackColor = System.Drawing.Color.White
        Me.Label1254.Location = New System.Drawing.Point(664, 176)
        Me.Label1254.Name = "Label1254"
        Me.Label1254.Size = New System.Drawing.Size(20, 16)
        Me.Label1254.TabIndex = 692
        Me.Label1254.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1254.UseCompatibleTextRendering = True
        '
        'Label1255
        '
        Me.Label1255.BackColor = System.Drawing.Color.White
        Me.Label1255.Location = New System.Drawing.Point(664, 126)
        Me.Label1255.Name = "Label1255"
        Me.Label1255.Size = New System.Drawing.Size(20, 16)
        Me.Label1255.TabIndex = 691
        Me.Label1255.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1255.UseCompatibleTextRendering = True
        '
        'Label1256
        '
        Me.Label1256.BackColor = System.Drawing.Color.White
        Me.Label1256.Location = New System.Drawing.Point(664, 76)
        Me.Label1256.Name = "Label1256"
        Me.Label1256.Size = New System.Drawing.Size(20, 16)
        Me.Label1256.TabIndex = 690
        Me.Label1256.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1256.UseCompatibleTextRendering = True
        '
        'Label750
        '
        Me.Label750.BackColor = System.Drawing.Color.White
        Me.Label750.Location = New System.Drawing.Point(664, 311)
        Me.Label750.Name = "Label750"
        Me.Label750.Size = New System.Drawing.Size(20, 16)
        Me.Label750.TabIndex = 689
        Me.Label750.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label750.UseCompatibleTextRendering = True
        '
        'Label751
        '
        Me.Label751.BackColor = System.Drawing.Color.White
        Me.Label751.Location = New System.Drawing.Point(664, 261)
        Me.Label751.Name = "Label751"
        Me.Label751.Size = New System.Drawing.Size(20, 16)
        Me.Label751.TabIndex = 688
        Me.Label751.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label751.UseCompatibleTextRendering = True
        '
        'Label1247
        '
        Me.Label1247.BackColor = System.Drawing.Color.White
        Me.Label1247.Location = New System.Drawing.Point(664, 211)
        Me.Label1247.Name = "Label1247"
        Me.Label1247.Size = New System.Drawing.Size(20, 16)
        Me.Label1247.TabIndex = 687
        Me.Label1247.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1247.UseCompatibleTextRendering = True
        '
        'Label1248
        '
        Me.Label1248.BackColor = System.Drawing.Color.White
        Me.Label1248.Location = New System.Drawing.Point(664, 161)
        Me.Label1248.Name = "Label1248"
        Me.Label1248.Size = New System.Drawing.Size(20, 16)
        Me.Label1248.TabIndex = 686
        Me.Label1248.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1248.UseCompatibleTextRendering = True
        '
        'Label1249
        '
        Me.Label1249.BackColor = System.Drawing.Color.White
        Me.Label1249.Location = New System.Drawing.Point(664, 111)
        Me.Label1249.Name = "Label1249"
        Me.Label1249.Size = New System.Drawing.Size(20, 16)
        Me.Label1249.TabIndex = 685
        Me.Label1249.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1249.UseCompatibleTextRendering = True
        '
        'Label1250
        '
        Me.Label1250.BackColor = System.Drawing.Color.White
        Me.Label1250.Location = New System.Drawing.Point(664, 61)
        Me.Label1250.Name = "Label1250"
        Me.Label1250.Size = New System.Drawing.Size(20, 16)
        Me.Label1250.TabIndex = 684
        Me.Label1250.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1250.UseCompatibleTextRendering = True
        '
        'Label738
        '
        Me.Label738.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label738.Location = New System.Drawing.Point(10, 343)
        Me.Label738.Name = "Label738"
        Me.Label738.Size = New System.Drawing.Size(20, 15)
        Me.Label738.TabIndex = 683
        Me.Label738.Text = "F"
        Me.Label738.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label738.UseCompatibleTextRendering = True
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Blue
        Me.Button12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button12.ForeColor = System.Drawing.Color.Transparent
        Me.Button12.Location = New System.Drawing.Point(506, 45)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(46, 22)
        Me.Button12.TabIndex = 663
        Me.Button12.Text = "スタート"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Label753
        '
        Me.Label753.BackColor = System.Drawing.Color.White
        Me.Label753.Location = New System.Drawing.Point(32, 343)
        Me.Label753.Name = "Label753"
        Me.Label753.Size = New System.Drawing.Size(20, 15)
        Me.Label753.TabIndex = 675
        Me.Label753.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label753.UseCompatibleTextRendering = True
        '
        'Label739
        '
        Me.Label739.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label739.Location = New System.Drawing.Point(10, 293)
        Me.Label739.Name = "Label739"
        Me.Label739.Size = New System.Drawing.Size(20, 15)
        Me.Label739.TabIndex = 682
        Me.Label739.Text = "F"
        Me.Label739.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label739.UseCompatibleTextRendering = True
        '
        'Label754
        '
        Me.Label754.BackColor = System.Drawing.Color.White
        Me.Label754.Location = New System.Drawing.Point(32, 293)
        Me.Label754.Name = "Label754"
        Me.Label754.Size = New System.Drawing.Size(20, 15)
        Me.Label754.TabIndex = 674
        Me.Label754.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label754.UseCompatibleTextRendering = True
        '
        'PictureBox18
        '
        Me.PictureBox18.Location = New System.Drawing.Point(5, 395)
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.Size = New System.Drawing.Size(830, 29)
        Me.PictureBox18.TabIndex = 603
        Me.PictureBox18.TabStop = False
        '
        'Label755
        '
        Me.Label755.BackColor = System.Drawing.Color.White
        Me.Label755.Location = New System.Drawing.Point(32, 243)
        Me.Label755.Name = "Label755"
        Me.Label755.Size = New System.Drawing.Size(20, 15)
        Me.Label755.TabIndex = 673
        Me.Label755.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label755.UseCompatibleTextRendering = True
        '
        'Label740
        '
        Me.Label740.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label740.Location = New System.Drawing.Point(10, 243)
        Me.Label740.Name = "Label740"
        Me.Label740.Size = New System.Drawing.Size(20, 15)
        Me.Label740.TabIndex = 681
        Me.Label740.Text = "F"
        Me.Label740.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label740.UseCompatibleTextRendering = True
        '
        'Label763
        '
        Me.Label763.BackColor = System.Drawing.Color.White
        Me.Label763.Location = New System.Drawing.Point(32, 194)
        Me.Label763.Name = "Label763"
        Me.Label763.Size = New System.Drawing.Size(20, 15)
        Me.Label763.TabIndex = 672
        Me.Label763.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label763.UseCompatibleTextRendering = True
        '
        'Label495
        '
        Me.Label495.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label495.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label495.Location = New System.Drawing.Point(512, 335)
        Me.Label495.Name = "Label495"
        Me.Label495.Size = New System.Drawing.Size(30, 23)
        Me.Label495.TabIndex = 662
        Me.Label495.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label495.UseCompatibleTextRendering = True
        '
        'Label764
        '
        Me.Label764.BackColor = System.Drawing.Color.White
        Me.Label764.Location = New System.Drawing.Point(32, 143)
        Me.Label764.Name = "Label764"
        Me.Label764.Size = New System.Drawing.Size(20, 15)
        Me.Label764.TabIndex = 671
        Me.Label764.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label764.UseCompatibleTextRendering = True
        '
        'Label741
        '
        Me.Label741.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label741.Location = New System.Drawing.Point(10, 194)
        Me.Label741.Name = "Label741"
        Me.Label741.Size = New System.Drawing.Size(20, 15)
        Me.Label741.TabIndex = 680
        Me.Label741.Text = "F"
        Me.Label741.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label741.UseCompatibleTextRendering = True
        '
        'Label564
        '
        Me.Label564.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label564.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label564.Location = New System.Drawing.Point(512, 311)
        Me.Label564.Name = "Label564"
        Me.Label564.Size = New System.Drawing.Size(30, 23)
        Me.Label564.TabIndex = 661
        Me.Label564.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label564.UseCompatibleTextRendering = True
        '
        'Label742
        '
        Me.Label742.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label742.Location = New System.Drawing.Point(10, 143)
        Me.Label742.Name = "Label742"
        Me.Label742.Size = New System.Drawing.Size(20, 15)
        Me.Label742.TabIndex = 679
        Me.Label742.Text = "F"
        Me.Label742.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label742.UseCompatibleTextRendering = True
        '
        'Label569
        '
        Me.Label569.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label569.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label569.Location = New System.Drawing.Point(512, 285)
        Me.Label569.Name = "Label569"
        Me.Label569.Size = New System.Drawing.Size(30, 23)
        Me.Label569.TabIndex = 660
        Me.Label569.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label569.UseCompatibleTextRendering = True
        '
        'Label574
        '
        Me.Label574.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label574.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label574.Location = New System.Drawing.Point(512, 261)
        Me.Label574.Name = "Label574"
        Me.Label574.Size = New System.Drawing.Size(30, 23)
        Me.Label574.TabIndex = 659
        Me.Label574.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label574.UseCompatibleTextRendering = True
        '
        'Label577
        '
        Me.Label577.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label577.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label577.Location = New System.Drawing.Point(512, 235)
        Me.Label577.Name = "Label577"
        Me.Label577.Size = New System.Drawing.Size(30, 23)
        Me.Label577.TabIndex = 658
        Me.Label577.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label577.UseCompatibleTextRendering = True
        '
        'Label752
        '
        Me.Label752.BackColor = System.Drawing.Color.White
        Me.Label752.Location = New System.Drawing.Point(10, 93)
        Me.Label752.Name = "Label752"
        Me.Label752.Size = New System.Drawing.Size(20, 15)
        Me.Label752.TabIndex = 676
        Me.Label752.Text = "F"
        Me.Label752.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label752.UseCompatibleTextRendering = True
        '
        'Label578
        '
        Me.Label578.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label578.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label578.Location = New System.Drawing.Point(512, 211)
        Me.Label578.Name = "Label578"
        Me.Label578.Size = New System.Drawing.Size(30, 23)
        Me.Label578.TabIndex = 657
        Me.Label578.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label578.UseCompatibleTextRendering = True
        '
        'Label579
        '
        Me.Label579.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label579.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label579.Location = New System.Drawing.Point(512, 186)
        Me.Label579.Name = "Label579"
        Me.Label579.Size = New System.Drawing.Size(30, 23)
        Me.Label579.TabIndex = 656
        Me.Label579.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label579.UseCompatibleTextRendering = True
        '
        'Label580
        '
        Me.Label580.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label580.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label580.Location = New System.Drawing.Point(512, 161)
        Me.Label580.Name = "Label580"
        Me.Label580.Size = New System.Drawing.Size(30, 23)
        Me.Label580.TabIndex = 655
        Me.Label580.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label580.UseCompatibleTextRendering = True
        '
        'Label581
        '
        Me.Label581.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label581.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label581.Location = New System.Drawing.Point(512, 111)
        Me.Label581.Name = "Label581"
        Me.Label581.Size = New System.Drawing.Size(30, 23)
        Me.Label581.TabIndex = 654
        Me.Label581.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label581.UseCompatibleTextRendering = True
        '
        'Label582
        '
        Me.Label582.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label582.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label582.Location = New System.Drawing.Point(512, 135)
        Me.Label582.Name = "Label582"
        Me.Label582.Size = New System.Drawing.Size(30, 23)
        Me.Label582.TabIndex = 653
        Me.Label582.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label582.UseCompatibleTextRendering = True
        '
        'Label583
        '
        Me.Label583.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label583.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label583.Location = New System.Drawing.Point(512, 85)
        Me.Label583.Name = "Label583"
        Me.Label583.Size = New System.Drawing.Size(30, 23)
        Me.Label583.TabIndex = 652
        Me.Label583.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label583.UseCompatibleTextRendering = True
        '
        'Label765
        '
        Me.Label765.BackColor = System.Drawing.Color.White
        Me.Label765.Location = New System.Drawing.Point(32, 93)
        Me.Label765.Name = "Label765"
        Me.Label765.Size = New System.Drawing.Size(20, 15)
        Me.Label765.TabIndex = 670
        Me.Label765.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label765.UseCompatibleTextRendering = True
        '
        'Label229
        '
        Me.Label229.BackColor = System.Drawing.Color.White
        Me.Label229.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label229.Location = New System.Drawing.Point(490, 343)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(20, 15)
        Me.Label229.TabIndex = 638
        Me.Label229.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label229.UseCompatibleTextRendering = True
        '
        'Label230
        '
        Me.Label230.BackColor = System.Drawing.Color.White
        Me.Label230.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label230.Location = New System.Drawing.Point(468, 343)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(20, 15)
        Me.Label230.TabIndex = 637
        Me.Label230.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label230.UseCompatibleTextRendering = True
        '
        'Label231
        '
        Me.Label231.BackColor = System.Drawing.Color.White
        Me.Label231.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label231.Location = New System.Drawing.Point(446, 343)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(20, 15)
        Me.Label231.TabIndex = 636
        Me.Label231.TextAlign = System.Drawing.ContentAlignment.TopCenter
    End Sub
End Class
