' Event handlers for a form that show and hide panels and list boxes, read race data files, and
' fill a label grid and ListBox4. 読む reads a random-access record file into a grid of labels,
' colouring each by its value. The Button30 and Button36 handlers read a schedule text file and
' skip lines whose start time has passed. For each remaining line they set the Filbc, Filrs, Fbs
' and Frs fields and then call other form routines, so those fields must be set before the calls.
' Button29 loops over races 1 to 12 with kenres set to 1 and calls レース結果0 for each.
Imports System.Text
Imports System.Threading.Thread
Imports System
Imports System.Math
Imports System.Windows.Forms.DataVisualization.Charting


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Indexed in the schedule handlers by the two-digit numbers cut from each schedule line, so
    ''' those numbers fit only in 0–24 and 0–12; an index outside that range raises an error, which
    ''' On Error Resume Next passes over.
    ''' </summary>
    Dim Rsn(24, 12) As String
    Private t(5000) As String
    Private ono(6) As Integer
    Dim Filnos(24) As Integer
    Dim ozk3(30), ozh3(30), ozk2(30), ozh2(30), ozk(30), ozh(30) As String
    Dim kaime(30), lozu(30) As String
    Dim kaime2(120), lozu2(120) As String
    Dim cna(6), jhoz(6), lnimk(6), hoz(6), j1(6), j2(6), j3(6) As Integer
    ''' <summary>
    ''' Looked up with Fbs, the two-character code from a schedule line, which is converted to an
    ''' integer index when used.
    ''' </summary>
    Dim nitx(300) As String
    Dim dtNow As DateTime = DateTime.Now
    Dim kyu(6) As String
    Dim tim(24, 12) As String
    Dim f3(20) As String
    Dim sjis As System.Text.Encoding = System.Text.Encoding.GetEncoding("Shift-JIS")
    Dim dna(72), cod(72), dse(72), dsu1(72), dsu2(72), dsu3(72), dmo(72), dfn(72), dst(72), dcst(72), dkyu(72) As String
    Dim dhtn(72), dhtm(72), dhy(72) As String

    ''' <summary>
    ''' Dir with a pattern starts the listing of matching .dat files, and each Dir() call without an
    ''' argument returns the next match until it returns an empty string. m is a String, so each
    ''' increment converts through a number ("0" + 1 gives 1).
    ''' </summary>
    Private Sub Button5_Click_1(sender As Object, e As EventArgs)
        Button22.BackColor = Color.Gray
        On Error Resume Next
        Dim m As String
        Dim m2 As String
        Dim i As Object
        m = 0
        Dim rn(400) As String
        Dim Fna As String
        Fna = Dir("C:\mkt\fil\sk\*.dat", vbNormal)
        Do Until Fna = ""
            m = m + 1
            rn(m) = Fna
            Fna = Dir()
        Loop
    End Sub
    ''' <summary>
    ''' Hides the panel that Button2 shows.
    ''' </summary>
    Private Sub Label615_Click(sender As Object, e As EventArgs) Handles Label615.Click
        Panel17.Visible = False
    End Sub

    ''' <summary>
    ''' Opens filAB in the fixed folder as a random-access file whose record length is Len(pxs), so
    ''' each FileGet fills the whole pxs structure. Each field is decoded as Shift-JIS text and then
    ''' converted to a number.
    ''' </summary>
    Sub 読む()
        On Error Resume Next
        Dim xyz As Integer
        Dim flno As Integer
        Dim u12, u22, u32, u42, u52 As Integer
        Dim ct1, ct2, ct3, ct4, ct5 As Integer
        Dim a As Object
        Dim b As System.Text.Encoding
        b = System.Text.Encoding.GetEncoding("Shift-JIS")
        Dim i7 As Integer
        Dim naix2 As String
        Dim mon2 As String
        Dim fileh As Integer
        Dim Filh As String
        Dim Filh2 As String
        Dim mx1, mx2, mx3, mx4, mx5, mx6 As Integer
        Dim mx7, mx8, mx9, mx10, mx11, mx12 As Integer
        Dim mx21, mx22, mx23, mx24, mx25, mx26, mx27 As Integer
        Dim mx31, mx32, mx33, mx34, mx35, mx36, mx37 As Integer
        Dim rct1, rct2, rct3, rct4, rct5 As String
        Dim qq, ww, ee, rr As String
        Dim fna, fns, nf As String
        Dim f1j As Integer
        Dim hoj1, hoj2, hoj3 As String
        Dim wh1, wh2, wh3 As String
        Dim dtNow As DateTime = DateTime.Now
        Dim mon As String = dtNow.ToString("yyMM")
        dtNow = DateTime.Now
        Dim nen As String = dtNow.ToString("yyMMdd")
        Dim bi As Integer
        dtNow = Today
        Dim ym As String = dtNow.ToString("ddd")
        Dim i As Integer
        Dim fil As Integer
        Dim j As Integer
        Dim m As Integer
        Dim k As Integer
        Dim im As Integer
        Dim d As Integer
        Dim rn(31) As String
        Dim m2 As Integer
        fil = FreeFile()
        Dim fno(32), unm(32), ktk(32), mck(32) As Integer
        Dim kyu(32), fbs(32), tben(32) As String
        ' Resets all 35 grid labels first, so cells with no record stay blank and wheat-coloured.
        For i = 1 To 35
            lkar(i).Text = ""
            lkar(i).BackColor = Color.Wheat

        Next
        k = CInt(mon)
        i = 0
        FileOpen(fil, "C:\mkt\fil\sk\" + filAB, OpenMode.Random, , OpenShare.Default, Len(pxs))
        ' Record 1 is a header: its a1 and b2 fields hold the first and last data record numbers
        ' read by the loop below.
        FileGet(fil, pxs, 1)
        mx1 = CInt(b.GetString(pxs.a1))
        mx2 = CInt(b.GetString(pxs.b2))
        j = CInt(b.GetString(pxs.c3))
        ' i counts up from 1 whatever mx1 is, so the record arrays are filled from index 1. They
        ' hold at most 32 entries; any further record raises an error that is skipped.
        For im = mx1 To mx2
            FileGet(fil, pxs, im)
            i = i + 1
            rn(i) = b.GetString(pxs.a1)
            fno(i) = CInt(b.GetString(pxs.b2))
            unm(i) = CInt(b.GetString(pxs.c3))
            ktk(i) = CInt(b.GetString(pxs.d4))
            mck(i) = CInt(b.GetString(pxs.e5))
            fbs(i) = b.GetString(pxs.f6)
            tben(i) = b.GetString(pxs.g7)
            If Val(fno(i)) < 10 Then
                rr = "    "
            Else
                rr = "   "
            End If
            If Val(unm(i)) < 10 Then
                qq = "    "
            Else
                qq = "   "
            End If
            If Val(ktk(i)) < 10 Then
                ww = "    "
            Else
                ww = "   "
            End If
            If Val(mck(i)) < 10 Then
                ee = "    "
            Else
                ee = "   "
            End If
            If Val(fbs(i)) < 10 Then
                nf = "    "
            Else
                nf = "   "
            End If
            If Val(tben(i)) < 100 Then
                fna = "    "
            Else
                fna = "   "
            End If
            If Val(tben(i)) < 10 Then
                fna = "     "
            End If
            fns = "   "
            ' The weekday offset comes from the 7th character of the first record's key, counting
            ' Sunday as 0 through Saturday as 6. It is recomputed on every pass but always gives
            ' the same result.
            If Mid(rn(1), 7, 1) = "日" Then
                f1j = 0
            End If
            If Mid(rn(1), 7, 1) = "月" Then
                f1j = 1
            End If
            If Mid(rn(1), 7, 1) = "火" Then
                f1j = 2
            End If
            If Mid(rn(1), 7, 1) = "水" Then
                f1j = 3
            End If
            If Mid(rn(1), 7, 1) = "木" Then
                f1j = 4
            End If
            If Mid(rn(1), 7, 1) = "金" Then
                f1j = 5
            End If
            If Mid(rn(1), 7, 1) = "土" Then
                f1j = 6
            End If
            ' Characters 5–6 of each key give the day number, and the day plus the weekday offset
            ' gives the label index. For example, if the first key's weekday is 水 (3) and a key's
            ' day is "15", the value goes to label 18.
            m2 = Val(Mid(rn(i), 5, 2))
            lkar(m2 + f1j).Text = tben(i)
            ' Colour bands: 70 and above shows yellow, 50–69 shows lime green, and 49 and below
            ' shows black with white text.
            If Val(lkar(m2 + f1j).Text) >= 70 Then
                lkar(m2 + f1j).BackColor = Color.Yellow
                lkar(m2 + f1j).ForeColor = Color.Black
            End If
            If Val(lkar(m2 + f1j).Text) >= 50 And Val(lkar(m2 + f1j).Text) <= 69 Then
                lkar(m2 + f1j).BackColor = Color.LimeGreen
                lkar(m2 + f1j).ForeColor = Color.Black
            End If
            If Val(lkar(m2 + f1j).Text) <= 49 Then
                lkar(m2 + f1j).BackColor = Color.Black
                lkar(m2 + f1j).ForeColor = Color.White
            End If

            ' Running totals across records; fbs values are strings and are converted as they are
            ' added.
            u12 = u12 + fno(i)
            u22 = u22 + unm(i)
            u32 = u32 + ktk(i)
            u42 = u42 + mck(i)
            xyz = xyz + fbs(i)
        Next
        u52 = u22 + u32 + u42 + xyz
        u52 = u22 + u32 + u42 + xyz
        ' Share of the three middle columns in the total of four. For example, 10+20+30 with fbs
        ' 40 gives 60/100×100 = 60. With all totals at zero, 0/0 gives NaN, CInt throws, and the
        ' error is skipped.
        u52 = CInt((u22 + u32 + u42) / u52 * 100)

        ' FileClose with no argument closes every file opened with FileOpen, not only fil.
        FileClose()
    End Sub

    Private Sub ListBox19_SelectedIndexChanged(sender As Object, e As EventArgs)
        お気に入り()
    End Sub

    ''' <summary>
    ''' Opens the results/payout page through Process.Start.
    ''' </summary>
    Private Sub Button15_Click_1(sender As Object, e As EventArgs) Handles Button15.Click
        Process.Start("https://boatrace.jp/owpc/pc/race/pay")
    End Sub

    ''' <summary>
    ''' Does nothing while pass is 0. Otherwise kenres is 1 during the loop and reset to 0 after it.
    ''' </summary>
    Private Sub Button29_Click(sender As Object, e As EventArgs)
        Dim i As Integer
        Dim renno() As String
        If pass = 0 Then
            Exit Sub
        End If
        ListBox4.Items.Clear()
        kenres = 1
        For i = 1 To 12
            kenrs = i
            ' Pads the race number to two digits (7 becomes "07") before レース結果0 runs.
            If Len(kenrs) = 1 Then
                kenrs = "0" & kenrs
            End If
            レース結果0()
            ' Only results whose ren2 is exactly four characters are listed.
            If Len(ren2) = 4 Then
                ListBox4.Items.Add(Fbs & "# " & kenrs.PadLeft(2) & "R " & renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(4) & renban3.PadLeft(8) & ren3h.PadLeft(8))
            End If
        Next
        kenres = 0
    End Sub


    ''' <summary>
    ''' Hides both list boxes; Label845 shows them again.
    ''' </summary>
    Private Sub Label844_Click(sender As Object, e As EventArgs)
        ListBox21.Visible = False
        ListBox22.Visible = False
    End Sub

    Private Sub Label845_Click(sender As Object, e As EventArgs)
        ListBox21.Visible = True
        ListBox22.Visible = True
    End Sub

    ''' <summary>
    ''' Reads rtm.txt into s1go from index 1, then s1go.txx from index 0, overwriting the same
    ''' slots. After the second read i equals the number of lines in s1go.txx, so the loop from 1 to
    ''' i − 1 handles all of those lines except the first.
    ''' </summary>
    Private Sub Button30_Click_2(sender As Object, e As EventArgs)
        On Error Resume Next
        Dim i As Integer
        Dim fno1, fno2 As String
        Dim fileh As Integer
        Dim Filh As String
        Dim mat, mat2, mat3, mat4 As String
        Dim dtNow As DateTime = DateTime.Now
        Dim jikan As String = dtNow.ToString("HH:mm")
        Dim s1go() As String
        ReDim s1go(300)
        ListBox4.Items.Clear()
        Filh = "c:" & File1 & "rtm.txt"
        fno1 = FreeFile()
        FileOpen(fno1, Filh, OpenMode.Input)
        ' If the file is missing, FileOpen fails, the error is skipped, and the Exists check keeps
        ' the loop from running.
        Do While System.IO.File.Exists(Filh) AndAlso Not EOF(fno1)
            mat2 = LineInput(fno1)
            i = i + 1
            Trace.WriteLine(mat2)
            s1go(i) = mat2
        Loop
        FileClose(fno1)
        fileh = FreeFile()
        i = 0
        Filh = "c:" & File1 & "s1go.txx"
        fno1 = FreeFile()
        FileOpen(fno1, Filh, OpenMode.Input)
        Do While System.IO.File.Exists(Filh) AndAlso Not EOF(fno1)
            mat2 = LineInput(fno1)
            Trace.WriteLine(mat2)
            s1go(i) = mat2
            i = i + 1
        Loop
        FileClose(fno1)
        fileh = FreeFile()

        Dim m2 As Integer
        Dim jikan2 As String
        m2 = 1
        dtNow = DateTime.Now
        jikan2 = dtNow.ToString(m2)
        dtNow = DateTime.Now
        ' Sets jikan2 to the time half an hour from now, in zero-padded 24-hour HH:mm form, so
        ' plain string comparison orders times correctly ("09:05" < "10:00").
        Dim naikan As Date = dtNow.AddHours(0.5)
        jikan2 = naikan.ToString("HH:mm")
        For m2 = 1 To i - 1
            ' Schedule line layout: characters 0–4 hold the HH:mm start time, 6–7 hold the code
            ' used as Filbc, and 10–11 hold the race number.
            Filbc = s1go(m2).Substring(6, 2)
            Filrs = s1go(m2).Substring(10, 2)
            Dim no1 As String = Rsn(Val(Filbc), Val(Filrs))
            If Len(Filrs) = 1 Then
                Filrs = "0" & Filrs
            End If
            Fbs = Filbc
            Frs = Filrs
            Label1271.Text = Fbs
            Label1269.Text = Frs
            ' Only races that start later than the current minute are processed. Those starting
            ' more than 30 minutes ahead also reset the progress bar first.
            If jikan < s1go(m2).Substring(0, 5) Then
                If jikan2 < s1go(m2).Substring(0, 5) Then
                    ProgressBar1.Value = 0
                End If
                ' Cleared before the calls so a value left from the previous line does not appear
                ' on this one if the calls leave it unset.
                syoub0 = ""
                クリス()
                disp()
                オッズ旧()
                ListBox4.Items.Add(s1go(m2).Substring(0, 5) & " " & Filbc & "# " & Filrs & nitx(Fbs) & syoub & " " & syoub2 & " " & syoub0.PadLeft(4) & ozuno1.PadLeft(4) & "'" & renban2.PadLeft(6) & ren2h.PadLeft(7) & ren2n.PadLeft(2) & "'" & renban3.PadLeft(8) & ren3h.PadLeft(7) & ren3n.PadLeft(3) & "  " & Label936.Text)
            End If
            Label6.Text = ""
            Label5.Text = ""
            ' The bar shows the line index; a value above the bar's Maximum raises an error, which
            ' is skipped.
            ProgressBar1.Value = m2
        Next
        ProgressBar1.Value = 0
    End Sub

    ''' <summary>
    ''' Same schedule walk as Button30, but it reads only rtm.txt, stored from index 1, so the loop
    ''' covers every line. It also calls レース結果0 and lists the raw schedule line with syoub0 and
    ''' syoub00.
    ''' </summary>
    Private Sub Button36_Click(sender As Object, e As EventArgs)
        On Error Resume Next
        Dim i As Integer
        Dim fno1, fno2 As String
        Dim fileh As Integer
        Dim Filh As String
        Dim mat, mat2, mat3, mat4 As String
        Dim dtNow As DateTime = DateTime.Now
        Dim jikan As String = dtNow.ToString("HH:mm")
        Dim s1go() As String
        ReDim s1go(300)
        ListBox4.Items.Clear()
        Filh = "c:" & File1 & "rtm.txt"
        fno1 = FreeFile()
        FileOpen(fno1, Filh, OpenMode.Input)
        Do While System.IO.File.Exists(Filh) AndAlso Not EOF(fno1)
            mat2 = LineInput(fno1)
            i = i + 1
            Trace.WriteLine(mat2)
            s1go(i) = mat2
        Loop
        FileClose(fno1)
        fileh = FreeFile()
        Dim m2 As Integer
        Dim jikan2 As String
        m2 = 1
        dtNow = DateTime.Now
        jikan2 = dtNow.ToString(m2)
        dtNow = DateTime.Now
        Dim naikan As Date = dtNow.AddHours(0.5)
        jikan2 = naikan.ToString("HH:mm")
        For m2 = 1 To i
            Filbc = s1go(m2).Substring(6, 2)
            Filrs = s1go(m2).Substring(10, 2)
            Dim no1 As String = Rsn(Val(Filbc), Val(Filrs))
            If Len(Filrs) = 1 Then
                Filrs = "0" & Filrs
            End If
            Fbs = Filbc
            Frs = Filrs
            Label1271.Text = Fbs
            Label1269.Text = Frs
            If jikan < s1go(m2).Substring(0, 5) Then
                syoub0 = ""
                クリス()
                disp()
                オッズ旧3()
                レース結果0()
                ListBox4.Items.Add(s1go(m2) & " " & syoub0 & " " & syoub00)
            End If
            Label6.Text = ""
            Label5.Text = ""
            ProgressBar1.Value = m2
        Next
        ProgressBar1.Value = 0
    End Sub

    Private Sub TextBox8_Click(sender As Object, e As EventArgs)

    End Sub

    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Places Panel17 near the form's top-left corner before ozu3 runs; Label615 hides it again.
    ''' </summary>
    Private Sub Button2_Click_1(sender As Object, e As EventArgs) Handles Button2.Click
        Panel17.Visible = True
        Panel17.Height = 350
        Panel17.Left = 5
        Panel17.Top = 5
        ozu3()
    End Sub

    ''' <summary>
    ''' InitializeComponent must run first so the designer controls exist before any handler touches
    ''' them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Label887_Click(sender As Object, e As EventArgs)

    End Sub
End Class
