' Partial piece of Form2 with three routines that each load a fixed table into form-level fields:
' the scalar kazz, six aa values, forty rows held in the parallel arrays dmk, dmk2 and hhai, and a
' text copy of dmk in sdmk. The routines take no arguments and return nothing, so their only
' effect is on these shared fields. Every routine writes exactly the same indexes, 1 to 6 for aa
' and 1 to 40 for the row arrays, so whichever ran last fully decides the contents and no row from
' an earlier call survives. Index 0 of each array is never written here, so code reading these
' arrays should start at 1.
Partial Public Class Form2
    Inherits Form

    ''' <summary>
    ''' Loads the first table; the other two routines follow the same layout and differ only in
    ''' their numbers.
    ''' </summary>
    Sub r4561()
        kazz = 587
        ' The six aa values add up to 100 (28+9+6+34+16+7), and the same total holds in both other
        ' routines, which is worth keeping if any entry is edited.
        aa(1) = 28
        aa(2) = 9
        aa(3) = 6
        aa(4) = 34
        aa(5) = 16
        aa(6) = 7
        ' Each row is three assignments sharing one index: dmk, dmk2 and hhai at the same position
        ' describe one entry, so adding, removing or reordering a row means touching all three
        ' arrays together.
        dmk(1) = 154
        ' Rows are ordered by dmk2 from high to low: here it falls from 21 at row 1 to 5 at row
        ' 40, and ties keep their listed order; hhai follows no such order.
        dmk2(1) = 21
        hhai(1) = 3503
        dmk(2) = 415
        dmk2(2) = 21
        hhai(2) = 2652
        dmk(3) = 465
        dmk2(3) = 19
        hhai(3) = 3311
        dmk(4) = 451
        dmk2(4) = 18
        hhai(4) = 1969
        dmk(5) = 456
        dmk2(5) = 17
        hhai(5) = 2005
        dmk(6) = 145
        dmk2(6) = 17
        hhai(6) = 1492
        dmk(7) = 416
        dmk2(7) = 15
        hhai(7) = 2250
        dmk(8) = 452
        dmk2(8) = 14
        hhai(8) = 3854
        dmk(9) = 541
        dmk2(9) = 13
        hhai(9) = 7114
        dmk(10) = 146
        dmk2(10) = 12
        hhai(10) = 2549
        dmk(11) = 546
        dmk2(11) = 12
        hhai(11) = 3725
        dmk(12) = 126
        dmk2(12) = 11
        hhai(12) = 10188
        dmk(13) = 463
        dmk2(13) = 11
        hhai(13) = 10610
        dmk(14) = 142
        dmk2(14) = 11
        hhai(14) = 3240
        dmk(15) = 152
        dmk2(15) = 11
        hhai(15) = 5229
        dmk(16) = 143
        dmk2(16) = 11
        hhai(16) = 6127
        dmk(17) = 453
        dmk2(17) = 9
        hhai(17) = 3283
        dmk(18) = 125
        dmk2(18) = 9
        hhai(18) = 7857
        dmk(19) = 124
        dmk2(19) = 9
        hhai(19) = 4892
        dmk(20) = 425
        dmk2(20) = 9
        hhai(20) = 2813
        dmk(21) = 516
        dmk2(21) = 9
        hhai(21) = 3577
        dmk(22) = 123
        dmk2(22) = 9
        hhai(22) = 6161
        dmk(23) = 412
        dmk2(23) = 9
        hhai(23) = 5072
        dmk(24) = 214
        dmk2(24) = 8
        hhai(24) = 3618
        dmk(25) = 514
        dmk2(25) = 8
        hhai(25) = 4301
        dmk(26) = 426
        dmk2(26) = 8
        hhai(26) = 12543
        dmk(27) = 436
        dmk2(27) = 8
        hhai(27) = 13420
        dmk(28) = 543
        dmk2(28) = 8
        hhai(28) = 7926
        dmk(29) = 421
        dmk2(29) = 8
        hhai(29) = 13200
        dmk(30) = 564
        dmk2(30) = 8
        hhai(30) = 7482
        dmk(31) = 216
        dmk2(31) = 7
        hhai(31) = 9732
        dmk(32) = 241
        dmk2(32) = 7
        hhai(32) = 6135
        dmk(33) = 164
        dmk2(33) = 7
        hhai(33) = 8390
        dmk(34) = 413
        dmk2(34) = 7
        hhai(34) = 5291
        dmk(35) = 461
        dmk2(35) = 7
        hhai(35) = 2577
        dmk(36) = 462
        dmk2(36) = 7
        hhai(36) = 11454
        dmk(37) = 156
        dmk2(37) = 7
        hhai(37) = 5884
        dmk(38) = 431
        dmk2(38) = 6
        hhai(38) = 6051
        dmk(39) = 132
        dmk2(39) = 6
        hhai(39) = 7373
        ' The last row has the smallest dmk2 (5) but the largest hhai in this set, which shows
        ' that hhai is not tied to the row order.
        dmk(40) = 531
        dmk2(40) = 5
        hhai(40) = 26590

        ' The conversion runs only after all forty dmk values are set, so sdmk always matches the
        ' numbers just loaded and not those left by an earlier routine.
        For i = 1 To 40
            ' Copies each number as text at the same index, for example dmk(1)=154 gives
            ' sdmk(1)="154"; the bound of 40 must be changed if the number of rows ever changes.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub




    ''' <summary>
    ''' Second table in the same layout, with its own kazz, aa and forty rows.
    ''' </summary>
    Sub r4562()
        ' The new kazz value replaces any value set earlier by another routine.
        kazz = 563
        aa(1) = 20
        aa(2) = 17
        aa(3) = 7
        aa(4) = 33
        aa(5) = 14
        aa(6) = 9
        ' The first row's dmk2 of 27 is well above the second row's 17, so the falling order here
        ' begins with a large step.
        dmk(1) = 456
        dmk2(1) = 27
        hhai(1) = 1467
        dmk(2) = 452
        dmk2(2) = 17
        hhai(2) = 4504
        dmk(3) = 465
        dmk2(3) = 17
        hhai(3) = 4123
        dmk(4) = 425
        dmk2(4) = 15
        hhai(4) = 3782
        dmk(5) = 245
        dmk2(5) = 14
        hhai(5) = 2812
        dmk(6) = 142
        dmk2(6) = 12
        hhai(6) = 3850
        dmk(7) = 453
        dmk2(7) = 11
        hhai(7) = 7840
        dmk(8) = 123
        dmk2(8) = 11
        hhai(8) = 2863
        dmk(9) = 416
        dmk2(9) = 11
        hhai(9) = 5104
        dmk(10) = 125
        dmk2(10) = 10
        hhai(10) = 8047
        dmk(11) = 426
        dmk2(11) = 10
        hhai(11) = 6329
        dmk(12) = 145
        dmk2(12) = 10
        hhai(12) = 3060
        dmk(13) = 415
        dmk2(13) = 9
        hhai(13) = 3284
        dmk(14) = 461
        dmk2(14) = 9
        hhai(14) = 5036
        dmk(15) = 451
        dmk2(15) = 9
        hhai(15) = 2068
        dmk(16) = 214
        dmk2(16) = 8
        hhai(16) = 5091
        dmk(17) = 421
        dmk2(17) = 8
        hhai(17) = 3736
        dmk(18) = 435
        dmk2(18) = 7
        hhai(18) = 4281
        dmk(19) = 412
        dmk2(19) = 7
        hhai(19) = 4535
        dmk(20) = 146
        dmk2(20) = 7
        hhai(20) = 5275
        dmk(21) = 124
        dmk2(21) = 7
        hhai(21) = 6001
        dmk(22) = 241
        dmk2(22) = 7
        hhai(22) = 5440
        dmk(23) = 132
        dmk2(23) = 7
        hhai(23) = 6177
        dmk(24) = 246
        dmk2(24) = 7
        hhai(24) = 4625
        dmk(25) = 526
        dmk2(25) = 7
        hhai(25) = 9954
        dmk(26) = 542
        dmk2(26) = 7
        hhai(26) = 2765
        dmk(27) = 546
        dmk2(27) = 7
        hhai(27) = 2171
        dmk(28) = 645
        dmk2(28) = 7
        hhai(28) = 7950
        dmk(29) = 524
        dmk2(29) = 6
        hhai(29) = 9495
        dmk(30) = 234
        dmk2(30) = 6
        hhai(30) = 9463
        dmk(31) = 235
        dmk2(31) = 6
        hhai(31) = 18055
        dmk(32) = 136
        dmk2(32) = 6
        hhai(32) = 12288
        dmk(33) = 562
        dmk2(33) = 6
        hhai(33) = 7711
        dmk(34) = 564
        dmk2(34) = 6
        hhai(34) = 8580
        dmk(35) = 512
        dmk2(35) = 6
        hhai(35) = 13491
        dmk(36) = 143
        dmk2(36) = 5
        hhai(36) = 8856
        dmk(37) = 462
        dmk2(37) = 5
        hhai(37) = 2802
        dmk(38) = 463
        dmk2(38) = 5
        hhai(38) = 11790
        dmk(39) = 154
        dmk2(39) = 5
        hhai(39) = 10838
        dmk(40) = 164
        dmk2(40) = 5
        ' The last row again has dmk2 equal to 5, the smallest value in this set.
        hhai(40) = 11460

        ' This is the same conversion as in the first routine; sdmk(40) becomes "164" here.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Third table in the same layout; only this set's last row drops to a dmk2 of 4.
    ''' </summary>
    Sub r4563()
        kazz = 470
        aa(1) = 15
        aa(2) = 10
        aa(3) = 16
        aa(4) = 36
        aa(5) = 16
        aa(6) = 7
        ' In all three tables, every dmk entry is a three-digit value whose digits are distinct
        ' and lie between 1 and 6, such as 456 here.
        dmk(1) = 456
        dmk2(1) = 16
        hhai(1) = 2026
        dmk(2) = 435
        dmk2(2) = 15
        hhai(2) = 2804
        dmk(3) = 451
        dmk2(3) = 14
        hhai(3) = 2322
        dmk(4) = 546
        dmk2(4) = 12
        hhai(4) = 3351
        dmk(5) = 423
        dmk2(5) = 11
        ' This row's hhai (13259) is much larger than its neighbours, which again shows that hhai
        ' does not follow the dmk2 order.
        hhai(5) = 13259
        dmk(6) = 452
        dmk2(6) = 11
        hhai(6) = 2695
        dmk(7) = 415
        dmk2(7) = 10
        hhai(7) = 2420
        dmk(8) = 436
        dmk2(8) = 10
        hhai(8) = 4042
        dmk(9) = 345
        dmk2(9) = 10
        hhai(9) = 3041
        dmk(10) = 425
        dmk2(10) = 8
        hhai(10) = 2817
        dmk(11) = 431
        dmk2(11) = 8
        hhai(11) = 5930
        dmk(12) = 214
        dmk2(12) = 8
        hhai(12) = 5302
        dmk(13) = 461
        dmk2(13) = 8
        hhai(13) = 5488
        dmk(14) = 465
        dmk2(14) = 8
        hhai(14) = 4901
        dmk(15) = 365
        dmk2(15) = 8
        hhai(15) = 20930
        dmk(16) = 356
        dmk2(16) = 7
        hhai(16) = 6380
        dmk(17) = 146
        dmk2(17) = 7
        hhai(17) = 6642
        dmk(18) = 413
        dmk2(18) = 7
        hhai(18) = 6064
        dmk(19) = 564
        dmk2(19) = 7
        hhai(19) = 4918
        dmk(20) = 354
        dmk2(20) = 6
        hhai(20) = 6265
        dmk(21) = 453
        dmk2(21) = 6
        hhai(21) = 2353
        dmk(22) = 126
        dmk2(22) = 6
        hhai(22) = 17650
        dmk(23) = 142
        dmk2(23) = 6
        hhai(23) = 7545
        dmk(24) = 462
        dmk2(24) = 6
        hhai(24) = 6656
        dmk(25) = 145
        dmk2(25) = 6
        hhai(25) = 3216
        dmk(26) = 346
        dmk2(26) = 6
        hhai(26) = 6010
        dmk(27) = 416
        dmk2(27) = 6
        hhai(27) = 4851
        dmk(28) = 432
        dmk2(28) = 5
        hhai(28) = 6086
        dmk(29) = 421
        dmk2(29) = 5
        hhai(29) = 14204
        dmk(30) = 314
        dmk2(30) = 5
        hhai(30) = 5566
        dmk(31) = 463
        dmk2(31) = 5
        hhai(31) = 3312
        dmk(32) = 213
        dmk2(32) = 5
        hhai(32) = 12546
        dmk(33) = 534
        dmk2(33) = 5
        hhai(33) = 2366
        dmk(34) = 536
        dmk2(34) = 5
        hhai(34) = 4776
        dmk(35) = 426
        dmk2(35) = 5
        hhai(35) = 7428
        dmk(36) = 561
        dmk2(36) = 5
        hhai(36) = 3716
        dmk(37) = 152
        dmk2(37) = 5
        hhai(37) = 12470
        dmk(38) = 643
        dmk2(38) = 5
        hhai(38) = 4068
        dmk(39) = 645
        dmk2(39) = 5
        hhai(39) = 6232
        dmk(40) = 132
        ' Row 40 is the only row in all three tables with dmk2 below 5.
        dmk2(40) = 4
        hhai(40) = 14085

        ' Runs after all forty rows are set, so sdmk(40) ends up as "132" for this table.
        For i = 1 To 40
            ' Writes only indexes 1 to 40, matching the rows set above, so no text entry is left
            ' from a previous table.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

End Class
