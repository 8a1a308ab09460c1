Partial Public Class Form2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Loads one period. The arrays are not created here, so they must already reach index 40 (aa
    ''' index 6) before a call, or the first write throws. Every slot from 1 to 40 is rewritten, so
    ''' switching periods leaves nothing from the previous one.
    ''' </summary>
    Sub r1652()

        ' kazz is written directly instead of being summed from dmk2, because the forty counts
        ' never reach it in any of the three loaders: 115 of 133 here, 148 of 171 in r1653 and 441
        ' of 582 in r1654.
        kazz = 133
        ' aa is filled only at indices 1 to 6, and index 0 is never written. Its six values add to
        ' 101 here (61+11+1+13+9+6), and the loaders do not share one fixed total: r1654 adds to
        ' 99. So code that reads aa should not rely on a constant sum.
        aa(1) = 61
        aa(2) = 11
        aa(3) = 1
        aa(4) = 13
        aa(5) = 9
        aa(6) = 6



        ' Entries run from the highest dmk2 count down, with no order among ties. An entry added
        ' or moved should keep that order. Each dmk value uses three distinct lane digits from 1
        ' to 6.
        dmk(1) = 152
        dmk2(1) = 9
        hhai(1) = 2805


        ' 125 uses the same three digits as 152 in entry 1, yet it is a separate entry with its
        ' own count and hhai. The order of the digits is therefore part of what tells one entry
        ' from another, and reordering a value's digits creates a different entry.
        dmk(2) = 125
        dmk2(2) = 7
        hhai(2) = 1187


        dmk(3) = 156
        dmk2(3) = 7
        hhai(3) = 2594


        dmk(4) = 165
        dmk2(4) = 6
        hhai(4) = 2908


        ' Entries 5 to 8 tie at a count of 5, and their hhai values (5106, 1530, 3186, 1446)
        ' follow no order. Only dmk2 sets the position, so dmk, dmk2 and hhai at one index must be
        ' moved together as one row.
        dmk(5) = 135
        dmk2(5) = 5
        hhai(5) = 5106


        dmk(6) = 162
        dmk2(6) = 5
        hhai(6) = 1530


        dmk(7) = 164
        dmk2(7) = 5
        hhai(7) = 3186


        dmk(8) = 123
        dmk2(8) = 5
        hhai(8) = 1446


        dmk(9) = 136
        dmk2(9) = 4
        hhai(9) = 2055


        dmk(10) = 142
        dmk2(10) = 4
        hhai(10) = 6895


        dmk(11) = 163
        dmk2(11) = 4
        hhai(11) = 3580


        dmk(12) = 126
        dmk2(12) = 4
        hhai(12) = 1412


        dmk(13) = 153
        dmk2(13) = 4
        hhai(13) = 2740


        dmk(14) = 215
        dmk2(14) = 4
        hhai(14) = 3537


        ' The count-4 run covers indices 9 to 15. Its last member 456 has an hhai of 32847, far
        ' above its neighbours, which shows again that hhai size has no bearing on where an entry
        ' sits.
        dmk(15) = 456
        dmk2(15) = 4
        hhai(15) = 32847


        dmk(16) = 132
        dmk2(16) = 3
        hhai(16) = 2593


        dmk(17) = 415
        dmk2(17) = 3
        hhai(17) = 6533


        dmk(18) = 124
        dmk2(18) = 3
        hhai(18) = 3973


        dmk(19) = 154
        dmk2(19) = 2
        hhai(19) = 2000


        dmk(20) = 465
        dmk2(20) = 2
        hhai(20) = 13410


        dmk(21) = 541
        dmk2(21) = 2
        hhai(21) = 13250


        dmk(22) = 561
        dmk2(22) = 2
        hhai(22) = 2665


        dmk(23) = 612
        dmk2(23) = 2
        hhai(23) = 5245


        dmk(24) = 613
        dmk2(24) = 2
        hhai(24) = 2850


        dmk(25) = 621
        dmk2(25) = 2
        hhai(25) = 11785


        ' The forty entries need not cover every race. Here the hit counts add to 115
        ' (9+7+7+6+4×5+7×4+3×3+7×2+15×1) against a kazz of 133.
        dmk(26) = 235
        dmk2(26) = 1
        hhai(26) = 22140


        dmk(27) = 241
        dmk2(27) = 1
        hhai(27) = 3730


        dmk(28) = 245
        dmk2(28) = 1
        hhai(28) = 54760


        dmk(29) = 251
        dmk2(29) = 1
        hhai(29) = 4180


        dmk(30) = 261
        dmk2(30) = 1
        hhai(30) = 8180


        dmk(31) = 264
        dmk2(31) = 1
        hhai(31) = 6290


        dmk(32) = 365
        dmk2(32) = 1
        hhai(32) = 7200


        dmk(33) = 412
        dmk2(33) = 1
        hhai(33) = 10960


        dmk(34) = 413
        dmk2(34) = 1
        hhai(34) = 34360


        dmk(35) = 143
        dmk2(35) = 1
        hhai(35) = 4900


        dmk(36) = 423
        dmk2(36) = 1
        hhai(36) = 1820


        dmk(37) = 426
        dmk2(37) = 1
        hhai(37) = 17190


        dmk(38) = 436
        dmk2(38) = 1
        hhai(38) = 39020


        dmk(39) = 451
        dmk2(39) = 1
        hhai(39) = 16670


        ' Index 40 is the last slot that is written. A 41st entry would also need a larger bound
        ' in the copy loop below and arrays that reach index 41.
        dmk(40) = 145
        dmk2(40) = 1
        hhai(40) = 4580


        ' dmk already holds text, so ToString returns the same text, and dmk(1) gives "152". The
        ' bound of 40 must match the number of entries set above, or stale or missing slots get
        ' copied.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next

    End Sub


    ''' <summary>
    ''' Same layout and rules as r1652. Hit counts here add to 148 of 171 races.
    ''' </summary>
    Sub r1653()
        kazz = 171
        ' The six aa values add to 63+4+13+6+7+8 = 101. That is the same total as r1652, even
        ' though every single value differs.
        aa(1) = 63
        aa(2) = 4
        aa(3) = 13
        aa(4) = 6
        aa(5) = 7
        aa(6) = 8


        dmk(1) = 163
        dmk2(1) = 14
        hhai(1) = 2702


        dmk(2) = 152
        dmk2(2) = 10
        hhai(2) = 2380


        dmk(3) = 153
        dmk2(3) = 9
        hhai(3) = 1943


        ' Entries 3 and 4 tie at 9, with 153 placed before 132. Within a tie the entries are not
        ' sorted by dmk, which the existing rule allows.
        dmk(4) = 132
        dmk2(4) = 9
        hhai(4) = 2972


        dmk(5) = 136
        dmk2(5) = 7
        hhai(5) = 1257


        dmk(6) = 142
        dmk2(6) = 6
        hhai(6) = 3498


        dmk(7) = 156
        dmk2(7) = 6
        hhai(7) = 1265


        dmk(8) = 135
        dmk2(8) = 6
        hhai(8) = 1801


        dmk(9) = 123
        dmk2(9) = 5
        hhai(9) = 2292


        dmk(10) = 164
        dmk2(10) = 5
        hhai(10) = 4948


        dmk(11) = 165
        dmk2(11) = 5
        hhai(11) = 3118


        dmk(12) = 134
        dmk2(12) = 4
        hhai(12) = 1785


        ' Indices 12 to 17 all have a count of 4: 134, 162, 143, 126, 125, 316. This run is sorted
        ' neither by dmk nor by hhai, so a new count-4 entry may go anywhere inside it.
        dmk(13) = 162
        dmk2(13) = 4
        hhai(13) = 6195

        dmk(14) = 143
        dmk2(14) = 4
        hhai(14) = 2385

        dmk(15) = 126
        dmk2(15) = 4
        hhai(15) = 3080

        dmk(16) = 125
        dmk2(16) = 4
        hhai(16) = 2065

        dmk(17) = 316
        dmk2(17) = 4
        hhai(17) = 5115

        dmk(18) = 354
        dmk2(18) = 3
        hhai(18) = 17850

        dmk(19) = 361
        dmk2(19) = 3
        hhai(19) = 7040

        dmk(20) = 561
        dmk2(20) = 3
        hhai(20) = 2706

        dmk(21) = 314
        dmk2(21) = 2
        hhai(21) = 3945

        dmk(22) = 315
        dmk2(22) = 2
        hhai(22) = 4110

        dmk(23) = 154
        dmk2(23) = 2
        hhai(23) = 1980

        dmk(24) = 341
        dmk2(24) = 2
        hhai(24) = 7390

        dmk(25) = 146
        dmk2(25) = 2
        hhai(25) = 5730

        ' The count-2 run is the longest in this period, covering indices 21 to 33, or 13 entries.
        ' Only seven single-hit entries (34 to 40) then fit in the forty slots, and they bring the
        ' total to 141+7 = 148.
        dmk(26) = 214
        dmk2(26) = 2
        hhai(26) = 7355

        dmk(27) = 364
        dmk2(27) = 2
        hhai(27) = 4385

        dmk(28) = 435
        dmk2(28) = 2
        hhai(28) = 23150

        dmk(29) = 461
        dmk2(29) = 2
        hhai(29) = 11690

        dmk(30) = 251
        dmk2(30) = 2
        hhai(30) = 11890

        dmk(31) = 612
        dmk2(31) = 2
        hhai(31) = 6910

        dmk(32) = 615
        dmk2(32) = 2
        hhai(32) = 4945

        dmk(33) = 651
        dmk2(33) = 2
        hhai(33) = 12210

        dmk(34) = 213
        dmk2(34) = 1
        hhai(34) = 3630

        dmk(35) = 413
        dmk2(35) = 1
        hhai(35) = 4490

        dmk(36) = 431
        dmk2(36) = 1
        hhai(36) = 25100

        dmk(37) = 326
        dmk2(37) = 1
        hhai(37) = 48630

        dmk(38) = 436
        dmk2(38) = 1
        hhai(38) = 4640

        dmk(39) = 456
        dmk2(39) = 1
        hhai(39) = 8770

        dmk(40) = 263
        dmk2(40) = 1
        hhai(40) = 4850


        ' The copy has to run after the last dmk write, because it takes each slot as it stands at
        ' that moment. Moving it above any assignment would leave that sdmk entry holding an
        ' earlier value.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next

    End Sub


    ''' <summary>
    ''' Same layout and rules as r1652. Counts still fall from 24 at index 1 to 4 at index 40.
    ''' </summary>
    Sub r1654()
        ' The forty counts add to 441 against 582. By group: 24+23+22+21+21 = 111, then 17+16×4 =
        ' 81, 15, 14×5 = 70, 12×2, 11, 9, 8×3, 7×3, 6×7, 5×5 and 4×2.
        kazz = 582
        aa(1) = 54
        aa(2) = 10
        aa(3) = 8
        aa(4) = 9
        aa(5) = 10
        aa(6) = 8

        ' Counts here are far higher than in the other two periods, with a top of 24 against 9 and
        ' 14. Even so, every value stays inside the same forty rows.
        dmk(1) = 156
        dmk2(1) = 24
        hhai(1) = 2577


        dmk(2) = 154
        dmk2(2) = 23
        hhai(2) = 3454


        dmk(3) = 164
        dmk2(3) = 22
        hhai(3) = 2752


        dmk(4) = 146
        dmk2(4) = 21
        hhai(4) = 1826


        dmk(5) = 145
        dmk2(5) = 21
        hhai(5) = 1949


        dmk(6) = 124
        dmk2(6) = 17
        hhai(6) = 3325


        dmk(7) = 136
        dmk2(7) = 16
        hhai(7) = 2346


        dmk(8) = 123
        dmk2(8) = 16
        hhai(8) = 3413


        dmk(9) = 163
        dmk2(9) = 16
        hhai(9) = 3077


        dmk(10) = 126
        dmk2(10) = 16
        hhai(10) = 2909


        dmk(11) = 152
        dmk2(11) = 15
        hhai(11) = 2292


        dmk(12) = 125
        dmk2(12) = 14
        hhai(12) = 3910


        dmk(13) = 162
        dmk2(13) = 14
        hhai(13) = 3247

        dmk(14) = 142
        dmk2(14) = 14
        hhai(14) = 3824

        dmk(15) = 135
        dmk2(15) = 14
        hhai(15) = 3286

        dmk(16) = 165
        dmk2(16) = 14
        hhai(16) = 2268

        dmk(17) = 134
        dmk2(17) = 12
        hhai(17) = 2503

        dmk(18) = 153
        dmk2(18) = 12
        hhai(18) = 3340

        ' Entries 1 to 18 all begin with the digit 1, and 516 is the first that does not. This
        ' follows from the counts alone, since entries are placed by dmk2 and not by their digits.
        dmk(19) = 516
        dmk2(19) = 11
        hhai(19) = 5128

        dmk(20) = 415
        dmk2(20) = 9
        hhai(20) = 9172

        dmk(21) = 132
        dmk2(21) = 8
        hhai(21) = 5206

        dmk(22) = 216
        dmk2(22) = 8
        hhai(22) = 4536

        dmk(23) = 614
        dmk2(23) = 8
        hhai(23) = 4948

        dmk(24) = 143
        dmk2(24) = 7
        hhai(24) = 4177

        dmk(25) = 561
        dmk2(25) = 7
        hhai(25) = 5680

        dmk(26) = 214
        dmk2(26) = 7
        hhai(26) = 6390

        dmk(27) = 461
        dmk2(27) = 6
        hhai(27) = 8710

        dmk(28) = 465
        dmk2(28) = 6
        hhai(28) = 16550

        dmk(29) = 514
        dmk2(29) = 6
        hhai(29) = 3871

        dmk(30) = 213
        dmk2(30) = 6
        hhai(30) = 6110

        dmk(31) = 215
        dmk2(31) = 6
        hhai(31) = 11010

        dmk(32) = 416
        dmk2(32) = 6
        hhai(32) = 3563

        dmk(33) = 615
        dmk2(33) = 6
        hhai(33) = 4728

        dmk(34) = 315
        dmk2(34) = 5
        hhai(34) = 10110

        dmk(35) = 341
        dmk2(35) = 5
        hhai(35) = 13584

        dmk(36) = 564
        dmk2(36) = 5
        hhai(36) = 12088

        dmk(37) = 413
        dmk2(37) = 5
        hhai(37) = 7594

        dmk(38) = 231
        dmk2(38) = 5
        hhai(38) = 9614

        ' No entry here has a count below 4. The two count-4 entries close the list, so the tail
        ' of single hits seen in r1652 and r1653 does not appear in this period.
        dmk(39) = 531
        dmk2(39) = 4
        hhai(39) = 22617

        dmk(40) = 546
        dmk2(40) = 4
        hhai(40) = 8840


        ' The same copy step as in the other loaders. It fills sdmk from the finished dmk values
        ' for indices 1 to 40.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next

    End Sub

End Class
