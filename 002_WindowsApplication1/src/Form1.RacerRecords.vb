' Reads a text file split into blocks that begin with KBGN and end with KEND, and spreads its
' figures into fixed-length random-access files. Each block's lines are held in memory by block
' and row, and the rows of the section headers 1R to 12R are noted. For each of the twelve
' sections, the six runner lines are ranked and added to a per-code file whose folder is chosen by
' the code's thousands range. Values from rows further below each header are gathered per block
' code and written to two .dat files per code. The run ends by writing filxk to kiroku.txt.
Imports System.Drawing.Printing
Imports System.Text
Imports System.Windows.Forms.VisualStyles.VisualStyleElement


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Sub 成績書く()
        ' Every error inside is ignored, so a short line, a missing folder or an unreadable
        ' counter skips only that statement, and the loops go on with whatever values the
        ' variables already hold.
        On Error Resume Next
        Dim er, ABC, e, ss, z, g, am, xo, dtu, i, sp, r, q, ac, zz As Integer
        Dim n, fno As Integer
        Dim vts, ww, fil1, A12 As String
        ' These six tables are indexed by the block code, converted from its two characters to a
        ' number, and by section number 1 to 12, so block codes must fall between 0 and 24.
        Dim kokugo(24, 12), sansu(24, 12), rika(24, 12), syakai(24, 12), eigo(24, 12), ut(24, 12) As String
        Dim pos1 As Person3
        Dim enc As System.Text.Encoding
        enc = System.Text.Encoding.GetEncoding("Shift-JIS") ''''1-22 追加
        ' Nothing is open yet when fno is taken, so FreeFile gives n below the same number; this
        ' works because n is closed before fno is first opened.
        fno = FreeFile()
        Dim att_t(24, 72) As String
        On Error Resume Next
        Dim new1(24, 12) As Integer
        Dim school(24, 500) As String
        Dim date0(6), jc4(6), jc5(6) As String
        Dim jc0(6), jc7(6) As Integer
        Dim autx(7000), st(24), departcode(6) As String
        Dim jc3(6) As Integer
        Dim jc1(6) As String
        Dim vt1 As String = ""
        Dim cot As Integer = 0
        Dim filx(4) As String
        filx(0) = "c:"
        filx(1) = File1
        filx(2) = "k"
        filx(3) = filxk
        filx(4) = ".txt"
        ' Without this source file the method stops before anything is read or written.
        If System.IO.File.Exists(String.Concat(filx)) = True Then
        Else
            MessageBox.Show("k" + filxk + ".txtファイルは存在しません")
            Exit Sub
        End If
        Dim fil(4) As String
        fil(0) = "c:"
        fil(1) = File1
        fil(2) = "k"
        fil(3) = filxk
        fil(4) = ".txt"
        fil1 = String.Concat(fil)
        n = FreeFile()
        FileOpen(n, fil1, OpenMode.Input)
        ' Lines go into autx from index 1. dtu counts rows within the current block and grows
        ' after every line, so a KBGN line sits at row 1 of its block and the line after it at row
        ' 2.
        While Not EOF(n)
            vts = LineInput(n)
            cot = cot + 1
            Trace.WriteLine(vts)
            autx(cot) = vts
            If Len(autx(cot)) >= 6 Then
                ' A line with KBGN in columns 2 to 5 opens a new block, and its first two
                ' characters become that block's code in st.
                If autx(cot).Substring(2, 4) = "KBGN" Then
                    e = e + 1
                    st(e) = autx(cot).Substring(0, 2)

                    dtu = 1
                    xo = 1
                    am = 2
                End If
            End If
            If Len(autx(cot)) >= 6 Then
                ' KEND stops storing until the next KBGN, so lines between blocks are read but not
                ' kept.
                If autx(cot).Substring(2, 4) = "KEND" Then
                    ss = dtu
                    dtu = 0
                    xo = 0
                End If
            End If

            If xo = 1 Then
                school(e, dtu) = autx(cot)

                ' new1 records the row of each header whose columns 2 to 4 read a number from 1 to
                ' 12 followed by R, space-padded below 10. Later reads are relative to it, and if
                ' a number appears twice in a block, the last row wins.
                If Len(autx(cot)) >= 5 Then
                    If autx(cot).Substring(2, 3) = " 1R" Then
                        new1(e, 1) = dtu
                    End If
                    If autx(cot).Substring(2, 3) = " 2R" Then
                        new1(e, 2) = dtu
                    End If
                    If autx(cot).Substring(2, 3) = " 3R" Then
                        new1(e, 3) = dtu
                    End If
                    If autx(cot).Substring(2, 3) = " 4R" Then
                        new1(e, 4) = dtu
                    End If
                    If autx(cot).Substring(2, 3) = " 5R" Then
                        new1(e, 5) = dtu
                    End If
                    If autx(cot).Substring(2, 3) = " 6R" Then
                        new1(e, 6) = dtu
                    End If
                    If autx(cot).Substring(2, 3) = " 7R" Then
                        new1(e, 7) = dtu
                    End If
                    If autx(cot).Substring(2, 3) = " 8R" Then
                        new1(e, 8) = dtu
                    End If
                    If autx(cot).Substring(2, 3) = " 9R" Then
                        new1(e, 9) = dtu
                    End If
                    If autx(cot).Substring(2, 3) = "10R" Then
                        new1(e, 10) = dtu
                    End If
                    If autx(cot).Substring(2, 3) = "11R" Then
                        new1(e, 11) = dtu
                    End If
                    If autx(cot).Substring(2, 3) = "12R" Then
                        new1(e, 12) = dtu
                    End If
                End If
            End If
            i = i + 1
            dtu = dtu + 1
        End While
        FileClose(n)


        A12 = 0
        Form2.ProgressBar1.Minimum = 0
        Form2.ProgressBar1.Maximum = e


        Form2.ProgressBar1.Value = 0

        For zz = 1 To e '回す
            sp = 1

            Do
                For r = 1 To 6
                    ' ac is two rows past the section header, so the runners are header rows 3 to
                    ' 8; with the header at row 5, ac is 7 and the runners are rows 8 to 13.
                    ac = new1(zz, sp) + 2
                    ' Fields come from fixed columns, so every runner line must be at least 58
                    ' characters long; a field past the end of a shorter line stays empty.
                    departcode(r) = "" : date0(r) = "" : jc1(r) = "" : jc3(r) = 0 : jc4(r) = "" : jc5(r) = "" : jc7(r) = 0
                    departcode(r) = school(zz, ac + r).Substring(8, 4)
                    date0(r) = school(zz, ac + r).Substring(2, 2)
                    jc1(r) = school(zz, ac + r).Substring(31, 4)
                    ' jc3 turns one character into an integer; a non-digit fails and leaves the 0
                    ' set just before.
                    jc3(r) = school(zz, ac + r).Substring(38, 1)
                    jc4(r) = school(zz, ac + r).Substring(45, 2)
                    jc5(r) = school(zz, ac + r).Substring(52, 6)
                    jc7(r) = school(zz, ac + r).Substring(6, 1)
                Next
                ' A runner's rank is 1 plus the number of runners whose jc4 is smaller as a
                ' string, so equal values share a rank: 05, 03, 07, 03, 10, 06 give ranks 3, 1, 5,
                ' 1, 6, 4.
                For r = 1 To 6
                    jc0(r) = 1
                    For q = 1 To 6
                        If jc4(r) > jc4(q) Then
                            jc0(r) = jc0(r) + 1
                        End If
                    Next
                Next

                For r = 1 To 6
                    ww = ""
                    ' Codes whose value lies between 101 and 9999 choose a folder by thousands
                    ' range, with codes under 1000 sharing 1000 and codes from 6000 up going to
                    ' 6000. Outside that range ww stays empty, vt1 keeps its earlier value, and
                    ' the file is opened directly under File3.
                    If Val(departcode(r)) > 100 And Val(departcode(r)) < 10000 Then
                        If departcode(r) < "1000" Then
                            ww = "1000"
                        End If
                        If departcode(r) >= "1000" And departcode(r) < "2000" Then
                            ww = "1000"
                        End If
                        If departcode(r) >= "2000" And departcode(r) < "3000" Then
                            ww = "2000"
                        End If
                        If departcode(r) >= "3000" And departcode(r) < "4000" Then
                            ww = "3000"
                        End If
                        If departcode(r) >= "4000" And departcode(r) < "5000" Then
                            ww = "4000"
                        End If
                        If departcode(r) >= "5000" And departcode(r) < "6000" Then
                            ww = "5000"
                        End If
                        If departcode(r) >= "6000" Then
                            ww = "6000"
                        End If

                        vt1 = filxk
                    End If
                    Dim fs(5) As String
                    fs(0) = "c:"
                    fs(1) = File3
                    fs(2) = ww
                    fs(3) = "\"
                    fs(4) = departcode(r)
                    fs(5) = ".txt"
                    FileOpen(fno, String.Concat(fs), OpenMode.Random, , , Len(New DataCell))
                    ' The counters are reset first, so an empty or unreadable record 1, whose CInt
                    ' fails silently, leaves both at 0 and starts the file at record 2.
                    er = 0
                    ABC = 0
                    FileGet(fno, pos, 1)
                    er = CInt(enc.GetString(pos.a))
                    ABC = CInt(enc.GetString(pos.b))
                    ' Records 2 to 50 form a ring: ABC is the slot written this time, and er stays
                    ' 2 until the first wrap, then marks the slot after ABC. Traced as (er, ABC):
                    ' 0,0 becomes 2,2; ABC then climbs to 50 while er is 2; at 51 it wraps to 3,2;
                    ' both then step together until er reaches 51 and returns to 2, and the next
                    ' step wraps again.
                    If ABC >= 2 And er = 2 Then
                        ABC = ABC + 1
                        er = 2
                    End If
                    If ABC < er Then
                        ABC = ABC + 1
                        er = er + 1
                    End If
                    If er = 0 And ABC = 0 Then
                        er = 2
                        ABC = 2
                    End If
                    If ABC = 51 And er = 2 Then
                        ABC = 2
                        er = 3
                    End If
                    If ABC = 51 Then
                        ABC = 2
                    End If
                    If er = 51 Then
                        er = 2
                    End If
                    pos.a = enc.GetBytes(CStr(er))
                    pos.b = enc.GetBytes(CStr(ABC))
                    ' The counters are saved before the entry, so the next write for the same code
                    ' continues from them.
                    FilePut(fno, pos, 1)

                    pos.a = enc.GetBytes(vt1)
                    pos.b = enc.GetBytes(st(zz))
                    pos.c = enc.GetBytes(date0(r))
                    pos.d = enc.GetBytes(jc1(r))
                    pos.e = enc.GetBytes(jc4(r))
                    pos.crlf = enc.GetBytes(CStr(jc3(r)))
                    ' The rank computed above goes into f, and jc3 into crlf.
                    pos.f = enc.GetBytes(CStr(jc0(r)))
                    pos.g = enc.GetBytes(jc5(r))
                    FilePut(fno, pos, ABC) '書き込み
                    pos.a = enc.GetBytes("")
                    pos.b = enc.GetBytes("")
                    FileClose(fno)
                Next
                ' After the six runners, values are cut from rows 12 and 17 below the section
                ' header and filed under this block's code and section number.
                kokugo(st(zz), sp) = school(zz, ac + 15).Substring(14, 5)
                sansu(st(zz), sp) = school(zz, ac + 15).Substring(20, 8)
                rika(st(zz), sp) = school(zz, ac + 15).Substring(33, 5)
                syakai(st(zz), sp) = school(zz, ac + 10).Substring(14, 5)
                eigo(st(zz), sp) = school(zz, ac + 10).Substring(20, 8)
                ut(st(zz), sp) = school(zz, ac + 10).Substring(33, 5)

                sp = sp + 1

            Loop Until sp > 12
            Form2.ProgressBar1.Value = zz
        Next
        Form2.ProgressBar1.Value = 0

        For zz = 1 To e '回す
            ' Record 1 of this file holds text in a1 and two counters in a2 and a3, read back with
            ' Val; each section adds one record.
            FileOpen(1, String.Concat("c:", File3, st(zz), ".dat"), OpenMode.Random, , , Len(pos1))

            sp = 1

            Do
                FileGet(1, pos1, 1) ''''1-22
                vt1 = pos1.a1 ''''1-22
                g = Val(pos1.a2)
                z = Val(pos1.a3)
                ' g is the slot to write and z trails it. An empty record 1 starts at 2,2, and g
                ' alone advances while g >= z. When g reaches 278 it wraps to 2 with z at 3, then
                ' both advance together until z reaches 278 and returns to 2, so slots 2 to 277
                ' are reused in turn.
                If g = 0 Then
                    g = 2
                    z = 2
                Else
                    If g >= z Then
                        g = g + 1
                    Else
                        g = g + 1
                        z = z + 1
                    End If
                End If
                If g = 278 Then
                    g = 2
                    z = 3
                End If
                If z = 278 Then
                    z = 2
                End If
                pos1.a1 = filxk
                pos1.a2 = g
                pos1.a3 = z
                ' Record 1 is rewritten with the new counters before each entry, so one run adds
                ' twelve records per block code.
                FilePut(1, pos1, 1) ''1-22
                pos1.a1 = filxk
                pos1.a2 = kokugo(st(zz), sp)
                pos1.a3 = sansu(st(zz), sp)
                pos1.a4 = rika(st(zz), sp)
                pos1.a5 = syakai(st(zz), sp)
                pos1.a6 = eigo(st(zz), sp)
                pos1.a7 = ut(st(zz), sp)
                FilePut(1, pos1, g)  ''1-22
                sp = sp + 1
            Loop Until sp > 12
            ' FileClose without arguments closes every open file, freeing number 1 for the next
            ' block.
            FileClose()
        Next

        '--------------------------------------------------------------------------------------------------------------------------------------------
        For zz = 1 To e '回す
            ' The n-prefixed file follows the same scheme, with slots 2 to 1999 that wrap when g
            ' reaches 2000.
            FileOpen(1, String.Concat("c:", File3, "n", st(zz), ".dat"), OpenMode.Random, , , Len(pos1))

            sp = 1

            Do
                FileGet(1, pos1, 1) ''''1-22
                vt1 = pos1.a1 ''''1-22
                g = Val(pos1.a2)
                z = Val(pos1.a3)
                If g = 0 Then
                    g = 2
                    z = 2
                Else
                    If g >= z Then
                        g = g + 1
                    Else
                        g = g + 1
                        z = z + 1
                    End If
                End If
                If g = 2000 Then
                    g = 2
                    z = 3
                End If
                If z = 2000 Then
                    z = 2
                End If
                pos1.a1 = filxk
                pos1.a2 = g
                pos1.a3 = z
                FilePut(1, pos1, 1) ''1-22
                pos1.a1 = filxk
                pos1.a2 = kokugo(st(zz), sp)
                pos1.a3 = sansu(st(zz), sp)
                pos1.a4 = rika(st(zz), sp)
                pos1.a5 = syakai(st(zz), sp)
                ' Here a6 and a7 take no(zz) - 1 and the section number instead of the last two
                ' value tables.
                pos1.a6 = no(zz) - 1
                pos1.a7 = sp
                FilePut(1, pos1, g)  ''1-22
                sp = sp + 1
            Loop Until sp > 12

            FileClose()
        Next

        ' kiroku.txt is opened for Output, so each run replaces its contents with filxk alone.
        fil1 = String.Concat("c:", File3, "kiroku.txt")
        n = FreeFile()
        FileOpen(n, fil1, OpenMode.Output)
        Print(n, filxk)
        FileClose(n)
    End Sub

End Class
