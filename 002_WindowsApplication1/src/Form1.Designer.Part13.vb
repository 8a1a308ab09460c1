Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart13()
        Me.Label867.Size = New System.Drawing.Size(89, 23)
        Me.Label867.TabIndex = 835
        Me.Label867.Text = "出　目"
        Me.Label867.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label867.UseCompatibleTextRendering = True
        '
        'Label621
        '
        Me.Label621.BackColor = System.Drawing.Color.Silver
        Me.Label621.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label621.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label621.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label621.Location = New System.Drawing.Point(500, 5)
        Me.Label621.Name = "Label621"
        Me.Label621.Size = New System.Drawing.Size(89, 23)
        Me.Label621.TabIndex = 791
        Me.Label621.Text = "前日予想"
        Me.Label621.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label621.UseCompatibleTextRendering = True
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel16.Controls.Add(Me.Label587)
        Me.Panel16.Controls.Add(Me.Label601)
        Me.Panel16.Controls.Add(Me.Label602)
        Me.Panel16.Controls.Add(Me.Label588)
        Me.Panel16.Controls.Add(Me.Label589)
        Me.Panel16.Controls.Add(Me.Label590)
        Me.Panel16.Controls.Add(Me.Label597)
        Me.Panel16.Controls.Add(Me.Label598)
        Me.Panel16.Controls.Add(Me.Label599)
        Me.Panel16.Controls.Add(Me.Label600)
        Me.Panel16.Location = New System.Drawing.Point(0, 459)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(841, 45)
        Me.Panel16.TabIndex = 762
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Silver
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label24.Location = New System.Drawing.Point(66, 5)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(69, 23)
        Me.Label24.TabIndex = 654
        Me.Label24.Text = "オッズ"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.UseCompatibleTextRendering = True
        '
        'Label72
        '
        Me.Label72.BackColor = System.Drawing.Color.Silver
        Me.Label72.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label72.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label72.Location = New System.Drawing.Point(0, 5)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(65, 23)
        Me.Label72.TabIndex = 700
        Me.Label72.Text = "番　組"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label72.UseCompatibleTextRendering = True
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Silver
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button15.ForeColor = System.Drawing.Color.Black
        Me.Button15.Location = New System.Drawing.Point(778, 397)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(78, 30)
        Me.Button15.TabIndex = 763
        Me.Button15.Text = "レース結果一覧"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel19.Controls.Add(Me.Panel18)
        Me.Panel19.Controls.Add(Me.Label622)
        Me.Panel19.Controls.Add(Me.Label620)
        Me.Panel19.Controls.Add(Me.Button5)
        Me.Panel19.Location = New System.Drawing.Point(8840, 150)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(687, 402)
        Me.Panel19.TabIndex = 700
        '
        'Panel18
        '
        Me.Panel18.Location = New System.Drawing.Point(42, 178)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(68, 102)
        Me.Panel18.TabIndex = 809
        '
        'Label622
        '
        Me.Label622.Location = New System.Drawing.Point(248, 174)
        Me.Label622.Name = "Label622"
        Me.Label622.Size = New System.Drawing.Size(218, 148)
        Me.Label622.TabIndex = 2
        Me.Label622.Text = "レース終了後（午後９時以降）にになりますと本日のデータが記録できるようになります。データ記録ボタンを押してください。"
        '
        'Label620
        '
        Me.Label620.Location = New System.Drawing.Point(246, 63)
        Me.Label620.Name = "Label620"
        Me.Label620.Size = New System.Drawing.Size(220, 32)
        Me.Label620.TabIndex = 1
        Me.Label620.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(251, 121)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(210, 32)
        Me.Button5.TabIndex = 0
        Me.Button5.Text = "本日のデータ記録"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Panel28
        '
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.Label866)
        Me.Panel28.Controls.Add(Me.Label1160)
        Me.Panel28.Controls.Add(Me.Label1161)
        Me.Panel28.Controls.Add(Me.Label1162)
        Me.Panel28.Controls.Add(Me.Label1163)
        Me.Panel28.Controls.Add(Me.Label1164)
        Me.Panel28.Controls.Add(Me.Label1165)
        Me.Panel28.Controls.Add(Me.Label1166)
        Me.Panel28.Controls.Add(Me.Label1167)
        Me.Panel28.Controls.Add(Me.Label1168)
        Me.Panel28.Controls.Add(Me.Label1169)
        Me.Panel28.Controls.Add(Me.Label1170)
        Me.Panel28.Controls.Add(Me.Label1171)
        Me.Panel28.Controls.Add(Me.Label1172)
        Me.Panel28.Controls.Add(Me.Label1173)
        Me.Panel28.Controls.Add(Me.Label1174)
        Me.Panel28.Controls.Add(Me.Label1175)
        Me.Panel28.Controls.Add(Me.Label1176)
        Me.Panel28.Controls.Add(Me.Label1177)
        Me.Panel28.Controls.Add(Me.Label1178)
        Me.Panel28.Controls.Add(Me.Label1179)
        Me.Panel28.Controls.Add(Me.Label1180)
        Me.Panel28.Controls.Add(Me.Label1181)
        Me.Panel28.Controls.Add(Me.Label1182)
        Me.Panel28.Controls.Add(Me.Label1183)
        Me.Panel28.Controls.Add(Me.Label1184)
        Me.Panel28.Controls.Add(Me.Label1185)
        Me.Panel28.Controls.Add(Me.Label1186)
        Me.Panel28.Controls.Add(Me.Label1187)
        Me.Panel28.Controls.Add(Me.Label1188)
        Me.Panel28.Controls.Add(Me.Label1189)
        Me.Panel28.Controls.Add(Me.Label1190)
        Me.Panel28.Controls.Add(Me.Label1191)
        Me.Panel28.Controls.Add(Me.Label1192)
        Me.Panel28.Controls.Add(Me.Label1193)
        Me.Panel28.Controls.Add(Me.Label1194)
        Me.Panel28.Controls.Add(Me.Label1195)
        Me.Panel28.Controls.Add(Me.Label1196)
        Me.Panel28.Controls.Add(Me.Label1198)
        Me.Panel28.Controls.Add(Me.Label1199)
        Me.Panel28.Controls.Add(Me.Label1200)
        Me.Panel28.Controls.Add(Me.Label1201)
        Me.Panel28.Controls.Add(Me.Label1202)
        Me.Panel28.Controls.Add(Me.Label1203)
        Me.Panel28.Controls.Add(Me.Label1204)
        Me.Panel28.Controls.Add(Me.Label1205)
        Me.Panel28.Controls.Add(Me.Label1206)
        Me.Panel28.Controls.Add(Me.Label1207)
        Me.Panel28.Controls.Add(Me.Label1208)
        Me.Panel28.Controls.Add(Me.Label1209)
        Me.Panel28.Controls.Add(Me.Label1210)
        Me.Panel28.Controls.Add(Me.Label1212)
        Me.Panel28.Controls.Add(Me.ListBox20)
        Me.Panel28.Controls.Add(Me.Label865)
        Me.Panel28.Controls.Add(Me.Label1159)
        Me.Panel28.Controls.Add(Me.Label1157)
        Me.Panel28.Controls.Add(Me.Label1158)
        Me.Panel28.Controls.Add(Me.Label1109)
        Me.Panel28.Controls.Add(Me.Label1110)
        Me.Panel28.Controls.Add(Me.Label1111)
        Me.Panel28.Controls.Add(Me.Label1112)
        Me.Panel28.Controls.Add(Me.Label1113)
        Me.Panel28.Controls.Add(Me.Label1114)
        Me.Panel28.Controls.Add(Me.Label1115)
        Me.Panel28.Controls.Add(Me.Label1116)
        Me.Panel28.Controls.Add(Me.Label1117)
        Me.Panel28.Controls.Add(Me.Label1118)
        Me.Panel28.Controls.Add(Me.Label1119)
        Me.Panel28.Controls.Add(Me.Label1120)
        Me.Panel28.Controls.Add(Me.Label1121)
        Me.Panel28.Controls.Add(Me.Label1122)
        Me.Panel28.Controls.Add(Me.Label1123)
        Me.Panel28.Controls.Add(Me.Label1124)
        Me.Panel28.Controls.Add(Me.Label1125)
        Me.Panel28.Controls.Add(Me.Label1126)
        Me.Panel28.Controls.Add(Me.Label1127)
        Me.Panel28.Controls.Add(Me.Label1128)
        Me.Panel28.Controls.Add(Me.Label1129)
        Me.Panel28.Controls.Add(Me.Label1130)
        Me.Panel28.Controls.Add(Me.Label1131)
        Me.Panel28.Controls.Add(Me.Label1132)
        Me.Panel28.Controls.Add(Me.Label1133)
        Me.Panel28.Controls.Add(Me.Label1134)
        Me.Panel28.Controls.Add(Me.Label1135)
        Me.Panel28.Controls.Add(Me.Label1136)
        Me.Panel28.Controls.Add(Me.Label1137)
        Me.Panel28.Controls.Add(Me.Label1138)
        Me.Panel28.Controls.Add(Me.Label1139)
        Me.Panel28.Controls.Add(Me.Label1140)
        Me.Panel28.Controls.Add(Me.Label1141)
        Me.Panel28.Controls.Add(Me.Label1142)
        Me.Panel28.Controls.Add(Me.Label1143)
        Me.Panel28.Controls.Add(Me.Label1144)
        Me.Panel28.Controls.Add(Me.Label1145)
        Me.Panel28.Controls.Add(Me.Label1146)
        Me.Panel28.Controls.Add(Me.Label1147)
        Me.Panel28.Controls.Add(Me.Label1148)
        Me.Panel28.Controls.Add(Me.Label1149)
        Me.Panel28.Controls.Add(Me.Label1150)
        Me.Panel28.Controls.Add(Me.Label1151)
        Me.Panel28.Controls.Add(Me.Label1152)
        Me.Panel28.Controls.Add(Me.Label1153)
        Me.Panel28.Controls.Add(Me.Label1154)
        Me.Panel28.Controls.Add(Me.Label1155)
        Me.Panel28.Controls.Add(Me.Label1156)
        Me.Panel28.Controls.Add(Me.Label1108)
        Me.Panel28.Controls.Add(Me.Label1107)
        Me.Panel28.Controls.Add(Me.Label1058)
        Me.Panel28.Controls.Add(Me.Label1059)
        Me.Panel28.Controls.Add(Me.Label1060)
        Me.Panel28.Controls.Add(Me.Label1061)
        Me.Panel28.Controls.Add(Me.Label1062)
        Me.Panel28.Controls.Add(Me.Label1063)
        Me.Panel28.Controls.Add(Me.Label1064)
        Me.Panel28.Controls.Add(Me.Label1065)
        Me.Panel28.Controls.Add(Me.Label1066)
        Me.Panel28.Controls.Add(Me.Label1067)
        Me.Panel28.Controls.Add(Me.Label1068)
        Me.Panel28.Controls.Add(Me.Label1069)
        Me.Panel28.Controls.Add(Me.Label1070)
        Me.Panel28.Controls.Add(Me.Label1071)
        Me.Panel28.Controls.Add(Me.Label1072)
        Me.Panel28.Controls.Add(Me.Label1073)
        Me.Panel28.Controls.Add(Me.Label1074)
        Me.Panel28.Controls.Add(Me.Label1075)
        Me.Panel28.Controls.Add(Me.Label1076)
        Me.Panel28.Controls.Add(Me.Label1077)
        Me.Panel28.Controls.Add(Me.Label1078)
        Me.Panel28.Controls.Add(Me.Label1079)
        Me.Panel28.Controls.Add(Me.Label1080)
        Me.Panel28.Controls.Add(Me.Label1081)
        Me.Panel28.Controls.Add(Me.Label1082)
        Me.Panel28.Controls.Add(Me.Label1083)
        Me.Panel28.Controls.Add(Me.Label1084)
        Me.Panel28.Controls.Add(Me.Label1085)
        Me.Panel28.Controls.Add(Me.Label1086)
        Me.Panel28.Controls.Add(Me.Label1087)
        Me.Panel28.Controls.Add(Me.Label1088)
        Me.Panel28.Controls.Add(Me.Label1089)
        Me.Panel28.Controls.Add(Me.Label1090)
        Me.Panel28.Controls.Add(Me.Label1091)
        Me.Panel28.Controls.Add(Me.Label1092)
        Me.Panel28.Controls.Add(Me.Label1093)
        Me.Panel28.Controls.Add(Me.Label1094)
        Me.Panel28.Controls.Add(Me.Label1095)
        Me.Panel28.Controls.Add(Me.Label1096)
        Me.Panel28.Controls.Add(Me.Label1097)
        Me.Panel28.Controls.Add(Me.Label1098)
        Me.Panel28.Controls.Add(Me.Label1099)
        Me.Panel28.Controls.Add(Me.Label1100)
        Me.Panel28.Controls.Add(Me.Label1101)
        Me.Panel28.Controls.Add(Me.Label1102)
        Me.Panel28.Controls.Add(Me.Label1103)
        Me.Panel28.Controls.Add(Me.Label1104)
        Me.Panel28.Controls.Add(Me.Label1105)
        Me.Panel28.Controls.Add(Me.Label1106)
        Me.Panel28.Controls.Add(Me.Label863)
        Me.Panel28.Controls.Add(Me.Label1057)
        Me.Panel28.Controls.Add(Me.Label1007)
        Me.Panel28.Controls.Add(Me.Label1008)
        Me.Panel28.Controls.Add(Me.Label1009)
        Me.Panel28.Controls.Add(Me.Label1010)
        Me.Panel28.Controls.Add(Me.Label1011)
        Me.Panel28.Controls.Add(Me.Label1012)
        Me.Panel28.Controls.Add(Me.Label1013)
        Me.Panel28.Controls.Add(Me.Label1014)
        Me.Panel28.Controls.Add(Me.Label1015)
        Me.Panel28.Controls.Add(Me.Label1016)
        Me.Panel28.Controls.Add(Me.Label1017)
        Me.Panel28.Controls.Add(Me.Label1018)
        Me.Panel28.Controls.Add(Me.Label1019)
        Me.Panel28.Controls.Add(Me.Label1020)
        Me.Panel28.Controls.Add(Me.Label1021)
        Me.Panel28.Controls.Add(Me.Label1022)
        Me.Panel28.Controls.Add(Me.Label1023)
        Me.Panel28.Controls.Add(Me.Label1024)
        Me.Panel28.Controls.Add(Me.Label1025)
        Me.Panel28.Controls.Add(Me.Label1026)
        Me.Panel28.Controls.Add(Me.Label1027)
        Me.Panel28.Controls.Add(Me.Label1028)
        Me.Panel28.Controls.Add(Me.Label1029)
        Me.Panel28.Controls.Add(Me.Label1030)
        Me.Panel28.Controls.Add(Me.Label1031)
        Me.Panel28.Controls.Add(Me.Label1032)
        Me.Panel28.Controls.Add(Me.Label1033)
        Me.Panel28.Controls.Add(Me.Label1034)
        Me.Panel28.Controls.Add(Me.Label1035)
        Me.Panel28.Controls.Add(Me.Label1036)
        Me.Panel28.Controls.Add(Me.Label1037)
        Me.Panel28.Controls.Add(Me.Label1038)
        Me.Panel28.Controls.Add(Me.Label1039)
        Me.Panel28.Controls.Add(Me.Label1040)
        Me.Panel28.Controls.Add(Me.Label1041)
        Me.Panel28.Controls.Add(Me.Label1042)
        Me.Panel28.Controls.Add(Me.Label1043)
        Me.Panel28.Controls.Add(Me.Label1044)
        Me.Panel28.Controls.Add(Me.Label1045)
        Me.Panel28.Controls.Add(Me.Label1046)
        Me.Panel28.Controls.Add(Me.Label1047)
        Me.Panel28.Controls.Add(Me.Label1048)
        Me.Panel28.Controls.Add(Me.Label1049)
        Me.Panel28.Controls.Add(Me.Label1050)
        Me.Panel28.Controls.Add(Me.Label1051)
        Me.Panel28.Controls.Add(Me.Label1052)
        Me.Panel28.Controls.Add(Me.Label1053)
        Me.Panel28.Controls.Add(Me.Label1054)
        Me.Panel28.Controls.Add(Me.Label1055)
        Me.Panel28.Controls.Add(Me.Label1056)
        Me.Panel28.Controls.Add(Me.Label986)
        Me.Panel28.Controls.Add(Me.Label987)
        Me.Panel28.Controls.Add(Me.Label988)
        Me.Panel28.Controls.Add(Me.Label989)
        Me.Panel28.Controls.Add(Me.Label990)
        Me.Panel28.Controls.Add(Me.Label991)
        Me.Panel28.Controls.Add(Me.Label992)
        Me.Panel28.Controls.Add(Me.Label993)
        Me.Panel28.Controls.Add(Me.Label994)
        Me.Panel28.Controls.Add(Me.Label995)
        Me.Panel28.Controls.Add(Me.Label996)
        Me.Panel28.Controls.Add(Me.Label997)
        Me.Panel28.Controls.Add(Me.Label998)
        Me.Panel28.Controls.Add(Me.Label999)
        Me.Panel28.Controls.Add(Me.Label1001)
        Me.Panel28.Controls.Add(Me.Label1002)
        Me.Panel28.Controls.Add(Me.Label1003)
        Me.Panel28.Controls.Add(Me.Label1004)
        Me.Panel28.Controls.Add(Me.Label1005)
        Me.Panel28.Controls.Add(Me.Label1006)
        Me.Panel28.Controls.Add(Me.Label966)
        Me.Panel28.Controls.Add(Me.Label967)
        Me.Panel28.Controls.Add(Me.Label968)
        Me.Panel28.Controls.Add(Me.Label969)
        Me.Panel28.Controls.Add(Me.Label970)
        Me.Panel28.Controls.Add(Me.Label971)
        Me.Panel28.Controls.Add(Me.Label972)
        Me.Panel28.Controls.Add(Me.Label973)
        Me.Panel28.Controls.Add(Me.Label974)
        Me.Panel28.Controls.Add(Me.Label975)
        Me.Panel28.Controls.Add(Me.Label976)
        Me.Panel28.Controls.Add(Me.Label977)
        Me.Panel28.Controls.Add(Me.Label978)
        Me.Panel28.Controls.Add(Me.Label979)
        Me.Panel28.Controls.Add(Me.Label980)
        Me.Panel28.Controls.Add(Me.Label981)
        Me.Panel28.Controls.Add(Me.Label982)
        Me.Panel28.Controls.Add(Me.Label983)
        Me.Panel28.Controls.Add(Me.Label984)
        Me.Panel28.Controls.Add(Me.Label985)
        Me.Panel28.Controls.Add(Me.Label896)
        Me.Panel28.Controls.Add(Me.Label962)
        Me.Panel28.Controls.Add(Me.Label963)
        Me.Panel28.Controls.Add(Me.Label964)
        Me.Panel28.Controls.Add(Me.Label965)
        Me.Panel28.Controls.Add(Me.Label939)
        Me.Panel28.Controls.Add(Me.Label940)
        Me.Panel28.Controls.Add(Me.Label941)
        Me.Panel28.Controls.Add(Me.Label942)
        Me.Panel28.Controls.Add(Me.Label943)
        Me.Panel28.Controls.Add(Me.Label944)
        Me.Panel28.Controls.Add(Me.Label960)
        Me.Panel28.Controls.Add(Me.Label961)
        Me.Panel28.Controls.Add(Me.Label915)
        Me.Panel28.Controls.Add(Me.Label916)
        Me.Panel28.Controls.Add(Me.Label917)
        Me.Panel28.Controls.Add(Me.Label918)
        Me.Panel28.Controls.Add(Me.Label919)
        Me.Panel28.Controls.Add(Me.Label920)
        Me.Panel28.Controls.Add(Me.Label921)
        Me.Panel28.Controls.Add(Me.Label922)
        Me.Panel28.Controls.Add(Me.Label923)
        Me.Panel28.Controls.Add(Me.Label924)
        Me.Panel28.Controls.Add(Me.Label938)
        Me.Panel28.Controls.Add(Me.Label914)
        Me.Panel28.Controls.Add(Me.Label910)
        Me.Panel28.Controls.Add(Me.Label911)
        Me.Panel28.Controls.Add(Me.Label912)
        Me.Panel28.Controls.Add(Me.Label913)
        Me.Panel28.Controls.Add(Me.Label898)
        Me.Panel28.Controls.Add(Me.Label905)
        Me.Panel28.Controls.Add(Me.Label908)
        Me.Panel28.Controls.Add(Me.Label909)
        Me.Panel28.Controls.Add(Me.Label894)
        Me.Panel28.Controls.Add(Me.Label895)
        Me.Panel28.Controls.Add(Me.Label897)
        Me.Panel28.Controls.Add(Me.Label890)
        Me.Panel28.Controls.Add(Me.Label891)
        Me.Panel28.Controls.Add(Me.Label892)
        Me.Panel28.Controls.Add(Me.Label893)
        Me.Panel28.Controls.Add(Me.Label886)
        Me.Panel28.Controls.Add(Me.Label887)
        Me.Panel28.Controls.Add(Me.Label888)
        Me.Panel28.Controls.Add(Me.Label889)
        Me.Panel28.Controls.Add(Me.Label882)
        Me.Panel28.Controls.Add(Me.Label883)
        Me.Panel28.Controls.Add(Me.Label884)
        Me.Panel28.Controls.Add(Me.Label885)
        Me.Panel28.Controls.Add(Me.Label877)
        Me.Panel28.Controls.Add(Me.Label878)
        Me.Panel28.Controls.Add(Me.Label879)
        Me.Panel28.Controls.Add(Me.Label880)
        Me.Panel28.Controls.Add(Me.Label881)
        Me.Panel28.Controls.Add(Me.Label868)
        Me.Panel28.Controls.Add(Me.Label874)
        Me.Panel28.Controls.Add(Me.Label875)
        Me.Panel28.Controls.Add(Me.Label876)
        Me.Panel28.Controls.Add(Me.Label869)
        Me.Panel28.Controls.Add(Me.Label870)
        Me.Panel28.Controls.Add(Me.Label871)
        Me.Panel28.Controls.Add(Me.Label872)
        Me.Panel28.Controls.Add(Me.Label873)
        Me.Panel28.Controls.Add(Me.Label864)
        Me.Panel28.Controls.Add(Me.Label862)
        Me.Panel28.Controls.Add(Me.Label861)
        Me.Panel28.Controls.Add(Me.Label860)
        Me.Panel28.Controls.Add(Me.Button33)
        Me.Panel28.Location = New System.Drawing.Point(870, 300)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(687, 482)
        Me.Panel28.TabIndex = 835
        '
        'Label866
        '
        Me.Label866.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label866.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label866.Location = New System.Drawing.Point(466, 43)
        Me.Label866.Name = "Label866"
        Me.Label866.Size = New System.Drawing.Size(51, 27)
        Me.Label866.TabIndex = 841
        Me.Label866.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1160
        '
        Me.Label1160.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1160.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1160.Location = New System.Drawing.Point(490, 287)
        Me.Label1160.Name = "Label1160"
        Me.Label1160.Size = New System.Drawing.Size(25, 20)
        Me.Label1160.TabIndex = 1148
        Me.Label1160.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1161
        '
        Me.Label1161.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1161.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1161.Location = New System.Drawing.Point(490, 189)
        Me.Label1161.Name = "Label1161"
        Me.Label1161.Size = New System.Drawing.Size(25, 20)
        Me.Label1161.TabIndex = 1147
        Me.Label1161.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1162
        '
        Me.Label1162.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1162.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1162.Location = New System.Drawing.Point(469, 189)
        Me.Label1162.Name = "Label1162"
        Me.Label1162.Size = New System.Drawing.Size(20, 20)
        Me.Label1162.TabIndex = 1146
        Me.Label1162.Text = "4"
        Me.Label1162.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1163
        '
        Me.Label1163.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1163.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1163.Location = New System.Drawing.Point(469, 326)
        Me.Label1163.Name = "Label1163"
        Me.Label1163.Size = New System.Drawing.Size(20, 20)
        Me.Label1163.TabIndex = 1145
        Me.Label1163.Text = "2"
        Me.Label1163.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1164
        '
        Me.Label1164.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1164.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1164.Location = New System.Drawing.Point(438, 43)
        Me.Label1164.Name = "Label1164"
        Me.Label1164.Size = New System.Drawing.Size(36, 27)
        Me.Label1164.TabIndex = 1144
        Me.Label1164.Text = "6"
        Me.Label1164.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1165
        '
        Me.Label1165.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1165.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1165.Location = New System.Drawing.Point(489, 401)
        Me.Label1165.Name = "Label1165"
        Me.Label1165.Size = New System.Drawing.Size(25, 20)
        Me.Label1165.TabIndex = 1141
        Me.Label1165.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1166
        '
        Me.Label1166.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1166.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1166.Location = New System.Drawing.Point(489, 439)
        Me.Label1166.Name = "Label1166"
        Me.Label1166.Size = New System.Drawing.Size(25, 20)
        Me.Label1166.TabIndex = 1143
        Me.Label1166.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1167
        '
        Me.Label1167.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1167.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1167.Location = New System.Drawing.Point(489, 420)
        Me.Label1167.Name = "Label1167"
        Me.Label1167.Size = New System.Drawing.Size(25, 20)
        Me.Label1167.TabIndex = 1142
        Me.Label1167.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1168
        '
        Me.Label1168.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1168.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1168.Location = New System.Drawing.Point(489, 382)
        Me.Label1168.Name = "Label1168"
        Me.Label1168.Size = New System.Drawing.Size(25, 20)
        Me.Label1168.TabIndex = 1140
        Me.Label1168.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1169
        '
        Me.Label1169.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1169.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1169.Location = New System.Drawing.Point(489, 362)
        Me.Label1169.Name = "Label1169"
        Me.Label1169.Size = New System.Drawing.Size(25, 20)
        Me.Label1169.TabIndex = 1139
        Me.Label1169.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1170
        '
        Me.Label1170.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1170.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1170.Location = New System.Drawing.Point(489, 343)
        Me.Label1170.Name = "Label1170"
        Me.Label1170.Size = New System.Drawing.Size(25, 20)
        Me.Label1170.TabIndex = 1138
        Me.Label1170.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1171
        '
        Me.Label1171.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1171.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1171.Location = New System.Drawing.Point(489, 324)
        Me.Label1171.Name = "Label1171"
        Me.Label1171.Size = New System.Drawing.Size(25, 20)
        Me.Label1171.TabIndex = 1137
        Me.Label1171.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1172
        '
        Me.Label1172.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1172.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1172.Location = New System.Drawing.Point(489, 305)
        Me.Label1172.Name = "Label1172"
        Me.Label1172.Size = New System.Drawing.Size(25, 20)
        Me.Label1172.TabIndex = 1136
        Me.Label1172.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1173
        '
        Me.Label1173.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1173.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1173.Location = New System.Drawing.Point(489, 266)
        Me.Label1173.Name = "Label1173"
        Me.Label1173.Size = New System.Drawing.Size(25, 20)
        Me.Label1173.TabIndex = 1135
        Me.Label1173.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1174
        '
        Me.Label1174.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1174.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1174.Location = New System.Drawing.Point(489, 247)
        Me.Label1174.Name = "Label1174"
        Me.Label1174.Size = New System.Drawing.Size(25, 20)
        Me.Label1174.TabIndex = 1134
        Me.Label1174.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1175
        '
        Me.Label1175.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1175.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1175.Location = New System.Drawing.Point(489, 228)
        Me.Label1175.Name = "Label1175"
        Me.Label1175.Size = New System.Drawing.Size(25, 20)
        Me.Label1175.TabIndex = 1133
        Me.Label1175.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1176
        '
        Me.Label1176.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1176.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1176.Location = New System.Drawing.Point(489, 208)
        Me.Label1176.Name = "Label1176"
        Me.Label1176.Size = New System.Drawing.Size(25, 20)
        Me.Label1176.TabIndex = 1132
        Me.Label1176.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1177
        '
        Me.Label1177.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1177.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1177.Location = New System.Drawing.Point(489, 170)
        Me.Label1177.Name = "Label1177"
        Me.Label1177.Size = New System.Drawing.Size(25, 20)
        Me.Label1177.TabIndex = 1131
        Me.Label1177.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1178
        '
        Me.Label1178.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1178.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1178.Location = New System.Drawing.Point(489, 152)
        Me.Label1178.Name = "Label1178"
        Me.Label1178.Size = New System.Drawing.Size(25, 20)
        Me.Label1178.TabIndex = 1130
        Me.Label1178.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1179
        '
        Me.Label1179.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1179.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1179.Location = New System.Drawing.Point(489, 132)
        Me.Label1179.Name = "Label1179"
        Me.Label1179.Size = New System.Drawing.Size(25, 20)
        Me.Label1179.TabIndex = 1129
        Me.Label1179.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1180
        '
        Me.Label1180.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1180.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1180.Location = New System.Drawing.Point(489, 113)
        Me.Label1180.Name = "Label1180"
        Me.Label1180.Size = New System.Drawing.Size(25, 20)
        Me.Label1180.TabIndex = 1128
        Me.Label1180.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1181
        '
        Me.Label1181.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1181.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1181.Location = New System.Drawing.Point(489, 94)
        Me.Label1181.Name = "Label1181"
        Me.Label1181.Size = New System.Drawing.Size(25, 20)
        Me.Label1181.TabIndex = 1127
        Me.Label1181.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1182
        '
        Me.Label1182.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1182.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1182.Location = New System.Drawing.Point(489, 74)
        Me.Label1182.Name = "Label1182"
        Me.Label1182.Size = New System.Drawing.Size(25, 20)
        Me.Label1182.TabIndex = 1126
        Me.Label1182.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1183
        '
        Me.Label1183.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1183.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1183.Location = New System.Drawing.Point(468, 439)
        Me.Label1183.Name = "Label1183"
        Me.Label1183.Size = New System.Drawing.Size(20, 20)
        Me.Label1183.TabIndex = 1125
        Me.Label1183.Text = "4"
        Me.Label1183.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1184
        '
        Me.Label1184.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1184.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1184.Location = New System.Drawing.Point(468, 420)
        Me.Label1184.Name = "Label1184"
        Me.Label1184.Size = New System.Drawing.Size(20, 20)
        Me.Label1184.TabIndex = 1124
        Me.Label1184.Text = "3"
        Me.Label1184.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1185
        '
        Me.Label1185.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1185.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1185.Location = New System.Drawing.Point(468, 401)
        Me.Label1185.Name = "Label1185"
        Me.Label1185.Size = New System.Drawing.Size(20, 20)
        Me.Label1185.TabIndex = 1123
        Me.Label1185.Text = "2"
        Me.Label1185.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1186
        '
        Me.Label1186.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1186.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1186.Location = New System.Drawing.Point(468, 382)
        Me.Label1186.Name = "Label1186"
        Me.Label1186.Size = New System.Drawing.Size(20, 20)
        Me.Label1186.TabIndex = 1122
        Me.Label1186.Text = "1"
        Me.Label1186.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1187
        '
        Me.Label1187.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1187.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1187.Location = New System.Drawing.Point(468, 362)
        Me.Label1187.Name = "Label1187"
        Me.Label1187.Size = New System.Drawing.Size(20, 20)
        Me.Label1187.TabIndex = 1121
        Me.Label1187.Text = "5"
        Me.Label1187.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1188
        '
        Me.Label1188.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1188.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1188.Location = New System.Drawing.Point(468, 343)
        Me.Label1188.Name = "Label1188"
        Me.Label1188.Size = New System.Drawing.Size(20, 20)
        Me.Label1188.TabIndex = 1120
        Me.Label1188.Text = "3"
        Me.Label1188.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1189
        '
        Me.Label1189.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1189.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1189.Location = New System.Drawing.Point(468, 305)
        Me.Label1189.Name = "Label1189"
        Me.Label1189.Size = New System.Drawing.Size(20, 20)
        Me.Label1189.TabIndex = 1119
        Me.Label1189.Text = "1"
        Me.Label1189.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1190
        '
        Me.Label1190.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1190.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1190.Location = New System.Drawing.Point(468, 285)
        Me.Label1190.Name = "Label1190"
        Me.Label1190.Size = New System.Drawing.Size(20, 20)
        Me.Label1190.TabIndex = 1118
        Me.Label1190.Text = "5"
        Me.Label1190.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1191
        '
        Me.Label1191.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1191.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1191.Location = New System.Drawing.Point(468, 266)
        Me.Label1191.Name = "Label1191"
        Me.Label1191.Size = New System.Drawing.Size(20, 20)
        Me.Label1191.TabIndex = 1117
        Me.Label1191.Text = "4"
        Me.Label1191.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1192
        '
        Me.Label1192.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1192.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1192.Location = New System.Drawing.Point(468, 247)
        Me.Label1192.Name = "Label1192"
        Me.Label1192.Size = New System.Drawing.Size(20, 20)
        Me.Label1192.TabIndex = 1116
        Me.Label1192.Text = "2"
        Me.Label1192.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1193
        '
        Me.Label1193.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1193.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1193.Location = New System.Drawing.Point(468, 228)
        Me.Label1193.Name = "Label1193"
        Me.Label1193.Size = New System.Drawing.Size(20, 20)
        Me.Label1193.TabIndex = 1115
        Me.Label1193.Text = "1"
        Me.Label1193.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1194
        '
        Me.Label1194.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1194.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1194.Location = New System.Drawing.Point(468, 208)
        Me.Label1194.Name = "Label1194"
        Me.Label1194.Size = New System.Drawing.Size(20, 20)
        Me.Label1194.TabIndex = 1114
        Me.Label1194.Text = "5"
        Me.Label1194.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1195
        '
        Me.Label1195.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1195.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1195.Location = New System.Drawing.Point(468, 170)
        Me.Label1195.Name = "Label1195"
        Me.Label1195.Size = New System.Drawing.Size(20, 20)
        Me.Label1195.TabIndex = 1113
        Me.Label1195.Text = "3"
        Me.Label1195.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1196
        '
        Me.Label1196.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1196.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1196.Location = New System.Drawing.Point(468, 152)
        Me.Label1196.Name = "Label1196"
        Me.Label1196.Size = New System.Drawing.Size(20, 20)
        Me.Label1196.TabIndex = 1112
        Me.Label1196.Text = "1"
        Me.Label1196.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1198
        '
        Me.Label1198.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1198.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1198.Location = New System.Drawing.Point(468, 132)
        Me.Label1198.Name = "Label1198"
        Me.Label1198.Size = New System.Drawing.Size(20, 20)
        Me.Label1198.TabIndex = 1111
        Me.Label1198.Text = "5"
        Me.Label1198.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1199
        '
        Me.Label1199.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1199.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1199.Location = New System.Drawing.Point(468, 113)
        Me.Label1199.Name = "Label1199"
        Me.Label1199.Size = New System.Drawing.Size(20, 20)
        Me.Label1199.TabIndex = 1110
        Me.Label1199.Text = "4"
        Me.Label1199.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1200
        '
        Me.Label1200.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1200.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1200.Location = New System.Drawing.Point(468, 94)
        Me.Label1200.Name = "Label1200"
        Me.Label1200.Size = New System.Drawing.Size(20, 20)
        Me.Label1200.TabIndex = 1109
        Me.Label1200.Text = "3"
        Me.Label1200.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1201
        '
        Me.Label1201.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1201.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1201.Location = New System.Drawing.Point(468, 74)
        Me.Label1201.Name = "Label1201"
        Me.Label1201.Size = New System.Drawing.Size(20, 20)
        Me.Label1201.TabIndex = 1108
        Me.Label1201.Text = "2"
        Me.Label1201.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1202
        '
        Me.Label1202.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1202.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1202.Location = New System.Drawing.Point(431, 384)
        Me.Label1202.Name = "Label1202"
        Me.Label1202.Size = New System.Drawing.Size(40, 20)
        Me.Label1202.TabIndex = 1107
        Me.Label1202.Text = "6-5"
        Me.Label1202.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1203
        '
        Me.Label1203.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1203.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1203.Location = New System.Drawing.Point(431, 304)
        Me.Label1203.Name = "Label1203"
        Me.Label1203.Size = New System.Drawing.Size(38, 20)
        Me.Label1203.TabIndex = 1106
        Me.Label1203.Text = "6-4"
        Me.Label1203.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1204
        '
        Me.Label1204.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1204.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1204.Location = New System.Drawing.Point(431, 227)
        Me.Label1204.Name = "Label1204"
        Me.Label1204.Size = New System.Drawing.Size(35, 20)
        Me.Label1204.TabIndex = 1105
        Me.Label1204.Text = "6-3"
        Me.Label1204.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1205
        '
        Me.Label1205.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1205.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1205.Location = New System.Drawing.Point(431, 151)
        Me.Label1205.Name = "Label1205"
        Me.Label1205.Size = New System.Drawing.Size(35, 20)
        Me.Label1205.TabIndex = 1104
        Me.Label1205.Text = "6-2"
        Me.Label1205.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1206
        '
        Me.Label1206.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1206.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1206.Location = New System.Drawing.Point(431, 73)
        Me.Label1206.Name = "Label1206"
        Me.Label1206.Size = New System.Drawing.Size(36, 20)
        Me.Label1206.TabIndex = 1103
        Me.Label1206.Text = "6-1"
        Me.Label1206.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1207
        '
        Me.Label1207.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1207.Location = New System.Drawing.Point(431, 412)
        Me.Label1207.Name = "Label1207"
        Me.Label1207.Size = New System.Drawing.Size(38, 27)
        Me.Label1207.TabIndex = 1102
        Me.Label1207.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1208
        '
        Me.Label1208.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1208.Location = New System.Drawing.Point(431, 335)
        Me.Label1208.Name = "Label1208"
        Me.Label1208.Size = New System.Drawing.Size(38, 27)
        Me.Label1208.TabIndex = 1101
        Me.Label1208.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1209
        '
        Me.Label1209.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1209.Location = New System.Drawing.Point(431, 260)
        Me.Label1209.Name = "Label1209"
        Me.Label1209.Size = New System.Drawing.Size(39, 27)
        Me.Label1209.TabIndex = 1100
        Me.Label1209.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1210
        '
        Me.Label1210.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1210.Location = New System.Drawing.Point(431, 176)
        Me.Label1210.Name = "Label1210"
        Me.Label1210.Size = New System.Drawing.Size(36, 27)
        Me.Label1210.TabIndex = 1099
        Me.Label1210.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1212
        '
        Me.Label1212.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1212.Location = New System.Drawing.Point(431, 93)
        Me.Label1212.Name = "Label1212"
        Me.Label1212.Size = New System.Drawing.Size(36, 27)
        Me.Label1212.TabIndex = 1098
        Me.Label1212.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox20
        '
        Me.ListBox20.FormattingEnabled = True
        Me.ListBox20.ItemHeight = 12
        Me.ListBox20.Location = New System.Drawing.Point(528, 73)
        Me.ListBox20.Name = "ListBox20"
        Me.ListBox20.Size = New System.Drawing.Size(136, 340)
        Me.ListBox20.Sorted = True
        Me.ListBox20.TabIndex = 1097
        '
        'Label865
        '
        Me.Label865.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label865.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label865.Location = New System.Drawing.Point(382, 40)
    End Sub

End Class
