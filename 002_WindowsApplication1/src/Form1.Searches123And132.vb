' Two click handlers each build a filtered, time-sorted race list in ListBox4 and cache it for the
' day. Each one stops Timer1 and loads lines from a date-stamped cache file if that file's first
' line equals today's yyMMdd; otherwise it loads them from rtm.txt. It reads fixed character
' positions of each line into the shared fields Filbc, Filrs, Fbs and Frs. For each line it resets
' the shared result fields, runs the form's helper routines, keeps only rows whose syoub matches
' the handler's pattern, and adds a formatted row. The list is then sorted, written back to the
' cache under today's stamp, and Timer1 is restarted, so a second click on the same day re-parses
' the cached rows instead of rtm.txt.
Option Strict Off
Imports System.Data.OleDb
Imports System.IO
Imports System.Threading

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists races whose syoub begins with "12", using ss-.txx as the day's cache. When pass is 0
    ''' it shows the expiry message and returns before the timer, list or cursor are touched.
    ''' </summary>
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If pass = 0 Then
            MsgBox("期限が切れました")
            Exit Sub
        End If

        ' From here on, a statement that raises an error is skipped and execution continues with
        ' the next one, so a short line or a missing file does not end the handler.
        On Error Resume Next
        Timer1.Stop()
        ListBox4.Items.Clear()
        Cursor.Current = Cursors.WaitCursor

        Fs = 1
        ':::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::
        Dim i As String
        Dim inx As Integer
        Dim gyo As Integer
        Dim cnt As Integer
        Dim ffg As Integer
        Dim str1 As String
        Dim str2 As String
        Dim str3 As String
        Dim f As Integer
        Dim sr As Integer
        Dim Tan1 As Integer
        Dim Tan2 As Integer
        Dim Tan3 As Integer
        Dim Tan4 As Integer
        Dim Tan5 As Integer
        Dim Tan6 As Integer
        Dim Tan7 As Integer
        Dim Tan8 As Integer
        Dim fff1 As String
        Dim fff2 As String
        Dim fff0 As String
        Dim ShortFileName3 As String
        Dim lin1 As String
        Dim lin2 As String
        Dim Int130 As Integer = ("")
        Dim Int230 As Integer = ("")
        Dim Int330 As Integer = ("")
        Dim Int430 As Integer = ("")

        ListBox4.Items.Clear()
        Dim G As Integer
        Dim A1() As String

        Dim CNYU1() As String

        Dim RSDATA() As String

        Dim ii As Integer
        Dim ff1 As String
        Dim ff2 As String
        Dim ff0 As String
        Dim fff As Integer
        Dim ggg1 As Integer

        Dim dtp As Date
        dtp = DateTime.Now
        Dim tm2 As String
        ' Current time as zero-padded HH:mm. It is compared as text below, which matches time
        ' order only because both sides are zero-padded.
        tm2 = dtp.ToString("HH:mm")

        ReDim A1(50)

        Dim tx1 As String

        Dim fs2 As Integer

        ' CNYU1 holds the loaded lines at indices 0 to 500, so at most 501 lines fit, including
        ' the date line of a cache file.
        ReDim CNYU1(500)
        ReDim RSDATA(500)
        ff1 = ""
        ff2 = ""
        ff0 = ""

        fff2 = ""
        i = ""
        i = "12"
        ' kenAB is a shared field. It is set here before any helper runs and also forms the cache
        ' file name ss-.txx.
        kenAB = "ss-"
        tx1 = Format(Now, "yyMMdd")
        If System.IO.File.Exists("c:" & File1 & kenAB & ".txx") = True Then

            ii = 0
            cnt = 0
            fff = 0
            ShortFileName3 = "c:" & File1 & kenAB & ".txx"
            fs2 = FreeFile()
            FileOpen(fs2, ShortFileName3, OpenMode.Input)

            '1行づつ読み込む
            Do Until EOF(fs2)
                '一行読み込む
                lin1 = LineInput(fs2)
                Trace.WriteLine(lin1)
                ' Cache lines are stored from index 0, so the date stamp sits in CNYU1(0) and the
                ' rows in 1 to cnt-1.
                CNYU1(cnt) = lin1
                '次の行へ
                cnt = cnt + 1
            Loop
            FileClose(fs2)
            ggg1 = FreeFile()
        End If

        ' The cache is used only if its first line is today's yyMMdd. A missing cache leaves
        ' CNYU1(0) as Nothing, which never equals tx1, so rtm.txt is read instead.
        If CNYU1(0) = tx1 Then
        Else
            Dim gg2 As Integer

            gg2 = 0
            ii = 0
            cnt = 0
            ShortFileName3 = "c:" & File1 & "rtm.txt"
            fs2 = FreeFile()
            FileOpen(fs2, ShortFileName3, OpenMode.Input)

            '1行づつ読み込む
            Do While IO.File.Exists(ShortFileName3) AndAlso Not EOF(fs2)
                '一行読み込む
                lin1 = LineInput(fs2)
                ' Here cnt is raised before storing, so rtm.txt lines land at 1 to cnt. fff = 1
                ' then stretches the loop's upper bound to cnt. For example, 3 lines give
                ' CNYU1(1..3) and a loop from 1 to 3.
                cnt = cnt + 1
                Trace.WriteLine(lin1)
                CNYU1(cnt) = lin1
                '次の行へ
            Loop
            FileClose(fs2)
            ggg1 = FreeFile()
            fff = 1
        End If

        str2 = "固定"

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = cnt
        ProgressBar1.Value = 0

        G = 0
        f = 0

        ' The same rows are covered in both cases: a cache with a date line and 3 rows gives cnt =
        ' 4 and fff = 0, so the loop also runs from 1 to 3.
        For inx = 1 To cnt - 1 + fff
            kensaku = 2
            ' Fixed layout: characters 0-4 hold HH:mm, 6-7 go to Filbc and 10-11 to Filrs. Rows
            ' written back to the cache, such as "09:15 03# 05...", keep this layout, so they
            ' parse the same way on a re-read.
            Filbc = CNYU1(inx).Substring(6, 2)
            Filrs = CNYU1(inx).Substring(10, 2)


            ' Race time and current time are both reduced to four-digit HHmm text, for example
            ' "09:15" becomes "0915", for the comparison further down.
            str1 = CNYU1(inx).Substring(0, 2) & CNYU1(inx).Substring(3, 2)

            str3 = tm2.Substring(0, 2) & tm2.Substring(3, 2)
            sr = Rsn(Val(Filbc), Val(Filrs))

            If Len(Filrs) = 1 Then
                Filrs = "0" & Filrs
            End If

            Fbs = Filbc
            Frs = Filrs

            Label1271.Text = Fbs
            Label1269.Text = Frs


            ' The shared result fields are cleared for every line so that values from the previous
            ' race never carry into this row.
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
            Filbc = CNYU1(inx).Substring(6, 2)

            ' Races for which nitx returns the full-width "１" are skipped entirely and are not
            ' counted.
            If nitx(Filbc) = "１" Then
                GoTo nextx
            End If

            syoub2 = ""

            クリス()

            disp()

            ' The filter runs only after クリス and disp have set syoub. Only races whose syoub
            ' starts with "12" go on to the detail routines and the list.
            If syoub.Substring(0, 2) <> i Then
                GoTo nextx
            End If

            syoub2 = ""

            ' ozu3 is called only after 08:00 by string comparison, for example "07:59" < "08:00"
            ' < "08:01".
            If tm2 > "08:00" Then
                ozu3()
            End If

            選手データ読む()

            色カラー()

            ' Empty values are given the default "1.1" so that the numeric comparison of syoub0
            ' and the padded output below have something to work with.
            If ozuno1 = "" Then ozuno1 = "1.1"

            If syoub0 = "" Then syoub0 = "1.1"

            If syoub = "123" Then

            End If

            If syoub2 = "123" Then

            End If

            If syoub = "132" Then

            End If

            If syoub2 = "132" Then

            End If

            If syoub.Substring(0, 2) = "13" Then

            End If

            If syoub0 <= 5 Then

            End If


            '----
            If (0 <= syoub.IndexOf("1")) And (0 <= syoub.IndexOf("2")) Then
                ' For rows that pass the filter, syoub starts with "12", so ozuno1 becomes "*--".
                ' It becomes "***" when syoub2 also contains both 1 and 2.
                ozuno1 = "*--"
            End If
            If (0 <= syoub2.IndexOf("2")) And (0 <= syoub2.IndexOf("1")) Then
                ozuno1 = "***"
            End If

            fff0 = "－"
            fff1 = ""

            ninki2 = ""
            hato3 = ""
            renban3 = ""
            ' Results are fetched only for races whose HHmm is already past. For example, "1030" >
            ' "0945" calls レース結果w, while a later race keeps the "－" marks.
            If str3 > str1 Then

                レース結果w()

                ' atari and atari2, set by the results routine, turn into the "的" mark or "－". ffg
                ' counts the races whose results were fetched.
                If atari = 1 Then
                    fff0 = "的"
                Else
                    fff0 = "－"
                End If
                If atari2 = 1 Then
                    fff1 = "的"
                Else
                    fff1 = "－"
                End If
                ffg = ffg + 1
            End If

            kensaku = 0

            ' A renban2 longer than 4 characters gives a short row that shows "中止" in place of the
            ' result columns.
            If Len(renban2) > 4 Then
                renban2 = "中止"

                ListBox4.Items.Add(CNYU1(inx).Substring(0, 5) & " " & Filbc & "# " & Filrs & "　 " & fff0 & renban2)
            Else

                ' A normal row holds the time, Filbc#, Filrs, the nitx mark and the padded
                ' renban3, ren3h and ren3n columns.
                ListBox4.Items.Add(CNYU1(inx).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & renban3.PadLeft(5) & ren3h.PadLeft(10) & ren3n.PadLeft(3))

                ' Totals take only races with ren2n from 1 to 3. Other values, including empty,
                ' add nothing.
                If Val(ren2n) <= 3 And Val(ren2n) >= 1 Then

                    '合計算出
                    lin2 = Len(ren2h)
                    ' The last character of ren2h is dropped before Val, so a five-character ren2h
                    ' adds the number in its first four. Tan1 sums all such races, and only Tan1
                    ' is shown, in Label907.
                    lin2 = ren2h.Substring(0, lin2 - 1)
                    Tan1 = Tan1 + Val(lin2)

                    Label907.Text = Tan1

                    ' Tan2 to Tan4 split the same amount by ren2n 1, 2 and 3. Tan5 to Tan8 do the
                    ' same for ren3h.
                    If ren2n = 1 Then Tan2 = Tan2 + Val(lin2)
                    If ren2n = 2 Then Tan3 = Tan3 + Val(lin2)
                    If ren2n = 3 Then Tan4 = Tan4 + Val(lin2)

                    lin2 = Len(ren3h)
                    lin2 = ren3h.Substring(0, lin2 - 1)
                    Tan5 = Tan5 + Val(lin2)
                    If ren2n = 1 Then Tan6 = Tan6 + Val(lin2)
                    If ren2n = 2 Then Tan7 = Tan7 + Val(lin2)
                    If ren2n = 3 Then Tan8 = Tan8 + Val(lin2)

                End If

            End If

            gyo = 1
            G = G + 1

            ' Counts of listed races by ren2n: 1, 2, 3, or 4 and above.
            If Val(ren2n) = 1 Then Int130 = Int130 + 1
            If Val(ren2n) = 2 Then Int230 = Int230 + 1
            If Val(ren2n) = 3 Then Int330 = Int330 + 1
            If Val(ren2n) >= 4 Then Int430 = Int430 + 1


nextx:
            ' The progress bar's maximum is cnt, which is never below the highest inx in the
            ' rtm.txt case (inx runs up to cnt).
            ProgressBar1.Value = inx
        Next inx

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = cnt
        ProgressBar1.Value = 0

        If G <> 0 Then
            Label71.Text = G & " 件"
        Else
            ListBox4.Items.Add("該当するレースはありません")
        End If
        ' Turning Sorted on orders the rows already added by their text. Because each row starts
        ' with zero-padded HH:mm, this puts them in time order.
        ListBox4.Sorted = True

        Fs = 1

        ListBox4.Focus()
        ' The cache is rewritten with today's stamp first and then every list row, including the
        ' "no matching races" line when nothing matched. That is the layout the next same-day
        ' click reads back from index 0.
        ShortFileName3 = "c:" & File1 & kenAB & ".txx"
        ggg1 = FreeFile()
        FileOpen(ggg1, ShortFileName3, OpenMode.Output)
        Dim f1 As Integer
        PrintLine(ggg1, tx1)

        For f1 = 0 To ListBox4.Items.Count - 1
            PrintLine(ggg1, ListBox4.Items(f1))
        Next
        FileClose(ggg1)
        Cursor.Current = Cursors.Default

        クリス()

        kensaku = 0
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Lists only races whose syoub is exactly "132", using z132.txx as the day's cache. It follows
    ''' the same load, loop and write-back sequence as Button30_Click, but it has no pass check and
    ''' uses a wider row format.
    ''' </summary>
    Private Sub Button50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Timer1.Stop()
        ListBox4.Items.Clear()
        Cursor.Current = Cursors.WaitCursor

        Fs = 1
        ':::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::::
        Dim i As String
        Dim inx As Integer
        Dim gyo As Integer
        Dim cnt As Integer
        Dim ffg As Integer
        Dim str1 As String
        Dim str2 As String
        Dim str3 As String
        Dim f As Integer
        Dim sr As Integer
        Dim Tan1 As Integer
        Dim Tan2 As Integer
        Dim Tan3 As Integer
        Dim Tan4 As Integer
        Dim Tan5 As Integer
        Dim Tan6 As Integer
        Dim Tan7 As Integer
        Dim Tan8 As Integer
        Dim fff1 As String
        Dim fff2 As String
        Dim fff0 As String
        Dim ShortFileName3 As String
        Dim lin1 As String
        Dim lin2 As String
        Dim Int130 As Integer = ("")
        Dim Int230 As Integer = ("")
        Dim Int330 As Integer = ("")
        Dim Int430 As Integer = ("")

        ListBox4.Items.Clear()
        Dim G As Integer
        Dim A1() As String

        Dim CNYU1() As String

        Dim RSDATA() As String

        Dim ii As Integer
        Dim ff1 As String
        Dim ff2 As String
        Dim ff0 As String
        Dim fff As Integer
        Dim ggg1 As Integer

        Dim dtp As Date
        dtp = DateTime.Now
        Dim tm2 As String
        tm2 = dtp.ToString("HH:mm")

        ReDim A1(50)

        Dim tx1 As String

        Dim fs2 As Integer

        ReDim CNYU1(500)
        ReDim RSDATA(500)
        ff1 = ""
        ff2 = ""
        ff0 = ""

        fff2 = ""
        ' kenAB is "z132-" while loading and is set to "Z" inside the loop before the helper
        ' routines run. Unlike Button30_Click, the cache name here is fixed and does not come from
        ' kenAB.
        kenAB = "z132-"
        tx1 = Format(Now, "yyMMdd")
        If System.IO.File.Exists("c:" & File1 & "z132.txx") = True Then

            ii = 0
            cnt = 0
            fff = 0
            ShortFileName3 = "c:" & File1 & "z132.txx"
            fs2 = FreeFile()
            FileOpen(fs2, ShortFileName3, OpenMode.Input)

            '1行づつ読み込む
            Do Until EOF(fs2)
                '一行読み込む
                lin1 = LineInput(fs2)
                Trace.WriteLine(lin1)
                CNYU1(cnt) = lin1
                '次の行へ
                cnt = cnt + 1
            Loop
            FileClose(fs2)
            ggg1 = FreeFile()
        End If

        ' Same date-stamp test as above: any other first line, or no cache file, falls back to
        ' rtm.txt with lines stored from index 1.
        If CNYU1(0) = tx1 Then
        Else
            Dim gg2 As Integer

            gg2 = 0
            ii = 0
            cnt = 0
            ShortFileName3 = "c:" & File1 & "rtm.txt"
            fs2 = FreeFile()
            FileOpen(fs2, ShortFileName3, OpenMode.Input)

            '1行づつ読み込む
            Do While IO.File.Exists(ShortFileName3) AndAlso Not EOF(fs2)
                '一行読み込む
                lin1 = LineInput(fs2)
                cnt = cnt + 1
                Trace.WriteLine(lin1)
                CNYU1(cnt) = lin1
                '次の行へ
            Loop
            FileClose(fs2)
            ggg1 = FreeFile()
            fff = 1
        End If

        str2 = "固定"
        i = ""

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = cnt
        ProgressBar1.Value = 0

        G = 0
        f = 0

        For inx = 1 To cnt - 1 + fff
            kensaku = 2
            Filbc = CNYU1(inx).Substring(6, 2)
            Filrs = CNYU1(inx).Substring(10, 2)


            str1 = CNYU1(inx).Substring(0, 2) & CNYU1(inx).Substring(3, 2)

            str3 = tm2.Substring(0, 2) & tm2.Substring(3, 2)
            sr = Rsn(Val(Filbc), Val(Filrs))

            If Len(Filrs) = 1 Then
                Filrs = "0" & Filrs
            End If

            Fbs = Filbc
            Frs = Filrs

            Label1271.Text = Fbs
            Label1269.Text = Frs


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


            ' i is set on every pass. A row is processed and counted only when syoub, set by disp,
            ' equals "132" exactly. Other lines only advance the progress bar.
            i = "132"

            kenAB = "Z"
            If syoub = i Then
                If tm2 > "08:00" Then
                    ozu3()
                End If

                選手データ読む()

                色カラー()

                If ozuno1 = "" Then ozuno1 = "1.1"

                If syoub0 = "" Then syoub0 = "1.1"


                If syoub0 <= 5 Then

                End If


                '----
                If (0 <= syoub.IndexOf("1")) And (0 <= syoub.IndexOf("3")) Then
                    ' Inside this branch syoub is "132", so the first test always holds and ozuno1
                    ' is "*--", or "***" when syoub2 also contains 3 and 1.
                    ozuno1 = "*--"
                End If
                If (0 <= syoub2.IndexOf("3")) And (0 <= syoub2.IndexOf("1")) Then
                    ozuno1 = "***"
                End If

                fff0 = "－"
                fff1 = ""

                ninki2 = ""
                hato3 = ""
                renban3 = ""
                ' As above, results come from レース結果0 only for races whose time has passed.
                If str3 > str1 Then

                    レース結果0()

                    If atari = 1 Then
                        fff0 = "的"
                    Else
                        fff0 = "－"
                    End If
                    If atari2 = 1 Then
                        fff1 = "的"
                    Else
                        fff1 = "－"
                    End If
                    ffg = ffg + 1
                End If

                kensaku = 0

                If Len(renban2) > 4 Then
                    renban2 = "中止"

                    ListBox4.Items.Add(CNYU1(inx).Substring(0, 5) & " " & Filbc & "# " & Filrs & "　 " & fff0 & renban2)
                Else

                    ' The row adds syoub, syoub2, syoub0, ozuno1 and both the renban2 and renban3
                    ' result groups, separated by apostrophes, plus the current Label936 text.
                    ListBox4.Items.Add(CNYU1(inx).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & syoub & " " & syoub2 & " " & syoub0.PadLeft(4) & ozuno1.PadLeft(4) & "'" & renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & "'" & renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3) & "  " & Label936.Text)

                    ' Totals follow the same rules as in Button30_Click: the last character of
                    ' ren2h and ren3h is dropped, and only ren2n from 1 to 3 counts.
                    If Val(ren2n) <= 3 And Val(ren2n) >= 1 Then

                        '合計算出
                        lin2 = Len(ren2h)
                        lin2 = ren2h.Substring(0, lin2 - 1)
                        Tan1 = Tan1 + Val(lin2)

                        Label907.Text = Tan1

                        If ren2n = 1 Then Tan2 = Tan2 + Val(lin2)
                        If ren2n = 2 Then Tan3 = Tan3 + Val(lin2)
                        If ren2n = 3 Then Tan4 = Tan4 + Val(lin2)

                        lin2 = Len(ren3h)
                        lin2 = ren3h.Substring(0, lin2 - 1)
                        Tan5 = Tan5 + Val(lin2)
                        If ren2n = 1 Then Tan6 = Tan6 + Val(lin2)
                        If ren2n = 2 Then Tan7 = Tan7 + Val(lin2)
                        If ren2n = 3 Then Tan8 = Tan8 + Val(lin2)

                    End If

                End If

                gyo = 1
                G = G + 1

                If Val(ren2n) = 1 Then Int130 = Int130 + 1
                If Val(ren2n) = 2 Then Int230 = Int230 + 1
                If Val(ren2n) = 3 Then Int330 = Int330 + 1
                If Val(ren2n) >= 4 Then Int430 = Int430 + 1

            End If
            ProgressBar1.Value = inx
        Next inx

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = cnt
        ProgressBar1.Value = 0

        If G <> 0 Then
            Label71.Text = G & " 件"
        Else
            ListBox4.Items.Add("該当するレースはありません")
        End If
        ListBox4.Sorted = True

        ' 記録2 runs after the list is complete and sorted, and before the cache is written.
        Fs = 1
        記録2()


        ListBox4.Focus()
        ' Today's stamp and the rows go to z132.txx, matching the name tested when loading, so the
        ' next click today reuses them.
        ShortFileName3 = "c:" & File1 & "z132.txx"
        ggg1 = FreeFile()
        FileOpen(ggg1, ShortFileName3, OpenMode.Output)
        Dim f1 As Integer
        PrintLine(ggg1, tx1)

        For f1 = 0 To ListBox4.Items.Count - 1
            PrintLine(ggg1, ListBox4.Items(f1))
        Next
        FileClose(ggg1)
        Cursor.Current = Cursors.Default

        クリス()

        kensaku = 0
        Timer1.Start()
    End Sub

End Class
