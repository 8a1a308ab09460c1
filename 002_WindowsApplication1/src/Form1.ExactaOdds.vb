' Loads the exacta odds page for race Frs at venue Fbs into WebBrowser1, then parses the odds out
' of RichTextBox1's text and spreads them over many form controls and form-level fields. The text
' is cut into the non-blank fragments between '>' and '<'. The thirty odds are picked at fixed
' offsets after the "2連単オッズ" heading and paired with labels such as "1-2". The pairs are sorted by
' ascending odds, then shown in layouts chosen by ozgurafu and atama. The odds are also summed per
' first boat to rank the six boats (jhoz, ono, ninkij), and those ranks fill the mark labels and
' the exclusion lists lozk1 and latmk1. Later steps read controls and arrays written by earlier
' ones, so the order of the blocks matters.
Imports System.IO
Imports System.Text
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Sub ozu()
        ' Any statement that throws is skipped and execution continues with the next one, so a
        ' failed Substring or conversion leaves its target unchanged instead of ending the
        ' routine.
        On Error Resume Next

        Dim i, j, k As Integer
        Dim ax As Integer
        Dim h, F As Integer
        Dim t1, t2, t3, t4, t5, t6 As String
        Dim m, se1, cc, dd, ee, q, qj, qk, sc As Integer
        Dim p, pp As String
        Dim n, qz, ix, ix1, ix2 As Integer
        Dim px As Integer
        Dim s1, s2, su, h1, h2, hozh, am As String
        Dim zz1, zz, zz2, z, ull, zz3, hoz, e1, xx, jzmx, n2, e2 As Integer
        Dim u1, u2 As Integer, gu As Integer, gu2 As Integer
        Dim sss, ss, a1, a2, a3 As Integer
        Dim r, ic As Integer
        Dim hoz2(), hoz3() As String
        Dim qq1(), qq2(), qq3(), qq4(), qq5() As String
        Dim hoz1(), hoz4(), hoz5() As String
        Dim jhoz1() As Integer, sts As Integer
        Dim dal(15000) As String
        Dim fghp, fgh, fg As Integer
        WebBrowser1.ScriptErrorsSuppressed = True

        Label77.Text = Frs
        競艇場()
        Dim Yosou As String = ""
        Yosou = Frs

        Dim dtm As Date = Today
        Dim hd1, hd2 As String
        hd1 = CStr(dtm.AddDays(0))
        ' Assumes the date string has the shape yyyy/MM/dd; the three slices join it into the
        ' eight-digit yyyyMMdd form used in the URL.
        hd1 = hd1.Substring(0, 4) & hd1.Substring(5, 2) & hd1.Substring(8, 2)
        dtm = Today
        hd2 = CStr(dtm.AddDays(-Filnos(CInt(Val(Fbs))) + 1))
        hd2 = hd2.Substring(0, 4) & hd2.Substring(5, 2) & hd2.Substring(8, 2)
        ' The query carries the race number Frs, the venue code Fbs and the date hd1.
        WebBrowser1.Url = New Uri("http://boatrace.jp/owpc/pc/race/odds2tf?rno=" & Frs & "&jcd=" & Fbs & "&hd=" & hd1)
        ' Pumps window messages until the page is complete and the control is no longer busy; the
        ' loop has no other exit.
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete And Not WebBrowser1.IsBusy

        Dim te(), tr(), tu() As String
        Dim eee(), ene(), deb() As String
        Dim idx As Integer
        Dim buf As String
        Dim sum() As Integer

        Dim l As Integer, v(9) As String, w(9) As Integer, mx() As String, mr(500) As Integer


        '============================
        '       2連単オッズを拾う
        '============================
        Dim path, atu As String

        Dim aii, ix41, ix42 As Integer
        Dim peo1 As String
        'ファイルパス
        Dim bf, l2, fileName, m1, m3 As String
        Dim m2, r2, gh As Integer
        Dim m4, m5, mdx, k1, k2, k3, k4, k5, k6, k7, k8, k9 As Integer
        Dim al, buf1, buf2 As String
        path = "c:" + File1 + "kt.txt"
        Dim q2(30), q4(), q6() As String
        Dim es(), esu(), tu2(), kl1(), rr1(), q7(), q8() As String
        Dim dal1() As Long
        Dim asr As Integer
        Dim sr As New IO.StreamReader(path, System.Text.Encoding.Default)
        sr.Close()
        Dim kz(30) As String
        ' The parse reads RichTextBox1's text, not the browser document.
        bf = RichTextBox1.Text
        m1 = Len(bf)

        Dim ssds As Integer

        For asr = 1 To 1
            m2 = 0
            mdx = 0
            ' Text shorter than 3000 characters ends the routine before any odds control is
            ' changed; only Label77 has been set by then.
            If m1 < 3000 Then Exit Sub

            ' gh is a 1-based character position. The window 3500 to 40000 is scanned whatever the
            ' text length.
            For gh = 3500 To 40000
                l2 = bf
                al = l2.Substring(gh - 1, 1)

                ' Stored as a 1-based position, l is also the 0-based index of the character just
                ' after the '>'.
                If al = ">" Then l = gh

                If al = "<" Then
                    r2 = gh
                    m2 = m2 + 1

                    ' Takes the text between the last '>' and this '<'. For example, '>' at gh=10
                    ' and '<' at gh=14 give Substring(10, 3), the characters at 1-based positions
                    ' 11 to 13.
                    dal(m2) = l2.Substring(l, r2 - l - 1)

                    ' Fragments that do not compare greater than a single space, such as empty
                    ' ones, are dropped. Kept ones are packed at dal(1..mdx). m2 is raised before
                    ' each write and mdx stays below it, so the write to dal(m2) never overwrites
                    ' a kept fragment.
                    If dal(m2) > " " Then
                        mdx = mdx + 1
                        dal(mdx) = dal(m2)
                    End If
                End If

                '次のデータへ
            Next

        Next
        ssds = 1
        ' If the heading appears more than once in the first 155 entries, l ends on the last
        ' match. Every odds offset below is counted from it; without the heading the routine ends
        ' as for a short page.
        l = 0
        For ssds = 1 To 155

            If dal(ssds) = "2連単オッズ" Then l = ssds
        Next
        If l = 0 Then Exit Sub

        ' Lists the 30 ordered pairs "first-second", grouped by first boat and then by second boat
        ' in ascending order. From here on, q2(i) always holds the odds for kz(i).
        kz(1) = "1-2"
        kz(2) = "1-3"
        kz(3) = "1-4"
        kz(4) = "1-5"
        kz(5) = "1-6"
        kz(6) = "2-1"
        kz(7) = "2-3"
        kz(8) = "2-4"
        kz(9) = "2-5"
        kz(10) = "2-6"
        kz(11) = "3-1"
        kz(12) = "3-2"
        kz(13) = "3-4"
        kz(14) = "3-5"
        kz(15) = "3-6"
        kz(16) = "4-1"
        kz(17) = "4-2"
        kz(18) = "4-3"
        kz(19) = "4-5"
        kz(20) = "4-6"
        kz(21) = "5-1"
        kz(22) = "5-2"
        kz(23) = "5-3"
        kz(24) = "5-4"
        kz(25) = "5-6"
        kz(26) = "6-1"
        kz(27) = "6-2"
        kz(28) = "6-3"
        kz(29) = "6-4"
        kz(30) = "6-5"

        ' The offset for first boat a is 14 + 2*(a-1) + 12*(j-1), where j is the position of the
        ' second boat among the other five. For 3-4, a=3 and j=3 give 14 + 4 + 24 = 42.
        q2(1) = dal(l + 14)
        q2(2) = dal(l + 26)
        q2(3) = dal(l + 38)
        q2(4) = dal(l + 50)
        q2(5) = dal(l + 62)
        q2(6) = dal(l + 16)
        q2(7) = dal(l + 28)
        q2(8) = dal(l + 40)
        q2(9) = dal(l + 52)
        q2(10) = dal(l + 64)
        q2(11) = dal(l + 18)
        q2(12) = dal(l + 30)
        q2(13) = dal(l + 42)
        q2(14) = dal(l + 54)
        q2(15) = dal(l + 66)
        q2(16) = dal(l + 20)
        q2(17) = dal(l + 32)
        q2(18) = dal(l + 44)
        q2(19) = dal(l + 56)
        q2(20) = dal(l + 68)
        q2(21) = dal(l + 22)
        q2(22) = dal(l + 34)
        q2(23) = dal(l + 46)
        q2(24) = dal(l + 58)
        q2(25) = dal(l + 70)
        q2(26) = dal(l + 24)
        q2(27) = dal(l + 36)
        q2(28) = dal(l + 48)
        q2(29) = dal(l + 60)
        q2(30) = dal(l + 72)

        For btu1 As Integer = 1 To 30
            ' "0.0" or text that is no number is replaced by "999.9" so that it sorts to the end of
            ' the ascending order.
            If Val(q2(btu1)) = 0 Then q2(btu1) = "999.9"
        Next

        ' Runs before the sort, so this layout shows the pairs in the fixed kz order.
        If ozgurafu = 0 Then
            For btu1 As Integer = 1 To 30
                loz2(btu1).Text = kz(btu1)
                loz2h(btu1).Text = q2(btu1)
            Next
        End If

        For btu1 As Integer = 1 To 6
            For btu As Integer = 1 To 30
                ' A label whose text matches no pair leaves its lkaimeoz label unchanged.
                If kz(btu) = lkaime(btu1).Text Then
                    lkaimeoz(btu1).Text = q2(btu)
                End If
            Next

        Next

        ' Exchange sort by numeric odds, ascending. It swaps kz together with q2 so each pair
        ' keeps its odds, and the 999.9 placeholders end up last.
        For btu1 As Integer = 1 To 29
            For btu66 As Integer = btu1 + 1 To 30
                If Val(q2(btu1)) > Val(q2(btu66)) Then
                    p = q2(btu1)
                    q2(btu1) = q2(btu66)
                    q2(btu66) = p
                    pp = kz(btu1)
                    kz(btu1) = kz(btu66)
                    kz(btu66) = pp
                End If
            Next
        Next
        ListBox10.Items.Clear()
        For nfk As Integer = 1 To 30
            ' Pads the pair to 5 characters and right-aligns the odds in 6.
            ListBox10.Items.Add(kz(nfk).PadRight(5) & q2(nfk).PadLeft(6))
        Next
        ' kaime holds the six pairs with the lowest odds.
        kaime(1) = kz(1)
        kaime(2) = kz(2)
        kaime(3) = kz(3)
        kaime(4) = kz(4)
        kaime(5) = kz(5)
        kaime(6) = kz(6)

        Label6.Text = kz(1)
        Label22.Text = q2(1)
        Label5.Text = kz(2)
        Label21.Text = q2(2)
        Label1.Text = kz(3)
        Label20.Text = q2(3)

        Label724.Text = kz(1)
        Label721.Text = q2(1)
        Label723.Text = kz(2)
        Label709.Text = q2(2)
        Label722.Text = kz(3)
        Label708.Text = q2(3)
        Label906.Text = kz(4)
        ' ozuno1 holds the lowest odds in the race.
        ozuno1 = q2(1)
        For btu1 As Integer = 1 To 12
            lbst210(btu1).Text = kz(btu1)
            lbst2o(btu1).Text = q2(btu1)
        Next

        If ozgurafu = 3 Then
            For btu1 As Integer = 1 To 30
                loz2(btu1).Text = kz(btu1)
                loz2h(btu1).Text = q2(btu1)
            Next
        End If

        ' Boat n gets the five slots 5(n-1)+1 to 5n. Every first boat has exactly five pairs, so
        ' each block fills completely, in ascending odds because kz is already sorted.
        If ozgurafu = 2 Then
            k3 = 0
            For btu1 As Integer = 1 To 30

                If Microsoft.VisualBasic.Left(kz(btu1), 1) = "1" Then
                    k3 = k3 + 1
                    loz2(k3).Text = kz(btu1)
                    loz2h(k3).Text = q2(btu1)
                End If
            Next
            k3 = 0
            For btu1 As Integer = 1 To 30
                If Microsoft.VisualBasic.Left(kz(btu1), 1) = "2" Then
                    k3 = k3 + 1
                    loz2(5 + k3).Text = kz(btu1)
                    loz2h(5 + k3).Text = q2(btu1)
                End If
            Next
            k3 = 0
            For btu1 As Integer = 1 To 30
                If Microsoft.VisualBasic.Left(kz(btu1), 1) = "3" Then
                    k3 = k3 + 1
                    loz2(10 + k3).Text = kz(btu1)
                    loz2h(10 + k3).Text = q2(btu1)
                End If
            Next
            k3 = 0
            For btu1 As Integer = 1 To 30
                If Microsoft.VisualBasic.Left(kz(btu1), 1) = "4" Then
                    k3 = k3 + 1
                    loz2(15 + k3).Text = kz(btu1)
                    loz2h(15 + k3).Text = q2(btu1)
                End If
            Next
            k3 = 0
            For btu1 As Integer = 1 To 30
                If Microsoft.VisualBasic.Left(kz(btu1), 1) = "5" Then
                    k3 = k3 + 1
                    loz2(20 + k3).Text = kz(btu1)
                    loz2h(20 + k3).Text = q2(btu1)
                End If
            Next
            k3 = 0
            For btu1 As Integer = 1 To 30
                If Microsoft.VisualBasic.Left(kz(btu1), 1) = "6" Then
                    k3 = k3 + 1
                    loz2(25 + k3).Text = kz(btu1)
                    loz2h(25 + k3).Text = q2(btu1)
                End If
            Next
        End If


        ' Sums the odds per first boat. Each string odds value is converted for the addition and
        ' the result is stored back as a Double.
        Dim jjj(6) As Double
        For gh = 1 To 30
            ' A pair with missing odds adds its 999.9 placeholder to its boat's total.
            If (Microsoft.VisualBasic.Left(kz(gh), 1)) = "1" Then jjj(1) = jjj(1) + q2(gh)
            If (Microsoft.VisualBasic.Left(kz(gh), 1)) = "2" Then jjj(2) = jjj(2) + q2(gh)
            If (Microsoft.VisualBasic.Left(kz(gh), 1)) = "3" Then jjj(3) = jjj(3) + q2(gh)
            If (Microsoft.VisualBasic.Left(kz(gh), 1)) = "4" Then jjj(4) = jjj(4) + q2(gh)
            If (Microsoft.VisualBasic.Left(kz(gh), 1)) = "5" Then jjj(5) = jjj(5) + q2(gh)
            If (Microsoft.VisualBasic.Left(kz(gh), 1)) = "6" Then jjj(6) = jjj(6) + q2(gh)
        Next

        ' A boat's rank is 1 plus the number of boats with a strictly lower total, so the lowest
        ' total gets rank 1. Equal totals are ordered by boat number. For example, totals 10, 20,
        ' 20 give ranks 1, 2, 3.
        For gh = 1 To 6
            jhoz(gh) = 1

            For th As Integer = 1 To 6
                If jjj(gh) > jjj(th) Or (jjj(gh) = jjj(th) And th < gh) Then
                    jhoz(gh) = jhoz(gh) + 1

                End If
            Next

        Next

        ' Joins the ranks of boats 1 to 6. For example, jhoz = 3,1,2,4,5,6 gives "312456".
        ninkij = jhoz(1) & jhoz(2) & jhoz(3) & jhoz(4) & jhoz(5) & jhoz(6)


        ' Only ranks 1 to 3 receive a letter below, so all six labels are cleared first.
        For gh = 1 To 6
            ltu11(gh).Text = ""
        Next

        ' ono is the inverse of jhoz: ono(rank) = boat. Every rank is filled.
        For gh = 1 To 6
            If jhoz(gh) = 1 Then
                ono(1) = gh
                ldm(gh).Text = "◎"
                ltu11(gh).Text = "A"
            End If
            If jhoz(gh) = 2 Then
                ono(2) = gh
                ldm(gh).Text = "○"
                ltu11(gh).Text = "B"
            End If
            If jhoz(gh) = 3 Then
                ono(3) = gh
                ldm(gh).Text = "△"
                ltu11(gh).Text = "C"
            End If
            If jhoz(gh) = 4 Then
                ono(4) = gh
                ldm(gh).Text = "×"
            End If
            If jhoz(gh) = 5 Then
                ono(5) = gh
                ldm(gh).Text = "穴"
            End If
            If jhoz(gh) = 6 Then
                ono(6) = gh
                ldm(gh).Text = "注"
            End If

        Next

        ' Lists the boats from rank 1 to rank 6. With jhoz = 3,1,2,4,5,6, ono is 2,3,1,4,5,6 and
        ' the text is "231456".
        Label935.Text = ono(1) & ono(2) & ono(3) & ono(4) & ono(5) & ono(6)
        Label952.Text = ono(1) & ono(2) & ono(3) & ono(4) & ono(5) & ono(6)



        ' For each of the three lowest-odds pairs, lists the boats in rank order minus that pair's
        ' two boats. Each pair yields four boats, so lozk1(1..4), (5..8) and (9..12) belong to the
        ' first, second and third pair.
        k3 = 0
        For btu1 As Integer = 1 To 6


            ' Left takes the first boat digit of "a-b" and Mid(…, 3, 1) takes the second, and Val
            ' turns each into a number to compare with ono.
            If ono(btu1) <> Val(Strings.Left(Label6.Text, 1)) And ono(btu1) <> Val(Strings.Mid(Label6.Text, 3, 1)) Then
                k3 = k3 + 1
                lozk1(k3).Text = ono(btu1)

            End If

        Next
        For btu1 As Integer = 1 To 6

            If ono(btu1) <> Val(Strings.Left(Label5.Text, 1)) And ono(btu1) <> Val(Strings.Mid(Label5.Text, 3, 1)) Then
                k3 = k3 + 1
                lozk1(k3).Text = ono(btu1)

            End If


        Next

        For btu1 As Integer = 1 To 6

            If ono(btu1) <> Val(Strings.Left(Label1.Text, 1)) And ono(btu1) <> Val(Strings.Mid(Label1.Text, 3, 1)) Then
                k3 = k3 + 1
                lozk1(k3).Text = ono(btu1)

            End If


        Next

        ' Only atama values 1 to 4 fill latm and latmo, with the five pairs headed by that boat in
        ' ascending odds. For other values these labels keep their earlier text.
        k3 = 0
        For btu1 As Integer = 1 To 30
            If (Microsoft.VisualBasic.Left(kz(btu1), 1)) = "1" And atama = 1 Then
                k3 = k3 + 1
                latm(k3).Text = kz(btu1)
                latmo(k3).Text = q2(btu1)
            End If
        Next
        k3 = 0
        For btu1 As Integer = 1 To 30
            If (Microsoft.VisualBasic.Left(kz(btu1), 1)) = "2" And atama = 2 Then
                k3 = k3 + 1
                latm(k3).Text = kz(btu1)
                latmo(k3).Text = q2(btu1)
            End If
        Next
        k3 = 0
        For btu1 As Integer = 1 To 30
            If (Microsoft.VisualBasic.Left(kz(btu1), 1)) = "3" And atama = 3 Then
                k3 = k3 + 1
                latm(k3).Text = kz(btu1)
                latmo(k3).Text = q2(btu1)
            End If
        Next
        k3 = 0
        For btu1 As Integer = 1 To 30
            If (Microsoft.VisualBasic.Left(kz(btu1), 1)) = "4" And atama = 4 Then
                k3 = k3 + 1
                latm(k3).Text = kz(btu1)
                latmo(k3).Text = q2(btu1)
            End If
        Next

        ' Same exclusion as lozk1, using the first three latm pairs. Each "a-b" text yields four
        ' boats, twelve in all.
        k3 = 0
        For btu1 As Integer = 1 To 6


            If ono(btu1) <> Val(Strings.Left(latm(1).Text, 1)) And ono(btu1) <> Val(Strings.Mid(latm(1).Text, 3, 1)) Then
                k3 = k3 + 1
                latmk1(k3).Text = ono(btu1)

            End If

        Next
        For btu1 As Integer = 1 To 6

            If ono(btu1) <> Val(Strings.Left(latm(2).Text, 1)) And ono(btu1) <> Val(Strings.Mid(latm(2).Text, 3, 1)) Then
                k3 = k3 + 1
                latmk1(k3).Text = ono(btu1)

            End If


        Next

        For btu1 As Integer = 1 To 6

            If ono(btu1) <> Val(Strings.Left(latm(3).Text, 1)) And ono(btu1) <> Val(Strings.Mid(latm(3).Text, 3, 1)) Then
                k3 = k3 + 1
                latmk1(k3).Text = ono(btu1)

            End If


        Next


        ' Clears all thirty slots, then shows only pairs that are among the ten lowest odds.
        If ozgurafu = 1 Then
            For ka As Integer = 1 To 30
                loz2(ka).Text = ""
                loz2h(ka).Text = ""
            Next

            k3 = 0
            ' Uses the same five-slot block per first boat. A block holds only as many pairs as
            ' that boat has in the top ten. For example, three pairs headed by boat 1 fill
            ' loz2(1..3) and leave slots 4 and 5 blank.
            For btu1 As Integer = 1 To 10
                If Microsoft.VisualBasic.Left(kz(btu1), 1) = "1" Then
                    k3 = k3 + 1
                    loz2(k3).Text = kz(btu1)
                    loz2h(k3).Text = q2(btu1)
                End If
            Next
            k3 = 0
            For btu1 As Integer = 1 To 10
                If Microsoft.VisualBasic.Left(kz(btu1), 1) = "2" Then
                    k3 = k3 + 1
                    loz2(5 + k3).Text = kz(btu1)
                    loz2h(5 + k3).Text = q2(btu1)
                End If
            Next
            k3 = 0
            For btu1 As Integer = 1 To 10
                If Microsoft.VisualBasic.Left(kz(btu1), 1) = "3" Then
                    k3 = k3 + 1
                    loz2(10 + k3).Text = kz(btu1)
                    loz2h(10 + k3).Text = q2(btu1)
                End If
            Next
            k3 = 0
            For btu1 As Integer = 1 To 10
                If Microsoft.VisualBasic.Left(kz(btu1), 1) = "4" Then
                    k3 = k3 + 1
                    loz2(15 + k3).Text = kz(btu1)
                    loz2h(15 + k3).Text = q2(btu1)
                End If
            Next
            k3 = 0
            For btu1 As Integer = 1 To 10
                If Microsoft.VisualBasic.Left(kz(btu1), 1) = "5" Then
                    k3 = k3 + 1
                    loz2(20 + k3).Text = kz(btu1)
                    loz2h(20 + k3).Text = q2(btu1)
                End If
            Next
            k3 = 0
            For btu1 As Integer = 1 To 10
                If Microsoft.VisualBasic.Left(kz(btu1), 1) = "6" Then
                    k3 = k3 + 1
                    loz2(25 + k3).Text = kz(btu1)
                    loz2h(25 + k3).Text = q2(btu1)
                End If
            Next
        End If

    End Sub

End Class
