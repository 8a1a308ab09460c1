' Handles the form's button, label and list events that switch panels, set shared fields such as
' Fbs, Frs, ozgurafu and kenAB before calling the form's display routines, export ListBox3 to a
' CSV file and open a stadium page in WebBrowser1. Choosing a file in ListBox8 reads eight-field
' CSV records into the shared sd array. It counts records for each third-field value 1 to 12 into
' the lc, latr and lp label arrays and works out the share of top-three records in each jocyu
' value band. yomu then loads the matching .txt file into ListBox9. Label188_Click fills ListBox8
' from the .csv files in c:\mkt\fil\sk, so it must run before any ListBox8 selection. Two handlers
' return at once while pass is 0.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Nothing happens while pass is 0; otherwise kenAB is assigned before 固定 is called, so the
        ' field already holds its new value during that call.
        If pass = 0 Then Exit Sub
        kenAB = "固定"
        固定()
    End Sub

    ''' <summary>
    ''' Buttons 6, 4, 7 and 8 follow one pattern: they set ozgurafu to 0, 1, 2 and 3 and then call
    ''' ozu, so the field is set before ozu runs.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ozgurafu = 0
        ozu()

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ozgurafu = 2
        ozu()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ozgurafu = 3
        ozu()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ozgurafu = 1
        ozu()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        ' With On Error Resume Next, a failed open or write does not stop the loop, but the error
        ' is reported below in place of the success message.
        On Error Resume Next
        Dim a, b, c As String
        Dim fileNo, h As Integer
        c = ""
        a = ""
        b = ""

        Dim d As New DateTime
        d = DateTime.Now
        Dim smx As String
        Dim ss As String
        Dim ee As Integer
        Dim ww As Integer
        smx = Nothing
        smx = d.ToString("yyMMdd")
        ' The file name is fixed, and OpenMode.Output creates or truncates the file, so each
        ' export replaces the previous one in C:\表示; if that folder is missing, the open fails.
        a = "きょうてい.csv"
        fileNo = FreeFile()
        FileOpen(fileNo, "C:\表示\" & a, OpenMode.Output)

        ' Write puts the item text in quotes and WriteLine ends the record, so each ListBox3 entry
        ' becomes one line of the file, in list order.
        For gg As Integer = 0 To ListBox3.Items.Count - 1
            ss = Len(ListBox3.Items(gg).ToString)
            ww = ss.IndexOf("円")
            ee = Len(ListBox3.Items(gg).ToString)
            Write(fileNo, ListBox3.Items(gg).ToString)
            WriteLine(fileNo, "")
        Next
        FileClose(fileNo)


        If Err.Number <> 0 Then
            MsgBox(Err.Description)
            Exit Sub
        End If
        MsgBox("データ記録しました!")


    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Form3.Show()
    End Sub

    Private Sub Panel22_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel22.Paint

    End Sub

    ''' <summary>
    ''' Sets the course code Fbs to "11" and Frs to 6 before ozu3 runs.
    ''' </summary>
    Private Sub Button35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button35.Click
        Fbs = "11"
        Frs = 6
        ozu3()
    End Sub

    ''' <summary>
    ''' Runs ozutan, ozu3f, ozu and ozu3 in this fixed order on each click.
    ''' </summary>
    Private Sub ListBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.Click

        ozutan()
        ozu3f()
        ozu()
        ozu3()

    End Sub

    Private Sub ListBox7_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox7.SelectedIndexChanged

    End Sub

    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        色カラー()
    End Sub

    ''' <summary>
    ''' Process.Start opens the address in the system's default browser, and the wait cursor covers
    ''' the delay of launching it.
    ''' </summary>
    Private Sub Label437_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Cursor.Current = Cursors.WaitCursor
        System.Diagnostics.Process.Start("http://homepage.example/")
    End Sub

    Private Sub Label438_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Cursor.Current = Cursors.WaitCursor
        System.Diagnostics.Process.Start("https://www.vector.co.jp/soft/winnt/amuse/se516040.html")
    End Sub

    ''' <summary>
    ''' Fbs takes the code shown in Label1271, and ListBox2 is emptied and ryomu set to 1 before レース
    ''' runs, so that call starts from an empty list.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click

        Fbs = Label1271.Text
        ListBox2.Items.Clear()
        ryomu = 1
        レース()

    End Sub

    ''' <summary>
    ''' The two labels and the Fbs/Frs fields get the same values, so the code shown on screen
    ''' matches the fields when レース結果w runs.
    ''' </summary>
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Label1271.Text = "23"
        Label1269.Text = "04"
        Fbs = "23"
        Frs = "04"
        レース結果w()
    End Sub

    ''' <summary>
    ''' End stops the process at once after 削除 and 終了 have run, and no form closing events are
    ''' raised.
    ''' </summary>
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        削除()
        終了()
        End
    End Sub

    ''' <summary>
    ''' Reads the CSV file chosen in ListBox8, eight fields per record, into the shared sd array and
    ''' parallel local arrays. For each third-field value 1 to 12 it then counts the records with a
    ''' nonzero rank and, of those, the ones ranked 4 or better.
    ''' </summary>
    Private Sub ListBox8_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim myear(1610) As String
        Dim race_time(1610) As String
        Dim myear1(1610) As String
        Dim race_time1(1610) As String
        Dim prob(1610) As Integer
        Dim race_jyu1(1610) As Integer
        Dim race_jyu2(1610) As Integer
        Dim race_jyu3(1610) As Integer
        Dim ss As String
        Dim ss2 As String
        Dim f As Integer
        Dim kuryk As String
        f = FreeFile()
        Dim arr(1500) As String
        Dim arr2(1500) As String
        Dim arr3(1500) As String
        Dim lu1(1500) As String
        Dim da1(1500) As String
        Dim rank(1500) As String
        Dim jocyu(1500) As String
        Dim taim(1500) As String
        kuryk = "C:\mkt\fil\sk\" & ListBox8.Text
        Dim rank1(12) As Integer
        Dim rank_suu(12) As Integer
        FileOpen(f, kuryk, OpenMode.Input)
        Dim tohyousu As Integer
        Do Until EOF(f)

            ' sd grows by one element on each pass with ReDim Preserve, so after the loop it holds
            ' exactly the tohyousu records of this file.
            ReDim Preserve sd(tohyousu)
            Input(f, sd(tohyousu).a1)
            Input(f, sd(tohyousu).a2)
            Input(f, sd(tohyousu).a3)
            Input(f, sd(tohyousu).a4)
            Input(f, sd(tohyousu).a5)
            Input(f, sd(tohyousu).a6)
            Input(f, sd(tohyousu).a7)
            Input(f, sd(tohyousu).a8)
            arr(tohyousu) = sd(tohyousu).a1
            arr2(tohyousu) = sd(tohyousu).a2
            arr3(tohyousu) = sd(tohyousu).a3
            lu1(tohyousu) = sd(tohyousu).a4
            da1(tohyousu) = sd(tohyousu).a5
            taim(tohyousu) = sd(tohyousu).a6
            rank(tohyousu) = sd(tohyousu).a7
            jocyu(tohyousu) = sd(tohyousu).a8
            tohyousu = tohyousu + 1
        Loop
        FileClose(f)

        '===============================
        '連続データ作成分
        '===============================
        Dim maisuu As Integer

        ' Val turns the text fields into numbers, so a rank of 0, or text that does not start with
        ' a number, reads as 0 and is left out of both tallies.
        For maisuu = 1 To tohyousu
            If Val(arr3(maisuu)) = 1 And (Val(rank(maisuu)) <> 0) Then


                rank_suu(1) = rank_suu(1) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(1) = rank1(1) + 1
                End If
            End If

            If Val(arr3(maisuu)) = 2 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(2) = rank_suu(2) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(2) = rank1(2) + 1

                End If
            End If
            If Val(arr3(maisuu)) = 3 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(3) = rank_suu(3) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(3) = rank1(3) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 4 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(4) = rank_suu(4) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(4) = rank1(4) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 5 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(5) = rank_suu(5) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(5) = rank1(5) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 6 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(6) = rank_suu(6) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(6) = rank1(6) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 7 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(7) = rank_suu(7) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(7) = rank1(7) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 8 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(8) = rank_suu(8) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(8) = rank1(8) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 9 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(9) = rank_suu(9) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(9) = rank1(9) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 10 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(10) = rank_suu(10) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(10) = rank1(10) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 11 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(11) = rank_suu(11) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(11) = rank1(11) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 12 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(12) = rank_suu(12) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(12) = rank1(12) + 1
                End If


            End If
        Next

        For maisuu = 1 To 12
            lc(maisuu).Text = rank_suu(maisuu)
            latr(maisuu).Text = rank1(maisuu)
            ' Int truncates the percentage, and Math.Max keeps a zero count from dividing by zero.
            ' Example: 3 of 8 counted records ranked 4 or better gives Int(37.5) = 37.
            lp(maisuu).Text = Int(rank1(maisuu) / Math.Max(rank_suu(maisuu), 1) * 100)
        Next


    End Sub


    Private Sub Label87_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    ''' <summary>
    ''' Handles the ListBox8 selection: it tallies the chosen file as the method above does, then
    ''' computes the top-three share for each jocyu band, then calls yomu for the same selection.
    ''' </summary>
    Private Sub ListBox8_SelectedIndexChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox8.SelectedIndexChanged

        ' With this handler, a failing statement is skipped and the method carries on. An error
        ' raised inside yomu also returns here and resumes at the line after that call.
        On Error Resume Next
        Dim myear(1610) As String
        Dim race_time(1610) As String
        Dim myear1(1610) As String
        Dim race_time1(1610) As String
        Dim prob(1610) As Integer
        Dim race_jyu1(1610) As Integer
        Dim race_jyu2(1610) As Integer
        Dim race_jyu3(1610) As Integer


        Dim n1, n2, n3, n4 As Integer
        Dim ss As String
        Dim f As Integer
        Dim kuryk As String
        f = FreeFile()
        Dim arr(1500) As String
        Dim arr2(1500) As String
        Dim arr3(1500) As String
        Dim lu1(1500) As String
        Dim da1(1500) As String
        Dim rank(1500) As String
        Dim jocyu(1500) As String
        Dim taim(1500) As String
        kuryk = "C:\mkt\fil\sk\" & ListBox8.Text
        Dim rank1(12) As Integer
        Dim rank_suu(12) As Integer
        Dim xxx As Integer
        Dim dd(200) As String
        Dim ff(200) As String
        Dim tohyousu2 As Integer
        ' An empty selection returns before any file is opened.
        If ListBox8.Text = "" Then Exit Sub


        FileOpen(f, kuryk, OpenMode.Input)
        Dim tohyousu As Integer

        Do Until EOF(f)


            ' sd is shared by the whole form. When the file holds at least one record, sd is
            ' resized to exactly those records, and anything an earlier selection left beyond them
            ' is dropped.
            ReDim Preserve sd(tohyousu)
            Input(f, sd(tohyousu).a1)
            Input(f, sd(tohyousu).a2)
            Input(f, sd(tohyousu).a3)
            Input(f, sd(tohyousu).a4)
            Input(f, sd(tohyousu).a5)
            Input(f, sd(tohyousu).a6)
            Input(f, sd(tohyousu).a7)
            Input(f, sd(tohyousu).a8)
            arr(tohyousu) = sd(tohyousu).a1
            arr2(tohyousu) = sd(tohyousu).a2
            arr3(tohyousu) = sd(tohyousu).a3
            lu1(tohyousu) = sd(tohyousu).a4
            da1(tohyousu) = sd(tohyousu).a5
            taim(tohyousu) = sd(tohyousu).a6
            rank(tohyousu) = sd(tohyousu).a7
            jocyu(tohyousu) = sd(tohyousu).a8

            tohyousu = tohyousu + 1

        Loop
        FileClose(f)



        '===============================
        '連続データ作成分
        '===============================
        Dim maisuu As Integer

        ' Counting starts at index 0, the first record read. Index tohyousu is past the last
        ' record read and holds an empty string, which Val reads as 0, so the rank test drops it.
        For maisuu = 0 To tohyousu
            If Val(arr3(maisuu)) = 1 And (Val(rank(maisuu)) <> 0) Then


                rank_suu(1) = rank_suu(1) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(1) = rank1(1) + 1
                End If
            End If

            If Val(arr3(maisuu)) = 2 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(2) = rank_suu(2) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(2) = rank1(2) + 1

                End If
            End If
            If Val(arr3(maisuu)) = 3 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(3) = rank_suu(3) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(3) = rank1(3) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 4 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(4) = rank_suu(4) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(4) = rank1(4) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 5 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(5) = rank_suu(5) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(5) = rank1(5) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 6 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(6) = rank_suu(6) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(6) = rank1(6) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 7 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(7) = rank_suu(7) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(7) = rank1(7) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 8 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(8) = rank_suu(8) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(8) = rank1(8) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 9 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(9) = rank_suu(9) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(9) = rank1(9) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 10 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(10) = rank_suu(10) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(10) = rank1(10) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 11 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(11) = rank_suu(11) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(11) = rank1(11) + 1
                End If


            End If
            If Val(arr3(maisuu)) = 12 And (Val(rank(maisuu)) <> 0) Then

                rank_suu(12) = rank_suu(12) + 1

                If Val(rank(maisuu)) <= 4 Then

                    rank1(12) = rank1(12) + 1
                End If


            End If
        Next

        ' lp is preset to 0, and the jump to label 99 skips the division when a count is 0, so an
        ' empty value shows 0. Example: 5 counted with 2 ranked 4 or better gives Int(40) = 40.
        For xxx = 1 To 12
            lp(xxx).Text = 0
            lc(xxx).Text = rank_suu(xxx)
            latr(xxx).Text = rank1(xxx)
            If rank_suu(xxx) = 0 Then GoTo 99
            lp(xxx).Text = Int(rank1(xxx) / rank_suu(xxx) * 100)
99:
        Next
        '===============================
        '競走別的中率　
        '===============================
        For maisuu = 0 To tohyousu
            ' Only ranks 1 to 3 count here, while the tallies above also take 4. Each such record
            ' goes into exactly one jocyu band: below 1000, from 1000 up to 1500, from 1500 up to
            ' 2000, or 2000 and above.
            If (Val(rank(maisuu)) <> 0) Then
                If Val(rank(maisuu)) < 4 Then
                    tohyousu2 = tohyousu2 + 1


                    If Val(jocyu(maisuu)) < 1000 Then n1 = n1 + 1
                    If Val(jocyu(maisuu)) >= 1000 And Val(jocyu(maisuu)) < 1500 Then n2 = n2 + 1
                    If Val(jocyu(maisuu)) >= 1500 And Val(jocyu(maisuu)) < 2000 Then n3 = n3 + 1
                    If Val(jocyu(maisuu)) >= 2000 Then n4 = n4 + 1


                End If
            End If

        Next
        ' Each label shows its band's share of the top-three records, truncated.
        ' Math.Max(tohyousu2, 1) makes all four show 0% when no record qualifies. Example: 10
        ' qualifying records with 4 below 1000 gives 40%.
        Label469.Text = Int(n1 / Math.Max(tohyousu2, 1) * 100) & "%"
        Label468.Text = Int(n2 / Math.Max(tohyousu2, 1) * 100) & "%"
        Label467.Text = Int(n3 / Math.Max(tohyousu2, 1) * 100) & "%"
        Label466.Text = Int(n4 / Math.Max(tohyousu2, 1) * 100) & "%"
        ' yomu also reads ListBox8.Text, so it works on the same selection after the tallies are
        ' shown.
        yomu()

    End Sub
    ''' <summary>
    ''' Loads the .txt file named by the first four characters of the ListBox8 selection, from the
    ''' sk folder under File1 on drive C. It adds one ListBox9 entry per line in file order and
    ''' titles Label500 with the same four characters.
    ''' </summary>
    Sub yomu()
        Dim aa As Integer
        Dim giv_tick As String = DateTime.Now.ToString("yyMM")
        Dim tsu As String
        Dim mytitle2 As String
        Dim m_ts As String
        Dim mytitle As String
        Dim f As Integer
        Dim ans As String
        Dim f2 As String

        f2 = DateTime.Now.ToString("yyMMdd")
        m_ts = WeekdayName(Weekday(Now, FirstDayOfWeek.Sunday), , FirstDayOfWeek.Sunday)
        ans = ""
        ListBox9.Items.Clear()
        ' Substring(0, 4) needs a selection of at least four characters. A shorter one raises an
        ' error here, and ListBox9 stays empty because it was cleared just before.
        mytitle = ListBox8.Text.Substring(0, 4) & ".txt"
        f = FreeFile()
        Label500.Text = ListBox8.Text.Substring(0, 4) & "の的中率"

        ' File1 supplies the part of the path between the drive and sk\, so it needs its own
        ' leading and trailing backslashes for the path to form.
        ans = "c:" & File1 & "sk\" & mytitle
        ' Lines are stored from index 1, and dd grows when the file has more than 31 lines.
        Dim dd(31) As String

        Dim xx2 As Integer
        xx2 = 0

        '-------------------------------------
        ' データー読み込み　（出来ている予想を基に表示する）
        '---------------------'-------------------------------------

        Dim str As String

        FileOpen(f, ans, OpenMode.Input)
        Do Until EOF(f)

            str = LineInput(f)
            ' Each line read is also sent to the trace listeners.
            Trace.WriteLine(str)
            ' aa counts the lines read, so after the loop dd(1) to dd(aa) hold them. An empty file
            ' leaves aa at 0, and nothing is added to ListBox9.
            aa = aa + 1
            If aa > UBound(dd) Then ReDim Preserve dd(aa)
            dd(aa) = str

        Loop

        FileClose(f)

        For abt As Integer = 1 To aa

            ListBox9.Items.Add(dd(abt))
        Next

    End Sub

    Private Sub Button23_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Panel6.Visible = False
    End Sub

    Private Sub Button24_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Panel9.Visible = False
    End Sub

    Private Sub Label477_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        yosoku()
    End Sub

    ''' <summary>
    ''' Shows Panel6 at 850 by 262 with the other panels hidden, then lists the .csv files in
    ''' c:\mkt\fil\sk in ListBox8, in the order Dir returns them.
    ''' </summary>
    Private Sub Label188_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel11.Visible = False
        On Error Resume Next
        Panel23.Visible = False
        Panel6.Width = 850
        Panel6.Height = 262
        Panel6.Visible = True
        Panel22.Visible = False
        Panel7.Visible = False
        Panel9.Visible = False
        Panel13.Visible = False
        Panel21.Visible = False
        ' listbox8にCSVファイルの読み込み  

        On Error Resume Next
        Dim tsv2 As String = 0
        Dim arr(400) As String
        Dim nn As Integer

        Dim sf As String
        ' Dir with a pattern returns the first match, and Dir() with no argument returns the next
        ' one, until it returns an empty string. Names are stored from arr(1), which matches the
        ' 1-based fill loop below.
        sf = Dir("c:\mkt\fil\sk\*.csv")
        Do Until sf = ""
            tsv2 = tsv2 + 1
            arr(tsv2) = sf
            sf = Dir()
        Loop


        ListBox8.Items.Clear()
        For nn = 1 To tsv2
            ListBox8.Items.Add(arr(nn))
        Next

    End Sub

    Private Sub Label713_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows only Panel22, placed at the left edge and 460 pixels down, then calls 固定.
    ''' </summary>
    Private Sub Label373_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Panel11.Visible = False
        Panel23.Visible = False
        Panel22.Visible = True
        Panel6.Visible = False
        Panel7.Visible = False
        Panel9.Visible = False
        Panel21.Visible = False
        Panel13.Visible = False
        Panel22.Left = 0
        Panel22.Top = 460
        固定()
    End Sub

    Private Sub Label437_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Nothing happens while pass is 0. The panels are hidden before the Fbs check, so a
        ' missing course code leaves all of them hidden after the message.
        If pass = 0 Then Exit Sub
        Panel11.Visible = False
        Panel22.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False
        Panel9.Visible = False
        Panel21.Visible = False
        Panel23.Visible = False

        Panel13.Left = 0
        Panel13.Top = 31
        Panel13.Height = 390
        If Fbs = "" Then
            Beep()
            MsgBox("レース場を選択してください")
            Exit Sub
        End If

        Panel13.Visible = True
        ' ScriptErrorsSuppressed keeps script errors on the page from opening dialogs during the
        ' load.
        WebBrowser1.ScriptErrorsSuppressed = True

        Label1197.Text = Fbs & "#"

        ' The stadium page address carries Fbs as its jcd query value.
        WebBrowser1.Url = New System.Uri("http://boatrace.jp/owpc/pc/data/stadium?jcd=" & Fbs)

        ' Navigation runs asynchronously. DoEvents keeps messages flowing so the page can load
        ' while the loop waits for ReadyState Complete with IsBusy false, so データ2 runs only after
        ' the document has loaded.
        While True
            Application.DoEvents()
            If WebBrowser1.ReadyState = WebBrowserReadyState.Complete And Not WebBrowser1.IsBusy Then
                Exit While
            End If
        End While

        データ2()
    End Sub
End Class
