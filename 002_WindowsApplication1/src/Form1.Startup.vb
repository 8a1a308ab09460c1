' Sets up and drives the main form and its race screens. Load creates the working folders under
' C:\mkt, hides panels and writes a version marker file. It then ends the process unless the
' program runs from the expected path, reads settings through Form3 and calls the setup routines.
' disp picks a race by Fbs/Frs, fills six rows of labels from fixed-width columns, ranks the six
' entries by score and passes the ranking to Form2.集計44. レース結果 downloads a results page, splits it
' into the texts between tags and fills result labels and shared fields; 削除 deletes collected .TXT
' and .lzh files and stops Timer1.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Lists matching files first and deletes them afterwards, so each Dir() enumeration runs to
    ''' its end over a folder it has not yet changed.
    ''' </summary>
    Public Sub 削除()

        ' Any failure, such as a missing folder or a locked file, is skipped and the next
        ' statement runs, so a run can delete only some of the files.
        On Error Resume Next
        On Error Resume Next
        Dim syk As String
        Dim fn As Integer
        Dim File() As String
        ' syk is a String used as a counter: "0" + 1 converts to 1 and is stored back as "1", and
        ' so on, so For fn = 1 To syk counts the names found.
        syk = CStr(0)
        ' Slot 0 is never filled because counting starts at 1. A 401st name raises an error that
        ' On Error Resume Next skips, so that name is not stored.
        ReDim File(400)

        Dim s As String
        s = Dir("c:" & File1 & "*.TXT", FileAttribute.Normal)
        Do Until s = ""
            syk = syk + 1

            File(syk) = s
            s = Dir()
        Loop
        For fn = 1 To syk
            Kill("c:" & File1 & File(fn))
        Next

        ' The counter is reset so the second pass reuses File from index 1.
        syk = CStr(0)
        ' This pattern has no "c:" prefix, so File1 is used exactly as it stands for the .lzh
        ' pass.
        s = Dir(File1 & "*.lzh", FileAttribute.Normal)
        Do Until s = ""
            syk = syk + 1

            File(syk) = s
            s = Dir()
        Loop
        For fn = 1 To syk
            Kill(File1 & File(fn))
        Next
        ' Removes this one fixed file after the two pattern passes, and Timer1 is stopped only
        ' after all deletions have been tried.
        System.IO.File.Delete("C:\mkt\myfil\fil\dn.txt")
        Timer1.Stop()


    End Sub
    Public Sub 終了()
    End Sub
    ''' <summary>
    ''' Load order matters: folders are created before any file is written, and the path check runs
    ''' before settings are read and setup routines are called.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sy As String
        Dim day As String
        ' The "ddd" format gives the weekday abbreviation of the current culture, which is shown
        ' in brackets in the title.
        day = Today.ToString("ddd")
        ProgressBar1.Minimum = 0
        ProgressBar1.Value = 0

        ' From here on a failing step is skipped, so later setup still runs if a file or folder is
        ' missing.
        On Error Resume Next
        Dim kanrisyasen As String
        Dim Fln As Integer
        Dim FileName As String
        Dim h As String
        Dim k As String
        kanrisyasen = System.Windows.Forms.SystemInformation.UserDomainName

        Me.Height = 550
        Me.Width = 884
        ' Makes sure the C:\mkt tree exists before the sk folder check; CreateDirectory also
        ' creates any missing parent folders.
        Call フォルダの有無kt()
        If System.IO.Directory.Exists("C:\mkt\fil\sk\") Then

        Else
            System.IO.Directory.CreateDirectory("C:\mkt\fil\sk\")
        End If

        Panel14.Visible = False
        Button31.Visible = False
        Panel22.Visible = False
        Panel7.Visible = False
        Panel7.Left = 0
        Panel7.Top = 460
        Panel6.Visible = False
        Panel9.Visible = False
        Panel13.Visible = False
        Panel21.Visible = False
        Panel23.Visible = False
        Panel11.Visible = False
        Panel19.Visible = False
        Button1.Visible = False
        Panel27.Visible = False
        Panel28.Visible = False
        ' h is the version text, used both in the window title and in the marker file.
        h = "4.01"

        Me.Text = "必勝舟券「ボーケン4」 Ver " & h & "  " & CStr(Today) & "(" & day & ")"

        ListBox1.Visible = False


        ' OpenMode.Output replaces any earlier contents, so the marker file holds only the current
        ' version text.
        FileName = FolderName0 & "\vfbken4.txx"
        Fln = FreeFile()
        FileOpen(Fln, FileName, OpenMode.Output)
        Print(Fln, h)
        FileClose(Fln)
        sy = System.Reflection.Assembly.GetExecutingAssembly.Location
        ' The path must name the install place (compared as Windows compares paths). If it does
        ' not, End stops the process here and no later Load step runs.
        If String.Compare(sy, IO.Path.GetFullPath("C:\mkt\bken4.exe"), True) <> 0 Then
            MsgBox("bken-st.exeをダブルクリックしてください")
            End
        End If

        Me.Show()

        ' k is preset so that it stays empty when ti.txt is missing or empty.
        k = ""
        FileName = "c:\mkt\fil\ti.txt"
        Fln = FreeFile()
        ' Input reads the first comma- or line-delimited field of ti.txt into k.
        FileOpen(Fln, FileName, OpenMode.Input)
        Input(Fln, k)
        FileClose(Fln)

        ' Reopening the same file for Output empties ti.txt, so its value survives only in k.
        FileOpen(Fln, FileName, OpenMode.Output)
        Input(Fln, "")
        FileClose(Fln)
        Dim path As String
        path = Application.StartupPath()

        Panel22.Visible = False

        Dim n As String
        n = CStr(0)

        Me.Show()
        ' pass and Filpas are tested right after this call.
        Form3.レジストリ読む()
        ' ダウンp runs only when pass is 0 and Filpas is exactly 8 characters long.
        If pass = 0 And Len(Filpas) = 8 Then
            Form3.ダウンp()
        End If

        ' pass is tested again because the calls above may have changed it.
        If pass = 0 Then
            Form3.pas書く()
        End If

        ' Before the fixed cut-off date in this test, TextBox1 is cleared and pass is set to 1,
        ' whatever the earlier steps left.
        If Today < CDate("2025/12/31") Then
            TextBox1.Text = ""
            pass = 1
        End If

        FileName = FolderName0 & "\vfbken4.txx"
        Fln = FreeFile()
        FileOpen(Fln, FileName, OpenMode.Output)
        Print(Fln, h)
        FileClose(Fln)


        配列()
        配列2()
        成績表1()
        日付()
        ファイル読む()
        早見2()

        ' Cleared after setup, so no race is selected until something sets these again.
        Fbs = ""
        Frs = ""
    End Sub

    ''' <summary>
    ''' Only the existence of C:\mkt\dat\ is checked. When it exists, nothing is created, even if
    ''' fil or myfil is missing.
    ''' </summary>
    Public Sub フォルダの有無kt()

        If System.IO.Directory.Exists("C:\mkt\dat\") Then

        Else

            System.IO.Directory.CreateDirectory("C:\mkt")
            System.IO.Directory.CreateDirectory("C:\mkt\fil")
            System.IO.Directory.CreateDirectory("C:\mkt\myfil")

            System.IO.Directory.CreateDirectory("C:\mkt\dat")
            System.IO.Directory.CreateDirectory("C:\mkt\dat\1000")
            System.IO.Directory.CreateDirectory("C:\mkt\dat\2000")
            System.IO.Directory.CreateDirectory("C:\mkt\dat\3000")
            System.IO.Directory.CreateDirectory("C:\mkt\dat\4000")
            System.IO.Directory.CreateDirectory("C:\mkt\dat\5000")
            System.IO.Directory.CreateDirectory("C:\mkt\dat\6000")
            System.IO.Directory.CreateDirectory("C:\mkt\dat\7000")

        End If
    End Sub

    ''' <summary>
    ''' Copies the loaded page body into RichTextBox1 and writes it to kt.txt, the same file that
    ''' レース結果 downloads to.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        On Error Resume Next

        RichTextBox1.Text = WebBrowser1.Document.Body.OuterHtml

        Dim h As Integer

        h = FreeFile()
        FileOpen(h, "c:" & File1 & "kt.txt", OpenMode.Output)

        PrintLine(h, RichTextBox1.Text)
        FileClose(h)
    End Sub


    ''' <summary>
    ''' Reads the six entry lines of one race by fixed column positions and fills several label
    ''' arrays with them. It then ranks the entries by a score and stores the order in shared fields
    ''' before calling Form2.集計44.
    ''' </summary>
    Public Sub disp()
        On Error Resume Next
        Dim i As Integer
        Dim j As Integer
        Dim gyo As Integer
        Dim nagasa As Single
        Dim kurai As Integer
        Dim tnk(24) As Integer
        Dim hunm(24) As Integer
        Dim hum(6) As String
        Dim tenm(24) As String
        Dim sce(6) As Single
        Dim f As Integer
        Dim tokui(6) As Integer
        Dim tk1, tk2, tk3, tk4, tk5, tk6 As Integer
        Dim kymt(6) As String
        Dim tho(6) As String
        Dim hon(6) As String
        Dim rye(6) As String

        Dim tn5(6) As String
        Dim th1(6) As String
        Dim kms1(6) As String



        ' When kensaku is 2, the race comes from Filbc/Filrs instead of the current Fbs/Frs.
        If kensaku = 2 Then
            Fbs = Filbc
            Frs = Filrs
        End If
        Gfbs = Fbs
        Gfrs = Frs
        ' gyo is the index that Rsn returns for this pair. The heading is taken at gyo and the six
        ' entry lines at gyo+5 through gyo+10.
        gyo = Rsn(Fbs, Frs)

        nagasa = Len(ListBox1.Text)
        Label465.Text = Fbs & "#" & " " & t(gyo)
        Label852.Text = Fbs & "#" & " " & t(gyo)


        f = 0

        kurai = 0
        ' Each field is a fixed column slice; for example, Substring(6, 4) takes characters 7 to
        ' 10. A line shorter than 73 characters makes a slice fail, and the failed assignment is
        ' skipped.
        For i = 1 To 6
            hon(i) = t(gyo + 4 + i).Substring(6, 4)
            hum(i) = t(gyo + 4 + i).Substring(19, 5)
            kyu(i) = t(gyo + 4 + i).Substring(16, 2)
            tho(i) = t(gyo + 4 + i).Substring(24, 4)
            kms1(i) = t(gyo + 4 + i).Substring(44, 2)
            tn5(i) = t(gyo + 4 + i).Substring(53, 2)
            kymt(i) = t(gyo + 4 + i).Substring(59, 10)
            th1(i) = t(gyo + 4 + i).Substring(71, 2)
            rye(i) = t(gyo + 4 + i).Substring(10, 8)
            ' kurai counts the entries whose two characters at column 17 are exactly "A1".
            If kyu(i) = "A1" Then
                kurai = kurai + 1
            End If
        Next i
        Label485.Text = CStr(kurai)
        For i = 1 To 6
            lna(i).Text = hon(i)
            lsu(i).Text = hum(i)
            lne(i).Text = kyu(i)
            lts(i).Text = tho(i)
            lcsu2(i).Text = tho(i)
            lcsu2(i).Text = tho(i)

            lmo(i).Text = kms1(i)
            lse(i).Text = kymt(i)
            lna2(i).Text = rye(i)
            lfn(i).Text = tn5(i)
            lhy(i).Text = th1(i)
            lna4(i).Text = hon(i)
            lna3(i).Text = hon(i)
        Next i

        For i = 1 To 6
            ' Example: tho "6.50", hum "5.20", kms1 "40", tn5 "35" for entry 2 give 65 + 52 + 40 +
            ' 35 - 0.02 = 191.98. Val reads leading digits and gives 0 for blank text.
            sce(i) = Val(tho(i)) * 10 + Val(hum(i)) * 10 + Val(kms1(i)) + Val(tn5(i)) - i / 100
        Next i


        ' An entry's rank is 1 plus the number of entries with a strictly higher score. The -i/100
        ' term separates equal sums in favour of the lower-numbered entry, and with all scores
        ' distinct each rank from 1 to 6 occurs once.
        For i = 1 To 6
            tokui(i) = 1


            For j = 1 To 6
                If sce(i) < sce(j) Then
                    tokui(i) = tokui(i) + 1


                End If
            Next j

        Next i

        ' tk1 to tk6 receive the entry number at each rank, and jn111 to jn144 keep shared copies
        ' of the top four.
        For i = 1 To 6
            If tokui(i) = 1 Then
                tk1 = i
                jn111 = i
            End If
            If tokui(i) = 2 Then
                tk2 = i
                jn122 = i
            End If
            If tokui(i) = 3 Then
                tk3 = i
                jn133 = i
            End If
            If tokui(i) = 4 Then
                tk4 = i
                jn144 = i
            End If
            If tokui(i) = 5 Then
                tk5 = i

            End If
            If tokui(i) = 6 Then
                tk6 = i

            End If
        Next i
        ' Example: if ranks 1 to 4 fall on entries 3, 1, 5 and 2, Filxs is "3152" and jnix is
        ' "315".
        Filxs = CStr(tk1) & CStr(tk2) & CStr(tk3) & CStr(tk4)
        syoub = "  "
        jnix = CStr(tk1) & CStr(tk2) & CStr(tk3)

        ' Called only after Filxs, jnix and the jn fields are set.
        Form2.集計44()


    End Sub

    ''' <summary>
    ''' Downloads the results page into kt.txt, splits it into the texts between tags and finds
    ''' marker positions. Pieces at fixed offsets from those markers fill Label435, Label436, the
    ''' lkaime colours and the shared result fields.
    ''' </summary>
    Public Sub レース結果()
        On Error Resume Next
        Dim i As Integer
        Dim j As Long
        Dim k As Integer
        Dim idb1 As Integer
        Dim idb2 As Integer
        Dim idc1 As Integer
        Dim idd1 As Integer
        Dim sr As StreamReader
        Dim mozi1 As String
        Dim bangou(5000) As String
        Dim jomx As Integer
        Dim jn As System.IO.FileInfo
        Dim filename As String
        Dim wn2 As Integer
        Dim wn4 As Integer
        Dim wn5 As Integer
        Dim wn6 As Integer
        Dim idt4 As Integer
        Dim idt5 As Integer
        Dim idt6 As Integer
        Dim kntk As Integer
        Dim hz As Integer
        Dim hzs As Integer
        Dim hzk As Integer
        Dim hnj As Integer
        Dim bzk As Integer
        Dim hanh As String
        Dim hangerou As String
        Dim tek1 As String
        Dim bn2(30) As String
        Dim bn1(30) As String
        Dim bn0(30) As String

        Dim wn7 As Integer
        Dim wn8 As Integer
        Dim shty(6) As Integer
        Dim shjn(6) As Integer
        Dim wn10 As Integer
        Dim wn11 As Integer

        Dim wb As System.Net.WebClient = New System.Net.WebClient
        Dim wyou As String
        Dim wryou As String
        Dim uek1 As String
        Dim b1(5000) As String
        Dim b2(2500) As String
        Dim b3(2500) As String
        Dim bf1 As Integer
        Dim bf2 As Integer
        Dim bf4 As Integer
        Dim bfn As Integer
        Dim hob As Date
        Dim s As String
        Dim mx As Integer
        ' The race to fetch comes from these labels unless kensaku is 2.
        Fbs = Label1271.Text
        Frs = Label1269.Text
        hob = Today
        s = CStr(hob.AddDays(0))

        jomx = 0
        mx = 1
        Dim bangou2(2000) As String
        Dim kaup As String
        Dim syp As String


        uek1 = ""
        syp = Fbs
        kaup = Frs
        If kensaku = 2 Then
            syp = Filbc
            kaup = Filrs
        End If
        ' A one-digit race number is padded, so "7" becomes "07" in the request.
        If Len(kaup) = 1 Then kaup = "0" & kaup
        ' This runs synchronously on the UI thread. If it fails, nothing is parsed and the labels
        ' stay as they are.
        Err.Clear()
        wb.DownloadFile("http://www.mbrace.or.jp/od/O/" & syp & "/" & "ON" & kaup & ".html", "c:" & File1 & "kt.txt")
        wb.Dispose()
        If Err.Number <> 0 Then Exit Sub
        filename = "c:" & File1 & "kt.txt"

        ' Encoding.Default reads the file in the system ANSI code page.
        sr = New System.IO.StreamReader(filename, System.Text.Encoding.Default)
        mozi1 = sr.ReadToEnd
        sr.Close()

        jn = New System.IO.FileInfo("c:" & File2 & "k.txt")
        jn.Delete()


        k = 0

        j = Len(mozi1)
        ' Pages longer than 3000 characters return before parsing, which leaves the labels
        ' unchanged.
        If j > 20000 Then
            Exit Sub
        End If


        For idb1 = 1 To 1
            j = Len(mozi1)
            If j > 3000 Then
                Exit Sub

            End If
            idc1 = 0
            idd1 = 0
            Dim mozi2 As String
            ' Each ">" records its position in idt5. At each "<", the text since the last ">" is
            ' cut out; for "<td>12</td>", ">" at 4 and "<" at 7 give Substring(4, 2) = "12".
            For idt4 = 1 To j
                mozi2 = mozi1
                If mozi2.Substring(idt4 - 1, 1) = ">" Then
                    idt5 = idt4
                End If
                If mozi2.Substring(idt4 - 1, 1) = "<" Then
                    idt6 = idt4
                    idc1 = idc1 + 1
                    b1(idc1) = mozi2.Substring(idt5, idt6 - idt5 - 1)
                    ' Empty pieces and a lone space sort no higher than " " and are dropped. Kept
                    ' pieces are packed down into b1(1..idd1), which is safe because idd1 never
                    ' exceeds idc1.
                    If b1(idc1) > " " Then


                        idd1 = idd1 + 1
                        b1(idd1) = b1(idc1)
                        ' ListBox3 shows each kept piece with its index, which are the indexes
                        ' that the offsets below refer to.
                        ListBox3.Items.Add(CStr(idd1) & " " & b1(idd1))
                        If idd1 > 350 And hz = 0 Then
                            For k = 1 To 10
                                If b1(idd1).Substring(k - 1, 6) = "｣ｲﾏ｢ﾃｱ" Then
                                    wn7 = idd1
                                    hz = 1
                                    Exit For
                                End If
                            Next k
                        End If
                        If idd1 > 480 Then
                            For k = 1 To 35
                                If b1(idd1).Substring(k - 1, 29) = "&nbsp;&nbsp;0.0-&nbsp;&nbsp;0" Then
                                    wn10 = idd1
                                    Exit For

                                End If
                            Next k

                            If idd1 > 350 And hzs = 0 Then

                                For k = 1 To 10
                                    If b1(idd1).Substring(k - 1, 5) = "ﾃｱ｡｡ｾ" Then
                                        wn8 = idd1
                                        hzs = 1
                                        Exit For

                                    End If
                                Next k
                            End If

                            If idd1 > 500 And bzk = 0 Then

                                For k = 1 To 10
                                    If b1(idd1).Substring(k - 1, 6) = "ﾊ｣｡｡ｾ｡" Then
                                        wn11 = idd1
                                        bzk = 1
                                        Exit For
                                    End If
                                Next k
                            End If
                        End If
                        ' Each flag (kntk, hzk, hnj, bzk) keeps only the first match for its
                        ' marker. A slice that runs past the end of a piece raises an error, which
                        ' is skipped.
                        If j < 3000 And kntk = 0 And idd1 < 10 Then
                            For k = 1 To 9
                                If b1(idd1).Substring(k - 1, 8) = "･・ｼ･ｹｷ・ﾌ" Then
                                    wn2 = idd1

                                    kntk = 1
                                    Exit For


                                End If
                            Next k

                        End If
                        If j < 3000 And hzk = 0 And idd1 < 15 Then


                            bf1 = Len(b1(idd1))
                            If bf1 > 5 Then
                                For k = 1 To bf1 - 5
                                    If b1(idd1).Substring(k - 1, 4) = "ﾃｱｾ｡" Then
                                        wn4 = idd1
                                        hzk = 1
                                        Exit For
                                    End If

                                Next k
                            End If
                        End If
                        If j < 3000 And hnj = 0 Then
                            bf1 = Len(b1(idd1))
                            If bf1 > 5 Then
                                For k = 1 To bf1 - 5
                                    If b1(idd1).Substring(k - 1, 6) = "｣ｳﾏ｢ﾃｱ" Then
                                        wn5 = idd1
                                        hnj = 1
                                        Exit For
                                    End If

                                Next k
                            End If
                        End If
                        If j < 3000 And bzk = 0 Then


                            bf1 = Len(b1(idd1))
                            If bf1 > 6 Then
                                For k = 1 To bf1 - 6
                                    If b1(idd1).Substring(k - 1, 6) = "｣ｲﾏ｢ﾃｱ" Then
                                        wn6 = idd1
                                        bzk = 1
                                        Exit For
                                    End If

                                Next k
                            End If
                        End If

                    End If

                End If
            Next idt4
        Next idb1

        ' If no piece from 13 to 30 matches, idb2 stays 0 and pieces 1 to 3 are read below.
        idb2 = 0
        For i = 13 To 30
            If b1(i) = "｣ｲﾏ｢ﾃｱ" Then

                idb2 = i

                Exit For

            End If
        Next i
        hangerou = b1(idb2 + 1)

        bf1 = Len(b1(idb2 + 2))
        ' Substring(k, …) treats k as a 0-based start, so the search begins at the second
        ' character. bf2 then equals the number of characters before the marker, and Substring(0,
        ' bf2) keeps exactly those.
        For k = 1 To bf1
            If b1(idb2 + 2).Substring(k, 2) = "ｱﾟ" Then
                bf2 = k
                Exit For
            End If
        Next k

        bf1 = Len(b1(idb2 + 3))
        For k = 1 To bf1
            If b1(idb2 + 3).Substring(k, 6) = "ﾈﾖｿﾍｵ､" Then
                bf4 = k
                Exit For
            End If
        Next k
        wyou = b1(idb2 + 1) & "  " & b1(idb2 + 2).Substring(0, bf2) & "円  " & b1(idb2 + 3).Substring(0, bf4)
        uek1 = wyou
        renban2 = b1(idb2 + 1)
        hato2 = b1(idb2 + 2).Substring(0, bf2)
        ninki2 = b1(idb2 + 3).Substring(0, bf4)

        Label435.Text = Frs & "R " & wyou
        ' Highlights in red each lkaime label whose text equals the first three characters of
        ' renban2.
        For k = 1 To 6
            If lkaime(k).Text = renban2.Substring(0, 3) Then
                lkaime(k).BackColor = Color.Red
                lkaime(k).ForeColor = Color.White
            End If
        Next k


        ' Fbs + Frs joins two strings before conversion. For example, "12" and "07" give 1207,
        ' while an unpadded "7" gives 127.
        cks = CInt(Fbs + Frs)
        kiroku1 = 0
        atari = 0
        Dim jm1 As String
        Dim jm2 As String
        Dim jm3 As String
        jm1 = b1(wn2 + 1).Substring(0, 1)
        jm2 = b1(wn2 + 2).Substring(0, 1)
        jm3 = b1(wn2 + 3).Substring(0, 1)


        Dim bf3 As String
        ' Finds the marker in the piece two after wn5, using the same 0-based search as above; bf3
        ' then gets padding of four down to one space for prefix lengths 3 to 6.
        bf1 = Len(b1(wn5 + 2))

        For k = 1 To bf1
            If b1(wn5 + 2).Substring(k, 1) = "ｱ" Then
                bf2 = k
                Exit For
            End If
        Next k

        If bf2 > 2 Then
            bfn = Len(b1(wn5 + 2).Substring(0, bf2))
            If bfn = 3 Then bf3 = "    "
            If bfn = 3 Then bf3 = "    "
            If bfn = 4 Then bf3 = "   "
            If bfn = 5 Then bf3 = "  "
            If bfn = 6 Then bf3 = " "

        End If
        bf1 = Len(b1(wn5 + 3))

        For k = 1 To bf1
            If b1(wn5 + 3).Substring(k, 6) = "ﾈﾖｿﾍｵ､" Then
                bf4 = k
                Exit For
            End If
        Next k
        hanh = b1(wn5 + 3).Substring(0, bf4)

        ' Joins characters 1, 3 and 5 of the piece after wn5; for example, "1-2-3" becomes "123",
        ' and Val drops a leading zero.
        tek1 = CStr(Val(b1(wn5 + 1).Substring(0, 1) & b1(wn5 + 1).Substring(2, 1) & b1(wn5 + 1).Substring(4, 1)))
        wryou = Frs & "R " & CStr(Val(b1(wn5 + 1).Substring(0, 1) & b1(wn5 + 1).Substring(2, 1) & b1(wn5 + 1).Substring(4, 1))) & "  " & b1(wn5 + 2).Substring(0, bf2) & "円  " & hanh
        haito3 = b1(wn5 + 2).Substring(0, bf2)
        ninki3 = CStr(hanh)
        renban3 = tek1
        Label436.Text = wryou
        hato3 = b1(wn5 + 2).Substring(0, bf2)


        ' atari2 is reset to 0 at the end of each call.
        atari2 = 0
        Dim Filbr As String
        Filbr = ""

    End Sub

End Class
