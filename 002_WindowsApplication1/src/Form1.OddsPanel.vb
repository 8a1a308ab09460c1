' Handles a form's odds panel: some handlers switch which panels and labels are visible, one opens
' a page built from Label1269 and Label1271 and today's date, and ozu3f, ozutan and ozu1 load odds
' pages into WebBrowser1. Each loader builds a date string, navigates, and pumps messages until
' the browser is idle. It then cuts the text in RichTextBox1 into the runs found between '>' and
' '<' and keeps only the non-blank runs, in order, in tdm. A marker token found in tdm fixes a
' base index n2, and values are read at fixed offsets from it into labels, lists and form-level
' arrays. ozu3f and ozu1 pair each price with a combination label and sort both together,
' ascending by numeric value.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The hd value is "20" followed by today's yyMMdd, so the year comes out right only for
    ''' 2000–2099. rno and jcd take Label1269.Text and Label1271.Text as they stand, and
    ''' Process.Start opens the address with the system's default handler.
    ''' </summary>
    Private Sub Button11_Click(sender As System.Object, e As System.EventArgs) Handles Button11.Click
        Dim nn As Date
        nn = DateTime.Now
        Filx = nn.ToString("yyMMdd")
        System.Diagnostics.Process.Start("https://boatrace.jp/owpc/pc/race/beforeinfo?rno=" + Label1269.Text + "&jcd=" + Label1271.Text + "&hd=20" + Filx)
    End Sub

    Private Sub Button12_Click(sender As System.Object, e As System.EventArgs) Handles Button12.Click
        On Error Resume Next
        ' mosi cycles 0, 1, 2 and back to 0. The first click shows the lhst1 and lhst2 labels at
        ' indexes 1–6 and swaps the header texts, the second hides them and restores the other
        ' texts, and the third acts like the first.
        mosi = mosi + 1
        If mosi = 1 Then
            Label362.Text = "平均"
            Label361.Text = "今節"
            For ii = 1 To 6
                lhst1(ii).Visible = True
                lhst2(ii).Visible = True
            Next ii
            Button12.Text = "モーター"
        End If


        If mosi = 2 Then
            Label362.Text = "モーター "
            Label361.Text = "舟"


            For ii = 1 To 6
                lhst1(ii).Visible = False
                lhst2(ii).Visible = False
            Next ii
            Button12.Text = "スタート"
        End If

        ' This has to stay after the mosi = 2 block, because resetting first would skip that block
        ' and leave the labels shown.
        If mosi = 2 Then mosi = 0

    End Sub

    ''' <summary>
    ''' This writes the form-level sn. ozu3f, ozutan and ozu1 each declare a local sn that shadows
    ''' it, so they never read this value.
    ''' </summary>
    Private Sub Button13_Click(sender As System.Object, e As System.EventArgs) Handles Button13.Click
        ListBox1.Visible = False
        sn = 0
    End Sub

    ''' <summary>
    ''' Panel22 is the only listed panel left visible, and it is pinned at left 5, top 30, height
    ''' 400 whatever layout it had before.
    ''' </summary>
    Private Sub Label23_Click(sender As System.Object, e As System.EventArgs) Handles Label23.Click
        Panel28.Visible = False
        Panel27.Visible = False
        Panel11.Visible = False
        Panel23.Visible = False
        Panel22.Visible = True
        Panel6.Visible = False
        Panel7.Visible = False
        Panel9.Visible = False
        Panel13.Visible = False
        Panel21.Visible = False
        Panel19.Visible = False
        Panel22.Left = 5
        Panel22.Top = 30
        Panel22.Height = 400

    End Sub
    ''' <summary>
    ''' Rereads Fbs and Frs from the labels, loads the odds3f page, and takes twenty values into f3
    ''' at fixed offsets from the "3連複オッズ" marker. They are then sorted with their digit labels in
    ''' dm1 and listed in ListBox11. If the text is shorter than 3000 characters, the routine ends
    ''' after clearing ListBox2 and before ListBox11 is touched.
    ''' </summary>
    Sub ozu3f()
        ' Any runtime error, such as an index past the end of an array or an out-of-range
        ' Substring, moves on to the next statement, so a malformed page gives blank or partial
        ' results instead of an exception.
        On Error Resume Next
        WebBrowser1.ScriptErrorsSuppressed = True
        Dim ii, kz, jj As Integer
        Dim mnk As String
        Dim n, bs1, rs, urll As String
        Dim n1 As Integer
        Dim tn1(), tn2() As Integer
        Dim tn3() As String
        Dim rnk() As Integer
        Dim bsn1(), rsm1(), rsg1(), bshhh1(), rshhh1(), tns1(), tns2(), tnsx() As String
        Dim sn As Integer
        Dim Filnk1 As String = ""
        Dim kz1 As Integer
        Dim klx As Integer
        Dim kalx As String
        Dim sn1 As Integer
        Dim sn2 As Integer
        Dim sn3 As Integer
        Dim sn4 As Integer
        Dim sn5 As Integer
        Dim sn6 As Integer
        Dim sn7 As Integer

        Filnk1 = Frs
        Fbs = Label1271.Text
        Frs = Label1269.Text
        Dim tde, tdm(), dm1(), bmm(), mne1() As String
        Dim bmm3() As Int32
        Dim Ssnk() As Long
        Dim tde1() As String
        Dim xx As Integer
        Dim stxx As String
        Dim tde2() As String
        Dim w9 As String
        Dim TKT1 As String
        Dim tn4, n4, n2, n3 As Integer
        Dim dt1 As Date = System.DateTime.Today
        Dim wkbi As String
        wkbi = dt1.AddDays(0)
        ' Assigning the Date to a String uses the current culture's short date. The Substring
        ' picks assume a yyyy/MM/dd layout and build yyyyMMdd from characters 0–3, 5–6 and 8–9, so
        ' a culture with another order gives a different hd value.
        wkbi = CStr(wkbi.Substring(0, 4)) & CStr(wkbi.Substring(5, 2)) & CStr(wkbi.Substring(8, 2))
        WebBrowser1.Url = New Uri("http://boatrace.jp/owpc/pc/race/odds3f?rno=" & Frs & "&jcd=" & Fbs & "&hd=" & wkbi)

        ' DoEvents keeps messages flowing so the browser can load. Other handlers, including these
        ' buttons, can run while the loop waits, and the loop has no timeout.
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete And _
                   WebBrowser1.IsBusy = False
        tdm = New String(6) {}
        bmm = New String(30) {}
        dm1 = New String(30) {}
        bmm3 = New Int32(6) {}
        tns1 = New String(9) {}
        tns2 = New String(9) {}
        tnsx = New String(9) {}
        bsn1 = New String(9) {}
        rsm1 = New String(9) {}
        rsg1 = New String(9) {}
        rnk = New Integer(6) {}
        tdm = New String(15000) {}
        tn3 = New String(1500) {}
        tn1 = New Integer(9) {}
        tn2 = New Integer(9) {}
        urll = "c:kt.txt"
        tde1 = New String(20) {}
        tde2 = New String(12) {}
        mne1 = New String(12) {}
        Ssnk = New Long(9) {}

        Dim ssdata As New System.IO.StreamReader(urll, System.Text.Encoding.Default)
        ssdata.Close()
        dm1 = New String(30) {}
        stxx = RichTextBox1.Text
        ListBox2.Items.Clear()
        mnk = CStr(Len(stxx))
        For kz = 1 To 1
            n1 = 0
            n4 = 0
            ' mnk holds the length as text, and the comparison converts it back to a number.
            If mnk < 3000 Then
                Exit Sub
            End If
            ' jj is 1-based, so Substring(jj - 1, 1) is the jj-th character. n2 keeps the position
            ' of the last '>', and at a '<' in position n3 the text between them is Substring(n2,
            ' n3 - n2 - 1). For example, in "a>xy<" the '>' is at 2 and the '<' at 5, which gives
            ' Substring(2, 2) = "xy". Characters before position 2300 are never examined.
            For jj = 2300 To mnk
                tde = stxx
                If tde.Substring(jj - 1, 1) = ">" Then
                    n2 = jj
                End If
                If tde.Substring(jj - 1, 1) = "<" Then
                    n3 = jj
                    n1 = n1 + 1
                    tdm(n1) = tde.Substring(n2, n3 - n2 - 1)
                    ' Only runs that compare greater than a single space are kept. Each kept run
                    ' is moved down to index n4, which never exceeds n1, so tdm becomes a compact
                    ' list from index 1. ListBox3 shows every kept run with its index, which makes
                    ' the fixed offsets below checkable.
                    If tdm(n1) > " " Then
                        n4 = n4 + 1
                        tdm(n4) = tdm(n1)
                        ListBox3.Items.Add(CStr(n4) & " " & tdm(n4))
                    End If
                End If
            Next jj
        Next kz
        ' Only tokens 110–150 are searched. The last one equal to "3連複オッズ" and followed by "1"
        ' sets n2 to the index of that "1".
        For jj = 110 To 150
            If tdm(jj + 1) = "1" And tdm(jj) = "3連複オッズ" Then
                n2 = jj + 1
            End If

        Next jj
        ' The sort and ListBox11 treat f3(k) and dm1(k) as one pair, so an offset here and its dm1
        ' label must be changed together.
        f3(1) = tdm(n2 + 14)
        f3(11) = tdm(n2 + 110)
        f3(2) = tdm(n2 + 31)
        f3(12) = tdm(n2 + 113)
        f3(3) = tdm(n2 + 43)
        f3(13) = tdm(n2 + 116)
        f3(4) = tdm(n2 + 55)
        f3(14) = tdm(n2 + 127)
        f3(5) = tdm(n2 + 68)
        f3(15) = tdm(n2 + 129)
        f3(6) = tdm(n2 + 71)
        f3(16) = tdm(n2 + 131)
        f3(7) = tdm(n2 + 85)
        f3(17) = tdm(n2 + 140)
        f3(8) = tdm(n2 + 87)
        f3(18) = tdm(n2 + 143)
        f3(9) = tdm(n2 + 97)
        f3(19) = tdm(n2 + 146)
        f3(10) = tdm(n2 + 99)
        f3(20) = tdm(n2 + 149)
        ' dm1 holds all twenty three-of-six digit sets (C(6,3) = 20), each written in ascending
        ' digit order.
        dm1(1) = "123"
        dm1(2) = "124"
        dm1(3) = "125"
        dm1(4) = "126"
        dm1(5) = "134"

        dm1(6) = "234"
        dm1(7) = "135"
        dm1(8) = "235"
        dm1(9) = "136"
        dm1(10) = "236"
        dm1(11) = "145"

        dm1(12) = "245"
        dm1(13) = "345"
        dm1(14) = "146"
        dm1(15) = "246"
        dm1(16) = "346"
        dm1(17) = "156"

        dm1(18) = "256"
        dm1(19) = "356"
        dm1(20) = "456"

        ' For each position n6, every later entry with a lower Val is swapped in, so slot n6 ends
        ' with the lowest remaining value, and dm1 is swapped in step. Text with no leading number
        ' gives Val 0 and sorts first. For example, "12.5", "3.1", "8.0" end as 3.1, 8.0, 12.5.
        For n6 = 1 To 19
            For n5 = n6 + 1 To 20
                If Val(f3(n6)) > Val(f3(n5)) Then
                    w9 = f3(n6)
                    f3(n6) = f3(n5)
                    f3(n5) = w9
                    TKT1 = dm1(n6)
                    dm1(n6) = dm1(n5)
                    dm1(n5) = TKT1
                End If
            Next n5
        Next n6

        ListBox11.Items.Clear()

        ' Each line is the digit set, a space, then its value, in ascending order.
        For n3 = 1 To 20
            ListBox11.Items.Add(dm1(n3) & " " & f3(n3))
        Next n3
    End Sub


    Private Sub Label24_Click(sender As System.Object, e As System.EventArgs) Handles Label24.Click
        ' When pass is 0, only the message appears and no panel changes.
        If pass = 0 Then
            MsgBox("期限が切れました")
            Exit Sub
        End If
        Panel17.Visible = False
        Panel27.Visible = False
        Panel28.Visible = False
        Panel11.Visible = False
        Panel23.Visible = False
        Panel6.Visible = False
        Panel9.Visible = False
        Panel22.Visible = False
        Panel7.Visible = True
        Panel13.Visible = False
        Panel21.Visible = False
        Panel19.Visible = False
        ' Panel7 is placed at left 0, top 35 and sized 700 by 390 every time it is shown.
        Panel7.Left = 0
        Panel7.Top = 35
        Panel7.Height = 390
        Panel7.Width = 700

    End Sub

    ''' <summary>
    ''' Uses Frs and Fbs as they stand, without rereading the labels as ozu3f does, and calls 競艇場
    ''' before loading the oddstf page. It fills two copies of a six-label set from the "単勝オッズ"
    ''' block and one six-label set from the "複勝オッズ" block.
    ''' </summary>
    Sub ozutan()
        On Error Resume Next
        WebBrowser1.ScriptErrorsSuppressed = True
        Label77.Text = Frs

        競艇場()

        Dim ii, kz, kk, jj As Integer
        Dim mnk As String
        Dim n, rs, urll As String
        Dim n1 As Integer
        Dim tn1(), tn2() As Integer
        Dim tn3() As String
        Dim rnk() As Integer
        Dim bsn1(), rsm1(), rsg1(), bshhh1(), rshhh1(), tns1(), tns2(), tnsx() As String
        Dim sn As Integer
        Dim Filnk1 As String = ""
        Dim kz1 As Integer
        Dim klx As Integer
        Dim kalx As String
        Dim sn1 As Integer
        Dim sn2 As Integer
        Dim sn3 As Integer

        Filnk1 = Frs
        Dim tde, tdm(), dm1(), bmm(), mne1() As String
        Dim bmm3() As Int32
        Dim Ssnk() As Long
        Dim tde1() As String
        Dim tde2() As String
        Dim tn4, n4, n2, n3, kazz As Integer
        Dim dt1 As Date = System.DateTime.Today
        Dim wkbi As String
        Dim wkbi1 As String
        wkbi = dt1.AddDays(0)
        wkbi = CStr(wkbi.Substring(0, 4)) & CStr(wkbi.Substring(5, 2)) & CStr(wkbi.Substring(8, 2))
        dt1 = System.DateTime.Today
        wkbi1 = dt1.AddDays(-Filnos(Val(Fbs)) + 1)
        wkbi1 = CStr(wkbi1.Substring(0, 4)) & CStr(wkbi1.Substring(5, 2)) & CStr(wkbi1.Substring(8, 2))

        WebBrowser1.Url = New Uri("https://boatrace.jp/owpc/pc/race/oddstf?rno=" & Frs & "&jcd=" & Fbs & "&hd=" & wkbi)

        Do
            Application.DoEvents()
        Loop Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete And _
                   WebBrowser1.IsBusy = False
        tdm = New String(6) {}
        bmm = New String(30) {}
        dm1 = New String(30) {}
        bmm3 = New Int32(6) {}
        tns1 = New String(9) {}
        tns2 = New String(9) {}
        tnsx = New String(9) {}
        bsn1 = New String(9) {}
        rsm1 = New String(9) {}
        rsg1 = New String(9) {}
        rnk = New Integer(6) {}
        tdm = New String(15000) {}
        tn3 = New String(1500) {}
        tn1 = New Integer(9) {}
        tn2 = New Integer(9) {}
        urll = "c:" + File1 + "kt.txt"
        tde1 = New String(20) {}
        tde2 = New String(12) {}
        mne1 = New String(12) {}
        Ssnk = New Long(9) {}

        Dim ssdata As New System.IO.StreamReader(urll, System.Text.Encoding.Default)
        ssdata.Close()
        dm1 = New String(30) {}
        Dim stxx As String = RichTextBox1.Text
        mnk = CStr(Len(stxx))
        For kz = 1 To 1
            n1 = 0
            n4 = 0
            If mnk < 3000 Then
                Exit Sub
            End If
            ' This scan starts at character 3000 and runs to a fixed 40000 rather than to the text
            ' length.
            For jj = 3000 To 40000
                tde = stxx
                If tde.Substring(jj - 1, 1) = ">" Then
                    n2 = jj
                End If
                If tde.Substring(jj - 1, 1) = "<" Then
                    n3 = jj
                    n1 = n1 + 1
                    tdm(n1) = tde.Substring(n2, n3 - n2 - 1)
                    If tdm(n1) > " " Then
                        n4 = n4 + 1
                        tdm(n4) = tdm(n1)
                        ListBox3.Items.Add(CStr(n4) & " " & tdm(n4))
                    End If
                End If
            Next jj
        Next kz
        ' n2 ends at the last "単勝オッズ" among tokens 1–155. Values are read from every third token
        ' after it, from +3 to +18, one per label.
        For jj = 1 To 155
            If tdm(jj) = "単勝オッズ" Then n2 = jj

        Next jj
        Label608.Text = tdm(n2 + 3)
        Label607.Text = tdm(n2 + 6)
        Label477.Text = tdm(n2 + 9)
        Label439.Text = tdm(n2 + 12)
        Label438.Text = tdm(n2 + 15)
        Label437.Text = tdm(n2 + 18)


        ' The same six values go to a second label set.
        Label1290.Text = tdm(n2 + 3)
        Label1289.Text = tdm(n2 + 6)
        Label1288.Text = tdm(n2 + 9)
        Label1287.Text = tdm(n2 + 12)
        Label1286.Text = tdm(n2 + 15)
        Label1285.Text = tdm(n2 + 18)

        ' This search reuses n2 for the "複勝オッズ" block, with the same +3 to +18 spacing.
        For jj = 1 To 155
            If tdm(jj) = "複勝オッズ" Then n2 = jj

        Next jj
        Label619.Text = tdm(n2 + 3)
        Label618.Text = tdm(n2 + 6)
        Label617.Text = tdm(n2 + 9)
        Label616.Text = tdm(n2 + 12)
        Label614.Text = tdm(n2 + 15)
        Label610.Text = tdm(n2 + 18)
    End Sub

    ''' <summary>
    ''' Loads the odds2tf page and reads thirty prices for ordered pairs of different numbers 1–6,
    ''' replacing zero prices with 999.9. It fills the loz2 grid if enabled and looks up prices for
    ''' the six lkaime labels. It then sorts the pairs by price and feeds ListBox10, kaime(1..6),
    ''' four summary labels and ozuno1.
    ''' </summary>
    Sub ozu1()
        On Error Resume Next
        WebBrowser1.ScriptErrorsSuppressed = True
        Label77.Text = Frs

        競艇場()

        Dim ii, kz, kk, jj As Integer
        Dim mnk As String
        Dim n, rs, urll As String
        Dim n1 As Integer
        Dim tn1(), tn2() As Integer
        Dim tn3() As String
        Dim rnk() As Integer
        Dim bsn1(), rsm1(), rsg1(), bshhh1(), rshhh1(), tns1(), tns2(), tnsx() As String
        Dim sn As Integer
        Dim Filnk1 As String = ""
        Dim kz1 As Integer
        Dim klx As Integer
        Dim kalx As String
        Dim sn1 As Integer
        Dim sn2 As Integer
        Dim sn3 As Integer
        Dim sn4 As Integer
        Dim sn5 As Integer
        Dim sn6 As Integer
        Dim sn7 As Integer
        Filnk1 = Frs
        Dim tde, tdm(), dm1(), bmm(), mne1() As String
        Dim bmm3() As Int32
        Dim Ssnk() As Long
        Dim tde1() As String
        Dim tde2() As String
        Dim tn4, n4, n2, n3, kazz As Integer
        Dim dt1 As Date = System.DateTime.Today
        Dim wkbi As String
        Dim wkbi1 As String
        wkbi = dt1.AddDays(0)
        wkbi = CStr(wkbi.Substring(0, 4)) & CStr(wkbi.Substring(5, 2)) & CStr(wkbi.Substring(8, 2))
        dt1 = System.DateTime.Today
        wkbi1 = dt1.AddDays(-Filnos(Val(Fbs)) + 1)
        wkbi1 = CStr(wkbi1.Substring(0, 4)) & CStr(wkbi1.Substring(5, 2)) & CStr(wkbi1.Substring(8, 2))

        WebBrowser1.Url = New Uri("http://boatrace.jp/owpc/pc/race/odds2tf?rno=" & Frs & "&jcd=" & Fbs & "&hd=" & wkbi)

        Do
            Application.DoEvents()
        Loop Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete And _
                   WebBrowser1.IsBusy = False
        tdm = New String(6) {}
        bmm = New String(30) {}
        dm1 = New String(30) {}
        bmm3 = New Int32(6) {}
        tns1 = New String(9) {}
        tns2 = New String(9) {}
        tnsx = New String(9) {}
        bsn1 = New String(9) {}
        rsm1 = New String(9) {}
        rsg1 = New String(9) {}
        rnk = New Integer(6) {}
        tdm = New String(15000) {}
        tn3 = New String(1500) {}
        tn1 = New Integer(9) {}
        tn2 = New Integer(9) {}
        urll = "c:" + File1 + "kt.txt"
        tde1 = New String(20) {}
        tde2 = New String(12) {}
        mne1 = New String(12) {}
        Ssnk = New Long(9) {}

        Dim ssdata As New System.IO.StreamReader(urll, System.Text.Encoding.Default)
        ssdata.Close()
        dm1 = New String(30) {}
        Dim stxx As String = RichTextBox1.Text
        mnk = CStr(Len(stxx))
        For kz = 1 To 1
            n1 = 0
            n4 = 0
            If mnk < 3000 Then
                Exit Sub
            End If
            ' This scan starts at character 3500, and unlike the other two it does not add tokens
            ' to ListBox3.
            For jj = 3500 To 40000
                tde = stxx
                If tde.Substring(jj - 1, 1) = ">" Then
                    n2 = jj
                End If
                If tde.Substring(jj - 1, 1) = "<" Then
                    n3 = jj
                    n1 = n1 + 1
                    tdm(n1) = tde.Substring(n2, n3 - n2 - 1)
                    If tdm(n1) > " " Then
                        n4 = n4 + 1
                        tdm(n4) = tdm(n1)
                    End If
                End If
            Next jj
        Next kz


        ' Resetting n2 makes a missing "2連単オッズ" end the routine at the next check, before any
        ' array or label is written, instead of reading offsets from the character position left
        ' by the scan.
        n2 = 0
        For jj = 1 To 155
            If tdm(jj) = "2連単オッズ" Then n2 = jj
        Next jj
        If n2 = 0 Then Exit Sub

        ' The thirty ordered pairs are grouped by first number, and within each group the second
        ' number runs in ascending order.
        dm1(1) = "1-2"
        dm1(2) = "1-3"
        dm1(3) = "1-4"
        dm1(4) = "1-5"
        dm1(5) = "1-6"
        dm1(6) = "2-1"
        dm1(7) = "2-3"
        dm1(8) = "2-4"
        dm1(9) = "2-5"
        dm1(10) = "2-6"
        dm1(11) = "3-1"
        dm1(12) = "3-2"
        dm1(13) = "3-4"

        dm1(14) = "3-5"
        dm1(15) = "3-6"
        dm1(16) = "4-1"
        dm1(17) = "4-2"
        dm1(18) = "4-3"
        dm1(19) = "4-5"
        dm1(20) = "4-6"
        dm1(21) = "5-1"
        dm1(22) = "5-2"
        dm1(23) = "5-3"
        dm1(24) = "5-4"
        dm1(25) = "5-6"
        dm1(26) = "6-1"
        dm1(27) = "6-2"
        dm1(28) = "6-3"
        dm1(29) = "6-4"
        dm1(30) = "6-5"

        ' The first number a sets a base of 14 + 2 × (a − 1), and the k-th pair in that group adds
        ' 12 × (k − 1). For example, dm1(13) is "3-4", the third pair for 3, so 14 + 4 + 24 = 42,
        ' which matches bmm(13) = tdm(n2 + 42).
        bmm(1) = tdm(n2 + 14)
        bmm(2) = tdm(n2 + 26)
        bmm(3) = tdm(n2 + 38)
        bmm(4) = tdm(n2 + 50)
        bmm(5) = tdm(n2 + 62)

        bmm(6) = tdm(n2 + 16)
        bmm(7) = tdm(n2 + 28)
        bmm(8) = tdm(n2 + 40)
        bmm(9) = tdm(n2 + 52)
        bmm(10) = tdm(n2 + 64)
        bmm(11) = tdm(n2 + 18)
        bmm(12) = tdm(n2 + 30)
        bmm(13) = tdm(n2 + 42)
        bmm(14) = tdm(n2 + 54)
        bmm(15) = tdm(n2 + 66)
        bmm(16) = tdm(n2 + 20)
        bmm(17) = tdm(n2 + 32)
        bmm(18) = tdm(n2 + 44)
        bmm(19) = tdm(n2 + 56)
        bmm(20) = tdm(n2 + 68)
        bmm(21) = tdm(n2 + 22)
        bmm(22) = tdm(n2 + 34)
        bmm(23) = tdm(n2 + 46)
        bmm(24) = tdm(n2 + 58)
        bmm(25) = tdm(n2 + 70)
        bmm(26) = tdm(n2 + 24)
        bmm(27) = tdm(n2 + 36)
        bmm(28) = tdm(n2 + 48)
        bmm(29) = tdm(n2 + 60)
        bmm(30) = tdm(n2 + 72)
        For kz = 1 To 30
            ' "0.0" or text that is no number becomes 999.9 so that it sorts after every real price.
            If Val(bmm(kz)) = 0 Then bmm(kz) = "999.9"
        Next kz

        ' When ozgurafu is 0, loz2 and loz2h get the pairs and prices in fixed pair order, before
        ' the sort below reorders dm1 and bmm.
        If ozgurafu = 0 Then
            For kz = 1 To 30

                loz2(kz).Text = dm1(kz)
                loz2h(kz).Text = bmm(kz)

            Next kz
        End If


        ' Each lkaime label is matched by exact text against the still unsorted pairs, and the
        ' matching price goes into lkaimeoz. A label whose text matches no pair leaves its
        ' lkaimeoz unchanged.
        For kz = 1 To 6
            For klx = 1 To 30
                If dm1(klx) = lkaime(kz).Text Then
                    lkaimeoz(kz).Text = bmm(klx)
                End If
            Next klx
        Next kz
        ' This is the same exchange sort as in ozu3f, ascending on Val, so the 999.9 entries end
        ' last.
        For jj = 1 To 29
            For kk = jj + 1 To 30
                If Val(bmm(jj)) > Val(bmm(kk)) Then
                    kalx = bmm(jj)
                    bmm(jj) = bmm(kk)
                    bmm(kk) = kalx
                    kalx = dm1(jj)
                    dm1(jj) = dm1(kk)
                    dm1(kk) = kalx
                End If
            Next kk
        Next jj

        ListBox10.Items.Clear()
        For kz = 1 To 30
            ' The pair is padded to 5 characters and the price right-aligned in 6, so the columns
            ' line up when the list uses a fixed-width font.
            ListBox10.Items.Add(dm1(kz).PadRight(5) & bmm(kz).PadLeft(6))
        Next kz
        ' kaime(1..6) receive the six lowest-priced pairs. Label6 and Label22 show the lowest pair
        ' and price, and Label5 and Label21 show the second.
        kaime(1) = dm1(1)
        kaime(2) = dm1(2)
        kaime(3) = dm1(3)
        kaime(4) = dm1(4)
        kaime(5) = dm1(5)
        kaime(6) = dm1(6)
        Label6.Text = dm1(1)
        Label22.Text = bmm(1)
        Label5.Text = dm1(2)
        Label21.Text = bmm(2)
        ozuno1 = bmm(1)
        ' "3.0" is converted to 3.0 for the numeric comparison. A lowest price of 3.0 or more,
        ' including the 999.9 placeholder, turns ozuno1 into "-.-", while 2.9 stays as it is.
        If Val(ozuno1) >= "3.0" Then ozuno1 = "-.-"
    End Sub
End Class
