' Loads one of three fixed data sets into form-level arrays shared by the rest of Form2. Each of
' r5213, r5214 and r5216 writes the same slots: kazz, aa(1) to aa(6), and entries 1 to 40 of dmk,
' dmk2 and hhai. Each then rebuilds sdmk as the text form of each dmk value. Because every method
' overwrites exactly these slots, the last one called decides what the arrays hold, and index 0 of
' each array is never touched here.
Imports Microsoft.VisualBasic.ApplicationServices
Imports System.Runtime.InteropServices.Marshal

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the first set: kazz becomes 472, and the 40 rows are ordered so dmk2 never rises from
    ''' one index to the next, falling from 34 at index 1 to 4 at index 40.
    ''' </summary>
    Sub r5213()
        kazz = 472
        ' Only aa(1) to aa(6) are used; in this set they add up to 99 (35+24+10+5+22+3).
        aa(1) = 35
        aa(2) = 24
        aa(3) = 10
        aa(4) = 5
        aa(5) = 22
        aa(6) = 3
        ' Each index i sets dmk(i), dmk2(i) and hhai(i) together as one row. Every dmk code in
        ' these sets has three distinct digits between 1 and 6, and no code repeats within a set.
        dmk(1) = 125
        ' The value is written as a sum, but only the total is stored. 17+4+13 stores 34 and
        ' 862+413+210 stores 1485, so later code sees just the totals and never the parts.
        dmk2(1) = 17 + 4 + 13
        hhai(1) = 862 + 413 + 210
        dmk(2) = 123
        dmk2(2) = 9 + 4 + 5
        hhai(2) = 1787 + 530 + 65
        dmk(3) = 213
        dmk2(3) = 8 + 4 + 4
        hhai(3) = 2005 + 728 + 260
        dmk(4) = 215
        dmk2(4) = 7 + 4 + 5
        hhai(4) = 2235 + 331 + 35
        dmk(5) = 124
        dmk2(5) = 7 + 4 + 4
        hhai(5) = 3443 + 2030 + 75
        dmk(6) = 152
        dmk2(6) = 7 + 3 + 5
        hhai(6) = 1130 + 445 + 505
        dmk(7) = 132
        dmk2(7) = 7 + 4 + 3
        hhai(7) = 1920 + 1900 + 35

        dmk(8) = 253
        dmk2(8) = 7 + 3 + 4
        ' From this row on, both values are given as single totals rather than sums.
        hhai(8) = 5582
        dmk(9) = 135
        dmk2(9) = 13
        hhai(9) = 1865
        dmk(10) = 521
        dmk2(10) = 12
        hhai(10) = 2204
        dmk(11) = 214
        dmk2(11) = 5 + 2 + 4
        hhai(11) = 4155
        dmk(12) = 526
        dmk2(12) = 11
        hhai(12) = 5970
        dmk(13) = 523
        dmk2(13) = 10
        hhai(13) = 2780
        dmk(14) = 241
        dmk2(14) = 3 + 3 + 3
        hhai(14) = 11348
        dmk(15) = 145
        dmk2(15) = 3 + 2 + 3
        hhai(15) = 8588
        dmk(16) = 231
        dmk2(16) = 8
        hhai(16) = 5086
        dmk(17) = 524
        dmk2(17) = 3 + 3 + 2
        hhai(17) = 6795
        dmk(18) = 512
        dmk2(18) = 8
        hhai(18) = 2526
        dmk(19) = 251
        dmk2(19) = 3 + 2 + 2
        hhai(19) = 2402
        dmk(20) = 516
        dmk2(20) = 7
        hhai(20) = 6194

        dmk(21) = 143
        dmk2(21) = 3 + 2 + 2
        hhai(21) = 12094
        dmk(22) = 513
        dmk2(22) = 6
        hhai(22) = 3368
        dmk(23) = 154
        dmk2(23) = 2 + 2 + 2
        hhai(23) = 3336
        dmk(24) = 216
        dmk2(24) = 6
        hhai(24) = 5238
        dmk(25) = 156
        dmk2(25) = 6
        hhai(25) = 3970
        dmk(26) = 425
        dmk2(26) = 6
        hhai(26) = 17075
        dmk(27) = 235
        dmk2(27) = 6
        hhai(27) = 5393
        dmk(28) = 254
        dmk2(28) = 5
        hhai(28) = 6586
        dmk(29) = 256
        dmk2(29) = 5
        hhai(29) = 3814
        dmk(30) = 312
        dmk2(30) = 5
        hhai(30) = 4494
        dmk(31) = 345
        dmk2(31) = 5
        hhai(31) = 9432
        dmk(32) = 153
        dmk2(32) = 5
        hhai(32) = 1868
        dmk(33) = 126
        dmk2(33) = 5
        hhai(33) = 4168
        dmk(34) = 532
        dmk2(34) = 5
        hhai(34) = 3536
        dmk(35) = 542
        dmk2(35) = 5
        hhai(35) = 9118
        dmk(36) = 561
        dmk2(36) = 5
        hhai(36) = 16788
        dmk(37) = 562
        dmk2(37) = 5
        hhai(37) = 7566
        dmk(38) = 351
        dmk2(38) = 4
        hhai(38) = 6775
        dmk(39) = 541
        dmk2(39) = 4
        hhai(39) = 6940
        dmk(40) = 325
        dmk2(40) = 4
        hhai(40) = 19780
        ' Runs only after all 40 codes are set, so each sdmk entry matches its dmk entry, for
        ' example 125 becomes "125". The bound 40 matches the rows above, so sdmk and the other
        ' row arrays need an upper bound of at least 40 or the assignment throws
        ' IndexOutOfRangeException.
        For a As Integer = 1 To 40
            sdmk(a) = dmk(a).ToString()
        Next

    End Sub

    ''' <summary>
    ''' Loads the second set over the same slots: kazz becomes 376, and dmk2 again never rises,
    ''' going from 28 at index 1 down to 3 at index 40.
    ''' </summary>
    Sub r5214()
        kazz = 376
        ' In this set the six aa values add up to 101 (38+22+7+10+21+3).
        aa(1) = 38
        aa(2) = 22
        aa(3) = 7
        aa(4) = 10
        aa(5) = 21
        aa(6) = 3
        dmk(1) = 152
        ' As in the first set, only the totals are stored: 9+10+9 gives 28 and 840+645+295 gives
        ' 1780.
        dmk2(1) = 9 + 10 + 9
        hhai(1) = 840 + 645 + 295
        dmk(2) = 125
        dmk2(2) = 6 + 8 + 8
        hhai(2) = 575 + 367 + 342
        dmk(3) = 124
        dmk2(3) = 4 + 7 + 6
        hhai(3) = 340 + 898 + 294
        dmk(4) = 521
        dmk2(4) = 4 + 6 + 4
        ' From this row on, hhai is given as a single total.
        hhai(4) = 1847
        dmk(5) = 251
        dmk2(5) = 13
        hhai(5) = 2100
        dmk(6) = 215
        dmk2(6) = 12
        hhai(6) = 1625
        dmk(7) = 514
        dmk2(7) = 10
        hhai(7) = 4155

        dmk(8) = 123
        dmk2(8) = 10
        hhai(8) = 2971
        dmk(9) = 142
        dmk2(9) = 9
        hhai(9) = 3593
        dmk(10) = 253
        dmk2(10) = 9
        hhai(10) = 3715
        dmk(11) = 145
        dmk2(11) = 9
        hhai(11) = 3612
        dmk(12) = 241
        dmk2(12) = 9
        hhai(12) = 6180
        dmk(13) = 512
        dmk2(13) = 8
        hhai(13) = 1680
        dmk(14) = 135
        dmk2(14) = 8
        hhai(14) = 7363
        dmk(15) = 154
        dmk2(15) = 8
        hhai(15) = 1803
        dmk(16) = 524
        dmk2(16) = 8
        hhai(16) = 5033
        dmk(17) = 132
        dmk2(17) = 7
        hhai(17) = 6094
        dmk(18) = 415
        dmk2(18) = 7
        hhai(18) = 3638
        dmk(19) = 542
        dmk2(19) = 7
        hhai(19) = 2791
        dmk(20) = 153
        dmk2(20) = 6
        hhai(20) = 4815
        dmk(21) = 256
        dmk2(21) = 6
        hhai(21) = 7351
        dmk(22) = 143
        dmk2(22) = 5
        hhai(22) = 4594
        dmk(23) = 513
        dmk2(23) = 5
        hhai(23) = 4076
        dmk(24) = 235
        dmk2(24) = 5
        hhai(24) = 6408
        dmk(25) = 214
        dmk2(25) = 5
        hhai(25) = 1874
        dmk(26) = 245
        dmk2(26) = 5
        hhai(26) = 5302
        dmk(27) = 541
        dmk2(27) = 5
        hhai(27) = 5900
        dmk(28) = 425
        dmk2(28) = 5
        hhai(28) = 3604
        ' Rows with equal dmk2 are not sorted by code or by hhai; here 615 follows 425 and
        ' precedes 254, all at 5 or below.
        dmk(29) = 615
        dmk2(29) = 5
        hhai(29) = 10508
        dmk(30) = 254
        dmk2(30) = 4
        hhai(30) = 2437
        dmk(31) = 421
        dmk2(31) = 4
        hhai(31) = 17455
        dmk(32) = 412
        dmk2(32) = 4
        hhai(32) = 6602
        dmk(33) = 543
        dmk2(33) = 4
        hhai(33) = 14580
        dmk(34) = 451
        dmk2(34) = 4
        hhai(34) = 3737
        dmk(35) = 134
        dmk2(35) = 3
        hhai(35) = 3093
        dmk(36) = 516
        dmk2(36) = 3
        hhai(36) = 2703
        dmk(37) = 351
        dmk2(37) = 3
        hhai(37) = 7803
        dmk(38) = 426
        dmk2(38) = 3
        hhai(38) = 17853
        dmk(39) = 352
        dmk2(39) = 3
        hhai(39) = 6910
        dmk(40) = 456
        dmk2(40) = 3
        hhai(40) = 10050
        ' Rebuilds sdmk from the codes just written, replacing any text left by an earlier call.
        For a As Integer = 1 To 40
            sdmk(a) = dmk(a).ToString()
        Next

    End Sub

    ''' <summary>
    ''' Loads the third set: kazz becomes 187, and dmk2 falls from 14 at index 1 to 1 at rows 37 to
    ''' 40. This is the only set whose dmk2 reaches 1.
    ''' </summary>
    Sub r5216()
        kazz = 187
        ' Here the six aa values add up to 100 (36+18+8+6+27+5).
        aa(1) = 36
        aa(2) = 18
        aa(3) = 8
        aa(4) = 6
        aa(5) = 27
        aa(6) = 5
        dmk(1) = 152
        dmk2(1) = 8 + 2 + 4
        ' 8+2+4 stores 14 and 520+900+500 stores 1920.
        hhai(1) = 520 + 900 + 500
        dmk(2) = 126
        dmk2(2) = 11
        hhai(2) = 2671
        dmk(3) = 125
        dmk2(3) = 3 + 4 + 2
        hhai(3) = 1236
        dmk(4) = 215
        dmk2(4) = 8
        ' Only hhai is split into parts on this row: 300+423+408 stores 1131, while dmk2 is a
        ' plain 8.
        hhai(4) = 300 + 423 + 408
        dmk(5) = 512
        dmk2(5) = 8
        hhai(5) = 2155

        dmk(6) = 526
        dmk2(6) = 8
        hhai(6) = 6647
        dmk(7) = 521
        dmk2(7) = 2 + 3 + 2
        hhai(7) = 3618
        dmk(8) = 123
        dmk2(8) = 6
        hhai(8) = 1063
        dmk(9) = 153
        dmk2(9) = 6
        hhai(9) = 3383
        dmk(10) = 135
        ' Splits can include 1, as in 1+2+2, which stores 5.
        dmk2(10) = 1 + 2 + 2
        hhai(10) = 5310
        dmk(11) = 251
        dmk2(11) = 1 + 2 + 1
        hhai(11) = 2507
        dmk(12) = 156
        dmk2(12) = 4
        hhai(12) = 3755
        dmk(13) = 561
        dmk2(13) = 4
        hhai(13) = 5472
        dmk(14) = 351
        dmk2(14) = 3
        hhai(14) = 7916
        dmk(15) = 214
        dmk2(15) = 3
        hhai(15) = 3436
        dmk(16) = 514
        dmk2(16) = 3
        hhai(16) = 6596
        dmk(17) = 124
        dmk2(17) = 3
        hhai(17) = 1766
        dmk(18) = 524
        dmk2(18) = 3
        hhai(18) = 8096
        dmk(19) = 213
        dmk2(19) = 3
        hhai(19) = 2540
        dmk(20) = 253
        dmk2(20) = 3
        hhai(20) = 2330
        dmk(21) = 145
        dmk2(21) = 2
        hhai(21) = 9615
        dmk(22) = 354
        dmk2(22) = 2
        hhai(22) = 12160
        dmk(23) = 415
        dmk2(23) = 2
        hhai(23) = 27030
        dmk(24) = 421
        dmk2(24) = 2
        hhai(24) = 10525
        dmk(25) = 236
        dmk2(25) = 2
        hhai(25) = 19775
        dmk(26) = 513
        dmk2(26) = 2
        hhai(26) = 6930
        dmk(27) = 146
        dmk2(27) = 2
        hhai(27) = 4355
        dmk(28) = 154
        dmk2(28) = 2
        hhai(28) = 2720
        dmk(29) = 523
        dmk2(29) = 2
        hhai(29) = 4570
        dmk(30) = 261
        dmk2(30) = 2
        hhai(30) = 4430
        dmk(31) = 264
        dmk2(31) = 2
        hhai(31) = 16035
        dmk(32) = 534
        dmk2(32) = 2
        hhai(32) = 12265
        dmk(33) = 542
        dmk2(33) = 2
        hhai(33) = 10530
        dmk(34) = 342
        dmk2(34) = 2
        hhai(34) = 9715
        dmk(35) = 562
        dmk2(35) = 2
        hhai(35) = 14365
        dmk(36) = 651
        dmk2(36) = 2
        hhai(36) = 7545
        dmk(37) = 165
        dmk2(37) = 1
        hhai(37) = 2740
        dmk(38) = 356
        dmk2(38) = 1
        hhai(38) = 3530
        dmk(39) = 361
        dmk2(39) = 1
        hhai(39) = 26850
        dmk(40) = 413
        dmk2(40) = 1
        hhai(40) = 37590
        ' Same rebuild as in the other sets, giving 40 strings that line up index by index with
        ' dmk.
        For a As Integer = 1 To 40
            sdmk(a) = dmk(a).ToString()
        Next

    End Sub


End Class
