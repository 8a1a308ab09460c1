' Loads one of three fixed tables into arrays shared across the partial Form2 class, depending on
' whether r6241, r6243 or r6245 is called. Each routine sets kazz and six aa entries, then forty
' rows spread across dmk, dmk2 and hhai. It then rebuilds sdmk as the text form of dmk. Nothing is
' cleared or merged first, so the most recent call alone decides the contents of indices 1 to 40.
' Index 0 is never written.
Imports System.Data.OleDb

Partial Public Class Form2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the shared arrays with the first table. Row k of dmk, dmk2 and hhai belongs together,
    ''' so edit those three entries as a unit.
    ''' </summary>
    Sub r6241()

        ' A standalone constant, not computed from the rows. For example, the dmk2 column below
        ' adds up to 274, not 371.
        kazz = 371
        ' These six aa values sum to 99 (24+27+5+16+5+22). The aa sets in r6243 and r6245 also sum
        ' to 99.
        aa(1) = 24
        aa(2) = 27
        aa(3) = 5
        aa(4) = 16
        aa(5) = 5
        aa(6) = 22

        ' Rows are listed in non-increasing order of dmk2, here from 20 down to 3. Every dmk value
        ' is a three-digit number made of three different digits from 1 to 6.
        dmk(1) = 126
        dmk2(1) = 20
        ' hhai follows no order across rows. For example, row 1 has 2511, row 2 has 10313 and row
        ' 3 has 3599.
        hhai(1) = 2511
        dmk(2) = 642
        dmk2(2) = 15
        hhai(2) = 10313
        dmk(3) = 462
        dmk2(3) = 13
        hhai(3) = 3599
        dmk(4) = 261
        dmk2(4) = 13
        hhai(4) = 2812
        dmk(5) = 246
        dmk2(5) = 12
        hhai(5) = 2957
        dmk(6) = 214
        dmk2(6) = 12
        hhai(6) = 4869
        dmk(7) = 624
        dmk2(7) = 11
        hhai(7) = 2522
        dmk(8) = 264
        dmk2(8) = 11
        hhai(8) = 1506
        dmk(9) = 162
        dmk2(9) = 10
        hhai(9) = 2913
        dmk(10) = 216
        dmk2(10) = 10
        hhai(10) = 2512
        dmk(11) = 142
        dmk2(11) = 9
        hhai(11) = 5398
        dmk(12) = 164
        dmk2(12) = 8
        hhai(12) = 5247
        dmk(13) = 641
        dmk2(13) = 8
        hhai(13) = 7863
        dmk(14) = 241
        dmk2(14) = 8
        hhai(14) = 4728
        dmk(15) = 124
        dmk2(15) = 7
        hhai(15) = 2378
        dmk(16) = 623
        dmk2(16) = 6
        hhai(16) = 3166
        dmk(17) = 421
        dmk2(17) = 6
        hhai(17) = 6453
        dmk(18) = 165
        dmk2(18) = 6
        hhai(18) = 6803
        dmk(19) = 612
        dmk2(19) = 6
        hhai(19) = 3426
        dmk(20) = 215
        dmk2(20) = 5
        hhai(20) = 10664
        dmk(21) = 614
        dmk2(21) = 5
        hhai(21) = 4874
        dmk(22) = 243
        dmk2(22) = 5
        hhai(22) = 8556
        dmk(23) = 245
        dmk2(23) = 5
        hhai(23) = 4738
        dmk(24) = 425
        dmk2(24) = 5
        hhai(24) = 16116
        dmk(25) = 146
        dmk2(25) = 5
        hhai(25) = 3594
        dmk(26) = 236
        dmk2(26) = 4
        hhai(26) = 12660
        dmk(27) = 426
        dmk2(27) = 4
        hhai(27) = 3100
        dmk(28) = 621
        dmk2(28) = 4
        hhai(28) = 4517
        dmk(29) = 436
        dmk2(29) = 4
        hhai(29) = 14717
        dmk(30) = 136
        dmk2(30) = 4
        hhai(30) = 8557
        dmk(31) = 632
        dmk2(31) = 4
        hhai(31) = 3375
        dmk(32) = 465
        dmk2(32) = 4
        hhai(32) = 7825
        dmk(33) = 546
        dmk2(33) = 4
        hhai(33) = 24050
        dmk(34) = 461
        dmk2(34) = 3
        hhai(34) = 5913
        dmk(35) = 263
        dmk2(35) = 3
        hhai(35) = 3533
        dmk(36) = 213
        dmk2(36) = 3
        hhai(36) = 2666
        dmk(37) = 514
        dmk2(37) = 3
        hhai(37) = 29406
        dmk(38) = 265
        dmk2(38) = 3
        hhai(38) = 9076
        dmk(39) = 342
        dmk2(39) = 3
        hhai(39) = 12210
        dmk(40) = 416
        dmk2(40) = 3
        hhai(40) = 5426

        ' Runs after all forty dmk assignments, so sdmk mirrors this table rather than the
        ' previous one. For example, dmk(1) = 126 becomes sdmk(1) = "126". Adding a row 41 would
        ' need both this bound and room in every array for index 41.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Fills the second table with the same layout as r6241 but smaller counts: kazz is 187 and
    ''' dmk2 runs from 7 down to 2.
    ''' </summary>
    Sub r6243()
        kazz = 187
        aa(1) = 12
        aa(2) = 34
        aa(3) = 14
        aa(4) = 19
        aa(5) = 3
        aa(6) = 17

        ' The same dmk value sits at different rows in different tables. Here 263 is row 1, while
        ' r6241 holds it at row 35. Find a dmk value by searching rather than assuming a fixed
        ' index.
        dmk(1) = 263
        dmk2(1) = 7
        hhai(1) = 3921
        dmk(2) = 264
        dmk2(2) = 7
        hhai(2) = 3175
        dmk(3) = 426
        dmk2(3) = 7
        hhai(3) = 4280
        dmk(4) = 132
        dmk2(4) = 6
        hhai(4) = 5601
        dmk(5) = 261
        dmk2(5) = 5
        hhai(5) = 2380
        dmk(6) = 234
        dmk2(6) = 5
        hhai(6) = 9034
        dmk(7) = 236
        dmk2(7) = 5
        hhai(7) = 2044
        dmk(8) = 243
        dmk2(8) = 5
        hhai(8) = 2666
        dmk(9) = 213
        dmk2(9) = 4
        hhai(9) = 7567
        dmk(10) = 214
        dmk2(10) = 4
        hhai(10) = 8392
        dmk(11) = 241
        dmk2(11) = 4
        hhai(11) = 9717
        dmk(12) = 346
        dmk2(12) = 4
        hhai(12) = 8607
        dmk(13) = 425
        dmk2(13) = 4
        hhai(13) = 6040
        dmk(14) = 231
        dmk2(14) = 4
        hhai(14) = 6357
        dmk(15) = 621
        dmk2(15) = 4
        hhai(15) = 2630
        dmk(16) = 641
        dmk2(16) = 4
        hhai(16) = 5802
        dmk(17) = 312
        dmk2(17) = 3
        hhai(17) = 12966
        dmk(18) = 324
        dmk2(18) = 3
        hhai(18) = 13393
        dmk(19) = 341
        dmk2(19) = 3
        hhai(19) = 23726
        dmk(20) = 256
        dmk2(20) = 3
        hhai(20) = 21870
        dmk(21) = 412
        dmk2(21) = 3
        hhai(21) = 5756
        dmk(22) = 123
        dmk2(22) = 3
        hhai(22) = 2736
        dmk(23) = 126
        dmk2(23) = 3
        hhai(23) = 2176
        dmk(24) = 432
        dmk2(24) = 3
        hhai(24) = 8933
        dmk(25) = 463
        dmk2(25) = 3
        hhai(25) = 3240
        dmk(26) = 246
        dmk2(26) = 3
        hhai(26) = 5800
        dmk(27) = 623
        dmk2(27) = 3
        hhai(27) = 1890
        dmk(28) = 632
        dmk2(28) = 3
        hhai(28) = 5926
        dmk(29) = 265
        dmk2(29) = 3
        hhai(29) = 5723
        dmk(30) = 642
        dmk2(30) = 3
        hhai(30) = 2173
        dmk(31) = 423
        dmk2(31) = 2
        hhai(31) = 4470
        dmk(32) = 162
        dmk2(32) = 2
        hhai(32) = 2950
        dmk(33) = 124
        dmk2(33) = 2
        hhai(33) = 2520
        dmk(34) = 431
        dmk2(34) = 2
        hhai(34) = 13835
        dmk(35) = 245
        dmk2(35) = 2
        hhai(35) = 4470
        dmk(36) = 436
        dmk2(36) = 2
        hhai(36) = 6830
        dmk(37) = 461
        dmk2(37) = 2
        hhai(37) = 2440
        dmk(38) = 345
        dmk2(38) = 2
        hhai(38) = 42995
        dmk(39) = 465
        dmk2(39) = 2
        hhai(39) = 11105
        dmk(40) = 534
        dmk2(40) = 2
        hhai(40) = 26360
        ' Same copy step as in r6241. It overwrites all forty sdmk entries, so no string from an
        ' earlier table survives.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Fills the smallest table, with kazz at 49 and dmk2 falling from 4 to 0. Blank lines separate
    ''' the rows, but the parallel-array layout matches the other routines.
    ''' </summary>
    Sub r6245()
        kazz = 49
        aa(1) = 12
        aa(2) = 24
        aa(3) = 8
        aa(4) = 27
        aa(5) = 14
        aa(6) = 14

        ' Rows 1 to 11 have dmk2 between 4 and 2. Rows 12 to 34 all have dmk2 = 1, so their order
        ' among themselves is not set by dmk2.
        dmk(1) = 264
        dmk2(1) = 4
        hhai(1) = 1747
        dmk(2) = 426
        dmk2(2) = 3
        hhai(2) = 2526

        dmk(3) = 526
        dmk2(3) = 3
        hhai(3) = 9963

        dmk(4) = 251
        dmk2(4) = 2
        hhai(4) = 5100

        dmk(5) = 462
        dmk2(5) = 2
        hhai(5) = 2735

        dmk(6) = 463
        dmk2(6) = 2
        hhai(6) = 7625

        dmk(7) = 465
        dmk2(7) = 2
        hhai(7) = 6035

        dmk(8) = 246
        dmk2(8) = 2
        hhai(8) = 1305

        dmk(9) = 546
        dmk2(9) = 2
        hhai(9) = 20325

        dmk(10) = 623
        dmk2(10) = 2
        hhai(10) = 1620

        dmk(11) = 624
        dmk2(11) = 2
        hhai(11) = 1960

        dmk(12) = 263
        dmk2(12) = 1
        hhai(12) = 10400

        dmk(13) = 132
        dmk2(13) = 1
        hhai(13) = 3330

        dmk(14) = 351
        dmk2(14) = 1
        hhai(14) = 9080

        dmk(15) = 361
        dmk2(15) = 1
        hhai(15) = 22720

        dmk(16) = 362
        dmk2(16) = 1
        hhai(16) = 64160

        dmk(17) = 364
        dmk2(17) = 1
        hhai(17) = 3980

        dmk(18) = 423
        dmk2(18) = 1
        hhai(18) = 3760

        dmk(19) = 425
        dmk2(19) = 1
        hhai(19) = 5010

        dmk(20) = 145
        dmk2(20) = 1
        hhai(20) = 19360

        dmk(21) = 431
        dmk2(21) = 1
        hhai(21) = 3180

        dmk(22) = 456
        dmk2(22) = 1
        hhai(22) = 1780

        dmk(23) = 146
        dmk2(23) = 1
        hhai(23) = 4190

        dmk(24) = 152
        dmk2(24) = 1
        hhai(24) = 3190

        dmk(25) = 234
        dmk2(25) = 1
        hhai(25) = 8910

        dmk(26) = 512
        dmk2(26) = 1
        hhai(26) = 43580

        dmk(27) = 241
        dmk2(27) = 1
        hhai(27) = 2960

        dmk(28) = 245
        dmk2(28) = 1
        hhai(28) = 1690

        dmk(29) = 561
        dmk2(29) = 1
        hhai(29) = 24210

        dmk(30) = 613
        dmk2(30) = 1
        hhai(30) = 23100

        dmk(31) = 123
        dmk2(31) = 1
        hhai(31) = 1560

        dmk(32) = 125
        dmk2(32) = 1
        hhai(32) = 3140

        dmk(33) = 642
        dmk2(33) = 1
        hhai(33) = 3810

        dmk(34) = 653
        dmk2(34) = 1
        hhai(34) = 6830

        ' Rows 35 to 40 all have dmk2 = 0 and share the same hhai value, 5555. They are still
        ' written, so indices 35 to 40 never keep values from a previously loaded table.
        dmk(35) = 254
        dmk2(35) = 0
        hhai(35) = 5555

        dmk(36) = 256
        dmk2(36) = 0
        hhai(36) = 5555

        dmk(37) = 261
        dmk2(37) = 0
        hhai(37) = 5555

        dmk(38) = 124
        dmk2(38) = 0
        hhai(38) = 5555

        dmk(39) = 134
        dmk2(39) = 0
        hhai(39) = 5555

        dmk(40) = 265
        dmk2(40) = 0
        hhai(40) = 5555

        ' Copies every row, including the dmk2 = 0 rows. For example, dmk(40) = 265 gives sdmk(40)
        ' = "265".
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next

    End Sub

End Class
