' Loads one of three fixed tables of numbers into the form's shared fields, one table per Sub
' (r4361, r4362, r4365). Each Sub overwrites the same set: kazz, entries 1 to 6 of aa, and entries
' 1 to 40 of dmk, dmk2 and hhai. It then rebuilds sdmk(1..40) as the text form of dmk. Calling any
' one Sub replaces whatever an earlier call left in those slots, and index 0 of each array is
' never written. Code reading these fields gets whichever table was loaded last, so the Sub must
' run before the fields are read.
Partial Public Class Form2
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Fills the shared fields with the first table, which has kazz 172. In this table each dmk
    ''' entry is a three-digit number made of distinct digits 1 to 6. The rows are ordered so that
    ''' dmk2 never increases from row 1 to row 40, going from 9 down to 2.
    ''' </summary>
    Sub r4361()
        ' kazz and the six aa values are set once per table and are independent of the 40 rows
        ' that follow.
        kazz = 172
        aa(1) = 31
        aa(2) = 6
        aa(3) = 25
        aa(4) = 28
        aa(5) = 2
        aa(6) = 7

        ' Each row m is written as a triple: dmk(m), then dmk2(m), then hhai(m). Row 1 here is
        ' 341, 9 and 2295. A row must be changed in all three arrays together, or its values no
        ' longer line up.
        dmk(1) = 341
        dmk2(1) = 9
        hhai(1) = 2295
        dmk(2) = 146
        dmk2(2) = 7
        hhai(2) = 3300
        dmk(3) = 314
        dmk2(3) = 7
        hhai(3) = 2897
        dmk(4) = 143
        dmk2(4) = 7
        hhai(4) = 1950
        dmk(5) = 436
        dmk2(5) = 7
        hhai(5) = 1588
        dmk(6) = 346
        dmk2(6) = 6
        hhai(6) = 1593
        dmk(7) = 134
        dmk2(7) = 6
        hhai(7) = 2338
        dmk(8) = 416
        dmk2(8) = 5
        hhai(8) = 2072
        dmk(9) = 163
        dmk2(9) = 4
        hhai(9) = 20700
        dmk(10) = 421
        dmk2(10) = 4
        hhai(10) = 4525
        dmk(11) = 432
        dmk2(11) = 4
        hhai(11) = 7945
        dmk(12) = 132
        dmk2(12) = 4
        hhai(12) = 2655
        dmk(13) = 463
        dmk2(13) = 4
        hhai(13) = 3200
        dmk(14) = 412
        dmk2(14) = 3
        hhai(14) = 4796
        dmk(15) = 415
        dmk2(15) = 3
        hhai(15) = 19390
        dmk(16) = 136
        dmk2(16) = 3
        hhai(16) = 6173
        dmk(17) = 124
        dmk2(17) = 3
        hhai(17) = 2770
        dmk(18) = 431
        dmk2(18) = 3
        hhai(18) = 1693
        dmk(19) = 145
        dmk2(19) = 3
        hhai(19) = 3423
        dmk(20) = 342
        dmk2(20) = 3
        hhai(20) = 3420
        dmk(21) = 452
        dmk2(21) = 3
        hhai(21) = 6036
        dmk(22) = 123
        dmk2(22) = 3
        hhai(22) = 3130
        dmk(23) = 164
        dmk2(23) = 2
        hhai(23) = 6180
        dmk(24) = 361
        dmk2(24) = 2
        hhai(24) = 4320
        dmk(25) = 362
        dmk2(25) = 2
        hhai(25) = 14415
        dmk(26) = 364
        dmk2(26) = 2
        hhai(26) = 17880
        dmk(27) = 165
        dmk2(27) = 2
        hhai(27) = 16300
        dmk(28) = 234
        dmk2(28) = 2
        hhai(28) = 5825
        dmk(29) = 254
        dmk2(29) = 2
        hhai(29) = 25785
        dmk(30) = 135
        dmk2(30) = 2
        hhai(30) = 4330
        dmk(31) = 423
        dmk2(31) = 2
        hhai(31) = 4065
        dmk(32) = 316
        dmk2(32) = 2
        hhai(32) = 1745
        dmk(33) = 324
        dmk2(33) = 2
        hhai(33) = 17275
        dmk(34) = 435
        dmk2(34) = 2
        hhai(34) = 2855
        dmk(35) = 154
        dmk2(35) = 2
        hhai(35) = 4300
        dmk(36) = 126
        dmk2(36) = 2
        hhai(36) = 6170
        dmk(37) = 453
        dmk2(37) = 2
        hhai(37) = 4565
        dmk(38) = 461
        dmk2(38) = 2
        hhai(38) = 2790
        dmk(39) = 345
        dmk2(39) = 2
        hhai(39) = 1085
        dmk(40) = 614
        dmk2(40) = 2
        hhai(40) = 11050
        ' This loop runs only after all 40 dmk entries are set, so every sdmk entry reflects this
        ' table. For example, dmk(1) = 341 becomes sdmk(1) = "341". If a row is added or removed,
        ' the loop bound of 40 must match the number of rows.
        For m = 1 To 40
            sdmk(m) = dmk(m).ToString
        Next
    End Sub
    ''' <summary>
    ''' Loads the second table, which has kazz 49. Its dmk2 column also never increases, running 3,
    ''' 2, 1 and then 0. It overwrites every slot that r4361 and r4365 write, so the result depends
    ''' only on which Sub ran last.
    ''' </summary>
    Sub r4362()
        kazz = 49
        aa(1) = 16
        aa(2) = 29
        aa(3) = 20
        aa(4) = 22
        aa(5) = 4
        aa(6) = 8

        ' The rows follow the same triple layout. Rows 1 and 2 have dmk2 = 3, rows 3 to 11 have 2,
        ' and rows 12 to 36 have 1. In this table those counts sum to 3×2 + 2×9 + 1×25 = 49, which
        ' equals kazz here. The first table does not match this way: its rows sum to 137 against a
        ' kazz of 172.
        dmk(1) = 234
        dmk2(1) = 3
        hhai(1) = 5650
        dmk(2) = 264
        dmk2(2) = 3
        hhai(2) = 19706
        dmk(3) = 142
        dmk2(3) = 2
        hhai(3) = 3225
        dmk(4) = 263
        dmk2(4) = 2
        hhai(4) = 10040
        dmk(5) = 215
        dmk2(5) = 2
        hhai(5) = 19560
        dmk(6) = 346
        dmk2(6) = 2
        hhai(6) = 775
        dmk(7) = 361
        dmk2(7) = 2
        hhai(7) = 3135
        dmk(8) = 412
        dmk2(8) = 2
        hhai(8) = 2590
        dmk(9) = 416
        dmk2(9) = 2
        hhai(9) = 1630
        dmk(10) = 435
        dmk2(10) = 2
        hhai(10) = 3700
        dmk(11) = 436
        dmk2(11) = 2
        hhai(11) = 4210
        dmk(12) = 245
        dmk2(12) = 1
        hhai(12) = 27080
        dmk(13) = 254
        dmk2(13) = 1
        hhai(13) = 57450
        dmk(14) = 132
        dmk2(14) = 1
        hhai(14) = 1300
        dmk(15) = 134
        dmk2(15) = 1
        hhai(15) = 4330
        dmk(16) = 314
        dmk2(16) = 1
        hhai(16) = 1450
        dmk(17) = 316
        dmk2(17) = 1
        hhai(17) = 9740
        dmk(18) = 325
        dmk2(18) = 1
        hhai(18) = 8950
        dmk(19) = 326
        dmk2(19) = 1
        hhai(19) = 3000
        dmk(20) = 341
        dmk2(20) = 1
        hhai(20) = 2530
        dmk(21) = 124
        dmk2(21) = 1
        hhai(21) = 1630
        dmk(22) = 162
        dmk2(22) = 1
        hhai(22) = 6370
        dmk(23) = 364
        dmk2(23) = 1
        hhai(23) = 5050
        dmk(24) = 125
        dmk2(24) = 1
        hhai(24) = 1550
        dmk(25) = 413
        dmk2(25) = 1
        hhai(25) = 3040
        dmk(26) = 415
        dmk2(26) = 1
        hhai(26) = 6260
        dmk(27) = 216
        dmk2(27) = 1
        hhai(27) = 3450
        dmk(28) = 431
        dmk2(28) = 1
        hhai(28) = 1630
        dmk(29) = 123
        dmk2(29) = 1
        hhai(29) = 4810
        dmk(30) = 236
        dmk2(30) = 1
        hhai(30) = 1310
        dmk(31) = 514
        dmk2(31) = 1
        hhai(31) = 15560
        dmk(32) = 561
        dmk2(32) = 1
        hhai(32) = 64180
        dmk(33) = 613
        dmk2(33) = 1
        hhai(33) = 3240
        dmk(34) = 614
        dmk2(34) = 1
        hhai(34) = 4650
        dmk(35) = 631
        dmk2(35) = 1
        hhai(35) = 29420
        dmk(36) = 632
        dmk2(36) = 1
        hhai(36) = 4270
        ' Rows 37 to 40 all have dmk2 = 0 and the same hhai value, 5555. These rows are still
        ' written, so all 40 slots hold this table's data and no stale data from an earlier table
        ' remains.
        dmk(37) = 261
        dmk2(37) = 0
        hhai(37) = 5555
        dmk(38) = 153
        dmk2(38) = 0
        hhai(38) = 5555
        dmk(39) = 154
        dmk2(39) = 0
        hhai(39) = 5555
        dmk(40) = 265
        dmk2(40) = 0
        hhai(40) = 5555
        ' This rebuilds sdmk from this table's dmk values. Without it, sdmk would keep the strings
        ' from the previously loaded table. For example, sdmk(37) becomes "261".
        For m = 1 To 40
            sdmk(m) = dmk(m).ToString
        Next
    End Sub

    ''' <summary>
    ''' Loads the third table, which has kazz 469 and the largest dmk2 values of the three, from 17
    ''' down to 4. As in the other Subs, the dmk2 column never increases from row 1 to row 40.
    ''' </summary>
    Sub r4365()
        kazz = 469
        aa(1) = 14
        aa(2) = 9
        aa(3) = 26
        aa(4) = 32
        aa(5) = 9
        aa(6) = 10

        ' Rows use the same dmk, dmk2, hhai triple layout. Here some dmk entries contain the digit
        ' 5 or 6 in the first position, such as 645 and 534, and they are stored as three-digit
        ' numbers like the rest.
        dmk(1) = 431
        dmk2(1) = 17
        hhai(1) = 2318
        dmk(2) = 435
        dmk2(2) = 15
        hhai(2) = 3432
        dmk(3) = 463
        dmk2(3) = 14
        hhai(3) = 3725
        dmk(4) = 345
        dmk2(4) = 12
        hhai(4) = 2093
        dmk(5) = 436
        dmk2(5) = 12
        hhai(5) = 1904
        dmk(6) = 341
        dmk2(6) = 12
        hhai(6) = 1952
        dmk(7) = 314
        dmk2(7) = 11
        hhai(7) = 2907
        dmk(8) = 346
        dmk2(8) = 11
        hhai(8) = 1329
        dmk(9) = 456
        dmk2(9) = 11
        hhai(9) = 3194
        dmk(10) = 143
        dmk2(10) = 11
        hhai(10) = 2922
        dmk(11) = 465
        dmk2(11) = 10
        hhai(11) = 5787
        dmk(12) = 413
        dmk2(12) = 9
        hhai(12) = 4151
        dmk(13) = 432
        dmk2(13) = 8
        hhai(13) = 4231
        dmk(14) = 416
        dmk2(14) = 8
        hhai(14) = 7022
        dmk(15) = 364
        dmk2(15) = 8
        hhai(15) = 1595
        dmk(16) = 453
        dmk2(16) = 7
        hhai(16) = 4637
        dmk(17) = 316
        dmk2(17) = 7
        hhai(17) = 7372
        dmk(18) = 324
        dmk2(18) = 7
        hhai(18) = 5052
        dmk(19) = 163
        dmk2(19) = 7
        hhai(19) = 6658
        dmk(20) = 645
        dmk2(20) = 7
        hhai(20) = 11722
        dmk(21) = 142
        dmk2(21) = 6
        hhai(21) = 5118
        dmk(22) = 354
        dmk2(22) = 6
        hhai(22) = 7498
        dmk(23) = 342
        dmk2(23) = 6
        hhai(23) = 3788
        dmk(24) = 365
        dmk2(24) = 6
        hhai(24) = 8778
        dmk(25) = 315
        dmk2(25) = 6
        hhai(25) = 4256
        dmk(26) = 214
        dmk2(26) = 5
        hhai(26) = 19886
        dmk(27) = 326
        dmk2(27) = 5
        hhai(27) = 11454
        dmk(28) = 451
        dmk2(28) = 5
        hhai(28) = 6378
        dmk(29) = 452
        dmk2(29) = 5
        hhai(29) = 8890
        dmk(30) = 246
        dmk2(30) = 5
        hhai(30) = 17334
        dmk(31) = 123
        dmk2(31) = 5
        hhai(31) = 4514
        dmk(32) = 462
        dmk2(32) = 5
        hhai(32) = 5254
        dmk(33) = 134
        dmk2(33) = 5
        hhai(33) = 5436
        dmk(34) = 136
        dmk2(34) = 5
        hhai(34) = 6456
        dmk(35) = 534
        dmk2(35) = 5
        hhai(35) = 15720
        dmk(36) = 634
        dmk2(36) = 5
        hhai(36) = 12842
        dmk(37) = 352
        dmk2(37) = 5
        hhai(37) = 20310
        dmk(38) = 415
        dmk2(38) = 4
        hhai(38) = 6050
        dmk(39) = 236
        dmk2(39) = 4
        hhai(39) = 17255
        dmk(40) = 421
        dmk2(40) = 4
        hhai(40) = 5352
        ' This is the same conversion as in the other Subs. It must stay after the last dmk
        ' assignment, or sdmk(40) would hold the previous table's value instead of "421".
        For m = 1 To 40
            sdmk(m) = dmk(m).ToString
        Next
    End Sub

End Class
