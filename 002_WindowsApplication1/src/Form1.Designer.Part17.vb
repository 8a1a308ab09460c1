Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart17()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Label62
        '
        Me.Label62.Size = New System.Drawing.Size(49, 23)
        Me.Label62.TabIndex = 655
        Me.Label62.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label62.UseCompatibleTextRendering = True
        '
        'Label63
        '
        Me.Label63.BackColor = System.Drawing.Color.Black
        Me.Label63.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label63.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label63.Location = New System.Drawing.Point(68, 52)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(20, 15)
        Me.Label63.TabIndex = 649
        Me.Label63.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label63.UseCompatibleTextRendering = True
        '
        'Label64
        '
        Me.Label64.BackColor = System.Drawing.Color.Black
        Me.Label64.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label64.Location = New System.Drawing.Point(68, 36)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(20, 15)
        Me.Label64.TabIndex = 648
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label64.UseCompatibleTextRendering = True
        '
        'Label65
        '
        Me.Label65.BackColor = System.Drawing.Color.Black
        Me.Label65.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label65.Location = New System.Drawing.Point(68, 20)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(20, 15)
        Me.Label65.TabIndex = 647
        Me.Label65.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label65.UseCompatibleTextRendering = True
        '
        'Label66
        '
        Me.Label66.BackColor = System.Drawing.Color.Black
        Me.Label66.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label66.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label66.Location = New System.Drawing.Point(68, 4)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(20, 15)
        Me.Label66.TabIndex = 646
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label66.UseCompatibleTextRendering = True
        '
        'Label67
        '
        Me.Label67.BackColor = System.Drawing.Color.Black
        Me.Label67.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label67.Location = New System.Drawing.Point(13, 135)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(49, 23)
        Me.Label67.TabIndex = 645
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label67.UseCompatibleTextRendering = True
        '
        'Label68
        '
        Me.Label68.BackColor = System.Drawing.Color.Black
        Me.Label68.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label68.Location = New System.Drawing.Point(13, 69)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(49, 23)
        Me.Label68.TabIndex = 644
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label68.UseCompatibleTextRendering = True
        '
        'Label69
        '
        Me.Label69.BackColor = System.Drawing.Color.Black
        Me.Label69.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label69.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label69.Location = New System.Drawing.Point(13, 3)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(49, 23)
        Me.Label69.TabIndex = 643
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label69.UseCompatibleTextRendering = True
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.White
        Me.Panel8.Controls.Add(Me.Label668)
        Me.Panel8.Controls.Add(Me.PictureBox13)
        Me.Panel8.Controls.Add(Me.PictureBox8)
        Me.Panel8.Controls.Add(Me.PictureBox9)
        Me.Panel8.Controls.Add(Me.PictureBox10)
        Me.Panel8.Controls.Add(Me.PictureBox11)
        Me.Panel8.Controls.Add(Me.PictureBox12)
        Me.Panel8.Controls.Add(Me.Label669)
        Me.Panel8.Controls.Add(Me.Label670)
        Me.Panel8.Controls.Add(Me.Label671)
        Me.Panel8.Location = New System.Drawing.Point(27, 196)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(141, 130)
        Me.Panel8.TabIndex = 255
        '
        'Label668
        '
        Me.Label668.BackColor = System.Drawing.Color.Black
        Me.Label668.Location = New System.Drawing.Point(120, 0)
        Me.Label668.Name = "Label668"
        Me.Label668.Size = New System.Drawing.Size(2, 125)
        Me.Label668.TabIndex = 260
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.White
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(62, 0)
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox13.TabIndex = 734
        Me.PictureBox13.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.White
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(60, 100)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox8.TabIndex = 258
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.White
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(60, 79)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox9.TabIndex = 257
        Me.PictureBox9.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.White
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(60, 60)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox10.TabIndex = 256
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.White
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(60, 40)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox11.TabIndex = 255
        Me.PictureBox11.TabStop = False
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.White
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(60, 20)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(30, 20)
        Me.PictureBox12.TabIndex = 254
        Me.PictureBox12.TabStop = False
        '
        'Label669
        '
        Me.Label669.BackColor = System.Drawing.Color.Black
        Me.Label669.Location = New System.Drawing.Point(60, 0)
        Me.Label669.Name = "Label669"
        Me.Label669.Size = New System.Drawing.Size(2, 125)
        Me.Label669.TabIndex = 259
        '
        'Label670
        '
        Me.Label670.BackColor = System.Drawing.Color.Black
        Me.Label670.Location = New System.Drawing.Point(90, 0)
        Me.Label670.Name = "Label670"
        Me.Label670.Size = New System.Drawing.Size(2, 125)
        Me.Label670.TabIndex = 252
        '
        'Label671
        '
        Me.Label671.BackColor = System.Drawing.Color.Black
        Me.Label671.Location = New System.Drawing.Point(30, 0)
        Me.Label671.Name = "Label671"
        Me.Label671.Size = New System.Drawing.Size(2, 125)
        Me.Label671.TabIndex = 250
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label36)
        Me.Panel1.Controls.Add(Me.Label37)
        Me.Panel1.Controls.Add(Me.Label38)
        Me.Panel1.Controls.Add(Me.Label39)
        Me.Panel1.Controls.Add(Me.Label32)
        Me.Panel1.Controls.Add(Me.Label33)
        Me.Panel1.Controls.Add(Me.Label34)
        Me.Panel1.Controls.Add(Me.Label35)
        Me.Panel1.Controls.Add(Me.Label28)
        Me.Panel1.Controls.Add(Me.Label29)
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label27)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Location = New System.Drawing.Point(329, 190)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(147, 202)
        Me.Panel1.TabIndex = 678
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label36.Location = New System.Drawing.Point(89, 182)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(50, 15)
        Me.Label36.TabIndex = 677
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label36.UseCompatibleTextRendering = True
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label37.Location = New System.Drawing.Point(89, 166)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(50, 15)
        Me.Label37.TabIndex = 676
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label37.UseCompatibleTextRendering = True
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label38.Location = New System.Drawing.Point(89, 150)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(50, 15)
        Me.Label38.TabIndex = 675
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label38.UseCompatibleTextRendering = True
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label39.Location = New System.Drawing.Point(89, 134)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(50, 15)
        Me.Label39.TabIndex = 674
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label39.UseCompatibleTextRendering = True
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label32.Location = New System.Drawing.Point(89, 116)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(50, 15)
        Me.Label32.TabIndex = 673
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label32.UseCompatibleTextRendering = True
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label33.Location = New System.Drawing.Point(89, 100)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(50, 15)
        Me.Label33.TabIndex = 672
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label33.UseCompatibleTextRendering = True
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label34.Location = New System.Drawing.Point(89, 84)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(50, 15)
        Me.Label34.TabIndex = 671
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label34.UseCompatibleTextRendering = True
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label35.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label35.Location = New System.Drawing.Point(89, 68)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(50, 15)
        Me.Label35.TabIndex = 670
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label35.UseCompatibleTextRendering = True
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label28.Location = New System.Drawing.Point(89, 52)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(50, 15)
        Me.Label28.TabIndex = 669
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label28.UseCompatibleTextRendering = True
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label29.Location = New System.Drawing.Point(89, 36)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(50, 15)
        Me.Label29.TabIndex = 668
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label29.UseCompatibleTextRendering = True
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label30.Location = New System.Drawing.Point(89, 20)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(50, 15)
        Me.Label30.TabIndex = 667
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label30.UseCompatibleTextRendering = True
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label31.Location = New System.Drawing.Point(89, 4)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(50, 15)
        Me.Label31.TabIndex = 666
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label31.UseCompatibleTextRendering = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label19.Location = New System.Drawing.Point(68, 182)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(20, 16)
        Me.Label19.TabIndex = 665
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.UseCompatibleTextRendering = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label25.Location = New System.Drawing.Point(68, 167)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(20, 15)
        Me.Label25.TabIndex = 664
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.UseCompatibleTextRendering = True
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label26.Location = New System.Drawing.Point(68, 151)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 16)
        Me.Label26.TabIndex = 663
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.UseCompatibleTextRendering = True
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label27.Location = New System.Drawing.Point(68, 135)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 16)
        Me.Label27.TabIndex = 662
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label27.UseCompatibleTextRendering = True
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.White
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label13.Location = New System.Drawing.Point(68, 117)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(20, 15)
        Me.Label13.TabIndex = 661
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.UseCompatibleTextRendering = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label14.Location = New System.Drawing.Point(68, 101)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 15)
        Me.Label14.TabIndex = 660
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.UseCompatibleTextRendering = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label16.Location = New System.Drawing.Point(68, 85)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(20, 15)
        Me.Label16.TabIndex = 659
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.UseCompatibleTextRendering = True
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label18.Location = New System.Drawing.Point(68, 69)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(20, 15)
        Me.Label18.TabIndex = 658
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.UseCompatibleTextRendering = True
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label20.Location = New System.Drawing.Point(13, 158)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(49, 23)
        Me.Label20.TabIndex = 657
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label20.UseCompatibleTextRendering = True
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label21.Location = New System.Drawing.Point(13, 92)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(49, 23)
        Me.Label21.TabIndex = 656
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.UseCompatibleTextRendering = True
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label22.Location = New System.Drawing.Point(13, 26)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(49, 23)
        Me.Label22.TabIndex = 655
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.UseCompatibleTextRendering = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label15.Location = New System.Drawing.Point(68, 52)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(20, 15)
        Me.Label15.TabIndex = 649
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.UseCompatibleTextRendering = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label7.Location = New System.Drawing.Point(68, 36)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(20, 15)
        Me.Label7.TabIndex = 648
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.UseCompatibleTextRendering = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label8.Location = New System.Drawing.Point(68, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 15)
        Me.Label8.TabIndex = 647
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.UseCompatibleTextRendering = True
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.White
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label12.Location = New System.Drawing.Point(68, 4)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(20, 15)
        Me.Label12.TabIndex = 646
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.UseCompatibleTextRendering = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label1.Location = New System.Drawing.Point(13, 135)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 23)
        Me.Label1.TabIndex = 645
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.UseCompatibleTextRendering = True
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label5.Location = New System.Drawing.Point(13, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(49, 23)
        Me.Label5.TabIndex = 644
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.UseCompatibleTextRendering = True
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.White
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label6.Location = New System.Drawing.Point(13, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 23)
        Me.Label6.TabIndex = 643
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.UseCompatibleTextRendering = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(7, 21)
        Me.ProgressBar1.MarqueeAnimationSpeed = 1000
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(159, 10)
        Me.ProgressBar1.TabIndex = 633
        Me.ProgressBar1.Value = 50
        '
        'Label76
        '
        Me.Label76.BackColor = System.Drawing.Color.Transparent
        Me.Label76.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.Control
        Me.Label76.Location = New System.Drawing.Point(760, 7)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(43, 23)
        Me.Label76.TabIndex = 690
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label76.UseCompatibleTextRendering = True
        '
        'Label77
        '
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label77.ForeColor = System.Drawing.SystemColors.Control
        Me.Label77.Location = New System.Drawing.Point(803, 5)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(43, 23)
        Me.Label77.TabIndex = 691
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label77.UseCompatibleTextRendering = True
        '
        'ListBox7
        '
        Me.ListBox7.BackColor = System.Drawing.Color.White
        Me.ListBox7.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox7.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ListBox7.FormattingEnabled = True
        Me.ListBox7.ItemHeight = 19
        Me.ListBox7.Location = New System.Drawing.Point(482, 287)
        Me.ListBox7.Name = "ListBox7"
        Me.ListBox7.Size = New System.Drawing.Size(154, 99)
        Me.ListBox7.TabIndex = 688
        '
        'ListBox6
        '
        Me.ListBox6.BackColor = System.Drawing.Color.White
        Me.ListBox6.Font = New System.Drawing.Font("ＭＳ 明朝", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox6.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ListBox6.FormattingEnabled = True
        Me.ListBox6.ItemHeight = 19
        Me.ListBox6.Location = New System.Drawing.Point(482, 189)
        Me.ListBox6.Name = "ListBox6"
        Me.ListBox6.Size = New System.Drawing.Size(154, 99)
        Me.ListBox6.TabIndex = 687
        '
        'Panel12
        '
        Me.Panel12.Controls.Add(Me.Label570)
        Me.Panel12.Controls.Add(Me.Label586)
        Me.Panel12.Controls.Add(Me.Label603)
        Me.Panel12.Controls.Add(Me.Label604)
        Me.Panel12.Controls.Add(Me.Label605)
        Me.Panel12.Controls.Add(Me.Label606)
        Me.Panel12.Controls.Add(Me.Label522)
        Me.Panel12.Controls.Add(Me.Label652)
        Me.Panel12.Controls.Add(Me.Label524)
        Me.Panel12.Controls.Add(Me.Label654)
        Me.Panel12.Controls.Add(Me.Label657)
        Me.Panel12.Controls.Add(Me.Label525)
        Me.Panel12.Controls.Add(Me.Label658)
        Me.Panel12.Controls.Add(Me.Label656)
        Me.Panel12.Controls.Add(Me.Label659)
        Me.Panel12.Controls.Add(Me.Label529)
        Me.Panel12.Controls.Add(Me.Label655)
        Me.Panel12.Controls.Add(Me.Label646)
        Me.Panel12.Controls.Add(Me.Label660)
        Me.Panel12.Controls.Add(Me.Label647)
        Me.Panel12.Controls.Add(Me.Label661)
        Me.Panel12.Controls.Add(Me.Label653)
        Me.Panel12.Controls.Add(Me.Label648)
        Me.Panel12.Controls.Add(Me.Label662)
        Me.Panel12.Controls.Add(Me.Label672)
        Me.Panel12.Controls.Add(Me.Label663)
        Me.Panel12.Controls.Add(Me.Label649)
        Me.Panel12.Controls.Add(Me.Label651)
        Me.Panel12.Controls.Add(Me.Label667)
        Me.Panel12.Controls.Add(Me.Label664)
        Me.Panel12.Controls.Add(Me.Label666)
        Me.Panel12.Controls.Add(Me.Label665)
        Me.Panel12.Controls.Add(Me.Label650)
        Me.Panel12.Location = New System.Drawing.Point(164, 187)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(158, 154)
        Me.Panel12.TabIndex = 706
        '
        'Label570
        '
        Me.Label570.BackColor = System.Drawing.Color.White
        Me.Label570.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label570.Location = New System.Drawing.Point(25, 21)
        Me.Label570.Name = "Label570"
        Me.Label570.Size = New System.Drawing.Size(24, 20)
        Me.Label570.TabIndex = 705
        Me.Label570.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label586
        '
        Me.Label586.BackColor = System.Drawing.Color.White
        Me.Label586.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label586.Location = New System.Drawing.Point(25, 126)
        Me.Label586.Name = "Label586"
        Me.Label586.Size = New System.Drawing.Size(24, 20)
        Me.Label586.TabIndex = 700
        Me.Label586.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label603
        '
        Me.Label603.BackColor = System.Drawing.Color.White
        Me.Label603.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label603.Location = New System.Drawing.Point(25, 84)
        Me.Label603.Name = "Label603"
        Me.Label603.Size = New System.Drawing.Size(24, 20)
        Me.Label603.TabIndex = 702
        Me.Label603.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label604
        '
        Me.Label604.BackColor = System.Drawing.Color.White
        Me.Label604.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label604.Location = New System.Drawing.Point(25, 63)
        Me.Label604.Name = "Label604"
        Me.Label604.Size = New System.Drawing.Size(24, 20)
        Me.Label604.TabIndex = 703
        Me.Label604.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label605
        '
        Me.Label605.BackColor = System.Drawing.Color.White
        Me.Label605.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label605.Location = New System.Drawing.Point(25, 105)
        Me.Label605.Name = "Label605"
        Me.Label605.Size = New System.Drawing.Size(24, 20)
        Me.Label605.TabIndex = 701
        Me.Label605.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label606
        '
        Me.Label606.BackColor = System.Drawing.Color.White
        Me.Label606.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label606.Location = New System.Drawing.Point(25, 42)
        Me.Label606.Name = "Label606"
        Me.Label606.Size = New System.Drawing.Size(24, 20)
        Me.Label606.TabIndex = 704
        Me.Label606.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label522
        '
        Me.Label522.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label522.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label522.Location = New System.Drawing.Point(109, 2)
        Me.Label522.Name = "Label522"
        Me.Label522.Size = New System.Drawing.Size(40, 17)
        Me.Label522.TabIndex = 592
        Me.Label522.Text = "ST"
        Me.Label522.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label652
        '
        Me.Label652.BackColor = System.Drawing.Color.White
        Me.Label652.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label652.Location = New System.Drawing.Point(50, 21)
        Me.Label652.Name = "Label652"
        Me.Label652.Size = New System.Drawing.Size(35, 20)
        Me.Label652.TabIndex = 582
        Me.Label652.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label524
        '
        Me.Label524.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label524.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label524.Location = New System.Drawing.Point(27, 2)
        Me.Label524.Name = "Label524"
        Me.Label524.Size = New System.Drawing.Size(45, 17)
        Me.Label524.TabIndex = 591
        Me.Label524.Text = "展示"
        Me.Label524.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label654
        '
        Me.Label654.BackColor = System.Drawing.Color.White
        Me.Label654.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label654.Location = New System.Drawing.Point(117, 42)
        Me.Label654.Name = "Label654"
        Me.Label654.Size = New System.Drawing.Size(35, 20)
        Me.Label654.TabIndex = 580
        Me.Label654.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label657
        '
        Me.Label657.BackColor = System.Drawing.Color.White
        Me.Label657.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label657.Location = New System.Drawing.Point(117, 105)
        Me.Label657.Name = "Label657"
        Me.Label657.Size = New System.Drawing.Size(35, 20)
        Me.Label657.TabIndex = 577
        Me.Label657.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label525
        '
        Me.Label525.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label525.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label525.Location = New System.Drawing.Point(68, 2)
        Me.Label525.Name = "Label525"
        Me.Label525.Size = New System.Drawing.Size(40, 17)
        Me.Label525.TabIndex = 590
        Me.Label525.Text = "コース"
        Me.Label525.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label658
        '
        Me.Label658.BackColor = System.Drawing.Color.White
        Me.Label658.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label658.Location = New System.Drawing.Point(50, 42)
        Me.Label658.Name = "Label658"
        Me.Label658.Size = New System.Drawing.Size(35, 20)
        Me.Label658.TabIndex = 575
        Me.Label658.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label656
        '
        Me.Label656.BackColor = System.Drawing.Color.White
        Me.Label656.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label656.Location = New System.Drawing.Point(117, 84)
        Me.Label656.Name = "Label656"
        Me.Label656.Size = New System.Drawing.Size(35, 20)
        Me.Label656.TabIndex = 578
        Me.Label656.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label659
        '
        Me.Label659.BackColor = System.Drawing.Color.White
        Me.Label659.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label659.Location = New System.Drawing.Point(50, 105)
        Me.Label659.Name = "Label659"
        Me.Label659.Size = New System.Drawing.Size(35, 20)
        Me.Label659.TabIndex = 572
        Me.Label659.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label529
        '
        Me.Label529.BackColor = System.Drawing.Color.White
        Me.Label529.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label529.Location = New System.Drawing.Point(5, 20)
        Me.Label529.Name = "Label529"
        Me.Label529.Size = New System.Drawing.Size(20, 20)
        Me.Label529.TabIndex = 589
        Me.Label529.Text = "1"
        Me.Label529.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label655
        '
        Me.Label655.BackColor = System.Drawing.Color.White
        Me.Label655.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label655.Location = New System.Drawing.Point(117, 63)
        Me.Label655.Name = "Label655"
        Me.Label655.Size = New System.Drawing.Size(35, 20)
        Me.Label655.TabIndex = 579
        Me.Label655.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label646
        '
        Me.Label646.BackColor = System.Drawing.Color.Black
        Me.Label646.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label646.ForeColor = System.Drawing.Color.White
        Me.Label646.Location = New System.Drawing.Point(5, 40)
        Me.Label646.Name = "Label646"
        Me.Label646.Size = New System.Drawing.Size(20, 20)
        Me.Label646.TabIndex = 588
        Me.Label646.Text = "2"
        Me.Label646.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label660
        '
        Me.Label660.BackColor = System.Drawing.Color.White
        Me.Label660.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label660.Location = New System.Drawing.Point(50, 63)
        Me.Label660.Name = "Label660"
        Me.Label660.Size = New System.Drawing.Size(35, 20)
        Me.Label660.TabIndex = 574
        Me.Label660.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label647
        '
        Me.Label647.BackColor = System.Drawing.Color.Yellow
        Me.Label647.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label647.Location = New System.Drawing.Point(5, 104)
        Me.Label647.Name = "Label647"
        Me.Label647.Size = New System.Drawing.Size(20, 20)
        Me.Label647.TabIndex = 585
        Me.Label647.Text = "5"
        Me.Label647.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label661
        '
        Me.Label661.BackColor = System.Drawing.Color.White
        Me.Label661.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label661.Location = New System.Drawing.Point(86, 126)
        Me.Label661.Name = "Label661"
        Me.Label661.Size = New System.Drawing.Size(30, 20)
        Me.Label661.TabIndex = 566
        Me.Label661.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label653
        '
        Me.Label653.BackColor = System.Drawing.Color.White
        Me.Label653.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label653.Location = New System.Drawing.Point(86, 21)
        Me.Label653.Name = "Label653"
        Me.Label653.Size = New System.Drawing.Size(30, 20)
        Me.Label653.TabIndex = 581
        Me.Label653.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label648
        '
        Me.Label648.BackColor = System.Drawing.Color.Red
        Me.Label648.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label648.ForeColor = System.Drawing.Color.White
        Me.Label648.Location = New System.Drawing.Point(5, 61)
        Me.Label648.Name = "Label648"
        Me.Label648.Size = New System.Drawing.Size(20, 20)
        Me.Label648.TabIndex = 587
        Me.Label648.Text = "3"
        Me.Label648.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label662
        '
        Me.Label662.BackColor = System.Drawing.Color.White
        Me.Label662.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label662.Location = New System.Drawing.Point(50, 84)
        Me.Label662.Name = "Label662"
        Me.Label662.Size = New System.Drawing.Size(35, 20)
        Me.Label662.TabIndex = 573
        Me.Label662.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label672
        '
        Me.Label672.BackColor = System.Drawing.Color.White
        Me.Label672.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label672.Location = New System.Drawing.Point(117, 126)
        Me.Label672.Name = "Label672"
        Me.Label672.Size = New System.Drawing.Size(35, 20)
        Me.Label672.TabIndex = 576
        Me.Label672.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label663
        '
        Me.Label663.BackColor = System.Drawing.Color.White
        Me.Label663.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label663.Location = New System.Drawing.Point(86, 105)
        Me.Label663.Name = "Label663"
        Me.Label663.Size = New System.Drawing.Size(30, 20)
        Me.Label663.TabIndex = 567
        Me.Label663.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label649
        '
        Me.Label649.BackColor = System.Drawing.Color.Blue
        Me.Label649.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label649.ForeColor = System.Drawing.Color.White
        Me.Label649.Location = New System.Drawing.Point(5, 83)
        Me.Label649.Name = "Label649"
        Me.Label649.Size = New System.Drawing.Size(20, 20)
        Me.Label649.TabIndex = 586
        Me.Label649.Text = "4"
        Me.Label649.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label651
        '
        Me.Label651.BackColor = System.Drawing.Color.White
        Me.Label651.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label651.Location = New System.Drawing.Point(117, 21)
        Me.Label651.Name = "Label651"
        Me.Label651.Size = New System.Drawing.Size(35, 20)
        Me.Label651.TabIndex = 583
        Me.Label651.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label667
        '
        Me.Label667.BackColor = System.Drawing.Color.White
        Me.Label667.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label667.Location = New System.Drawing.Point(86, 84)
        Me.Label667.Name = "Label667"
        Me.Label667.Size = New System.Drawing.Size(30, 20)
        Me.Label667.TabIndex = 568
        Me.Label667.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label664
        '
        Me.Label664.BackColor = System.Drawing.Color.White
        Me.Label664.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label664.Location = New System.Drawing.Point(86, 42)
        Me.Label664.Name = "Label664"
        Me.Label664.Size = New System.Drawing.Size(30, 20)
        Me.Label664.TabIndex = 570
        Me.Label664.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label666
        '
        Me.Label666.BackColor = System.Drawing.Color.White
        Me.Label666.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label666.Location = New System.Drawing.Point(86, 63)
        Me.Label666.Name = "Label666"
        Me.Label666.Size = New System.Drawing.Size(30, 20)
        Me.Label666.TabIndex = 569
        Me.Label666.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label665
        '
        Me.Label665.BackColor = System.Drawing.Color.White
        Me.Label665.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label665.Location = New System.Drawing.Point(50, 126)
        Me.Label665.Name = "Label665"
        Me.Label665.Size = New System.Drawing.Size(35, 20)
        Me.Label665.TabIndex = 571
        Me.Label665.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label650
        '
        Me.Label650.BackColor = System.Drawing.Color.Lime
        Me.Label650.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label650.Location = New System.Drawing.Point(5, 125)
        Me.Label650.Name = "Label650"
        Me.Label650.Size = New System.Drawing.Size(20, 20)
        Me.Label650.TabIndex = 584
        Me.Label650.Text = "6"
        Me.Label650.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label907
        '
        Me.Label907.BackColor = System.Drawing.Color.Transparent
        Me.Label907.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label907.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label907.Location = New System.Drawing.Point(80, 170)
        Me.Label907.Name = "Label907"
        Me.Label907.Size = New System.Drawing.Size(59, 23)
        Me.Label907.TabIndex = 734
        Me.Label907.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label907.UseCompatibleTextRendering = True
        '
        'Label952
        '
        Me.Label952.BackColor = System.Drawing.Color.White
        Me.Label952.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label952.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))

    End Sub

End Class
