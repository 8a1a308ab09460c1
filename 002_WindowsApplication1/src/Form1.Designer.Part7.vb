Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        'Label747
        '
        Me.Label747.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label747.Location = New System.Drawing.Point(358, 64)
        Me.Label747.Name = "Label747"
        Me.Label747.Size = New System.Drawing.Size(43, 30)
        Me.Label747.TabIndex = 145
        Me.Label747.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label748
        '
        Me.Label748.BackColor = System.Drawing.Color.White
        Me.Label748.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label748.Location = New System.Drawing.Point(313, 64)
        Me.Label748.Name = "Label748"
        Me.Label748.Size = New System.Drawing.Size(44, 30)
        Me.Label748.TabIndex = 144
        Me.Label748.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label749
        '
        Me.Label749.BackColor = System.Drawing.Color.White
        Me.Label749.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label749.Location = New System.Drawing.Point(267, 64)
        Me.Label749.Name = "Label749"
        Me.Label749.Size = New System.Drawing.Size(43, 30)
        Me.Label749.TabIndex = 143
        Me.Label749.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label756
        '
        Me.Label756.BackColor = System.Drawing.Color.White
        Me.Label756.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label756.Location = New System.Drawing.Point(223, 64)
        Me.Label756.Name = "Label756"
        Me.Label756.Size = New System.Drawing.Size(43, 30)
        Me.Label756.TabIndex = 142
        Me.Label756.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label757
        '
        Me.Label757.BackColor = System.Drawing.Color.White
        Me.Label757.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label757.Location = New System.Drawing.Point(179, 64)
        Me.Label757.Name = "Label757"
        Me.Label757.Size = New System.Drawing.Size(43, 30)
        Me.Label757.TabIndex = 141
        Me.Label757.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label758
        '
        Me.Label758.BackColor = System.Drawing.Color.White
        Me.Label758.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label758.Location = New System.Drawing.Point(135, 64)
        Me.Label758.Name = "Label758"
        Me.Label758.Size = New System.Drawing.Size(43, 30)
        Me.Label758.TabIndex = 140
        Me.Label758.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label759
        '
        Me.Label759.BackColor = System.Drawing.Color.White
        Me.Label759.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label759.Location = New System.Drawing.Point(91, 64)
        Me.Label759.Name = "Label759"
        Me.Label759.Size = New System.Drawing.Size(43, 30)
        Me.Label759.TabIndex = 139
        Me.Label759.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label760
        '
        Me.Label760.BackColor = System.Drawing.Color.White
        Me.Label760.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label760.Location = New System.Drawing.Point(47, 64)
        Me.Label760.Name = "Label760"
        Me.Label760.Size = New System.Drawing.Size(43, 30)
        Me.Label760.TabIndex = 138
        Me.Label760.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label731
        '
        Me.Label731.BackColor = System.Drawing.Color.White
        Me.Label731.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label731.Location = New System.Drawing.Point(600, 33)
        Me.Label731.Name = "Label731"
        Me.Label731.Size = New System.Drawing.Size(43, 30)
        Me.Label731.TabIndex = 137
        Me.Label731.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label732
        '
        Me.Label732.BackColor = System.Drawing.Color.White
        Me.Label732.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label732.Location = New System.Drawing.Point(534, 33)
        Me.Label732.Name = "Label732"
        Me.Label732.Size = New System.Drawing.Size(43, 30)
        Me.Label732.TabIndex = 136
        Me.Label732.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label733
        '
        Me.Label733.BackColor = System.Drawing.Color.White
        Me.Label733.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label733.Location = New System.Drawing.Point(490, 33)
        Me.Label733.Name = "Label733"
        Me.Label733.Size = New System.Drawing.Size(43, 30)
        Me.Label733.TabIndex = 135
        Me.Label733.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label734
        '
        Me.Label734.BackColor = System.Drawing.Color.White
        Me.Label734.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label734.Location = New System.Drawing.Point(446, 33)
        Me.Label734.Name = "Label734"
        Me.Label734.Size = New System.Drawing.Size(43, 30)
        Me.Label734.TabIndex = 134
        Me.Label734.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label735
        '
        Me.Label735.BackColor = System.Drawing.Color.White
        Me.Label735.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label735.Location = New System.Drawing.Point(402, 33)
        Me.Label735.Name = "Label735"
        Me.Label735.Size = New System.Drawing.Size(43, 30)
        Me.Label735.TabIndex = 133
        Me.Label735.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label736
        '
        Me.Label736.BackColor = System.Drawing.Color.White
        Me.Label736.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label736.Location = New System.Drawing.Point(358, 33)
        Me.Label736.Name = "Label736"
        Me.Label736.Size = New System.Drawing.Size(43, 30)
        Me.Label736.TabIndex = 132
        Me.Label736.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label792
        '
        Me.Label792.BackColor = System.Drawing.Color.White
        Me.Label792.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label792.Location = New System.Drawing.Point(313, 33)
        Me.Label792.Name = "Label792"
        Me.Label792.Size = New System.Drawing.Size(44, 30)
        Me.Label792.TabIndex = 131
        Me.Label792.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label793
        '
        Me.Label793.BackColor = System.Drawing.Color.White
        Me.Label793.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label793.Location = New System.Drawing.Point(267, 33)
        Me.Label793.Name = "Label793"
        Me.Label793.Size = New System.Drawing.Size(43, 30)
        Me.Label793.TabIndex = 130
        Me.Label793.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label794
        '
        Me.Label794.BackColor = System.Drawing.Color.White
        Me.Label794.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label794.Location = New System.Drawing.Point(223, 33)
        Me.Label794.Name = "Label794"
        Me.Label794.Size = New System.Drawing.Size(43, 30)
        Me.Label794.TabIndex = 129
        Me.Label794.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label795
        '
        Me.Label795.BackColor = System.Drawing.Color.White
        Me.Label795.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label795.Location = New System.Drawing.Point(179, 33)
        Me.Label795.Name = "Label795"
        Me.Label795.Size = New System.Drawing.Size(43, 30)
        Me.Label795.TabIndex = 128
        Me.Label795.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label796
        '
        Me.Label796.BackColor = System.Drawing.Color.White
        Me.Label796.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label796.Location = New System.Drawing.Point(135, 33)
        Me.Label796.Name = "Label796"
        Me.Label796.Size = New System.Drawing.Size(43, 30)
        Me.Label796.TabIndex = 127
        Me.Label796.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label797
        '
        Me.Label797.BackColor = System.Drawing.Color.White
        Me.Label797.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label797.Location = New System.Drawing.Point(91, 33)
        Me.Label797.Name = "Label797"
        Me.Label797.Size = New System.Drawing.Size(43, 30)
        Me.Label797.TabIndex = 126
        Me.Label797.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label798
        '
        Me.Label798.BackColor = System.Drawing.Color.White
        Me.Label798.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label798.Location = New System.Drawing.Point(47, 33)
        Me.Label798.Name = "Label798"
        Me.Label798.Size = New System.Drawing.Size(43, 30)
        Me.Label798.TabIndex = 125
        Me.Label798.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label799
        '
        Me.Label799.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label799.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label799.Location = New System.Drawing.Point(1, 188)
        Me.Label799.Name = "Label799"
        Me.Label799.Size = New System.Drawing.Size(45, 30)
        Me.Label799.TabIndex = 117
        Me.Label799.Text = "6"
        Me.Label799.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label800
        '
        Me.Label800.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label800.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label800.Location = New System.Drawing.Point(1, 157)
        Me.Label800.Name = "Label800"
        Me.Label800.Size = New System.Drawing.Size(45, 30)
        Me.Label800.TabIndex = 116
        Me.Label800.Text = "5"
        Me.Label800.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label801
        '
        Me.Label801.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label801.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label801.Location = New System.Drawing.Point(1, 126)
        Me.Label801.Name = "Label801"
        Me.Label801.Size = New System.Drawing.Size(45, 30)
        Me.Label801.TabIndex = 115
        Me.Label801.Text = "4"
        Me.Label801.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label802
        '
        Me.Label802.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label802.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label802.Location = New System.Drawing.Point(1, 95)
        Me.Label802.Name = "Label802"
        Me.Label802.Size = New System.Drawing.Size(45, 30)
        Me.Label802.TabIndex = 114
        Me.Label802.Text = "3"
        Me.Label802.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label803
        '
        Me.Label803.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label803.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label803.Location = New System.Drawing.Point(1, 64)
        Me.Label803.Name = "Label803"
        Me.Label803.Size = New System.Drawing.Size(45, 30)
        Me.Label803.TabIndex = 113
        Me.Label803.Text = "2"
        Me.Label803.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label804
        '
        Me.Label804.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label804.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label804.Location = New System.Drawing.Point(1, 33)
        Me.Label804.Name = "Label804"
        Me.Label804.Size = New System.Drawing.Size(45, 30)
        Me.Label804.TabIndex = 112
        Me.Label804.Text = "1"
        Me.Label804.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label805
        '
        Me.Label805.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label805.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label805.Location = New System.Drawing.Point(534, 2)
        Me.Label805.Name = "Label805"
        Me.Label805.Size = New System.Drawing.Size(43, 30)
        Me.Label805.TabIndex = 111
        Me.Label805.Text = "恵れ"
        Me.Label805.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label806
        '
        Me.Label806.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label806.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label806.Location = New System.Drawing.Point(490, 2)
        Me.Label806.Name = "Label806"
        Me.Label806.Size = New System.Drawing.Size(43, 30)
        Me.Label806.TabIndex = 110
        Me.Label806.Text = "抜き"
        Me.Label806.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label807
        '
        Me.Label807.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label807.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label807.Location = New System.Drawing.Point(490, 2)
        Me.Label807.Name = "Label807"
        Me.Label807.Size = New System.Drawing.Size(43, 30)
        Me.Label807.TabIndex = 109
        Me.Label807.Text = "ツケマイ"
        Me.Label807.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label808
        '
        Me.Label808.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label808.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label808.Location = New System.Drawing.Point(446, 2)
        Me.Label808.Name = "Label808"
        Me.Label808.Size = New System.Drawing.Size(43, 30)
        Me.Label808.TabIndex = 108
        Me.Label808.Text = "捲り差し"
        Me.Label808.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label809
        '
        Me.Label809.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label809.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label809.Location = New System.Drawing.Point(402, 2)
        Me.Label809.Name = "Label809"
        Me.Label809.Size = New System.Drawing.Size(43, 30)
        Me.Label809.TabIndex = 107
        Me.Label809.Text = "差し"
        Me.Label809.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label810
        '
        Me.Label810.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label810.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label810.Location = New System.Drawing.Point(358, 2)
        Me.Label810.Name = "Label810"
        Me.Label810.Size = New System.Drawing.Size(43, 30)
        Me.Label810.TabIndex = 106
        Me.Label810.Text = "まくり"
        Me.Label810.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label811
        '
        Me.Label811.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label811.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label811.Location = New System.Drawing.Point(313, 2)
        Me.Label811.Name = "Label811"
        Me.Label811.Size = New System.Drawing.Size(44, 30)
        Me.Label811.TabIndex = 105
        Me.Label811.Text = "逃げ"
        Me.Label811.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label812
        '
        Me.Label812.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label812.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label812.Location = New System.Drawing.Point(267, 2)
        Me.Label812.Name = "Label812"
        Me.Label812.Size = New System.Drawing.Size(43, 30)
        Me.Label812.TabIndex = 104
        Me.Label812.Text = "６着"
        Me.Label812.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label813
        '
        Me.Label813.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label813.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label813.Location = New System.Drawing.Point(223, 2)
        Me.Label813.Name = "Label813"
        Me.Label813.Size = New System.Drawing.Size(43, 30)
        Me.Label813.TabIndex = 103
        Me.Label813.Text = "５着"
        Me.Label813.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label814
        '
        Me.Label814.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label814.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label814.Location = New System.Drawing.Point(179, 2)
        Me.Label814.Name = "Label814"
        Me.Label814.Size = New System.Drawing.Size(43, 30)
        Me.Label814.TabIndex = 102
        Me.Label814.Text = "４着"
        Me.Label814.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label815
        '
        Me.Label815.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label815.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label815.Location = New System.Drawing.Point(135, 2)
        Me.Label815.Name = "Label815"
        Me.Label815.Size = New System.Drawing.Size(43, 30)
        Me.Label815.TabIndex = 101
        Me.Label815.Text = "３着"
        Me.Label815.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label816
        '
        Me.Label816.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label816.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label816.Location = New System.Drawing.Point(91, 2)
        Me.Label816.Name = "Label816"
        Me.Label816.Size = New System.Drawing.Size(43, 30)
        Me.Label816.TabIndex = 100
        Me.Label816.Text = "２着"
        Me.Label816.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label817
        '
        Me.Label817.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label817.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label817.Location = New System.Drawing.Point(47, 2)
        Me.Label817.Name = "Label817"
        Me.Label817.Size = New System.Drawing.Size(43, 30)
        Me.Label817.TabIndex = 99
        Me.Label817.Text = "１着"
        Me.Label817.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label818
        '
        Me.Label818.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label818.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label818.Location = New System.Drawing.Point(1, 2)
        Me.Label818.Name = "Label818"
        Me.Label818.Size = New System.Drawing.Size(45, 30)
        Me.Label818.TabIndex = 98
        Me.Label818.Text = "コース"
        Me.Label818.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label843
        '
        Me.Label843.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label843.ForeColor = System.Drawing.Color.Black
        Me.Label843.Location = New System.Drawing.Point(241, 37)
        Me.Label843.Name = "Label843"
        Me.Label843.Size = New System.Drawing.Size(280, 33)
        Me.Label843.TabIndex = 605
        Me.Label843.Text = "コース別入着率＆決まり手"
        Me.Label843.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel23.Controls.Add(Me.Panel24)
        Me.Panel23.Controls.Add(Me.Label556)
        Me.Panel23.Controls.Add(Me.Label555)
        Me.Panel23.Controls.Add(Me.Label540)
        Me.Panel23.Controls.Add(Me.Panel11)
        Me.Panel23.Controls.Add(Me.Label551)
        Me.Panel23.Controls.Add(Me.Label552)
        Me.Panel23.Controls.Add(Me.Label553)
        Me.Panel23.Controls.Add(Me.Label554)
        Me.Panel23.Controls.Add(Me.Label538)
        Me.Panel23.Controls.Add(Me.Label539)
        Me.Panel23.Controls.Add(Me.Label535)
        Me.Panel23.Controls.Add(Me.Label520)
        Me.Panel23.Controls.Add(Me.Label519)
        Me.Panel23.Controls.Add(Me.Label512)
        Me.Panel23.Controls.Add(Me.Label514)
        Me.Panel23.Controls.Add(Me.Label510)
        Me.Panel23.Controls.Add(Me.Label511)
        Me.Panel23.Controls.Add(Me.Label496)
        Me.Panel23.Controls.Add(Me.Label1377)
        Me.Panel23.Controls.Add(Me.Label516)
        Me.Panel23.Controls.Add(Me.Label517)
        Me.Panel23.Controls.Add(Me.Label518)
        Me.Panel23.Location = New System.Drawing.Point(89, 11)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(687, 313)
        Me.Panel23.TabIndex = 699
        '
        'Panel24
        '
        Me.Panel24.Controls.Add(Me.Label478)
        Me.Panel24.Controls.Add(Me.Label479)
        Me.Panel24.Controls.Add(Me.Label486)
        Me.Panel24.Controls.Add(Me.Label487)
        Me.Panel24.Controls.Add(Me.Label488)
        Me.Panel24.Controls.Add(Me.Label489)
        Me.Panel24.Controls.Add(Me.Label1376)
        Me.Panel24.Controls.Add(Me.Label1315)
        Me.Panel24.Controls.Add(Me.Label1357)
        Me.Panel24.Controls.Add(Me.Label1316)
        Me.Panel24.Controls.Add(Me.Label1358)
        Me.Panel24.Controls.Add(Me.Label1360)
        Me.Panel24.Controls.Add(Me.Label1359)
        Me.Panel24.Controls.Add(Me.Label1361)
        Me.Panel24.Controls.Add(Me.Label1362)
        Me.Panel24.Controls.Add(Me.Label1317)
        Me.Panel24.Controls.Add(Me.Label1312)
        Me.Panel24.Controls.Add(Me.Label1313)
        Me.Panel24.Controls.Add(Me.Label1314)
        Me.Panel24.Controls.Add(Me.Label1309)
        Me.Panel24.Controls.Add(Me.Label1363)
        Me.Panel24.Controls.Add(Me.Label1310)
        Me.Panel24.Controls.Add(Me.Label1364)
        Me.Panel24.Controls.Add(Me.Label1311)
        Me.Panel24.Controls.Add(Me.Label1365)
        Me.Panel24.Controls.Add(Me.Label1366)
        Me.Panel24.Controls.Add(Me.Label1367)
        Me.Panel24.Controls.Add(Me.Label1368)
        Me.Panel24.Controls.Add(Me.Label1369)
        Me.Panel24.Controls.Add(Me.Label1370)
        Me.Panel24.Controls.Add(Me.Label1371)
        Me.Panel24.Controls.Add(Me.Label1372)
        Me.Panel24.Controls.Add(Me.Label1373)
        Me.Panel24.Controls.Add(Me.Label1374)
        Me.Panel24.Controls.Add(Me.Label1339)
        Me.Panel24.Controls.Add(Me.Label1340)
        Me.Panel24.Controls.Add(Me.Label1341)
        Me.Panel24.Controls.Add(Me.Label1342)
        Me.Panel24.Controls.Add(Me.Label1343)
        Me.Panel24.Controls.Add(Me.Label1344)
        Me.Panel24.Controls.Add(Me.Label1345)
        Me.Panel24.Controls.Add(Me.Label1346)
        Me.Panel24.Controls.Add(Me.Label1347)
        Me.Panel24.Controls.Add(Me.Label1348)
        Me.Panel24.Controls.Add(Me.Label1349)
        Me.Panel24.Controls.Add(Me.Label1350)
        Me.Panel24.Controls.Add(Me.Label1351)
        Me.Panel24.Controls.Add(Me.Label1352)
        Me.Panel24.Controls.Add(Me.Label1353)
        Me.Panel24.Controls.Add(Me.Label1354)
        Me.Panel24.Controls.Add(Me.Label1355)
        Me.Panel24.Controls.Add(Me.Label1356)
        Me.Panel24.Controls.Add(Me.Label1321)
        Me.Panel24.Controls.Add(Me.Label1322)
        Me.Panel24.Controls.Add(Me.Label1323)
        Me.Panel24.Controls.Add(Me.Label1324)
        Me.Panel24.Controls.Add(Me.Label1325)
        Me.Panel24.Controls.Add(Me.Label1326)
        Me.Panel24.Controls.Add(Me.Label1327)
        Me.Panel24.Controls.Add(Me.Label1328)
        Me.Panel24.Controls.Add(Me.Label1329)
        Me.Panel24.Controls.Add(Me.Label1330)
        Me.Panel24.Controls.Add(Me.Label1331)
        Me.Panel24.Controls.Add(Me.Label1332)
        Me.Panel24.Controls.Add(Me.Label1333)
        Me.Panel24.Controls.Add(Me.Label1334)
        Me.Panel24.Controls.Add(Me.Label1335)
        Me.Panel24.Controls.Add(Me.Label1336)
        Me.Panel24.Controls.Add(Me.Label1337)
        Me.Panel24.Controls.Add(Me.Label1338)
        Me.Panel24.Controls.Add(Me.Label1318)
        Me.Panel24.Controls.Add(Me.Label1319)
        Me.Panel24.Controls.Add(Me.Label1320)
        Me.Panel24.Controls.Add(Me.Label1303)
        Me.Panel24.Controls.Add(Me.Label1304)
        Me.Panel24.Controls.Add(Me.Label1305)
        Me.Panel24.Controls.Add(Me.Label1306)
        Me.Panel24.Controls.Add(Me.Label1307)
        Me.Panel24.Controls.Add(Me.Label1308)
        Me.Panel24.Controls.Add(Me.Label1297)
        Me.Panel24.Controls.Add(Me.Label1298)
        Me.Panel24.Controls.Add(Me.Label1299)
        Me.Panel24.Controls.Add(Me.Label1300)
        Me.Panel24.Controls.Add(Me.Label1301)
        Me.Panel24.Controls.Add(Me.Label1302)
        Me.Panel24.Controls.Add(Me.Label1291)
        Me.Panel24.Controls.Add(Me.Label1292)
        Me.Panel24.Controls.Add(Me.Label1293)
        Me.Panel24.Controls.Add(Me.Label1294)
        Me.Panel24.Controls.Add(Me.Label1295)
        Me.Panel24.Controls.Add(Me.Label1296)
        Me.Panel24.Controls.Add(Me.Label1285)
        Me.Panel24.Controls.Add(Me.Label1286)
        Me.Panel24.Controls.Add(Me.Label1287)
        Me.Panel24.Controls.Add(Me.Label1288)
        Me.Panel24.Controls.Add(Me.Label1289)
        Me.Panel24.Controls.Add(Me.Label1290)
        Me.Panel24.Controls.Add(Me.Label1273)
        Me.Panel24.Controls.Add(Me.Label1274)
        Me.Panel24.Controls.Add(Me.Label1275)
        Me.Panel24.Controls.Add(Me.Label1276)
        Me.Panel24.Controls.Add(Me.Label1277)
        Me.Panel24.Controls.Add(Me.Label1278)
        Me.Panel24.Controls.Add(Me.Label1279)
        Me.Panel24.Controls.Add(Me.Label1280)
        Me.Panel24.Controls.Add(Me.Label1281)
        Me.Panel24.Controls.Add(Me.Label1282)
        Me.Panel24.Controls.Add(Me.Label1283)
        Me.Panel24.Controls.Add(Me.Label1284)
        Me.Panel24.Location = New System.Drawing.Point(0, 39)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(720, 212)
        Me.Panel24.TabIndex = 772
        '
        'Label478
        '
        Me.Label478.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label478.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label478.Location = New System.Drawing.Point(499, 182)
        Me.Label478.Name = "Label478"
        Me.Label478.Size = New System.Drawing.Size(35, 23)
        Me.Label478.TabIndex = 778
        Me.Label478.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label478.UseCompatibleTextRendering = True
        '
        'Label479
        '
        Me.Label479.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label479.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label479.Location = New System.Drawing.Point(499, 158)
        Me.Label479.Name = "Label479"
        Me.Label479.Size = New System.Drawing.Size(35, 23)
        Me.Label479.TabIndex = 777
        Me.Label479.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label479.UseCompatibleTextRendering = True
        '
        'Label486
        '
        Me.Label486.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label486.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label486.Location = New System.Drawing.Point(499, 134)
        Me.Label486.Name = "Label486"
        Me.Label486.Size = New System.Drawing.Size(35, 23)
        Me.Label486.TabIndex = 776
        Me.Label486.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label486.UseCompatibleTextRendering = True
        '
        'Label487
        '
        Me.Label487.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label487.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label487.Location = New System.Drawing.Point(499, 110)
        Me.Label487.Name = "Label487"
        Me.Label487.Size = New System.Drawing.Size(35, 23)
        Me.Label487.TabIndex = 775
        Me.Label487.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label487.UseCompatibleTextRendering = True
        '
        'Label488
        '
        Me.Label488.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label488.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label488.Location = New System.Drawing.Point(499, 86)
        Me.Label488.Name = "Label488"
        Me.Label488.Size = New System.Drawing.Size(35, 23)
        Me.Label488.TabIndex = 774
        Me.Label488.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label488.UseCompatibleTextRendering = True
        '
        'Label489
        '
        Me.Label489.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label489.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label489.Location = New System.Drawing.Point(499, 62)
        Me.Label489.Name = "Label489"
        Me.Label489.Size = New System.Drawing.Size(35, 23)
        Me.Label489.TabIndex = 773
        Me.Label489.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label489.UseCompatibleTextRendering = True
        '
        'Label1376
        '
        Me.Label1376.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1376.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1376.ForeColor = System.Drawing.Color.White
        Me.Label1376.Location = New System.Drawing.Point(100, 36)
        Me.Label1376.Name = "Label1376"
        Me.Label1376.Size = New System.Drawing.Size(57, 23)
        Me.Label1376.TabIndex = 772
        Me.Label1376.Text = "単勝オッズ"
        Me.Label1376.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1376.UseCompatibleTextRendering = True
        '
        'Label1315
        '
        Me.Label1315.BackColor = System.Drawing.Color.White
        Me.Label1315.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1315.Location = New System.Drawing.Point(405, -1)
        Me.Label1315.Name = "Label1315"
        Me.Label1315.Size = New System.Drawing.Size(30, 61)
        Me.Label1315.TabIndex = 714
        Me.Label1315.Text = "本日Ｓ"
        Me.Label1315.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1315.UseCompatibleTextRendering = True
        '
        'Label1357
        '
        Me.Label1357.BackColor = System.Drawing.Color.White
        Me.Label1357.CausesValidation = False
        Me.Label1357.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1357.ForeColor = System.Drawing.Color.Black
        Me.Label1357.Location = New System.Drawing.Point(578, 138)
        Me.Label1357.Name = "Label1357"
        Me.Label1357.Size = New System.Drawing.Size(30, 23)
        Me.Label1357.TabIndex = 771
        Me.Label1357.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1357.UseCompatibleTextRendering = True
        '
        'Label1316
        '
        Me.Label1316.BackColor = System.Drawing.Color.White
        Me.Label1316.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1316.Location = New System.Drawing.Point(374, -1)
        Me.Label1316.Name = "Label1316"
        Me.Label1316.Size = New System.Drawing.Size(30, 61)
        Me.Label1316.TabIndex = 713
        Me.Label1316.Text = "今節Ｓ"
        Me.Label1316.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1316.UseCompatibleTextRendering = True
        '
        'Label1358
        '
        Me.Label1358.BackColor = System.Drawing.Color.White
        Me.Label1358.CausesValidation = False
        Me.Label1358.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1358.ForeColor = System.Drawing.Color.Black
        Me.Label1358.Location = New System.Drawing.Point(542, 138)
        Me.Label1358.Name = "Label1358"
        Me.Label1358.Size = New System.Drawing.Size(30, 23)
        Me.Label1358.TabIndex = 770
        Me.Label1358.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1358.UseCompatibleTextRendering = True
        '
        'Label1360
        '
        Me.Label1360.BackColor = System.Drawing.Color.White
        Me.Label1360.CausesValidation = False
        Me.Label1360.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1360.ForeColor = System.Drawing.Color.Black
        Me.Label1360.Location = New System.Drawing.Point(542, 110)
        Me.Label1360.Name = "Label1360"
        Me.Label1360.Size = New System.Drawing.Size(30, 23)
        Me.Label1360.TabIndex = 768
        Me.Label1360.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1360.UseCompatibleTextRendering = True
        '
        'Label1359
        '
        Me.Label1359.BackColor = System.Drawing.Color.White
        Me.Label1359.CausesValidation = False
        Me.Label1359.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1359.ForeColor = System.Drawing.Color.Black
        Me.Label1359.Location = New System.Drawing.Point(578, 110)
        Me.Label1359.Name = "Label1359"
        Me.Label1359.Size = New System.Drawing.Size(30, 23)
        Me.Label1359.TabIndex = 769
        Me.Label1359.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1359.UseCompatibleTextRendering = True
        '
        'Label1361
        '
        Me.Label1361.BackColor = System.Drawing.Color.White
        Me.Label1361.CausesValidation = False
        Me.Label1361.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1361.ForeColor = System.Drawing.Color.Black
        Me.Label1361.Location = New System.Drawing.Point(578, 62)
        Me.Label1361.Name = "Label1361"
        Me.Label1361.Size = New System.Drawing.Size(30, 23)
        Me.Label1361.TabIndex = 767
        Me.Label1361.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1361.UseCompatibleTextRendering = True
        '
        'Label1362
        '
        Me.Label1362.BackColor = System.Drawing.Color.White
        Me.Label1362.CausesValidation = False
        Me.Label1362.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1362.ForeColor = System.Drawing.Color.Black
        Me.Label1362.Location = New System.Drawing.Point(542, 62)
        Me.Label1362.Name = "Label1362"
        Me.Label1362.Size = New System.Drawing.Size(30, 23)
        Me.Label1362.TabIndex = 766
        Me.Label1362.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1362.UseCompatibleTextRendering = True
        '
        'Label1317
        '
        Me.Label1317.BackColor = System.Drawing.Color.White
        Me.Label1317.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1317.Location = New System.Drawing.Point(343, -1)
        Me.Label1317.Name = "Label1317"
        Me.Label1317.Size = New System.Drawing.Size(30, 61)
        Me.Label1317.TabIndex = 712
        Me.Label1317.Text = "最近Ｓ"
        Me.Label1317.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1317.UseCompatibleTextRendering = True
        '
        'Label1312
        '
        Me.Label1312.BackColor = System.Drawing.Color.White
        Me.Label1312.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1312.Location = New System.Drawing.Point(312, -1)
        Me.Label1312.Name = "Label1312"
        Me.Label1312.Size = New System.Drawing.Size(29, 61)
        Me.Label1312.TabIndex = 711
        Me.Label1312.Text = "舟"
        Me.Label1312.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1312.UseCompatibleTextRendering = True
        '
        'Label1313
        '
        Me.Label1313.BackColor = System.Drawing.Color.White
        Me.Label1313.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1313.Location = New System.Drawing.Point(281, -1)
        Me.Label1313.Name = "Label1313"
        Me.Label1313.Size = New System.Drawing.Size(30, 61)
        Me.Label1313.TabIndex = 710
        Me.Label1313.Text = "モΙタΙ"
        Me.Label1313.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1313.UseCompatibleTextRendering = True
        '
        'Label1314
        '
        Me.Label1314.BackColor = System.Drawing.Color.White
        Me.Label1314.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1314.Location = New System.Drawing.Point(250, -1)
        Me.Label1314.Name = "Label1314"
        Me.Label1314.Size = New System.Drawing.Size(29, 61)
        Me.Label1314.TabIndex = 709
        Me.Label1314.Text = "出目単率"
        Me.Label1314.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1314.UseCompatibleTextRendering = True
        '
        'Label1309
        '
        Me.Label1309.BackColor = System.Drawing.Color.White
        Me.Label1309.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1309.Location = New System.Drawing.Point(219, 0)
        Me.Label1309.Name = "Label1309"
        Me.Label1309.Size = New System.Drawing.Size(29, 61)
        Me.Label1309.TabIndex = 708
        Me.Label1309.Text = "今節勝率"
        Me.Label1309.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1309.UseCompatibleTextRendering = True
        '
        'Label1363
        '
        Me.Label1363.BackColor = System.Drawing.Color.Transparent
        Me.Label1363.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1363.Location = New System.Drawing.Point(468, 182)
        Me.Label1363.Name = "Label1363"
        Me.Label1363.Size = New System.Drawing.Size(30, 23)
        Me.Label1363.TabIndex = 765
        Me.Label1363.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1363.UseCompatibleTextRendering = True
        '
        'Label1310
        '
        Me.Label1310.BackColor = System.Drawing.Color.White
        Me.Label1310.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1310.Location = New System.Drawing.Point(188, 0)
        Me.Label1310.Name = "Label1310"
        Me.Label1310.Size = New System.Drawing.Size(30, 61)
        Me.Label1310.TabIndex = 707
        Me.Label1310.Text = "最近勝率"
        Me.Label1310.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1310.UseCompatibleTextRendering = True
        '
        'Label1364
        '
        Me.Label1364.BackColor = System.Drawing.Color.Transparent
        Me.Label1364.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1364.Location = New System.Drawing.Point(468, 158)
        Me.Label1364.Name = "Label1364"
        Me.Label1364.Size = New System.Drawing.Size(30, 23)
        Me.Label1364.TabIndex = 764
        Me.Label1364.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1364.UseCompatibleTextRendering = True
        '
        'Label1311
        '
        Me.Label1311.BackColor = System.Drawing.Color.White
        Me.Label1311.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1311.Location = New System.Drawing.Point(157, 0)
        Me.Label1311.Name = "Label1311"
        Me.Label1311.Size = New System.Drawing.Size(30, 61)
        Me.Label1311.TabIndex = 706
        Me.Label1311.Text = "全国勝率"
        Me.Label1311.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1311.UseCompatibleTextRendering = True
        '
        'Label1365
        '
        Me.Label1365.BackColor = System.Drawing.Color.Transparent
        Me.Label1365.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1365.Location = New System.Drawing.Point(468, 134)
        Me.Label1365.Name = "Label1365"
        Me.Label1365.Size = New System.Drawing.Size(30, 23)
        Me.Label1365.TabIndex = 763
        Me.Label1365.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1365.UseCompatibleTextRendering = True
        '
        'Label1366
        '
        Me.Label1366.BackColor = System.Drawing.Color.Transparent
        Me.Label1366.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1366.Location = New System.Drawing.Point(468, 110)
        Me.Label1366.Name = "Label1366"
        Me.Label1366.Size = New System.Drawing.Size(30, 23)
        Me.Label1366.TabIndex = 762
        Me.Label1366.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1366.UseCompatibleTextRendering = True
        '
        'Label1367
        '
        Me.Label1367.BackColor = System.Drawing.Color.Transparent
        Me.Label1367.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1367.Location = New System.Drawing.Point(468, 86)
        Me.Label1367.Name = "Label1367"
        Me.Label1367.Size = New System.Drawing.Size(30, 23)
        Me.Label1367.TabIndex = 761
        Me.Label1367.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1367.UseCompatibleTextRendering = True
        '
        'Label1368
        '
        Me.Label1368.BackColor = System.Drawing.Color.Transparent
        Me.Label1368.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1368.Location = New System.Drawing.Point(468, 62)
        Me.Label1368.Name = "Label1368"
        Me.Label1368.Size = New System.Drawing.Size(30, 23)
        Me.Label1368.TabIndex = 760
        Me.Label1368.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1368.UseCompatibleTextRendering = True
        '
        'Label1369
        '
        Me.Label1369.BackColor = System.Drawing.Color.White
        Me.Label1369.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1369.Location = New System.Drawing.Point(437, 182)
        Me.Label1369.Name = "Label1369"
        Me.Label1369.Size = New System.Drawing.Size(30, 23)
        Me.Label1369.TabIndex = 759
        Me.Label1369.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1369.UseCompatibleTextRendering = True
        '
        'Label1370
        '
        Me.Label1370.BackColor = System.Drawing.Color.White
        Me.Label1370.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1370.Location = New System.Drawing.Point(437, 158)
        Me.Label1370.Name = "Label1370"
        Me.Label1370.Size = New System.Drawing.Size(30, 23)
        Me.Label1370.TabIndex = 758
        Me.Label1370.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1370.UseCompatibleTextRendering = True
        '
        'Label1371
        '
        Me.Label1371.BackColor = System.Drawing.Color.White
        Me.Label1371.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1371.Location = New System.Drawing.Point(437, 134)
        Me.Label1371.Name = "Label1371"
        Me.Label1371.Size = New System.Drawing.Size(30, 23)
        Me.Label1371.TabIndex = 757
        Me.Label1371.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1371.UseCompatibleTextRendering = True
        '
        'Label1372
        '
        Me.Label1372.BackColor = System.Drawing.Color.White
        Me.Label1372.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1372.Location = New System.Drawing.Point(437, 110)
        Me.Label1372.Name = "Label1372"
        Me.Label1372.Size = New System.Drawing.Size(30, 23)
        Me.Label1372.TabIndex = 756
        Me.Label1372.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1372.UseCompatibleTextRendering = True
        '
        'Label1373
        '
        Me.Label1373.BackColor = System.Drawing.Color.White
        Me.Label1373.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1373.Location = New System.Drawing.Point(437, 86)
        Me.Label1373.Name = "Label1373"
        Me.Label1373.Size = New System.Drawing.Size(30, 23)
        Me.Label1373.TabIndex = 755
        Me.Label1373.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1373.UseCompatibleTextRendering = True
        '
        'Label1374
        '
        Me.Label1374.BackColor = System.Drawing.Color.White
        Me.Label1374.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1374.Location = New System.Drawing.Point(437, 62)
        Me.Label1374.Name = "Label1374"
        Me.Label1374.Size = New System.Drawing.Size(30, 23)
        Me.Label1374.TabIndex = 754
        Me.Label1374.Text = " "
        Me.Label1374.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1374.UseCompatibleTextRendering = True
        '
        'Label1339
        '
        Me.Label1339.BackColor = System.Drawing.Color.White
        Me.Label1339.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1339.Location = New System.Drawing.Point(405, 181)
        Me.Label1339.Name = "Label1339"
        Me.Label1339.Size = New System.Drawing.Size(30, 23)
        Me.Label1339.TabIndex = 753
        Me.Label1339.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1339.UseCompatibleTextRendering = True
        '
        'Label1340
        '
        Me.Label1340.BackColor = System.Drawing.Color.White
        Me.Label1340.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1340.Location = New System.Drawing.Point(405, 157)
        Me.Label1340.Name = "Label1340"
        Me.Label1340.Size = New System.Drawing.Size(30, 23)
        Me.Label1340.TabIndex = 752
        Me.Label1340.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1340.UseCompatibleTextRendering = True
        '
        'Label1341
        '
        Me.Label1341.BackColor = System.Drawing.Color.White
        Me.Label1341.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1341.Location = New System.Drawing.Point(405, 133)
        Me.Label1341.Name = "Label1341"
        Me.Label1341.Size = New System.Drawing.Size(30, 23)
        Me.Label1341.TabIndex = 751
        Me.Label1341.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1341.UseCompatibleTextRendering = True
        '
        'Label1342
        '
        Me.Label1342.BackColor = System.Drawing.Color.White
        Me.Label1342.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1342.Location = New System.Drawing.Point(405, 109)
        Me.Label1342.Name = "Label1342"
        Me.Label1342.Size = New System.Drawing.Size(30, 23)
        Me.Label1342.TabIndex = 750
        Me.Label1342.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1342.UseCompatibleTextRendering = True
        '
        'Label1343
        '
        Me.Label1343.BackColor = System.Drawing.Color.White
        Me.Label1343.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1343.Location = New System.Drawing.Point(405, 85)
        Me.Label1343.Name = "Label1343"
        Me.Label1343.Size = New System.Drawing.Size(30, 23)
        Me.Label1343.TabIndex = 749
        Me.Label1343.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1343.UseCompatibleTextRendering = True
        '
        'Label1344
        '
        Me.Label1344.BackColor = System.Drawing.Color.White
        Me.Label1344.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub

End Class
