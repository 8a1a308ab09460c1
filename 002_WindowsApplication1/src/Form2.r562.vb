' Loads one of three fixed data sets into fields shared across the partial Form2 class, one set
' per method. Each method sets kazz and aa at indices 1 to 6. It then sets 40 index-aligned
' entries of dmk, dmk2 and hhai at indices 1 to 40, and rebuilds sdmk as the text form of each dmk
' entry. The methods write the same fields and never clear them first, so the state after a call
' is whatever the most recently called method wrote. Index 0 of every array is left untouched.
' None of the methods reads a field before writing it, so they can be called in any order.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the first data set. Its rows are listed in non-increasing order of dmk2, from 7 down
    ''' to 1, so that order is kept when rows are edited or inserted.
    ''' </summary>
    Sub r5621()
        kazz = 134
        ' Every data set writes exactly these six aa slots, 1 through 6, with values that differ
        ' per set. For example, aa(1) is 28 here, 16 in the second set and 17 in the third.
        aa(1) = 28 : aa(2) = 19 : aa(3) = 3 : aa(4) = 8 : aa(5) = 32 : aa(6) = 10
        ' Row k is the triple dmk(k), dmk2(k), hhai(k), and the three arrays must stay
        ' index-aligned. Each row is therefore edited as a whole on one line, for example row 1
        ' pairs 125 with 7 and 4585.
        dmk(1) = 125 : dmk2(1) = 7 : hhai(1) = 4585
        dmk(2) = 152 : dmk2(2) = 6 : hhai(2) = 2535
        dmk(3) = 512 : dmk2(3) = 6 : hhai(3) = 4845
        dmk(4) = 516 : dmk2(4) = 6 : hhai(4) = 2505
        dmk(5) = 521 : dmk2(5) = 6 : hhai(5) = 3450
        dmk(6) = 156 : dmk2(6) = 5 : hhai(6) = 4548
        dmk(7) = 526 : dmk2(7) = 5 : hhai(7) = 4650
        dmk(8) = 165 : dmk2(8) = 4 : hhai(8) = 4340
        dmk(9) = 215 : dmk2(9) = 4 : hhai(9) = 1947
        dmk(10) = 126 : dmk2(10) = 4 : hhai(10) = 2142
        dmk(11) = 562 : dmk2(11) = 4 : hhai(11) = 5252
        dmk(12) = 564 : dmk2(12) = 4 : hhai(12) = 6282
        dmk(13) = 523 : dmk2(13) = 3 : hhai(13) = 2196
        dmk(14) = 524 : dmk2(14) = 3 : hhai(14) = 2890
        dmk(15) = 216 : dmk2(15) = 3 : hhai(15) = 5126
        dmk(16) = 254 : dmk2(16) = 3 : hhai(16) = 6256
        dmk(17) = 256 : dmk2(17) = 3 : hhai(17) = 930
        dmk(18) = 621 : dmk2(18) = 3 : hhai(18) = 13843
        dmk(19) = 652 : dmk2(19) = 3 : hhai(19) = 4826
        dmk(20) = 236 : dmk2(20) = 2 : hhai(20) = 3115
        dmk(21) = 253 : dmk2(21) = 2 : hhai(21) = 9425
        dmk(22) = 135 : dmk2(22) = 2 : hhai(22) = 2925
        dmk(23) = 213 : dmk2(23) = 2 : hhai(23) = 11510
        dmk(24) = 356 : dmk2(24) = 2 : hhai(24) = 2615
        dmk(25) = 415 : dmk2(25) = 2 : hhai(25) = 3295
        dmk(26) = 162 : dmk2(26) = 2 : hhai(26) = 4415
        dmk(27) = 164 : dmk2(27) = 2 : hhai(27) = 3135
        dmk(28) = 312 : dmk2(28) = 1 : hhai(28) = 11020
        dmk(29) = 352 : dmk2(29) = 1 : hhai(29) = 33520
        dmk(30) = 214 : dmk2(30) = 1 : hhai(30) = 2020
        dmk(31) = 413 : dmk2(31) = 1 : hhai(31) = 13790
        dmk(32) = 153 : dmk2(32) = 1 : hhai(32) = 7460
        dmk(33) = 416 : dmk2(33) = 1 : hhai(33) = 30670
        dmk(34) = 421 : dmk2(34) = 1 : hhai(34) = 4880
        dmk(35) = 425 : dmk2(35) = 1 : hhai(35) = 21750
        dmk(36) = 426 : dmk2(36) = 1 : hhai(36) = 25690
        dmk(37) = 451 : dmk2(37) = 1 : hhai(37) = 13980
        dmk(38) = 456 : dmk2(38) = 1 : hhai(38) = 19230
        dmk(39) = 462 : dmk2(39) = 1 : hhai(39) = 25540
        dmk(40) = 463 : dmk2(40) = 1 : hhai(40) = 150400
        ' Runs only after all 40 dmk assignments, so sdmk mirrors the final values of this set;
        ' for example dmk(1) = 125 gives sdmk(1) = "125". A row added past index 40 would need
        ' this bound raised and the arrays sized to match.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads the second data set, with a smaller kazz of 49 and dmk2 values falling from 3 down to
    ''' 0.
    ''' </summary>
    Sub r5623()
        kazz = 49
        aa(1) = 16 : aa(2) = 22 : aa(3) = 16 : aa(4) = 4 : aa(5) = 33 : aa(6) = 6
        dmk(1) = 235 : dmk2(1) = 3 : hhai(1) = 11450
        dmk(2) = 526 : dmk2(2) = 3 : hhai(2) = 2763
        dmk(3) = 562 : dmk2(3) = 3 : hhai(3) = 6810
        dmk(4) = 126 : dmk2(4) = 2 : hhai(4) = 1980
        dmk(5) = 541 : dmk2(5) = 2 : hhai(5) = 9130
        dmk(6) = 365 : dmk2(6) = 2 : hhai(6) = 8270
        dmk(7) = 563 : dmk2(7) = 2 : hhai(7) = 3945
        dmk(8) = 215 : dmk2(8) = 1 : hhai(8) = 2340
        dmk(9) = 231 : dmk2(9) = 1 : hhai(9) = 1610
        dmk(10) = 234 : dmk2(10) = 1 : hhai(10) = 3100
        dmk(11) = 125 : dmk2(11) = 1 : hhai(11) = 970
        dmk(12) = 236 : dmk2(12) = 1 : hhai(12) = 3130
        dmk(13) = 251 : dmk2(13) = 1 : hhai(13) = 3170
        dmk(14) = 254 : dmk2(14) = 1 : hhai(14) = 5440
        dmk(15) = 256 : dmk2(15) = 1 : hhai(15) = 2590
        dmk(16) = 263 : dmk2(16) = 1 : hhai(16) = 1310
        dmk(17) = 314 : dmk2(17) = 1 : hhai(17) = 23450
        dmk(18) = 315 : dmk2(18) = 1 : hhai(18) = 2890
        dmk(19) = 316 : dmk2(19) = 1 : hhai(19) = 45590
        dmk(20) = 325 : dmk2(20) = 1 : hhai(20) = 8640
        dmk(21) = 326 : dmk2(21) = 1 : hhai(21) = 16810
        dmk(22) = 362 : dmk2(22) = 1 : hhai(22) = 25420
        dmk(23) = 132 : dmk2(23) = 1 : hhai(23) = 1470
        dmk(24) = 435 : dmk2(24) = 1 : hhai(24) = 3690
        dmk(25) = 452 : dmk2(25) = 1 : hhai(25) = 12170
        dmk(26) = 512 : dmk2(26) = 1 : hhai(26) = 3220
        dmk(27) = 521 : dmk2(27) = 1 : hhai(27) = 1890
        dmk(28) = 523 : dmk2(28) = 1 : hhai(28) = 1830
        dmk(29) = 524 : dmk2(29) = 1 : hhai(29) = 6000
        dmk(30) = 145 : dmk2(30) = 1 : hhai(30) = 14050
        dmk(31) = 146 : dmk2(31) = 1 : hhai(31) = 5020
        dmk(32) = 543 : dmk2(32) = 1 : hhai(32) = 21330
        dmk(33) = 162 : dmk2(33) = 1 : hhai(33) = 15960
        dmk(34) = 165 : dmk2(34) = 1 : hhai(34) = 25810
        dmk(35) = 564 : dmk2(35) = 1 : hhai(35) = 760
        dmk(36) = 613 : dmk2(36) = 1 : hhai(36) = 40280
        dmk(37) = 631 : dmk2(37) = 1 : hhai(37) = 112350
        dmk(38) = 653 : dmk2(38) = 1 : hhai(38) = 1930
        ' These last two rows have dmk2 of 0 and share hhai 5555, the only zero dmk2 entries among
        ' the three sets. They are still written so that all 40 slots are filled and no row from
        ' an earlier call survives in slots 39 and 40.
        dmk(39) = 264 : dmk2(39) = 0 : hhai(39) = 5555
        dmk(40) = 265 : dmk2(40) = 0 : hhai(40) = 5555
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads the third data set, whose dmk2 values run from 15 down to 6, so unlike the other two
    ''' sets it has no rows with dmk2 of 1 or 0.
    ''' </summary>
    Sub r5624()
        ' Each method sets kazz to its own constant, here 566 against 134 and 49, so kazz alone
        ' tells which set was loaded last.
        kazz = 566
        aa(1) = 17 : aa(2) = 22 : aa(3) = 8 : aa(4) = 14 : aa(5) = 27 : aa(6) = 13
        dmk(1) = 256 : dmk2(1) = 15 : hhai(1) = 2995
        dmk(2) = 561 : dmk2(2) = 15 : hhai(2) = 3878
        dmk(3) = 562 : dmk2(3) = 15 : hhai(3) = 3506
        dmk(4) = 125 : dmk2(4) = 13 : hhai(4) = 3768
        dmk(5) = 526 : dmk2(5) = 13 : hhai(5) = 1202
        dmk(6) = 523 : dmk2(6) = 12 : hhai(6) = 4639
        dmk(7) = 452 : dmk2(7) = 12 : hhai(7) = 10564
        dmk(8) = 524 : dmk2(8) = 11 : hhai(8) = 2359
        dmk(9) = 265 : dmk2(9) = 11 : hhai(9) = 2565
        dmk(10) = 254 : dmk2(10) = 11 : hhai(10) = 3846
        dmk(11) = 245 : dmk2(11) = 11 : hhai(11) = 4555
        dmk(12) = 456 : dmk2(12) = 10 : hhai(12) = 5476
        dmk(13) = 542 : dmk2(13) = 10 : hhai(13) = 4596
        dmk(14) = 564 : dmk2(14) = 10 : hhai(14) = 7494
        dmk(15) = 546 : dmk2(15) = 9 : hhai(15) = 3806
        dmk(16) = 651 : dmk2(16) = 9 : hhai(16) = 7218
        dmk(17) = 654 : dmk2(17) = 9 : hhai(17) = 5672
        dmk(18) = 162 : dmk2(18) = 8 : hhai(18) = 9408
        dmk(19) = 216 : dmk2(19) = 8 : hhai(19) = 6191
        dmk(20) = 563 : dmk2(20) = 8 : hhai(20) = 4478
        dmk(21) = 425 : dmk2(21) = 8 : hhai(21) = 5657
        dmk(22) = 152 : dmk2(22) = 8 : hhai(22) = 3550
        dmk(23) = 154 : dmk2(23) = 8 : hhai(23) = 3846
        dmk(24) = 465 : dmk2(24) = 7 : hhai(24) = 4345
        dmk(25) = 512 : dmk2(25) = 7 : hhai(25) = 5250
        dmk(26) = 521 : dmk2(26) = 7 : hhai(26) = 3888
        dmk(27) = 142 : dmk2(27) = 7 : hhai(27) = 5352
        dmk(28) = 246 : dmk2(28) = 7 : hhai(28) = 7507
        dmk(29) = 625 : dmk2(29) = 7 : hhai(29) = 4550
        dmk(30) = 215 : dmk2(30) = 7 : hhai(30) = 4094
        dmk(31) = 156 : dmk2(31) = 7 : hhai(31) = 6612
        dmk(32) = 516 : dmk2(32) = 6 : hhai(32) = 3920
        dmk(33) = 251 : dmk2(33) = 6 : hhai(33) = 7238
        dmk(34) = 241 : dmk2(34) = 6 : hhai(34) = 13730
        dmk(35) = 165 : dmk2(35) = 6 : hhai(35) = 5000
        dmk(36) = 615 : dmk2(36) = 6 : hhai(36) = 11050
        dmk(37) = 462 : dmk2(37) = 6 : hhai(37) = 9300
        dmk(38) = 264 : dmk2(38) = 6 : hhai(38) = 7823
        dmk(39) = 652 : dmk2(39) = 6 : hhai(39) = 7401
        dmk(40) = 236 : dmk2(40) = 6 : hhai(40) = 10546
        ' Same conversion as in the other two methods. Without it, sdmk would keep the strings of
        ' the previously loaded set while dmk holds this one.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub
End Class
