Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        '
        'Label865
        '
        Me.Label865.Name = "Label865"
        Me.Label865.Size = New System.Drawing.Size(51, 27)
        Me.Label865.TabIndex = 840
        Me.Label865.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1159
        '
        Me.Label1159.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1159.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1159.Location = New System.Drawing.Point(404, 284)
        Me.Label1159.Name = "Label1159"
        Me.Label1159.Size = New System.Drawing.Size(25, 20)
        Me.Label1159.TabIndex = 1096
        Me.Label1159.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1157
        '
        Me.Label1157.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1157.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1157.Location = New System.Drawing.Point(404, 186)
        Me.Label1157.Name = "Label1157"
        Me.Label1157.Size = New System.Drawing.Size(25, 20)
        Me.Label1157.TabIndex = 1095
        Me.Label1157.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1158
        '
        Me.Label1158.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1158.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1158.Location = New System.Drawing.Point(383, 186)
        Me.Label1158.Name = "Label1158"
        Me.Label1158.Size = New System.Drawing.Size(20, 20)
        Me.Label1158.TabIndex = 1094
        Me.Label1158.Text = "4"
        Me.Label1158.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1109
        '
        Me.Label1109.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1109.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1109.Location = New System.Drawing.Point(383, 323)
        Me.Label1109.Name = "Label1109"
        Me.Label1109.Size = New System.Drawing.Size(20, 20)
        Me.Label1109.TabIndex = 1093
        Me.Label1109.Text = "2"
        Me.Label1109.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1110
        '
        Me.Label1110.BackColor = System.Drawing.Color.Yellow
        Me.Label1110.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1110.Location = New System.Drawing.Point(352, 40)
        Me.Label1110.Name = "Label1110"
        Me.Label1110.Size = New System.Drawing.Size(36, 27)
        Me.Label1110.TabIndex = 1092
        Me.Label1110.Text = "5"
        Me.Label1110.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1111
        '
        Me.Label1111.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1111.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1111.Location = New System.Drawing.Point(403, 398)
        Me.Label1111.Name = "Label1111"
        Me.Label1111.Size = New System.Drawing.Size(25, 20)
        Me.Label1111.TabIndex = 1089
        Me.Label1111.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1112
        '
        Me.Label1112.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1112.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1112.Location = New System.Drawing.Point(403, 436)
        Me.Label1112.Name = "Label1112"
        Me.Label1112.Size = New System.Drawing.Size(25, 20)
        Me.Label1112.TabIndex = 1091
        Me.Label1112.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1113
        '
        Me.Label1113.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1113.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1113.Location = New System.Drawing.Point(403, 417)
        Me.Label1113.Name = "Label1113"
        Me.Label1113.Size = New System.Drawing.Size(25, 20)
        Me.Label1113.TabIndex = 1090
        Me.Label1113.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1114
        '
        Me.Label1114.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1114.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1114.Location = New System.Drawing.Point(403, 379)
        Me.Label1114.Name = "Label1114"
        Me.Label1114.Size = New System.Drawing.Size(25, 20)
        Me.Label1114.TabIndex = 1088
        Me.Label1114.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1115
        '
        Me.Label1115.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1115.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1115.Location = New System.Drawing.Point(403, 359)
        Me.Label1115.Name = "Label1115"
        Me.Label1115.Size = New System.Drawing.Size(25, 20)
        Me.Label1115.TabIndex = 1087
        Me.Label1115.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1116
        '
        Me.Label1116.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1116.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1116.Location = New System.Drawing.Point(403, 340)
        Me.Label1116.Name = "Label1116"
        Me.Label1116.Size = New System.Drawing.Size(25, 20)
        Me.Label1116.TabIndex = 1086
        Me.Label1116.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1117
        '
        Me.Label1117.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1117.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1117.Location = New System.Drawing.Point(403, 321)
        Me.Label1117.Name = "Label1117"
        Me.Label1117.Size = New System.Drawing.Size(25, 20)
        Me.Label1117.TabIndex = 1085
        Me.Label1117.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1118
        '
        Me.Label1118.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1118.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1118.Location = New System.Drawing.Point(403, 302)
        Me.Label1118.Name = "Label1118"
        Me.Label1118.Size = New System.Drawing.Size(25, 20)
        Me.Label1118.TabIndex = 1084
        Me.Label1118.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1119
        '
        Me.Label1119.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1119.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1119.Location = New System.Drawing.Point(403, 263)
        Me.Label1119.Name = "Label1119"
        Me.Label1119.Size = New System.Drawing.Size(25, 20)
        Me.Label1119.TabIndex = 1083
        Me.Label1119.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1120
        '
        Me.Label1120.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1120.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1120.Location = New System.Drawing.Point(403, 244)
        Me.Label1120.Name = "Label1120"
        Me.Label1120.Size = New System.Drawing.Size(25, 20)
        Me.Label1120.TabIndex = 1082
        Me.Label1120.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1121
        '
        Me.Label1121.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1121.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1121.Location = New System.Drawing.Point(403, 225)
        Me.Label1121.Name = "Label1121"
        Me.Label1121.Size = New System.Drawing.Size(25, 20)
        Me.Label1121.TabIndex = 1081
        Me.Label1121.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1122
        '
        Me.Label1122.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1122.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1122.Location = New System.Drawing.Point(403, 205)
        Me.Label1122.Name = "Label1122"
        Me.Label1122.Size = New System.Drawing.Size(25, 20)
        Me.Label1122.TabIndex = 1080
        Me.Label1122.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1123
        '
        Me.Label1123.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1123.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1123.Location = New System.Drawing.Point(403, 167)
        Me.Label1123.Name = "Label1123"
        Me.Label1123.Size = New System.Drawing.Size(25, 20)
        Me.Label1123.TabIndex = 1079
        Me.Label1123.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1124
        '
        Me.Label1124.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1124.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1124.Location = New System.Drawing.Point(403, 149)
        Me.Label1124.Name = "Label1124"
        Me.Label1124.Size = New System.Drawing.Size(25, 20)
        Me.Label1124.TabIndex = 1078
        Me.Label1124.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1125
        '
        Me.Label1125.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1125.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1125.Location = New System.Drawing.Point(403, 129)
        Me.Label1125.Name = "Label1125"
        Me.Label1125.Size = New System.Drawing.Size(25, 20)
        Me.Label1125.TabIndex = 1077
        Me.Label1125.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1126
        '
        Me.Label1126.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1126.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1126.Location = New System.Drawing.Point(403, 110)
        Me.Label1126.Name = "Label1126"
        Me.Label1126.Size = New System.Drawing.Size(25, 20)
        Me.Label1126.TabIndex = 1076
        Me.Label1126.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1127
        '
        Me.Label1127.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1127.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1127.Location = New System.Drawing.Point(403, 91)
        Me.Label1127.Name = "Label1127"
        Me.Label1127.Size = New System.Drawing.Size(25, 20)
        Me.Label1127.TabIndex = 1075
        Me.Label1127.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1128
        '
        Me.Label1128.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1128.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1128.Location = New System.Drawing.Point(403, 71)
        Me.Label1128.Name = "Label1128"
        Me.Label1128.Size = New System.Drawing.Size(25, 20)
        Me.Label1128.TabIndex = 1074
        Me.Label1128.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1129
        '
        Me.Label1129.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1129.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1129.Location = New System.Drawing.Point(382, 436)
        Me.Label1129.Name = "Label1129"
        Me.Label1129.Size = New System.Drawing.Size(20, 20)
        Me.Label1129.TabIndex = 1073
        Me.Label1129.Text = "4"
        Me.Label1129.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1130
        '
        Me.Label1130.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1130.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1130.Location = New System.Drawing.Point(382, 417)
        Me.Label1130.Name = "Label1130"
        Me.Label1130.Size = New System.Drawing.Size(20, 20)
        Me.Label1130.TabIndex = 1072
        Me.Label1130.Text = "3"
        Me.Label1130.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1131
        '
        Me.Label1131.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1131.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1131.Location = New System.Drawing.Point(382, 398)
        Me.Label1131.Name = "Label1131"
        Me.Label1131.Size = New System.Drawing.Size(20, 20)
        Me.Label1131.TabIndex = 1071
        Me.Label1131.Text = "2"
        Me.Label1131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1132
        '
        Me.Label1132.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1132.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1132.Location = New System.Drawing.Point(382, 379)
        Me.Label1132.Name = "Label1132"
        Me.Label1132.Size = New System.Drawing.Size(20, 20)
        Me.Label1132.TabIndex = 1070
        Me.Label1132.Text = "1"
        Me.Label1132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1133
        '
        Me.Label1133.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1133.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1133.Location = New System.Drawing.Point(382, 359)
        Me.Label1133.Name = "Label1133"
        Me.Label1133.Size = New System.Drawing.Size(20, 20)
        Me.Label1133.TabIndex = 1069
        Me.Label1133.Text = "6"
        Me.Label1133.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1134
        '
        Me.Label1134.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1134.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1134.Location = New System.Drawing.Point(382, 340)
        Me.Label1134.Name = "Label1134"
        Me.Label1134.Size = New System.Drawing.Size(20, 20)
        Me.Label1134.TabIndex = 1068
        Me.Label1134.Text = "3"
        Me.Label1134.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1135
        '
        Me.Label1135.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1135.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1135.Location = New System.Drawing.Point(382, 302)
        Me.Label1135.Name = "Label1135"
        Me.Label1135.Size = New System.Drawing.Size(20, 20)
        Me.Label1135.TabIndex = 1067
        Me.Label1135.Text = "1"
        Me.Label1135.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1136
        '
        Me.Label1136.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1136.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1136.Location = New System.Drawing.Point(382, 282)
        Me.Label1136.Name = "Label1136"
        Me.Label1136.Size = New System.Drawing.Size(20, 20)
        Me.Label1136.TabIndex = 1066
        Me.Label1136.Text = "6"
        Me.Label1136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1137
        '
        Me.Label1137.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1137.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1137.Location = New System.Drawing.Point(382, 263)
        Me.Label1137.Name = "Label1137"
        Me.Label1137.Size = New System.Drawing.Size(20, 20)
        Me.Label1137.TabIndex = 1065
        Me.Label1137.Text = "4"
        Me.Label1137.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1138
        '
        Me.Label1138.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1138.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1138.Location = New System.Drawing.Point(382, 244)
        Me.Label1138.Name = "Label1138"
        Me.Label1138.Size = New System.Drawing.Size(20, 20)
        Me.Label1138.TabIndex = 1064
        Me.Label1138.Text = "2"
        Me.Label1138.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1139
        '
        Me.Label1139.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1139.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1139.Location = New System.Drawing.Point(382, 225)
        Me.Label1139.Name = "Label1139"
        Me.Label1139.Size = New System.Drawing.Size(20, 20)
        Me.Label1139.TabIndex = 1063
        Me.Label1139.Text = "1"
        Me.Label1139.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1140
        '
        Me.Label1140.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1140.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1140.Location = New System.Drawing.Point(382, 205)
        Me.Label1140.Name = "Label1140"
        Me.Label1140.Size = New System.Drawing.Size(20, 20)
        Me.Label1140.TabIndex = 1062
        Me.Label1140.Text = "6"
        Me.Label1140.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1141
        '
        Me.Label1141.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1141.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1141.Location = New System.Drawing.Point(382, 167)
        Me.Label1141.Name = "Label1141"
        Me.Label1141.Size = New System.Drawing.Size(20, 20)
        Me.Label1141.TabIndex = 1061
        Me.Label1141.Text = "3"
        Me.Label1141.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1142
        '
        Me.Label1142.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1142.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1142.Location = New System.Drawing.Point(382, 149)
        Me.Label1142.Name = "Label1142"
        Me.Label1142.Size = New System.Drawing.Size(20, 20)
        Me.Label1142.TabIndex = 1060
        Me.Label1142.Text = "1"
        Me.Label1142.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1143
        '
        Me.Label1143.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1143.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1143.Location = New System.Drawing.Point(382, 129)
        Me.Label1143.Name = "Label1143"
        Me.Label1143.Size = New System.Drawing.Size(20, 20)
        Me.Label1143.TabIndex = 1059
        Me.Label1143.Text = "6"
        Me.Label1143.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1144
        '
        Me.Label1144.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1144.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1144.Location = New System.Drawing.Point(382, 110)
        Me.Label1144.Name = "Label1144"
        Me.Label1144.Size = New System.Drawing.Size(20, 20)
        Me.Label1144.TabIndex = 1058
        Me.Label1144.Text = "4"
        Me.Label1144.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1145
        '
        Me.Label1145.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1145.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1145.Location = New System.Drawing.Point(382, 91)
        Me.Label1145.Name = "Label1145"
        Me.Label1145.Size = New System.Drawing.Size(20, 20)
        Me.Label1145.TabIndex = 1057
        Me.Label1145.Text = "3"
        Me.Label1145.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1146
        '
        Me.Label1146.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1146.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1146.Location = New System.Drawing.Point(382, 71)
        Me.Label1146.Name = "Label1146"
        Me.Label1146.Size = New System.Drawing.Size(20, 20)
        Me.Label1146.TabIndex = 1056
        Me.Label1146.Text = "2"
        Me.Label1146.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1147
        '
        Me.Label1147.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1147.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1147.Location = New System.Drawing.Point(345, 381)
        Me.Label1147.Name = "Label1147"
        Me.Label1147.Size = New System.Drawing.Size(40, 20)
        Me.Label1147.TabIndex = 1055
        Me.Label1147.Text = "5-6"
        Me.Label1147.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1148
        '
        Me.Label1148.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1148.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1148.Location = New System.Drawing.Point(345, 301)
        Me.Label1148.Name = "Label1148"
        Me.Label1148.Size = New System.Drawing.Size(38, 20)
        Me.Label1148.TabIndex = 1054
        Me.Label1148.Text = "5-4"
        Me.Label1148.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1149
        '
        Me.Label1149.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1149.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1149.Location = New System.Drawing.Point(345, 224)
        Me.Label1149.Name = "Label1149"
        Me.Label1149.Size = New System.Drawing.Size(35, 20)
        Me.Label1149.TabIndex = 1053
        Me.Label1149.Text = "5-3"
        Me.Label1149.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1150
        '
        Me.Label1150.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1150.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1150.Location = New System.Drawing.Point(345, 148)
        Me.Label1150.Name = "Label1150"
        Me.Label1150.Size = New System.Drawing.Size(35, 20)
        Me.Label1150.TabIndex = 1052
        Me.Label1150.Text = "5-2"
        Me.Label1150.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1151
        '
        Me.Label1151.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1151.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1151.Location = New System.Drawing.Point(345, 70)
        Me.Label1151.Name = "Label1151"
        Me.Label1151.Size = New System.Drawing.Size(36, 20)
        Me.Label1151.TabIndex = 1051
        Me.Label1151.Text = "5-1"
        Me.Label1151.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1152
        '
        Me.Label1152.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1152.Location = New System.Drawing.Point(345, 409)
        Me.Label1152.Name = "Label1152"
        Me.Label1152.Size = New System.Drawing.Size(38, 27)
        Me.Label1152.TabIndex = 1050
        Me.Label1152.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1153
        '
        Me.Label1153.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1153.Location = New System.Drawing.Point(345, 332)
        Me.Label1153.Name = "Label1153"
        Me.Label1153.Size = New System.Drawing.Size(38, 27)
        Me.Label1153.TabIndex = 1049
        Me.Label1153.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1154
        '
        Me.Label1154.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1154.Location = New System.Drawing.Point(345, 257)
        Me.Label1154.Name = "Label1154"
        Me.Label1154.Size = New System.Drawing.Size(39, 27)
        Me.Label1154.TabIndex = 1048
        Me.Label1154.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1155
        '
        Me.Label1155.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1155.Location = New System.Drawing.Point(345, 173)
        Me.Label1155.Name = "Label1155"
        Me.Label1155.Size = New System.Drawing.Size(36, 27)
        Me.Label1155.TabIndex = 1047
        Me.Label1155.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1156
        '
        Me.Label1156.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1156.Location = New System.Drawing.Point(345, 90)
        Me.Label1156.Name = "Label1156"
        Me.Label1156.Size = New System.Drawing.Size(36, 27)
        Me.Label1156.TabIndex = 1046
        Me.Label1156.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1108
        '
        Me.Label1108.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1108.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1108.Location = New System.Drawing.Point(298, 321)
        Me.Label1108.Name = "Label1108"
        Me.Label1108.Size = New System.Drawing.Size(20, 20)
        Me.Label1108.TabIndex = 1045
        Me.Label1108.Text = "2"
        Me.Label1108.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1107
        '
        Me.Label1107.BackColor = System.Drawing.Color.Blue
        Me.Label1107.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1107.ForeColor = System.Drawing.Color.White
        Me.Label1107.Location = New System.Drawing.Point(263, 41)
        Me.Label1107.Name = "Label1107"
        Me.Label1107.Size = New System.Drawing.Size(36, 27)
        Me.Label1107.TabIndex = 1044
        Me.Label1107.Text = "4"
        Me.Label1107.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1058
        '
        Me.Label1058.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1058.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1058.Location = New System.Drawing.Point(318, 396)
        Me.Label1058.Name = "Label1058"
        Me.Label1058.Size = New System.Drawing.Size(25, 20)
        Me.Label1058.TabIndex = 1041
        Me.Label1058.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1059
        '
        Me.Label1059.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1059.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1059.Location = New System.Drawing.Point(318, 434)
        Me.Label1059.Name = "Label1059"
        Me.Label1059.Size = New System.Drawing.Size(25, 20)
        Me.Label1059.TabIndex = 1043
        Me.Label1059.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1060
        '
        Me.Label1060.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1060.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1060.Location = New System.Drawing.Point(318, 415)
        Me.Label1060.Name = "Label1060"
        Me.Label1060.Size = New System.Drawing.Size(25, 20)
        Me.Label1060.TabIndex = 1042
        Me.Label1060.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1061
        '
        Me.Label1061.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1061.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1061.Location = New System.Drawing.Point(318, 377)
        Me.Label1061.Name = "Label1061"
        Me.Label1061.Size = New System.Drawing.Size(25, 20)
        Me.Label1061.TabIndex = 1040
        Me.Label1061.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1062
        '
        Me.Label1062.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1062.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1062.Location = New System.Drawing.Point(318, 357)
        Me.Label1062.Name = "Label1062"
        Me.Label1062.Size = New System.Drawing.Size(25, 20)
        Me.Label1062.TabIndex = 1039
        Me.Label1062.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1063
        '
        Me.Label1063.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1063.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1063.Location = New System.Drawing.Point(318, 338)
        Me.Label1063.Name = "Label1063"
        Me.Label1063.Size = New System.Drawing.Size(25, 20)
        Me.Label1063.TabIndex = 1038
        Me.Label1063.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1064
        '
        Me.Label1064.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1064.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1064.Location = New System.Drawing.Point(318, 319)
        Me.Label1064.Name = "Label1064"
        Me.Label1064.Size = New System.Drawing.Size(25, 20)
        Me.Label1064.TabIndex = 1037
        Me.Label1064.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1065
        '
        Me.Label1065.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1065.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1065.Location = New System.Drawing.Point(318, 300)
        Me.Label1065.Name = "Label1065"
        Me.Label1065.Size = New System.Drawing.Size(25, 20)
        Me.Label1065.TabIndex = 1036
        Me.Label1065.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1066
        '
        Me.Label1066.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1066.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1066.Location = New System.Drawing.Point(318, 280)
        Me.Label1066.Name = "Label1066"
        Me.Label1066.Size = New System.Drawing.Size(25, 20)
        Me.Label1066.TabIndex = 1035
        Me.Label1066.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1067
        '
        Me.Label1067.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1067.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1067.Location = New System.Drawing.Point(318, 261)
        Me.Label1067.Name = "Label1067"
        Me.Label1067.Size = New System.Drawing.Size(25, 20)
        Me.Label1067.TabIndex = 1034
        Me.Label1067.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1068
        '
        Me.Label1068.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1068.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1068.Location = New System.Drawing.Point(318, 242)
        Me.Label1068.Name = "Label1068"
        Me.Label1068.Size = New System.Drawing.Size(25, 20)
        Me.Label1068.TabIndex = 1033
        Me.Label1068.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1069
        '
        Me.Label1069.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1069.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1069.Location = New System.Drawing.Point(318, 223)
        Me.Label1069.Name = "Label1069"
        Me.Label1069.Size = New System.Drawing.Size(25, 20)
        Me.Label1069.TabIndex = 1032
        Me.Label1069.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1070
        '
        Me.Label1070.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1070.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1070.Location = New System.Drawing.Point(318, 203)
        Me.Label1070.Name = "Label1070"
        Me.Label1070.Size = New System.Drawing.Size(25, 20)
        Me.Label1070.TabIndex = 1031
        Me.Label1070.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1071
        '
        Me.Label1071.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1071.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1071.Location = New System.Drawing.Point(318, 184)
        Me.Label1071.Name = "Label1071"
        Me.Label1071.Size = New System.Drawing.Size(25, 20)
        Me.Label1071.TabIndex = 1030
        Me.Label1071.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1072
        '
        Me.Label1072.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1072.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1072.Location = New System.Drawing.Point(318, 165)
        Me.Label1072.Name = "Label1072"
        Me.Label1072.Size = New System.Drawing.Size(25, 20)
        Me.Label1072.TabIndex = 1029
        Me.Label1072.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1073
        '
        Me.Label1073.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1073.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1073.Location = New System.Drawing.Point(318, 147)
        Me.Label1073.Name = "Label1073"
        Me.Label1073.Size = New System.Drawing.Size(25, 20)
        Me.Label1073.TabIndex = 1028
        Me.Label1073.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1074
        '
        Me.Label1074.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1074.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1074.Location = New System.Drawing.Point(318, 127)
        Me.Label1074.Name = "Label1074"
        Me.Label1074.Size = New System.Drawing.Size(25, 20)
        Me.Label1074.TabIndex = 1027
        Me.Label1074.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1075
        '
        Me.Label1075.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1075.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1075.Location = New System.Drawing.Point(318, 108)
        Me.Label1075.Name = "Label1075"
        Me.Label1075.Size = New System.Drawing.Size(25, 20)
        Me.Label1075.TabIndex = 1026
        Me.Label1075.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1076
        '
        Me.Label1076.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1076.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1076.Location = New System.Drawing.Point(318, 89)
        Me.Label1076.Name = "Label1076"
        Me.Label1076.Size = New System.Drawing.Size(25, 20)
        Me.Label1076.TabIndex = 1025
        Me.Label1076.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1077
        '
        Me.Label1077.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1077.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1077.Location = New System.Drawing.Point(318, 69)
        Me.Label1077.Name = "Label1077"
        Me.Label1077.Size = New System.Drawing.Size(25, 20)
        Me.Label1077.TabIndex = 1024
        Me.Label1077.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1078
        '
        Me.Label1078.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1078.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1078.Location = New System.Drawing.Point(297, 434)
        Me.Label1078.Name = "Label1078"
        Me.Label1078.Size = New System.Drawing.Size(20, 20)
        Me.Label1078.TabIndex = 1023
        Me.Label1078.Text = "5"
        Me.Label1078.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1079
        '
        Me.Label1079.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1079.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1079.Location = New System.Drawing.Point(297, 415)
        Me.Label1079.Name = "Label1079"
        Me.Label1079.Size = New System.Drawing.Size(20, 20)
        Me.Label1079.TabIndex = 1022
        Me.Label1079.Text = "3"
        Me.Label1079.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1080
        '
        Me.Label1080.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1080.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1080.Location = New System.Drawing.Point(297, 396)
        Me.Label1080.Name = "Label1080"
        Me.Label1080.Size = New System.Drawing.Size(20, 20)
        Me.Label1080.TabIndex = 1021
        Me.Label1080.Text = "2"
        Me.Label1080.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1081
        '
        Me.Label1081.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1081.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1081.Location = New System.Drawing.Point(297, 377)
        Me.Label1081.Name = "Label1081"
        Me.Label1081.Size = New System.Drawing.Size(20, 20)
        Me.Label1081.TabIndex = 1020
        Me.Label1081.Text = "1"
        Me.Label1081.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1082
        '
        Me.Label1082.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1082.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1082.Location = New System.Drawing.Point(297, 357)
        Me.Label1082.Name = "Label1082"
        Me.Label1082.Size = New System.Drawing.Size(20, 20)
        Me.Label1082.TabIndex = 1019
        Me.Label1082.Text = "6"
        Me.Label1082.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1083
        '
        Me.Label1083.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1083.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1083.Location = New System.Drawing.Point(297, 338)
        Me.Label1083.Name = "Label1083"
        Me.Label1083.Size = New System.Drawing.Size(20, 20)
        Me.Label1083.TabIndex = 1018
        Me.Label1083.Text = "3"
        Me.Label1083.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1084
        '
        Me.Label1084.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1084.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1084.Location = New System.Drawing.Point(297, 300)
        Me.Label1084.Name = "Label1084"
        Me.Label1084.Size = New System.Drawing.Size(20, 20)
        Me.Label1084.TabIndex = 1017
        Me.Label1084.Text = "1"
        Me.Label1084.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1085
        '
        Me.Label1085.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1085.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1085.Location = New System.Drawing.Point(297, 280)
        Me.Label1085.Name = "Label1085"
        Me.Label1085.Size = New System.Drawing.Size(20, 20)
        Me.Label1085.TabIndex = 1016
        Me.Label1085.Text = "6"
        Me.Label1085.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1086
        '
        Me.Label1086.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1086.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1086.Location = New System.Drawing.Point(297, 261)
        Me.Label1086.Name = "Label1086"
        Me.Label1086.Size = New System.Drawing.Size(20, 20)
        Me.Label1086.TabIndex = 1015
        Me.Label1086.Text = "5"
        Me.Label1086.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1087
        '
        Me.Label1087.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1087.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1087.Location = New System.Drawing.Point(297, 242)
        Me.Label1087.Name = "Label1087"
        Me.Label1087.Size = New System.Drawing.Size(20, 20)
        Me.Label1087.TabIndex = 1014
        Me.Label1087.Text = "2"
        Me.Label1087.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1088
        '
        Me.Label1088.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1088.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1088.Location = New System.Drawing.Point(297, 223)
        Me.Label1088.Name = "Label1088"
        Me.Label1088.Size = New System.Drawing.Size(20, 20)
        Me.Label1088.TabIndex = 1013
        Me.Label1088.Text = "1"
        Me.Label1088.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1089
        '
        Me.Label1089.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1089.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1089.Location = New System.Drawing.Point(297, 203)
        Me.Label1089.Name = "Label1089"
        Me.Label1089.Size = New System.Drawing.Size(20, 20)
        Me.Label1089.TabIndex = 1012
        Me.Label1089.Text = "6"
        Me.Label1089.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1090
        '
        Me.Label1090.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1090.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1090.Location = New System.Drawing.Point(297, 184)
        Me.Label1090.Name = "Label1090"
        Me.Label1090.Size = New System.Drawing.Size(20, 20)
        Me.Label1090.TabIndex = 1011
        Me.Label1090.Text = "5"
        Me.Label1090.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1091
        '
        Me.Label1091.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1091.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1091.Location = New System.Drawing.Point(297, 165)
        Me.Label1091.Name = "Label1091"
        Me.Label1091.Size = New System.Drawing.Size(20, 20)
        Me.Label1091.TabIndex = 1010
        Me.Label1091.Text = "3"
        Me.Label1091.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1092
        '
        Me.Label1092.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1092.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1092.Location = New System.Drawing.Point(297, 147)
        Me.Label1092.Name = "Label1092"
        Me.Label1092.Size = New System.Drawing.Size(20, 20)
        Me.Label1092.TabIndex = 1009
        Me.Label1092.Text = "1"
        Me.Label1092.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1093
        '
        Me.Label1093.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1093.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1093.Location = New System.Drawing.Point(297, 127)
        Me.Label1093.Name = "Label1093"
        Me.Label1093.Size = New System.Drawing.Size(20, 20)
        Me.Label1093.TabIndex = 1008
        Me.Label1093.Text = "6"
        Me.Label1093.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1094
        '
        Me.Label1094.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1094.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1094.Location = New System.Drawing.Point(297, 108)
        Me.Label1094.Name = "Label1094"
        Me.Label1094.Size = New System.Drawing.Size(20, 20)
        Me.Label1094.TabIndex = 1007
        Me.Label1094.Text = "5"
        Me.Label1094.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1095
        '
        Me.Label1095.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1095.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1095.Location = New System.Drawing.Point(297, 89)
        Me.Label1095.Name = "Label1095"
        Me.Label1095.Size = New System.Drawing.Size(20, 20)
        Me.Label1095.TabIndex = 1006
        Me.Label1095.Text = "3"
        Me.Label1095.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1096
        '
        Me.Label1096.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1096.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1096.Location = New System.Drawing.Point(297, 69)
        Me.Label1096.Name = "Label1096"
        Me.Label1096.Size = New System.Drawing.Size(20, 20)
        Me.Label1096.TabIndex = 1005
        Me.Label1096.Text = "2"
        Me.Label1096.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1097
        '
        Me.Label1097.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1097.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1097.Location = New System.Drawing.Point(260, 379)
        Me.Label1097.Name = "Label1097"
        Me.Label1097.Size = New System.Drawing.Size(40, 20)
        Me.Label1097.TabIndex = 1004
        Me.Label1097.Text = "4-6"
        Me.Label1097.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1098
        '
        Me.Label1098.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1098.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1098.Location = New System.Drawing.Point(260, 299)
        Me.Label1098.Name = "Label1098"
        Me.Label1098.Size = New System.Drawing.Size(38, 20)
        Me.Label1098.TabIndex = 1003
        Me.Label1098.Text = "4-5"
        Me.Label1098.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1099
        '
        Me.Label1099.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1099.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1099.Location = New System.Drawing.Point(260, 222)
        Me.Label1099.Name = "Label1099"
        Me.Label1099.Size = New System.Drawing.Size(35, 20)
        Me.Label1099.TabIndex = 1002
        Me.Label1099.Text = "4-3"
        Me.Label1099.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1100
        '
        Me.Label1100.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1100.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1100.Location = New System.Drawing.Point(260, 146)
        Me.Label1100.Name = "Label1100"
        Me.Label1100.Size = New System.Drawing.Size(35, 20)
        Me.Label1100.TabIndex = 1001
        Me.Label1100.Text = "4-2"
        Me.Label1100.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1101
        '
        Me.Label1101.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1101.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1101.Location = New System.Drawing.Point(260, 68)
        Me.Label1101.Name = "Label1101"
        Me.Label1101.Size = New System.Drawing.Size(36, 20)
        Me.Label1101.TabIndex = 1000
        Me.Label1101.Text = "4-1"
        Me.Label1101.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1102
        '
        Me.Label1102.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1102.Location = New System.Drawing.Point(260, 407)
        Me.Label1102.Name = "Label1102"
        Me.Label1102.Size = New System.Drawing.Size(38, 27)
        Me.Label1102.TabIndex = 999
        Me.Label1102.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1103
        '
        Me.Label1103.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
