Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one complete table and overwrites kazz, aa(1..6) and slots 1 to 40 of every array, so
    ''' nothing from a previously loaded table survives. The arrays must already be allocated with
    ''' at least 41 and 7 elements, because this method never creates them.
    ''' </summary>
    Public Sub r5412()


        ' The 40 listed frequencies cover only part of this total. In r5416, for example, they add
        ' up to 116 out of 146.
        kazz = 367
        ' The six aa values in this table add up to 100 (37+13+5+24+19+2), the same total that
        ' r5413 and r5416 reach with their own values.
        aa(1) = 37
        aa(2) = 13
        aa(3) = 5
        aa(4) = 24
        aa(5) = 19
        aa(6) = 2

        ' Entries are listed in non-increasing frequency order, so index 1 is always the most
        ' frequent combination. Each combination uses three different digits from 1 to 6, with
        ' first place first.
        dmk(1) = 415
        ' dmk2 falls from 17 here to 3 at slot 40, and the 40 values add up to 282 of the 367 in
        ' kazz.
        dmk2(1) = 17
        ' hhai follows no order of its own. It is not sorted and does not rise steadily as dmk2
        ' falls, so here it ranges from 1280 at slot 4 to 35728 at slot 24, and finding the
        ' largest or smallest hhai means scanning all 40 slots.
        hhai(1) = 2799

        dmk(2) = 154
        dmk2(2) = 15
        hhai(2) = 1610

        dmk(3) = 125
        dmk2(3) = 12
        hhai(3) = 2177

        dmk(4) = 145
        dmk2(4) = 11
        hhai(4) = 1280

        ' 451 is a separate entry from 415 at slot 1, even though both use the same three digits,
        ' because the digit order is part of the key; all 40 dmk values in this table are
        ' distinct.
        dmk(5) = 451
        dmk2(5) = 11
        hhai(5) = 3095

        ' Slots 6 to 9 share dmk2 = 10, and neither their dmk nor their hhai values (3514, 2345,
        ' 1933, 3854) are sorted, so within a tie the order carries no meaning.
        dmk(6) = 142
        dmk2(6) = 10
        hhai(6) = 3514

        dmk(7) = 146
        dmk2(7) = 10
        hhai(7) = 2345

        dmk(8) = 152
        dmk2(8) = 10
        hhai(8) = 1933

        dmk(9) = 452
        dmk2(9) = 10
        hhai(9) = 3854

        dmk(10) = 123
        dmk2(10) = 9
        hhai(10) = 2446

        dmk(11) = 412
        dmk2(11) = 8
        hhai(11) = 4501

        dmk(12) = 156
        dmk2(12) = 8
        hhai(12) = 3885

        dmk(13) = 514
        dmk2(13) = 8
        hhai(13) = 3118

        dmk(14) = 425
        dmk2(14) = 7
        hhai(14) = 7151

        dmk(15) = 214
        dmk2(15) = 7
        hhai(15) = 4058

        dmk(16) = 135
        dmk2(16) = 7
        hhai(16) = 3594

        dmk(17) = 153
        dmk2(17) = 7
        hhai(17) = 4267

        dmk(18) = 521
        dmk2(18) = 7
        hhai(18) = 2970

        dmk(19) = 541
        dmk2(19) = 7
        hhai(19) = 4892

        dmk(20) = 512
        dmk2(20) = 6
        hhai(20) = 3001

        dmk(21) = 215
        dmk2(21) = 6
        hhai(21) = 3641

        dmk(22) = 213
        dmk2(22) = 6
        hhai(22) = 6791

        dmk(23) = 134
        dmk2(23) = 6
        hhai(23) = 4991

        dmk(24) = 243
        dmk2(24) = 5
        hhai(24) = 35728

        dmk(25) = 251
        dmk2(25) = 5
        hhai(25) = 5972

        dmk(26) = 456
        dmk2(26) = 5
        hhai(26) = 5960

        dmk(27) = 132
        dmk2(27) = 5
        hhai(27) = 6702

        dmk(28) = 124
        dmk2(28) = 5
        hhai(28) = 1738

        dmk(29) = 421
        dmk2(29) = 5
        hhai(29) = 9610

        dmk(30) = 523
        dmk2(30) = 5
        hhai(30) = 10634

        dmk(31) = 524
        dmk2(31) = 5
        hhai(31) = 5036

        dmk(32) = 143
        dmk2(32) = 5
        hhai(32) = 3560

        dmk(33) = 546
        dmk2(33) = 5
        hhai(33) = 10748

        dmk(34) = 413
        dmk2(34) = 4
        hhai(34) = 6075

        dmk(35) = 354
        dmk2(35) = 4
        hhai(35) = 9332

        dmk(36) = 253
        dmk2(36) = 4
        hhai(36) = 7007

        dmk(37) = 542
        dmk2(37) = 4
        hhai(37) = 2087

        dmk(38) = 543
        dmk2(38) = 4
        hhai(38) = 8315

        dmk(39) = 453
        dmk2(39) = 4
        hhai(39) = 9842

        ' Slot 40 holds the lowest dmk2 in this table, 3; slot 0 and any slot above 40 are never
        ' written by this method, so they keep whatever they held before.
        dmk(40) = 416
        dmk2(40) = 3
        hhai(40) = 12670

        ' This copy must run after all 40 dmk assignments; otherwise sdmk would still show text
        ' from the table loaded before.
        Dim xc As Integer
        For xc = 1 To 40
            sdmk(xc) = dmk(xc).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout and rules as r5412, with a different total, counts and combination list. It also
    ''' fills every slot from 1 to 40.
    ''' </summary>
    Public Sub r5413()


        ' In this table the 40 listed dmk2 values add up to 306, leaving 83 of the 389 in kazz
        ' outside the listed slots.
        kazz = 389
        ' aa(1) to aa(6) again sum to 100 (38+6+12+22+20+2), though the split differs from r5412:
        ' aa(2) drops from 13 to 6 while aa(3) rises from 5 to 12.
        aa(1) = 38
        aa(2) = 6
        aa(3) = 12
        aa(4) = 22
        aa(5) = 20
        aa(6) = 2

        ' Slots 1 and 2 tie at 16, and 135 stands before 145 even though its hhai of 2511 is
        ' larger than 1573, so neither dmk nor hhai is used to break ties.
        dmk(1) = 135
        dmk2(1) = 16
        hhai(1) = 2511

        dmk(2) = 145
        dmk2(2) = 16
        hhai(2) = 1573

        dmk(3) = 451
        dmk2(3) = 15
        hhai(3) = 1851

        dmk(4) = 134
        dmk2(4) = 14
        hhai(4) = 3935

        ' 415 sits at slot 5 here but at slot 1 in r5412, so a dmk value has no fixed slot across
        ' tables; a slot number only gives rank within the table loaded last.
        dmk(5) = 415
        dmk2(5) = 13
        hhai(5) = 1590

        dmk(6) = 142
        dmk2(6) = 11
        hhai(6) = 3590

        dmk(7) = 152
        dmk2(7) = 11
        hhai(7) = 3823

        dmk(8) = 154
        dmk2(8) = 10
        hhai(8) = 1616

        dmk(9) = 132
        dmk2(9) = 10
        hhai(9) = 4151

        dmk(10) = 143
        dmk2(10) = 10
        hhai(10) = 1718

        dmk(11) = 453
        dmk2(11) = 10
        hhai(11) = 2835

        dmk(12) = 541
        dmk2(12) = 10
        hhai(12) = 2042

        dmk(13) = 125
        dmk2(13) = 9
        hhai(13) = 2935

        dmk(14) = 315
        dmk2(14) = 9
        hhai(14) = 5165

        dmk(15) = 456
        dmk2(15) = 9
        hhai(15) = 4206

        dmk(16) = 153
        dmk2(16) = 9
        hhai(16) = 2035

        dmk(17) = 534
        dmk2(17) = 8
        hhai(17) = 2778

        dmk(18) = 512
        dmk2(18) = 8
        hhai(18) = 6248

        dmk(19) = 543
        dmk2(19) = 8
        hhai(19) = 3228

        dmk(20) = 452
        dmk2(20) = 7
        hhai(20) = 7695

        dmk(21) = 146
        dmk2(21) = 7
        hhai(21) = 6408

        dmk(22) = 514
        dmk2(22) = 7
        hhai(22) = 2467

        dmk(23) = 546
        dmk2(23) = 7
        hhai(23) = 7215

        dmk(24) = 351
        dmk2(24) = 6
        hhai(24) = 6961

        dmk(25) = 124
        dmk2(25) = 6
        hhai(25) = 2356

        dmk(26) = 354
        dmk2(26) = 5
        hhai(26) = 2620

        dmk(27) = 123
        dmk2(27) = 5
        hhai(27) = 2646

        dmk(28) = 156
        dmk2(28) = 5
        hhai(28) = 7828

        dmk(29) = 412
        dmk2(29) = 4
        hhai(29) = 6097

        dmk(30) = 214
        dmk2(30) = 4
        hhai(30) = 14907

        dmk(31) = 416
        dmk2(31) = 4
        hhai(31) = 9477

        dmk(32) = 532
        dmk2(32) = 4
        ' 16995 is the largest hhai in this table, and 1573 at slot 2 is the smallest.
        hhai(32) = 16995

        dmk(33) = 435
        dmk2(33) = 4
        hhai(33) = 8972

        dmk(34) = 345
        dmk2(34) = 4
        hhai(34) = 4957

        dmk(35) = 542
        dmk2(35) = 4
        hhai(35) = 6340

        dmk(36) = 215
        dmk2(36) = 4
        hhai(36) = 5532

        dmk(37) = 314
        dmk2(37) = 4
        hhai(37) = 3982

        dmk(38) = 312
        dmk2(38) = 3
        hhai(38) = 11276

        dmk(39) = 516
        dmk2(39) = 3
        hhai(39) = 4596

        dmk(40) = 531
        dmk2(40) = 3
        hhai(40) = 6806

        Dim xc As Integer
        ' This is the same text copy as in r5412; here it turns dmk(1) = 135 into sdmk(1) holding
        ' the text 135.
        For xc = 1 To 40
            sdmk(xc) = dmk(xc).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout as r5412. In this table the frequencies go down to 1, and payouts range from
    ''' 1240 to 46370.
    ''' </summary>
    Public Sub r5416()


        ' kazz is far smaller here, 146 against 367 in r5412 and 389 in r5413, and dmk2 starts at
        ' 7 instead of 17 or 16.
        kazz = 146
        ' The aa values sum to 100 once more: 36+5+14+17+25+3.
        aa(1) = 36
        aa(2) = 5
        aa(3) = 14
        aa(4) = 17
        aa(5) = 25
        aa(6) = 3

        ' Slot 1 holds 146 here, an entry that r5412 ranks seventh, so reading slot 1 gives a
        ' different combination depending on which table was loaded last.
        dmk(1) = 146
        dmk2(1) = 7
        hhai(1) = 2750

        dmk(2) = 415
        dmk2(2) = 6
        hhai(2) = 3216

        dmk(3) = 145
        dmk2(3) = 5
        hhai(3) = 2344

        dmk(4) = 541
        dmk2(4) = 5
        hhai(4) = 2194

        dmk(5) = 561
        dmk2(5) = 5
        hhai(5) = 3662

        dmk(6) = 125
        dmk2(6) = 4
        hhai(6) = 2625

        dmk(7) = 143
        dmk2(7) = 4
        hhai(7) = 5115

        dmk(8) = 546
        dmk2(8) = 4
        hhai(8) = 2130

        dmk(9) = 153
        dmk2(9) = 4
        hhai(9) = 4157

        dmk(10) = 164
        dmk2(10) = 3
        hhai(10) = 5786

        dmk(11) = 315
        dmk2(11) = 3
        hhai(11) = 7276

        dmk(12) = 341
        dmk2(12) = 3
        hhai(12) = 5520

        dmk(13) = 134
        dmk2(13) = 3
        hhai(13) = 2350

        dmk(14) = 435
        dmk2(14) = 3
        hhai(14) = 8956

        dmk(15) = 453
        dmk2(15) = 3
        hhai(15) = 3336

        dmk(16) = 461
        dmk2(16) = 3
        hhai(16) = 11926

        dmk(17) = 516
        dmk2(17) = 3
        hhai(17) = 6740

        dmk(18) = 534
        dmk2(18) = 3
        hhai(18) = 4206

        dmk(19) = 142
        dmk2(19) = 3
        hhai(19) = 1890

        dmk(20) = 542
        dmk2(20) = 3
        hhai(20) = 4243

        dmk(21) = 154
        dmk2(21) = 3
        hhai(21) = 1686

        dmk(22) = 156
        dmk2(22) = 3
        hhai(22) = 4190

        dmk(23) = 162
        dmk2(23) = 2
        hhai(23) = 14815

        dmk(24) = 425
        dmk2(24) = 2
        hhai(24) = 4020

        dmk(25) = 124
        dmk2(25) = 2
        hhai(25) = 1240

        dmk(26) = 241
        dmk2(26) = 2
        hhai(26) = 14945

        dmk(27) = 135
        dmk2(27) = 2
        hhai(27) = 6545

        dmk(28) = 512
        dmk2(28) = 2
        hhai(28) = 2160

        dmk(29) = 514
        dmk2(29) = 2
        hhai(29) = 1765

        dmk(30) = 316
        dmk2(30) = 2
        hhai(30) = 12255

        dmk(31) = 521
        dmk2(31) = 2
        hhai(31) = 4710

        dmk(32) = 324
        dmk2(32) = 2
        hhai(32) = 9080

        dmk(33) = 536
        dmk2(33) = 2
        hhai(33) = 9775

        dmk(34) = 132
        dmk2(34) = 2
        hhai(34) = 1395

        dmk(35) = 346
        dmk2(35) = 2
        hhai(35) = 22845

        dmk(36) = 354
        dmk2(36) = 2
        hhai(36) = 13205

        dmk(37) = 412
        dmk2(37) = 2
        hhai(37) = 4520

        dmk(38) = 214
        ' Slots 38 to 40 are the only entries with dmk2 = 1, and slot 39 carries the largest hhai
        ' of any slot in the three tables, 46370.
        dmk2(38) = 1
        hhai(38) = 3150

        dmk(39) = 216
        dmk2(39) = 1
        hhai(39) = 46370

        dmk(40) = 231
        dmk2(40) = 1
        hhai(40) = 25220

        Dim xc As Integer
        ' After this loop sdmk(40) holds the text 231, matching dmk(40). Each of the three loaders
        ' ends with this same copy, so after any of them sdmk matches dmk slot for slot from 1 to
        ' 40.
        For xc = 1 To 40
            sdmk(xc) = dmk(xc).ToString
        Next
    End Sub


End Class
