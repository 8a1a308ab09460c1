' Wires numbered label controls into indexed arrays and ranks six entries from letter grades shown
' in those labels. It also answers a selection in ListBox5 by filtering lines of a local text file
' into ListBox1, and downloads one HTML page per race for twelve races. Each page is split into
' the text between tags and searched for marker fragments, and a summary line per race goes to
' ListBox2 and Label436. The members share form-level state: Fbs (two-character code from the
' selection), Label1271 (the same code, read back when building the download path), Resc (current
' race number) and File1 (path fragment for local files). 配列2 must run before 通信簿計, because the
' ranking reads the ltu arrays that 配列2 fills.
Option Explicit On
Imports System
Imports System.IO
Imports System.Text
Imports System.Diagnostics


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the label arrays so other code can loop over controls by index; every array is used
    ''' from index 1, and slot 0 stays Nothing.
    ''' </summary>
    Public Sub 配列2()
        ' ReDim without Preserve discards earlier contents. The arrays that are sized here but not
        ' assigned below (lbst2o, lbst210, lbsto, lbst10, lnin, lh1, lh2, lres, lres3) hold only
        ' Nothing when this method ends.
        ReDim lhp(6), lnk(6), lp(12), latr(12), lc(12), latmk2(12), latmk1(12), latmo(3), latm(3), lozk1(12), lozk2(12)
        ReDim lbst2o(12), lbst210(12), lbsto(12), lbst10(12), lna4(6), ltu10(6), ltu11(6), ltu12(6), ltu7(6), ltu8(6), ltu9(6), _
        ltu6(6), ltu5(6), ltu4(6), ltu3(6), ltu2(6), ltu1(6), lnin(277), lh1(23), lh2(23), lres(12), lres3(12)

        ' The six-slot arrays pair indices 1–3 and 4–6 with labels in descending number order,
        ' e.g. lnk(1) = Label1230 and lnk(6) = Label1231. Each index is assigned exactly once, so
        ' the interleaved order of the statements does not matter.
        lnk(1) = Label1230
        lnk(4) = Label1233
        lnk(2) = Label1235
        lnk(5) = Label1232
        lnk(3) = Label1234
        lnk(6) = Label1231

        lhp(1) = Label925
        lhp(4) = Label928
        lhp(2) = Label930
        lhp(5) = Label927
        lhp(3) = Label929
        lhp(6) = Label926
        lna4(1) = Label1284

        lna4(4) = Label1281
        lna4(2) = Label1283
        lna4(5) = Label1280
        lna4(3) = Label1282
        lna4(6) = Label1279

        ' Slots 1–6 and 7–12 come from two separate label ranges (Label447–445 with Label122–120,
        ' and Label119–114), so the twelve entries are not one contiguous run of label numbers.
        lp(1) = Label447
        lp(7) = Label119
        lp(2) = Label446
        lp(8) = Label118
        lp(3) = Label445
        lp(9) = Label117
        lp(4) = Label122
        lp(10) = Label116
        lp(5) = Label121
        lp(11) = Label115
        lp(6) = Label120
        lp(12) = Label114

        latr(1) = Label113
        latr(7) = Label107
        latr(2) = Label112
        latr(8) = Label106
        latr(3) = Label111
        latr(9) = Label105
        latr(4) = Label110
        latr(10) = Label104
        latr(5) = Label109
        latr(11) = Label103
        latr(6) = Label108
        latr(12) = Label102

        lc(1) = Label101
        lc(7) = Label95
        lc(2) = Label100
        lc(8) = Label94
        lc(3) = Label99
        lc(9) = Label93
        lc(4) = Label98
        lc(10) = Label92
        lc(5) = Label97
        lc(11) = Label91
        lc(6) = Label96
        lc(12) = Label90

        latmk2(1) = Label51
        latmk2(7) = Label45
        latmk2(2) = Label50
        latmk2(8) = Label44
        latmk2(3) = Label49
        latmk2(9) = Label43
        latmk2(4) = Label48
        latmk2(10) = Label42
        latmk2(5) = Label47
        latmk2(11) = Label41
        latmk2(6) = Label46
        latmk2(12) = Label40

        latmk1(1) = Label66
        latmk1(7) = Label57
        latmk1(2) = Label65
        latmk1(8) = Label56
        latmk1(3) = Label64
        latmk1(9) = Label55
        latmk1(4) = Label63
        latmk1(10) = Label54
        latmk1(5) = Label59
        latmk1(11) = Label53
        latmk1(6) = Label58
        latmk1(12) = Label52

        latmo(1) = Label62
        latmo(3) = Label60
        latmo(2) = Label61

        latm(1) = Label69
        latm(3) = Label67
        latm(2) = Label68

        lozk1(1) = Label12
        lozk1(3) = Label7
        lozk1(2) = Label8
        lozk1(4) = Label15
        lozk1(5) = Label18
        lozk1(7) = Label14
        lozk1(6) = Label16
        lozk1(8) = Label13
        lozk1(9) = Label27
        lozk1(11) = Label25
        lozk1(10) = Label26
        lozk1(12) = Label19

        lozk2(1) = Label31
        lozk2(7) = Label33
        lozk2(2) = Label30
        lozk2(8) = Label32
        lozk2(3) = Label29
        lozk2(9) = Label39
        lozk2(4) = Label28
        lozk2(10) = Label38
        lozk2(5) = Label35
        lozk2(11) = Label37
        lozk2(6) = Label34
        lozk2(12) = Label36

        ' ltu12 is the output column that 通信簿計 writes totals into; ltu1 to ltu11 are the eleven
        ' grade columns it reads.
        ltu12(1) = Label489
        ltu12(4) = Label486
        ltu12(2) = Label488
        ltu12(5) = Label479
        ltu12(3) = Label487
        ltu12(6) = Label478
        ltu11(1) = Label1368
        ltu11(4) = Label1365
        ltu11(2) = Label1367
        ltu11(5) = Label1364
        ltu11(3) = Label1366
        ltu11(6) = Label1363
        ltu10(1) = Label1374
        ltu10(4) = Label1371
        ltu10(2) = Label1373
        ltu10(5) = Label1370
        ltu10(3) = Label1372
        ltu10(6) = Label1369
        ltu7(1) = Label1356
        ltu7(4) = Label1353
        ltu7(2) = Label1355
        ltu7(5) = Label1352
        ltu7(3) = Label1354
        ltu7(6) = Label1351
        ltu8(1) = Label1350
        ltu8(4) = Label1347
        ltu8(2) = Label1349
        ltu8(5) = Label1346
        ltu8(3) = Label1348
        ltu8(6) = Label1345
        ltu9(1) = Label1344
        ltu9(4) = Label1341
        ltu9(2) = Label1343
        ltu9(5) = Label1340
        ltu9(3) = Label1342
        ltu9(6) = Label1339
        ltu6(1) = Label1326
        ltu6(4) = Label1323
        ltu6(2) = Label1325
        ltu6(5) = Label1322
        ltu6(3) = Label1324
        ltu6(6) = Label1321
        ltu5(1) = Label1332
        ltu5(4) = Label1329
        ltu5(2) = Label1331
        ltu5(5) = Label1328
        ltu5(3) = Label1330
        ltu5(6) = Label1327
        ltu4(1) = Label1338
        ltu4(4) = Label1335
        ltu4(2) = Label1337
        ltu4(5) = Label1334
        ltu4(3) = Label1336
        ltu4(6) = Label1333
        ltu3(1) = Label1308
        ltu3(4) = Label1305
        ltu3(2) = Label1307
        ltu3(5) = Label1304
        ltu3(3) = Label1306
        ltu3(6) = Label1303
        ltu2(1) = Label1302
        ltu2(4) = Label1299
        ltu2(2) = Label1301
        ltu2(5) = Label1298
        ltu2(3) = Label1300
        ltu2(6) = Label1297
        ltu1(1) = Label1296
        ltu1(4) = Label1293
        ltu1(2) = Label1295
        ltu1(5) = Label1292
        ltu1(3) = Label1294
        ltu1(6) = Label1291
    End Sub

    ''' <summary>
    ''' Totals eleven grade labels per entry, scoring A as 3, B as 2, C as 1 and any other text as
    ''' 0, so an entry's total is 0 to 33. All ltu arrays must already be filled by 配列2, or the
    ''' first .Text access throws.
    ''' </summary>
    Public Sub 通信簿計()
        Dim e(6) As Single, i, j As Integer
        For i = 1 To 6
            If ltu1(i).Text = "A" Then e(i) = e(i) + 3
            If ltu1(i).Text = "B" Then e(i) = e(i) + 2
            If ltu1(i).Text = "C" Then e(i) = e(i) + 1
            If ltu2(i).Text = "A" Then e(i) = e(i) + 3
            If ltu2(i).Text = "B" Then e(i) = e(i) + 2
            If ltu2(i).Text = "C" Then e(i) = e(i) + 1
            If ltu3(i).Text = "A" Then e(i) = e(i) + 3
            If ltu3(i).Text = "B" Then e(i) = e(i) + 2
            If ltu3(i).Text = "C" Then e(i) = e(i) + 1
            If ltu4(i).Text = "A" Then e(i) = e(i) + 3
            If ltu4(i).Text = "B" Then e(i) = e(i) + 2
            If ltu4(i).Text = "C" Then e(i) = e(i) + 1
            If ltu5(i).Text = "A" Then e(i) = e(i) + 3
            If ltu5(i).Text = "B" Then e(i) = e(i) + 2
            If ltu5(i).Text = "C" Then e(i) = e(i) + 1
            If ltu6(i).Text = "A" Then e(i) = e(i) + 3
            If ltu6(i).Text = "B" Then e(i) = e(i) + 2
            If ltu6(i).Text = "C" Then e(i) = e(i) + 1
            If ltu7(i).Text = "A" Then e(i) = e(i) + 3
            If ltu7(i).Text = "B" Then e(i) = e(i) + 2
            If ltu7(i).Text = "C" Then e(i) = e(i) + 1
            If ltu8(i).Text = "A" Then e(i) = e(i) + 3
            If ltu8(i).Text = "B" Then e(i) = e(i) + 2
            If ltu8(i).Text = "C" Then e(i) = e(i) + 1
            If ltu9(i).Text = "A" Then e(i) = e(i) + 3
            If ltu9(i).Text = "B" Then e(i) = e(i) + 2
            If ltu9(i).Text = "C" Then e(i) = e(i) + 1
            If ltu10(i).Text = "A" Then e(i) = e(i) + 3
            If ltu10(i).Text = "B" Then e(i) = e(i) + 2
            If ltu10(i).Text = "C" Then e(i) = e(i) + 1
            If ltu11(i).Text = "A" Then e(i) = e(i) + 3
            If ltu11(i).Text = "B" Then e(i) = e(i) + 2
            If ltu11(i).Text = "C" Then e(i) = e(i) + 1
        Next i
        For j = 1 To 6
            ' Adds a tie-break fraction of (6 − j)/10, so entry 1 gains 0.5 and entry 6 gains 0.
            ' If entries 2 and 5 both total 20, they show 20.4 and 20.1 and entry 2 ranks higher.
            ' Because the totals are whole numbers and the fractions differ by less than 1, no two
            ' values can be equal.
            ltu12(j).Text = e(j) + (6 - j) / 10
        Next j
        ' An entry's rank is 1 plus the number of entries with a strictly larger value, read back
        ' from the label text with Val. The values are always distinct, so the ranks are exactly 1
        ' to 6.
        Dim gao(6) As Integer, f1, f2, f4 As Integer
        For f1 = 1 To 6
            gao(f1) = 1
            For f2 = 1 To 6
                If Val(ltu12(f1).Text) < Val(ltu12(f2).Text) Then gao(f1) = gao(f1) + 1
            Next f2
        Next f1
        ' Writes the entry number for ranks 1–5 into five labels; the entry ranked 6 is not shown.
        ' For example, if entry 3 has the highest value, Label496 shows 3.
        For f4 = 1 To 6
            If gao(f4) = 1 Then Label496.Text = f4
            If gao(f4) = 2 Then Label511.Text = f4
            If gao(f4) = 3 Then Label510.Text = f4
            If gao(f4) = 4 Then Label514.Text = f4
            If gao(f4) = 5 Then Label512.Text = f4
        Next f4
    End Sub

    ''' <summary>
    ''' When pass is 0 the handler only beeps and shows a message. Otherwise it takes the first two
    ''' characters of the selected text as Fbs, so the text must be at least two characters long or
    ''' Substring throws.
    ''' </summary>
    Private Sub ListBox5_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox5.SelectedIndexChanged
        If pass = 0 Then
            Beep()
            MsgBox("期限が切れました")
            Exit Sub
        End If
        クリス()
        Fbs = ListBox5.Text.Substring(0, 2)
        Panel2.Visible = True
        ' Label1271 keeps the code after the handler returns; レース結果4 reads it back as ss1 to build
        ' its download path.
        Label1271.Text = Fbs
        検索0()
        ListBox1.Visible = True
        deme()
    End Sub
    ''' <summary>
    ''' Runs レース結果4 once for each race number 1 to 12 through the shared Resc counter. ListBox2 is
    ''' cleared first, so afterwards it holds at most one line per race, in race order. ryomu is 1
    ''' while the loop runs and 0 afterwards.
    ''' </summary>
    Public Sub レース()
        Cursor.Current = Cursors.WaitCursor
        ListBox2.Items.Clear()
        ryomu = 1
        Resc = 0
        Dim f1 As Integer
        For f1 = 1 To 12
            Resc = Resc + 1
            レース結果4()
        Next f1
        ryomu = 0
    End Sub
    Public Sub レース結果4()
        ' Because of this statement, a failed Substring moves on to the next statement instead of
        ' leaving the sub; a failed download or read is checked through Err and leaves the sub.
        On Error Resume Next
        ' Each found flag (tyo1 to tyo5, tyo9, tyo12) pairs with an index variable (tyo66, tyo7,
        ' tyo6, ip, tyo11, agr, tyo10). The index records which fragment held a marker, and the
        ' flag stops later fragments from replacing it.
        Dim Ashi As Integer
        Dim Koui As Integer, kaisu As Long
        Dim ss1 As String
        Dim bshu As Integer
        Dim tyo0 As Integer, tyo1 As Integer, tyo2 As Integer, tyo3 As Integer, tyo4 As Integer
        Dim sedf As System.IO.StreamReader
        Dim itiban As String
        Dim recnum() As String
        Dim t0 As Integer
        Dim fy As System.IO.FileInfo
        Dim ttt As Integer, i0, sen As Integer
        Dim cnak() As Integer
        Dim recnum2() As String, recnum0() As String
        Dim tyo5 As Integer, ip As Integer, agr As Integer
        Dim l3 As Integer
        Dim kabe As String
        Dim ar, ab, aaa As String
        Dim itir() As Integer
        Dim tyo6, tyo7, tyo8 As Integer
        Dim tyo9 As Integer, tyo66 As Integer, tyo10 As Integer, tyo11 As Integer, iti As Integer, tyo12 As Integer
        Dim mit() As String, reco2() As String, kossu() As String
        Dim L1 As Integer
        Dim wb As New System.Net.WebClient
        ReDim recnum(30), recnum2(30), recnum0(30), cnak(6), itir(6), mit(5000), reco2(2500), kossu(2500)
        L1 = 0
        Dim kaito As Long
        Dim it1, iku1 As Integer
        sen = 1
        Dim recnum1() As String
        Dim mito() As String
        ReDim recnum1(5000), mito(2000)
        ss1 = Label1271.Text
        ' Turns the race number into two digits: Resc 3 gives "03" and Resc 12 gives "12". A
        ' three-digit value would take two characters of Frs instead, but レース only passes 1 to 12.
        kabe = CStr(Resc)
        If Len(kabe) = 3 Then kabe = Frs.Substring(1, 2)
        If Len(kabe) = 1 Then kabe = "0" + kabe
        ' Clears Err so that the check after the read reflects only the download and the file
        ' read.
        Err.Clear()
        ' Saves the page for this race to the local file "c:" + File1 + "kt.txt", overwriting the
        ' previous race's copy; the path uses the code from Label1271 and the two-digit race
        ' number.
        wb.DownloadFile("http://www.mbrace.or.jp/od/O/" + ss1 + "/ON" + kabe + ".html", "c:" + File1 + "kt.txt")
        wb.Dispose()

        itiban = "c:" + File1 + "kt.txt"
        sedf = New System.IO.StreamReader(itiban, System.Text.Encoding.Default)
        aaa = sedf.ReadToEnd()
        sedf.Close()
        If Err.Number <> 0 Then Exit Sub
        ' FileInfo.Delete does not raise an error when the file is absent, so this step also
        ' succeeds when the file does not exist.
        fy = New System.IO.FileInfo("C:\mkt\fil\k.txt")
        fy.Delete()
        t0 = 0
        kaisu = Len(aaa)
        ' Pages longer than 20000 characters are skipped here, and the check at label 10 skips
        ' anything over 3000, so only pages of at most 3000 characters are parsed.
        If kaisu > 20000 Then
            Exit Sub
        End If
        If kaito > 20000 Then
            Exit Sub
        End If
        ttt = 1
10:

        kaisu = Len(aaa)
        If kaisu > 3000 Then
            Exit Sub
        End If
        Koui = 0
        i0 = 0
        ' Scans each character: ">" records its 1-based position in bshu, and "<" takes the text
        ' from just after the last ">" up to this "<". For "<b>12</b>", the second "<" is at
        ' position 7 and bshu is 3, so Substring(3, 3) gives "12".
        For Ashi = 1 To kaisu
            ss1 = aaa
            If ss1.Substring(Ashi - 1, 1) = ">" Then bshu = Ashi
            If ss1.Substring(Ashi - 1, 1) = "<" Then tyo0 = Ashi
            If ss1.Substring(Ashi - 1, 1) = "<" Then
                Koui = Koui + 1
                mit(Koui) = ss1.Substring(bshu, tyo0 - bshu - 1)
                ' Empty fragments and a lone space are dropped. Kept fragments are copied down to
                ' mit(1..i0) and echoed, numbered, into ListBox3. Koui is never less than i0, so
                ' the copy only overwrites fragments that have already been read.
                If mit(Koui) > " " Then
                    i0 = i0 + 1
                    mit(i0) = mit(Koui)
                    ListBox3.Items.Add(i0 & " " & mit(i0))
                    ' Each marker search is limited to a range of fragment numbers and to the
                    ' first few start offsets of the fragment, so a marker that appears later in
                    ' the text is not found.
                    If i0 > 350 And tyo2 = 0 Then
                        t0 = 1
                        Do
                            If mit(i0).Substring(t0 - 1, 6) = "｣ｲﾏ｢ﾃｱ" Then
                                tyo7 = i0
                                tyo2 = 1
                                Exit Do
                            End If
                            t0 = t0 + 1
                            If t0 > 10 Then Exit Do
                        Loop
                    End If
                    If i0 > 480 Then
                        t0 = 1
                        Do
                            ' No found flag is set here, so tyo8 ends up holding the last fragment
                            ' after the 480th that matches, not the first.
                            If mit(i0).Substring(t0 - 1, 29) = "&nbsp;&nbsp;0.0-&nbsp;&nbsp;0" Then
                                tyo8 = i0
                                Exit Do
                            End If
                            t0 = t0 + 1
                            If t0 > 35 Then Exit Do
                        Loop
                        ' Because this test sits inside the i0 > 480 block, it only sees fragments
                        ' after the 480th.
                        If i0 > 350 And tyo3 = 0 Then
                            t0 = 1
                            Do
                                If mit(i0).Substring(t0 - 1, 5) = "ﾃｱ｡｡ｾ" Then
                                    tyo6 = i0
                                    tyo3 = 1
                                    Exit Do
                                End If
                                t0 = t0 + 1
                                If t0 > 10 Then Exit Do
                            Loop
                        End If
                        If i0 > 500 And tyo12 = 0 Then
                            t0 = 1
                            Do
                                If mit(i0).Substring(t0 - 1, 6) = "ﾊ｣｡｡ｾ｡" Then
                                    tyo10 = i0
                                    tyo12 = 1
                                    Exit Do
                                End If
                                t0 = t0 + 1
                                If t0 > 10 Then Exit Do
                            Loop

                        End If
                    End If

                    ' Looks only at fragments 1–9. The length guard lets it test only start
                    ' positions where all eight characters fit.
                    If kaisu < 3000 And tyo4 = 0 And i0 < 10 Then
                        t0 = 1
                        Do
                            If Len(mit(i0)) >= t0 + 7 AndAlso mit(i0).Substring(t0 - 1, 8) = "･・ｼ･ｹｷ・ﾌ" Then
                                ip = i0
                                tyo4 = 1
                                Exit Do
                            End If
                            t0 = t0 + 1
                            If t0 > 9 Then Exit Do
                        Loop
                    End If

                    If kaisu < 3000 And tyo9 = 0 And i0 < 15 Then
                        it1 = Len(mit(i0))
                        If it1 > 5 Then
                            For t0 = 1 To it1 - 5
                                If mit(i0).Substring(t0 - 1, 4) = "ﾃｱｾ｡" Then
                                    agr = i0
                                    tyo9 = 1
                                    Exit For
                                End If
                            Next t0
                        End If
                    End If

                    ' Records the first fragment anywhere in the page that holds this marker. The
                    ' summary below reads the two fragments that follow it.
                    If kaisu < 3000 And tyo1 = 0 Then

                        it1 = Len(mit(i0))
                        If it1 > 5 Then
                            For t0 = 1 To it1 - 5
                                If mit(i0).Substring(t0 - 1, 6) = "｣ｳﾏ｢ﾃｱ" Then
                                    tyo66 = i0
                                    tyo1 = 1
                                    Exit For
                                End If
                            Next t0
                        End If
                    End If

                    ' Searches for the same six-character marker as the i0 > 350 search, but over
                    ' every fragment, keeping the first match in tyo11.
                    If kaisu < 3000 And tyo5 = 0 Then
                        it1 = Len(mit(i0))
                        If it1 > 6 Then
                            For t0 = 1 To it1 - 6
                                If mit(i0).Substring(t0 - 1, 6) = "｣ｲﾏ｢ﾃｱ" Then
                                    tyo11 = i0
                                    tyo5 = 1
                                    Exit For
                                End If
                            Next t0
                        End If
                    End If

                End If
            End If
        Next Ashi
        ' ttt becomes 2 here, so the jump back to label 10 is not taken and the page is scanned
        ' once.
        ttt = ttt + 1
        If ttt <= 1 Then GoTo 10
        If kaisu < 3000 Then
            ar = mit(ip + 1).Substring(0, 1)
            ab = mit(ip + 2).Substring(0, 1)
            aaa = mit(ip + 3).Substring(0, 1)
            it1 = Len(mit(tyo66 + 2))
            ' Looks for the marker character from zero-based index 1 onward, so a marker at index
            ' 0 is not found. A match at index k sets iti to k, and Substring(0, iti) becomes the
            ' k characters before it; with no match, iti stays 0 and the amount is empty.
            For ttt = 1 To it1
                If mit(tyo66 + 2).Substring(ttt, 1) = "ｱ" Then
                    iti = ttt
                    Exit For
                End If
            Next ttt
            If iti > 2 Then
                iku1 = Len(mit(tyo66 + 2).Substring(0, iti))
                If iku1 = 3 Then kabe = "    "
                If iku1 = 3 Then kabe = "    "
                If iku1 = 4 Then kabe = "   "
                If iku1 = 5 Then kabe = "  "
                If iku1 = 6 Then kabe = " "
            End If
            ' Builds the two-digit race number at the start of the summary line.
            If Resc < 10 Then
                ar = "0" + CStr(Resc)
            Else
                ar = CStr(Resc)
            End If
            If mit(tyo66 + 1) <> "" Then
                ' Composite formatting applies "#,##0" only to numeric values. The amount here is
                ' a string, so it is inserted unchanged and right-aligned in nine characters, e.g.
                ' "1,230" becomes "    1,230". Label436 below is updated even when no line is
                ' added.
                ListBox2.Items.Add(ar & " " & mit(tyo66 + 1) & String.Format("{0,9:#,##0}", mit(tyo66 + 2).Substring(0, iti)) & "円")
            End If
            Label436.Text = ar & " " & mit(tyo66 + 1) & String.Format("{0,9:#,##0}", mit(tyo66 + 2).Substring(0, iti)) & "円"

            ' Joins the characters at zero-based indices 0, 2 and 4 of the fragment after the
            ' marker and reads them with Val, e.g. "1-2-3" gives 123.
            l3 = Val(mit(tyo66 + 1).Substring(0, 1) & mit(tyo66 + 1).Substring(2, 1) & mit(tyo66 + 1).Substring(4, 1))
            For ttt = 1 To 10
                If mit(tyo11 + 2).Substring(0, 1) = "ｱ" Then
                    iti = ttt
                    Exit For
                End If
            Next ttt
        End If
    End Sub

    ''' <summary>
    ''' Reads every line of the local file "c:" + File1 + "rtm.txt" and writes each one to the trace
    ''' listeners. It then lists in ListBox1 the lines whose characters at zero-based 6–7 equal Fbs,
    ''' keeping their count in cn1.
    ''' </summary>
    Public Sub 検索0()
        Dim itiraneo() As String, tana() As String, tuna() As String
        ' The arrays have 300 slots starting at index 1, so a file longer than 300 lines raises an
        ' index error. There is no error handler in this sub.
        ReDim itiraneo(300), tana(300), tuna(300)
        ListBox1.Items.Clear()
        Dim fileno, reco As Integer, s1 As String
        Dim f1, f3 As Integer
        fileno = FreeFile()
        reco = 0
        FileOpen(fileno, "c:" & File1 & "rtm.txt", OpenMode.Input)
        Do Until EOF(fileno)
            reco = reco + 1
            tuna(reco) = LineInput(fileno)
            s1 = tuna(reco)
            Trace.WriteLine(s1)
        Loop
        FileClose(fileno)
        cn1 = 0
        For f1 = 1 To reco
            ' Every line must be at least 8 characters long or Substring throws. For example, with
            ' Fbs "12", a line "ABCDEF12XYZ" is kept.
            If tuna(f1).Substring(6, 2) = Fbs Then
                cn1 = cn1 + 1
                itiraneo(cn1) = tuna(f1)
            End If
        Next f1
        For f3 = 1 To cn1
            ListBox1.Items.Add(itiraneo(f3))
        Next f3
    End Sub

    ''' <summary>
    ''' Shows Frs in Label77, calls 競艇場, then points WebBrowser1 at the page built from Fbs and Frs.
    ''' Script errors on that page are suppressed, so they produce no dialogs.
    ''' </summary>
    Public Sub オッズ旧()
        WebBrowser1.ScriptErrorsSuppressed = True
        Label77.Text = Frs
        競艇場()
        Dim itranelo As String
        itranelo = Today.AddDays(0)
        ' Slices the date's default string form at fixed positions, which assumes a four-digit
        ' year, a one-character separator, a two-digit month, another separator and a two-digit
        ' day.
        itranelo = itranelo.Substring(0, 4) & itranelo.Substring(5, 2) & itranelo.Substring(8, 2)
        Dim ktem As String
        ' Moves the date back Filnos(Val(Fbs)) − 1 days: a stored value of 1 gives today and 3
        ' gives two days earlier.
        ktem = Today.AddDays(-Filnos(Val(Fbs)) + 1)
        ktem = ktem.Substring(0, 4) & ktem.Substring(5, 2) & ktem.Substring(8, 2)
        WebBrowser1.Url = New Uri("http://www.mbrace.or.jp/od/O/" & Fbs & "/ON" & Frs & ".html")
        ' Pumps window messages until the page has fully loaded, so オッズ旧2 does not read a partly
        ' loaded document. Other UI events can run during this loop.
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete And WebBrowser1.IsBusy = False
        オッズ旧2()
    End Sub
End Class
