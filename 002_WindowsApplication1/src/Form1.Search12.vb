' Builds race lists in ListBox4 from schedule lines that hold a start time, a venue and a race
' number, and records a chosen row to a CSV file. レース場別 lists every line of rtm.txt.
' Button22_Click_1 lists only races whose syoub reads "123" after disp, and saves its rows under a
' date header in s123.txx for reuse on the same day. For each race both builders first set the
' shared Fbs and Frs fields, then call the form's per-race routines, then read shared fields such
' as syoub, syoub0, ozuno1 and the result fields to format the row. Both return early when pass is
' 0, and Button45_Click reads the selected row back by fixed character offsets.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists each race in rtm.txt with its marks and its syoub0 and ozuno1 values, sorted by start
    ''' time, and shows the count in Label772.
    ''' </summary>
    Public Sub レース場別()
        Dim s As Integer
        Dim i As Integer
        Dim k As Integer
        Dim fin As Integer
        Dim j As Integer
        Dim da As String
        Dim jc As Integer
        Dim jr As Integer
        Dim bs As String
        Dim rs As String
        Dim no As Integer
        Dim rn1 As String
        Dim rn2 As String
        Dim wDate As String
        Dim r2 As String
        Dim Fn As String
        Dim FileNum As Integer
        Dim buf As String
        Dim buf3() As String
        Dim dtNow As Date
        Dim timex As String
        dtNow = DateTime.Now
        timex = dtNow.ToString("HH:mm")
        ' A pass of 0 leaves silently, before the list or the cursor is touched.
        If pass = 0 Then Exit Sub
        kenAB = "A"

        s = 0
        i = 0
        k = 0
        fin = 0

        ' From here a failing statement, such as FileOpen on a missing rtm.txt or Substring on a
        ' short line, is passed over and execution goes on with the next one.
        On Error Resume Next
        ListBox4.Items.Clear()
        atama = 1
        Cursor.Current = Cursors.WaitCursor
        Fs = 1
        ListBox4.Items.Clear()
        ReDim buf3(50)

        Dim day(500) As String
        Dim tim(500) As String
        Dim r3 As String
        r2 = ""
        r3 = ""
        rn2 = ""
        wDate = ""
        da = Format(Now, "yyMMdd")

        no = 0
        j = 0
        ' day is a fresh local array, so day(0) is Nothing, which compares as an empty string; the
        ' test is true on each call and rtm.txt is read again each time.
        If day(0) <> da Then
            k = 0
            no = 0
            j = 0
            ' File1 supplies the folder between the drive letter and the file name, including its
            ' separators.
            Fn = "c:" & File1 & "rtm.txt"
            FileNum = FreeFile()
            FileOpen(FileNum, Fn, OpenMode.Input, OpenAccess.Default, OpenShare.Default)
            ' Lines are stored from day(1) up, leaving day(0) unset, and j ends as the line count.
            Do While File.Exists(Fn) AndAlso Not EOF(FileNum)
                buf = LineInput(FileNum)
                j = j + 1
                Trace.WriteLine(buf)
                day(j) = buf
            Loop
            FileClose(FileNum)
        End If

        r2 = "固定"
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = j
        ProgressBar1.Value = 0
        ' Runs over day(1) to day(j), so every line read is listed.
        For no = 1 To j
            ' Schedule lines are read by fixed offsets: 0-4 is the start time as HH:mm, 6-7 the
            ' venue and 10-11 the race number; a line starting "10:35" gives rs "1035", the same
            ' HHmm form as bs.
            Filbc = day(no).Substring(6, 2)
            Filrs = day(no).Substring(10, 2)
            rs = day(no).Substring(0, 2) & day(no).Substring(3, 2)
            bs = timex.Substring(0, 2) & timex.Substring(3, 2)
            jr = Rsn(Val(Filbc), Val(Filrs))
            If Len(Filrs) = 1 Then Filrs = "0" & Filrs

            ' Fbs and Frs, also shown in the two labels, are set before the per-race calls below
            ' run for this race.
            Fbs = Filbc
            Frs = Filrs
            Label1271.Text = Fbs
            Label1269.Text = Frs
            クリス()
            disp()
            選手データ読む()
            ' Both sides are zero-padded HH:mm, so string order is time order: at 10:40 a 10:35
            ' race takes ozu1 and ozu33, while a race at 10:40 or later takes オッズ旧.
            If timex > day(no).Substring(0, 5) Then
                ozu1()
                ozu33()
            Else
                オッズ旧()
            End If

            ' Empty values get "0.1" so the padded columns still hold text.
            If ozuno1 = "" Then ozuno1 = "0.1"
            If syoub0 = "" Then syoub0 = "0.1"
            ' A syoub or syoub2 of "123" shows as a filled star and a syoub of "124" as an open
            ' star; a syoub2 of "124" moves the open star into syoub's column and blanks its own.
            If syoub = "123" Then syoub = " ★"
            If syoub2 = "123" Then syoub2 = " ★"

            If syoub = "124" Then syoub = " ☆"
            If syoub2 = "124" Then
                syoub = " ☆"
                syoub2 = " "
            End If

            ' The row puts the start time at 0-4, the venue at 6-7 and the race number at 10-11,
            ' as in the schedule line, and Button45_Click cuts the selected row by such offsets;
            ' PadLeft(4) only pads, so longer values widen the row.
            ListBox4.Items.Add(day(no).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & syoub & " " & syoub2 & " " & syoub0.PadLeft(4) & ozuno1.PadLeft(4))
            ' VB names are case-insensitive, so K is the local k; s is the count used below.
            K = K + 1
            s = s + 1
            ProgressBar1.Value = no
        Next
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = j
        ProgressBar1.Value = 0

        ' s grows once per schedule line, so it is zero only when no line was read, and then the
        ' placeholder row is added instead of a count.
        If s <> 0 Then
            Label772.Text = s & " 件"
        Else
            ListBox4.Items.Add("該当するレースはありません")
        End If
        ' Setting Sorted sorts the rows as strings, which with the leading HH:mm puts them in
        ' start-time order.
        ListBox4.Sorted = True
        Fs = 1
        ListBox4.Focus()

        Cursor.Current = Cursors.Default

    End Sub

    Private Sub TextBox4_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs)
        ' Pressing Enter in the text box rebuilds the list.
        If e.KeyChar = vbCr Then
            レース場別()
        End If
    End Sub

    Private Sub ProgressBar1_Click(sender As Object, e As EventArgs) Handles ProgressBar1.Click

    End Sub

    ''' <summary>
    ''' Appends one record for the selected ListBox4 row to demeC.csv, combining slices of the row
    ''' text with label texts and shared result fields.
    ''' </summary>
    Private Sub Button45_Click(sender As Object, e As EventArgs)
        '記録機能
        Dim wDate As String
        Dim FileNum As Integer
        Dim buf As String
        Dim renban2h As String
        Dim i As Integer
        Dim bc As String
        Dim rs As String
        Dim fu As String
        Dim bs As String
        Dim rn As String

        On Error Resume Next
        記録()

        wDate = dtNow.ToString("yyMMdd")
        '記録
        FileNum = FreeFile()
        buf = "c:\mkt\fil\demeC.csv"
        If System.IO.Directory.Exists(buf) Then
            FileOpen(FileNum, buf, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        Else

            ' Append mode adds to the end of the file and creates it when it is absent.
            FileOpen(FileNum, buf, OpenMode.Append, OpenAccess.Default, OpenShare.Default)

        End If
        i = ListBox4.SelectedIndex
        ' With no selection SelectedIndex is -1; the opened file is closed and nothing is written.
        If i < 0 Then FileClose(FileNum) : Exit Sub
        ' The offsets follow the row layout: 0-4 is the start time and 10-11 the race number,
        ' while the slices at 5, 9, 13 and 17 take whatever stands there, the last two depending
        ' on the length of the nitx text that begins at offset 12.
        bc = ListBox4.Items(i).ToString.Substring(0, 5)
        rs = ListBox4.Items(i).ToString.Substring(5, 4)
        bs = ListBox4.Items(i).ToString.Substring(9, 2)
        rn = ListBox4.Items(i).ToString.Substring(10, 2)
        fu = ListBox4.Items(i).ToString.Substring(13, 3)
        renban2h = ListBox4.Items(i).ToString.Substring(17, 3)
        ' Write quotes each value and separates values with commas, so the 17 calls plus the
        ' closing WriteLine make one line of 18 fields, the last an empty string.
        Write(FileNum, wDate)
        Write(FileNum, bc)
        Write(FileNum, rs)
        Write(FileNum, bs)
        Write(FileNum, rn)
        Write(FileNum, fu)
        Write(FileNum, renban2h)
        Write(FileNum, Label22.Text)
        Write(FileNum, " " & renban2)
        Write(FileNum, ren2h)
        Write(FileNum, renban2n)
        Write(FileNum, " " & renban3)
        Write(FileNum, renban3h)
        Write(FileNum, renban3n)
        Write(FileNum, Label953.Text)
        Write(FileNum, syoub0)
        Write(FileNum, Label945.Text)
        WriteLine(FileNum, "")
        FileClose(FileNum)

        MsgBox("記録しました")


    End Sub

    Private Sub Button46_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub Button47_Click(sender As Object, e As EventArgs)
        ' The shared fileAB is set before csv読む runs, here to "A"; Button48_Click does the same
        ' with "B".
        fileAB = "A"
        csv読む()
    End Sub

    Private Sub Button48_Click(sender As Object, e As EventArgs)
        fileAB = "B"
        csv読む()
    End Sub

    Private Sub Button49_Click(sender As Object, e As EventArgs)

    End Sub
    ''' <summary>
    ''' Lists races whose syoub equals "123", adds results and payout totals for races already
    ''' started, and saves the rows to s123.txx.
    ''' </summary>
    Private Sub Button22_Click_1(sender As Object, e As EventArgs) Handles Button22.Click
        '次の勝負

        Dim r2 As String
        Dim Fn As String
        Dim mese As String
        Dim tkb As String
        Dim FileNum As Integer
        Dim buf As String
        Dim i As Integer
        Dim j As Integer
        Dim al As String
        Dim dd As Integer
        Dim tot As Integer
        Dim k As Integer
        Dim aan As String
        Dim dc As String
        Dim bc As String
        Dim rs As String
        Dim anc As String
        Dim che As Integer
        Dim syo2 As Integer
        Dim wack As Integer
        Dim test As String
        Dim ka As String
        Dim hon1 As Integer
        Dim hon2 As Integer
        Dim hon3 As Integer
        Dim hons As Integer
        Dim sou As Integer
        Dim hontyou1 As Integer
        Dim hontyou2 As Integer
        Dim hontyou3 As Integer
        Dim fso As Microsoft.VisualBasic.FileIO.FileSystem
        Dim fin As Integer
        Dim tc As String
        Dim dcb As String
        Dim wDate As String
        Dim row3() As String
        Dim dtNow As Date
        Dim dtNow0 As Date
        Dim timex As String
        Dim bs As String
        Dim rn As String
        Dim fileAB As String
        Dim A As Integer
        Dim nb As Integer
        Dim nr As String
        Dim rsnNum As Integer
        Dim ncnt As Integer
        Dim sump As Integer
        Dim sump1 As Integer
        Dim sump2 As Integer
        Dim sump3 As Integer
        Dim sump4 As Integer
        Dim sumz As Integer
        Dim sumz1 As Integer
        Dim sumz2 As Integer
        Dim sumz3 As Integer
        Dim sumz4 As Integer


        Dim tan As String
        Dim TanAr As String
        Dim day(500) As String
        Dim tim(500) As String
        Dim link0_1 As String
        Dim link0 As String
        Dim link1 As String
        Dim link2 As String
        Dim fshozu As Integer
        Dim bef As String
        bef = ""
        link2 = ""
        link1 = ""
        link0 = ""


        Button22.BackColor = Color.Orange
        Button3.BackColor = Color.Gray

        ' Unlike レース場別, an expired pass shows a message before leaving.
        If pass = 0 Then MsgBox("期限が切れました") : Exit Sub

        On Error Resume Next
        ' Timer1 is stopped for the build and is restarted only at the end, and not when zen is 1.
        Timer1.Stop()
        ListBox4.Items.Clear()
        Cursor.Current = Cursors.WaitCursor
        Fs = 1
        hon1 = "" : hon2 = "" : hon3 = "" : hons = ""
        ListBox4.Items.Clear()
        kenAB = "z123-"
        ReDim row3(50)
        dtNow = DateTime.Now
        timex = dtNow.ToString("HH:mm")
        '最新かどうか

        wDate = Format(Now, "yyMMdd")

        ' The cache holds a date on its first line and the previous run's rows after it; they are
        ' read from day(0) on, so A ends as the line count and day(0) holds the date.
        If File.Exists("c:" & File1 & "s123.txx") = True Then

            fshozu = 0
            A = 0
            nb = 0

            Fn = "c:" & File1 & "s123.txx"
            FileNum = FreeFile()
            FileOpen(FileNum, Fn, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

            Do While Not EOF(FileNum)
                buf = LineInput(FileNum)
                Trace.WriteLine(buf)
                day(A) = buf
                A = A + 1
            Loop
            FileClose(FileNum)
            i = FreeFile()
        End If


        ' Today's cache skips this block. A missing or older cache reloads the schedule from
        ' rtm.txt into day(1) onward, with A one past the line count, as the cache leaves it for
        ' the loop below, which stops at A - 1.
        If day(0) <> wDate Then
            wack = 0
            fshozu = 0
            A = 0
            Fn = "c:" & File1 & "rtm.txt"

            FileNum = FreeFile()
            FileOpen(FileNum, Fn, OpenMode.Input, OpenAccess.Default, OpenShare.Default)

            Do While File.Exists(Fn) AndAlso Not EOF(FileNum)
                buf = LineInput(FileNum)
                A = A + 1
                Trace.WriteLine(buf)
                day(A) = buf
            Loop
            FileClose(FileNum)
            i = FreeFile()
            nb = 1
            A = A + 1
        End If

        r2 = "固定"
        tkb = ""
        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = A
        ProgressBar1.Value = 0
        k = 0
        che = 0
        ' Cached rows keep the time, venue and race number at the same offsets as rtm.txt lines,
        ' so both sources parse alike; on a cached day only the rows that matched last time are
        ' checked again.
        For j = 1 To A - 1
            ' kensaku is 2 while this race's calls run and is reset to 0 after its row is built.
            kensaku = 2
            Filbc = day(j).Substring(6, 2)
            Filrs = day(j).Substring(10, 2)
            rs = day(j).Substring(0, 2) & day(j).Substring(3, 2)
            bs = timex.Substring(0, 2) & timex.Substring(3, 2)
            rsnNum = Rsn(Val(Filbc), Val(Filrs))
            If Len(Filrs) = 1 Then Filrs = "0" & Filrs

            Fbs = Filbc
            Frs = Filrs
            Label1271.Text = Fbs
            Label1269.Text = Frs

            ' These are shared fields, so they are cleared for each race to keep the previous
            ' race's results out of this row.
            hato2 = ""
            ninki2 = ""
            renban2 = ""
            renban3 = ""
            atari = 0
            atari2 = 0
            ren2h = ""
            ren2n = ""
            ren3h = ""
            ren3n = ""
            haito3 = ""
            syoub2 = ""
            syoub2 = ""
            クリス()
            disp()
            tkb = "123"
            kenAB = "C"
            ' Only races whose syoub equals "123" after disp go on; others just advance the
            ' progress bar.
            If syoub = tkb Then
                ' ozu3 is called after 08:00, and only when CheckBox1 is checked and zen is 0.
                If timex > "08:00" Then
                    If CheckBox1.Checked = True Then
                        If zen = 0 Then ozu3()
                    End If
                End If
                選手データ読む()
                aan = ""
                ' Val turns non-numeric label text into 0, so only a value of 50 or more adds the
                ' star.
                If Val(Label387.Text) >= 50 Then aan = "★"

                単コピー()
                色カラー()
                If ozuno1 = "" Then ozuno1 = "1.1"
                If syoub0 = "" Then syoub0 = "1.1"
                If syoub0 <= 5 Then
                End If
                ' The second test runs after the first and overrides it: syoub "123" with syoub2
                ' "24" ends as "***".
                If syoub.IndexOf("1") >= 0 And syoub.IndexOf("2") >= 0 Then ozuno1 = "*--"
                If syoub2.IndexOf("2") >= 0 And syoub.IndexOf("2") >= 0 Then ozuno1 = "***"
                dc = "－"
                anc = ""
                ninki2 = ""
                hato3 = ""
                renban3 = ""

                ' bs and rs are both HHmm, so at 10:40 a 10:35 race counts as started; its result
                ' is read when zen is 0, and atari and atari2 set the two marks.
                If bs > rs Then
                    If zen = 0 Then レース結果w()
                    If atari = 1 Then
                        dc = "的"
                    Else
                        dc = "－"
                    End If
                    If atari2 = 1 Then
                        anc = "的"
                    Else
                        anc = "－"
                    End If
                    dd = dd + 1
                End If

                kensaku = 0
                ' A two-character renban2 is shown as 中止, with only the time, venue, race number
                ' and mark.
                If Len(renban2) = 2 Then
                    renban2 = "中止"
                    MsgBox(Len(renban2))

                    ListBox4.Items.Add(day(j).Substring(0, 5) & " " & Filbc & "# " & Filrs & "　 " & dc & renban2)
                Else
                    ' CheckBox1 chooses between the long row with marks, odds, both results and
                    ' Label936, and the short row with the results only.
                    If CheckBox1.Checked = True Then
                        ListBox4.Items.Add(day(j).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & aan & syoub & " " & syoub2 & " " & syoub0.PadLeft(4) & ozuno1.PadLeft(4) & "'" & renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & "'" & renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3) & "  " & Label936.Text)
                    Else
                        ListBox4.Items.Add(day(j).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & aan & renban2.PadLeft(7) & renban3.PadLeft(8))
                    End If
                    ' ren2n is a string, read through Val, so an empty one (no result yet) counts as
                    ' 0. Only popularity 1 to 3 adds to the payout sums.
                    If Val(ren2n) <= 3 And Val(ren2n) >= 1 Then
                        ' ka is ren2h without its last character, so "1230x" gives "1230", and Val
                        ' reads its leading number.
                        test = Len(ren2h)
                        ka = ren2h.Substring(0, test - 1)
                        sump = sump + Val(ka)
                        Label907.Text = sump

                        ' Comparing a String with an Integer converts ren2n to a number, so "1"
                        ' matches 1; each payout goes to one of the three popularity buckets.
                        If ren2n = 1 Then
                            sump1 = sump1 + Val(ka)
                        End If
                        If ren2n = 2 Then
                            sump2 = sump2 + Val(ka)
                        End If
                        If ren2n = 3 Then
                            sump3 = sump3 + Val(ka)
                        End If

                        ' The three-place payout in ren3h is summed the same way but bucketed by
                        ' ren2n, the two-place popularity.
                        test = Len(ren3h)
                        ka = ren3h.Substring(0, test - 1)
                        sumz = sumz + Val(ka)


                        If ren2n = 1 Then
                            sumz1 = sumz1 + Val(ka)
                        End If
                        If ren2n = 2 Then
                            sumz2 = sumz2 + Val(ka)
                        End If
                        If ren2n = 3 Then
                            sumz3 = sumz3 + Val(ka)
                        End If



                    End If

                End If
                '----------条件に合ったレースの個数

                che = 1
                ' k counts each matching race, cancelled ones included; hon1 to hon3 count
                ' popularity 1 to 3 and hons 4 or more, while an empty ren2n reads as 0 and lands
                ' in none of them.
                k = k + 1
                If Val(ren2n) = 1 Then
                    hon1 = hon1 + 1
                End If

                If Val(ren2n) = 2 Then
                    hon2 = hon2 + 1
                End If

                If Val(ren2n) = 3 Then
                    hon3 = hon3 + 1
                End If
                If Val(ren2n) >= 4 Then
                    hons = hons + 1
                End If
            End If

            ProgressBar1.Value = j
        Next

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = A
        ProgressBar1.Value = 0

        ' k becomes Label71's count; with no match the placeholder row is listed.
        If k <> 0 Then
            Label71.Text = k & " 件"
        Else
            ListBox4.Items.Add("該当するレースはありません")
        End If
        ListBox4.Sorted = True
        Fs = 1
        ListBox4.Focus()
        ' The sorted rows are saved under today's date, which lets the next run on the same day
        ' read them back as the cache above.
        Fn = "c:" & File1 & "s123.txx"
        i = FreeFile()
        FileOpen(i, Fn, OpenMode.Output, OpenAccess.Default, OpenShare.Default)
        PrintLine(i, wDate)
        For nb = 0 To ListBox4.Items.Count - 1
            PrintLine(i, ListBox4.Items(nb))
        Next
        FileClose(i)
        Cursor.Current = Cursors.Default
        クリス()
        kensaku = 0
        ' When zen is 1 the method leaves here and Timer1 stays stopped.
        If zen = 1 Then Exit Sub
        Timer1.Start()


    End Sub

End Class
