Partial Public Class Form2
    Inherits System.Windows.Forms.Form



    ''' <summary>
    ''' Overwrites every shared field with one venue's figures, replacing whatever an earlier loader
    ''' stored. All forty entries are written, so nothing from a previous venue survives; a loader
    ''' writing fewer would leave stale rows at the end.
    ''' </summary>
    Public Sub r4231()
        ' Each loader writes index 1 through 40 of dmk, dmk2, hhai and sdmk and never touches
        ' element 0, so those arrays must have an upper bound of at least 40. If one is shorter,
        ' the write that overruns it throws IndexOutOfRangeException, and kazz and the rows
        ' written before it already hold this venue's figures while later rows keep the previous
        ' ones.
        kazz = 388
        ' The six values add up to 99 here (29+24+16+26+3+1) and to 100 in the other loaders, so
        ' totals should not assume exactly 100.
        aa(1) = 29
        aa(2) = 24
        aa(3) = 16
        aa(4) = 26
        aa(5) = 3
        aa(6) = 1
        ' Entries are ranked by count, highest first, but equal counts follow no further order;
        ' for example, 214 follows 124 with 20 each. Because counts are text, sorting them as
        ' strings would put "3" above "20".
        dmk(1) = 124
        ' dmk, dmk2 and hhai are parallel arrays, so row n is read as dmk(n), dmk2(n) and hhai(n)
        ' together. Moving or dropping one assignment shifts that row out of step with the other
        ' two.
        dmk2(1) = 20
        ' The rows are ranked by dmk2 alone, and hhai rises and falls with no order, from 2607
        ' here to 15517 at entry 30. Values can also repeat, such as 4160 at entries 15 and 21, so
        ' code cannot treat hhai as sorted or as a key.
        hhai(1) = 2607

        dmk(2) = 214
        dmk2(2) = 20
        hhai(2) = 3317

        ' Every dmk value in all three loaders is made of three different digits from 1 to 6. No
        ' value appears twice within one loader, so a search of dmk for a value finds at most one
        ' row.
        dmk(3) = 142
        dmk2(3) = 15
        hhai(3) = 2141

        dmk(4) = 134
        dmk2(4) = 15
        hhai(4) = 2457

        dmk(5) = 241
        dmk2(5) = 13
        hhai(5) = 2881

        dmk(6) = 412
        dmk2(6) = 13
        hhai(6) = 2988

        dmk(7) = 413
        dmk2(7) = 12
        hhai(7) = 3187

        dmk(8) = 421
        dmk2(8) = 12
        hhai(8) = 2929

        dmk(9) = 423
        dmk2(9) = 12
        hhai(9) = 2763

        dmk(10) = 243
        dmk2(10) = 11
        hhai(10) = 2180

        dmk(11) = 213
        dmk2(11) = 10
        hhai(11) = 3441

        dmk(12) = 143
        dmk2(12) = 10
        hhai(12) = 2533

        dmk(13) = 123
        dmk2(13) = 8
        hhai(13) = 2501

        dmk(14) = 342
        dmk2(14) = 8
        hhai(14) = 4931

        dmk(15) = 426
        dmk2(15) = 8
        hhai(15) = 4160

        dmk(16) = 132
        dmk2(16) = 7
        hhai(16) = 3931

        dmk(17) = 425
        dmk2(17) = 7
        hhai(17) = 5007

        dmk(18) = 324
        dmk2(18) = 7
        hhai(18) = 3277

        dmk(19) = 312
        dmk2(19) = 6
        hhai(19) = 5245

        ' The forty counts in this loader add up to 295
        ' (20+20+15+15+13+13+12+12+12+11+10+10+8+8+8+7+7+7+6+6+6, then seven 5s, eight 4s and four
        ' 3s). That is less than kazz at 388, so a sum over these rows will not equal kazz.
        dmk(20) = 125
        dmk2(20) = 6
        hhai(20) = 6570

        dmk(21) = 231
        dmk2(21) = 6
        hhai(21) = 4160

        dmk(22) = 416
        dmk2(22) = 5
        hhai(22) = 4652

        dmk(23) = 215
        dmk2(23) = 5
        hhai(23) = 11454

        dmk(24) = 146
        dmk2(24) = 5
        hhai(24) = 5304

        dmk(25) = 234
        dmk2(25) = 5
        hhai(25) = 1772

        dmk(26) = 315
        dmk2(26) = 5
        hhai(26) = 5770

        dmk(27) = 432
        dmk2(27) = 5
        hhai(27) = 2940

        dmk(28) = 452
        dmk2(28) = 5
        hhai(28) = 8786

        dmk(29) = 254
        dmk2(29) = 4
        hhai(29) = 14375

        dmk(30) = 326
        dmk2(30) = 4
        hhai(30) = 15517

        dmk(31) = 341
        dmk2(31) = 4
        hhai(31) = 3707

        dmk(32) = 145
        dmk2(32) = 4
        hhai(32) = 7007

        dmk(33) = 314
        dmk2(33) = 4
        hhai(33) = 7250

        dmk(34) = 246
        dmk2(34) = 4
        hhai(34) = 2772

        dmk(35) = 415
        dmk2(35) = 4
        hhai(35) = 5462

        dmk(36) = 461
        dmk2(36) = 4
        hhai(36) = 9637

        dmk(37) = 245
        dmk2(37) = 3
        hhai(37) = 5416

        dmk(38) = 164
        dmk2(38) = 3
        hhai(38) = 11756

        dmk(39) = 325
        dmk2(39) = 3
        hhai(39) = 13360

        dmk(40) = 253
        dmk2(40) = 3
        hhai(40) = 11920

        ' Must run after all dmk assignments; placed earlier it would copy the previous venue's
        ' orders.
        For i = 1 To 40
            ' Worked example: after this loop sdmk(1) holds the text "124" and sdmk(40) holds
            ' "253". sdmk gets no values of its own and only mirrors dmk, so any code that changes
            ' a dmk entry later has to refresh sdmk as well.
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout as r4231 with another venue's figures: 193 races, with counts falling from 10 to
    ''' 2.
    ''' </summary>
    Public Sub r4235()
        ' Here the counts sum to 153 (10, three 7s and three 6s, then five 5s, eleven 4s, six 3s
        ' and twelve 2s), which is below kazz at 193, just as in the first loader.
        kazz = 193
        aa(1) = 19
        aa(2) = 30
        aa(3) = 17
        aa(4) = 25
        aa(5) = 6
        aa(6) = 3

        dmk(1) = 241
        ' Only the first row has a count of 10. Ties begin at entry 2, where 142 and 243 both have
        ' 7 and appear in no particular order.
        dmk2(1) = 10
        hhai(1) = 2945

        dmk(2) = 142
        dmk2(2) = 7
        hhai(2) = 4020

        dmk(3) = 243
        dmk2(3) = 7
        hhai(3) = 2305

        dmk(4) = 124
        dmk2(4) = 6
        hhai(4) = 2226

        dmk(5) = 213
        dmk2(5) = 6
        hhai(5) = 3918

        dmk(6) = 423
        dmk2(6) = 6
        hhai(6) = 2071

        dmk(7) = 314
        dmk2(7) = 5
        hhai(7) = 16406

        dmk(8) = 341
        dmk2(8) = 5
        hhai(8) = 5558

        dmk(9) = 346
        dmk2(9) = 5
        hhai(9) = 16274

        dmk(10) = 254
        dmk2(10) = 5
        hhai(10) = 5872

        dmk(11) = 432
        dmk2(11) = 5
        hhai(11) = 5868

        dmk(12) = 214
        dmk2(12) = 4
        hhai(12) = 3140

        dmk(13) = 234
        dmk2(13) = 4
        hhai(13) = 2037

        dmk(14) = 324
        dmk2(14) = 4
        hhai(14) = 2820

        dmk(15) = 125
        dmk2(15) = 4
        hhai(15) = 6435

        dmk(16) = 123
        dmk2(16) = 4
        hhai(16) = 1770

        dmk(17) = 412
        dmk2(17) = 4
        hhai(17) = 3100

        dmk(18) = 245
        dmk2(18) = 4
        hhai(18) = 2535

        dmk(19) = 431
        dmk2(19) = 4
        hhai(19) = 7505

        dmk(20) = 246
        dmk2(20) = 4
        hhai(20) = 2902

        dmk(21) = 435
        dmk2(21) = 4
        hhai(21) = 3625

        dmk(22) = 456
        dmk2(22) = 4
        hhai(22) = 6002

        dmk(23) = 235
        dmk2(23) = 3
        hhai(23) = 6560

        dmk(24) = 415
        dmk2(24) = 3
        hhai(24) = 3796

        dmk(25) = 421
        dmk2(25) = 3
        hhai(25) = 2236

        dmk(26) = 451
        dmk2(26) = 3
        hhai(26) = 2300

        dmk(27) = 356
        dmk2(27) = 3
        hhai(27) = 26236

        dmk(28) = 465
        dmk2(28) = 3
        hhai(28) = 7330

        dmk(29) = 261
        dmk2(29) = 2
        ' At 46580, hhai(29) is the largest hhai value set by any of the three loaders. The other
        ' loaders peak at 15517 and 23860, so anything that formats hhai must allow five digits.
        hhai(29) = 46580

        dmk(30) = 135
        dmk2(30) = 2
        hhai(30) = 7355

        dmk(31) = 134
        dmk2(31) = 2
        hhai(31) = 1690

        dmk(32) = 216
        dmk2(32) = 2
        hhai(32) = 5220

        dmk(33) = 145
        dmk2(33) = 2
        hhai(33) = 7200

        dmk(34) = 354
        dmk2(34) = 2
        hhai(34) = 6170

        dmk(35) = 152
        dmk2(35) = 2
        hhai(35) = 3860

        dmk(36) = 452
        dmk2(36) = 2
        hhai(36) = 2710

        dmk(37) = 453
        dmk2(37) = 2
        hhai(37) = 7385

        dmk(38) = 256
        dmk2(38) = 2
        hhai(38) = 23835

        dmk(39) = 413
        dmk2(39) = 2
        hhai(39) = 9080

        dmk(40) = 513
        dmk2(40) = 2
        hhai(40) = 6935

        ' This is the same conversion loop as in the first loader, and it is placed last for the
        ' same reason. Without it, sdmk would still hold r4231's text, or whatever an earlier
        ' loader left, while dmk held this venue's values.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

    ''' <summary>
    ''' Same layout again; with only 102 races, most of the forty entries occurred once or twice.
    ''' </summary>
    Public Sub r4236()
        ' The counts in this loader sum to 79 (5, four 4s, five 3s, thirteen 2s and seventeen 1s)
        ' against a kazz of 102.
        kazz = 102
        aa(1) = 9
        aa(2) = 25
        aa(3) = 25
        aa(4) = 29
        aa(5) = 5
        aa(6) = 7
        ' The blank lines between rows are missing here, but the layout is the same, with one dmk,
        ' dmk2 and hhai triplet for each index from 1 to 40.
        dmk(1) = 243
        dmk2(1) = 5
        hhai(1) = 2032
        dmk(2) = 234
        dmk2(2) = 4
        hhai(2) = 1760
        dmk(3) = 342
        dmk2(3) = 4
        hhai(3) = 1832
        dmk(4) = 423
        dmk2(4) = 4
        hhai(4) = 2057
        dmk(5) = 431
        dmk2(5) = 4
        hhai(5) = 6247
        dmk(6) = 346
        dmk2(6) = 3
        hhai(6) = 7463
        dmk(7) = 421
        dmk2(7) = 3
        hhai(7) = 2313
        dmk(8) = 316
        dmk2(8) = 3
        hhai(8) = 9713
        dmk(9) = 245
        dmk2(9) = 3
        hhai(9) = 3843
        dmk(10) = 435
        dmk2(10) = 3
        hhai(10) = 6820
        dmk(11) = 326
        dmk2(11) = 2
        hhai(11) = 5475
        dmk(12) = 214
        dmk2(12) = 2
        hhai(12) = 3460
        dmk(13) = 142
        dmk2(13) = 2
        hhai(13) = 2345
        dmk(14) = 362
        dmk2(14) = 2
        hhai(14) = 13110
        dmk(15) = 246
        dmk2(15) = 2
        hhai(15) = 2975
        dmk(16) = 312
        dmk2(16) = 2
        hhai(16) = 5930
        dmk(17) = 426
        dmk2(17) = 2
        hhai(17) = 3250
        dmk(18) = 241
        dmk2(18) = 2
        hhai(18) = 3325
        dmk(19) = 432
        dmk2(19) = 2
        hhai(19) = 5035
        dmk(20) = 325
        dmk2(20) = 2
        hhai(20) = 10865
        dmk(21) = 463
        dmk2(21) = 2
        hhai(21) = 4760
        dmk(22) = 543
        dmk2(22) = 2
        hhai(22) = 15430
        dmk(23) = 645
        dmk2(23) = 2
        hhai(23) = 8535
        dmk(24) = 126
        dmk2(24) = 1
        hhai(24) = 6100
        dmk(25) = 324
        dmk2(25) = 1
        hhai(25) = 1270
        dmk(26) = 216
        dmk2(26) = 1
        hhai(26) = 6110
        dmk(27) = 132
        dmk2(27) = 1
        hhai(27) = 4420
        dmk(28) = 341
        dmk2(28) = 1
        hhai(28) = 2980
        dmk(29) = 235
        dmk2(29) = 1
        hhai(29) = 7210
        dmk(30) = 236
        dmk2(30) = 1
        hhai(30) = 5850
        dmk(31) = 352
        dmk2(31) = 1
        hhai(31) = 18000
        dmk(32) = 356
        dmk2(32) = 1
        hhai(32) = 14820
        dmk(33) = 361
        dmk2(33) = 1
        hhai(33) = 19900
        dmk(34) = 136
        dmk2(34) = 1
        hhai(34) = 2970
        dmk(35) = 364
        dmk2(35) = 1
        hhai(35) = 10940
        dmk(36) = 412
        dmk2(36) = 1
        hhai(36) = 1250
        dmk(37) = 413
        dmk2(37) = 1
        hhai(37) = 1380
        dmk(38) = 415
        dmk2(38) = 1
        ' hhai(38) at 23860 is the largest value in this loader, and it sits among rows whose
        ' count is 1. That again shows hhai has no bearing on where a row is placed.
        hhai(38) = 23860
        dmk(39) = 416
        dmk2(39) = 1
        hhai(39) = 1630
        ' From entry 24 onward every count here is 1, so the fortieth place is one of many orders
        ' sharing that count.
        dmk(40) = 124
        dmk2(40) = 1
        hhai(40) = 970
        ' Worked example: after this loop sdmk(1) is "243" and sdmk(40) is "124", replacing the
        ' "124" and "253" that r4231 would have left at those two places.
        For i = 1 To 40
            sdmk(i) = dmk(i).ToString
        Next
    End Sub

End Class
