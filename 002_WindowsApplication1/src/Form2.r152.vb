Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills one complete data set. Before calling, aa must be allocated with upper bound 6 or
    ''' more, and dmk, dmk2, hhai and sdmk with upper bound 40 or more. Otherwise this throws a
    ''' null-reference or index-out-of-range exception. Index 0 is never written.
    ''' </summary>
    Sub r1523()
        ' Each set starts by writing kazz as a single literal: 458 here, 393 in r1524 and 207 in
        ' r1526. It is not computed from the rows, because the forty dmk2 counts in this set add
        ' to 386, not 458.
        kazz = 458
        ' The six aa values in this set add to 99 (59+13+9+4+12+2). The six in r1524 and in r1526
        ' each add to 100. Nothing here checks or keeps a total, so any edit to these values
        ' changes that sum.
        aa(1) = 59
        aa(2) = 13
        aa(3) = 9
        aa(4) = 4
        aa(5) = 12
        aa(6) = 2
        ' Rows are listed by count, highest first, so dmk2 never rises from row i to row i+1. Ties
        ' are kept in the order written. A new row must keep this order.
        dmk(1) = 125 : dmk2(1) = 35 : hhai(1) = 946
        ' Each row writes dmk, dmk2 and hhai at the same index, so those three entries form one
        ' record. Moving or inserting a row means moving all three together, or the arrays fall
        ' out of step.
        dmk(2) = 123 : dmk2(2) = 28 : hhai(2) = 1364
        dmk(3) = 135 : dmk2(3) = 25 : hhai(3) = 1432
        dmk(4) = 124 : dmk2(4) = 24 : hhai(4) = 2020
        dmk(5) = 153 : dmk2(5) = 21 : hhai(5) = 1568
        dmk(6) = 152 : dmk2(6) = 20 : hhai(6) = 1530
        dmk(7) = 132 : dmk2(7) = 17 : hhai(7) = 3037
        dmk(8) = 134 : dmk2(8) = 15 : hhai(8) = 2316
        dmk(9) = 126 : dmk2(9) = 12 : hhai(9) = 2136
        dmk(10) = 143 : dmk2(10) = 12 : hhai(10) = 4195
        dmk(11) = 145 : dmk2(11) = 11 : hhai(11) = 3155
        dmk(12) = 154 : dmk2(12) = 11 : hhai(12) = 2710
        dmk(13) = 156 : dmk2(13) = 10 : hhai(13) = 4272
        ' Only dmk2 is ordered, so dmk and hhai may jump between rows. For example, dmk goes 156,
        ' 512, 214 across rows 13 to 15, and hhai falls from 17671 at row 20 to 3371 at row 21.
        dmk(14) = 512 : dmk2(14) = 10 : hhai(14) = 4764
        dmk(15) = 214 : dmk2(15) = 9 : hhai(15) = 7508
        dmk(16) = 215 : dmk2(16) = 9 : hhai(16) = 3266
        dmk(17) = 136 : dmk2(17) = 9 : hhai(17) = 3708
        dmk(18) = 251 : dmk2(18) = 8 : hhai(18) = 7106
        dmk(19) = 213 : dmk2(19) = 8 : hhai(19) = 3795
        dmk(20) = 352 : dmk2(20) = 6 : hhai(20) = 17671
        ' In all three sets, every dmk value is a three-digit number whose three digits differ and
        ' each lie between 1 and 6. No value repeats within a set, so a new row should follow the
        ' same pattern.
        dmk(21) = 142 : dmk2(21) = 6 : hhai(21) = 3371
        dmk(22) = 514 : dmk2(22) = 6 : hhai(22) = 5191
        dmk(23) = 516 : dmk2(23) = 6 : hhai(23) = 10075
        dmk(24) = 526 : dmk2(24) = 6 : hhai(24) = 8036
        dmk(25) = 341 : dmk2(25) = 5 : hhai(25) = 27284
        dmk(26) = 315 : dmk2(26) = 5 : hhai(26) = 12348
        dmk(27) = 316 : dmk2(27) = 5 : hhai(27) = 15060
        dmk(28) = 146 : dmk2(28) = 4 : hhai(28) = 9820
        dmk(29) = 356 : dmk2(29) = 4 : hhai(29) = 28172
        dmk(30) = 314 : dmk2(30) = 4 : hhai(30) = 12295
        dmk(31) = 513 : dmk2(31) = 4 : hhai(31) = 2745
        dmk(32) = 162 : dmk2(32) = 4 : hhai(32) = 2487
        dmk(33) = 216 : dmk2(33) = 4 : hhai(33) = 16185
        dmk(34) = 521 : dmk2(34) = 4 : hhai(34) = 3400
        dmk(35) = 231 : dmk2(35) = 4 : hhai(35) = 8702
        dmk(36) = 165 : dmk2(36) = 3 : hhai(36) = 6623
        dmk(37) = 254 : dmk2(37) = 3 : hhai(37) = 4796
        dmk(38) = 415 : dmk2(38) = 3 : hhai(38) = 14126
        dmk(39) = 453 : dmk2(39) = 3 : hhai(39) = 18333
        ' Row 40 is the highest index any set writes, which is why the arrays need an upper bound
        ' of 40. A row 41 would also fall outside the sdmk loop below, because that loop stops at
        ' 40.
        dmk(40) = 235 : dmk2(40) = 3 : hhai(40) = 33090
        ' This must stay after the 40 assignments so every sdmk entry matches this set and no
        ' entry is left from a previous load.
        For i = 1 To 40 : sdmk(i) = dmk(i).ToString : Next
    End Sub
    ''' <summary>
    ''' Same layout and preconditions as r1523. Every index from 1 to 40 is overwritten, so
    ''' switching sets leaves nothing behind.
    ''' </summary>
    Sub r1524()
        ' This set keeps the same shape as r1523: one kazz value, six aa values, then forty rows
        ' written in falling dmk2 order.
        kazz = 393
        aa(1) = 61
        aa(2) = 11
        aa(3) = 7
        aa(4) = 6
        aa(5) = 11
        aa(6) = 4
        ' The counts here fall from 30 to 3. Tied rows keep their written order rather than being
        ' sorted by dmk: rows 8 to 10 all hold 12, yet their dmk values run 143, 153, 135.
        dmk(1) = 125 : dmk2(1) = 30 : hhai(1) = 1037
        dmk(2) = 124 : dmk2(2) = 23 : hhai(2) = 1752
        dmk(3) = 123 : dmk2(3) = 21 : hhai(3) = 2049
        dmk(4) = 152 : dmk2(4) = 21 : hhai(4) = 2043
        dmk(5) = 132 : dmk2(5) = 18 : hhai(5) = 2482
        dmk(6) = 145 : dmk2(6) = 17 : hhai(6) = 1892
        dmk(7) = 154 : dmk2(7) = 15 : hhai(7) = 2091
        dmk(8) = 143 : dmk2(8) = 12 : hhai(8) = 2997
        dmk(9) = 153 : dmk2(9) = 12 : hhai(9) = 2810
        dmk(10) = 135 : dmk2(10) = 12 : hhai(10) = 2430
        dmk(11) = 156 : dmk2(11) = 10 : hhai(11) = 2582
        dmk(12) = 142 : dmk2(12) = 8 : hhai(12) = 2843
        dmk(13) = 214 : dmk2(13) = 7 : hhai(13) = 6787
        dmk(14) = 162 : dmk2(14) = 6 : hhai(14) = 8490
        dmk(15) = 163 : dmk2(15) = 6 : hhai(15) = 9618
        dmk(16) = 165 : dmk2(16) = 6 : hhai(16) = 8091
        dmk(17) = 146 : dmk2(17) = 6 : hhai(17) = 3121
        dmk(18) = 215 : dmk2(18) = 6 : hhai(18) = 2976
        dmk(19) = 134 : dmk2(19) = 5 : hhai(19) = 2900
        dmk(20) = 136 : dmk2(20) = 5 : hhai(20) = 6602
        dmk(21) = 126 : dmk2(21) = 5 : hhai(21) = 4684
        dmk(22) = 216 : dmk2(22) = 5 : hhai(22) = 2974
        dmk(23) = 251 : dmk2(23) = 5 : hhai(23) = 10980
        dmk(24) = 512 : dmk2(24) = 5 : hhai(24) = 4378
        dmk(25) = 453 : dmk2(25) = 4 : hhai(25) = 25032
        dmk(26) = 312 : dmk2(26) = 4 : hhai(26) = 12160
        dmk(27) = 513 : dmk2(27) = 4 : hhai(27) = 11400
        dmk(28) = 514 : dmk2(28) = 4 : hhai(28) = 5585
        dmk(29) = 521 : dmk2(29) = 4 : hhai(29) = 4232
        dmk(30) = 523 : dmk2(30) = 4 : hhai(30) = 11250
        dmk(31) = 531 : dmk2(31) = 4 : hhai(31) = 31682
        dmk(32) = 542 : dmk2(32) = 4 : hhai(32) = 29127
        dmk(33) = 241 : dmk2(33) = 3 : hhai(33) = 11900
        dmk(34) = 213 : dmk2(34) = 3 : hhai(34) = 4380
        dmk(35) = 254 : dmk2(35) = 3 : hhai(35) = 22860
        dmk(36) = 164 : dmk2(36) = 3 : hhai(36) = 10063
        dmk(37) = 516 : dmk2(37) = 3 : hhai(37) = 4393
        dmk(38) = 316 : dmk2(38) = 3 : hhai(38) = 6743
        dmk(39) = 412 : dmk2(39) = 3 : hhai(39) = 4556
        dmk(40) = 425 : dmk2(40) = 3 : hhai(40) = 18796
        ' sdmk receives the decimal text of each dmk. For example, dmk(1) = 125 gives "125".
        ' Because every dmk in these sets has three digits, each string has three characters.
        For i = 1 To 40 : sdmk(i) = dmk(i).ToString : Next
    End Sub
    ''' <summary>
    ''' Same layout as r1523, but the counts here are lower: the top count is 19 and the last row
    ''' holds 1.
    ''' </summary>
    Sub r1526()
        ' This set's kazz of 207 is the lowest of the three sets.
        kazz = 207
        aa(1) = 60
        aa(2) = 10
        aa(3) = 4
        aa(4) = 5
        aa(5) = 17
        aa(6) = 4
        ' The counts drop from 19 to 1 with long ties: twelve rows hold 3 (rows 19 to 30) and nine
        ' hold 2 (rows 31 to 39). Those rows keep their written order inside each tie.
        dmk(1) = 125 : dmk2(1) = 19 : hhai(1) = 1050
        dmk(2) = 123 : dmk2(2) = 14 : hhai(2) = 1927
        dmk(3) = 126 : dmk2(3) = 9 : hhai(3) = 1690
        dmk(4) = 156 : dmk2(4) = 9 : hhai(4) = 2296
        dmk(5) = 152 : dmk2(5) = 8 : hhai(5) = 1260
        dmk(6) = 165 : dmk2(6) = 8 : hhai(6) = 2930
        dmk(7) = 135 : dmk2(7) = 7 : hhai(7) = 2061
        dmk(8) = 124 : dmk2(8) = 7 : hhai(8) = 1865
        dmk(9) = 162 : dmk2(9) = 6 : hhai(9) = 3181
        dmk(10) = 142 : dmk2(10) = 6 : hhai(10) = 2948
        dmk(11) = 512 : dmk2(11) = 6 : hhai(11) = 1940
        dmk(12) = 521 : dmk2(12) = 6 : hhai(12) = 4260
        dmk(13) = 146 : dmk2(13) = 5 : hhai(13) = 3872
        dmk(14) = 213 : dmk2(14) = 5 : hhai(14) = 4130
        dmk(15) = 153 : dmk2(15) = 4 : hhai(15) = 1977
        dmk(16) = 516 : dmk2(16) = 4 : hhai(16) = 4465
        dmk(17) = 412 : dmk2(17) = 4 : hhai(17) = 5745
        dmk(18) = 546 : dmk2(18) = 4 : hhai(18) = 14975
        dmk(19) = 143 : dmk2(19) = 3 : hhai(19) = 5400
        dmk(20) = 214 : dmk2(20) = 3 : hhai(20) = 14323
        dmk(21) = 215 : dmk2(21) = 3 : hhai(21) = 2953
        dmk(22) = 216 : dmk2(22) = 3 : hhai(22) = 5146
        dmk(23) = 312 : dmk2(23) = 3 : hhai(23) = 6100
        dmk(24) = 154 : dmk2(24) = 3 : hhai(24) = 1790
        dmk(25) = 145 : dmk2(25) = 3 : hhai(25) = 1296
        dmk(26) = 514 : dmk2(26) = 3 : hhai(26) = 7100
        dmk(27) = 136 : dmk2(27) = 3 : hhai(27) = 4366
        dmk(28) = 163 : dmk2(28) = 3 : hhai(28) = 3280
        dmk(29) = 541 : dmk2(29) = 3 : hhai(29) = 8766
        dmk(30) = 132 : dmk2(30) = 3 : hhai(30) = 2623
        dmk(31) = 513 : dmk2(31) = 2 : hhai(31) = 11260
        dmk(32) = 164 : dmk2(32) = 2 : hhai(32) = 5585
        dmk(33) = 134 : dmk2(33) = 2 : hhai(33) = 3680
        dmk(34) = 421 : dmk2(34) = 2 : hhai(34) = 7215
        dmk(35) = 532 : dmk2(35) = 2 : hhai(35) = 15485
        dmk(36) = 453 : dmk2(36) = 2 : hhai(36) = 16580
        dmk(37) = 263 : dmk2(37) = 2 : hhai(37) = 28480
        dmk(38) = 562 : dmk2(38) = 2 : hhai(38) = 15985
        dmk(39) = 651 : dmk2(39) = 2 : hhai(39) = 10355
        ' Row 40 alone holds a count of 1. Any row placed after it would need a count no higher
        ' than 1 to keep dmk2 from rising.
        dmk(40) = 462 : dmk2(40) = 1 : hhai(40) = 13780
        ' As in the other two sets, this loop must stay after the forty rows so that every sdmk
        ' entry is the text of this set's dmk and not a leftover from an earlier load.
        For i = 1 To 40 : sdmk(i) = dmk(i).ToString : Next
    End Sub
End Class
