' Three parameterless subroutines each load one fixed data set into state shared with the rest of
' the form. That state is a count in kazz, six values in aa(1..6), and forty parallel entries in
' dmk, dmk2 and hhai, after which dmk is copied as text into sdmk. All three sets have the same
' shape, so any call overwrites indices 1 to 40 (and 1 to 6 of aa) of the same arrays and leaves
' index 0 untouched. Nothing passes between the subs, so whichever one ran last decides what the
' arrays hold. Code that reads sdmk must run after a loader, because each sub makes the text copy
' only at its end.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form

   
    ''' <summary>
    ''' Loads the first data set. Entries 1 to 40 are written in order of non-increasing dmk2, from
    ''' 24 at index 1 down to 3 at index 40, so keep that order when editing rows if any reader
    ''' depends on it.
    ''' </summary>
    Sub r3421()
        ' kazz is set on its own as a single value and is not computed from the arrays below, so
        ' changing a row does not change it.
        kazz = 435
        ' Only indices 1 to 6 of aa are assigned and no loop touches aa, so index 0 and any index
        ' above 6 keep whatever they held before this call.
        aa(1) = 25
        aa(2) = 22
        aa(3) = 35
        aa(4) = 14
        aa(5) = 2
        aa(6) = 2
        ' Each group of three assignments fills one index across dmk, dmk2 and hhai. The arrays
        ' are parallel: the same index ties a dmk value to its dmk2 and hhai values, so adding,
        ' removing or reordering an entry means changing all three at that index.
        dmk(1) = 314
        dmk2(1) = 24
        hhai(1) = 1966
        dmk(2) = 143
        dmk2(2) = 18
        hhai(2) = 2799
        dmk(3) = 234
        dmk2(3) = 16
        hhai(3) = 3108
        dmk(4) = 132
        dmk2(4) = 16
        hhai(4) = 1712
        dmk(5) = 341
        dmk2(5) = 16
        hhai(5) = 3570
        dmk(6) = 123
        dmk2(6) = 14
        hhai(6) = 2472
        dmk(7) = 324
        dmk2(7) = 13
        hhai(7) = 2457
        dmk(8) = 342
        dmk2(8) = 13
        hhai(8) = 2254
        dmk(9) = 214
        dmk2(9) = 12
        hhai(9) = 5526
        dmk(10) = 312
        dmk2(10) = 12
        hhai(10) = 3320
        dmk(11) = 315
        dmk2(11) = 11
        hhai(11) = 6441
        dmk(12) = 243
        dmk2(12) = 11
        hhai(12) = 3333
        dmk(13) = 213
        dmk2(13) = 10
        hhai(13) = 3439
        dmk(14) = 431
        dmk2(14) = 10
        hhai(14) = 4452
        dmk(15) = 134
        dmk2(15) = 9
        hhai(15) = 2295
        dmk(16) = 345
        dmk2(16) = 8
        hhai(16) = 4657
        dmk(17) = 142
        dmk2(17) = 8
        hhai(17) = 1936
        dmk(18) = 316
        dmk2(18) = 7
        hhai(18) = 6552
        dmk(19) = 145
        dmk2(19) = 7
        hhai(19) = 4662
        dmk(20) = 326
        dmk2(20) = 7
        hhai(20) = 5748
        dmk(21) = 124
        dmk2(21) = 7
        hhai(21) = 1764
        dmk(22) = 135
        dmk2(22) = 7
        hhai(22) = 6317
        dmk(23) = 215
        dmk2(23) = 7
        hhai(23) = 21667
        dmk(24) = 413
        dmk2(24) = 7
        hhai(24) = 4805
        dmk(25) = 231
        dmk2(25) = 7
        hhai(25) = 3791
        dmk(26) = 421
        dmk2(26) = 6
        hhai(26) = 6133
        dmk(27) = 325
        dmk2(27) = 6
        hhai(27) = 9755
        dmk(28) = 125
        dmk2(28) = 5
        hhai(28) = 10116
        dmk(29) = 256
        dmk2(29) = 5
        hhai(29) = 53310
        dmk(30) = 241
        dmk2(30) = 5
        hhai(30) = 7330
        dmk(31) = 432
        dmk2(31) = 5
        hhai(31) = 2340
        dmk(32) = 351
        dmk2(32) = 4
        hhai(32) = 4310
        dmk(33) = 423
        dmk2(33) = 4
        hhai(33) = 2957
        dmk(34) = 235
        dmk2(34) = 4
        hhai(34) = 3002
        dmk(35) = 415
        dmk2(35) = 4
        hhai(35) = 3692
        dmk(36) = 435
        dmk2(36) = 4
        hhai(36) = 2675
        dmk(37) = 436
        dmk2(37) = 4
        hhai(37) = 3800
        dmk(38) = 451
        dmk2(38) = 4
        hhai(38) = 13387
        dmk(39) = 153
        dmk2(39) = 3
        hhai(39) = 7133
        dmk(40) = 352
        dmk2(40) = 3
        hhai(40) = 6003


        ' Rebuilds the text copy from the dmk values just written, turning each number into its
        ' decimal string; for example dmk(1) = 314 gives sdmk(1) = "314". The loop must stay after
        ' the last dmk assignment or sdmk would hold the previous set's values. Its upper bound of
        ' 40 matches the number of entries, and h is not declared here, so after the loop
        ' completes it holds 41.
        For h = 1 To 40
            sdmk(h) = dmk(h).ToString
        Next

    End Sub
   
    ''' <summary>
    ''' Second data set with the same layout, where dmk2 runs non-increasing from 10 down to 2. The
    ''' same index holds a different dmk value than in the first set (index 1 is 342 here but 314
    ''' there), so entry positions do not line up across sets.
    ''' </summary>
    Sub r3425()
         kazz = 213
        ' The six aa values differ from the first set at every index except 6, and they are again
        ' written directly rather than computed.
        aa(1) = 18
        aa(2) = 20
        aa(3) = 38
        aa(4) = 15
        aa(5) = 8
        aa(6) = 2

        dmk(1) = 342
        dmk2(1) = 10
        hhai(1) = 1587
        dmk(2) = 314
        dmk2(2) = 9
        hhai(2) = 2414
        dmk(3) = 345
        dmk2(3) = 9
        hhai(3) = 2091
        dmk(4) = 325
        dmk2(4) = 8
        hhai(4) = 3858
        dmk(5) = 132
        dmk2(5) = 8
        hhai(5) = 3293
        dmk(6) = 324
        dmk2(6) = 8
        hhai(6) = 2055
        dmk(7) = 312
        dmk2(7) = 7
        hhai(7) = 5208
        dmk(8) = 123
        dmk2(8) = 6
        hhai(8) = 4593
        dmk(9) = 236
        dmk2(9) = 6
        hhai(9) = 7306
        dmk(10) = 235
        dmk2(10) = 5
        hhai(10) = 2354
        dmk(11) = 354
        dmk2(11) = 5
        hhai(11) = 4828
        dmk(12) = 241
        dmk2(12) = 4
        hhai(12) = 13317
        dmk(13) = 213
        dmk2(13) = 4
        hhai(13) = 7515
        dmk(14) = 124
        dmk2(14) = 4
        hhai(14) = 15162
        dmk(15) = 352
        dmk2(15) = 4
        hhai(15) = 2987
        dmk(16) = 142
        dmk2(16) = 4
        hhai(16) = 6812
        dmk(17) = 435
        dmk2(17) = 4
        hhai(17) = 5977
        dmk(18) = 534
        dmk2(18) = 4
        hhai(18) = 17957
        dmk(19) = 231
        dmk2(19) = 3
        hhai(19) = 2010
        dmk(20) = 234
        dmk2(20) = 3
        hhai(20) = 1240
        dmk(21) = 243
        dmk2(21) = 3
        hhai(21) = 2566
        dmk(22) = 356
        dmk2(22) = 3
        hhai(22) = 3996
        dmk(23) = 425
        dmk2(23) = 3
        hhai(23) = 16220
        dmk(24) = 326
        dmk2(24) = 3
        hhai(24) = 11013
        dmk(25) = 436
        dmk2(25) = 3
        hhai(25) = 14186
        dmk(26) = 451
        dmk2(26) = 3
        hhai(26) = 3153
        dmk(27) = 134
        dmk2(27) = 3
        hhai(27) = 2423
        dmk(28) = 245
        dmk2(28) = 2
        hhai(28) = 4480
        dmk(29) = 346
        dmk2(29) = 2
        hhai(29) = 4510
        dmk(30) = 254
        dmk2(30) = 2
        hhai(30) = 8780
        dmk(31) = 125
        dmk2(31) = 2
        hhai(31) = 17445
        dmk(32) = 146
        dmk2(32) = 2
        hhai(32) = 25295
        dmk(33) = 412
        dmk2(33) = 2
        hhai(33) = 32005
        dmk(34) = 415
        dmk2(34) = 2
        hhai(34) = 6110
        dmk(35) = 423
        dmk2(35) = 2
        hhai(35) = 3345
        dmk(36) = 316
        dmk2(36) = 2
        hhai(36) = 12840
        dmk(37) = 431
        dmk2(37) = 2
        hhai(37) = 5135
        dmk(38) = 432
        dmk2(38) = 2
        hhai(38) = 2090
        dmk(39) = 154
        dmk2(39) = 2
        hhai(39) = 10005
        dmk(40) = 136
        dmk2(40) = 2
        hhai(40) = 17245
        ' Same conversion loop as in the first loader. It must follow all forty dmk assignments so
        ' that sdmk matches them.
        For h = 1 To 40
            sdmk(h) = dmk(h).ToString
        Next

    End Sub
   
    ''' <summary>
    ''' Third data set, where dmk2 runs non-increasing from 3 down to 0. Some dmk values here start
    ''' with 6 (621, 612, 643, 645), which neither earlier set has.
    ''' </summary>
    Sub r3426()
        kazz = 50
        aa(1) = 18
        aa(2) = 22
        aa(3) = 30
        aa(4) = 18
        aa(5) = 2
        aa(6) = 10

        ' Index 1 has the largest dmk2 here, 3, which is smaller than the smallest dmk2 of the
        ' first set.
        dmk(1) = 413
        dmk2(1) = 3
        hhai(1) = 6383
        dmk(2) = 214
        dmk2(2) = 2
        hhai(2) = 4125
        dmk(3) = 236
        dmk2(3) = 2
        hhai(3) = 2005
        dmk(4) = 326
        dmk2(4) = 2
        hhai(4) = 2325
        dmk(5) = 346
        dmk2(5) = 2
        hhai(5) = 1860
        dmk(6) = 362
        dmk2(6) = 2
        hhai(6) = 5015
        dmk(7) = 364
        dmk2(7) = 2
        hhai(7) = 4900
        dmk(8) = 134
        dmk2(8) = 2
        hhai(8) = 3535
        dmk(9) = 621
        dmk2(9) = 2
        hhai(9) = 19255
        dmk(10) = 216
        dmk2(10) = 1
        hhai(10) = 3990
        dmk(11) = 231
        dmk2(11) = 1
        hhai(11) = 7000
        dmk(12) = 234
        dmk2(12) = 1
        hhai(12) = 1550
        dmk(13) = 142
        dmk2(13) = 1
        hhai(13) = 11080
        dmk(14) = 245
        dmk2(14) = 1
        hhai(14) = 5090
        dmk(15) = 246
        dmk2(15) = 1
        hhai(15) = 4510
        dmk(16) = 253
        dmk2(16) = 1
        hhai(16) = 26950
        dmk(17) = 254
        dmk2(17) = 1
        hhai(17) = 18270
        dmk(18) = 314
        dmk2(18) = 1
        hhai(18) = 2090
        dmk(19) = 315
        dmk2(19) = 1
        hhai(19) = 4180
        dmk(20) = 324
        dmk2(20) = 1
        hhai(20) = 840
        dmk(21) = 143
        dmk2(21) = 1
        hhai(21) = 1070
        dmk(22) = 341
        dmk2(22) = 1
        hhai(22) = 1350
        dmk(23) = 342
        dmk2(23) = 1
        hhai(23) = 1050
        dmk(24) = 145
        dmk2(24) = 1
        hhai(24) = 7410
        dmk(25) = 356
        dmk2(25) = 1
        hhai(25) = 10860
        dmk(26) = 153
        dmk2(26) = 1
        hhai(26) = 83320
        dmk(27) = 162
        dmk2(27) = 1
        hhai(27) = 8810
        dmk(28) = 412
        dmk2(28) = 1
        hhai(28) = 5080
        dmk(29) = 164
        dmk2(29) = 1
        hhai(29) = 4400
        dmk(30) = 423
        dmk2(30) = 1
        hhai(30) = 11960
        dmk(31) = 426
        dmk2(31) = 1
        hhai(31) = 14430
        dmk(32) = 432
        dmk2(32) = 1
        hhai(32) = 2980
        dmk(33) = 436
        dmk2(33) = 1
        hhai(33) = 5210
        dmk(34) = 453
        dmk2(34) = 1
        hhai(34) = 7760
        dmk(35) = 543
        dmk2(35) = 1
        hhai(35) = 40400
        dmk(36) = 612
        dmk2(36) = 1
        hhai(36) = 54720
        dmk(37) = 126
        dmk2(37) = 1
        hhai(37) = 3820
        dmk(38) = 643
        dmk2(38) = 1
        hhai(38) = 8840
        dmk(39) = 645
        dmk2(39) = 1
        hhai(39) = 75990
        ' The last entry sets both dmk2 and hhai to 0, the only zero values in these loaders, so
        ' readers of index 40 get zeros after this sub runs.
        dmk(40) = 265
        dmk2(40) = 0
        hhai(40) = 0

        ' sdmk(40) still receives dmk(40) as text, "265", even though that entry's other two
        ' values are 0, because the loop copies every index from 1 to 40 without checking them.
        For h = 1 To 40
            sdmk(h) = dmk(h).ToString
        Next

    End Sub
   
End Class
