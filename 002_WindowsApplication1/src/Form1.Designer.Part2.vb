Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.Label1026 = New System.Windows.Forms.Label()
        Me.Label1027 = New System.Windows.Forms.Label()
        Me.Label1028 = New System.Windows.Forms.Label()
        Me.Label1029 = New System.Windows.Forms.Label()
        Me.Label1030 = New System.Windows.Forms.Label()
        Me.Label1031 = New System.Windows.Forms.Label()
        Me.Label1032 = New System.Windows.Forms.Label()
        Me.Label1033 = New System.Windows.Forms.Label()
        Me.Label1034 = New System.Windows.Forms.Label()
        Me.Label1035 = New System.Windows.Forms.Label()
        Me.Label1036 = New System.Windows.Forms.Label()
        Me.Label1037 = New System.Windows.Forms.Label()
        Me.Label1038 = New System.Windows.Forms.Label()
        Me.Label1039 = New System.Windows.Forms.Label()
        Me.Label1040 = New System.Windows.Forms.Label()
        Me.Label1041 = New System.Windows.Forms.Label()
        Me.Label1042 = New System.Windows.Forms.Label()
        Me.Label1043 = New System.Windows.Forms.Label()
        Me.Label1044 = New System.Windows.Forms.Label()
        Me.Label1045 = New System.Windows.Forms.Label()
        Me.Label1046 = New System.Windows.Forms.Label()
        Me.Label1047 = New System.Windows.Forms.Label()
        Me.Label1048 = New System.Windows.Forms.Label()
        Me.Label1049 = New System.Windows.Forms.Label()
        Me.Label1050 = New System.Windows.Forms.Label()
        Me.Label1051 = New System.Windows.Forms.Label()
        Me.Label1052 = New System.Windows.Forms.Label()
        Me.Label1053 = New System.Windows.Forms.Label()
        Me.Label1054 = New System.Windows.Forms.Label()
        Me.Label1055 = New System.Windows.Forms.Label()
        Me.Label1056 = New System.Windows.Forms.Label()
        Me.Label986 = New System.Windows.Forms.Label()
        Me.Label987 = New System.Windows.Forms.Label()
        Me.Label988 = New System.Windows.Forms.Label()
        Me.Label989 = New System.Windows.Forms.Label()
        Me.Label990 = New System.Windows.Forms.Label()
        Me.Label991 = New System.Windows.Forms.Label()
        Me.Label992 = New System.Windows.Forms.Label()
        Me.Label993 = New System.Windows.Forms.Label()
        Me.Label994 = New System.Windows.Forms.Label()
        Me.Label995 = New System.Windows.Forms.Label()
        Me.Label996 = New System.Windows.Forms.Label()
        Me.Label997 = New System.Windows.Forms.Label()
        Me.Label998 = New System.Windows.Forms.Label()
        Me.Label999 = New System.Windows.Forms.Label()
        Me.Label1001 = New System.Windows.Forms.Label()
        Me.Label1002 = New System.Windows.Forms.Label()
        Me.Label1003 = New System.Windows.Forms.Label()
        Me.Label1004 = New System.Windows.Forms.Label()
        Me.Label1005 = New System.Windows.Forms.Label()
        Me.Label1006 = New System.Windows.Forms.Label()
        Me.Label966 = New System.Windows.Forms.Label()
        Me.Label967 = New System.Windows.Forms.Label()
        Me.Label968 = New System.Windows.Forms.Label()
        Me.Label969 = New System.Windows.Forms.Label()
        Me.Label970 = New System.Windows.Forms.Label()
        Me.Label971 = New System.Windows.Forms.Label()
        Me.Label972 = New System.Windows.Forms.Label()
        Me.Label973 = New System.Windows.Forms.Label()
        Me.Label974 = New System.Windows.Forms.Label()
        Me.Label975 = New System.Windows.Forms.Label()
        Me.Label976 = New System.Windows.Forms.Label()
        Me.Label977 = New System.Windows.Forms.Label()
        Me.Label978 = New System.Windows.Forms.Label()
        Me.Label979 = New System.Windows.Forms.Label()
        Me.Label980 = New System.Windows.Forms.Label()
        Me.Label981 = New System.Windows.Forms.Label()
        Me.Label982 = New System.Windows.Forms.Label()
        Me.Label983 = New System.Windows.Forms.Label()
        Me.Label984 = New System.Windows.Forms.Label()
        Me.Label985 = New System.Windows.Forms.Label()
        Me.Label896 = New System.Windows.Forms.Label()
        Me.Label962 = New System.Windows.Forms.Label()
        Me.Label963 = New System.Windows.Forms.Label()
        Me.Label964 = New System.Windows.Forms.Label()
        Me.Label965 = New System.Windows.Forms.Label()
        Me.Label939 = New System.Windows.Forms.Label()
        Me.Label940 = New System.Windows.Forms.Label()
        Me.Label941 = New System.Windows.Forms.Label()
        Me.Label942 = New System.Windows.Forms.Label()
        Me.Label943 = New System.Windows.Forms.Label()
        Me.Label944 = New System.Windows.Forms.Label()
        Me.Label960 = New System.Windows.Forms.Label()
        Me.Label961 = New System.Windows.Forms.Label()
        Me.Label915 = New System.Windows.Forms.Label()
        Me.Label916 = New System.Windows.Forms.Label()
        Me.Label917 = New System.Windows.Forms.Label()
        Me.Label918 = New System.Windows.Forms.Label()
        Me.Label919 = New System.Windows.Forms.Label()
        Me.Label920 = New System.Windows.Forms.Label()
        Me.Label921 = New System.Windows.Forms.Label()
        Me.Label922 = New System.Windows.Forms.Label()
        Me.Label923 = New System.Windows.Forms.Label()
        Me.Label924 = New System.Windows.Forms.Label()
        Me.Label938 = New System.Windows.Forms.Label()
        Me.Label914 = New System.Windows.Forms.Label()
        Me.Label910 = New System.Windows.Forms.Label()
        Me.Label911 = New System.Windows.Forms.Label()
        Me.Label912 = New System.Windows.Forms.Label()
        Me.Label913 = New System.Windows.Forms.Label()
        Me.Label898 = New System.Windows.Forms.Label()
        Me.Label905 = New System.Windows.Forms.Label()
        Me.Label908 = New System.Windows.Forms.Label()
        Me.Label909 = New System.Windows.Forms.Label()
        Me.Label894 = New System.Windows.Forms.Label()
        Me.Label895 = New System.Windows.Forms.Label()
        Me.Label897 = New System.Windows.Forms.Label()
        Me.Label890 = New System.Windows.Forms.Label()
        Me.Label891 = New System.Windows.Forms.Label()
        Me.Label892 = New System.Windows.Forms.Label()
        Me.Label893 = New System.Windows.Forms.Label()
        Me.Label886 = New System.Windows.Forms.Label()
        Me.Label887 = New System.Windows.Forms.Label()
        Me.Label888 = New System.Windows.Forms.Label()
        Me.Label889 = New System.Windows.Forms.Label()
        Me.Label882 = New System.Windows.Forms.Label()
        Me.Label883 = New System.Windows.Forms.Label()
        Me.Label884 = New System.Windows.Forms.Label()
        Me.Label885 = New System.Windows.Forms.Label()
        Me.Label877 = New System.Windows.Forms.Label()
        Me.Label878 = New System.Windows.Forms.Label()
        Me.Label879 = New System.Windows.Forms.Label()
        Me.Label880 = New System.Windows.Forms.Label()
        Me.Label881 = New System.Windows.Forms.Label()
        Me.Label868 = New System.Windows.Forms.Label()
        Me.Label874 = New System.Windows.Forms.Label()
        Me.Label875 = New System.Windows.Forms.Label()
        Me.Label876 = New System.Windows.Forms.Label()
        Me.Label869 = New System.Windows.Forms.Label()
        Me.Label870 = New System.Windows.Forms.Label()
        Me.Label871 = New System.Windows.Forms.Label()
        Me.Label872 = New System.Windows.Forms.Label()
        Me.Label873 = New System.Windows.Forms.Label()
        Me.Label864 = New System.Windows.Forms.Label()
        Me.Label862 = New System.Windows.Forms.Label()
        Me.Label861 = New System.Windows.Forms.Label()
        Me.Label860 = New System.Windows.Forms.Label()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Label1218 = New System.Windows.Forms.Label()
        Me.Label1217 = New System.Windows.Forms.Label()
        Me.Label1216 = New System.Windows.Forms.Label()
        Me.Label1215 = New System.Windows.Forms.Label()
        Me.Label1214 = New System.Windows.Forms.Label()
        Me.Label1213 = New System.Windows.Forms.Label()
        Me.Label1220 = New System.Windows.Forms.Label()
        Me.Label1219 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label668 = New System.Windows.Forms.Label()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label669 = New System.Windows.Forms.Label()
        Me.Label670 = New System.Windows.Forms.Label()
        Me.Label671 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.ListBox7 = New System.Windows.Forms.ListBox()
        Me.ListBox6 = New System.Windows.Forms.ListBox()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label570 = New System.Windows.Forms.Label()
        Me.Label586 = New System.Windows.Forms.Label()
        Me.Label603 = New System.Windows.Forms.Label()
        Me.Label604 = New System.Windows.Forms.Label()
        Me.Label605 = New System.Windows.Forms.Label()
        Me.Label606 = New System.Windows.Forms.Label()
        Me.Label522 = New System.Windows.Forms.Label()
        Me.Label652 = New System.Windows.Forms.Label()
        Me.Label524 = New System.Windows.Forms.Label()
        Me.Label654 = New System.Windows.Forms.Label()
        Me.Label657 = New System.Windows.Forms.Label()
        Me.Label525 = New System.Windows.Forms.Label()
        Me.Label658 = New System.Windows.Forms.Label()
        Me.Label656 = New System.Windows.Forms.Label()
        Me.Label659 = New System.Windows.Forms.Label()
        Me.Label529 = New System.Windows.Forms.Label()
        Me.Label655 = New System.Windows.Forms.Label()
        Me.Label646 = New System.Windows.Forms.Label()
        Me.Label660 = New System.Windows.Forms.Label()
        Me.Label647 = New System.Windows.Forms.Label()
        Me.Label661 = New System.Windows.Forms.Label()
        Me.Label653 = New System.Windows.Forms.Label()
        Me.Label648 = New System.Windows.Forms.Label()
        Me.Label662 = New System.Windows.Forms.Label()
        Me.Label672 = New System.Windows.Forms.Label()
        Me.Label663 = New System.Windows.Forms.Label()
        Me.Label649 = New System.Windows.Forms.Label()
        Me.Label651 = New System.Windows.Forms.Label()
        Me.Label667 = New System.Windows.Forms.Label()
        Me.Label664 = New System.Windows.Forms.Label()
        Me.Label666 = New System.Windows.Forms.Label()
        Me.Label665 = New System.Windows.Forms.Label()
        Me.Label650 = New System.Windows.Forms.Label()
        Me.Label907 = New System.Windows.Forms.Label()
        Me.Label952 = New System.Windows.Forms.Label()
        Me.Label953 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Label852 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label609 = New System.Windows.Forms.Label()
        Me.Label856 = New System.Windows.Forms.Label()
        Me.Label855 = New System.Windows.Forms.Label()
        Me.Label854 = New System.Windows.Forms.Label()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Label853 = New System.Windows.Forms.Label()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label618 = New System.Windows.Forms.Label()
        Me.Label608 = New System.Windows.Forms.Label()
        Me.Label610 = New System.Windows.Forms.Label()
        Me.Label607 = New System.Windows.Forms.Label()
        Me.Label614 = New System.Windows.Forms.Label()
        Me.Label477 = New System.Windows.Forms.Label()
        Me.Label616 = New System.Windows.Forms.Label()
        Me.Label439 = New System.Windows.Forms.Label()
        Me.Label617 = New System.Windows.Forms.Label()
        Me.Label438 = New System.Windows.Forms.Label()
        Me.Label437 = New System.Windows.Forms.Label()
        Me.Label619 = New System.Windows.Forms.Label()
        Me.Label845 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label844 = New System.Windows.Forms.Label()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Label1222 = New System.Windows.Forms.Label()
        Me.Label1223 = New System.Windows.Forms.Label()
        Me.Label1224 = New System.Windows.Forms.Label()
        Me.Label1225 = New System.Windows.Forms.Label()
        Me.Label1226 = New System.Windows.Forms.Label()
        Me.Label1227 = New System.Windows.Forms.Label()
        Me.Label1228 = New System.Windows.Forms.Label()
        Me.Label1229 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label1231 = New System.Windows.Forms.Label()
        Me.Label1230 = New System.Windows.Forms.Label()
        Me.Label1232 = New System.Windows.Forms.Label()
        Me.Label715 = New System.Windows.Forms.Label()
        Me.Label1233 = New System.Windows.Forms.Label()
        Me.Label716 = New System.Windows.Forms.Label()
        Me.Label1234 = New System.Windows.Forms.Label()
        Me.Label717 = New System.Windows.Forms.Label()
        Me.Label1235 = New System.Windows.Forms.Label()
        Me.Label718 = New System.Windows.Forms.Label()
        Me.Label719 = New System.Windows.Forms.Label()
        Me.Label720 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Panel14.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel20.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel26.SuspendLayout()
        Me.Panel21.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel23.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel10.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label485
        '
        Me.Label485.BackColor = System.Drawing.Color.White
        Me.Label485.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label485.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label485.Location = New System.Drawing.Point(3, 39)
        Me.Label485.Name = "Label485"
        Me.Label485.Size = New System.Drawing.Size(42, 26)
        Me.Label485.TabIndex = 593
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Location = New System.Drawing.Point(140, 56)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(167, 228)
        Me.ListBox2.TabIndex = 651
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button28.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button28.ForeColor = System.Drawing.Color.Black
        Me.Button28.Location = New System.Drawing.Point(0, 69)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(81, 30)
        Me.Button28.TabIndex = 650
        Me.Button28.Text = "HP"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.Silver
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button21.ForeColor = System.Drawing.Color.Black
        Me.Button21.Location = New System.Drawing.Point(691, 363)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(162, 30)
        Me.Button21.TabIndex = 649
        Me.Button21.Text = "終　了"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button13.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button13.ForeColor = System.Drawing.Color.Black
        Me.Button13.Location = New System.Drawing.Point(695, 26)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(175, 30)
        Me.Button13.TabIndex = 648
        Me.Button13.Text = "レース場選択"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button9.Location = New System.Drawing.Point(691, 332)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(166, 30)
        Me.Button9.TabIndex = 647
        Me.Button9.Text = "ネット放送"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(695, 429)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(166, 23)
        Me.TextBox1.TabIndex = 645
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 21
        Me.ListBox1.Location = New System.Drawing.Point(695, 65)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(166, 256)
        Me.ListBox1.TabIndex = 646
        '
        'Panel14
        '
        Me.Panel14.Controls.Add(Me.Button35)
        Me.Panel14.Controls.Add(Me.TextBox7)
        Me.Panel14.Controls.Add(Me.Button20)
        Me.Panel14.Controls.Add(Me.Label1246)
        Me.Panel14.Controls.Add(Me.Label1245)
        Me.Panel14.Controls.Add(Me.Label485)
        Me.Panel14.Controls.Add(Me.Button28)
        Me.Panel14.Controls.Add(Me.TextBox6)
        Me.Panel14.Controls.Add(Me.TextBox5)
        Me.Panel14.Controls.Add(Me.Label1211)
        Me.Panel14.Controls.Add(Me.Button18)
        Me.Panel14.Controls.Add(Me.Button16)
        Me.Panel14.Controls.Add(Me.TextBox2)
        Me.Panel14.Controls.Add(Me.Button10)
        Me.Panel14.Controls.Add(Me.ListBox3)
        Me.Panel14.Controls.Add(Me.WebBrowser1)
        Me.Panel14.Controls.Add(Me.RichTextBox1)
        Me.Panel14.Controls.Add(Me.Button17)
        Me.Panel14.Controls.Add(Me.ListBox2)
        Me.Panel14.Location = New System.Drawing.Point(1044, 45)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(384, 545)
        Me.Panel14.TabIndex = 652
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(338, 230)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(45, 23)
        Me.Button35.TabIndex = 526
        Me.Button35.Text = "Button35"
        Me.Button35.UseVisualStyleBackColor = True
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(60, 249)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(53, 19)
        Me.TextBox7.TabIndex = 525
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(281, 237)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(48, 20)
        Me.Button20.TabIndex = 524
        Me.Button20.Text = "▼"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Label1246
        '
        Me.Label1246.AutoSize = True
        Me.Label1246.ForeColor = System.Drawing.Color.White
        Me.Label1246.Location = New System.Drawing.Point(231, 235)
        Me.Label1246.Name = "Label1246"
        Me.Label1246.Size = New System.Drawing.Size(14, 12)
        Me.Label1246.TabIndex = 523
        Me.Label1246.Text = "Ｒ"
        '
        'Label1245
        '
        Me.Label1245.AutoSize = True
        Me.Label1245.ForeColor = System.Drawing.Color.White
        Me.Label1245.Location = New System.Drawing.Point(164, 238)
        Me.Label1245.Name = "Label1245"
        Me.Label1245.Size = New System.Drawing.Size(45, 12)
        Me.Label1245.TabIndex = 522
        Me.Label1245.Text = "レース場"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(216, 247)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(53, 19)
        Me.TextBox6.TabIndex = 521
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(157, 249)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(53, 19)
        Me.TextBox5.TabIndex = 520
        '
        'Label1211
        '
        Me.Label1211.AutoSize = True
        Me.Label1211.ForeColor = System.Drawing.Color.White
        Me.Label1211.Location = New System.Drawing.Point(251, 272)
        Me.Label1211.Name = "Label1211"
        Me.Label1211.Size = New System.Drawing.Size(56, 12)
        Me.Label1211.TabIndex = 519
        Me.Label1211.Text = "Label1211"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(25, 275)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(58, 57)
        Me.Button18.TabIndex = 518
        Me.Button18.Text = "記録"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(281, 510)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(48, 20)
        Me.Button16.TabIndex = 517
        Me.Button16.Text = "Button16"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(83, 272)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(162, 19)
        Me.TextBox2.TabIndex = 516
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(289, 262)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(65, 30)
        Me.Button10.TabIndex = 515
        Me.Button10.Text = "記録"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'ListBox3
        '
        Me.ListBox3.Font = New System.Drawing.Font("MS UI Gothic", 27.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.ItemHeight = 37
        Me.ListBox3.Location = New System.Drawing.Point(15, 287)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(380, 226)
        Me.ListBox3.TabIndex = 514
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(15, 42)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(357, 182)
        Me.WebBrowser1.TabIndex = 513
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.RichTextBox1.Location = New System.Drawing.Point(15, 3)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.Horizontal
        Me.RichTextBox1.Size = New System.Drawing.Size(339, 203)
        Me.RichTextBox1.TabIndex = 512
        Me.RichTextBox1.Text = ""
        '
        'Button17
        '
        Me.Button17.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button17.Location = New System.Drawing.Point(25, 516)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(163, 30)
        Me.Button17.TabIndex = 656
        Me.Button17.Text = "本日の結果"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'ListBox5
        '
        Me.ListBox5.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox5.FormattingEnabled = True
        Me.ListBox5.ItemHeight = 21
        Me.ListBox5.Location = New System.Drawing.Point(695, 63)
        Me.ListBox5.Name = "ListBox5"
        Me.ListBox5.Size = New System.Drawing.Size(166, 256)
        Me.ListBox5.TabIndex = 653
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.Silver
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.Enabled = False
        Me.Button14.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Location = New System.Drawing.Point(778, 363)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(78, 30)
        Me.Button14.TabIndex = 655
        Me.Button14.Text = "登録"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(179, 13)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(84, 22)
        Me.Button33.TabIndex = 834
        Me.Button33.Text = "出目"
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.Silver
        Me.Button32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button32.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button32.Location = New System.Drawing.Point(297, 5)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(113, 22)
        Me.Button32.TabIndex = 834
        Me.Button32.Text = "選手一覧"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Panel27
        '
        Me.Panel27.Controls.Add(Me.LinkLabel5)
        Me.Panel27.Controls.Add(Me.LinkLabel12)
        Me.Panel27.Controls.Add(Me.LinkLabel11)
        Me.Panel27.Controls.Add(Me.LinkLabel10)
        Me.Panel27.Controls.Add(Me.LinkLabel9)
        Me.Panel27.Controls.Add(Me.LinkLabel8)
        Me.Panel27.Controls.Add(Me.LinkLabel4)
        Me.Panel27.Controls.Add(Me.LinkLabel3)
        Me.Panel27.Controls.Add(Me.Label859)
        Me.Panel27.Controls.Add(Me.Label858)
        Me.Panel27.Controls.Add(Me.LinkLabel7)
        Me.Panel27.Controls.Add(Me.ListBox19)
        Me.Panel27.Controls.Add(Me.Label857)
        Me.Panel27.Controls.Add(Me.LinkLabel6)
        Me.Panel27.Controls.Add(Me.LinkLabel2)
        Me.Panel27.Controls.Add(Me.TextBox3)
        Me.Panel27.Location = New System.Drawing.Point(870, 52)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(687, 365)
        Me.Panel27.TabIndex = 834
        '
        'LinkLabel5
        '
        Me.LinkLabel5.AutoSize = True
        Me.LinkLabel5.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel5.Location = New System.Drawing.Point(142, 50)
        Me.LinkLabel5.Name = "LinkLabel5"
        Me.LinkLabel5.Size = New System.Drawing.Size(27, 11)
        Me.LinkLabel5.TabIndex = 6
        Me.LinkLabel5.TabStop = True
        Me.LinkLabel5.Text = "全勝"
        '
        'LinkLabel12
        '
        Me.LinkLabel12.AutoSize = True
        Me.LinkLabel12.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel12.Location = New System.Drawing.Point(415, 50)
        Me.LinkLabel12.Name = "LinkLabel12"
        Me.LinkLabel12.Size = New System.Drawing.Size(49, 11)
        Me.LinkLabel12.TabIndex = 401
        Me.LinkLabel12.TabStop = True
        Me.LinkLabel12.Text = "今節成績"
        '
        'LinkLabel11
        '
        Me.LinkLabel11.AutoSize = True
        Me.LinkLabel11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel11.Location = New System.Drawing.Point(365, 50)
        Me.LinkLabel11.Name = "LinkLabel11"
        Me.LinkLabel11.Size = New System.Drawing.Size(41, 11)
        Me.LinkLabel11.TabIndex = 400
        Me.LinkLabel11.TabStop = True
        Me.LinkLabel11.Text = "最タイム"
        '
        'LinkLabel10
        '
        Me.LinkLabel10.AutoSize = True
        Me.LinkLabel10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel10.Location = New System.Drawing.Point(326, 50)
        Me.LinkLabel10.Name = "LinkLabel10"
        Me.LinkLabel10.Size = New System.Drawing.Size(27, 11)
        Me.LinkLabel10.TabIndex = 399
        Me.LinkLabel10.TabStop = True
        Me.LinkLabel10.Text = "展示"
        '
        'LinkLabel9
        '
        Me.LinkLabel9.AutoSize = True
        Me.LinkLabel9.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel9.Location = New System.Drawing.Point(310, 50)
        Me.LinkLabel9.Name = "LinkLabel9"
        Me.LinkLabel9.Size = New System.Drawing.Size(18, 11)
        Me.LinkLabel9.TabIndex = 398
        Me.LinkLabel9.TabStop = True
        Me.LinkLabel9.Text = "ST"
        '
        'LinkLabel8
        '
        Me.LinkLabel8.AutoSize = True
        Me.LinkLabel8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel8.Location = New System.Drawing.Point(289, 50)
        Me.LinkLabel8.Name = "LinkLabel8"
        Me.LinkLabel8.Size = New System.Drawing.Size(18, 11)
        Me.LinkLabel8.TabIndex = 397
        Me.LinkLabel8.TabStop = True
        Me.LinkLabel8.Text = "ST"
        '
        'LinkLabel4
        '
        Me.LinkLabel4.AutoSize = True
        Me.LinkLabel4.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel4.Location = New System.Drawing.Point(267, 50)
        Me.LinkLabel4.Name = "LinkLabel4"
        Me.LinkLabel4.Size = New System.Drawing.Size(16, 11)
        Me.LinkLabel4.TabIndex = 396
        Me.LinkLabel4.TabStop = True
        Me.LinkLabel4.Text = "舟"
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(246, 50)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(21, 11)
        Me.LinkLabel3.TabIndex = 395
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "MO"
        '
        'Label859
        '
        Me.Label859.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label859.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label859.ForeColor = System.Drawing.Color.Black
        Me.Label859.Location = New System.Drawing.Point(112, 50)
        Me.Label859.Name = "Label859"
        Me.Label859.Size = New System.Drawing.Size(37, 16)
        Me.Label859.TabIndex = 394
        Me.Label859.Text = "級"
        Me.Label859.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label859.UseCompatibleTextRendering = True
        '
        'Label858
        '
        Me.Label858.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label858.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label858.ForeColor = System.Drawing.Color.Black
        Me.Label858.Location = New System.Drawing.Point(47, 50)
        Me.Label858.Name = "Label858"
        Me.Label858.Size = New System.Drawing.Size(69, 16)
        Me.Label858.TabIndex = 393
        Me.Label858.Text = "選手名"
        Me.Label858.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label858.UseCompatibleTextRendering = True
        '
        'LinkLabel7
        '
        Me.LinkLabel7.AutoSize = True
        Me.LinkLabel7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel7.Location = New System.Drawing.Point(181, 50)
        Me.LinkLabel7.Name = "LinkLabel7"
        Me.LinkLabel7.Size = New System.Drawing.Size(27, 11)
        Me.LinkLabel7.TabIndex = 9
        Me.LinkLabel7.TabStop = True
        Me.LinkLabel7.Text = "最勝"
        '
        'ListBox19
        '
        Me.ListBox19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.ListBox19.FormattingEnabled = True
        Me.ListBox19.Location = New System.Drawing.Point(9, 69)
        Me.ListBox19.Name = "ListBox19"
        Me.ListBox19.Size = New System.Drawing.Size(585, 290)
        Me.ListBox19.TabIndex = 0
        '
        'Label857
        '
        Me.Label857.AutoSize = True
        Me.Label857.Location = New System.Drawing.Point(8, 14)
        Me.Label857.Name = "Label857"
        Me.Label857.Size = New System.Drawing.Size(0, 24)
        Me.Label857.TabIndex = 8
        '
        'LinkLabel6
        '
        Me.LinkLabel6.AutoSize = True
        Me.LinkLabel6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel6.Location = New System.Drawing.Point(214, 50)
        Me.LinkLabel6.Name = "LinkLabel6"
        Me.LinkLabel6.Size = New System.Drawing.Size(27, 11)
        Me.LinkLabel6.TabIndex = 7
        Me.LinkLabel6.TabStop = True
        Me.LinkLabel6.Text = "今勝"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(14, 50)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(36, 13)
        Me.LinkLabel2.TabIndex = 3
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "コード"
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(95, 327)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(318, 20)
        Me.TextBox3.TabIndex = 1
        '
        'Label945
        '
        Me.Label945.BackColor = System.Drawing.Color.White
        Me.Label945.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label945.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label945.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Label945.Location = New System.Drawing.Point(263, 500)
        Me.Label945.Name = "Label945"
        Me.Label945.Size = New System.Drawing.Size(96, 23)
        Me.Label945.TabIndex = 790
        Me.Label945.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label945.UseCompatibleTextRendering = True
        '
        'ListBox8
        '
        Me.ListBox8.FormattingEnabled = True
        Me.ListBox8.ItemHeight = 16
        Me.ListBox8.Location = New System.Drawing.Point(693, 45)
        Me.ListBox8.Name = "ListBox8"
        Me.ListBox8.Size = New System.Drawing.Size(119, 180)
        Me.ListBox8.TabIndex = 0
        '
        'Label89
        '
        Me.Label89.BackColor = System.Drawing.Color.Black
        Me.Label89.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label89.Location = New System.Drawing.Point(10, 44)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(35, 15)
        Me.Label89.TabIndex = 678
        Me.Label89.Text = "1R"
        Me.Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label89.UseCompatibleTextRendering = True
        '
        'Label88
        '
        Me.Label88.BackColor = System.Drawing.Color.Black
        Me.Label88.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label88.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label88.Location = New System.Drawing.Point(10, 60)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(35, 15)
        Me.Label88.TabIndex = 679
        Me.Label88.Text = "2R"
        Me.Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label88.UseCompatibleTextRendering = True
        '
        'Label87
        '
        Me.Label87.BackColor = System.Drawing.Color.Black
        Me.Label87.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label87.Location = New System.Drawing.Point(10, 76)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(35, 15)
        Me.Label87.TabIndex = 680
        Me.Label87.Text = "3R"
        Me.Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label87.UseCompatibleTextRendering = True
        '
        'Label86
        '
        Me.Label86.BackColor = System.Drawing.Color.Black
        Me.Label86.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label86.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label86.Location = New System.Drawing.Point(10, 92)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(35, 15)
        Me.Label86.TabIndex = 681
        Me.Label86.Text = "4R"
        Me.Label86.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label86.UseCompatibleTextRendering = True
        '
        'Label85
        '
        Me.Label85.BackColor = System.Drawing.Color.Black
        Me.Label85.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label85.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label85.Location = New System.Drawing.Point(10, 108)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(35, 15)
        Me.Label85.TabIndex = 682
        Me.Label85.Text = "5R"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label85.UseCompatibleTextRendering = True
        '
        'Label84
        '
        Me.Label84.BackColor = System.Drawing.Color.Black
        Me.Label84.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label84.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label84.Location = New System.Drawing.Point(10, 124)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(35, 15)
        Me.Label84.TabIndex = 683
        Me.Label84.Text = "6R"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label84.UseCompatibleTextRendering = True
        '
        'Label83
        '
        Me.Label83.BackColor = System.Drawing.Color.Black
        Me.Label83.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label83.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label83.Location = New System.Drawing.Point(10, 140)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(35, 15)
        Me.Label83.TabIndex = 684
        Me.Label83.Text = "7R"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label83.UseCompatibleTextRendering = True
        '
        'Label82
        '
        Me.Label82.BackColor = System.Drawing.Color.Black
        Me.Label82.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label82.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label82.Location = New System.Drawing.Point(10, 156)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(35, 15)
        Me.Label82.TabIndex = 685
        Me.Label82.Text = "8R"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label82.UseCompatibleTextRendering = True
        '
        'Label81
        '
        Me.Label81.BackColor = System.Drawing.Color.Black
        Me.Label81.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label81.Location = New System.Drawing.Point(10, 174)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(35, 15)
        Me.Label81.TabIndex = 686
        Me.Label81.Text = "9R"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label81.UseCompatibleTextRendering = True
        '
        'Label80
        '
        Me.Label80.BackColor = System.Drawing.Color.Black
        Me.Label80.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label80.Location = New System.Drawing.Point(10, 190)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(35, 15)
        Me.Label80.TabIndex = 687
        Me.Label80.Text = "10R"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label80.UseCompatibleTextRendering = True
        '
        'Label79
        '
        Me.Label79.BackColor = System.Drawing.Color.Black
        Me.Label79.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label79.Location = New System.Drawing.Point(10, 206)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(35, 15)
        Me.Label79.TabIndex = 688
        Me.Label79.Text = "11R"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label79.UseCompatibleTextRendering = True
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Black
        Me.Label78.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label78.Location = New System.Drawing.Point(10, 222)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(35, 15)
        Me.Label78.TabIndex = 689
        Me.Label78.Text = "12R"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label78.UseCompatibleTextRendering = True
        '
        'Label100
        '
        Me.Label100.BackColor = System.Drawing.Color.Black
        Me.Label100.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label100.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label100.Location = New System.Drawing.Point(57, 60)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(50, 15)
        Me.Label100.TabIndex = 691
        Me.Label100.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label100.UseCompatibleTextRendering = True
        '
        'Label99
        '
        Me.Label99.BackColor = System.Drawing.Color.Black
        Me.Label99.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label99.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label99.Location = New System.Drawing.Point(57, 76)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(50, 15)
        Me.Label99.TabIndex = 692
        Me.Label99.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label99.UseCompatibleTextRendering = True
        '
        'Label98
        '
        Me.Label98.BackColor = System.Drawing.Color.Black
        Me.Label98.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label98.Location = New System.Drawing.Point(57, 92)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(50, 15)
        Me.Label98.TabIndex = 693
        Me.Label98.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label98.UseCompatibleTextRendering = True
        '
        'Label97
        '
        Me.Label97.BackColor = System.Drawing.Color.Black
        Me.Label97.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label97.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label97.Location = New System.Drawing.Point(57, 108)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(50, 15)
        Me.Label97.TabIndex = 694
        Me.Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label97.UseCompatibleTextRendering = True
        '
        'Label96
        '
        Me.Label96.BackColor = System.Drawing.Color.Black
        Me.Label96.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label96.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label96.Location = New System.Drawing.Point(57, 124)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(50, 15)
        Me.Label96.TabIndex = 695
        Me.Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label96.UseCompatibleTextRendering = True
        '
        'Label95
        '
        Me.Label95.BackColor = System.Drawing.Color.Black
        Me.Label95.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label95.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label95.Location = New System.Drawing.Point(57, 142)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(50, 15)
        Me.Label95.TabIndex = 696
        Me.Label95.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label95.UseCompatibleTextRendering = True
        '
        'Label94
        '
        Me.Label94.BackColor = System.Drawing.Color.Black
        Me.Label94.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label94.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label94.Location = New System.Drawing.Point(57, 158)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(50, 15)
        Me.Label94.TabIndex = 697
        Me.Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label94.UseCompatibleTextRendering = True
        '
        'Label93
        '
        Me.Label93.BackColor = System.Drawing.Color.Black
        Me.Label93.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label93.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label93.Location = New System.Drawing.Point(57, 174)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(50, 15)
        Me.Label93.TabIndex = 698
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label93.UseCompatibleTextRendering = True
        '
        'Label92
        '
        Me.Label92.BackColor = System.Drawing.Color.Black
        Me.Label92.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ActiveBorder
        Me.Label92.Location = New System.Drawing.Point(57, 190)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(50, 15)
        Me.Label92.TabIndex = 699
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label92.UseCompatibleTextRendering = True
        '
        'Label91
        '
        Me.Label91.BackColor = System.Drawing.Color.Black
    End Sub

End Class
