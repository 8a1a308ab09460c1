Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart16()
        Me.Label965.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label965.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label965.Location = New System.Drawing.Point(43, 377)
        Me.Label965.Name = "Label965"
        Me.Label965.Size = New System.Drawing.Size(20, 20)
        Me.Label965.TabIndex = 900
        Me.Label965.Text = "2"
        Me.Label965.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label939
        '
        Me.Label939.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label939.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label939.Location = New System.Drawing.Point(43, 357)
        Me.Label939.Name = "Label939"
        Me.Label939.Size = New System.Drawing.Size(20, 20)
        Me.Label939.TabIndex = 899
        Me.Label939.Text = "6"
        Me.Label939.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label940
        '
        Me.Label940.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label940.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label940.Location = New System.Drawing.Point(43, 338)
        Me.Label940.Name = "Label940"
        Me.Label940.Size = New System.Drawing.Size(20, 20)
        Me.Label940.TabIndex = 898
        Me.Label940.Text = "4"
        Me.Label940.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label941
        '
        Me.Label941.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label941.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label941.Location = New System.Drawing.Point(43, 319)
        Me.Label941.Name = "Label941"
        Me.Label941.Size = New System.Drawing.Size(20, 20)
        Me.Label941.TabIndex = 897
        Me.Label941.Text = "3"
        Me.Label941.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label942
        '
        Me.Label942.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label942.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label942.Location = New System.Drawing.Point(43, 300)
        Me.Label942.Name = "Label942"
        Me.Label942.Size = New System.Drawing.Size(20, 20)
        Me.Label942.TabIndex = 896
        Me.Label942.Text = "2"
        Me.Label942.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label943
        '
        Me.Label943.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label943.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label943.Location = New System.Drawing.Point(43, 280)
        Me.Label943.Name = "Label943"
        Me.Label943.Size = New System.Drawing.Size(20, 20)
        Me.Label943.TabIndex = 895
        Me.Label943.Text = "6"
        Me.Label943.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label944
        '
        Me.Label944.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label944.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label944.Location = New System.Drawing.Point(43, 261)
        Me.Label944.Name = "Label944"
        Me.Label944.Size = New System.Drawing.Size(20, 20)
        Me.Label944.TabIndex = 894
        Me.Label944.Text = "5"
        Me.Label944.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label960
        '
        Me.Label960.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label960.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label960.Location = New System.Drawing.Point(43, 242)
        Me.Label960.Name = "Label960"
        Me.Label960.Size = New System.Drawing.Size(20, 20)
        Me.Label960.TabIndex = 893
        Me.Label960.Text = "3"
        Me.Label960.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label961
        '
        Me.Label961.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label961.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label961.Location = New System.Drawing.Point(43, 223)
        Me.Label961.Name = "Label961"
        Me.Label961.Size = New System.Drawing.Size(20, 20)
        Me.Label961.TabIndex = 892
        Me.Label961.Text = "2"
        Me.Label961.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label915
        '
        Me.Label915.BackColor = System.Drawing.Color.Black
        Me.Label915.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label915.ForeColor = System.Drawing.Color.White
        Me.Label915.Location = New System.Drawing.Point(90, 40)
        Me.Label915.Name = "Label915"
        Me.Label915.Size = New System.Drawing.Size(36, 27)
        Me.Label915.TabIndex = 891
        Me.Label915.Text = "2"
        Me.Label915.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label916
        '
        Me.Label916.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label916.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label916.Location = New System.Drawing.Point(90, 380)
        Me.Label916.Name = "Label916"
        Me.Label916.Size = New System.Drawing.Size(40, 20)
        Me.Label916.TabIndex = 890
        Me.Label916.Text = "2-6"
        Me.Label916.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label917
        '
        Me.Label917.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label917.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label917.Location = New System.Drawing.Point(90, 300)
        Me.Label917.Name = "Label917"
        Me.Label917.Size = New System.Drawing.Size(38, 20)
        Me.Label917.TabIndex = 889
        Me.Label917.Text = "2-5"
        Me.Label917.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label918
        '
        Me.Label918.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label918.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label918.Location = New System.Drawing.Point(90, 223)
        Me.Label918.Name = "Label918"
        Me.Label918.Size = New System.Drawing.Size(35, 20)
        Me.Label918.TabIndex = 888
        Me.Label918.Text = "2-4"
        Me.Label918.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label919
        '
        Me.Label919.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label919.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label919.Location = New System.Drawing.Point(90, 147)
        Me.Label919.Name = "Label919"
        Me.Label919.Size = New System.Drawing.Size(35, 20)
        Me.Label919.TabIndex = 887
        Me.Label919.Text = "2-3"
        Me.Label919.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label920
        '
        Me.Label920.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label920.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label920.Location = New System.Drawing.Point(90, 69)
        Me.Label920.Name = "Label920"
        Me.Label920.Size = New System.Drawing.Size(36, 20)
        Me.Label920.TabIndex = 886
        Me.Label920.Text = "2-1"
        Me.Label920.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label921
        '
        Me.Label921.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label921.Location = New System.Drawing.Point(90, 408)
        Me.Label921.Name = "Label921"
        Me.Label921.Size = New System.Drawing.Size(38, 27)
        Me.Label921.TabIndex = 885
        Me.Label921.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label922
        '
        Me.Label922.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label922.Location = New System.Drawing.Point(90, 331)
        Me.Label922.Name = "Label922"
        Me.Label922.Size = New System.Drawing.Size(38, 27)
        Me.Label922.TabIndex = 884
        Me.Label922.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label923
        '
        Me.Label923.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label923.Location = New System.Drawing.Point(90, 256)
        Me.Label923.Name = "Label923"
        Me.Label923.Size = New System.Drawing.Size(39, 27)
        Me.Label923.TabIndex = 883
        Me.Label923.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label924
        '
        Me.Label924.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label924.Location = New System.Drawing.Point(90, 172)
        Me.Label924.Name = "Label924"
        Me.Label924.Size = New System.Drawing.Size(36, 27)
        Me.Label924.TabIndex = 882
        Me.Label924.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label938
        '
        Me.Label938.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label938.Location = New System.Drawing.Point(90, 89)
        Me.Label938.Name = "Label938"
        Me.Label938.Size = New System.Drawing.Size(36, 27)
        Me.Label938.TabIndex = 881
        Me.Label938.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label914
        '
        Me.Label914.BackColor = System.Drawing.Color.White
        Me.Label914.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label914.Location = New System.Drawing.Point(5, 40)
        Me.Label914.Name = "Label914"
        Me.Label914.Size = New System.Drawing.Size(36, 27)
        Me.Label914.TabIndex = 880
        Me.Label914.Text = "1"
        Me.Label914.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label910
        '
        Me.Label910.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label910.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label910.Location = New System.Drawing.Point(43, 203)
        Me.Label910.Name = "Label910"
        Me.Label910.Size = New System.Drawing.Size(20, 20)
        Me.Label910.TabIndex = 879
        Me.Label910.Text = "6"
        Me.Label910.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label911
        '
        Me.Label911.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label911.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label911.Location = New System.Drawing.Point(43, 184)
        Me.Label911.Name = "Label911"
        Me.Label911.Size = New System.Drawing.Size(20, 20)
        Me.Label911.TabIndex = 878
        Me.Label911.Text = "5"
        Me.Label911.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label912
        '
        Me.Label912.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label912.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label912.Location = New System.Drawing.Point(43, 165)
        Me.Label912.Name = "Label912"
        Me.Label912.Size = New System.Drawing.Size(20, 20)
        Me.Label912.TabIndex = 877
        Me.Label912.Text = "4"
        Me.Label912.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label913
        '
        Me.Label913.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label913.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label913.Location = New System.Drawing.Point(43, 147)
        Me.Label913.Name = "Label913"
        Me.Label913.Size = New System.Drawing.Size(20, 20)
        Me.Label913.TabIndex = 876
        Me.Label913.Text = "2"
        Me.Label913.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label898
        '
        Me.Label898.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label898.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label898.Location = New System.Drawing.Point(43, 127)
        Me.Label898.Name = "Label898"
        Me.Label898.Size = New System.Drawing.Size(20, 20)
        Me.Label898.TabIndex = 875
        Me.Label898.Text = "6"
        Me.Label898.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label905
        '
        Me.Label905.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label905.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label905.Location = New System.Drawing.Point(43, 108)
        Me.Label905.Name = "Label905"
        Me.Label905.Size = New System.Drawing.Size(20, 20)
        Me.Label905.TabIndex = 874
        Me.Label905.Text = "5"
        Me.Label905.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label908
        '
        Me.Label908.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label908.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label908.Location = New System.Drawing.Point(43, 89)
        Me.Label908.Name = "Label908"
        Me.Label908.Size = New System.Drawing.Size(20, 20)
        Me.Label908.TabIndex = 873
        Me.Label908.Text = "4"
        Me.Label908.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label909
        '
        Me.Label909.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label909.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label909.Location = New System.Drawing.Point(43, 69)
        Me.Label909.Name = "Label909"
        Me.Label909.Size = New System.Drawing.Size(20, 20)
        Me.Label909.TabIndex = 872
        Me.Label909.Text = "3"
        Me.Label909.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label894
        '
        Me.Label894.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label894.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label894.Location = New System.Drawing.Point(64, 434)
        Me.Label894.Name = "Label894"
        Me.Label894.Size = New System.Drawing.Size(25, 20)
        Me.Label894.TabIndex = 871
        Me.Label894.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label895
        '
        Me.Label895.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label895.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label895.Location = New System.Drawing.Point(64, 415)
        Me.Label895.Name = "Label895"
        Me.Label895.Size = New System.Drawing.Size(25, 20)
        Me.Label895.TabIndex = 870
        Me.Label895.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label897
        '
        Me.Label897.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label897.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label897.Location = New System.Drawing.Point(64, 377)
        Me.Label897.Name = "Label897"
        Me.Label897.Size = New System.Drawing.Size(25, 20)
        Me.Label897.TabIndex = 868
        Me.Label897.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label890
        '
        Me.Label890.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label890.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label890.Location = New System.Drawing.Point(64, 357)
        Me.Label890.Name = "Label890"
        Me.Label890.Size = New System.Drawing.Size(25, 20)
        Me.Label890.TabIndex = 867
        Me.Label890.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label891
        '
        Me.Label891.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label891.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label891.Location = New System.Drawing.Point(64, 338)
        Me.Label891.Name = "Label891"
        Me.Label891.Size = New System.Drawing.Size(25, 20)
        Me.Label891.TabIndex = 866
        Me.Label891.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label892
        '
        Me.Label892.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label892.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label892.Location = New System.Drawing.Point(64, 319)
        Me.Label892.Name = "Label892"
        Me.Label892.Size = New System.Drawing.Size(25, 20)
        Me.Label892.TabIndex = 865
        Me.Label892.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label893
        '
        Me.Label893.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label893.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label893.Location = New System.Drawing.Point(64, 300)
        Me.Label893.Name = "Label893"
        Me.Label893.Size = New System.Drawing.Size(25, 20)
        Me.Label893.TabIndex = 864
        Me.Label893.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label886
        '
        Me.Label886.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label886.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label886.Location = New System.Drawing.Point(64, 280)
        Me.Label886.Name = "Label886"
        Me.Label886.Size = New System.Drawing.Size(25, 20)
        Me.Label886.TabIndex = 863
        Me.Label886.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label887
        '
        Me.Label887.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label887.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label887.Location = New System.Drawing.Point(64, 261)
        Me.Label887.Name = "Label887"
        Me.Label887.Size = New System.Drawing.Size(25, 20)
        Me.Label887.TabIndex = 862
        Me.Label887.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label888
        '
        Me.Label888.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label888.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label888.Location = New System.Drawing.Point(64, 242)
        Me.Label888.Name = "Label888"
        Me.Label888.Size = New System.Drawing.Size(25, 20)
        Me.Label888.TabIndex = 861
        Me.Label888.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label889
        '
        Me.Label889.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label889.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label889.Location = New System.Drawing.Point(64, 223)
        Me.Label889.Name = "Label889"
        Me.Label889.Size = New System.Drawing.Size(25, 20)
        Me.Label889.TabIndex = 860
        Me.Label889.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label882
        '
        Me.Label882.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label882.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label882.Location = New System.Drawing.Point(64, 203)
        Me.Label882.Name = "Label882"
        Me.Label882.Size = New System.Drawing.Size(25, 20)
        Me.Label882.TabIndex = 859
        Me.Label882.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label883
        '
        Me.Label883.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label883.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label883.Location = New System.Drawing.Point(64, 184)
        Me.Label883.Name = "Label883"
        Me.Label883.Size = New System.Drawing.Size(25, 20)
        Me.Label883.TabIndex = 858
        Me.Label883.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label884
        '
        Me.Label884.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label884.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label884.Location = New System.Drawing.Point(64, 165)
        Me.Label884.Name = "Label884"
        Me.Label884.Size = New System.Drawing.Size(25, 20)
        Me.Label884.TabIndex = 857
        Me.Label884.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label885
        '
        Me.Label885.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label885.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label885.Location = New System.Drawing.Point(64, 147)
        Me.Label885.Name = "Label885"
        Me.Label885.Size = New System.Drawing.Size(25, 20)
        Me.Label885.TabIndex = 856
        Me.Label885.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label877
        '
        Me.Label877.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label877.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label877.Location = New System.Drawing.Point(5, 377)
        Me.Label877.Name = "Label877"
        Me.Label877.Size = New System.Drawing.Size(40, 20)
        Me.Label877.TabIndex = 855
        Me.Label877.Text = "1-6"
        Me.Label877.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label878
        '
        Me.Label878.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label878.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label878.Location = New System.Drawing.Point(5, 300)
        Me.Label878.Name = "Label878"
        Me.Label878.Size = New System.Drawing.Size(38, 20)
        Me.Label878.TabIndex = 854
        Me.Label878.Text = "1-5"
        Me.Label878.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label879
        '
        Me.Label879.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label879.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label879.Location = New System.Drawing.Point(5, 223)
        Me.Label879.Name = "Label879"
        Me.Label879.Size = New System.Drawing.Size(35, 20)
        Me.Label879.TabIndex = 853
        Me.Label879.Text = "1-4"
        Me.Label879.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label880
        '
        Me.Label880.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label880.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label880.Location = New System.Drawing.Point(5, 147)
        Me.Label880.Name = "Label880"
        Me.Label880.Size = New System.Drawing.Size(35, 20)
        Me.Label880.TabIndex = 852
        Me.Label880.Text = "1-3"
        Me.Label880.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label881
        '
        Me.Label881.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label881.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label881.Location = New System.Drawing.Point(5, 69)
        Me.Label881.Name = "Label881"
        Me.Label881.Size = New System.Drawing.Size(36, 20)
        Me.Label881.TabIndex = 851
        Me.Label881.Text = "1-2"
        Me.Label881.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label868
        '
        Me.Label868.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label868.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label868.Location = New System.Drawing.Point(64, 127)
        Me.Label868.Name = "Label868"
        Me.Label868.Size = New System.Drawing.Size(25, 20)
        Me.Label868.TabIndex = 850
        Me.Label868.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label874
        '
        Me.Label874.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label874.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label874.Location = New System.Drawing.Point(64, 108)
        Me.Label874.Name = "Label874"
        Me.Label874.Size = New System.Drawing.Size(25, 20)
        Me.Label874.TabIndex = 849
        Me.Label874.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label875
        '
        Me.Label875.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label875.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label875.Location = New System.Drawing.Point(64, 89)
        Me.Label875.Name = "Label875"
        Me.Label875.Size = New System.Drawing.Size(25, 20)
        Me.Label875.TabIndex = 848
        Me.Label875.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label876
        '
        Me.Label876.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label876.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label876.Location = New System.Drawing.Point(64, 69)
        Me.Label876.Name = "Label876"
        Me.Label876.Size = New System.Drawing.Size(25, 20)
        Me.Label876.TabIndex = 847
        Me.Label876.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label869
        '
        Me.Label869.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label869.Location = New System.Drawing.Point(1, 408)
        Me.Label869.Name = "Label869"
        Me.Label869.Size = New System.Drawing.Size(40, 27)
        Me.Label869.TabIndex = 846
        Me.Label869.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label870
        '
        Me.Label870.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label870.Location = New System.Drawing.Point(4, 331)
        Me.Label870.Name = "Label870"
        Me.Label870.Size = New System.Drawing.Size(38, 27)
        Me.Label870.TabIndex = 845
        Me.Label870.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label871
        '
        Me.Label871.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label871.Location = New System.Drawing.Point(0, 256)
        Me.Label871.Name = "Label871"
        Me.Label871.Size = New System.Drawing.Size(39, 27)
        Me.Label871.TabIndex = 844
        Me.Label871.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label872
        '
        Me.Label872.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label872.Location = New System.Drawing.Point(3, 172)
        Me.Label872.Name = "Label872"
        Me.Label872.Size = New System.Drawing.Size(36, 27)
        Me.Label872.TabIndex = 843
        Me.Label872.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label873
        '
        Me.Label873.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label873.Location = New System.Drawing.Point(3, 94)
        Me.Label873.Name = "Label873"
        Me.Label873.Size = New System.Drawing.Size(36, 27)
        Me.Label873.TabIndex = 842
        Me.Label873.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label864
        '
        Me.Label864.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label864.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label864.Location = New System.Drawing.Point(300, 40)
        Me.Label864.Name = "Label864"
        Me.Label864.Size = New System.Drawing.Size(51, 27)
        Me.Label864.TabIndex = 839
        Me.Label864.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label862
        '
        Me.Label862.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label862.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label862.Location = New System.Drawing.Point(127, 42)
        Me.Label862.Name = "Label862"
        Me.Label862.Size = New System.Drawing.Size(46, 27)
        Me.Label862.TabIndex = 837
        Me.Label862.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label861
        '
        Me.Label861.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label861.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label861.Location = New System.Drawing.Point(43, 40)
        Me.Label861.Name = "Label861"
        Me.Label861.Size = New System.Drawing.Size(43, 27)
        Me.Label861.TabIndex = 836
        Me.Label861.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label860
        '
        Me.Label860.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label860.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label860.Location = New System.Drawing.Point(268, 14)
        Me.Label860.Name = "Label860"
        Me.Label860.Size = New System.Drawing.Size(51, 27)
        Me.Label860.TabIndex = 835
        Me.Label860.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Panel29
        '
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.Label1218)
        Me.Panel29.Controls.Add(Me.Label1217)
        Me.Panel29.Controls.Add(Me.Label1216)
        Me.Panel29.Controls.Add(Me.Label1215)
        Me.Panel29.Controls.Add(Me.Label1214)
        Me.Panel29.Controls.Add(Me.Label1213)
        Me.Panel29.Controls.Add(Me.Label1220)
        Me.Panel29.Controls.Add(Me.Label1219)
        Me.Panel29.Location = New System.Drawing.Point(16, 303)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(141, 100)
        Me.Panel29.TabIndex = 1150
        '
        'Label1218
        '
        Me.Label1218.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1218.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1218.Location = New System.Drawing.Point(108, 70)
        Me.Label1218.Name = "Label1218"
        Me.Label1218.Size = New System.Drawing.Size(15, 60)
        Me.Label1218.TabIndex = 1145
        Me.Label1218.Text = "6"
        Me.Label1218.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1217
        '
        Me.Label1217.BackColor = System.Drawing.Color.Yellow
        Me.Label1217.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1217.Location = New System.Drawing.Point(87, 70)
        Me.Label1217.Name = "Label1217"
        Me.Label1217.Size = New System.Drawing.Size(15, 60)
        Me.Label1217.TabIndex = 1139
        Me.Label1217.Text = "5"
        Me.Label1217.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1216
        '
        Me.Label1216.BackColor = System.Drawing.Color.Blue
        Me.Label1216.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1216.ForeColor = System.Drawing.Color.White
        Me.Label1216.Location = New System.Drawing.Point(66, 70)
        Me.Label1216.Name = "Label1216"
        Me.Label1216.Size = New System.Drawing.Size(15, 60)
        Me.Label1216.TabIndex = 1138
        Me.Label1216.Text = "4"
        Me.Label1216.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1215
        '
        Me.Label1215.BackColor = System.Drawing.Color.Red
        Me.Label1215.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1215.ForeColor = System.Drawing.Color.White
        Me.Label1215.Location = New System.Drawing.Point(45, 70)
        Me.Label1215.Name = "Label1215"
        Me.Label1215.Size = New System.Drawing.Size(15, 60)
        Me.Label1215.TabIndex = 1137
        Me.Label1215.Text = "3"
        Me.Label1215.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1214
        '
        Me.Label1214.BackColor = System.Drawing.Color.Black
        Me.Label1214.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1214.ForeColor = System.Drawing.Color.White
        Me.Label1214.Location = New System.Drawing.Point(26, 70)
        Me.Label1214.Name = "Label1214"
        Me.Label1214.Size = New System.Drawing.Size(15, 60)
        Me.Label1214.TabIndex = 1136
        Me.Label1214.Text = "2"
        Me.Label1214.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1213
        '
        Me.Label1213.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1213.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1213.Location = New System.Drawing.Point(5, 70)
        Me.Label1213.Name = "Label1213"
        Me.Label1213.Size = New System.Drawing.Size(15, 60)
        Me.Label1213.TabIndex = 1135
        Me.Label1213.Text = "1"
        Me.Label1213.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1220
        '
        Me.Label1220.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1220.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1220.Location = New System.Drawing.Point(-1, 50)
        Me.Label1220.Name = "Label1220"
        Me.Label1220.Size = New System.Drawing.Size(141, 1)
        Me.Label1220.TabIndex = 1147
        Me.Label1220.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1219
        '
        Me.Label1219.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1219.Location = New System.Drawing.Point(35, 28)
        Me.Label1219.Name = "Label1219"
        Me.Label1219.Size = New System.Drawing.Size(67, 20)
        Me.Label1219.TabIndex = 1146
        Me.Label1219.Text = "枠単勝率"
        Me.Label1219.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Panel5.Controls.Add(Me.Label40)
        Me.Panel5.Controls.Add(Me.Label41)
        Me.Panel5.Controls.Add(Me.Label42)
        Me.Panel5.Controls.Add(Me.Label43)
        Me.Panel5.Controls.Add(Me.Label44)
        Me.Panel5.Controls.Add(Me.Label45)
        Me.Panel5.Controls.Add(Me.Label46)
        Me.Panel5.Controls.Add(Me.Label47)
        Me.Panel5.Controls.Add(Me.Label48)
        Me.Panel5.Controls.Add(Me.Label49)
        Me.Panel5.Controls.Add(Me.Label50)
        Me.Panel5.Controls.Add(Me.Label51)
        Me.Panel5.Controls.Add(Me.Label52)
        Me.Panel5.Controls.Add(Me.Label53)
        Me.Panel5.Controls.Add(Me.Label54)
        Me.Panel5.Controls.Add(Me.Label55)
        Me.Panel5.Controls.Add(Me.Label56)
        Me.Panel5.Controls.Add(Me.Label57)
        Me.Panel5.Controls.Add(Me.Label58)
        Me.Panel5.Controls.Add(Me.Label59)
        Me.Panel5.Controls.Add(Me.Label60)
        Me.Panel5.Controls.Add(Me.Label61)
        Me.Panel5.Controls.Add(Me.Label62)
        Me.Panel5.Controls.Add(Me.Label63)
        Me.Panel5.Controls.Add(Me.Label64)
        Me.Panel5.Controls.Add(Me.Label65)
        Me.Panel5.Controls.Add(Me.Label66)
        Me.Panel5.Controls.Add(Me.Label67)
        Me.Panel5.Controls.Add(Me.Label68)
        Me.Panel5.Controls.Add(Me.Label69)
        Me.Panel5.Location = New System.Drawing.Point(328, 190)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(147, 202)
        Me.Panel5.TabIndex = 680
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.Black
        Me.Label40.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label40.Location = New System.Drawing.Point(89, 182)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(50, 15)
        Me.Label40.TabIndex = 677
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label40.UseCompatibleTextRendering = True
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.Black
        Me.Label41.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label41.Location = New System.Drawing.Point(89, 166)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(50, 15)
        Me.Label41.TabIndex = 676
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label41.UseCompatibleTextRendering = True
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.Black
        Me.Label42.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label42.Location = New System.Drawing.Point(89, 150)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(50, 15)
        Me.Label42.TabIndex = 675
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label42.UseCompatibleTextRendering = True
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.Black
        Me.Label43.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label43.Location = New System.Drawing.Point(89, 134)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(50, 15)
        Me.Label43.TabIndex = 674
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label43.UseCompatibleTextRendering = True
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.Black
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label44.Location = New System.Drawing.Point(89, 116)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(50, 15)
        Me.Label44.TabIndex = 673
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label44.UseCompatibleTextRendering = True
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.Black
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label45.Location = New System.Drawing.Point(89, 100)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(50, 15)
        Me.Label45.TabIndex = 672
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label45.UseCompatibleTextRendering = True
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.Black
        Me.Label46.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label46.Location = New System.Drawing.Point(89, 84)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(50, 15)
        Me.Label46.TabIndex = 671
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label46.UseCompatibleTextRendering = True
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Black
        Me.Label47.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label47.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label47.Location = New System.Drawing.Point(89, 68)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(50, 15)
        Me.Label47.TabIndex = 670
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label47.UseCompatibleTextRendering = True
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.Black
        Me.Label48.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label48.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label48.Location = New System.Drawing.Point(89, 52)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(50, 15)
        Me.Label48.TabIndex = 669
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label48.UseCompatibleTextRendering = True
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.Black
        Me.Label49.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label49.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label49.Location = New System.Drawing.Point(89, 36)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(50, 15)
        Me.Label49.TabIndex = 668
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label49.UseCompatibleTextRendering = True
        '
        'Label50
        '
        Me.Label50.BackColor = System.Drawing.Color.Black
        Me.Label50.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label50.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label50.Location = New System.Drawing.Point(89, 20)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(50, 15)
        Me.Label50.TabIndex = 667
        Me.Label50.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label50.UseCompatibleTextRendering = True
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Black
        Me.Label51.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label51.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label51.Location = New System.Drawing.Point(89, 4)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(50, 15)
        Me.Label51.TabIndex = 666
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label51.UseCompatibleTextRendering = True
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Black
        Me.Label52.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label52.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label52.Location = New System.Drawing.Point(68, 182)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(20, 16)
        Me.Label52.TabIndex = 665
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label52.UseCompatibleTextRendering = True
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Black
        Me.Label53.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label53.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label53.Location = New System.Drawing.Point(68, 167)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(20, 15)
        Me.Label53.TabIndex = 664
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label53.UseCompatibleTextRendering = True
        '
        'Label54
        '
        Me.Label54.BackColor = System.Drawing.Color.Black
        Me.Label54.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label54.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label54.Location = New System.Drawing.Point(68, 151)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(20, 16)
        Me.Label54.TabIndex = 663
        Me.Label54.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label54.UseCompatibleTextRendering = True
        '
        'Label55
        '
        Me.Label55.BackColor = System.Drawing.Color.Black
        Me.Label55.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label55.Location = New System.Drawing.Point(68, 135)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(20, 16)
        Me.Label55.TabIndex = 662
        Me.Label55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label55.UseCompatibleTextRendering = True
        '
        'Label56
        '
        Me.Label56.BackColor = System.Drawing.Color.Black
        Me.Label56.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label56.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label56.Location = New System.Drawing.Point(68, 117)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(20, 15)
        Me.Label56.TabIndex = 661
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label56.UseCompatibleTextRendering = True
        '
        'Label57
        '
        Me.Label57.BackColor = System.Drawing.Color.Black
        Me.Label57.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label57.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label57.Location = New System.Drawing.Point(68, 101)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(20, 15)
        Me.Label57.TabIndex = 660
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label57.UseCompatibleTextRendering = True
        '
        'Label58
        '
        Me.Label58.BackColor = System.Drawing.Color.Black
        Me.Label58.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label58.Location = New System.Drawing.Point(68, 85)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(20, 15)
        Me.Label58.TabIndex = 659
        Me.Label58.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label58.UseCompatibleTextRendering = True
        '
        'Label59
        '
        Me.Label59.BackColor = System.Drawing.Color.Black
        Me.Label59.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label59.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label59.Location = New System.Drawing.Point(68, 69)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(20, 15)
        Me.Label59.TabIndex = 658
        Me.Label59.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label59.UseCompatibleTextRendering = True
        '
        'Label60
        '
        Me.Label60.BackColor = System.Drawing.Color.Transparent
        Me.Label60.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label60.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label60.Location = New System.Drawing.Point(13, 158)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(49, 23)
        Me.Label60.TabIndex = 657
        Me.Label60.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label60.UseCompatibleTextRendering = True
        '
        'Label61
        '
        Me.Label61.BackColor = System.Drawing.Color.Transparent
        Me.Label61.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label61.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label61.Location = New System.Drawing.Point(13, 92)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(49, 23)
        Me.Label61.TabIndex = 656
        Me.Label61.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label61.UseCompatibleTextRendering = True
        '
        'Label62
        '
        Me.Label62.BackColor = System.Drawing.Color.Transparent
        Me.Label62.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label62.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label62.Location = New System.Drawing.Point(13, 26)
        Me.Label62.Name = "Label62"
    End Sub

End Class
