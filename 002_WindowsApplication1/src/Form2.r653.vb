' Loads one of three fixed data sets into the form's shared arrays. Each public routine sets kazz
' and six aa counts, then forty parallel entries of dmk, dmk2 and hhai, and finally copies dmk
' into the string array sdmk. The routines take no input and return nothing; they only overwrite
' the same slots, so whichever ran last decides what the rest of the form reads. Nothing is
' cleared first, but every routine writes indices 1 to 40 of the parallel arrays and 1 to 6 of aa,
' so no value from an earlier set survives in those ranges. Index 0 of these arrays is never
' written here.
Imports VB = Microsoft.VisualBasic
Imports System.Math
Imports System.Diagnostics.Debug



Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the first data set. Here kazz is 165, while the other two routines set 49. Its dmk2
    ''' values start highest, at 10, and fall to 2, with no zero entries.
    ''' </summary>
    Public Sub r6531()

        kazz = 165
        aa(1) = 28 'phong thuong
        aa(2) = 6 'phong vip don
        aa(3) = 25 'phong an
        aa(4) = 3 'phong vip giuc
        aa(5) = 14 'phong vip bang
        aa(6) = 23 'phong ban in

        ' Entry i of dmk, dmk2 and hhai belong together and are written as a three-line group, so
        ' adding or moving an entry means changing all three arrays at the same index.
        dmk(1) = 365 '30/4
        dmk2(1) = 10 'truong
        hhai(1) = 3489
        dmk(2) = 653
        dmk2(2) = 8
        hhai(2) = 4060
        ' In every routine dmk2 never rises as the index grows; here it runs 10, 8, then runs of
        ' 5, 4, 3 and 2. A new entry keeps that order only if it goes after the last entry whose
        ' dmk2 is equal or larger.
        dmk(3) = 156
        dmk2(3) = 5
        hhai(3) = 2442
        dmk(4) = 135
        dmk2(4) = 5
        hhai(4) = 4842
        dmk(5) = 643
        dmk2(5) = 5
        hhai(5) = 5788
        dmk(6) = 153
        dmk2(6) = 5
        hhai(6) = 3850
        dmk(7) = 634
        dmk2(7) = 4
        hhai(7) = 4465
        dmk(8) = 315
        dmk2(8) = 4
        hhai(8) = 5100
        dmk(9) = 136
        dmk2(9) = 4
        hhai(9) = 2332
        dmk(10) = 215
        dmk2(10) = 3
        hhai(10) = 3656
        dmk(11) = 125
        dmk2(11) = 3
        hhai(11) = 2036
        dmk(12) = 345
        dmk2(12) = 3
        hhai(12) = 36256
        dmk(13) = 362
        dmk2(13) = 3
        hhai(13) = 5370
        dmk(14) = 364
        dmk2(14) = 3
        hhai(14) = 10000
        dmk(15) = 126
        dmk2(15) = 3
        hhai(15) = 5156
        dmk(16) = 513
        dmk2(16) = 3
        hhai(16) = 5200
        dmk(17) = 516
        dmk2(17) = 3
        hhai(17) = 3390
        dmk(18) = 541
        dmk2(18) = 3
        hhai(18) = 42106
        dmk(19) = 561
        dmk2(19) = 3
        hhai(19) = 4693
        dmk(20) = 563
        dmk2(20) = 3
        hhai(20) = 3530
        dmk(21) = 613
        dmk2(21) = 3
        hhai(21) = 2120
        dmk(22) = 123
        dmk2(22) = 3
        hhai(22) = 2573
        dmk(23) = 635
        dmk2(23) = 3
        hhai(23) = 5386
        dmk(24) = 163
        dmk2(24) = 3
        hhai(24) = 2883
        dmk(25) = 165
        dmk2(25) = 3
        hhai(25) = 7760
        dmk(26) = 654
        dmk2(26) = 3
        hhai(26) = 13580
        dmk(27) = 124
        dmk2(27) = 2
        hhai(27) = 3560
        dmk(28) = 154
        dmk2(28) = 2
        hhai(28) = 4895
        dmk(29) = 435
        dmk2(29) = 2
        hhai(29) = 7810
        dmk(30) = 256
        dmk2(30) = 2
        hhai(30) = 4925
        dmk(31) = 143
        dmk2(31) = 2
        hhai(31) = 5040
        dmk(32) = 316
        dmk2(32) = 2
        hhai(32) = 5365
        dmk(33) = 546
        dmk2(33) = 2
        hhai(33) = 5715
        dmk(34) = 325
        dmk2(34) = 2
        hhai(34) = 22645
        dmk(35) = 326
        dmk2(35) = 2
        hhai(35) = 15445
        dmk(36) = 564
        dmk2(36) = 2
        hhai(36) = 1815
        dmk(37) = 341
        dmk2(37) = 2
        hhai(37) = 23525
        dmk(38) = 631
        dmk2(38) = 2
        hhai(38) = 3555
        dmk(39) = 162
        dmk2(39) = 2
        hhai(39) = 4415
        dmk(40) = 351
        dmk2(40) = 2
        hhai(40) = 4245


        ' Turns each number into its decimal text, e.g. dmk(1) = 365 gives sdmk(1) = "365". This
        ' loop must come after the assignments above, or sdmk would keep whatever dmk held before.
        For Cai = 1 To 40
            sdmk(Cai) = dmk(Cai).ToString
        Next

    End Sub
    ''' <summary>
    ''' Fills the second data set with kazz 49 and different aa counts. Its dmk2 runs from 3 down to
    ''' 0, and its six zero entries, 35 to 40, all share hhai 5555.
    ''' </summary>
    Public Sub r6532()

        kazz = 49
        aa(1) = 27 'phong thuong
        aa(2) = 8 'phong vip don
        aa(3) = 16 'phong an
        aa(4) = 8 'phong vip giuc
        aa(5) = 12 'phong vip bang
        aa(6) = 29 'phong ban in


        dmk(1) = 126 '30/4
        dmk2(1) = 3 'truong
        hhai(1) = 3266
        dmk(2) = 365
        dmk2(2) = 3
        hhai(2) = 1586
        dmk(3) = 621
        dmk2(3) = 3
        hhai(3) = 7443
        dmk(4) = 635
        dmk2(4) = 3
        hhai(4) = 8973
        dmk(5) = 652
        dmk2(5) = 3
        hhai(5) = 3626
        dmk(6) = 521
        dmk2(6) = 2
        hhai(6) = 5620
        dmk(7) = 152
        dmk2(7) = 2
        hhai(7) = 2960
        dmk(8) = 623
        dmk2(8) = 2
        hhai(8) = 5945
        dmk(9) = 356
        dmk2(9) = 2
        hhai(9) = 5695
        dmk(10) = 135
        dmk2(10) = 2
        hhai(10) = 4895
        dmk(11) = 236
        dmk2(11) = 1
        hhai(11) = 9340
        dmk(12) = 253
        dmk2(12) = 1
        hhai(12) = 5630
        dmk(13) = 265
        dmk2(13) = 1
        hhai(13) = 1580
        dmk(14) = 326
        dmk2(14) = 1
        hhai(14) = 2210
        dmk(15) = 346
        dmk2(15) = 1
        hhai(15) = 4850
        dmk(16) = 352
        dmk2(16) = 1
        hhai(16) = 7540
        dmk(17) = 136
        dmk2(17) = 1
        hhai(17) = 2800
        dmk(18) = 146
        dmk2(18) = 1
        hhai(18) = 1330
        dmk(19) = 425
        dmk2(19) = 1
        hhai(19) = 23810
        dmk(20) = 435
        dmk2(20) = 1
        hhai(20) = 5110
        dmk(21) = 453
        dmk2(21) = 1
        hhai(21) = 12270
        dmk(22) = 461
        dmk2(22) = 1
        hhai(22) = 21340
        dmk(23) = 132
        dmk2(23) = 1
        hhai(23) = 9270
        dmk(24) = 526
        dmk2(24) = 1
        hhai(24) = 2750
        dmk(25) = 561
        dmk2(25) = 1
        hhai(25) = 5920
        dmk(26) = 562
        dmk2(26) = 1
        hhai(26) = 1710
        dmk(27) = 563
        dmk2(27) = 1
        hhai(27) = 1300
        dmk(28) = 153
        dmk2(28) = 1
        hhai(28) = 2970
        dmk(29) = 156
        dmk2(29) = 1
        hhai(29) = 3040
        dmk(30) = 625
        dmk2(30) = 1
        hhai(30) = 3060
        dmk(31) = 631
        dmk2(31) = 1
        hhai(31) = 5900
        dmk(32) = 163
        dmk2(32) = 1
        hhai(32) = 16460
        dmk(33) = 235
        dmk2(33) = 1
        hhai(33) = 5320
        dmk(34) = 653
        dmk2(34) = 1
        hhai(34) = 5070
        ' From here to index 40, dmk2 is 0 and hhai is 5555 for every entry, unlike the varied
        ' hhai values above.
        dmk(35) = 254
        dmk2(35) = 0
        hhai(35) = 5555
        dmk(36) = 256
        dmk2(36) = 0
        hhai(36) = 5555
        dmk(37) = 261
        dmk2(37) = 0
        hhai(37) = 5555
        dmk(38) = 263
        dmk2(38) = 0
        hhai(38) = 5555
        dmk(39) = 264
        dmk2(39) = 0
        hhai(39) = 5555
        dmk(40) = 134
        dmk2(40) = 0
        hhai(40) = 5555
        ' This is the same conversion as in r6531: sdmk(i) becomes the text of dmk(i), so dmk(1) =
        ' 126 gives "126". It runs only after all forty entries are set.
        For Cai = 1 To 40
            sdmk(Cai) = dmk(Cai).ToString
        Next

    End Sub


    ''' <summary>
    ''' Fills the third data set, also with kazz 49, but with its own aa counts and entries. Its
    ''' dmk2 falls from 4 to 0, and its five zero entries, 36 to 40, again all carry hhai 5555.
    ''' </summary>
    Public Sub r6534()

        kazz = 49
        aa(1) = 16 'phong thuong
        aa(2) = 4 'phong vip don
        aa(3) = 31 'phong an
        aa(4) = 12 'phong vip giuc
        aa(5) = 14 'phong vip bang
        aa(6) = 22 'phong ban in

        dmk(1) = 156 '30/4
        dmk2(1) = 4 'truong
        hhai(1) = 4937
        dmk(2) = 364
        dmk2(2) = 3
        hhai(2) = 6786
        dmk(3) = 345
        dmk2(3) = 2
        hhai(3) = 5625
        dmk(4) = 362
        dmk2(4) = 2
        hhai(4) = 12455
        dmk(5) = 136
        dmk2(5) = 2
        hhai(5) = 5500
        dmk(6) = 365
        dmk2(6) = 2
        hhai(6) = 6255
        dmk(7) = 436
        dmk2(7) = 2
        hhai(7) = 5100
        dmk(8) = 563
        dmk2(8) = 2
        hhai(8) = 2660
        dmk(9) = 632
        dmk2(9) = 2
        hhai(9) = 2585
        dmk(10) = 634
        dmk2(10) = 2
        hhai(10) = 2615
        dmk(11) = 653
        dmk2(11) = 2
        hhai(11) = 4555
        dmk(12) = 354
        dmk2(12) = 1
        hhai(12) = 14000
        dmk(13) = 356
        dmk2(13) = 1
        hhai(13) = 18820
        dmk(14) = 134
        dmk2(14) = 1
        hhai(14) = 3940
        dmk(15) = 215
        dmk2(15) = 1
        hhai(15) = 15240
        dmk(16) = 254
        dmk2(16) = 1
        hhai(16) = 4890
        dmk(17) = 412
        dmk2(17) = 1
        hhai(17) = 3900
        dmk(18) = 421
        dmk2(18) = 1
        hhai(18) = 36280
        dmk(19) = 425
        dmk2(19) = 1
        hhai(19) = 31000
        dmk(20) = 314
        dmk2(20) = 1
        hhai(20) = 4040
        dmk(21) = 462
        dmk2(21) = 1
        hhai(21) = 46470
        dmk(22) = 526
        dmk2(22) = 1
        hhai(22) = 1440
        dmk(23) = 532
        dmk2(23) = 1
        hhai(23) = 16030
        dmk(24) = 542
        dmk2(24) = 1
        hhai(24) = 3870
        dmk(25) = 561
        dmk2(25) = 1
        hhai(25) = 4360
        dmk(26) = 562
        dmk2(26) = 1
        hhai(26) = 2370
        dmk(27) = 324
        dmk2(27) = 1
        hhai(27) = 20800
        dmk(28) = 613
        dmk2(28) = 1
        hhai(28) = 17030
        dmk(29) = 614
        dmk2(29) = 1
        hhai(29) = 1660
        dmk(30) = 631
        dmk2(30) = 1
        hhai(30) = 8550
        dmk(31) = 325
        dmk2(31) = 1
        hhai(31) = 2600
        dmk(32) = 341
        dmk2(32) = 1
        hhai(32) = 3310
        dmk(33) = 645
        dmk2(33) = 1
        hhai(33) = 6760
        dmk(34) = 146
        dmk2(34) = 1
        hhai(34) = 2190
        dmk(35) = 654
        dmk2(35) = 1
        hhai(35) = 10590
        ' The dmk2 = 0 block starts one index later than in r6532, because this set has one more
        ' entry with dmk2 of 1.
        dmk(36) = 256
        dmk2(36) = 0
        hhai(36) = 5555
        dmk(37) = 261
        dmk2(37) = 0
        hhai(37) = 5555
        dmk(38) = 263
        dmk2(38) = 0
        hhai(38) = 5555
        dmk(39) = 264
        dmk2(39) = 0
        hhai(39) = 5555
        dmk(40) = 265
        dmk2(40) = 0
        hhai(40) = 5555

        ' This runs after all forty dmk values are set, so sdmk(40) becomes "265" rather than a
        ' value left from an earlier routine.
        For Cai = 1 To 40
            sdmk(Cai) = dmk(Cai).ToString
        Next

    End Sub

End Class
