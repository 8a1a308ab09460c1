' Runs two variants of a race screening pass over a day's race list, plus a click handler that
' hides a group of panels. Each search loads its list either from its own cache file, when that
' file's first line equals today's yyMMdd stamp, or else from rtm.txt. It then walks the races one
' at a time: it publishes the race's two codes in Fbs/Frs, calls the form's other routines (クリス,
' disp, 選手データ読む and others), and tests the values then shown in the lsu, lmo, lts or lfn, lhst1
' and lhst2 label arrays. Passing races are listed in ListBox4 with running payout totals. The
' sorted ListBox4 is written back to the cache under today's stamp, so a later run on the same day
' starts from those saved rows instead of rtm.txt.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Screening pass B: it needs pass to be nonzero, pauses Timer1 for the whole run, caches to
    ''' s1go.txx, and requires lts(1) to have a yellow background, where pass A in Button3_Click_1
    ''' tests lfn(1) instead.
    ''' </summary>
    Sub cn検索1()                                        '今日のオッズ中　セミファイナル検索
        Dim n, k, c, c1, i, j, iS1, rs As Integer
        Dim toki1, ara1, accessR As String
        Dim renban2h, renban3h As String
        Dim Label3A, Label3B As String

        If pass = 0 Then MsgBox("期限が切れました") : Exit Sub
        ' From here on, a run-time error in any statement moves on to the next statement instead
        ' of leaving the routine.
        On Error Resume Next
        Timer1.Stop()
        ListBox4.Items.Clear()

        ' Records in the shared kenAB field which variant is running; Button3_Click_1 sets "A".
        kenAB = "B"

        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Fs = 1
        Dim ren_fn, ichishoritu2, nishoritu2, sanshoritu2 As Integer
        Dim ren_fn3, ichishoritu3, nishoritu3, sanshoritu3 As Integer
        Dim kensu As Integer
        Dim chaku1 As Integer = CInt("")
        Dim chaku2 As Integer = CInt("")
        Dim chaku3 As Integer = CInt("")
        Dim chaku4 As Integer = CInt("")
        Dim accessRdatX As String
        ListBox4.Items.Clear()
        '１レース
        Dim ima As String
        ima = Date.Now.ToString("HH:mm")
        Dim aryY(50) As String
        Dim aryY1(500) As String
        Dim aryY2(500) As String
        renban2h = ""
        renban3h = ""
        Label3B = ""
        Label3A = ""
        ' Six-digit year-month-day stamp that heads the cache file and decides whether that file
        ' is still valid.
        accessR = Format$(Now, "yyMMdd")

        If System.IO.File.Exists("c:" & File1 & "s1go.txx") = True Then
            n = 0
            c1 = 0
            iS1 = 0


            accessRdatX = "c:" & File1 & "s1go.txx"
            i = FreeFile()
            FileOpen(i, accessRdatX, OpenMode.Input)
            Do Until EOF(i)
                Dim txts = LineInput(i)
                Trace.WriteLine(txts)
                aryY1(n) = txts
                n = n + 1
            Loop
            FileClose(i)
            j = FreeFile()

        End If
        ' A missing cache leaves aryY1(0) as Nothing, which compares unequal to the stamp, so
        ' rtm.txt is read. Its lines are stored from index 1, and n is bumped once more so that
        ' the loop 1 To n-1 covers them all; for example, 3 lines are stored at 1..3, n becomes 4,
        ' and m runs 1..3.
        If aryY1(0) <> accessR Then
            Dim tnam As Integer = 0
            n = 0
            c1 = 0
            accessRdatX = "c:" & File1 & "rtm.txt"

            i = FreeFile()
            FileOpen(i, accessRdatX, OpenMode.Input)
            ' Each pass of the loop re-checks that the file exists before reading the next line.
            Do While IO.File.Exists(accessRdatX) AndAlso Not EOF(i)
                Dim txts = LineInput(i)
                n = n + 1
                Trace.WriteLine(txts)
                aryY1(n) = txts

            Loop
            FileClose(i)
            j = FreeFile()


            ' iS1 = 1 marks a list freshly built from rtm.txt; the odds branch below runs only for
            ' a cached list (iS1 = 0).
            iS1 = 1
            n = n + 1
        End If

        Dim fnn = "固定"

        ProgressBar1.Minimum = 0              'プログレスバーの最小値

        ' The bar is later set to m, so it reaches at most n-1 during the loop.
        ProgressBar1.Maximum = n              'プログレスバーの最大値

        ProgressBar1.Value = 0                'プログレスバーの現在値

        k = 0
        c = 0
        ' Index 0 is skipped because it holds the cache date stamp, or nothing when the list came
        ' from rtm.txt.
        For m As Integer = 1 To n - 1
            kensaku = 2
            ' Fixed column layout: chars 0-4 hold the time "HH:mm", 6-7 and 10-11 hold two codes.
            ' Saved rows begin "HH:mm bb# rr", so cached lines fit the same offsets; for example,
            ' "13:50 04# 07…" gives Filbc "04", Filrs "07" and ara1 "1350".
            Filbc = aryY1(m).Substring(6, 2)
            Filrs = aryY1(m).Substring(10, 2)
            ara1 = aryY1(m).Substring(0, 2) & aryY1(m).Substring(3, 2)

            ' Both values are four-digit 24-hour strings, so comparing them as strings orders them
            ' by time.
            toki1 = ima.Substring(0, 2) & ima.Substring(3, 2)

            rs = Rsn(Val(Filbc), Val(Filrs))
            If Len(Filrs) = 1 Then
                Filrs = "0" & Filrs
            End If
            ' Publishes the current pair in the shared fields and labels before the per-race
            ' routines are called.
            Fbs = Filbc
            Frs = Filrs

            Label1271.Text = Fbs
            Label1269.Text = Frs
            ' Clears the per-race result fields so values from the previous race cannot appear on
            ' this race's row.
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


            ozuno1 = ""
            ' Fixed-width "HH:mm" strings compare by time: "08:00" fails the strict test and
            ' "08:01" passes. For a cached list, ozu3 runs once the race time has passed, and オッズ旧
            ' runs before it.
            If ima > "08:00" Then           'オッズデーターがある場合　日付が変わった場合は前日データーは破棄
                If iS1 = 0 Then
                    If ima > aryY1(m).Substring(0, 5) Then
                        ozu3()
                    Else
                        オッズ旧()
                    End If
                End If

            End If

            選手データ読む()

            色カラー()

            ' The "0.1" defaults give the padded columns a value when nothing was found.
            If ozuno1 = "" Then ozuno1 = "0.1"

            If syoub0 = "" Then syoub0 = "0.1"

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
            '１位、２位２位が同艇の３連単ペア（逆も含む）
            If (0 <= syoub.IndexOf("1")) And 0 <= syoub.IndexOf("2") Then
                ozuno1 = "*--"
            End If

            '２位２位、３位が同艇の３連単ペア（逆も含む）
            If (0 <= syoub2.IndexOf("2")) And 0 <= syoub.IndexOf("2") Then
                ozuno1 = "***"
            End If
            Dim atari1 As String
            Dim hait2 As String
            atari1 = "－"
            hait2 = ""
            ninki2 = ""
            hato3 = ""
            renban3 = ""
            ' All nested conditions must hold; Val of non-numeric text is 0, so such text fails
            ' the >= 6 tests.
            If Val(lsu(1).Text) >= 6 And Val(lmo(1).Text) > 30 Then


                If Val(lts(1).Text) >= 6 And lts(1).BackColor = Color.Yellow Then
                    If Val(lhst1(1).Text) <= 18 And Val(lhst2(1).Text) <= 18 Then


                        ' Results are fetched only once the race time has passed; for example, at
                        ' 14:05 toki1 "1405" > ara1 "1350".
                        If toki1 > ara1 Then
                            レース結果0()
                            If atari = 1 Then
                                atari1 = "的"
                            Else
                                atari1 = "－"
                            End If
                            If atari2 = 1 Then
                                hait2 = "的"
                            Else
                                hait2 = "－"
                            End If
                            kensu = kensu + 1
                        End If

                        ' kensaku is 2 while a race is being processed and drops to 0 once the
                        ' race passes the filters.
                        kensaku = 0


                        ' A renban2 longer than four characters produces a short row marked 中止;
                        ' otherwise the full row is built from fixed-width padded columns.
                        If Len(renban2) > 4 Then
                            renban2 = "中止"
                            ListBox4.Items.Add(aryY1(m).Substring(0, 5) & " " & Filbc & "# " & Filrs & "　 " & atari1 & renban2)
                        Else
                            ListBox4.Items.Add(aryY1(m).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & syoub & " " & syoub2 & " " & syoub0.PadLeft(4) & ozuno1.PadLeft(4) & "'" & _
                            renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & "'" & _
                            renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3) & "  " & Label936.Text)
                            ' Only places 1 to 3 add to the totals. The last character of ren2h is
                            ' dropped before Val; for example, a five-character ren2h keeps its
                            ' first four characters, and their numeric value is added to ren_fn
                            ' and to the matching per-place sum.
                            If Val(ren2n) <= 3 And Val(ren2n) >= 1 Then

                                Dim nagasa2 As String

                                nagasa2 = Len(ren2h)
                                nagasa2 = ren2h.Substring(0, nagasa2 - 1)
                                ren_fn = ren_fn + Val(nagasa2)
                                Label907.Text = ren_fn
                                If ren2n = 1 Then ichishoritu2 = ichishoritu2 + Val(nagasa2)
                                If ren2n = 2 Then nishoritu2 = nishoritu2 + Val(nagasa2)
                                If ren2n = 3 Then
                                    sanshoritu2 = sanshoritu2 + Val(nagasa2)

                                End If
                                ' The same trimming and summing is applied to ren3h for the
                                ' ren_fn3 family; the place is still taken from ren2n.
                                nagasa2 = Len(ren3h)

                                nagasa2 = ren3h.Substring(0, nagasa2 - 1)
                                ren_fn3 = ren_fn3 + Val(nagasa2)

                                If ren2n = 1 Then ichishoritu3 = ichishoritu3 + Val(nagasa2)
                                If ren2n = 2 Then nishoritu3 = nishoritu3 + Val(nagasa2)
                                If ren2n = 3 Then
                                    sanshoritu3 = sanshoritu3 + Val(nagasa2)
                                End If
                            End If
                        End If

                        c = 1
                        k = k + 1
                        ' Tallies accepted races by the place held in ren2n, with 4 and above
                        ' grouped together.
                        If Val(ren2n) = 1 Then chaku1 = chaku1 + 1
                        If Val(ren2n) = 2 Then chaku2 = chaku2 + 1
                        If Val(ren2n) = 3 Then chaku3 = chaku3 + 1
                        If Val(ren2n) >= 4 Then chaku4 = chaku4 + 1
                    End If
                End If
            End If


            ProgressBar1.Value = m


        Next

        ' Resets the bar once the walk is done.
        ProgressBar1.Minimum = 0              'プログレスバーの最小値

        ProgressBar1.Maximum = n              'プログレスバーの最大値

        ProgressBar1.Value = 0                'プログレスバーの現在値

        If k <> 0 Then
            Label71.Text = k & " 件"
        Else
            ListBox4.Items.Add("該当するレースはありません")
        End If
        ' Sorting is alphabetical, so rows line up by their leading HH:mm; a no-match message
        ' sorts in among them.
        ListBox4.Sorted = True
        Fs = 1
        記録2()
        ListBox4.Focus()

        ' Overwrites the cache with the stamp followed by every ListBox4 row, exactly the layout
        ' the read above expects.
        accessRdatX = "c:" & File1 & "s1go.txx"
        j = FreeFile()
        FileOpen(j, accessRdatX, OpenMode.Output)

        PrintLine(j, accessR)
        For n = 0 To ListBox4.Items.Count - 1
            PrintLine(j, ListBox4.Items(n))
        Next

        FileClose(j)
        Cursor.Current = System.Windows.Forms.Cursors.Default     'カーソル位置を標準(矢印付きの白い長方形)に戻す
        クリス()
        kensaku = 0
        ' Timer1 resumes only here, so it stays stopped for the entire search.
        Timer1.Start()

    End Sub

    ''' <summary>
    ''' Does nothing unless pass is nonzero; otherwise it hides eleven panels.
    ''' </summary>
    Private Sub Label72_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label72.Click
        If pass = 0 Then Exit Sub
        Panel27.Visible = False '２位オッズ
        Panel11.Visible = False
        Panel23.Visible = False
        Panel6.Visible = False
        Panel9.Visible = False

        Panel22.Visible = False '非表示にする
        Panel7.Visible = False
        Panel13.Visible = False
        Panel21.Visible = False
        Panel19.Visible = False
        Panel28.Visible = False

    End Sub

    ''' <summary>
    ''' Screening pass A: same flow as cn検索1, but it uses s2go.txx and Label772, tests lfn(1) &gt;
    ''' 30 instead of the yellow colour, leaves Timer1 alone, and also tallies ninki2 and ren2n.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)   'セミファイナル最新はしまったい検索

        Dim i, j As Integer                                                     '整数宣言
        Dim n, c, c1, iS1, rs, kensuc As Integer
        Dim toki1, ara1, accessR As String
        Dim renban3h, renban4h As String

        Dim sr0, sr1, sr2, sr3, fn0, fn1, fn2, fn3, kensu As Integer
        Dim bangou As Integer
        Dim bangou1 As Integer
        Dim bangou2 As Integer
        Dim bangou3 As Integer
        Dim bangou4 As Integer
        Dim accessRdatX As String


        Dim ima As String
        ima = Date.Now.ToString("HH:mm")


        If pass = 0 Then Exit Sub
        If pass = 0 Then Exit Sub

        ' Marks variant A in kenAB, and sets the heading label and atama before the walk starts.
        kenAB = "A"

        bangou = 0

        bangou1 = 0
        bangou3 = 0
        bangou4 = 0

        On Error Resume Next
        Label773.Text = "1号艇"
        ListBox4.Items.Clear()
        atama = 1
        Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Fs = 1
        ListBox4.Items.Clear()
        Dim aryY(50) As String
        Dim aryY1(500) As String
        Dim aryY2(500) As String

        renban3h = ""
        renban4h = ""
        renban3h = ""

        accessR = Format$(Now, "yyMMdd")

        If System.IO.File.Exists("c:" & File1 & "s2go.txx") = True Then

            n = 0
            c1 = 0
            iS1 = 0
            accessRdatX = "c:" & File1 & "s2go.txx"
            i = FreeFile()
            FileOpen(i, accessRdatX, OpenMode.Input)
            Do Until EOF(i)
                Dim txts = LineInput(i)
                Trace.WriteLine(txts)
                aryY1(n) = txts
                n = n + 1
            Loop
            FileClose(i)
            j = FreeFile()

        End If
        ' Same rtm.txt fallback as in cn検索1: rows are stored from index 1 and n is bumped once
        ' more.
        If aryY1(0) <> accessR Then
            Dim tnam As Integer = 0
            n = 0
            c1 = 0
            accessRdatX = "c:" & File1 & "rtm.txt"

            i = FreeFile()
            FileOpen(i, accessRdatX, OpenMode.Input)
            Do While IO.File.Exists(accessRdatX) AndAlso Not EOF(i)
                Dim txts = LineInput(i)
                n = n + 1
                Trace.WriteLine(txts)
                aryY1(n) = txts

            Loop
            FileClose(i)
            j = FreeFile()


            iS1 = 1
            n = n + 1
        End If
        Dim fnn = "固定"
        ProgressBar1.Minimum = 0              'プログレスバーの最小値

        ProgressBar1.Maximum = n              'プログレスバーの最大値

        ProgressBar1.Value = 0                'プログレスバーの現在値
        kensu = 0
        bangou2 = 0
        Dim im2 As String
        im2 = Date.Now.ToString(1)
        im2 = DateTime.Now.AddHours(+2).ToString("HH:mm")
        For m As Integer = 1 To n - 1
            kensaku = 2
            Filbc = aryY1(m).Substring(6, 2)
            Filrs = aryY1(m).Substring(10, 2)
            ara1 = aryY1(m).Substring(0, 2) & aryY1(m).Substring(3, 2)

            toki1 = ima.Substring(0, 2) & ima.Substring(3, 2)

            rs = Rsn(Val(Filbc), Val(Filrs))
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
            '２番目の車番表示
            ren2h = ""
            atari = 0
            atari2 = 0
            renban3 = ""
            hato3 = ""
            ren2n = ""
            '３角目車番表示
            haito3 = ""

            クリス()
            disp()
            選手データ読む()
            ozuno1 = ""
            ' Unlike pass B, ozu3 runs for every race in a cached list after 08:00, with no
            ' comparison against the race time.
            If ima > "08:00" Then
                If iS1 = 0 Then
                    ozu3()
                End If
            End If


            If ozuno1 = "" Then ozuno1 = "0.1"

            If syoub0 = "" Then syoub0 = "0.1"

            ' The default "111" gives the IndexOf tests below a non-empty string.
            If syoub2 = "" Then syoub2 = "111"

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
            '１位、２位が同艇のペア
            If (0 <= syoub.IndexOf("1")) And 0 <= syoub.IndexOf("2") Then
                ozuno1 = "*--"
            End If
            '２位２位、３位が同艇のペア（逆も含む）
            If (0 <= syoub2.IndexOf("2")) And 0 <= syoub.IndexOf("2") Then
                ozuno1 = "***"
            End If
            Dim atari1 As String
            Dim hait2 As String
            atari1 = "－"
            hait2 = ""
            ninki2 = ""
            hato3 = ""
            renban3 = ""
            ren3h = ""
            ren3n = ""
            renban2h = ""
            If Val(lsu(1).Text) >= 6 And Val(lmo(1).Text) > 30 Then

                ' Pass A requires lfn(1) above 30 where pass B checks the yellow background.
                If Val(lts(1).Text) >= 6 And Val(lfn(1).Text) > 30 Then

                    If Val(lhst1(1).Text) <= 18 And Val(lhst2(1).Text) <= 18 Then

                        If toki1 > ara1 Then


                            レース結果0()

                            If atari = 1 Then
                                atari1 = "的"
                            Else
                                atari1 = "－"
                            End If
                            If atari2 = 1 Then
                                hait2 = "的"
                            Else
                                hait2 = "－"
                            End If
                            kensuc = kensuc + 1
                        End If

                        ' hait2 becomes "的中" only when ninki2 is 3 or less; every other range
                        ' leaves "----". bangou2 counts the "的中" races.
                        hait2 = "----"
                        If ninki2 <= 3 Then hait2 = "的中"
                        If ninki2 >= 4 And ninki2 <= 6 Then hait2 = "----"
                        If ninki2 >= 7 And ninki2 <= 9 Then hait2 = "----"
                        If ninki2 > 9 Then hait2 = "----"

                        If hait2 = "的中" Then bangou2 = bangou2 + 1
                        kensaku = 0
                        Dim atari5 As String
                        atari5 = "－"
                        ' A four-character ren2n is cut to its first character, and atari5 is set
                        ' to 的 when that character is 1 to 3. The cut value is what the counters
                        ' and totals below use.
                        If Len(ren2n) = 4 Then
                            ren2n = ren2n.Substring(0, 1)
                            If Val(ren2n) < 4 And Val(ren2n) > 0 Then
                                atari5 = "的"
                            End If
                        Else
                            atari5 = "－"
                        End If

                        ' Per-place counts: bangou for 1, bangou3 for 2, bangou4 for 3, and
                        ' bangou1 for 4 or more.
                        If Val(ren2n) = 1 Then bangou = bangou + 1
                        If Val(ren2n) = 2 Then bangou3 = bangou3 + 1
                        If Val(ren2n) = 3 Then bangou4 = bangou4 + 1
                        If Val(ren2n) >= 4 Then bangou1 = bangou1 + 1
                        If Len(renban2) > 4 Then
                            renban2 = "中止"
                            ListBox4.Items.Add(aryY1(m).Substring(0, 5) & " " & Filbc & "# " & Filrs & "　 " & atari1 & renban2)
                        Else
                            ListBox4.Items.Add(aryY1(m).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & syoub & " " & syoub2 & " " & syoub0.PadLeft(4) & ozuno1.PadLeft(4) & "'" & _
                           renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & "'" & _
                           renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3) & "  " & Label936.Text)
                            ' This pass sums the class field renban2h (reset to "" above) into
                            ' fn0..fn3, not ren2h, and sums ren3h into sr0..sr3; Label907 shows
                            ' fn0.
                            If Val(ren2n) <= 3 And Val(ren2n) >= 1 Then

                                Dim nagasa2 As String

                                nagasa2 = Len(renban2h)

                                nagasa2 = renban2h.Substring(0, nagasa2 - 1)
                                fn0 = fn0 + Val(nagasa2)
                                Label907.Text = fn0
                                If ren2n = 1 Then fn1 = fn1 + Val(nagasa2)
                                If ren2n = 2 Then fn2 = fn2 + Val(nagasa2)
                                If ren2n = 3 Then fn3 = fn3 + Val(nagasa2)
                                nagasa2 = Len(ren3h)

                                nagasa2 = ren3h.Substring(0, nagasa2 - 1)
                                sr0 = sr0 + Val(nagasa2)

                                If ren2n = 1 Then sr1 = sr1 + Val(nagasa2)
                                If ren2n = 2 Then sr2 = sr2 + Val(nagasa2)
                                If ren2n = 3 Then sr3 = sr3 + Val(nagasa2)
                            End If

                        End If
                        c = 1
                        ' kensu counts every race that passed the filters, and that count is shown
                        ' in Label772.
                        kensu = kensu + 1

                    End If
                End If
            End If

            ProgressBar1.Value = m

        Next


        ProgressBar1.Minimum = 0              'プログレスバーの最小値

        ProgressBar1.Maximum = n              'プログレスバーの最大値

        ProgressBar1.Value = 0                'プログレスバーの現在値
        If kensu <> 0 Then
            Label772.Text = kensu & " 件"

        Else
            ListBox4.Items.Add("該当するレースはありません")
        End If

        ListBox4.Sorted = True
        Fs = 1
        ListBox4.Focus()


        ' Saves the stamp and rows to s2go.txx for later runs of this variant on the same day.
        accessRdatX = "c:" & File1 & "s2go.txx"

        j = FreeFile()
        FileOpen(j, accessRdatX, OpenMode.Output)
        PrintLine(j, accessR)
        For n = 0 To ListBox4.Items.Count - 1
            PrintLine(j, ListBox4.Items(n))
        Next

        FileClose(j)

        Cursor.Current = System.Windows.Forms.Cursors.Default     'カーソル位置を標準(矢印付きの白い長方形)に戻す
        クリス()
        ' The search flag is cleared before 記録2 runs, the reverse of the order used in cn検索1.
        kensaku = 0
        記録2()

    End Sub

End Class
