' Downloads a race's trifecta odds page and its result page into WebBrowser1, then splits the text
' held in RichTextBox1 into the visible texts between tags and picks values by fixed offsets from
' a heading label. ozu33 maps 120 trifecta odds onto their combinations, ranks boats by average
' odds as first-place pick, sorts the combinations by odds, and writes the top 12 and the lowest
' odds to labels and shared fields. レース結果w reads the trifecta and exacta result rows into labels
' and the renban3, ren3h, ren3n and renban2 fields. Both use Frs and Fbs for the race number and
' venue code, and hoz is cleared and reused by each.
Option Explicit On
Imports System
Imports System.IO
Imports System.Text
Imports Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every read of the odds comes from RichTextBox1.Text, not from the browser document, so that
    ''' box must already hold the odds page text when this runs; results go to hoz, lnimk, jhoz,
    ''' syoub0, syoub00, syoub2 and the lbst10/lbsto label arrays.
    ''' </summary>
    Public Sub ozu33()
        ' Any runtime error skips only the failing statement, so a failed conversion or index
        ' leaves the target at its previous value (often 0 or Nothing) and the method carries on.
        On Error Resume Next
        WebBrowser1.ScriptErrorsSuppressed = True

        Dim i2, i, j, k, k1, x0, x1, x2, x3, na As Integer
        Dim F1 As String = ""

        F1 = Frs

        Dim na0, na1, na2 As Integer
        Dim hs1, hs2, Da1, DA, Da2 As String
        Dim Sa0(), sb0(), Tb(), DR(), yen(), hzt(), c3(), c4(), cout2(), Sst(), html, Str00, str01, Str1, Str2, str3, str4, st0 As String
        Dim str5, str6, str7, str8 As String
        Dim Ka1, KA2, wi0, Kz1, KZ2 As Integer
        Dim Ky, Ky2, Ky3, Ky4 As Integer
        Dim browser As WebBrowser
        Dim r1, r2, r3, r4, R5, R6, R7, R8 As String
        Dim Sql As String
        Dim u1, u2, u3, u4, u5, u6, u7, u8, u9, u00 As Integer
        Dim oza0(), ozb0(), oza1, ozb1 As String
        Dim s, ts1, sw As String
        Dim st() As String
        Dim s1, s2, s3, s4, s5, s6, s7 As String
        Dim k4 As Integer
        Dim sort0() As String
        Dim sort1(,) As String
        Dim s8, s9 As String
        Dim Lmt, Lno, ta, no, Vrs As Integer
        Dim syoub1(), syoub3, syoub4, syoub5, syoub6 As String
        Dim maxrs, tmp(), ptmp() As String
        Dim amt, ama As Long

        Dim strname As String
        Dim swap, swap1, swap2, swap3 As String
        Dim p1, p2, p3, p4, p5, p6 As Integer

        ' CStr(Today) is cut at positions 0-3, 5-6 and 8-9, so a culture string laid out as
        ' four-digit year, separator, two-digit month, separator, two-digit day becomes eight
        ' digits with no separators for the hd query value.
        Dim ND1 As String = CStr(Today.AddDays(+0))
        ND1 = ND1.Substring(0, 4) + ND1.Substring(5, 2) + ND1.Substring(8, 2)

        Dim ND2 As String = CStr(Today.AddDays(-Filnos(Val(Fbs)) + 1))
        ND2 = ND2.Substring(0, 4) + ND2.Substring(5, 2) + ND2.Substring(8, 2)

        ' Val(Frs) drops leading zeros and spaces from the race number, so "05" is sent as 5.
        WebBrowser1.Url = New System.Uri("http://boatrace.jp/owpc/pc/race/odds3t?rno=" + CStr(Val(Frs)) + "&jcd=" + Fbs + "&hd=" + ND1)
        ' Pumps the message loop until the page reports Complete and is no longer busy; there is
        ' no timeout, so the caller waits as long as the page takes.
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete And Not WebBrowser1.IsBusy
        On Error Resume Next

        Dim nitiji(6) As String
        Dim Tmozi0(30) As String
        Dim Tmozi1(30) As String
        Dim hour(6) As Integer
        Dim chu(6) As Integer
        Dim htmz(120) As String
        Dim Tmozi2(120) As String
        Dim Tmozi(120) As String
        ' Holds every nonblank text found between tags, indexed from 1; only the first 155 entries
        ' are searched for the heading, but offsets up to 282 past it are read.
        Dim mei(15000) As String
        Dim mei0(1500) As String

        Dim lin(9) As Integer
        Dim rin(9) As Integer
        Dim txtfilepath, txtfilepath2 As String

        Dim ab, bc, cc, dc, flg, ka1x As Integer
        txtfilepath = ("c:" & File1 & "kt.txt")
        Dim kpsbh(20) As String
        Dim sbn(12) As String
        Dim kmni(12) As String
        Dim opht(9) As Long

        Dim StreamReader As New System.IO.StreamReader(txtfilepath, System.Text.Encoding.Default)
        StreamReader.Close()
        Dim syoub2n(30) As String
        Dim total As String

        ' The whole odds page is taken from the rich text box as one string; the tag scan below
        ' runs on this copy.
        total = RichTextBox1.Text
        For flg = 1 To 6
            hoz(flg) = 0
        Next


        str01 = CStr(Len(total))
        ' Pages shorter than 10000 characters are treated as not loaded and the method ends before
        ' touching any shared odds fields except hoz.
        If Val(str01) < 10000 Then
            Exit Sub
        End If
        For i = 1 To 1
            cc = 0
            ka1x = 0
            If Val(str01) < 3000 Then
                Exit Sub
            End If
            ' Scans 1-based positions 20000 to 55000: a '>' records its position in na1, and a '<'
            ' closes a text run. For '>' at position 100 and '<' at 105, na1 = 100 and na2 = 105,
            ' so Substring(100, 4) takes the four characters between them.
            For k = 20000 To 55000
                Str1 = total
                If Str1.Substring(k - 1, 1) = ">" Then
                    na1 = k
                End If

                If Str1.Substring(k - 1, 1) = "<" Then
                    na2 = k
                    cc = cc + 1
                    mei(cc) = Str1.Substring(na1, na2 - na1 - 1)
                    ' Texts that are empty or a lone space are dropped; the rest are packed down
                    ' to mei(1..ka1x). Because ka1x never exceeds cc, packing in place never
                    ' overwrites an entry not yet copied.
                    If mei(cc) > " " Then
                        ka1x = ka1x + 1
                        mei(ka1x) = mei(cc)
                    End If
                End If
            Next k
        Next i

        ' na0 ends as the last index up to 155 holding the heading; if none matches it stays 0 and
        ' the offsets below read from the start of mei.
        For i = 1 To 155
            If mei(i) = "3連単オッズ" Then
                na0 = i
            End If
        Next i

        ' Tmozi index i lines up with htmz(i): 1-20 are combinations with boat 1 first, 21-40 boat
        ' 2 first, and so on, each block of 20 ordered by second then third boat. One page row
        ' gives six values, one per first boat, so each group of six assignments fills the same
        ' slot in all six blocks.
        Tmozi(1) = mei(na0 + 15)
        Tmozi(21) = mei(na0 + 18)
        Tmozi(41) = mei(na0 + 21)
        Tmozi(61) = mei(na0 + 24)
        Tmozi(81) = mei(na0 + 27)
        Tmozi(101) = mei(na0 + 30)

        ' Rows after the first in each second-boat group step by 2 per column, while the first row
        ' of a group (offsets 15, 69, 123, 177, 231) steps by 3, as those rows carry one extra
        ' text per column.
        Tmozi(2) = mei(na0 + 32)
        Tmozi(22) = mei(na0 + 34)
        Tmozi(42) = mei(na0 + 36)
        Tmozi(62) = mei(na0 + 38)
        Tmozi(82) = mei(na0 + 40)
        Tmozi(102) = mei(na0 + 42)

        Tmozi(3) = mei(na0 + 44)
        Tmozi(23) = mei(na0 + 46)
        Tmozi(43) = mei(na0 + 48)
        Tmozi(63) = mei(na0 + 50)
        Tmozi(83) = mei(na0 + 52)
        Tmozi(103) = mei(na0 + 54)

        Tmozi(4) = mei(na0 + 56)
        Tmozi(24) = mei(na0 + 58)
        Tmozi(44) = mei(na0 + 60)
        Tmozi(64) = mei(na0 + 62)
        Tmozi(84) = mei(na0 + 64)
        Tmozi(104) = mei(na0 + 66)

        Tmozi(5) = mei(na0 + 69)
        Tmozi(25) = mei(na0 + 72)
        Tmozi(45) = mei(na0 + 75)
        Tmozi(65) = mei(na0 + 78)
        Tmozi(85) = mei(na0 + 81)
        Tmozi(105) = mei(na0 + 84)

        Tmozi(6) = mei(na0 + 86)
        Tmozi(26) = mei(na0 + 88)
        Tmozi(46) = mei(na0 + 90)
        Tmozi(66) = mei(na0 + 92)
        Tmozi(86) = mei(na0 + 94)
        Tmozi(106) = mei(na0 + 96)

        Tmozi(7) = mei(na0 + 98)
        Tmozi(27) = mei(na0 + 100)
        Tmozi(47) = mei(na0 + 102)
        Tmozi(67) = mei(na0 + 104)
        Tmozi(87) = mei(na0 + 106)
        Tmozi(107) = mei(na0 + 108)

        Tmozi(8) = mei(na0 + 110)
        Tmozi(28) = mei(na0 + 112)
        Tmozi(48) = mei(na0 + 114)
        Tmozi(68) = mei(na0 + 116)
        Tmozi(88) = mei(na0 + 118)
        Tmozi(108) = mei(na0 + 120)

        Tmozi(9) = mei(na0 + 123)
        Tmozi(29) = mei(na0 + 126)
        Tmozi(49) = mei(na0 + 129)
        Tmozi(69) = mei(na0 + 132)
        Tmozi(89) = mei(na0 + 135)
        Tmozi(109) = mei(na0 + 138)

        Tmozi(10) = mei(na0 + 140)
        Tmozi(30) = mei(na0 + 142)
        Tmozi(50) = mei(na0 + 144)
        Tmozi(70) = mei(na0 + 146)
        Tmozi(90) = mei(na0 + 148)
        Tmozi(110) = mei(na0 + 150)

        Tmozi(11) = mei(na0 + 152)
        Tmozi(31) = mei(na0 + 154)
        Tmozi(51) = mei(na0 + 156)
        Tmozi(71) = mei(na0 + 158)
        Tmozi(91) = mei(na0 + 160)
        Tmozi(111) = mei(na0 + 162)

        Tmozi(12) = mei(na0 + 164)
        Tmozi(32) = mei(na0 + 166)
        Tmozi(52) = mei(na0 + 168)
        Tmozi(72) = mei(na0 + 170)
        Tmozi(92) = mei(na0 + 172)
        Tmozi(112) = mei(na0 + 174)

        Tmozi(13) = mei(na0 + 177)
        Tmozi(33) = mei(na0 + 180)
        Tmozi(53) = mei(na0 + 183)
        Tmozi(73) = mei(na0 + 186)
        Tmozi(93) = mei(na0 + 189)
        Tmozi(113) = mei(na0 + 192)

        Tmozi(14) = mei(na0 + 194)
        Tmozi(34) = mei(na0 + 196)
        Tmozi(54) = mei(na0 + 198)
        Tmozi(74) = mei(na0 + 200)
        Tmozi(94) = mei(na0 + 202)
        Tmozi(114) = mei(na0 + 204)

        Tmozi(15) = mei(na0 + 206)
        Tmozi(35) = mei(na0 + 208)
        Tmozi(55) = mei(na0 + 210)
        Tmozi(75) = mei(na0 + 212)
        Tmozi(95) = mei(na0 + 214)
        Tmozi(115) = mei(na0 + 216)

        Tmozi(16) = mei(na0 + 218)
        Tmozi(36) = mei(na0 + 220)
        Tmozi(56) = mei(na0 + 222)
        Tmozi(76) = mei(na0 + 224)
        Tmozi(96) = mei(na0 + 226)
        Tmozi(116) = mei(na0 + 228)

        Tmozi(17) = mei(na0 + 231)
        Tmozi(37) = mei(na0 + 234)
        Tmozi(57) = mei(na0 + 237)
        Tmozi(77) = mei(na0 + 240)
        Tmozi(97) = mei(na0 + 243)
        Tmozi(117) = mei(na0 + 246)

        Tmozi(18) = mei(na0 + 248)
        Tmozi(38) = mei(na0 + 250)
        Tmozi(58) = mei(na0 + 252)
        Tmozi(78) = mei(na0 + 254)
        Tmozi(98) = mei(na0 + 256)
        Tmozi(118) = mei(na0 + 258)

        Tmozi(19) = mei(na0 + 260)
        Tmozi(39) = mei(na0 + 262)
        Tmozi(59) = mei(na0 + 264)
        Tmozi(79) = mei(na0 + 266)
        Tmozi(99) = mei(na0 + 268)
        Tmozi(119) = mei(na0 + 270)

        Tmozi(20) = mei(na0 + 272)
        Tmozi(40) = mei(na0 + 274)
        Tmozi(60) = mei(na0 + 276)
        Tmozi(80) = mei(na0 + 278)
        Tmozi(100) = mei(na0 + 280)
        Tmozi(120) = mei(na0 + 282)

        ' Shared counters are zeroed on each run, so values left over from an earlier race are
        ' cleared even though this method does not set them again.
        cn1 = 0
        cn2 = 0
        cn3 = 0
        cn4 = 0
        cn5 = 0
        cn6 = 0

        cna(1) = 0
        cna(2) = 0
        cna(3) = 0
        cna(4) = 0
        cna(5) = 0
        cna(6) = 0

        css1 = 0
        css2 = 0
        css3 = 0

        For i = 1 To 120
            Tmozi2(i) = ""
        Next i

        ' The 120 ordered three-boat combinations of boats 1-6 with no repeats, in the same order
        ' as Tmozi; the sort below reorders this table together with Tmozi2, so it is rebuilt on
        ' each call.
        htmz(1) = "123"
        htmz(2) = "124"
        htmz(3) = "125"
        htmz(4) = "126"
        htmz(5) = "132"
        htmz(6) = "134"
        htmz(7) = "135"
        htmz(8) = "136"
        htmz(9) = "142"
        htmz(10) = "143"
        htmz(11) = "145"
        htmz(12) = "146"
        htmz(13) = "152"
        htmz(14) = "153"
        htmz(15) = "154"
        htmz(16) = "156"
        htmz(17) = "162"
        htmz(18) = "163"
        htmz(19) = "164"
        htmz(20) = "165"
        htmz(21) = "213"
        htmz(22) = "214"
        htmz(23) = "215"
        htmz(24) = "216"
        htmz(25) = "231"
        htmz(26) = "234"
        htmz(27) = "235"
        htmz(28) = "236"
        htmz(29) = "241"
        htmz(30) = "243"
        htmz(31) = "245"
        htmz(32) = "246"
        htmz(33) = "251"
        htmz(34) = "253"
        htmz(35) = "254"
        htmz(36) = "256"
        htmz(37) = "261"
        htmz(38) = "263"
        htmz(39) = "264"
        htmz(40) = "265"
        htmz(41) = "312"
        htmz(42) = "314"
        htmz(43) = "315"
        htmz(44) = "316"
        htmz(45) = "321"
        htmz(46) = "324"
        htmz(47) = "325"
        htmz(48) = "326"
        htmz(49) = "341"
        htmz(50) = "342"
        htmz(51) = "345"
        htmz(52) = "346"
        htmz(53) = "351"
        htmz(54) = "352"
        htmz(55) = "354"
        htmz(56) = "356"
        htmz(57) = "361"
        htmz(58) = "362"
        htmz(59) = "364"
        htmz(60) = "365"
        htmz(61) = "412"
        htmz(62) = "413"
        htmz(63) = "415"
        htmz(64) = "416"
        htmz(65) = "421"
        htmz(66) = "423"
        htmz(67) = "425"
        htmz(68) = "426"
        htmz(69) = "431"
        htmz(70) = "432"
        htmz(71) = "435"
        htmz(72) = "436"
        htmz(73) = "451"
        htmz(74) = "452"
        htmz(75) = "453"
        htmz(76) = "456"
        htmz(77) = "461"
        htmz(78) = "462"
        htmz(79) = "463"
        htmz(80) = "465"

        htmz(81) = "512"
        htmz(82) = "513"
        htmz(83) = "514"
        htmz(84) = "516"
        htmz(85) = "521"
        htmz(86) = "523"
        htmz(87) = "524"
        htmz(88) = "526"
        htmz(89) = "531"
        htmz(90) = "532"
        htmz(91) = "534"
        htmz(92) = "536"
        htmz(93) = "541"
        htmz(94) = "542"
        htmz(95) = "543"
        htmz(96) = "546"
        htmz(97) = "561"
        htmz(98) = "562"
        htmz(99) = "563"
        htmz(100) = "564"

        htmz(101) = "612"
        htmz(102) = "613"
        htmz(103) = "614"
        htmz(104) = "615"
        htmz(105) = "621"
        htmz(106) = "623"
        htmz(107) = "624"
        htmz(108) = "625"
        htmz(109) = "631"
        htmz(110) = "632"
        htmz(111) = "634"
        htmz(112) = "635"
        htmz(113) = "641"
        htmz(114) = "642"
        htmz(115) = "643"
        htmz(116) = "645"
        htmz(117) = "651"
        htmz(118) = "652"
        htmz(119) = "653"
        htmz(120) = "654"

        ' Tmozi2 is the working copy that gets sorted; Tmozi keeps the page order for the per-boat
        ' averages.
        Tmozi2(1) = Tmozi(1)
        Tmozi2(21) = Tmozi(21)
        Tmozi2(41) = Tmozi(41)
        Tmozi2(61) = Tmozi(61)
        Tmozi2(81) = Tmozi(81)
        Tmozi2(101) = Tmozi(101)

        Tmozi2(2) = Tmozi(2)
        Tmozi2(22) = Tmozi(22)
        Tmozi2(42) = Tmozi(42)
        Tmozi2(62) = Tmozi(62)
        Tmozi2(82) = Tmozi(82)
        Tmozi2(102) = Tmozi(102)

        Tmozi2(3) = Tmozi(3)
        Tmozi2(23) = Tmozi(23)
        Tmozi2(43) = Tmozi(43)
        Tmozi2(63) = Tmozi(63)
        Tmozi2(83) = Tmozi(83)
        Tmozi2(103) = Tmozi(103)

        Tmozi2(4) = Tmozi(4)
        Tmozi2(24) = Tmozi(24)
        Tmozi2(44) = Tmozi(44)
        Tmozi2(64) = Tmozi(64)
        Tmozi2(84) = Tmozi(84)
        Tmozi2(104) = Tmozi(104)

        Tmozi2(5) = Tmozi(5)
        Tmozi2(25) = Tmozi(25)
        Tmozi2(45) = Tmozi(45)
        Tmozi2(65) = Tmozi(65)
        Tmozi2(85) = Tmozi(85)
        Tmozi2(105) = Tmozi(105)

        Tmozi2(6) = Tmozi(6)
        Tmozi2(26) = Tmozi(26)
        Tmozi2(46) = Tmozi(46)
        Tmozi2(66) = Tmozi(66)
        Tmozi2(86) = Tmozi(86)
        Tmozi2(106) = Tmozi(106)

        Tmozi2(7) = Tmozi(7)
        Tmozi2(27) = Tmozi(27)
        Tmozi2(47) = Tmozi(47)
        Tmozi2(67) = Tmozi(67)
        Tmozi2(87) = Tmozi(87)
        Tmozi2(107) = Tmozi(107)

        Tmozi2(8) = Tmozi(8)
        Tmozi2(28) = Tmozi(28)
        Tmozi2(48) = Tmozi(48)
        Tmozi2(68) = Tmozi(68)
        Tmozi2(88) = Tmozi(88)
        Tmozi2(108) = Tmozi(108)

        Tmozi2(9) = Tmozi(9)
        Tmozi2(29) = Tmozi(29)
        Tmozi2(49) = Tmozi(49)
        Tmozi2(69) = Tmozi(69)
        Tmozi2(89) = Tmozi(89)
        Tmozi2(109) = Tmozi(109)

        Tmozi2(10) = Tmozi(10)
        Tmozi2(30) = Tmozi(30)
        Tmozi2(50) = Tmozi(50)
        Tmozi2(70) = Tmozi(70)
        Tmozi2(90) = Tmozi(90)
        Tmozi2(110) = Tmozi(110)

        Tmozi2(11) = Tmozi(11)
        Tmozi2(31) = Tmozi(31)
        Tmozi2(51) = Tmozi(51)
        Tmozi2(71) = Tmozi(71)
        Tmozi2(91) = Tmozi(91)
        Tmozi2(111) = Tmozi(111)

        Tmozi2(12) = Tmozi(12)
        Tmozi2(32) = Tmozi(32)
        Tmozi2(52) = Tmozi(52)
        Tmozi2(72) = Tmozi(72)
        Tmozi2(92) = Tmozi(92)
        Tmozi2(112) = Tmozi(112)

        Tmozi2(13) = Tmozi(13)
        Tmozi2(33) = Tmozi(33)
        Tmozi2(53) = Tmozi(53)
        Tmozi2(73) = Tmozi(73)
        Tmozi2(93) = Tmozi(93)
        Tmozi2(113) = Tmozi(113)

        Tmozi2(14) = Tmozi(14)
        Tmozi2(34) = Tmozi(34)
        Tmozi2(54) = Tmozi(54)
        Tmozi2(74) = Tmozi(74)
        Tmozi2(94) = Tmozi(94)
        Tmozi2(114) = Tmozi(114)

        Tmozi2(15) = Tmozi(15)
        Tmozi2(35) = Tmozi(35)
        Tmozi2(55) = Tmozi(55)
        Tmozi2(75) = Tmozi(75)
        Tmozi2(95) = Tmozi(95)
        Tmozi2(115) = Tmozi(115)

        Tmozi2(16) = Tmozi(16)
        Tmozi2(36) = Tmozi(36)
        Tmozi2(56) = Tmozi(56)
        Tmozi2(76) = Tmozi(76)
        Tmozi2(96) = Tmozi(96)
        Tmozi2(116) = Tmozi(116)

        Tmozi2(17) = Tmozi(17)
        Tmozi2(37) = Tmozi(37)
        Tmozi2(57) = Tmozi(57)
        Tmozi2(77) = Tmozi(77)
        Tmozi2(97) = Tmozi(97)
        Tmozi2(117) = Tmozi(117)

        Tmozi2(18) = Tmozi(18)
        Tmozi2(38) = Tmozi(38)
        Tmozi2(58) = Tmozi(58)
        Tmozi2(78) = Tmozi(78)
        Tmozi2(98) = Tmozi(98)
        Tmozi2(118) = Tmozi(118)

        Tmozi2(19) = Tmozi(19)
        Tmozi2(39) = Tmozi(39)
        Tmozi2(59) = Tmozi(59)
        Tmozi2(79) = Tmozi(79)
        Tmozi2(99) = Tmozi(99)
        Tmozi2(119) = Tmozi(119)

        Tmozi2(20) = Tmozi(20)
        Tmozi2(40) = Tmozi(40)
        Tmozi2(60) = Tmozi(60)
        Tmozi2(80) = Tmozi(80)
        Tmozi2(100) = Tmozi(100)
        Tmozi2(120) = Tmozi(120)

        ' A zero odds value is replaced by 999 so it sorts after every real value instead of
        ' appearing as the best.
        For i = 1 To 120

            If Tmozi2(i) = "0" Then
                Tmozi2(i) = "999"
            End If
        Next i

        ' hoz(1) sums the 20 odds of the combinations with boat 1 first, taken from Tmozi, so a
        ' "0" value counts as 0 here rather than 999; CInt rounds the running total on every step.
        For i = 1 To 20
            hoz(1) = CInt(hoz(1) + Val(Tmozi(i)))
        Next i
        ' The average over 20 is rounded by CInt, which rounds halves to even: a sum of 250 gives
        ' 12.5 and stores 12.
        lnimk(1) = CInt(hoz(1) / 20)

        For i = 21 To 40
            hoz(2) = CInt(hoz(2) + Val(Tmozi(i)))
        Next i
        lnimk(2) = CInt(hoz(2) / 20)

        For i = 41 To 60
            hoz(3) = CInt(hoz(3) + Val(Tmozi(i)))
        Next i
        lnimk(3) = CInt(hoz(3) / 20)

        For i = 61 To 80
            hoz(4) = CInt(hoz(4) + Val(Tmozi(i)))
        Next i
        lnimk(4) = CInt(hoz(4) / 20)

        For i = 81 To 100
            hoz(5) = CInt(hoz(5) + Val(Tmozi(i)))
        Next i
        lnimk(5) = CInt(hoz(5) / 20)

        For i = 101 To 120
            hoz(6) = CInt(hoz(6) + Val(Tmozi(i)))
        Next i
        lnimk(6) = CInt(hoz(6) / 20)

        ' jhoz(i) is 1 plus the number of boats with a strictly higher average, so the boat with
        ' the highest average gets 1 and ties share a rank: averages 30, 12, 12, 5 give ranks 1,
        ' 2, 2, 4.
        For i = 1 To 6
            jhoz(i) = 1
            For k = 1 To 6
                If Val(lnimk(i)) > Val(lnimk(k)) Then
                    jhoz(i) = jhoz(i) + 1
                End If
            Next k
        Next i
        ' Exchange sort on the numeric odds in ascending order; each swap moves the htmz entry
        ' with its odds so the pairs stay aligned. Equal odds are not kept in page order.
        For i = 1 To 120
            For k = i + 1 To 120
                If Val(Tmozi2(i)) > Val(Tmozi2(k)) Then
                    swap1 = htmz(i)
                    htmz(i) = htmz(k)
                    htmz(k) = swap1

                    swap = Tmozi2(i)
                    Tmozi2(i) = Tmozi2(k)
                    Tmozi2(k) = swap
                End If
            Next k
        Next i

        ' k4 is the position of combination 1-2-3 in the sorted list, from 1 for the lowest odds
        ' up to 120.
        For i = 1 To 120
            If htmz(i) = "123" Then
                k4 = i
            End If
        Next i
        Label953.Text = CStr(k4)

        ' Shows the 12 lowest-odds combinations as "a-b-c" with their odds; this needs htmz
        ' entries of exactly three characters.
        For k = 1 To 12
            lbst10(k).Text = htmz(k).Substring(0, 1) + "-" + htmz(k).Substring(1, 1) + "-" + htmz(k).Substring(2, 1)
            lbsto(k).Text = Tmozi2(k)
        Next k

        ' syoub0 holds the lowest odds after sorting, and syoub00 and syoub2 hold its combination.
        syoub0 = Tmozi2(1)
        syoub00 = htmz(1)
        syoub2 = htmz(1)

        ' The string "6.0" is converted to the number 6 for this comparison, so any lowest odds
        ' above 6 is shown as the placeholder "--.-".
        If Val(syoub0) > "6.0" Then
            syoub0 = "--.-"
        End If
    End Sub

    ''' <summary>
    ''' Reads the race result from the text in RichTextBox1, shows the trifecta and exacta rows in
    ''' Label436 and Label435, and stores them in renban3, ren3h, ren3n and renban2 for use
    ''' elsewhere in the form.
    ''' </summary>
    Public Sub レース結果w()

        On Error Resume Next
        WebBrowser1.ScriptErrorsSuppressed = True

        Dim i2, i, j, k, k1, x0, x1, x2, x3, na As Integer
        Dim F1 As String = ""

        F1 = Frs

        Dim na0, na1, na2 As Integer
        Dim hs1, hs2, Da1, DA, Da2 As String
        Dim Sa0(), sb0(), Tb(), DR(), yen(), hzt(), c3(), c4(), cout2(), Sst(), html, Str00, str01, Str1, Str2, str3, str4, st0 As String
        Dim str5, str6, str7, str8 As String
        Dim Ka1, KA2, wi0, Kz1, KZ2 As Integer
        Dim Ky, Ky2, Ky3, Ky4 As Integer
        Dim browser As WebBrowser
        Dim r1, r2, r3, r4, R5, R6, R7, R8 As String
        Dim Sql As String
        Dim u1, u2, u3, u4, u5, u6, u7, u8, u9, u00 As Integer
        Dim oza0(), ozb0(), oza1, ozb1 As String
        Dim s, ts1, sw As String
        Dim st() As String
        Dim s1, s2, s3, s4, s5, s6, s7 As String
        Dim k4 As Integer
        Dim sort0() As String
        Dim sort1(,) As String
        Dim s8, s9 As String
        Dim Lmt, Lno, ta, no, Vrs As Integer
        Dim syoub1(), syoub3, syoub4, syoub5, syoub6 As String
        Dim maxrs, tmp(), ptmp() As String
        Dim amt, ama As Long

        Dim strname As String
        Dim swap, swap1, swap2, swap3 As String
        Dim p1, p2, p3, p4, p5, p6 As Integer

        Dim ND1 As String = CStr(Today.AddDays(+0))
        ND1 = ND1.Substring(0, 4) + ND1.Substring(5, 2) + ND1.Substring(8, 2)

        Dim ND2 As String = CStr(Today.AddDays(-Filnos(Val(Fbs)) + 1))
        ND2 = ND2.Substring(0, 4) + ND2.Substring(5, 2) + ND2.Substring(8, 2)

        ' Unlike the odds request, Frs is sent as it stands, without Val, so leading zeros are
        ' kept.
        WebBrowser1.Url = New System.Uri("https://boatrace.jp/owpc/pc/race/raceresult?rno=" + Frs + "&jcd=" + Fbs + "&hd=" + ND1)
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete And Not WebBrowser1.IsBusy
        On Error Resume Next

        Dim nitiji(6) As String
        Dim Tmozi0(30) As String
        Dim Tmozi1(30) As String
        Dim hour(6) As Integer
        Dim chu(6) As Integer
        Dim htmz(120) As String
        Dim Tmozi2(120) As String
        Dim Tmozi(120) As String
        Dim mei(15000) As String
        Dim mei0(1500) As String

        Dim lin(9) As Integer
        Dim rin(9) As Integer
        Dim txtfilepath, txtfilepath2 As String

        Dim ab, bc, cc, dc, flg, ka1x As Integer
        txtfilepath = ("c:" & File1 & "kt.txt")
        Dim kpsbh(20) As String
        Dim sbn(12) As String
        Dim kmni(12) As String
        Dim opht(9) As Long

        Dim StreamReader As New System.IO.StreamReader(txtfilepath, System.Text.Encoding.Default)
        StreamReader.Close()
        Dim syoub2n(30) As String
        Dim total As String

        ' As in ozu33, the values are read from the rich text box, not from the browser.
        total = RichTextBox1.Text
        For flg = 1 To 6
            hoz(flg) = 0
        Next


        str01 = CStr(Len(total))
        ' Result pages shorter than 25000 characters end the method before any label or result
        ' field is set.
        If Val(str01) < 25000 Then
            Exit Sub
        End If
        For i = 1 To 1
            cc = 0
            ka1x = 0
            If Val(str01) < 3000 Then
                Exit Sub
            End If
            ' Uses the same '>'/'<' split as ozu33, but over the whole text from position 0 to the
            ' text length, not a fixed window.
            For k = 0 To Val(str01)
                Str1 = total
                If Str1.Substring(k - 1, 1) = ">" Then
                    na1 = k
                End If

                If Str1.Substring(k - 1, 1) = "<" Then
                    na2 = k
                    cc = cc + 1
                    mei(cc) = Str1.Substring(na1, na2 - na1 - 1)
                    If mei(cc) > " " Then
                        ka1x = ka1x + 1
                        mei(ka1x) = mei(cc)
                        ' Each kept text is listed with its index in ListBox3, which shows the
                        ' offsets that the fixed reads below depend on.
                        ListBox3.Items.Add(CStr(ka1x) + " " + mei(ka1x))
                    End If
                End If

            Next k
        Next i


        ' The trifecta row is found as the last index from 150 to 200 holding the 3連単 label; the
        ' row values are read at offsets 2, 4, 6, 8 and 9 from it.
        For i = 150 To 200
            If mei(i) = "3連単" Then
                na0 = i
            End If
        Next i

        Dim i150, i230, i310, i390 As Integer
        Dim s230, s310 As String
        ' CInt throws on a non-numeric text; the error is skipped and the variable keeps 0, so a
        ' misaligned row shows up as zeros in the label.
        i150 = CInt(mei(na0 + 2))
        i230 = CInt(mei(na0 + 4))
        i310 = CInt(mei(na0 + 6))
        s230 = mei(na0 + 8)
        i390 = CInt(mei(na0 + 9))

        Label436.Text = Frs + "R  " + CStr(i150) + CStr(i230) + CStr(i310) + "  " + s230 + "  " + CStr(i390)
        ' The three boat numbers are joined with no separator, so boats 1, 3 and 2 give "132", the
        ' same form as the htmz entries in ozu33.
        renban3 = CStr(i150) + CStr(i230) + CStr(i310)
        ren3h = s230
        ren3n = CStr(i390)

        ' The search range 190-250 overlaps the trifecta range, and na0 is only replaced when the
        ' exacta label is found; otherwise the reads below use the trifecta position.
        For i = 190 To 250
            If mei(i) = "2連単" Then
                na0 = i
            End If
        Next i

        Dim i190, i270 As Integer
        Dim s190 As String
        Dim i290 As Integer
        ' The exacta row is read at offsets 1, 3, 4 and 5: two boat numbers, one text kept as it
        ' stands, and one number.
        i190 = CInt(mei(na0 + 1))
        i270 = CInt(mei(na0 + 3))
        s190 = mei(na0 + 4)
        i290 = CInt(mei(na0 + 5))
        Label435.Text = Frs + "R  " + CStr(i190) + "-" + CStr(i270) + "  " + s190 + "  " + CStr(i290)


        ' renban2 holds the same text as Label435 without the race prefix, for example "1-3  "
        ' followed by the text, two spaces and the number.
        renban2 = CStr(i190) + "-" + CStr(i270) + "  " + s190 + "  " + CStr(i290)

    End Sub

End Class
