' Saves and rebuilds lists of race entries shown in ListBox4, whose lines use fixed character
' columns. 記録csv and お気に入り take the selected line and append it to a CSV record file or a
' favourites text file. The Button37 handler rescans the saved s6go list. For each entry it resets
' shared fields such as renban2, ren2h and ren2n, calls other form routines and reads those fields
' back. It keeps only entries that pass a chain of label thresholds, tallies payouts by rank, and
' then overwrites the same file with a date stamp followed by the sorted list. Timer1 is stopped
' for the scan and restarted afterwards.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one CSV row from the selected ListBox4 item: the date stamp, six slices of the item
    ''' text, then label texts and shared fields. Write quotes string values and separates them with
    ''' commas.
    ''' </summary>
    Public Sub 記録csv()
        ' When a statement fails, such as a Substring on an item shorter than 20 characters,
        ' execution moves on to the next statement.
        On Error Resume Next
        Dim i, ii As Integer
        Dim fname As String
        Dim dtNow, bc1 As String
        Dim bc2 As String
        ' yyMMdd gives six digits with no separators, two each for year, month and day.
        dtNow = Me.dtNow.ToString("yyMMdd")
        ' The selection check comes before FreeFile and FileOpen, so no file number is taken when
        ' there is nothing to record.
        If Me.ListBox4.SelectedIndex < 0 Then Exit Sub
        ii = FreeFile()
        fname = "c:\mkt\fil\demeA.csv"
        If Directory.Exists(fname) Then
            FileOpen(ii, fname, OpenMode.Output)
        Else
            FileOpen(ii, fname, OpenMode.Append)
        End If
        Dim id As Integer
        Dim haf As String
        Dim hat As String
        Dim hun As String

        id = Me.ListBox4.SelectedIndex
        ' The slices use fixed offsets 0–4, 5–8, 9–10, 10–11, 13–15 and 17–19, so the item must be
        ' at least 20 characters long; hun and bc2 share character 10.
        haf = Me.ListBox4.Items.Item(id).ToString.Substring(0, 5)
        hat = Me.ListBox4.Items.Item(id).ToString.Substring(5, 4)
        hun = Me.ListBox4.Items.Item(id).ToString.Substring(9, 2)
        bc2 = Me.ListBox4.Items.Item(id).ToString.Substring(10, 2)
        bc1 = Me.ListBox4.Items.Item(id).ToString.Substring(13, 3)
        Dim rk1 As String
        rk1 = Me.ListBox4.Items.Item(id).ToString.Substring(17, 3)

        Write(ii, dtNow)
        Write(ii, haf)
        Write(ii, hat)
        Write(ii, hun)
        Write(ii, bc2)
        Write(ii, bc1)
        Write(ii, rk1)

        ' renban2 and renban3 are written with a leading space.
        Write(ii, Me.Label22.Text)
        Write(ii, " " & renban2)
        Write(ii, ren2h)
        Write(ii, renban2n)
        Write(ii, " " & renban3)
        Write(ii, renban3h)
        Write(ii, renban3n)
        Write(ii, Me.Label953.Text)
        Write(ii, syoub0)
        Write(ii, Me.Label945.Text)
        ' WriteLine writes one more empty field and ends the record, so each call adds one line.
        WriteLine(ii, "")
        FileClose(ii)
        ' Under On Error Resume Next, Err.Number still holds any error raised earlier in the
        ' method, so the confirmation appears only when no statement failed.
        If Err.Number <> 0 Then Exit Sub
        MsgBox("記録しました")

    End Sub

    ''' <summary>
    ''' Appends the selected item, unchanged, as one line to the favourites file under File1; Append
    ''' mode creates the file if it is missing.
    ''' </summary>
    Public Sub お気に入り()
        Dim i As Integer
        Dim fname As String

        fname = "c:" & File1 & "お気に入りA" & ".txx"
        i = FreeFile()
        Dim id As Integer
        id = Me.ListBox4.SelectedIndex
        ' Finally closes the file number even when the write throws, for example when nothing is
        ' selected and id is -1.
        FileOpen(i, fname, OpenMode.Append)
        Try
            PrintLine(i, Me.ListBox4.Items.Item(id))
        Finally
            FileClose(i)
        End Try

    End Sub

    Private Sub Label912_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub


    Private Sub Button34_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button34.Click
        ozu()
        ozu3()
        直前情報()
        色カラー()
        隠す()
    End Sub

    Private Sub ListBox20_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error Resume Next

    End Sub


    Private Sub ListBox20_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' When pass is 0, the handler stops here, before any file is read or the list is cleared.
        If pass = 0 Then
            MsgBox("期限が切れました")
            Exit Sub
        End If

        On Error Resume Next
        On Error Resume Next
        Dim i1, i2 As Integer
        Dim i3, i4, i5 As Integer
        Dim s3, s4, s5, s6 As String
        Dim file, ss As String
        Dim ff As Integer
        Dim ff2 As Integer
        Dim hun, him As String
        Dim ii As Integer
        Dim ii1, ii2, ii3, ii4 As Integer
        Dim d(), dh(), mns As String
        Dim waku_, ls_ As String
        Dim ls(,) As String
        Dim jj(,) As String
        Dim wk(), wk2() As String
        Dim aa, hdata(), kekka() As String
        Dim moshi As String
        Dim doitu, id, ik As Integer
        Dim s1, s2 As String
        Dim sa, bb As String
        Dim bs As String
        Dim iib, iic, iid As Integer
        Dim syoub21 As String
        Dim bb1 As String
        Dim nen As String
        Dim ii5 As Integer
        Dim ii6 As Integer
        Dim ren2n_ren2h As String
        Dim ii7, ii8, ii9, ii10, ii11, iireturn, syosu, iic2 As Integer
        Dim fwk(), sonwk As String
        Dim fdata() As String
        Dim fwk2() As String
        Dim feel, five, nami, wide, first3, total3, first2, total2 As Integer
        Dim hl As Integer

        Dim onam(50) As String

        Dim kuzun_ As String
        Dim kuz As String

        Dim ot(50) As String
        Dim ruiseki As String
        Dim s6go() As String
        Dim ksai As String
        moshi = ""
        For i = 1 To 50
            ot(i) = ""
        Next
        Me.ListBox4.Items.Clear()
        ii = 0
        i2 = 0
        ' Reads お気に入り.txx, a different name from the お気に入りA.txx that お気に入り appends to, storing its
        ' lines in ot from index 0.
        file = "c:" & File1 & "お気に入り" & ".txx"
        ff = FreeFile()

        FileOpen(ff, file, OpenMode.Input)
        Do While System.IO.File.Exists(file) AndAlso Not EOF(ff)
            ss = LineInput(ff)
            Trace.WriteLine(ss)
            ot(i2) = ss
            i2 = i2 + 1
        Loop

        FileClose(ff)
        ff2 = FreeFile()
        ff2 = FreeFile()
        For i3 = 1 To i2 - 1
            For i4 = 1 To i1 - 1
                If ot(i3).Substring(0, 12) = onam(i4).Substring(0, 12) Then
                    Me.ListBox4.Items.Add(ot(i3))
                End If
            Next
        Next
        ' Timer1 stays stopped for the whole scan, and the list is cleared so only this scan's
        ' results remain.
        Me.Timer1.Stop()
        Me.ListBox4.Items.Clear()
        kenAB = "必勝2"

        Cursor.Current = Cursors.WaitCursor
        Fs = 1

        feel = ""
        five = ""
        nami = ""
        wide = ""

        Me.ListBox4.Items.Clear()
        Dim dt As DateTime = DateTime.Now
        Dim tm As String = dt.ToString("HH:mm")


        ReDim dh(50)

        ReDim d(500)

        ReDim fdata(500)
        sonwk = ""
        bs = ""
        bb1 = ""
        mns = ""
        ' moshi holds today's yyMMdd stamp, which becomes the first line when the list is saved
        ' back.
        moshi = Format(Now, "yyMMdd")
        ' If the s6go file is missing, i1 stays 0, the loop below does not run, and the list ends
        ' with the no-match message.
        If System.IO.File.Exists("c:" & File1 & "s6go" & ".txx") = True Then

            ii = 0
            i1 = 0
            file = "c:" & File1 & "s6go" & ".txx"

            ff = FreeFile()

            FileOpen(ff, file, OpenMode.Input)
            Do Until EOF(ff)
                ss = LineInput(ff)
                Trace.WriteLine(ss)
                d(i1) = ss
                i1 = i1 + 1
            Loop

            FileClose(ff)
            ff2 = FreeFile()

        End If
        aa = "固定"
        Me.ProgressBar1.Minimum = 0
        Me.ProgressBar1.Maximum = i1
        Me.ProgressBar1.Value = 0
        iib = 0
        hl = 0
        ' Index 0 is skipped because the file's first line is the date stamp written at the end of
        ' this handler.
        For i5 = 1 To i1 - 1
            kensaku = 2
            ' Entries use the layout this handler writes: HH:mm in characters 0–4, a space, Filbc
            ' in 6–7, "# ", then Filrs in 10–11. For "10:35 03# 07…", Filbc is "03", Filrs is "07"
            ' and s1 is "1035".
            Filbc = d(i5).Substring(6, 2)
            Filrs = d(i5).Substring(10, 2)
            s1 = d(i5).Substring(0, 2) & d(i5).Substring(3, 2)
            s2 = tm.Substring(0, 2) & tm.Substring(3, 2)

            ii3 = Rsn(Val(Filbc), Val(Filrs))
            If Len(Filrs) = 1 Then Filrs = "0" & Filrs

            ' The parsed pair is copied into Fbs and Frs and shown in two labels before the
            ' routines below run.
            Fbs = Filbc
            Frs = Filrs

            Me.Label1271.Text = Fbs
            Me.Label1269.Text = Frs
            ' These shared fields are blanked for each entry, so values left from the previous
            ' entry cannot reach this entry's line or totals.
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

            ' ii1 takes the value of the full-width digit returned by nitx(Fbs), and only 2 to 6
            ' pass the check below.
            If nitx(Fbs) = "１" Then ii1 = 1
            If nitx(Fbs) = "２" Then ii1 = 2
            If nitx(Fbs) = "３" Then ii1 = 3
            If nitx(Fbs) = "４" Then ii1 = 4
            If nitx(Fbs) = "５" Then ii1 = 5
            If nitx(Fbs) = "６" Then ii1 = 6
            If nitx(Fbs) = "７" Then ii1 = 7
            If ii1 > 1 And ii1 <= 6 Then

                クリス()
                disp()

                ' Comparing zero-padded 24-hour HH:mm strings orders them by time, so ozu3 runs
                ' only after 08:00.
                If tm > "08:00" Then
                    ozu3()              'オッズ
                End If
                選手データ読む()

                色カラー()
                If syoub = "123" Then syoub = " ★"
                If syoub2 = "123" Then syoub2 = " ★"

                ' A syoub0 of 5 or less becomes the ☆ marker, just as syoub and syoub2 equal to
                ' "123" become ★.
                If syoub0 <= 5 Then syoub0 = " ☆"
                s3 = "－"
                s4 = ""
                ninki2 = ""
                hato3 = ""
                renban3 = ""

                ' All nested checks must pass: lsu(1) at least 6 and lmo(1) above 30, lts(1) at
                ' least 6 on a yellow background, and both lhst1(1) and lhst2(1) at most 18. Val
                ' gives 0 for non-numeric label text.
                If Val(lsu(1).Text) >= 6 And Val(lmo(1).Text) > 30 Then

                    If Val(lts(1).Text) >= 6 And lts(1).BackColor = Color.Yellow Then

                        If Val(lhst1(1).Text) <= 18 And Val(lhst2(1).Text) <= 18 Then

                            ' s1 and s2 are both HHmm strings, so string order matches time order.
                            ' At 14:20, s2 is "1420", which exceeds "1035". Before the entry time,
                            ' s3 stays "－" and s4 stays empty.
                            If s2 > s1 Then     'ファイナルレース発売済のみ
                                レース結果0() 'レース結果
                                If atari = 1 Then
                                    s3 = "的"
                                Else
                                    s3 = "－"
                                End If
                                If atari2 = 1 Then
                                    s4 = "的"
                                Else
                                    s4 = "－"
                                End If
                                ii6 = ii6 + 1
                            End If
                            kensaku = 0
                            ' A renban2 longer than four characters is shown as 中止 without the
                            ' odds columns; otherwise PadLeft widths keep the columns aligned.
                            If Len(renban2) > 4 Then
                                renban2 = "中止"
                                Me.ListBox4.Items.Add(d(i5).Substring(0, 5) & " " & Filbc & "# " & Filrs & "　 " & s3 & renban2)
                            Else
                                Me.ListBox4.Items.Add(d(i5).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & syoub & " " & syoub2 & " " & syoub0 & renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3))

                                ' Only ranks 1 to 3 add to the totals. The last character of ren2h
                                ' is dropped before Val, so "1230" plus one trailing character
                                ' adds 1230 to ii7 (shown in Label907) and to ii8, ii9 or ii10 by
                                ' rank.
                                If Val(ren2n) <= 3 And Val(ren2n) >= 1 Then
                                    ren2n_ren2h = Len(ren2h)
                                    ren2n_ren2h = ren2h.Substring(0, ren2n_ren2h - 1)

                                    ii7 = ii7 + Val(ren2n_ren2h)
                                    Me.Label907.Text = ii7
                                    If ren2n = 1 Then
                                        ii8 = ii8 + Val(ren2n_ren2h)
                                    End If
                                    If ren2n = 2 Then
                                        ii9 = ii9 + Val(ren2n_ren2h)
                                    End If
                                    If ren2n = 3 Then
                                        ii10 = ii10 + Val(ren2n_ren2h)
                                    End If

                                    ' ren3h is trimmed the same way into iireturn and then split
                                    ' into syosu, iic and iid by ren2n, not by ren3n.
                                    ren2n_ren2h = Len(ren3h)
                                    ren2n_ren2h = ren3h.Substring(0, ren2n_ren2h - 1)
                                    iireturn = iireturn + Val(ren2n_ren2h)

                                    If ren2n = 1 Then

                                        syosu = syosu + Val(ren2n_ren2h)
                                    End If
                                    If ren2n = 2 Then

                                        iic = iic + Val(ren2n_ren2h)

                                    End If
                                    If ren2n = 3 Then

                                        iid = iid + Val(ren2n_ren2h)

                                    End If

                                End If

                            End If
                            ' iib counts every entry that passed the filters, 中止 ones included;
                            ' feel, five, nami and wide count them by ren2n as 1, 2, 3 and 4 or
                            ' more.
                            ii2 = 1
                            iib = iib + 1

                            If Val(ren2n) = 1 Then

                                feel = feel + 1

                            End If
                            If Val(ren2n) = 2 Then

                                five = five + 1

                            End If
                            If Val(ren2n) = 3 Then

                                nami = nami + 1

                            End If
                            If Val(ren2n) >= 4 Then

                                wide = wide + 1

                            End If

                        End If

                    End If

                End If

            End If
            Me.ProgressBar1.Value = i5
        Next
        Me.ProgressBar1.Minimum = 0
        Me.ProgressBar1.Maximum = i1
        Me.ProgressBar1.Value = 0


        ' Whether the count goes to Label71 or the message item is added, the list is still saved
        ' below.
        If iib <> 0 Then
            Me.Label71.Text = iib & " 件"
        Else
            Me.ListBox4.Items.Add("該当するレースはありません")
        End If
        ' Items start with their HH:mm time, so sorting them as text puts them in time order
        ' before they are saved.
        Me.ListBox4.Sorted() = True
        Fs = 1
        記録2()
        Me.ListBox4.Focus()

        ' Overwrites the s6go file with the moshi stamp followed by every ListBox4 item; the next
        ' run reads these lines back, starting at index 1.
        file = "c:" & File1 & "s6go" & ".txx"
        ff2 = FreeFile()

        FileOpen(ff2, file, OpenMode.Output)
        PrintLine(ff2, moshi)
        For ik = 0 To Me.ListBox4.Items.Count - 1
            PrintLine(ff2, Me.ListBox4.Items.Item(ik).ToString)
        Next
        FileClose(ff2)
        Cursor.Current = Cursors.Default
        クリス()
        kensaku = 0
        ' kensaku is reset and Timer1 restarted only after the file has been written.
        Me.Timer1.Start()
    End Sub
End Class
