' Event handlers on the main form that run a row-by-row race search and a few small panel and file
' actions. The search handler loads rows either from a same-day s2go.txx cache or from rtm.txt. It
' runs each row through routines that fill shared form fields, keeps rows whose first entries pass
' fixed thresholds, and writes the sorted list back to s2go.txx under today's yyMMdd stamp. Two
' buttons run the same four routines; one then sets zen to 1, which stops later searches from
' calling ozu3 and レース結果w. Other handlers show the last kiroku.txt line, shift Panel10, and export
' ListBox4 to a text file.
Imports System.IO

Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Runs four routines in fixed order under On Error Resume Next, so a failing step is skipped
    ''' and the next one still runs. Unlike Button5's handler, it leaves zen unchanged.
    ''' </summary>
    Private Sub Button1_Click_2(sender As Object, e As EventArgs) Handles Button1.Click
        On Error Resume Next
        前日予想1()
        前日日付()
        ファイル読む()
        早見2()
        Return
    End Sub

    Private Sub Button3_Click_2(sender As Object, e As EventArgs) Handles Button3.Click
        Dim kaku1 As Integer
        Dim kaku2 As Integer
        Dim kaku3 As Integer
        Dim kaku4 As Integer
        Dim kaku5 As Integer

        Dim hm6 As String
        Dim hit As Integer
        Dim fre As Integer
        Dim potaka As String
        Dim jr As Integer
        Dim renh As Integer
        Dim ren2 As String
        Dim ren3 As String
        Dim renban As Integer

        Dim jalz As String
        Dim jal As String
        Dim jal3 As Integer
        Dim fd1 As String
        Dim fd16 As String
        Dim ier As String
        Dim ri As Integer
        Dim hat As String
        Dim kyuu As String
        Dim atsh As String

        Dim hm As String

        Dim renl As String
        Dim pl1 As Integer
        Dim pl2 As Integer
        Dim pl3 As Integer
        Dim pl4 As Integer
        Dim pl5 As Integer
        Dim pl6 As Integer
        Dim pl7 As Integer
        Dim pl8 As Integer
        Dim ym1 As String


        hm = System.DateTime.Now.ToString("HH:mm")


        ' pass must be nonzero; with 0 the handler returns before any button colour, label or file
        ' is touched.
        If pass = 0 Then

            Exit Sub
        End If
        Button3.BackColor = Color.Orange
        Button22.BackColor = Color.Gray

        If pass = 0 Then
            Exit Sub
        End If


        kenAB = "A"
        kaku1 = 0
        kaku2 = 0
        kaku3 = 0
        kaku4 = 0
        ' From here on, any runtime error skips to the next statement instead of ending the
        ' handler.
        On Error Resume Next

        Label773.Text = "1号艇"
        ListBox4.Items.Clear()
        atama = 1
        Cursor.Current = Cursors.WaitCursor

        Fs = 1

        ListBox4.Items.Clear()
        Dim ri1(50) As String
        Dim c7 As Integer
        Dim c2 As Integer
        Dim c10 As Integer
        Dim rt2(500) As String
        Dim rt(500) As String
        Dim d3 As Integer
        Dim d2 As Integer
        Dim do1 As String
        Dim m1 As String

        potaka = ""
        fd16 = ""
        hm6 = ""
        fd1 = ""
        ' m1 is today's date as six digits (year, month, day). It is compared with the cache's
        ' first line and is also written back as the cache's first line at the end.
        m1 = Format(Now, "yyMMdd")
        ' The cache is read whole into rt2 from index 0, so rt2(0) holds its stamp and c7 ends
        ' equal to the line count. A stamp plus 12 rows gives c7 = 13, and the loop below visits
        ' rt2(1) to rt2(12).
        If System.IO.File.Exists("c:" & File1 & "s2go.txx") = True Then
            jr = 0
            c7 = 0
            jal3 = 0
            do1 = "c:" & File1 & "s2go.txx"
            d2 = FreeFile()
            FileOpen(d2, do1, OpenMode.Input)
Loopa:

            If EOF(d2) = False Then
                ier = LineInput(d2)
                Trace.WriteLine(ier)

                rt2(c7) = ier
                c7 = c7 + 1
                GoTo Loopa
            End If

            FileClose(d2)
            d3 = FreeFile()
        End If
        ' Runs when no cache was read (rt2(0) is Nothing, which compares unequal to m1) or when
        ' the cache has another day's stamp. c7 is increased before each store, so rtm.txt lines
        ' land at rt2(1) onward. jal3 = 1 records that rows came from this source.
        If rt2(0) <> m1 Then
            c10 = 0
            jr = 0
            c7 = 0
            do1 = "c:" & File1 & "rtm.txt"
            d2 = FreeFile()

            FileOpen(d2, do1, OpenMode.Input)
Loopb:

            If IO.File.Exists(do1) AndAlso EOF(d2) = False Then
                ier = LineInput(d2)
                c7 = c7 + 1
                Trace.WriteLine(ier)
                rt2(c7) = ier
                GoTo Loopb
            End If

            FileClose(d2)
            d3 = FreeFile()
            jal3 = 1
            ' One past the last row, as the cache leaves c7 for the loop below, which stops at
            ' c7 - 1.
            c7 = c7 + 1
        End If

        ym1 = "固定"

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = c7
        ProgressBar1.Value = 0
        c2 = 0
        Label373.Text = ""
        Label73.Text = ""
        Label188.Text = ""
        Label74.Text = ""
        hit = 0
        jalz = System.DateTime.Now.ToString(1)

        Dim kimy As Date = System.DateTime.Now.AddHours(2)
        jalz = kimy.ToString("HH:mm")

        ' Each row is read at fixed columns: characters 0-1 and 3-4 give the time as HHmm, 6-7 go
        ' to Filbc/Fbs, and 10-11 go to Filrs/Frs. Cached rows are written with these same
        ' columns, so they parse like rtm.txt rows.
        For ri = 1 To c7 - 1

            kensaku = 2
            Filbc = rt2(ri).Substring(6, 2)
            Filrs = rt2(ri).Substring(10, 2)
            ren3 = rt2(ri).Substring(0, 2) & rt2(ri).Substring(3, 2)
            ' Both times are four zero-padded digits, so a string comparison orders them. For
            ' example, ren2 "1415" > ren3 "1350" means the row's time has passed.
            ren2 = hm.Substring(0, 2) & hm.Substring(3, 2)

            renh = Rsn(Val(Filbc), Val(Filrs))
            If Len(Filrs) = 1 Then
                Filrs = "0" & Filrs

            End If
            Fbs = Filbc
            Frs = Filrs
            Label1271.Text = Fbs
            Label1269.Text = Frs
            ' Per-row result fields are cleared before the loaders run, so a row with no result
            ' shows blanks rather than the previous row's values.
            hato2 = ""
            ninki2 = ""
            renban2 = ""
            renban3 = ""
            ren2h = ""
            atari = 0
            atari2 = 0

            renban3 = ""
            hato3 = ""
            ren2n = ""

            haito3 = ""

            クリス()

            disp()

            jal = "  "

            選手データ読む()
            Call 単コピー()
            ' jal puts ★ on the row when Label856, filled by the two calls above, reads 50 or
            ' more.
            If VAL(Label856.Text) >= 50 Then
                jal = "★"
            End If
            ozuno1 = ""
            'オッズ入力の場合
            If hm > "08:00" Then
                If jal3 = 0 Then
                    If CheckBox1.Checked = True Then
                        If zen = 0 Then

                            ozu3()
                        End If
                    End If
                End If
            End If
            ' These defaults give the string tests and PadLeft calls below text to work on when
            ' nothing was loaded.
            If ozuno1 = "" Then
                ozuno1 = "0.1"
            End If
            If syoub0 = "" Then
                syoub0 = "0.1"
            End If
            If syoub2 = "" Then
                syoub2 = "111"
            End If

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
            ' syoub "213" contains both 1 and 2, so it gives "*--". If syoub2 is "121", both syoub
            ' and syoub2 contain 2, and "***" replaces it.
            If 0 <= syoub.IndexOf("1") And 0 <= syoub.IndexOf("2") Then
                ozuno1 = "*--"
            End If
            If 0 <= syoub2.IndexOf("2") And 0 <= syoub.IndexOf("2") Then
                ozuno1 = "***"
            End If

            hat = "－"
            kyuu = ""
            ninki2 = ""
            hato3 = ""
            renban3 = ""
            ren3h = ""
            ren3n = ""
            renban2h = ""


            ' A row is kept only if all six tests pass on the first entry of each array: lsu and
            ' lts at least 6, lmo and lfn above 30, and lhst1 and lhst2 at most 18.
            If Val(lsu(1).Text) >= 6 And Val(lmo(1).Text) > 30 Then


                If CDbl(lts(1).Text) >= 6 And VAL(lfn(1).Text) > 30 Then


                    If Val(lhst1(1).Text) <= 18 And Val(lhst2(1).Text) <= 18 Then

                        ' The result lookup and the hat/kyuu marks apply only once the row's time
                        ' has passed; fre counts those rows.
                        If ren2 > ren3 Then
                            If zen = 0 Then
                                レース結果w()
                            End If
                            If atari = 1 Then
                                hat = "的"
                            Else
                                hat = "－"
                            End If

                            If atari2 = 1 Then
                                kyuu = "的"
                            Else
                                kyuu = "－"
                            End If

                            fre = fre + 1
                        End If
                        ' kyuu is then set from ninki2 alone. A value of 3 or lower gives 的中,
                        ' which adds one to hit; any other value leaves ----.
                        kyuu = "----"

                        If ninki2 <= 3 Then
                            kyuu = "的中"
                        End If
                        If ninki2 >= 4 And ninki2 <= 6 Then
                            kyuu = "----"

                        End If
                        If ninki2 >= 7 And ninki2 <= 9 Then
                            kyuu = "----"

                        End If
                        If ninki2 > 9 Then
                            kyuu = "----"
                        End If

                        If kyuu = "的中" Then
                            hit = hit + 1
                        End If
                        kensaku = 0
                        atsh = "－"
                        ' A four-character ren2n is cut to its first character. The kaku1 to kaku4
                        ' tallies then count values 1, 2, 3 and 4-or-more, shown in Label73,
                        ' Label188, Label74 and Label373.
                        If Len(ren2n) = 4 Then
                            ren2n = ren2n.Substring(0, 1)
                            If Val(ren2n) < 4 And Val(ren2n) > 0 Then
                                atsh = "的"
                            End If
                        Else
                            atsh = "－"
                        End If
                        If VAL(ren2n) = 1 Then
                            kaku1 = kaku1 + 1
                        End If
                        If VAL(ren2n) = 2 Then
                            kaku2 = kaku2 + 1
                        End If
                        If VAL(ren2n) = 3 Then
                            kaku3 = kaku3 + 1
                        End If
                        If VAL(ren2n) >= 4 Then
                            kaku4 = kaku4 + 1
                        End If

                        Label73.Text = kaku1
                        Label188.Text = kaku2
                        Label74.Text = kaku3
                        Label373.Text = kaku4
                        ' A two-character renban2 gives a short 中止 line. Other rows get the long
                        ' layout with odds columns when CheckBox1 is checked, or a shorter layout
                        ' otherwise.
                        If Len(renban2) = 2 Then
                            renban2 = "中止"
                            ListBox4.Items.Add(rt2(ri).Substring(0, 5) & " " & Filbc & "# " & Filrs & "　 " & hat & renban2)
                        Else


                            If CheckBox1.Checked = True Then


                                ListBox4.Items.Add(rt2(ri).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(CInt(Fbs)) & jal & syoub & " " & syoub2 & " " & syoub0.PadLeft(4) & ozuno1.PadLeft(4) & "'" & renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & "'" & renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3) & "  " & Label936.Text)
                            Else
                                ListBox4.Items.Add(rt2(ri).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(CInt(Fbs)) & jal & renban3.PadLeft(5) & ren3h.PadLeft(10) & ren3n.PadLeft(3))
                            End If
                            ' For ren2n from 1 to 3, renban2h and ren3h each lose their last
                            ' character before Val, so "1230" plus one trailing character adds
                            ' 1230. pl1 and pl5 sum every such row, pl2-pl4 and pl6-pl8 split the
                            ' sums by ren2n, and Label907 shows pl1.
                            If Val(ren2n) <= 3 And Val(ren2n) >= 1 Then
                                renl = Len(renban2h)
                                renl = renban2h.Substring(0, renl - 1)
                                pl1 = pl1 + Val(renl)
                                Label907.Text = pl1
                                If ren2n = 1 Then
                                    pl2 = pl2 + Val(renl)
                                End If
                                If ren2n = 2 Then
                                    pl3 = pl3 + Val(renl)
                                End If
                                If ren2n = 3 Then
                                    pl4 = pl4 + Val(renl)
                                End If
                                renl = Len(ren3h)
                                renl = ren3h.Substring(0, renl - 1)
                                pl5 = pl5 + Val(renl)
                                If ren2n = 1 Then
                                    pl6 = pl6 + Val(renl)
                                End If
                                If ren2n = 2 Then
                                    pl7 = pl7 + Val(renl)
                                End If
                                If ren2n = 3 Then
                                    pl8 = pl8 + Val(renl)
                                End If
                            End If
                        End If

                        kaku5 = 1
                        ' c2 counts kept rows and decides between the count in Label71 and the
                        ' no-match line.
                        c2 = c2 + 1

                    End If
                End If
            End If

            ProgressBar1.Value = ri

        Next

        ProgressBar1.Minimum = 0
        ProgressBar1.Maximum = c7
        ProgressBar1.Value = 0

        If c2 <> 0 Then
            Label71.Text = c2 & " 件"
        Else
            ' This notice becomes a listbox item, so it is also written into the cache below.
            ListBox4.Items.Add("該当するレースはありません")
        End If

        ' Sorting as text orders rows by their leading HH:mm time.
        ListBox4.Sorted = True
        Fs = 1
        ListBox4.Focus()

        ' The cache is rewritten as today's stamp followed by every listbox line. A later search
        ' on the same day therefore reads only these kept rows instead of rtm.txt.
        do1 = "c:" & File1 & "s2go.txx"
        d3 = FreeFile()
        FileOpen(d3, do1, OpenMode.Output)

        PrintLine(d3, m1)
        Dim i3 As Integer
        For i3 = 0 To ListBox4.Items.Count - 1
            PrintLine(d3, ListBox4.Items(i3))
        Next

        FileClose(d3)

        Cursor.Current = Cursors.Default
        クリス()
        kensaku = 0
        記録2()
    End Sub

    Private Sub Label609_Click(sender As Object, e As EventArgs) Handles Label609.Click

        yosoku()
    End Sub
    ''' <summary>
    ''' Has no Handles clause. Button29's handler performs the same 50-pixel left shift of Panel10.
    ''' </summary>
    Private Sub Button5_Click_2(sender As Object, e As EventArgs)
        Panel10.Left = Panel10.Left - 50
    End Sub
    ''' <summary>
    ''' Hides the listed panels and shows Panel19 at (5, 30), then reports the last line of
    ''' kiroku.txt followed by まで記録. Lines are stored from karu3(1), so continuFile1 ends as the
    ''' line count and indexes the last line. A missing file is created empty; an empty file leaves
    ''' continuFile1 at 0, and since karu3(0) is never set, the label shows only まで記録.
    ''' </summary>
    Private Sub Label621_Click(sender As Object, e As EventArgs) Handles Label621.Click
        Dim continuFile1 As Integer
        Dim continuFile2 As Integer
        Dim continuFile3 As String
        Dim continuFile4 As String
        Dim karu3(10) As String

        Panel28.Visible = False
        Panel11.Visible = False
        Panel23.Visible = False
        Panel22.Visible = False
        Panel6.Visible = False
        Panel7.Visible = False
        Panel9.Visible = False
        Panel13.Visible = False
        Panel21.Visible = False
        Panel27.Visible = False
        Panel19.Visible = True

        Panel19.Left = 5
        Panel19.Top = 30

        continuFile3 = ""

        If (System.IO.File.Exists("c:" & File3 & "kiroku.txt")) Then
            continuFile1 = 0
            continuFile3 = "c:" & File3 & "kiroku.txt"
            continuFile2 = FreeFile()

            FileOpen(continuFile2, continuFile3, OpenMode.Input)

            While Not EOF(continuFile2)
                continuFile4 = LineInput(continuFile2)
                continuFile1 = continuFile1 + 1
                Trace.WriteLine(continuFile4)

                karu3(continuFile1) = continuFile4

            End While

            FileClose(continuFile2)
        Else
            continuFile1 = 0
            continuFile3 = "c:" & File3 & "kiroku.txt"
            continuFile2 = FreeFile()
            FileOpen(continuFile2, continuFile3, OpenMode.Output)
            FileClose(continuFile2)
        End If
        Label620.Text = karu3(continuFile1) & "まで記録"

    End Sub

    ''' <summary>
    ''' Runs the same four routines as Button1's handler, then sets zen to 1 even if one of them
    ''' failed. After that, the search handler no longer calls ozu3 or レース結果w.
    ''' </summary>
    Private Sub Button5_Click_3(sender As Object, e As EventArgs) Handles Button5.Click
        On Error Resume Next
        前日予想1()
        前日日付()
        ファイル読む()
        早見2()
        zen = 1
        Return
    End Sub
    ''' <summary>
    ''' Button30 and Button29 move Panel10 right and left by 50 pixels per click.
    ''' </summary>
    Private Sub Button30_Click_1(sender As Object, e As EventArgs) Handles Button30.Click
        Panel10.Left = Panel10.Left + 50
    End Sub

    Private Sub Button29_Click_1(sender As Object, e As EventArgs) Handles Button29.Click
        Panel10.Left = Panel10.Left - 50
    End Sub

    Private Sub Label852_Click(sender As Object, e As EventArgs) Handles Label852.Click

    End Sub

    Private Sub ListBox6_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox6.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Writes every ListBox4 line to ListBox4.txt in the application folder, replacing any earlier
    ''' file, with Encoding.Default. It then shows the seconds between the two Now readings.
    ''' </summary>
    Private Sub Button31_Click_1(sender As Object, e As EventArgs) Handles Button31.Click
        Dim startTime As DateTime = Now
        Dim i As Integer
        Using writer As StreamWriter = New StreamWriter(Application.StartupPath & "\ListBox4.txt", False, System.Text.Encoding.Default)
            For i = 0 To ListBox4.Items.Count - 1
                writer.WriteLine(ListBox4.Items(i).ToString())
            Next
        End Using
        Dim endTime As DateTime = Now
        Dim spendTime = endTime.Subtract(startTime)
        MessageBox.Show(spendTime.TotalSeconds & " 秒かかりました。")

    End Sub

End Class
