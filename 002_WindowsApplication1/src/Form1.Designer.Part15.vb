Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart15()
        Me.Label1103.Location = New System.Drawing.Point(260, 330)
        Me.Label1103.Name = "Label1103"
        Me.Label1103.Size = New System.Drawing.Size(38, 27)
        Me.Label1103.TabIndex = 998
        Me.Label1103.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1104
        '
        Me.Label1104.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1104.Location = New System.Drawing.Point(260, 255)
        Me.Label1104.Name = "Label1104"
        Me.Label1104.Size = New System.Drawing.Size(39, 27)
        Me.Label1104.TabIndex = 997
        Me.Label1104.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1105
        '
        Me.Label1105.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1105.Location = New System.Drawing.Point(260, 171)
        Me.Label1105.Name = "Label1105"
        Me.Label1105.Size = New System.Drawing.Size(36, 27)
        Me.Label1105.TabIndex = 996
        Me.Label1105.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1106
        '
        Me.Label1106.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1106.Location = New System.Drawing.Point(260, 88)
        Me.Label1106.Name = "Label1106"
        Me.Label1106.Size = New System.Drawing.Size(36, 27)
        Me.Label1106.TabIndex = 995
        Me.Label1106.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label863
        '
        Me.Label863.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label863.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label863.Location = New System.Drawing.Point(209, 40)
        Me.Label863.Name = "Label863"
        Me.Label863.Size = New System.Drawing.Size(51, 27)
        Me.Label863.TabIndex = 838
        Me.Label863.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1057
        '
        Me.Label1057.BackColor = System.Drawing.Color.Red
        Me.Label1057.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1057.ForeColor = System.Drawing.Color.White
        Me.Label1057.Location = New System.Drawing.Point(175, 40)
        Me.Label1057.Name = "Label1057"
        Me.Label1057.Size = New System.Drawing.Size(36, 27)
        Me.Label1057.TabIndex = 994
        Me.Label1057.Text = "3"
        Me.Label1057.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1007
        '
        Me.Label1007.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1007.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1007.Location = New System.Drawing.Point(232, 397)
        Me.Label1007.Name = "Label1007"
        Me.Label1007.Size = New System.Drawing.Size(25, 20)
        Me.Label1007.TabIndex = 991
        Me.Label1007.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1008
        '
        Me.Label1008.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1008.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1008.Location = New System.Drawing.Point(232, 435)
        Me.Label1008.Name = "Label1008"
        Me.Label1008.Size = New System.Drawing.Size(25, 20)
        Me.Label1008.TabIndex = 993
        Me.Label1008.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1009
        '
        Me.Label1009.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1009.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1009.Location = New System.Drawing.Point(232, 416)
        Me.Label1009.Name = "Label1009"
        Me.Label1009.Size = New System.Drawing.Size(25, 20)
        Me.Label1009.TabIndex = 992
        Me.Label1009.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1010
        '
        Me.Label1010.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1010.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1010.Location = New System.Drawing.Point(232, 378)
        Me.Label1010.Name = "Label1010"
        Me.Label1010.Size = New System.Drawing.Size(25, 20)
        Me.Label1010.TabIndex = 990
        Me.Label1010.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1011
        '
        Me.Label1011.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1011.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1011.Location = New System.Drawing.Point(232, 358)
        Me.Label1011.Name = "Label1011"
        Me.Label1011.Size = New System.Drawing.Size(25, 20)
        Me.Label1011.TabIndex = 989
        Me.Label1011.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1012
        '
        Me.Label1012.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1012.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1012.Location = New System.Drawing.Point(232, 339)
        Me.Label1012.Name = "Label1012"
        Me.Label1012.Size = New System.Drawing.Size(25, 20)
        Me.Label1012.TabIndex = 988
        Me.Label1012.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1013
        '
        Me.Label1013.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1013.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1013.Location = New System.Drawing.Point(232, 320)
        Me.Label1013.Name = "Label1013"
        Me.Label1013.Size = New System.Drawing.Size(25, 20)
        Me.Label1013.TabIndex = 987
        Me.Label1013.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1014
        '
        Me.Label1014.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1014.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1014.Location = New System.Drawing.Point(232, 301)
        Me.Label1014.Name = "Label1014"
        Me.Label1014.Size = New System.Drawing.Size(25, 20)
        Me.Label1014.TabIndex = 986
        Me.Label1014.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1015
        '
        Me.Label1015.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1015.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1015.Location = New System.Drawing.Point(232, 281)
        Me.Label1015.Name = "Label1015"
        Me.Label1015.Size = New System.Drawing.Size(25, 20)
        Me.Label1015.TabIndex = 985
        Me.Label1015.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1016
        '
        Me.Label1016.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1016.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1016.Location = New System.Drawing.Point(232, 262)
        Me.Label1016.Name = "Label1016"
        Me.Label1016.Size = New System.Drawing.Size(25, 20)
        Me.Label1016.TabIndex = 984
        Me.Label1016.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1017
        '
        Me.Label1017.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1017.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1017.Location = New System.Drawing.Point(232, 243)
        Me.Label1017.Name = "Label1017"
        Me.Label1017.Size = New System.Drawing.Size(25, 20)
        Me.Label1017.TabIndex = 983
        Me.Label1017.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1018
        '
        Me.Label1018.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1018.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1018.Location = New System.Drawing.Point(232, 224)
        Me.Label1018.Name = "Label1018"
        Me.Label1018.Size = New System.Drawing.Size(25, 20)
        Me.Label1018.TabIndex = 982
        Me.Label1018.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1019
        '
        Me.Label1019.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1019.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1019.Location = New System.Drawing.Point(232, 204)
        Me.Label1019.Name = "Label1019"
        Me.Label1019.Size = New System.Drawing.Size(25, 20)
        Me.Label1019.TabIndex = 981
        Me.Label1019.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1020
        '
        Me.Label1020.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1020.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1020.Location = New System.Drawing.Point(232, 185)
        Me.Label1020.Name = "Label1020"
        Me.Label1020.Size = New System.Drawing.Size(25, 20)
        Me.Label1020.TabIndex = 980
        Me.Label1020.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1021
        '
        Me.Label1021.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1021.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1021.Location = New System.Drawing.Point(232, 166)
        Me.Label1021.Name = "Label1021"
        Me.Label1021.Size = New System.Drawing.Size(25, 20)
        Me.Label1021.TabIndex = 979
        Me.Label1021.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1022
        '
        Me.Label1022.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1022.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1022.Location = New System.Drawing.Point(232, 148)
        Me.Label1022.Name = "Label1022"
        Me.Label1022.Size = New System.Drawing.Size(25, 20)
        Me.Label1022.TabIndex = 978
        Me.Label1022.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1023
        '
        Me.Label1023.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1023.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1023.Location = New System.Drawing.Point(232, 128)
        Me.Label1023.Name = "Label1023"
        Me.Label1023.Size = New System.Drawing.Size(25, 20)
        Me.Label1023.TabIndex = 977
        Me.Label1023.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1024
        '
        Me.Label1024.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1024.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1024.Location = New System.Drawing.Point(232, 109)
        Me.Label1024.Name = "Label1024"
        Me.Label1024.Size = New System.Drawing.Size(25, 20)
        Me.Label1024.TabIndex = 976
        Me.Label1024.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1025
        '
        Me.Label1025.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1025.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1025.Location = New System.Drawing.Point(232, 90)
        Me.Label1025.Name = "Label1025"
        Me.Label1025.Size = New System.Drawing.Size(25, 20)
        Me.Label1025.TabIndex = 975
        Me.Label1025.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1026
        '
        Me.Label1026.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1026.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1026.Location = New System.Drawing.Point(232, 70)
        Me.Label1026.Name = "Label1026"
        Me.Label1026.Size = New System.Drawing.Size(25, 20)
        Me.Label1026.TabIndex = 974
        Me.Label1026.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1027
        '
        Me.Label1027.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1027.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1027.Location = New System.Drawing.Point(211, 435)
        Me.Label1027.Name = "Label1027"
        Me.Label1027.Size = New System.Drawing.Size(20, 20)
        Me.Label1027.TabIndex = 973
        Me.Label1027.Text = "5"
        Me.Label1027.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1028
        '
        Me.Label1028.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1028.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1028.Location = New System.Drawing.Point(211, 416)
        Me.Label1028.Name = "Label1028"
        Me.Label1028.Size = New System.Drawing.Size(20, 20)
        Me.Label1028.TabIndex = 972
        Me.Label1028.Text = "4"
        Me.Label1028.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1029
        '
        Me.Label1029.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1029.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1029.Location = New System.Drawing.Point(211, 397)
        Me.Label1029.Name = "Label1029"
        Me.Label1029.Size = New System.Drawing.Size(20, 20)
        Me.Label1029.TabIndex = 971
        Me.Label1029.Text = "2"
        Me.Label1029.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1030
        '
        Me.Label1030.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1030.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1030.Location = New System.Drawing.Point(211, 378)
        Me.Label1030.Name = "Label1030"
        Me.Label1030.Size = New System.Drawing.Size(20, 20)
        Me.Label1030.TabIndex = 970
        Me.Label1030.Text = "1"
        Me.Label1030.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1031
        '
        Me.Label1031.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1031.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1031.Location = New System.Drawing.Point(211, 358)
        Me.Label1031.Name = "Label1031"
        Me.Label1031.Size = New System.Drawing.Size(20, 20)
        Me.Label1031.TabIndex = 969
        Me.Label1031.Text = "6"
        Me.Label1031.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1032
        '
        Me.Label1032.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1032.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1032.Location = New System.Drawing.Point(211, 339)
        Me.Label1032.Name = "Label1032"
        Me.Label1032.Size = New System.Drawing.Size(20, 20)
        Me.Label1032.TabIndex = 968
        Me.Label1032.Text = "4"
        Me.Label1032.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1033
        '
        Me.Label1033.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1033.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1033.Location = New System.Drawing.Point(211, 320)
        Me.Label1033.Name = "Label1033"
        Me.Label1033.Size = New System.Drawing.Size(20, 20)
        Me.Label1033.TabIndex = 967
        Me.Label1033.Text = "2"
        Me.Label1033.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1034
        '
        Me.Label1034.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1034.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1034.Location = New System.Drawing.Point(211, 301)
        Me.Label1034.Name = "Label1034"
        Me.Label1034.Size = New System.Drawing.Size(20, 20)
        Me.Label1034.TabIndex = 966
        Me.Label1034.Text = "1"
        Me.Label1034.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1035
        '
        Me.Label1035.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1035.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1035.Location = New System.Drawing.Point(211, 281)
        Me.Label1035.Name = "Label1035"
        Me.Label1035.Size = New System.Drawing.Size(20, 20)
        Me.Label1035.TabIndex = 965
        Me.Label1035.Text = "6"
        Me.Label1035.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1036
        '
        Me.Label1036.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1036.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1036.Location = New System.Drawing.Point(211, 262)
        Me.Label1036.Name = "Label1036"
        Me.Label1036.Size = New System.Drawing.Size(20, 20)
        Me.Label1036.TabIndex = 964
        Me.Label1036.Text = "5"
        Me.Label1036.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1037
        '
        Me.Label1037.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1037.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1037.Location = New System.Drawing.Point(211, 243)
        Me.Label1037.Name = "Label1037"
        Me.Label1037.Size = New System.Drawing.Size(20, 20)
        Me.Label1037.TabIndex = 963
        Me.Label1037.Text = "2"
        Me.Label1037.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1038
        '
        Me.Label1038.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1038.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1038.Location = New System.Drawing.Point(211, 224)
        Me.Label1038.Name = "Label1038"
        Me.Label1038.Size = New System.Drawing.Size(20, 20)
        Me.Label1038.TabIndex = 962
        Me.Label1038.Text = "1"
        Me.Label1038.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1039
        '
        Me.Label1039.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1039.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1039.Location = New System.Drawing.Point(211, 204)
        Me.Label1039.Name = "Label1039"
        Me.Label1039.Size = New System.Drawing.Size(20, 20)
        Me.Label1039.TabIndex = 961
        Me.Label1039.Text = "6"
        Me.Label1039.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1040
        '
        Me.Label1040.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1040.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1040.Location = New System.Drawing.Point(211, 185)
        Me.Label1040.Name = "Label1040"
        Me.Label1040.Size = New System.Drawing.Size(20, 20)
        Me.Label1040.TabIndex = 960
        Me.Label1040.Text = "5"
        Me.Label1040.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1041
        '
        Me.Label1041.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1041.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1041.Location = New System.Drawing.Point(211, 166)
        Me.Label1041.Name = "Label1041"
        Me.Label1041.Size = New System.Drawing.Size(20, 20)
        Me.Label1041.TabIndex = 959
        Me.Label1041.Text = "4"
        Me.Label1041.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1042
        '
        Me.Label1042.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1042.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1042.Location = New System.Drawing.Point(211, 148)
        Me.Label1042.Name = "Label1042"
        Me.Label1042.Size = New System.Drawing.Size(20, 20)
        Me.Label1042.TabIndex = 958
        Me.Label1042.Text = "1"
        Me.Label1042.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1043
        '
        Me.Label1043.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1043.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1043.Location = New System.Drawing.Point(211, 128)
        Me.Label1043.Name = "Label1043"
        Me.Label1043.Size = New System.Drawing.Size(20, 20)
        Me.Label1043.TabIndex = 957
        Me.Label1043.Text = "6"
        Me.Label1043.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1044
        '
        Me.Label1044.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1044.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1044.Location = New System.Drawing.Point(211, 109)
        Me.Label1044.Name = "Label1044"
        Me.Label1044.Size = New System.Drawing.Size(20, 20)
        Me.Label1044.TabIndex = 956
        Me.Label1044.Text = "5"
        Me.Label1044.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1045
        '
        Me.Label1045.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1045.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1045.Location = New System.Drawing.Point(211, 90)
        Me.Label1045.Name = "Label1045"
        Me.Label1045.Size = New System.Drawing.Size(20, 20)
        Me.Label1045.TabIndex = 955
        Me.Label1045.Text = "4"
        Me.Label1045.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1046
        '
        Me.Label1046.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1046.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1046.Location = New System.Drawing.Point(211, 70)
        Me.Label1046.Name = "Label1046"
        Me.Label1046.Size = New System.Drawing.Size(20, 20)
        Me.Label1046.TabIndex = 954
        Me.Label1046.Text = "2"
        Me.Label1046.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1047
        '
        Me.Label1047.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1047.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1047.Location = New System.Drawing.Point(174, 380)
        Me.Label1047.Name = "Label1047"
        Me.Label1047.Size = New System.Drawing.Size(40, 20)
        Me.Label1047.TabIndex = 953
        Me.Label1047.Text = "3-6"
        Me.Label1047.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1048
        '
        Me.Label1048.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1048.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1048.Location = New System.Drawing.Point(174, 300)
        Me.Label1048.Name = "Label1048"
        Me.Label1048.Size = New System.Drawing.Size(38, 20)
        Me.Label1048.TabIndex = 952
        Me.Label1048.Text = "3-5"
        Me.Label1048.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1049
        '
        Me.Label1049.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1049.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1049.Location = New System.Drawing.Point(174, 223)
        Me.Label1049.Name = "Label1049"
        Me.Label1049.Size = New System.Drawing.Size(35, 20)
        Me.Label1049.TabIndex = 951
        Me.Label1049.Text = "3-4"
        Me.Label1049.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1050
        '
        Me.Label1050.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1050.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1050.Location = New System.Drawing.Point(174, 147)
        Me.Label1050.Name = "Label1050"
        Me.Label1050.Size = New System.Drawing.Size(35, 20)
        Me.Label1050.TabIndex = 950
        Me.Label1050.Text = "3-2"
        Me.Label1050.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1051
        '
        Me.Label1051.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1051.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1051.Location = New System.Drawing.Point(174, 69)
        Me.Label1051.Name = "Label1051"
        Me.Label1051.Size = New System.Drawing.Size(36, 20)
        Me.Label1051.TabIndex = 949
        Me.Label1051.Text = "3-1"
        Me.Label1051.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1052
        '
        Me.Label1052.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1052.Location = New System.Drawing.Point(174, 408)
        Me.Label1052.Name = "Label1052"
        Me.Label1052.Size = New System.Drawing.Size(38, 27)
        Me.Label1052.TabIndex = 948
        Me.Label1052.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1053
        '
        Me.Label1053.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1053.Location = New System.Drawing.Point(174, 331)
        Me.Label1053.Name = "Label1053"
        Me.Label1053.Size = New System.Drawing.Size(38, 27)
        Me.Label1053.TabIndex = 947
        Me.Label1053.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1054
        '
        Me.Label1054.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1054.Location = New System.Drawing.Point(174, 256)
        Me.Label1054.Name = "Label1054"
        Me.Label1054.Size = New System.Drawing.Size(39, 27)
        Me.Label1054.TabIndex = 946
        Me.Label1054.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1055
        '
        Me.Label1055.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1055.Location = New System.Drawing.Point(174, 172)
        Me.Label1055.Name = "Label1055"
        Me.Label1055.Size = New System.Drawing.Size(36, 27)
        Me.Label1055.TabIndex = 945
        Me.Label1055.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1056
        '
        Me.Label1056.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1056.Location = New System.Drawing.Point(174, 89)
        Me.Label1056.Name = "Label1056"
        Me.Label1056.Size = New System.Drawing.Size(36, 27)
        Me.Label1056.TabIndex = 944
        Me.Label1056.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label986
        '
        Me.Label986.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label986.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label986.Location = New System.Drawing.Point(148, 397)
        Me.Label986.Name = "Label986"
        Me.Label986.Size = New System.Drawing.Size(25, 20)
        Me.Label986.TabIndex = 941
        Me.Label986.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label987
        '
        Me.Label987.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label987.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label987.Location = New System.Drawing.Point(148, 435)
        Me.Label987.Name = "Label987"
        Me.Label987.Size = New System.Drawing.Size(25, 20)
        Me.Label987.TabIndex = 943
        Me.Label987.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label988
        '
        Me.Label988.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label988.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label988.Location = New System.Drawing.Point(148, 416)
        Me.Label988.Name = "Label988"
        Me.Label988.Size = New System.Drawing.Size(25, 20)
        Me.Label988.TabIndex = 942
        Me.Label988.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label989
        '
        Me.Label989.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label989.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label989.Location = New System.Drawing.Point(148, 378)
        Me.Label989.Name = "Label989"
        Me.Label989.Size = New System.Drawing.Size(25, 20)
        Me.Label989.TabIndex = 940
        Me.Label989.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label990
        '
        Me.Label990.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label990.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label990.Location = New System.Drawing.Point(148, 358)
        Me.Label990.Name = "Label990"
        Me.Label990.Size = New System.Drawing.Size(25, 20)
        Me.Label990.TabIndex = 939
        Me.Label990.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label991
        '
        Me.Label991.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label991.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label991.Location = New System.Drawing.Point(148, 339)
        Me.Label991.Name = "Label991"
        Me.Label991.Size = New System.Drawing.Size(25, 20)
        Me.Label991.TabIndex = 938
        Me.Label991.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label992
        '
        Me.Label992.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label992.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label992.Location = New System.Drawing.Point(148, 320)
        Me.Label992.Name = "Label992"
        Me.Label992.Size = New System.Drawing.Size(25, 20)
        Me.Label992.TabIndex = 937
        Me.Label992.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label993
        '
        Me.Label993.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label993.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label993.Location = New System.Drawing.Point(148, 301)
        Me.Label993.Name = "Label993"
        Me.Label993.Size = New System.Drawing.Size(25, 20)
        Me.Label993.TabIndex = 936
        Me.Label993.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label994
        '
        Me.Label994.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label994.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label994.Location = New System.Drawing.Point(148, 281)
        Me.Label994.Name = "Label994"
        Me.Label994.Size = New System.Drawing.Size(25, 20)
        Me.Label994.TabIndex = 935
        Me.Label994.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label995
        '
        Me.Label995.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label995.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label995.Location = New System.Drawing.Point(148, 262)
        Me.Label995.Name = "Label995"
        Me.Label995.Size = New System.Drawing.Size(25, 20)
        Me.Label995.TabIndex = 934
        Me.Label995.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label996
        '
        Me.Label996.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label996.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label996.Location = New System.Drawing.Point(148, 243)
        Me.Label996.Name = "Label996"
        Me.Label996.Size = New System.Drawing.Size(25, 20)
        Me.Label996.TabIndex = 933
        Me.Label996.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label997
        '
        Me.Label997.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label997.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label997.Location = New System.Drawing.Point(148, 224)
        Me.Label997.Name = "Label997"
        Me.Label997.Size = New System.Drawing.Size(25, 20)
        Me.Label997.TabIndex = 932
        Me.Label997.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label998
        '
        Me.Label998.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label998.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label998.Location = New System.Drawing.Point(148, 204)
        Me.Label998.Name = "Label998"
        Me.Label998.Size = New System.Drawing.Size(25, 20)
        Me.Label998.TabIndex = 931
        Me.Label998.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label999
        '
        Me.Label999.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label999.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label999.Location = New System.Drawing.Point(148, 185)
        Me.Label999.Name = "Label999"
        Me.Label999.Size = New System.Drawing.Size(25, 20)
        Me.Label999.TabIndex = 930
        Me.Label999.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1001
        '
        Me.Label1001.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1001.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1001.Location = New System.Drawing.Point(148, 166)
        Me.Label1001.Name = "Label1001"
        Me.Label1001.Size = New System.Drawing.Size(25, 20)
        Me.Label1001.TabIndex = 929
        Me.Label1001.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1002
        '
        Me.Label1002.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1002.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1002.Location = New System.Drawing.Point(148, 148)
        Me.Label1002.Name = "Label1002"
        Me.Label1002.Size = New System.Drawing.Size(25, 20)
        Me.Label1002.TabIndex = 928
        Me.Label1002.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1003
        '
        Me.Label1003.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1003.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1003.Location = New System.Drawing.Point(148, 128)
        Me.Label1003.Name = "Label1003"
        Me.Label1003.Size = New System.Drawing.Size(25, 20)
        Me.Label1003.TabIndex = 927
        Me.Label1003.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1004
        '
        Me.Label1004.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1004.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1004.Location = New System.Drawing.Point(148, 109)
        Me.Label1004.Name = "Label1004"
        Me.Label1004.Size = New System.Drawing.Size(25, 20)
        Me.Label1004.TabIndex = 926
        Me.Label1004.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1005
        '
        Me.Label1005.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1005.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1005.Location = New System.Drawing.Point(148, 90)
        Me.Label1005.Name = "Label1005"
        Me.Label1005.Size = New System.Drawing.Size(25, 20)
        Me.Label1005.TabIndex = 925
        Me.Label1005.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label1006
        '
        Me.Label1006.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1006.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1006.Location = New System.Drawing.Point(148, 70)
        Me.Label1006.Name = "Label1006"
        Me.Label1006.Size = New System.Drawing.Size(25, 20)
        Me.Label1006.TabIndex = 924
        Me.Label1006.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label966
        '
        Me.Label966.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label966.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label966.Location = New System.Drawing.Point(127, 435)
        Me.Label966.Name = "Label966"
        Me.Label966.Size = New System.Drawing.Size(20, 20)
        Me.Label966.TabIndex = 923
        Me.Label966.Text = "5"
        Me.Label966.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label967
        '
        Me.Label967.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label967.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label967.Location = New System.Drawing.Point(127, 416)
        Me.Label967.Name = "Label967"
        Me.Label967.Size = New System.Drawing.Size(20, 20)
        Me.Label967.TabIndex = 922
        Me.Label967.Text = "4"
        Me.Label967.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label968
        '
        Me.Label968.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label968.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label968.Location = New System.Drawing.Point(127, 397)
        Me.Label968.Name = "Label968"
        Me.Label968.Size = New System.Drawing.Size(20, 20)
        Me.Label968.TabIndex = 921
        Me.Label968.Text = "3"
        Me.Label968.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label969
        '
        Me.Label969.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label969.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label969.Location = New System.Drawing.Point(127, 378)
        Me.Label969.Name = "Label969"
        Me.Label969.Size = New System.Drawing.Size(20, 20)
        Me.Label969.TabIndex = 920
        Me.Label969.Text = "2"
        Me.Label969.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label970
        '
        Me.Label970.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label970.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label970.Location = New System.Drawing.Point(127, 358)
        Me.Label970.Name = "Label970"
        Me.Label970.Size = New System.Drawing.Size(20, 20)
        Me.Label970.TabIndex = 919
        Me.Label970.Text = "6"
        Me.Label970.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label971
        '
        Me.Label971.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label971.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label971.Location = New System.Drawing.Point(127, 339)
        Me.Label971.Name = "Label971"
        Me.Label971.Size = New System.Drawing.Size(20, 20)
        Me.Label971.TabIndex = 918
        Me.Label971.Text = "4"
        Me.Label971.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label972
        '
        Me.Label972.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label972.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label972.Location = New System.Drawing.Point(127, 320)
        Me.Label972.Name = "Label972"
        Me.Label972.Size = New System.Drawing.Size(20, 20)
        Me.Label972.TabIndex = 917
        Me.Label972.Text = "3"
        Me.Label972.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label973
        '
        Me.Label973.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label973.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label973.Location = New System.Drawing.Point(127, 301)
        Me.Label973.Name = "Label973"
        Me.Label973.Size = New System.Drawing.Size(20, 20)
        Me.Label973.TabIndex = 916
        Me.Label973.Text = "2"
        Me.Label973.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label974
        '
        Me.Label974.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label974.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label974.Location = New System.Drawing.Point(127, 281)
        Me.Label974.Name = "Label974"
        Me.Label974.Size = New System.Drawing.Size(20, 20)
        Me.Label974.TabIndex = 915
        Me.Label974.Text = "6"
        Me.Label974.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label975
        '
        Me.Label975.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label975.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label975.Location = New System.Drawing.Point(127, 262)
        Me.Label975.Name = "Label975"
        Me.Label975.Size = New System.Drawing.Size(20, 20)
        Me.Label975.TabIndex = 914
        Me.Label975.Text = "5"
        Me.Label975.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label976
        '
        Me.Label976.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label976.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label976.Location = New System.Drawing.Point(127, 243)
        Me.Label976.Name = "Label976"
        Me.Label976.Size = New System.Drawing.Size(20, 20)
        Me.Label976.TabIndex = 913
        Me.Label976.Text = "3"
        Me.Label976.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label977
        '
        Me.Label977.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label977.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label977.Location = New System.Drawing.Point(127, 224)
        Me.Label977.Name = "Label977"
        Me.Label977.Size = New System.Drawing.Size(20, 20)
        Me.Label977.TabIndex = 912
        Me.Label977.Text = "2"
        Me.Label977.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label978
        '
        Me.Label978.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label978.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label978.Location = New System.Drawing.Point(127, 204)
        Me.Label978.Name = "Label978"
        Me.Label978.Size = New System.Drawing.Size(20, 20)
        Me.Label978.TabIndex = 911
        Me.Label978.Text = "6"
        Me.Label978.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label979
        '
        Me.Label979.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label979.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label979.Location = New System.Drawing.Point(127, 185)
        Me.Label979.Name = "Label979"
        Me.Label979.Size = New System.Drawing.Size(20, 20)
        Me.Label979.TabIndex = 910
        Me.Label979.Text = "5"
        Me.Label979.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label980
        '
        Me.Label980.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label980.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label980.Location = New System.Drawing.Point(127, 166)
        Me.Label980.Name = "Label980"
        Me.Label980.Size = New System.Drawing.Size(20, 20)
        Me.Label980.TabIndex = 909
        Me.Label980.Text = "4"
        Me.Label980.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label981
        '
        Me.Label981.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label981.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label981.Location = New System.Drawing.Point(127, 148)
        Me.Label981.Name = "Label981"
        Me.Label981.Size = New System.Drawing.Size(20, 20)
        Me.Label981.TabIndex = 908
        Me.Label981.Text = "2"
        Me.Label981.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label982
        '
        Me.Label982.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label982.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label982.Location = New System.Drawing.Point(127, 128)
        Me.Label982.Name = "Label982"
        Me.Label982.Size = New System.Drawing.Size(20, 20)
        Me.Label982.TabIndex = 907
        Me.Label982.Text = "6"
        Me.Label982.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label983
        '
        Me.Label983.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label983.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label983.Location = New System.Drawing.Point(127, 109)
        Me.Label983.Name = "Label983"
        Me.Label983.Size = New System.Drawing.Size(20, 20)
        Me.Label983.TabIndex = 906
        Me.Label983.Text = "5"
        Me.Label983.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label984
        '
        Me.Label984.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label984.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label984.Location = New System.Drawing.Point(127, 90)
        Me.Label984.Name = "Label984"
        Me.Label984.Size = New System.Drawing.Size(20, 20)
        Me.Label984.TabIndex = 905
        Me.Label984.Text = "4"
        Me.Label984.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label985
        '
        Me.Label985.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label985.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label985.Location = New System.Drawing.Point(127, 70)
        Me.Label985.Name = "Label985"
        Me.Label985.Size = New System.Drawing.Size(20, 20)
        Me.Label985.TabIndex = 904
        Me.Label985.Text = "3"
        Me.Label985.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label896
        '
        Me.Label896.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label896.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label896.Location = New System.Drawing.Point(64, 396)
        Me.Label896.Name = "Label896"
        Me.Label896.Size = New System.Drawing.Size(25, 20)
        Me.Label896.TabIndex = 869
        Me.Label896.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label962
        '
        Me.Label962.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label962.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label962.Location = New System.Drawing.Point(43, 434)
        Me.Label962.Name = "Label962"
        Me.Label962.Size = New System.Drawing.Size(20, 20)
        Me.Label962.TabIndex = 903
        Me.Label962.Text = "5"
        Me.Label962.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label963
        '
        Me.Label963.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label963.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label963.Location = New System.Drawing.Point(43, 415)
        Me.Label963.Name = "Label963"
        Me.Label963.Size = New System.Drawing.Size(20, 20)
        Me.Label963.TabIndex = 902
        Me.Label963.Text = "4"
        Me.Label963.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label964
        '
        Me.Label964.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label964.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label964.Location = New System.Drawing.Point(43, 396)
        Me.Label964.Name = "Label964"
        Me.Label964.Size = New System.Drawing.Size(20, 20)
        Me.Label964.TabIndex = 901
        Me.Label964.Text = "3"
        Me.Label964.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    End Sub
End Class
