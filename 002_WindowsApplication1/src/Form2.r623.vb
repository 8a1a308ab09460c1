Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads one setting's tables. Every slot 1–40 and aa 1–6 is overwritten, so switching settings
    ''' leaves nothing stale. A table with fewer than 40 rows would leave the previous setting's
    ''' tail in place.
    ''' </summary>
    Sub r6231()

        ' The dmk2 counts of the 40 rows below total 231, which is less than kazz.
        kazz = 325
        ' The six aa values sum to 100 here (25+26+16+6+5+22), so keep that total when editing
        ' them.
        aa(1) = 25
        ' The six aa values fill indexes 1 to 6, the same range as the digits used in every dmk
        ' value below.
        aa(2) = 26
        aa(3) = 16
        aa(4) = 6
        aa(5) = 5
        ' Index 0 of aa, dmk, dmk2, hhai and sdmk is never written in this method; every
        ' assignment and the copy loop start at 1.
        aa(6) = 22


        ' Each dmk value is three distinct entrant numbers from 1 to 6. Rows run in descending
        ' dmk2 count (12, 12, 11, 10, ...), and tied rows have no further order. dmk2 and hhai at
        ' the same index belong to the same dmk row.
        dmk(1) = 124
        ' Row 1 pairs order 124 with count 12 and hhai 3711. Readers take a row by using one index
        ' across all three arrays, so inserting or removing a row means shifting dmk, dmk2 and
        ' hhai together.
        dmk2(1) = 12
        hhai(1) = 3711

        ' Digit order tells rows apart. This table holds 263 and 236, and 126 and 162, as separate
        ' rows, each with its own count and hhai value.
        dmk(2) = 263
        dmk2(2) = 12
        hhai(2) = 1467

        dmk(3) = 213
        dmk2(3) = 11
        hhai(3) = 2961

        dmk(4) = 612
        dmk2(4) = 10
        hhai(4) = 3646
        dmk(5) = 231
        dmk2(5) = 9
        hhai(5) = 3201
        dmk(6) = 236
        dmk2(6) = 9
        hhai(6) = 1817
        dmk(7) = 126
        dmk2(7) = 8
        hhai(7) = 1830
        dmk(8) = 261
        dmk2(8) = 8
        hhai(8) = 2267
        dmk(9) = 216
        dmk2(9) = 7
        hhai(9) = 2357
        dmk(10) = 163
        dmk2(10) = 7
        hhai(10) = 3185
        dmk(11) = 623
        dmk2(11) = 7
        hhai(11) = 1535
        dmk(12) = 624
        dmk2(12) = 7
        hhai(12) = 7260
        dmk(13) = 625
        dmk2(13) = 7
        hhai(13) = 6674
        dmk(14) = 326
        dmk2(14) = 6
        hhai(14) = 5965
        dmk(15) = 361
        dmk2(15) = 6
        hhai(15) = 5305
        dmk(16) = 132
        dmk2(16) = 6
        hhai(16) = 4740
        dmk(17) = 162
        dmk2(17) = 6
        hhai(17) = 3626
        dmk(18) = 125
        dmk2(18) = 6
        hhai(18) = 6445
        dmk(19) = 316
        dmk2(19) = 6
        hhai(19) = 4583
        dmk(20) = 632
        dmk2(20) = 6
        hhai(20) = 1780
        dmk(21) = 362
        dmk2(21) = 5
        hhai(21) = 5714
        dmk(22) = 146
        dmk2(22) = 5
        hhai(22) = 8700
        dmk(23) = 123
        dmk2(23) = 5
        hhai(23) = 2820
        dmk(24) = 136
        dmk2(24) = 4
        hhai(24) = 5290
        dmk(25) = 135
        dmk2(25) = 4
        hhai(25) = 6765
        dmk(26) = 265
        dmk2(26) = 4
        hhai(26) = 8440
        dmk(27) = 621
        dmk2(27) = 4
        hhai(27) = 4275
        dmk(28) = 235
        dmk2(28) = 4
        hhai(28) = 9642
        dmk(29) = 325
        dmk2(29) = 4
        hhai(29) = 15950
        dmk(30) = 152
        dmk2(30) = 4
        hhai(30) = 9450
        dmk(31) = 352
        dmk2(31) = 4
        hhai(31) = 17077
        dmk(32) = 643
        dmk2(32) = 4
        hhai(32) = 4125
        dmk(33) = 215
        dmk2(33) = 3
        hhai(33) = 15560
        dmk(34) = 143
        dmk2(34) = 3
        hhai(34) = 2846
        dmk(35) = 364
        dmk2(35) = 3
        hhai(35) = 12256
        dmk(36) = 426
        dmk2(36) = 3
        hhai(36) = 14496
        dmk(37) = 461
        dmk2(37) = 3
        ' hhai is not sorted. In the count-3 block it jumps from 14496 at row 36 to 30510 here,
        ' then drops to 10010 at row 38, so no code can assume hhai rises or falls with the row
        ' index.
        hhai(37) = 30510
        dmk(38) = 165
        dmk2(38) = 3
        hhai(38) = 10010
        dmk(39) = 613
        dmk2(39) = 3
        hhai(39) = 4693
        dmk(40) = 615
        dmk2(40) = 3
        ' Row 40 is the last slot the copy loop below reads, so a 41st row written here would
        ' never reach sdmk.
        hhai(40) = 7446

        ' This copy must stay after the last dmk assignment. If it ran earlier, sdmk would keep
        ' the previous setting's orders.
        For i = 1 To 40
            ' None of the digits is 0, so ToString gives exactly three characters for each order.
            ' For example, 124 becomes "124", and character k of sdmk(i) is digit k of dmk(i).
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads a second setting in the same shape as r6231. kazz, aa 1 to 6 and all 40 dmk, dmk2 and
    ''' hhai rows are replaced, then sdmk is rebuilt from dmk.
    ''' </summary>
    Sub r6234()

        ' The 40 dmk2 counts here total 153, which is 50 below kazz. Rows 1 to 10 give 68
        ' (10+8+8+7+7+6+6+6+5+5), rows 11 to 15 give 20, rows 16 to 30 give 45 and rows 31 to 40
        ' give 20.
        kazz = 203
        ' These also sum to 100: 16+33+20+7+4+20.
        aa(1) = 16
        aa(2) = 33
        aa(3) = 20
        aa(4) = 7
        aa(5) = 4
        aa(6) = 20

        ' Same layout and descending dmk2 order as r6231, with counts running from 10 down to 2.
        dmk(1) = 263
        dmk2(1) = 10
        hhai(1) = 1828

        dmk(2) = 123
        dmk2(2) = 8
        hhai(2) = 3348

        dmk(3) = 623
        dmk2(3) = 8
        hhai(3) = 1645

        dmk(4) = 362
        dmk2(4) = 7
        hhai(4) = 4494
        dmk(5) = 234
        dmk2(5) = 7
        hhai(5) = 2352
        dmk(6) = 264
        dmk2(6) = 6
        hhai(6) = 2735
        dmk(7) = 246
        dmk2(7) = 6
        hhai(7) = 6491
        dmk(8) = 231
        dmk2(8) = 6
        hhai(8) = 5050
        dmk(9) = 261
        dmk2(9) = 5
        hhai(9) = 1900
        dmk(10) = 316
        dmk2(10) = 5
        hhai(10) = 6864
        dmk(11) = 236
        dmk2(11) = 4
        hhai(11) = 1432
        dmk(12) = 132
        dmk2(12) = 4
        hhai(12) = 5252
        dmk(13) = 326
        dmk2(13) = 4
        hhai(13) = 2897
        dmk(14) = 216
        dmk2(14) = 4
        hhai(14) = 3362
        dmk(15) = 235
        dmk2(15) = 4
        hhai(15) = 4960
        dmk(16) = 213
        dmk2(16) = 3
        hhai(16) = 3446
        dmk(17) = 215
        dmk2(17) = 3
        hhai(17) = 7356
        dmk(18) = 324
        dmk2(18) = 3
        hhai(18) = 7196
        dmk(19) = 124
        dmk2(19) = 3
        hhai(19) = 1393
        dmk(20) = 345
        dmk2(20) = 3
        hhai(20) = 19533
        dmk(21) = 134
        dmk2(21) = 3
        hhai(21) = 14463
        dmk(22) = 462
        dmk2(22) = 3
        hhai(22) = 3770
        dmk(23) = 612
        dmk2(23) = 3
        hhai(23) = 2936
        dmk(24) = 614
        dmk2(24) = 3
        hhai(24) = 3713
        dmk(25) = 621
        dmk2(25) = 3
        hhai(25) = 5373
        dmk(26) = 136
        dmk2(26) = 3
        hhai(26) = 3796
        dmk(27) = 625
        dmk2(27) = 3
        hhai(27) = 5313
        dmk(28) = 632
        dmk2(28) = 3
        hhai(28) = 4223
        dmk(29) = 634
        dmk2(29) = 3
        hhai(29) = 2893
        dmk(30) = 635
        dmk2(30) = 3
        hhai(30) = 9973
        dmk(31) = 352
        ' Rows 31 to 40 form the count-2 block, after the fifteen count-3 rows at 16 to 30.
        dmk2(31) = 2
        hhai(31) = 30325
        dmk(32) = 354
        dmk2(32) = 2
        ' The hhai values here reach 53615, far above the other rows, and they stay unsorted
        ' within each count block.
        hhai(32) = 53615
        dmk(33) = 214
        dmk2(33) = 2
        hhai(33) = 5545
        dmk(34) = 436
        dmk2(34) = 2
        hhai(34) = 12630
        dmk(35) = 461
        dmk2(35) = 2
        hhai(35) = 5540
        dmk(36) = 146
        dmk2(36) = 2
        hhai(36) = 3725
        dmk(37) = 465
        dmk2(37) = 2
        hhai(37) = 13000
        dmk(38) = 526
        dmk2(38) = 2
        hhai(38) = 11905
        dmk(39) = 162
        dmk2(39) = 2
        hhai(39) = 9655
        dmk(40) = 613
        dmk2(40) = 2
        hhai(40) = 5705

        ' This is the same copy as at the end of r6231. It has to run after row 40 is written here
        ' too.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads a third setting the same way, with a flatter spread of counts. Only row 1 has 7, and
    ''' 18 of the 40 rows (23 to 40) have count 2.
    ''' </summary>
    Sub r6235()

        ' The counts here total 127, which is 43 below kazz. Rows 1 to 3 give 19, rows 4 to 8 give
        ' 25, rows 9 to 13 give 20, rows 14 to 22 give 27 and rows 23 to 40 give 36.
        kazz = 170
        ' These also sum to 100: 21+29+17+8+6+19.
        aa(1) = 21
        aa(2) = 29
        aa(3) = 17
        aa(4) = 8
        aa(5) = 6
        aa(6) = 19


        ' Counts descend from 7 to 2, so many rows tie, and their order within a tie carries no
        ' rank.
        dmk(1) = 216
        dmk2(1) = 7
        hhai(1) = 4614

        dmk(2) = 261
        dmk2(2) = 6
        hhai(2) = 3961

        dmk(3) = 263
        dmk2(3) = 6
        hhai(3) = 4720
        dmk(4) = 162
        dmk2(4) = 5
        hhai(4) = 6262
        dmk(5) = 236
        dmk2(5) = 5
        hhai(5) = 1726
        dmk(6) = 326
        dmk2(6) = 5
        hhai(6) = 2184
        dmk(7) = 362
        dmk2(7) = 5
        hhai(7) = 8828
        dmk(8) = 621
        dmk2(8) = 5
        hhai(8) = 3274
        dmk(9) = 215
        dmk2(9) = 4
        hhai(9) = 4595
        dmk(10) = 264
        dmk2(10) = 4
        hhai(10) = 7000
        dmk(11) = 125
        dmk2(11) = 4
        hhai(11) = 2835
        dmk(12) = 126
        dmk2(12) = 4
        hhai(12) = 2210
        dmk(13) = 123
        dmk2(13) = 4
        hhai(13) = 2692
        dmk(14) = 231
        dmk2(14) = 3
        hhai(14) = 6690
        dmk(15) = 325
        dmk2(15) = 3
        hhai(15) = 19276
        dmk(16) = 214
        dmk2(16) = 3
        hhai(16) = 3810
        dmk(17) = 143
        dmk2(17) = 3
        hhai(17) = 7516
        dmk(18) = 213
        dmk2(18) = 3
        hhai(18) = 3526
        dmk(19) = 624
        dmk2(19) = 3
        hhai(19) = 16193
        dmk(20) = 625
        dmk2(20) = 3
        hhai(20) = 2730
        dmk(21) = 632
        dmk2(21) = 3
        hhai(21) = 7060
        ' Row 22 closes the count-3 block, which covers rows 14 to 22. Every later row carries
        ' count 2.
        dmk(22) = 651
        dmk2(22) = 3
        hhai(22) = 17520
        dmk(23) = 324
        dmk2(23) = 2
        hhai(23) = 7575
        dmk(24) = 154
        dmk2(24) = 2
        hhai(24) = 12910
        dmk(25) = 136
        dmk2(25) = 2
        hhai(25) = 2555
        dmk(26) = 342
        dmk2(26) = 2
        hhai(26) = 9250
        dmk(27) = 352
        dmk2(27) = 2
        hhai(27) = 24920
        dmk(28) = 356
        dmk2(28) = 2
        hhai(28) = 6170
        dmk(29) = 235
        dmk2(29) = 2
        hhai(29) = 1100
        dmk(30) = 461
        dmk2(30) = 2
        hhai(30) = 17690
        dmk(31) = 465
        dmk2(31) = 2
        hhai(31) = 35360
        dmk(32) = 532
        dmk2(32) = 2
        hhai(32) = 20755
        dmk(33) = 563
        dmk2(33) = 2
        hhai(33) = 8110
        dmk(34) = 564
        dmk2(34) = 2
        hhai(34) = 8730
        dmk(35) = 612
        dmk2(35) = 2
        hhai(35) = 7465
        dmk(36) = 615
        dmk2(36) = 2
        hhai(36) = 24865
        dmk(37) = 165
        dmk2(37) = 2
        hhai(37) = 7220
        dmk(38) = 623
        dmk2(38) = 2
        hhai(38) = 1410
        dmk(39) = 253
        dmk2(39) = 2
        hhai(39) = 9260
        dmk(40) = 132
        dmk2(40) = 2
        hhai(40) = 3075

        ' The bound of 40 matches the rows written above, so only sdmk slots 1 to 40 are
        ' refreshed.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
End Class
