' Loads the trifecta odds page for one race in WebBrowser1, then parses the page text held in
' RichTextBox1 into 120 odds values, one for each ordered first-second-third combination of boats
' 1 to 6. Each boat's average odds across the 20 combinations it leads decides its rank, and the
' rank sets the mark labels and the predicted finishing order held in ono. The method then sorts
' all combinations by odds and fills the form's list boxes and label arrays with the cheapest ones
' and with odds looked up for combinations built from other labels. It shares state with the rest
' of Form1: it reads Frs, Fbs, ozgurafu, kaime and label texts, and writes hoz, lnimk, jhoz, ono,
' syoub0, syoub00, syoub2 and the cn counters. On Error Resume Next is active for the whole
' method, so any statement that throws is skipped and execution carries on with the next one.
Imports System.Text
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs as one long synchronous pass. It blocks in a DoEvents loop until navigation finishes,
    ''' then parses, ranks, sorts and writes to controls in a fixed order, because later steps read
    ''' label texts that earlier steps have just set.
    ''' </summary>
    Public Sub ozu3()
        '3連単オッズ分析

        On Error Resume Next

        ' Keeps script errors on the loaded page from raising dialogs that would stall the wait
        ' loop below.
        WebBrowser1.ScriptErrorsSuppressed = True

        Dim 告開始行数 As Integer
        Dim 所在地開始 As Integer
        Dim 所在地終了 As Integer
        Dim RES As String
        Dim d As String
        Dim e As String
        Dim f As String
        Dim I As Integer
        Dim y As Integer
        Dim x As Integer
        Dim tki As Integer
        Dim W1 As String
        Dim hizz As String
        Dim tuki As String
        Dim FIL As String
        Dim sr As StreamReader
        Dim htin As String
        Dim DFM As String
        Dim ff2 As String
        Dim ff3 As String
        Dim eved As Integer

        DFM = ""
        DFM = Frs

        ' Converting Today to a string and taking characters 0-3, 5-6 and 8-9 turns a "yyyy/MM/dd"
        ' style text into "yyyyMMdd", the compact date the query string expects. Other regional
        ' date formats would give different slices.
        hizz = Today.AddDays(0)
        hizz = hizz.Substring(0, 4) & hizz.Substring(5, 2) & hizz.Substring(8, 2)
        tuki = Today.AddDays(0 - Filnos(CInt(Val(Fbs))) + 1)
        tuki = tuki.Substring(0, 4) & tuki.Substring(5, 2) & tuki.Substring(8, 2)
        ' The race number goes through Val, so a value such as "05" is sent as 5. The venue code
        ' Fbs is sent exactly as stored.
        WebBrowser1.Url = New Uri("http://boatrace.jp/owpc/pc/race/odds3t?rno=" & Val(Frs) & "&jcd=" & Fbs & "&hd=" & hizz)
        ' Pumps the message queue so the browser can load. The loop ends only when the document
        ' reports Complete and the control is no longer busy, and it has no timeout.
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.ReadyState = WebBrowserReadyState.Complete And Not WebBrowser1.IsBusy

        On Error Resume Next

        Dim ZE(6) As String
        Dim OKR(30) As String
        Dim SS3213(30) As String
        Dim huku(6) As Integer
        Dim OA(6) As Integer
        Dim ARAY(120) As String
        Dim ARAY2(120) As String
        Dim ods(120) As String
        Dim racestr(15000) As String
        Dim kumi(1500) As String
        Dim hozz(9) As Integer
        Dim awd(9) As Integer
        ' Opening and closing the reader only touches the file. Nothing is read from it, and if
        ' the path is missing the error handler lets the method continue.
        FIL = "c:" & Module1.File1 & "kt.txt"
        Dim KJO(20) As String
        Dim kjk(12) As String
        Dim GAM(12) As String
        Dim GR(9) As Long
        sr = New StreamReader(FIL, Encoding.Default)
        sr.Close()
        Dim KMA(30) As String
        ' All parsing works on the RichTextBox1 text rather than on the browser document, so that
        ' box must already hold the page source.
        htin = RichTextBox1.Text

        ' hoz accumulates per-boat sums further down, so it has to start at zero on every call.
        For z = 1 To 6
            hoz(z) = 0
        Next z
        ' Anything shorter than 10000 characters is treated as no page, and the method returns
        ' before any list or label is touched.
        RES = Len(htin)
        If RES < 10000 Then Exit Sub

        ' Runs once. Only the character window from position 15000 to 55000 is scanned for text
        ' between tags.
        For z = 1 To 1
            I = 0
            tki = 0
            If RES < 3000 Then Exit Sub
            For x = 15000 To 55000
                W1 = htin
                ' x is 1-based while Substring is 0-based, so the character examined is at index
                ' x-1. Storing x as the start makes the start index point just past the ">".
                If W1.Substring(x - 1, 1) = ">" Then 所在地開始 = x
                If W1.Substring(x - 1, 1) = "<" Then
                    所在地終了 = x
                    I = I + 1
                    ' Takes the characters strictly between the last ">" and this "<". For
                    ' example, a ">" at index 99 and a "<" at index 104 give a start of 100 and a
                    ' length of 105-100-1 = 4, which covers indexes 100 to 103.
                    racestr(I) = W1.Substring(所在地開始, 所在地終了 - 所在地開始 - 1)
                    ' The string comparison keeps only segments that sort above a single space,
                    ' which drops empty text between adjacent tags. Survivors are packed from
                    ' racestr(1) upward and echoed to ListBox3 with their packed index.
                    If racestr(I) > " " Then
                        tki = tki + 1
                        racestr(tki) = racestr(I)
                        ListBox3.Items.Add(tki & " " & racestr(tki))
                    End If
                End If
            Next x
        Next z

        ' Only the first 155 entries are searched and the last match wins. If the header is
        ' absent, the index stays 0 and the call ends with the labels and lists unchanged.
        For z = 1 To 155
            If racestr(z) = "3連単オッズ" Then 告開始行数 = z
        Next z
        If 告開始行数 = 0 Then Exit Sub

        ' Cells are read at fixed offsets from the header entry. Table row r (1 to 20) fills
        ' ods(r), ods(r+20), and so on up to ods(r+100), one value per leading boat. Within a row
        ' the cells are 2 entries apart, except in rows 1, 5, 9, 13 and 17, where they are 3
        ' apart.
        ods(1) = racestr(告開始行数 + 15)
        ods(21) = racestr(告開始行数 + 18)
        ods(41) = racestr(告開始行数 + 21)
        ods(61) = racestr(告開始行数 + 24)
        ods(81) = racestr(告開始行数 + 27)
        ods(101) = racestr(告開始行数 + 30)
        ods(2) = racestr(告開始行数 + 32)
        ods(22) = racestr(告開始行数 + 34)
        ods(42) = racestr(告開始行数 + 36)
        ods(62) = racestr(告開始行数 + 38)
        ods(82) = racestr(告開始行数 + 40)
        ods(102) = racestr(告開始行数 + 42)
        ods(3) = racestr(告開始行数 + 44)
        ods(23) = racestr(告開始行数 + 46)
        ods(43) = racestr(告開始行数 + 48)
        ods(63) = racestr(告開始行数 + 50)
        ods(83) = racestr(告開始行数 + 52)
        ods(103) = racestr(告開始行数 + 54)
        ods(4) = racestr(告開始行数 + 56)
        ods(24) = racestr(告開始行数 + 58)
        ods(44) = racestr(告開始行数 + 60)
        ods(64) = racestr(告開始行数 + 62)
        ods(84) = racestr(告開始行数 + 64)
        ods(104) = racestr(告開始行数 + 66)
        ods(5) = racestr(告開始行数 + 69)
        ods(25) = racestr(告開始行数 + 72)
        ods(45) = racestr(告開始行数 + 75)
        ods(65) = racestr(告開始行数 + 78)
        ods(85) = racestr(告開始行数 + 81)
        ods(105) = racestr(告開始行数 + 84)
        ods(6) = racestr(告開始行数 + 86)
        ods(26) = racestr(告開始行数 + 88)
        ods(46) = racestr(告開始行数 + 90)
        ods(66) = racestr(告開始行数 + 92)
        ods(86) = racestr(告開始行数 + 94)
        ods(106) = racestr(告開始行数 + 96)
        ods(7) = racestr(告開始行数 + 98)
        ods(27) = racestr(告開始行数 + 100)
        ods(47) = racestr(告開始行数 + 102)
        ods(67) = racestr(告開始行数 + 104)
        ods(87) = racestr(告開始行数 + 106)
        ods(107) = racestr(告開始行数 + 108)
        ods(8) = racestr(告開始行数 + 110)
        ods(28) = racestr(告開始行数 + 112)
        ods(48) = racestr(告開始行数 + 114)
        ods(68) = racestr(告開始行数 + 116)
        ods(88) = racestr(告開始行数 + 118)
        ods(108) = racestr(告開始行数 + 120)
        ods(9) = racestr(告開始行数 + 123)
        ods(29) = racestr(告開始行数 + 126)
        ods(49) = racestr(告開始行数 + 129)
        ods(69) = racestr(告開始行数 + 132)
        ods(89) = racestr(告開始行数 + 135)
        ods(109) = racestr(告開始行数 + 138)
        ods(10) = racestr(告開始行数 + 140)
        ods(30) = racestr(告開始行数 + 142)
        ods(50) = racestr(告開始行数 + 144)
        ods(70) = racestr(告開始行数 + 146)
        ods(90) = racestr(告開始行数 + 148)
        ods(110) = racestr(告開始行数 + 150)
        ods(11) = racestr(告開始行数 + 152)
        ods(31) = racestr(告開始行数 + 154)
        ods(51) = racestr(告開始行数 + 156)
        ods(71) = racestr(告開始行数 + 158)
        ods(91) = racestr(告開始行数 + 160)
        ods(111) = racestr(告開始行数 + 162)
        ods(12) = racestr(告開始行数 + 164)
        ods(32) = racestr(告開始行数 + 166)
        ods(52) = racestr(告開始行数 + 168)
        ods(72) = racestr(告開始行数 + 170)
        ods(92) = racestr(告開始行数 + 172)
        ods(112) = racestr(告開始行数 + 174)
        ods(13) = racestr(告開始行数 + 177)
        ods(33) = racestr(告開始行数 + 180)
        ods(53) = racestr(告開始行数 + 183)
        ods(73) = racestr(告開始行数 + 186)
        ods(93) = racestr(告開始行数 + 189)
        ods(113) = racestr(告開始行数 + 192)
        ods(14) = racestr(告開始行数 + 194)
        ods(34) = racestr(告開始行数 + 196)
        ods(54) = racestr(告開始行数 + 198)
        ods(74) = racestr(告開始行数 + 200)
        ods(94) = racestr(告開始行数 + 202)
        ods(114) = racestr(告開始行数 + 204)
        ods(15) = racestr(告開始行数 + 206)
        ods(35) = racestr(告開始行数 + 208)
        ods(55) = racestr(告開始行数 + 210)
        ods(75) = racestr(告開始行数 + 212)
        ods(95) = racestr(告開始行数 + 214)
        ods(115) = racestr(告開始行数 + 216)
        ods(16) = racestr(告開始行数 + 218)
        ods(36) = racestr(告開始行数 + 220)
        ods(56) = racestr(告開始行数 + 222)
        ods(76) = racestr(告開始行数 + 224)
        ods(96) = racestr(告開始行数 + 226)
        ods(116) = racestr(告開始行数 + 228)
        ods(17) = racestr(告開始行数 + 231)
        ods(37) = racestr(告開始行数 + 234)
        ods(57) = racestr(告開始行数 + 237)
        ods(77) = racestr(告開始行数 + 240)
        ods(97) = racestr(告開始行数 + 243)
        ods(117) = racestr(告開始行数 + 246)
        ods(18) = racestr(告開始行数 + 248)
        ods(38) = racestr(告開始行数 + 250)
        ods(58) = racestr(告開始行数 + 252)
        ods(78) = racestr(告開始行数 + 254)
        ods(98) = racestr(告開始行数 + 256)
        ods(118) = racestr(告開始行数 + 258)
        ods(19) = racestr(告開始行数 + 260)
        ods(39) = racestr(告開始行数 + 262)
        ods(59) = racestr(告開始行数 + 264)
        ods(79) = racestr(告開始行数 + 266)
        ods(99) = racestr(告開始行数 + 268)
        ods(119) = racestr(告開始行数 + 270)
        ods(20) = racestr(告開始行数 + 272)
        ods(40) = racestr(告開始行数 + 274)
        ods(60) = racestr(告開始行数 + 276)
        ods(80) = racestr(告開始行数 + 278)
        ods(100) = racestr(告開始行数 + 280)
        ods(120) = racestr(告開始行数 + 282)

        ' Clears the shared counters before this call's tallies. cn1 to cn5 are reset again before
        ' they are recounted further down.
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

        ' Blanks every ARAY2 slot before it is filled, so stale strings from a previous call
        ' cannot survive.
        For z = 1 To 120
            ARAY2(z) = ""
        Next z
        ' ARAY lists all 120 ordered combinations in ascending numeric order, 20 per leading boat.
        ' ARAY(k) is therefore the combination whose odds sit in ods(k); for example, index 41 is
        ' 3-1-2.
        ARAY(1) = "123"
        ARAY(2) = "124"
        ARAY(3) = "125"
        ARAY(4) = "126"
        ARAY(5) = "132"
        ARAY(6) = "134"
        ARAY(7) = "135"
        ARAY(8) = "136"
        ARAY(9) = "142"
        ARAY(10) = "143"
        ARAY(11) = "145"
        ARAY(12) = "146"

        ARAY(13) = "152"
        ARAY(14) = "153"
        ARAY(15) = "154"
        ARAY(16) = "156"
        ARAY(17) = "162"
        ARAY(18) = "163"
        ARAY(19) = "164"
        ARAY(20) = "165"

        ARAY(21) = "213"
        ARAY(22) = "214"
        ARAY(23) = "215"
        ARAY(24) = "216"
        ARAY(25) = "231"
        ARAY(26) = "234"
        ARAY(27) = "235"
        ARAY(28) = "236"
        ARAY(29) = "241"
        ARAY(30) = "243"
        ARAY(31) = "245"
        ARAY(32) = "246"

        ARAY(33) = "251"
        ARAY(34) = "253"
        ARAY(35) = "254"
        ARAY(36) = "256"
        ARAY(37) = "261"
        ARAY(38) = "263"
        ARAY(39) = "264"
        ARAY(40) = "265"

        ARAY(41) = "312"
        ARAY(42) = "314"
        ARAY(43) = "315"
        ARAY(44) = "316"
        ARAY(45) = "321"
        ARAY(46) = "324"
        ARAY(47) = "325"
        ARAY(48) = "326"
        ARAY(49) = "341"
        ARAY(50) = "342"
        ARAY(51) = "345"
        ARAY(52) = "346"

        '351
        ARAY(53) = "351"
        ARAY(54) = "352"
        ARAY(55) = "354"
        ARAY(56) = "356"
        ARAY(57) = "361"
        ARAY(58) = "362"
        ARAY(59) = "364"
        ARAY(60) = "365"

        ARAY(61) = "412"
        ARAY(62) = "413"
        ARAY(63) = "415"
        ARAY(64) = "416"
        ARAY(65) = "421"
        ARAY(66) = "423"
        ARAY(67) = "425"
        ARAY(68) = "426"

        '431
        ARAY(69) = "431"
        ARAY(70) = "432"
        ARAY(71) = "435"
        ARAY(72) = "436"
        ARAY(73) = "451"
        ARAY(74) = "452"
        ARAY(75) = "453"
        ARAY(76) = "456"
        ARAY(77) = "461"
        ARAY(78) = "462"
        ARAY(79) = "463"
        ARAY(80) = "465"

        ARAY(81) = "512"
        ARAY(82) = "513"
        ARAY(83) = "514"
        ARAY(84) = "516"
        ARAY(85) = "521"
        ARAY(86) = "523"
        ARAY(87) = "524"
        ARAY(88) = "526"

        '531
        ARAY(89) = "531"
        ARAY(90) = "532"
        ARAY(91) = "534"
        ARAY(92) = "536"

        ARAY(93) = "541"
        ARAY(94) = "542"
        ARAY(95) = "543"
        ARAY(96) = "546"

        ARAY(97) = "561"
        ARAY(98) = "562"
        ARAY(99) = "563"
        ARAY(100) = "564"
        ARAY(101) = "612"
        ARAY(102) = "613"
        ARAY(103) = "614"
        ARAY(104) = "615"

        '621
        ARAY(105) = "621"
        ARAY(106) = "623"
        ARAY(107) = "624"
        ARAY(108) = "625"
        '631
        ARAY(109) = "631"
        ARAY(110) = "632"
        ARAY(111) = "634"
        ARAY(112) = "635"

        ARAY(113) = "641"
        ARAY(114) = "642"
        ARAY(115) = "643"
        ARAY(116) = "645"

        ARAY(117) = "651"
        ARAY(118) = "652"
        ARAY(119) = "653"
        ARAY(120) = "654"

        ' Copies each odds string into the slot that matches its combination in ARAY. From here
        ' ARAY and ARAY2 must be moved together so the pairs stay aligned.
        ARAY2(1) = ods(1)
        ARAY2(21) = ods(21)
        ARAY2(41) = ods(41)
        ARAY2(61) = ods(61)
        ARAY2(81) = ods(81)
        ARAY2(101) = ods(101)
        ARAY2(2) = ods(2)
        ARAY2(22) = ods(22)
        ARAY2(42) = ods(42)
        ARAY2(62) = ods(62)
        ARAY2(82) = ods(82)
        ARAY2(102) = ods(102)
        ARAY2(3) = ods(3)
        ARAY2(23) = ods(23)
        ARAY2(43) = ods(43)
        ARAY2(63) = ods(63)
        ARAY2(83) = ods(83)
        ARAY2(103) = ods(103)
        ARAY2(4) = ods(4)
        ARAY2(24) = ods(24)
        ARAY2(44) = ods(44)
        ARAY2(64) = ods(64)
        ARAY2(84) = ods(84)
        ARAY2(104) = ods(104)
        ARAY2(5) = ods(5)
        ARAY2(25) = ods(25)
        ARAY2(45) = ods(45)
        ARAY2(65) = ods(65)
        ARAY2(85) = ods(85)
        ARAY2(105) = ods(105)
        ARAY2(6) = ods(6)
        ARAY2(26) = ods(26)
        ARAY2(46) = ods(46)
        ARAY2(66) = ods(66)
        ARAY2(86) = ods(86)
        ARAY2(106) = ods(106)
        ARAY2(7) = ods(7)
        ARAY2(27) = ods(27)
        ARAY2(47) = ods(47)
        ARAY2(67) = ods(67)
        ARAY2(87) = ods(87)
        ARAY2(107) = ods(107)
        ARAY2(8) = ods(8)
        ARAY2(28) = ods(28)
        ARAY2(48) = ods(48)
        ARAY2(68) = ods(68)
        ARAY2(88) = ods(88)
        ARAY2(108) = ods(108)
        ARAY2(9) = ods(9)
        ARAY2(29) = ods(29)
        ARAY2(49) = ods(49)
        ARAY2(69) = ods(69)
        ARAY2(89) = ods(89)
        ARAY2(109) = ods(109)
        ARAY2(10) = ods(10)
        ARAY2(30) = ods(30)
        ARAY2(50) = ods(50)
        ARAY2(70) = ods(70)
        ARAY2(90) = ods(90)
        ARAY2(110) = ods(110)
        ARAY2(11) = ods(11)
        ARAY2(31) = ods(31)
        ARAY2(51) = ods(51)
        ARAY2(71) = ods(71)
        ARAY2(91) = ods(91)
        ARAY2(111) = ods(111)
        ARAY2(12) = ods(12)
        ARAY2(32) = ods(32)
        ARAY2(52) = ods(52)
        ARAY2(72) = ods(72)
        ARAY2(92) = ods(92)
        ARAY2(112) = ods(112)
        ARAY2(13) = ods(13)
        ARAY2(33) = ods(33)
        ARAY2(53) = ods(53)
        ARAY2(73) = ods(73)
        ARAY2(93) = ods(93)
        ARAY2(113) = ods(113)
        ARAY2(14) = ods(14)
        ARAY2(34) = ods(34)
        ARAY2(54) = ods(54)
        ARAY2(74) = ods(74)
        ARAY2(94) = ods(94)
        ARAY2(114) = ods(114)
        ARAY2(15) = ods(15)
        ARAY2(35) = ods(35)
        ARAY2(55) = ods(55)
        ARAY2(75) = ods(75)
        ARAY2(95) = ods(95)
        ARAY2(115) = ods(115)
        ARAY2(16) = ods(16)
        ARAY2(36) = ods(36)
        ARAY2(56) = ods(56)
        ARAY2(76) = ods(76)
        ARAY2(96) = ods(96)
        ARAY2(116) = ods(116)
        ARAY2(17) = ods(17)
        ARAY2(37) = ods(37)
        ARAY2(57) = ods(57)
        ARAY2(77) = ods(77)
        ARAY2(97) = ods(97)
        ARAY2(117) = ods(117)
        ARAY2(18) = ods(18)
        ARAY2(38) = ods(38)
        ARAY2(58) = ods(58)
        ARAY2(78) = ods(78)
        ARAY2(98) = ods(98)
        ARAY2(118) = ods(118)
        ARAY2(19) = ods(19)
        ARAY2(39) = ods(39)
        ARAY2(59) = ods(59)
        ARAY2(79) = ods(79)
        ARAY2(99) = ods(99)
        ARAY2(119) = ods(119)
        ARAY2(20) = ods(20)
        ARAY2(40) = ods(40)
        ARAY2(60) = ods(60)
        ARAY2(80) = ods(80)
        ARAY2(100) = ods(100)
        ARAY2(120) = ods(120)

        ' Turns a zero reading into 999, so it sorts among the most expensive entries in the
        ' ascending sort below instead of ranking first.
        For z = 1 To 120
            If ARAY2(z) = "0" Then ARAY2(z) = "999"
        Next z
        ListBox13.Items.Clear()
        ListBox14.Items.Clear()
        ListBox15.Items.Clear()
        ListBox16.Items.Clear()
        ListBox17.Items.Clear()
        ListBox18.Items.Clear()
        ListBox21.Items.Clear()
        ListBox22.Items.Clear()
        ' In this mode each leading boat gets its own list box with all 20 combinations in
        ' combination order. The boxes are not in boat order: boat 3 goes to ListBox16, boat 4 to
        ' ListBox15, boat 5 to ListBox18 and boat 6 to ListBox17.
        If ozgurafu = 0 Then
            For hk3 = 1 To 20
                ListBox13.Items.Add(ARAY(hk3).PadLeft(4) + ARAY2(hk3).PadLeft(8))
            Next hk3
            For hk3 = 21 To 40
                ListBox14.Items.Add(ARAY(hk3).PadLeft(4) + ARAY2(hk3).PadLeft(8))
            Next hk3
            For hk3 = 41 To 60
                ListBox16.Items.Add(ARAY(hk3).PadLeft(4) + ARAY2(hk3).PadLeft(8))
            Next hk3
            For hk3 = 61 To 80
                ListBox15.Items.Add(ARAY(hk3).PadLeft(4) + ARAY2(hk3).PadLeft(8))
            Next hk3
            For hk3 = 81 To 100
                ListBox18.Items.Add(ARAY(hk3).PadLeft(4) + ARAY2(hk3).PadLeft(8))
            Next hk3
            For hk3 = 101 To 120
                ListBox17.Items.Add(ARAY(hk3).PadLeft(4) + ARAY2(hk3).PadLeft(8))
            Next hk3
        End If


        ' Sums the 20 odds each boat leads, using ods rather than ARAY2, so zero readings count as
        ' 0 here and not as 999. Text that Val cannot read also adds 0.
        For z = 1 To 20
            hoz(1) = hoz(1) + Val(ods(z))
        Next z
        ' Average odds for boat 1 as leader. A sum of 400 over the 20 combinations gives 20.
        lnimk(1) = hoz(1) / 20
        For z = 21 To 40
            hoz(2) = hoz(2) + Val(ods(z))
        Next
        lnimk(2) = hoz(2) / 20
        For z = 41 To 60
            hoz(3) = hoz(3) + Val(ods(z))
        Next

        lnimk(3) = hoz(3) / 20


        For z = 61 To 80
            hoz(4) = hoz(4) + Val(ods(z))
        Next
        lnimk(4) = hoz(4) / 20


        For z = 81 To 100
            hoz(5) = hoz(5) + Val(ods(z))
        Next
        lnimk(5) = hoz(5) / 20


        For z = 101 To 120
            hoz(6) = hoz(6) + Val(ods(z))
        Next
        lnimk(6) = hoz(6) / 20


        ' Rank is 1 plus the number of boats with a strictly lower average, so the cheapest boat
        ' is rank 1. Equal averages are ordered by boat number: averages of 20, 35, 35, 50, 60, 70
        ' give ranks 1, 2, 3, 4, 5, 6, so every ono entry is set.
        For z = 1 To 6
            jhoz(z) = 1
            For x = 1 To 6
                If Val(lnimk(z)) > Val(lnimk(x)) Or (Val(lnimk(z)) = Val(lnimk(x)) And x < z) Then jhoz(z) = jhoz(z) + 1

            Next x
        Next z


        ' Shows the six averages. The label numbers do not follow boat order, so Label1000 holds
        ' boat 3 and Label947 holds boat 6.
        Label946.Text = lnimk(1)
        Label951.Text = lnimk(2)
        Label1000.Text = lnimk(3)
        Label949.Text = lnimk(4)
        Label948.Text = lnimk(5)
        Label947.Text = lnimk(6)


        ' Inverts the rank table: ono(rank) receives the boat number, and each boat's three mark
        ' labels get the symbol for its rank. Ranks 5 and 6 blank lnk.
        For z = 1 To 6
            If jhoz(z) = 1 Then
                ono(1) = z
                ldm(z).Text = "◎"
                ldm2(z).Text = "◎"

                lnk(z).Text = "◎"

            End If

            If jhoz(z) = 2 Then
                ono(2) = z
                ldm(z).Text = "○"
                ldm2(z).Text = "○"

                lnk(z).Text = "〇"

            End If

            If jhoz(z) = 3 Then
                ono(3) = z
                ldm(z).Text = "△"
                ldm2(z).Text = "△"

                lnk(z).Text = "△"

            End If
            If jhoz(z) = 4 Then
                ono(4) = z
                ldm(z).Text = "×"
                ldm2(z).Text = "×"

                lnk(z).Text = "×"

            End If
            If jhoz(z) = 5 Then
                ono(5) = z
                ldm(z).Text = "穴"
                ldm2(z).Text = "穴"

                lnk(z).Text = "  "

            End If
            If jhoz(z) = 6 Then
                ono(6) = z
                ldm(z).Text = "注"
                ldm2(z).Text = "注"

                lnk(z).Text = "  "

            End If
        Next z

        ' If boat 3 ranks first, boat 1 second and boat 2 third, syoub2 becomes "312". The two
        ' labels below extend this to all six boats, for example "312456".
        syoub2 = ono(1) & ono(2) & ono(3)
        Label950.BackColor = Color.White
        Label936.Text = ono(1) & ono(2) & ono(3) & ono(4) & ono(5) & ono(6)
        Label945.Text = ono(1) & ono(2) & ono(3) & ono(4) & ono(5) & ono(6)

        Dim bo(6) As String
        Label937.Text = ""
        Label937.BackColor = Color.White
        ' Takes digits from fixed character positions: 0 and 2 of Label724 and 2 of Label723. A
        ' label text shorter than expected makes Substring throw, and the error handler skips that
        ' statement.
        bo(1) = Val(Label724.Text.Substring(0, 1))
        bo(2) = Val(Label724.Text.Substring(2, 1))
        bo(3) = Val(Label723.Text.Substring(2, 1))
        bo(4) = Val(Label722.Text.Substring(2, 1))
        ' Both orders of the second and third boats are accepted. With boats 1, 2 and 3, either
        ' "123" or "132" matching the predicted top three marks Label937 with a red ◎.
        d = bo(1) & bo(2) & bo(3)
        e = bo(1) & bo(3) & bo(2)
        f = Label936.Text.Substring(0, 3)
        If d = f Or e = f Then
            Label937.Text = "◎"
            Label937.BackColor = Color.Red
        End If
        ' Repeats the same two-order test with the first three characters of Label935. A match
        ' from either source leaves the red mark set.
        bo(1) = Label935.Text.Substring(0, 1)
        bo(2) = Label935.Text.Substring(1, 1)
        bo(3) = Label935.Text.Substring(2, 1)


        d = bo(1) & bo(2) & bo(3)
        e = bo(1) & bo(3) & bo(2)

        If d = f Or e = f Then
            Label937.Text = "◎"
            Label937.BackColor = Color.Red
        End If

        ' Pair labels built from the rank order. With ono = 3,1,2,4,… they read "3=1", "3-2",
        ' "3-4", "1-2" and "1-4".
        Label554.Text = ono(1) & "=" & ono(2)

        Label553.Text = ono(1) & "-" & ono(3)
        Label552.Text = ono(1) & "-" & ono(4)

        Label551.Text = ono(2) & "-" & ono(3)
        Label540.Text = ono(2) & "-" & ono(4)

        ''''''''''''''''''''3連単オッズ分析【低額順】


        For z = 1 To 120
            ' Exchange sort by numeric odds, ascending. Each swap moves the combination and its
            ' odds together, and ties keep their current relative order because only a strictly
            ' greater value swaps.
            For x = z + 1 To 120
                If Val(ARAY2(z)) > Val(ARAY2(x)) Then
                    ff2 = ARAY(z)
                    ARAY(z) = ARAY(x)
                    ARAY(x) = ff2


                    ff3 = ARAY2(z)
                    ARAY2(z) = ARAY2(x)
                    ARAY2(x) = ff3

                End If
            Next x
        Next z
        ' After sorting, eved is the popularity position of 1-2-3; a value of 1 means it has the
        ' lowest odds. If "123" were absent, eved would keep its initial 0.
        For z = 1 To 120
            If ARAY(z) = "123" Then eved = z
        Next z

        Label953.Text = eved

        ' Shows the 12 cheapest combinations in "a-b-c" form with their odds strings.
        For z = 1 To 12
            lbst10(z).Text = ARAY(z).Substring(0, 1) & "-" & ARAY(z).Substring(1, 1) & "-" & ARAY(z).Substring(2, 1)
            lbsto(z).Text = ARAY2(z)

        Next z
        ' Publishes the cheapest odds and its combination in form fields read elsewhere.
        syoub0 = ARAY2(1)
        syoub00 = ARAY(1)
        ' In this mode the per-boat list boxes, already cleared above, receive only those of the
        ' 20 cheapest combinations that begin with their boat, in ascending odds order.
        If ozgurafu = 1 Then
            For z = 1 To 20
                If ARAY(z).Substring(0, 1) = "1" Then
                    ListBox13.Items.Add(ARAY(z) + "    " + ARAY2(z))

                End If
            Next z
            For z = 1 To 20
                If ARAY(z).Substring(0, 1) = "2" Then
                    ListBox14.Items.Add(ARAY(z) + "    " + ARAY2(z))

                End If
            Next z

            For z = 1 To 20
                If ARAY(z).Substring(0, 1) = "3" Then
                    ListBox16.Items.Add(ARAY(z) + "    " + ARAY2(z))

                End If
            Next z
            For z = 1 To 20
                If ARAY(z).Substring(0, 1) = "4" Then
                    ListBox15.Items.Add(ARAY(z) + "    " + ARAY2(z))

                End If
            Next z
            For z = 1 To 20
                If ARAY(z).Substring(0, 1) = "5" Then
                    ListBox18.Items.Add(ARAY(z) + "    " + ARAY2(z))

                End If
            Next z
            For z = 1 To 20
                If ARAY(z).Substring(0, 1) = "6" Then
                    ListBox17.Items.Add(ARAY(z) + "    " + ARAY2(z))

                End If
            Next z
        End If
        ' A first entry below 1 means the odds did not parse, for example an empty string, which
        ' Val reads as 0. The method stops before the remaining lists and labels are rebuilt.
        If Val(ARAY2(1)) < 1 Then Exit Sub

        Dim KOKO As Integer = 0
        ListBox12.Items.Clear()
        For z = 1 To 60
            ' ARAY2 holds strings, and strings ignore the ###.0 pattern, so only the width-5
            ' padding applies and Val sees the same number. The test keeps entries of at least 1
            ' from the 60 cheapest and numbers them consecutively in ListBox12.
            If Val(String.Format("{0,5:###.0}", (ARAY2(z)))) >= 1 Then
                KOKO = KOKO + 1

                ListBox12.Items.Add(String.Format("{0,3:###}", (KOKO)) & "  " & ARAY(z).Substring(0, 1) & "-" & ARAY(z).Substring(1, 1) & "-" & ARAY(z).Substring(2, 1) & "   " & String.Format("{0,5:###.0}", (ARAY2(z))))
            End If
        Next z

        Dim A431 As String = ""
        Dim B431 As String = ""
        Dim C431 As String = ""
        Dim D431 As String = ""
        Dim E431 As String = ""
        Dim F431 As String = ""


        ' Each kaime entry is read as a pair whose boats sit at characters 0 and 2, such as "1-2".
        ' They become the first two places of four trifecta candidates each.
        A431 = kaime(1)
        B431 = kaime(2)
        C431 = kaime(3)
        D431 = kaime(4)
        E431 = kaime(5)
        F431 = kaime(6)
        Dim K27(6) As Integer
        KOKO = 0
        ' Walks boats in rank order and appends the first four that are not already in the pair.
        ' For example, with kaime(1) = "1-2" and ono = 3,1,2,4,5,6, lkaime3(1) to lkaime3(4)
        ' become 1-2-3, 1-2-4, 1-2-5 and 1-2-6. Pair k fills lkaime3(4k-3) to lkaime3(4k).
        For z = 1 To 6
            If Val(A431.Substring(0, 1)) <> ono(z) And Val(A431.Substring(2, 1)) <> ono(z) Then
                KOKO = KOKO + 1
                If KOKO = 1 Then lkaime3(1).Text = A431 & "-" & ono(z)
                If KOKO = 2 Then lkaime3(2).Text = A431 & "-" & ono(z)
                If KOKO = 3 Then lkaime3(3).Text = A431 & "-" & ono(z)
                If KOKO = 4 Then lkaime3(4).Text = A431 & "-" & ono(z)
            End If
        Next z
        KOKO = 0
        For z = 1 To 6
            If Val(B431.Substring(0, 1)) <> ono(z) And Val(B431.Substring(2, 1)) <> ono(z) Then
                KOKO = KOKO + 1
                If KOKO = 1 Then lkaime3(5).Text = B431 & "-" & ono(z)
                If KOKO = 2 Then lkaime3(6).Text = B431 & "-" & ono(z)
                If KOKO = 3 Then lkaime3(7).Text = B431 & "-" & ono(z)
                If KOKO = 4 Then lkaime3(8).Text = B431 & "-" & ono(z)
            End If
        Next z
        KOKO = 0
        For z = 1 To 6
            If Val(C431.Substring(0, 1)) <> ono(z) And Val(C431.Substring(2, 1)) <> ono(z) Then
                KOKO = KOKO + 1
                If KOKO = 1 Then lkaime3(9).Text = C431 & "-" & ono(z)
                If KOKO = 2 Then lkaime3(10).Text = C431 & "-" & ono(z)
                If KOKO = 3 Then lkaime3(11).Text = C431 & "-" & ono(z)
                If KOKO = 4 Then lkaime3(12).Text = C431 & "-" & ono(z)
            End If
        Next z
        KOKO = 0
        For z = 1 To 6
            If Val(D431.Substring(0, 1)) <> ono(z) And Val(D431.Substring(2, 1)) <> ono(z) Then
                KOKO = KOKO + 1
                If KOKO = 1 Then lkaime3(13).Text = D431 & "-" & ono(z)
                If KOKO = 2 Then lkaime3(14).Text = D431 & "-" & ono(z)
                If KOKO = 3 Then lkaime3(15).Text = D431 & "-" & ono(z)
                If KOKO = 4 Then lkaime3(16).Text = D431 & "-" & ono(z)
            End If
        Next z
        KOKO = 0
        For z = 1 To 6
            If Val(E431.Substring(0, 1)) <> ono(z) And Val(E431.Substring(2, 1)) <> ono(z) Then
                KOKO = KOKO + 1
                If KOKO = 1 Then lkaime3(17).Text = E431 & "-" & ono(z)
                If KOKO = 2 Then lkaime3(18).Text = E431 & "-" & ono(z)
                If KOKO = 3 Then lkaime3(19).Text = E431 & "-" & ono(z)
                If KOKO = 4 Then lkaime3(20).Text = E431 & "-" & ono(z)
            End If
        Next z
        KOKO = 0
        For z = 1 To 6
            If Val(F431.Substring(0, 1)) <> ono(z) And Val(F431.Substring(2, 1)) <> ono(z) Then
                KOKO = KOKO + 1
                If KOKO = 1 Then lkaime3(21).Text = F431 & "-" & ono(z)
                If KOKO = 2 Then lkaime3(22).Text = F431 & "-" & ono(z)
                If KOKO = 3 Then lkaime3(23).Text = F431 & "-" & ono(z)
                If KOKO = 4 Then lkaime3(24).Text = F431 & "-" & ono(z)
            End If
        Next z
        ' Looks up odds for each of the 24 candidates by matching its "a-b-c" text against every
        ' sorted combination. The header index variable is reused as the loop counter because its
        ' earlier value is no longer needed.
        For z = 1 To 24
            For 告開始行数 = 1 To 120

                If lkaime3(z).Text = ARAY(告開始行数).Substring(0, 1) & "-" & ARAY(告開始行数).Substring(1, 1) & "-" & ARAY(告開始行数).Substring(2, 1) Then
                    ' Val turns the odds into a number, so the pattern applies here: 12.3 shows as
                    ' " 12.3" and 5 as "  5.0". A candidate with no match keeps whatever text its
                    ' lozu3 label already had.
                    lozu3(z).Text = String.Format("{0,5:###.0}", (Val(ARAY2(告開始行数))))
                End If


            Next 告開始行数
        Next z

        Dim LUW(4) As String
        Dim LUWR(4) As String
        ' Copies one block of four candidates and their odds texts into scratch arrays, sorts
        ' them, and writes them back, so each pair's candidates are listed cheapest first.
        For z = 1 To 4
            LUW(z) = lkaime3(z).Text
            LUWR(z) = lozu3(z).Text

        Next z
        ' Comparing every z with every x and swapping when the value at z is smaller sorts
        ' ascending. Tracing 20, 5, 10, 8 ends as 5, 8, 10, 20, and the candidate texts move with
        ' their odds.
        For z = 1 To 4
            For x = 1 To 4
                If Val(LUWR(z)) < Val(LUWR(x)) Then
                    ff2 = LUWR(z)
                    LUWR(z) = LUWR(x)
                    LUWR(x) = ff2

                    ff3 = LUW(z)
                    LUW(z) = LUW(x)
                    LUW(x) = ff3
                End If
            Next x

        Next z
        For z = 1 To 4
            lkaime3(z).Text = LUW(z)

            lozu3(z).Text = LUWR(z)
        Next z


        For z = 1 To 4
            LUW(z) = lkaime3(z + 4).Text
            LUWR(z) = lozu3(z + 4).Text
        Next z

        For z = 1 To 4
            For x = 1 To 4
                If Val(LUWR(z)) < Val(LUWR(x)) Then
                    ff2 = LUWR(z)
                    LUWR(z) = LUWR(x)
                    LUWR(x) = ff2

                    ff3 = LUW(z)
                    LUW(z) = LUW(x)
                    LUW(x) = ff3
                End If
            Next x

        Next z
        For z = 1 To 4
            lkaime3(z + 4).Text = LUW(z)
            lozu3(z + 4).Text = LUWR(z)
        Next z

        For z = 1 To 4
            LUW(z) = lkaime3(z + 8).Text
            LUWR(z) = lozu3(z + 8).Text
        Next z

        For z = 1 To 4
            For x = 1 To 4
                If Val(LUWR(z)) < Val(LUWR(x)) Then
                    ff2 = LUWR(z)
                    LUWR(z) = LUWR(x)
                    LUWR(x) = ff2

                    ff3 = LUW(z)
                    LUW(z) = LUW(x)
                    LUW(x) = ff3
                End If
            Next x

        Next z
        For z = 1 To 4
            lkaime3(8 + z).Text = LUW(z)
            lozu3(8 + z).Text = LUWR(z)
        Next z

        For z = 1 To 4
            LUW(z) = lkaime3(z + 12).Text
            LUWR(z) = lozu3(z + 12).Text
        Next z

        For z = 1 To 4
            For x = 1 To 4
                If Val(LUWR(z)) < Val(LUWR(x)) Then
                    ff2 = LUWR(z)
                    LUWR(z) = LUWR(x)
                    LUWR(x) = ff2

                    ff3 = LUW(z)
                    LUW(z) = LUW(x)
                    LUW(x) = ff3
                End If
            Next x

        Next z
        For z = 1 To 4
            lkaime3(12 + z).Text = LUW(z)
            lozu3(12 + z).Text = LUWR(z)
        Next z

        For z = 1 To 4
            LUW(z) = lkaime3(z + 16).Text
            LUWR(z) = lozu3(z + 16).Text
        Next z

        For z = 1 To 4
            For x = 1 To 4
                If Val(LUWR(z)) < Val(LUWR(x)) Then
                    ff2 = LUWR(z)
                    LUWR(z) = LUWR(x)
                    LUWR(x) = ff2

                    ff3 = LUW(z)
                    LUW(z) = LUW(x)
                    LUW(x) = ff3
                End If
            Next x

        Next z
        For z = 1 To 4
            lkaime3(16 + z).Text = LUW(z)
            lozu3(16 + z).Text = LUWR(z)
        Next z

        For z = 1 To 4
            LUW(z) = lkaime3(z + 20).Text
            LUWR(z) = lozu3(z + 20).Text
        Next z

        For z = 1 To 4
            For x = 1 To 4
                If Val(LUWR(z)) < Val(LUWR(x)) Then
                    ff2 = LUWR(z)
                    LUWR(z) = LUWR(x)
                    LUWR(x) = ff2

                    ff3 = LUW(z)
                    LUW(z) = LUW(x)
                    LUW(x) = ff3
                End If
            Next x

        Next z
        For z = 1 To 4
            lkaime3(20 + z).Text = LUW(z)
            lozu3(20 + z).Text = LUWR(z)
        Next z
        ' Tallies odds bands over the first three blocks, candidates 1 to 12. The bands overlap,
        ' so one value can count more than once: 19.5 adds to cn2, cn3 and cn5.
        cn1 = 0
        cn2 = 0
        cn3 = 0
        cn5 = 0
        cn4 = 0
        For z = 1 To 12
            If Val(lozu3(z).Text) < 10 Then cn1 = cn1 + 1
            ' Values carry one decimal, so above 9.9 means 10.0 or more. Together with below 20,
            ' this band covers 10.0 to 19.9.
            If Val(lozu3(z).Text) > 9.9 And
               Val(lozu3(z).Text) < 20 Then cn2 = cn2 + 1
            If Val(lozu3(z).Text) > 19 Then cn3 = cn3 + 1
            If Val(lozu3(z).Text) < 15 Then cn4 = cn4 + 1
            If Val(lozu3(z).Text) > 14.9 Then cn5 = cn5 + 1
        Next z


        Dim ODRr(12) As String
        Dim PPr(12) As String
        Dim KKI As Integer = 0
        ' Builds a combination from characters 0 and 2 of Label6 followed by each third-place text
        ' in lozk1(1 to 4). Each match shows its odds string and is appended to ODRr/PPr. The next
        ' two loops do the same with Label5 and Label1 for lozk1(5 to 12), so KKI counts matches
        ' across all three.
        For z = 1 To 120
            For y = 1 To 4
                If ARAY(z) = Label6.Text.Substring(0, 1) & Label6.Text.Substring(2, 1) & lozk1(y).Text Then
                    lozk2(y).Text = String.Format("{0,5:###.0}", (ARAY2(z)))
                    KKI = KKI + 1
                    ODRr(KKI) = ARAY(z)
                    PPr(KKI) = ARAY2(z)
                End If
            Next y
        Next z

        For z = 1 To 120
            For y = 1 To 4
                If ARAY(z) = Label5.Text.Substring(0, 1) & Label5.Text.Substring(2, 1) & lozk1(y + 4).Text Then
                    lozk2(y + 4).Text = String.Format("{0,5:###.0}", (ARAY2(z)))
                    KKI = KKI + 1
                    ODRr(KKI) = ARAY(z)
                    PPr(KKI) = ARAY2(z)
                End If
            Next y
        Next z
        For z = 1 To 120
            For y = 1 To 4
                If ARAY(z) = Label1.Text.Substring(0, 1) & Label1.Text.Substring(2, 1) & lozk1(y + 8).Text Then
                    lozk2(y + 8).Text = String.Format("{0,5:###.0}", (ARAY2(z)))
                    KKI = KKI + 1
                    ODRr(KKI) = ARAY(z)
                    PPr(KKI) = ARAY2(z)
                End If
            Next y
        Next z


        ' Same lookup for the latm pairs and latmk1 third places. The odds are only displayed and
        ' are not added to the collected list.
        For z = 1 To 120
            For y = 1 To 4
                If ARAY(z) = latm(1).Text.Substring(0, 1) & latm(1).Text.Substring(2, 1) & latmk1(y).Text Then
                    latmk2(y).Text = String.Format("{0,5:###.0}", (ARAY2(z)))

                End If
            Next y
        Next z
        For z = 1 To 120
            For y = 1 To 4
                If ARAY(z) = latm(2).Text.Substring(0, 1) & latm(2).Text.Substring(2, 1) & latmk1(y + 4).Text Then
                    latmk2(y + 4).Text = String.Format("{0,5:###.0}", (ARAY2(z)))

                End If
            Next y
        Next z

        For z = 1 To 120
            For y = 1 To 4
                If ARAY(z) = latm(3).Text.Substring(0, 1) & latm(3).Text.Substring(2, 1) & latmk1(y + 8).Text Then
                    latmk2(y + 8).Text = String.Format("{0,5:###.0}", (ARAY2(z)))

                End If
            Next y
        Next z





        ' Ascending exchange sort of the collected candidates by odds, keeping ODRr and PPr
        ' paired. Only slots filled above hold combinations; the rest stay Nothing, which Val
        ' reads as 0.
        For z = 1 To 12
            For x = z + 1 To 12
                If Val(PPr(z)) > Val(PPr(x)) Then
                    ff2 = ODRr(z)
                    ODRr(z) = ODRr(x)
                    ODRr(x) = ff2


                    ff3 = PPr(z)
                    PPr(z) = PPr(x)
                    PPr(x) = ff3

                End If
            Next x
        Next z
        ListBox6.Items.Clear()
        ListBox7.Items.Clear()
        ' The five cheapest collected candidates go to ListBox6 and ListBox21 and the next five to
        ' ListBox7 and ListBox22, each as "a-b-c" followed by its odds string.
        For z = 1 To 5
            ListBox6.Items.Add(ODRr(z).Substring(0, 1) & "-" & ODRr(z).Substring(1, 1) & "-" & ODRr(z).Substring(2, 1) & "  " & PPr(z))
            ListBox21.Items.Add(ODRr(z).Substring(0, 1) & "-" & ODRr(z).Substring(1, 1) & "-" & ODRr(z).Substring(2, 1) & "  " & PPr(z))

        Next z
        For z = 6 To 10
            ListBox7.Items.Add(ODRr(z).Substring(0, 1) & "-" & ODRr(z).Substring(1, 1) & "-" & ODRr(z).Substring(2, 1) & "  " & PPr(z))
            ListBox22.Items.Add(ODRr(z).Substring(0, 1) & "-" & ODRr(z).Substring(1, 1) & "-" & ODRr(z).Substring(2, 1) & "  " & PPr(z))

        Next z



    End Sub

End Class
